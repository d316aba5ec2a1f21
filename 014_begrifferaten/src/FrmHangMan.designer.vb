<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FrmHangMan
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
        Pic2 = New PictureBox()
        Pic3 = New PictureBox()
        Pic4 = New PictureBox()
        Pic5 = New PictureBox()
        Pic6 = New PictureBox()
        Pic7 = New PictureBox()
        Pic8 = New PictureBox()
        Pic9 = New PictureBox()
        Pic10 = New PictureBox()
        Pic11 = New PictureBox()
        Pic12 = New PictureBox()
        Pic13 = New PictureBox()
        Pic14 = New PictureBox()
        Pic15 = New PictureBox()
        CType(Pic0, ComponentModel.ISupportInitialize).BeginInit()
        CType(Pic1, ComponentModel.ISupportInitialize).BeginInit()
        CType(Pic2, ComponentModel.ISupportInitialize).BeginInit()
        CType(Pic3, ComponentModel.ISupportInitialize).BeginInit()
        CType(Pic4, ComponentModel.ISupportInitialize).BeginInit()
        CType(Pic5, ComponentModel.ISupportInitialize).BeginInit()
        CType(Pic6, ComponentModel.ISupportInitialize).BeginInit()
        CType(Pic7, ComponentModel.ISupportInitialize).BeginInit()
        CType(Pic8, ComponentModel.ISupportInitialize).BeginInit()
        CType(Pic9, ComponentModel.ISupportInitialize).BeginInit()
        CType(Pic10, ComponentModel.ISupportInitialize).BeginInit()
        CType(Pic11, ComponentModel.ISupportInitialize).BeginInit()
        CType(Pic12, ComponentModel.ISupportInitialize).BeginInit()
        CType(Pic13, ComponentModel.ISupportInitialize).BeginInit()
        CType(Pic14, ComponentModel.ISupportInitialize).BeginInit()
        CType(Pic15, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' Pic0
        ' 
        Pic0.Image = My.Resources.Resources.man_1
        Pic0.Location = New Point(54, 45)
        Pic0.Name = "Pic0"
        Pic0.Size = New Size(111, 200)
        Pic0.SizeMode = PictureBoxSizeMode.StretchImage
        Pic0.TabIndex = 0
        Pic0.TabStop = False
        ' 
        ' Pic1
        ' 
        Pic1.Image = My.Resources.Resources.man_2
        Pic1.Location = New Point(173, 46)
        Pic1.Name = "Pic1"
        Pic1.Size = New Size(111, 200)
        Pic1.SizeMode = PictureBoxSizeMode.StretchImage
        Pic1.TabIndex = 1
        Pic1.TabStop = False
        ' 
        ' Pic2
        ' 
        Pic2.Image = My.Resources.Resources.man_3
        Pic2.Location = New Point(296, 48)
        Pic2.Name = "Pic2"
        Pic2.Size = New Size(111, 200)
        Pic2.SizeMode = PictureBoxSizeMode.StretchImage
        Pic2.TabIndex = 2
        Pic2.TabStop = False
        ' 
        ' Pic3
        ' 
        Pic3.Image = My.Resources.Resources.man_4
        Pic3.Location = New Point(417, 48)
        Pic3.Name = "Pic3"
        Pic3.Size = New Size(111, 200)
        Pic3.SizeMode = PictureBoxSizeMode.StretchImage
        Pic3.TabIndex = 3
        Pic3.TabStop = False
        ' 
        ' Pic4
        ' 
        Pic4.Image = My.Resources.Resources.man_5
        Pic4.Location = New Point(547, 51)
        Pic4.Name = "Pic4"
        Pic4.Size = New Size(111, 200)
        Pic4.SizeMode = PictureBoxSizeMode.StretchImage
        Pic4.TabIndex = 4
        Pic4.TabStop = False
        ' 
        ' Pic5
        ' 
        Pic5.Image = My.Resources.Resources.man_6
        Pic5.Location = New Point(666, 49)
        Pic5.Name = "Pic5"
        Pic5.Size = New Size(111, 200)
        Pic5.SizeMode = PictureBoxSizeMode.StretchImage
        Pic5.TabIndex = 5
        Pic5.TabStop = False
        ' 
        ' Pic6
        ' 
        Pic6.Image = My.Resources.Resources.man_7
        Pic6.Location = New Point(787, 52)
        Pic6.Name = "Pic6"
        Pic6.Size = New Size(111, 200)
        Pic6.SizeMode = PictureBoxSizeMode.StretchImage
        Pic6.TabIndex = 6
        Pic6.TabStop = False
        ' 
        ' Pic7
        ' 
        Pic7.Image = My.Resources.Resources.man_8
        Pic7.Location = New Point(914, 53)
        Pic7.Name = "Pic7"
        Pic7.Size = New Size(111, 200)
        Pic7.SizeMode = PictureBoxSizeMode.StretchImage
        Pic7.TabIndex = 7
        Pic7.TabStop = False
        ' 
        ' Pic8
        ' 
        Pic8.Image = My.Resources.Resources.man_9
        Pic8.Location = New Point(62, 270)
        Pic8.Name = "Pic8"
        Pic8.Size = New Size(111, 200)
        Pic8.SizeMode = PictureBoxSizeMode.StretchImage
        Pic8.TabIndex = 8
        Pic8.TabStop = False
        ' 
        ' Pic9
        ' 
        Pic9.Image = My.Resources.Resources.man_10
        Pic9.Location = New Point(183, 274)
        Pic9.Name = "Pic9"
        Pic9.Size = New Size(111, 200)
        Pic9.SizeMode = PictureBoxSizeMode.StretchImage
        Pic9.TabIndex = 9
        Pic9.TabStop = False
        ' 
        ' Pic10
        ' 
        Pic10.Image = My.Resources.Resources.man_11
        Pic10.Location = New Point(307, 277)
        Pic10.Name = "Pic10"
        Pic10.Size = New Size(111, 200)
        Pic10.SizeMode = PictureBoxSizeMode.StretchImage
        Pic10.TabIndex = 10
        Pic10.TabStop = False
        ' 
        ' Pic11
        ' 
        Pic11.Image = My.Resources.Resources.man_12
        Pic11.Location = New Point(430, 278)
        Pic11.Name = "Pic11"
        Pic11.Size = New Size(111, 200)
        Pic11.SizeMode = PictureBoxSizeMode.StretchImage
        Pic11.TabIndex = 11
        Pic11.TabStop = False
        ' 
        ' Pic12
        ' 
        Pic12.Image = My.Resources.Resources.man_13
        Pic12.Location = New Point(550, 279)
        Pic12.Name = "Pic12"
        Pic12.Size = New Size(111, 200)
        Pic12.SizeMode = PictureBoxSizeMode.StretchImage
        Pic12.TabIndex = 12
        Pic12.TabStop = False
        ' 
        ' Pic13
        ' 
        Pic13.Image = My.Resources.Resources.man_14
        Pic13.Location = New Point(674, 278)
        Pic13.Name = "Pic13"
        Pic13.Size = New Size(111, 200)
        Pic13.SizeMode = PictureBoxSizeMode.StretchImage
        Pic13.TabIndex = 13
        Pic13.TabStop = False
        ' 
        ' Pic14
        ' 
        Pic14.Image = My.Resources.Resources.man_15
        Pic14.Location = New Point(794, 279)
        Pic14.Name = "Pic14"
        Pic14.Size = New Size(111, 200)
        Pic14.SizeMode = PictureBoxSizeMode.StretchImage
        Pic14.TabIndex = 14
        Pic14.TabStop = False
        ' 
        ' Pic15
        ' 
        Pic15.Image = My.Resources.Resources.man_16
        Pic15.Location = New Point(911, 279)
        Pic15.Name = "Pic15"
        Pic15.Size = New Size(111, 200)
        Pic15.SizeMode = PictureBoxSizeMode.StretchImage
        Pic15.TabIndex = 15
        Pic15.TabStop = False
        ' 
        ' FrmHangMan
        ' 
        AutoScaleDimensions = New SizeF(9F, 18F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(1029, 540)
        Controls.Add(Pic15)
        Controls.Add(Pic14)
        Controls.Add(Pic13)
        Controls.Add(Pic12)
        Controls.Add(Pic11)
        Controls.Add(Pic10)
        Controls.Add(Pic9)
        Controls.Add(Pic8)
        Controls.Add(Pic7)
        Controls.Add(Pic6)
        Controls.Add(Pic5)
        Controls.Add(Pic4)
        Controls.Add(Pic3)
        Controls.Add(Pic2)
        Controls.Add(Pic1)
        Controls.Add(Pic0)
        Font = New Font("Arial", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Margin = New Padding(4)
        Name = "FrmHangMan"
        Text = "FrmHangMan"
        CType(Pic0, ComponentModel.ISupportInitialize).EndInit()
        CType(Pic1, ComponentModel.ISupportInitialize).EndInit()
        CType(Pic2, ComponentModel.ISupportInitialize).EndInit()
        CType(Pic3, ComponentModel.ISupportInitialize).EndInit()
        CType(Pic4, ComponentModel.ISupportInitialize).EndInit()
        CType(Pic5, ComponentModel.ISupportInitialize).EndInit()
        CType(Pic6, ComponentModel.ISupportInitialize).EndInit()
        CType(Pic7, ComponentModel.ISupportInitialize).EndInit()
        CType(Pic8, ComponentModel.ISupportInitialize).EndInit()
        CType(Pic9, ComponentModel.ISupportInitialize).EndInit()
        CType(Pic10, ComponentModel.ISupportInitialize).EndInit()
        CType(Pic11, ComponentModel.ISupportInitialize).EndInit()
        CType(Pic12, ComponentModel.ISupportInitialize).EndInit()
        CType(Pic13, ComponentModel.ISupportInitialize).EndInit()
        CType(Pic14, ComponentModel.ISupportInitialize).EndInit()
        CType(Pic15, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
    End Sub

    Friend WithEvents Pic0 As PictureBox
    Friend WithEvents Pic1 As PictureBox
    Friend WithEvents Pic2 As PictureBox
    Friend WithEvents Pic3 As PictureBox
    Friend WithEvents Pic4 As PictureBox
    Friend WithEvents Pic5 As PictureBox
    Friend WithEvents Pic6 As PictureBox
    Friend WithEvents Pic7 As PictureBox
    Friend WithEvents Pic8 As PictureBox
    Friend WithEvents Pic9 As PictureBox
    Friend WithEvents Pic10 As PictureBox
    Friend WithEvents Pic11 As PictureBox
    Friend WithEvents Pic12 As PictureBox
    Friend WithEvents Pic13 As PictureBox
    Friend WithEvents Pic14 As PictureBox
    Friend WithEvents Pic15 As PictureBox
End Class
