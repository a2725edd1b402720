Imports System.Security.Cryptography
Imports System.Text

''' <summary>
''' Metni verilen anahtarla Triple DES ile şifreler (Base64 metin) ve geri açar.
''' </summary>
Public Module sifreleme3DES

    ''' <summary>
    ''' The key string is hashed with MD5 into 16 bytes, used as a two-key Triple DES key; ECB mode
    ''' uses no IV.
    ''' </summary>
    Private Function Saglayici(anahtar As String) As TripleDESCryptoServiceProvider
        Using md5 As New MD5CryptoServiceProvider
            Return New TripleDESCryptoServiceProvider With {.Key = md5.ComputeHash(Encoding.UTF8.GetBytes(anahtar)), .Mode = CipherMode.ECB, .Padding = PaddingMode.PKCS7}
        End Using
    End Function

    Public Function Sifrele(metin As String, anahtar As String) As String
        Dim veri As Byte() = Encoding.UTF8.GetBytes(metin)
        Using des As TripleDESCryptoServiceProvider = Saglayici(anahtar)
            ' With ECB and no IV, the same text and key always produce the same Base64 output.
            Return Convert.ToBase64String(des.CreateEncryptor().TransformFinalBlock(veri, 0, veri.Length))
        End Using
    End Function

    ''' <summary>
    ''' Nothing ya da boş metin için "" döner.
    ''' </summary>
    Public Function Ac(sifreliMetin As String, anahtar As String) As String
        If String.IsNullOrEmpty(sifreliMetin) Then Return ""
        ' Input that is not valid Base64 throws FormatException; a wrong key may fail the PKCS7
        ' padding check and throw.
        Dim veri As Byte() = Convert.FromBase64String(sifreliMetin)
        Using des As TripleDESCryptoServiceProvider = Saglayici(anahtar)
            ' The decrypted bytes are read as UTF-8, which matches how Sifrele encodes them.
            Return Encoding.UTF8.GetString(des.CreateDecryptor().TransformFinalBlock(veri, 0, veri.Length))
        End Using
    End Function

End Module
