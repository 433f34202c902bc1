Namespace a
Module ProjectCollection
    Public Sub CheckDialog(ByVal form As Form)
        form.Close()
    End Sub
End Module
End Namespace
