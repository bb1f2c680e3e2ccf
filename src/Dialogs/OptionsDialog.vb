Namespace Dialogs
Partial Friend NotInheritable Class OptionsDialog

    Private Loaded As Boolean = False

    ''' <summary>
    ''' Only builds the designer controls and sets no option values.
    ''' </summary>
    Sub New()

        ' This call is required by the Windows Form Designer.
        Me.InitializeComponent()

    End Sub

End Class
End Namespace
