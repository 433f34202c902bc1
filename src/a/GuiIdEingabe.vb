Namespace a
Module GuiIdEingabe
    Public Function AlsZahl(ByVal guiIdText As String) As Integer
        ' Val reads leading digits: "12ab" gives 12, "" gives 0.
        Return CInt(Val(guiIdText))
    End Function
End Module
End Namespace
