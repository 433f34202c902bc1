Imports System.Security.Cryptography
Imports System.Text

Namespace a
''' <summary>
''' AES with a key derived from Schluessel; the result is the IV and the cipher text as Base64.
''' </summary>
Module Kodierung

    Private Function AesMit(ByVal Schluessel As String) As Aes
        Dim Verfahren As Aes = System.Security.Cryptography.Aes.Create()
        Using Hash As SHA256 = SHA256.Create()
            Verfahren.Key = Hash.ComputeHash(Encoding.UTF8.GetBytes(Schluessel))
        End Using
        Return Verfahren
    End Function

    Public Function Kodieren(ByRef Eingabe As String, ByVal Schluessel As String) As String
        Using Verfahren As Aes = AesMit(Schluessel)
            Dim Daten() As Byte = Encoding.UTF8.GetBytes(Eingabe)
            Dim Kodiert() As Byte = Verfahren.CreateEncryptor().TransformFinalBlock(Daten, 0, Daten.Length)
            Return Convert.ToBase64String(Verfahren.IV.Concat(Kodiert).ToArray())
        End Using
    End Function

    ''' <summary>
    ''' Gives "" where Eingabe was not encoded with this key.
    ''' </summary>
    Public Function Dekodieren(ByRef Eingabe As String, ByVal Schluessel As String) As String
        Try
            Dim Daten() As Byte = Convert.FromBase64String(Eingabe)
            Using Verfahren As Aes = AesMit(Schluessel)
                Verfahren.IV = Daten.Take(16).ToArray()
                Return Encoding.UTF8.GetString(Verfahren.CreateDecryptor().TransformFinalBlock(Daten, 16, Daten.Length - 16))
            End Using
        Catch ex As Exception
            Return ""
        End Try
    End Function

End Module
End Namespace
