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
    Function Anmeldeformular(Optional ByVal Port As Integer = SshPort) As a.ViewTable
        Dim s = My.MySettings.Default
        s.SshServer = "127.0.0.1" : s.SshPort = Port : s.SshOptionen = "xterm"
        s.ZugangsdatenSpeichern = False : s.Benutzer = "" : s.Passwort = "" : s.Sprache = ""
        a.Verbindung.SshShell = Nothing : a.Verbindung.SshServer = "" : a.Verbindung.SshPort = 0 : a.Verbindung.SshOptionen = ""
        My.MyProject.Forms.SshFenster = Nothing
        My.MyProject.Forms.ViewTable = Nothing
        Dim f = My.MyProject.Forms.ViewTable
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>Runs a step and closes each message box that it shows; gives their texts.</summary>
    Function Meldungen(ByVal Schritt As Action) As List(Of String)
        Dim Texte As New List(Of String)
        Dim Uhr As New Timer With {.Interval = 200}
        AddHandler Uhr.Tick, Sub()
                                 For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                     Dim Feld = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                                     If Feld IsNot Nothing Then
                                         Texte.Add(CStr(Feld.GetValue(f)))
                                         f.Close()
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

End Module
