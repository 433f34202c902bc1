Namespace a
Module Zugangsdaten

    ''' <summary>
    ''' The password is stored encoded, with the user name as its key.
    ''' </summary>
    Public Sub Speichern()
        Dim Benutzer As String = My.Forms.frmLogin.tbUserName.Text
        My.Settings.Benutzer = Benutzer
        My.Settings.Passwort = My.Forms.frmLogin.Kodieren(My.Forms.frmLogin.tbUserPw.Text, Benutzer)
        My.Settings.Save()
    End Sub

End Module
End Namespace
