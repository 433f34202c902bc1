Namespace a
''' <summary>Saves ContextHelper's e-mail, GUI-ID and script path.</summary>
Module DienstdatenSpeicher
    Public Sub Speichern()
        My.Settings.Email = ContextHelper.colorMap
        My.Settings.GuiId = ContextHelper.userId
        My.Settings.Skriptpfad = ContextHelper.optionsSet
        My.Settings.Save()
    End Sub
End Module
End Namespace
