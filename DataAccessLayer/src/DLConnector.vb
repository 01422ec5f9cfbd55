Imports System.Configuration
Imports System.Data.SqlClient

Public Class DLConnector

    ''' <summary>
    ''' Creates and opens the connection that DLReader and DLWriter run on, from the connection
    ''' string setting constrMovieMgr of the program's config file (or the one passed in).
    ''' </summary>
    Public Sub CreateConnection(ByRef con As SqlConnection, ByVal sMSG As String, ByVal sConnectionString As String)
        If IsEmpty(sConnectionString) Then
            For Each oSetting As ConnectionStringSettings In ConfigurationManager.ConnectionStrings
                If oSetting.Name.EndsWith("constrMovieMgr") Then sConnectionString = oSetting.ConnectionString
            Next
        End If
        con = New SqlConnection(sConnectionString)
        con.Open()
    End Sub

End Class
