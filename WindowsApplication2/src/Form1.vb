''' <summary>
''' Animates the form: each activation starts mp playing, timers t1 and t2 take turns sweeping four
''' bars back and forth in steps of 5, and t3 slides tb1 leftward.
''' </summary>
Public Class Form1

    Private Sub Form1_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        mp.Play()
    End Sub

    Private Sub t1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t1.Tick
        ' bar2 and bar4 move opposite to bar1, so they must start with room for each 5-step, such
        ' as bar1 at 0 and bar2 at 100.
        If bar1.Value < 100 Then
            bar1.Value += 5
            bar2.Value -= 5
            bar3.Value += 5
            bar4.Value -= 5
        End If

        ' The exact match relies on bar1 starting at a multiple of 5: 95 becomes 100, then t2
        ' takes over.
        If bar1.Value = 100 Then
            t1.Enabled = False
            t2.Enabled = True
        End If
    End Sub

    Private Sub t2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t2.Tick
        If bar1.Value > 0 Then
            bar1.Value -= 5
            bar2.Value += 5
            bar3.Value -= 5
            bar4.Value += 5
        End If

        If bar1.Value = 0 Then
            t2.Enabled = False
            t1.Enabled = True
        End If
    End Sub

    Private Sub t3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t3.Tick
        ' Stops once Left reaches 60 or less; from 63 it moves to 58 and halts.
        If tb1.Left > 60 Then
            tb1.Left -= 5
        End If
    End Sub
End Class
