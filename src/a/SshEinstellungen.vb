Namespace a
Module SshEinstellungen

    Public Sub Laden()
        ' Copies the saved SSH settings into Verbindung, whose values ContextHelper's sshServer,
        ' sshPort and sshOptionen return.
        Verbindung.SshServer = My.Settings.SshServer
        Verbindung.SshPort = My.Settings.SshPort
        Verbindung.SshOptionen = My.Settings.SshOptionen
    End Sub

    Public Sub ZugangsdatenLaden()
        My.Forms.frmLogin.tbUserName.Text = My.Settings.Benutzer
        ' The stored password goes through frmLogin.Dekodieren together with the stored user name.
        My.Forms.frmLogin.tbUserPw.Text = My.Forms.frmLogin.Dekodieren(My.Settings.Passwort, My.Settings.Benutzer)
    End Sub

End Module
End Namespace
