''' <summary>
''' When first shown, the splash fades in through eleven opacity steps from 0 to 1, 100 ms apart,
''' waits one second, then closes; Refresh repaints each step because Sleep blocks the UI thread.
''' </summary>
Public Class FormSplash

    Private Sub FormSplash_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        For i As Integer = 0 To 10
            Opacity = i / 10
            Threading.Thread.Sleep(100)
            Refresh()
        Next

        Threading.Thread.Sleep(1000)

        Close()

    End Sub
End Class
