''' <summary>
''' Popup that fades in and closes itself when CloseTImer ticks, then restarts Form1's
''' NotifactionTimer.
''' </summary>
Public Class notifaction

    Private Sub notifaction_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CloseTImer.Start()
        Timer1.Start()
    End Sub

    Private Sub CloseTImer_Tick(sender As Object, e As EventArgs) Handles CloseTImer.Tick
        Me.Close()
        Form1.NotifactionTimer.Start()

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Adds 0.01 per tick, so a fade starting from opacity 0 takes 100 ticks to reach 1.
        Me.Opacity = Me.Opacity + 0.01
        If Me.Opacity >= 1 Then
            Timer1.Stop()
        End If
    End Sub
End Class
