Namespace EvHo.Models

Partial Friend NotInheritable Class TableGridView

    Private ColumnCount As Integer = 2
    Private TableGen As DataTable
    Private Activar As Boolean = False
    ''' <summary>
    ''' dt is bound directly, so grid edits change the caller's table.
    ''' </summary>
    Sub New(ByRef dt As DataTable)

        ' This call is required by the Windows Form Designer.
        Me.InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.TableGen = dt
        Me.DataGridView1.DataSource = dt
        ' dt needs at least two columns to take these fixed widths.
        Me.DataGridView1.Columns(0).Width = 180
        Me.DataGridView1.Columns(1).Width = 390


        ' With sorting off, the grid keeps the table's own row order.
        For Each column As DataGridViewColumn In Me.DataGridView1.Columns
            column.SortMode = DataGridViewColumnSortMode.NotSortable
        Next

        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.AllowUserToResizeColumns = False

    End Sub

End Class

End Namespace
