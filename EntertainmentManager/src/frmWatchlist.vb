''' <summary>
''' View > Watchlist: the grid that GUIPopulator.InitializeGridWatchlist binds.
''' </summary>
Friend NotInheritable Class frmWatchlist
    Inherits System.Windows.Forms.Form

    Friend WithEvents grdWatchlist As New DataGridView
    Friend colPKey As New DataGridViewTextBoxColumn
    Friend colEntertainmentPKey As New DataGridViewTextBoxColumn
    Friend colTitleDirector As New DataGridViewTextBoxColumn With {.HeaderText = "Title / Director", .AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill}
    Friend colRunTime As New DataGridViewTextBoxColumn With {.HeaderText = "Runtime"}
    Friend colRating As New DataGridViewTextBoxColumn With {.HeaderText = "Rating"}
    Friend colDateAdded As New DataGridViewTextBoxColumn With {.HeaderText = "Date added"}

    Public Sub New()
        Me.Text = "Watchlist"
        Me.Size = New Size(640, 400)
        grdWatchlist.Dock = DockStyle.Fill
        ' With generation off, only the six columns added below are shown, and filling them is
        ' left to the code that binds the grid.
        grdWatchlist.AutoGenerateColumns = False
        grdWatchlist.AllowUserToAddRows = False
        grdWatchlist.ReadOnly = True
        ' AddRange order is the display order; the two key columns get no header text here.
        grdWatchlist.Columns.AddRange(colPKey, colEntertainmentPKey, colTitleDirector, colRunTime, colRating, colDateAdded)
        Me.Controls.Add(grdWatchlist)
    End Sub
End Class
