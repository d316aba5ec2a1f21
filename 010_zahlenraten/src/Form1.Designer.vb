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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Cmd10 = New System.Windows.Forms.Button()
        Me.Cmd9 = New System.Windows.Forms.Button()
        Me.Cmd8 = New System.Windows.Forms.Button()
        Me.Cmd7 = New System.Windows.Forms.Button()
        Me.Cmd6 = New System.Windows.Forms.Button()
        Me.Cmd5 = New System.Windows.Forms.Button()
        Me.Cmd4 = New System.Windows.Forms.Button()
        Me.Cmd3 = New System.Windows.Forms.Button()
        Me.Cmd2 = New System.Windows.Forms.Button()
        Me.Cmd1 = New System.Windows.Forms.Button()
        Me.Cmd0 = New System.Windows.Forms.Button()
        Me.CmdRichtig = New System.Windows.Forms.Button()
        Me.CmdBeende = New System.Windows.Forms.Button()
        Me.LblInfo = New System.Windows.Forms.Label()
        Me.TxtEingabe = New System.Windows.Forms.TextBox()
        Me.LblTest = New System.Windows.Forms.Label()
        Me.LblGross = New System.Windows.Forms.Label()
        Me.LblKlein = New System.Windows.Forms.Label()
        Me.LblZahlK = New System.Windows.Forms.Label()
        Me.LblZahlG = New System.Windows.Forms.Label()
        Me.CmdNeu = New System.Windows.Forms.Button()
        Me.LblV = New System.Windows.Forms.Label()
        Me.LblAnV = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Cmd10)
        Me.GroupBox1.Controls.Add(Me.Cmd9)
        Me.GroupBox1.Controls.Add(Me.Cmd8)
        Me.GroupBox1.Controls.Add(Me.Cmd7)
        Me.GroupBox1.Controls.Add(Me.Cmd6)
        Me.GroupBox1.Controls.Add(Me.Cmd5)
        Me.GroupBox1.Controls.Add(Me.Cmd4)
        Me.GroupBox1.Controls.Add(Me.Cmd3)
        Me.GroupBox1.Controls.Add(Me.Cmd2)
        Me.GroupBox1.Controls.Add(Me.Cmd1)
        Me.GroupBox1.Controls.Add(Me.Cmd0)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 74)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(201, 264)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Eingabehilfe"
        '
        'Cmd10
        '
        Me.Cmd10.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cmd10.Location = New System.Drawing.Point(72, 199)
        Me.Cmd10.Name = "Cmd10"
        Me.Cmd10.Size = New System.Drawing.Size(106, 50)
        Me.Cmd10.TabIndex = 10
        Me.Cmd10.Text = "0"
        Me.Cmd10.UseVisualStyleBackColor = True
        '
        'Cmd9
        '
        Me.Cmd9.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cmd9.Location = New System.Drawing.Point(128, 31)
        Me.Cmd9.Name = "Cmd9"
        Me.Cmd9.Size = New System.Drawing.Size(50, 50)
        Me.Cmd9.TabIndex = 9
        Me.Cmd9.Text = "0"
        Me.Cmd9.UseVisualStyleBackColor = True
        '
        'Cmd8
        '
        Me.Cmd8.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cmd8.Location = New System.Drawing.Point(72, 31)
        Me.Cmd8.Name = "Cmd8"
        Me.Cmd8.Size = New System.Drawing.Size(50, 50)
        Me.Cmd8.TabIndex = 8
        Me.Cmd8.Text = "0"
        Me.Cmd8.UseVisualStyleBackColor = True
        '
        'Cmd7
        '
        Me.Cmd7.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cmd7.Location = New System.Drawing.Point(16, 31)
        Me.Cmd7.Name = "Cmd7"
        Me.Cmd7.Size = New System.Drawing.Size(50, 50)
        Me.Cmd7.TabIndex = 7
        Me.Cmd7.Text = "0"
        Me.Cmd7.UseVisualStyleBackColor = True
        '
        'Cmd6
        '
        Me.Cmd6.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cmd6.Location = New System.Drawing.Point(128, 87)
        Me.Cmd6.Name = "Cmd6"
        Me.Cmd6.Size = New System.Drawing.Size(50, 50)
        Me.Cmd6.TabIndex = 6
        Me.Cmd6.Text = "0"
        Me.Cmd6.UseVisualStyleBackColor = True
        '
        'Cmd5
        '
        Me.Cmd5.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cmd5.Location = New System.Drawing.Point(72, 87)
        Me.Cmd5.Name = "Cmd5"
        Me.Cmd5.Size = New System.Drawing.Size(50, 50)
        Me.Cmd5.TabIndex = 5
        Me.Cmd5.Text = "0"
        Me.Cmd5.UseVisualStyleBackColor = True
        '
        'Cmd4
        '
        Me.Cmd4.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cmd4.Location = New System.Drawing.Point(16, 87)
        Me.Cmd4.Name = "Cmd4"
        Me.Cmd4.Size = New System.Drawing.Size(50, 50)
        Me.Cmd4.TabIndex = 4
        Me.Cmd4.Text = "0"
        Me.Cmd4.UseVisualStyleBackColor = True
        '
        'Cmd3
        '
        Me.Cmd3.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cmd3.Location = New System.Drawing.Point(128, 143)
        Me.Cmd3.Name = "Cmd3"
        Me.Cmd3.Size = New System.Drawing.Size(50, 50)
        Me.Cmd3.TabIndex = 3
        Me.Cmd3.Text = "0"
        Me.Cmd3.UseVisualStyleBackColor = True
        '
        'Cmd2
        '
        Me.Cmd2.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cmd2.Location = New System.Drawing.Point(72, 143)
        Me.Cmd2.Name = "Cmd2"
        Me.Cmd2.Size = New System.Drawing.Size(50, 50)
        Me.Cmd2.TabIndex = 2
        Me.Cmd2.Text = "0"
        Me.Cmd2.UseVisualStyleBackColor = True
        '
        'Cmd1
        '
        Me.Cmd1.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cmd1.Location = New System.Drawing.Point(16, 143)
        Me.Cmd1.Name = "Cmd1"
        Me.Cmd1.Size = New System.Drawing.Size(50, 50)
        Me.Cmd1.TabIndex = 1
        Me.Cmd1.Text = "0"
        Me.Cmd1.UseVisualStyleBackColor = True
        '
        'Cmd0
        '
        Me.Cmd0.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cmd0.Location = New System.Drawing.Point(16, 199)
        Me.Cmd0.Name = "Cmd0"
        Me.Cmd0.Size = New System.Drawing.Size(50, 50)
        Me.Cmd0.TabIndex = 0
        Me.Cmd0.Text = "0"
        Me.Cmd0.UseVisualStyleBackColor = True
        '
        'CmdRichtig
        '
        Me.CmdRichtig.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdRichtig.ForeColor = System.Drawing.Color.SeaGreen
        Me.CmdRichtig.Location = New System.Drawing.Point(33, 402)
        Me.CmdRichtig.Name = "CmdRichtig"
        Me.CmdRichtig.Size = New System.Drawing.Size(157, 50)
        Me.CmdRichtig.TabIndex = 11
        Me.CmdRichtig.Text = "CmdRichtig"
        Me.CmdRichtig.UseVisualStyleBackColor = True
        '
        'CmdBeende
        '
        Me.CmdBeende.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdBeende.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CmdBeende.Location = New System.Drawing.Point(197, 459)
        Me.CmdBeende.Name = "CmdBeende"
        Me.CmdBeende.Size = New System.Drawing.Size(157, 50)
        Me.CmdBeende.TabIndex = 12
        Me.CmdBeende.Text = "CmdBeenden"
        Me.CmdBeende.UseVisualStyleBackColor = True
        '
        'LblInfo
        '
        Me.LblInfo.AutoSize = True
        Me.LblInfo.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LblInfo.Location = New System.Drawing.Point(28, 341)
        Me.LblInfo.Name = "LblInfo"
        Me.LblInfo.Size = New System.Drawing.Size(62, 19)
        Me.LblInfo.TabIndex = 11
        Me.LblInfo.Text = "LblInfo"
        '
        'TxtEingabe
        '
        Me.TxtEingabe.BackColor = System.Drawing.Color.Yellow
        Me.TxtEingabe.Enabled = False
        Me.TxtEingabe.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtEingabe.Location = New System.Drawing.Point(140, 20)
        Me.TxtEingabe.Name = "TxtEingabe"
        Me.TxtEingabe.Size = New System.Drawing.Size(100, 48)
        Me.TxtEingabe.TabIndex = 12
        Me.TxtEingabe.TabStop = False
        Me.TxtEingabe.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblTest
        '
        Me.LblTest.AutoSize = True
        Me.LblTest.Location = New System.Drawing.Point(322, 40)
        Me.LblTest.Name = "LblTest"
        Me.LblTest.Size = New System.Drawing.Size(65, 19)
        Me.LblTest.TabIndex = 13
        Me.LblTest.Text = "LblTest"
        '
        'LblGross
        '
        Me.LblGross.AutoSize = True
        Me.LblGross.Location = New System.Drawing.Point(219, 127)
        Me.LblGross.Name = "LblGross"
        Me.LblGross.Size = New System.Drawing.Size(79, 19)
        Me.LblGross.TabIndex = 14
        Me.LblGross.Text = "LblGross"
        '
        'LblKlein
        '
        Me.LblKlein.AutoSize = True
        Me.LblKlein.Location = New System.Drawing.Point(219, 226)
        Me.LblKlein.Name = "LblKlein"
        Me.LblKlein.Size = New System.Drawing.Size(72, 19)
        Me.LblKlein.TabIndex = 15
        Me.LblKlein.Text = "LblKlein"
        '
        'LblZahlK
        '
        Me.LblZahlK.AutoSize = True
        Me.LblZahlK.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblZahlK.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LblZahlK.Location = New System.Drawing.Point(219, 179)
        Me.LblZahlK.Name = "LblZahlK"
        Me.LblZahlK.Size = New System.Drawing.Size(95, 24)
        Me.LblZahlK.TabIndex = 16
        Me.LblZahlK.Text = "LblZahlk"
        '
        'LblZahlG
        '
        Me.LblZahlG.AutoSize = True
        Me.LblZahlG.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblZahlG.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LblZahlG.Location = New System.Drawing.Point(219, 273)
        Me.LblZahlG.Name = "LblZahlG"
        Me.LblZahlG.Size = New System.Drawing.Size(99, 24)
        Me.LblZahlG.TabIndex = 17
        Me.LblZahlG.Text = "LblZahlG"
        '
        'CmdNeu
        '
        Me.CmdNeu.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdNeu.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CmdNeu.Location = New System.Drawing.Point(33, 459)
        Me.CmdNeu.Name = "CmdNeu"
        Me.CmdNeu.Size = New System.Drawing.Size(157, 50)
        Me.CmdNeu.TabIndex = 18
        Me.CmdNeu.Text = "CmdNeu"
        Me.CmdNeu.UseVisualStyleBackColor = True
        '
        'LblV
        '
        Me.LblV.AutoSize = True
        Me.LblV.Location = New System.Drawing.Point(210, 418)
        Me.LblV.Name = "LblV"
        Me.LblV.Size = New System.Drawing.Size(44, 19)
        Me.LblV.TabIndex = 19
        Me.LblV.Text = "LblV"
        '
        'LblAnV
        '
        Me.LblAnV.AutoSize = True
        Me.LblAnV.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAnV.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LblAnV.Location = New System.Drawing.Point(293, 414)
        Me.LblAnV.Name = "LblAnV"
        Me.LblAnV.Size = New System.Drawing.Size(82, 24)
        Me.LblAnV.TabIndex = 20
        Me.LblAnV.Text = "LblAnV"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(374, 532)
        Me.Controls.Add(Me.LblAnV)
        Me.Controls.Add(Me.LblV)
        Me.Controls.Add(Me.CmdNeu)
        Me.Controls.Add(Me.LblZahlG)
        Me.Controls.Add(Me.LblZahlK)
        Me.Controls.Add(Me.LblKlein)
        Me.Controls.Add(Me.LblGross)
        Me.Controls.Add(Me.LblTest)
        Me.Controls.Add(Me.TxtEingabe)
        Me.Controls.Add(Me.LblInfo)
        Me.Controls.Add(Me.CmdBeende)
        Me.Controls.Add(Me.CmdRichtig)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form1"
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Cmd0 As Button
    Friend WithEvents Cmd1 As Button
    Friend WithEvents Cmd9 As Button
    Friend WithEvents Cmd8 As Button
    Friend WithEvents Cmd7 As Button
    Friend WithEvents Cmd6 As Button
    Friend WithEvents Cmd5 As Button
    Friend WithEvents Cmd4 As Button
    Friend WithEvents Cmd3 As Button
    Friend WithEvents Cmd2 As Button
    Friend WithEvents Cmd10 As Button
    Friend WithEvents CmdRichtig As Button
    Friend WithEvents CmdBeende As Button
    Friend WithEvents LblInfo As Label
    Friend WithEvents TxtEingabe As TextBox
    Friend WithEvents LblTest As Label
    Friend WithEvents LblGross As Label
    Friend WithEvents LblKlein As Label
    Friend WithEvents LblZahlK As Label
    Friend WithEvents LblZahlG As Label
    Friend WithEvents CmdNeu As Button
    Friend WithEvents LblV As Label
    Friend WithEvents LblAnV As Label
End Class
