''' <summary>
''' Drives the login form through its own click handlers and checks the SSH state that Verbindung
''' keeps afterwards. Each test starts from Anmeldeformular, which saves fresh settings and clears
''' Verbindung and the cached forms, so no test sees another test's session. Clicks run inside
''' Meldungen, which closes each message box and returns its text. The success cases need an SSH
''' server on the local machine at port 2222 that accepts the test account.
''' </summary>
Public Class AnmeldungTests

    <Fact>
    Sub AnmeldungMitRichtigemPasswortOeffnetDieShell()
        Dim f = Anmeldeformular()
        f.tbUserName.Text = TestBenutzer
        f.tbUserPw.Text = TestPasswort
        ' Enabled only because the TextChanged handlers saw both boxes filled while Verbindung
        ' already held the server, port and options that frmLogin_Load loaded.
        Assert.True(f.cmdVerbinden.Enabled)
        Assert.Empty(Meldungen(Sub() f.cmdVerbinden.PerformClick()))
        Assert.NotNull(a.Verbindung.SshShell)
        Assert.False(f.Visible)
        Assert.False(f.llFehlerSSH.Visible)
    End Sub

    <Fact>
    Sub AnmeldungMitFalschemPasswortOeffnetKeineShell()
        Dim f = Anmeldeformular()
        f.tbUserName.Text = TestBenutzer
        f.tbUserPw.Text = "falsch"
        Dim Texte = Meldungen(Sub() f.cmdVerbinden.PerformClick())
        Assert.Equal({"Die Anmeldung ist fehlgeschlagen. Bitte Benutzername und Passwort prüfen."}, Texte)
        ' Anmelden sets SshShell only after Connect succeeds, so the Nothing left by
        ' Anmeldeformular stays.
        Assert.Null(a.Verbindung.SshShell)
        Assert.True(f.llFehlerSSH.Visible)
    End Sub

    <Fact>
    Sub AnmeldungOhneErreichbarenServer()
        ' Port 2299 fails the TCP probe in ServerErreichbar, so Anmelden never runs and the
        ' reachability message is shown instead.
        Dim f = Anmeldeformular(Port:=2299)
        f.tbUserName.Text = TestBenutzer
        f.tbUserPw.Text = TestPasswort
        Dim Texte = Meldungen(Sub() f.cmdVerbinden.PerformClick())
        Assert.Equal({"Der SSH-Server ist nicht erreichbar."}, Texte)
        Assert.Null(a.Verbindung.SshShell)
        Assert.True(f.llFehlerSSH.Visible)
    End Sub

    <Fact>
    Sub ZugangsdatenWerdenKodiertGespeichertUndGeloescht()
        Dim f = Anmeldeformular()
        f.tbUserName.Text = TestBenutzer
        f.tbUserPw.Text = TestPasswort
        f.cbZugangsdSpeichern.Checked = True
        Dim s = My.MySettings.Default
        s.Reload()
        Assert.True(s.ZugangsdatenSpeichern)
        Assert.Equal(TestBenutzer, s.Benutzer)
        Assert.NotEqual(TestPasswort, s.Passwort)
        Assert.Equal(TestPasswort, a.Kodierung.Dekodieren(s.Passwort, TestBenutzer))
        Assert.Equal("", a.Kodierung.Dekodieren(s.Passwort, "anderer"))

        f.cbZugangsdSpeichern.Checked = False
        s.Reload()
        Assert.False(s.ZugangsdatenSpeichern)
        Assert.Equal("", s.Passwort)
    End Sub

    <Fact>
    Sub SpracheWechseln()
        Dim f = Anmeldeformular()
        f.cbSprachSettings.SelectedItem = "Englisch"
        Assert.Equal("&Sign in", f.cmdVerbinden.Text)
        Assert.Equal("Englisch", My.MySettings.Default.Sprache)
        Assert.StartsWith("Signing in", f.HilfeFrage)
        f.cbSprachSettings.SelectedItem = "Deutsch"
        Assert.Equal("&Anmelden", f.cmdVerbinden.Text)
        Assert.StartsWith("Die Anmeldung", f.HilfeFrage)
    End Sub

    <Fact>
    Sub SshEinstellungenErreichenDieVerbindung()
        ' Port 0 makes frmLogin_Load show SshFenster instead of loading the settings, so
        ' Verbindung stays empty and the button stays disabled.
        Dim f = Anmeldeformular(Port:=0)
        Dim Fenster = My.MyProject.Forms.SshFenster
        Assert.True(Fenster.Visible)
        f.tbUserName.Text = TestBenutzer
        f.tbUserPw.Text = TestPasswort
        Assert.False(f.cmdVerbinden.Enabled)
        Fenster.tbServer.Text = "127.0.0.1"
        Fenster.tbPort.Text = CStr(SshPort)
        Fenster.tbOptionen.Text = "vt100"
        Fenster.cmdSpeichern.PerformClick()
        Assert.Equal(SshPort, a.Verbindung.SshPort)
        Assert.Equal("vt100", a.Verbindung.SshOptionen)
        Assert.Equal("127.0.0.1", a.Verbindung.SshServer)
        My.MySettings.Default.Reload()
        Assert.Equal(SshPort, My.MySettings.Default.SshPort)
        ' The enabling check runs only on TextChanged, so the password is typed again to make it
        ' see the settings just saved.
        f.tbUserPw.Text = ""
        f.tbUserPw.Text = TestPasswort
        Assert.True(f.cmdVerbinden.Enabled)
    End Sub

End Class
