''' <summary>
''' Calendar dialog: dateSelected is the day the user picked (today until one is picked).
''' </summary>
Friend NotInheritable Class frmCalendar
    Inherits System.Windows.Forms.Form

    Friend WithEvents calSelect As New MonthCalendar
    Friend dateSelected As DateTime = Today

    Public Sub New()
        Me.Text = "Watched on.."
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.StartPosition = FormStartPosition.CenterParent
        calSelect.MaxSelectionCount = 1
        Me.Controls.Add(calSelect)
        Me.ClientSize = calSelect.Size
    End Sub

    Private Sub calSelect_DateSelected(ByVal sender As Object, ByVal e As DateRangeEventArgs) Handles calSelect.DateSelected
        dateSelected = e.Start
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub
End Class
