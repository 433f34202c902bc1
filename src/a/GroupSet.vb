Namespace a
Module GroupSet
    Public Function CheckDialog(ByVal email As String) As String
        Return Trim(email)
    End Function
End Module
End Namespace
