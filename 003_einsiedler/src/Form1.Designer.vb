<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        MenuStrip1 = New MenuStrip()
        MnuSoiel = New ToolStripMenuItem()
        MnuSound = New ToolStripMenuItem()
        MnuInfo = New ToolStripMenuItem()
        Pic0 = New PictureBox()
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
        LblInfo = New Label()
        CmdStart = New Button()
        CmdAnleitung = New Button()
        CmdEnde = New Button()
        MenuStrip1.SuspendLayout()
        CType(Pic0, ComponentModel.ISupportInitialize).BeginInit()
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
        SuspendLayout()
        ' 
        ' MenuStrip1
        ' 
        MenuStrip1.Font = New Font("Arial", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        MenuStrip1.Items.AddRange(New ToolStripItem() {MnuSoiel, MnuSound, MnuInfo})
        MenuStrip1.Location = New Point(0, 0)
        MenuStrip1.Name = "MenuStrip1"
        MenuStrip1.Padding = New Padding(7, 2, 0, 2)
        MenuStrip1.Size = New Size(419, 26)
        MenuStrip1.TabIndex = 0
        MenuStrip1.Text = "MenuStrip1"
        ' 
        ' MnuSoiel
        ' 
        MnuSoiel.Name = "MnuSoiel"
        MnuSoiel.Size = New Size(56, 22)
        MnuSoiel.Text = "&Spiel"
        ' 
        ' MnuSound
        ' 
        MnuSound.Name = "MnuSound"
        MnuSound.Size = New Size(65, 22)
        MnuSound.Text = "S&ound"
        ' 
        ' MnuInfo
        ' 
        MnuInfo.Name = "MnuInfo"
        MnuInfo.Size = New Size(113, 22)
        MnuInfo.Text = "&Informationen"
        ' 
        ' Pic0
        ' 
        Pic0.Image = My.Resources.Resources.leer
        Pic0.Location = New Point(483, 56)
        Pic0.Name = "Pic0"
        Pic0.Size = New Size(44, 42)
        Pic0.SizeMode = PictureBoxSizeMode.StretchImage
        Pic0.TabIndex = 1
        Pic0.TabStop = False
        ' 
        ' PictureBox1
        ' 
        PictureBox1.Image = My.Resources.Resources.leer
        PictureBox1.Location = New Point(126, 56)
        PictureBox1.Name = "PictureBox1"
        PictureBox1.Size = New Size(44, 42)
        PictureBox1.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox1.TabIndex = 2
        PictureBox1.TabStop = False
        ' 
        ' PictureBox2
        ' 
        PictureBox2.Image = My.Resources.Resources.leer
        PictureBox2.Location = New Point(177, 56)
        PictureBox2.Name = "PictureBox2"
        PictureBox2.Size = New Size(44, 42)
        PictureBox2.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox2.TabIndex = 3
        PictureBox2.TabStop = False
        ' 
        ' PictureBox3
        ' 
        PictureBox3.Image = My.Resources.Resources.leer
        PictureBox3.Location = New Point(228, 56)
        PictureBox3.Name = "PictureBox3"
        PictureBox3.Size = New Size(44, 42)
        PictureBox3.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox3.TabIndex = 4
        PictureBox3.TabStop = False
        ' 
        ' PictureBox4
        ' 
        PictureBox4.Image = My.Resources.Resources.leer
        PictureBox4.Location = New Point(126, 104)
        PictureBox4.Name = "PictureBox4"
        PictureBox4.Size = New Size(44, 42)
        PictureBox4.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox4.TabIndex = 5
        PictureBox4.TabStop = False
        ' 
        ' PictureBox5
        ' 
        PictureBox5.Image = My.Resources.Resources.leer
        PictureBox5.Location = New Point(177, 104)
        PictureBox5.Name = "PictureBox5"
        PictureBox5.Size = New Size(44, 42)
        PictureBox5.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox5.TabIndex = 6
        PictureBox5.TabStop = False
        ' 
        ' PictureBox6
        ' 
        PictureBox6.Image = My.Resources.Resources.leer
        PictureBox6.Location = New Point(228, 104)
        PictureBox6.Name = "PictureBox6"
        PictureBox6.Size = New Size(44, 42)
        PictureBox6.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox6.TabIndex = 7
        PictureBox6.TabStop = False
        ' 
        ' PictureBox7
        ' 
        PictureBox7.Image = My.Resources.Resources.leer
        PictureBox7.Location = New Point(23, 153)
        PictureBox7.Name = "PictureBox7"
        PictureBox7.Size = New Size(44, 42)
        PictureBox7.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox7.TabIndex = 8
        PictureBox7.TabStop = False
        ' 
        ' PictureBox8
        ' 
        PictureBox8.Image = My.Resources.Resources.leer
        PictureBox8.Location = New Point(74, 153)
        PictureBox8.Name = "PictureBox8"
        PictureBox8.Size = New Size(44, 42)
        PictureBox8.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox8.TabIndex = 9
        PictureBox8.TabStop = False
        ' 
        ' PictureBox9
        ' 
        PictureBox9.Image = My.Resources.Resources.leer
        PictureBox9.Location = New Point(126, 153)
        PictureBox9.Name = "PictureBox9"
        PictureBox9.Size = New Size(44, 42)
        PictureBox9.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox9.TabIndex = 10
        PictureBox9.TabStop = False
        ' 
        ' PictureBox10
        ' 
        PictureBox10.Image = My.Resources.Resources.leer
        PictureBox10.Location = New Point(177, 153)
        PictureBox10.Name = "PictureBox10"
        PictureBox10.Size = New Size(44, 42)
        PictureBox10.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox10.TabIndex = 11
        PictureBox10.TabStop = False
        ' 
        ' PictureBox11
        ' 
        PictureBox11.Image = My.Resources.Resources.leer
        PictureBox11.Location = New Point(228, 153)
        PictureBox11.Name = "PictureBox11"
        PictureBox11.Size = New Size(44, 42)
        PictureBox11.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox11.TabIndex = 12
        PictureBox11.TabStop = False
        ' 
        ' PictureBox12
        ' 
        PictureBox12.Image = My.Resources.Resources.leer
        PictureBox12.Location = New Point(279, 153)
        PictureBox12.Name = "PictureBox12"
        PictureBox12.Size = New Size(44, 42)
        PictureBox12.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox12.TabIndex = 13
        PictureBox12.TabStop = False
        ' 
        ' PictureBox13
        ' 
        PictureBox13.Image = My.Resources.Resources.leer
        PictureBox13.Location = New Point(330, 153)
        PictureBox13.Name = "PictureBox13"
        PictureBox13.Size = New Size(44, 42)
        PictureBox13.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox13.TabIndex = 14
        PictureBox13.TabStop = False
        ' 
        ' PictureBox14
        ' 
        PictureBox14.Image = My.Resources.Resources.leer
        PictureBox14.Location = New Point(23, 201)
        PictureBox14.Name = "PictureBox14"
        PictureBox14.Size = New Size(44, 42)
        PictureBox14.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox14.TabIndex = 15
        PictureBox14.TabStop = False
        ' 
        ' PictureBox15
        ' 
        PictureBox15.Image = My.Resources.Resources.leer
        PictureBox15.Location = New Point(74, 201)
        PictureBox15.Name = "PictureBox15"
        PictureBox15.Size = New Size(44, 42)
        PictureBox15.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox15.TabIndex = 16
        PictureBox15.TabStop = False
        ' 
        ' PictureBox16
        ' 
        PictureBox16.Image = My.Resources.Resources.leer
        PictureBox16.Location = New Point(126, 201)
        PictureBox16.Name = "PictureBox16"
        PictureBox16.Size = New Size(44, 42)
        PictureBox16.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox16.TabIndex = 17
        PictureBox16.TabStop = False
        ' 
        ' PictureBox17
        ' 
        PictureBox17.Image = My.Resources.Resources.leer
        PictureBox17.Location = New Point(177, 201)
        PictureBox17.Name = "PictureBox17"
        PictureBox17.Size = New Size(44, 42)
        PictureBox17.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox17.TabIndex = 18
        PictureBox17.TabStop = False
        ' 
        ' PictureBox18
        ' 
        PictureBox18.Image = My.Resources.Resources.leer
        PictureBox18.Location = New Point(228, 201)
        PictureBox18.Name = "PictureBox18"
        PictureBox18.Size = New Size(44, 42)
        PictureBox18.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox18.TabIndex = 19
        PictureBox18.TabStop = False
        ' 
        ' PictureBox19
        ' 
        PictureBox19.Image = My.Resources.Resources.leer
        PictureBox19.Location = New Point(279, 201)
        PictureBox19.Name = "PictureBox19"
        PictureBox19.Size = New Size(44, 42)
        PictureBox19.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox19.TabIndex = 20
        PictureBox19.TabStop = False
        ' 
        ' PictureBox20
        ' 
        PictureBox20.Image = My.Resources.Resources.leer
        PictureBox20.Location = New Point(330, 201)
        PictureBox20.Name = "PictureBox20"
        PictureBox20.Size = New Size(44, 42)
        PictureBox20.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox20.TabIndex = 21
        PictureBox20.TabStop = False
        ' 
        ' PictureBox21
        ' 
        PictureBox21.Image = My.Resources.Resources.leer
        PictureBox21.Location = New Point(23, 250)
        PictureBox21.Name = "PictureBox21"
        PictureBox21.Size = New Size(44, 42)
        PictureBox21.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox21.TabIndex = 22
        PictureBox21.TabStop = False
        ' 
        ' PictureBox22
        ' 
        PictureBox22.Image = My.Resources.Resources.leer
        PictureBox22.Location = New Point(74, 250)
        PictureBox22.Name = "PictureBox22"
        PictureBox22.Size = New Size(44, 42)
        PictureBox22.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox22.TabIndex = 23
        PictureBox22.TabStop = False
        ' 
        ' PictureBox23
        ' 
        PictureBox23.Image = My.Resources.Resources.leer
        PictureBox23.Location = New Point(126, 250)
        PictureBox23.Name = "PictureBox23"
        PictureBox23.Size = New Size(44, 42)
        PictureBox23.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox23.TabIndex = 24
        PictureBox23.TabStop = False
        ' 
        ' PictureBox24
        ' 
        PictureBox24.Image = My.Resources.Resources.leer
        PictureBox24.Location = New Point(177, 250)
        PictureBox24.Name = "PictureBox24"
        PictureBox24.Size = New Size(44, 42)
        PictureBox24.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox24.TabIndex = 25
        PictureBox24.TabStop = False
        ' 
        ' PictureBox25
        ' 
        PictureBox25.Image = My.Resources.Resources.leer
        PictureBox25.Location = New Point(228, 250)
        PictureBox25.Name = "PictureBox25"
        PictureBox25.Size = New Size(44, 42)
        PictureBox25.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox25.TabIndex = 26
        PictureBox25.TabStop = False
        ' 
        ' PictureBox26
        ' 
        PictureBox26.Image = My.Resources.Resources.leer
        PictureBox26.Location = New Point(279, 250)
        PictureBox26.Name = "PictureBox26"
        PictureBox26.Size = New Size(44, 42)
        PictureBox26.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox26.TabIndex = 27
        PictureBox26.TabStop = False
        ' 
        ' PictureBox27
        ' 
        PictureBox27.Image = My.Resources.Resources.leer
        PictureBox27.Location = New Point(330, 250)
        PictureBox27.Name = "PictureBox27"
        PictureBox27.Size = New Size(44, 42)
        PictureBox27.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox27.TabIndex = 28
        PictureBox27.TabStop = False
        ' 
        ' PictureBox28
        ' 
        PictureBox28.Image = My.Resources.Resources.leer
        PictureBox28.Location = New Point(126, 299)
        PictureBox28.Name = "PictureBox28"
        PictureBox28.Size = New Size(44, 42)
        PictureBox28.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox28.TabIndex = 29
        PictureBox28.TabStop = False
        ' 
        ' PictureBox29
        ' 
        PictureBox29.Image = My.Resources.Resources.leer
        PictureBox29.Location = New Point(177, 299)
        PictureBox29.Name = "PictureBox29"
        PictureBox29.Size = New Size(44, 42)
        PictureBox29.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox29.TabIndex = 30
        PictureBox29.TabStop = False
        ' 
        ' PictureBox30
        ' 
        PictureBox30.Image = My.Resources.Resources.leer
        PictureBox30.Location = New Point(228, 299)
        PictureBox30.Name = "PictureBox30"
        PictureBox30.Size = New Size(44, 42)
        PictureBox30.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox30.TabIndex = 31
        PictureBox30.TabStop = False
        ' 
        ' PictureBox31
        ' 
        PictureBox31.Image = My.Resources.Resources.leer
        PictureBox31.Location = New Point(126, 347)
        PictureBox31.Name = "PictureBox31"
        PictureBox31.Size = New Size(44, 42)
        PictureBox31.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox31.TabIndex = 32
        PictureBox31.TabStop = False
        ' 
        ' PictureBox32
        ' 
        PictureBox32.Image = My.Resources.Resources.leer
        PictureBox32.Location = New Point(177, 347)
        PictureBox32.Name = "PictureBox32"
        PictureBox32.Size = New Size(44, 42)
        PictureBox32.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox32.TabIndex = 33
        PictureBox32.TabStop = False
        ' 
        ' PictureBox33
        ' 
        PictureBox33.Image = My.Resources.Resources.leer
        PictureBox33.Location = New Point(228, 347)
        PictureBox33.Name = "PictureBox33"
        PictureBox33.Size = New Size(44, 42)
        PictureBox33.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox33.TabIndex = 34
        PictureBox33.TabStop = False
        ' 
        ' PictureBox34
        ' 
        PictureBox34.Image = My.Resources.Resources.sky_oval_transparent
        PictureBox34.Location = New Point(13, 56)
        PictureBox34.Name = "PictureBox34"
        PictureBox34.Size = New Size(104, 76)
        PictureBox34.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox34.TabIndex = 35
        PictureBox34.TabStop = False
        ' 
        ' LblInfo
        ' 
        LblInfo.AutoSize = True
        LblInfo.ForeColor = Color.Blue
        LblInfo.Location = New Point(23, 403)
        LblInfo.Name = "LblInfo"
        LblInfo.Size = New Size(62, 19)
        LblInfo.TabIndex = 36
        LblInfo.Text = "LblInfo"
        ' 
        ' CmdStart
        ' 
        CmdStart.Location = New Point(12, 455)
        CmdStart.Name = "CmdStart"
        CmdStart.Size = New Size(120, 38)
        CmdStart.TabIndex = 37
        CmdStart.Text = "CmdStart"
        CmdStart.UseVisualStyleBackColor = True
        ' 
        ' CmdAnleitung
        ' 
        CmdAnleitung.Location = New Point(139, 455)
        CmdAnleitung.Name = "CmdAnleitung"
        CmdAnleitung.Size = New Size(147, 38)
        CmdAnleitung.TabIndex = 38
        CmdAnleitung.Text = "CmdAnleitung"
        CmdAnleitung.UseVisualStyleBackColor = True
        ' 
        ' CmdEnde
        ' 
        CmdEnde.Location = New Point(292, 455)
        CmdEnde.Name = "CmdEnde"
        CmdEnde.Size = New Size(120, 38)
        CmdEnde.TabIndex = 39
        CmdEnde.Text = "CmdEnde"
        CmdEnde.UseVisualStyleBackColor = True
        ' 
        ' Form1
        ' 
        AutoScaleDimensions = New SizeF(10F, 19F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(419, 512)
        Controls.Add(CmdEnde)
        Controls.Add(CmdAnleitung)
        Controls.Add(CmdStart)
        Controls.Add(LblInfo)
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
        Controls.Add(Pic0)
        Controls.Add(MenuStrip1)
        Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        FormBorderStyle = FormBorderStyle.FixedDialog
        MainMenuStrip = MenuStrip1
        Margin = New Padding(4, 4, 4, 4)
        MaximizeBox = False
        MinimizeBox = False
        Name = "Form1"
        StartPosition = FormStartPosition.CenterScreen
        Text = "Form1"
        MenuStrip1.ResumeLayout(False)
        MenuStrip1.PerformLayout()
        CType(Pic0, ComponentModel.ISupportInitialize).EndInit()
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
        ResumeLayout(False)
        PerformLayout()
    End Sub

    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents MnuSoiel As ToolStripMenuItem
    Friend WithEvents MnuSound As ToolStripMenuItem
    Friend WithEvents MnuInfo As ToolStripMenuItem
    Friend WithEvents Pic0 As PictureBox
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
    Friend WithEvents LblInfo As Label
    Friend WithEvents CmdStart As Button
    Friend WithEvents CmdAnleitung As Button
    Friend WithEvents CmdEnde As Button

End Class
