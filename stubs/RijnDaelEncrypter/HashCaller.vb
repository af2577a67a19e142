' Stand-in for the outside RijnDaelEncrypter library, which can't be had here. It holds only what
' quaneRex calls: HashCaller.strEncrypt and strDecrypt, a reversible Rijndael (AES) encryption of
' text to Base64 and back, so that strDecrypt(strEncrypt(s)) = s.
Imports System.IO
Imports System.Security.Cryptography
Imports System.Text

Namespace RijnDaelEncrypter
    Public Class HashCaller
        Private Shared ReadOnly Salt As Byte() = Encoding.ASCII.GetBytes("RijnDaelEncrypter")

        Private Function NewRijndael() As RijndaelManaged
            Dim r As New RijndaelManaged
            Dim derive As New Rfc2898DeriveBytes("HashCaller", Salt, 1000)
            r.Key = derive.GetBytes(32)
            r.IV = derive.GetBytes(16)
            Return r
        End Function

        Public Function strEncrypt(ByVal s As String) As String
            Using r As RijndaelManaged = NewRijndael(), ms As New MemoryStream
                Using cs As New CryptoStream(ms, r.CreateEncryptor(), CryptoStreamMode.Write)
                    Dim b As Byte() = Encoding.UTF8.GetBytes(s)
                    cs.Write(b, 0, b.Length)
                End Using
                Return Convert.ToBase64String(ms.ToArray())
            End Using
        End Function

        Public Function strDecrypt(ByVal s As String) As String
            Using r As RijndaelManaged = NewRijndael()
                Dim b As Byte() = Convert.FromBase64String(s)
                Return Encoding.UTF8.GetString(r.CreateDecryptor().TransformFinalBlock(b, 0, b.Length))
            End Using
        End Function
    End Class
End Namespace
