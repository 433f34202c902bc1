Imports System.Security.Cryptography
Imports System.Text

Namespace a
Module PasswortHash

    ''' <summary>The password's SHA-256 hash as hex, as schluessel stores it.</summary>
    Public Function Berechnen(ByVal password As String) As String
        Using Hash As SHA256 = SHA256.Create()
            Return String.Concat(Hash.ComputeHash(Encoding.UTF8.GetBytes(password)).Select(Function(b) b.ToString("x2")))
        End Using
    End Function

End Module
End Namespace
