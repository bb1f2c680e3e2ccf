Namespace EvHo.Forms

Partial Friend NotInheritable Class DataTableView
    Inherits System.Windows.Forms.UserControl

    Private components As System.ComponentModel.IContainer
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.TextBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.TextBox1)
        Me.Size = New System.Drawing.Size(380, 200)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
        ' Mono builds a bound grid's columns anew when the grid's handle is created: creating it here,
        ' before the table is bound, keeps the column settings that the constructor makes.
        Me.CreateHandle()
    End Sub
End Class

End Namespace
