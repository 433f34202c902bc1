Namespace a
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SshFenster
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
        Me.lbServer = New System.Windows.Forms.Label()
        Me.tbServer = New System.Windows.Forms.TextBox()
        Me.lbPort = New System.Windows.Forms.Label()
        Me.tbPort = New System.Windows.Forms.TextBox()
        Me.lbOptionen = New System.Windows.Forms.Label()
        Me.tbOptionen = New System.Windows.Forms.TextBox()
        Me.cmdSpeichern = New System.Windows.Forms.Button()
        Me.lbStatus = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lbServer
        '
        Me.lbServer.AutoSize = True
        Me.lbServer.Location = New System.Drawing.Point(12, 15)
        Me.lbServer.Name = "lbServer"
        Me.lbServer.Text = "SSH-Server:"
        '
        'tbServer
        '
        Me.tbServer.Location = New System.Drawing.Point(120, 12)
        Me.tbServer.Name = "tbServer"
        Me.tbServer.Size = New System.Drawing.Size(200, 20)
        Me.tbServer.TabIndex = 0
        '
        'lbPort
        '
        Me.lbPort.AutoSize = True
        Me.lbPort.Location = New System.Drawing.Point(12, 41)
        Me.lbPort.Name = "lbPort"
        Me.lbPort.Text = "Port:"
        '
        'tbPort
        '
        Me.tbPort.Location = New System.Drawing.Point(120, 38)
        Me.tbPort.Name = "tbPort"
        Me.tbPort.Size = New System.Drawing.Size(200, 20)
        Me.tbPort.TabIndex = 1
        '
        'lbOptionen
        '
        Me.lbOptionen.AutoSize = True
        Me.lbOptionen.Location = New System.Drawing.Point(12, 67)
        Me.lbOptionen.Name = "lbOptionen"
        Me.lbOptionen.Text = "Optionen:"
        '
        'tbOptionen
        '
        Me.tbOptionen.Location = New System.Drawing.Point(120, 64)
        Me.tbOptionen.Name = "tbOptionen"
        Me.tbOptionen.Size = New System.Drawing.Size(200, 20)
        Me.tbOptionen.TabIndex = 2
        '
        'cmdSpeichern
        '
        Me.cmdSpeichern.Location = New System.Drawing.Point(120, 94)
        Me.cmdSpeichern.Name = "cmdSpeichern"
        Me.cmdSpeichern.Size = New System.Drawing.Size(200, 25)
        Me.cmdSpeichern.TabIndex = 3
        Me.cmdSpeichern.Text = "&Speichern"
        '
        'lbStatus
        '
        Me.lbStatus.Location = New System.Drawing.Point(12, 130)
        Me.lbStatus.Name = "lbStatus"
        Me.lbStatus.Size = New System.Drawing.Size(308, 20)
        '
        'SshFenster
        '
        Me.AcceptButton = Me.cmdSpeichern
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(334, 160)
        Me.Controls.Add(Me.lbServer)
        Me.Controls.Add(Me.tbServer)
        Me.Controls.Add(Me.lbPort)
        Me.Controls.Add(Me.tbPort)
        Me.Controls.Add(Me.lbOptionen)
        Me.Controls.Add(Me.tbOptionen)
        Me.Controls.Add(Me.cmdSpeichern)
        Me.Controls.Add(Me.lbStatus)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SshFenster"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SSH-Server-Einstellungen"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbServer As System.Windows.Forms.Label
    Friend WithEvents tbServer As System.Windows.Forms.TextBox
    Friend WithEvents lbPort As System.Windows.Forms.Label
    Friend WithEvents tbPort As System.Windows.Forms.TextBox
    Friend WithEvents lbOptionen As System.Windows.Forms.Label
    Friend WithEvents tbOptionen As System.Windows.Forms.TextBox
    Friend WithEvents cmdSpeichern As System.Windows.Forms.Button
    Friend WithEvents lbStatus As System.Windows.Forms.Label
End Class
End Namespace
