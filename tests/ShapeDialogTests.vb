Imports NetTopologySuite.Features

Public Class ShapeDialogTests
    <Fact>
    Public Sub OpensAShapeFile()
        ' A real one-point shapefile with an Id attribute is written to the temp folder, so the
        ' dialog gets a file it can read.
        Dim file As String = IO.Path.Combine(IO.Path.GetTempPath(), "shapedialog-test.shp")
        Dim attributes As New AttributesTable()
        attributes.Add("Id", 1)
        NetTopologySuite.IO.Esri.Shapefile.WriteAllFeatures({New Feature(New NetTopologySuite.Geometries.Point(1, 2), attributes)}, file)
        Using dialog As Global.EvHo.Views.ShapeDialog = Open(file)
            Assert.False(dialog.IsDisposed)
            Assert.Equal({"RF", "F", "RT"}, dialog.ComboBox1.Items.Cast(Of String)())
            Assert.Equal("RT", dialog.ComboBox1.SelectedItem)
            Assert.Equal(Global.Dialogs.ResourceStrings.Maps, dialog.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ClosesOnAFileItCannotRead()
        ' A temp file holding plain text, which the shapefile reader cannot parse; the dialog is
        ' expected to come back closed, with Cancel.
        Dim file As String = IO.Path.GetTempFileName()
        IO.File.WriteAllText(file, "not a shape")
        Using dialog As Global.EvHo.Views.ShapeDialog = Open(file)
            Assert.Equal(DialogResult.Cancel, dialog.ShowDialog())
            Assert.False(dialog.Visible)
        End Using
    End Sub

    Private Shared Function Open(ByVal file As String) As Global.EvHo.Views.ShapeDialog
        Return ClosingMessages(Function() New Global.EvHo.Views.ShapeDialog(New DataTable(), file, 0))
    End Function

    ' A form whose constructor shows a modal message on an error: a timer closes the message.
    Friend Shared Function ClosingMessages(Of T)(ByVal create As Func(Of T)) As T
        ' A Windows Forms timer ticks only while a message loop runs, as during a modal message
        ' raised inside create. Each tick closes every open form, copied to a list first because
        ' closing a form changes Application.OpenForms.
        Dim closer As New Timer With {.Interval = 500}
        AddHandler closer.Tick, Sub()
                                    For Each shownForm As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                        shownForm.Close()
                                    Next
                                End Sub
        closer.Start()
        Try
            Return create()
        Finally
            ' Stopped in Finally, even if create throws, so that later tests do not have their
            ' forms closed.
            closer.Stop()
        End Try
    End Function
End Class
