Namespace Dialogs

Partial Friend NotInheritable Class TableEditor
    Inherits System.Windows.Forms.UserControl

    Private components As System.ComponentModel.IContainer
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.TextBox1.Location = New System.Drawing.Point(3, 3)
        Me.TextBox1.Size = New System.Drawing.Size(444, 20)
        Me.Button1.Location = New System.Drawing.Point(3, 29)
        Me.Button1.Size = New System.Drawing.Size(105, 25)
        Me.Button1.Text = "Button1"
        Me.Button2.Location = New System.Drawing.Point(116, 29)
        Me.Button2.Size = New System.Drawing.Size(105, 25)
        Me.Button2.Text = "Button2"
        Me.Button3.Location = New System.Drawing.Point(229, 29)
        Me.Button3.Size = New System.Drawing.Size(105, 25)
        Me.Button3.Text = "Button3"
        Me.Button4.Location = New System.Drawing.Point(342, 29)
        Me.Button4.Size = New System.Drawing.Size(105, 25)
        Me.Button4.Text = "Button4"
        Me.DataGridView1.Location = New System.Drawing.Point(3, 60)
        Me.DataGridView1.Size = New System.Drawing.Size(444, 187)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.TextBox1, Me.Button1, Me.Button2, Me.Button3, Me.Button4, Me.DataGridView1})
        Me.Size = New System.Drawing.Size(450, 250)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
        ' Mono builds a bound grid's columns anew when the grid's handle is created: creating it here,
        ' before the table is bound, keeps the column settings that the constructor makes.
        Me.CreateHandle()
        Me.DataGridView1.Visible = False
        Me.Button4.Visible = False
    End Sub
End Class

End Namespace
