''' <summary>
''' Clicking the button compares the untrimmed text with "alkali metals"; a match shows C4_Quiz, a
''' miss ends the game, and both close this form.
''' </summary>
Public Class q1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If TextBox1.Text = "alkali metals" Then
            MsgBox("Correct!")
            C4_Quiz.Show()
            Me.Close()
        Else
            MsgBox("Wrong Answer, Game Over!")
            Me.Close()
        End If
    End Sub
End Class
