Namespace GARLETO_Zugang
Partial Public NotInheritable Class frmMain

    Public webCount, mailDomainCount, mailAccountCount, dnsCount, mysqlCount, subDomainCount, ftpCount As Integer
    Public infoText1, infoText2, infoText3, infoText4, infoText5, infoText6, infoText7, infoText8 As String
    Public selectedUserId As Integer
    Public loadCompleted As Boolean
    Public statusThread As System.Threading.Thread


    ''' <summary>
    ''' Shared, so one value serves every frmMain instance and outlives any single form.
    ''' </summary>
    Public Shared statusText, onlineStatusText As String
    Public Shared stateFlag As Boolean = False
    Private customerRowIndex As Integer
    Public deleteSucceeded As Boolean
    Private cronThread As System.Threading.Thread
    Public Shared protocolCount As Integer
    ''' <summary>
    ''' Per instance and starts at zero, unlike the Shared protocolCount above.
    ''' </summary>
    Private protocolLoadCount As Integer = 0
    Private knownDomains As New ListBox
    Public sProgramName As String = "Control-Panel"

    ''' <summary>
    ''' My.Forms keeps one default instance per form, so each click shows the same modeless
    ''' WebseiteNeu window for as long as it stays open.
    ''' </summary>
    Private Sub cmsWebseiteNeu_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmsWebseiteNeu.Click
        My.Forms.WebseiteNeu.Show()
    End Sub

    Private Sub cmdCloseGARLETO_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdCloseGARLETO.Click
        ' This closes the default frmLogin instance, not this window.
        My.Forms.frmLogin.Close()
    End Sub

    Private Sub BenutzerNeuToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BenutzerNeuToolStripMenuItem.Click
        ' The form opens modeless. When it creates a user successfully, it adds that user's row to
        ' lvKunde of the default frmMain instance.
        My.Forms.BenutzerNeu.Show()
    End Sub

    ''' <summary>
    ''' A new password for the selected customer; its key zip is written anew.
    ''' </summary>
    Private Sub BenutzerPasswortÄndernToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BenutzerPasswortÄndernToolStripMenuItem.Click
        ' Rows in lvKunde hold the ID in Text, the login name in SubItems(1) and the external
        ' email in SubItems(3), in the column order BenutzerNeu uses when it adds them.
        If lvKunde.SelectedItems.Count = 0 Then Return
        Dim Kunde As ListViewItem = lvKunde.SelectedItems(0)
        Dim Passwort As String = InputBox("Neues Passwort für " & Kunde.SubItems(1).Text & ":")
        ' InputBox returns an empty string both on Cancel and on empty input, so either one leaves
        ' the password unchanged.
        If Passwort = "" Then Return
        ' CInt throws if the ID column is not numeric. The zip path has the same form BenutzerNeu
        ' uses when it first writes the key: datenordner\Schluessel\<login>\<id>.zip.
        a.PasswortAendern.ChangeUserData(Passwort, CInt(Kunde.Text), Kunde.SubItems(1).Text, Kunde.SubItems(3).Text,
            a.ContextHelper.datenordner & "\Schluessel\" & Kunde.SubItems(1).Text & "\" & Kunde.Text & ".zip")
    End Sub

    Private Sub UnusedEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    End Sub
End Class
End Namespace
