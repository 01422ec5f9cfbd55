' Shows an exception in a window that opens collapsed and can be expanded to show full details.
' The constructor fills the labels and puts the exception text into the details box. The buttons
' close the window, end the program, or copy the exception text to the clipboard.
Imports BusinessLogicLayer
Partial Public NotInheritable Class frmErrorViewer
    Private _BLDisposer As New BusinessLogicLayer.BLDisposer(Me.Handle)
    Private Const iCollapsedHeight As Integer = 194
    Private Const iExpandedHeight As Integer = 354
    Private exViewer As Exception
    Private sExMethodName As String
    ''' <summary>
    ''' This starts as True to match the collapsed height that Load sets, and btnDetails_Click
    ''' relies on that pairing.
    ''' </summary>
    Private bCollapsedDetails As Boolean = True
    Private oException As Exception
    Private Sub frmErrorViewer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Height = iCollapsedHeight
    End Sub

    Public Sub New(ByVal ex As Exception, ByVal sInitiatorMethod As String, ByVal sExceptionSource As String, ByVal sFileDetails As String)
        Me.InitializeComponent()
        Me.Text = "ERROR: " & sInitiatorMethod

        lblExMessage.Text = ex.Message
        lblMethodName.Text = sInitiatorMethod
        oException = ex
        ' This replaces the literal token "sExceptionMessage" in the designer-set text; if the
        ' token is absent, the box keeps its text unchanged.
        txtExDetails.Text = Replace(txtExDetails.Text, "sExceptionMessage", ex.ToString)
    End Sub

    Private Sub btnDetails_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDetails.Click
        ' While collapsed, the window grows to 354 and the flag flips; the next click shrinks it
        ' back to 194.
        Me.Height = IIf(bCollapsedDetails, iExpandedHeight, iCollapsedHeight)
        bCollapsedDetails = Not bCollapsedDetails
    End Sub


    Private Sub btnContinue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnContinue.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' End stops the whole program at once, not just this window.
    ''' </summary>
    Private Sub btnQuit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuit.Click
        End
    End Sub

    Private Sub btnCopyClipboard_Click(sender As System.Object, e As System.EventArgs) Handles btnCopyClipboard.Click
        Select Case MsgBox("You sure??", MsgBoxStyle.YesNo, lblMethodName.Text)
            Case MsgBoxResult.Yes
                ' The short message comes first, followed by a blank line and the full ToString
                ' text with its stack trace.
                My.Computer.Clipboard.SetText(oException.Message & vbCrLf & vbCrLf & oException.ToString)

            Case MsgBoxResult.No
        End Select
    End Sub
End Class
