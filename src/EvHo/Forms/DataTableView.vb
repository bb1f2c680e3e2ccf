' Shows a table in a grid with a wide read-only first column and narrower other columns. Row and
' column sizes are fixed, rows can't be added or deleted, and no column sorts.
Namespace EvHo.Forms

Partial Friend NotInheritable Class DataTableView

    Private ColumnCount As Integer = 2
    Private TableGen As DataTable
    Private ControlFocus As Control
    Sub New(ByVal dt As DataTable)

        ' This call is required by the Windows Form Designer.
        Me.InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        Me.TableGen = dt

        ' Replaces the default of 2 with the table's real column count.
        Me.ColumnCount = dt.Columns.Count

        Me.DataGridView1.DataSource = dt

        Me.DataGridView1.Columns(0).Width = 170
        Me.DataGridView1.Columns(0).ReadOnly = True


        ' Only the first column is made read-only here; the others keep the grid's default.
        For i As Integer = 1 To dt.Columns.Count - 1
            Me.DataGridView1.Columns(i).Width = 50
        Next


        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False

        For Each column As DataGridViewColumn In Me.DataGridView1.Columns

            column.SortMode = DataGridViewColumnSortMode.NotSortable
        Next

    End Sub

End Class

End Namespace
