Imports Renci.SshNet

Namespace a
''' <summary>
''' The SSH connection of the login: server settings, credentials, and the shell opened at sign-in.
''' </summary>
Module Verbindung

    Public SshServer As String = ""
    ''' <summary>
    ''' Both ServerErreichbar and Anmelden read this port; the reachability probe takes only the
    ''' server as a parameter.
    ''' </summary>
    Public SshPort As Integer
    Public SshOptionen As String = "" 'Terminaltyp der Shell
    Public Benutzer As String = ""
    Public Passwort As String = ""
    Public SshShell As ShellStream
    Private Client As SshClient

    Public Function ServerErreichbar(ByVal Server As String) As Boolean
        Using Tcp As New System.Net.Sockets.TcpClient()
            Try
                ' Wait(3000) gives False after three seconds without a connection; a refused or
                ' failed connect throws from Wait and lands in Catch, so a failure yields False.
                Return Tcp.ConnectAsync(Server, SshPort).Wait(3000) AndAlso Tcp.Connected
            Catch ex As Exception
                Return False
            End Try
        End Using
    End Function

    Public Function Anmelden() As Boolean
        Client = New SshClient(SshServer, SshPort, Benutzer, Passwort)
        Try
            Client.Connect()
            ' SSH.NET's CreateShellStream takes the terminal type, 80 columns, 24 rows, 800×600
            ' pixels and a 1024-byte buffer.
            SshShell = Client.CreateShellStream(SshOptionen, 80, 24, 800, 600, 1024)
            Return True
        Catch ex As Exception
            Client.Dispose()
            Return False
        End Try
    End Function

End Module
End Namespace
