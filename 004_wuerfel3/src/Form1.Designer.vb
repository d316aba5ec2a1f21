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
        Me.CmdWuerfeln = New System.Windows.Forms.Button()
        Me.CmdNeu = New System.Windows.Forms.Button()
        Me.CmdEnde = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Pic3 = New System.Windows.Forms.PictureBox()
        Me.Pic2 = New System.Windows.Forms.PictureBox()
        Me.Pic1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Pic6 = New System.Windows.Forms.PictureBox()
        Me.Pic5 = New System.Windows.Forms.PictureBox()
        Me.Pic4 = New System.Windows.Forms.PictureBox()
        Me.Pic0 = New System.Windows.Forms.PictureBox()
        Me.LblInfo = New System.Windows.Forms.Label()
        Me.LstZahlen = New System.Windows.Forms.ListBox()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Pic3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.Pic6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CmdWuerfeln
        '
        Me.CmdWuerfeln.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdWuerfeln.Location = New System.Drawing.Point(11, 281)
        Me.CmdWuerfeln.Name = "CmdWuerfeln"
        Me.CmdWuerfeln.Size = New System.Drawing.Size(117, 44)
        Me.CmdWuerfeln.TabIndex = 0
        Me.CmdWuerfeln.Text = "CmdWuerfeln"
        Me.CmdWuerfeln.UseVisualStyleBackColor = True
        '
        'CmdNeu
        '
        Me.CmdNeu.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdNeu.Location = New System.Drawing.Point(134, 281)
        Me.CmdNeu.Name = "CmdNeu"
        Me.CmdNeu.Size = New System.Drawing.Size(117, 44)
        Me.CmdNeu.TabIndex = 1
        Me.CmdNeu.Text = "CmdNeu"
        Me.CmdNeu.UseVisualStyleBackColor = True
        '
        'CmdEnde
        '
        Me.CmdEnde.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdEnde.Location = New System.Drawing.Point(257, 281)
        Me.CmdEnde.Name = "CmdEnde"
        Me.CmdEnde.Size = New System.Drawing.Size(117, 44)
        Me.CmdEnde.TabIndex = 2
        Me.CmdEnde.Text = "CmdEnde"
        Me.CmdEnde.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        '
        'Timer2
        '
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Pic3)
        Me.GroupBox1.Controls.Add(Me.Pic2)
        Me.GroupBox1.Controls.Add(Me.Pic1)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 133)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(272, 119)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Würfelbecher"
        '
        'Pic3
        '
        Me.Pic3.Image = My.Resources.Resources._3
        Me.Pic3.Location = New System.Drawing.Point(178, 25)
        Me.Pic3.Name = "Pic3"
        Me.Pic3.Size = New System.Drawing.Size(80, 80)
        Me.Pic3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic3.TabIndex = 5
        Me.Pic3.TabStop = False
        '
        'Pic2
        '
        Me.Pic2.Image = My.Resources.Resources._2
        Me.Pic2.Location = New System.Drawing.Point(92, 25)
        Me.Pic2.Name = "Pic2"
        Me.Pic2.Size = New System.Drawing.Size(80, 80)
        Me.Pic2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic2.TabIndex = 4
        Me.Pic2.TabStop = False
        '
        'Pic1
        '
        Me.Pic1.Image = My.Resources.Resources._1
        Me.Pic1.Location = New System.Drawing.Point(6, 25)
        Me.Pic1.Name = "Pic1"
        Me.Pic1.Size = New System.Drawing.Size(80, 80)
        Me.Pic1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic1.TabIndex = 2
        Me.Pic1.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Pic6)
        Me.GroupBox2.Controls.Add(Me.Pic5)
        Me.GroupBox2.Controls.Add(Me.Pic4)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(272, 115)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Halten"
        '
        'Pic6
        '
        Me.Pic6.Image = My.Resources.Resources._6
        Me.Pic6.Location = New System.Drawing.Point(178, 25)
        Me.Pic6.Name = "Pic6"
        Me.Pic6.Size = New System.Drawing.Size(80, 80)
        Me.Pic6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic6.TabIndex = 8
        Me.Pic6.TabStop = False
        '
        'Pic5
        '
        Me.Pic5.Image = My.Resources.Resources._5
        Me.Pic5.Location = New System.Drawing.Point(92, 25)
        Me.Pic5.Name = "Pic5"
        Me.Pic5.Size = New System.Drawing.Size(80, 80)
        Me.Pic5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic5.TabIndex = 7
        Me.Pic5.TabStop = False
        '
        'Pic4
        '
        Me.Pic4.Image = My.Resources.Resources._4
        Me.Pic4.Location = New System.Drawing.Point(6, 25)
        Me.Pic4.Name = "Pic4"
        Me.Pic4.Size = New System.Drawing.Size(80, 80)
        Me.Pic4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic4.TabIndex = 6
        Me.Pic4.TabStop = False
        '
        'Pic0
        '
        Me.Pic0.Image = My.Resources.Resources._0
        Me.Pic0.Location = New System.Drawing.Point(401, 12)
        Me.Pic0.Name = "Pic0"
        Me.Pic0.Size = New System.Drawing.Size(80, 80)
        Me.Pic0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic0.TabIndex = 5
        Me.Pic0.TabStop = False
        '
        'LblInfo
        '
        Me.LblInfo.AutoSize = True
        Me.LblInfo.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblInfo.ForeColor = System.Drawing.Color.Blue
        Me.LblInfo.Location = New System.Drawing.Point(11, 259)
        Me.LblInfo.Name = "LblInfo"
        Me.LblInfo.Size = New System.Drawing.Size(60, 19)
        Me.LblInfo.TabIndex = 6
        Me.LblInfo.Text = "Label1"
        '
        'LstZahlen
        '
        Me.LstZahlen.FormattingEnabled = True
        Me.LstZahlen.Location = New System.Drawing.Point(310, 163)
        Me.LstZahlen.Name = "LstZahlen"
        Me.LstZahlen.Size = New System.Drawing.Size(45, 76)
        Me.LstZahlen.TabIndex = 7
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(384, 334)
        Me.Controls.Add(Me.LstZahlen)
        Me.Controls.Add(Me.LblInfo)
        Me.Controls.Add(Me.Pic0)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.CmdEnde)
        Me.Controls.Add(Me.CmdNeu)
        Me.Controls.Add(Me.CmdWuerfeln)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form1"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.Pic3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.Pic6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents CmdWuerfeln As Button
    Friend WithEvents CmdNeu As Button
    Friend WithEvents CmdEnde As Button
    Friend WithEvents Timer1 As Timer
    Friend WithEvents Timer2 As Timer
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Pic0 As PictureBox
    Friend WithEvents Pic1 As PictureBox
    Friend WithEvents Pic2 As PictureBox
    Friend WithEvents Pic3 As PictureBox
    Friend WithEvents Pic4 As PictureBox
    Friend WithEvents Pic5 As PictureBox
    Friend WithEvents Pic6 As PictureBox
    Friend WithEvents LblInfo As Label
    Friend WithEvents LstZahlen As ListBox
End Class
