' Closes the modal dialogs (message boxes, input boxes, forms) that the code under test opens, and
' keeps their captions, so that a test can drive code that shows them.
Friend Class DialogCloser

    Friend Shared Function Run(ByVal oAction As Action, Optional ByVal oOnDialog As Action(Of Form) = Nothing) As List(Of String)
        Dim lstCaptions As New List(Of String)
        Dim oOpen As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form))
        Dim tmrClose As New Timer With {.Interval = 100}
        AddHandler tmrClose.Tick, Sub()
                                      For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                          If f.Visible AndAlso f.Modal AndAlso Not oOpen.Contains(f) Then
                                              oOpen.Add(f)
                                              lstCaptions.Add(f.Text & ": " & String.Join(" ", f.Controls.Cast(Of Control).Select(Function(c) c.Text)))
                                              If oOnDialog IsNot Nothing Then oOnDialog(f)
                                              f.Close()
                                          End If
                                      Next
                                  End Sub
        tmrClose.Start()
        Try
            oAction()
        Finally
            tmrClose.Dispose()
        End Try
        Return lstCaptions
    End Function

End Class
