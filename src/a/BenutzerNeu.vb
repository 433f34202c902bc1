Imports MySql.Data.MySqlClient
Imports System.Threading
Imports System.IO
Imports System.Text
Imports Ionic.Zip
Namespace a
Public NotInheritable Class BenutzerNeu

    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This stays True until setGuiId receives an ID from the background lookup. Until then
    ''' setLaNBen keeps OK disabled, so no user can be saved without an ID.
    ''' </summary>
    Private bGuiIdFehlt As Boolean = True

    ''' <summary>
    ''' The load handler starts this thread to run guiIdErmitteln, so the database read does not
    ''' block the window.
    ''' </summary>
    Public threadAnlNBen As Thread

    Private tNeueDaten As String = ""

    ''' <summary>
    ''' The trimmed login name, captured when OK is clicked. It names the key folder and appears in
    ''' the log texts. The benutzer row itself stores the text box value as typed.
    ''' </summary>
    Private tBenutzer As String

    Public Sub New()

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.

    End Sub


    ''' <summary>
    ''' Creation runs only after pruefeFunktionen finds a count for every function set to Ja. After
    ''' an attempt the form closes whether creation succeeded or not. Only a success adds a row to
    ''' the main window's customer list.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        tBenutzer = Trim(tbNeuBenUser.Text)
        Dim bFehlt As Boolean = pruefeFunktionen()
        Dim bRC As Boolean
        Dim lvItem As ListViewItem

        ' pruefeFunktionen returns True when something is missing, and then the form stays open so
        ' the red box can be corrected.
        If bFehlt = True Then
            MsgBox("Bitte für jede gewählte Funktion eine Anzahl größer 0 eingeben.", MsgBoxStyle.Exclamation)
        Else
            ' The ID goes into Kundendatenbank.GuiIds before creation runs, so it is listed even
            ' when creation fails.
            Kundendatenbank.GuiIds.Items.Add(tbNeuBenGuiId.Text)

            bRC = neuenISPConfUserAnlegen()

            If bRC = True Then
                ' Column order: ID, login, real name, external email, then the seven Ja/Nein
                ' choices (mail domain, mail account, DNS, MySQL, web, subdomain, FTP), then "Ja"
                ' as the last column.
                lvItem = My.Forms.frmMain.lvKunde.Items.Add(tbNeuBenGuiId.Text)
                lvItem.SubItems.Add(tBenutzer)
                lvItem.SubItems.Add(tbNeuBenName.Text)
                lvItem.SubItems.Add(tbNeuBenExterEmail.Text)
                lvItem.SubItems.Add(CStr(cbNeuBenMaiDom.SelectedItem))
                lvItem.SubItems.Add(CStr(cbNeuBenMaiKon.SelectedItem))
                lvItem.SubItems.Add(CStr(cbNeuBenDns.SelectedItem))
                lvItem.SubItems.Add(CStr(cbNeuBenMySql.SelectedItem))
                lvItem.SubItems.Add(CStr(cbNeuBenWeb.SelectedItem))
                lvItem.SubItems.Add(CStr(cbNeuBenSubDom.SelectedItem))
                lvItem.SubItems.Add(CStr(cbNeuBenFtp.SelectedItem))
                lvItem.SubItems.Add("Ja")
                lvItem = Nothing
                Kundendatenbank.Protokollieren(tBenutzer & ": Anlage des neuen Benutzers ist OK.", ContextHelper.userId)
            Else
                Kundendatenbank.Protokollieren(tBenutzer & ": Anlage des neuen Benutzers ist NICHT OK.", ContextHelper.userId)
                MsgBox(tBenutzer & ": Anlage des neuen Benutzers ist NICHT OK.", MsgBoxStyle.Critical)
            End If

            ' The form is shown modeless, so setting DialogResult alone would not close it; Close
            ' follows.
            Me.DialogResult = DialogResult.OK
            Me.Close()
        End If

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' A mail account depends on a mail domain. Choosing Nein zeroes both counts, forces the
    ''' account combo to Nein and locks it. Each of these assignments raises that control's own
    ''' change handler.
    ''' </summary>
    Private Sub cbNeuBenMaiDom_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbNeuBenMaiDom.SelectedIndexChanged

        If CStr(cbNeuBenMaiDom.SelectedItem) = "Ja" Then
            tbNeuBenMaiDom.Enabled = True
            cbNeuBenMaiKon.Enabled = True
        Else
            tbNeuBenMaiDom.Enabled = False
            tbNeuBenMaiDom.Text = "0"
            cbNeuBenMaiKon.SelectedItem = "Nein"
            cbNeuBenMaiKon.Enabled = False
            tbNeuBenMaiKon.Text = "0"
            tbNeuBenMaiKon.Enabled = False
        End If

        setLaNBen()
    End Sub

    ''' <summary>
    ''' Setting every combo to Nein on load runs each SelectedIndexChanged handler. Those handlers
    ''' zero the counts and disable the dependent controls, and the web handler also locks
    ''' subdomain, FTP, DNS and MySQL.
    ''' </summary>
    Private Sub BenutzerNeu_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The key folders for each user are created below this directory by schluesselSpeichern.
        If Directory.Exists(ContextHelper.datenordner & "\Schluessel") = False Then
            Directory.CreateDirectory(ContextHelper.datenordner & "\Schluessel")
        End If

        cbNeuBenMaiDom.SelectedItem = "Nein"
        cbNeuBenMaiKon.SelectedItem = "Nein"
        cbNeuBenWeb.SelectedItem = "Nein"
        cbNeuBenSubDom.SelectedItem = "Nein"
        cbNeuBenDns.SelectedItem = "Nein"
        cbNeuBenFtp.SelectedItem = "Nein"
        cbNeuBenMySql.SelectedItem = "Nein"

        tbNeuBenGuiId.Text = ""

        ' The ID lookup runs off the UI thread. Its result comes back through BeginInvoke to
        ' setGuiId.
        threadAnlNBen = New Thread(New ThreadStart(AddressOf guiIdErmitteln))
        threadAnlNBen.Start()
    End Sub

    Private Sub cbNeuBenDns_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbNeuBenDns.SelectedIndexChanged
        If CStr(cbNeuBenDns.SelectedItem) = "Ja" Then
            tbNeuBenDns.Enabled = True
        Else
            tbNeuBenDns.Enabled = False
            tbNeuBenDns.Text = "0"
        End If
        setLaNBen()
    End Sub

    Private Sub cbNeuBenFtp_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbNeuBenFtp.SelectedIndexChanged
        If CStr(cbNeuBenFtp.SelectedItem) = "Ja" Then
            tbNeuBenFtp.Enabled = True
        Else
            tbNeuBenFtp.Enabled = False
            tbNeuBenFtp.Text = "0"
        End If
        setLaNBen()
    End Sub

    Private Sub cbNeuBenMaiKon_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbNeuBenMaiKon.SelectedIndexChanged
        If CStr(cbNeuBenMaiKon.SelectedItem) = "Ja" Then
            tbNeuBenMaiKon.Enabled = True
        Else
            tbNeuBenMaiKon.Enabled = False
            tbNeuBenMaiKon.Text = "0"
        End If
        setLaNBen()
    End Sub

    Private Sub cbNeuBenMySql_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbNeuBenMySql.SelectedIndexChanged
        If CStr(cbNeuBenMySql.SelectedItem) = "Ja" Then
            tbNeuBenMySql.Enabled = True
        Else
            tbNeuBenMySql.Enabled = False
            tbNeuBenMySql.Text = "0"
        End If
        setLaNBen()
    End Sub

    Private Sub cbNeuBenSubDom_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbNeuBenSubDom.SelectedIndexChanged
        If CStr(cbNeuBenSubDom.SelectedItem) = "Ja" Then
            tbNeuBenSubDom.Enabled = True
        Else
            tbNeuBenSubDom.Enabled = False
            tbNeuBenSubDom.Text = "0"
        End If
        setLaNBen()
    End Sub

    ''' <summary>
    ''' Subdomain, FTP, DNS and MySQL depend on web hosting. Nein forces all four to Nein with a
    ''' count of "0" and disables them; Ja only re-enables them.
    ''' </summary>
    Private Sub cbNeuBenWeb_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbNeuBenWeb.SelectedIndexChanged
        If CStr(cbNeuBenWeb.SelectedItem) = "Ja" Then
            tbNeuBenWeb.Enabled = True
            cbNeuBenSubDom.Enabled = True
            cbNeuBenFtp.Enabled = True
            cbNeuBenDns.Enabled = True
            cbNeuBenMySql.Enabled = True
        Else
            tbNeuBenWeb.Enabled = False
            tbNeuBenWeb.Text = "0"
            cbNeuBenSubDom.SelectedItem = "Nein"
            cbNeuBenSubDom.Enabled = False
            tbNeuBenSubDom.Text = "0"
            tbNeuBenSubDom.Enabled = False
            cbNeuBenFtp.SelectedItem = "Nein"
            cbNeuBenFtp.Enabled = False
            tbNeuBenFtp.Text = "0"
            tbNeuBenFtp.Enabled = False
            cbNeuBenDns.SelectedItem = "Nein"
            cbNeuBenDns.Enabled = False
            tbNeuBenDns.Text = "0"
            tbNeuBenDns.Enabled = False
            cbNeuBenMySql.SelectedItem = "Nein"
            cbNeuBenMySql.Enabled = False
            tbNeuBenMySql.Text = "0"
            tbNeuBenMySql.Enabled = False
        End If
        setLaNBen()
    End Sub

    ''' <summary>
    ''' Runs on the worker thread started at load. It collects every existing gui_id and draws
    ''' random IDs until one is free. Any exception is swallowed, which leaves bGuiIdFehlt True and
    ''' the OK button disabled.
    ''' </summary>
    Private Sub guiIdErmitteln()
        '-----------------------------------------
        ' Initialisierung der MySql-Datab
        '-----------------------------------------
        Dim connection As MySqlConnection
        connection = New MySqlConnection()
        Kundendatenbank.VerbindungLaden()
        connection.ConnectionString = Kundendatenbank.Verbindungstext

        Dim lbIds As ListBox
        Dim rnd As Random
        Dim iId As Integer
        Dim command As MySqlCommand
        Dim reader As MySqlDataReader
        Dim bGefunden As Boolean
        Dim strSelect As String

        Try
            connection.Open()

            strSelect = "SELECT gui_id FROM benutzer"

            command = New MySqlCommand()
            command.Connection = connection
            command.CommandText = strSelect

            reader = command.ExecuteReader()

            lbIds = New ListBox()

            Do While reader.Read()
                ' IDs are stored as strings because ListBox.Items.Contains compares objects; an
                ' Integer never equals a String item, so the later check also converts the
                ' candidate with CStr.
                lbIds.Items.Add(CStr(reader("gui_id")))
            Loop

            rnd = New Random()
            ' Random.Next excludes the upper bound, so candidates run from 10000 to 59999.
            iId = rnd.Next(10000, 60000)

            bGefunden = False
            Do
                ' Example: if "12345" is already in benutzer and is drawn, a new number is drawn.
                ' The loop ends at the first number not in the list.
                If lbIds.Items.Contains(CStr(iId)) Then
                    iId = rnd.Next(10000, 60000)
                Else
                    bGefunden = True
                    ' Controls may only be changed on the UI thread, so the ID is posted there.
                    ' The object array supplies the Int32 argument GuiIdSetzen expects.
                    Me.BeginInvoke(New Delegaten.GuiIdSetzen(AddressOf Me.setGuiId), New Object() {iId})
                End If
            Loop Until bGefunden = True

            reader.Close()
            connection.Close()

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Runs on the UI thread through the GuiIdSetzen delegate. Once this has run, the ID no longer
    ''' blocks the OK button.
    ''' </summary>
    Public Sub setGuiId(ByVal iId As Integer)

        tbNeuBenGuiId.Text = CStr(iId)
        bGuiIdFehlt = False
        setLaNBen()

    End Sub

    ''' <summary>
    ''' OK is enabled only when name, password, external email and login are non-empty, an ID has
    ''' arrived, and at least one function count differs from "0". Every relevant TextChanged and
    ''' SelectedIndexChanged handler calls this, so the button state tracks each edit.
    ''' </summary>
    Private Sub setLaNBen()
        Dim bFunktion As Boolean = istFunktionGewaehlt()

        If tbNeuBenName.Text = "" Or tbNeuBenPw.Text = "" Or bGuiIdFehlt = True Or tbNeuBenExterEmail.Text = "" Or tbNeuBenUser.Text = "" Or bFunktion = False Then
            OK_Button.Enabled = False
        Else
            OK_Button.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Compares raw text with "0". An empty box or "00" therefore counts as a chosen function,
    ''' because only the exact text "0" means none.
    ''' </summary>
    Private Function istFunktionGewaehlt() As Boolean
        If tbNeuBenDns.Text <> "0" Then
            Return True
        ElseIf tbNeuBenFtp.Text <> "0" Then
            Return True
        ElseIf tbNeuBenMaiDom.Text <> "0" Then
            Return True
        ElseIf tbNeuBenMaiKon.Text <> "0" Then
            Return True
        ElseIf tbNeuBenMySql.Text <> "0" Then
            Return True
        ElseIf tbNeuBenSubDom.Text <> "0" Then
            Return True
        ElseIf tbNeuBenWeb.Text <> "0" Then
            Return True
        Else
            Return False
        End If
    End Function

    Private Sub tbNeuBenMaiDom_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbNeuBenMaiDom.TextChanged
        setLaNBen()
    End Sub

    Private Sub tbNeuBenMaiKon_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbNeuBenMaiKon.TextChanged
        setLaNBen()
    End Sub

    Private Sub tbNeuBenWeb_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbNeuBenWeb.TextChanged
        setLaNBen()
    End Sub

    Private Sub tbNeuBenSubDom_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbNeuBenSubDom.TextChanged
        setLaNBen()
    End Sub

    Private Sub tbNeuBenFtp_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbNeuBenFtp.TextChanged
        setLaNBen()
    End Sub

    Private Sub tbNeuBenDns_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbNeuBenDns.TextChanged
        setLaNBen()
    End Sub

    Private Sub tbNeuBenMySql_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbNeuBenMySql.TextChanged
        setLaNBen()
    End Sub

    Private Sub tbNeuBenName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbNeuBenName.TextChanged
        setLaNBen()
    End Sub

    Private Sub tbNeuBenUser_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbNeuBenUser.TextChanged
        setLaNBen()
    End Sub

    Private Sub tbNeuBenPw_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbNeuBenPw.TextChanged
        setLaNBen()
    End Sub

    Private Sub tbNeuBenExterEmail_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbNeuBenExterEmail.TextChanged
        setLaNBen()
    End Sub

    ''' <summary>
    ''' Checks the functions in this order: mail domain, mail account, web, subdomain, DNS, FTP,
    ''' MySQL. It returns True at the first one set to Ja whose count is "0" and colours that box
    ''' red. Boxes already checked and passing turn white; later ones are not examined. Example: web
    ''' Ja with "0" gives a red web box and True.
    ''' </summary>
    Private Function pruefeFunktionen() As Boolean

        If CStr(cbNeuBenMaiDom.SelectedItem) = "Ja" Then
            If tbNeuBenMaiDom.Text = "0" Then
                tbNeuBenMaiDom.BackColor = Color.Red
                Return True
            End If
            tbNeuBenMaiDom.BackColor = Color.White
        End If

        If CStr(cbNeuBenMaiKon.SelectedItem) = "Ja" Then
            If tbNeuBenMaiKon.Text = "0" Then
                tbNeuBenMaiKon.BackColor = Color.Red
                Return True
            End If
            tbNeuBenMaiKon.BackColor = Color.White
        End If

        If CStr(cbNeuBenWeb.SelectedItem) = "Ja" Then
            If tbNeuBenWeb.Text = "0" Then
                tbNeuBenWeb.BackColor = Color.Red
                Return True
            End If
            tbNeuBenWeb.BackColor = Color.White
        End If

        If CStr(cbNeuBenSubDom.SelectedItem) = "Ja" Then
            If tbNeuBenSubDom.Text = "0" Then
                tbNeuBenSubDom.BackColor = Color.Red
                Return True
            End If
            tbNeuBenSubDom.BackColor = Color.White
        End If

        If CStr(cbNeuBenDns.SelectedItem) = "Ja" Then
            If tbNeuBenDns.Text = "0" Then
                tbNeuBenDns.BackColor = Color.Red
                Return True
            End If
            tbNeuBenDns.BackColor = Color.White
        End If

        If CStr(cbNeuBenFtp.SelectedItem) = "Ja" Then
            If tbNeuBenFtp.Text = "0" Then
                tbNeuBenFtp.BackColor = Color.Red
                Return True
            End If
            tbNeuBenFtp.BackColor = Color.White
        End If

        If CStr(cbNeuBenMySql.SelectedItem) = "Ja" Then
            If tbNeuBenMySql.Text = "0" Then
                tbNeuBenMySql.BackColor = Color.Red
                Return True
            End If
            tbNeuBenMySql.BackColor = Color.White
        End If

        Return False
    End Function

    ''' <summary>
    ''' Steps: build the flags, write the key zip, read it back, hash the password, then run three
    ''' statements in one transaction. The statements insert the user row, set its limits and store
    ''' the key. Nothing is committed unless all three succeed. The zip written to disk is not
    ''' removed if a later step fails.
    ''' </summary>
    Private Function neuenISPConfUserAnlegen() As Boolean
        '-----------------------------------------
        ' Initialisierung von diversen Objekten und Variablen
        '-----------------------------------------
        Dim connection As MySqlConnection
        Dim iDns As Integer
        connection = New MySqlConnection()
        Kundendatenbank.VerbindungLaden()
        connection.ConnectionString = Kundendatenbank.Verbindungstext

        Dim iFtp As Integer
        ' Each Ja/Nein choice becomes 1 or 0 for the user row. The counts from the text boxes go
        ' into the limit columns further down.
        Dim iMaiDom As Integer = setJaNeinFlag(CStr(cbNeuBenMaiDom.SelectedItem))
        Dim iMaiKon As Integer = setJaNeinFlag(CStr(cbNeuBenMaiKon.SelectedItem))
        iDns = setJaNeinFlag(CStr(cbNeuBenDns.SelectedItem))
        Dim iMySql As Integer = setJaNeinFlag(CStr(cbNeuBenMySql.SelectedItem))
        Dim iSubDom As Integer
        Dim iDNListe As Integer
        Dim iWeb As Integer = setJaNeinFlag(CStr(cbNeuBenWeb.SelectedItem))
        iSubDom = setJaNeinFlag(CStr(cbNeuBenSubDom.SelectedItem))
        iFtp = setJaNeinFlag(CStr(cbNeuBenFtp.SelectedItem))
        iDNListe = setDNListeFlag()

        Dim bSchluessel() As Byte
        Dim iKundenInfo As Integer
        Dim pSchluessel As MySqlParameter
        Dim tZipDatei As String
        Dim tPwHash As String
        Dim bSchluesselOK As Boolean
        Dim tLeer As String
        Dim command1 As MySqlCommand
        Dim command2 As MySqlCommand
        Dim command3 As MySqlCommand
        Dim reader1 As MySqlDataReader
        Dim reader2 As MySqlDataReader
        Dim reader3 As MySqlDataReader
        Dim strQuery As String
        Dim strQuery2 As String
        Dim strQuery3 As String

        Try
            ' schluesselErzeugen writes the zip as a side effect. The zip is read before
            ' bSchluesselOK is checked, so when no zip exists the Catch shows the file exception's
            ' message.
            bSchluesselOK = schluesselErzeugen()

            tZipDatei = ContextHelper.datenordner & "\Schluessel\" & tBenutzer & "\" & tbNeuBenGuiId.Text & ".zip"
            bSchluessel = File.ReadAllBytes(tZipDatei)

            ' The same hash is stored in both benutzer and schluessel.
            tPwHash = PasswortHash.Berechnen(tbNeuBenPw.Text)

            iKundenInfo = setKundenInfoFlag()

            ' Declared as Blob so the zip bytes are sent as binary. Its value is set just before
            ' the third command.
            pSchluessel = New MySqlParameter("?schluessel", MySqlDbType.Blob)

            If bSchluesselOK Then
                tLeer = ""
                connection.Open()
                Dim transaction As MySqlTransaction = connection.BeginTransaction()

                '-----------------------------------------
                ' Datenbankabfragen
                '-----------------------------------------
                strQuery = "INSERT INTO benutzer (gui_id, benutzer, passwort, name, dn_liste, email, mail_domain, mail_konto, dns, mysql, web, sub_domain, ftp, kunden_info) " & _
                           "VALUES (?gui_id, ?benutzer, ?passwort, ?name, ?dn_liste, ?email, ?mail_domain, ?mail_konto, ?dns, ?mysql, ?web, ?sub_domain, ?ftp, ?kunden_info)"

                ' limit_aliasdomain is bound to the ?limit_subdomain parameter, so it receives the
                ' subdomain count.
                strQuery2 = "UPDATE benutzer SET limit_ftp = ?limit_ftp, limit_mailkonto = ?limit_mailkonto, limit_web = ?limit_web, " & _
                            "limit_subdomain = ?limit_subdomain, limit_aliasdomain = ?limit_subdomain, limit_mysql = ?limit_mysql, limit_dns = ?limit_dns " & _
                            "WHERE gui_id = ?gui_id"

                strQuery3 = "INSERT INTO schluessel (gui_id, passwort, schluessel) VALUES (?gui_id, ?passwort, ?schluessel)"

                command1 = New MySqlCommand()
                command1.Connection = connection
                command1.CommandText = strQuery
                command1.Parameters.AddWithValue("?gui_id", tbNeuBenGuiId.Text)
                command1.Parameters.AddWithValue("?benutzer", tbNeuBenUser.Text)
                command1.Parameters.AddWithValue("?passwort", tPwHash)
                command1.Parameters.AddWithValue("?name", tbNeuBenName.Text)
                command1.Parameters.AddWithValue("?dn_liste", CStr(iDNListe))
                command1.Parameters.AddWithValue("?email", tbNeuBenExterEmail.Text)
                command1.Parameters.AddWithValue("?mail_domain", CStr(iMaiDom))
                command1.Parameters.AddWithValue("?mail_konto", CStr(iMaiKon))
                command1.Parameters.AddWithValue("?dns", CStr(iDns))
                command1.Parameters.AddWithValue("?mysql", CStr(iMySql))
                command1.Parameters.AddWithValue("?web", CStr(iWeb))
                command1.Parameters.AddWithValue("?sub_domain", CStr(iSubDom))
                command1.Parameters.AddWithValue("?ftp", CStr(iFtp))
                command1.Parameters.AddWithValue("?kunden_info", iKundenInfo)
                ' ExecuteReader runs the INSERT and returns no rows. The reader is closed at once
                ' because a connection allows only one open reader before the next command.
                reader1 = command1.ExecuteReader()
                reader1.Close()

                ' The UPDATE finds the row just inserted by gui_id inside the same transaction. It
                ' passes the counts as text, exactly as they stand in the boxes.
                command2 = New MySqlCommand()
                command2.Connection = connection
                command2.CommandText = strQuery2
                command2.Parameters.AddWithValue("?limit_ftp", tbNeuBenFtp.Text)
                command2.Parameters.AddWithValue("?limit_mailkonto", tbNeuBenMaiKon.Text)
                command2.Parameters.AddWithValue("?limit_web", tbNeuBenWeb.Text)
                command2.Parameters.AddWithValue("?limit_subdomain", tbNeuBenSubDom.Text)
                command2.Parameters.AddWithValue("?limit_mysql", tbNeuBenMySql.Text)
                command2.Parameters.AddWithValue("?limit_dns", tbNeuBenDns.Text)
                command2.Parameters.AddWithValue("?gui_id", tbNeuBenGuiId.Text)
                reader2 = command2.ExecuteReader()
                reader2.Close()

                command3 = New MySqlCommand()
                pSchluessel.Value = bSchluessel
                command3.Connection = connection
                command3.CommandText = strQuery3
                command3.Parameters.AddWithValue("?gui_id", tbNeuBenGuiId.Text)
                command3.Parameters.AddWithValue("?passwort", tPwHash)
                command3.Parameters.Add(pSchluessel)
                reader3 = command3.ExecuteReader()
                reader3.Close()

                ' Commit only after all three statements ran. If an exception skips it, the
                ' Finally closes the connection with the transaction uncommitted.
                transaction.Commit()
                Return True
            Else
                MsgBox("Für " & tbNeuBenGuiId.Text & " wurde kein Schlüssel erzeugt.", MsgBoxStyle.Critical)
                Return False
            End If

        Catch myerror As Exception
            MsgBox(myerror.Message, MsgBoxStyle.Critical)
            Return False
        Finally
            ' Runs on every path, including both Returns inside the Try.
            connection.Close()
        End Try

    End Function

    ''' <summary>
    ''' Only the exact text "Ja" gives 1; "Nein", an empty string or any other value gives 0.
    ''' </summary>
    Private Function setJaNeinFlag(ByVal tWert As String) As Integer
        If tWert = "Ja" Then
            Return 1
        Else
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Shared, so it reaches the form through the default instance My.Forms.BenutzerNeu and not
    ''' through Me. That is the instance frmMain opens, which is where the login name and ID were
    ''' entered.
    ''' </summary>
    Public Shared Function schluesselSpeichern(ByVal tSchluessel As String) As Boolean
        Dim bZipOK As Boolean
        Dim fs As FileStream
        Dim info() As Byte
        Dim tPfad As String
        Dim tDatei As String

        Try
            ' Each login gets its own folder, and the files inside are named after the ID.
            ' Example: login "max" with ID 12345 gives Schluessel\max\12345.txt, then 12345.zip.
            tPfad = ContextHelper.datenordner & "\Schluessel\" & My.Forms.BenutzerNeu.tBenutzer
            tDatei = tPfad & "\" & My.Forms.BenutzerNeu.tbNeuBenGuiId.Text & ".txt"

            If Directory.Exists(tPfad) = False Then
                Directory.CreateDirectory(tPfad)
            End If

            ' File.Create overwrites an existing file. GetBytes emits no byte-order mark; the True
            ' flag only affects GetPreamble.
            fs = File.Create(tDatei)
            info = New UTF8Encoding(True).GetBytes(tSchluessel)
            fs.Write(info, 0, info.Length)
            fs.Close()

            ' The new user's password from the form is used as the zip password. Success here is
            ' the only way this method returns True.
            bZipOK = My.Forms.BenutzerNeu.zipErstellen(My.Forms.BenutzerNeu.tbNeuBenPw.Text, tPfad)

            If bZipOK Then
                Return True
            End If
            Return False

        Catch ex As Exception
            MsgBox("Fehler beim Speichern des Schlüssels.", MsgBoxStyle.Critical)
            Return False
        End Try
    End Function

    Public Function schluesselErzeugen() As Boolean
        Dim bRC As Boolean
        Dim tSchluessel As String

        ' The key text joins the SSH server, SSH port, database port and SSH options with single
        ' spaces and passes them to Kodierung.Kodieren together with the trimmed login.
        tSchluessel = Kodierung.Kodieren(ContextHelper.sshServer & " " & ContextHelper.sshPort & " " & ContextHelper.datenbankPort & " " & ContextHelper.sshOptionen, tBenutzer)

        bRC = schluesselSpeichern(tSchluessel)

        If bRC Then
            Return True
        Else
            MsgBox("Der Schlüssel für " & tbNeuBenGuiId.Text & " konnte nicht gespeichert werden.", MsgBoxStyle.Critical)
            Return False
        End If
    End Function

    Private Function zipErstellen(ByVal tPasswort As String, ByVal tPfad As String) As Boolean

        Try
            ' An empty password or a missing text file stops before any zip is written. Both
            ' messages are shown one after the other.
            If tPasswort = "" Or File.Exists(tPfad & "\" & tbNeuBenGuiId.Text & ".txt") = False Then
                MsgBox("Die Schlüsseldatei für " & tbNeuBenGuiId.Text & " wurde nicht gefunden.", MsgBoxStyle.Exclamation)
                MsgBox(tbNeuBenGuiId.Text & ": ZIP-Datei wurde nicht erstellt.", MsgBoxStyle.Exclamation)
                Return False
            End If

            Using zip As New ZipFile()
                ' WinZip AES-128 encryption with the user's password. The empty directory argument
                ' puts the text file at the root of the archive.
                zip.Encryption = EncryptionAlgorithm.WinZipAes128
                zip.Password = tPasswort
                zip.AddFile(tPfad & "\" & tbNeuBenGuiId.Text & ".txt", "")
                zip.Save(tPfad & "\" & tbNeuBenGuiId.Text & ".zip")
            End Using

            Thread.Sleep(500)

            ' The plain text key is deleted once the encrypted zip is saved, so only the zip
            ' remains. The Catch deletes it on failure too.
            File.Delete(tPfad & "\" & tbNeuBenGuiId.Text & ".txt")
            Return True

        Catch ex As Exception
            File.Delete(tPfad & "\" & tbNeuBenGuiId.Text & ".txt")
            MsgBox("Fehler beim Erstellen der ZIP-Datei.", MsgBoxStyle.Critical)
            Return False
        End Try

    End Function

    Private Function setKundenInfoFlag() As Integer
        ' Only Checked gives 1; Unchecked and Indeterminate give 0.
        If cbNeuBenKundenInfo.CheckState = CheckState.Checked Then
            Return 1
        Else
            Return 0
        End If
    End Function

    Private Function setDNListeFlag() As Integer

        ' The DN list flag is 1 only when the Ja radio button is checked.
        If rbNBenDNListeJa.Checked = True Then
            Return 1
        Else
            Return 0
        End If
    End Function

End Class
End Namespace
