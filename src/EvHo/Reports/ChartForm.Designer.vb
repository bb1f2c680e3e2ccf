Namespace EvHo.Reports
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend NotInheritable Class ChartForm
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    Private WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Private WithEvents buttonOK As System.Windows.Forms.Button
    Private WithEvents buttonCancel As System.Windows.Forms.Button
    Private WithEvents btUp As System.Windows.Forms.Button
    Private WithEvents panel1 As System.Windows.Forms.Panel
    Private WithEvents Chart1 As System.Windows.Forms.DataVisualization.Charting.Chart
    Private WithEvents btDown As System.Windows.Forms.Button
    Private WithEvents btRight As System.Windows.Forms.Button
    Private WithEvents tbTable As System.Windows.Forms.TextBox
    Private WithEvents cbFPunctual As System.Windows.Forms.ComboBox
    Private WithEvents cbFValue As System.Windows.Forms.ComboBox
    Private WithEvents label3 As System.Windows.Forms.Label
    Private WithEvents label4 As System.Windows.Forms.Label
    Private WithEvents chkDupl As System.Windows.Forms.CheckBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.buttonOK = New System.Windows.Forms.Button()
        Me.buttonCancel = New System.Windows.Forms.Button()
        Me.btUp = New System.Windows.Forms.Button()
        Me.btDown = New System.Windows.Forms.Button()
        Me.btRight = New System.Windows.Forms.Button()
        Me.panel1 = New System.Windows.Forms.Panel()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.tbTable = New System.Windows.Forms.TextBox()
        Me.cbFPunctual = New System.Windows.Forms.ComboBox()
        Me.cbFValue = New System.Windows.Forms.ComboBox()
        Me.label3 = New System.Windows.Forms.Label()
        Me.label4 = New System.Windows.Forms.Label()
        Me.chkDupl = New System.Windows.Forms.CheckBox()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.panel1.SuspendLayout()
        Me.SuspendLayout()
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.buttonOK, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.buttonCancel, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(330, 330)
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(160, 30)
        Me.buttonOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.buttonOK.Text = "OK"
        Me.buttonCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.buttonCancel.Text = "Cancel"
        Me.btUp.Location = New System.Drawing.Point(410, 12)
        Me.btUp.Size = New System.Drawing.Size(80, 25)
        Me.btUp.Text = "btUp"
        Me.btDown.Location = New System.Drawing.Point(410, 43)
        Me.btDown.Size = New System.Drawing.Size(80, 25)
        Me.btDown.Text = "btDown"
        Me.btRight.Location = New System.Drawing.Point(410, 74)
        Me.btRight.Size = New System.Drawing.Size(80, 25)
        Me.btRight.Text = "btRight"
        Me.panel1.Controls.Add(Me.Chart1)
        Me.panel1.Location = New System.Drawing.Point(12, 12)
        Me.panel1.Size = New System.Drawing.Size(390, 230)
        Me.Chart1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbTable.Location = New System.Drawing.Point(12, 250)
        Me.tbTable.Size = New System.Drawing.Size(390, 20)
        Me.label3.Location = New System.Drawing.Point(12, 280)
        Me.label3.Size = New System.Drawing.Size(100, 20)
        Me.label3.Text = "label3"
        Me.cbFPunctual.Location = New System.Drawing.Point(118, 277)
        Me.cbFPunctual.Size = New System.Drawing.Size(150, 21)
        Me.label4.Location = New System.Drawing.Point(12, 307)
        Me.label4.Size = New System.Drawing.Size(100, 20)
        Me.label4.Text = "label4"
        Me.cbFValue.Location = New System.Drawing.Point(118, 304)
        Me.cbFValue.Size = New System.Drawing.Size(150, 21)
        Me.chkDupl.Location = New System.Drawing.Point(12, 335)
        Me.chkDupl.Size = New System.Drawing.Size(150, 20)
        Me.chkDupl.Text = "chkDupl"
        Me.AcceptButton = Me.buttonOK
        Me.CancelButton = Me.buttonCancel
        Me.ClientSize = New System.Drawing.Size(502, 372)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.TableLayoutPanel1, Me.btUp, Me.btDown, Me.btRight, Me.panel1, Me.tbTable, Me.label3, Me.cbFPunctual, Me.label4, Me.cbFValue, Me.chkDupl})
        Me.Text = "ChartForm"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
End Namespace
