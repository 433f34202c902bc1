Imports MySql.Data.MySqlClient

Namespace a
''' <summary>
''' The customer database: its connection string, the password checks and changes, the protocol.
''' </summary>
Module Kundendatenbank

    Public Verbindungstext As String = My.Settings.Datenbank
    Public GuiIds As New ListBox 'GUI-IDs in Benutzung

    Public Sub VerbindungLaden()
        Verbindungstext = My.Settings.Datenbank
    End Sub

    ''' <summary>Runs Sql with the values as @p0, @p1, ...; gives the first value of its result.</summary>
    Friend Function Abfrage(ByVal Sql As String, ByVal ParamArray Werte() As Object) As Object
        Using Verbindung As New MySqlConnection(Verbindungstext)
            Verbindung.Open()
            Using Befehl As New MySqlCommand(Sql, Verbindung)
                For i As Integer = 0 To Werte.Length - 1
                    Befehl.Parameters.AddWithValue("@p" & i, Werte(i))
                Next
                Return Befehl.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>True when password is the password of the user userNr, whose hash benutzer keeps.</summary>
    Public Function PasswortPruefen(ByVal password As String, ByVal userNr As Integer) As Boolean
        Return CInt(Abfrage("SELECT COUNT(*) FROM benutzer WHERE gui_id = @p0 AND passwort = @p1", userNr, PasswortHash.Berechnen(password))) = 1
    End Function

    ''' <summary>Stores the new password's hash and writes the gui_id and the hash to the file at path.</summary>
    Public Function PasswortSpeichern(ByVal newPassword As String, ByVal userNr As Integer, ByVal path As String) As Boolean
        Try
            Dim Hash As String = PasswortHash.Berechnen(newPassword)
            Abfrage("UPDATE benutzer SET passwort = @p0 WHERE gui_id = @p1", Hash, userNr)
            Abfrage("UPDATE schluessel SET passwort = @p0 WHERE gui_id = @p1", Hash, userNr)
            System.IO.File.WriteAllText(path, userNr & " " & Hash & vbLf)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>One row in the protocol: the GUI-ID, the signed-in user, the text.</summary>
    Public Sub Protokollieren(ByVal text As String, ByVal guiId As Integer)
        Abfrage("INSERT INTO protokoll (gui_id, wer, was) VALUES (@p0, @p1, @p2)", guiId, Verbindung.Benutzer, text)
    End Sub

End Module
End Namespace
