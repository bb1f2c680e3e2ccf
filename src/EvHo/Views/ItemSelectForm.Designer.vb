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
End Class
End Namespace
