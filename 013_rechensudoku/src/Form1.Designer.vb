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
        PictureBox0 = New PictureBox()
        PictureBox1 = New PictureBox()
        PictureBox2 = New PictureBox()
        PictureBox3 = New PictureBox()
        PictureBox4 = New PictureBox()
        PictureBox5 = New PictureBox()
        PictureBox6 = New PictureBox()
        PictureBox7 = New PictureBox()
        PictureBox8 = New PictureBox()
        Label0 = New Label()
        Label1 = New Label()
        Label2 = New Label()
        Label3 = New Label()
        Label4 = New Label()
        Label5 = New Label()
        Label6 = New Label()
        Label7 = New Label()
        Label8 = New Label()
        CmdNeu = New Button()
        CmdRichtig = New Button()
        LblInfo = New Label()
        ListBox1 = New ListBox()
        GroupBox1 = New GroupBox()
        RadioButton1 = New RadioButton()
        RadioButton2 = New RadioButton()
        RadioButton3 = New RadioButton()
        RadioButton4 = New RadioButton()
        MenuStrip1 = New MenuStrip()
        MnuSpiel = New ToolStripMenuItem()
        MnuSpiel_Neu = New ToolStripMenuItem()
        MnuSpiel_Richtig = New ToolStripMenuItem()
        MnuInfo = New ToolStripMenuItem()
        MnuInfo_Allgemein = New ToolStripMenuItem()
        CType(PictureBox0, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox1, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox2, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox3, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox4, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox5, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox6, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox7, ComponentModel.ISupportInitialize).BeginInit()
        CType(PictureBox8, ComponentModel.ISupportInitialize).BeginInit()
        GroupBox1.SuspendLayout()
        MenuStrip1.SuspendLayout()
        SuspendLayout()
        ' 
        ' PictureBox0
        ' 
        PictureBox0.Location = New Point(20, 40)
        PictureBox0.Name = "PictureBox0"
        PictureBox0.Size = New Size(80, 80)
        PictureBox0.TabStop = False
        ' 
        ' PictureBox1
        ' 
        PictureBox1.Location = New Point(110, 40)
        PictureBox1.Name = "PictureBox1"
        PictureBox1.Size = New Size(80, 80)
        PictureBox1.TabStop = False
        ' 
        ' PictureBox2
        ' 
        PictureBox2.Location = New Point(200, 40)
        PictureBox2.Name = "PictureBox2"
        PictureBox2.Size = New Size(80, 80)
        PictureBox2.TabStop = False
        ' 
        ' PictureBox3
        ' 
        PictureBox3.Location = New Point(20, 130)
        PictureBox3.Name = "PictureBox3"
        PictureBox3.Size = New Size(80, 80)
        PictureBox3.TabStop = False
        ' 
        ' PictureBox4
        ' 
        PictureBox4.Location = New Point(110, 130)
        PictureBox4.Name = "PictureBox4"
        PictureBox4.Size = New Size(80, 80)
        PictureBox4.TabStop = False
        ' 
        ' PictureBox5
        ' 
        PictureBox5.Location = New Point(200, 130)
        PictureBox5.Name = "PictureBox5"
        PictureBox5.Size = New Size(80, 80)
        PictureBox5.TabStop = False
        ' 
        ' PictureBox6
        ' 
        PictureBox6.Location = New Point(20, 220)
        PictureBox6.Name = "PictureBox6"
        PictureBox6.Size = New Size(80, 80)
        PictureBox6.TabStop = False
        ' 
        ' PictureBox7
        ' 
        PictureBox7.Location = New Point(110, 220)
        PictureBox7.Name = "PictureBox7"
        PictureBox7.Size = New Size(80, 80)
        PictureBox7.TabStop = False
        ' 
        ' PictureBox8
        ' 
        PictureBox8.Location = New Point(200, 220)
        PictureBox8.Name = "PictureBox8"
        PictureBox8.Size = New Size(80, 80)
        PictureBox8.TabStop = False
        ' 
        ' Label0
        ' 
        Label0.Font = New Font("Arial", 27.75F, FontStyle.Bold)
        Label0.Name = "Label0"
        Label0.Size = New Size(70, 70)
        Label0.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label1
        ' 
        Label1.Font = New Font("Arial", 27.75F, FontStyle.Bold)
        Label1.Name = "Label1"
        Label1.Size = New Size(70, 70)
        Label1.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label2
        ' 
        Label2.Font = New Font("Arial", 27.75F, FontStyle.Bold)
        Label2.Name = "Label2"
        Label2.Size = New Size(70, 70)
        Label2.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label3
        ' 
        Label3.Font = New Font("Arial", 27.75F, FontStyle.Bold)
        Label3.Name = "Label3"
        Label3.Size = New Size(70, 70)
        Label3.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label4
        ' 
        Label4.Font = New Font("Arial", 27.75F, FontStyle.Bold)
        Label4.Name = "Label4"
        Label4.Size = New Size(70, 70)
        Label4.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label5
        ' 
        Label5.Font = New Font("Arial", 27.75F, FontStyle.Bold)
        Label5.Name = "Label5"
        Label5.Size = New Size(70, 70)
        Label5.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label6
        ' 
        Label6.Font = New Font("Arial", 27.75F, FontStyle.Bold)
        Label6.Name = "Label6"
        Label6.Size = New Size(70, 70)
        Label6.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label7
        ' 
        Label7.Font = New Font("Arial", 27.75F, FontStyle.Bold)
        Label7.Name = "Label7"
        Label7.Size = New Size(70, 70)
        Label7.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label8
        ' 
        Label8.Font = New Font("Arial", 27.75F, FontStyle.Bold)
        Label8.Name = "Label8"
        Label8.Size = New Size(70, 70)
        Label8.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' GroupBox1
        ' 
        GroupBox1.Controls.Add(RadioButton1)
        GroupBox1.Controls.Add(RadioButton2)
        GroupBox1.Controls.Add(RadioButton3)
        GroupBox1.Controls.Add(RadioButton4)
        GroupBox1.Location = New Point(300, 40)
        GroupBox1.Name = "GroupBox1"
        GroupBox1.Size = New Size(170, 140)
        GroupBox1.Text = "Leere Felder"
        ' 
        ' RadioButton1
        ' 
        RadioButton1.Location = New Point(15, 25)
        RadioButton1.Name = "RadioButton1"
        RadioButton1.Size = New Size(140, 22)
        RadioButton1.Text = "3 Felder"
        ' 
        ' RadioButton2
        ' 
        RadioButton2.Location = New Point(15, 50)
        RadioButton2.Name = "RadioButton2"
        RadioButton2.Size = New Size(140, 22)
        RadioButton2.Text = "4 Felder"
        ' 
        ' RadioButton3
        ' 
        RadioButton3.Location = New Point(15, 75)
        RadioButton3.Name = "RadioButton3"
        RadioButton3.Size = New Size(140, 22)
        RadioButton3.Text = "5 Felder"
        ' 
        ' RadioButton4
        ' 
        RadioButton4.Location = New Point(15, 100)
        RadioButton4.Name = "RadioButton4"
        RadioButton4.Size = New Size(140, 22)
        RadioButton4.Text = "6 Felder"
        RadioButton1.Checked = True
        ' 
        ' CmdNeu
        ' 
        CmdNeu.Location = New Point(300, 190)
        CmdNeu.Name = "CmdNeu"
        CmdNeu.Size = New Size(170, 35)
        CmdNeu.TabIndex = 0
        CmdNeu.Text = "&Zahlen anzeigen"
        ' 
        ' CmdRichtig
        ' 
        CmdRichtig.Location = New Point(300, 235)
        CmdRichtig.Name = "CmdRichtig"
        CmdRichtig.Size = New Size(170, 35)
        CmdRichtig.TabIndex = 1
        CmdRichtig.Text = "&Alles richtig"
        ' 
        ' LblInfo
        ' 
        LblInfo.ForeColor = Color.DarkGreen
        LblInfo.Location = New Point(20, 320)
        LblInfo.Name = "LblInfo"
        LblInfo.Size = New Size(450, 50)
        ' 
        ' ListBox1
        ' 
        ListBox1.Location = New Point(300, 280)
        ListBox1.Name = "ListBox1"
        ListBox1.Size = New Size(50, 30)
        ListBox1.Visible = False
        ' 
        ' MenuStrip1
        ' 
        MenuStrip1.Items.AddRange(New ToolStripItem() {MnuSpiel, MnuInfo})
        MenuStrip1.Location = New Point(0, 0)
        MenuStrip1.Name = "MenuStrip1"
        MenuStrip1.Size = New Size(490, 24)
        ' 
        ' MnuSpiel
        ' 
        MnuSpiel.DropDownItems.AddRange(New ToolStripItem() {MnuSpiel_Neu, MnuSpiel_Richtig})
        MnuSpiel.Name = "MnuSpiel"
        MnuSpiel.Text = "&Spiel"
        ' 
        ' MnuSpiel_Neu
        ' 
        MnuSpiel_Neu.Name = "MnuSpiel_Neu"
        MnuSpiel_Neu.Text = "&Zahlen anzeigen"
        ' 
        ' MnuSpiel_Richtig
        ' 
        MnuSpiel_Richtig.Name = "MnuSpiel_Richtig"
        MnuSpiel_Richtig.Text = "&Alles richtig"
        ' 
        ' MnuInfo
        ' 
        MnuInfo.DropDownItems.AddRange(New ToolStripItem() {MnuInfo_Allgemein})
        MnuInfo.Name = "MnuInfo"
        MnuInfo.Text = "&Informationen"
        ' 
        ' MnuInfo_Allgemein
        ' 
        MnuInfo_Allgemein.Name = "MnuInfo_Allgemein"
        MnuInfo_Allgemein.Text = "A&llgemeines"
        ' 
        ' Form1
        ' 
        AutoScaleDimensions = New SizeF(7F, 15F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(490, 380)
        Controls.Add(Label0)
        Controls.Add(Label1)
        Controls.Add(Label2)
        Controls.Add(Label3)
        Controls.Add(Label4)
        Controls.Add(Label5)
        Controls.Add(Label6)
        Controls.Add(Label7)
        Controls.Add(Label8)
        Controls.Add(PictureBox0)
        Controls.Add(PictureBox1)
        Controls.Add(PictureBox2)
        Controls.Add(PictureBox3)
        Controls.Add(PictureBox4)
        Controls.Add(PictureBox5)
        Controls.Add(PictureBox6)
        Controls.Add(PictureBox7)
        Controls.Add(PictureBox8)
        Controls.Add(GroupBox1)
        Controls.Add(CmdNeu)
        Controls.Add(CmdRichtig)
        Controls.Add(LblInfo)
        Controls.Add(ListBox1)
        Controls.Add(MenuStrip1)
        KeyPreview = True
        MainMenuStrip = MenuStrip1
        Name = "Form1"
        Text = "Form1"
        CType(PictureBox0, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox1, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox2, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox3, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox4, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox5, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox6, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox7, ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox8, ComponentModel.ISupportInitialize).EndInit()
        GroupBox1.ResumeLayout(False)
        MenuStrip1.ResumeLayout(False)
        MenuStrip1.PerformLayout()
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
    Friend WithEvents Label0 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents CmdNeu As Button
    Friend WithEvents CmdRichtig As Button
    Friend WithEvents LblInfo As Label
    Friend WithEvents ListBox1 As ListBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents RadioButton1 As RadioButton
    Friend WithEvents RadioButton2 As RadioButton
    Friend WithEvents RadioButton3 As RadioButton
    Friend WithEvents RadioButton4 As RadioButton
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents MnuSpiel As ToolStripMenuItem
    Friend WithEvents MnuSpiel_Neu As ToolStripMenuItem
    Friend WithEvents MnuSpiel_Richtig As ToolStripMenuItem
    Friend WithEvents MnuInfo As ToolStripMenuItem
    Friend WithEvents MnuInfo_Allgemein As ToolStripMenuItem
End Class
