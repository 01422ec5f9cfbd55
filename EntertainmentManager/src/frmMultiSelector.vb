' Selects the combo box item whose text matches what the user typed, ignoring case, and passes any
' error to ThrowBLException with this handler's name.
Imports BusinessLogicLayer.BLException

Friend Class frmMultiSelector
    Private Sub frmMultiSelector_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub
    Private Sub cmbItems_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbItems.SelectedIndexChanged

    End Sub
    Private Sub cmbItems_TextChanged(sender As Object, e As EventArgs) Handles cmbItems.TextChanged
        Try
            Dim sTemp As String
            For Each sTemp In cmbItems.Items
                ' Compares lowercase forms, so typing "abc" selects an item "ABC". The loop does
                ' not stop at the first match.
                If sTemp.ToString.ToLower = cmbItems.Text.ToLower Then
                    cmbItems.SelectedIndex = cmbItems.Items.IndexOf(sTemp)
                    SendKeys.Send("{DOWN}")
                End If
            Next
        Catch ex As Exception
            ThrowBLException(ex, "EntertainmentManager.frmMultiSelector.cmbItems_TextChanged", True)
        End Try
    End Sub
End Class
