' Assigns a website name to a user's GUID through the MySQL tables benutzer, seiten and webseiten.
' On load the user combo box gets either every benutzer row or only mG.sUserName, and the website
' combo box gets the webseiten names whose GUID equals mG.iUserID. Picking a user writes that
' user's GUID into tbNeuWebseiteGuiid, and saving then uses that GUID. Saving first calls
' CheckWebsite, which offers to insert an unknown name; only a name it already finds leads to the
' overwrite question and UPDATE. Each database method opens and closes its own connection, so no
' connection stays open between calls.
Imports MySql.Data.MySqlClient

Namespace GARLETO

Public NotInheritable Class WebseiteNeu

    Private Sub WebseiteNeu_Load(ByVal sender As Object,
                                  ByVal e As System.EventArgs) Handles MyBase.Load

        ' When mG.iUserID is 1, only the user list is filled and the website combo box stays
        ' empty; the other two branches fill website names but put only the current user name in
        ' the user combo box.
        If mG.iUserID = 1 Then

            Me.LoadUserNames()

        ElseIf mG.iUserGroup = 1 Then

            Me.LoadWebsiteNames()

            ' DropDownList limits this group to the names LoadWebsiteNames just added, so they
            ' cannot type a new website name.
            Me.cbNeuWebseitenName.DropDownStyle = ComboBoxStyle.DropDownList
            Me.cbNeuWebseiteUserName.Items.Add(mG.sUserName)
            ' Selecting index 0 fires cbNeuWebseiteUserName_SelectedIndexChanged, which fills the
            ' GUID text box for the current user.
            Me.cbNeuWebseiteUserName.SelectedIndex = 0
            Me.cbNeuWebseiteUserName.Enabled = False

        Else

            Me.LoadWebsiteNames()
            Me.cbNeuWebseiteUserName.Items.Add(mG.sUserName)
            Me.cbNeuWebseiteUserName.SelectedIndex = 0
            Me.cbNeuWebseiteUserName.Enabled = True

        End If

    End Sub

    ''' <summary>
    ''' Every GUID in benutzer is passed to mG.GetUserName, and each result except the one for GUID
    ''' "0" goes into the user combo box in row order.
    ''' </summary>
    Private Sub LoadUserNames()

        Dim sErrorText As String = My.Forms.frmMain.sProgramName
        Dim sqlCon As New MySqlConnection
        mG.ReadConnectionSettings()
        sqlCon.ConnectionString = mG.sConnectionString

        Dim command As MySql.Data.MySqlClient.MySqlCommand
        Dim reader As MySqlDataReader
        Dim sql As String
        Dim UserName As String

        Try
            mG.sStatus = "Waehle aus einer Liste aus,wird die derzeit markierte Zeile aktualisiert"
            sqlCon.Open()
            sql = "SELECT GUID FROM benutzer"
            command = New MySql.Data.MySqlClient.MySqlCommand
            command.Connection = sqlCon
            command.CommandText = sql
            reader = command.ExecuteReader()
            ' The status stays "Fehler!" unless the loop and the closes below finish, because only
            ' then is it set to "Bereit".
            mG.sStatus = "Fehler!"
            While reader.Read()

                UserName = mG.GetUserName(reader("GUID").ToString())

                ' The row whose GUID is "0" is skipped, although GetUserName has already been
                ' called for it.
                If reader("GUID").ToString() = "0" Then

                Else
                    Me.cbNeuWebseiteUserName.Items.Add(UserName)
                End If

            End While

            reader.Close()
            sqlCon.Close()
            ' Selecting the first user needs at least one added row; the selection also triggers
            ' the GUID lookup.
            Me.cbNeuWebseiteUserName.SelectedIndex = 0
            mG.sStatus = "Bereit"

        Catch ex As MySql.Data.MySqlClient.MySqlException

            MsgBox(sErrorText & " DB Fehler! " & ex.Message,
                   MsgBoxStyle.Exclamation,
                   Nothing)
            sqlCon.Close()

        End Try

    End Sub

    ''' <summary>
    ''' The GUID is found again by the displayed name. If GetGuid returns Nothing, the text box
    ''' becomes empty.
    ''' </summary>
    Private Sub cbNeuWebseiteUserName_SelectedIndexChanged(ByVal sender As Object,
                                                           ByVal e As System.EventArgs) Handles cbNeuWebseiteUserName.SelectedIndexChanged

        Dim sGuid As String = Me.GetGuid(Me.cbNeuWebseiteUserName.SelectedItem.ToString())
        Me.tbNeuWebseiteGuiid.Text = sGuid

    End Sub

    Private Sub cmdSchliessen_Click(ByVal sender As Object,
                                    ByVal e As System.EventArgs) Handles cmdSchliessen.Click

        Me.Close()

    End Sub

    ''' <summary>
    ''' Runs a parameterized lookup by UserName and returns the GUID of the first matching row, or
    ''' Nothing when no row matches or a MySqlException occurs.
    ''' </summary>
    Private Function GetGuid(ByVal sUserName As String) As String

        Dim sErrorText As String = My.Forms.frmMain.sProgramName
        Dim sqlCon As New MySqlConnection
        mG.ReadConnectionSettings()
        sqlCon.ConnectionString = mG.sConnectionString

        Try
            sqlCon.Open()
            Dim command As MySql.Data.MySqlClient.MySqlCommand
            Dim reader As MySqlDataReader
            Dim sql As String = "SELECT GUID FROM benutzer WHERE UserName = @UserName"

            ' lesen
            command = New MySql.Data.MySqlClient.MySqlCommand
            command.Connection = sqlCon
            command.CommandText = sql
            command.Parameters.AddWithValue("@UserName", sUserName)
            reader = command.ExecuteReader()
            While reader.Read()
                ' Returning inside the loop ends the method at the first row; the Finally block
                ' still closes the connection.
                Return reader("GUID").ToString()
            End While

            reader.Close()
            sqlCon.Close()
            Return Nothing

        Catch ex As MySql.Data.MySqlClient.MySqlException

            MsgBox(sErrorText & " DB Fehler! " & ex.Message,
                   MsgBoxStyle.Exclamation,
                   Nothing)
            sqlCon.Close()
            Return Nothing
        Finally
            ' Finally runs after each Return above, and closing an already closed connection does
            ' nothing.
            sqlCon.Close()
        End Try

    End Function

    ''' <summary>
    ''' Filters on the client: all webseiten rows are read, and a name is added only when its GUID,
    ''' converted with CInt, equals mG.iUserID; for iUserID 5, rows (5,"a") and (7,"b") add only
    ''' "a".
    ''' </summary>
    Private Sub LoadWebsiteNames()

        Dim sErrorText As String = My.Forms.frmMain.sProgramName
        Dim sqlCon As New MySqlConnection
        mG.ReadConnectionSettings()
        sqlCon.ConnectionString = mG.sConnectionString

        Try
            sqlCon.Open()
            Dim command As MySql.Data.MySqlClient.MySqlCommand
            Dim reader As MySqlDataReader
            Dim sql As String = "SELECT GUID, Webseite FROM webseiten"
            mG.sStatus = "Waehle aus einer Liste aus,wird die derzeit markierte Zeile aktualisiert"

            ' lesen
            command = New MySql.Data.MySqlClient.MySqlCommand
            command.Connection = sqlCon
            command.CommandText = sql
            reader = command.ExecuteReader()
            While reader.Read()
                ' A GUID that is not numeric makes CInt throw. The System.Exception handler then
                ' shows it as a DB error, and names added before it stay in the list.
                If CInt(reader("GUID").ToString()) = mG.iUserID Then
                    Me.cbNeuWebseitenName.Items.Add(reader("Webseite").ToString())
                End If
            End While

            reader.Close()
            sqlCon.Close()

        Catch ex As System.Exception

            MsgBox(sErrorText & " DB Fehler! " & ex.Message,
                   MsgBoxStyle.Exclamation,
                   Nothing)
            sqlCon.Close()

        End Try

    End Sub

    Private Sub cmdSpeichern_Click(ByVal sender As Object,
                                   ByVal e As System.EventArgs) Handles cmdSpeichern.Click

        ' CheckWebsite asks before it stores a name that it does not find; a found website is
        ' given to the selected user when the answer is yes.
        If Me.CheckWebsite(Me.cbNeuWebseitenName.Text) Then

            ' Reached only when CheckWebsite returned True, that is, when the name already appears
            ' in seiten or webseiten.
            Dim result As MsgBoxResult = MsgBox("Für diesen Auswahl ist bereits eine Website angelegt, möchten Sie diese überschreiben?",
                                                MsgBoxStyle.YesNo Or MsgBoxStyle.Exclamation,
                                                Nothing)
            If result = MsgBoxResult.Yes Then
                Try
                    ' This uses mG.sConnectionString as left by the ReadConnectionSettings call
                    ' that CheckWebsite made just before.
                    Using sqlCon As New MySqlConnection(mG.sConnectionString),
                          command As New MySqlCommand("UPDATE webseiten SET GUID = @GUID WHERE Webseite = @Webseite", sqlCon)
                        command.Parameters.AddWithValue("@GUID", Me.tbNeuWebseiteGuiid.Text)
                        ' The UPDATE changes every webseiten row with this name; a name found only
                        ' in seiten matches no row, so nothing changes.
                        command.Parameters.AddWithValue("@Webseite", Me.cbNeuWebseitenName.Text)
                        sqlCon.Open()
                        command.ExecuteNonQuery()
                    End Using
                Catch ex As System.Exception
                    MsgBox(My.Forms.frmMain.sProgramName & " DB Fehler! " & ex.Message, MsgBoxStyle.Exclamation, Nothing)
                End Try
            End If

        End If

    End Sub

    ''' <summary>
    ''' Returns True only when sWebseite exactly equals a seiten.SeitenName or webseiten.Webseite
    ''' value; otherwise it may insert the name and returns False.
    ''' </summary>
    Private Function CheckWebsite(ByVal sWebseite As String) As Boolean

        Dim sErrorText As String = My.Forms.frmMain.sProgramName
        Dim sqlCon As New MySqlConnection
        mG.ReadConnectionSettings()
        sqlCon.ConnectionString = mG.sConnectionString

        Try
            sqlCon.Open()
            Dim lb As ListBox
            Dim command1, command2 As MySql.Data.MySqlClient.MySqlCommand
            Dim reader1, reader2 As MySqlDataReader
            Dim sql1 As String = "SELECT SeitenName FROM seiten"
            Dim sql2 As String = "SELECT Webseite FROM webseiten"
            Dim sql3 As String
            Dim command3 As MySql.Data.MySqlClient.MySqlCommand
            Dim reader3 As MySqlDataReader

            sql3 = "INSERT INTO webseiten (GUID, Webseite) VALUES (@GUID, @Webseite)"
            mG.sStatus = "Waehle aus einer Liste aus,wird die derzeit markierte Zeile aktualisiert.."

            ' lesen
            command1 = New MySql.Data.MySqlClient.MySqlCommand
            command1.Connection = sqlCon
            command1.CommandText = sql1
            reader1 = command1.ExecuteReader()
            ' The ListBox serves only as a list of both tables' names and is never shown.
            lb = New ListBox
            While reader1.Read()
                lb.Items.Add(reader1("SeitenName").ToString())
            End While

            reader1.Close()

            ' lesen
            command2 = New MySql.Data.MySqlClient.MySqlCommand
            command2.Connection = sqlCon
            command2.CommandText = sql2
            reader2 = command2.ExecuteReader()
            While reader2.Read()
                lb.Items.Add(reader2("Webseite").ToString())
            End While

            ' Contains compares with string equality, which is case-sensitive: if seiten holds
            ' "Start", checking "start" is not found and leads to the insert question.
            If lb.Items.Contains(sWebseite) Then
                ' Daten sind bereits vorhanden.
                reader2.Close()
                Return True
            End If

            Try
                reader2.Close()
                ' Declining returns False with nothing written, and the outer Finally closes the
                ' connection.
                If MsgBox("Wollen Sie neue Website anlegen?", MsgBoxStyle.YesNo Or MsgBoxStyle.Exclamation, Nothing) <> MsgBoxResult.Yes Then
                    Return False
                End If
                command3 = New MySql.Data.MySqlClient.MySqlCommand
                command3.Connection = sqlCon
                command3.CommandText = sql3
                command3.Parameters.AddWithValue("@GUID", Me.tbNeuWebseiteGuiid.Text)
                command3.Parameters.AddWithValue("@Webseite", Me.cbNeuWebseitenName.Text)
                ' The INSERT is run through ExecuteReader; it returns no rows, so the loop below
                ' ends at once.
                reader3 = command3.ExecuteReader()
                While reader3.Read()
                End While

                reader3.Close()
                Return False
            Catch ex As System.Exception
                ' could not store the website
                MsgBox(sErrorText & " DB Fehler! " & ex.Message,
                       MsgBoxStyle.Exclamation,
                       Nothing)
            End Try

            ' Only a failed insert gets here, since the found, declined and stored paths all
            ' return earlier.
            sqlCon.Close()
        Catch ex As System.Exception
            ' could not load the database
            MsgBox("Die Datenbank konnte nicht geladen werden.",
                   MsgBoxStyle.Critical,
                   Nothing)

        Finally
            ' Closes the connection after every return path as well as after either handler.
            sqlCon.Close()
        End Try
        ' False is returned after a stored, a declined and a failed insert; a failure shows its message.
        Return False
    End Function


End Class


End Namespace
