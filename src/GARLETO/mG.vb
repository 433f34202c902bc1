Imports MySql.Data.MySqlClient

Namespace GARLETO
''' <summary>
''' The signed-in user of the website database, its connection and the window's status text.
''' </summary>
Module mG

    Public iUserID As Integer
    Public iUserGroup As Integer
    Public sUserName As String = ""
    Public sConnectionString As String = ""
    Public sStatus As String = ""

    Public Sub ReadConnectionSettings()
        sConnectionString = My.Settings.WebseitenDatenbank
    End Sub

    ''' <summary>
    ''' Sets the signed-in user from its row in benutzer; without a row, or without the database, only its name.
    ''' </summary>
    Public Sub Anmelden(ByVal sName As String)
        ReadConnectionSettings()
        sUserName = sName
        iUserID = 0
        iUserGroup = 0
        Try
            Using sqlCon As New MySqlConnection(sConnectionString)
                sqlCon.Open()
                Dim command As New MySqlCommand("SELECT GUID, Gruppe FROM benutzer WHERE UserName = @UserName", sqlCon)
                command.Parameters.AddWithValue("@UserName", sName)
                Using reader As MySqlDataReader = command.ExecuteReader()
                    If reader.Read() Then
                        iUserID = CInt(reader("GUID"))
                        iUserGroup = CInt(reader("Gruppe"))
                    End If
                End Using
            End Using
        Catch ex As MySqlException
        End Try
    End Sub

    ''' <summary>
    ''' The UserName of that GUID, over a connection of its own.
    ''' </summary>
    Public Function GetUserName(ByVal sGuid As String) As String
        ReadConnectionSettings()
        Using sqlCon As New MySqlConnection(sConnectionString)
            sqlCon.Open()
            Dim command As New MySqlCommand("SELECT UserName FROM benutzer WHERE GUID = @GUID", sqlCon)
            command.Parameters.AddWithValue("@GUID", sGuid)
            Return CStr(command.ExecuteScalar())
        End Using
    End Function

End Module
End Namespace
