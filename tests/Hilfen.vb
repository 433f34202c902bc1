Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Helpers: the program's own forms and settings, and message boxes that a step shows.
''' </summary>
Module Hilfen

    Public Const SshPort As Integer = 2222
    Public Const TestBenutzer As String = "garleto"
    Public Const TestPasswort As String = "Test-Passwort1"

    ''' <summary>A new login form, shown as the program shows it, with the SSH settings given.</summary>
    Function Anmeldeformular(Optional ByVal Port As Integer = SshPort, Optional ByVal Email As String = "garleto@example.org") As a.frmLogin
        Dim s = My.MySettings.Default
        s.SshServer = "127.0.0.1" : s.SshPort = Port : s.SshOptionen = "xterm"
        s.ZugangsdatenSpeichern = False : s.Benutzer = "" : s.Passwort = "" : s.Sprache = ""
        s.Email = Email : s.GuiId = 10001 : s.Skriptpfad = "dienst.sh"
        s.Save()
        a.Verbindung.SshShell = Nothing : a.Verbindung.SshServer = "" : a.Verbindung.SshPort = 0 : a.Verbindung.SshOptionen = ""
        My.MyProject.Forms.SshFenster = Nothing
        My.MyProject.Forms.frmMain = Nothing
        My.MyProject.Forms.DienstdatenFenster = Nothing
        My.MyProject.Forms.WebseiteNeu = Nothing
        My.MyProject.Forms.frmLogin = Nothing
        Dim f = My.MyProject.Forms.frmLogin
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>The test rows in the customer database, and a data folder of its own.</summary>
    Sub Testdaten()
        Wert(IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "daten.sql")))
        Dim Ordner = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(Ordner)
        Environment.CurrentDirectory = Ordner
        a.ContextHelper.skriptpfad = IO.Path.Combine(Ordner, "dienst.sh")
        a.ContextHelper.userId = 10001
        a.ContextHelper.externeEmail = "garleto@example.org"
    End Sub

    ''' <summary>The test rows in the website database, with Zusatz run after them.</summary>
    Sub Webseitendaten(Optional ByVal Zusatz As String = "")
        Wert(IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "webseiten.sql")) & Zusatz, My.MySettings.Default.WebseitenDatenbank)
    End Sub

    ''' <summary>A value of the customer database, or of the one given.</summary>
    Function Wert(ByVal Sql As String, Optional ByVal Datenbank As String = Nothing) As Object
        Using c As New MySql.Data.MySqlClient.MySqlConnection(If(Datenbank, a.Kundendatenbank.Verbindungstext))
            c.Open()
            Return New MySql.Data.MySqlClient.MySqlCommand(Sql, c).ExecuteScalar()
        End Using
    End Function

    ''' <summary>Signs in with the test account, as the program does, and gives the main window.</summary>
    Function Angemeldet() As GARLETO_Zugang.frmMain
        Dim f = Anmeldeformular()
        f.tbUserName.Text = TestBenutzer
        f.tbUserPw.Text = TestPasswort
        Assert.Empty(Meldungen(Sub() f.cmdVerbinden.PerformClick()))
        Return My.MyProject.Forms.frmMain
    End Function

    ''' <summary>
    ''' Runs a step and closes each message box that it shows, or answers it with Taste; gives their
    ''' texts. An input box that it shows gets Antwort.
    ''' </summary>
    Function Meldungen(ByVal Schritt As Action, Optional ByVal Antwort As String = Nothing, Optional ByVal Taste As DialogResult = DialogResult.None) As List(Of String)
        Dim Texte As New List(Of String)
        Dim Uhr As New Timer With {.Interval = 200}
        AddHandler Uhr.Tick, Sub()
                                 For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                     Dim Feld = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                                     If Feld IsNot Nothing Then
                                         Texte.Add(CStr(Feld.GetValue(f)))
                                         If Taste = DialogResult.None Then f.Close() Else f.DialogResult = Taste
                                     ElseIf f.GetType() Is GetType(Form) Then
                                         f.Controls.OfType(Of TextBox).Single().Text = Antwort
                                         f.AcceptButton.PerformClick()
                                     End If
                                 Next
                             End Sub
        Uhr.Start()
        Try
            Schritt()
        Finally
            Uhr.Stop()
            Uhr.Dispose()
        End Try
        Return Texte
    End Function

    ''' <summary>The text of the first entry of the zip at Pfad, opened with Passwort.</summary>
    Function ZipInhalt(ByVal Pfad As String, ByVal Passwort As String) As String
        Using Zip = Ionic.Zip.ZipFile.Read(Pfad), Inhalt As New IO.MemoryStream()
            Zip.Entries.First().ExtractWithPassword(Inhalt, Passwort)
            Return Text.Encoding.UTF8.GetString(Inhalt.ToArray())
        End Using
    End Function

    ''' <summary>True when the button lies inside its window's client area, where it can be clicked.</summary>
    Function Erreichbar(ByVal Knopf As Control) As Boolean
        Dim f = Knopf.FindForm()
        Return f.ClientRectangle.Contains(f.RectangleToClient(Knopf.RectangleToScreen(Knopf.ClientRectangle)))
    End Function

End Module
