Namespace a
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BenutzerNeu
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.gbNeuBenBenDaten = New System.Windows.Forms.GroupBox()
        Me.cbNeuBenKundenInfo = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.tbNeuBenExterEmail = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.tbNeuBenPw = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tbNeuBenGuiId = New System.Windows.Forms.TextBox()
        Me.tbNeuBenUser = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tbNeuBenName = New System.Windows.Forms.TextBox()
        Me.gbNeuBenFunktion = New System.Windows.Forms.GroupBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.tbNeuBenMySql = New System.Windows.Forms.TextBox()
        Me.cbNeuBenMySql = New System.Windows.Forms.ComboBox()
        Me.tbNeuBenDns = New System.Windows.Forms.TextBox()
        Me.cbNeuBenDns = New System.Windows.Forms.ComboBox()
        Me.tbNeuBenFtp = New System.Windows.Forms.TextBox()
        Me.cbNeuBenFtp = New System.Windows.Forms.ComboBox()
        Me.tbNeuBenSubDom = New System.Windows.Forms.TextBox()
        Me.cbNeuBenSubDom = New System.Windows.Forms.ComboBox()
        Me.tbNeuBenWeb = New System.Windows.Forms.TextBox()
        Me.cbNeuBenWeb = New System.Windows.Forms.ComboBox()
        Me.tbNeuBenMaiKon = New System.Windows.Forms.TextBox()
        Me.cbNeuBenMaiKon = New System.Windows.Forms.ComboBox()
        Me.tbNeuBenMaiDom = New System.Windows.Forms.TextBox()
        Me.cbNeuBenMaiDom = New System.Windows.Forms.ComboBox()
        Me.sfdSK_neu_ben = New System.Windows.Forms.SaveFileDialog()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.rbNBenDNListeJa = New System.Windows.Forms.RadioButton()
        Me.rbNBenDNListeNein = New System.Windows.Forms.RadioButton()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.gbNeuBenBenDaten.SuspendLayout()
        Me.gbNeuBenFunktion.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 85.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 85.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(93, 480)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(182, 40)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OK_Button.Enabled = False
        Me.OK_Button.Location = New System.Drawing.Point(28, 432)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 24)
        Me.OK_Button.TabIndex = 31
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(101, 432)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 24)
        Me.Cancel_Button.TabIndex = 32
        Me.Cancel_Button.Text = "Abbrechen"
        '
        'gbNeuBenBenDaten
        '
        Me.gbNeuBenBenDaten.Controls.Add(Me.cbNeuBenKundenInfo)
        Me.gbNeuBenBenDaten.Controls.Add(Me.Label5)
        Me.gbNeuBenBenDaten.Controls.Add(Me.tbNeuBenExterEmail)
        Me.gbNeuBenBenDaten.Controls.Add(Me.Label4)
        Me.gbNeuBenBenDaten.Controls.Add(Me.tbNeuBenPw)
        Me.gbNeuBenBenDaten.Controls.Add(Me.Label3)
        Me.gbNeuBenBenDaten.Controls.Add(Me.Label2)
        Me.gbNeuBenBenDaten.Controls.Add(Me.tbNeuBenGuiId)
        Me.gbNeuBenBenDaten.Controls.Add(Me.tbNeuBenUser)
        Me.gbNeuBenBenDaten.Controls.Add(Me.Label1)
        Me.gbNeuBenBenDaten.Controls.Add(Me.tbNeuBenName)
        Me.gbNeuBenBenDaten.Location = New System.Drawing.Point(12, 12)
        Me.gbNeuBenBenDaten.Name = "gbNeuBenBenDaten"
        Me.gbNeuBenBenDaten.Size = New System.Drawing.Size(263, 190)
        Me.gbNeuBenBenDaten.TabIndex = 0
        Me.gbNeuBenBenDaten.TabStop = False
        Me.gbNeuBenBenDaten.Text = "Benutzerdaten"
        '
        'cbNeuBenKundenInfo
        '
        Me.cbNeuBenKundenInfo.AutoSize = True
        Me.cbNeuBenKundenInfo.Checked = True
        Me.cbNeuBenKundenInfo.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbNeuBenKundenInfo.Location = New System.Drawing.Point(129, 132)
        Me.cbNeuBenKundenInfo.Name = "cbNeuBenKundenInfo"
        Me.cbNeuBenKundenInfo.Size = New System.Drawing.Size(97, 17)
        Me.cbNeuBenKundenInfo.TabIndex = 23
        Me.cbNeuBenKundenInfo.Text = "Kundeninfos"
        Me.cbNeuBenKundenInfo.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(18, 135)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(70, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "externe EMail"
        '
        'tbNeuBenExterEmail
        '
        Me.tbNeuBenExterEmail.Location = New System.Drawing.Point(100, 130)
        Me.tbNeuBenExterEmail.Name = "tbNeuBenExterEmail"
        Me.tbNeuBenExterEmail.Size = New System.Drawing.Size(151, 20)
        Me.tbNeuBenExterEmail.TabIndex = 21
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(19, 109)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(74, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Neues Passwort"
        '
        'tbNeuBenPw
        '
        Me.tbNeuBenPw.Location = New System.Drawing.Point(100, 104)
        Me.tbNeuBenPw.Name = "tbNeuBenPw"
        Me.tbNeuBenPw.Size = New System.Drawing.Size(151, 20)
        Me.tbNeuBenPw.TabIndex = 20
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(57, 83)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(36, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "GuiId"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(31, 61)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(63, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Benutzer-ID"
        '
        'tbNeuBenGuiId
        '
        Me.tbNeuBenGuiId.Enabled = False
        Me.tbNeuBenGuiId.Location = New System.Drawing.Point(100, 78)
        Me.tbNeuBenGuiId.Name = "tbNeuBenGuiId"
        Me.tbNeuBenGuiId.Size = New System.Drawing.Size(151, 20)
        Me.tbNeuBenGuiId.TabIndex = 19
        '
        'tbNeuBenUser
        '
        Me.tbNeuBenUser.Location = New System.Drawing.Point(100, 52)
        Me.tbNeuBenUser.Name = "tbNeuBenUser"
        Me.tbNeuBenUser.Size = New System.Drawing.Size(151, 20)
        Me.tbNeuBenUser.TabIndex = 18
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(39, 34)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(55, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Benutzer:"
        '
        'tbNeuBenName
        '
        Me.tbNeuBenName.Location = New System.Drawing.Point(100, 26)
        Me.tbNeuBenName.Name = "tbNeuBenName"
        Me.tbNeuBenName.Size = New System.Drawing.Size(151, 20)
        Me.tbNeuBenName.TabIndex = 17
        '
        'gbNeuBenFunktion
        '
        Me.gbNeuBenFunktion.Controls.Add(Me.Label12)
        Me.gbNeuBenFunktion.Controls.Add(Me.Label11)
        Me.gbNeuBenFunktion.Controls.Add(Me.Label10)
        Me.gbNeuBenFunktion.Controls.Add(Me.Label9)
        Me.gbNeuBenFunktion.Controls.Add(Me.Label8)
        Me.gbNeuBenFunktion.Controls.Add(Me.Label7)
        Me.gbNeuBenFunktion.Controls.Add(Me.Label6)
        Me.gbNeuBenFunktion.Controls.Add(Me.tbNeuBenMySql)
        Me.gbNeuBenFunktion.Controls.Add(Me.cbNeuBenMySql)
        Me.gbNeuBenFunktion.Controls.Add(Me.tbNeuBenDns)
        Me.gbNeuBenFunktion.Controls.Add(Me.cbNeuBenDns)
        Me.gbNeuBenFunktion.Controls.Add(Me.tbNeuBenFtp)
        Me.gbNeuBenFunktion.Controls.Add(Me.cbNeuBenFtp)
        Me.gbNeuBenFunktion.Controls.Add(Me.tbNeuBenSubDom)
        Me.gbNeuBenFunktion.Controls.Add(Me.cbNeuBenSubDom)
        Me.gbNeuBenFunktion.Controls.Add(Me.tbNeuBenWeb)
        Me.gbNeuBenFunktion.Controls.Add(Me.cbNeuBenWeb)
        Me.gbNeuBenFunktion.Controls.Add(Me.tbNeuBenMaiKon)
        Me.gbNeuBenFunktion.Controls.Add(Me.cbNeuBenMaiKon)
        Me.gbNeuBenFunktion.Controls.Add(Me.tbNeuBenMaiDom)
        Me.gbNeuBenFunktion.Controls.Add(Me.cbNeuBenMaiDom)
        Me.gbNeuBenFunktion.Location = New System.Drawing.Point(12, 209)
        Me.gbNeuBenFunktion.Name = "gbNeuBenFunktion"
        Me.gbNeuBenFunktion.Size = New System.Drawing.Size(263, 185)
        Me.gbNeuBenFunktion.TabIndex = 1
        Me.gbNeuBenFunktion.TabStop = False
        Me.gbNeuBenFunktion.Text = "Benutzerfunktion"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(29, 158)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(64, 13)
        Me.Label12.TabIndex = 6
        Me.Label12.Text = "Mail-Domain"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(57, 135)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(36, 13)
        Me.Label11.TabIndex = 5
        Me.Label11.Text = "MySql"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(65, 112)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(28, 13)
        Me.Label10.TabIndex = 4
        Me.Label10.Text = "DNS"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(70, 89)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(23, 13)
        Me.Label9.TabIndex = 3
        Me.Label9.Text = "Ftp"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(44, 66)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(49, 13)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "Sub-Dom"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(47, 43)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(46, 13)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "WebSite"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(47, 20)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(46, 13)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "MailKon"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbNeuBenMySql
        '
        Me.tbNeuBenMySql.Enabled = False
        Me.tbNeuBenMySql.Location = New System.Drawing.Point(100, 132)
        Me.tbNeuBenMySql.Name = "tbNeuBenMySql"
        Me.tbNeuBenMySql.Size = New System.Drawing.Size(40, 20)
        Me.tbNeuBenMySql.TabIndex = 27
        Me.tbNeuBenMySql.Text = "0"
        Me.tbNeuBenMySql.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cbNeuBenMySql
        '
        Me.cbNeuBenMySql.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbNeuBenMySql.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbNeuBenMySql.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbNeuBenMySql.Enabled = False
        Me.cbNeuBenMySql.FormattingEnabled = True
        Me.cbNeuBenMySql.Items.AddRange(New Object() {"Ja", "Nein"})
        Me.cbNeuBenMySql.Location = New System.Drawing.Point(146, 132)
        Me.cbNeuBenMySql.MaxDropDownItems = 2
        Me.cbNeuBenMySql.MaxLength = 4
        Me.cbNeuBenMySql.Name = "cbNeuBenMySql"
        Me.cbNeuBenMySql.Size = New System.Drawing.Size(105, 21)
        Me.cbNeuBenMySql.TabIndex = 28
        '
        'tbNeuBenDns
        '
        Me.tbNeuBenDns.Enabled = False
        Me.tbNeuBenDns.Location = New System.Drawing.Point(100, 109)
        Me.tbNeuBenDns.Name = "tbNeuBenDns"
        Me.tbNeuBenDns.Size = New System.Drawing.Size(40, 20)
        Me.tbNeuBenDns.TabIndex = 25
        Me.tbNeuBenDns.Text = "0"
        Me.tbNeuBenDns.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cbNeuBenDns
        '
        Me.cbNeuBenDns.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbNeuBenDns.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbNeuBenDns.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbNeuBenDns.Enabled = False
        Me.cbNeuBenDns.FormattingEnabled = True
        Me.cbNeuBenDns.Items.AddRange(New Object() {"Ja", "Nein"})
        Me.cbNeuBenDns.Location = New System.Drawing.Point(146, 109)
        Me.cbNeuBenDns.MaxDropDownItems = 2
        Me.cbNeuBenDns.MaxLength = 4
        Me.cbNeuBenDns.Name = "cbNeuBenDns"
        Me.cbNeuBenDns.Size = New System.Drawing.Size(105, 21)
        Me.cbNeuBenDns.TabIndex = 26
        '
        'tbNeuBenFtp
        '
        Me.tbNeuBenFtp.Enabled = False
        Me.tbNeuBenFtp.Location = New System.Drawing.Point(100, 86)
        Me.tbNeuBenFtp.Name = "tbNeuBenFtp"
        Me.tbNeuBenFtp.Size = New System.Drawing.Size(40, 20)
        Me.tbNeuBenFtp.TabIndex = 23
        Me.tbNeuBenFtp.Text = "0"
        Me.tbNeuBenFtp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cbNeuBenFtp
        '
        Me.cbNeuBenFtp.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbNeuBenFtp.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbNeuBenFtp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbNeuBenFtp.Enabled = False
        Me.cbNeuBenFtp.FormattingEnabled = True
        Me.cbNeuBenFtp.Items.AddRange(New Object() {"Ja", "Nein"})
        Me.cbNeuBenFtp.Location = New System.Drawing.Point(146, 86)
        Me.cbNeuBenFtp.MaxDropDownItems = 2
        Me.cbNeuBenFtp.MaxLength = 4
        Me.cbNeuBenFtp.Name = "cbNeuBenFtp"
        Me.cbNeuBenFtp.Size = New System.Drawing.Size(105, 21)
        Me.cbNeuBenFtp.TabIndex = 24
        '
        'tbNeuBenSubDom
        '
        Me.tbNeuBenSubDom.Enabled = False
        Me.tbNeuBenSubDom.Location = New System.Drawing.Point(100, 63)
        Me.tbNeuBenSubDom.Name = "tbNeuBenSubDom"
        Me.tbNeuBenSubDom.Size = New System.Drawing.Size(40, 20)
        Me.tbNeuBenSubDom.TabIndex = 21
        Me.tbNeuBenSubDom.Text = "0"
        Me.tbNeuBenSubDom.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cbNeuBenSubDom
        '
        Me.cbNeuBenSubDom.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbNeuBenSubDom.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbNeuBenSubDom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbNeuBenSubDom.Enabled = False
        Me.cbNeuBenSubDom.FormattingEnabled = True
        Me.cbNeuBenSubDom.Items.AddRange(New Object() {"Ja", "Nein"})
        Me.cbNeuBenSubDom.Location = New System.Drawing.Point(146, 63)
        Me.cbNeuBenSubDom.MaxDropDownItems = 2
        Me.cbNeuBenSubDom.MaxLength = 4
        Me.cbNeuBenSubDom.Name = "cbNeuBenSubDom"
        Me.cbNeuBenSubDom.Size = New System.Drawing.Size(105, 21)
        Me.cbNeuBenSubDom.TabIndex = 22
        '
        'tbNeuBenWeb
        '
        Me.tbNeuBenWeb.Enabled = False
        Me.tbNeuBenWeb.Location = New System.Drawing.Point(100, 41)
        Me.tbNeuBenWeb.Name = "tbNeuBenWeb"
        Me.tbNeuBenWeb.Size = New System.Drawing.Size(40, 20)
        Me.tbNeuBenWeb.TabIndex = 19
        Me.tbNeuBenWeb.Text = "0"
        Me.tbNeuBenWeb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cbNeuBenWeb
        '
        Me.cbNeuBenWeb.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbNeuBenWeb.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbNeuBenWeb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbNeuBenWeb.FormattingEnabled = True
        Me.cbNeuBenWeb.Items.AddRange(New Object() {"Ja", "Nein"})
        Me.cbNeuBenWeb.Location = New System.Drawing.Point(146, 41)
        Me.cbNeuBenWeb.MaxDropDownItems = 2
        Me.cbNeuBenWeb.MaxLength = 4
        Me.cbNeuBenWeb.Name = "cbNeuBenWeb"
        Me.cbNeuBenWeb.Size = New System.Drawing.Size(105, 21)
        Me.cbNeuBenWeb.TabIndex = 20
        '
        'tbNeuBenMaiKon
        '
        Me.tbNeuBenMaiKon.Enabled = False
        Me.tbNeuBenMaiKon.Location = New System.Drawing.Point(100, 18)
        Me.tbNeuBenMaiKon.Name = "tbNeuBenMaiKon"
        Me.tbNeuBenMaiKon.Size = New System.Drawing.Size(40, 20)
        Me.tbNeuBenMaiKon.TabIndex = 17
        Me.tbNeuBenMaiKon.Text = "0"
        Me.tbNeuBenMaiKon.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cbNeuBenMaiKon
        '
        Me.cbNeuBenMaiKon.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbNeuBenMaiKon.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbNeuBenMaiKon.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbNeuBenMaiKon.Enabled = False
        Me.cbNeuBenMaiKon.FormattingEnabled = True
        Me.cbNeuBenMaiKon.Items.AddRange(New Object() {"Ja", "Nein"})
        Me.cbNeuBenMaiKon.Location = New System.Drawing.Point(146, 18)
        Me.cbNeuBenMaiKon.MaxDropDownItems = 2
        Me.cbNeuBenMaiKon.MaxLength = 4
        Me.cbNeuBenMaiKon.Name = "cbNeuBenMaiKon"
        Me.cbNeuBenMaiKon.Size = New System.Drawing.Size(105, 21)
        Me.cbNeuBenMaiKon.TabIndex = 18
        '
        'tbNeuBenMaiDom
        '
        Me.tbNeuBenMaiDom.Enabled = False
        Me.tbNeuBenMaiDom.Location = New System.Drawing.Point(100, 155)
        Me.tbNeuBenMaiDom.Name = "tbNeuBenMaiDom"
        Me.tbNeuBenMaiDom.Size = New System.Drawing.Size(40, 20)
        Me.tbNeuBenMaiDom.TabIndex = 29
        Me.tbNeuBenMaiDom.Text = "0"
        Me.tbNeuBenMaiDom.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cbNeuBenMaiDom
        '
        Me.cbNeuBenMaiDom.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbNeuBenMaiDom.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbNeuBenMaiDom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbNeuBenMaiDom.FormattingEnabled = True
        Me.cbNeuBenMaiDom.Items.AddRange(New Object() {"Ja", "Nein"})
        Me.cbNeuBenMaiDom.Location = New System.Drawing.Point(146, 154)
        Me.cbNeuBenMaiDom.MaxDropDownItems = 2
        Me.cbNeuBenMaiDom.MaxLength = 4
        Me.cbNeuBenMaiDom.Name = "cbNeuBenMaiDom"
        Me.cbNeuBenMaiDom.Size = New System.Drawing.Size(105, 21)
        Me.cbNeuBenMaiDom.TabIndex = 30
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.rbNBenDNListeJa)
        Me.GroupBox1.Controls.Add(Me.rbNBenDNListeNein)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 400)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(263, 74)
        Me.GroupBox1.TabIndex = 33
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Netze"
        '
        'rbNBenDNListeJa
        '
        Me.rbNBenDNListeJa.AutoSize = True
        Me.rbNBenDNListeJa.Checked = True
        Me.rbNBenDNListeJa.Location = New System.Drawing.Point(100, 31)
        Me.rbNBenDNListeJa.Name = "rbNBenDNListeJa"
        Me.rbNBenDNListeJa.Size = New System.Drawing.Size(45, 17)
        Me.rbNBenDNListeJa.TabIndex = 1
        Me.rbNBenDNListeJa.TabStop = True
        Me.rbNBenDNListeJa.Text = "Ja"
        Me.rbNBenDNListeJa.UseVisualStyleBackColor = True
        '
        'rbNBenDNListeNein
        '
        Me.rbNBenDNListeNein.AutoSize = True
        Me.rbNBenDNListeNein.Location = New System.Drawing.Point(151, 31)
        Me.rbNBenDNListeNein.Name = "rbNBenDNListeNein"
        Me.rbNBenDNListeNein.Size = New System.Drawing.Size(54, 17)
        Me.rbNBenDNListeNein.TabIndex = 0
        Me.rbNBenDNListeNein.Text = "Nein"
        Me.rbNBenDNListeNein.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(16, 31)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(74, 13)
        Me.Label13.TabIndex = 2
        Me.Label13.Text = "Mit Netz-Liste"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BenutzerNeu
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(284, 526)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.gbNeuBenFunktion)
        Me.Controls.Add(Me.gbNeuBenBenDaten)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "BenutzerNeu"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Neuer Benutzer"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.gbNeuBenBenDaten.ResumeLayout(False)
        Me.gbNeuBenBenDaten.PerformLayout()
        Me.gbNeuBenFunktion.ResumeLayout(False)
        Me.gbNeuBenFunktion.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents gbNeuBenBenDaten As System.Windows.Forms.GroupBox
    Friend WithEvents cbNeuBenKundenInfo As System.Windows.Forms.CheckBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents tbNeuBenExterEmail As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tbNeuBenPw As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tbNeuBenGuiId As System.Windows.Forms.TextBox
    Friend WithEvents tbNeuBenUser As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tbNeuBenName As System.Windows.Forms.TextBox
    Friend WithEvents gbNeuBenFunktion As System.Windows.Forms.GroupBox
    Friend WithEvents cbNeuBenMaiDom As System.Windows.Forms.ComboBox
    Friend WithEvents tbNeuBenMaiDom As System.Windows.Forms.TextBox
    Friend WithEvents tbNeuBenMySql As System.Windows.Forms.TextBox
    Friend WithEvents cbNeuBenMySql As System.Windows.Forms.ComboBox
    Friend WithEvents tbNeuBenDns As System.Windows.Forms.TextBox
    Friend WithEvents cbNeuBenDns As System.Windows.Forms.ComboBox
    Friend WithEvents tbNeuBenFtp As System.Windows.Forms.TextBox
    Friend WithEvents cbNeuBenFtp As System.Windows.Forms.ComboBox
    Friend WithEvents tbNeuBenSubDom As System.Windows.Forms.TextBox
    Friend WithEvents cbNeuBenSubDom As System.Windows.Forms.ComboBox
    Friend WithEvents tbNeuBenWeb As System.Windows.Forms.TextBox
    Friend WithEvents cbNeuBenWeb As System.Windows.Forms.ComboBox
    Friend WithEvents tbNeuBenMaiKon As System.Windows.Forms.TextBox
    Friend WithEvents cbNeuBenMaiKon As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents sfdSK_neu_ben As System.Windows.Forms.SaveFileDialog
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents rbNBenDNListeJa As System.Windows.Forms.RadioButton
    Friend WithEvents rbNBenDNListeNein As System.Windows.Forms.RadioButton

End Class
End Namespace
