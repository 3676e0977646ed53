''' <summary>The quiz: a table run, the answer rules and the random problems.</summary>
Public Class QuizTests

    <Fact>
    Public Sub TableQuiz_RightAnswerThenNextMovesToTheNextMultiple()
        Ui.Run(Sub()
                   Dim quiz = Ui.Begin(Function(menu) menu.radMult7)
                   Assert.Equal("7 x 0", Ui.Problem(quiz))
                   Ui.Answer(quiz, "0")
                   ' 7 x 0 is 0, so the correct picture shows and Next appears.
                   Assert.Equal(Ui.Colour(My.Resources.correct), Ui.Colour(quiz.picShow.Image))
                   Assert.True(quiz.btnNext.Visible)
                   quiz.btnNext.PerformClick()
                   Assert.Equal("7 x 1", Ui.Problem(quiz))
                   ' Next also clears the picture left by the last answer.
                   Assert.Null(quiz.picShow.Image)
               End Sub)
    End Sub

    <Fact>
    Public Sub AnswerRules_ThirdWrongNumberShowsTheAnswerAndTheTriesStartAgain()
        Ui.Run(Sub()
                   Dim quiz = Ui.Begin(Function(menu) menu.radMult6)
                   ' 6 x 0 is answered right to reach 6 x 1, whose answer is 6.
                   Ui.Answer(quiz, "0")
                   quiz.btnNext.PerformClick()

                   ' On the first wrong number the incorrect picture shows and Next stays hidden.
                   Ui.Answer(quiz, "5")
                   Assert.Equal(Ui.Colour(My.Resources.incorrect), Ui.Colour(quiz.picShow.Image))
                   Assert.False(quiz.btnNext.Visible)
                   ' The second wrong number switches to the incorrect2 picture.
                   Ui.Answer(quiz, "7")
                   Assert.Equal(Ui.Colour(My.Resources.incorrect2), Ui.Colour(quiz.picShow.Image))
                   ' Text that is not a number is cleared and uses no try.
                   Ui.Answer(quiz, "six")
                   Assert.Equal("", quiz.txtAnswer.Text)
                   Assert.False(quiz.lblAnswer.Visible)
                   Assert.True(quiz.btnEnter.Enabled)
                   ' 8 is the third wrong number. The answer picture and the right product 6
                   ' appear, Enter is disabled and Next is the only way on.
                   Ui.Answer(quiz, "8")
                   Assert.Equal(Ui.Colour(My.Resources.answer), Ui.Colour(quiz.picShow.Image))
                   Assert.True(quiz.lblAnswer.Visible)
                   Assert.Equal("6", quiz.lblAnswer.Text)
                   Assert.True(quiz.btnNext.Visible)
                   Assert.False(quiz.btnEnter.Enabled)

                   quiz.btnNext.PerformClick()
                   Assert.Equal("6 x 2", Ui.Problem(quiz))
                   ' 6 x 2 is 12. The first wrong number here shows incorrect again, so the count
                   ' ended with the revealed answer.
                   Ui.Answer(quiz, "5")
                   Assert.Equal(Ui.Colour(My.Resources.incorrect), Ui.Colour(quiz.picShow.Image))
                   ' A wrong try on a problem then answered right is not carried to the next one.
                   Ui.Answer(quiz, "12")
                   quiz.btnNext.PerformClick()
                   ' 6 x 3 is 18. If the miss on 6 x 2 were carried over, this would be the second
                   ' wrong try and would show incorrect2.
                   Ui.Answer(quiz, "5")
                   Assert.Equal(Ui.Colour(My.Resources.incorrect), Ui.Colour(quiz.picShow.Image))
               End Sub)
    End Sub

    <Fact>
    Public Sub TableRun_GoesFromTimesZeroToTwelveAndTotalsOnlyRightAnswers()
        Ui.Run(Sub()
                   Dim quiz = Ui.Begin(Function(menu) menu.radMult12)
                   ' Each of these three multiples gets three wrong tries, since 1 is never 12
                   ' times 3, 7 or 10 (36, 84, 120).
                   Dim wrong = {3, 7, 10}
                   For bottom = 0 To 12
                       Assert.Equal("12 x " & bottom, Ui.Problem(quiz))
                       If wrong.Contains(bottom) Then
                           For attempt = 1 To 3
                               Ui.Answer(quiz, "1")
                           Next
                       Else
                           Ui.Answer(quiz, (12 * bottom).ToString())
                       End If
                       ' After 12 x 12, the last of the thirteen problems, Next shows the total
                       ' instead of another problem.
                       quiz.btnNext.PerformClick()
                   Next

                   Assert.Equal(Ui.Colour(My.Resources.AnswerTotal), Ui.Colour(quiz.picShow.Image))
                   Assert.True(quiz.lblAnswerCorrect.Visible)
                   ' Thirteen problems less the three missed ones gives 10.
                   Assert.Equal("10", quiz.lblAnswerCorrect.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub RandomQuiz_NextHidesTheNumbersUntilTheTimersShowANewProblem()
        Ui.Run(Sub()
                   Dim quiz = Ui.Begin(Function(menu) menu.radRandom)
                   Assert.InRange(CInt(quiz.lblNumTop.Text), 1, 12)
                   Assert.InRange(CInt(quiz.lblNumBottom.Text), 0, 12)
                   ' A right answer is needed for Next to show, so it can be clicked below.
                   Ui.Answer(quiz, (CInt(quiz.lblNumTop.Text) * CInt(quiz.lblNumBottom.Text)).ToString())
                   Assert.Equal(Ui.Colour(My.Resources.correct), Ui.Colour(quiz.picShow.Image))

                   quiz.btnNext.PerformClick()
                   ' In random mode Next hides the numbers and itself while the timers set the
                   ' next problem.
                   Assert.False(quiz.lblNumTop.Visible)
                   Assert.False(quiz.lblNumBottom.Visible)
                   Assert.False(quiz.btnNext.Visible)
                   ' WaitForTimers pumps messages for up to five seconds, until both tmrTop and
                   ' tmrBottom have stopped.
                   Ui.WaitForTimers(quiz)
                   Assert.True(quiz.lblNumTop.Visible)
                   Assert.True(quiz.lblNumBottom.Visible)
                   Assert.True(quiz.btnEnter.Enabled)
                   Assert.Equal("", quiz.txtAnswer.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub RandomQuiz_ProblemsFromTheMenuAndTheTimersTakeEveryTopFrom1To12AndBottomFrom0To12()
        Ui.Run(Sub()
                   Dim quiz = Ui.Begin(Function(menu) menu.radRandom)
                   ' Problems set by Go on the menu are kept apart from those set by the timers
                   ' after Next, so each path must cover every value on its own.
                   Dim fromMenu As New List(Of Integer()), fromTimers As New List(Of Integer())
                   Dim numbers = Function() New Integer() {CInt(quiz.lblNumTop.Text), CInt(quiz.lblNumBottom.Text)}
                   ' That gives 150 draws per list against 12 possible tops and 13 possible
                   ' bottoms.
                   For round = 1 To 150
                       ' Go hides the menu, and PerformClick does nothing on a button that can't
                       ' be selected, so the menu is shown again each round.
                       My.Forms.frmMenu.Show()
                       My.Forms.frmMenu.btnGo.PerformClick()
                       fromMenu.Add(numbers())
                       ' The right product is entered so that Next becomes visible and its click
                       ' takes effect.
                       Ui.Answer(quiz, (fromMenu.Last()(0) * fromMenu.Last()(1)).ToString())
                       quiz.btnNext.PerformClick()
                       Ui.WaitForTimers(quiz)
                       fromTimers.Add(numbers())
                   Next

                   ' The distinct values, sorted, must equal the full range exactly, so a missing
                   ' value or one outside the range fails.
                   For Each seen In {fromMenu, fromTimers}
                       Assert.Equal(Enumerable.Range(1, 12), seen.Select(Function(n) n(0)).Distinct().OrderBy(Function(n) n))
                       Assert.Equal(Enumerable.Range(0, 13), seen.Select(Function(n) n(1)).Distinct().OrderBy(Function(n) n))
                   Next
               End Sub)
    End Sub
End Class
