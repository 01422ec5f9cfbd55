''' <summary>
''' Declares a Friend form class whose Load handler runs no code.
''' </summary>
Friend Class frmOptionNew
    Private Sub frmOptionNew_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub
End Class
