Namespace a
''' <summary>IconSet's saved data back into its boxes.</summary>
Module AssistantProvider
    Public Sub CheckDialog()
        My.Forms.IconSet.tbExternEmailAdresse.Text = My.Settings.Email
        My.Forms.IconSet.tbGuiId.Text = If(My.Settings.GuiId = 0, "", CStr(My.Settings.GuiId))
        My.Forms.IconSet.tbSSPfad.Text = My.Settings.Skriptpfad
    End Sub
End Module
End Namespace
