' Sets up the import dialog from a table and a mode number. Mode 1 offers a single key choice.
' Mode 2 needs a file path and offers four category choices. Any other mode closes the form once
' it loads. In every mode, ComboBox3 is filled with the table's column names.
Namespace Dialogs
Partial Friend NotInheritable Class ImportDialog

    Private csvTable As System.Data.DataTable
    Private FCstr As String
    Private FCindex As Integer
    Private shp2Table As System.Data.DataTable
    Private Join2Table As System.Data.DataTable
    Private Join2Str As String = ""
    Private Join2Index As Integer = -1
    Private BindingAdded As Boolean = False
    Private FlagIndex As Integer = 0
    Private MyShp As ERN.FileTypes.Shape
    Private ComboJoinShpIndex As Integer = -1
    Private JoinShpIndex As Integer = -1
    Private JoinDattable As System.Data.DataTable
    ''' <summary>
    ''' These four entries go into ComboBox1 in this order in mode 2, with index 0 selected first.
    ''' </summary>
    Private ComboDistrito As String() = {ResourceStrings.OpAcc(), ResourceStrings.OpNatural(), ResourceStrings.OpSocial(), ResourceStrings.OpHumanImpact()}
    Private PreviewImg As Bitmap
    Private LeftImg As Bitmap
    Private RightImg As Bitmap

    Sub New(ByVal ItemNumber As Integer, ByVal dt As DataTable, ByVal st As String, ByVal Comboindex As Integer, ByVal ComboAdded As Boolean)

        ' This call is required by the Windows Form Designer.
        Me.InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.FCindex = ItemNumber
        ' Only a non-empty st is stored and shows Button3. Otherwise FCstr stays Nothing, which
        ' mode 2 tests below.
        If Not IsNothing(st) AndAlso st.Length > 0 Then
            Me.FCstr = st
            Button3.Visible = True

        End If
        Me.BindingAdded = ComboAdded
        Dim firstColumn As Integer = 0
        ComboBox1.Items.Clear()
        ComboBox1.Enabled = False
        If Me.FCindex = 1 Then
            ComboBox1.Items.Add(ResourceStrings.Key())
            ComboBox1.SelectedIndex = 0
        ElseIf Me.FCindex = 2 Then
            ' Mode 2 leaves the table's first column out of ComboBox3.
            firstColumn = 1
            If IsNothing(Me.FCstr) Then

                MsgBox(ResourceStrings.SinArchivo(), MsgBoxStyle.OkOnly, Nothing)
                ' A form can't be closed from its constructor, so the close waits for the Load
                ' event. The rest of the setup here still runs.
                AddHandler Me.Load, Sub() Me.Close()
            End If
            Me.FCstr = st
            Me.Join2Index = Comboindex

            ComboBox1.Items.Add(ComboDistrito(0))
            ComboBox1.Items.Add(ComboDistrito(1))
            ComboBox1.Items.Add(ComboDistrito(2))
            ComboBox1.Items.Add(ComboDistrito(3))

            ComboBox1.SelectedIndex = 0
            ' The category list can be used only when the caller passed ComboAdded as True.
            ComboBox1.Enabled = Me.BindingAdded
            TextBox2.Visible = True
            ComboBox2.Visible = True
            Button3.Visible = True
            Label4.Text = ResourceStrings.GCSHP()


        Else
            AddHandler Me.Load, Sub() Me.Close()
        End If

        ComboBox3.Items.Clear()
        For i As Integer = firstColumn To dt.Columns.Count - 1
            ComboBox3.Items.Add(dt.Columns.Item(i).ColumnName)
        Next
        ' At least one column must be listed. In mode 2 that means dt needs two or more columns;
        ' for example, three columns give two items.
        ComboBox3.SelectedIndex = 0

        Me.csvTable = dt
    End Sub

End Class
End Namespace
