Namespace EvHo.Forms
Partial Friend NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.MenuStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripMenuItem8})
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2, Me.ToolStripMenuItem3, Me.ToolStripMenuItem4, Me.ToolStripSeparator1, Me.ToolStripMenuItem5, Me.ToolStripMenuItem6, Me.ToolStripSeparator2, Me.ToolStripMenuItem7})
        Me.ToolStripMenuItem8.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem9, Me.ToolStripMenuItem10, Me.ToolStripMenuItem11, Me.ToolStripMenuItem12})
        Me.ToolStripMenuItem1.Text = "ToolStripMenuItem1"
        Me.ToolStripMenuItem2.Text = "ToolStripMenuItem2"
        Me.ToolStripMenuItem3.Text = "ToolStripMenuItem3"
        Me.ToolStripMenuItem4.Text = "ToolStripMenuItem4"
        Me.ToolStripMenuItem5.Text = "ToolStripMenuItem5"
        Me.ToolStripMenuItem6.Text = "ToolStripMenuItem6"
        Me.ToolStripMenuItem7.Text = "ToolStripMenuItem7"
        Me.ToolStripMenuItem8.Text = "ToolStripMenuItem8"
        Me.ToolStripMenuItem9.Text = "ToolStripMenuItem9"
        Me.ToolStripMenuItem10.Text = "ToolStripMenuItem10"
        Me.ToolStripMenuItem11.Text = "ToolStripMenuItem11"
        Me.ToolStripMenuItem12.Text = "ToolStripMenuItem12"
        Me.Panel1.Controls.AddRange(New System.Windows.Forms.Control() {Me.Button1, Me.Button2, Me.Button3, Me.Button4, Me.Button5, Me.Button6})
        Me.Panel1.Location = New System.Drawing.Point(12, 36)
        Me.Panel1.Size = New System.Drawing.Size(130, 220)
        Me.Button1.Location = New System.Drawing.Point(5, 5)
        Me.Button1.Size = New System.Drawing.Size(120, 28)
        Me.Button1.Text = "Button1"
        Me.Button2.Location = New System.Drawing.Point(5, 40)
        Me.Button2.Size = New System.Drawing.Size(120, 28)
        Me.Button2.Text = "Button2"
        Me.Button3.Location = New System.Drawing.Point(5, 75)
        Me.Button3.Size = New System.Drawing.Size(120, 28)
        Me.Button3.Text = "Button3"
        Me.Button4.Location = New System.Drawing.Point(5, 110)
        Me.Button4.Size = New System.Drawing.Size(120, 28)
        Me.Button4.Text = "Button4"
        Me.Button5.Location = New System.Drawing.Point(5, 145)
        Me.Button5.Size = New System.Drawing.Size(120, 28)
        Me.Button5.Text = "Button5"
        Me.Button6.Location = New System.Drawing.Point(5, 180)
        Me.Button6.Size = New System.Drawing.Size(120, 28)
        Me.Button6.Text = "Button6"
        Me.Label1.Location = New System.Drawing.Point(160, 36)
        Me.Label1.Size = New System.Drawing.Size(300, 20)
        Me.Label1.Text = "Label1"
        Me.PictureBox1.Location = New System.Drawing.Point(160, 60)
        Me.PictureBox1.Size = New System.Drawing.Size(300, 196)
        Me.ClientSize = New System.Drawing.Size(480, 270)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.MenuStrip1, Me.Panel1, Me.Label1, Me.PictureBox1})
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Text = "MainForm"
        Me.MenuStrip1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
End Namespace
