''' <summary>
''' Its button opens the shared C4_Quiz form and closes this menu.
''' </summary>
Public Class selection

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        C4_Quiz.Show()
        Me.Close()
    End Sub
End Class
