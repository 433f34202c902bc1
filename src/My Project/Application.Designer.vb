Namespace My

    Partial Friend Class MyApplication

        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
        End Sub

        ' Closing the login form ends the program.
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.My.Forms.frmLogin
        End Sub

    End Class

End Namespace
