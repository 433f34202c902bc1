Namespace a
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLogin
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cmdVerbinden = New System.Windows.Forms.Button()
        Me.tbUserName = New System.Windows.Forms.TextBox()
        Me.tbUserPw = New System.Windows.Forms.TextBox()
        Me.lbBenutzername = New System.Windows.Forms.Label()
        Me.lbPasswort = New System.Windows.Forms.Label()
        Me.cmdSshEinstellungen = New System.Windows.Forms.Button()
        Me.cmdPasswdAendern = New System.Windows.Forms.Button()
        Me.cmdBeenden = New System.Windows.Forms.Button()
        Me.llFehlerSSH = New System.Windows.Forms.LinkLabel()
        Me.cbZugangsdSpeichern = New System.Windows.Forms.CheckBox()
        Me.cbSprachSettings = New System.Windows.Forms.ComboBox()
        Me.lbSprachSettings = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lbAnzeige = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'cmdVerbinden
        '
        Me.cmdVerbinden.Enabled = False
        Me.cmdVerbinden.Location = New System.Drawing.Point(329, 114)
        Me.cmdVerbinden.Name = "cmdVerbinden"
        Me.cmdVerbinden.Size = New System.Drawing.Size(213, 31)
        Me.cmdVerbinden.TabIndex = 19
        Me.cmdVerbinden.Text = "&Anmelden"
        Me.cmdVerbinden.UseVisualStyleBackColor = False
        '
        'tbUserName
        '
        Me.tbUserName.Location = New System.Drawing.Point(329, 33)
        Me.tbUserName.Name = "tbUserName"
        Me.tbUserName.Size = New System.Drawing.Size(213, 47)
        Me.tbUserName.TabIndex = 13
        '
        'tbUserPw
        '
        Me.tbUserPw.Location = New System.Drawing.Point(329, 76)
        Me.tbUserPw.Name = "tbUserPw"
        Me.tbUserPw.Size = New System.Drawing.Size(213, 47)
        Me.tbUserPw.TabIndex = 14
        '
        'lbBenutzername
        '
        Me.lbBenutzername.Location = New System.Drawing.Point(12, 36)
        Me.lbBenutzername.Name = "lbBenutzername"
        Me.lbBenutzername.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbBenutzername.Size = New System.Drawing.Size(312, 41)
        Me.lbBenutzername.TabIndex = 16
        Me.lbBenutzername.Text = "Benutzername:"
        Me.lbBenutzername.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbPasswort
        '
        Me.lbPasswort.AutoSize = True
        Me.lbPasswort.Location = New System.Drawing.Point(12, 79)
        Me.lbPasswort.Name = "lbPasswort"
        Me.lbPasswort.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbPasswort.Size = New System.Drawing.Size(53, 13)
        Me.lbPasswort.TabIndex = 15
        Me.lbPasswort.Text = "Passwort:"
        '
        'cmdSshEinstellungen
        '
        Me.cmdSshEinstellungen.Location = New System.Drawing.Point(12, 157)
        Me.cmdSshEinstellungen.Name = "cmdSshEinstellungen"
        Me.cmdSshEinstellungen.Size = New System.Drawing.Size(531, 44)
        Me.cmdSshEinstellungen.TabIndex = 20
        Me.cmdSshEinstellungen.Text = "SSH-Server-Einstellungen ändern..."
        Me.cmdSshEinstellungen.UseVisualStyleBackColor = False
        '
        'cmdPasswdAendern
        '
        Me.cmdPasswdAendern.Enabled = False
        Me.cmdPasswdAendern.Location = New System.Drawing.Point(12, 203)
        Me.cmdPasswdAendern.Name = "cmdPasswdAendern"
        Me.cmdPasswdAendern.Size = New System.Drawing.Size(531, 44)
        Me.cmdPasswdAendern.TabIndex = 18
        Me.cmdPasswdAendern.Text = "&Passwort ändern..."
        Me.cmdPasswdAendern.UseVisualStyleBackColor = False
        '
        'cmdBeenden
        '
        Me.cmdBeenden.Location = New System.Drawing.Point(441, 557)
        Me.cmdBeenden.Name = "cmdBeenden"
        Me.cmdBeenden.Size = New System.Drawing.Size(102, 31)
        Me.cmdBeenden.TabIndex = 20
        Me.cmdBeenden.Text = "&Zurück"
        Me.cmdBeenden.UseVisualStyleBackColor = False
        '
        'llFehlerSSH
        '
        Me.llFehlerSSH.AutoSize = True
        Me.llFehlerSSH.Font = New System.Drawing.Font("Consolas", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte), True)
        Me.llFehlerSSH.LinkColor = System.Drawing.Color.Black
        Me.llFehlerSSH.Location = New System.Drawing.Point(371, 456)
        Me.llFehlerSSH.Name = "llFehlerSSH"
        Me.llFehlerSSH.Size = New System.Drawing.Size(143, 24)
        Me.llFehlerSSH.TabIndex = 33
        Me.llFehlerSSH.TabStop = True
        Me.llFehlerSSH.Text = "(Seite rufen)"
        Me.llFehlerSSH.Visible = False
        '
        'cbZugangsdSpeichern
        '
        Me.cbZugangsdSpeichern.AutoSize = True
        Me.cbZugangsdSpeichern.Location = New System.Drawing.Point(329, 126)
        Me.cbZugangsdSpeichern.Name = "cbZugangsdSpeichern"
        Me.cbZugangsdSpeichern.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cbZugangsdSpeichern.Size = New System.Drawing.Size(140, 17)
        Me.cbZugangsdSpeichern.TabIndex = 34
        Me.cbZugangsdSpeichern.Text = "Zugangsdaten speichern"
        Me.cbZugangsdSpeichern.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbZugangsdSpeichern.UseVisualStyleBackColor = True
        '
        'cbSprachSettings
        '
        Me.cbSprachSettings.FormattingEnabled = True
        Me.cbSprachSettings.Items.AddRange(New Object() {"Deutsch", "Englisch"})
        Me.cbSprachSettings.Location = New System.Drawing.Point(354, 525)
        Me.cbSprachSettings.Name = "cbSprachSettings"
        Me.cbSprachSettings.Size = New System.Drawing.Size(189, 21)
        Me.cbSprachSettings.TabIndex = 36
        '
        'lbSprachSettings
        '
        Me.lbSprachSettings.AutoSize = True
        Me.lbSprachSettings.Location = New System.Drawing.Point(12, 528)
        Me.lbSprachSettings.Name = "lbSprachSettings"
        Me.lbSprachSettings.Size = New System.Drawing.Size(161, 13)
        Me.lbSprachSettings.TabIndex = 37
        Me.lbSprachSettings.Text = "Sprach- bzw. Ortseinstellungen:"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.Label1.Font = New System.Drawing.Font("Consolas", 22.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 111)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(532, 40)
        Me.Label1.TabIndex = 38
        Me.Label1.Text = "Hauptmenü"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbAnzeige
        '
        Me.lbAnzeige.Location = New System.Drawing.Point(12, 9)
        Me.lbAnzeige.Name = "lbAnzeige"
        Me.lbAnzeige.Size = New System.Drawing.Size(532, 98)
        Me.lbAnzeige.TabIndex = 39
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 424)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 13)
        Me.Label2.TabIndex = 40
        Me.Label2.Text = "Status:"
        '
        'frmLogin
        '
        Me.AcceptButton = Me.cmdVerbinden
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClientSize = New System.Drawing.Size(557, 601)
        Me.Controls.Add(Me.lbSprachSettings)
        Me.Controls.Add(Me.cbSprachSettings)
        Me.Controls.Add(Me.cbZugangsdSpeichern)
        Me.Controls.Add(Me.lbBenutzername)
        Me.Controls.Add(Me.llFehlerSSH)
        Me.Controls.Add(Me.cmdBeenden)
        Me.Controls.Add(Me.cmdPasswdAendern)
        Me.Controls.Add(Me.cmdSshEinstellungen)
        Me.Controls.Add(Me.lbPasswort)
        Me.Controls.Add(Me.tbUserPw)
        Me.Controls.Add(Me.tbUserName)
        Me.Controls.Add(Me.cmdVerbinden)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lbAnzeige)
        Me.Controls.Add(Me.Label1)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(573, 640)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(573, 640)
        Me.Name = "frmLogin"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Control-Panel (USB-Module)"
        Me.TopMost = True
        Me.ResumeLayout()

    End Sub
    Friend WithEvents cmdVerbinden As System.Windows.Forms.Button
    Friend WithEvents tbUserName As System.Windows.Forms.TextBox
    Friend WithEvents tbUserPw As System.Windows.Forms.TextBox
    Friend WithEvents lbBenutzername As System.Windows.Forms.Label
    Friend WithEvents lbPasswort As System.Windows.Forms.Label
    Friend WithEvents cmdSshEinstellungen As System.Windows.Forms.Button
    Friend WithEvents cmdPasswdAendern As System.Windows.Forms.Button
    Friend WithEvents cmdBeenden As System.Windows.Forms.Button
    Friend WithEvents llFehlerSSH As System.Windows.Forms.LinkLabel
    Friend WithEvents cbZugangsdSpeichern As System.Windows.Forms.CheckBox
    Friend WithEvents cbSprachSettings As System.Windows.Forms.ComboBox
    Friend WithEvents lbSprachSettings As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lbAnzeige As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
End Namespace
