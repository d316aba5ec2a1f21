<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.MnuSpiel = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuSpiel_neu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.MnuSpiel_Ende = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuInfo = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuInfo_allgemein = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.MnuInfo_Anleitung = New System.Windows.Forms.ToolStripMenuItem()
        Me.Pic0 = New System.Windows.Forms.PictureBox()
        Me.Pic1 = New System.Windows.Forms.PictureBox()
        Me.Pic2 = New System.Windows.Forms.PictureBox()
        Me.Pic3 = New System.Windows.Forms.PictureBox()
        Me.Pic4 = New System.Windows.Forms.PictureBox()
        Me.Pic5 = New System.Windows.Forms.PictureBox()
        Me.Pic6 = New System.Windows.Forms.PictureBox()
        Me.Pic7 = New System.Windows.Forms.PictureBox()
        Me.Pic8 = New System.Windows.Forms.PictureBox()
        Me.Pic9 = New System.Windows.Forms.PictureBox()
        Me.Pic10 = New System.Windows.Forms.PictureBox()
        Me.Pic11 = New System.Windows.Forms.PictureBox()
        Me.Pic12 = New System.Windows.Forms.PictureBox()
        Me.Pic13 = New System.Windows.Forms.PictureBox()
        Me.Pic14 = New System.Windows.Forms.PictureBox()
        Me.Pic15 = New System.Windows.Forms.PictureBox()
        Me.Lbl0 = New System.Windows.Forms.Label()
        Me.Lbl1 = New System.Windows.Forms.Label()
        Me.Lbl2 = New System.Windows.Forms.Label()
        Me.Lbl3 = New System.Windows.Forms.Label()
        Me.Lbl4 = New System.Windows.Forms.Label()
        Me.Lbl5 = New System.Windows.Forms.Label()
        Me.Lbl6 = New System.Windows.Forms.Label()
        Me.Lbl7 = New System.Windows.Forms.Label()
        Me.Lbl8 = New System.Windows.Forms.Label()
        Me.Lbl9 = New System.Windows.Forms.Label()
        Me.Lbl10 = New System.Windows.Forms.Label()
        Me.Lbl11 = New System.Windows.Forms.Label()
        Me.Lbl12 = New System.Windows.Forms.Label()
        Me.Lbl13 = New System.Windows.Forms.Label()
        Me.Lbl14 = New System.Windows.Forms.Label()
        Me.Lbl15 = New System.Windows.Forms.Label()
        Me.Lst0 = New System.Windows.Forms.ListBox()
        Me.Lst1 = New System.Windows.Forms.ListBox()
        Me.Lst2 = New System.Windows.Forms.ListBox()
        Me.Lst3 = New System.Windows.Forms.ListBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Cmd1 = New System.Windows.Forms.Button()
        Me.Cmd2 = New System.Windows.Forms.Button()
        Me.Cmd3 = New System.Windows.Forms.Button()
        Me.Cmd4 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.CmdStart = New System.Windows.Forms.Button()
        Me.CmdRichtig = New System.Windows.Forms.Button()
        Me.CmdAnleitung = New System.Windows.Forms.Button()
        Me.CmdEnde = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.MMnuOptionen = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuOption_3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuOptionen_4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuOptionen_5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuOptionen_6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuOPtionen_8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.Pic0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuSpiel, Me.MnuInfo, Me.MMnuOptionen})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(847, 26)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'MnuSpiel
        '
        Me.MnuSpiel.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuSpiel_neu, Me.ToolStripSeparator2, Me.MnuSpiel_Ende})
        Me.MnuSpiel.Name = "MnuSpiel"
        Me.MnuSpiel.Size = New System.Drawing.Size(56, 22)
        Me.MnuSpiel.Text = "&Spiel"
        '
        'MnuSpiel_neu
        '
        Me.MnuSpiel_neu.Name = "MnuSpiel_neu"
        Me.MnuSpiel_neu.Size = New System.Drawing.Size(180, 22)
        Me.MnuSpiel_neu.Text = "&Neues Spiel"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(177, 6)
        '
        'MnuSpiel_Ende
        '
        Me.MnuSpiel_Ende.Name = "MnuSpiel_Ende"
        Me.MnuSpiel_Ende.Size = New System.Drawing.Size(180, 22)
        Me.MnuSpiel_Ende.Text = "Spiel b&eenden"
        '
        'MnuInfo
        '
        Me.MnuInfo.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuInfo_allgemein, Me.ToolStripSeparator1, Me.MnuInfo_Anleitung})
        Me.MnuInfo.Name = "MnuInfo"
        Me.MnuInfo.Size = New System.Drawing.Size(113, 22)
        Me.MnuInfo.Text = "&Informationen"
        '
        'MnuInfo_allgemein
        '
        Me.MnuInfo_allgemein.Name = "MnuInfo_allgemein"
        Me.MnuInfo_allgemein.Size = New System.Drawing.Size(180, 22)
        Me.MnuInfo_allgemein.Text = "&Allgemeines"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(177, 6)
        '
        'MnuInfo_Anleitung
        '
        Me.MnuInfo_Anleitung.Name = "MnuInfo_Anleitung"
        Me.MnuInfo_Anleitung.Size = New System.Drawing.Size(180, 22)
        Me.MnuInfo_Anleitung.Text = "S&pielanleitung"
        '
        'Pic0
        '
        Me.Pic0.BackColor = System.Drawing.Color.White
        Me.Pic0.Location = New System.Drawing.Point(12, 54)
        Me.Pic0.Name = "Pic0"
        Me.Pic0.Size = New System.Drawing.Size(70, 70)
        Me.Pic0.TabIndex = 1
        Me.Pic0.TabStop = False
        '
        'Pic1
        '
        Me.Pic1.BackColor = System.Drawing.Color.White
        Me.Pic1.Location = New System.Drawing.Point(88, 54)
        Me.Pic1.Name = "Pic1"
        Me.Pic1.Size = New System.Drawing.Size(70, 70)
        Me.Pic1.TabIndex = 2
        Me.Pic1.TabStop = False
        '
        'Pic2
        '
        Me.Pic2.BackColor = System.Drawing.Color.White
        Me.Pic2.Location = New System.Drawing.Point(12, 130)
        Me.Pic2.Name = "Pic2"
        Me.Pic2.Size = New System.Drawing.Size(70, 70)
        Me.Pic2.TabIndex = 3
        Me.Pic2.TabStop = False
        '
        'Pic3
        '
        Me.Pic3.BackColor = System.Drawing.Color.White
        Me.Pic3.Location = New System.Drawing.Point(88, 130)
        Me.Pic3.Name = "Pic3"
        Me.Pic3.Size = New System.Drawing.Size(70, 70)
        Me.Pic3.TabIndex = 4
        Me.Pic3.TabStop = False
        '
        'Pic4
        '
        Me.Pic4.BackColor = System.Drawing.Color.White
        Me.Pic4.Location = New System.Drawing.Point(164, 54)
        Me.Pic4.Name = "Pic4"
        Me.Pic4.Size = New System.Drawing.Size(70, 70)
        Me.Pic4.TabIndex = 5
        Me.Pic4.TabStop = False
        '
        'Pic5
        '
        Me.Pic5.BackColor = System.Drawing.Color.White
        Me.Pic5.Location = New System.Drawing.Point(240, 54)
        Me.Pic5.Name = "Pic5"
        Me.Pic5.Size = New System.Drawing.Size(70, 70)
        Me.Pic5.TabIndex = 6
        Me.Pic5.TabStop = False
        '
        'Pic6
        '
        Me.Pic6.BackColor = System.Drawing.Color.White
        Me.Pic6.Location = New System.Drawing.Point(164, 130)
        Me.Pic6.Name = "Pic6"
        Me.Pic6.Size = New System.Drawing.Size(70, 70)
        Me.Pic6.TabIndex = 7
        Me.Pic6.TabStop = False
        '
        'Pic7
        '
        Me.Pic7.BackColor = System.Drawing.Color.White
        Me.Pic7.Location = New System.Drawing.Point(240, 130)
        Me.Pic7.Name = "Pic7"
        Me.Pic7.Size = New System.Drawing.Size(70, 70)
        Me.Pic7.TabIndex = 8
        Me.Pic7.TabStop = False
        '
        'Pic8
        '
        Me.Pic8.BackColor = System.Drawing.Color.White
        Me.Pic8.Location = New System.Drawing.Point(12, 206)
        Me.Pic8.Name = "Pic8"
        Me.Pic8.Size = New System.Drawing.Size(70, 70)
        Me.Pic8.TabIndex = 9
        Me.Pic8.TabStop = False
        '
        'Pic9
        '
        Me.Pic9.BackColor = System.Drawing.Color.White
        Me.Pic9.Location = New System.Drawing.Point(88, 206)
        Me.Pic9.Name = "Pic9"
        Me.Pic9.Size = New System.Drawing.Size(70, 70)
        Me.Pic9.TabIndex = 10
        Me.Pic9.TabStop = False
        '
        'Pic10
        '
        Me.Pic10.BackColor = System.Drawing.Color.White
        Me.Pic10.Location = New System.Drawing.Point(12, 282)
        Me.Pic10.Name = "Pic10"
        Me.Pic10.Size = New System.Drawing.Size(70, 70)
        Me.Pic10.TabIndex = 11
        Me.Pic10.TabStop = False
        '
        'Pic11
        '
        Me.Pic11.BackColor = System.Drawing.Color.White
        Me.Pic11.Location = New System.Drawing.Point(88, 282)
        Me.Pic11.Name = "Pic11"
        Me.Pic11.Size = New System.Drawing.Size(70, 70)
        Me.Pic11.TabIndex = 12
        Me.Pic11.TabStop = False
        '
        'Pic12
        '
        Me.Pic12.BackColor = System.Drawing.Color.White
        Me.Pic12.Location = New System.Drawing.Point(164, 206)
        Me.Pic12.Name = "Pic12"
        Me.Pic12.Size = New System.Drawing.Size(70, 70)
        Me.Pic12.TabIndex = 13
        Me.Pic12.TabStop = False
        '
        'Pic13
        '
        Me.Pic13.BackColor = System.Drawing.Color.White
        Me.Pic13.Location = New System.Drawing.Point(240, 206)
        Me.Pic13.Name = "Pic13"
        Me.Pic13.Size = New System.Drawing.Size(70, 70)
        Me.Pic13.TabIndex = 14
        Me.Pic13.TabStop = False
        '
        'Pic14
        '
        Me.Pic14.BackColor = System.Drawing.Color.White
        Me.Pic14.Location = New System.Drawing.Point(164, 282)
        Me.Pic14.Name = "Pic14"
        Me.Pic14.Size = New System.Drawing.Size(70, 70)
        Me.Pic14.TabIndex = 15
        Me.Pic14.TabStop = False
        '
        'Pic15
        '
        Me.Pic15.BackColor = System.Drawing.Color.White
        Me.Pic15.Location = New System.Drawing.Point(240, 282)
        Me.Pic15.Name = "Pic15"
        Me.Pic15.Size = New System.Drawing.Size(70, 70)
        Me.Pic15.TabIndex = 16
        Me.Pic15.TabStop = False
        '
        'Lbl0
        '
        Me.Lbl0.AutoSize = True
        Me.Lbl0.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl0.Location = New System.Drawing.Point(0, 68)
        Me.Lbl0.Name = "Lbl0"
        Me.Lbl0.Size = New System.Drawing.Size(51, 56)
        Me.Lbl0.TabIndex = 17
        Me.Lbl0.Text = "4"
        '
        'Lbl1
        '
        Me.Lbl1.AutoSize = True
        Me.Lbl1.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl1.Location = New System.Drawing.Point(88, 71)
        Me.Lbl1.Name = "Lbl1"
        Me.Lbl1.Size = New System.Drawing.Size(51, 56)
        Me.Lbl1.TabIndex = 18
        Me.Lbl1.Text = "4"
        '
        'Lbl2
        '
        Me.Lbl2.AutoSize = True
        Me.Lbl2.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl2.Location = New System.Drawing.Point(0, 147)
        Me.Lbl2.Name = "Lbl2"
        Me.Lbl2.Size = New System.Drawing.Size(51, 56)
        Me.Lbl2.TabIndex = 19
        Me.Lbl2.Text = "4"
        '
        'Lbl3
        '
        Me.Lbl3.AutoSize = True
        Me.Lbl3.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl3.Location = New System.Drawing.Point(88, 147)
        Me.Lbl3.Name = "Lbl3"
        Me.Lbl3.Size = New System.Drawing.Size(51, 56)
        Me.Lbl3.TabIndex = 20
        Me.Lbl3.Text = "4"
        '
        'Lbl4
        '
        Me.Lbl4.AutoSize = True
        Me.Lbl4.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl4.Location = New System.Drawing.Point(164, 88)
        Me.Lbl4.Name = "Lbl4"
        Me.Lbl4.Size = New System.Drawing.Size(51, 56)
        Me.Lbl4.TabIndex = 21
        Me.Lbl4.Text = "4"
        '
        'Lbl5
        '
        Me.Lbl5.AutoSize = True
        Me.Lbl5.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl5.Location = New System.Drawing.Point(240, 88)
        Me.Lbl5.Name = "Lbl5"
        Me.Lbl5.Size = New System.Drawing.Size(51, 56)
        Me.Lbl5.TabIndex = 22
        Me.Lbl5.Text = "4"
        '
        'Lbl6
        '
        Me.Lbl6.AutoSize = True
        Me.Lbl6.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl6.Location = New System.Drawing.Point(154, 147)
        Me.Lbl6.Name = "Lbl6"
        Me.Lbl6.Size = New System.Drawing.Size(51, 56)
        Me.Lbl6.TabIndex = 23
        Me.Lbl6.Text = "4"
        '
        'Lbl7
        '
        Me.Lbl7.AutoSize = True
        Me.Lbl7.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl7.Location = New System.Drawing.Point(240, 147)
        Me.Lbl7.Name = "Lbl7"
        Me.Lbl7.Size = New System.Drawing.Size(51, 56)
        Me.Lbl7.TabIndex = 24
        Me.Lbl7.Text = "4"
        '
        'Lbl8
        '
        Me.Lbl8.AutoSize = True
        Me.Lbl8.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl8.Location = New System.Drawing.Point(0, 223)
        Me.Lbl8.Name = "Lbl8"
        Me.Lbl8.Size = New System.Drawing.Size(51, 56)
        Me.Lbl8.TabIndex = 25
        Me.Lbl8.Text = "4"
        '
        'Lbl9
        '
        Me.Lbl9.AutoSize = True
        Me.Lbl9.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl9.Location = New System.Drawing.Point(88, 223)
        Me.Lbl9.Name = "Lbl9"
        Me.Lbl9.Size = New System.Drawing.Size(51, 56)
        Me.Lbl9.TabIndex = 26
        Me.Lbl9.Text = "4"
        '
        'Lbl10
        '
        Me.Lbl10.AutoSize = True
        Me.Lbl10.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl10.Location = New System.Drawing.Point(12, 296)
        Me.Lbl10.Name = "Lbl10"
        Me.Lbl10.Size = New System.Drawing.Size(51, 56)
        Me.Lbl10.TabIndex = 27
        Me.Lbl10.Text = "4"
        '
        'Lbl11
        '
        Me.Lbl11.AutoSize = True
        Me.Lbl11.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl11.Location = New System.Drawing.Point(88, 296)
        Me.Lbl11.Name = "Lbl11"
        Me.Lbl11.Size = New System.Drawing.Size(51, 56)
        Me.Lbl11.TabIndex = 28
        Me.Lbl11.Text = "4"
        '
        'Lbl12
        '
        Me.Lbl12.AutoSize = True
        Me.Lbl12.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl12.Location = New System.Drawing.Point(164, 223)
        Me.Lbl12.Name = "Lbl12"
        Me.Lbl12.Size = New System.Drawing.Size(51, 56)
        Me.Lbl12.TabIndex = 29
        Me.Lbl12.Text = "4"
        '
        'Lbl13
        '
        Me.Lbl13.AutoSize = True
        Me.Lbl13.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl13.Location = New System.Drawing.Point(240, 223)
        Me.Lbl13.Name = "Lbl13"
        Me.Lbl13.Size = New System.Drawing.Size(51, 56)
        Me.Lbl13.TabIndex = 30
        Me.Lbl13.Text = "4"
        '
        'Lbl14
        '
        Me.Lbl14.AutoSize = True
        Me.Lbl14.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl14.Location = New System.Drawing.Point(164, 296)
        Me.Lbl14.Name = "Lbl14"
        Me.Lbl14.Size = New System.Drawing.Size(51, 56)
        Me.Lbl14.TabIndex = 31
        Me.Lbl14.Text = "4"
        '
        'Lbl15
        '
        Me.Lbl15.AutoSize = True
        Me.Lbl15.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl15.Location = New System.Drawing.Point(240, 296)
        Me.Lbl15.Name = "Lbl15"
        Me.Lbl15.Size = New System.Drawing.Size(51, 56)
        Me.Lbl15.TabIndex = 32
        Me.Lbl15.Text = "4"
        '
        'Lst0
        '
        Me.Lst0.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lst0.FormattingEnabled = True
        Me.Lst0.Location = New System.Drawing.Point(761, 29)
        Me.Lst0.Name = "Lst0"
        Me.Lst0.Size = New System.Drawing.Size(54, 136)
        Me.Lst0.TabIndex = 33
        '
        'Lst1
        '
        Me.Lst1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lst1.FormattingEnabled = True
        Me.Lst1.Location = New System.Drawing.Point(701, 29)
        Me.Lst1.Name = "Lst1"
        Me.Lst1.Size = New System.Drawing.Size(54, 136)
        Me.Lst1.TabIndex = 34
        '
        'Lst2
        '
        Me.Lst2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lst2.FormattingEnabled = True
        Me.Lst2.Location = New System.Drawing.Point(761, 171)
        Me.Lst2.Name = "Lst2"
        Me.Lst2.Size = New System.Drawing.Size(54, 136)
        Me.Lst2.TabIndex = 35
        '
        'Lst3
        '
        Me.Lst3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lst3.FormattingEnabled = True
        Me.Lst3.Location = New System.Drawing.Point(701, 171)
        Me.Lst3.Name = "Lst3"
        Me.Lst3.Size = New System.Drawing.Size(54, 136)
        Me.Lst3.TabIndex = 36
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Cmd4)
        Me.GroupBox1.Controls.Add(Me.Cmd3)
        Me.GroupBox1.Controls.Add(Me.Cmd2)
        Me.GroupBox1.Controls.Add(Me.Cmd1)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(350, 55)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(122, 297)
        Me.GroupBox1.TabIndex = 37
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Eingabehilfe"
        '
        'Cmd1
        '
        Me.Cmd1.Location = New System.Drawing.Point(18, 28)
        Me.Cmd1.Name = "Cmd1"
        Me.Cmd1.Size = New System.Drawing.Size(75, 48)
        Me.Cmd1.TabIndex = 0
        Me.Cmd1.Text = "Cmd1"
        Me.Cmd1.UseVisualStyleBackColor = True
        '
        'Cmd2
        '
        Me.Cmd2.Location = New System.Drawing.Point(18, 92)
        Me.Cmd2.Name = "Cmd2"
        Me.Cmd2.Size = New System.Drawing.Size(75, 48)
        Me.Cmd2.TabIndex = 1
        Me.Cmd2.Text = "Cmd2"
        Me.Cmd2.UseVisualStyleBackColor = True
        '
        'Cmd3
        '
        Me.Cmd3.Location = New System.Drawing.Point(18, 168)
        Me.Cmd3.Name = "Cmd3"
        Me.Cmd3.Size = New System.Drawing.Size(75, 48)
        Me.Cmd3.TabIndex = 2
        Me.Cmd3.Text = "Cmd3"
        Me.Cmd3.UseVisualStyleBackColor = True
        '
        'Cmd4
        '
        Me.Cmd4.Location = New System.Drawing.Point(18, 241)
        Me.Cmd4.Name = "Cmd4"
        Me.Cmd4.Size = New System.Drawing.Size(75, 48)
        Me.Cmd4.TabIndex = 3
        Me.Cmd4.Text = "Cmd4"
        Me.Cmd4.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RadioButton5)
        Me.GroupBox2.Controls.Add(Me.RadioButton4)
        Me.GroupBox2.Controls.Add(Me.RadioButton3)
        Me.GroupBox2.Controls.Add(Me.RadioButton2)
        Me.GroupBox2.Controls.Add(Me.RadioButton1)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(484, 56)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(200, 296)
        Me.GroupBox2.TabIndex = 38
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Optionen"
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(19, 43)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(133, 23)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.Text = "RadioButton1"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(19, 91)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(133, 23)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.Text = "RadioButton2"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Checked = True
        Me.RadioButton3.Location = New System.Drawing.Point(19, 136)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(133, 23)
        Me.RadioButton3.TabIndex = 2
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "RadioButton3"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(19, 180)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(133, 23)
        Me.RadioButton4.TabIndex = 3
        Me.RadioButton4.Text = "RadioButton4"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Location = New System.Drawing.Point(19, 226)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(133, 23)
        Me.RadioButton5.TabIndex = 4
        Me.RadioButton5.Text = "RadioButton5"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'CmdStart
        '
        Me.CmdStart.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdStart.Location = New System.Drawing.Point(31, 404)
        Me.CmdStart.Name = "CmdStart"
        Me.CmdStart.Size = New System.Drawing.Size(174, 49)
        Me.CmdStart.TabIndex = 0
        Me.CmdStart.Text = "CmdStart"
        Me.CmdStart.UseVisualStyleBackColor = True
        '
        'CmdRichtig
        '
        Me.CmdRichtig.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdRichtig.Location = New System.Drawing.Point(31, 459)
        Me.CmdRichtig.Name = "CmdRichtig"
        Me.CmdRichtig.Size = New System.Drawing.Size(174, 49)
        Me.CmdRichtig.TabIndex = 1
        Me.CmdRichtig.Text = "CmdRichtig"
        Me.CmdRichtig.UseVisualStyleBackColor = True
        '
        'CmdAnleitung
        '
        Me.CmdAnleitung.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdAnleitung.Location = New System.Drawing.Point(390, 404)
        Me.CmdAnleitung.Name = "CmdAnleitung"
        Me.CmdAnleitung.Size = New System.Drawing.Size(174, 49)
        Me.CmdAnleitung.TabIndex = 2
        Me.CmdAnleitung.Text = "CmdAnleitung"
        Me.CmdAnleitung.UseVisualStyleBackColor = True
        '
        'CmdEnde
        '
        Me.CmdEnde.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdEnde.Location = New System.Drawing.Point(390, 459)
        Me.CmdEnde.Name = "CmdEnde"
        Me.CmdEnde.Size = New System.Drawing.Size(174, 49)
        Me.CmdEnde.TabIndex = 39
        Me.CmdEnde.Text = "CmdEnde"
        Me.CmdEnde.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.sky_oval_transparent
        Me.PictureBox1.Location = New System.Drawing.Point(231, 403)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(133, 105)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 40
        Me.PictureBox1.TabStop = False
        '
        'MMnuOptionen
        '
        Me.MMnuOptionen.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuOption_3, Me.MnuOptionen_4, Me.MnuOptionen_5, Me.MnuOptionen_6, Me.MnuOPtionen_8})
        Me.MMnuOptionen.Name = "MMnuOptionen"
        Me.MMnuOptionen.Size = New System.Drawing.Size(83, 22)
        Me.MMnuOptionen.Text = "&Optionen"
        '
        'MnuOption_3
        '
        Me.MnuOption_3.Name = "MnuOption_3"
        Me.MnuOption_3.Size = New System.Drawing.Size(210, 22)
        Me.MnuOption_3.Text = "&3 Buchstaben raten"
        '
        'MnuOptionen_4
        '
        Me.MnuOptionen_4.Name = "MnuOptionen_4"
        Me.MnuOptionen_4.Size = New System.Drawing.Size(210, 22)
        Me.MnuOptionen_4.Text = "&4 Buchstaben raten"
        '
        'MnuOptionen_5
        '
        Me.MnuOptionen_5.Checked = True
        Me.MnuOptionen_5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MnuOptionen_5.Name = "MnuOptionen_5"
        Me.MnuOptionen_5.Size = New System.Drawing.Size(210, 22)
        Me.MnuOptionen_5.Text = "&5 Zahlen raten"
        '
        'MnuOptionen_6
        '
        Me.MnuOptionen_6.Name = "MnuOptionen_6"
        Me.MnuOptionen_6.Size = New System.Drawing.Size(210, 22)
        Me.MnuOptionen_6.Text = "&6 Buchstaben raten"
        '
        'MnuOPtionen_8
        '
        Me.MnuOPtionen_8.Name = "MnuOPtionen_8"
        Me.MnuOPtionen_8.Size = New System.Drawing.Size(210, 22)
        Me.MnuOPtionen_8.Text = "&8 Buchstaben raten"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(847, 540)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.CmdEnde)
        Me.Controls.Add(Me.CmdAnleitung)
        Me.Controls.Add(Me.CmdRichtig)
        Me.Controls.Add(Me.CmdStart)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Lst3)
        Me.Controls.Add(Me.Lst2)
        Me.Controls.Add(Me.Lst1)
        Me.Controls.Add(Me.Lst0)
        Me.Controls.Add(Me.Lbl15)
        Me.Controls.Add(Me.Lbl14)
        Me.Controls.Add(Me.Lbl13)
        Me.Controls.Add(Me.Lbl12)
        Me.Controls.Add(Me.Lbl11)
        Me.Controls.Add(Me.Lbl10)
        Me.Controls.Add(Me.Lbl9)
        Me.Controls.Add(Me.Lbl8)
        Me.Controls.Add(Me.Lbl7)
        Me.Controls.Add(Me.Lbl6)
        Me.Controls.Add(Me.Lbl5)
        Me.Controls.Add(Me.Lbl4)
        Me.Controls.Add(Me.Lbl3)
        Me.Controls.Add(Me.Lbl2)
        Me.Controls.Add(Me.Lbl1)
        Me.Controls.Add(Me.Lbl0)
        Me.Controls.Add(Me.Pic15)
        Me.Controls.Add(Me.Pic14)
        Me.Controls.Add(Me.Pic13)
        Me.Controls.Add(Me.Pic12)
        Me.Controls.Add(Me.Pic11)
        Me.Controls.Add(Me.Pic10)
        Me.Controls.Add(Me.Pic9)
        Me.Controls.Add(Me.Pic8)
        Me.Controls.Add(Me.Pic7)
        Me.Controls.Add(Me.Pic6)
        Me.Controls.Add(Me.Pic5)
        Me.Controls.Add(Me.Pic4)
        Me.Controls.Add(Me.Pic3)
        Me.Controls.Add(Me.Pic2)
        Me.Controls.Add(Me.Pic1)
        Me.Controls.Add(Me.Pic0)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form1"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.Pic0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents MnuSpiel As ToolStripMenuItem
    Friend WithEvents MnuInfo As ToolStripMenuItem
    Friend WithEvents MnuSpiel_neu As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents MnuSpiel_Ende As ToolStripMenuItem
    Friend WithEvents MnuInfo_allgemein As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents MnuInfo_Anleitung As ToolStripMenuItem
    Friend WithEvents Pic0 As PictureBox
    Friend WithEvents Pic1 As PictureBox
    Friend WithEvents Pic2 As PictureBox
    Friend WithEvents Pic3 As PictureBox
    Friend WithEvents Pic4 As PictureBox
    Friend WithEvents Pic5 As PictureBox
    Friend WithEvents Pic6 As PictureBox
    Friend WithEvents Pic7 As PictureBox
    Friend WithEvents Pic8 As PictureBox
    Friend WithEvents Pic9 As PictureBox
    Friend WithEvents Pic10 As PictureBox
    Friend WithEvents Pic11 As PictureBox
    Friend WithEvents Pic12 As PictureBox
    Friend WithEvents Pic13 As PictureBox
    Friend WithEvents Pic14 As PictureBox
    Friend WithEvents Pic15 As PictureBox
    Friend WithEvents Lbl0 As Label
    Friend WithEvents Lbl1 As Label
    Friend WithEvents Lbl2 As Label
    Friend WithEvents Lbl3 As Label
    Friend WithEvents Lbl4 As Label
    Friend WithEvents Lbl5 As Label
    Friend WithEvents Lbl6 As Label
    Friend WithEvents Lbl7 As Label
    Friend WithEvents Lbl8 As Label
    Friend WithEvents Lbl9 As Label
    Friend WithEvents Lbl10 As Label
    Friend WithEvents Lbl11 As Label
    Friend WithEvents Lbl12 As Label
    Friend WithEvents Lbl13 As Label
    Friend WithEvents Lbl14 As Label
    Friend WithEvents Lbl15 As Label
    Friend WithEvents Lst0 As ListBox
    Friend WithEvents Lst1 As ListBox
    Friend WithEvents Lst2 As ListBox
    Friend WithEvents Lst3 As ListBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Cmd4 As Button
    Friend WithEvents Cmd3 As Button
    Friend WithEvents Cmd2 As Button
    Friend WithEvents Cmd1 As Button
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents RadioButton5 As RadioButton
    Friend WithEvents RadioButton4 As RadioButton
    Friend WithEvents RadioButton3 As RadioButton
    Friend WithEvents RadioButton2 As RadioButton
    Friend WithEvents RadioButton1 As RadioButton
    Friend WithEvents CmdStart As Button
    Friend WithEvents CmdRichtig As Button
    Friend WithEvents CmdAnleitung As Button
    Friend WithEvents CmdEnde As Button
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents MMnuOptionen As ToolStripMenuItem
    Friend WithEvents MnuOption_3 As ToolStripMenuItem
    Friend WithEvents MnuOptionen_4 As ToolStripMenuItem
    Friend WithEvents MnuOptionen_5 As ToolStripMenuItem
    Friend WithEvents MnuOptionen_6 As ToolStripMenuItem
    Friend WithEvents MnuOPtionen_8 As ToolStripMenuItem
End Class
