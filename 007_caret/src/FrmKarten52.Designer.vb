<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmKarten52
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmKarten52))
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
        PictureBox24 = New PictureBox()
        PictureBox25 = New PictureBox()
        PictureBox26 = New PictureBox()
        PictureBox27 = New PictureBox()
        PictureBox28 = New PictureBox()
        PictureBox29 = New PictureBox()
        PictureBox30 = New PictureBox()
        PictureBox31 = New PictureBox()
        PictureBox32 = New PictureBox()
        PictureBox33 = New PictureBox()
        PictureBox34 = New PictureBox()
        PictureBox35 = New PictureBox()
        PictureBox36 = New PictureBox()
        PictureBox37 = New PictureBox()
        PictureBox38 = New PictureBox()
        PictureBox39 = New PictureBox()
        PictureBox40 = New PictureBox()
        PictureBox41 = New PictureBox()
        PictureBox42 = New PictureBox()
        PictureBox43 = New PictureBox()
        PictureBox44 = New PictureBox()
        PictureBox45 = New PictureBox()
        PictureBox46 = New PictureBox()
        PictureBox47 = New PictureBox()
        PictureBox48 = New PictureBox()
        PictureBox49 = New PictureBox()
        PictureBox50 = New PictureBox()
        PictureBox51 = New PictureBox()
        PictureBox52 = New PictureBox()
        PictureBox53 = New PictureBox()
        PictureBox54 = New PictureBox()
        PictureBox55 = New PictureBox()
        PictureBox56 = New PictureBox()
        Label1 = New Label()
        Label2 = New Label()
        Label3 = New Label()
        Label4 = New Label()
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
        CType(PictureBox24, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox25, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox26, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox27, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox28, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox29, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox30, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox31, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox32, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox33, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox34, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox35, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox36, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox37, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox38, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox39, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox40, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox41, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox42, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox43, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox44, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox45, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox46, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox47, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox48, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox49, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox50, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox51, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox52, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox53, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox54, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox55, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox56, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' PictureBox0
        ' 
        PictureBox0.Image = My.Resources.Resources.Karo_2
        PictureBox0.Location = New Point(12, 12)
        PictureBox0.Name = "PictureBox0"
        PictureBox0.Size = New Size(90, 135)
        PictureBox0.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox0.TabIndex = 0
        PictureBox0.TabStop = False
        ' 
        ' PictureBox1
        ' 
        PictureBox1.Image = My.Resources.Resources.Karo_2
        PictureBox1.Location = New Point(68, 12)
        PictureBox1.Name = "PictureBox1"
        PictureBox1.Size = New Size(90, 135)
        PictureBox1.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox1.TabIndex = 1
        PictureBox1.TabStop = False
        ' 
        ' PictureBox2
        ' 
        PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), Image)
        PictureBox2.Location = New Point(128, 12)
        PictureBox2.Name = "PictureBox2"
        PictureBox2.Size = New Size(90, 135)
        PictureBox2.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox2.TabIndex = 2
        PictureBox2.TabStop = False
        ' 
        ' PictureBox3
        ' 
        PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), Image)
        PictureBox3.Location = New Point(174, 12)
        PictureBox3.Name = "PictureBox3"
        PictureBox3.Size = New Size(90, 135)
        PictureBox3.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox3.TabIndex = 3
        PictureBox3.TabStop = False
        ' 
        ' PictureBox4
        ' 
        PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), Image)
        PictureBox4.Location = New Point(215, 12)
        PictureBox4.Name = "PictureBox4"
        PictureBox4.Size = New Size(90, 135)
        PictureBox4.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox4.TabIndex = 4
        PictureBox4.TabStop = False
        ' 
        ' PictureBox5
        ' 
        PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), Image)
        PictureBox5.Location = New Point(259, 12)
        PictureBox5.Name = "PictureBox5"
        PictureBox5.Size = New Size(90, 135)
        PictureBox5.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox5.TabIndex = 5
        PictureBox5.TabStop = False
        ' 
        ' PictureBox6
        ' 
        PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), Image)
        PictureBox6.Location = New Point(300, 12)
        PictureBox6.Name = "PictureBox6"
        PictureBox6.Size = New Size(90, 135)
        PictureBox6.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox6.TabIndex = 6
        PictureBox6.TabStop = False
        ' 
        ' PictureBox7
        ' 
        PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), Image)
        PictureBox7.Location = New Point(339, 12)
        PictureBox7.Name = "PictureBox7"
        PictureBox7.Size = New Size(90, 135)
        PictureBox7.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox7.TabIndex = 7
        PictureBox7.TabStop = False
        ' 
        ' PictureBox8
        ' 
        PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), Image)
        PictureBox8.Location = New Point(380, 12)
        PictureBox8.Name = "PictureBox8"
        PictureBox8.Size = New Size(90, 135)
        PictureBox8.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox8.TabIndex = 8
        PictureBox8.TabStop = False
        ' 
        ' PictureBox9
        ' 
        PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), Image)
        PictureBox9.Location = New Point(435, 12)
        PictureBox9.Name = "PictureBox9"
        PictureBox9.Size = New Size(90, 135)
        PictureBox9.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox9.TabIndex = 9
        PictureBox9.TabStop = False
        ' 
        ' PictureBox10
        ' 
        PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), Image)
        PictureBox10.Location = New Point(489, 12)
        PictureBox10.Name = "PictureBox10"
        PictureBox10.Size = New Size(90, 135)
        PictureBox10.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox10.TabIndex = 10
        PictureBox10.TabStop = False
        ' 
        ' PictureBox11
        ' 
        PictureBox11.Image = CType(resources.GetObject("PictureBox11.Image"), Image)
        PictureBox11.Location = New Point(531, 12)
        PictureBox11.Name = "PictureBox11"
        PictureBox11.Size = New Size(90, 135)
        PictureBox11.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox11.TabIndex = 11
        PictureBox11.TabStop = False
        ' 
        ' PictureBox12
        ' 
        PictureBox12.Image = CType(resources.GetObject("PictureBox12.Image"), Image)
        PictureBox12.Location = New Point(585, 12)
        PictureBox12.Name = "PictureBox12"
        PictureBox12.Size = New Size(90, 135)
        PictureBox12.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox12.TabIndex = 12
        PictureBox12.TabStop = False
        ' 
        ' PictureBox13
        ' 
        PictureBox13.Image = CType(resources.GetObject("PictureBox13.Image"), Image)
        PictureBox13.Location = New Point(627, 12)
        PictureBox13.Name = "PictureBox13"
        PictureBox13.Size = New Size(90, 135)
        PictureBox13.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox13.TabIndex = 13
        PictureBox13.TabStop = False
        ' 
        ' PictureBox14
        ' 
        PictureBox14.Image = CType(resources.GetObject("PictureBox14.Image"), Image)
        PictureBox14.Location = New Point(68, 163)
        PictureBox14.Name = "PictureBox14"
        PictureBox14.Size = New Size(90, 135)
        PictureBox14.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox14.TabIndex = 14
        PictureBox14.TabStop = False
        ' 
        ' PictureBox15
        ' 
        PictureBox15.Image = CType(resources.GetObject("PictureBox15.Image"), Image)
        PictureBox15.Location = New Point(128, 163)
        PictureBox15.Name = "PictureBox15"
        PictureBox15.Size = New Size(90, 135)
        PictureBox15.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox15.TabIndex = 15
        PictureBox15.TabStop = False
        ' 
        ' PictureBox16
        ' 
        PictureBox16.Image = CType(resources.GetObject("PictureBox16.Image"), Image)
        PictureBox16.Location = New Point(174, 163)
        PictureBox16.Name = "PictureBox16"
        PictureBox16.Size = New Size(90, 135)
        PictureBox16.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox16.TabIndex = 16
        PictureBox16.TabStop = False
        ' 
        ' PictureBox17
        ' 
        PictureBox17.Image = CType(resources.GetObject("PictureBox17.Image"), Image)
        PictureBox17.Location = New Point(215, 163)
        PictureBox17.Name = "PictureBox17"
        PictureBox17.Size = New Size(90, 135)
        PictureBox17.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox17.TabIndex = 17
        PictureBox17.TabStop = False
        ' 
        ' PictureBox18
        ' 
        PictureBox18.Image = CType(resources.GetObject("PictureBox18.Image"), Image)
        PictureBox18.Location = New Point(259, 163)
        PictureBox18.Name = "PictureBox18"
        PictureBox18.Size = New Size(90, 135)
        PictureBox18.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox18.TabIndex = 18
        PictureBox18.TabStop = False
        ' 
        ' PictureBox19
        ' 
        PictureBox19.Image = CType(resources.GetObject("PictureBox19.Image"), Image)
        PictureBox19.Location = New Point(311, 163)
        PictureBox19.Name = "PictureBox19"
        PictureBox19.Size = New Size(90, 135)
        PictureBox19.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox19.TabIndex = 19
        PictureBox19.TabStop = False
        ' 
        ' PictureBox20
        ' 
        PictureBox20.Image = CType(resources.GetObject("PictureBox20.Image"), Image)
        PictureBox20.Location = New Point(355, 163)
        PictureBox20.Name = "PictureBox20"
        PictureBox20.Size = New Size(90, 135)
        PictureBox20.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox20.TabIndex = 20
        PictureBox20.TabStop = False
        ' 
        ' PictureBox21
        ' 
        PictureBox21.Image = CType(resources.GetObject("PictureBox21.Image"), Image)
        PictureBox21.Location = New Point(407, 163)
        PictureBox21.Name = "PictureBox21"
        PictureBox21.Size = New Size(90, 135)
        PictureBox21.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox21.TabIndex = 21
        PictureBox21.TabStop = False
        ' 
        ' PictureBox22
        ' 
        PictureBox22.Image = CType(resources.GetObject("PictureBox22.Image"), Image)
        PictureBox22.Location = New Point(451, 163)
        PictureBox22.Name = "PictureBox22"
        PictureBox22.Size = New Size(90, 135)
        PictureBox22.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox22.TabIndex = 22
        PictureBox22.TabStop = False
        ' 
        ' PictureBox23
        ' 
        PictureBox23.Image = CType(resources.GetObject("PictureBox23.Image"), Image)
        PictureBox23.Location = New Point(503, 163)
        PictureBox23.Name = "PictureBox23"
        PictureBox23.Size = New Size(90, 135)
        PictureBox23.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox23.TabIndex = 23
        PictureBox23.TabStop = False
        ' 
        ' PictureBox24
        ' 
        PictureBox24.Image = CType(resources.GetObject("PictureBox24.Image"), Image)
        PictureBox24.Location = New Point(559, 163)
        PictureBox24.Name = "PictureBox24"
        PictureBox24.Size = New Size(90, 135)
        PictureBox24.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox24.TabIndex = 24
        PictureBox24.TabStop = False
        ' 
        ' PictureBox25
        ' 
        PictureBox25.Image = CType(resources.GetObject("PictureBox25.Image"), Image)
        PictureBox25.Location = New Point(599, 163)
        PictureBox25.Name = "PictureBox25"
        PictureBox25.Size = New Size(90, 135)
        PictureBox25.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox25.TabIndex = 25
        PictureBox25.TabStop = False
        ' 
        ' PictureBox26
        ' 
        PictureBox26.Image = CType(resources.GetObject("PictureBox26.Image"), Image)
        PictureBox26.Location = New Point(641, 163)
        PictureBox26.Name = "PictureBox26"
        PictureBox26.Size = New Size(90, 135)
        PictureBox26.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox26.TabIndex = 26
        PictureBox26.TabStop = False
        ' 
        ' PictureBox27
        ' 
        PictureBox27.Image = CType(resources.GetObject("PictureBox27.Image"), Image)
        PictureBox27.Location = New Point(68, 314)
        PictureBox27.Name = "PictureBox27"
        PictureBox27.Size = New Size(90, 135)
        PictureBox27.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox27.TabIndex = 27
        PictureBox27.TabStop = False
        ' 
        ' PictureBox28
        ' 
        PictureBox28.Image = CType(resources.GetObject("PictureBox28.Image"), Image)
        PictureBox28.Location = New Point(111, 314)
        PictureBox28.Name = "PictureBox28"
        PictureBox28.Size = New Size(90, 135)
        PictureBox28.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox28.TabIndex = 28
        PictureBox28.TabStop = False
        ' 
        ' PictureBox29
        ' 
        PictureBox29.Image = CType(resources.GetObject("PictureBox29.Image"), Image)
        PictureBox29.Location = New Point(155, 314)
        PictureBox29.Name = "PictureBox29"
        PictureBox29.Size = New Size(90, 135)
        PictureBox29.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox29.TabIndex = 29
        PictureBox29.TabStop = False
        ' 
        ' PictureBox30
        ' 
        PictureBox30.Image = CType(resources.GetObject("PictureBox30.Image"), Image)
        PictureBox30.Location = New Point(197, 314)
        PictureBox30.Name = "PictureBox30"
        PictureBox30.Size = New Size(90, 135)
        PictureBox30.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox30.TabIndex = 30
        PictureBox30.TabStop = False
        ' 
        ' PictureBox31
        ' 
        PictureBox31.Image = CType(resources.GetObject("PictureBox31.Image"), Image)
        PictureBox31.Location = New Point(251, 314)
        PictureBox31.Name = "PictureBox31"
        PictureBox31.Size = New Size(90, 135)
        PictureBox31.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox31.TabIndex = 31
        PictureBox31.TabStop = False
        ' 
        ' PictureBox32
        ' 
        PictureBox32.Image = CType(resources.GetObject("PictureBox32.Image"), Image)
        PictureBox32.Location = New Point(293, 314)
        PictureBox32.Name = "PictureBox32"
        PictureBox32.Size = New Size(90, 135)
        PictureBox32.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox32.TabIndex = 32
        PictureBox32.TabStop = False
        ' 
        ' PictureBox33
        ' 
        PictureBox33.Image = CType(resources.GetObject("PictureBox33.Image"), Image)
        PictureBox33.Location = New Point(339, 314)
        PictureBox33.Name = "PictureBox33"
        PictureBox33.Size = New Size(90, 135)
        PictureBox33.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox33.TabIndex = 33
        PictureBox33.TabStop = False
        ' 
        ' PictureBox34
        ' 
        PictureBox34.Image = CType(resources.GetObject("PictureBox34.Image"), Image)
        PictureBox34.Location = New Point(389, 314)
        PictureBox34.Name = "PictureBox34"
        PictureBox34.Size = New Size(90, 135)
        PictureBox34.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox34.TabIndex = 34
        PictureBox34.TabStop = False
        ' 
        ' PictureBox35
        ' 
        PictureBox35.Image = CType(resources.GetObject("PictureBox35.Image"), Image)
        PictureBox35.Location = New Point(435, 314)
        PictureBox35.Name = "PictureBox35"
        PictureBox35.Size = New Size(90, 135)
        PictureBox35.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox35.TabIndex = 35
        PictureBox35.TabStop = False
        ' 
        ' PictureBox36
        ' 
        PictureBox36.Image = CType(resources.GetObject("PictureBox36.Image"), Image)
        PictureBox36.Location = New Point(489, 314)
        PictureBox36.Name = "PictureBox36"
        PictureBox36.Size = New Size(90, 135)
        PictureBox36.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox36.TabIndex = 36
        PictureBox36.TabStop = False
        ' 
        ' PictureBox37
        ' 
        PictureBox37.Image = CType(resources.GetObject("PictureBox37.Image"), Image)
        PictureBox37.Location = New Point(531, 314)
        PictureBox37.Name = "PictureBox37"
        PictureBox37.Size = New Size(90, 135)
        PictureBox37.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox37.TabIndex = 37
        PictureBox37.TabStop = False
        ' 
        ' PictureBox38
        ' 
        PictureBox38.Image = CType(resources.GetObject("PictureBox38.Image"), Image)
        PictureBox38.Location = New Point(585, 314)
        PictureBox38.Name = "PictureBox38"
        PictureBox38.Size = New Size(90, 135)
        PictureBox38.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox38.TabIndex = 38
        PictureBox38.TabStop = False
        ' 
        ' PictureBox39
        ' 
        PictureBox39.Image = CType(resources.GetObject("PictureBox39.Image"), Image)
        PictureBox39.Location = New Point(641, 314)
        PictureBox39.Name = "PictureBox39"
        PictureBox39.Size = New Size(90, 135)
        PictureBox39.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox39.TabIndex = 39
        PictureBox39.TabStop = False
        ' 
        ' PictureBox40
        ' 
        PictureBox40.Image = CType(resources.GetObject("PictureBox40.Image"), Image)
        PictureBox40.Location = New Point(68, 465)
        PictureBox40.Name = "PictureBox40"
        PictureBox40.Size = New Size(90, 135)
        PictureBox40.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox40.TabIndex = 40
        PictureBox40.TabStop = False
        ' 
        ' PictureBox41
        ' 
        PictureBox41.Image = CType(resources.GetObject("PictureBox41.Image"), Image)
        PictureBox41.Location = New Point(111, 465)
        PictureBox41.Name = "PictureBox41"
        PictureBox41.Size = New Size(90, 135)
        PictureBox41.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox41.TabIndex = 41
        PictureBox41.TabStop = False
        ' 
        ' PictureBox42
        ' 
        PictureBox42.Image = CType(resources.GetObject("PictureBox42.Image"), Image)
        PictureBox42.Location = New Point(164, 465)
        PictureBox42.Name = "PictureBox42"
        PictureBox42.Size = New Size(90, 135)
        PictureBox42.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox42.TabIndex = 42
        PictureBox42.TabStop = False
        ' 
        ' PictureBox43
        ' 
        PictureBox43.Image = CType(resources.GetObject("PictureBox43.Image"), Image)
        PictureBox43.Location = New Point(207, 465)
        PictureBox43.Name = "PictureBox43"
        PictureBox43.Size = New Size(90, 135)
        PictureBox43.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox43.TabIndex = 43
        PictureBox43.TabStop = False
        ' 
        ' PictureBox44
        ' 
        PictureBox44.Image = CType(resources.GetObject("PictureBox44.Image"), Image)
        PictureBox44.Location = New Point(259, 465)
        PictureBox44.Name = "PictureBox44"
        PictureBox44.Size = New Size(90, 135)
        PictureBox44.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox44.TabIndex = 44
        PictureBox44.TabStop = False
        ' 
        ' PictureBox45
        ' 
        PictureBox45.Image = CType(resources.GetObject("PictureBox45.Image"), Image)
        PictureBox45.Location = New Point(303, 465)
        PictureBox45.Name = "PictureBox45"
        PictureBox45.Size = New Size(90, 135)
        PictureBox45.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox45.TabIndex = 45
        PictureBox45.TabStop = False
        ' 
        ' PictureBox46
        ' 
        PictureBox46.Image = CType(resources.GetObject("PictureBox46.Image"), Image)
        PictureBox46.Location = New Point(339, 465)
        PictureBox46.Name = "PictureBox46"
        PictureBox46.Size = New Size(90, 135)
        PictureBox46.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox46.TabIndex = 46
        PictureBox46.TabStop = False
        ' 
        ' PictureBox47
        ' 
        PictureBox47.Image = CType(resources.GetObject("PictureBox47.Image"), Image)
        PictureBox47.Location = New Point(380, 465)
        PictureBox47.Name = "PictureBox47"
        PictureBox47.Size = New Size(90, 135)
        PictureBox47.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox47.TabIndex = 47
        PictureBox47.TabStop = False
        ' 
        ' PictureBox48
        ' 
        PictureBox48.Image = CType(resources.GetObject("PictureBox48.Image"), Image)
        PictureBox48.Location = New Point(421, 465)
        PictureBox48.Name = "PictureBox48"
        PictureBox48.Size = New Size(90, 135)
        PictureBox48.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox48.TabIndex = 48
        PictureBox48.TabStop = False
        ' 
        ' PictureBox49
        ' 
        PictureBox49.Image = CType(resources.GetObject("PictureBox49.Image"), Image)
        PictureBox49.Location = New Point(461, 465)
        PictureBox49.Name = "PictureBox49"
        PictureBox49.Size = New Size(90, 135)
        PictureBox49.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox49.TabIndex = 49
        PictureBox49.TabStop = False
        ' 
        ' PictureBox50
        ' 
        PictureBox50.Image = CType(resources.GetObject("PictureBox50.Image"), Image)
        PictureBox50.Location = New Point(517, 465)
        PictureBox50.Name = "PictureBox50"
        PictureBox50.Size = New Size(90, 135)
        PictureBox50.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox50.TabIndex = 50
        PictureBox50.TabStop = False
        ' 
        ' PictureBox51
        ' 
        PictureBox51.Image = CType(resources.GetObject("PictureBox51.Image"), Image)
        PictureBox51.Location = New Point(559, 465)
        PictureBox51.Name = "PictureBox51"
        PictureBox51.Size = New Size(90, 135)
        PictureBox51.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox51.TabIndex = 51
        PictureBox51.TabStop = False
        ' 
        ' PictureBox52
        ' 
        PictureBox52.Image = CType(resources.GetObject("PictureBox52.Image"), Image)
        PictureBox52.Location = New Point(599, 465)
        PictureBox52.Name = "PictureBox52"
        PictureBox52.Size = New Size(90, 135)
        PictureBox52.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox52.TabIndex = 52
        PictureBox52.TabStop = False
        ' 
        ' PictureBox53
        ' 
        PictureBox53.Image = CType(resources.GetObject("PictureBox53.Image"), Image)
        PictureBox53.Location = New Point(783, 314)
        PictureBox53.Name = "PictureBox53"
        PictureBox53.Size = New Size(90, 135)
        PictureBox53.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox53.TabIndex = 53
        PictureBox53.TabStop = False
        ' 
        ' PictureBox54
        ' 
        PictureBox54.Image = CType(resources.GetObject("PictureBox54.Image"), Image)
        PictureBox54.Location = New Point(783, 456)
        PictureBox54.Name = "PictureBox54"
        PictureBox54.Size = New Size(90, 135)
        PictureBox54.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox54.TabIndex = 54
        PictureBox54.TabStop = False
        ' 
        ' PictureBox55
        ' 
        PictureBox55.Image = CType(resources.GetObject("PictureBox55.Image"), Image)
        PictureBox55.Location = New Point(961, 219)
        PictureBox55.Name = "PictureBox55"
        PictureBox55.Size = New Size(90, 135)
        PictureBox55.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox55.TabIndex = 55
        PictureBox55.TabStop = False
        ' 
        ' PictureBox56
        ' 
        PictureBox56.Image = CType(resources.GetObject("PictureBox56.Image"), Image)
        PictureBox56.Location = New Point(961, 371)
        PictureBox56.Name = "PictureBox56"
        PictureBox56.Size = New Size(90, 135)
        PictureBox56.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox56.TabIndex = 56
        PictureBox56.TabStop = False
        ' 
        ' Label1
        ' 
        Label1.AutoSize = True
        Label1.Location = New Point(762, 79)
        Label1.Name = "Label1"
        Label1.Size = New Size(48, 18)
        Label1.TabIndex = 57
        Label1.Text = "0 - 13"
        ' 
        ' Label2
        ' 
        Label2.AutoSize = True
        Label2.Location = New Point(5, 219)
        Label2.Name = "Label2"
        Label2.Size = New Size(57, 18)
        Label2.TabIndex = 58
        Label2.Text = "14 - 26"
        ' 
        ' Label3
        ' 
        Label3.AutoSize = True
        Label3.Location = New Point(5, 371)
        Label3.Name = "Label3"
        Label3.Size = New Size(57, 18)
        Label3.TabIndex = 59
        Label3.Text = "27 - 39"
        ' 
        ' Label4
        ' 
        Label4.AutoSize = True
        Label4.Location = New Point(5, 518)
        Label4.Name = "Label4"
        Label4.Size = New Size(57, 18)
        Label4.TabIndex = 60
        Label4.Text = "40 - 52"
        ' 
        ' FrmKarten52
        ' 
        AutoScaleDimensions = New SizeF(9F, 18F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(892, 639)
        Controls.Add(Label4)
        Controls.Add(Label3)
        Controls.Add(Label2)
        Controls.Add(Label1)
        Controls.Add(PictureBox56)
        Controls.Add(PictureBox55)
        Controls.Add(PictureBox54)
        Controls.Add(PictureBox53)
        Controls.Add(PictureBox52)
        Controls.Add(PictureBox51)
        Controls.Add(PictureBox50)
        Controls.Add(PictureBox49)
        Controls.Add(PictureBox48)
        Controls.Add(PictureBox47)
        Controls.Add(PictureBox46)
        Controls.Add(PictureBox45)
        Controls.Add(PictureBox44)
        Controls.Add(PictureBox43)
        Controls.Add(PictureBox42)
        Controls.Add(PictureBox41)
        Controls.Add(PictureBox40)
        Controls.Add(PictureBox39)
        Controls.Add(PictureBox38)
        Controls.Add(PictureBox37)
        Controls.Add(PictureBox36)
        Controls.Add(PictureBox35)
        Controls.Add(PictureBox34)
        Controls.Add(PictureBox33)
        Controls.Add(PictureBox32)
        Controls.Add(PictureBox31)
        Controls.Add(PictureBox30)
        Controls.Add(PictureBox29)
        Controls.Add(PictureBox28)
        Controls.Add(PictureBox27)
        Controls.Add(PictureBox26)
        Controls.Add(PictureBox25)
        Controls.Add(PictureBox24)
        Controls.Add(PictureBox23)
        Controls.Add(PictureBox22)
        Controls.Add(PictureBox21)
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
        Font = New Font("Arial", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Margin = New Padding(4)
        Name = "FrmKarten52"
        Text = "FrmKarten52"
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
        CType(PictureBox24, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox25, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox26, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox27, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox28, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox29, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox30, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox31, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox32, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox33, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox34, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox35, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox36, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox37, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox38, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox39, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox40, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox41, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox42, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox43, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox44, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox45, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox46, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox47, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox48, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox49, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox50, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox51, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox52, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox53, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox54, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox55, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox56, ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents PictureBox24 As PictureBox
    Friend WithEvents PictureBox25 As PictureBox
    Friend WithEvents PictureBox26 As PictureBox
    Friend WithEvents PictureBox27 As PictureBox
    Friend WithEvents PictureBox28 As PictureBox
    Friend WithEvents PictureBox29 As PictureBox
    Friend WithEvents PictureBox30 As PictureBox
    Friend WithEvents PictureBox31 As PictureBox
    Friend WithEvents PictureBox32 As PictureBox
    Friend WithEvents PictureBox33 As PictureBox
    Friend WithEvents PictureBox34 As PictureBox
    Friend WithEvents PictureBox35 As PictureBox
    Friend WithEvents PictureBox36 As PictureBox
    Friend WithEvents PictureBox37 As PictureBox
    Friend WithEvents PictureBox38 As PictureBox
    Friend WithEvents PictureBox39 As PictureBox
    Friend WithEvents PictureBox40 As PictureBox
    Friend WithEvents PictureBox41 As PictureBox
    Friend WithEvents PictureBox42 As PictureBox
    Friend WithEvents PictureBox43 As PictureBox
    Friend WithEvents PictureBox44 As PictureBox
    Friend WithEvents PictureBox45 As PictureBox
    Friend WithEvents PictureBox46 As PictureBox
    Friend WithEvents PictureBox47 As PictureBox
    Friend WithEvents PictureBox48 As PictureBox
    Friend WithEvents PictureBox49 As PictureBox
    Friend WithEvents PictureBox50 As PictureBox
    Friend WithEvents PictureBox51 As PictureBox
    Friend WithEvents PictureBox52 As PictureBox
    Friend WithEvents PictureBox53 As PictureBox
    Friend WithEvents PictureBox54 As PictureBox
    Friend WithEvents PictureBox55 As PictureBox
    Friend WithEvents PictureBox56 As PictureBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
End Class
