' Fills two combo boxes with the same item list and sizes the window according to whether details
' are shown.
Imports Crisis.Graph2
Imports Crisis.Graph2.TimeValueChart
Imports ERN.FileTypes
Imports System.Math
Imports ERN.FilesManaging
Imports System.Windows.Forms.DataVisualization.Charting
Imports Crisis.Geometry


Namespace EvHo.Views
Partial Class ItemSelectForm

    Public Sub New(ByVal items As String(), ByVal showDetails As Boolean)
        InitializeComponent()
        ' Height 145 is the compact size, and it becomes 270 when details are requested.
        Me.Height = 145
        chCase.Checked = False
        If showDetails Then
            Me.Height = 270
        End If
        ' A null array would throw here. An empty one leaves both boxes disabled.
        If items.Length > 0 Then
            cbFields.Items.Clear()
            cbRows.Items.Clear()
            For i As Integer = 0 To items.Length - 1
                cbFields.Items.Add(items(i))
                cbRows.Items.Add(items(i))
            Next
            ' Index 0 exists because at least one item was just added.
            cbFields.SelectedIndex = 0
            cbRows.SelectedIndex = 0
        Else
            cbFields.Enabled = False
            cbRows.Enabled = False
        End If
    End Sub

End Class
End Namespace
