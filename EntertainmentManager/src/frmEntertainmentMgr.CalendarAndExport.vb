' Lets the user pick a date on a calendar to apply to the previewed item, and exports the current
' search results to an Excel file. The date path asks for confirmation first. It then passes the
' preview key and the chosen date to BLMain.WatchlistToday and hides the calendar. The export path
' shows a save dialog that opens in a "files" folder under the application path. It hands the
' chosen path, dtSearch and the entertainment type to DLWriter.WriteXLS, then copies the path to
' the clipboard.
Imports UniversalLayer.ULMain
Imports System.Data.SqlClient
Imports System.IO
Imports BusinessLogicLayer
Imports UniversalLayer

Partial Public NotInheritable Class frmEntertainmentMgr
    Inherits System.Windows.Forms.Form

#Region "Global variables"
#End Region

#Region "Event Handlers"
    ''' <summary>
    ''' Only e.Start is used, so for a multi-day selection the end date is ignored; the calendar
    ''' stays visible if the user answers No.
    ''' </summary>
    Private Sub calWatchlistToday_DateSelected(sender As Object, e As DateRangeEventArgs) Handles calWatchlistToday.DateSelected
        If (MessageBox.Show("You sure?", "Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes) Then
            With New BLMain(BLMain.eInitMode.InitForAdd)
                ' The date is sent as a short date string, so its format follows the current
                ' culture settings.
                .WatchlistToday(txtPreviewPKey.Text, e.Start.ToShortDateString())
                Me.calWatchlistToday.Visible = False
            End With
        End If
    End Sub

    Private Sub calWatchlistToday_DateChanged(sender As Object, e As DateRangeEventArgs) Handles calWatchlistToday.DateChanged
    End Sub

#End Region

#Region "Private subs"
    Private Sub CloseAllButMe()
    End Sub
#End Region

#Region "Export to Microsoft Excel"
    Private Sub mnuExpMSExcel_Click(sender As Object, e As EventArgs) Handles mnuExpMSExcel.Click
        Dim sfExportPath As New SaveFileDialog

        ''Create a saveFileDialog
        With sfExportPath
            .Title = "Export to Excel"
            .ValidateNames = True
            .RestoreDirectory = True
            .CreatePrompt = True
            .DereferenceLinks = False
            .OverwritePrompt = True
            .SupportMultiDottedExtensions = False
            .Filter = "Excel 2007 Workbook|*.xlsx|" & _
                        "Excel 97-2003 Workbook|*.xls|" & _
                        "All files|*.xls, *.xlsx"
            .DefaultExt = "xlsx"
            ' The default name is the entertainment type's text plus a yyyyMMdd_HHmmss stamp, so
            ' two exports within the same second propose the same name and rely on
            ' OverwritePrompt.
            .FileName = Me.iEntertainmentType.ToString & "_" & Format(Now, "yyyyMMdd_HHmmss")
            .InitialDirectory = IO.Path.Combine(sApplicationPath, "files")
            ' The folder is created first so the dialog can open in it even on first use.
            If Not UniversalLayer.ULMain.IsDirectoryExists(.InitialDirectory, False) Then Directory.CreateDirectory(.InitialDirectory)
            If .ShowDialog(Me) <> DialogResult.OK Then Exit Sub
        End With
        Dim sFilePath = sfExportPath.FileName

        Me.Cursor = Cursors.WaitCursor

        ' If WriteXLS throws, the exception leaves this handler, and the clipboard copy and
        ' success message below are skipped.
        Try
            Call New DataAccessLayer.DLWriter("frmEntertainmentMgr").WriteXLS(sFilePath, dtSearch, iEntertainmentType)
        Finally

        End Try
        Me.Cursor = Cursors.Default

        ' This runs only after WriteXLS returns without throwing, so the copied path points to the
        ' file just written.
        My.Computer.Clipboard.SetText(sFilePath)
        MessageBox.Show("Data has been exported to excel at: " & vbCrLf & sFilePath & vbCrLf & vbCrLf & _
                        "File path has been copied to clipboard!", "Export successful")
    End Sub
#End Region


End Class
