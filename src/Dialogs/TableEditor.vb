' Shows a table in a read-only grid whose rows and columns can't be resized, sorted, added or
' deleted. All columns are hidden except the first and the last three. Extra buttons appear when a
' guide file exists or the table has rows.
Namespace Dialogs

Partial Friend NotInheritable Class TableEditor

    Private TableCriticas As DataTable
    Private strguide2 As String = ""
    Private positionGuide As Integer = -1
    Private myTables As Dictionary(Of String, Data.DataTable)
    Private posShape2Table As Integer = -1


    Sub New(ByVal dt As DataTable, ByVal Lista As Dictionary(Of String, System.Data.DataTable), ByVal st As String, ByVal sitem As Integer)

        ' This call is required by the Windows Form Designer.
        Me.InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        Me.TableCriticas = dt
        Me.myTables = Lista
        Me.Button1.Visible = False


        ' st must not be Nothing. And evaluates both sides, so File.Exists runs even for an empty
        ' path. The guide path and position are kept only when the file exists.
        If st.Length > 0 And System.IO.File.Exists(st) Then
            Me.strguide2 = st
            Me.Button1.Visible = True
            Me.positionGuide = sitem


        End If

        Me.DataGridView1.DataSource = dt

        Me.DataGridView1.Columns(0).Width = 170

        Me.DataGridView1.Columns(0).ReadOnly = True

        For i As Integer = 1 To dt.Columns.Count - 1
            Me.DataGridView1.Columns(i).Width = 70
            Me.DataGridView1.Columns(i).ReadOnly = True
        Next

        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.AllowUserToResizeColumns = False


        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False

        For Each column As DataGridViewColumn In Me.DataGridView1.Columns
            column.SortMode = DataGridViewColumnSortMode.NotSortable
        Next

        ' This hides columns 1 through Count-4, leaving column 0 and the last three visible. For
        ' example, with 7 columns, 1 to 3 are hidden and 4 to 6 are shown. With four or fewer
        ' columns, nothing is hidden.
        For i As Integer = 1 To dt.Columns.Count - 4
            Me.DataGridView1.Columns(i).Visible = False
        Next

        ' The grid and Button4 are made visible only when there are rows; an empty table leaves
        ' them unchanged.
        If dt.Rows.Count > 0 Then
            Me.DataGridView1.Visible = True
            Me.Button4.Visible = True
        End If

    End Sub

End Class

End Namespace
