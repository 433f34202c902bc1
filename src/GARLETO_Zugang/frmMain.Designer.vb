Namespace GARLETO_Zugang
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing Then
                If Not (components Is Nothing) Then
                    components.Dispose()
                End If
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
        Me.components = New System.ComponentModel.Container()
        Me.SSGarletoHaupt = New System.Windows.Forms.StatusStrip()
        Me.tsslGarletoHauptProgressbarLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsslbOnlineOfline = New System.Windows.Forms.ToolStripStatusLabel()
        Me.cbSprachEinstellung = New System.Windows.Forms.ComboBox()
        Me.lbGarletoHauptSprachLabel = New System.Windows.Forms.Label()
        Me.ttIspHaupt = New System.Windows.Forms.ToolTip(Me.components)
        Me.tbchaupt = New System.Windows.Forms.TabControl()
        Me.tpServerInfo = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lblProcessorLast = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lblFestplattenGroesse = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lblServerVersion = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblUhrzeitAktuell = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lvsystemProtokoll = New System.Windows.Forms.ListView()
        Me.chServerInfoGuiid = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chSystemProtokollWer = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chServerInfoAufgabe = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chServerInfoTimeStamp = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.tpDomain = New System.Windows.Forms.TabPage()
        Me.tbcWeb = New System.Windows.Forms.TabControl()
        Me.tpDomainWWW = New System.Windows.Forms.TabPage()
        Me.lvWwwDomainTld = New System.Windows.Forms.ListView()
        Me.chGuiIdDomain = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.cmlBenutzername = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.cmlWebSeitenName = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chaktivDomain = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.cmStriptWebDomain = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cmsWebseitenAktivDeaktiv = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsWebseiteNeu = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsWebseiteBearbeiten = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsWebseiteLöschen = New System.Windows.Forms.ToolStripMenuItem()
        Me.tpSubDomain = New System.Windows.Forms.TabPage()
        Me.tpFTP = New System.Windows.Forms.TabPage()
        Me.tpMySql = New System.Windows.Forms.TabPage()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.tpEmail = New System.Windows.Forms.TabPage()
        Me.tbcEmail = New System.Windows.Forms.TabControl()
        Me.tpEmailDomain = New System.Windows.Forms.TabPage()
        Me.tpEmailKonten = New System.Windows.Forms.TabPage()
        Me.tbcDNS = New System.Windows.Forms.TabPage()
        Me.tbcKunde = New System.Windows.Forms.TabPage()
        Me.gbAnzahl = New System.Windows.Forms.GroupBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.lbSubDomain = New System.Windows.Forms.Label()
        Me.lbWebDomain = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lbMysql = New System.Windows.Forms.Label()
        Me.lbMailDomain = New System.Windows.Forms.Label()
        Me.lbDns = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lbFtp = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lbMailKonto = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lvKunde = New System.Windows.Forms.ListView()
        Me.chguiid = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chUserName = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chRealName = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chExEmail = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chEmailDomain = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chEmailKonten = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chDNS = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chMysql = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chWeb = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chsubdomain = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chFTP = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chaktive = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.cmStripKunde = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.BenutzerTSM = New System.Windows.Forms.ToolStripMenuItem()
        Me.DaktivierenTSM = New System.Windows.Forms.ToolStripMenuItem()
        Me.AktivierenTSM = New System.Windows.Forms.ToolStripMenuItem()
        Me.BenutzerNeuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BenutzerBearbeitenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BenutzerPasswortÄndernToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BenutzerLöschenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.tcbEinstellungen = New System.Windows.Forms.TabPage()
        Me.cmdCloseGARLETO = New System.Windows.Forms.Button()
        Me.tim_Start_Thread = New System.Windows.Forms.Timer(Me.components)
        Me.llbCronJobAusführen = New System.Windows.Forms.LinkLabel()
        Me.SSGarletoHaupt.SuspendLayout()
        Me.tbchaupt.SuspendLayout()
        Me.tpServerInfo.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.tpDomain.SuspendLayout()
        Me.tbcWeb.SuspendLayout()
        Me.tpDomainWWW.SuspendLayout()
        Me.cmStriptWebDomain.SuspendLayout()
        Me.tpEmail.SuspendLayout()
        Me.tbcEmail.SuspendLayout()
        Me.tbcKunde.SuspendLayout()
        Me.gbAnzahl.SuspendLayout()
        Me.cmStripKunde.SuspendLayout()
        Me.SuspendLayout()
        '
        'SSGarletoHaupt
        '
        Me.SSGarletoHaupt.BackColor = System.Drawing.SystemColors.Control
        Me.SSGarletoHaupt.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsslGarletoHauptProgressbarLabel, Me.tsslbOnlineOfline})
        Me.SSGarletoHaupt.Location = New System.Drawing.Point(0, 531)
        Me.SSGarletoHaupt.Name = "SSGarletoHaupt"
        Me.SSGarletoHaupt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SSGarletoHaupt.Size = New System.Drawing.Size(952, 24)
        Me.SSGarletoHaupt.TabIndex = 35
        Me.SSGarletoHaupt.Text = "StatusStrip1"
        '
        'tsslGarletoHauptProgressbarLabel
        '
        Me.tsslGarletoHauptProgressbarLabel.Name = "tsslGarletoHauptProgressbarLabel"
        Me.tsslGarletoHauptProgressbarLabel.Size = New System.Drawing.Size(929, 19)
        Me.tsslGarletoHauptProgressbarLabel.Text = "Bereit"
        Me.tsslGarletoHauptProgressbarLabel.ToolTipText = "Status"
        '
        'tsslbOnlineOfline
        '
        Me.tsslbOnlineOfline.AutoSize = False
        Me.tsslbOnlineOfline.Name = "tsslbOnlineOfline"
        Me.tsslbOnlineOfline.Size = New System.Drawing.Size(8, 19)
        Me.tsslbOnlineOfline.Text = "0"
        '
        'cbSprachEinstellung
        '
        Me.cbSprachEinstellung.BackColor = System.Drawing.Color.White
        Me.cbSprachEinstellung.FormattingEnabled = True
        Me.cbSprachEinstellung.Items.AddRange(New Object() {"Deutsch", "English"})
        Me.cbSprachEinstellung.Location = New System.Drawing.Point(813, 3)
        Me.cbSprachEinstellung.Name = "cbSprachEinstellung"
        Me.cbSprachEinstellung.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cbSprachEinstellung.Size = New System.Drawing.Size(100, 21)
        Me.cbSprachEinstellung.TabIndex = 41
        '
        'lbGarletoHauptSprachLabel
        '
        Me.lbGarletoHauptSprachLabel.AutoSize = True
        Me.lbGarletoHauptSprachLabel.Location = New System.Drawing.Point(714, 11)
        Me.lbGarletoHauptSprachLabel.Name = "lbGarletoHauptSprachLabel"
        Me.lbGarletoHauptSprachLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbGarletoHauptSprachLabel.Size = New System.Drawing.Size(86, 13)
        Me.lbGarletoHauptSprachLabel.TabIndex = 40
        Me.lbGarletoHauptSprachLabel.Text = "Program-Sprache"
        '
        'tbchaupt
        '
        Me.tbchaupt.Controls.Add(Me.tpServerInfo)
        Me.tbchaupt.Controls.Add(Me.tpDomain)
        Me.tbchaupt.Controls.Add(Me.tpEmail)
        Me.tbchaupt.Controls.Add(Me.tbcDNS)
        Me.tbchaupt.Controls.Add(Me.tbcKunde)
        Me.tbchaupt.Controls.Add(Me.tcbEinstellungen)
        Me.tbchaupt.Location = New System.Drawing.Point(-1, 283)
        Me.tbchaupt.Name = "tbchaupt"
        Me.tbchaupt.SelectedIndex = 0
        Me.tbchaupt.Size = New System.Drawing.Size(952, 248)
        Me.tbchaupt.TabIndex = 42
        '
        'tpServerInfo
        '
        Me.tpServerInfo.BackColor = System.Drawing.Color.White
        Me.tpServerInfo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tpServerInfo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tpServerInfo.Controls.Add(Me.TableLayoutPanel1)
        Me.tpServerInfo.Controls.Add(Me.Label1)
        Me.tpServerInfo.Controls.Add(Me.lvsystemProtokoll)
        Me.tpServerInfo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.tpServerInfo.Location = New System.Drawing.Point(4, 29)
        Me.tpServerInfo.Name = "tpServerInfo"
        Me.tpServerInfo.Padding = New System.Windows.Forms.Padding(3)
        Me.tpServerInfo.Size = New System.Drawing.Size(944, 215)
        Me.tpServerInfo.TabIndex = 9
        Me.tpServerInfo.Text = "Server-Info"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 19.58904!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.05479!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 24.82192!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.Controls.Add(Me.Label11, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblProcessorLast, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label10, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblFestplattenGroesse, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label9, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblServerVersion, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label6, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblUhrzeitAktuell, 3, 1)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(139, 3)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(581, 172)
        Me.TableLayoutPanel1.TabIndex = 34
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(125, 45)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(79, 39)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "Prozessor-Last:"
        '
        'lblProcessorLast
        '
        Me.lblProcessorLast.AutoSize = True
        Me.lblProcessorLast.Location = New System.Drawing.Point(4, 45)
        Me.lblProcessorLast.Name = "lblProcessorLast"
        Me.lblProcessorLast.Size = New System.Drawing.Size(114, 39)
        Me.lblProcessorLast.TabIndex = 2
        Me.lblProcessorLast.Text = "0"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(507, 8)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(68, 29)
        Me.Label10.TabIndex = 3
        Me.Label10.Text = "Server-Version:"
        '
        'lblFestplattenGroesse
        '
        Me.lblFestplattenGroesse.AutoSize = True
        Me.lblFestplattenGroesse.Location = New System.Drawing.Point(125, 8)
        Me.lblFestplattenGroesse.Name = "lblFestplattenGroesse"
        Me.lblFestplattenGroesse.Size = New System.Drawing.Size(79, 34)
        Me.lblFestplattenGroesse.TabIndex = 3
        Me.lblFestplattenGroesse.Text = "0"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(207, 8)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(95, 29)
        Me.Label9.TabIndex = 4
        Me.Label9.Text = "Server-Zeit:"
        '
        'lblServerVersion
        '
        Me.lblServerVersion.AutoSize = True
        Me.lblServerVersion.Location = New System.Drawing.Point(309, 8)
        Me.lblServerVersion.Name = "lblServerVersion"
        Me.lblServerVersion.Size = New System.Drawing.Size(91, 29)
        Me.lblServerVersion.TabIndex = 1
        Me.lblServerVersion.Text = "0"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(207, 45)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(95, 39)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Aktuele Uhrzeit:"
        '
        'lblUhrzeitAktuell
        '
        Me.lblUhrzeitAktuell.AutoEllipsis = True
        Me.lblUhrzeitAktuell.AutoSize = True
        Me.lblUhrzeitAktuell.Location = New System.Drawing.Point(309, 45)
        Me.lblUhrzeitAktuell.Name = "lblUhrzeitAktuell"
        Me.lblUhrzeitAktuell.Size = New System.Drawing.Size(91, 39)
        Me.lblUhrzeitAktuell.TabIndex = 1
        Me.lblUhrzeitAktuell.Text = "0"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(7, 175)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(77, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Systemprotokoll"
        '
        'lvsystemProtokoll
        '
        Me.lvsystemProtokoll.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chServerInfoGuiid, Me.chSystemProtokollWer, Me.chServerInfoAufgabe, Me.chServerInfoTimeStamp})
        Me.lvsystemProtokoll.FullRowSelect = True
        Me.lvsystemProtokoll.HideSelection = False
        Me.lvsystemProtokoll.Location = New System.Drawing.Point(7, 191)
        Me.lvsystemProtokoll.Name = "lvsystemProtokoll"
        Me.lvsystemProtokoll.Size = New System.Drawing.Size(937, 86)
        Me.lvsystemProtokoll.TabIndex = 3
        Me.lvsystemProtokoll.UseCompatibleStateImageBehavior = False
        Me.lvsystemProtokoll.View = System.Windows.Forms.View.Details
        '
        'chServerInfoGuiid
        '
        Me.chServerInfoGuiid.Text = "GUI_ID"
        '
        'chSystemProtokollWer
        '
        Me.chSystemProtokollWer.Text = "Von wem"
        '
        'chServerInfoAufgabe
        '
        Me.chServerInfoAufgabe.Text = "Aufgabe"
        Me.chServerInfoAufgabe.Width = 90
        '
        'chServerInfoTimeStamp
        '
        Me.chServerInfoTimeStamp.Text = "Time-Stamp"
        Me.chServerInfoTimeStamp.Width = 131
        '
        'tpDomain
        '
        Me.tpDomain.BackColor = System.Drawing.Color.White
        Me.tpDomain.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tpDomain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tpDomain.Controls.Add(Me.tbcWeb)
        Me.tpDomain.Controls.Add(Me.Label4)
        Me.tpDomain.ForeColor = System.Drawing.SystemColors.ControlText
        Me.tpDomain.Location = New System.Drawing.Point(4, 29)
        Me.tpDomain.Name = "tpDomain"
        Me.tpDomain.Padding = New System.Windows.Forms.Padding(3)
        Me.tpDomain.Size = New System.Drawing.Size(944, 215)
        Me.tpDomain.TabIndex = 1
        Me.tpDomain.Text = "WWW-Domains"
        '
        'tbcWeb
        '
        Me.tbcWeb.Controls.Add(Me.tpDomainWWW)
        Me.tbcWeb.Controls.Add(Me.tpSubDomain)
        Me.tbcWeb.Controls.Add(Me.tpFTP)
        Me.tbcWeb.Controls.Add(Me.tpMySql)
        Me.tbcWeb.Location = New System.Drawing.Point(0, 0)
        Me.tbcWeb.Name = "tbcWeb"
        Me.tbcWeb.SelectedIndex = 0
        Me.tbcWeb.Size = New System.Drawing.Size(944, 216)
        Me.tbcWeb.TabIndex = 0
        '
        'tpDomainWWW
        '
        Me.tpDomainWWW.BackColor = System.Drawing.Color.White
        Me.tpDomainWWW.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tpDomainWWW.Controls.Add(Me.lvWwwDomainTld)
        Me.tpDomainWWW.Location = New System.Drawing.Point(4, 22)
        Me.tpDomainWWW.Name = "tpDomainWWW"
        Me.tpDomainWWW.Padding = New System.Windows.Forms.Padding(3)
        Me.tpDomainWWW.Size = New System.Drawing.Size(936, 190)
        Me.tpDomainWWW.TabIndex = 0
        Me.tpDomainWWW.Text = "Domains"
        '
        'lvWwwDomainTld
        '
        Me.lvWwwDomainTld.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chGuiIdDomain, Me.cmlBenutzername, Me.cmlWebSeitenName, Me.chaktivDomain})
        Me.lvWwwDomainTld.ContextMenuStrip = Me.cmStriptWebDomain
        Me.lvWwwDomainTld.GridLines = True
        Me.lvWwwDomainTld.Location = New System.Drawing.Point(2, 0)
        Me.lvWwwDomainTld.Name = "lvWwwDomainTld"
        Me.lvWwwDomainTld.Size = New System.Drawing.Size(101, 195)
        Me.lvWwwDomainTld.TabIndex = 0
        Me.lvWwwDomainTld.UseCompatibleStateImageBehavior = False
        Me.lvWwwDomainTld.View = System.Windows.Forms.View.Details
        '
        'chGuiIdDomain
        '
        Me.chGuiIdDomain.Text = "GUI_ID"
        Me.chGuiIdDomain.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.chGuiIdDomain.Width = 60
        '
        'cmlBenutzername
        '
        Me.cmlBenutzername.Text = "Name"
        Me.cmlBenutzername.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.cmlBenutzername.Width = 0
        '
        'cmlWebSeitenName
        '
        Me.cmlWebSeitenName.Text = ""
        Me.cmlWebSeitenName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.cmlWebSeitenName.Width = 92
        '
        'chaktivDomain
        '
        Me.chaktivDomain.Text = "Aktiv"
        Me.chaktivDomain.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmStriptWebDomain
        '
        Me.cmStriptWebDomain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmsWebseitenAktivDeaktiv, Me.cmsWebseiteNeu, Me.cmsWebseiteBearbeiten, Me.cmsWebseiteLöschen})
        Me.cmStriptWebDomain.Name = "cmStrip"
        Me.cmStriptWebDomain.Size = New System.Drawing.Size(187, 92)
        '
        'cmsWebseitenAktivDeaktiv
        '
        Me.cmsWebseitenAktivDeaktiv.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2, Me.ToolStripMenuItem3})
        Me.cmsWebseitenAktivDeaktiv.Name = "cmsWebseitenAktivDeaktiv"
        Me.cmsWebseitenAktivDeaktiv.Size = New System.Drawing.Size(186, 22)
        Me.cmsWebseitenAktivDeaktiv.Text = "&Aktives Deaktivieren"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.CheckOnClick = True
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(155, 22)
        Me.ToolStripMenuItem2.Text = "&Deaktivieren"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.CheckOnClick = True
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(155, 22)
        Me.ToolStripMenuItem3.Text = "&Aktivieren"
        '
        'cmsWebseiteNeu
        '
        Me.cmsWebseiteNeu.Name = "cmsWebseiteNeu"
        Me.cmsWebseiteNeu.Size = New System.Drawing.Size(186, 22)
        Me.cmsWebseiteNeu.Text = "&Neu"
        '
        'cmsWebseiteBearbeiten
        '
        Me.cmsWebseiteBearbeiten.Name = "cmsWebseiteBearbeiten"
        Me.cmsWebseiteBearbeiten.Size = New System.Drawing.Size(186, 22)
        Me.cmsWebseiteBearbeiten.Text = "&Bearbeiten"
        '
        'cmsWebseiteLöschen
        '
        Me.cmsWebseiteLöschen.Name = "cmsWebseiteLöschen"
        Me.cmsWebseiteLöschen.Size = New System.Drawing.Size(186, 22)
        Me.cmsWebseiteLöschen.Text = "&Löschen"
        '
        'tpSubDomain
        '
        Me.tpSubDomain.BackColor = System.Drawing.Color.White
        Me.tpSubDomain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tpSubDomain.Location = New System.Drawing.Point(4, 29)
        Me.tpSubDomain.Name = "tpSubDomain"
        Me.tpSubDomain.Size = New System.Drawing.Size(944, 215)
        Me.tpSubDomain.TabIndex = 0
        Me.tpSubDomain.Text = "Sub-Domain"
        '
        'tpFTP
        '
        Me.tpFTP.BackColor = System.Drawing.Color.White
        Me.tpFTP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tpFTP.Location = New System.Drawing.Point(4, 29)
        Me.tpFTP.Name = "tpFTP"
        Me.tpFTP.Size = New System.Drawing.Size(944, 215)
        Me.tpFTP.TabIndex = 2
        Me.tpFTP.Text = "FTP"
        '
        'tpMySql
        '
        Me.tpMySql.BackColor = System.Drawing.Color.White
        Me.tpMySql.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tpMySql.Location = New System.Drawing.Point(4, 29)
        Me.tpMySql.Name = "tpMySql"
        Me.tpMySql.Size = New System.Drawing.Size(944, 215)
        Me.tpMySql.TabIndex = 4
        Me.tpMySql.Text = "MySql"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(62, 73)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(37, 13)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Konten"
        '
        'tpEmail
        '
        Me.tpEmail.BackColor = System.Drawing.Color.White
        Me.tpEmail.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tpEmail.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tpEmail.Controls.Add(Me.tbcEmail)
        Me.tpEmail.ForeColor = System.Drawing.SystemColors.ControlText
        Me.tpEmail.Location = New System.Drawing.Point(4, 29)
        Me.tpEmail.Name = "tpEmail"
        Me.tpEmail.Size = New System.Drawing.Size(944, 215)
        Me.tpEmail.TabIndex = 3
        Me.tpEmail.Text = "E-Mail"
        '
        'tbcEmail
        '
        Me.tbcEmail.Controls.Add(Me.tpEmailDomain)
        Me.tbcEmail.Controls.Add(Me.tpEmailKonten)
        Me.tbcEmail.Location = New System.Drawing.Point(-1, 2)
        Me.tbcEmail.Name = "tbcEmail"
        Me.tbcEmail.SelectedIndex = 0
        Me.tbcEmail.Size = New System.Drawing.Size(946, 213)
        Me.tbcEmail.TabIndex = 1
        '
        'tpEmailDomain
        '
        Me.tpEmailDomain.BackColor = System.Drawing.Color.White
        Me.tpEmailDomain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tpEmailDomain.Location = New System.Drawing.Point(4, 29)
        Me.tpEmailDomain.Name = "tpEmailDomain"
        Me.tpEmailDomain.Padding = New System.Windows.Forms.Padding(3)
        Me.tpEmailDomain.Size = New System.Drawing.Size(938, 180)
        Me.tpEmailDomain.TabIndex = 1
        Me.tpEmailDomain.Text = "Domains"
        '
        'tpEmailKonten
        '
        Me.tpEmailKonten.BackColor = System.Drawing.Color.White
        Me.tpEmailKonten.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tpEmailKonten.Location = New System.Drawing.Point(4, 29)
        Me.tpEmailKonten.Name = "tpEmailKonten"
        Me.tpEmailKonten.Padding = New System.Windows.Forms.Padding(3)
        Me.tpEmailKonten.Size = New System.Drawing.Size(938, 180)
        Me.tpEmailKonten.TabIndex = 4
        Me.tpEmailKonten.Text = "Konten"
        '
        'tbcDNS
        '
        Me.tbcDNS.BackColor = System.Drawing.Color.White
        Me.tbcDNS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbcDNS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbcDNS.ForeColor = System.Drawing.SystemColors.ControlText
        Me.tbcDNS.Location = New System.Drawing.Point(4, 29)
        Me.tbcDNS.Name = "tbcDNS"
        Me.tbcDNS.Size = New System.Drawing.Size(944, 215)
        Me.tbcDNS.TabIndex = 5
        Me.tbcDNS.Text = "DNS"
        '
        'tbcKunde
        '
        Me.tbcKunde.BackColor = System.Drawing.Color.White
        Me.tbcKunde.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tbcKunde.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbcKunde.CausesValidation = False
        Me.tbcKunde.Controls.Add(Me.gbAnzahl)
        Me.tbcKunde.Controls.Add(Me.lvKunde)
        Me.tbcKunde.ForeColor = System.Drawing.SystemColors.ControlText
        Me.tbcKunde.Location = New System.Drawing.Point(0, 0)
        Me.tbcKunde.Name = "tbcKunde"
        Me.tbcKunde.Size = New System.Drawing.Size(944, 295)
        Me.tbcKunde.TabIndex = 11
        Me.tbcKunde.Text = "Kunde"
        '
        'gbAnzahl
        '
        Me.gbAnzahl.Controls.Add(Me.Label15)
        Me.gbAnzahl.Controls.Add(Me.lbSubDomain)
        Me.gbAnzahl.Controls.Add(Me.lbWebDomain)
        Me.gbAnzahl.Controls.Add(Me.Label12)
        Me.gbAnzahl.Controls.Add(Me.lbMysql)
        Me.gbAnzahl.Controls.Add(Me.lbMailDomain)
        Me.gbAnzahl.Controls.Add(Me.lbDns)
        Me.gbAnzahl.Controls.Add(Me.Label8)
        Me.gbAnzahl.Controls.Add(Me.Label7)
        Me.gbAnzahl.Controls.Add(Me.lbFtp)
        Me.gbAnzahl.Controls.Add(Me.Label5)
        Me.gbAnzahl.Controls.Add(Me.lbMailKonto)
        Me.gbAnzahl.Controls.Add(Me.Label3)
        Me.gbAnzahl.Controls.Add(Me.Label2)
        Me.gbAnzahl.Location = New System.Drawing.Point(7, 3)
        Me.gbAnzahl.Name = "gbAnzahl"
        Me.gbAnzahl.Size = New System.Drawing.Size(132, 172)
        Me.gbAnzahl.TabIndex = 2
        Me.gbAnzahl.TabStop = False
        Me.gbAnzahl.Text = "Anzahl"
        Me.gbAnzahl.Visible = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(61, 128)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(35, 13)
        Me.Label15.TabIndex = 20
        Me.Label15.Text = "Sub"
        '
        'lbSubDomain
        '
        Me.lbSubDomain.AutoSize = True
        Me.lbSubDomain.Location = New System.Drawing.Point(101, 128)
        Me.lbSubDomain.Name = "lbSubDomain"
        Me.lbSubDomain.Size = New System.Drawing.Size(24, 13)
        Me.lbSubDomain.TabIndex = 19
        Me.lbSubDomain.Text = "0"
        '
        'lbWebDomain
        '
        Me.lbWebDomain.AutoSize = True
        Me.lbWebDomain.Location = New System.Drawing.Point(101, 17)
        Me.lbWebDomain.Name = "lbWebDomain"
        Me.lbWebDomain.Size = New System.Drawing.Size(24, 13)
        Me.lbWebDomain.TabIndex = 12
        Me.lbWebDomain.Text = "0"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(101, 17)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(24, 13)
        Me.Label12.TabIndex = 11
        Me.Label12.Text = "0"
        '
        'lbMysql
        '
        Me.lbMysql.AutoSize = True
        Me.lbMysql.Location = New System.Drawing.Point(101, 62)
        Me.lbMysql.Name = "lbMysql"
        Me.lbMysql.Size = New System.Drawing.Size(24, 13)
        Me.lbMysql.TabIndex = 18
        Me.lbMysql.Text = "0"
        '
        'lbMailDomain
        '
        Me.lbMailDomain.AutoSize = True
        Me.lbMailDomain.Location = New System.Drawing.Point(101, 88)
        Me.lbMailDomain.Name = "lbMailDomain"
        Me.lbMailDomain.Size = New System.Drawing.Size(24, 13)
        Me.lbMailDomain.TabIndex = 14
        Me.lbMailDomain.Text = "0"
        '
        'lbDns
        '
        Me.lbDns.AutoSize = True
        Me.lbDns.Location = New System.Drawing.Point(101, 108)
        Me.lbDns.Name = "lbDns"
        Me.lbDns.Size = New System.Drawing.Size(24, 13)
        Me.lbDns.TabIndex = 17
        Me.lbDns.Text = "0"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(62, 108)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(34, 13)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "DNS"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(62, 62)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(34, 13)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "MySql"
        '
        'lbFtp
        '
        Me.lbFtp.AutoSize = True
        Me.lbFtp.Location = New System.Drawing.Point(101, 148)
        Me.lbFtp.Name = "lbFtp"
        Me.lbFtp.Size = New System.Drawing.Size(24, 13)
        Me.lbFtp.TabIndex = 10
        Me.lbFtp.Text = "0"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(62, 148)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(34, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "FTP"
        '
        'lbMailKonto
        '
        Me.lbMailKonto.AutoSize = True
        Me.lbMailKonto.Location = New System.Drawing.Point(101, 73)
        Me.lbMailKonto.Name = "lbMailKonto"
        Me.lbMailKonto.Size = New System.Drawing.Size(24, 13)
        Me.lbMailKonto.TabIndex = 12
        Me.lbMailKonto.Text = "0"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(62, 88)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(24, 13)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "E-Mail "
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(62, 17)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(24, 13)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "WEB"
        '
        'lvKunde
        '
        Me.lvKunde.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.lvKunde.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chguiid, Me.chUserName, Me.chRealName, Me.chExEmail, Me.chEmailDomain, Me.chEmailKonten, Me.chDNS, Me.chMysql, Me.chWeb, Me.chsubdomain, Me.chFTP, Me.chaktive})
        Me.lvKunde.ContextMenuStrip = Me.cmStripKunde
        Me.lvKunde.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvKunde.FullRowSelect = True
        Me.lvKunde.GridLines = True
        Me.lvKunde.Location = New System.Drawing.Point(3, -24)
        Me.lvKunde.MultiSelect = False
        Me.lvKunde.Name = "lvKunde"
        Me.lvKunde.Size = New System.Drawing.Size(939, 209)
        Me.lvKunde.TabIndex = 0
        Me.lvKunde.UseCompatibleStateImageBehavior = False
        Me.lvKunde.View = System.Windows.Forms.View.Details
        '
        'chguiid
        '
        Me.chguiid.Text = "GUI_ID"
        Me.chguiid.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.chguiid.Width = 0
        '
        'chUserName
        '
        Me.chUserName.Text = "Benutzername"
        Me.chUserName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.chUserName.Width = 101
        '
        'chRealName
        '
        Me.chRealName.Text = "Name"
        Me.chRealName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.chRealName.Width = 80
        '
        'chExEmail
        '
        Me.chExEmail.Text = "AAA Mail"
        Me.chExEmail.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.chExEmail.Width = 120
        '
        'chEmailDomain
        '
        Me.chEmailDomain.Text = "Mail-Domain"
        Me.chEmailDomain.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.chEmailDomain.Width = 72
        '
        'chEmailKonten
        '
        Me.chEmailKonten.Text = "Mail-Konto"
        Me.chEmailKonten.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.chEmailKonten.Width = 70
        '
        'chDNS
        '
        Me.chDNS.Text = "DNS"
        Me.chDNS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.chDNS.Width = 70
        '
        'chMysql
        '
        Me.chMysql.Text = "MySqls"
        Me.chMysql.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.chMysql.Width = 70
        '
        'chWeb
        '
        Me.chWeb.Text = "Web-Domains"
        Me.chWeb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.chWeb.Width = 88
        '
        'chsubdomain
        '
        Me.chsubdomain.Text = "Sub-Domain"
        Me.chsubdomain.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.chsubdomain.Width = 70
        '
        'chFTP
        '
        Me.chFTP.Text = "FTP"
        Me.chFTP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.chFTP.Width = 70
        '
        'chaktive
        '
        Me.chaktive.Text = "Aktiv"
        Me.chaktive.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmStripKunde
        '
        Me.cmStripKunde.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BenutzerTSM, Me.BenutzerNeuToolStripMenuItem, Me.BenutzerBearbeitenToolStripMenuItem, Me.BenutzerPasswortÄndernToolStripMenuItem, Me.BenutzerLöschenToolStripMenuItem})
        Me.cmStripKunde.Name = "cmStrip"
        Me.cmStripKunde.Size = New System.Drawing.Size(252, 70)
        '
        'BenutzerTSM
        '
        Me.BenutzerTSM.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DaktivierenTSM, Me.AktivierenTSM})
        Me.BenutzerTSM.Name = "BenutzerTSM"
        Me.BenutzerTSM.Size = New System.Drawing.Size(251, 22)
        Me.BenutzerTSM.Text = "&Benutzer"
        '
        'DaktivierenTSM
        '
        Me.DaktivierenTSM.CheckOnClick = True
        Me.DaktivierenTSM.Name = "DaktivierenTSM"
        Me.DaktivierenTSM.Size = New System.Drawing.Size(251, 22)
        Me.DaktivierenTSM.Text = "&Deaktivieren"
        '
        'AktivierenTSM
        '
        Me.AktivierenTSM.CheckOnClick = True
        Me.AktivierenTSM.Name = "AktivierenTSM"
        Me.AktivierenTSM.Size = New System.Drawing.Size(251, 22)
        Me.AktivierenTSM.Text = "&Aktivieren"
        '
        'BenutzerNeuToolStripMenuItem
        '
        Me.BenutzerNeuToolStripMenuItem.Name = "BenutzerNeuToolStripMenuItem"
        Me.BenutzerNeuToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.BenutzerNeuToolStripMenuItem.Text = "Benutzer neu"
        '
        'BenutzerBearbeitenToolStripMenuItem
        '
        Me.BenutzerBearbeitenToolStripMenuItem.Name = "BenutzerBearbeitenToolStripMenuItem"
        Me.BenutzerBearbeitenToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.BenutzerBearbeitenToolStripMenuItem.Text = "Benutzer bearbeiten"
        '
        'BenutzerPasswortÄndernToolStripMenuItem
        '
        Me.BenutzerPasswortÄndernToolStripMenuItem.Name = "BenutzerPasswortÄndernToolStripMenuItem"
        Me.BenutzerPasswortÄndernToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.BenutzerPasswortÄndernToolStripMenuItem.Text = "Benutzer Passwort ändern"
        '
        'BenutzerLöschenToolStripMenuItem
        '
        Me.BenutzerLöschenToolStripMenuItem.Name = "BenutzerLöschenToolStripMenuItem"
        Me.BenutzerLöschenToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.BenutzerLöschenToolStripMenuItem.Text = "Benutzer löschen"
        '
        'tcbEinstellungen
        '
        Me.tcbEinstellungen.BackColor = System.Drawing.Color.White
        Me.tcbEinstellungen.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tcbEinstellungen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tcbEinstellungen.ForeColor = System.Drawing.SystemColors.ControlText
        Me.tcbEinstellungen.Location = New System.Drawing.Point(4, 29)
        Me.tcbEinstellungen.Name = "tcbEinstellungen"
        Me.tcbEinstellungen.Size = New System.Drawing.Size(944, 215)
        Me.tcbEinstellungen.TabIndex = 12
        Me.tcbEinstellungen.Text = "Einstellungen"
        '
        'cmdCloseGARLETO
        '
        Me.cmdCloseGARLETO.Location = New System.Drawing.Point(1, 3)
        Me.cmdCloseGARLETO.Name = "cmdCloseGARLETO"
        Me.cmdCloseGARLETO.Size = New System.Drawing.Size(95, 205)
        Me.cmdCloseGARLETO.TabIndex = 38
        Me.cmdCloseGARLETO.Text = "&Exit"
        Me.cmdCloseGARLETO.UseVisualStyleBackColor = True
        '
        'tim_Start_Thread
        '
        Me.tim_Start_Thread.Interval = 1000
        '
        'llbCronJobAusführen
        '
        Me.llbCronJobAusführen.AutoSize = True
        Me.llbCronJobAusführen.Location = New System.Drawing.Point(1, 76)
        Me.llbCronJobAusführen.Name = "llbCronJobAusführen"
        Me.llbCronJobAusführen.Size = New System.Drawing.Size(97, 45)
        Me.llbCronJobAusführen.TabIndex = 31
        Me.llbCronJobAusführen.TabStop = True
        Me.llbCronJobAusführen.Text = "Cron Start und Stop"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(952, 555)
        Me.Controls.Add(Me.llbCronJobAusführen)
        Me.Controls.Add(Me.cmdCloseGARLETO)
        Me.Controls.Add(Me.tbchaupt)
        Me.Controls.Add(Me.SSGarletoHaupt)
        Me.Controls.Add(Me.lbGarletoHauptSprachLabel)
        Me.Controls.Add(Me.cbSprachEinstellung)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Server Info"
        Me.SSGarletoHaupt.ResumeLayout(False)
        Me.SSGarletoHaupt.PerformLayout()
        Me.tbchaupt.ResumeLayout(False)
        Me.tpServerInfo.ResumeLayout(False)
        Me.tpServerInfo.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.tpDomain.ResumeLayout(False)
        Me.tpDomain.PerformLayout()
        Me.tbcWeb.ResumeLayout(False)
        Me.tpDomainWWW.ResumeLayout(False)
        Me.cmStriptWebDomain.ResumeLayout(False)
        Me.tpEmail.ResumeLayout(False)
        Me.tbcEmail.ResumeLayout(False)
        Me.tbcKunde.ResumeLayout(False)
        Me.gbAnzahl.ResumeLayout(False)
        Me.gbAnzahl.PerformLayout()
        Me.cmStripKunde.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SSGarletoHaupt As System.Windows.Forms.StatusStrip
    Friend WithEvents tsslGarletoHauptProgressbarLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents cbSprachEinstellung As System.Windows.Forms.ComboBox
    Friend WithEvents lbGarletoHauptSprachLabel As System.Windows.Forms.Label
    Friend WithEvents ttIspHaupt As System.Windows.Forms.ToolTip
    Friend WithEvents tbchaupt As System.Windows.Forms.TabControl
    Friend WithEvents tpServerInfo As System.Windows.Forms.TabPage
    Friend WithEvents tpDomain As System.Windows.Forms.TabPage
    Friend WithEvents tbcWeb As System.Windows.Forms.TabControl
    Friend WithEvents tpDomainWWW As System.Windows.Forms.TabPage
    Friend WithEvents tpEmail As System.Windows.Forms.TabPage
    Friend WithEvents tbcEmail As System.Windows.Forms.TabControl
    Friend WithEvents tpEmailDomain As System.Windows.Forms.TabPage
    Friend WithEvents tpEmailKonten As System.Windows.Forms.TabPage
    Friend WithEvents tpSubDomain As System.Windows.Forms.TabPage
    Friend WithEvents tpFTP As System.Windows.Forms.TabPage
    Friend WithEvents tpMySql As System.Windows.Forms.TabPage
    Friend WithEvents tbcDNS As System.Windows.Forms.TabPage
    Friend WithEvents tbcKunde As System.Windows.Forms.TabPage
    Friend WithEvents tcbEinstellungen As System.Windows.Forms.TabPage
    Friend WithEvents cmdCloseGARLETO As System.Windows.Forms.Button
    Friend WithEvents lvWwwDomainTld As System.Windows.Forms.ListView
    Friend WithEvents cmlBenutzername As System.Windows.Forms.ColumnHeader
    Friend WithEvents cmlWebSeitenName As System.Windows.Forms.ColumnHeader
    Friend WithEvents lvKunde As System.Windows.Forms.ListView
    Friend WithEvents chguiid As System.Windows.Forms.ColumnHeader
    Friend WithEvents chUserName As System.Windows.Forms.ColumnHeader
    Friend WithEvents chRealName As System.Windows.Forms.ColumnHeader
    Friend WithEvents chExEmail As System.Windows.Forms.ColumnHeader
    Friend WithEvents chEmailDomain As System.Windows.Forms.ColumnHeader
    Friend WithEvents chEmailKonten As System.Windows.Forms.ColumnHeader
    Friend WithEvents chDNS As System.Windows.Forms.ColumnHeader
    Friend WithEvents chMysql As System.Windows.Forms.ColumnHeader
    Friend WithEvents chWeb As System.Windows.Forms.ColumnHeader
    Friend WithEvents chsubdomain As System.Windows.Forms.ColumnHeader
    Friend WithEvents chFTP As System.Windows.Forms.ColumnHeader
    Friend WithEvents chaktive As System.Windows.Forms.ColumnHeader
    Friend WithEvents cmStripKunde As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents BenutzerTSM As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DaktivierenTSM As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AktivierenTSM As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents chGuiIdDomain As System.Windows.Forms.ColumnHeader
    Friend WithEvents chaktivDomain As System.Windows.Forms.ColumnHeader
    Friend WithEvents BenutzerNeuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BenutzerLöschenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BenutzerBearbeitenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BenutzerPasswortÄndernToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lvsystemProtokoll As System.Windows.Forms.ListView
    Friend WithEvents chServerInfoGuiid As System.Windows.Forms.ColumnHeader
    Friend WithEvents chServerInfoAufgabe As System.Windows.Forms.ColumnHeader
    Friend WithEvents chServerInfoTimeStamp As System.Windows.Forms.ColumnHeader
    Friend WithEvents chSystemProtokollWer As System.Windows.Forms.ColumnHeader
    Friend WithEvents tim_Start_Thread As System.Windows.Forms.Timer
    Friend WithEvents llbCronJobAusführen As System.Windows.Forms.LinkLabel
    Friend WithEvents gbAnzahl As System.Windows.Forms.GroupBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents lbSubDomain As System.Windows.Forms.Label
    Friend WithEvents lbWebDomain As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lbMysql As System.Windows.Forms.Label
    Friend WithEvents lbMailDomain As System.Windows.Forms.Label
    Friend WithEvents lbDns As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lbFtp As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lbMailKonto As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tsslbOnlineOfline As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lblProcessorLast As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lblFestplattenGroesse As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lblServerVersion As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblUhrzeitAktuell As System.Windows.Forms.Label
    Friend WithEvents cmStriptWebDomain As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents cmsWebseitenAktivDeaktiv As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsWebseiteNeu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsWebseiteBearbeiten As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsWebseiteLöschen As System.Windows.Forms.ToolStripMenuItem
End Class
End Namespace
