' Lets the user pick one of several named tables from a list and shows it in a grid with no
' sortable columns. The grid rebinds whenever the selection changes. A chart form is also created
' and set for manual placement.
Imports Crisis.Geometry

Namespace EvHo.Models

Partial Friend NotInheritable Class TableSelector

    Private myTables As Dictionary(Of String, DataTable)
    Private ShapeSelected As Boolean = False
    Private HorizontalIndex As Integer = 0
    Private VerticalIndex As Integer = 0
    Private TableChart As EvHo.Reports.ChartForm
    Private MActiveControl As Control
    Private DimensionPort() As String = {"", "", ""}
    Private ZoomFactor As Double
    Private RightMButtonPressed As Boolean = False

    Sub New(ByVal Lista As Dictionary(Of String, System.Data.DataTable))

        ' This call is required by the Windows Form Designer.
        Me.InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        Me.myTables = Lista
        ' Each list item is a dictionary key, so it maps straight back to its table.
        For Each tableName As String In Me.myTables.Keys
            Me.ComboBox1.Items.Add(tableName)
        Next
        Me.ComboBox1.SelectedIndex = 0
        Me.DataGridView1.EditMode = DataGridViewEditMode.EditOnEnter
        Me.InitializeTable(Me.myTables(Me.ComboBox1.SelectedItem))
        Me.TableChart = New EvHo.Reports.ChartForm

        Me.TableChart.StartPosition = FormStartPosition.Manual

    End Sub

    ''' <summary>
    ''' Shows the given table in the grid, with no column sortable.
    ''' </summary>
    Private Sub InitializeTable(ByVal dt As DataTable)
        Me.DataGridView1.DataSource = dt
        For Each column As DataGridViewColumn In Me.DataGridView1.Columns
            column.SortMode = DataGridViewColumnSortMode.NotSortable
        Next
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Rebinding creates new grid columns, so InitializeTable sets their sort mode again.
        Me.InitializeTable(Me.myTables(Me.ComboBox1.SelectedItem))
    End Sub

End Class

End Namespace
