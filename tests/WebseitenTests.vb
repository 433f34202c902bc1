Public Class WebseitenTests

    Private Const Gruppe1 As String = "UPDATE benutzer SET GUID = 9, Gruppe = 1 WHERE UserName = 'garleto'; INSERT INTO webseiten (GUID, Webseite) VALUES (9, 'garleto.example.org');"
    Private Const Anderer As String = "UPDATE benutzer SET GUID = 8, Gruppe = 2 WHERE UserName = 'garleto';"

    ''' <summary>Signs in with the test account and opens "Webseite neu" in the main window.</summary>
    Private Function Fenster(Optional ByVal Zusatz As String = "") As GARLETO.PcitureTable
        Webseitendaten(Zusatz)
        Angemeldet().cmsWebseiteNeu.PerformClick()
        Dim w = My.MyProject.Forms.PcitureTable
        Assert.True(w.Visible)
        Return w
    End Function

    Private Function Eintraege(ByVal c As ComboBox) As String()
        Return c.Items.Cast(Of Object).Select(Function(i) i.ToString()).ToArray()
    End Function

    <Fact>
    Sub AlsBenutzer1AlleNamen()
        Dim w = Fenster()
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
        Assert.Equal({"Wollen Sie neue Website anlegen?"}, Meldungen(Sub() w.Button1.PerformClick()))
        Assert.Equal(8, Wert("SELECT GUID FROM webseiten WHERE Webseite = 'neu.example.org'", Db))

        For Each Name In {"startseite", "bernd.example.org"}
            w.cbNeuWebseitenName.Text = Name
            Assert.Equal({"Für diesen Auswahl ist bereits eine Website angelegt, möchten Sie diese überschreiben?"}, Meldungen(Sub() w.Button1.PerformClick()))
        Next
        Assert.Equal(4L, Wert("SELECT COUNT(*) FROM webseiten", Db))

        w.Button2.PerformClick()
        Assert.False(w.Visible)
    End Sub

End Class
