' Gathers a user ID, an external email address and a script path. Saving requires all three to be
' non-empty. It then converts the ID and cleans the email, stores all three values in
' ContextHelper's shared fields, calls DienstdatenSpeicher.Speichern and closes the form. Each of
' the three text-change handlers re-checks the login form's fields together with this form's
' fields and enables or disables the login form's connect button, so the two forms are coupled
' through My.Forms.frmLogin and ContextHelper.
Imports System.Text.RegularExpressions

Namespace a
Public NotInheritable Class DienstdatenFenster
    Public SSPfad As String = ""

#Region "Field"

    ''' <summary>
    ''' This is read once, when the form is constructed. Later changes to datenordner do not reach
    ''' this property.
    ''' </summary>
    Public Property Datenordner As String = ContextHelper.datenordner

    ''' <summary>
    ''' An empty pattern matches every string, so as constructed the KeyPress filter below rejects
    ''' no key.
    ''' </summary>
    Dim regEx As New Regex("")

#End Region


    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub cmdSaveVerbindung_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSaveVerbindung.Click


        ' Or does not short-circuit, so all three fields are tested, and text made only of spaces
        ' counts as filled.
        If Me.tbExternEmailAdresse.Text = "" _
        Or Me.tbGuiId.Text = "" _
        Or Me.tbSSPfad.Text = "" Then
            'if one of the fields is empty, show field-empty error-msg.
            MsgBox("Bitte alle Felder ausfüllen.", MsgBoxStyle.Exclamation)


        Else

            ' The three ContextHelper values are assigned before Speichern is called and before
            ' the form closes.
            ContextHelper.userId = GuiIdEingabe.AlsZahl(Me.tbGuiId.Text)
            ContextHelper.externeEmail = EmailEingabe.Bereinigt(Me.tbExternEmailAdresse.Text)
            ContextHelper.skriptpfad = Me.tbSSPfad.Text

            DienstdatenSpeicher.Speichern()

            Formulare.Schliessen(Me)

        End If
    End Sub

    Private Sub DienstdatenFenster_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DienstdatenAnzeige.Laden()
    End Sub

    Private Sub tbGuiId_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
    Handles tbGuiId.KeyPress
        ' Setting Handled to True drops the typed character, so only keys the pattern matches
        ' reach the box.
        e.Handled = Not regEx.IsMatch(e.KeyChar)

    End Sub

    Private Sub tbGuiId_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles tbGuiId.TextChanged

        ' Unlike the other two handlers, this one checks the login form's user-name box rather
        ' than ContextHelper.benutzerName.
        If My.Forms.frmLogin.tbUserPw.Text <> "" _
        And My.Forms.frmLogin.tbUserName.Text <> "" _
        And Me.tbExternEmailAdresse.Text <> "" _
        And Me.tbGuiId.Text <> "" _
        And Me.tbSSPfad.Text <> "" Then
            My.Forms.frmLogin.cmdVerbinden.Enabled = True
        Else
            My.Forms.frmLogin.cmdVerbinden.Enabled = False
        End If
    End Sub

    Private Sub tbExternEmailAdresse_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles tbExternEmailAdresse.TextChanged

        If My.Forms.frmLogin.tbUserPw.Text <> "" _
        And ContextHelper.benutzerName <> "" _
        And Me.tbExternEmailAdresse.Text <> "" _
        And Me.tbGuiId.Text <> "" _
        And Me.tbSSPfad.Text <> "" Then
            My.Forms.frmLogin.cmdVerbinden.Enabled = True
        Else
            My.Forms.frmLogin.cmdVerbinden.Enabled = False
        End If
    End Sub

    Private Sub cmdSkriptWaehlen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSkriptWaehlen.Click
        Me.OpenFileDialog1.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        ' Clearing the name keeps an earlier choice from being pre-filled in the dialog.
        Me.OpenFileDialog1.FileName = ""
        Dim Ergebnis As DialogResult = Me.OpenFileDialog1.ShowDialog()

        ' Only a chosen file replaces the path; cancelling keeps the earlier one.
        If Ergebnis = DialogResult.OK Then Me.tbSSPfad.Text = Me.OpenFileDialog1.FileName

    End Sub

    Private Sub tbSSPfad_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles tbSSPfad.TextChanged

        ' Uses the same rule as the email handler, so editing any of the three boxes re-evaluates
        ' the connect button.
        If My.Forms.frmLogin.tbUserPw.Text <> "" _
        And ContextHelper.benutzerName <> "" _
        And Me.tbExternEmailAdresse.Text <> "" _
        And Me.tbGuiId.Text <> "" _
        And Me.tbSSPfad.Text <> "" Then
            My.Forms.frmLogin.cmdVerbinden.Enabled = True
        Else
            My.Forms.frmLogin.cmdVerbinden.Enabled = False
        End If
    End Sub

End Class
End Namespace
