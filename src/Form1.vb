''' <summary>
''' Clicking Label1 starts both timers, after which each tick shows the current time in Label1 and
''' today's date in Label2.
''' </summary>
Public Class Form1
    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click
        Timer1.Start()
        Timer2.Start()

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' TimeOfDay has no date part, so the label shows only the time.
        Label1.Text = TimeOfDay

    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        ' Today has no time part, so only the date is shown.
        Label2.Text = Today
    End Sub
End Class
