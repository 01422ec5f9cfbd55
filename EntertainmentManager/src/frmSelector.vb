''' <summary>
''' Declares a Friend form class with no members in this body.
''' </summary>
Friend Class frmSelector

End Class
