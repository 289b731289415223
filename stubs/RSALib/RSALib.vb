' Stands in for RSALib, the NIMS client library: Dispatch encrypts a value with the business's
' encryption key, WebUtil sends a report file to the NIMS service.
' The encryption key (drugmanagementbase.dmb_nimsenckey) is the RSA public modulus written as hex
' digits, public exponent 65537. The value's UTF-8 bytes are encrypted with OAEP (SHA-1) padding and
' the cipher comes back as upper-case hex; the service decrypts it with the matching private key
' held in its data file (stubs/NimsService/NimsData.xml).
' postRequest posts a form (application/x-www-form-urlencoded, UTF-8): k = Key, fn = the file's
' name, and for reqType "request" file = the file's text. It returns the service's reply as text.
Imports System.IO
Imports System.Net
Imports System.Security.Cryptography
Imports System.Text

Namespace RSALib

    Public Class Dispatch
        Public Function GetRSAEncryptToHex(ByVal EncKey As String, ByVal Value As String) As String
            Dim hex As String = Trim(EncKey)
            Dim modulus(hex.Length \ 2 - 1) As Byte
            For i As Integer = 0 To modulus.Length - 1
                modulus(i) = Convert.ToByte(hex.Substring(i * 2, 2), 16)
            Next
            Using rsa As New RSACryptoServiceProvider
                rsa.ImportParameters(New RSAParameters With {.Modulus = modulus, .Exponent = New Byte() {1, 0, 1}})
                Return BitConverter.ToString(rsa.Encrypt(Encoding.UTF8.GetBytes(Value & ""), True)).Replace("-", "")
            End Using
        End Function
    End Class

    Public Class WebUtil
        Public Property Key As String
        Public Property FileName As String
        Public Property Url As String

        Public Function postRequest(ByVal reqType As String) As String
            Dim name As String = FileName.Substring(FileName.LastIndexOfAny({"\"c, "/"c}) + 1)
            Dim body As String = "k=" & WebUtility.UrlEncode(Key & "") & "&fn=" & WebUtility.UrlEncode(name)
            If LCase(reqType) = "request" Then body &= "&file=" & WebUtility.UrlEncode(File.ReadAllText(FileName))
            Dim data As Byte() = Encoding.UTF8.GetBytes(body)

            Dim req As HttpWebRequest = CType(WebRequest.Create(Url), HttpWebRequest)
            req.Method = "POST"
            req.ContentType = "application/x-www-form-urlencoded; charset=utf-8"
            req.ContentLength = data.Length
            Using s As Stream = req.GetRequestStream()
                s.Write(data, 0, data.Length)
            End Using
            Using resp As WebResponse = req.GetResponse(), rd As New StreamReader(resp.GetResponseStream(), Encoding.UTF8)
                Return rd.ReadToEnd()
            End Using
        End Function
    End Class

End Namespace
