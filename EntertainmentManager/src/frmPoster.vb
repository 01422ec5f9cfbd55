''' <summary>
''' Closes the form when a key press's character code equals Keys.Escape, and passes any exception
''' to ThrowBLException tagged with the handler's name.
''' </summary>
Friend Class frmPoster
    Private Sub frmPoster_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        Try
            If Convert.ToInt32(e.KeyChar) = Keys.Escape Then
                Me.Close()
            End If
        Catch ex As Exception
            BusinessLogicLayer.BLException.ThrowBLException(ex, "EntertainmentManager.frmPoster.frmPoster_KeyPress", True)
        End Try
    End Sub
End Class
