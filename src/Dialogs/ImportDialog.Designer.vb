Namespace Dialogs
Partial Friend NotInheritable Class ImportDialog
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Size = New System.Drawing.Size(664, 280)
        Me.SplitContainer1.SplitterDistance = 300
        Me.SplitContainer1.Panel1.Controls.Add(Me.SplitContainer2)
        Me.SplitContainer1.Panel2.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.TextBox1, Me.Button1, Me.Label2, Me.CheckBox1, Me.GroupBox1, Me.Label7, Me.Button2, Me.Button4})
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.SplitContainer2.Size = New System.Drawing.Size(300, 280)
        Me.SplitContainer2.SplitterDistance = 180
        Me.SplitContainer2.Panel1.Controls.Add(Me.PictureBox1)
        Me.SplitContainer2.Panel2.Controls.Add(Me.DataGridView1)
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Location = New System.Drawing.Point(8, 10)
        Me.Label1.Size = New System.Drawing.Size(60, 20)
        Me.Label1.Text = "Label1"
        Me.TextBox1.Location = New System.Drawing.Point(70, 8)
        Me.TextBox1.Size = New System.Drawing.Size(200, 20)
        Me.Button1.Location = New System.Drawing.Point(276, 6)
        Me.Button1.Size = New System.Drawing.Size(75, 25)
        Me.Button1.Text = "Button1"
        Me.Label2.Location = New System.Drawing.Point(8, 38)
        Me.Label2.Size = New System.Drawing.Size(200, 20)
        Me.Label2.Text = "Label2"
        Me.CheckBox1.Location = New System.Drawing.Point(8, 60)
        Me.CheckBox1.Size = New System.Drawing.Size(200, 20)
        Me.CheckBox1.Text = "CheckBox1"
        Me.GroupBox1.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label3, Me.ComboBox1, Me.Label4, Me.ComboBox2, Me.Label5, Me.ComboBox3, Me.Label6, Me.TextBox2, Me.Button3})
        Me.GroupBox1.Location = New System.Drawing.Point(8, 86)
        Me.GroupBox1.Size = New System.Drawing.Size(343, 150)
        Me.GroupBox1.Text = "GroupBox1"
        Me.Label3.Location = New System.Drawing.Point(6, 22)
        Me.Label3.Size = New System.Drawing.Size(120, 20)
        Me.Label3.Text = "Label3"
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Location = New System.Drawing.Point(130, 19)
        Me.ComboBox1.Size = New System.Drawing.Size(200, 21)
        Me.Label4.Location = New System.Drawing.Point(6, 49)
        Me.Label4.Size = New System.Drawing.Size(120, 20)
        Me.Label4.Text = "Label4"
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.Location = New System.Drawing.Point(130, 46)
        Me.ComboBox2.Size = New System.Drawing.Size(200, 21)
        Me.ComboBox2.Visible = False
        Me.Label5.Location = New System.Drawing.Point(6, 76)
        Me.Label5.Size = New System.Drawing.Size(120, 20)
        Me.Label5.Text = "Label5"
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.Location = New System.Drawing.Point(130, 73)
        Me.ComboBox3.Size = New System.Drawing.Size(200, 21)
        Me.Label6.Location = New System.Drawing.Point(6, 103)
        Me.Label6.Size = New System.Drawing.Size(120, 20)
        Me.Label6.Text = "Label6"
        Me.TextBox2.Location = New System.Drawing.Point(130, 100)
        Me.TextBox2.Size = New System.Drawing.Size(119, 20)
        Me.TextBox2.Visible = False
        Me.Button3.Location = New System.Drawing.Point(255, 98)
        Me.Button3.Size = New System.Drawing.Size(75, 25)
        Me.Button3.Text = "Button3"
        Me.Button3.Visible = False
        Me.Label7.Location = New System.Drawing.Point(8, 244)
        Me.Label7.Size = New System.Drawing.Size(180, 20)
        Me.Label7.Text = "Label7"
        Me.Button2.Location = New System.Drawing.Point(195, 240)
        Me.Button2.Size = New System.Drawing.Size(75, 25)
        Me.Button2.Text = "Button2"
        Me.Button4.Location = New System.Drawing.Point(276, 240)
        Me.Button4.Size = New System.Drawing.Size(75, 25)
        Me.Button4.Text = "Button4"
        Me.ClientSize = New System.Drawing.Size(664, 280)
        Me.Controls.Add(Me.SplitContainer1)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub
End Class
End Namespace
