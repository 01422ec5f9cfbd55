Imports MyFunctions

' J16 MyFunctions and J17 Cryptography, called as a caller would.
Public Class LibraryTests

    ''' <summary>
    ''' StringAgainstDelimiter counts delimiters (a space unless a fifth argument gives one). Left
    ''' keeps the text before the Nth delimiter, Mid keeps the text after it, and Right counts from
    ''' the end. So "a b c" gives "a b", "c" and "c" for 2, 2 and 1.
    ''' </summary>
    <Fact>
    Public Sub StringAgainstDelimiterCutsAtTheNthSpace()
        Dim oFunctions As New MyFunctions.MyFunctions
        Assert.Equal("a b", oFunctions.StringAgainstDelimiter("a b c", MyFunctions.MyFunctions.Direction.Left, 0, 2))
        Assert.Equal("c", oFunctions.StringAgainstDelimiter("a b c", MyFunctions.MyFunctions.Direction.Mid, 0, 2))
        Assert.Equal("c", oFunctions.StringAgainstDelimiter("a b c", MyFunctions.MyFunctions.Direction.Right, 0, 1))
        ' InStrAtOccurence returns the 1-based position just after the Nth delimiter. In "a b c"
        ' the second space is at 4, so it returns 5. In "a, b, c" the second ", " covers 5 to 6,
        ' so it returns 7.
        Assert.Equal(5, oFunctions.InStrAtOccurence("a b c", 2))
        Assert.Equal(7, oFunctions.InStrAtOccurence("a, b, c", 2, ", "))
        Assert.Equal("a, b", oFunctions.StringAgainstDelimiter("a, b, c", MyFunctions.MyFunctions.Direction.Left, 0, 2, ", "))
        Assert.Equal("c", oFunctions.StringAgainstDelimiter("a, b, c", MyFunctions.MyFunctions.Direction.Right, 0, 1, ", "))
    End Sub

    <Fact>
    Public Sub IsValidPathNameTakesDrivePathsOnly()
        Dim oFunctions As New MyFunctions.MyFunctions
        Assert.True(oFunctions.IsValidPathName("C:\Movies\Posters"))
        Assert.False(oFunctions.IsValidPathName("Movies\Posters"))
    End Sub

    <Fact>
    Public Sub TripleDESRoundTripsOnlyWithTheSameKey()
        ' The key given to the constructor is used by every call on this instance that passes no
        ' key of its own.
        Dim oCrypto As New Cryptography.Cryptography("FirstKey")
        Dim sCipher As String = oCrypto.EncryptTripleDES("Secret#1")
        Assert.NotEqual("Secret#1", sCipher)
        Assert.Equal("Secret#1", New Cryptography.Cryptography("FirstKey").DecryptTripleDES(sCipher))
        Dim sOther As String = Nothing
        Try
            ' A wrong key may throw while removing the padding, or it may yield other text; either
            ' way the plaintext must not come back.
            sOther = New Cryptography.Cryptography("OtherKey").DecryptTripleDES(sCipher)
        Catch ex As System.Security.Cryptography.CryptographicException
        End Try
        Assert.NotEqual("Secret#1", sOther)
        ' Accented characters survive the round trip.
        Assert.Equal("Café Noël", oCrypto.DecryptTripleDES(oCrypto.EncryptTripleDES("Café Noël")))
        ' A keyed call leaves the instance's own key in place for the calls after it.
        Assert.Equal("Secret#1", oCrypto.DecryptTripleDES(oCrypto.EncryptTripleDES("Secret#1", "OtherKey"), "OtherKey"))
        ' The same key and the same text give the same cipher string, so no per-call randomness
        ' enters the output.
        Assert.Equal(sCipher, oCrypto.EncryptTripleDES("Secret#1"))
    End Sub

End Class
