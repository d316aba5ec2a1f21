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
        components = New ComponentModel.Container()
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
        PictureBox21 = New PictureBox()
        PictureBox22 = New PictureBox()
        PictureBox23 = New PictureBox()
        Label0 = New Label()
        Label1 = New Label()
        Label2 = New Label()
        Label3 = New Label()
        Label4 = New Label()
        Label5 = New Label()
        Label6 = New Label()
        Label7 = New Label()
        Label8 = New Label()
        Label9 = New Label()
        Label10 = New Label()
        Label11 = New Label()
        Label12 = New Label()
        Label13 = New Label()
        Label14 = New Label()
        Label15 = New Label()
        Label16 = New Label()
        Label17 = New Label()
        Label18 = New Label()
        Label19 = New Label()
        Label20 = New Label()
        Label21 = New Label()
        Label22 = New Label()
        Label23 = New Label()
        CmdNeu = New Button()
        CmdVorschau = New Button()
        LblInfo = New Label()
        LblF = New Label()
        LblV = New Label()
        LstZahlen = New ListBox()
        LstPositionen = New ListBox()
        Timer1 = New Timer(components)
        Timer2 = New Timer(components)
        MenuStrip1 = New MenuStrip()
        MnuInfo = New ToolStripMenuItem()
        MnuInfo_Allgemein = New ToolStripMenuItem()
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
        CType(PictureBox21, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox22, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox23, ComponentModel.ISupportInitialize).BeginInit()
        MenuStrip1.SuspendLayout()
        SuspendLayout()
        ' 
        ' PictureBox0
        ' 
        PictureBox0.Location = New Point(20, 40)
        PictureBox0.Name = "PictureBox0"
        PictureBox0.Size = New Size(70, 70)
        PictureBox0.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox0.TabStop = False
        ' 
        ' PictureBox1
        ' 
        PictureBox1.Location = New Point(100, 40)
        PictureBox1.Name = "PictureBox1"
        PictureBox1.Size = New Size(70, 70)
        PictureBox1.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox1.TabStop = False
        ' 
        ' PictureBox2
        ' 
        PictureBox2.Location = New Point(180, 40)
        PictureBox2.Name = "PictureBox2"
        PictureBox2.Size = New Size(70, 70)
        PictureBox2.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox2.TabStop = False
        ' 
        ' PictureBox3
        ' 
        PictureBox3.Location = New Point(260, 40)
        PictureBox3.Name = "PictureBox3"
        PictureBox3.Size = New Size(70, 70)
        PictureBox3.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox3.TabStop = False
        ' 
        ' PictureBox4
        ' 
        PictureBox4.Location = New Point(340, 40)
        PictureBox4.Name = "PictureBox4"
        PictureBox4.Size = New Size(70, 70)
        PictureBox4.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox4.TabStop = False
        ' 
        ' PictureBox5
        ' 
        PictureBox5.Location = New Point(420, 40)
        PictureBox5.Name = "PictureBox5"
        PictureBox5.Size = New Size(70, 70)
        PictureBox5.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox5.TabStop = False
        ' 
        ' PictureBox6
        ' 
        PictureBox6.Location = New Point(20, 120)
        PictureBox6.Name = "PictureBox6"
        PictureBox6.Size = New Size(70, 70)
        PictureBox6.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox6.TabStop = False
        ' 
        ' PictureBox7
        ' 
        PictureBox7.Location = New Point(100, 120)
        PictureBox7.Name = "PictureBox7"
        PictureBox7.Size = New Size(70, 70)
        PictureBox7.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox7.TabStop = False
        ' 
        ' PictureBox8
        ' 
        PictureBox8.Location = New Point(180, 120)
        PictureBox8.Name = "PictureBox8"
        PictureBox8.Size = New Size(70, 70)
        PictureBox8.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox8.TabStop = False
        ' 
        ' PictureBox9
        ' 
        PictureBox9.Location = New Point(260, 120)
        PictureBox9.Name = "PictureBox9"
        PictureBox9.Size = New Size(70, 70)
        PictureBox9.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox9.TabStop = False
        ' 
        ' PictureBox10
        ' 
        PictureBox10.Location = New Point(340, 120)
        PictureBox10.Name = "PictureBox10"
        PictureBox10.Size = New Size(70, 70)
        PictureBox10.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox10.TabStop = False
        ' 
        ' PictureBox11
        ' 
        PictureBox11.Location = New Point(420, 120)
        PictureBox11.Name = "PictureBox11"
        PictureBox11.Size = New Size(70, 70)
        PictureBox11.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox11.TabStop = False
        ' 
        ' PictureBox12
        ' 
        PictureBox12.Location = New Point(20, 200)
        PictureBox12.Name = "PictureBox12"
        PictureBox12.Size = New Size(70, 70)
        PictureBox12.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox12.TabStop = False
        ' 
        ' PictureBox13
        ' 
        PictureBox13.Location = New Point(100, 200)
        PictureBox13.Name = "PictureBox13"
        PictureBox13.Size = New Size(70, 70)
        PictureBox13.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox13.TabStop = False
        ' 
        ' PictureBox14
        ' 
        PictureBox14.Location = New Point(180, 200)
        PictureBox14.Name = "PictureBox14"
        PictureBox14.Size = New Size(70, 70)
        PictureBox14.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox14.TabStop = False
        ' 
        ' PictureBox15
        ' 
        PictureBox15.Location = New Point(260, 200)
        PictureBox15.Name = "PictureBox15"
        PictureBox15.Size = New Size(70, 70)
        PictureBox15.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox15.TabStop = False
        ' 
        ' PictureBox16
        ' 
        PictureBox16.Location = New Point(340, 200)
        PictureBox16.Name = "PictureBox16"
        PictureBox16.Size = New Size(70, 70)
        PictureBox16.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox16.TabStop = False
        ' 
        ' PictureBox17
        ' 
        PictureBox17.Location = New Point(420, 200)
        PictureBox17.Name = "PictureBox17"
        PictureBox17.Size = New Size(70, 70)
        PictureBox17.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox17.TabStop = False
        ' 
        ' PictureBox18
        ' 
        PictureBox18.Location = New Point(20, 280)
        PictureBox18.Name = "PictureBox18"
        PictureBox18.Size = New Size(70, 70)
        PictureBox18.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox18.TabStop = False
        ' 
        ' PictureBox19
        ' 
        PictureBox19.Location = New Point(100, 280)
        PictureBox19.Name = "PictureBox19"
        PictureBox19.Size = New Size(70, 70)
        PictureBox19.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox19.TabStop = False
        ' 
        ' PictureBox20
        ' 
        PictureBox20.Location = New Point(180, 280)
        PictureBox20.Name = "PictureBox20"
        PictureBox20.Size = New Size(70, 70)
        PictureBox20.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox20.TabStop = False
        ' 
        ' PictureBox21
        ' 
        PictureBox21.Location = New Point(260, 280)
        PictureBox21.Name = "PictureBox21"
        PictureBox21.Size = New Size(70, 70)
        PictureBox21.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox21.TabStop = False
        ' 
        ' PictureBox22
        ' 
        PictureBox22.Location = New Point(340, 280)
        PictureBox22.Name = "PictureBox22"
        PictureBox22.Size = New Size(70, 70)
        PictureBox22.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox22.TabStop = False
        ' 
        ' PictureBox23
        ' 
        PictureBox23.Location = New Point(420, 280)
        PictureBox23.Name = "PictureBox23"
        PictureBox23.Size = New Size(70, 70)
        PictureBox23.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox23.TabStop = False
        ' 
        ' Label0
        ' 
        Label0.Font = New Font("Arial", 14.25F, FontStyle.Bold)
        Label0.Location = New Point(35, 60)
        Label0.Name = "Label0"
        Label0.Size = New Size(40, 30)
        Label0.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label1
        ' 
        Label1.Font = New Font("Arial", 14.25F, FontStyle.Bold)
        Label1.Location = New Point(115, 60)
        Label1.Name = "Label1"
        Label1.Size = New Size(40, 30)
        Label1.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label2
        ' 
        Label2.Font = New Font("Arial", 14.25F, FontStyle.Bold)
        Label2.Location = New Point(195, 60)
        Label2.Name = "Label2"
        Label2.Size = New Size(40, 30)
        Label2.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label3
        ' 
        Label3.Font = New Font("Arial", 14.25F, FontStyle.Bold)
        Label3.Location = New Point(275, 60)
        Label3.Name = "Label3"
        Label3.Size = New Size(40, 30)
        Label3.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label4
        ' 
        Label4.Font = New Font("Arial", 14.25F, FontStyle.Bold)
        Label4.Location = New Point(355, 60)
        Label4.Name = "Label4"
        Label4.Size = New Size(40, 30)
        Label4.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label5
        ' 
        Label5.Font = New Font("Arial", 14.25F, FontStyle.Bold)
        Label5.Location = New Point(435, 60)
        Label5.Name = "Label5"
        Label5.Size = New Size(40, 30)
        Label5.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label6
        ' 
        Label6.Font = New Font("Arial", 14.25F, FontStyle.Bold)
        Label6.Location = New Point(35, 140)
        Label6.Name = "Label6"
        Label6.Size = New Size(40, 30)
        Label6.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label7
        ' 
        Label7.Font = New Font("Arial", 14.25F, FontStyle.Bold)
        Label7.Location = New Point(115, 140)
        Label7.Name = "Label7"
        Label7.Size = New Size(40, 30)
        Label7.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label8
        ' 
        Label8.Font = New Font("Arial", 14.25F, FontStyle.Bold)
        Label8.Location = New Point(195, 140)
        Label8.Name = "Label8"
        Label8.Size = New Size(40, 30)
        Label8.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label9
        ' 
        Label9.Font = New Font("Arial", 14.25F, FontStyle.Bold)
        Label9.Location = New Point(275, 140)
        Label9.Name = "Label9"
        Label9.Size = New Size(40, 30)
        Label9.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label10
        ' 
        Label10.Font = New Font("Arial", 14.25F, FontStyle.Bold)
        Label10.Location = New Point(355, 140)
        Label10.Name = "Label10"
        Label10.Size = New Size(40, 30)
        Label10.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label11
        ' 
        Label11.Font = New Font("Arial", 14.25F, FontStyle.Bold)
        Label11.Location = New Point(435, 140)
        Label11.Name = "Label11"
        Label11.Size = New Size(40, 30)
        Label11.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label12
        ' 
        Label12.Font = New Font("Arial", 14.25F, FontStyle.Bold)
        Label12.Location = New Point(35, 220)
        Label12.Name = "Label12"
        Label12.Size = New Size(40, 30)
        Label12.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label13
        ' 
        Label13.Font = New Font("Arial", 14.25F, FontStyle.Bold)
        Label13.Location = New Point(115, 220)
        Label13.Name = "Label13"
        Label13.Size = New Size(40, 30)
        Label13.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label14
        ' 
        Label14.Font = New Font("Arial", 14.25F, FontStyle.Bold)
        Label14.Location = New Point(195, 220)
        Label14.Name = "Label14"
        Label14.Size = New Size(40, 30)
        Label14.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label15
        ' 
        Label15.Font = New Font("Arial", 14.25F, FontStyle.Bold)
        Label15.Location = New Point(275, 220)
        Label15.Name = "Label15"
        Label15.Size = New Size(40, 30)
        Label15.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label16
        ' 
        Label16.Font = New Font("Arial", 14.25F, FontStyle.Bold)
        Label16.Location = New Point(355, 220)
        Label16.Name = "Label16"
        Label16.Size = New Size(40, 30)
        Label16.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label17
        ' 
        Label17.Font = New Font("Arial", 14.25F, FontStyle.Bold)
        Label17.Location = New Point(435, 220)
        Label17.Name = "Label17"
        Label17.Size = New Size(40, 30)
        Label17.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label18
        ' 
        Label18.Font = New Font("Arial", 14.25F, FontStyle.Bold)
        Label18.Location = New Point(35, 300)
        Label18.Name = "Label18"
        Label18.Size = New Size(40, 30)
        Label18.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label19
        ' 
        Label19.Font = New Font("Arial", 14.25F, FontStyle.Bold)
        Label19.Location = New Point(115, 300)
        Label19.Name = "Label19"
        Label19.Size = New Size(40, 30)
        Label19.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label20
        ' 
        Label20.Font = New Font("Arial", 14.25F, FontStyle.Bold)
        Label20.Location = New Point(195, 300)
        Label20.Name = "Label20"
        Label20.Size = New Size(40, 30)
        Label20.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label21
        ' 
        Label21.Font = New Font("Arial", 14.25F, FontStyle.Bold)
        Label21.Location = New Point(275, 300)
        Label21.Name = "Label21"
        Label21.Size = New Size(40, 30)
        Label21.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label22
        ' 
        Label22.Font = New Font("Arial", 14.25F, FontStyle.Bold)
        Label22.Location = New Point(355, 300)
        Label22.Name = "Label22"
        Label22.Size = New Size(40, 30)
        Label22.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label23
        ' 
        Label23.Font = New Font("Arial", 14.25F, FontStyle.Bold)
        Label23.Location = New Point(435, 300)
        Label23.Name = "Label23"
        Label23.Size = New Size(40, 30)
        Label23.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' CmdNeu
        ' 
        CmdNeu.Location = New Point(520, 40)
        CmdNeu.Name = "CmdNeu"
        CmdNeu.Size = New Size(150, 35)
        CmdNeu.TabIndex = 0
        ' 
        ' CmdVorschau
        ' 
        CmdVorschau.Location = New Point(520, 85)
        CmdVorschau.Name = "CmdVorschau"
        CmdVorschau.Size = New Size(150, 35)
        CmdVorschau.TabIndex = 1
        ' 
        ' LblF
        ' 
        LblF.BorderStyle = BorderStyle.FixedSingle
        LblF.Font = New Font("Arial", 20.25F, FontStyle.Bold)
        LblF.Location = New Point(520, 140)
        LblF.Name = "LblF"
        LblF.Size = New Size(70, 40)
        LblF.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' LblV
        ' 
        LblV.BorderStyle = BorderStyle.FixedSingle
        LblV.Font = New Font("Arial", 20.25F, FontStyle.Bold)
        LblV.ForeColor = Color.DarkRed
        LblV.Location = New Point(600, 140)
        LblV.Name = "LblV"
        LblV.Size = New Size(70, 40)
        LblV.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' LblInfo
        ' 
        LblInfo.ForeColor = Color.DarkGreen
        LblInfo.Location = New Point(20, 365)
        LblInfo.Name = "LblInfo"
        LblInfo.Size = New Size(650, 60)
        ' 
        ' LstZahlen
        ' 
        LstZahlen.Location = New Point(520, 200)
        LstZahlen.Name = "LstZahlen"
        LstZahlen.Size = New Size(70, 140)
        LstZahlen.Visible = False
        ' 
        ' LstPositionen
        ' 
        LstPositionen.Location = New Point(600, 200)
        LstPositionen.Name = "LstPositionen"
        LstPositionen.Size = New Size(70, 140)
        LstPositionen.Visible = False
        ' 
        ' MenuStrip1
        ' 
        MenuStrip1.Items.AddRange(New ToolStripItem() {MnuInfo})
        MenuStrip1.Location = New Point(0, 0)
        MenuStrip1.Name = "MenuStrip1"
        MenuStrip1.Size = New Size(690, 24)
        ' 
        ' MnuInfo
        ' 
        MnuInfo.DropDownItems.AddRange(New ToolStripItem() {MnuInfo_Allgemein})
        MnuInfo.Name = "MnuInfo"
        MnuInfo.Text = "&Informationen"
        ' 
        ' MnuInfo_Allgemein
        ' 
        MnuInfo_Allgemein.Name = "MnuInfo_Allgemein"
        MnuInfo_Allgemein.Text = "&Allgemeines"
        ' 
        ' Form1
        ' 
        AutoScaleDimensions = New SizeF(7F, 15F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(690, 440)
        Controls.Add(Label0)
        Controls.Add(Label1)
        Controls.Add(Label2)
        Controls.Add(Label3)
        Controls.Add(Label4)
        Controls.Add(Label5)
        Controls.Add(Label6)
        Controls.Add(Label7)
        Controls.Add(Label8)
        Controls.Add(Label9)
        Controls.Add(Label10)
        Controls.Add(Label11)
        Controls.Add(Label12)
        Controls.Add(Label13)
        Controls.Add(Label14)
        Controls.Add(Label15)
        Controls.Add(Label16)
        Controls.Add(Label17)
        Controls.Add(Label18)
        Controls.Add(Label19)
        Controls.Add(Label20)
        Controls.Add(Label21)
        Controls.Add(Label22)
        Controls.Add(Label23)
        Controls.Add(PictureBox0)
        Controls.Add(PictureBox1)
        Controls.Add(PictureBox2)
        Controls.Add(PictureBox3)
        Controls.Add(PictureBox4)
        Controls.Add(PictureBox5)
        Controls.Add(PictureBox6)
        Controls.Add(PictureBox7)
        Controls.Add(PictureBox8)
        Controls.Add(PictureBox9)
        Controls.Add(PictureBox10)
        Controls.Add(PictureBox11)
        Controls.Add(PictureBox12)
        Controls.Add(PictureBox13)
        Controls.Add(PictureBox14)
        Controls.Add(PictureBox15)
        Controls.Add(PictureBox16)
        Controls.Add(PictureBox17)
        Controls.Add(PictureBox18)
        Controls.Add(PictureBox19)
        Controls.Add(PictureBox20)
        Controls.Add(PictureBox21)
        Controls.Add(PictureBox22)
        Controls.Add(PictureBox23)
        Controls.Add(CmdNeu)
        Controls.Add(CmdVorschau)
        Controls.Add(LblF)
        Controls.Add(LblV)
        Controls.Add(LblInfo)
        Controls.Add(LstZahlen)
        Controls.Add(LstPositionen)
        Controls.Add(MenuStrip1)
        MainMenuStrip = MenuStrip1
        Name = "Form1"
        Text = "Form1"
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
        CType(PictureBox21, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox22, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox23, ComponentModel.ISupportInitialize).EndInit()
        MenuStrip1.ResumeLayout(False)
        MenuStrip1.PerformLayout()
        ResumeLayout(False)
        PerformLayout()
    End Sub
    Friend WithEvents PictureBox0 As PictureBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents PictureBox5 As PictureBox
    Friend WithEvents PictureBox6 As PictureBox
    Friend WithEvents PictureBox7 As PictureBox
    Friend WithEvents PictureBox8 As PictureBox
    Friend WithEvents PictureBox9 As PictureBox
    Friend WithEvents PictureBox10 As PictureBox
    Friend WithEvents PictureBox11 As PictureBox
    Friend WithEvents PictureBox12 As PictureBox
    Friend WithEvents PictureBox13 As PictureBox
    Friend WithEvents PictureBox14 As PictureBox
    Friend WithEvents PictureBox15 As PictureBox
    Friend WithEvents PictureBox16 As PictureBox
    Friend WithEvents PictureBox17 As PictureBox
    Friend WithEvents PictureBox18 As PictureBox
    Friend WithEvents PictureBox19 As PictureBox
    Friend WithEvents PictureBox20 As PictureBox
    Friend WithEvents PictureBox21 As PictureBox
    Friend WithEvents PictureBox22 As PictureBox
    Friend WithEvents PictureBox23 As PictureBox
    Friend WithEvents Label0 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents CmdNeu As Button
    Friend WithEvents CmdVorschau As Button
    Friend WithEvents LblInfo As Label
    Friend WithEvents LblF As Label
    Friend WithEvents LblV As Label
    Friend WithEvents LstZahlen As ListBox
    Friend WithEvents LstPositionen As ListBox
    Friend WithEvents Timer1 As Timer
    Friend WithEvents Timer2 As Timer
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents MnuInfo As ToolStripMenuItem
    Friend WithEvents MnuInfo_Allgemein As ToolStripMenuItem
End Class
