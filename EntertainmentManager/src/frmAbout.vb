''' <summary>
''' Help > About: the program's name and version, from the application's own information.
''' </summary>
Friend NotInheritable Class frmAbout
    Inherits System.Windows.Forms.Form

    Friend lblAbout As New Label

    Public Sub New()
        With My.Application.Info
            Me.Text = "About " & .Title
            lblAbout.Text = .ProductName & vbNewLine & "Version " & .Version.ToString & vbNewLine & .Copyright
        End With
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.StartPosition = FormStartPosition.CenterParent
        Me.Size = New Size(320, 160)
        lblAbout.Dock = DockStyle.Fill
        lblAbout.TextAlign = ContentAlignment.MiddleCenter
        Me.Controls.Add(lblAbout)
    End Sub
End Class
