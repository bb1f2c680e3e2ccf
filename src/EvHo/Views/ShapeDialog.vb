Namespace EvHo.Views

Partial Friend NotInheritable Class ShapeDialog

    Private PrevImg As Bitmap
    Private MyColorstruct As Crisis.Graph2.ColorStructure
    Private QuestionTable As DataTable
    Private MyShp As ERN.FileTypes.Shape
    Private CHI As Integer = -1
    Private LeftImg As Bitmap
    Private RightImg As Bitmap
    Private ToolTipTypeCompare As String = "RT"
    ''' <summary>
    ''' The file is opened as a shape. If it can't be read, a message is shown and the form closes
    ''' as soon as it is loaded.
    ''' </summary>
    Sub New(ByVal dt As DataTable, ByVal file As String, ByVal MyShpHi As Integer)


        Me.InitializeComponent()

        Me.QuestionTable = dt

        Me.MyShp = New ERN.FileTypes.Shape
        If Not Me.MyShp.OpenRead(file) Then
            MsgBox(Dialogs.ResourceStrings.ErrNoShap(), MsgBoxStyle.OkOnly, Nothing)
            AddHandler Me.Load, Sub() Me.Close()
        End If
        Me.CHI = MyShpHi

        With ComboBox1.Items
            .AddRange({"RF", "F", "RT"})
        End With

        ' Index 2 is "RT", the same value as the ToolTipTypeCompare default.
        Me.ComboBox1.SelectedIndex = 2
        Me.Text = Dialogs.ResourceStrings.Maps()
        ' One tooltip with the same text serves the combo and its three labels.
        Dim ttip As New ToolTip
        ttip.SetToolTip(Me.ComboBox1, Dialogs.ResourceStrings.SelVar())
        ttip.SetToolTip(Me.Label8, Dialogs.ResourceStrings.SelVar())
        ttip.SetToolTip(Me.Label6, Dialogs.ResourceStrings.SelVar())
        ttip.SetToolTip(Me.Label3, Dialogs.ResourceStrings.SelVar())
    End Sub

End Class

End Namespace
