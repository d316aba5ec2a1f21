<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.CmdBegriff = New System.Windows.Forms.Button()
        Me.CmdEnde = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.MnuSpiele = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuSpiel_neu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.MnuSpiel_Ende = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuSounds = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuSound_an = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuSound_aus = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuInformation = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuInfo_anleitung = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.MnuInfo_allgemei = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuSpiel = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuSound = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuStufe = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Txt14 = New System.Windows.Forms.TextBox()
        Me.Txt13 = New System.Windows.Forms.TextBox()
        Me.Txt12 = New System.Windows.Forms.TextBox()
        Me.Txt11 = New System.Windows.Forms.TextBox()
        Me.Txt10 = New System.Windows.Forms.TextBox()
        Me.Txt9 = New System.Windows.Forms.TextBox()
        Me.Txt8 = New System.Windows.Forms.TextBox()
        Me.Txt7 = New System.Windows.Forms.TextBox()
        Me.Txt6 = New System.Windows.Forms.TextBox()
        Me.Txt5 = New System.Windows.Forms.TextBox()
        Me.Txt4 = New System.Windows.Forms.TextBox()
        Me.Txt3 = New System.Windows.Forms.TextBox()
        Me.Txt2 = New System.Windows.Forms.TextBox()
        Me.Txt1 = New System.Windows.Forms.TextBox()
        Me.Txt0 = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CmdZ = New System.Windows.Forms.Button()
        Me.CmdY = New System.Windows.Forms.Button()
        Me.CmdX = New System.Windows.Forms.Button()
        Me.CmdW = New System.Windows.Forms.Button()
        Me.CmdV = New System.Windows.Forms.Button()
        Me.CmdU = New System.Windows.Forms.Button()
        Me.CmdT = New System.Windows.Forms.Button()
        Me.CmdS = New System.Windows.Forms.Button()
        Me.CmdR = New System.Windows.Forms.Button()
        Me.CmdQ = New System.Windows.Forms.Button()
        Me.CmdP = New System.Windows.Forms.Button()
        Me.CmdO = New System.Windows.Forms.Button()
        Me.CmdN = New System.Windows.Forms.Button()
        Me.CmdM = New System.Windows.Forms.Button()
        Me.CmdL = New System.Windows.Forms.Button()
        Me.CmdK = New System.Windows.Forms.Button()
        Me.CmdJ = New System.Windows.Forms.Button()
        Me.CmdI = New System.Windows.Forms.Button()
        Me.CmdH = New System.Windows.Forms.Button()
        Me.CmdG = New System.Windows.Forms.Button()
        Me.CmdF = New System.Windows.Forms.Button()
        Me.CmdE = New System.Windows.Forms.Button()
        Me.CmdD = New System.Windows.Forms.Button()
        Me.CmdC = New System.Windows.Forms.Button()
        Me.CmdB = New System.Windows.Forms.Button()
        Me.CmdA = New System.Windows.Forms.Button()
        Me.LblInfo = New System.Windows.Forms.Label()
        Me.Pic0 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LblEnde = New System.Windows.Forms.Label()
        Me.LblAktuell = New System.Windows.Forms.Label()
        Me.LbLAlle = New System.Windows.Forms.Label()
        Me.LstAlle = New System.Windows.Forms.ListBox()
        Me.LstPosition = New System.Windows.Forms.ListBox()
        Me.TxtBegriff = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.LblInfoPunkt = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.Pic0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'CmdBegriff
        '
        Me.CmdBegriff.Location = New System.Drawing.Point(30, 378)
        Me.CmdBegriff.Name = "CmdBegriff"
        Me.CmdBegriff.Size = New System.Drawing.Size(182, 43)
        Me.CmdBegriff.TabIndex = 0
        Me.CmdBegriff.Text = "CmdBegriff"
        Me.CmdBegriff.UseVisualStyleBackColor = True
        '
        'CmdEnde
        '
        Me.CmdEnde.Location = New System.Drawing.Point(591, 378)
        Me.CmdEnde.Name = "CmdEnde"
        Me.CmdEnde.Size = New System.Drawing.Size(182, 43)
        Me.CmdEnde.TabIndex = 26
        Me.CmdEnde.Text = "CmdEnde"
        Me.CmdEnde.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuSpiele, Me.MnuSounds, Me.MnuInformation})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(800, 26)
        Me.MenuStrip1.TabIndex = 2
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'MnuSpiele
        '
        Me.MnuSpiele.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuSpiel_neu, Me.ToolStripSeparator1, Me.MnuSpiel_Ende})
        Me.MnuSpiele.Name = "MnuSpiele"
        Me.MnuSpiele.Size = New System.Drawing.Size(56, 22)
        Me.MnuSpiele.Text = "&Spiel"
        '
        'MnuSpiel_neu
        '
        Me.MnuSpiel_neu.Name = "MnuSpiel_neu"
        Me.MnuSpiel_neu.Size = New System.Drawing.Size(280, 22)
        Me.MnuSpiel_neu.Text = "&Neues Spiel                ALT + N"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(277, 6)
        '
        'MnuSpiel_Ende
        '
        Me.MnuSpiel_Ende.Name = "MnuSpiel_Ende"
        Me.MnuSpiel_Ende.Size = New System.Drawing.Size(280, 22)
        Me.MnuSpiel_Ende.Text = "Spiel b&eenden           ALT + E"
        '
        'MnuSounds
        '
        Me.MnuSounds.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuSound_an, Me.MnuSound_aus})
        Me.MnuSounds.Name = "MnuSounds"
        Me.MnuSounds.Size = New System.Drawing.Size(65, 22)
        Me.MnuSounds.Text = "S&ound"
        '
        'MnuSound_an
        '
        Me.MnuSound_an.Checked = True
        Me.MnuSound_an.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MnuSound_an.Name = "MnuSound_an"
        Me.MnuSound_an.Size = New System.Drawing.Size(150, 22)
        Me.MnuSound_an.Text = "Sound &an"
        '
        'MnuSound_aus
        '
        Me.MnuSound_aus.Name = "MnuSound_aus"
        Me.MnuSound_aus.Size = New System.Drawing.Size(150, 22)
        Me.MnuSound_aus.Text = "Sound a&us"
        '
        'MnuInformation
        '
        Me.MnuInformation.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuInfo_anleitung, Me.ToolStripSeparator2, Me.MnuInfo_allgemei})
        Me.MnuInformation.Name = "MnuInformation"
        Me.MnuInformation.Size = New System.Drawing.Size(113, 22)
        Me.MnuInformation.Text = "&Informationen"
        '
        'MnuInfo_anleitung
        '
        Me.MnuInfo_anleitung.Name = "MnuInfo_anleitung"
        Me.MnuInfo_anleitung.Size = New System.Drawing.Size(253, 22)
        Me.MnuInfo_anleitung.Text = "Spie&lanleitung...            F1"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(250, 6)
        '
        'MnuInfo_allgemei
        '
        Me.MnuInfo_allgemei.Name = "MnuInfo_allgemei"
        Me.MnuInfo_allgemei.Size = New System.Drawing.Size(253, 22)
        Me.MnuInfo_allgemei.Text = "A&llgemeines..."
        '
        'MnuSpiel
        '
        Me.MnuSpiel.Name = "MnuSpiel"
        Me.MnuSpiel.Size = New System.Drawing.Size(56, 22)
        Me.MnuSpiel.Text = "&Spiel"
        '
        'MnuSound
        '
        Me.MnuSound.Name = "MnuSound"
        Me.MnuSound.Size = New System.Drawing.Size(65, 22)
        Me.MnuSound.Text = "S&ound"
        '
        'MnuStufe
        '
        Me.MnuStufe.Name = "MnuStufe"
        Me.MnuStufe.Size = New System.Drawing.Size(89, 22)
        Me.MnuStufe.Text = "Spielstu&fe"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Txt14)
        Me.GroupBox1.Controls.Add(Me.Txt13)
        Me.GroupBox1.Controls.Add(Me.Txt12)
        Me.GroupBox1.Controls.Add(Me.Txt11)
        Me.GroupBox1.Controls.Add(Me.Txt10)
        Me.GroupBox1.Controls.Add(Me.Txt9)
        Me.GroupBox1.Controls.Add(Me.Txt8)
        Me.GroupBox1.Controls.Add(Me.Txt7)
        Me.GroupBox1.Controls.Add(Me.Txt6)
        Me.GroupBox1.Controls.Add(Me.Txt5)
        Me.GroupBox1.Controls.Add(Me.Txt4)
        Me.GroupBox1.Controls.Add(Me.Txt3)
        Me.GroupBox1.Controls.Add(Me.Txt2)
        Me.GroupBox1.Controls.Add(Me.Txt1)
        Me.GroupBox1.Controls.Add(Me.Txt0)
        Me.GroupBox1.Location = New System.Drawing.Point(19, 45)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(783, 88)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "GroupBox1"
        '
        'Txt14
        '
        Me.Txt14.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt14.Location = New System.Drawing.Point(727, 25)
        Me.Txt14.Name = "Txt14"
        Me.Txt14.Size = New System.Drawing.Size(45, 48)
        Me.Txt14.TabIndex = 14
        Me.Txt14.Text = "W"
        '
        'Txt13
        '
        Me.Txt13.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt13.Location = New System.Drawing.Point(676, 25)
        Me.Txt13.Name = "Txt13"
        Me.Txt13.Size = New System.Drawing.Size(45, 48)
        Me.Txt13.TabIndex = 13
        Me.Txt13.Text = "W"
        '
        'Txt12
        '
        Me.Txt12.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt12.Location = New System.Drawing.Point(625, 25)
        Me.Txt12.Name = "Txt12"
        Me.Txt12.Size = New System.Drawing.Size(45, 48)
        Me.Txt12.TabIndex = 12
        Me.Txt12.Text = "W"
        '
        'Txt11
        '
        Me.Txt11.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt11.Location = New System.Drawing.Point(572, 26)
        Me.Txt11.Name = "Txt11"
        Me.Txt11.Size = New System.Drawing.Size(45, 48)
        Me.Txt11.TabIndex = 11
        Me.Txt11.Text = "W"
        '
        'Txt10
        '
        Me.Txt10.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt10.Location = New System.Drawing.Point(521, 26)
        Me.Txt10.Name = "Txt10"
        Me.Txt10.Size = New System.Drawing.Size(45, 48)
        Me.Txt10.TabIndex = 10
        Me.Txt10.Text = "W"
        '
        'Txt9
        '
        Me.Txt9.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt9.Location = New System.Drawing.Point(470, 25)
        Me.Txt9.Name = "Txt9"
        Me.Txt9.Size = New System.Drawing.Size(45, 48)
        Me.Txt9.TabIndex = 9
        Me.Txt9.Text = "W"
        '
        'Txt8
        '
        Me.Txt8.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt8.Location = New System.Drawing.Point(419, 25)
        Me.Txt8.Name = "Txt8"
        Me.Txt8.Size = New System.Drawing.Size(45, 48)
        Me.Txt8.TabIndex = 8
        Me.Txt8.Text = "W"
        '
        'Txt7
        '
        Me.Txt7.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt7.Location = New System.Drawing.Point(368, 25)
        Me.Txt7.Name = "Txt7"
        Me.Txt7.Size = New System.Drawing.Size(45, 48)
        Me.Txt7.TabIndex = 7
        Me.Txt7.Text = "W"
        '
        'Txt6
        '
        Me.Txt6.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt6.Location = New System.Drawing.Point(317, 26)
        Me.Txt6.Name = "Txt6"
        Me.Txt6.Size = New System.Drawing.Size(45, 48)
        Me.Txt6.TabIndex = 6
        Me.Txt6.Text = "W"
        '
        'Txt5
        '
        Me.Txt5.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt5.Location = New System.Drawing.Point(266, 25)
        Me.Txt5.Name = "Txt5"
        Me.Txt5.Size = New System.Drawing.Size(45, 48)
        Me.Txt5.TabIndex = 5
        Me.Txt5.Text = "W"
        '
        'Txt4
        '
        Me.Txt4.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt4.Location = New System.Drawing.Point(215, 25)
        Me.Txt4.Name = "Txt4"
        Me.Txt4.Size = New System.Drawing.Size(45, 48)
        Me.Txt4.TabIndex = 4
        Me.Txt4.Text = "W"
        '
        'Txt3
        '
        Me.Txt3.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt3.Location = New System.Drawing.Point(164, 26)
        Me.Txt3.Name = "Txt3"
        Me.Txt3.Size = New System.Drawing.Size(45, 48)
        Me.Txt3.TabIndex = 3
        Me.Txt3.Text = "W"
        '
        'Txt2
        '
        Me.Txt2.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt2.Location = New System.Drawing.Point(113, 26)
        Me.Txt2.Name = "Txt2"
        Me.Txt2.Size = New System.Drawing.Size(45, 48)
        Me.Txt2.TabIndex = 2
        Me.Txt2.Text = "W"
        '
        'Txt1
        '
        Me.Txt1.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt1.Location = New System.Drawing.Point(62, 25)
        Me.Txt1.Name = "Txt1"
        Me.Txt1.Size = New System.Drawing.Size(45, 48)
        Me.Txt1.TabIndex = 1
        Me.Txt1.Text = "W"
        '
        'Txt0
        '
        Me.Txt0.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt0.Location = New System.Drawing.Point(11, 26)
        Me.Txt0.Name = "Txt0"
        Me.Txt0.Size = New System.Drawing.Size(45, 48)
        Me.Txt0.TabIndex = 0
        Me.Txt0.Text = "W"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CmdZ)
        Me.GroupBox2.Controls.Add(Me.CmdY)
        Me.GroupBox2.Controls.Add(Me.CmdX)
        Me.GroupBox2.Controls.Add(Me.CmdW)
        Me.GroupBox2.Controls.Add(Me.CmdV)
        Me.GroupBox2.Controls.Add(Me.CmdU)
        Me.GroupBox2.Controls.Add(Me.CmdT)
        Me.GroupBox2.Controls.Add(Me.CmdS)
        Me.GroupBox2.Controls.Add(Me.CmdR)
        Me.GroupBox2.Controls.Add(Me.CmdQ)
        Me.GroupBox2.Controls.Add(Me.CmdP)
        Me.GroupBox2.Controls.Add(Me.CmdO)
        Me.GroupBox2.Controls.Add(Me.CmdN)
        Me.GroupBox2.Controls.Add(Me.CmdM)
        Me.GroupBox2.Controls.Add(Me.CmdL)
        Me.GroupBox2.Controls.Add(Me.CmdK)
        Me.GroupBox2.Controls.Add(Me.CmdJ)
        Me.GroupBox2.Controls.Add(Me.CmdI)
        Me.GroupBox2.Controls.Add(Me.CmdH)
        Me.GroupBox2.Controls.Add(Me.CmdG)
        Me.GroupBox2.Controls.Add(Me.CmdF)
        Me.GroupBox2.Controls.Add(Me.CmdE)
        Me.GroupBox2.Controls.Add(Me.CmdD)
        Me.GroupBox2.Controls.Add(Me.CmdC)
        Me.GroupBox2.Controls.Add(Me.CmdB)
        Me.GroupBox2.Controls.Add(Me.CmdA)
        Me.GroupBox2.Location = New System.Drawing.Point(62, 139)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(456, 176)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "GroupBox2"
        '
        'CmdZ
        '
        Me.CmdZ.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdZ.Location = New System.Drawing.Point(351, 121)
        Me.CmdZ.Name = "CmdZ"
        Me.CmdZ.Size = New System.Drawing.Size(42, 40)
        Me.CmdZ.TabIndex = 25
        Me.CmdZ.Text = "Z"
        Me.CmdZ.UseVisualStyleBackColor = True
        '
        'CmdY
        '
        Me.CmdY.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdY.Location = New System.Drawing.Point(303, 121)
        Me.CmdY.Name = "CmdY"
        Me.CmdY.Size = New System.Drawing.Size(42, 40)
        Me.CmdY.TabIndex = 24
        Me.CmdY.Text = "Y"
        Me.CmdY.UseVisualStyleBackColor = True
        '
        'CmdX
        '
        Me.CmdX.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdX.Location = New System.Drawing.Point(258, 121)
        Me.CmdX.Name = "CmdX"
        Me.CmdX.Size = New System.Drawing.Size(42, 40)
        Me.CmdX.TabIndex = 23
        Me.CmdX.Text = "X"
        Me.CmdX.UseVisualStyleBackColor = True
        '
        'CmdW
        '
        Me.CmdW.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdW.Location = New System.Drawing.Point(207, 121)
        Me.CmdW.Name = "CmdW"
        Me.CmdW.Size = New System.Drawing.Size(42, 40)
        Me.CmdW.TabIndex = 22
        Me.CmdW.Text = "W"
        Me.CmdW.UseVisualStyleBackColor = True
        '
        'CmdV
        '
        Me.CmdV.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdV.Location = New System.Drawing.Point(159, 121)
        Me.CmdV.Name = "CmdV"
        Me.CmdV.Size = New System.Drawing.Size(42, 40)
        Me.CmdV.TabIndex = 21
        Me.CmdV.Text = "V"
        Me.CmdV.UseVisualStyleBackColor = True
        '
        'CmdU
        '
        Me.CmdU.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdU.Location = New System.Drawing.Point(111, 121)
        Me.CmdU.Name = "CmdU"
        Me.CmdU.Size = New System.Drawing.Size(42, 40)
        Me.CmdU.TabIndex = 20
        Me.CmdU.Text = "U"
        Me.CmdU.UseVisualStyleBackColor = True
        '
        'CmdT
        '
        Me.CmdT.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdT.Location = New System.Drawing.Point(63, 121)
        Me.CmdT.Name = "CmdT"
        Me.CmdT.Size = New System.Drawing.Size(42, 40)
        Me.CmdT.TabIndex = 19
        Me.CmdT.Text = "T"
        Me.CmdT.UseVisualStyleBackColor = True
        '
        'CmdS
        '
        Me.CmdS.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdS.Location = New System.Drawing.Point(15, 121)
        Me.CmdS.Name = "CmdS"
        Me.CmdS.Size = New System.Drawing.Size(42, 40)
        Me.CmdS.TabIndex = 18
        Me.CmdS.Text = "S"
        Me.CmdS.UseVisualStyleBackColor = True
        '
        'CmdR
        '
        Me.CmdR.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdR.Location = New System.Drawing.Point(399, 75)
        Me.CmdR.Name = "CmdR"
        Me.CmdR.Size = New System.Drawing.Size(42, 40)
        Me.CmdR.TabIndex = 17
        Me.CmdR.Text = "R"
        Me.CmdR.UseVisualStyleBackColor = True
        '
        'CmdQ
        '
        Me.CmdQ.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdQ.Location = New System.Drawing.Point(351, 75)
        Me.CmdQ.Name = "CmdQ"
        Me.CmdQ.Size = New System.Drawing.Size(42, 40)
        Me.CmdQ.TabIndex = 16
        Me.CmdQ.Text = "Q"
        Me.CmdQ.UseVisualStyleBackColor = True
        '
        'CmdP
        '
        Me.CmdP.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdP.Location = New System.Drawing.Point(303, 75)
        Me.CmdP.Name = "CmdP"
        Me.CmdP.Size = New System.Drawing.Size(42, 40)
        Me.CmdP.TabIndex = 15
        Me.CmdP.Text = "P"
        Me.CmdP.UseVisualStyleBackColor = True
        '
        'CmdO
        '
        Me.CmdO.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdO.Location = New System.Drawing.Point(255, 75)
        Me.CmdO.Name = "CmdO"
        Me.CmdO.Size = New System.Drawing.Size(42, 40)
        Me.CmdO.TabIndex = 14
        Me.CmdO.Text = "O"
        Me.CmdO.UseVisualStyleBackColor = True
        '
        'CmdN
        '
        Me.CmdN.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdN.Location = New System.Drawing.Point(207, 75)
        Me.CmdN.Name = "CmdN"
        Me.CmdN.Size = New System.Drawing.Size(42, 40)
        Me.CmdN.TabIndex = 13
        Me.CmdN.Text = "N"
        Me.CmdN.UseVisualStyleBackColor = True
        '
        'CmdM
        '
        Me.CmdM.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdM.Location = New System.Drawing.Point(159, 75)
        Me.CmdM.Name = "CmdM"
        Me.CmdM.Size = New System.Drawing.Size(42, 40)
        Me.CmdM.TabIndex = 12
        Me.CmdM.Text = "M"
        Me.CmdM.UseVisualStyleBackColor = True
        '
        'CmdL
        '
        Me.CmdL.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdL.Location = New System.Drawing.Point(111, 75)
        Me.CmdL.Name = "CmdL"
        Me.CmdL.Size = New System.Drawing.Size(42, 40)
        Me.CmdL.TabIndex = 11
        Me.CmdL.Text = "L"
        Me.CmdL.UseVisualStyleBackColor = True
        '
        'CmdK
        '
        Me.CmdK.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdK.Location = New System.Drawing.Point(63, 75)
        Me.CmdK.Name = "CmdK"
        Me.CmdK.Size = New System.Drawing.Size(42, 40)
        Me.CmdK.TabIndex = 10
        Me.CmdK.Text = "K"
        Me.CmdK.UseVisualStyleBackColor = True
        '
        'CmdJ
        '
        Me.CmdJ.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdJ.Location = New System.Drawing.Point(15, 75)
        Me.CmdJ.Name = "CmdJ"
        Me.CmdJ.Size = New System.Drawing.Size(42, 40)
        Me.CmdJ.TabIndex = 9
        Me.CmdJ.Text = "J"
        Me.CmdJ.UseVisualStyleBackColor = True
        '
        'CmdI
        '
        Me.CmdI.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdI.Location = New System.Drawing.Point(399, 29)
        Me.CmdI.Name = "CmdI"
        Me.CmdI.Size = New System.Drawing.Size(42, 40)
        Me.CmdI.TabIndex = 8
        Me.CmdI.Text = "I"
        Me.CmdI.UseVisualStyleBackColor = True
        '
        'CmdH
        '
        Me.CmdH.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdH.Location = New System.Drawing.Point(351, 29)
        Me.CmdH.Name = "CmdH"
        Me.CmdH.Size = New System.Drawing.Size(42, 40)
        Me.CmdH.TabIndex = 7
        Me.CmdH.Text = "H"
        Me.CmdH.UseVisualStyleBackColor = True
        '
        'CmdG
        '
        Me.CmdG.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdG.Location = New System.Drawing.Point(303, 29)
        Me.CmdG.Name = "CmdG"
        Me.CmdG.Size = New System.Drawing.Size(42, 40)
        Me.CmdG.TabIndex = 6
        Me.CmdG.Text = "G"
        Me.CmdG.UseVisualStyleBackColor = True
        '
        'CmdF
        '
        Me.CmdF.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdF.Location = New System.Drawing.Point(255, 29)
        Me.CmdF.Name = "CmdF"
        Me.CmdF.Size = New System.Drawing.Size(42, 40)
        Me.CmdF.TabIndex = 5
        Me.CmdF.Text = "F"
        Me.CmdF.UseVisualStyleBackColor = True
        '
        'CmdE
        '
        Me.CmdE.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdE.Location = New System.Drawing.Point(207, 29)
        Me.CmdE.Name = "CmdE"
        Me.CmdE.Size = New System.Drawing.Size(42, 40)
        Me.CmdE.TabIndex = 4
        Me.CmdE.Text = "E"
        Me.CmdE.UseVisualStyleBackColor = True
        '
        'CmdD
        '
        Me.CmdD.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdD.Location = New System.Drawing.Point(159, 29)
        Me.CmdD.Name = "CmdD"
        Me.CmdD.Size = New System.Drawing.Size(42, 40)
        Me.CmdD.TabIndex = 3
        Me.CmdD.Text = "D"
        Me.CmdD.UseVisualStyleBackColor = True
        '
        'CmdC
        '
        Me.CmdC.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdC.Location = New System.Drawing.Point(111, 29)
        Me.CmdC.Name = "CmdC"
        Me.CmdC.Size = New System.Drawing.Size(42, 40)
        Me.CmdC.TabIndex = 2
        Me.CmdC.Text = "C"
        Me.CmdC.UseVisualStyleBackColor = True
        '
        'CmdB
        '
        Me.CmdB.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdB.Location = New System.Drawing.Point(63, 29)
        Me.CmdB.Name = "CmdB"
        Me.CmdB.Size = New System.Drawing.Size(42, 40)
        Me.CmdB.TabIndex = 1
        Me.CmdB.Text = "B"
        Me.CmdB.UseVisualStyleBackColor = True
        '
        'CmdA
        '
        Me.CmdA.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdA.Location = New System.Drawing.Point(15, 29)
        Me.CmdA.Name = "CmdA"
        Me.CmdA.Size = New System.Drawing.Size(42, 40)
        Me.CmdA.TabIndex = 0
        Me.CmdA.Text = "A"
        Me.CmdA.UseVisualStyleBackColor = True
        '
        'LblInfo
        '
        Me.LblInfo.AutoSize = True
        Me.LblInfo.ForeColor = System.Drawing.Color.Blue
        Me.LblInfo.Location = New System.Drawing.Point(62, 318)
        Me.LblInfo.Name = "LblInfo"
        Me.LblInfo.Size = New System.Drawing.Size(62, 19)
        Me.LblInfo.TabIndex = 5
        Me.LblInfo.Text = "LblInfo"
        '
        'Pic0
        '
        Me.Pic0.Image = My.Resources.Resources.man_1
        Me.Pic0.Location = New System.Drawing.Point(680, 150)
        Me.Pic0.Name = "Pic0"
        Me.Pic0.Size = New System.Drawing.Size(111, 200)
        Me.Pic0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic0.TabIndex = 6
        Me.Pic0.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(413, 368)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(69, 19)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Punkte:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(387, 405)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(101, 19)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Alle Punkte:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(232, 405)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(98, 19)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Spielrunde:"
        '
        'LblEnde
        '
        Me.LblEnde.AutoSize = True
        Me.LblEnde.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEnde.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LblEnde.Location = New System.Drawing.Point(323, 397)
        Me.LblEnde.Name = "LblEnde"
        Me.LblEnde.Size = New System.Drawing.Size(109, 29)
        Me.LblEnde.TabIndex = 10
        Me.LblEnde.Text = "LblEnde"
        '
        'LblAktuell
        '
        Me.LblAktuell.AutoSize = True
        Me.LblAktuell.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAktuell.ForeColor = System.Drawing.Color.Green
        Me.LblAktuell.Location = New System.Drawing.Point(479, 358)
        Me.LblAktuell.Name = "LblAktuell"
        Me.LblAktuell.Size = New System.Drawing.Size(130, 29)
        Me.LblAktuell.TabIndex = 11
        Me.LblAktuell.Text = "LblAktuell"
        '
        'LbLAlle
        '
        Me.LbLAlle.AutoSize = True
        Me.LbLAlle.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbLAlle.ForeColor = System.Drawing.Color.Blue
        Me.LbLAlle.Location = New System.Drawing.Point(489, 397)
        Me.LbLAlle.Name = "LbLAlle"
        Me.LbLAlle.Size = New System.Drawing.Size(110, 34)
        Me.LbLAlle.TabIndex = 12
        Me.LbLAlle.Text = "LblAlle"
        '
        'LstAlle
        '
        Me.LstAlle.FormattingEnabled = True
        Me.LstAlle.Location = New System.Drawing.Point(826, 58)
        Me.LstAlle.Name = "LstAlle"
        Me.LstAlle.Size = New System.Drawing.Size(170, 80)
        Me.LstAlle.TabIndex = 13
        '
        'LstPosition
        '
        Me.LstPosition.FormattingEnabled = True
        Me.LstPosition.Location = New System.Drawing.Point(832, 181)
        Me.LstPosition.Name = "LstPosition"
        Me.LstPosition.Size = New System.Drawing.Size(120, 80)
        Me.LstPosition.TabIndex = 14
        '
        'TxtBegriff
        '
        Me.TxtBegriff.Location = New System.Drawing.Point(834, 283)
        Me.TxtBegriff.Name = "TxtBegriff"
        Me.TxtBegriff.Size = New System.Drawing.Size(162, 26)
        Me.TxtBegriff.TabIndex = 15
        Me.TxtBegriff.Text = "TxtBegriff"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.RadioButton3)
        Me.GroupBox3.Controls.Add(Me.RadioButton2)
        Me.GroupBox3.Controls.Add(Me.RadioButton1)
        Me.GroupBox3.Location = New System.Drawing.Point(532, 150)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(142, 165)
        Me.GroupBox3.TabIndex = 16
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "GroupBox3"
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(16, 118)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(133, 23)
        Me.RadioButton3.TabIndex = 2
        Me.RadioButton3.Text = "RadioButton3"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Checked = True
        Me.RadioButton2.Location = New System.Drawing.Point(14, 74)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(133, 23)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "RadioButton2"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(14, 33)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(133, 23)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.Text = "RadioButton1"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'LblInfoPunkt
        '
        Me.LblInfoPunkt.AutoSize = True
        Me.LblInfoPunkt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LblInfoPunkt.Location = New System.Drawing.Point(66, 356)
        Me.LblInfoPunkt.Name = "LblInfoPunkt"
        Me.LblInfoPunkt.Size = New System.Drawing.Size(107, 19)
        Me.LblInfoPunkt.TabIndex = 27
        Me.LblInfoPunkt.Text = "LblInfoPunkt"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(854, 332)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(60, 19)
        Me.Label4.TabIndex = 28
        Me.Label4.Text = "Label4"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 433)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.LblInfoPunkt)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.TxtBegriff)
        Me.Controls.Add(Me.LstPosition)
        Me.Controls.Add(Me.LstAlle)
        Me.Controls.Add(Me.LbLAlle)
        Me.Controls.Add(Me.LblAktuell)
        Me.Controls.Add(Me.LblEnde)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Pic0)
        Me.Controls.Add(Me.LblInfo)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.CmdEnde)
        Me.Controls.Add(Me.CmdBegriff)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form1"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.Pic0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents CmdBegriff As Button
    Friend WithEvents CmdEnde As Button
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents MnuSpiel As ToolStripMenuItem
    Friend WithEvents MnuSound As ToolStripMenuItem
    Friend WithEvents MnuStufe As ToolStripMenuItem
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Txt2 As TextBox
    Friend WithEvents Txt1 As TextBox
    Friend WithEvents Txt0 As TextBox
    Friend WithEvents Txt5 As TextBox
    Friend WithEvents Txt4 As TextBox
    Friend WithEvents Txt3 As TextBox
    Friend WithEvents Txt10 As TextBox
    Friend WithEvents Txt9 As TextBox
    Friend WithEvents Txt8 As TextBox
    Friend WithEvents Txt7 As TextBox
    Friend WithEvents Txt6 As TextBox
    Friend WithEvents Txt14 As TextBox
    Friend WithEvents Txt13 As TextBox
    Friend WithEvents Txt12 As TextBox
    Friend WithEvents Txt11 As TextBox
    Friend WithEvents CmdA As Button
    Friend WithEvents CmdC As Button
    Friend WithEvents CmdB As Button
    Friend WithEvents CmdD As Button
    Friend WithEvents CmdG As Button
    Friend WithEvents CmdF As Button
    Friend WithEvents CmdE As Button
    Friend WithEvents CmdH As Button
    Friend WithEvents CmdI As Button
    Friend WithEvents CmdK As Button
    Friend WithEvents CmdJ As Button
    Friend WithEvents CmdM As Button
    Friend WithEvents CmdL As Button
    Friend WithEvents CmdP As Button
    Friend WithEvents CmdO As Button
    Friend WithEvents CmdN As Button
    Friend WithEvents CmdR As Button
    Friend WithEvents CmdQ As Button
    Friend WithEvents CmdW As Button
    Friend WithEvents CmdV As Button
    Friend WithEvents CmdU As Button
    Friend WithEvents CmdT As Button
    Friend WithEvents CmdS As Button
    Friend WithEvents CmdY As Button
    Friend WithEvents CmdX As Button
    Friend WithEvents CmdZ As Button
    Friend WithEvents LblInfo As Label
    Friend WithEvents Pic0 As PictureBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents LblEnde As Label
    Friend WithEvents LblAktuell As Label
    Friend WithEvents LbLAlle As Label
    Friend WithEvents LstAlle As ListBox
    Friend WithEvents LstPosition As ListBox
    Friend WithEvents TxtBegriff As TextBox
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents RadioButton3 As RadioButton
    Friend WithEvents RadioButton2 As RadioButton
    Friend WithEvents RadioButton1 As RadioButton
    Friend WithEvents MnuSpiele As ToolStripMenuItem
    Friend WithEvents MnuSounds As ToolStripMenuItem
    Friend WithEvents MnuInformation As ToolStripMenuItem
    Friend WithEvents MnuSpiel_neu As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents MnuSpiel_Ende As ToolStripMenuItem
    Friend WithEvents MnuInfo_anleitung As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents MnuInfo_allgemei As ToolStripMenuItem
    Friend WithEvents MnuSound_an As ToolStripMenuItem
    Friend WithEvents MnuSound_aus As ToolStripMenuItem
    Friend WithEvents LblInfoPunkt As Label
    Friend WithEvents Label4 As Label
End Class
