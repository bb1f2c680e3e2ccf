Namespace EvHo.Models

Partial Friend NotInheritable Class TableSelector
    Inherits System.Windows.Forms.UserControl

    Private components As System.ComponentModel.IContainer
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Location = New System.Drawing.Point(3, 3)
        Me.ComboBox1.Size = New System.Drawing.Size(200, 21)
        Me.TextBox1.Location = New System.Drawing.Point(209, 3)
        Me.TextBox1.Size = New System.Drawing.Size(238, 20)
        Me.DataGridView1.Location = New System.Drawing.Point(3, 30)
        Me.DataGridView1.Size = New System.Drawing.Size(444, 217)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.ComboBox1, Me.TextBox1, Me.DataGridView1})
        Me.Size = New System.Drawing.Size(450, 250)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
        ' Mono builds a bound grid's columns anew when the grid's handle is created: creating it here,
        ' before the table is bound, keeps the column settings that the constructor makes.
        Me.CreateHandle()
    End Sub
End Class

End Namespace
