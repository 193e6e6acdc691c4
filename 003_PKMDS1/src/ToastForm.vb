''' <summary>
''' A small note, named "ToastForm", that closes itself once the given time has passed.
''' </summary>
Public Class ToastForm
    Inherits Form

    Private WithEvents closeTimer As New System.Windows.Forms.Timer

    Public Sub New(ByVal milliseconds As Integer, ByVal text As String)
        Name = "ToastForm"
        FormBorderStyle = FormBorderStyle.FixedToolWindow
        ShowInTaskbar = False
        Controls.Add(New Label With {.Text = text, .Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter})
        closeTimer.Interval = milliseconds
        closeTimer.Start()
    End Sub

    Private Sub closeTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles closeTimer.Tick
        closeTimer.Stop()
        Close()
    End Sub
End Class
