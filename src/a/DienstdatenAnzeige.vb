Namespace a
''' <summary>DienstdatenFenster's saved data back into its boxes.</summary>
Module DienstdatenAnzeige
    Public Sub Laden()
        My.Forms.DienstdatenFenster.tbExternEmailAdresse.Text = My.Settings.Email
        ' A stored GuiId of 0 shows as an empty box, which DienstdatenFenster's save button then
        ' treats as missing.
        My.Forms.DienstdatenFenster.tbGuiId.Text = If(My.Settings.GuiId = 0, "", CStr(My.Settings.GuiId))
        My.Forms.DienstdatenFenster.tbSSPfad.Text = My.Settings.Skriptpfad
    End Sub
End Module
End Namespace
