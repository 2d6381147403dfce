Imports System.IO
Imports System.Security.Cryptography
Imports System.Text

''' <summary>
''' Enc produces Base64 ciphertext that Dec turns back into the original text, so both must keep the
''' same passphrase, salt, hash name, iteration count, IV and key size.
''' </summary>
Module encdey

    ''' <summary>
    ''' Encrypts the UTF-8 bytes with Rijndael in CBC mode and returns Base64; for example, 5
    ''' plaintext bytes pad to one 16-byte block, giving 24 Base64 characters.
    ''' </summary>
    Public Function Enc(ByVal plainText As String) As String

        Dim passPhrase As String = "PASSPHRASE_PLACEHOLDER"
        Dim saltValue As String = "SALT_PLACEHOLDER"
        Dim hashAlgorithm As String = "SHA1"
        Dim passwordIterations As Integer = 2
        ' Sixteen ASCII characters give the 16-byte IV that Rijndael's default 128-bit block size
        ' requires.
        Dim initVector As String = "IV_PLACEHOLDER16"
        Dim keySize As Integer = 256

        Dim initVectorBytes As Byte()
        initVectorBytes = Encoding.ASCII.GetBytes(initVector)
        Dim saltValueBytes As Byte()
        saltValueBytes = Encoding.ASCII.GetBytes(saltValue)
        Dim plainTextBytes As Byte()
        plainTextBytes = Encoding.UTF8.GetBytes(plainText)
        Dim password As PasswordDeriveBytes
        password = New PasswordDeriveBytes(passPhrase, saltValueBytes, hashAlgorithm, passwordIterations)
        Dim keyBytes As Byte()
        ' 256 \ 8 = 32 bytes derived from the passphrase and salt, so the cipher uses a 256-bit
        ' key.
        keyBytes = password.GetBytes(keySize \ 8)
        Dim symmetricKey As RijndaelManaged
        symmetricKey = New RijndaelManaged
        symmetricKey.Mode = CipherMode.CBC
        Dim encryptor As ICryptoTransform
        encryptor = symmetricKey.CreateEncryptor(keyBytes, initVectorBytes)
        Dim memoryStream As MemoryStream
        memoryStream = New MemoryStream
        Dim cryptoStream As CryptoStream
        cryptoStream = New CryptoStream(memoryStream, encryptor, CryptoStreamMode.Write)
        cryptoStream.Write(plainTextBytes, 0, plainTextBytes.Length)
        ' Writes the final padded block; without it the trailing partial block would be missing
        ' from the bytes read next.
        cryptoStream.FlushFinalBlock()
        Dim cipherTextBytes As Byte()
        cipherTextBytes = memoryStream.ToArray()
        memoryStream.Close()
        cryptoStream.Close()
        Dim cipherText As String
        cipherText = Convert.ToBase64String(cipherTextBytes)
        Return cipherText
    End Function

    ''' <summary>
    ''' Reverses Enc; input that is not valid Base64 throws from FromBase64String, and text
    ''' encrypted with other settings can throw when padding is checked.
    ''' </summary>
    Public Function Dec(ByVal cipherText As String) As String

        Dim passPhrase As String = "PASSPHRASE_PLACEHOLDER"
        Dim saltValue As String = "SALT_PLACEHOLDER"
        Dim hashAlgorithm As String = "SHA1"
        Dim passwordIterations As Integer = 2
        Dim initVector As String = "IV_PLACEHOLDER16"
        Dim keySize As Integer = 256

        Dim initVectorBytes As Byte()
        initVectorBytes = Encoding.ASCII.GetBytes(initVector)
        Dim saltValueBytes As Byte()
        saltValueBytes = Encoding.ASCII.GetBytes(saltValue)
        Dim cipherTextBytes As Byte()
        cipherTextBytes = Convert.FromBase64String(cipherText)
        Dim password As PasswordDeriveBytes
        password = New PasswordDeriveBytes(passPhrase, saltValueBytes, hashAlgorithm, passwordIterations)
        Dim keyBytes As Byte()
        keyBytes = password.GetBytes(keySize \ 8)
        Dim symmetricKey As RijndaelManaged
        symmetricKey = New RijndaelManaged
        symmetricKey.Mode = CipherMode.CBC
        Dim decryptor As ICryptoTransform
        decryptor = symmetricKey.CreateDecryptor(keyBytes, initVectorBytes)
        Dim memoryStream As MemoryStream
        memoryStream = New MemoryStream(cipherTextBytes)
        Dim cryptoStream As CryptoStream
        cryptoStream = New CryptoStream(memoryStream, decryptor, CryptoStreamMode.Read)
        Dim plainTextBytes As Byte()
        ' Sized to the ciphertext length because removing padding only shrinks the data.
        ReDim plainTextBytes(cipherTextBytes.Length - 1)
        Dim decryptedByteCount As Integer
        decryptedByteCount = cryptoStream.Read(plainTextBytes, 0, plainTextBytes.Length)
        memoryStream.Close()
        cryptoStream.Close()
        Dim plainText As String
        ' Decodes only the decryptedByteCount bytes produced, dropping the unused tail of the
        ' buffer.
        plainText = Encoding.UTF8.GetString(plainTextBytes, 0, decryptedByteCount)
        Return plainText
    End Function

End Module
