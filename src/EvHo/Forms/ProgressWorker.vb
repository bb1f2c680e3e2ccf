' Shows a small borderless loading window on its own thread and keeps it responsive until a stop
' flag is set, then closes it.
Imports System.Windows.Forms


Namespace EvHo.Forms
Partial NotInheritable Class ProgressWorker
    ''' <summary>
    ''' Created in the constructor but not started there.
    ''' </summary>
    Private workThread As Threading.Thread
    ''' <summary>
    ''' Read by the ThreadWork loop on each pass; setting it to True ends that loop and closes the
    ''' window.
    ''' </summary>
    Private stopRequested As Boolean = False
    Dim formLocation As Point
    Dim loadingForm As Form
    Dim messageLabel As Label
    ''' <summary>
    ''' Makes formLocation apply only the first time the window is shown.
    ''' </summary>
    Dim firstShow As Boolean = True
    Public Sub New()
        workThread = New System.Threading.Thread(AddressOf ThreadWork)
    End Sub

    ''' <summary>
    ''' The worker thread's body: shows the loading message until a stop is requested, then closes it.
    ''' </summary>
    Private Sub ThreadWork()
        loadingForm = New Form()
        loadingForm.FormBorderStyle = FormBorderStyle.None
        loadingForm.StartPosition = FormStartPosition.Manual
        loadingForm.Size = New Size(200, 40)
        messageLabel = New Label()
        messageLabel.Dock = DockStyle.Fill
        messageLabel.TextAlign = ContentAlignment.MiddleCenter
        messageLabel.Text = Dialogs.ResourceStrings.Loading()
        loadingForm.Controls.Add(messageLabel)
        ' The location is set after Show, and with a manual start position it places the window at
        ' formLocation.
        loadingForm.Show()
        If firstShow Then
            loadingForm.Location = formLocation
            firstShow = False
        End If
        ' The form belongs to this thread, so DoEvents pumps its messages every 50 ms, letting it
        ' repaint while waiting.
        Do Until stopRequested
            Application.DoEvents()
            Threading.Thread.Sleep(50)
        Loop
        loadingForm.Close()
    End Sub
End Class
End Namespace
