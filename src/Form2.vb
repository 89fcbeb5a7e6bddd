''' <summary>
''' Reveals PictureBox5 by growing its height 3 pixels per tick from load, then stops the timer and
''' shows Button8, which closes the form.
''' </summary>
Public Class Form2

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub

    Private Sub Form2_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        PictureBox1.BackgroundImageLayout = ImageLayout.Stretch
    End Sub

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Timer1.Start()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Hidden on each tick, so the button shows only after the final tick.
        Button8.Hide()
        PictureBox5.Height = PictureBox5.Height + 3
        ' For example 510+3=513 passes, but 513+3=516 is clamped back to 513 and ends the
        ' animation.
        If PictureBox5.Height > 513 Then
            PictureBox5.Height = 513
            Button8.Show()
            Timer1.Stop()
        End If
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Me.Close()
    End Sub
End Class
