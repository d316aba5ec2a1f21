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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Pic8 = New System.Windows.Forms.PictureBox()
        Me.Pic7 = New System.Windows.Forms.PictureBox()
        Me.Pic6 = New System.Windows.Forms.PictureBox()
        Me.Pic5 = New System.Windows.Forms.PictureBox()
        Me.Pic4 = New System.Windows.Forms.PictureBox()
        Me.Pic3 = New System.Windows.Forms.PictureBox()
        Me.Pic2 = New System.Windows.Forms.PictureBox()
        Me.Pic1 = New System.Windows.Forms.PictureBox()
        Me.Pic0 = New System.Windows.Forms.PictureBox()
        Me.LstPositionen = New System.Windows.Forms.ListBox()
        Me.LblInfo = New System.Windows.Forms.Label()
        Me.CmdNeuesSpiel = New System.Windows.Forms.Button()
        Me.CmdBeenden = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LblA = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.MnuSpiel = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuSpielNeues = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.MnuSpielBeenden = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuInfo = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuInfoSpielanleitung = New System.Windows.Forms.ToolStripMenuItem()
        Me.picAnleitung = New System.Windows.Forms.PictureBox()
        CType(Me.Pic8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.picAnleitung, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Pic8
        '
        Me.Pic8.Image = My.Resources.Resources.stein_8
        Me.Pic8.Location = New System.Drawing.Point(130, 250)
        Me.Pic8.Name = "Pic8"
        Me.Pic8.Size = New System.Drawing.Size(100, 100)
        Me.Pic8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic8.TabIndex = 8
        Me.Pic8.TabStop = False
        '
        'Pic7
        '
        Me.Pic7.Image = My.Resources.Resources.stein_7
        Me.Pic7.Location = New System.Drawing.Point(25, 250)
        Me.Pic7.Name = "Pic7"
        Me.Pic7.Size = New System.Drawing.Size(100, 100)
        Me.Pic7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic7.TabIndex = 7
        Me.Pic7.TabStop = False
        '
        'Pic6
        '
        Me.Pic6.Image = My.Resources.Resources.stein_6
        Me.Pic6.Location = New System.Drawing.Point(235, 145)
        Me.Pic6.Name = "Pic6"
        Me.Pic6.Size = New System.Drawing.Size(100, 100)
        Me.Pic6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic6.TabIndex = 6
        Me.Pic6.TabStop = False
        '
        'Pic5
        '
        Me.Pic5.Image = My.Resources.Resources.stein_5
        Me.Pic5.Location = New System.Drawing.Point(130, 145)
        Me.Pic5.Name = "Pic5"
        Me.Pic5.Size = New System.Drawing.Size(100, 100)
        Me.Pic5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic5.TabIndex = 5
        Me.Pic5.TabStop = False
        '
        'Pic4
        '
        Me.Pic4.Image = My.Resources.Resources.stein_4
        Me.Pic4.Location = New System.Drawing.Point(25, 145)
        Me.Pic4.Name = "Pic4"
        Me.Pic4.Size = New System.Drawing.Size(100, 100)
        Me.Pic4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic4.TabIndex = 4
        Me.Pic4.TabStop = False
        '
        'Pic3
        '
        Me.Pic3.Image = My.Resources.Resources.stein_3
        Me.Pic3.Location = New System.Drawing.Point(236, 40)
        Me.Pic3.Name = "Pic3"
        Me.Pic3.Size = New System.Drawing.Size(100, 100)
        Me.Pic3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic3.TabIndex = 3
        Me.Pic3.TabStop = False
        '
        'Pic2
        '
        Me.Pic2.Image = My.Resources.Resources.stein_2
        Me.Pic2.Location = New System.Drawing.Point(130, 40)
        Me.Pic2.Name = "Pic2"
        Me.Pic2.Size = New System.Drawing.Size(100, 100)
        Me.Pic2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic2.TabIndex = 2
        Me.Pic2.TabStop = False
        '
        'Pic1
        '
        Me.Pic1.Image = My.Resources.Resources.stein_1
        Me.Pic1.Location = New System.Drawing.Point(25, 40)
        Me.Pic1.Name = "Pic1"
        Me.Pic1.Size = New System.Drawing.Size(100, 100)
        Me.Pic1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic1.TabIndex = 1
        Me.Pic1.TabStop = False
        '
        'Pic0
        '
        Me.Pic0.Image = My.Resources.Resources.stein
        Me.Pic0.Location = New System.Drawing.Point(466, 40)
        Me.Pic0.Name = "Pic0"
        Me.Pic0.Size = New System.Drawing.Size(100, 100)
        Me.Pic0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic0.TabIndex = 0
        Me.Pic0.TabStop = False
        '
        'LstPositionen
        '
        Me.LstPositionen.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LstPositionen.FormattingEnabled = True
        Me.LstPositionen.ItemHeight = 22
        Me.LstPositionen.Location = New System.Drawing.Point(410, 40)
        Me.LstPositionen.Name = "LstPositionen"
        Me.LstPositionen.Size = New System.Drawing.Size(50, 290)
        Me.LstPositionen.TabIndex = 21
        '
        'LblInfo
        '
        Me.LblInfo.AutoSize = True
        Me.LblInfo.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblInfo.ForeColor = System.Drawing.Color.DarkGreen
        Me.LblInfo.Location = New System.Drawing.Point(22, 369)
        Me.LblInfo.Name = "LblInfo"
        Me.LblInfo.Size = New System.Drawing.Size(62, 19)
        Me.LblInfo.TabIndex = 22
        Me.LblInfo.Text = "LblInfo"
        '
        'CmdNeuesSpiel
        '
        Me.CmdNeuesSpiel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdNeuesSpiel.ForeColor = System.Drawing.Color.DarkGreen
        Me.CmdNeuesSpiel.Location = New System.Drawing.Point(26, 421)
        Me.CmdNeuesSpiel.Name = "CmdNeuesSpiel"
        Me.CmdNeuesSpiel.Size = New System.Drawing.Size(150, 48)
        Me.CmdNeuesSpiel.TabIndex = 23
        Me.CmdNeuesSpiel.Text = "CmdNeuesSpiel"
        Me.CmdNeuesSpiel.UseVisualStyleBackColor = True
        '
        'CmdBeenden
        '
        Me.CmdBeenden.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdBeenden.ForeColor = System.Drawing.Color.IndianRed
        Me.CmdBeenden.Location = New System.Drawing.Point(26, 483)
        Me.CmdBeenden.Name = "CmdBeenden"
        Me.CmdBeenden.Size = New System.Drawing.Size(150, 48)
        Me.CmdBeenden.TabIndex = 24
        Me.CmdBeenden.Text = "CmdBeenden"
        Me.CmdBeenden.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(193, 421)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(103, 16)
        Me.Label1.TabIndex = 25
        Me.Label1.Text = "Steine bewegt:"
        '
        'LblA
        '
        Me.LblA.AutoSize = True
        Me.LblA.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblA.ForeColor = System.Drawing.Color.MidnightBlue
        Me.LblA.Location = New System.Drawing.Point(291, 410)
        Me.LblA.Name = "LblA"
        Me.LblA.Size = New System.Drawing.Size(75, 32)
        Me.LblA.TabIndex = 26
        Me.LblA.Text = "LblA"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuSpiel, Me.MnuInfo})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(358, 24)
        Me.MenuStrip1.TabIndex = 27
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'MnuSpiel
        '
        Me.MnuSpiel.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuSpielNeues, Me.ToolStripSeparator1, Me.MnuSpielBeenden})
        Me.MnuSpiel.Name = "MnuSpiel"
        Me.MnuSpiel.Size = New System.Drawing.Size(48, 20)
        Me.MnuSpiel.Text = "&Spiel"
        '
        'MnuSpielNeues
        '
        Me.MnuSpielNeues.Name = "MnuSpielNeues"
        Me.MnuSpielNeues.Size = New System.Drawing.Size(144, 22)
        Me.MnuSpielNeues.Text = "&Neues Spiel"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(141, 6)
        '
        'MnuSpielBeenden
        '
        Me.MnuSpielBeenden.Name = "MnuSpielBeenden"
        Me.MnuSpielBeenden.Size = New System.Drawing.Size(144, 22)
        Me.MnuSpielBeenden.Text = "B&eenden"
        '
        'MnuInfo
        '
        Me.MnuInfo.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuInfoSpielanleitung})
        Me.MnuInfo.Name = "MnuInfo"
        Me.MnuInfo.Size = New System.Drawing.Size(82, 20)
        Me.MnuInfo.Text = "&Information"
        '
        'MnuInfoSpielanleitung
        '
        Me.MnuInfoSpielanleitung.Name = "MnuInfoSpielanleitung"
        Me.MnuInfoSpielanleitung.Size = New System.Drawing.Size(155, 22)
        Me.MnuInfoSpielanleitung.Text = "S&pielanleitung"
        '
        'picAnleitung
        '
        Me.picAnleitung.Image = CType(resources.GetObject("picAnleitung.Image"), System.Drawing.Image)
        Me.picAnleitung.Location = New System.Drawing.Point(185, 451)
        Me.picAnleitung.Name = "picAnleitung"
        Me.picAnleitung.Size = New System.Drawing.Size(111, 84)
        Me.picAnleitung.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picAnleitung.TabIndex = 29
        Me.picAnleitung.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(358, 547)
        Me.Controls.Add(Me.picAnleitung)
        Me.Controls.Add(Me.LblA)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CmdBeenden)
        Me.Controls.Add(Me.CmdNeuesSpiel)
        Me.Controls.Add(Me.LblInfo)
        Me.Controls.Add(Me.LstPositionen)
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
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Schiebespiel"
        CType(Me.Pic8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.picAnleitung, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Pic0 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic1 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic2 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic3 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic4 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic5 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic6 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic7 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic8 As System.Windows.Forms.PictureBox
    Friend WithEvents LstPositionen As System.Windows.Forms.ListBox
    Friend WithEvents LblInfo As System.Windows.Forms.Label
    Friend WithEvents CmdNeuesSpiel As System.Windows.Forms.Button
    Friend WithEvents CmdBeenden As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LblA As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents MnuSpiel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuSpielNeues As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MnuSpielBeenden As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuInfo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuInfoSpielanleitung As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents picAnleitung As System.Windows.Forms.PictureBox

End Class
