Namespace EvHo.Models
Partial Friend NotInheritable Class NotesForm
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        Me.PictureBox1.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox1.Size = New System.Drawing.Size(32, 32)
        Me.TextBox1.Location = New System.Drawing.Point(52, 18)
        Me.TextBox1.Size = New System.Drawing.Size(320, 20)
        Me.RichTextBox1.Location = New System.Drawing.Point(12, 52)
        Me.RichTextBox1.Size = New System.Drawing.Size(360, 180)
        Me.Button1.Location = New System.Drawing.Point(297, 240)
        Me.Button1.Size = New System.Drawing.Size(75, 25)
        Me.Button1.Text = "Button1"
        Me.ClientSize = New System.Drawing.Size(384, 276)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.PictureBox1, Me.TextBox1, Me.RichTextBox1, Me.Button1})
        Me.Text = "NotesForm"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
End Namespace
