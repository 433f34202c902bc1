Namespace a
''' <summary>Saves ContextHelper's e-mail, GUI-ID and script path.</summary>
Module DienstdatenSpeicher
    Public Sub Speichern()
        My.Settings.Email = ContextHelper.externeEmail
        My.Settings.GuiId = ContextHelper.userId
        My.Settings.Skriptpfad = ContextHelper.skriptpfad
        My.Settings.Save()
    End Sub
End Module
End Namespace
