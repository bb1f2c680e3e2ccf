Namespace EvHo.Views

Partial Friend NotInheritable Class ShapeDialog
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Size = New System.Drawing.Size(200, 20)
        Me.Label1.Text = "Label1"
        Me.Label2.Location = New System.Drawing.Point(218, 9)
        Me.Label2.Size = New System.Drawing.Size(200, 20)
        Me.Label2.Text = "Label2"
        Me.PictureBox1.Location = New System.Drawing.Point(12, 32)
        Me.PictureBox1.Size = New System.Drawing.Size(200, 200)
        Me.PictureBox2.Location = New System.Drawing.Point(218, 32)
        Me.PictureBox2.Size = New System.Drawing.Size(200, 200)
        Me.PictureBox3.Location = New System.Drawing.Point(424, 32)
        Me.PictureBox3.Size = New System.Drawing.Size(30, 200)
        Me.Label3.Location = New System.Drawing.Point(12, 243)
        Me.Label3.Size = New System.Drawing.Size(60, 20)
        Me.Label3.Text = "Label3"
        Me.Label6.Location = New System.Drawing.Point(78, 243)
        Me.Label6.Size = New System.Drawing.Size(60, 20)
        Me.Label6.Text = "Label6"
        Me.Label8.Location = New System.Drawing.Point(144, 243)
        Me.Label8.Size = New System.Drawing.Size(60, 20)
        Me.Label8.Text = "Label8"
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Location = New System.Drawing.Point(210, 240)
        Me.ComboBox1.Size = New System.Drawing.Size(80, 21)
        Me.Button1.Location = New System.Drawing.Point(298, 238)
        Me.Button1.Size = New System.Drawing.Size(75, 25)
        Me.Button1.Text = "Button1"
        Me.Button2.Location = New System.Drawing.Point(379, 238)
        Me.Button2.Size = New System.Drawing.Size(75, 25)
        Me.Button2.Text = "Button2"
        Me.ClientSize = New System.Drawing.Size(466, 275)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.Label2, Me.PictureBox1, Me.PictureBox2, Me.PictureBox3, Me.Label3, Me.Label6, Me.Label8, Me.ComboBox1, Me.Button1, Me.Button2})
        Me.ResumeLayout(False)
    End Sub
End Class

End Namespace
