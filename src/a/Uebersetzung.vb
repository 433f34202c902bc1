Namespace a
''' <summary>
''' The login form's texts in German, as its designer has them, or in English.
''' </summary>
Module Uebersetzung

    Public Sub Deutsch()
        ' Passing fewer than fourteen texts makes Setzen throw IndexOutOfRangeException partway,
        ' and the texts set before that stay changed.
        Setzen("Control-Panel (USB-Module)", "Benutzername:", "Passwort:", "&Anmelden", "SSH-Server-Einstellungen ändern...",
               "&Passwort ändern...", "&Zurück", "(Seite rufen)", "Zugangsdaten speichern", "Sprach- bzw. Ortseinstellungen:",
               "Hauptmenü", "Status:",
               "Die Anmeldung am SSH-Server ist fehlgeschlagen. Soll die Hilfe dazu angezeigt werden?",
               "Bitte Server, Port und Optionen in den SSH-Server-Einstellungen sowie Benutzername und Passwort prüfen.")
    End Sub

    Public Sub Englisch()
        ' Keep the same positions as in Deutsch, so each English text replaces its German
        ' counterpart.
        Setzen("Control panel (USB modules)", "User name:", "Password:", "&Sign in", "Change SSH server settings...",
               "Change &password...", "&Back", "(Show help)", "Remember credentials", "Language and region:",
               "Main menu", "Status:",
               "Signing in to the SSH server failed. Show help on it?",
               "Please check server, port and options in the SSH server settings, and the user name and password.")
    End Sub

    ''' <summary>
    ''' Only the position in Texte decides the target: indexes 0 to 11 go to the form caption and
    ''' its labels and buttons, and 12 and 13 go to HilfeFrage and HilfeText, so Deutsch and
    ''' Englisch must pass all fourteen in this order.
    ''' </summary>
    Private Sub Setzen(ByVal ParamArray Texte() As String)
        With My.Forms.frmLogin
            .Text = Texte(0)
            .lbBenutzername.Text = Texte(1)
            .lbPasswort.Text = Texte(2)
            .cmdVerbinden.Text = Texte(3)
            .cmdSshEinstellungen.Text = Texte(4)
            .cmdPasswdAendern.Text = Texte(5)
            .cmdBeenden.Text = Texte(6)
            .llFehlerSSH.Text = Texte(7)
            .cbZugangsdSpeichern.Text = Texte(8)
            .lbSprachSettings.Text = Texte(9)
            .Label1.Text = Texte(10)
            .Label2.Text = Texte(11)
            ' These two are set directly rather than through a control's Text.
            .HilfeFrage = Texte(12)
            .HilfeText = Texte(13)
        End With
    End Sub

End Module
End Namespace
