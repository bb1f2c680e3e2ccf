' Holds the main window's state: file paths, the import settings and table views, the current
' table selector, paste tables and save-folder flags, with defaults set here, while the
' constructor builds the designer controls.
Imports System.Windows.Forms
Imports Crisis.Graph2
Imports Crisis.Geometry
Imports System.Linq.Enumerable
Imports EvHo.Models
Imports EvHo.Views

Namespace EvHo.Forms
Partial Class MainForm
    Private filePath As String()
    Private hDataSet As ImportSettings
    Private dsVB As TableGridView
    Private vsax As DataTableView
    Private vsay As DataTableView
    Private vsaz As DataTableView
    Private dtCurrent As TableSelector
    ''' <summary>
    ''' A fixed set of three characters, used as given.
    ''' </summary>
    Private pDimension As Char() = {"e"c, "v"c, "H"c}
    Private projectVersion As String = "0.20.0"
    Private isFileNew As Boolean = False
    Private excel2Paste As Dictionary(Of String, DataTable)
    Private compatibleFile As String = Nothing
    Private dirActive As Boolean = False
    Private dirSelectFile2Save As String = ""
    ''' <summary>
    ''' Starts at -1, before any index has been set.
    ''' </summary>
    Private currentIndex As Integer = -1

    Public Sub New()
        InitializeComponent()
    End Sub
End Class
End Namespace
