Module crypt
    Public Function EncryptString128Bit(ByVal vstrTextToBeEncrypted As String,
                                        ByVal vstrEncryptionKey As String) As String


        Dim bytValue() As Byte
        Dim bytKey() As Byte
        Dim bytEncoded() As Byte
        Dim bytIV() As Byte = {121, 241, 10, 1, 132, 74, 11, 39, 255, 91, 45, 78, 14, 211, 22, 62}
        Dim intLength As Integer
        Dim intRemaining As Integer
        Dim objMemoryStream As New System.IO.MemoryStream
        Dim objCryptoStream As System.Security.Cryptography.CryptoStream
        Dim objRijndaelManaged As System.Security.Cryptography.RijndaelManaged

        'We are going to strip out all Null Characters so they do not cause problems at decrypt time.
        vstrTextToBeEncrypted = StripNullCharacters(vstrTextToBeEncrypted)

        'Convert the incoming string into a byte array that we can work with
        bytValue = System.Text.Encoding.UTF8.GetBytes(vstrTextToBeEncrypted.ToCharArray)

        'Get the length of the Key String (SaltKey)-- must be 32 bytes
        intLength = Len(vstrEncryptionKey)

        If intLength >= 32 Then
            vstrEncryptionKey = Left(vstrEncryptionKey, 32)
        Else
            intLength = Len(vstrEncryptionKey)
            intRemaining = 32 - intLength
            vstrEncryptionKey = vstrEncryptionKey & StrDup(intRemaining, "X")
        End If


        'Convert the SaltKey into a Byte Array
        bytKey = System.Text.Encoding.ASCII.GetBytes(vstrEncryptionKey.ToCharArray)

        'Create an instance of the IV based Encryption
        objRijndaelManaged = New System.Security.Cryptography.RijndaelManaged

        'Try to encrypt the string
        Try
            'Create an Encryptor from the current SaltKey and IV
            objCryptoStream = New System.Security.Cryptography.CryptoStream(objMemoryStream, objRijndaelManaged.CreateEncryptor(bytKey, _
                bytIV), System.Security.Cryptography.CryptoStreamMode.Write)

            'Write the encrypted information to the stream
            objCryptoStream.Write(bytValue, 0, bytValue.Length)
            objCryptoStream.FlushFinalBlock()

            'Convert the results back into the string
            bytEncoded = objMemoryStream.ToArray
            objMemoryStream.Close()
            objCryptoStream.Close()
        Catch
        End Try

        'Convert from Binary to String for storage in the Database
        EncryptString128Bit = System.Convert.ToBase64String(bytEncoded)

    End Function

    Public Function DecryptString128Bit(ByVal vstrStringToBeDecrypted As String, ByVal vstrDecryptionKey As String) As String


        Dim bytDataToBeDecrypted As Byte()
        Dim bytTemp As Byte()
        Dim bytIV() As Byte = {121, 241, 10, 1, 132, 74, 11, 39, 255, 91, 45, 78, 14, 211, 22, 62}
        Dim bytKey() As Byte
        Dim intLength As Integer
        Dim intRemaining As Integer
        Dim objMemoryStream As System.IO.MemoryStream
        Dim objCryptoStream As System.Security.Cryptography.CryptoStream
        Dim objRijndaelManaged As System.Security.Cryptography.RijndaelManaged

        'make a new instance of the RijndaelManaged Class
        objRijndaelManaged = New System.Security.Cryptography.RijndaelManaged

        'Convert the Data to Decrypt into a Byte Array for processing
        bytDataToBeDecrypted = System.Convert.FromBase64String(vstrStringToBeDecrypted)

        'Get the length of the Key String (SaltKey)-- must be 32 bytes
        intLength = Len(vstrDecryptionKey)

        If intLength >= 32 Then
            vstrDecryptionKey = Microsoft.VisualBasic.Left(vstrDecryptionKey, 32)
        Else
            intLength = Len(vstrDecryptionKey)
            intRemaining = 32 - intLength
            vstrDecryptionKey = vstrDecryptionKey & StrDup(intRemaining, "X")
        End If

        'Convert the SaltKey into a Byte Array
        bytKey = System.Text.Encoding.ASCII.GetBytes(vstrDecryptionKey.ToCharArray)

        ReDim bytTemp(bytDataToBeDecrypted.Length)

        'Create a new MemoryStream using the passed
        'array of encrypted data
        objMemoryStream = New System.IO.MemoryStream(bytDataToBeDecrypted)

        'Create a CryptoStream using the Memory Stream and the passed Key and Initialization Vector (IV)
        Try
            objCryptoStream = New System.Security.Cryptography.CryptoStream(objMemoryStream, objRijndaelManaged.CreateDecryptor(bytKey, bytIV), System.Security.Cryptography.CryptoStreamMode.Read)

            'Read in the decrypted information into an array.
            objCryptoStream.Read(bytTemp, 0, bytTemp.Length)
            objCryptoStream.FlushFinalBlock()
            objMemoryStream.Close()
            objCryptoStream.Close()
        Catch ex As System.Security.Cryptography.CryptographicException
            'A wrong key fails the padding check of the last block: nothing is given back.
            Return String.Empty
        Catch
        End Try
        'Return result
        Return StripNullCharacters(System.Text.Encoding.UTF8.GetString(bytTemp))

    End Function

    Public Function StripNullCharacters(ByVal vstrStringWithNulls As String) As String
        Dim intPosition As Integer
        Dim strStringWithOutNulls As String
        intPosition = 1
        strStringWithOutNulls = vstrStringWithNulls

        Do While intPosition > 0
            intPosition = InStr(intPosition, strStringWithOutNulls, vbNullChar)
            If intPosition > 0 Then
                strStringWithOutNulls = Left(strStringWithOutNulls, intPosition - 1) & Right(strStringWithOutNulls, Len(strStringWithOutNulls) - intPosition)
            End If
            If intPosition > strStringWithOutNulls.Length Then
                Exit Do
            End If
        Loop
        Return strStringWithOutNulls
    End Function

End Module
