''' <summary>
''' Click-counting game: the first Button1 click starts Timer1, ticks count Label2 down to zero,
''' then Label6 keeps the best Label3 count and Button2 resets the round.
''' </summary>
Public Class Form1

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click

        If Button1.Text = "START !" Then
            Timer1.Start()
            Button1.Text = "CLICK !"
        End If
        ' Not ElseIf, so the starting click also counts, taking Label3 from 0 to 1.
        If Button1.Text = "CLICK !" Then
            Label3.Text = Val(Label3.Text) + 1
        End If
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick

        Label2.Text = Val(Label2.Text) - 1
        If Label2.Text = 0 Then
            Timer1.Stop()
            Button1.Visible = False
            Button2.Visible = True
        End If
        ' Label6 changes only once the countdown reaches zero.
        If Label2.Text = 0 And Val(Label3.Text) > Val(Label6.Text) Then
            Label6.Text = Val(Label3.Text)
        End If
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click

        ' Restores the text the first click checks for, so the next click restarts Timer1.
        Button1.Text = "START !"
        Label3.Text = "0"
        Label2.Text = "10"
        Button2.Visible = False
        Button1.Visible = True
    End Sub
End Class
