''' <summary>
''' Checks the table screens: each one gets a DataTable from Table and is placed on a host form by
''' Shown, and then its grid is inspected for widths, read-only columns, visibility and binding.
''' Table fills every cell of a row with the same text, "value 1" for the first row and so on.
''' Disposing the host at the end of each Using also disposes the hosted control.
''' </summary>
Public Class TableScreensTests
    Private Shared Function Table(ByVal columns As Integer, ByVal rows As Integer) As DataTable
        Dim dt As New DataTable()
        For c As Integer = 0 To columns - 1
            dt.Columns.Add("C" & c)
        Next
        For r As Integer = 1 To rows
            dt.Rows.Add(Enumerable.Repeat(CObj("value " & r), columns).ToArray())
        Next
        Return dt
    End Function

    ' Shows the control on a form, as a screen of the program holds it.
    Private Shared Function Shown(ByVal control As Control) As Form
        Dim host As New Form()
        host.Controls.Add(control)
        host.Show()
        Return host
    End Function

    <Fact>
    Public Sub DataTableViewShowsTheTableWithFixedRows()
        Dim view As New Global.EvHo.Forms.DataTableView(Table(4, 2))
        Using Shown(view)
            Dim grid As DataGridView = view.DataGridView1
            ' The four columns sum to 320; the first takes 170, leaving 150 for the other three.
            Assert.Equal(320, grid.Columns.Cast(Of DataGridViewColumn)().Sum(Function(c) c.Width))
            Assert.Equal(170, grid.Columns(0).Width)
            ' Only the first column is locked, and the user may not add rows, delete rows or sort
            ' any column.
            Assert.True(grid.Columns(0).ReadOnly)
            Assert.False(grid.Columns(1).ReadOnly)
            Assert.False(grid.AllowUserToAddRows Or grid.AllowUserToDeleteRows)
            Assert.All(grid.Columns.Cast(Of DataGridViewColumn)(), Sub(c) Assert.Equal(DataGridViewColumnSortMode.NotSortable, c.SortMode))
        End Using
    End Sub

    <Fact>
    Public Sub TableGridViewEditsTheCallersTable()
        Dim dt As DataTable = Table(2, 1)
        Dim view As New Global.EvHo.Models.TableGridView(dt)
        Using Shown(view)
            Assert.Equal({180, 390}, view.DataGridView1.Columns.Cast(Of DataGridViewColumn)().Select(Function(c) c.Width))
            view.DataGridView1.Rows(0).Cells(1).Value = "edited"
            ' The edit shows up in dt itself, so the view edits the caller's table, not a copy.
            Assert.Equal("edited", dt.Rows(0)(1))
        End Using
    End Sub

    <Fact>
    Public Sub TableEditorShowsTheFirstAndLastThreeColumns()
        Dim editor As New Global.Dialogs.TableEditor(Table(7, 1), New Dictionary(Of String, DataTable), "no-such-guide.txt", 0)
        Using Shown(editor)
            Dim columns = editor.DataGridView1.Columns.Cast(Of DataGridViewColumn)()
            ' With seven columns only index 0 and the last three, 4 to 6, stay visible, and every
            ' column is read-only.
            Assert.Equal({0, 4, 5, 6}, columns.Where(Function(c) c.Visible).Select(Function(c) c.Index))
            Assert.All(columns, Sub(c) Assert.True(c.ReadOnly))
            Assert.True(editor.DataGridView1.Visible And editor.Button4.Visible)
            ' The guide file does not exist.
            Assert.False(editor.Button1.Visible)
        End Using
        Dim empty As New Global.Dialogs.TableEditor(Table(3, 0), New Dictionary(Of String, DataTable), "", 0)
        Using Shown(empty)
            ' With no rows, the grid and Button4 are hidden and all three columns keep Visible
            ' set.
            Assert.False(empty.DataGridView1.Visible Or empty.Button4.Visible)
            Assert.True(empty.DataGridView1.Columns.Cast(Of DataGridViewColumn)().All(Function(c) c.Visible))
        End Using
    End Sub

    <Fact>
    Public Sub TableSelectorShowsTheChosenTable()
        Dim tables As New Dictionary(Of String, DataTable) From {{"first", Table(2, 1)}, {"second", Table(3, 1)}}
        Dim selector As New Global.EvHo.Models.TableSelector(tables)
        Using Shown(selector)
            Assert.Equal({"first", "second"}, selector.ComboBox1.Items.Cast(Of String)())
            ' Assert.Same needs the dictionary's own instance as DataSource; picking index 1 swaps
            ' in the second table, which is three columns wide.
            Assert.Same(tables("first"), selector.DataGridView1.DataSource)
            selector.ComboBox1.SelectedIndex = 1
            Assert.Same(tables("second"), selector.DataGridView1.DataSource)
            Assert.Equal(3, selector.DataGridView1.Columns.Count)
            Assert.Equal(DataGridViewColumnSortMode.NotSortable, selector.DataGridView1.Columns(2).SortMode)
        End Using
    End Sub
End Class
