<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmWuerfel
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
        Pic0 = New PictureBox()
        Pic1 = New PictureBox()
        ListBox1 = New ListBox()
        Pic2 = New PictureBox()
        Pic3 = New PictureBox()
        Pic4 = New PictureBox()
        Pic5 = New PictureBox()
        Pic6 = New PictureBox()
        CType(Pic0, ComponentModel.ISupportInitialize).BeginInit()
        CType(Pic1, ComponentModel.ISupportInitialize).BeginInit()
        CType(Pic2, ComponentModel.ISupportInitialize).BeginInit()
        CType(Pic3, ComponentModel.ISupportInitialize).BeginInit()
        CType(Pic4, ComponentModel.ISupportInitialize).BeginInit()
        CType(Pic5, ComponentModel.ISupportInitialize).BeginInit()
        CType(Pic6, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' Pic0
        ' 
        Pic0.Image = My.Resources.Resources._0
        Pic0.Location = New Point(27, 24)
        Pic0.Name = "Pic0"
        Pic0.Size = New Size(80, 80)
        Pic0.SizeMode = PictureBoxSizeMode.StretchImage
        Pic0.TabIndex = 0
        Pic0.TabStop = False
        ' 
        ' Pic1
        ' 
        Pic1.Image = My.Resources.Resources._1
        Pic1.Location = New Point(113, 24)
        Pic1.Name = "Pic1"
        Pic1.Size = New Size(80, 80)
        Pic1.SizeMode = PictureBoxSizeMode.StretchImage
        Pic1.TabIndex = 1
        Pic1.TabStop = False
        ' 
        ' ListBox1
        ' 
        ListBox1.FormattingEnabled = True
        ListBox1.Location = New Point(698, 38)
        ListBox1.Name = "ListBox1"
        ListBox1.Size = New Size(120, 94)
        ListBox1.TabIndex = 2
        ' 
        ' Pic2
        ' 
        Pic2.Image = My.Resources.Resources._2
        Pic2.Location = New Point(199, 24)
        Pic2.Name = "Pic2"
        Pic2.Size = New Size(80, 80)
        Pic2.SizeMode = PictureBoxSizeMode.StretchImage
        Pic2.TabIndex = 3
        Pic2.TabStop = False
        ' 
        ' Pic3
        ' 
        Pic3.Image = My.Resources.Resources._3
        Pic3.Location = New Point(297, 26)
        Pic3.Name = "Pic3"
        Pic3.Size = New Size(80, 80)
        Pic3.SizeMode = PictureBoxSizeMode.StretchImage
        Pic3.TabIndex = 4
        Pic3.TabStop = False
        ' 
        ' Pic4
        ' 
        Pic4.Image = My.Resources.Resources._4
        Pic4.Location = New Point(74, 112)
        Pic4.Name = "Pic4"
        Pic4.Size = New Size(80, 80)
        Pic4.SizeMode = PictureBoxSizeMode.StretchImage
        Pic4.TabIndex = 5
        Pic4.TabStop = False
        ' 
        ' Pic5
        ' 
        Pic5.Image = My.Resources.Resources._5
        Pic5.Location = New Point(163, 116)
        Pic5.Name = "Pic5"
        Pic5.Size = New Size(80, 80)
        Pic5.SizeMode = PictureBoxSizeMode.StretchImage
        Pic5.TabIndex = 6
        Pic5.TabStop = False
        ' 
        ' Pic6
        ' 
        Pic6.Image = My.Resources.Resources._6
        Pic6.Location = New Point(251, 116)
        Pic6.Name = "Pic6"
        Pic6.Size = New Size(80, 80)
        Pic6.SizeMode = PictureBoxSizeMode.StretchImage
        Pic6.TabIndex = 7
        Pic6.TabStop = False
        ' 
        ' FrmWuerfel
        ' 
        AutoScaleDimensions = New SizeF(9F, 18F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(443, 281)
        Controls.Add(Pic6)
        Controls.Add(Pic5)
        Controls.Add(Pic4)
        Controls.Add(Pic3)
        Controls.Add(Pic2)
        Controls.Add(ListBox1)
        Controls.Add(Pic1)
        Controls.Add(Pic0)
        Font = New Font("Arial", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Margin = New Padding(4, 4, 4, 4)
        Name = "FrmWuerfel"
        Text = "FrmWuerfel"
        CType(Pic0, ComponentModel.ISupportInitialize).EndInit()
        CType(Pic1, ComponentModel.ISupportInitialize).EndInit()
        CType(Pic2, ComponentModel.ISupportInitialize).EndInit()
        CType(Pic3, ComponentModel.ISupportInitialize).EndInit()
        CType(Pic4, ComponentModel.ISupportInitialize).EndInit()
        CType(Pic5, ComponentModel.ISupportInitialize).EndInit()
        CType(Pic6, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
    End Sub

    Friend WithEvents Pic0 As PictureBox
    Friend WithEvents Pic1 As PictureBox
    Friend WithEvents ListBox1 As ListBox
    Friend WithEvents Pic2 As PictureBox
    Friend WithEvents Pic3 As PictureBox
    Friend WithEvents Pic4 As PictureBox
    Friend WithEvents Pic5 As PictureBox
    Friend WithEvents Pic6 As PictureBox
End Class
