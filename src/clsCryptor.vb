Imports System.IO
Imports System.Security.Cryptography

Public Class clsCryptor

    Private Enum CryptoAction

        ActionEncrypt = 1

        ActionDecrypt = 2

    End Enum

    Private strFileToEncrypt As String

    Private strFileToDecrypt As String

    Private strOutputEncrypt As String

    Private strOutputDecrypt As String

    Private fsInput As FileStream

    Private fsOutput As FileStream

    Private txtPassEncryptText As String

    Private txtDestinationEncryptText As String

    Private txtPassDecryptText As String

    Private txtDestinationDecryptText As String

    Private Function CreateKey(ByVal strPassword As String) As Byte()

        'Purpose: Generates a key from a given password.
        'Accepts: strPassword - A given password.
        'Returns: A byte array.
        Dim bytKey(31) As Byte

        'Convert strPassword to an array and store in chrData.

        Dim chrData() As Char = strPassword.ToCharArray

        'Use intLength to get strPassword size.
        Dim intLength As Integer = chrData.GetUpperBound(0)

        'Declare bytDataToHash and make it the same size as chrData.
        Dim bytDataToHash((intLength)) As Byte

        'Use For Next to convert and store chrData into bytDataToHash.
        For i As Integer = 0 To chrData.GetUpperBound(0)

            bytDataToHash(i) = Asc(chrData(i))

        Next

        'Declare what hash to use.
        Dim SHA512 As New System.Security.Cryptography.SHA512Managed

        'Declare bytResult, Hash bytDataToHash and store it in bytResult.
        Dim bytResult As Byte() = SHA512.ComputeHash(bytDataToHash)

        'Declare bytKey(31).  It will hold key.

        'Use For Next to put a specific size (256 bits) of 
        'bytResult into bytKey. The 0 To 31 will put the first 256 bits
        'of 512 bits into bytKey.
        For i As Integer = 0 To 31

            bytKey(i) = bytResult(i)

        Next

        'Return the key.
        Return bytKey

    End Function

    Private Function CreateIV(ByVal strPassword As String) As Byte()

        'Purpose: Generates an initialization vector (IV) from a given
        'Password.

        'Accepts: strPassword - A given password.

        'Returns: A byte array.

        'Declare bytIV(15).  It will hold the Initialization Vector.
        Dim bytIV(15) As Byte

        'Convert strPassword to an array and store in chrData.
        Dim chrData() As Char = strPassword.ToCharArray

        'Use intLength to get strPassword size.
        Dim intLength As Integer = chrData.GetUpperBound(0)

        'Declare bytDataToHash and make it the same size as chrData.
        Dim bytDataToHash((intLength)) As Byte

        'Use For Next to convert and store chrData into
        'bytDataToHash.
        For i As Integer = 0 To chrData.GetUpperBound(0)

            bytDataToHash(i) = Asc(chrData(i))

        Next

        'Declare what hash to use.
        Dim SHA512 As New System.Security.Cryptography.SHA512Managed

        'Declare bytResult, Hash bytDataToHash and store it in
        'bytResult.
        Dim bytResult As Byte() = SHA512.ComputeHash(bytDataToHash)

        'Use For Next to put a specific size (128 bits) of 
        'bytResult into bytIV.  The 32 To 47 will put the thirty-third
        'through the forty-eighth byte of bytResult into bytIV.
        For i As Integer = 32 To 47

            bytIV(i - 32) = bytResult(i)

        Next

        'Return the IV.
        Return bytIV

    End Function

    Private Sub EncryptOrDecryptFile(ByVal strInputFile As String, ByVal strOutputFile As String, _
        ByVal bytKey() As Byte, ByVal bytIV() As Byte, ByVal Direction As CryptoAction)

        'Purpose: Creates streams to encryp/decrypt files.
        'Accepts: strInputFile - The name of the input file.
        '          strOutputFile - The name of the output file.
        '          bytKey() - The key to encrypt/decrypt the stream.
        '          bytIV() - The IV to encrypt/decrypt the stream.
        '          Direction - Specifies encryption or decryption
        Try

            'Create a file stream (fsInput) to read the file that is to be encrypted or decrypted.
            'Create a file stream (fsOutput) to write the encrypted or decrypted file.
            fsInput = New FileStream(strInputFile, FileMode.Open, FileAccess.Read)
            fsOutput = New FileStream(strOutputFile, FileMode.OpenOrCreate, FileAccess.Write)

            'Set fsOutput's length to 0 so that if the file already exists
            'it will be overwritten.
            fsOutput.SetLength(0)

            'A buffer used to read and write bytes.
            Dim bytBuffer(4096) As Byte

            'A variable used to hold how many bytes have been read from the file.
            Dim lngBytesProcessed As Long = 0

            'A variable to hold the number of bytes in the original message.
            Dim lngFileLength As Long = fsInput.Length

            'An int to hold the current amount of bytes read from the original file.
            Dim intBytesInCurrentBlock As Integer

            'A Crytptostream to assist with encryption or decryption.
            Dim csCryptoStream As CryptoStream = Nothing

            'Declare RijndaelManaged object
            'used to encrypt or decrypt the data.
            Dim RMCrypto As New System.Security.Cryptography.RijndaelManaged

            'If we are encrypting...
            Select Case Direction

                Case CryptoAction.ActionEncrypt

                    'Create an encryptor.
                    'Create a CryptoStream through which we are going to be processing our data.
                    'CryptoStreamMode.Write means that we are going to be writing data to the stream
                    'and the output will be written in the output file which is our encrypted file.
                    csCryptoStream = New CryptoStream(fsOutput, RMCrypto.CreateEncryptor(bytKey, bytIV), CryptoStreamMode.Write)


                    Exit Select


                Case CryptoAction.ActionDecrypt

                    'Create a decryptor.
                    'Create a CryptoStream through which we are going to be processing our data.
                    'CryptoStreamMode.Write means that we are going to be writing data to the stream
                    'and the output will be written in the output file which is our decrypted file.
                    csCryptoStream = New CryptoStream(fsOutput, RMCrypto.CreateDecryptor(bytKey, bytIV), CryptoStreamMode.Write)

            End Select

            'Use lngBytesProcessed to determine when to finish looping through the file to encrypt or 
            'decrypt it.
            'Read the file in 4096 byte chunks until it is all processed.
            While lngBytesProcessed < lngFileLength

                intBytesInCurrentBlock = fsInput.Read(bytBuffer, 0, 4096)
                csCryptoStream.Write(bytBuffer, 0, intBytesInCurrentBlock)
                lngBytesProcessed = lngBytesProcessed + CLng(intBytesInCurrentBlock)

            End While

            'Close csCryptoStream.
            csCryptoStream.Close()

            'Close fsInput.
            fsInput.Close()

            'Close fsOutput.
            fsOutput.Close()

            'Delete the original file.
            If Direction = CryptoAction.ActionEncrypt Then

                Dim File1 As FileInfo
                File1 = New FileInfo(strFileToEncrypt)
                File1.Delete()

            End If

            'Delete the original file.
            If Direction = CryptoAction.ActionDecrypt Then

                Dim File1 As FileInfo
                File1 = New FileInfo(strFileToDecrypt)
                File1.Delete()

            End If

            Dim strMessage As String = vbCrLf


            If Direction = CryptoAction.ActionEncrypt Then

            Else

            End If

        Catch exError As Exception When Err.Number = 53

            'Inform the user that the file could not be found.
            MsgBox("Please check to make sure the path and filename are correct " _
                & "and that the file exists.", MsgBoxStyle.Exclamation, "Invalid Path or Filename")

        Catch exError As Exception

            'Make sure the streams are closed.
            If fsInput IsNot Nothing Then fsInput.Close()
            If fsOutput IsNot Nothing Then fsOutput.Close()

            'Delete the output file (encrypted file) when there is an error.
            If Direction = CryptoAction.ActionDecrypt Then

                Dim File1 As FileInfo
                File1 = New FileInfo(txtDestinationDecryptText)
                File1.Delete()

                'Inform the user of the problem.
                MsgBox("Please check to make sure that you entered the correct" _
                 & "password.", MsgBoxStyle.Exclamation, "Invalid Password")

            Else

                Dim File1 As FileInfo
                File1 = New FileInfo(txtDestinationEncryptText)
                File1.Delete()

                'Inform the user of the problem.
                MsgBox("This file cannot be encrypted.", MsgBoxStyle.Exclamation, _
                    "Invalid File")

            End If


        End Try

    End Sub



    Private Sub btnEncrypt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        'Determine what size KEY is needed for AES.
        'Declare bytKey(31).
        Dim bytKey() As Byte = CreateKey(txtPassEncryptText)

        'Determine what size IV is needed for AES.
        'Declare bytIV(15).
        Dim bytIV() As Byte = CreateIV(txtPassEncryptText)

        'Call the function to encrypt the file.
        EncryptOrDecryptFile(strFileToEncrypt, txtDestinationEncryptText, bytKey, bytIV, _
            CryptoAction.ActionEncrypt)
    End Sub

    Private Sub btnDecrypt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        'Determine what size KEY is needed for AES.
        'Declare bytKey(31).
        Dim bytKey() As Byte = CreateKey(txtPassDecryptText)

        'Determine what size IV is needed for AES.
        'Declare bytIV(15).
        Dim bytIV() As Byte = CreateIV(txtPassDecryptText)

        'Call the function to decrypt the file.
        EncryptOrDecryptFile(strFileToDecrypt, txtDestinationDecryptText, bytKey, bytIV, _
            CryptoAction.ActionDecrypt)

    End Sub


End Class
