''' <summary>
''' Builds the program's dialogs directly and checks what their controls offer after construction or
''' Show. Columns supplies a row-less DataTable whose column names ImportDialog turns into choices.
''' Constructors that may pop up a modal message go through ShapeDialogTests.ClosingMessages, so the
''' test never waits on that message.
''' </summary>
Public Class DialogsTests
    ''' <summary>
    ''' Only column names, no rows; each name becomes a column in the given order, so the expected
    ''' item lists below follow that order.
    ''' </summary>
    Private Shared Function Columns(ByVal ParamArray names As String()) As DataTable
        Dim dt As New DataTable()
        For Each name As String In names
            dt.Columns.Add(name)
        Next
        Return dt
    End Function

    <Fact>
    Public Sub ImportDialogModeOneOffersTheKeyOnly()
        ' Even with the last argument True, mode 1 leaves ComboBox1 disabled; only in mode 2 does
        ' that flag enable it.
        Using dialog As New Global.Dialogs.ImportDialog(1, Columns("A", "B"), "", 0, True)
            dialog.Show()
            Assert.Equal({Global.Dialogs.ResourceStrings.Key}, dialog.ComboBox1.Items.Cast(Of String)())
            Assert.False(dialog.ComboBox1.Enabled)
            Assert.Equal({"A", "B"}, dialog.ComboBox3.Items.Cast(Of String)())
            Assert.False(dialog.Button3.Visible Or dialog.TextBox2.Visible Or dialog.ComboBox2.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub ImportDialogModeTwoOffersTheCriteriaAndTheShapeJoin()
        Using dialog As New Global.Dialogs.ImportDialog(2, Columns("A", "B", "C"), "map.shp", 1, False)
            dialog.Show()
            Assert.Equal({Global.Dialogs.ResourceStrings.OpAcc, Global.Dialogs.ResourceStrings.OpNatural, Global.Dialogs.ResourceStrings.OpSocial, Global.Dialogs.ResourceStrings.OpHumanImpact}, dialog.ComboBox1.Items.Cast(Of String)())
            Assert.False(dialog.ComboBox1.Enabled)
            ' With 1 as the fourth argument the first column, A, is left out of the choices, while
            ' mode 1 with 0 kept both A and B.
            Assert.Equal({"B", "C"}, dialog.ComboBox3.Items.Cast(Of String)())
            Assert.True(dialog.Button3.Visible And dialog.TextBox2.Visible And dialog.ComboBox2.Visible)
            Assert.Equal(Global.Dialogs.ResourceStrings.GCSHP, dialog.Label4.Text)
        End Using
        ' The dialog is not shown here, so the constructor alone must enable ComboBox1 when the
        ' last argument is True.
        Using dialog As New Global.Dialogs.ImportDialog(2, Columns("A", "B"), "map.shp", 1, True)
            Assert.True(dialog.ComboBox1.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub ImportDialogClosesWhenShownWithoutAFileOrOnAnotherMode()
        ' Mode 2 with an empty file name and mode 3 both end up closed: ShowDialog returns Cancel
        ' and the form is not visible afterwards.
        For Each dialog As Form In {ShapeDialogTests.ClosingMessages(Function() New Global.Dialogs.ImportDialog(2, Columns("A", "B"), "", 0, False)), New Global.Dialogs.ImportDialog(3, Columns("A"), "", 0, False)}
            Using dialog
                Assert.Equal(DialogResult.Cancel, dialog.ShowDialog())
                Assert.False(dialog.Visible)
            End Using
        Next
    End Sub

    <Fact>
    Public Sub ItemSelectFormListsTheItems()
        Using form As New Global.EvHo.Views.ItemSelectForm({"one", "two"}, False)
            Dim lists = form.Controls.OfType(Of ComboBox)().ToList()
            Assert.Equal(2, lists.Count)
            Assert.All(lists, Sub(list)
                                  Assert.Equal({"one", "two"}, list.Items.Cast(Of String)())
                                  Assert.Equal(0, list.SelectedIndex)
                              End Sub)
            ' The form is 145 high with False and 270 with True, whatever the item count.
            Assert.Equal(145, form.Height)
        End Using
        Using form As New Global.EvHo.Views.ItemSelectForm({"one"}, True)
            Assert.Equal(270, form.Height)
        End Using
        ' An empty item list leaves both combo boxes disabled.
        Using form As New Global.EvHo.Views.ItemSelectForm(New String() {}, False)
            Assert.All(form.Controls.OfType(Of ComboBox)(), Sub(list) Assert.False(list.Enabled))
        End Using
    End Sub

    <Fact>
    Public Sub OtherFormsOpenWithTheirControls()
        For Each form As Form In {New Global.Dialogs.OptionsDialog(), New Global.EvHo.Models.NotesForm(), New Global.EvHo.Views.ImportSettings(1, 2, 3)}
            Using form
                form.Show()
                Assert.True(form.Visible)
            End Using
        Next
    End Sub
End Class
