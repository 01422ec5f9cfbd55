Imports System.Text.RegularExpressions


Public Class MyFunctions

    Enum Direction As Integer
        Mid = 0 'Default case
        Left = 1
        Right = 2
    End Enum

    Public Function InStrAtOccurence(ByVal sStringToCheck As String, Optional ByVal nOccurence As Integer = 1, Optional ByVal cDelimiter As String = " ") As Integer
        Dim nPos As Integer = 0 'The position of the search result
        Try
            If (InStr(sStringToCheck, cDelimiter) = 0) Then 'Check if delimited string contains search object
                MsgBox("Delimiter not found!", MsgBoxStyle.OkOnly, "Error..") : Return (0)
            End If
            If (nOccurence < 0) Then 'Check if search occurence is valid
                MsgBox("Parameter 'Occurence' is invalid!", MsgBoxStyle.OkOnly, "Error..") : Return (0)
            ElseIf (nOccurence = 0) Then
                Return (1)
            End If
            Dim split As String() = Strings.Split(sStringToCheck, cDelimiter) 'Perform string split
            ' Having at least nOccurence + 1 pieces means the delimiter occurs at least nOccurence
            ' times.
            If (split.Length >= nOccurence + 1) Then 'Check the string holds enough delimited values
                Dim nCount As Integer = 0
                For nCount = 0 To nOccurence - 1
                    ' Each window covers the rest of the last delimiter, one piece and the next delimiter,
                    ' so nPos moves to the delimiter that ends that piece. For "a b c" with occurrence 2, nPos goes 2
                    ' then 4, and the result is 5, where "c" starts.
                    nPos += InStr(Mid(sStringToCheck, nPos + 1, Len(split(nCount)) + 2 * Len(cDelimiter) - 1), cDelimiter)
                Next nCount
            Else 'Search occurence not valid
                Dim sSuffix As String = ""
                Select Case nOccurence
                    Case 1 : sSuffix = CStr(nOccurence) & "st"
                    Case 2 : sSuffix = CStr(nOccurence) & "nd"
                    Case Else : sSuffix = CStr(nOccurence) & "-th"
                End Select
                MsgBox("Character does not occur for the " & sSuffix & " time!", MsgBoxStyle.OkOnly, "Error..")
                Return (-1)
            End If
            nPos += Len(cDelimiter) 'Increment to point past the delimiter
            Return (nPos) 'Return the result
        Catch ex As Exception
            ' Nothing here is the Integer value 0.
            MsgBox("An error has occured!" & vbCrLf & vbCrLf & ex.ToString, MsgBoxStyle.OkOnly, "Error..") : Return (Nothing)
        End Try
    End Function

    Public Function StringAgainstDelimiter(ByVal sSourceString As String, _
                                           Optional ByVal enumDirection As Direction = Direction.Mid, _
                                           Optional ByVal iLength As Integer = 0, _
                                           Optional ByVal nOccurence As Integer = 1, _
                                           Optional ByVal cDelimiter As String = " ") As String

        Dim nPos As Integer = 1 'Holds the position used for left, middle or right case
        Try
            Select Case enumDirection
                Case Direction.Mid, Direction.Left
                    nPos = InStrAtOccurence(sSourceString, nOccurence, cDelimiter)
                    Select Case enumDirection
                        Case Direction.Mid 'Mid Case
                            ' A length below 1 returns everything after the delimiter.
                            If (iLength < 1) Then 'Return all
                                Return (Mid(sSourceString, nPos))
                            Else 'Return subset
                                Return (Mid(sSourceString, nPos, iLength))
                            End If
                        Case Direction.Left 'Left
                            ' nPos points one past the delimiter, so nPos - Len(cDelimiter) - 1 is the
                            ' length before it. For "a b c" with occurrence 2, Left(s, 3) gives "a b".
                            Return (Left(sSourceString, nPos - Len(cDelimiter) - 1))
                    End Select
                Case Direction.Right 'Right
                    ' Searching the reversed text counts occurrences from the end. For "a b c"
                    ' with occurrence 1, nPos is 3 and Right(s, 1) gives "c".
                    nPos = InStrAtOccurence(StrReverse(sSourceString), nOccurence, StrReverse(cDelimiter))
                    Return (Right(sSourceString, nPos - Len(cDelimiter) - 1))
            End Select
            Return ("")
        Catch ex As Exception
            MsgBox("An error has occured!" & vbCrLf & vbCrLf & ex.ToString, MsgBoxStyle.OkOnly, "Error..") : Return (Nothing)
        End Try
    End Function

    Public Function ReadXml(ByVal sPath As String) As String
        Return ("")
    End Function

    Public Function IsValidPathName(ByVal sPathToValidate As String) As Boolean
        Try
            ' Matches a drive letter and colon or a leading backslash, then either a lone
            ' backslash or segments that each start with a backslash and a non-backslash
            ' character.
            Dim regexPattern As String = "^(([a-zA-Z]\:)|(\\))(\\{1}|((\\{1})[^\\]([^/:*?<>""|]*))+)$"
            Dim results As Match = Regex.Match(sPathToValidate, regexPattern, RegexOptions.IgnoreCase)
            If results.Success Then
                Return (True)
            Else
                Return (False)
            End If
        Catch ex As Exception
            MsgBox("An error has occured!" & vbCrLf & vbCrLf & ex.ToString, MsgBoxStyle.OkOnly, "Error..") : Return (False)
        End Try
    End Function

End Class
