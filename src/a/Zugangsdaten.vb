Namespace a
Module Zugangsdaten

    ''' <summary>
    ''' The password is stored encoded, with the user name as its key.
    ''' </summary>
    Public Sub Speichern()
        Dim Benutzer As String = My.Forms.ViewTable.tbUserName.Text
        My.Settings.Benutzer = Benutzer
        My.Settings.Passwort = My.Forms.ViewTable.Kodieren(My.Forms.ViewTable.tbUserPw.Text, Benutzer)
        My.Settings.Save()
    End Sub

End Module
End Namespace
