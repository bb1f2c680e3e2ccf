Namespace EvHo.Views
Partial Friend NotInheritable Class ItemSelectForm
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    Private WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Private WithEvents bFindNext As System.Windows.Forms.Button
    Private WithEvents bClose As System.Windows.Forms.Button
    Private WithEvents tbSearch As System.Windows.Forms.TextBox
    Private WithEvents cbFields As System.Windows.Forms.ComboBox
    Private WithEvents cbRows As System.Windows.Forms.ComboBox
    Private WithEvents tbDetails As System.Windows.Forms.TextBox
    Private WithEvents chCase As System.Windows.Forms.CheckBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.bFindNext = New System.Windows.Forms.Button()
        Me.bClose = New System.Windows.Forms.Button()
        Me.tbSearch = New System.Windows.Forms.TextBox()
        Me.cbFields = New System.Windows.Forms.ComboBox()
        Me.cbRows = New System.Windows.Forms.ComboBox()
        Me.chCase = New System.Windows.Forms.CheckBox()
        Me.tbDetails = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.Controls.Add(Me.bFindNext, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.bClose, 0, 1)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(300, 8)
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(90, 64)
        Me.bFindNext.Text = "bFindNext"
        Me.bClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.bClose.Text = "bClose"
        Me.tbSearch.Location = New System.Drawing.Point(8, 10)
        Me.tbSearch.Size = New System.Drawing.Size(284, 20)
        Me.cbFields.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbFields.Location = New System.Drawing.Point(8, 38)
        Me.cbFields.Size = New System.Drawing.Size(140, 21)
        Me.cbRows.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbRows.Location = New System.Drawing.Point(152, 38)
        Me.cbRows.Size = New System.Drawing.Size(140, 21)
        Me.chCase.Location = New System.Drawing.Point(8, 66)
        Me.chCase.Size = New System.Drawing.Size(200, 20)
        Me.chCase.Text = "chCase"
        Me.tbDetails.Location = New System.Drawing.Point(8, 120)
        Me.tbDetails.Multiline = True
        Me.tbDetails.Size = New System.Drawing.Size(382, 100)
        Me.CancelButton = Me.bClose
        Me.ClientSize = New System.Drawing.Size(400, 230)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.TableLayoutPanel1, Me.tbSearch, Me.cbFields, Me.cbRows, Me.chCase, Me.tbDetails})
        Me.Text = "ItemSelectForm"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
End Namespace
