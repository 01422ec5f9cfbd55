Imports System.Security.Cryptography
Imports System.Text

<ComClass(Cryptography.ClassId, Cryptography.InterfaceId, Cryptography.EventsId)> _
Public Class Cryptography

#Region "COM GUIDs"
    ' These  GUIDs provide the COM identity for this class 
    ' and its COM interfaces. If you change them, existing 
    ' clients will no longer be able to access the class.
    Public Const ClassId As String = "98349785-8BE2-4604-848D-F5B103D61715"
    Public Const InterfaceId As String = "36613EE9-125F-493d-9968-771E18C2226A"
    Public Const EventsId As String = "A036F02F-F87E-4548-A536-7DD7EA8E62B5"

#End Region

    Private Const sDefaultKey As String = "YOUR_DEFAULT_KEY"
    Private sEncryptionKey As String
    Private isCustomKeyDefined As Boolean = False

    ''' <summary>
    ''' A blank or whitespace-only key falls back to the default, but the flag was already set by
    ''' then, so such a key still marks a custom key. Passing Nothing throws at Trim.
    ''' </summary>
    Sub New(Optional ByVal sApplicationKey As String = sDefaultKey)
        If sApplicationKey <> sDefaultKey Then isCustomKeyDefined = True
        If sApplicationKey.Trim() = "" Then sApplicationKey = sDefaultKey
        sEncryptionKey = sApplicationKey
    End Sub
    ''' <summary>
    ''' The key text goes to ASCII bytes and then through MD5, giving the 16-byte key TripleDES
    ''' takes. Encryption and decryption therefore match only for the same key text. With the
    ''' default PKCS7 padding, a 5-byte UTF-8 input becomes 8 cipher bytes, which is 12 Base64
    ''' characters.
    ''' </summary>
    Public Function EncryptTripleDES(ByVal sIn As String) As String
        Dim oTripleDES As New TripleDESCryptoServiceProvider
        Dim enc As ICryptoTransform
        Dim encBytes() As Byte
        Dim hash As New MD5CryptoServiceProvider

        Try
            oTripleDES.Key = hash.ComputeHash(ASCIIEncoding.ASCII.GetBytes(sEncryptionKey))
            oTripleDES.Mode = CipherMode.ECB

            enc = oTripleDES.CreateEncryptor()

            encBytes = Encoding.UTF8.GetBytes(sIn)
            Return Convert.ToBase64String(enc.TransformFinalBlock(encBytes, 0, encBytes.Length))

        Finally
            ' enc stays Nothing if an earlier step throws, so it is checked before Dispose.
            If enc IsNot Nothing Then enc.Dispose()
            oTripleDES.Dispose()
            hash.Dispose()
            encBytes = Nothing
        End Try
    End Function

    ''' <summary>
    ''' This overload swaps the instance key for this one call only. Finally restores it even when
    ''' encryption throws.
    ''' </summary>
    Public Function EncryptTripleDES(ByVal sIn As String, _
                                     ByVal sApplicationKey As String) As String
        Dim sInstanceKey As String = sEncryptionKey
        Try
            ' A blank override falls back to the default key, not to the key given to the
            ' constructor.
            If sApplicationKey.Trim() = "" Then sApplicationKey = sDefaultKey
            sEncryptionKey = sApplicationKey
            Return EncryptTripleDES(sIn)
        Finally
            sEncryptionKey = sInstanceKey
            sIn = Nothing
            sApplicationKey = Nothing
        End Try
    End Function


    ''' <summary>
    ''' Input must be the Base64 produced by EncryptTripleDES with the same key text. Bad Base64
    ''' throws FormatException, and a wrong key typically fails the padding check.
    ''' </summary>
    Public Function DecryptTripleDES(ByVal sOut As String) As String

        Dim oTripleDES As New TripleDESCryptoServiceProvider
        Dim dec As ICryptoTransform
        Dim decBytes() As Byte
        Dim hash As New MD5CryptoServiceProvider

        Try
            oTripleDES.Key = hash.ComputeHash(ASCIIEncoding.ASCII.GetBytes(sEncryptionKey))
            oTripleDES.Mode = CipherMode.ECB

            dec = oTripleDES.CreateDecryptor()

            decBytes = Convert.FromBase64String(sOut)
            Return Encoding.UTF8.GetString(dec.TransformFinalBlock(decBytes, 0, decBytes.Length))
        Finally
            If dec IsNot Nothing Then dec.Dispose()
            oTripleDES.Dispose()
            hash.Dispose()
            decBytes = Nothing
        End Try
    End Function

    ''' <summary>
    ''' This overload mirrors the encrypt one, restoring the instance key in Finally.
    ''' </summary>
    Public Function DecryptTripleDES(ByVal sOut As String, _
                                     ByVal sApplicationKey As String) As String
        Dim sInstanceKey As String = sEncryptionKey
        Try
            If sApplicationKey.Trim() = "" Then sApplicationKey = sDefaultKey
            sEncryptionKey = sApplicationKey
            Return DecryptTripleDES(sOut)
        Finally
            sEncryptionKey = sInstanceKey
            sOut = Nothing
            sApplicationKey = Nothing
        End Try
    End Function

End Class
