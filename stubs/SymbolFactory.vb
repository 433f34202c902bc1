' Stand-in for the program's hidden string table, which is not part of this code: it gives the
' number in brackets and no text.
Namespace a
Module SymbolFactory

    Public Function CheckDialog(ByVal number As Integer) As String
        Return "[" & number & "]"
    End Function

End Module
End Namespace
