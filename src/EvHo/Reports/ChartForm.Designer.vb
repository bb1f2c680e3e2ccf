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
End Class
End Namespace
