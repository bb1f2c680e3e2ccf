Imports Crisis.Graph2
Imports Crisis.Graph2.TimeValueChart
Imports ERN.FileTypes
Imports System.Math
Imports ERN.FilesManaging
Imports System.Windows.Forms.DataVisualization.Charting
Imports Crisis.Geometry
Imports Crisis.Graph2.SerieTools
Imports Crisis

Namespace EvHo.Reports
Partial Class ChartForm

    ''' <summary>
    ''' Both stay Nothing until assigned, because the constructor sets neither.
    ''' </summary>
    Private currentTable As DataTable
    ''' <summary>
    ''' Keys are compared with the default case-sensitive string comparer, so names differing only
    ''' in case are separate entries.
    ''' </summary>
    Private tables As Dictionary(Of String, DataTable)
    Dim rowIndex As Integer = 0
    Dim columnIndex As Integer = 0
    Dim serieIndex As Integer = 0

    ''' <summary>
    ''' InitializeComponent builds the form's designer-defined controls, so any code added here that
    ''' uses them must come after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
End Namespace
