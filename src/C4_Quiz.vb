''' <summary>
''' Acts as a menu: each of four buttons shows another form's default instance (selection, q1, C4Q1
''' or CQ1) and then closes this one. C4Q1 starts a chain of question forms, each opening the next
''' after a correct answer. The Load handler is empty.
''' </summary>
Public Class C4_Quiz

    Private Sub C4_Quiz_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        selection.Show()
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        q1.Show()
        Me.Close()
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        C4Q1.Show()
        Me.Close()

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        CQ1.Show()
        Me.Close()
    End Sub
End Class
