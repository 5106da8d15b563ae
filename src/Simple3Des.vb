''' <summary>
''' TripleDES string encryption. The key and IV are cut from the SHA-256 hash of the key text, and
''' the encrypted bytes travel as Base64. Text encrypted under another key does not decrypt here.
''' </summary>
Public NotInheritable Class Simple3Des
    Private ReadOnly TripleDes As New Security.Cryptography.TripleDESCryptoServiceProvider

    Public Sub New(ByVal key As String)
        Dim hash() As Byte = Security.Cryptography.SHA256.Create().ComputeHash(System.Text.Encoding.Unicode.GetBytes(key))
        TripleDes.Key = hash.Take(24).ToArray()
        TripleDes.IV = hash.Skip(24).ToArray()
    End Sub

    Public Function EncryptData(ByVal plaintext As String) As String
        Dim data() As Byte = System.Text.Encoding.Unicode.GetBytes(plaintext)
        Return Convert.ToBase64String(TripleDes.CreateEncryptor().TransformFinalBlock(data, 0, data.Length))
    End Function

    Public Function DecryptData(ByVal encryptedtext As String) As String
        Dim data() As Byte = Convert.FromBase64String(encryptedtext)
        Return System.Text.Encoding.Unicode.GetString(TripleDes.CreateDecryptor().TransformFinalBlock(data, 0, data.Length))
    End Function
End Class
