Namespace a
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PasswortAendern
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tbaltePw = New System.Windows.Forms.TextBox()
        Me.tbNeuesPw = New System.Windows.Forms.TextBox()
        Me.tbNeuesPwW = New System.Windows.Forms.TextBox()
        Me.tbBenutzerNameÄndern = New System.Windows.Forms.TextBox()
        Me.lbBenutzernameÄndern = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(12, 330)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(346, 61)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(12, 386)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(96, 55)
        Me.Cancel_Button.TabIndex = 5
        Me.Cancel_Button.Text = "&Cancel"
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OK_Button.Location = New System.Drawing.Point(114, 386)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(142, 55)
        Me.OK_Button.TabIndex = 4
        Me.OK_Button.Text = "&OK"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(76, 13)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Altes Passwort:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(9, 62)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(89, 13)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Neues Passwort:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(9, 110)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(106, 13)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Neues Passwort:"
        '
        'tbaltePw
        '
        Me.tbaltePw.Location = New System.Drawing.Point(114, 22)
        Me.tbaltePw.Name = "tbaltePw"
        Me.tbaltePw.Size = New System.Drawing.Size(209, 20)
        Me.tbaltePw.TabIndex = 2
        '
        'tbNeuesPw
        '
        Me.tbNeuesPw.Location = New System.Drawing.Point(114, 58)
        Me.tbNeuesPw.Name = "tbNeuesPw"
        Me.tbNeuesPw.Size = New System.Drawing.Size(209, 20)
        Me.tbNeuesPw.TabIndex = 0
        '
        'tbNeuesPwW
        '
        Me.tbNeuesPwW.Location = New System.Drawing.Point(114, 103)
        Me.tbNeuesPwW.Name = "tbNeuesPwW"
        Me.tbNeuesPwW.Size = New System.Drawing.Size(209, 20)
        Me.tbNeuesPwW.TabIndex = 1
        '
        'tbBenutzerNameÄndern
        '
        Me.tbBenutzerNameÄndern.Enabled = False
        Me.tbBenutzerNameÄndern.Location = New System.Drawing.Point(114, 228)
        Me.tbBenutzerNameÄndern.Name = "tbBenutzerNameÄndern"
        Me.tbBenutzerNameÄndern.Size = New System.Drawing.Size(209, 20)
        Me.tbBenutzerNameÄndern.TabIndex = 12
        '
        'lbBenutzernameÄndern
        '
        Me.lbBenutzernameÄndern.AutoSize = True
        Me.lbBenutzernameÄndern.Location = New System.Drawing.Point(12, 229)
        Me.lbBenutzernameÄndern.Name = "lbBenutzernameÄndern"
        Me.lbBenutzernameÄndern.Size = New System.Drawing.Size(89, 13)
        Me.lbBenutzernameÄndern.TabIndex = 13
        Me.lbBenutzernameÄndern.Text = "Neuer Benutzername:"
        '
        'PasswortAendern
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(370, 453)
        Me.ControlBox = False
        Me.Controls.Add(Me.tbBenutzerNameÄndern)
        Me.Controls.Add(Me.lbBenutzernameÄndern)
        Me.Controls.Add(Me.tbNeuesPwW)
        Me.Controls.Add(Me.tbNeuesPw)
        Me.Controls.Add(Me.tbaltePw)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PasswortAendern"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = SymbolFactory.CheckDialog(9724)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tbaltePw As System.Windows.Forms.TextBox
    Friend WithEvents tbNeuesPw As System.Windows.Forms.TextBox
    Friend WithEvents tbNeuesPwW As System.Windows.Forms.TextBox
    Friend WithEvents tbBenutzerNameÄndern As System.Windows.Forms.TextBox
    Friend WithEvents lbBenutzernameÄndern As System.Windows.Forms.Label

End Class
End Namespace
