Namespace EvHo.Views
Partial NotInheritable Class ImportSettings
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ClientSize = New System.Drawing.Size(300, 200)
        Me.Text = "ImportSettings"
    End Sub
End Class
End Namespace
