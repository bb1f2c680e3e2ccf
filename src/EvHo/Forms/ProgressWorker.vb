Imports System.Windows.Forms


Namespace EvHo.Forms
Partial NotInheritable Class ProgressWorker
    Private workThread As Threading.Thread
    Private stopRequested As Boolean = False
    Dim formLocation As Point
    Dim loadingForm As Form
    Dim messageLabel As Label
    Dim firstShow As Boolean = True
    Public Sub New()
        ' The thread is only created here and is not started.
        workThread = New System.Threading.Thread(AddressOf ThreadWork)
    End Sub
End Class
End Namespace
