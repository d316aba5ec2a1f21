<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmFlaggen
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
        Me.PicFlagge0 = New System.Windows.Forms.PictureBox()
        Me.PicFlagge1 = New System.Windows.Forms.PictureBox()
        Me.PicFlagge2 = New System.Windows.Forms.PictureBox()
        Me.PicFlagge3 = New System.Windows.Forms.PictureBox()
        Me.PicFlagge4 = New System.Windows.Forms.PictureBox()
        Me.PicFlagge5 = New System.Windows.Forms.PictureBox()
        Me.PicFlagge6 = New System.Windows.Forms.PictureBox()
        Me.PicFlaggen7 = New System.Windows.Forms.PictureBox()
        Me.PicFlagge8 = New System.Windows.Forms.PictureBox()
        CType(Me.PicFlagge0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicFlagge1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicFlagge2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicFlagge3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicFlagge4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicFlagge5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicFlagge6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicFlaggen7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicFlagge8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PicFlagge0
        '
        Me.PicFlagge0.Image = My.Resources.Resources.uni
        Me.PicFlagge0.Location = New System.Drawing.Point(12, 12)
        Me.PicFlagge0.Name = "PicFlagge0"
        Me.PicFlagge0.Size = New System.Drawing.Size(130, 90)
        Me.PicFlagge0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicFlagge0.TabIndex = 0
        Me.PicFlagge0.TabStop = False
        '
        'PicFlagge1
        '
        Me.PicFlagge1.Image = My.Resources.Resources.ar
        Me.PicFlagge1.Location = New System.Drawing.Point(148, 12)
        Me.PicFlagge1.Name = "PicFlagge1"
        Me.PicFlagge1.Size = New System.Drawing.Size(130, 90)
        Me.PicFlagge1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicFlagge1.TabIndex = 1
        Me.PicFlagge1.TabStop = False
        '
        'PicFlagge2
        '
        Me.PicFlagge2.Image = My.Resources.Resources.bg
        Me.PicFlagge2.Location = New System.Drawing.Point(284, 12)
        Me.PicFlagge2.Name = "PicFlagge2"
        Me.PicFlagge2.Size = New System.Drawing.Size(130, 90)
        Me.PicFlagge2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicFlagge2.TabIndex = 2
        Me.PicFlagge2.TabStop = False
        '
        'PicFlagge3
        '
        Me.PicFlagge3.Image = My.Resources.Resources.br
        Me.PicFlagge3.Location = New System.Drawing.Point(420, 12)
        Me.PicFlagge3.Name = "PicFlagge3"
        Me.PicFlagge3.Size = New System.Drawing.Size(130, 90)
        Me.PicFlagge3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicFlagge3.TabIndex = 3
        Me.PicFlagge3.TabStop = False
        '
        'PicFlagge4
        '
        Me.PicFlagge4.Image = My.Resources.Resources.cl
        Me.PicFlagge4.Location = New System.Drawing.Point(556, 12)
        Me.PicFlagge4.Name = "PicFlagge4"
        Me.PicFlagge4.Size = New System.Drawing.Size(130, 90)
        Me.PicFlagge4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicFlagge4.TabIndex = 4
        Me.PicFlagge4.TabStop = False
        '
        'PicFlagge5
        '
        Me.PicFlagge5.Image = My.Resources.Resources.de
        Me.PicFlagge5.Location = New System.Drawing.Point(12, 108)
        Me.PicFlagge5.Name = "PicFlagge5"
        Me.PicFlagge5.Size = New System.Drawing.Size(130, 90)
        Me.PicFlagge5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicFlagge5.TabIndex = 5
        Me.PicFlagge5.TabStop = False
        '
        'PicFlagge6
        '
        Me.PicFlagge6.Image = My.Resources.Resources.dk
        Me.PicFlagge6.Location = New System.Drawing.Point(148, 108)
        Me.PicFlagge6.Name = "PicFlagge6"
        Me.PicFlagge6.Size = New System.Drawing.Size(130, 90)
        Me.PicFlagge6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicFlagge6.TabIndex = 6
        Me.PicFlagge6.TabStop = False
        '
        'PicFlaggen7
        '
        Me.PicFlaggen7.Image = My.Resources.Resources.gr
        Me.PicFlaggen7.Location = New System.Drawing.Point(284, 108)
        Me.PicFlaggen7.Name = "PicFlaggen7"
        Me.PicFlaggen7.Size = New System.Drawing.Size(130, 90)
        Me.PicFlaggen7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicFlaggen7.TabIndex = 7
        Me.PicFlaggen7.TabStop = False
        '
        'PicFlagge8
        '
        Me.PicFlagge8.Image = My.Resources.Resources.gt
        Me.PicFlagge8.Location = New System.Drawing.Point(420, 108)
        Me.PicFlagge8.Name = "PicFlagge8"
        Me.PicFlagge8.Size = New System.Drawing.Size(130, 90)
        Me.PicFlagge8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicFlagge8.TabIndex = 8
        Me.PicFlagge8.TabStop = False
        '
        'FrmFlaggen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(693, 205)
        Me.Controls.Add(Me.PicFlagge8)
        Me.Controls.Add(Me.PicFlaggen7)
        Me.Controls.Add(Me.PicFlagge6)
        Me.Controls.Add(Me.PicFlagge5)
        Me.Controls.Add(Me.PicFlagge4)
        Me.Controls.Add(Me.PicFlagge3)
        Me.Controls.Add(Me.PicFlagge2)
        Me.Controls.Add(Me.PicFlagge1)
        Me.Controls.Add(Me.PicFlagge0)
        Me.Name = "FrmFlaggen"
        Me.Text = "FrmFlaggen"
        CType(Me.PicFlagge0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicFlagge1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicFlagge2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicFlagge3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicFlagge4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicFlagge5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicFlagge6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicFlaggen7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicFlagge8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PicFlagge0 As PictureBox
    Friend WithEvents PicFlagge1 As PictureBox
    Friend WithEvents PicFlagge2 As PictureBox
    Friend WithEvents PicFlagge3 As PictureBox
    Friend WithEvents PicFlagge4 As PictureBox
    Friend WithEvents PicFlagge5 As PictureBox
    Friend WithEvents PicFlagge6 As PictureBox
    Friend WithEvents PicFlaggen7 As PictureBox
    Friend WithEvents PicFlagge8 As PictureBox
End Class
