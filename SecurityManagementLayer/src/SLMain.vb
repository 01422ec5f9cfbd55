Option Strict On
Option Explicit On 

Imports DataAccessLayer

Public Class SLMain
  ''' <summary>
  ''' The key is read once in the constructor and passed to every Cryptography object this instance
  ''' creates.
  ''' </summary>
  Private sEncryptionKey As String
  ''' <summary>
  ''' This settings snapshot is taken at construction, and Encryptor, Decryptor and
  ''' GenerateNewPassword read from it, so later setting changes are seen only by new SLMain
  ''' instances.
  ''' </summary>
  Private dtSettingsMain As DataTable

  Public Sub New()
    Dim oDLSettings As DLSettings

    Try
      Dim odt As DataTable = Nothing
      oDLSettings = New DLSettings(odt)
      dtSettingsMain = oDLSettings.FetchAllSettings
      sEncryptionKey = CStr(DLSettings.FetchOneSetting(dtSettingsMain, "Cryptography", "EncryptionKey", ""))
    Finally
      oDLSettings = Nothing
    End Try

  End Sub

  ''' <summary>
  ''' Applies EncryptTripleDES repeatedly, feeding each output into the next round; the round count
  ''' is the PswdMgmt EncryptionLevel setting, raised to 1 if it is 0 or negative, so level 3 gives
  ''' E(E(E(sIn))).
  ''' </summary>
  Public Function Encryptor(ByVal sIn As String) As String
    Dim oDLSettings As DLSettings
    Dim i As Integer
    Dim sOut As String

    Try
      Dim odt As DataTable = Nothing
      oDLSettings = New DLSettings(odt)
      sOut = sIn
      i = CInt(DLSettings.FetchOneSetting(dtSettingsMain, "PswdMgmt", "EncryptionLevel", ""))
      For iCtr As Integer = 1 To CInt(IIf(i < 1, 1, i))
        sOut = EncryptTripleDES(sOut)
      Next
      Return sOut
    Finally
      ' The return value is already evaluated before Finally runs, so clearing these locals
      ' doesn't change what the caller receives.
      sIn = Nothing
      sOut = Nothing
      oDLSettings = Nothing
    End Try

  End Function

  ''' <summary>
  ''' Undoes Encryptor by applying DecryptTripleDES the same number of rounds, so it only recovers
  ''' text that was encrypted while EncryptionLevel had the same value.
  ''' </summary>
  Public Function Decryptor(ByVal sOut As String) As String
    Dim oDLSettings As DLSettings
    Dim i As Integer
    Dim sIn As String

    Try
      sIn = sOut
      Dim odt As DataTable = Nothing
      oDLSettings = New DLSettings(odt)
      i = CInt(DLSettings.FetchOneSetting(dtSettingsMain, "PswdMgmt", "EncryptionLevel", ""))
      If i < 1 Then i = 1
      For iCtr As Integer = 1 To i
        sIn = DecryptTripleDES(sIn)
      Next
      Return sIn
    Finally
      sIn = Nothing
      oDLSettings = Nothing
    End Try

  End Function

  Private Function EncryptTripleDES(ByVal sIn As String) As String
    Dim oCrypto As Cryptography.Cryptography

    Try
      oCrypto = New Cryptography.Cryptography(sEncryptionKey)
      Return oCrypto.EncryptTripleDES(sIn)
    Finally
      oCrypto = Nothing
    End Try

  End Function

  Private Function DecryptTripleDES(ByVal sOut As String) As String
    Dim oCrypto As Cryptography.Cryptography

    Try
      oCrypto = New Cryptography.Cryptography(sEncryptionKey)
      Return oCrypto.DecryptTripleDES(sOut)
    Finally
      oCrypto = Nothing
    End Try

  End Function

  ''' <summary>
  ''' Keeps generating fresh candidates until ValidatePassword accepts one, so the number of
  ''' attempts is not fixed.
  ''' </summary>
  Friend Function FetchNewPassword() As String
    Dim oValidations As SLValidations
    Dim sPswd As String

    Try
      oValidations = New SLValidations
      sPswd = GenerateNewPassword()
      While (Not oValidations.ValidatePassword(sPswd))
        sPswd = GenerateNewPassword()
      End While
      Return sPswd
    Finally
      oValidations = Nothing
      sPswd = Nothing
    End Try

  End Function

  Private Function GenerateNewPassword() As String
    Dim oDLSettings As DLSettings
    Dim astrCharTypes()() As String
    Dim astrVowels() As String, astrConsonants() As String, astrSymbols() As String, astrNumerals() As String
    Dim iPswdLen As Integer
    Dim sPswd As String = ""
    Dim iRandNum1 As Integer, iRandNum2 As Integer

    Try
      'Get "Password Length"
      Dim odt As DataTable = Nothing
      oDLSettings = New DLSettings(odt)
      iPswdLen = CInt(DLSettings.FetchOneSetting(dtSettingsMain, "PswdMgmt", "PasswordLength", ""))

      Const iComplementCollections As Integer = 4
      ReDim astrCharTypes(iComplementCollections - 1)

      astrSymbols = "!,@,#,$,%,&,*,+,-,_".Replace(" ", "").Split(",".ToCharArray, StringSplitOptions.RemoveEmptyEntries)
      astrVowels = "A,AI,AU,E,EA,EE,I,IA,IO,O,OA,OI,OO,OU,U".Replace(" ", "").Split(",".ToCharArray, StringSplitOptions.RemoveEmptyEntries)
      astrConsonants = "B,C,CH,CL,D,F,FF,G,GH,GL,J,K,L,LL,M,MN,N,P,PH,PS,R,RH,S,SC,SH,SK,ST,T,TH,V,W,X,Y,Z".Replace(" ", "").Split(",".ToCharArray, StringSplitOptions.RemoveEmptyEntries)
      astrNumerals = "0,1,2,3,4,5,6,7,8,9".Replace(" ", "").Split(",".ToCharArray, StringSplitOptions.RemoveEmptyEntries)

      astrCharTypes(0) = astrSymbols
      astrCharTypes(1) = astrVowels
      astrCharTypes(2) = astrConsonants
      astrCharTypes(3) = astrNumerals

      ' At least 7 fragments are picked even if PasswordLength is smaller, and vowel and consonant
      ' entries can be two letters, so a setting of 8 can give anywhere from 8 to 16 characters.
      For i As Integer = 1 To Math.Max(iPswdLen, 7)
        ' Three fresh draws are used per fragment: the first picks one of the four collections,
        ' the second an entry in it, and the third upper or lower case by parity. For example,
        ' draws 2345, 1006 and 7 give 2345 Mod 4 = 1 (vowels), 1006 Mod 15 = 1 (AI), and odd means
        ' UCase, so AI is appended.
        iRandNum1 = CInt(GenerateRandomNumber()) Mod astrCharTypes.Length
        iRandNum2 = CInt(GenerateRandomNumber()) Mod astrCharTypes(iRandNum1).Length
        ' Changing case has no effect on symbols and numerals, so only letter fragments vary.
        sPswd &= IIf(CInt(GenerateRandomNumber()) Mod 2 = 0, LCase(astrCharTypes(iRandNum1)(iRandNum2)), UCase(astrCharTypes(iRandNum1)(iRandNum2))).ToString
      Next i
      Return sPswd
    Finally
      oDLSettings = Nothing
      sPswd = Nothing
      iPswdLen = 0
      iRandNum1 = 0

      Erase astrCharTypes
      Erase astrConsonants
      Erase astrVowels
      Erase astrSymbols
    End Try

  End Function

  ''' <summary>
  ''' Draws four bytes from the system cryptographic generator, reads them as an unsigned 32-bit
  ''' value and reduces it into [iRangeMin, iRangeMax); with the defaults, a raw 12345 gives 12345
  ''' Mod 5000 = 2345. An empty or inverted range returns iRangeMin without drawing.
  ''' </summary>
  Private Function GenerateRandomNumber(Optional ByVal iRangeMin As Integer = 0, Optional ByVal iRangeMax As Integer = 5000) As Double
    Dim oRandomGenerator As System.Security.Cryptography.RandomNumberGenerator = Nothing
    Dim abRandomBytes(3) As Byte
    Dim lRange As Long

    Try
      ' This is computed as Long so that a range as wide as Integer.MinValue to Integer.MaxValue
      ' doesn't overflow.
      lRange = CLng(iRangeMax) - iRangeMin
      If lRange <= 0 Then Return CDbl(iRangeMin)
      oRandomGenerator = System.Security.Cryptography.RandomNumberGenerator.Create()
      oRandomGenerator.GetBytes(abRandomBytes)
      Return CDbl(iRangeMin + CLng(BitConverter.ToUInt32(abRandomBytes, 0)) Mod lRange)
    Finally
      If oRandomGenerator IsNot Nothing Then oRandomGenerator.Dispose()
      oRandomGenerator = Nothing
    End Try

  End Function

End Class
