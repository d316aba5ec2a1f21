<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FrmAbdeckung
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmAbdeckung))
        PicNeutral = New PictureBox()
        PicRot = New PictureBox()
        PicGesperrt = New PictureBox()
        CType(PicNeutral, ComponentModel.ISupportInitialize).BeginInit()
        CType(PicRot, ComponentModel.ISupportInitialize).BeginInit()
        CType(PicGesperrt, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' PicNeutral
        ' 
        PicNeutral.Image = My.Resources.Resources.verdeckt
        PicNeutral.Location = New Point(33, 33)
        PicNeutral.Name = "PicNeutral"
        PicNeutral.Size = New Size(70, 70)
        PicNeutral.SizeMode = PictureBoxSizeMode.Zoom
        PicNeutral.TabIndex = 0
        PicNeutral.TabStop = False
        ' 
        ' PicRot
        ' 
        PicRot.Image = CType(resources.GetObject("PicRot.Image"), Image)
        PicRot.Location = New Point(497, 33)
        PicRot.Name = "PicRot"
        PicRot.Size = New Size(70, 70)
        PicRot.SizeMode = PictureBoxSizeMode.Zoom
        PicRot.TabIndex = 1
        PicRot.TabStop = False
        ' 
        ' PicGesperrt
        ' 
        PicGesperrt.Image = My.Resources.Resources.gesperrt
        PicGesperrt.Location = New Point(123, 33)
        PicGesperrt.Name = "PicGesperrt"
        PicGesperrt.Size = New Size(70, 70)
        PicGesperrt.SizeMode = PictureBoxSizeMode.Zoom
        PicGesperrt.TabIndex = 2
        PicGesperrt.TabStop = False
        ' 
        ' FrmAbdeckung
        ' 
        AutoScaleDimensions = New SizeF(7F, 15F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(310, 174)
        Controls.Add(PicGesperrt)
        Controls.Add(PicRot)
        Controls.Add(PicNeutral)
        Name = "FrmAbdeckung"
        Text = "FrmAbdeckung"
        CType(PicNeutral, ComponentModel.ISupportInitialize).EndInit()
        CType(PicRot, ComponentModel.ISupportInitialize).EndInit()
        CType(PicGesperrt, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
    End Sub
    Friend WithEvents PicNeutral As PictureBox
    Friend WithEvents PicRot As PictureBox
    Friend WithEvents PicGesperrt As PictureBox
End Class
