Namespace a
''' <summary>
''' SSH server settings; its lbStatus shows the login's progress.
''' </summary>
Public NotInheritable Class SshFenster

    Private Sub cmdSpeichern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSpeichern.Click
        My.Settings.SshServer = Trim(tbServer.Text)
        ' Val takes only the leading number, so a non-numeric port is saved as 0.
        My.Settings.SshPort = CInt(Val(tbPort.Text))
        My.Settings.SshOptionen = Trim(tbOptionen.Text)
        My.Settings.Save()
        ' Reloading right after Save puts the new values into Verbindung at once, so a key built
        ' later in PasswortAendern uses them.
        SshEinstellungen.Laden()
        Me.Close()
    End Sub

    Public Sub Zuruecksetzen()
        tbServer.Text = My.Settings.SshServer
        tbPort.Text = CStr(My.Settings.SshPort)
        tbOptionen.Text = My.Settings.SshOptionen
        ' Clears any status left from an earlier login attempt.
        lbStatus.Text = ""
    End Sub

    Private Sub SshFenster_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Zuruecksetzen()
    End Sub

End Class
End Namespace
