Option Explicit On
Imports System.Data.SqlClient
Imports UniversalLayer.ULMain
Imports UniversalLayer.ULConverter
Imports UniversalLayer.ULDataHandler

''' <summary>
''' DLSettings both caches the SettingsMain table and serves as a record for one setting. The
''' constructor fills the cache once, from the database or from a caller's table, and FetchSettings
''' filters that cached copy rather than querying again. Results come back as DLSettings records, a
''' DataTable or a single value; a single value falls back to DefaultValue when Value is empty.
''' </summary>
Public Class DLSettings

    ''' <summary>
    ''' These fields back the c-prefixed properties and describe one settings row;
    ''' InitializeOneSetting fills them.
    ''' </summary>
    Private iPKey As Int32
    Private sMeta As String
    Private sID As String
    Private sValue As String
    Private sDefaultValue As String
    Private iSort As Int32

    ''' <summary>
    ''' The cached settings rows: filled in the constructor and read by FetchSettings.
    ''' </summary>
    Private dtSettingsMain As DataTable

    Public Const defSettingsReturnType As eSettingsReturnType = eSettingsReturnType.DLSettings

    Enum eSettingsReturnType
        DLSettings
        DataTable
        Array
        Value
    End Enum

    Public Property cPKey() As Int32
        Get
            Return iPKey
        End Get
        Set(ByVal value As Int32)
            iPKey = value
        End Set
    End Property

    Public Property cMeta() As String
        Get
            Return sMeta
        End Get
        Set(ByVal value As String)
            sMeta = value
        End Set
    End Property

    Public Property cID() As String
        Get
            Return sID
        End Get
        Set(ByVal value As String)
            sID = value
        End Set
    End Property

    Public Property cValue() As String
        Get
            Return sValue
        End Get
        Set(ByVal value As String)
            sValue = value
        End Set
    End Property

    Public Property cDefaultValue() As String
        Get
            Return sDefaultValue
        End Get
        Set(ByVal value As String)
            sDefaultValue = value
        End Set
    End Property

    Public Property cSort() As Int32
        Get
            Return iSort
        End Get
        Set(ByVal value As Int32)
            iSort = value
        End Set
    End Property

    ''' <summary>
    ''' With a table given, DefaultView.ToTable copies the rows visible through its default view
    ''' into a new table named SettingsMain. Later changes to the caller's table therefore do not
    ''' reach the cache.
    ''' </summary>
    Public Sub New(Optional ByRef dtSettings As DataTable = Nothing)
        Try
            If IsEmpty(dtSettings) Then
                dtSettingsMain = New DataTable
                dtSettingsMain = FillSettings()
            Else
                dtSettingsMain = dtSettings.DefaultView.ToTable("SettingsMain")
            End If

        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Loads the SettingsMain rows not marked Status 'd', sorted by Meta, ID and Sort, through a
    ''' short-lived DLReader that opens its own connection. Only the constructor calls it, with no
    ''' condition, so (1=1) is used.
    ''' </summary>
    Private Function FillSettings(Optional ByVal sCondition As String = "") As DataTable
        Dim oDLReader As DLReader
        Dim dtSettings As DataTable
        Dim sSQL As String
        Try
            dtSettings = New DataTable
            oDLReader = New DLReader("DLSettings")

            If IsEmpty(sCondition) Then sCondition = "(1=1)"
            sSQL = "SELECT PKey, Meta, ID, Value, DefaultValue, Sort FROM SettingsMain WHERE Status<>'d' AND " & sCondition & " ORDER BY Meta ASC, ID ASC, Sort ASC"
            oDLReader.ExecuteSQL(sSQL, dtSettings, "SettingsMain")

            Return dtSettings

        Finally
            sSQL = Nothing
            oDLReader = Nothing
            dtSettings = Nothing
        End Try
    End Function

    ''' <summary>
    ''' PKey and Sort pass through ToString and then implicit conversion to Int32, so a null or
    ''' non-numeric value in either column throws.
    ''' </summary>
    Private Sub InitializeOneSetting(ByVal drSettings As DataRow)
        Try
            Me.cPKey = drSettings("PKey").ToString
            Me.cMeta = drSettings("Meta").ToString
            Me.cID = drSettings("ID").ToString
            Me.cValue = drSettings("Value").ToString
            Me.cDefaultValue = drSettings("DefaultValue").ToString
            Me.cSort = drSettings("Sort").ToString

        Finally
            drSettings = Nothing
        End Try
    End Sub


    ''' <summary>
    ''' Delegates to FetchSettings in Value mode, so it returns Nothing unless exactly one cached
    ''' row matches both Meta and ID.
    ''' </summary>
    Friend Function FetchOneSetting(ByVal sMeta As String, ByVal sID As String, Optional ByVal sCondition As String = "")
        Try
            Return FetchSettings(sMeta, sID, sCondition, eSettingsReturnType.Value)

        Finally
            sMeta = Nothing
            sID = Nothing
            sCondition = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Works on any settings table passed in, filtering it with DataTable.Select. It returns Value,
    ''' or DefaultValue when Value is empty, only when exactly one row matches; otherwise it returns
    ''' Nothing. For example, Meta 'Display' and ID 'Theme' matching one row whose Value is empty
    ''' returns that row's DefaultValue.
    ''' </summary>
    Public Shared Function FetchOneSetting(ByVal dtSettings As DataTable, ByVal sMeta As String, ByVal sID As String, Optional ByVal sCondition As String = "")
        Try
            If IsEmpty(sCondition) Then sCondition = "(1=1)"

            If Not IsEmpty(sID) Then sCondition = "ID = '" & sID & "' AND " & sCondition
            ' Meta is prepended last, so the filter reads Meta = '...' AND ID = '...' AND (1=1).
            If Not IsEmpty(sMeta) Then sCondition = "Meta = '" & sMeta & "' AND " & sCondition

            Dim drSettings As DataRow() = dtSettings.Select(sCondition, "Meta ASC, Sort ASC")
            If drSettings.Length = 1 Then
                If Not IsEmpty(drSettings(0)("Value")) Then
                    Return drSettings(0)("Value")
                Else
                    Return drSettings(0)("DefaultValue")
                End If
            Else
                Return Nothing
            End If

        Finally
            dtSettings = Nothing
            sMeta = Nothing
            sID = Nothing
            sCondition = Nothing
        End Try
    End Function

    Public Function FetchAllSettings() As DataTable
        Return FetchSettings("", "", "", eSettingsReturnType.DataTable)
    End Function

    ''' <summary>
    ''' Narrows the cache by Meta alone or by Meta and ID, and copies the matching rows through
    ''' CopyDataTable. It then shapes the result according to iSettingsReturnType. When both Meta
    ''' and ID are given, anything other than exactly one match returns Nothing, whatever the return
    ''' type.
    ''' </summary>
    Public Function FetchSettings(ByVal sMeta As String, Optional ByVal sID As String = "", Optional ByVal sCondition As String = "", Optional ByVal iSettingsReturnType As eSettingsReturnType = eSettingsReturnType.DLSettings) As Object
        Dim oSettings() As DLSettings
        Dim dtSettings As New DataTable
        Dim sSort As String
        Try
            If IsEmpty(sCondition) Then sCondition = "(1=1)"

            If IsEmpty(sMeta) Then
                sSort = "Meta ASC, ID ASC, Sort ASC"
            Else
                If IsEmpty(sID) Then
                    sCondition = "Meta='" & sMeta & "' AND " & sCondition
                    sSort = "Sort ASC"
                Else
                    sCondition = "Meta='" & sMeta & "' AND ID='" & sID & "' AND " & sCondition
                    sSort = "Sort ASC"
                End If
            End If

            If IsEmpty(sSort) Then sSort = "Meta ASC, ID ASC, Sort ASC"

            ' The name grows with each key given: SettingsMain, SettingsMain_Display or
            ' SettingsMain_Display_Theme.
            Dim sTableName As String = "SettingsMain" & IIf(IsEmpty(sMeta), "", "_" & sMeta & IIf(IsEmpty(sID), "", "_" & sID)).ToString
            Dim sColumnsList As String = "PKey,Meta,ID,Value,DefaultValue,Sort"

            CopyDataTable(dtSettingsMain, dtSettings, sCondition, sColumnsList, sTableName, True, sSort, False)

            If Not IsEmpty(sMeta) And Not IsEmpty(sID) And dtSettings.Rows.Count <> 1 Then Return Nothing

            Select Case iSettingsReturnType
                Case eSettingsReturnType.DLSettings
                    Dim iIndex As Int32
                    ' With no matching rows this is ReDim to -1, which yields an empty array
                    ' rather than Nothing.
                    ReDim oSettings(dtSettings.Rows.Count - 1)

                    For iIndex = 0 To dtSettings.Rows.Count - 1
                        Dim drSettings As DataRow = dtSettings.Rows(iIndex)

                        ' Each record is built with no table argument, so its constructor runs the
                        ' IsEmpty check again before InitializeOneSetting overwrites the fields.
                        oSettings(iIndex) = New DLSettings
                        With oSettings(iIndex)
                            .InitializeOneSetting(drSettings)
                        End With

                        drSettings = Nothing
                    Next
                    Return oSettings

                Case eSettingsReturnType.DataTable
                    Return dtSettings

                Case eSettingsReturnType.Array
                    Return Nothing

                Case eSettingsReturnType.Value
                    ' A single value needs both keys, so with only Meta given even one matching
                    ' row yields Nothing.
                    If Not IsEmpty(sMeta) And Not IsEmpty(sID) And dtSettings.Rows.Count = 1 Then
                        If Not IsEmpty(dtSettings.Rows(0)("Value")) Then
                            Return dtSettings.Rows(0)("Value")
                        Else
                            Return dtSettings.Rows(0)("DefaultValue")
                        End If

                    Else
                        Return Nothing
                    End If

                Case Else
                    Return Nothing

            End Select

        Finally
            sSort = Nothing
            dtSettings = Nothing
        End Try
    End Function
End Class
