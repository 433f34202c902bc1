''' <summary>
''' Checks the WebseiteNeu window against its own website database, seeded from webseiten.sql plus
''' SQL that each test appends to change the test account's GUID and group. Those values decide
''' which user names appear, whether the name box is enabled, and whether the site box takes free
''' text or only the account's own sites. Saving asks either the new-site question or the overwrite
''' question. Meldungen answers it with Taste, and row counts show that No writes nothing while Yes
''' inserts or overwrites.
''' </summary>
Public Class WebseitenTests

    ''' <summary>
    ''' Gives the test account GUID 9 in group 1 and one site of its own.
    ''' </summary>
    Private Const Gruppe1 As String = "UPDATE benutzer SET GUID = 9, Gruppe = 1 WHERE UserName = 'garleto'; INSERT INTO webseiten (GUID, Webseite) VALUES (9, 'garleto.example.org');"
    ''' <summary>
    ''' Group 2 with GUID 8 and no site, which leaves the site box open for free text.
    ''' </summary>
    Private Const Anderer As String = "UPDATE benutzer SET GUID = 8, Gruppe = 2 WHERE UserName = 'garleto';"
    Private Const Neu As String = "Wollen Sie neue Website anlegen?"
    Private Const Vorhanden As String = "Für diesen Auswahl ist bereits eine Website angelegt, möchten Sie diese überschreiben?"
    ''' <summary>
    ''' Server-wide count of open connections, read before and after saving.
    ''' </summary>
    Private Const Verbunden As String = "SELECT VARIABLE_VALUE FROM information_schema.GLOBAL_STATUS WHERE VARIABLE_NAME = 'THREADS_CONNECTED'"

    ''' <summary>Signs in with the test account and opens "Webseite neu" in the main window.</summary>
    Private Function Fenster(Optional ByVal Zusatz As String = "") As GARLETO.WebseiteNeu
        Webseitendaten(Zusatz)
        Angemeldet().cmsWebseiteNeu.PerformClick()
        Dim w = My.MyProject.Forms.WebseiteNeu
        Assert.True(w.Visible)
        Return w
    End Function

    Private Function Eintraege(ByVal c As ComboBox) As String()
        Return c.Items.Cast(Of Object).Select(Function(i) i.ToString()).ToArray()
    End Function

    <Fact>
    Sub AlsBenutzer1AlleNamen()
        Dim w = Fenster()
        ' Without extra SQL, all three user names are listed and the account's own is selected.
        Assert.Equal({"garleto", "anna", "bernd"}, Eintraege(w.cbNeuWebseiteUserName))
        Assert.Equal("garleto", w.cbNeuWebseiteUserName.SelectedItem)
        Assert.Equal("1", w.tbNeuWebseiteGuiid.Text)
        w.Close()
    End Sub

    <Fact>
    Sub AlsGruppe1NurEigeneWebseiten()
        Dim w = Fenster(Gruppe1)
        Assert.Equal({"garleto"}, Eintraege(w.cbNeuWebseiteUserName))
        Assert.False(w.cbNeuWebseiteUserName.Enabled)
        Assert.Equal("9", w.tbNeuWebseiteGuiid.Text)
        Assert.Equal({"garleto.example.org"}, Eintraege(w.cbNeuWebseitenName))
        Assert.Equal(ComboBoxStyle.DropDownList, w.cbNeuWebseitenName.DropDownStyle)
        w.Close()
    End Sub

    <Fact>
    Sub AlsAndererBenutzerWebseiteAnlegen()
        Dim w = Fenster(Anderer)
        Assert.Equal({"garleto"}, Eintraege(w.cbNeuWebseiteUserName))
        Assert.True(w.cbNeuWebseiteUserName.Enabled)
        Assert.Equal(ComboBoxStyle.DropDown, w.cbNeuWebseitenName.DropDownStyle)
        Dim Db = My.MySettings.Default.WebseitenDatenbank

        w.cbNeuWebseitenName.Text = "neu.example.org"
        Assert.Equal({Neu}, Meldungen(Sub() w.cmdSpeichern.PerformClick(), Taste:=DialogResult.No))
        ' No leaves the three seeded rows.
        Assert.Equal(3L, Wert("SELECT COUNT(*) FROM webseiten", Db))
        Assert.Equal({Neu}, Meldungen(Sub() w.cmdSpeichern.PerformClick(), Taste:=DialogResult.Yes))
        ' Yes inserts the site under GUID 8, the account's GUID from Anderer.
        Assert.Equal(8, Wert("SELECT GUID FROM webseiten WHERE Webseite = 'neu.example.org'", Db))

        w.cbNeuWebseitenName.Text = "startseite"
        Assert.Equal({Vorhanden}, Meldungen(Sub() w.cmdSpeichern.PerformClick(), Taste:=DialogResult.No))
        w.cbNeuWebseitenName.Text = "bernd.example.org"
        Dim Verbindungen = Wert(Verbunden)
        Assert.Equal({Vorhanden}, Meldungen(Sub() w.cmdSpeichern.PerformClick(), Taste:=DialogResult.No))
        Assert.Equal(7, Wert("SELECT GUID FROM webseiten WHERE Webseite = 'bernd.example.org'", Db))
        Assert.Equal({Vorhanden}, Meldungen(Sub() w.cmdSpeichern.PerformClick(), Taste:=DialogResult.Yes))
        ' Yes overwrites the existing row, moving it from GUID 7 to 8, and the table grows only by
        ' the one earlier insert.
        Assert.Equal(8, Wert("SELECT GUID FROM webseiten WHERE Webseite = 'bernd.example.org'", Db))
        ' An unchanged count shows that the overwrite leaves no connection open.
        Assert.Equal(Verbindungen, Wert(Verbunden))
        Assert.Equal(4L, Wert("SELECT COUNT(*) FROM webseiten", Db))

        w.cmdSchliessen.PerformClick()
        Assert.False(w.Visible)
    End Sub

    <Fact>
    Sub OhneEigeneZeileMeldetDasSpeichernDenFehler()
        Dim w = Fenster("DELETE FROM benutzer WHERE UserName = 'garleto';")
        Assert.Equal("", w.tbNeuWebseiteGuiid.Text)
        w.cbNeuWebseitenName.Text = "neu.example.org"
        Dim Texte = Meldungen(Sub() w.cmdSpeichern.PerformClick(), Taste:=DialogResult.Yes)
        Assert.Equal(Neu, Texte(0))
        ' With the account row deleted, Yes still leads to a database error message and no row is
        ' added.
        Assert.StartsWith("Control-Panel DB Fehler! ", Texte(1))
        Assert.Equal(3L, Wert("SELECT COUNT(*) FROM webseiten", My.MySettings.Default.WebseitenDatenbank))
        w.Close()
    End Sub

End Class
