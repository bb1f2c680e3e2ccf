' Holds the notes window's cursor, click count and change flag.
Imports System.Windows.Forms

Namespace EvHo.Models
Partial Class NotesForm
    Private savedCursor As Cursor
    Private clickCount As Integer = 0
    Private isChanged As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub
End Class
End Namespace
