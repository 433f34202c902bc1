Namespace GARLETO
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WebseiteNeu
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
        Me.cbNeuWebseiteUserName = New System.Windows.Forms.ComboBox()
        Me.cbNeuWebseitenName = New System.Windows.Forms.ComboBox()
        Me.tbNeuWebseiteGuiid = New System.Windows.Forms.TextBox()
        Me.cmdSpeichern = New System.Windows.Forms.Button()
        Me.cmdSchliessen = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'cbNeuWebseiteUserName
        '
        Me.cbNeuWebseiteUserName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbNeuWebseiteUserName.FormattingEnabled = True
        Me.cbNeuWebseiteUserName.Location = New System.Drawing.Point(16, 22)
        Me.cbNeuWebseiteUserName.Name = "cbNeuWebseiteUserName"
        Me.cbNeuWebseiteUserName.Size = New System.Drawing.Size(319, 21)
        Me.cbNeuWebseiteUserName.TabIndex = 54
        '
        'cbNeuWebseitenName
        '
        Me.cbNeuWebseitenName.AccessibleRole = System.Windows.Forms.AccessibleRole.ComboBox
        Me.cbNeuWebseitenName.FormattingEnabled = True
        Me.cbNeuWebseitenName.Location = New System.Drawing.Point(16, 87)
        Me.cbNeuWebseitenName.Name = "cbNeuWebseitenName"
        Me.cbNeuWebseitenName.Size = New System.Drawing.Size(319, 21)
        Me.cbNeuWebseitenName.TabIndex = 53
        '
        'tbNeuWebseiteGuiid
        '
        Me.tbNeuWebseiteGuiid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbNeuWebseiteGuiid.Enabled = False
        Me.tbNeuWebseiteGuiid.Location = New System.Drawing.Point(16, 50)
        Me.tbNeuWebseiteGuiid.Name = "tbNeuWebseiteGuiid"
        Me.tbNeuWebseiteGuiid.Size = New System.Drawing.Size(319, 20)
        Me.tbNeuWebseiteGuiid.TabIndex = 63
        Me.tbNeuWebseiteGuiid.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdSpeichern
        '
        Me.cmdSpeichern.Location = New System.Drawing.Point(342, 23)
        Me.cmdSpeichern.Name = "cmdSpeichern"
        Me.cmdSpeichern.Size = New System.Drawing.Size(156, 23)
        Me.cmdSpeichern.TabIndex = 64
        Me.cmdSpeichern.Text = "Foto erstellen"
        Me.cmdSpeichern.UseVisualStyleBackColor = True
        '
        'cmdSchliessen
        '
        Me.cmdSchliessen.Location = New System.Drawing.Point(342, 87)
        Me.cmdSchliessen.Name = "cmdSchliessen"
        Me.cmdSchliessen.Size = New System.Drawing.Size(156, 23)
        Me.cmdSchliessen.TabIndex = 65
        Me.cmdSchliessen.Text = "Diagramm erstellen"
        Me.cmdSchliessen.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(16, 125)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 13)
        Me.Label1.TabIndex = 66
        Me.Label1.Text = "Label1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(16, 147)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(0, 13)
        Me.Label2.TabIndex = 67
        Me.Label2.Text = "Label2"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(16, 174)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(0, 13)
        Me.Label3.TabIndex = 68
        Me.Label3.Text = "Label3"
        '
        'WebseiteNeu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(514, 266)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmdSchliessen)
        Me.Controls.Add(Me.cmdSpeichern)
        Me.Controls.Add(Me.tbNeuWebseiteGuiid)
        Me.Controls.Add(Me.cbNeuWebseitenName)
        Me.Controls.Add(Me.cbNeuWebseiteUserName)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "WebseiteNeu"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Foto Tabelle"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cbNeuWebseiteUserName As System.Windows.Forms.ComboBox
    Friend WithEvents cbNeuWebseitenName As System.Windows.Forms.ComboBox
    Friend WithEvents tbNeuWebseiteGuiid As System.Windows.Forms.TextBox
    Friend WithEvents cmdSpeichern As System.Windows.Forms.Button
    Friend WithEvents cmdSchliessen As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
End Namespace
