''' <summary>
''' Checks the typed answer with an exact, case-sensitive match: a correct answer opens C4Q3, and
''' either way a message shows and this form closes.
''' </summary>
Public Class C4Q2

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If TextBox1.Text = "helium" Then
            MsgBox("Correct!")
            C4Q3.Show()
            Me.Close()
        Else
            MsgBox("Wrong Answer, Game Over!")
            Me.Close()
        End If
    End Sub
End Class
