''' <summary>
''' Checks that DienstdatenFenster, which the login form shows when the email setting is empty,
''' stores its three fields only when all of them are filled. With the script path empty, saving
''' shows one message and leaves both the settings and the window unchanged. Once the path is
''' filled, saving hides the window and stores the email trimmed and the id as a number, also in
''' ContextHelper.userId.
''' </summary>
Public Class DienstdatenFensterTests

    <Fact>
    Sub DatenNurVollstaendigGespeichert()
        Anmeldeformular(Email:="")
        Dim i = My.MyProject.Forms.DienstdatenFenster
        Assert.True(i.Visible)
        i.tbExternEmailAdresse.Text = " admin@example.org "
        i.tbGuiId.Text = "10001"
        i.tbSSPfad.Text = ""
        Assert.Equal({"Bitte alle Felder ausfüllen."}, Meldungen(Sub() i.cmdSaveVerbindung.PerformClick()))
        My.MySettings.Default.Reload()
        Assert.Equal("", My.MySettings.Default.Email)
        Assert.True(i.Visible)

        i.tbSSPfad.Text = "/tmp/dienst.sh"
        i.cmdSaveVerbindung.PerformClick()
        Assert.False(i.Visible)
        My.MySettings.Default.Reload()
        Assert.Equal("admin@example.org", My.MySettings.Default.Email)
        Assert.Equal(10001, My.MySettings.Default.GuiId)
        Assert.Equal(10001, a.ContextHelper.userId)
        Assert.Equal("/tmp/dienst.sh", My.MySettings.Default.Skriptpfad)

        i = My.MyProject.Forms.DienstdatenFenster
        i.Show()
        Assert.Equal({"admin@example.org", "10001", "/tmp/dienst.sh"}, {i.tbExternEmailAdresse.Text, i.tbGuiId.Text, i.tbSSPfad.Text})
        i.Close()
    End Sub

End Class
