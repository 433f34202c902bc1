' Runs the SSH login window. Load checks the stored server and service settings and opens the
' matching settings windows when values are missing. The two text boxes decide whether Connect and
' Change Password are enabled. Connect checks that the server is reachable, logs in through
' Verbindung, and on success switches to frmMain. During the attempt, StatusText and the
' AnmeldungBeendet flag drive the status label on SshFenster through WarteAnzeige. Closing the
' form or clicking Exit closes any open shell and ends the whole process.
Imports System.Threading

Namespace a
Public NotInheritable Class frmLogin

    Public Sub New()

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

    End Sub

    'Hilfen für die logische Reaktion
    Public RootTool As String
    Public SaveJob As String
    Public HilfeFrage As String
    Public HilfeText As String
    Private MediaService As Integer = 0
    Public GetJobs As Thread
    ''' <summary>
    ''' Cleared at the start of each connect attempt and set when it finishes; WarteAnzeige reads it
    ''' to choose between updating the status label and closing SshFenster.
    ''' </summary>
    Private AnmeldungBeendet As Boolean = False
    Public StatusText As String = "" 'Text für die Statusanzeige während der Anmeldung
    Public oldPassword, newPassword, newPasswordRepeat As String

    ''' <summary>
    ''' The gui_id of the user whose name this form holds.
    ''' </summary>
    Public ReadOnly Property userNr As Integer
        Get
            ' Looks up the trimmed user name on every read, so the result follows the current text
            ' box content; CInt of the query result gives the number.
            Return CInt(Kundendatenbank.Abfrage("SELECT gui_id FROM benutzer WHERE benutzer = @p0", Trim(tbUserName.Text)))
        End Get
    End Property

    Private Sub cmdVerbinden_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdVerbinden.Click
        ' Clears SshFenster before WarteAnzeige shows it as the status display for this attempt.
        My.Forms.SshFenster.Zuruecksetzen()

        AnmeldungBeendet = False

        Dim Benutzer As String = Trim(tbUserName.Text)
        ' The port goes in front of the message, so port 22 gives "22: Server wird gesucht...".
        StatusText = Verbindung.SshPort & ": Server wird gesucht..."
        WarteAnzeige()
        Dim Angemeldet As Boolean
        If Verbindung.ServerErreichbar(Verbindung.SshServer) Then
            Verbindung.Benutzer = Benutzer
            Verbindung.Passwort = tbUserPw.Text
            StatusText = Verbindung.SshPort & ": Anmeldung läuft..."
            WarteAnzeige()
            ' This runs on the UI thread, so the form does not respond until Anmelden returns.
            Angemeldet = Verbindung.Anmelden()
            If Angemeldet Then
                My.Forms.SshFenster.Show()
                GARLETO.mG.Anmelden(Benutzer)
                My.Forms.frmMain.Show()
                Me.Hide()
                ' On success WarteAnzeige is not called again, so SshFenster, shown just above,
                ' stays open next to frmMain.
                AnmeldungBeendet = True
            Else
                llFehlerSSH.Visible = True
                MessageBox.Show("Die Anmeldung ist fehlgeschlagen. Bitte Benutzername und Passwort prüfen.")
                ' The flag must be set before WarteAnzeige so that the call closes SshFenster
                ' instead of repainting the label.
                AnmeldungBeendet = True
                WarteAnzeige()
            End If
        Else
            llFehlerSSH.Visible = True
            MessageBox.Show("Der SSH-Server ist nicht erreichbar.")
            AnmeldungBeendet = True
            WarteAnzeige()
        End If
    End Sub

    Private Sub frmLogin_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            If Verbindung.SshShell Is Nothing Then
                End
            Else
                Verbindung.SshShell.Close()
                Verbindung.SshShell = Nothing
                End
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub frmLogin_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            If Verbindung.SshShell Is Nothing Then
                End
            Else
                Verbindung.SshShell.Close()
                Verbindung.SshShell = Nothing
                End
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub cmdBeenden_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdBeenden.Click
        If Verbindung.SshShell Is Nothing Then
            End
        Else
            ' Clearing SshShell first means Me.Close raises FormClosing with no shell left, and
            ' that handler then ends the application.
            Verbindung.SshShell.Close()
            Verbindung.SshShell = Nothing
            Me.Close()
            End
        End If
    End Sub

    Private Sub cmdPasswdAendern_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPasswdAendern.Click
        ' Fills in the user name from ContextHelper, not from tbUserName.
        My.Forms.PasswortAendern.tbBenutzerNameÄndern.Text = ContextHelper.benutzerName
        My.Forms.PasswortAendern.Show()
    End Sub

    Private Sub cmdSshEinstellungen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSshEinstellungen.Click
        My.Forms.SshFenster.Show()
    End Sub

    Private Sub llFehlerSSH_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llFehlerSSH.LinkClicked
        ' HilfeFrage holds the question and HilfeText the follow-up text; the link is hidden
        ' whatever the answer.
        Dim Antwort As Integer = MsgBox(HilfeFrage, MsgBoxStyle.YesNo)
        If Antwort = MsgBoxResult.Yes Then
            MsgBox(HilfeText, MsgBoxStyle.Information)
        End If
        llFehlerSSH.Visible = False
    End Sub

    Private Sub frmLogin_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If My.Forms.SshFenster.Visible Then My.Forms.SshFenster.Close()
        SpracheAnzeigen()

        'Ohne vollständige Servereinstellungen zuerst die Einstellungen zeigen
        If My.Settings.SshPort = 0 Or My.Settings.SshServer = "" Or My.Settings.SshOptionen = "" Then
            My.Forms.SshFenster.Show()
        Else
            SshEinstellungen.Laden()
        End If
        ' Missing service data (email, GuiId 0 or script path) opens DienstdatenFenster in
        ' addition to the login form.
        If My.Settings.Email = "" Or My.Settings.GuiId = 0 Or My.Settings.Skriptpfad = "" Then
            My.Forms.DienstdatenFenster.Show()
        End If

        If My.Settings.ZugangsdatenSpeichern Then
            SshEinstellungen.ZugangsdatenLaden()
            ' Changing the box from unchecked to checked raises CheckedChanged, which saves the
            ' credentials again through Zugangsdaten.Speichern.
            cbZugangsdSpeichern.CheckState = CheckState.Checked
        Else
            cbZugangsdSpeichern.CheckState = CheckState.Unchecked
        End If
    End Sub

    Private Sub cbZugangsdSpeichern_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbZugangsdSpeichern.CheckedChanged
        If cbZugangsdSpeichern.Checked Then
            My.Settings.ZugangsdatenSpeichern = True
            Zugangsdaten.Speichern()
        Else
            My.Settings.ZugangsdatenSpeichern = False
            ' Turning the option off also clears the stored user and password and saves the
            ' settings right away.
            My.Settings.Benutzer = ""
            My.Settings.Passwort = ""
            My.Settings.Save()
        End If
    End Sub

    Private Sub SpracheAnzeigen()
        ' An empty setting falls back to "Deutsch".
        If My.Settings.Sprache = "" Then
            cbSprachSettings.Text = "Deutsch"
        Else
            cbSprachSettings.Text = My.Settings.Sprache
        End If
    End Sub

    Private Sub cbSprachSettings_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbSprachSettings.SelectedIndexChanged
        My.Settings.Sprache = CStr(cbSprachSettings.SelectedItem)
        ' Any item other than "Deutsch" switches the interface to English.
        If cbSprachSettings.SelectedItem Is "Deutsch" Then
            Uebersetzung.Deutsch()
        Else
            Uebersetzung.Englisch()
        End If
    End Sub

    Private Sub tbUserPw_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbUserPw.TextChanged
        ' Both buttons need a user name, a password, a positive port and non-empty options and
        ' server. tbUserName_TextChanged repeats this condition, so a change to one must be made
        ' in both.
        If (tbUserPw.Text = "") = False And (tbUserName.Text = "") = False And Verbindung.SshPort > 0 And (Verbindung.SshOptionen = "") = False And (Verbindung.SshServer = "") = False Then
            cmdVerbinden.Enabled = True
            cmdPasswdAendern.Enabled = True
        Else
            cmdVerbinden.Enabled = False
            cmdPasswdAendern.Enabled = False
        End If
    End Sub

    Private Sub tbUserName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbUserName.TextChanged
        If (tbUserPw.Text = "") = False And (tbUserName.Text = "") = False And Verbindung.SshPort > 0 And (Verbindung.SshOptionen = "") = False And (Verbindung.SshServer = "") = False Then
            cmdVerbinden.Enabled = True
            cmdPasswdAendern.Enabled = True
        Else
            cmdVerbinden.Enabled = False
            cmdPasswdAendern.Enabled = False
        End If
    End Sub

    Public Function Kodieren(ByRef Eingabe As String, ByVal Schluessel As String) As String
        ' Passes the call straight to Kodierung; Eingabe is passed on by reference.
        Return Kodierung.Kodieren(Eingabe, Schluessel)
    End Function

    Public Function Dekodieren(ByRef Eingabe As String, ByVal Schluessel As String) As String
        Return Kodierung.Dekodieren(Eingabe, Schluessel)
    End Function

    'Statusanzeige im UI-Thread, bis die Anmeldung abgeschlossen ist
    Public Sub WarteAnzeige()
        My.Forms.SshFenster.Show()
        ' Paints the current status text; once cmdVerbinden_Click has set AnmeldungBeendet it closes
        ' SshFenster.
        If AnmeldungBeendet = False Then
            My.Forms.SshFenster.lbStatus.Text = StatusText
            ' Refresh repaints the label at once, because cmdVerbinden_Click blocks the UI thread
            ' and a normal repaint would only happen after the login finishes.
            My.Forms.SshFenster.lbStatus.Refresh()
        Else
            My.Forms.SshFenster.Close()
        End If
    End Sub
End Class
End Namespace
