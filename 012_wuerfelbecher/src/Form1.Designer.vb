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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Pic0 = New System.Windows.Forms.PictureBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Pic5 = New System.Windows.Forms.PictureBox()
        Me.Pic4 = New System.Windows.Forms.PictureBox()
        Me.Pic3 = New System.Windows.Forms.PictureBox()
        Me.Pic2 = New System.Windows.Forms.PictureBox()
        Me.Pic1 = New System.Windows.Forms.PictureBox()
        Me.CmdWuerfeln = New System.Windows.Forms.Button()
        Me.CmdEnde = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Pic10 = New System.Windows.Forms.PictureBox()
        Me.Pic9 = New System.Windows.Forms.PictureBox()
        Me.Pic8 = New System.Windows.Forms.PictureBox()
        Me.Pic7 = New System.Windows.Forms.PictureBox()
        Me.Pic6 = New System.Windows.Forms.PictureBox()
        Me.CmdNeu = New System.Windows.Forms.Button()
        Me.LblInfo = New System.Windows.Forms.Label()
        Me.LstZahlen = New System.Windows.Forms.ListBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.Pic0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Pic5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.Pic10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Pic0
        '
        Me.Pic0.Image = My.Resources.Resources._0
        Me.Pic0.Location = New System.Drawing.Point(668, 28)
        Me.Pic0.Name = "Pic0"
        Me.Pic0.Size = New System.Drawing.Size(71, 76)
        Me.Pic0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic0.TabIndex = 1
        Me.Pic0.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Pic5)
        Me.GroupBox1.Controls.Add(Me.Pic4)
        Me.GroupBox1.Controls.Add(Me.Pic3)
        Me.GroupBox1.Controls.Add(Me.Pic2)
        Me.GroupBox1.Controls.Add(Me.Pic1)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(26, 156)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(404, 112)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Würfelbecher"
        '
        'Pic5
        '
        Me.Pic5.Image = CType(resources.GetObject("Pic5.Image"), System.Drawing.Image)
        Me.Pic5.Location = New System.Drawing.Point(321, 30)
        Me.Pic5.Name = "Pic5"
        Me.Pic5.Size = New System.Drawing.Size(71, 76)
        Me.Pic5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic5.TabIndex = 6
        Me.Pic5.TabStop = False
        '
        'Pic4
        '
        Me.Pic4.Image = CType(resources.GetObject("Pic4.Image"), System.Drawing.Image)
        Me.Pic4.Location = New System.Drawing.Point(244, 30)
        Me.Pic4.Name = "Pic4"
        Me.Pic4.Size = New System.Drawing.Size(71, 76)
        Me.Pic4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic4.TabIndex = 5
        Me.Pic4.TabStop = False
        '
        'Pic3
        '
        Me.Pic3.Image = CType(resources.GetObject("Pic3.Image"), System.Drawing.Image)
        Me.Pic3.Location = New System.Drawing.Point(168, 30)
        Me.Pic3.Name = "Pic3"
        Me.Pic3.Size = New System.Drawing.Size(71, 76)
        Me.Pic3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic3.TabIndex = 4
        Me.Pic3.TabStop = False
        '
        'Pic2
        '
        Me.Pic2.Image = CType(resources.GetObject("Pic2.Image"), System.Drawing.Image)
        Me.Pic2.Location = New System.Drawing.Point(92, 30)
        Me.Pic2.Name = "Pic2"
        Me.Pic2.Size = New System.Drawing.Size(71, 76)
        Me.Pic2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic2.TabIndex = 3
        Me.Pic2.TabStop = False
        '
        'Pic1
        '
        Me.Pic1.Image = CType(resources.GetObject("Pic1.Image"), System.Drawing.Image)
        Me.Pic1.Location = New System.Drawing.Point(15, 30)
        Me.Pic1.Name = "Pic1"
        Me.Pic1.Size = New System.Drawing.Size(71, 76)
        Me.Pic1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic1.TabIndex = 2
        Me.Pic1.TabStop = False
        '
        'CmdWuerfeln
        '
        Me.CmdWuerfeln.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdWuerfeln.Location = New System.Drawing.Point(26, 323)
        Me.CmdWuerfeln.Name = "CmdWuerfeln"
        Me.CmdWuerfeln.Size = New System.Drawing.Size(173, 43)
        Me.CmdWuerfeln.TabIndex = 0
        Me.CmdWuerfeln.Text = "CmdWuerfeln"
        Me.CmdWuerfeln.UseVisualStyleBackColor = True
        '
        'CmdEnde
        '
        Me.CmdEnde.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdEnde.Location = New System.Drawing.Point(384, 323)
        Me.CmdEnde.Name = "CmdEnde"
        Me.CmdEnde.Size = New System.Drawing.Size(173, 43)
        Me.CmdEnde.TabIndex = 1
        Me.CmdEnde.Text = "CmdEnde"
        Me.CmdEnde.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Pic10)
        Me.GroupBox2.Controls.Add(Me.Pic9)
        Me.GroupBox2.Controls.Add(Me.Pic8)
        Me.GroupBox2.Controls.Add(Me.Pic7)
        Me.GroupBox2.Controls.Add(Me.Pic6)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(26, 28)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(404, 112)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Halten"
        '
        'Pic10
        '
        Me.Pic10.Image = CType(resources.GetObject("Pic10.Image"), System.Drawing.Image)
        Me.Pic10.Location = New System.Drawing.Point(321, 30)
        Me.Pic10.Name = "Pic10"
        Me.Pic10.Size = New System.Drawing.Size(71, 76)
        Me.Pic10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic10.TabIndex = 6
        Me.Pic10.TabStop = False
        '
        'Pic9
        '
        Me.Pic9.Image = CType(resources.GetObject("Pic9.Image"), System.Drawing.Image)
        Me.Pic9.Location = New System.Drawing.Point(244, 30)
        Me.Pic9.Name = "Pic9"
        Me.Pic9.Size = New System.Drawing.Size(71, 76)
        Me.Pic9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic9.TabIndex = 5
        Me.Pic9.TabStop = False
        '
        'Pic8
        '
        Me.Pic8.Image = CType(resources.GetObject("Pic8.Image"), System.Drawing.Image)
        Me.Pic8.Location = New System.Drawing.Point(168, 30)
        Me.Pic8.Name = "Pic8"
        Me.Pic8.Size = New System.Drawing.Size(71, 76)
        Me.Pic8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic8.TabIndex = 4
        Me.Pic8.TabStop = False
        '
        'Pic7
        '
        Me.Pic7.Image = CType(resources.GetObject("Pic7.Image"), System.Drawing.Image)
        Me.Pic7.Location = New System.Drawing.Point(92, 30)
        Me.Pic7.Name = "Pic7"
        Me.Pic7.Size = New System.Drawing.Size(71, 76)
        Me.Pic7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic7.TabIndex = 3
        Me.Pic7.TabStop = False
        '
        'Pic6
        '
        Me.Pic6.Image = CType(resources.GetObject("Pic6.Image"), System.Drawing.Image)
        Me.Pic6.Location = New System.Drawing.Point(15, 30)
        Me.Pic6.Name = "Pic6"
        Me.Pic6.Size = New System.Drawing.Size(71, 76)
        Me.Pic6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic6.TabIndex = 2
        Me.Pic6.TabStop = False
        '
        'CmdNeu
        '
        Me.CmdNeu.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdNeu.Location = New System.Drawing.Point(205, 323)
        Me.CmdNeu.Name = "CmdNeu"
        Me.CmdNeu.Size = New System.Drawing.Size(173, 43)
        Me.CmdNeu.TabIndex = 4
        Me.CmdNeu.Text = "CmdNeu"
        Me.CmdNeu.UseVisualStyleBackColor = True
        '
        'LblInfo
        '
        Me.LblInfo.AutoSize = True
        Me.LblInfo.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblInfo.ForeColor = System.Drawing.Color.Blue
        Me.LblInfo.Location = New System.Drawing.Point(45, 286)
        Me.LblInfo.Name = "LblInfo"
        Me.LblInfo.Size = New System.Drawing.Size(62, 19)
        Me.LblInfo.TabIndex = 5
        Me.LblInfo.Text = "LblInfo"
        '
        'LstZahlen
        '
        Me.LstZahlen.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LstZahlen.FormattingEnabled = True
        Me.LstZahlen.Location = New System.Drawing.Point(454, 168)
        Me.LstZahlen.Name = "LstZahlen"
        Me.LstZahlen.Size = New System.Drawing.Size(43, 137)
        Me.LstZahlen.TabIndex = 6
        '
        'Timer1
        '
        '
        'Timer2
        '
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(567, 391)
        Me.Controls.Add(Me.LstZahlen)
        Me.Controls.Add(Me.LblInfo)
        Me.Controls.Add(Me.CmdNeu)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.CmdEnde)
        Me.Controls.Add(Me.CmdWuerfeln)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Pic0)
        Me.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form1"
        CType(Me.Pic0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.Pic5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.Pic10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Pic0 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Pic1 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic2 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic3 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic4 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic5 As System.Windows.Forms.PictureBox
    Friend WithEvents CmdWuerfeln As System.Windows.Forms.Button
    Friend WithEvents CmdEnde As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Pic10 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic9 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic8 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic7 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic6 As System.Windows.Forms.PictureBox
    Friend WithEvents CmdNeu As System.Windows.Forms.Button
    Friend WithEvents LblInfo As System.Windows.Forms.Label
    Friend WithEvents LstZahlen As System.Windows.Forms.ListBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
End Class
