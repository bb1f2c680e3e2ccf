Namespace Dialogs
Partial Friend NotInheritable Class OptionsDialog
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Button1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Button2, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(180, 150)
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(160, 30)
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Button1.Text = "OK"
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button2.Text = "Cancel"
        Me.GroupBox1.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label2, Me.TextBox1, Me.Label3, Me.ComboBox1, Me.Label4, Me.ComboBox2, Me.Label5, Me.ComboBox3})
        Me.GroupBox1.Location = New System.Drawing.Point(12, 8)
        Me.GroupBox1.Size = New System.Drawing.Size(328, 136)
        Me.GroupBox1.Text = "GroupBox1"
        Me.Label2.Location = New System.Drawing.Point(6, 22)
        Me.Label2.Size = New System.Drawing.Size(110, 20)
        Me.Label2.Text = "Label2"
        Me.TextBox1.Location = New System.Drawing.Point(120, 19)
        Me.TextBox1.Size = New System.Drawing.Size(200, 20)
        Me.Label3.Location = New System.Drawing.Point(6, 49)
        Me.Label3.Size = New System.Drawing.Size(110, 20)
        Me.Label3.Text = "Label3"
        Me.ComboBox1.Location = New System.Drawing.Point(120, 46)
        Me.ComboBox1.Size = New System.Drawing.Size(200, 21)
        Me.Label4.Location = New System.Drawing.Point(6, 76)
        Me.Label4.Size = New System.Drawing.Size(110, 20)
        Me.Label4.Text = "Label4"
        Me.ComboBox2.Location = New System.Drawing.Point(120, 73)
        Me.ComboBox2.Size = New System.Drawing.Size(200, 21)
        Me.Label5.Location = New System.Drawing.Point(6, 103)
        Me.Label5.Size = New System.Drawing.Size(110, 20)
        Me.Label5.Text = "Label5"
        Me.ComboBox3.Location = New System.Drawing.Point(120, 100)
        Me.ComboBox3.Size = New System.Drawing.Size(200, 21)
        Me.AcceptButton = Me.Button1
        Me.CancelButton = Me.Button2
        Me.ClientSize = New System.Drawing.Size(352, 190)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.GroupBox1, Me.TableLayoutPanel1})
        Me.Text = "OptionsDialog"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub
End Class
End Namespace
