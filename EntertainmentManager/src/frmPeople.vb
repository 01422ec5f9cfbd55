''' <summary>
''' Declares a Friend form class that adds no handlers or fields here.
''' </summary>
Friend Class frmPeople

End Class
