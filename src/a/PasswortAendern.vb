' Dialog that renames the user held in ContextHelper and changes their password. On OK, it first
' sends a rename command when the name box differs from the stored name. It then requires both
' new-password boxes to match, verifies the old password through Kundendatenbank, encodes the
' joined SSH and database settings into a key, saves that key in a zip file and only then stores
' the new password and logs the result. Entered passwords are staged on frmLogin and cleared
' afterwards. ChangeUserData runs the same key, zip and save sequence from parameters, without the
' form or an old-password check.
Imports MySql.Data.MySqlClient
Namespace a
Public NotInheritable Class PasswortAendern

    Private Sub Cancel_Button_Click(sender As System.Object, e As System.EventArgs) Handles Cancel_Button.Click
        ' Cancel leaves ContextHelper and frmLogin untouched, since none of the save steps have
        ' run.
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub OK_Button_Click(sender As System.Object, e As System.EventArgs) Handles OK_Button.Click
        Validate_pwd()
    End Sub

    Public gx As String = ""

    Private Function Validate_pwd() As Boolean
        ' The rename runs only when the entered name differs from ContextHelper.benutzerName, so
        ' an unchanged name box goes straight to the password checks.
        If tbBenutzerNameÄndern.Text = ContextHelper.benutzerName Then
        Else
            Try
                Using connection As New MySqlConnection()
                    connection.ConnectionString = Kundendatenbank.Verbindungstext
                    connection.Open()
                    Dim command As New MySqlCommand()
                    ' The typed name is passed through MySqlHelper.EscapeString before being
                    ' placed between the two fixed text pieces, so quotes in the name cannot end
                    ' the literal early.
                    command.CommandText = SymbolFactory.CheckDialog(14464) & MySqlHelper.EscapeString(tbBenutzerNameÄndern.Text) & SymbolFactory.CheckDialog(14527)
                    command.Connection = connection
                    ' The reader is closed at once without reading rows, so the command runs only
                    ' for its effect.
                    Dim reader As MySqlDataReader = command.ExecuteReader()
                    reader.Close()
                    ' benutzerName takes the new name only after the command ran without an
                    ' exception. On failure the old name stays, and the password steps below still use
                    ' it.
                    ContextHelper.benutzerName = tbBenutzerNameÄndern.Text
                End Using
            Catch ex As Exception
                MsgBox(SymbolFactory.CheckDialog(14562), MsgBoxStyle.Critical)
            End Try
        End If


        ' A mismatch skips everything below and keeps the dialog open. Even the old-password check
        ' does not run, though a rename above may already have been applied.
        If tbNeuesPw.Text = tbNeuesPwW.Text Then

            ' The values are copied to frmLogin before use and are cleared again on every path
            ' that gets past the match check.
            My.Forms.frmLogin.oldPassword = tbaltePw.Text
            My.Forms.frmLogin.newPassword = tbNeuesPw.Text
            My.Forms.frmLogin.newPasswordRepeat = tbNeuesPwW.Text

            ' An empty new password falls through to clearing the frmLogin fields with no message,
            ' so the dialog simply stays open.
            If Not My.Forms.frmLogin.newPassword = "" Then

                Dim check As Boolean = Kundendatenbank.PasswortPruefen(My.Forms.frmLogin.oldPassword, My.Forms.frmLogin.userNr)
                If check Then
                    ContextHelper.neuesPasswort = My.Forms.frmLogin.newPassword
                    ' Four settings are joined with the same separator piece between each, for
                    ' example server, SSH port, database port and SSH options.
                    Dim connectionstring As String = ContextHelper.sshServer & SymbolFactory.CheckDialog(13016) & ContextHelper.sshPort & SymbolFactory.CheckDialog(13016) & ContextHelper.datenbankPort & SymbolFactory.CheckDialog(13016) & ContextHelper.sshOptionen
                    ' The key is derived with the current benutzerName, which may already be the
                    ' new name set by the rename above.
                    Dim schluessel As String = Kodierung.Kodieren(connectionstring, ContextHelper.benutzerName)


                    ' The zip path is datenordner followed by userId and a fixed suffix.
                    Dim zipGespeichert As Boolean = SchluesselZip.Speichern(schluessel, ContextHelper.benutzerName, ContextHelper.userId, ContextHelper.externeEmail, False, ContextHelper.datenordner & ContextHelper.userId & SymbolFactory.CheckDialog(5754))

                    ' The password is written only after SchluesselZip.Speichern succeeds. If it fails,
                    ' nothing is written and the dialog stays open.
                    If zipGespeichert Then
                        Dim prüfen As Boolean = Kundendatenbank.PasswortSpeichern(My.Forms.frmLogin.newPassword, My.Forms.frmLogin.userNr, ContextHelper.skriptpfad)
                        ' The dialog closes whether or not saving succeeded, but DialogResult is
                        ' OK only on success.
                        If prüfen Then
                            Me.DialogResult = DialogResult.OK

                            Kundendatenbank.Protokollieren(SymbolFactory.CheckDialog(14627), ContextHelper.userId)

                            MessageBox.Show(SymbolFactory.CheckDialog(14627))
                        Else
                            ' gx is appended to the log text, and it stays empty unless other code
                            ' assigns it.
                            Kundendatenbank.Protokollieren(SymbolFactory.CheckDialog(14700) & gx, ContextHelper.userId)

                            MessageBox.Show(SymbolFactory.CheckDialog(14793))

                        End If
                        Me.Close()
                    Else
                        Kundendatenbank.Protokollieren(SymbolFactory.CheckDialog(14882) & gx, ContextHelper.userId)

                        MessageBox.Show(SymbolFactory.CheckDialog(14975))

                    End If
                Else
                    MessageBox.Show(SymbolFactory.CheckDialog(15064))

                    ' After a wrong old password, all three boxes are cleared so the user retypes
                    ' everything.
                    tbaltePw.Text = ""
                    tbNeuesPw.Text = ""
                    tbNeuesPwW.Text = ""
                End If
                My.Forms.frmLogin.newPassword = ""
                My.Forms.frmLogin.newPasswordRepeat = ""
                My.Forms.frmLogin.oldPassword = ""
            Else
                My.Forms.frmLogin.newPassword = ""
                My.Forms.frmLogin.newPasswordRepeat = ""
                My.Forms.frmLogin.oldPassword = ""

            End If

        Else

            MessageBox.Show(SymbolFactory.CheckDialog(15139))

            tbNeuesPw.Text = ""
            tbNeuesPwW.Text = ""

        End If
        Return False
    End Function

    ''' <summary>
    ''' Every input comes from the parameters, except the connection settings and the logging id,
    ''' which still come from ContextHelper. The password file path here is built from datenordner
    ''' and userNr rather than skriptpfad.
    ''' </summary>
    Public Shared Sub ChangeUserData(ByVal newPassword As String, ByVal userNr As Integer, ByVal userName As String, ByVal email As String, ByVal zipPfad As String)
        Dim connectionstring As String = ContextHelper.sshServer & SymbolFactory.CheckDialog(13016) & ContextHelper.sshPort & SymbolFactory.CheckDialog(13016) & ContextHelper.datenbankPort & SymbolFactory.CheckDialog(13016) & ContextHelper.sshOptionen
        Dim schluessel As String = Kodierung.Kodieren(connectionstring, userName)
        ContextHelper.neuesPasswort = newPassword

        Dim check As Boolean = SchluesselZip.Speichern(schluessel, userName, userNr, email, False, zipPfad)

        If check Then
            Dim changed As Boolean = Kundendatenbank.PasswortSpeichern(newPassword, userNr, ContextHelper.datenordner & SymbolFactory.CheckDialog(5735) & userNr & SymbolFactory.CheckDialog(7678))
            If changed Then
                Kundendatenbank.Protokollieren(SymbolFactory.CheckDialog(14627), ContextHelper.userId)
                ' The confirmation message includes the new password itself between two fixed text
                ' pieces.
                MessageBox.Show(SymbolFactory.CheckDialog(15258) & newPassword & SymbolFactory.CheckDialog(15321))
            Else
                Kundendatenbank.Protokollieren(SymbolFactory.CheckDialog(14700), ContextHelper.userId)
                MessageBox.Show(SymbolFactory.CheckDialog(14793))
            End If
        Else
            ' When the zip save fails, PasswortSpeichern is never called, so the stored password
            ' stays unchanged.
            Kundendatenbank.Protokollieren(SymbolFactory.CheckDialog(14882), ContextHelper.userId)
            MessageBox.Show(SymbolFactory.CheckDialog(14975))
        End If
    End Sub

End Class
End Namespace
