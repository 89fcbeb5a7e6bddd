''' <summary>
''' Plays an opening animation once the form is shown: a timer widens PictureBox2, then grows the
''' form's height, and when both limits are reached Button1 appears and leads to Form3.
''' </summary>
Public Class Form1

    Private Sub RichTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        End
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        PictureBox2.Width = PictureBox2.Width + 3
        ' Once the width passes 704 (for example 702+3=705), each tick clamps it back to 704 and
        ' adds one pixel of form height, so the form only grows after the bar is full.
        If PictureBox2.Width > 704 Then
            Me.Height = Me.Height + 1
            PictureBox2.Width = 704
        End If
        If Me.Height > 115 Then
            Me.Height = 115
        End If
        ' The timer is never stopped, so this check keeps setting Button1 visible on every later
        ' tick.
        If Me.Height = 115 Then
            Button1.Visible = True
        End If
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click

    End Sub

    Private Sub Form1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseEnter

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form3.Show()
        ' Hiding keeps this form, and its running timer, alive instead of disposing it.
        Me.Hide()
    End Sub

    Private Sub Form1_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Timer1.Start()
    End Sub
End Class
