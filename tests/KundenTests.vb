Imports System.IO

Public Class KundenTests

    ''' <summary>Opens "Benutzer neu" in the main window and fills the new customer's data.</summary>
    Private Function NeuerKundeDialog(ByVal Haupt As GARLETO_Zugang.frmMain) As a.BenutzerNeu
        Haupt.BenutzerNeuToolStripMenuItem.PerformClick()
        Dim d = My.MyProject.Forms.BenutzerNeu
        Dim Ende = DateTime.Now.AddSeconds(10)
        ' Pumps the message loop until the dialog has filled its GUI id box, and gives up after
        ' ten seconds.
        Do While d.tbNeuBenGuiId.Text = "" And DateTime.Now < Ende
            Application.DoEvents()
        Loop
        d.tbNeuBenUser.Text = "kunde1"
        d.tbNeuBenName.Text = "Kunde Eins"
        d.tbNeuBenPw.Text = "Kunden-Passwort"
        d.tbNeuBenExterEmail.Text = "kunde1@example.org"
        d.cbNeuBenWeb.SelectedItem = "Ja"
        ' A web count of 2 is expected back as limit_web in the benutzer row.
        d.tbNeuBenWeb.Text = "2"
        Return d
    End Function

    <Fact>
    Sub NeuerKundeMitSchluessel()
        Testdaten()
        Dim Haupt = Angemeldet()
        Assert.True(Haupt.Visible)
        Dim d = NeuerKundeDialog(Haupt)
        Dim GuiId = d.tbNeuBenGuiId.Text
        Assert.True(d.OK_Button.Enabled)
        ' Erreichbar checks that each button lies inside its window's client area.
        Assert.True(Erreichbar(d.OK_Button) And Erreichbar(d.Cancel_Button))
        Assert.Empty(Meldungen(Sub() d.OK_Button.PerformClick()))

        Assert.Equal("kunde1", Wert("SELECT benutzer FROM benutzer WHERE gui_id = " & GuiId))
        Assert.Equal(2, Wert("SELECT limit_web FROM benutzer WHERE gui_id = " & GuiId))
        Assert.Equal(a.PasswortHash.Berechnen("Kunden-Passwort"), Wert("SELECT passwort FROM benutzer WHERE gui_id = " & GuiId))
        ' The same hash of the customer password goes into both the benutzer row and the
        ' schluessel row.
        Assert.Equal(a.PasswortHash.Berechnen("Kunden-Passwort"), Wert("SELECT passwort FROM schluessel WHERE gui_id = " & GuiId))
        Dim Zip = Path.Combine(a.ContextHelper.datenordner, "Schluessel", "kunde1", GuiId & ".zip")
        ' The zip on disk must match the schluessel blob byte for byte.
        Assert.Equal(File.ReadAllBytes(Zip), Wert("SELECT schluessel FROM schluessel WHERE gui_id = " & GuiId))
        ' Opened with the customer password and decoded with the user name as key, the zip holds
        ' the connection line: server, SSH port, a further port and terminal type, separated by
        ' spaces.
        Assert.Equal("127.0.0.1 2222 3306 xterm", a.Kodierung.Dekodieren(ZipInhalt(Zip, "Kunden-Passwort"), "kunde1"))
        Dim Zeile = Haupt.lvKunde.Items.Cast(Of ListViewItem).Single()
        Assert.Equal({GuiId, "kunde1", "Kunde Eins", "kunde1@example.org", "Nein", "Nein", "Nein", "Nein", "Ja", "Nein", "Nein", "Ja"},
                     Zeile.SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(s) s.Text))
        ' The protocol row is written under the signed-in account and its gui_id.
        Assert.Equal("kunde1: Anlage des neuen Benutzers ist OK.", Wert("SELECT was FROM protokoll WHERE wer = 'garleto' AND gui_id = 10001"))
    End Sub

    <Fact>
    Sub NeuerKundeOhneAnzahlSchreibtNichts()
        Testdaten()
        Dim d = NeuerKundeDialog(Angemeldet())
        d.cbNeuBenSubDom.SelectedItem = "Ja"
        ' Choosing a function without a count stops the save with one message.
        Assert.Equal({"Bitte für jede gewählte Funktion eine Anzahl größer 0 eingeben."}, Meldungen(Sub() d.OK_Button.PerformClick()))
        ' One row, the test data's own, and no protocol rows show that nothing was written; the
        ' dialog stays open.
        Assert.Equal(1L, Wert("SELECT COUNT(*) FROM benutzer"))
        Assert.Equal(0L, Wert("SELECT COUNT(*) FROM protokoll"))
        Assert.True(d.Visible)
    End Sub

End Class
