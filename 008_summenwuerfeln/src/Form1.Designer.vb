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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Pic0 = New PictureBox()
        GroupBox1 = New GroupBox()
        Pic5 = New PictureBox()
        Pic4 = New PictureBox()
        Pic3 = New PictureBox()
        Pic2 = New PictureBox()
        Pic1 = New PictureBox()
        GroupBox2 = New GroupBox()
        Pic10 = New PictureBox()
        Pic9 = New PictureBox()
        Pic8 = New PictureBox()
        Pic7 = New PictureBox()
        Pic6 = New PictureBox()
        CmdWuerfeln = New Button()
        CmdNeu = New Button()
        GroupBox3 = New GroupBox()
        Cmd6 = New Button()
        Cmd5 = New Button()
        Cmd4 = New Button()
        Cmd3 = New Button()
        Cmd2 = New Button()
        PicA6 = New PictureBox()
        PicA5 = New PictureBox()
        PicA4 = New PictureBox()
        PicA3 = New PictureBox()
        PicA2 = New PictureBox()
        PicA1 = New PictureBox()
        Cmd1 = New Button()
        PicZurueck = New PictureBox()
        Lbl1 = New Label()
        Lbl2 = New Label()
        Lbl3 = New Label()
        Lbl4 = New Label()
        Lbl5 = New Label()
        Lbl6 = New Label()
        Lbl7 = New Label()
        Lbl8 = New Label()
        Label1 = New Label()
        Label2 = New Label()
        CmdEnde = New Button()
        PictureBox1 = New PictureBox()
        CType(Pic0, ComponentModel.ISupportInitialize).BeginInit()
        GroupBox1.SuspendLayout()
        CType(Pic5, ComponentModel.ISupportInitialize).BeginInit()
        CType(Pic4, ComponentModel.ISupportInitialize).BeginInit()
        CType(Pic3, ComponentModel.ISupportInitialize).BeginInit()
        CType(Pic2, ComponentModel.ISupportInitialize).BeginInit()
        CType(Pic1, ComponentModel.ISupportInitialize).BeginInit()
        GroupBox2.SuspendLayout()
        CType(Pic10, ComponentModel.ISupportInitialize).BeginInit()
        CType(Pic9, ComponentModel.ISupportInitialize).BeginInit()
        CType(Pic8, ComponentModel.ISupportInitialize).BeginInit()
        CType(Pic7, ComponentModel.ISupportInitialize).BeginInit()
        CType(Pic6, ComponentModel.ISupportInitialize).BeginInit()
        GroupBox3.SuspendLayout()
        CType(PicA6, ComponentModel.ISupportInitialize).BeginInit()
        CType(PicA5, ComponentModel.ISupportInitialize).BeginInit()
        CType(PicA4, ComponentModel.ISupportInitialize).BeginInit()
        CType(PicA3, ComponentModel.ISupportInitialize).BeginInit()
        CType(PicA2, ComponentModel.ISupportInitialize).BeginInit()
        CType(PicA1, ComponentModel.ISupportInitialize).BeginInit()
        CType(PicZurueck, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox1, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' Pic0
        ' 
        Pic0.Image = My.Resources.Resources._0
        Pic0.Location = New Point(835, 12)
        Pic0.Name = "Pic0"
        Pic0.Size = New Size(80, 80)
        Pic0.SizeMode = PictureBoxSizeMode.StretchImage
        Pic0.TabIndex = 1
        Pic0.TabStop = False
        ' 
        ' GroupBox1
        ' 
        GroupBox1.Controls.Add(Pic5)
        GroupBox1.Controls.Add(Pic4)
        GroupBox1.Controls.Add(Pic3)
        GroupBox1.Controls.Add(Pic2)
        GroupBox1.Controls.Add(Pic1)
        GroupBox1.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        GroupBox1.Location = New Point(45, 161)
        GroupBox1.Name = "GroupBox1"
        GroupBox1.Size = New Size(448, 118)
        GroupBox1.TabIndex = 2
        GroupBox1.TabStop = False
        GroupBox1.Text = "Würfelbecher"
        ' 
        ' Pic5
        ' 
        Pic5.Image = CType(resources.GetObject("Pic5.Image"), Image)
        Pic5.Location = New Point(350, 25)
        Pic5.Name = "Pic5"
        Pic5.Size = New Size(80, 80)
        Pic5.SizeMode = PictureBoxSizeMode.StretchImage
        Pic5.TabIndex = 6
        Pic5.TabStop = False
        ' 
        ' Pic4
        ' 
        Pic4.Image = CType(resources.GetObject("Pic4.Image"), Image)
        Pic4.Location = New Point(264, 25)
        Pic4.Name = "Pic4"
        Pic4.Size = New Size(80, 80)
        Pic4.SizeMode = PictureBoxSizeMode.StretchImage
        Pic4.TabIndex = 5
        Pic4.TabStop = False
        ' 
        ' Pic3
        ' 
        Pic3.Image = CType(resources.GetObject("Pic3.Image"), Image)
        Pic3.Location = New Point(178, 25)
        Pic3.Name = "Pic3"
        Pic3.Size = New Size(80, 80)
        Pic3.SizeMode = PictureBoxSizeMode.StretchImage
        Pic3.TabIndex = 4
        Pic3.TabStop = False
        ' 
        ' Pic2
        ' 
        Pic2.Image = CType(resources.GetObject("Pic2.Image"), Image)
        Pic2.Location = New Point(92, 25)
        Pic2.Name = "Pic2"
        Pic2.Size = New Size(80, 80)
        Pic2.SizeMode = PictureBoxSizeMode.StretchImage
        Pic2.TabIndex = 3
        Pic2.TabStop = False
        ' 
        ' Pic1
        ' 
        Pic1.Image = CType(resources.GetObject("Pic1.Image"), Image)
        Pic1.Location = New Point(6, 25)
        Pic1.Name = "Pic1"
        Pic1.Size = New Size(80, 80)
        Pic1.SizeMode = PictureBoxSizeMode.StretchImage
        Pic1.TabIndex = 2
        Pic1.TabStop = False
        ' 
        ' GroupBox2
        ' 
        GroupBox2.Controls.Add(Pic10)
        GroupBox2.Controls.Add(Pic9)
        GroupBox2.Controls.Add(Pic8)
        GroupBox2.Controls.Add(Pic7)
        GroupBox2.Controls.Add(Pic6)
        GroupBox2.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        GroupBox2.Location = New Point(45, 37)
        GroupBox2.Name = "GroupBox2"
        GroupBox2.Size = New Size(448, 118)
        GroupBox2.TabIndex = 3
        GroupBox2.TabStop = False
        GroupBox2.Text = "Halten"
        ' 
        ' Pic10
        ' 
        Pic10.Image = CType(resources.GetObject("Pic10.Image"), Image)
        Pic10.Location = New Point(350, 25)
        Pic10.Name = "Pic10"
        Pic10.Size = New Size(80, 80)
        Pic10.SizeMode = PictureBoxSizeMode.StretchImage
        Pic10.TabIndex = 6
        Pic10.TabStop = False
        ' 
        ' Pic9
        ' 
        Pic9.Image = CType(resources.GetObject("Pic9.Image"), Image)
        Pic9.Location = New Point(264, 25)
        Pic9.Name = "Pic9"
        Pic9.Size = New Size(80, 80)
        Pic9.SizeMode = PictureBoxSizeMode.StretchImage
        Pic9.TabIndex = 5
        Pic9.TabStop = False
        ' 
        ' Pic8
        ' 
        Pic8.Image = CType(resources.GetObject("Pic8.Image"), Image)
        Pic8.Location = New Point(178, 25)
        Pic8.Name = "Pic8"
        Pic8.Size = New Size(80, 80)
        Pic8.SizeMode = PictureBoxSizeMode.StretchImage
        Pic8.TabIndex = 4
        Pic8.TabStop = False
        ' 
        ' Pic7
        ' 
        Pic7.Image = CType(resources.GetObject("Pic7.Image"), Image)
        Pic7.Location = New Point(92, 25)
        Pic7.Name = "Pic7"
        Pic7.Size = New Size(80, 80)
        Pic7.SizeMode = PictureBoxSizeMode.StretchImage
        Pic7.TabIndex = 3
        Pic7.TabStop = False
        ' 
        ' Pic6
        ' 
        Pic6.Image = CType(resources.GetObject("Pic6.Image"), Image)
        Pic6.Location = New Point(6, 25)
        Pic6.Name = "Pic6"
        Pic6.Size = New Size(80, 80)
        Pic6.SizeMode = PictureBoxSizeMode.StretchImage
        Pic6.TabIndex = 2
        Pic6.TabStop = False
        ' 
        ' CmdWuerfeln
        ' 
        CmdWuerfeln.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        CmdWuerfeln.Location = New Point(79, 312)
        CmdWuerfeln.Name = "CmdWuerfeln"
        CmdWuerfeln.Size = New Size(138, 51)
        CmdWuerfeln.TabIndex = 0
        CmdWuerfeln.Text = "CmdWuerfeln"
        CmdWuerfeln.UseVisualStyleBackColor = True
        ' 
        ' CmdNeu
        ' 
        CmdNeu.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        CmdNeu.Location = New Point(235, 312)
        CmdNeu.Name = "CmdNeu"
        CmdNeu.Size = New Size(138, 51)
        CmdNeu.TabIndex = 1
        CmdNeu.Text = "CmdNeu"
        CmdNeu.UseVisualStyleBackColor = True
        ' 
        ' GroupBox3
        ' 
        GroupBox3.Controls.Add(Cmd6)
        GroupBox3.Controls.Add(Cmd5)
        GroupBox3.Controls.Add(Cmd4)
        GroupBox3.Controls.Add(Cmd3)
        GroupBox3.Controls.Add(Cmd2)
        GroupBox3.Controls.Add(PicA6)
        GroupBox3.Controls.Add(PicA5)
        GroupBox3.Controls.Add(PicA4)
        GroupBox3.Controls.Add(PicA3)
        GroupBox3.Controls.Add(PicA2)
        GroupBox3.Controls.Add(PicA1)
        GroupBox3.Controls.Add(Cmd1)
        GroupBox3.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        GroupBox3.Location = New Point(511, 49)
        GroupBox3.Name = "GroupBox3"
        GroupBox3.Size = New Size(166, 343)
        GroupBox3.TabIndex = 6
        GroupBox3.TabStop = False
        GroupBox3.Text = "Auswahl"
        ' 
        ' Cmd6
        ' 
        Cmd6.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Cmd6.Location = New Point(63, 290)
        Cmd6.Name = "Cmd6"
        Cmd6.Size = New Size(90, 45)
        Cmd6.TabIndex = 7
        Cmd6.Text = "Cmd6"
        Cmd6.UseVisualStyleBackColor = True
        ' 
        ' Cmd5
        ' 
        Cmd5.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Cmd5.Location = New Point(63, 239)
        Cmd5.Name = "Cmd5"
        Cmd5.Size = New Size(90, 45)
        Cmd5.TabIndex = 6
        Cmd5.Text = "Cmd5"
        Cmd5.UseVisualStyleBackColor = True
        ' 
        ' Cmd4
        ' 
        Cmd4.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Cmd4.Location = New Point(63, 188)
        Cmd4.Name = "Cmd4"
        Cmd4.Size = New Size(90, 45)
        Cmd4.TabIndex = 5
        Cmd4.Text = "Cmd4"
        Cmd4.UseVisualStyleBackColor = True
        ' 
        ' Cmd3
        ' 
        Cmd3.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Cmd3.Location = New Point(63, 137)
        Cmd3.Name = "Cmd3"
        Cmd3.Size = New Size(90, 45)
        Cmd3.TabIndex = 4
        Cmd3.Text = "Cmd3"
        Cmd3.UseVisualStyleBackColor = True
        ' 
        ' Cmd2
        ' 
        Cmd2.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Cmd2.Location = New Point(63, 79)
        Cmd2.Name = "Cmd2"
        Cmd2.Size = New Size(90, 45)
        Cmd2.TabIndex = 3
        Cmd2.Text = "Cmd2"
        Cmd2.UseVisualStyleBackColor = True
        ' 
        ' PicA6
        ' 
        PicA6.Image = My.Resources.Resources.zurueck1
        PicA6.Location = New Point(12, 290)
        PicA6.Name = "PicA6"
        PicA6.Size = New Size(45, 45)
        PicA6.SizeMode = PictureBoxSizeMode.StretchImage
        PicA6.TabIndex = 12
        PicA6.TabStop = False
        ' 
        ' PicA5
        ' 
        PicA5.Image = My.Resources.Resources.zurueck1
        PicA5.Location = New Point(12, 239)
        PicA5.Name = "PicA5"
        PicA5.Size = New Size(45, 45)
        PicA5.SizeMode = PictureBoxSizeMode.StretchImage
        PicA5.TabIndex = 11
        PicA5.TabStop = False
        ' 
        ' PicA4
        ' 
        PicA4.Image = My.Resources.Resources.zurueck1
        PicA4.Location = New Point(12, 188)
        PicA4.Name = "PicA4"
        PicA4.Size = New Size(45, 45)
        PicA4.SizeMode = PictureBoxSizeMode.StretchImage
        PicA4.TabIndex = 10
        PicA4.TabStop = False
        ' 
        ' PicA3
        ' 
        PicA3.Image = My.Resources.Resources.zurueck1
        PicA3.Location = New Point(12, 137)
        PicA3.Name = "PicA3"
        PicA3.Size = New Size(45, 45)
        PicA3.SizeMode = PictureBoxSizeMode.StretchImage
        PicA3.TabIndex = 9
        PicA3.TabStop = False
        ' 
        ' PicA2
        ' 
        PicA2.Image = My.Resources.Resources.zurueck1
        PicA2.Location = New Point(12, 84)
        PicA2.Name = "PicA2"
        PicA2.Size = New Size(45, 45)
        PicA2.SizeMode = PictureBoxSizeMode.StretchImage
        PicA2.TabIndex = 8
        PicA2.TabStop = False
        ' 
        ' PicA1
        ' 
        PicA1.Image = My.Resources.Resources.zurueck1
        PicA1.Location = New Point(12, 28)
        PicA1.Name = "PicA1"
        PicA1.Size = New Size(45, 45)
        PicA1.SizeMode = PictureBoxSizeMode.StretchImage
        PicA1.TabIndex = 7
        PicA1.TabStop = False
        ' 
        ' Cmd1
        ' 
        Cmd1.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Cmd1.Location = New Point(63, 28)
        Cmd1.Name = "Cmd1"
        Cmd1.Size = New Size(90, 45)
        Cmd1.TabIndex = 2
        Cmd1.Text = "Cmd1"
        Cmd1.UseVisualStyleBackColor = True
        ' 
        ' PicZurueck
        ' 
        PicZurueck.Image = My.Resources.Resources.zurueck
        PicZurueck.Location = New Point(835, 98)
        PicZurueck.Name = "PicZurueck"
        PicZurueck.Size = New Size(80, 80)
        PicZurueck.SizeMode = PictureBoxSizeMode.StretchImage
        PicZurueck.TabIndex = 8
        PicZurueck.TabStop = False
        ' 
        ' Lbl1
        ' 
        Lbl1.AutoSize = True
        Lbl1.Font = New Font("Arial", 20.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Lbl1.Location = New Point(683, 90)
        Lbl1.Name = "Lbl1"
        Lbl1.Size = New Size(71, 32)
        Lbl1.TabIndex = 9
        Lbl1.Text = "Lbl1"
        ' 
        ' Lbl2
        ' 
        Lbl2.AutoSize = True
        Lbl2.Font = New Font("Arial", 20.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Lbl2.Location = New Point(683, 141)
        Lbl2.Name = "Lbl2"
        Lbl2.Size = New Size(71, 32)
        Lbl2.TabIndex = 10
        Lbl2.Text = "Lbl2"
        ' 
        ' Lbl3
        ' 
        Lbl3.AutoSize = True
        Lbl3.Font = New Font("Arial", 20.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Lbl3.Location = New Point(683, 199)
        Lbl3.Name = "Lbl3"
        Lbl3.Size = New Size(71, 32)
        Lbl3.TabIndex = 11
        Lbl3.Text = "Lbl3"
        ' 
        ' Lbl4
        ' 
        Lbl4.AutoSize = True
        Lbl4.Font = New Font("Arial", 20.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Lbl4.Location = New Point(683, 250)
        Lbl4.Name = "Lbl4"
        Lbl4.Size = New Size(71, 32)
        Lbl4.TabIndex = 12
        Lbl4.Text = "Lbl4"
        ' 
        ' Lbl5
        ' 
        Lbl5.AutoSize = True
        Lbl5.Font = New Font("Arial", 20.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Lbl5.Location = New Point(683, 301)
        Lbl5.Name = "Lbl5"
        Lbl5.Size = New Size(71, 32)
        Lbl5.TabIndex = 13
        Lbl5.Text = "Lbl5"
        ' 
        ' Lbl6
        ' 
        Lbl6.AutoSize = True
        Lbl6.Font = New Font("Arial", 20.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Lbl6.Location = New Point(683, 352)
        Lbl6.Name = "Lbl6"
        Lbl6.Size = New Size(71, 32)
        Lbl6.TabIndex = 14
        Lbl6.Text = "Lbl6"
        ' 
        ' Lbl7
        ' 
        Lbl7.AutoSize = True
        Lbl7.Font = New Font("Arial", 20.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Lbl7.Location = New Point(683, 396)
        Lbl7.Name = "Lbl7"
        Lbl7.Size = New Size(71, 32)
        Lbl7.TabIndex = 15
        Lbl7.Text = "Lbl7"
        ' 
        ' Lbl8
        ' 
        Lbl8.AutoSize = True
        Lbl8.Font = New Font("Arial", 24F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Lbl8.Location = New Point(683, 439)
        Lbl8.Name = "Lbl8"
        Lbl8.Size = New Size(87, 37)
        Lbl8.TabIndex = 16
        Lbl8.Text = "LBl8"
        ' 
        ' Label1
        ' 
        Label1.AutoSize = True
        Label1.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label1.Location = New Point(599, 406)
        Label1.Name = "Label1"
        Label1.Size = New Size(66, 19)
        Label1.TabIndex = 17
        Label1.Text = "Bonus:"
        ' 
        ' Label2
        ' 
        Label2.AutoSize = True
        Label2.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label2.Location = New Point(599, 457)
        Label2.Name = "Label2"
        Label2.Size = New Size(73, 19)
        Label2.TabIndex = 18
        Label2.Text = "Summe:"
        ' 
        ' CmdEnde
        ' 
        CmdEnde.Font = New Font("Arial", 12F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        CmdEnde.Location = New Point(88, 390)
        CmdEnde.Name = "CmdEnde"
        CmdEnde.Size = New Size(138, 51)
        CmdEnde.TabIndex = 19
        CmdEnde.Text = "CmdEnde"
        CmdEnde.UseVisualStyleBackColor = True
        ' 
        ' PictureBox1
        ' 
        PictureBox1.Image = My.Resources.Resources.sky_oval_transparent
        PictureBox1.Location = New Point(374, 369)
        PictureBox1.Name = "PictureBox1"
        PictureBox1.Size = New Size(131, 107)
        PictureBox1.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox1.TabIndex = 20
        PictureBox1.TabStop = False
        ' 
        ' Form1
        ' 
        AutoScaleDimensions = New SizeF(9F, 18F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(943, 483)
        Controls.Add(PictureBox1)
        Controls.Add(CmdEnde)
        Controls.Add(Label2)
        Controls.Add(Label1)
        Controls.Add(Lbl8)
        Controls.Add(Lbl7)
        Controls.Add(Lbl6)
        Controls.Add(Lbl5)
        Controls.Add(Lbl4)
        Controls.Add(Lbl3)
        Controls.Add(Lbl2)
        Controls.Add(Lbl1)
        Controls.Add(PicZurueck)
        Controls.Add(GroupBox3)
        Controls.Add(CmdNeu)
        Controls.Add(CmdWuerfeln)
        Controls.Add(GroupBox2)
        Controls.Add(GroupBox1)
        Controls.Add(Pic0)
        Font = New Font("Arial", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Margin = New Padding(4)
        Name = "Form1"
        StartPosition = FormStartPosition.CenterScreen
        Text = "Form1"
        CType(Pic0, ComponentModel.ISupportInitialize).EndInit()
        GroupBox1.ResumeLayout(False)
        CType(Pic5, ComponentModel.ISupportInitialize).EndInit()
        CType(Pic4, ComponentModel.ISupportInitialize).EndInit()
        CType(Pic3, ComponentModel.ISupportInitialize).EndInit()
        CType(Pic2, ComponentModel.ISupportInitialize).EndInit()
        CType(Pic1, ComponentModel.ISupportInitialize).EndInit()
        GroupBox2.ResumeLayout(False)
        CType(Pic10, ComponentModel.ISupportInitialize).EndInit()
        CType(Pic9, ComponentModel.ISupportInitialize).EndInit()
        CType(Pic8, ComponentModel.ISupportInitialize).EndInit()
        CType(Pic7, ComponentModel.ISupportInitialize).EndInit()
        CType(Pic6, ComponentModel.ISupportInitialize).EndInit()
        GroupBox3.ResumeLayout(False)
        CType(PicA6, ComponentModel.ISupportInitialize).EndInit()
        CType(PicA5, ComponentModel.ISupportInitialize).EndInit()
        CType(PicA4, ComponentModel.ISupportInitialize).EndInit()
        CType(PicA3, ComponentModel.ISupportInitialize).EndInit()
        CType(PicA2, ComponentModel.ISupportInitialize).EndInit()
        CType(PicA1, ComponentModel.ISupportInitialize).EndInit()
        CType(PicZurueck, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox1, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
        PerformLayout()
    End Sub

    Friend WithEvents Pic0 As PictureBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Pic1 As PictureBox
    Friend WithEvents Pic2 As PictureBox
    Friend WithEvents Pic3 As PictureBox
    Friend WithEvents Pic4 As PictureBox
    Friend WithEvents Pic5 As PictureBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Pic10 As PictureBox
    Friend WithEvents Pic9 As PictureBox
    Friend WithEvents Pic8 As PictureBox
    Friend WithEvents Pic7 As PictureBox
    Friend WithEvents Pic6 As PictureBox
    Friend WithEvents CmdWuerfeln As Button
    Friend WithEvents CmdNeu As Button
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents Cmd1 As Button
    Friend WithEvents PicZurueck As PictureBox
    Friend WithEvents PicA4 As PictureBox
    Friend WithEvents PicA3 As PictureBox
    Friend WithEvents PicA2 As PictureBox
    Friend WithEvents PicA1 As PictureBox
    Friend WithEvents Cmd6 As Button
    Friend WithEvents Cmd5 As Button
    Friend WithEvents Cmd4 As Button
    Friend WithEvents Cmd3 As Button
    Friend WithEvents Cmd2 As Button
    Friend WithEvents PicA6 As PictureBox
    Friend WithEvents PicA5 As PictureBox
    Friend WithEvents Lbl1 As Label
    Friend WithEvents Lbl2 As Label
    Friend WithEvents Lbl3 As Label
    Friend WithEvents Lbl4 As Label
    Friend WithEvents Lbl5 As Label
    Friend WithEvents Lbl6 As Label
    Friend WithEvents Lbl7 As Label
    Friend WithEvents Lbl8 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents CmdEnde As Button
    Friend WithEvents PictureBox1 As PictureBox
End Class
