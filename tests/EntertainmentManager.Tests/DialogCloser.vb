<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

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
                                              ' Mono's message box draws its text itself and keeps it in msgbox_text.
                                              Dim oMessage As Reflection.FieldInfo = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                                              lstCaptions.Add(f.Text & ": " & If(oMessage IsNot Nothing, oMessage.GetValue(f), String.Join(" ", f.Controls.Cast(Of Control).Select(Function(c) c.Text))).ToString)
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
