Imports System.IO

''' <summary>
''' Encrypts and decrypts strings, DataSet XML and whole files with Rijndael, in three separate
''' formats. EncryptData and DecryptData are a pair: the key is the MD5 hash of the password, and a
''' random IV is stored as the first 16 bytes of the output file and read back from there.
''' EncryptFile and DecryptFile are a second pair that stream a file through a CryptoStream, using
''' the MD5 hash of the password as both key and IV. SetDataSet writes a DataSet as XML through an
''' encryptor whose key is built from the padded key string, with a fixed IV and zero padding.
''' </summary>
Module AE_Secure

    ' Encrypts a string using Rijndael encryption 
    Public Sub EncryptData(ByVal sData As String, ByVal sPassword As String, ByVal sFile As String)
        ' Create or open the specified file. 

        ' Create Rijndael and encryptor 
        Dim aesEncryptor As System.Security.Cryptography.RijndaelManaged
        ' RijndaelManaged defaults to a 128-bit block, so the generated IV is 16 bytes long, which
        ' DecryptData relies on when it reads the IV back.
        aesEncryptor = New System.Security.Cryptography.RijndaelManaged()

        ' Create an encryption key from the password. 
        Dim md5KeyGenerator As System.Security.Cryptography.MD5CryptoServiceProvider
        Dim bKey() As Byte

        md5KeyGenerator = New System.Security.Cryptography.MD5CryptoServiceProvider()
        ' MD5 always yields 16 bytes, so the key is 128 bits, and DecryptData derives the
        ' identical key from the same password.
        bKey = md5KeyGenerator.ComputeHash(System.Text.Encoding.UTF8.GetBytes(sPassword))
        md5KeyGenerator.Clear()

        aesEncryptor.Key = bKey
        ' A fresh random IV is made on each call, so encrypting the same text twice gives
        ' different files.
        aesEncryptor.GenerateIV()

        ' The IV will be used to decrypt the data. Writing it to the stream 
        ' does not jeopardize the encryption. 
        Dim bIV() As Byte = aesEncryptor.IV

        ' Write IV and encrypt data 
        Dim msEncrypt As New IO.MemoryStream()
        ' The resulting file layout is the 16-byte IV followed directly by the ciphertext.
        msEncrypt.Write(bIV, 0, bIV.Length)
        Dim csEncrypt As New System.Security.Cryptography.CryptoStream(msEncrypt, aesEncryptor.CreateEncryptor(), Security.Cryptography.CryptoStreamMode.Write)
        Dim bData() As Byte = System.Text.Encoding.UTF8.GetBytes(sData)
        csEncrypt.Write(bData, 0, bData.Length)
        ' FlushFinalBlock pads and writes the last block into the memory stream; ToArray would
        ' miss that block if it ran before this call.
        csEncrypt.FlushFinalBlock()
        Dim bEncryptedPassword() As Byte = msEncrypt.ToArray()
        ' Passing False overwrites any existing file instead of appending to it.
        My.Computer.FileSystem.WriteAllBytes(sFile, bEncryptedPassword, False)

        ' Close streams 
        csEncrypt.Close()

        ' Clear memory of Rijndael instance 
        aesEncryptor.Clear()
    End Sub

    ' Decrypts a string using Rijndael encryption 
    Public Function DecryptData(ByVal sPassword As String, ByVal sFile As String) As String

        ' Create Rijndael and decryptor 
        Dim aesDecryptor As System.Security.Cryptography.RijndaelManaged
        ' 16 matches the default block size and the IV length written by EncryptData.
        Dim ivLength As Integer = 16
        Dim csDecrypt As System.Security.Cryptography.CryptoStream
        Dim encryptedData() As Byte
        Dim bDecryptedData() As Byte
        Dim decryptedByteCount As Integer

        aesDecryptor = New System.Security.Cryptography.RijndaelManaged()

        ' Create an encryption key from the password. 
        Dim md5KeyGenerator As System.Security.Cryptography.MD5CryptoServiceProvider
        Dim bKey() As Byte

        md5KeyGenerator = New System.Security.Cryptography.MD5CryptoServiceProvider()
        bKey = md5KeyGenerator.ComputeHash(System.Text.Encoding.UTF8.GetBytes(sPassword))
        md5KeyGenerator.Clear()

        encryptedData = My.Computer.FileSystem.ReadAllBytes(sFile)

        Dim msEncrypt As New IO.MemoryStream(encryptedData)
        Dim bIV(15) As Byte
        ' Reading the IV moves the stream to the first ciphertext byte, which is where the
        ' CryptoStream below starts reading.
        msEncrypt.Read(bIV, 0, ivLength)

        aesDecryptor.IV = bIV
        aesDecryptor.Key = bKey

        csDecrypt = New System.Security.Cryptography.CryptoStream(msEncrypt, aesDecryptor.CreateDecryptor(), System.Security.Cryptography.CryptoStreamMode.Read)
        ' The upper bound of Length minus 16 gives one more element than the ciphertext has bytes:
        ' a 48-byte file gives 32 ciphertext bytes and a 33-byte buffer.
        ReDim bDecryptedData(msEncrypt.Length - ivLength)
        ' After padding is removed the plaintext is shorter than the buffer, so the returned count
        ' is what trims the string below.
        decryptedByteCount = csDecrypt.Read(bDecryptedData, 0, bDecryptedData.Length)
        Return System.Text.Encoding.UTF8.GetString(bDecryptedData, 0, decryptedByteCount)


    End Function

    Public Sub SetDataSet(ByVal fileName As String, ByVal ds As DataSet, ByVal key As String)


        Dim rc As System.Security.Cryptography.Rijndael = System.Security.Cryptography.Rijndael.Create()

        ' The IV is a fixed 16-byte ASCII value, so the same DataSet and key always give the same
        ' output.
        rc.IV = System.Text.Encoding.ASCII.GetBytes("qwert".PadRight(16, "x"))
        ' Keys shorter than 16 characters are padded with "x" to 16 bytes, and non-ASCII
        ' characters become "?". A key of 17 to 23 characters gives a byte length that Rijndael
        ' rejects when the key is set.
        rc.Key = System.Text.Encoding.ASCII.GetBytes(key.PadRight(16, "x"))
        ' With zero padding, the last block is filled with zero bytes, and those remain after
        ' decryption.
        rc.Padding = Security.Cryptography.PaddingMode.Zeros

        ' Deleting first means OpenOrCreate starts from an empty file, so no bytes from a longer
        ' earlier file are left behind the new data.
        System.IO.File.Delete(fileName)

        Using fs As FileStream = New FileStream(fileName, FileMode.OpenOrCreate)

            Using crypt As Security.Cryptography.CryptoStream = New Security.Cryptography.CryptoStream(fs, rc.CreateEncryptor(), System.Security.Cryptography.CryptoStreamMode.Write)

                ds.WriteXml(crypt)

                crypt.Flush()

                fs.Flush()

                ' Closing the CryptoStream writes the final padded block and also closes fs.
                crypt.Close()

                fs.Close()

            End Using

        End Using


    End Sub

    ''' <summary>
    ''' Errors while opening either file happen before the Try and reach the caller; later errors
    ''' return False.
    ''' </summary>
    Public Function EncryptFile(ByVal sSource As String, ByVal sTarget As String, ByVal sPassword As String, Optional ByVal BufferSize As Long = 4096) As Boolean

        Dim lLength As Long ' Number of bytes read
        Dim lTotal As Long  ' Total number of bytes read
        Dim aSrc As FileStream ' Source file
        Dim aTrg As FileStream ' Target file / encrypted

        aSrc = New FileStream(sSource, FileMode.Open)
        aTrg = New FileStream(sTarget, FileMode.Create)

        Try
            Dim aMD5 As Security.Cryptography.MD5CryptoServiceProvider = New Security.Cryptography.MD5CryptoServiceProvider
            Dim abKey As Byte() = aMD5.ComputeHash(System.Text.Encoding.UTF8.GetBytes(sPassword))


            Dim aDES As Security.Cryptography.RijndaelManaged = New Security.Cryptography.RijndaelManaged
            ' The hash serves as both key and IV, so DecryptFile rebuilds both from the password
            ' alone.
            Dim aESt As Security.Cryptography.CryptoStream = New Security.Cryptography.CryptoStream(aTrg, aDES.CreateEncryptor(abKey, abKey), Security.Cryptography.CryptoStreamMode.Write)

            Dim lBufferSize As Long = BufferSize
            ' VB arrays take an upper bound, so the buffer holds BufferSize + 1 bytes.
            Dim aBuffer(lBufferSize) As Byte
            Dim lFileSize As Long = aSrc.Length

            Do
                ' Full chunks are copied while more than BufferSize bytes remain. For 10000 bytes
                ' and a buffer of 4096, the chunks are 4096 and 4096, then this branch reads the
                ' last 1808 bytes.
                If lTotal >= lFileSize - lBufferSize Then
                    ReDim aBuffer(lFileSize - lTotal)
                    lLength = aSrc.Read(aBuffer, 0, lFileSize - lTotal)
                    aESt.Write(aBuffer, 0, lLength)
                    Exit Do
                End If
                lLength = aSrc.Read(aBuffer, 0, lBufferSize)
                aESt.Write(aBuffer, 0, lBufferSize)
                lTotal += lLength
            Loop

            aSrc.Close()
            ' Closing the CryptoStream writes the final padded block to aTrg, so the target size
            ' rounds up to a multiple of 16.
            aESt.Close()
            aTrg.Close()
        Catch
            aSrc.Close()
            aTrg.Close()
            Return False
        End Try
        Return True
    End Function

    Public Function DecryptFile(ByVal sSource As String, ByVal sTarget As String, ByVal sPassword As String, Optional ByVal BufferSize As Long = 4096) As Boolean

        Dim lLength As Long ' Number of bytes read
        Dim lTotal As Long  ' Total number of bytes read
        Dim aSrc As FileStream
        Dim aTrgCrypt As FileStream

        aSrc = New FileStream(sSource, FileMode.Open)
        aTrgCrypt = New FileStream(sTarget, FileMode.Create)

        Try
            Dim aMD5 As Security.Cryptography.MD5CryptoServiceProvider = New Security.Cryptography.MD5CryptoServiceProvider
            Dim abKey As Byte() = aMD5.ComputeHash(System.Text.Encoding.UTF8.GetBytes(sPassword))


            Dim aDES As Security.Cryptography.RijndaelManaged = New Security.Cryptography.RijndaelManaged
            Dim aESt As Security.Cryptography.CryptoStream = New Security.Cryptography.CryptoStream(aSrc, aDES.CreateDecryptor(abKey, abKey), Security.Cryptography.CryptoStreamMode.Read)

            Dim lBufferSize As Long = BufferSize
            Dim aBuffer(lBufferSize) As Byte
            ' This is the ciphertext length, which is at least the plaintext length, so the final
            ' Read may return less than it asks for.
            Dim lFileSize As Long = aSrc.Length

            Do
                If lTotal >= lFileSize - lBufferSize Then
                    ReDim aBuffer(lFileSize - lTotal)

                    lLength = aESt.Read(aBuffer, 0, lFileSize - lTotal)
                    ' lLength, not the requested size, limits the write, so the padding removed by
                    ' the decryptor is not written.
                    aTrgCrypt.Write(aBuffer, 0, lLength)
                    Exit Do
                End If
                lLength = aESt.Read(aBuffer, 0, lBufferSize)
                aTrgCrypt.Write(aBuffer, 0, lBufferSize)
                lTotal += lLength
            Loop

            aTrgCrypt.Close()
            aESt.Close()
            aSrc.Close()
        Catch
            aTrgCrypt.Close()
            aSrc.Close()
            Return False
        End Try

        Return True

    End Function
End Module
