Namespace a
Module Formulare
    Public Sub Schliessen(ByVal form As Form)
        ' DienstdatenFenster calls this once its values are saved.
        form.Close()
    End Sub
End Module
End Namespace
