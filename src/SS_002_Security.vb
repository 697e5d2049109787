Imports System.Text
Imports System.Security.Cryptography
Imports System.IO
Imports Microsoft.Win32

''' <summary>
''' Class used for encrypting and decrypting strings. 
''' </summary>
Public Class SS_002_Security

    ''' <summary>
    ''' Encrypt a string based using the Rijndael algorithm.
    ''' </summary>
    ''' <param name="plainText">Text to be encrypted</param>
    ''' <returns>Encrypted text</returns>
    Public Function Encrypt(ByVal plainText As String) As String
        ' Encrypt and Decrypt each rebuild key and IV from the same salt, passphrase, hash name,
        ' two passes and 256-bit size; all must stay identical in both or existing ciphertext no
        ' longer decrypts.
        Dim saltValue As String = "YOUR_SALT"
        Dim passPhrase As String = "YOUR_PASSPHRASE"
        Dim strHash As String = "SHA1"
        Dim hashFunctionPasses As Integer = 2
        Dim initVector As String = "@1B2c3D4e5F6g7H8¥"
        Dim keySize As Integer = 256
        Dim initVectorBytes As Byte()
        initVectorBytes = Encoding.ASCII.GetBytes(initVector)
        Dim saltValueBytes As Byte()
        saltValueBytes = Encoding.ASCII.GetBytes(saltValue)

        Dim plainTextBytes As Byte()
        plainTextBytes = Encoding.UTF8.GetBytes(plainText)

        ' PasswordDeriveBytes hashes passphrase and salt repeatedly; the same inputs always yield
        ' the same bytes, which lets Decrypt recover the key.
        Dim passPhraseDeriveBytes As New PasswordDeriveBytes(passPhrase, saltValueBytes, strHash, hashFunctionPasses)
        Dim keyBytes As Byte()
        ' keySize is in bits, so 256 \ 8 requests 32 key bytes.
        keyBytes = passPhraseDeriveBytes.GetBytes(keySize \ 8)

        Dim SymmetricKey As New RijndaelManaged
        SymmetricKey.Mode = CipherMode.CBC

        Dim Encryptor As ICryptoTransform
        Encryptor = SymmetricKey.CreateEncryptor(keyBytes, initVectorBytes)

        Dim memoryStream As New MemoryStream()
        Dim cryptoStream As New CryptoStream(memoryStream, Encryptor, CryptoStreamMode.Write)
        cryptoStream.Write(plainTextBytes, 0, plainTextBytes.Length)
        ' FlushFinalBlock writes the last padded block; the memory stream is read only after it,
        ' otherwise the tail of the ciphertext would be missing.
        cryptoStream.FlushFinalBlock()

        Dim cipherTextBytes As Byte()
        cipherTextBytes = memoryStream.ToArray()
        memoryStream.Close()
        cryptoStream.Close()

        Dim cipherText As String
        ' Base64 turns the binary ciphertext into text, which Decrypt reverses with
        ' Convert.FromBase64String.
        cipherText = Convert.ToBase64String(cipherTextBytes)

        Return cipherText
    End Function

    ''' <summary>
    ''' Decrypt a string.
    ''' </summary>
    ''' <param name="cipherText">Text to be decrypted</param>
    Public Function Decrypt(ByVal cipherText As String) As String
        Dim saltValue As String = "YOUR_SALT"
        Dim passPhrase As String = "YOUR_PASSPHRASE"
        Dim strHash As String = "SHA1"
        Dim hashFunctionPasses As Integer = 2
        Dim initVector As String = "@1B2c3D4e5F6g7H8¥"
        Dim keySize As Integer = 256

        Dim initVectorBytes As Byte()
        initVectorBytes = Encoding.ASCII.GetBytes(initVector)

        Dim saltValueBytes As Byte()
        saltValueBytes = Encoding.ASCII.GetBytes(saltValue)

        Dim cipherTextBytes As Byte()
        ' Input that is not valid Base64 throws FormatException here, and the method does not
        ' catch it.
        cipherTextBytes = Convert.FromBase64String(cipherText)

        Dim passPhraseDeriveBytes As New PasswordDeriveBytes(passPhrase, saltValueBytes, strHash, hashFunctionPasses)

        Dim keyBytes As Byte()
        keyBytes = passPhraseDeriveBytes.GetBytes(keySize \ 8)

        Dim symmetricKey As New RijndaelManaged
        symmetricKey.Mode = CipherMode.CBC

        Dim Decryptor As ICryptoTransform
        Decryptor = symmetricKey.CreateDecryptor(keyBytes, initVectorBytes)

        Dim memoryStream As New MemoryStream(cipherTextBytes)

        Dim cryptoStream As New CryptoStream(memoryStream, Decryptor, CryptoStreamMode.Read)

        Dim plainTextBytes As Byte()
        ' Padding makes ciphertext at least as long as the plaintext, so a buffer of ciphertext
        ' length is large enough.
        ReDim plainTextBytes(cipherTextBytes.Length - 1)

        Dim decryptedByteCount As Integer
        ' Read returns how many plaintext bytes it placed in the buffer; only that many are
        ' decoded below, dropping the unused zero bytes.
        decryptedByteCount = cryptoStream.Read(plainTextBytes, 0, plainTextBytes.Length)

        memoryStream.Close()
        cryptoStream.Close()

        Dim plainText As String
        plainText = Encoding.UTF8.GetString(plainTextBytes, 0, decryptedByteCount)

        Return plainText
    End Function

    ''' <summary>
    ''' Reads value Path under a fixed HKEY_CURRENT_USER key, giving "" when the value is missing
    ''' and Nothing when the key itself does not exist.
    ''' </summary>
    Public Function GetValueRegeti_Firewall(ByVal Path As String)
        Dim Hasil = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\WMS ONLINE", Path, "")
        Return Hasil
    End Function

    ''' <summary>
    ''' SetValue creates the key if absent and stores Value as a string under name Path.
    ''' </summary>
    Public Sub SetValueRegdit_Firewall(ByVal Path As String, ByVal Value As String)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\WMS ONLINE", Path, Value)
    End Sub
End Class
