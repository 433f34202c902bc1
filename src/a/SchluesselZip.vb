Imports System.Text
Imports Ionic.Zip

Namespace a
Module SchluesselZip

    ''' <summary>
    ''' Zips the key as guiId.txt at path with the new password in ContextHelper.neuesPasswort, as a
    ''' new customer's key is zipped with its password.
    ''' </summary>
    Public Function Speichern(ByVal key As String, ByVal user As String, ByVal guiId As Integer, ByVal email As String, ByVal flag As Boolean, ByVal path As String) As Boolean
        Try
            Using zip As New ZipFile()
                zip.Encryption = EncryptionAlgorithm.WinZipAes128
                zip.Password = ContextHelper.neuesPasswort
                zip.AddEntry(guiId & ".txt", New UTF8Encoding(True).GetBytes(key))
                zip.Save(path)
            End Using
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

End Module
End Namespace
