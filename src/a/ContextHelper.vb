Imports MySql.Data.MySqlClient

Namespace a
''' <summary>
''' What the customer dialogs share: the signed-in user, the data from DienstdatenFenster, the data
''' folder and the connection data that a customer's key carries.
''' </summary>
Module ContextHelper

    Public userId As Integer = My.Settings.GuiId
    Public externeEmail As String = My.Settings.Email
    Public skriptpfad As String = My.Settings.Skriptpfad
    Public neuesPasswort As String = ""

    ''' <summary>The name of the user that the login form holds.</summary>
    Public Property benutzerName As String
        Get
            Return Trim(My.Forms.frmLogin.tbUserName.Text)
        End Get
        Set(ByVal value As String)
            My.Forms.frmLogin.tbUserName.Text = value
        End Set
    End Property

    Public ReadOnly Property datenordner As String
        Get
            Return IO.Path.GetFullPath(My.Settings.Datenordner)
        End Get
    End Property

    Public ReadOnly Property sshServer As String
        Get
            Return Verbindung.SshServer
        End Get
    End Property

    Public ReadOnly Property sshPort As Integer
        Get
            Return Verbindung.SshPort
        End Get
    End Property

    Public ReadOnly Property datenbankPort As String
        Get
            Return CStr(New MySqlConnectionStringBuilder(Kundendatenbank.Verbindungstext).Port)
        End Get
    End Property

    Public ReadOnly Property sshOptionen As String
        Get
            Return Verbindung.SshOptionen
        End Get
    End Property

End Module
End Namespace
