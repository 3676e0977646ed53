<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>The start, the menu's windows, the way back to it and the exit.</summary>
Public Class MenuTests

    <Fact>
    Public Sub Start_OpensTheMenuWithItsChoices()
        ' Ui.Run gives the test a new STA thread, so My.Forms hands out new forms here and no
        ' other test's forms leak in.
        Ui.Run(Sub()
                   Dim menu As Form = Nothing
                   Dim choices As String() = Nothing
                   ' Later's timer ticks only once My.Application.Run below starts the message
                   ' loop. The menu is read and closed from inside the running program, and
                   ' closing it is what lets Run return.
                   Ui.Later(Sub()
                                menu = My.Application.OpenForms.Cast(Of Form).Single()
                                ' Ordering by TabIndex fixes the order in which the texts are
                                ' compared at the end.
                                choices = menu.Controls.Cast(Of Control).OrderBy(Function(c) c.TabIndex).Select(Function(c) c.Text).ToArray()
                                menu.Close()
                            End Sub)
                   My.Application.Run(New String() {})

                   Assert.IsType(Of frmMenu)(menu)
                   Assert.Equal("Multiplication Main Menu", menu.Text)
                   Dim tables = Enumerable.Range(1, 12).Select(Function(n) "Multiples of " & n)
                   Assert.Equal(tables.Concat({"Get Started", "Random", "Practice"}), choices)
               End Sub)
    End Sub

    <Fact>
    Public Sub Practice_ShowsTheTableUntilItIsClosed()
        Ui.Run(Sub()
                   Dim menu As frmMenu = My.Forms.frmMenu
                   Dim table As Form = Nothing
                   menu.Show()
                   ' PerformClick below returns only when the practice table closes, so the table
                   ' is found and closed from a tick inside its modal loop.
                   Ui.Later(Sub()
                                table = Ui.Modal()
                                table.Close()
                            End Sub)
                   menu.btnPractice.PerformClick()

                   Assert.Same(My.Forms.frmPractice, table)
                   Assert.Equal("Multiplication Table", table.Text)
                   Assert.Equal(Ui.Colour(My.Resources.Multiplication_table), Ui.Colour(table.BackgroundImage))
                   ' Closing the table hides only the table; the menu stays on screen.
                   Assert.False(table.Visible)
                   Assert.True(menu.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub BackToMenu_YesShowsTheMenuForAnotherTable()
        Ui.Run(Sub()
                   Dim quiz = Ui.Begin(Function(menu) menu.radMult2)
                   ' 2 x 0 is 0, so this wrong number uses one of the three tries before leaving.
                   Ui.Answer(quiz, "5")
                   ' Back to Menu asks with a modal box, and Yes is pressed from a tick inside
                   ' that box's loop.
                   Ui.Later(Sub() Ui.Press(Ui.Modal(), "Yes"))
                   quiz.btnMenu.PerformClick()

                   Dim again As frmMenu = My.Forms.frmMenu
                   Assert.True(again.Visible)
                   Assert.False(quiz.Visible)
                   again.radMult9.Checked = True
                   ' The same frmMain instance comes back, restarted at the new table's first
                   ' multiple.
                   again.btnGo.PerformClick()
                   Assert.True(quiz.Visible)
                   Assert.Equal("9 x 0", Ui.Problem(quiz))
                   ' The new round starts with three tries, whatever the last one used.
                   Ui.Answer(quiz, "5")
                   Assert.Equal(Ui.Colour(My.Resources.incorrect), Ui.Colour(quiz.picShow.Image))
               End Sub)
    End Sub

    <Fact>
    Public Sub BackToMenu_NoKeepsTheQuizWithTheCursorInTheAnswerBox()
        Ui.Run(Sub()
                   Dim quiz = Ui.Begin(Function(menu) menu.radMult2)
                   ' Focus is moved off the answer box first, so the last check shows that No put
                   ' it back there.
                   quiz.btnMenu.Focus()
                   Ui.Later(Sub() Ui.Press(Ui.Modal(), "No"))
                   quiz.btnMenu.PerformClick()

                   Assert.True(quiz.Visible)
                   ' Go hid the menu when the quiz began, and No leaves it hidden.
                   Assert.False(My.Forms.frmMenu.Visible)
                   Assert.Same(quiz.txtAnswer, quiz.ActiveControl)
               End Sub)
    End Sub

    <Fact>
    Public Sub Exit_ClosingTheMenuEndsTheProgramThoughTheQuizWasOpened()
        Ui.Run(Sub()
                   Dim menuBack As Boolean
                   ' The quiz is begun inside the message loop of My.Application.Run, so Begin
                   ' works on the menu the running program shows.
                   Ui.Later(Sub()
                                Dim quiz = Ui.Begin(Function(menu) menu.radMult5)
                                Ui.Later(Sub() Ui.Press(Ui.Modal(), "Yes"))
                                quiz.btnMenu.PerformClick()
                                ' Visibility is recorded here and checked only after Run returns,
                                ' outside the loop.
                                menuBack = My.Forms.frmMenu.Visible
                                My.Forms.frmMenu.Close()
                            End Sub)
                   ' Run returns only when the program ends.
                   My.Application.Run(New String() {})
                   Assert.True(menuBack)
               End Sub)
    End Sub
End Class
