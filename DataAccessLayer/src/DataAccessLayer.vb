' Data-access helpers sit in DLMain, which reads its field lists from the "Fields" settings
' section when it is constructed and builds an empty string-column table for movie records. Poster
' paths come from settings: CreatePosterPath builds a path from a name, directory and extension,
' and hands off to FetchDefaultPosterPath when the name is empty or no file is found.
' SelectDistinct sorts a table and walks it with three private helpers that share one array
' holding the previous row's key values. Further helpers map an entertainment type to a view name,
' shift today's date by a few days, and join a table into comma-separated text.
Imports UniversalLayer.ULMain
Imports UniversalLayer.ULDataHandler
Imports UniversalLayer

Imports BusinessLogicLayer.BLException

Imports System.Data

Imports Microsoft.Office.Interop
Imports System.IO

Public Class DLMain

#Region "Declarations"

    'Searching
    Public arrComparatorsAll As String() = {"as", "=", "<>", ">", "<", ">=", "<=", "in", "not in", "like", "not like", "sounds"}
    ''' <summary>
    ''' Each array groups the comparison operators, word operators such as "like" and "sounds"
    ''' included, that a search may offer; the string, max and math arrays are subsets of the full
    ''' list.
    ''' </summary>
    Public arrComparatorsString As String() = {"as", "=", "<>", "in", "not in", "like", "not like", "sounds"}
    Public arrComparatorsStringMax As String() = {"as", "like", "not like"}
    Public arrComparatorsMath As String() = {"=", "<>", ">", "<", ">=", "<="}
    Public arrBinaryComparators As String() = {"="}
    ''' <summary>
    ''' These ReadOnly lists can be set only in the constructor, which fills them from settings and
    ''' uses an empty string when a key is missing.
    ''' </summary>
    Public ReadOnly sFieldsAll As String
    Public ReadOnly sFieldsString As String
    Public ReadOnly sFieldsStringMax As String
    Public ReadOnly sFieldsNumeric As String
    Public ReadOnly sFieldsBinary As String
    Private arrBlankString As String() = {}

    Public dtMuvee As New DataTable

    'Watchlist
    Public Shared ReadOnly sWatchlistColumns As String = "const,You rated,IMDb Rating,Num. Votes"

#End Region

#Region "New"

    Public Sub New()
        Dim settings As DLSettings
        Try
            settings = New DLSettings(Nothing)
            sFieldsAll = CStr(settings.FetchOneSetting("Fields", "All", ""))
            sFieldsString = CStr(settings.FetchOneSetting("Fields", "String", ""))
            sFieldsStringMax = CStr(settings.FetchOneSetting("Fields", "StringMax", ""))
            sFieldsNumeric = CStr(settings.FetchOneSetting("Fields", "Numeric", ""))
            sFieldsBinary = CStr(settings.FetchOneSetting("Fields", "Binary", ""))
            ' Runs after the settings reads, so a settings failure leaves dtMuvee without columns;
            ' the Finally block still runs.
            InitializeDataTable(dtMuvee)
        Finally
            'OtherwiseCleanup
            settings = Nothing
        End Try
    End Sub
    ''' <summary>
    ''' Columns added without a type default to String, so every value is held as text; this order
    ''' is also the order of ItemArray, which ConvertToCSV writes out.
    ''' </summary>
    Private Sub InitializeDataTable(ByRef dtMuvee As DataTable)
        With dtMuvee
            .Columns.Add("PKey")
            .Columns.Add("StagePKey")
            .Columns.Add("SerialNo")
            .Columns.Add("tmpSeen")
            .Columns.Add("tmpLoaned")
            .Columns.Add("Title")
            .Columns.Add("AlternateTitle")
            .Columns.Add("ID")
            .Columns.Add("Seen")
            .Columns.Add("Rating")
            .Columns.Add("MyRating")
            .Columns.Add("Director")
            .Columns.Add("Volume")
            .Columns.Add("Genre")
            .Columns.Add("Year")
            .Columns.Add("Studio")
            .Columns.Add("Collection")
            .Columns.Add("Cast")
            .Columns.Add("Plot")
            .Columns.Add("Notes")
            .Columns.Add("Country")
            .Columns.Add("Poster_Loc")
            .Columns.Add("Classification")
            .Columns.Add("nDiscs")
            .Columns.Add("RunTime")
            .Columns.Add("Layer")
            .Columns.Add("Colour")
            .Columns.Add("Region")
            .Columns.Add("Medium")
            .Columns.Add("VCodec")
            .Columns.Add("ACodec")
            .Columns.Add("Condition")
            .Columns.Add("IMDbLink")
            .Columns.Add("IMDbTrailerLink")
            .Columns.Add("OfficialSite")
            .Columns.Add("WikipediaLink")
            .Columns.Add("MyReviews")
            .Columns.Add("Status")
            .Columns.Add("VolumeMainPKey")
            .Columns.Add("CollectionMainPKey")
            .Columns.Add("LayerMainPKey")
            .Columns.Add("ColourMainPKey")
            .Columns.Add("RegionMainPKey")
            .Columns.Add("MediumMainPKey")
            .Columns.Add("VCodecMainPKey")
            .Columns.Add("ACodecMainPKey")
            .Columns.Add("CondMainPKey")
        End With
    End Sub
#End Region

#Region "Enums"

    ''' <summary>
    ''' The first five members take implicit values -2, -1, 0, 1 and 2, which FormatRelativeDates
    ''' uses directly as day offsets; the other groups use the sign to separate "last" from "next".
    ''' </summary>
    Public Enum eRelativeDate
        DayBeforeYesterday = -2
        Yesterday
        Today
        Tomorrow
        DayAfterTomorrow
        NextSaturday = -107
        NextFriday = -106
        NextThursday = -105
        NextWednesday = -104
        NextTuesday = -103
        NextMonday = -102
        NextSunday = -101
        LastSunday = 101
        LastMonday = 102
        LastTuesday = 103
        LastWednesday = 104
        LastThursday = 105
        LastFriday = 106
        LastSaturday = 107
        LastYear = -502
        LastMonth = -501
        NextMonth = 501
        NextYear = 502
    End Enum

    ''' <summary>
    ''' Chooses which default poster setting FetchDefaultPosterPath reads: Details and Preview share
    ''' Poster/Default, Grid uses Poster/DefaultGrid and Splash uses Splash/Default.
    ''' </summary>
    Public Enum ePosterParent
        Grid
        Preview
        Details
        Splash
    End Enum

#End Region

#Region "Functions"

    Public Sub CreateCSVList(ByRef sString As String, ByVal sReplacements(,) As String, Optional ByVal cDelimiter As Char = ","c, Optional ByVal cSeparator As Char = "'"c)

        Dim asAll As String()

        Dim iPointer As Integer
        Try

            ' Length of a two-dimensional array counts every element, so n pairs give 2n and the
            ' loop runs n times; each replacement works on the result of the one before it.
            For iPointer = 0 To sReplacements.Length / 2 - 1
                sString = sString.Replace(sReplacements(iPointer, 0), sReplacements(iPointer, 1))
            Next

            ' Trimming first stops a leading or trailing delimiter from yielding an empty piece,
            ' e.g. ";a;b;" with delimiter ";" splits to "a" and "b".
            asAll = sString.Trim(cDelimiter).Split(cDelimiter)


            sString = ""
            ' The rebuilt list always uses a comma and single quotes, whatever delimiter the
            ' caller split on.
            AddArrayToList(sString, asAll, ","c, "'", "'")
        Catch ex As Exception
            ThrowBLException(ex, "DataAccessLayer.DLMain.CreateCSVList", True)
        End Try
    End Sub

    Public Function ConvertDataColumnToArray(ByVal dcTable As DataColumn) As String()

        Dim arrTemp As String()
        Dim iPointer As Integer

        For iPointer = 0 To dcTable.Table.Rows.Count - 1

        Next

        Return arrTemp
    End Function
    Private Shared Sub FetchDefaultPosterPath(ByRef dtSettingsMain As DataTable, ByRef sPosterPath As String, ByVal iPosterParent As ePosterParent)

        Dim sPosterDirectory As String = ""
        Dim sPosterName As String

        Dim sPosterExtension As String

        Try


            ' The four cases cover every ePosterParent member, and each trailing backslash is cut
            ' from the name so it is not read as a directory.
            Select Case iPosterParent
                Case DLMain.ePosterParent.Details, DLMain.ePosterParent.Preview
                    sPosterName = CStr(DLSettings.FetchOneSetting(dtSettingsMain, "Poster", "Default", "")).TrimEnd("\"c)
                Case DLMain.ePosterParent.Grid
                    sPosterName = CStr(DLSettings.FetchOneSetting(dtSettingsMain, "Poster", "DefaultGrid", "")).TrimEnd("\"c)
                Case DLMain.ePosterParent.Splash
                    sPosterName = CStr(DLSettings.FetchOneSetting(dtSettingsMain, "Splash", "Default", "")).TrimEnd("\"c)
            End Select

            ' The leading dot is removed because a dot is added before the extension below.
            sPosterExtension = CStr(DLSettings.FetchOneSetting(dtSettingsMain, "Poster", "Extension", "")).TrimStart("."c)

            ' The default poster is not looked for on disk, so a missing one is not fallen back from again.
            sPosterDirectory = CStr(DLSettings.FetchOneSetting(dtSettingsMain, "Poster", "Path", ""))
            ' The result goes back through the ByRef argument; nothing is caught here, so a
            ' settings error reaches the caller.
            sPosterPath = System.IO.Path.Combine(sPosterDirectory, sPosterName + "." + sPosterExtension)

        Finally
            'OtherwiseCleanup
        End Try
    End Sub
    Public Shared Function CreatePosterPath(ByVal dtSettingsMain As DataTable, ByVal sPosterName As String, Optional ByVal sPosterDirectory As String = "", Optional ByVal iPosterParent As DLMain.ePosterParent = DLMain.ePosterParent.Grid, Optional ByVal sPosterExtension As String = "") As String

        Dim settings As DLSettings
        Dim sPosterPath As String = ""

        Try

            ' A missing settings table is loaded once and then reused both for the path and for
            ' any default-poster lookup below.
            If IsEmpty(dtSettingsMain) Then
                settings = New DLSettings(Nothing)
                dtSettingsMain = settings.FetchAllSettings()
            End If

            If Not IsEmpty(sPosterName) Then
                If IsEmpty(sPosterDirectory) Then
                    sPosterDirectory = CStr(DLSettings.FetchOneSetting(dtSettingsMain, "Poster", "Path", ""))
                End If
                ' A caller-given extension wins; otherwise the Poster/Extension setting is used.
                sPosterExtension = CStr(IIf(Not IsEmpty(sPosterExtension), sPosterExtension, DLSettings.FetchOneSetting(dtSettingsMain, "Poster", "Extension", "")))
                ' The directory and the name are joined with the system's separator. Example:
                ' "C:\Posters\", "abc" and "jpg" give "C:\Posters\abc.jpg".
                sPosterPath = System.IO.Path.Combine(sPosterDirectory, sPosterName + "." + sPosterExtension)
            End If

            ' Or evaluates both sides, so IsFileExists is called even when the name is empty;
            ' either condition swaps in the default poster path.
            If IsEmpty(sPosterName) Or Not IsFileExists(sPosterPath) Then
                FetchDefaultPosterPath(dtSettingsMain, sPosterPath, iPosterParent)
            End If

            Return sPosterPath

        Finally
            'OtherwiseCleanup
            settings = Nothing
            ' The return value has already been taken when Finally runs, so clearing these locals
            ' does not change what the caller gets.
            sPosterPath = Nothing
            sPosterDirectory = Nothing
            sPosterExtension = Nothing
        End Try

    End Function
    Public Shared Function CreatePosterPath(ByVal dtSettingsMain As DataTable, ByVal bSelectDefault As Boolean, ByVal iPosterParent As ePosterParent) As String
        Dim sPosterDirectory As String
        Try
            ' IIf evaluates both branches, so the default-path lookup runs even when
            ' bSelectDefault is False; the result is then an empty string, otherwise the default
            ' poster path with "jpg" as the extension.
            Return CStr(IIf(bSelectDefault = False, "", CreatePosterPath(dtSettingsMain, "", sPosterDirectory, iPosterParent, "jpg")))
        Finally
            'OtherwiseCleanup
            sPosterDirectory = Nothing
        End Try
    End Function
    ''' <summary>
    ''' The column names on the first line and a line a row; a comma inside a value is written as
    ''' "`_`", as DLReader.ReadCSV reads it back.
    ''' </summary>
    Public Function ConvertToCSV(ByVal dtCSV As DataTable) As String
        Dim sbCSV As New System.Text.StringBuilder
        ' Header names are written as they are, and only the data values have their commas
        ' replaced.
        sbCSV.Append(String.Join(",", dtCSV.Columns.Cast(Of DataColumn).Select(Function(dcColumn) dcColumn.ColumnName)))
        For Each drRow As DataRow In dtCSV.Rows
            sbCSV.AppendLine()
            ' Each value is turned to text and its commas replaced, e.g. "Smith, John" and 5 give
            ' "Smith`_`John,5"; a DBNull value writes as an empty field.
            sbCSV.Append(String.Join(",", drRow.ItemArray.Select(Function(oValue) oValue.ToString.Replace(",", "`_`"))))
        Next
        Return sbCSV.ToString
    End Function
    Public Shared Function FetchDBViewName(ByVal iEntertainmentType As UniversalLayer.eEntertainmentType) As String
        ' Only these two types are mapped; any other value falls out of the Select and the
        ' function returns Nothing.
        Select Case iEntertainmentType
            Case UniversalLayer.eEntertainmentType.Muvee : Return "MuveeDetailsView"
            Case UniversalLayer.eEntertainmentType.TVSeries : Return "SeriesDetailsView"
        End Select
    End Function

#Region "Date Functions"

    Public Function FormatRelativeDates(ByVal iRelativeDate As eRelativeDate) As DateTime


        Select Case iRelativeDate
            Case eRelativeDate.DayAfterTomorrow, eRelativeDate.DayBeforeYesterday, eRelativeDate.Tomorrow, eRelativeDate.Yesterday, eRelativeDate.Today
                ' The enum value is the day offset, e.g. Yesterday is -1, and Now keeps the
                ' current time of day.
                FormatRelativeDates = DateAdd(DateInterval.Day, CInt(iRelativeDate), Now())
            Case eRelativeDate.LastSunday, eRelativeDate.LastMonday, eRelativeDate.LastTuesday, eRelativeDate.LastWednesday, eRelativeDate.LastThursday, eRelativeDate.LastFriday, eRelativeDate.LastSaturday

            Case eRelativeDate.NextSunday, eRelativeDate.NextMonday, eRelativeDate.NextTuesday, eRelativeDate.NextWednesday, eRelativeDate.NextThursday, eRelativeDate.NextFriday, eRelativeDate.NextSaturday


        End Select

    End Function

#End Region

    ''' <summary>
    ''' Selecting with the field list as the sort order puts equal combinations next to each other,
    ''' so comparing each row only with the previous kept row is enough to drop duplicates.
    ''' </summary>
    Friend Function SelectDistinct(SourceTable As DataTable, ByVal ParamArray FieldNames() As String) As DataTable
        ' An empty field list is rejected as well as a missing one, because no sort or comparison
        ' could be built.
        If FieldNames Is Nothing OrElse FieldNames.Length = 0 Then Throw New ArgumentNullException("FieldNames")

        Dim lastValues As Object() = New Object(FieldNames.Length - 1) {}
        Dim newTable As New DataTable

        For Each fieldName As String In FieldNames
            ' Output columns keep the source column types, so copied values need no conversion.
            newTable.Columns.Add(fieldName, SourceTable.Columns(fieldName).DataType)
        Next

        For Each Row As DataRow In SourceTable.Select("", String.Join(", ", FieldNames))
            If Not FieldValuesAreEqual(lastValues, Row, FieldNames) Then
                newTable.Rows.Add(CreateRowClone(Row, newTable.NewRow, FieldNames))
                setLastValues(lastValues, Row, FieldNames)
            End If
        Next

        Return newTable
    End Function

    ''' <summary>
    ''' A Nothing entry means no row has been kept yet, so the first sorted row always counts as
    ''' new; the check stops at the first field that differs.
    ''' </summary>
    Private Function FieldValuesAreEqual(lastValues As Object(), currentRow As DataRow, fieldNames As String()) As Boolean
        Dim areEqual As Boolean = True

        For i As Integer = 0 To fieldNames.Length - 1
            ' Equals on boxed values compares by value, so two boxed Integers of 5 are equal even
            ' though they are separate objects.
            If lastValues(i) Is Nothing OrElse Not lastValues(i).Equals(currentRow(fieldNames(i))) Then
                areEqual = False
                Exit For
            End If
        Next

        Return areEqual
    End Function

    ''' <summary>
    ''' Only the named fields are copied; the row is returned unattached for the caller to add.
    ''' </summary>
    Private Function CreateRowClone(sourceRow As DataRow, newRow As DataRow, fieldNames As String()) As DataRow
        For Each field As String In fieldNames
            newRow(field) = sourceRow(field)
        Next

        Return newRow
    End Function

    ''' <summary>
    ''' Overwrites the shared array in place so the next comparison is made against this row's
    ''' values.
    ''' </summary>
    Private Sub setLastValues(lastValues As Object(), sourceRow As DataRow, fieldNames As String())
        For i As Integer = 0 To fieldNames.Length - 1
            lastValues(i) = sourceRow(fieldNames(i))
        Next
    End Sub

#End Region

End Class

Public Class DLPeople

End Class

Public Class DLEntertainment

End Class
