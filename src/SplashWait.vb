''' <summary>
''' A small "please wait" form, shown modally; it closes itself once its timer ticks.
''' </summary>
Public Class SplashWait

    Private Sub SplashWait_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        ' A modal form is only hidden when it closes, so the timer restarts at every ShowDialog.
        Timer1.Enabled = Me.Visible
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Me.Close()
    End Sub

End Class
