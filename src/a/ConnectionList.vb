Namespace a
Module ConnectionList
    Public Function CheckDialog(ByVal guiIdText As String) As Integer
        Return CInt(Val(guiIdText))
    End Function
End Module
End Namespace
