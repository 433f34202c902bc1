Imports System.IO

Public Class PasswortTests

    ''' <summary>"Passwort ändern..." on the login form of the test account, with the three boxes filled.</summary>
    Private Function Dialog(ByVal Alt As String, ByVal Neu As String, ByVal Wiederholung As String) As a.PasswortAendern
        ' Testdaten runs first, so the database rows and the temporary data folder exist before
        ' the form is built.
        Testdaten()
        Dim f = Anmeldeformular()
        f.tbUserName.Text = TestBenutzer
        f.tbUserPw.Text = TestPasswort
        ' The TextChanged handlers enable this button only once both boxes hold text; PerformClick
        ' on a disabled button does nothing.
        f.cmdPasswdAendern.PerformClick()
        Dim d = My.MyProject.Forms.PasswortAendern
        Assert.True(d.Visible)
        d.tbaltePw.Text = Alt
        d.tbNeuesPw.Text = Neu
        d.tbNeuesPwW.Text = Wiederholung
        Return d
    End Function

    <Fact>
    Sub EigenesPasswortAendern()
        ' Alt-Passwort1 is the test account's stored password, as the hash checks in the other
        ' tests show.
        Dim d = Dialog("Alt-Passwort1", "Neu-Passwort1", "Neu-Passwort1")
        Assert.True(Erreichbar(d.OK_Button) And Erreichbar(d.Cancel_Button))
        Assert.Equal({"[14627]"}, Meldungen(Sub() d.OK_Button.PerformClick()))
        Dim Hash = a.PasswortHash.Berechnen("Neu-Passwort1")
        Assert.Equal(Hash, Wert("SELECT passwort FROM benutzer WHERE gui_id = 10001"))
        Assert.Equal(Hash, Wert("SELECT passwort FROM schluessel WHERE gui_id = 10001"))
        ' The script file gets one line: gui_id, a space, the new hash and a line feed.
        Assert.Equal("10001 " & Hash & vbLf, File.ReadAllText(a.ContextHelper.skriptpfad))
        ' The key zip now opens with the new password.
        Assert.Equal("127.0.0.1[13016]2222[13016]3306[13016]xterm", a.Kodierung.Dekodieren(ZipInhalt(a.ContextHelper.datenordner & "10001[5754]", "Neu-Passwort1"), "garleto"))
        Assert.Equal("[14627]", Wert("SELECT was FROM protokoll WHERE gui_id = 10001"))
        Assert.False(d.Visible)
        Assert.Equal(DialogResult.OK, d.DialogResult)
    End Sub

    <Fact>
    Sub FalschesAltesPasswort()
        Dim d = Dialog("falsch", "Neu-Passwort1", "Neu-Passwort1")
        Assert.Equal({"[15064]"}, Meldungen(Sub() d.OK_Button.PerformClick()))
        Assert.Equal(a.PasswortHash.Berechnen("Alt-Passwort1"), Wert("SELECT passwort FROM benutzer WHERE gui_id = 10001"))
        ' A wrong old password clears only that box and leaves the stored hash unchanged.
        Assert.Equal("", d.tbaltePw.Text)
    End Sub

    <Fact>
    Sub NeuePasswoerterUngleich()
        Dim d = Dialog("Alt-Passwort1", "Neu-Passwort1", "Neu-Passwort2")
        Assert.Equal({"[15139]"}, Meldungen(Sub() d.OK_Button.PerformClick()))
        Assert.NotEqual(DialogResult.OK, d.DialogResult)
        Assert.Equal(a.PasswortHash.Berechnen("Alt-Passwort1"), Wert("SELECT passwort FROM benutzer WHERE gui_id = 10001"))
        ' Unequal new passwords keep the old-password box, clear the new one and leave the result
        ' other than OK.
        Assert.Equal("Alt-Passwort1", d.tbaltePw.Text)
        Assert.Equal("", d.tbNeuesPw.Text)
    End Sub

    <Fact>
    Sub KundenpasswortImHauptfensterAendern()
        Testdaten()
        Dim Haupt = Angemeldet()
        Haupt.tbchaupt.SelectedTab = Haupt.tbcKunde
        Application.DoEvents()
        ' The menu action works on the selected customer row, so a row for gui_id 10001 is added
        ' by hand and selected.
        Dim Zeile = Haupt.lvKunde.Items.Add("10001")
        Zeile.SubItems.AddRange({"garleto", "Test", "garleto@example.org"})
        Zeile.Selected = True
        Dim Ordner = Path.Combine(a.ContextHelper.datenordner, "Schluessel", "garleto")
        ' The key folder is created up front; the new zip is expected inside it as 10001.zip.
        Directory.CreateDirectory(Ordner)
        ' The input box that the action shows is answered with the new password, which then
        ' appears inside the single message.
        Dim Texte = Meldungen(Sub() Haupt.BenutzerPasswortÄndernToolStripMenuItem.PerformClick(), "Kunden-Passwort2")
        Assert.Equal({"[15258]Kunden-Passwort2[15321]"}, Texte)
        Assert.Equal(a.PasswortHash.Berechnen("Kunden-Passwort2"), Wert("SELECT passwort FROM benutzer WHERE gui_id = 10001"))
        Assert.Equal("127.0.0.1[13016]2222[13016]3306[13016]xterm", a.Kodierung.Dekodieren(ZipInhalt(Path.Combine(Ordner, "10001.zip"), "Kunden-Passwort2"), "garleto"))
    End Sub

End Class
