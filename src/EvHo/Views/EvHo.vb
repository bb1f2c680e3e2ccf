' Declares an empty ReservedModel class and ImportSettings. The ImportSettings constructor
' replaces the three integer defaults of 8, 5 and 6 with the values passed in and creates a new
' empty DataSet.
Imports ERN.FileTypes
Imports Crisis.Graph2

Namespace EvHo.Views
NotInheritable Class ReservedModel

End Class

Partial NotInheritable Class ImportSettings
    Private dtSource As DataSet
    Private firstParameter As Integer = 8
    Private secondParameter As Integer = 5
    Private thirdParameter As Integer = 6

    ''' <summary>
    ''' The arguments are stored as given, without range checks.
    ''' </summary>
    Public Sub New(ByVal first As Integer, ByVal second As Integer, ByVal third As Integer)
        Me.firstParameter = first
        Me.secondParameter = second
        Me.thirdParameter = third
        Me.dtSource = New System.Data.DataSet()
        InitializeComponent()
    End Sub

End Class
End Namespace
