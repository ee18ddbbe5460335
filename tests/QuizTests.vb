'Drives the forms as the program joins them: each handler shows the next form's
'default instance, which the test finds among Application.OpenForms.
Public Class QuizTests
    Implements IDisposable

    'Names of the forms left open, in the order they opened.
    Private Shared Function OpenForms() As String()
        ' The assertions compare these names with form class names, so exact order and count
        ' matter.
        Return Application.OpenForms.Cast(Of Form)().Select(Function(shown) shown.Name).ToArray()
    End Function

    ''' <summary>
    ''' The form is shown first because PerformClick does nothing on a button that cannot be
    ''' selected.
    ''' </summary>
    Private Shared Sub Click(form As Form, button As String)
        form.Show()
        CType(form.Controls(button), Button).PerformClick()
    End Sub

    'Types the answer, clicks Enter, and closes the message box that this opens; returns its text.
    Private Shared Function Answer(form As Form, typed As String) As String
        Dim message As String = Nothing
        ' The Windows Forms timer ticks on the UI thread, so it keeps firing inside the message
        ' box's modal loop while PerformClick is still blocked.
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(shown) shown.Modal)
                ' Ticks before the box appears do nothing and wait for the next poll.
                If box Is Nothing Then Return
                timer.Stop()
                message = CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box))
                box.Close()
            End Sub
        form.Show()
        form.Controls("TextBox1").Text = typed
        timer.Start()
        CType(form.Controls("Button1"), Button).PerformClick()
        ' PerformClick only returns after the handler finishes, which is after the box has been
        ' closed.
        timer.Dispose()
        Return message
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The list is copied first because closing a form changes Application.OpenForms during the
        ' loop.
        For Each shown In Application.OpenForms.Cast(Of Form)().ToArray()
            shown.Close()
        Next
    End Sub

    <Fact>
    Public Sub ChemistryOpensTheC4QuizAndClosesTheMenu()
        Click(New selection(), "Button1")
        ' Exactly one entry proves the menu closed itself as well as showing the quiz.
        Assert.Equal({"C4_Quiz"}, OpenForms())
    End Sub

    <Theory>
    <InlineData("Button1", "q1")>
    <InlineData("Button2", "C4Q1")>
    <InlineData("Button3", "selection")>
    <InlineData("Button4", "CQ1")>
    Public Sub EachC4QuizButtonOpensItsFormAndClosesTheQuiz(button As String, opened As String)
        Click(New C4_Quiz(), button)
        Assert.Equal({opened}, OpenForms())
    End Sub

    <Fact>
    Public Sub Quiz2LeadsThroughItsThreeQuestionsBackToTheC4Quiz()
        ' Each right answer closes the current question and leaves only the next one open, ending
        ' at C4_Quiz.
        Assert.Equal("Correct!", Answer(New C4Q1(), "spectroscope"))
        Assert.Equal({"C4Q2"}, OpenForms())
        Assert.Equal("Correct!", Answer(Application.OpenForms("C4Q2"), "helium"))
        Assert.Equal({"C4Q3"}, OpenForms())
        Assert.Equal("Correct!", Answer(Application.OpenForms("C4Q3"), "rubidium"))
        Assert.Equal({"C4_Quiz"}, OpenForms())
    End Sub

    <Fact>
    Public Sub Quiz1AndQuiz3LeadBackToTheC4QuizOnTheRightAnswer()
        Assert.Equal("Correct!", Answer(New q1(), "alkali metals"))
        Assert.Equal({"C4_Quiz"}, OpenForms())
        ' Closing the quiz here lets the next assertion again expect a single open form.
        Application.OpenForms("C4_Quiz").Close()
        Assert.Equal("Correct!", Answer(New CQ1(), "halogens"))
        Assert.Equal({"C4_Quiz"}, OpenForms())
    End Sub

    <Theory>
    <InlineData("wrong")>
    <InlineData("")>
    Public Sub AWrongOrEmptyAnswerEndsTheGameWithNoNextForm(typed As String)
        For Each question As Form In {New q1(), New C4Q1(), New C4Q2(), New C4Q3(), New CQ1()}
            ' An empty box fails the exact comparison just like a wrong word, and the form closes
            ' with nothing opened.
            Assert.Equal("Wrong Answer, Game Over!", Answer(question, typed))
            Assert.Empty(OpenForms())
        Next
    End Sub
End Class
