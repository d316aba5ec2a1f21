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
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(Form1))
        PicTalon = New PictureBox()
        PictureBox0 = New PictureBox()
        PictureBox1 = New PictureBox()
        PictureBox2 = New PictureBox()
        PictureBox3 = New PictureBox()
        PictureBox4 = New PictureBox()
        PictureBox5 = New PictureBox()
        PictureBox6 = New PictureBox()
        PictureBox7 = New PictureBox()
        PictureBox8 = New PictureBox()
        PictureBox9 = New PictureBox()
        PictureBox10 = New PictureBox()
        PictureBox11 = New PictureBox()
        PictureBox12 = New PictureBox()
        PictureBox13 = New PictureBox()
        PictureBox14 = New PictureBox()
        PictureBox15 = New PictureBox()
        PictureBox16 = New PictureBox()
        PictureBox17 = New PictureBox()
        PictureBox18 = New PictureBox()
        PictureBox19 = New PictureBox()
        PictureBox20 = New PictureBox()
        PicAss0 = New PictureBox()
        PicAss1 = New PictureBox()
        PicAss2 = New PictureBox()
        PicAss3 = New PictureBox()
        MenuStrip1 = New MenuStrip()
        MnuSpiel = New ToolStripMenuItem()
        MnuSpiel_Neu = New ToolStripMenuItem()
        ToolStripSeparator1 = New ToolStripSeparator()
        MnuSpiel_Ende = New ToolStripMenuItem()
        MnuSound = New ToolStripMenuItem()
        MnuSound_An = New ToolStripMenuItem()
        MnuSound_Aus = New ToolStripMenuItem()
        MnuInfo = New ToolStripMenuItem()
        MnuInfo_Allgemein = New ToolStripMenuItem()
        ToolStripSeparator2 = New ToolStripSeparator()
        MnuInfo_Statistik = New ToolStripMenuItem()
        ToolStripSeparator3 = New ToolStripSeparator()
        MnuInfo_Anleitung = New ToolStripMenuItem()
        LstTalon = New ListBox()
        LstOffen = New ListBox()
        LblInfo = New Label()
        CmdStart = New Button()
        CmdNeu = New Button()
        CmdAnleitung = New Button()
        CmdEnde = New Button()
        PictureBox21 = New PictureBox()
        Label1 = New Label()
        LblImTalon = New Label()
        LstStatistic = New ListBox()
        LstAsse = New ListBox()
        Label2 = New Label()
        Label3 = New Label()
        Label4 = New Label()
        LstStapel = New ListBox()
        CType(PicTalon, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox0, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox1, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox2, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox3, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox4, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox5, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox6, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox7, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox8, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox9, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox10, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox11, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox12, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox13, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox14, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox15, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox16, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox17, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox18, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox19, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox20, ComponentModel.ISupportInitialize).BeginInit()
        CType(PicAss0, ComponentModel.ISupportInitialize).BeginInit()
        CType(PicAss1, ComponentModel.ISupportInitialize).BeginInit()
        CType(PicAss2, ComponentModel.ISupportInitialize).BeginInit()
        CType(PicAss3, ComponentModel.ISupportInitialize).BeginInit()
        MenuStrip1.SuspendLayout()
        CType(PictureBox21, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' PicTalon
        ' 
        PicTalon.Image = CType(resources.GetObject("PicTalon.Image"), Drawing.Image)
        PicTalon.Location = New Drawing.Point(31, 58)
        PicTalon.Name = "PicTalon"
        PicTalon.Size = New Drawing.Size(90, 135)
        PicTalon.SizeMode = PictureBoxSizeMode.StretchImage
        PicTalon.TabIndex = 54
        PicTalon.TabStop = False
        ' 
        ' PictureBox0
        ' 
        PictureBox0.Image = CType(resources.GetObject("PictureBox0.Image"), Drawing.Image)
        PictureBox0.Location = New Drawing.Point(226, 58)
        PictureBox0.Name = "PictureBox0"
        PictureBox0.Size = New Drawing.Size(90, 135)
        PictureBox0.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox0.TabIndex = 55
        PictureBox0.TabStop = False
        ' 
        ' PictureBox1
        ' 
        PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), Drawing.Image)
        PictureBox1.Location = New Drawing.Point(319, 58)
        PictureBox1.Name = "PictureBox1"
        PictureBox1.Size = New Drawing.Size(90, 135)
        PictureBox1.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox1.TabIndex = 56
        PictureBox1.TabStop = False
        ' 
        ' PictureBox2
        ' 
        PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), Drawing.Image)
        PictureBox2.Location = New Drawing.Point(415, 58)
        PictureBox2.Name = "PictureBox2"
        PictureBox2.Size = New Drawing.Size(90, 135)
        PictureBox2.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox2.TabIndex = 57
        PictureBox2.TabStop = False
        ' 
        ' PictureBox3
        ' 
        PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), Drawing.Image)
        PictureBox3.Location = New Drawing.Point(511, 58)
        PictureBox3.Name = "PictureBox3"
        PictureBox3.Size = New Drawing.Size(90, 135)
        PictureBox3.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox3.TabIndex = 58
        PictureBox3.TabStop = False
        ' 
        ' PictureBox4
        ' 
        PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), Drawing.Image)
        PictureBox4.Location = New Drawing.Point(607, 58)
        PictureBox4.Name = "PictureBox4"
        PictureBox4.Size = New Drawing.Size(90, 135)
        PictureBox4.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox4.TabIndex = 59
        PictureBox4.TabStop = False
        ' 
        ' PictureBox5
        ' 
        PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), Drawing.Image)
        PictureBox5.Location = New Drawing.Point(223, 199)
        PictureBox5.Name = "PictureBox5"
        PictureBox5.Size = New Drawing.Size(90, 135)
        PictureBox5.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox5.TabIndex = 60
        PictureBox5.TabStop = False
        ' 
        ' PictureBox6
        ' 
        PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), Drawing.Image)
        PictureBox6.Location = New Drawing.Point(319, 199)
        PictureBox6.Name = "PictureBox6"
        PictureBox6.Size = New Drawing.Size(90, 135)
        PictureBox6.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox6.TabIndex = 61
        PictureBox6.TabStop = False
        ' 
        ' PictureBox7
        ' 
        PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), Drawing.Image)
        PictureBox7.Location = New Drawing.Point(415, 199)
        PictureBox7.Name = "PictureBox7"
        PictureBox7.Size = New Drawing.Size(90, 135)
        PictureBox7.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox7.TabIndex = 62
        PictureBox7.TabStop = False
        ' 
        ' PictureBox8
        ' 
        PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), Drawing.Image)
        PictureBox8.Location = New Drawing.Point(511, 199)
        PictureBox8.Name = "PictureBox8"
        PictureBox8.Size = New Drawing.Size(90, 135)
        PictureBox8.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox8.TabIndex = 63
        PictureBox8.TabStop = False
        ' 
        ' PictureBox9
        ' 
        PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), Drawing.Image)
        PictureBox9.Location = New Drawing.Point(607, 199)
        PictureBox9.Name = "PictureBox9"
        PictureBox9.Size = New Drawing.Size(90, 135)
        PictureBox9.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox9.TabIndex = 64
        PictureBox9.TabStop = False
        ' 
        ' PictureBox10
        ' 
        PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), Drawing.Image)
        PictureBox10.Location = New Drawing.Point(223, 340)
        PictureBox10.Name = "PictureBox10"
        PictureBox10.Size = New Drawing.Size(90, 135)
        PictureBox10.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox10.TabIndex = 65
        PictureBox10.TabStop = False
        ' 
        ' PictureBox11
        ' 
        PictureBox11.Image = CType(resources.GetObject("PictureBox11.Image"), Drawing.Image)
        PictureBox11.Location = New Drawing.Point(319, 340)
        PictureBox11.Name = "PictureBox11"
        PictureBox11.Size = New Drawing.Size(90, 135)
        PictureBox11.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox11.TabIndex = 66
        PictureBox11.TabStop = False
        ' 
        ' PictureBox12
        ' 
        PictureBox12.Image = CType(resources.GetObject("PictureBox12.Image"), Drawing.Image)
        PictureBox12.Location = New Drawing.Point(415, 340)
        PictureBox12.Name = "PictureBox12"
        PictureBox12.Size = New Drawing.Size(90, 135)
        PictureBox12.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox12.TabIndex = 67
        PictureBox12.TabStop = False
        ' 
        ' PictureBox13
        ' 
        PictureBox13.Image = CType(resources.GetObject("PictureBox13.Image"), Drawing.Image)
        PictureBox13.Location = New Drawing.Point(511, 340)
        PictureBox13.Name = "PictureBox13"
        PictureBox13.Size = New Drawing.Size(90, 135)
        PictureBox13.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox13.TabIndex = 68
        PictureBox13.TabStop = False
        ' 
        ' PictureBox14
        ' 
        PictureBox14.Image = CType(resources.GetObject("PictureBox14.Image"), Drawing.Image)
        PictureBox14.Location = New Drawing.Point(607, 340)
        PictureBox14.Name = "PictureBox14"
        PictureBox14.Size = New Drawing.Size(90, 135)
        PictureBox14.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox14.TabIndex = 69
        PictureBox14.TabStop = False
        ' 
        ' PictureBox15
        ' 
        PictureBox15.Image = CType(resources.GetObject("PictureBox15.Image"), Drawing.Image)
        PictureBox15.Location = New Drawing.Point(223, 481)
        PictureBox15.Name = "PictureBox15"
        PictureBox15.Size = New Drawing.Size(90, 135)
        PictureBox15.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox15.TabIndex = 70
        PictureBox15.TabStop = False
        ' 
        ' PictureBox16
        ' 
        PictureBox16.Image = CType(resources.GetObject("PictureBox16.Image"), Drawing.Image)
        PictureBox16.Location = New Drawing.Point(319, 481)
        PictureBox16.Name = "PictureBox16"
        PictureBox16.Size = New Drawing.Size(90, 135)
        PictureBox16.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox16.TabIndex = 71
        PictureBox16.TabStop = False
        ' 
        ' PictureBox17
        ' 
        PictureBox17.Image = CType(resources.GetObject("PictureBox17.Image"), Drawing.Image)
        PictureBox17.Location = New Drawing.Point(415, 481)
        PictureBox17.Name = "PictureBox17"
        PictureBox17.Size = New Drawing.Size(90, 135)
        PictureBox17.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox17.TabIndex = 72
        PictureBox17.TabStop = False
        ' 
        ' PictureBox18
        ' 
        PictureBox18.Image = CType(resources.GetObject("PictureBox18.Image"), Drawing.Image)
        PictureBox18.Location = New Drawing.Point(511, 481)
        PictureBox18.Name = "PictureBox18"
        PictureBox18.Size = New Drawing.Size(90, 135)
        PictureBox18.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox18.TabIndex = 73
        PictureBox18.TabStop = False
        ' 
        ' PictureBox19
        ' 
        PictureBox19.Image = CType(resources.GetObject("PictureBox19.Image"), Drawing.Image)
        PictureBox19.Location = New Drawing.Point(607, 481)
        PictureBox19.Name = "PictureBox19"
        PictureBox19.Size = New Drawing.Size(90, 135)
        PictureBox19.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox19.TabIndex = 74
        PictureBox19.TabStop = False
        ' 
        ' PictureBox20
        ' 
        PictureBox20.Image = CType(resources.GetObject("PictureBox20.Image"), Drawing.Image)
        PictureBox20.Location = New Drawing.Point(127, 58)
        PictureBox20.Name = "PictureBox20"
        PictureBox20.Size = New Drawing.Size(90, 135)
        PictureBox20.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox20.TabIndex = 75
        PictureBox20.TabStop = False
        ' 
        ' PicAss0
        ' 
        PicAss0.Image = CType(resources.GetObject("PicAss0.Image"), Drawing.Image)
        PicAss0.Location = New Drawing.Point(127, 262)
        PicAss0.Name = "PicAss0"
        PicAss0.Size = New Drawing.Size(90, 135)
        PicAss0.SizeMode = PictureBoxSizeMode.StretchImage
        PicAss0.TabIndex = 76
        PicAss0.TabStop = False
        ' 
        ' PicAss1
        ' 
        PicAss1.Image = CType(resources.GetObject("PicAss1.Image"), Drawing.Image)
        PicAss1.Location = New Drawing.Point(127, 415)
        PicAss1.Name = "PicAss1"
        PicAss1.Size = New Drawing.Size(90, 135)
        PicAss1.SizeMode = PictureBoxSizeMode.StretchImage
        PicAss1.TabIndex = 77
        PicAss1.TabStop = False
        ' 
        ' PicAss2
        ' 
        PicAss2.Image = CType(resources.GetObject("PicAss2.Image"), Drawing.Image)
        PicAss2.Location = New Drawing.Point(703, 262)
        PicAss2.Name = "PicAss2"
        PicAss2.Size = New Drawing.Size(90, 135)
        PicAss2.SizeMode = PictureBoxSizeMode.StretchImage
        PicAss2.TabIndex = 78
        PicAss2.TabStop = False
        ' 
        ' PicAss3
        ' 
        PicAss3.Image = CType(resources.GetObject("PicAss3.Image"), Drawing.Image)
        PicAss3.Location = New Drawing.Point(703, 415)
        PicAss3.Name = "PicAss3"
        PicAss3.Size = New Drawing.Size(90, 135)
        PicAss3.SizeMode = PictureBoxSizeMode.StretchImage
        PicAss3.TabIndex = 79
        PicAss3.TabStop = False
        ' 
        ' MenuStrip1
        ' 
        MenuStrip1.Items.AddRange(New ToolStripItem() {MnuSpiel, MnuSound, MnuInfo})
        MenuStrip1.Location = New Drawing.Point(0, 0)
        MenuStrip1.Name = "MenuStrip1"
        MenuStrip1.Size = New Drawing.Size(1108, 26)
        MenuStrip1.TabIndex = 80
        MenuStrip1.Text = "MenuStrip1"
        ' 
        ' MnuSpiel
        ' 
        MnuSpiel.DropDownItems.AddRange(New ToolStripItem() {MnuSpiel_Neu, ToolStripSeparator1, MnuSpiel_Ende})
        MnuSpiel.Font = New Drawing.Font("Arial", 12F, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CByte(0))
        MnuSpiel.Name = "MnuSpiel"
        MnuSpiel.Size = New Drawing.Size(56, 22)
        MnuSpiel.Text = "&Spiel"
        ' 
        ' MnuSpiel_Neu
        ' 
        MnuSpiel_Neu.Name = "MnuSpiel_Neu"
        MnuSpiel_Neu.Size = New Drawing.Size(260, 22)
        MnuSpiel_Neu.Text = "&Neues Spiel           ALT + N"
        ' 
        ' ToolStripSeparator1
        ' 
        ToolStripSeparator1.Name = "ToolStripSeparator1"
        ToolStripSeparator1.Size = New Drawing.Size(257, 6)
        ' 
        ' MnuSpiel_Ende
        ' 
        MnuSpiel_Ende.Name = "MnuSpiel_Ende"
        MnuSpiel_Ende.Size = New Drawing.Size(260, 22)
        MnuSpiel_Ende.Text = "Spiel b&eenden       ALT + E"
        ' 
        ' MnuSound
        ' 
        MnuSound.DropDownItems.AddRange(New ToolStripItem() {MnuSound_An, MnuSound_Aus})
        MnuSound.Font = New Drawing.Font("Arial", 11.25F, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CByte(0))
        MnuSound.Name = "MnuSound"
        MnuSound.Size = New Drawing.Size(62, 22)
        MnuSound.Text = "S&ound"
        ' 
        ' MnuSound_An
        ' 
        MnuSound_An.Checked = True
        MnuSound_An.CheckState = CheckState.Checked
        MnuSound_An.Name = "MnuSound_An"
        MnuSound_An.Size = New Drawing.Size(146, 22)
        MnuSound_An.Text = "Sound &an"
        ' 
        ' MnuSound_Aus
        ' 
        MnuSound_Aus.Name = "MnuSound_Aus"
        MnuSound_Aus.Size = New Drawing.Size(146, 22)
        MnuSound_Aus.Text = "&Sound aus"
        ' 
        ' MnuInfo
        ' 
        MnuInfo.DropDownItems.AddRange(New ToolStripItem() {MnuInfo_Allgemein, ToolStripSeparator2, MnuInfo_Statistik, ToolStripSeparator3, MnuInfo_Anleitung})
        MnuInfo.Font = New Drawing.Font("Arial", 12F, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CByte(0))
        MnuInfo.Name = "MnuInfo"
        MnuInfo.Size = New Drawing.Size(113, 22)
        MnuInfo.Text = "&Informationen"
        ' 
        ' MnuInfo_Allgemein
        ' 
        MnuInfo_Allgemein.Name = "MnuInfo_Allgemein"
        MnuInfo_Allgemein.Size = New Drawing.Size(229, 22)
        MnuInfo_Allgemein.Text = "&Allgemeines"
        ' 
        ' ToolStripSeparator2
        ' 
        ToolStripSeparator2.Name = "ToolStripSeparator2"
        ToolStripSeparator2.Size = New Drawing.Size(226, 6)
        ' 
        ' MnuInfo_Statistik
        ' 
        MnuInfo_Statistik.Name = "MnuInfo_Statistik"
        MnuInfo_Statistik.Size = New Drawing.Size(229, 22)
        MnuInfo_Statistik.Text = "S&tatistik"
        ' 
        ' ToolStripSeparator3
        ' 
        ToolStripSeparator3.Name = "ToolStripSeparator3"
        ToolStripSeparator3.Size = New Drawing.Size(226, 6)
        ' 
        ' MnuInfo_Anleitung
        ' 
        MnuInfo_Anleitung.Name = "MnuInfo_Anleitung"
        MnuInfo_Anleitung.Size = New Drawing.Size(229, 22)
        MnuInfo_Anleitung.Text = "S&pielanleitung         F1"
        ' 
        ' LstTalon
        ' 
        LstTalon.FormattingEnabled = True
        LstTalon.Location = New Drawing.Point(966, 58)
        LstTalon.Name = "LstTalon"
        LstTalon.Size = New Drawing.Size(53, 508)
        LstTalon.TabIndex = 81
        ' 
        ' LstOffen
        ' 
        LstOffen.FormattingEnabled = True
        LstOffen.Location = New Drawing.Point(896, 58)
        LstOffen.Name = "LstOffen"
        LstOffen.Size = New Drawing.Size(53, 598)
        LstOffen.TabIndex = 82
        ' 
        ' LblInfo
        ' 
        LblInfo.AutoSize = True
        LblInfo.Font = New Drawing.Font("Arial", 14.25F, Drawing.FontStyle.Bold, Drawing.GraphicsUnit.Point, CByte(0))
        LblInfo.ForeColor = Drawing.Color.Green
        LblInfo.Location = New Drawing.Point(226, 619)
        LblInfo.Name = "LblInfo"
        LblInfo.Size = New Drawing.Size(74, 22)
        LblInfo.TabIndex = 83
        LblInfo.Text = "LblInfo"
        ' 
        ' CmdStart
        ' 
        CmdStart.Font = New Drawing.Font("Arial", 12F, Drawing.FontStyle.Bold, Drawing.GraphicsUnit.Point, CByte(0))
        CmdStart.Location = New Drawing.Point(1037, 597)
        CmdStart.Name = "CmdStart"
        CmdStart.Size = New Drawing.Size(71, 44)
        CmdStart.TabIndex = 0
        CmdStart.Text = "CmdStart"
        CmdStart.UseVisualStyleBackColor = True
        ' 
        ' CmdNeu
        ' 
        CmdNeu.Font = New Drawing.Font("Arial", 12F, Drawing.FontStyle.Bold, Drawing.GraphicsUnit.Point, CByte(0))
        CmdNeu.Location = New Drawing.Point(31, 622)
        CmdNeu.Name = "CmdNeu"
        CmdNeu.Size = New Drawing.Size(177, 44)
        CmdNeu.TabIndex = 1
        CmdNeu.Text = "CmdNeu"
        CmdNeu.UseVisualStyleBackColor = True
        ' 
        ' CmdAnleitung
        ' 
        CmdAnleitung.Font = New Drawing.Font("Arial", 12F, Drawing.FontStyle.Bold, Drawing.GraphicsUnit.Point, CByte(0))
        CmdAnleitung.Location = New Drawing.Point(703, 569)
        CmdAnleitung.Name = "CmdAnleitung"
        CmdAnleitung.Size = New Drawing.Size(177, 44)
        CmdAnleitung.TabIndex = 2
        CmdAnleitung.Text = "CmdAnleitung"
        CmdAnleitung.UseVisualStyleBackColor = True
        ' 
        ' CmdEnde
        ' 
        CmdEnde.Font = New Drawing.Font("Arial", 12F, Drawing.FontStyle.Bold, Drawing.GraphicsUnit.Point, CByte(0))
        CmdEnde.Location = New Drawing.Point(703, 619)
        CmdEnde.Name = "CmdEnde"
        CmdEnde.Size = New Drawing.Size(177, 44)
        CmdEnde.TabIndex = 3
        CmdEnde.Text = "CmdEnde"
        CmdEnde.UseVisualStyleBackColor = True
        ' 
        ' PictureBox21
        ' 
        PictureBox21.Image = My.Resources.Resources.sky_oval_transparent
        PictureBox21.Location = New Drawing.Point(714, 88)
        PictureBox21.Name = "PictureBox21"
        PictureBox21.Size = New Drawing.Size(112, 94)
        PictureBox21.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox21.TabIndex = 84
        PictureBox21.TabStop = False
        ' 
        ' Label1
        ' 
        Label1.AutoSize = True
        Label1.Font = New Drawing.Font("Arial", 14.25F, Drawing.FontStyle.Bold, Drawing.GraphicsUnit.Point, CByte(0))
        Label1.Location = New Drawing.Point(42, 199)
        Label1.Name = "Label1"
        Label1.Size = New Drawing.Size(72, 22)
        Label1.TabIndex = 85
        Label1.Text = "Label1"
        ' 
        ' LblImTalon
        ' 
        LblImTalon.AutoSize = True
        LblImTalon.Location = New Drawing.Point(42, 221)
        LblImTalon.Name = "LblImTalon"
        LblImTalon.Size = New Drawing.Size(81, 18)
        LblImTalon.TabIndex = 86
        LblImTalon.Text = "LblImTalon"
        ' 
        ' LstStatistic
        ' 
        LstStatistic.FormattingEnabled = True
        LstStatistic.Location = New Drawing.Point(1025, 58)
        LstStatistic.Name = "LstStatistic"
        LstStatistic.Size = New Drawing.Size(50, 94)
        LstStatistic.TabIndex = 87
        ' 
        ' LstAsse
        ' 
        LstAsse.FormattingEnabled = True
        LstAsse.Location = New Drawing.Point(966, 572)
        LstAsse.Name = "LstAsse"
        LstAsse.Size = New Drawing.Size(50, 94)
        LstAsse.TabIndex = 88
        ' 
        ' Label2
        ' 
        Label2.AutoSize = True
        Label2.Location = New Drawing.Point(43, 685)
        Label2.Name = "Label2"
        Label2.Size = New Drawing.Size(56, 18)
        Label2.TabIndex = 89
        Label2.Text = "Label2"
        ' 
        ' Label3
        ' 
        Label3.AutoSize = True
        Label3.Location = New Drawing.Point(43, 703)
        Label3.Name = "Label3"
        Label3.Size = New Drawing.Size(56, 18)
        Label3.TabIndex = 90
        Label3.Text = "Label3"
        ' 
        ' Label4
        ' 
        Label4.AutoSize = True
        Label4.Location = New Drawing.Point(43, 721)
        Label4.Name = "Label4"
        Label4.Size = New Drawing.Size(56, 18)
        Label4.TabIndex = 91
        Label4.Text = "Label4"
        ' 
        ' LstStapel
        ' 
        LstStapel.FormattingEnabled = True
        LstStapel.Location = New Drawing.Point(1025, 158)
        LstStapel.Name = "LstStapel"
        LstStapel.Size = New Drawing.Size(62, 364)
        LstStapel.TabIndex = 92
        ' 
        ' Form1
        ' 
        AutoScaleDimensions = New Drawing.SizeF(9F, 18F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Drawing.Size(1108, 749)
        Controls.Add(LstStapel)
        Controls.Add(Label4)
        Controls.Add(Label3)
        Controls.Add(Label2)
        Controls.Add(LstAsse)
        Controls.Add(LstStatistic)
        Controls.Add(LblImTalon)
        Controls.Add(Label1)
        Controls.Add(PictureBox21)
        Controls.Add(CmdEnde)
        Controls.Add(CmdAnleitung)
        Controls.Add(CmdNeu)
        Controls.Add(CmdStart)
        Controls.Add(LblInfo)
        Controls.Add(LstOffen)
        Controls.Add(LstTalon)
        Controls.Add(PicAss3)
        Controls.Add(PicAss2)
        Controls.Add(PicAss1)
        Controls.Add(PicAss0)
        Controls.Add(PictureBox20)
        Controls.Add(PictureBox19)
        Controls.Add(PictureBox18)
        Controls.Add(PictureBox17)
        Controls.Add(PictureBox16)
        Controls.Add(PictureBox15)
        Controls.Add(PictureBox14)
        Controls.Add(PictureBox13)
        Controls.Add(PictureBox12)
        Controls.Add(PictureBox11)
        Controls.Add(PictureBox10)
        Controls.Add(PictureBox9)
        Controls.Add(PictureBox8)
        Controls.Add(PictureBox7)
        Controls.Add(PictureBox6)
        Controls.Add(PictureBox5)
        Controls.Add(PictureBox4)
        Controls.Add(PictureBox3)
        Controls.Add(PictureBox2)
        Controls.Add(PictureBox1)
        Controls.Add(PictureBox0)
        Controls.Add(PicTalon)
        Controls.Add(MenuStrip1)
        Font = New Drawing.Font("Arial", 12F, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CByte(0))
        KeyPreview = True
        MainMenuStrip = MenuStrip1
        Margin = New Padding(4)
        MinimizeBox = False
        Name = "Form1"
        StartPosition = FormStartPosition.CenterScreen
        Text = "Form1"
        CType(PicTalon, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox0, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox1, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox2, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox3, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox4, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox5, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox6, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox7, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox8, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox9, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox10, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox11, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox12, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox13, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox14, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox15, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox16, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox17, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox18, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox19, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox20, ComponentModel.ISupportInitialize).EndInit()
        CType(PicAss0, ComponentModel.ISupportInitialize).EndInit()
        CType(PicAss1, ComponentModel.ISupportInitialize).EndInit()
        CType(PicAss2, ComponentModel.ISupportInitialize).EndInit()
        CType(PicAss3, ComponentModel.ISupportInitialize).EndInit()
        MenuStrip1.ResumeLayout(False)
        MenuStrip1.PerformLayout()
        CType(PictureBox21, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
        PerformLayout()
    End Sub

    Friend WithEvents PicTalon As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox0 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox20 As System.Windows.Forms.PictureBox
    Friend WithEvents PicAss0 As System.Windows.Forms.PictureBox
    Friend WithEvents PicAss1 As System.Windows.Forms.PictureBox
    Friend WithEvents PicAss2 As System.Windows.Forms.PictureBox
    Friend WithEvents PicAss3 As System.Windows.Forms.PictureBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents MnuSpiel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuSound As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuInfo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LstTalon As System.Windows.Forms.ListBox
    Friend WithEvents LstOffen As System.Windows.Forms.ListBox
    Friend WithEvents LblInfo As System.Windows.Forms.Label
    Friend WithEvents CmdStart As System.Windows.Forms.Button
    Friend WithEvents CmdNeu As System.Windows.Forms.Button
    Friend WithEvents CmdAnleitung As System.Windows.Forms.Button
    Friend WithEvents CmdEnde As System.Windows.Forms.Button
    Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents MnuSpiel_Neu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MnuSpiel_Ende As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuInfo_Allgemein As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MnuInfo_Statistik As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MnuInfo_Anleitung As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LblImTalon As System.Windows.Forms.Label
    Friend WithEvents LstStatistic As System.Windows.Forms.ListBox
    Friend WithEvents MnuSound_An As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuSound_Aus As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LstAsse As System.Windows.Forms.ListBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LstStapel As System.Windows.Forms.ListBox

End Class
