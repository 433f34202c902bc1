Namespace a
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DienstdatenFenster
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
        Me.lbverbindungsueberschrieft = New System.Windows.Forms.Label()
        Me.cmdSaveVerbindung = New System.Windows.Forms.Button()
        Me.lbGuiId = New System.Windows.Forms.Label()
        Me.tbGuiId = New System.Windows.Forms.TextBox()
        Me.lbExternEmailAdresse = New System.Windows.Forms.Label()
        Me.tbExternEmailAdresse = New System.Windows.Forms.TextBox()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.tbSSPfad = New System.Windows.Forms.TextBox()
        Me.cmdSkriptWaehlen = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lbverbindungsueberschrieft
        '
        Me.lbverbindungsueberschrieft.AutoSize = True
        Me.lbverbindungsueberschrieft.Location = New System.Drawing.Point(22, 28)
        Me.lbverbindungsueberschrieft.Name = "lbverbindungsueberschrieft"
        Me.lbverbindungsueberschrieft.Size = New System.Drawing.Size(89, 13)
        Me.lbverbindungsueberschrieft.TabIndex = 51
        Me.lbverbindungsueberschrieft.Text = "Test Verbindung"
        '
        'cmdSaveVerbindung
        '
        Me.cmdSaveVerbindung.Location = New System.Drawing.Point(430, 133)
        Me.cmdSaveVerbindung.Name = "cmdSaveVerbindung"
        Me.cmdSaveVerbindung.Size = New System.Drawing.Size(125, 23)
        Me.cmdSaveVerbindung.TabIndex = 50
        Me.cmdSaveVerbindung.Text = "Veränderungen sichern"
        Me.cmdSaveVerbindung.UseVisualStyleBackColor = True
        '
        'lbGuiId
        '
        Me.lbGuiId.AutoSize = True
        Me.lbGuiId.Location = New System.Drawing.Point(22, 163)
        Me.lbGuiId.Name = "lbGuiId"
        Me.lbGuiId.Size = New System.Drawing.Size(32, 13)
        Me.lbGuiId.TabIndex = 47
        Me.lbGuiId.Text = "GUI-ID"
        '
        'tbGuiId
        '
        Me.tbGuiId.Location = New System.Drawing.Point(177, 156)
        Me.tbGuiId.Name = "tbGuiId"
        Me.tbGuiId.Size = New System.Drawing.Size(243, 20)
        Me.tbGuiId.TabIndex = 48
        '
        'lbExternEmailAdresse
        '
        Me.lbExternEmailAdresse.AutoSize = True
        Me.lbExternEmailAdresse.Location = New System.Drawing.Point(22, 135)
        Me.lbExternEmailAdresse.Name = "lbExternEmailAdresse"
        Me.lbExternEmailAdresse.Size = New System.Drawing.Size(111, 13)
        Me.lbExternEmailAdresse.TabIndex = 45
        Me.lbExternEmailAdresse.Text = "Externe E-Mail Adresse"
        Me.lbExternEmailAdresse.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbExternEmailAdresse
        '
        Me.tbExternEmailAdresse.Location = New System.Drawing.Point(177, 128)
        Me.tbExternEmailAdresse.Name = "tbExternEmailAdresse"
        Me.tbExternEmailAdresse.Size = New System.Drawing.Size(243, 20)
        Me.tbExternEmailAdresse.TabIndex = 46
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(985, 744)
        Me.ShapeContainer1.TabIndex = 52
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 925
        Me.LineShape1.X2 = 925
        Me.LineShape1.Y1 = 0
        Me.LineShape1.Y2 = 700
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(22, 188)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 13)
        Me.Label1.TabIndex = 53
        Me.Label1.Text = "SS-Pfad:"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.CheckFileExists = False
        Me.OpenFileDialog1.DefaultExt = ""
        Me.OpenFileDialog1.FileName = ""
        Me.OpenFileDialog1.Filter = ""
        Me.OpenFileDialog1.RestoreDirectory = True
        Me.OpenFileDialog1.SupportMultiDottedExtensions = True
        Me.OpenFileDialog1.Title = ""
        '
        'tbSSPfad
        '
        Me.tbSSPfad.Location = New System.Drawing.Point(177, 181)
        Me.tbSSPfad.Name = "tbSSPfad"
        Me.tbSSPfad.Size = New System.Drawing.Size(243, 20)
        Me.tbSSPfad.TabIndex = 54
        '
        'cmdSkriptWaehlen
        '
        Me.cmdSkriptWaehlen.Location = New System.Drawing.Point(430, 184)
        Me.cmdSkriptWaehlen.Name = "cmdSkriptWaehlen"
        Me.cmdSkriptWaehlen.Size = New System.Drawing.Size(125, 23)
        Me.cmdSkriptWaehlen.TabIndex = 55
        Me.cmdSkriptWaehlen.Text = "Durchsuchen"
        Me.cmdSkriptWaehlen.UseVisualStyleBackColor = True
        '
        'DienstdatenFenster
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(985, 744)
        Me.ControlBox = False
        Me.Controls.Add(Me.cmdSkriptWaehlen)
        Me.Controls.Add(Me.tbSSPfad)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lbExternEmailAdresse)
        Me.Controls.Add(Me.tbExternEmailAdresse)
        Me.Controls.Add(Me.lbGuiId)
        Me.Controls.Add(Me.tbGuiId)
        Me.Controls.Add(Me.cmdSaveVerbindung)
        Me.Controls.Add(Me.lbverbindungsueberschrieft)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DienstdatenFenster"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Bitte die Daten, sowie das Diensteskript eingeben:"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbverbindungsueberschrieft As System.Windows.Forms.Label
    Friend WithEvents cmdSaveVerbindung As System.Windows.Forms.Button
    Friend WithEvents lbGuiId As System.Windows.Forms.Label
    Friend WithEvents tbGuiId As System.Windows.Forms.TextBox
    Friend WithEvents lbExternEmailAdresse As System.Windows.Forms.Label
    Friend WithEvents tbExternEmailAdresse As System.Windows.Forms.TextBox
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents tbSSPfad As System.Windows.Forms.TextBox
    Friend WithEvents cmdSkriptWaehlen As System.Windows.Forms.Button
End Class
End Namespace
