Namespace a
Module EmailEingabe
    Public Function Bereinigt(ByVal email As String) As String
        ' Trim removes only leading and trailing spaces; inner spaces stay.
        Return Trim(email)
    End Function
End Module
End Namespace
