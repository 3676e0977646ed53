' Steps a times-table drill forward each time the Next button is clicked, with the mode chosen by
' the random option on frmMenu. In random mode it resets the answer controls and starts tmrTop and
' tmrBottom, and it never sets the factor labels itself. In table mode the two factor labels are
' the only state. Their text is matched as exact strings, and the bottom factor steps from "0" up
' to "12" for whichever top factor is shown. Once the bottom label reads "12", a click shows the
' AnswerTotal image and the combined value of c1 through c13 instead of a new problem. Each
' problem it shows hides btnNext and re-enables txtAnswer and btnEnter, so the next step waits
' until btnNext is shown again.
Partial Public Class frmMain
    ' When the user clicks next, for a random problem, start both timers. Otherwise, for each problem, state the next problem
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click

        ' Every new problem, random or from a table, starts with no wrong tries.
        lblCount.Text = 0

        ' The mode is read from the menu form's radio button on every click, so changing the
        ' option between problems changes the path the next click takes. When it is not checked,
        ' the table sequence below runs on whatever text the two factor labels hold at that
        ' moment.
        If frmMenu.radRandom.Checked = True Then

            ' Both factor labels are hidden before the timers start, so the last problem's numbers
            ' are not on screen while new ones are being chosen. This branch never writes their
            ' text and never makes them visible again.
            lblNumTop.Visible = False
            lblNumBottom.Visible = False
            ' Hiding btnNext means a second click cannot start the timers again. The button stays
            ' hidden until something outside this branch shows it.
            btnNext.Visible = False
            ' Enabled has to be set before the Focus call below, because a disabled text box
            ' cannot receive focus and the call would leave focus where it was.
            txtAnswer.Enabled = True
            ' Setting Image to Nothing removes whatever picture the previous problem left, so the
            ' box starts the new problem empty.
            picShow.Image = Nothing
            ' lblAnswer is only hidden, not cleared. Its old text stays in the label until some
            ' code replaces it.
            lblAnswer.Visible = False
            ' This method never disables btnEnter. Each click that starts a problem turns it back
            ' on, undoing whatever disabled it after the previous answer.
            btnEnter.Enabled = True
            ' Clear runs before Focus, so the caret lands in an empty box and the first keystroke
            ' begins the new answer instead of adding to the old one.
            txtAnswer.Clear()
            ' Focus comes last, after the box is enabled and emptied, so the user can type at once
            ' without clicking into the field.
            txtAnswer.Focus()

            ' Both timers start on the same click, and this method stops neither of them. Calling
            ' Start on a Windows Forms timer that is already running leaves it running, so a
            ' repeated click does not reset its interval count.
            tmrTop.Start()
            ' The order of the two Start calls only decides which timer begins first. Both are
            ' running by the time the handler returns.
            tmrBottom.Start()


        Else
            ' Display 1 x 1
            If lblNumTop.Text = "1" And lblNumBottom.Text = "0" Then
                ' Top "1" with bottom "0" begins the table for one. The bottom label works as a
                ' count of the problems already given for this top value, so "0" means none and
                ' this click shows 1 x 1. The top text is written back unchanged, so the blocks
                ' for two through twelve below cannot match on this same click.
                lblNumTop.Text = "1"
                ' The value written here is exactly what the next ElseIf tests for, so each click
                ' moves one step. Here "0" becomes "1", and the following click turns "1" into
                ' "2".
                lblNumBottom.Text = "1"
                ' btnNext is hidden after each step so the table cannot run ahead of the answers.
                ' Only code that shows the button again lets the table continue.
                btnNext.Visible = False
                ' As in random mode, the box is enabled before the Focus call further down,
                ' because Focus does nothing on a disabled control.
                txtAnswer.Enabled = True
                ' Clearing the picture here keeps an image from the previous problem from sitting
                ' beside the new factors.
                picShow.Image = Nothing
                ' Hiding lblAnswer keeps the result text of the last problem off screen while the
                ' new factors are shown.
                lblAnswer.Visible = False
                ' btnEnter is re-enabled on every problem step. The total branch at the end of
                ' each table leaves it as it is.
                btnEnter.Enabled = True
                ' The box is emptied before it takes focus, so the answer to 1 x 1 starts from
                ' blank input.
                txtAnswer.Clear()
                ' After focus is set, the branch ends. The remaining ElseIf tests for one are
                ' skipped, and the blocks for other tops test a top value that is still "1".
                txtAnswer.Focus()


                ' Display 1 x 2
            ElseIf lblNumTop.Text = "1" And lblNumBottom.Text = "1" Then
                ' The tests are string comparisons. Top "1" with bottom "1" matches only that
                ' exact text, so a label holding "01" or " 1" would match no branch, and the click
                ' would change nothing but lblCount.
                lblNumTop.Text = "1"
                lblNumBottom.Text = "2"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 1 x 3
            ElseIf lblNumTop.Text = "1" And lblNumBottom.Text = "2" Then
                ' Worked step: with the labels at 1 and 2, this branch matches and the bottom
                ' becomes "3". Because this is an ElseIf chain, the remaining tests for one are
                ' skipped, and 1 x 3 is left on screen.
                lblNumTop.Text = "1"
                lblNumBottom.Text = "3"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 1 x 4
            ElseIf lblNumTop.Text = "1" And lblNumBottom.Text = "3" Then
                ' From 1 x 3 a click gives 1 x 4. No product is computed or stored in this
                ' handler, only the two factors that are shown.
                lblNumTop.Text = "1"
                lblNumBottom.Text = "4"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 1 x 5
            ElseIf lblNumTop.Text = "1" And lblNumBottom.Text = "4" Then
                ' The order of the ElseIf tests does not change the result, since each test names
                ' a different bottom value. What matters is that each branch writes the value the
                ' next test expects; otherwise the chain would stall or skip a problem.
                lblNumTop.Text = "1"
                lblNumBottom.Text = "5"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 1 x 6
            ElseIf lblNumTop.Text = "1" And lblNumBottom.Text = "5" Then
                ' Each problem branch repeats the same reset of the answer controls, 144 copies
                ' across the twelve tables. A change to how a problem is presented has to be made
                ' in all of them to keep the tables alike.
                lblNumTop.Text = "1"
                lblNumBottom.Text = "6"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 1 x 7
            ElseIf lblNumTop.Text = "1" And lblNumBottom.Text = "6" Then
                ' With the labels at 1 and 6, the click moves to 1 x 7. lblCount was set to 0
                ' before any test ran, so it is reset even on clicks that show the total or match
                ' nothing.
                lblNumTop.Text = "1"
                lblNumBottom.Text = "7"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 1 x 8
            ElseIf lblNumTop.Text = "1" And lblNumBottom.Text = "7" Then
                ' Labels at 1 and 7 give 1 x 8. Writing the top text back unchanged is what keeps
                ' every If block after this one from matching on the same click.
                lblNumTop.Text = "1"
                lblNumBottom.Text = "8"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 1 x 9
            ElseIf lblNumTop.Text = "1" And lblNumBottom.Text = "8" Then
                ' 1 x 9 is the last step for one in which the new bottom text is a single
                ' character. From here on the written values are two characters long.
                lblNumTop.Text = "1"
                lblNumBottom.Text = "9"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 1 x 10
            ElseIf lblNumTop.Text = "1" And lblNumBottom.Text = "9" Then
                ' The step from "9" to "10" is a change of text, not arithmetic. The test matches
                ' the text "9" and writes the text "10", with no number parsing anywhere in the
                ' chain.
                lblNumTop.Text = "1"
                lblNumBottom.Text = "10"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 1 x 11
            ElseIf lblNumTop.Text = "1" And lblNumBottom.Text = "10" Then
                ' Labels at 1 and 10 match only this branch. The earlier test for bottom "1" does
                ' not fire, because whole-string comparison finds "10" and "1" unequal.
                lblNumTop.Text = "1"
                lblNumBottom.Text = "11"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 1 x 12
            ElseIf lblNumTop.Text = "1" And lblNumBottom.Text = "11" Then
                ' 1 x 12 is the final problem for one. The next click with bottom "12" goes to the
                ' total branch instead of advancing, so the bottom label never reaches "13".
                lblNumTop.Text = "1"
                lblNumBottom.Text = "12"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display the number of correct answers after all problems with one
            ElseIf lblNumTop.Text = "1" And lblNumBottom.Text = "12" Then
                ' When the bottom label already reads "12", no new problem is set and the result
                ' label is shown instead. Neither factor label changes, so every later click on
                ' Next lands here again and redraws the same total.
                lblAnswerCorrect.Visible = True
                ' The AnswerTotal resource replaces the answer picture to mark the end of the
                ' table. Unlike the problem branches, this one leaves txtAnswer, btnEnter and
                ' btnNext as they were.
                picShow.Image = My.Resources.AnswerTotal
                ' lblAnswer is hidden so that, in this state, only lblAnswerCorrect carries text.
                lblAnswer.Visible = False
                ' The thirteen values c1 through c13 are combined with + and assigned to the
                ' label, which converts the result to text. The same expression appears in every
                ' table's final branch, so adding or removing a term means editing all twelve
                ' copies.
                lblAnswerCorrect.Text = c1 + c2 + c3 + c4 + c5 + c6 + c7 + c8 + c9 + c10 + c11 + c12 + c13
            End If


            ' Display 2 x 1
            If lblNumTop.Text = "2" And lblNumBottom.Text = "0" Then
                ' For top "2" the walk begins again at bottom "0". The block for one above has
                ' already been tested and did not match, because all of its tests require top "1".
                lblNumTop.Text = "2"
                lblNumBottom.Text = "1"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 2 x 2
            ElseIf lblNumTop.Text = "2" And lblNumBottom.Text = "1" Then
                ' Worked click: with the labels at 2 and 1, this branch runs, the bottom is set to
                ' "2", and 2 x 2 is shown. The blocks for three to twelve then test top "2" and
                ' fall through.
                lblNumTop.Text = "2"
                lblNumBottom.Text = "2"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 2 x 3
            ElseIf lblNumTop.Text = "2" And lblNumBottom.Text = "2" Then
                lblNumTop.Text = "2"
                lblNumBottom.Text = "3"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 2 x 4
            ElseIf lblNumTop.Text = "2" And lblNumBottom.Text = "3" Then
                lblNumTop.Text = "2"
                lblNumBottom.Text = "4"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 2 x 5
            ElseIf lblNumTop.Text = "2" And lblNumBottom.Text = "4" Then
                lblNumTop.Text = "2"
                lblNumBottom.Text = "5"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 2 x 6
            ElseIf lblNumTop.Text = "2" And lblNumBottom.Text = "5" Then
                ' With the labels at 2 and 5, the click moves to 2 x 6. This is the sixth write to
                ' the bottom label for two, counting the step from "0".
                lblNumTop.Text = "2"
                lblNumBottom.Text = "6"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 2 x 7
            ElseIf lblNumTop.Text = "2" And lblNumBottom.Text = "6" Then
                lblNumTop.Text = "2"
                lblNumBottom.Text = "7"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 2 x 8
            ElseIf lblNumTop.Text = "2" And lblNumBottom.Text = "7" Then
                lblNumTop.Text = "2"
                lblNumBottom.Text = "8"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 2 x 9
            ElseIf lblNumTop.Text = "2" And lblNumBottom.Text = "8" Then
                lblNumTop.Text = "2"
                lblNumBottom.Text = "9"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 2 x 10
            ElseIf lblNumTop.Text = "2" And lblNumBottom.Text = "9" Then
                ' For top two, the text "9" becomes "10". The comparisons stay textual, so the
                ' branch for bottom "1" higher in this chain is not entered again when the bottom
                ' reads "10".
                lblNumTop.Text = "2"
                lblNumBottom.Text = "10"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 2 x 11
            ElseIf lblNumTop.Text = "2" And lblNumBottom.Text = "10" Then
                lblNumTop.Text = "2"
                lblNumBottom.Text = "11"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 2 x 12
            ElseIf lblNumTop.Text = "2" And lblNumBottom.Text = "11" Then
                ' Moving to 2 x 12 leaves the bottom at the value the total branch below checks
                ' for, so the following click ends the table for two.
                lblNumTop.Text = "2"
                lblNumBottom.Text = "12"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display the number of correct answers after all problems with two
            ElseIf lblNumTop.Text = "2" And lblNumBottom.Text = "12" Then
                ' This ends table two with the same total display as table one, reached from the
                ' labels at 2 and 12. The labels keep those values afterwards.
                lblAnswerCorrect.Visible = True
                picShow.Image = My.Resources.AnswerTotal
                lblAnswer.Visible = False
                ' The combined c1 to c13 value goes into the label text. This method never resets
                ' those values, so the figure shown here does not start from zero for each table.
                lblAnswerCorrect.Text = c1 + c2 + c3 + c4 + c5 + c6 + c7 + c8 + c9 + c10 + c11 + c12 + c13
            End If


            ' Display 3 x 1
            If lblNumTop.Text = "3" And lblNumBottom.Text = "0" Then
                ' Top "3" with bottom "0" gives 3 x 1. At most one of the twelve If blocks can
                ' match a click, because each one checks a different top value and none of them
                ' changes the top text.
                lblNumTop.Text = "3"
                lblNumBottom.Text = "1"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 3 x 2
            ElseIf lblNumTop.Text = "3" And lblNumBottom.Text = "1" Then
                lblNumTop.Text = "3"
                lblNumBottom.Text = "2"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 3 x 3
            ElseIf lblNumTop.Text = "3" And lblNumBottom.Text = "2" Then
                ' Labels at 3 and 2 step to 3 x 3, where both labels end up with the same text.
                ' The branch still writes top and bottom separately.
                lblNumTop.Text = "3"
                lblNumBottom.Text = "3"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 3 x 4
            ElseIf lblNumTop.Text = "3" And lblNumBottom.Text = "3" Then
                lblNumTop.Text = "3"
                lblNumBottom.Text = "4"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 3 x 5
            ElseIf lblNumTop.Text = "3" And lblNumBottom.Text = "4" Then
                lblNumTop.Text = "3"
                lblNumBottom.Text = "5"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 3 x 6
            ElseIf lblNumTop.Text = "3" And lblNumBottom.Text = "5" Then
                ' Labels at 3 and 5 step to 3 x 6, the middle of the table. Six problems have been
                ' shown, and six more come before the total.
                lblNumTop.Text = "3"
                lblNumBottom.Text = "6"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 3 x 7
            ElseIf lblNumTop.Text = "3" And lblNumBottom.Text = "6" Then
                lblNumTop.Text = "3"
                lblNumBottom.Text = "7"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 3 x 8
            ElseIf lblNumTop.Text = "3" And lblNumBottom.Text = "7" Then
                lblNumTop.Text = "3"
                lblNumBottom.Text = "8"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 3 x 9
            ElseIf lblNumTop.Text = "3" And lblNumBottom.Text = "8" Then
                lblNumTop.Text = "3"
                lblNumBottom.Text = "9"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 3 x 10
            ElseIf lblNumTop.Text = "3" And lblNumBottom.Text = "9" Then
                ' 3 x 10 follows 3 x 9, so after this click ten of the twelve problems for three
                ' have been given.
                lblNumTop.Text = "3"
                lblNumBottom.Text = "10"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 3 x 11
            ElseIf lblNumTop.Text = "3" And lblNumBottom.Text = "10" Then
                lblNumTop.Text = "3"
                lblNumBottom.Text = "11"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 3 x 12
            ElseIf lblNumTop.Text = "3" And lblNumBottom.Text = "11" Then
                ' 3 x 12 is written here. This is the last change the bottom label gets in the
                ' table for three.
                lblNumTop.Text = "3"
                lblNumBottom.Text = "12"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display the number of correct answers after all problems with three
            ElseIf lblNumTop.Text = "3" And lblNumBottom.Text = "12" Then
                ' The total for three appears on the click after 3 x 12, when the labels read 3
                ' and 12. It needs thirteen clicks from bottom "0": twelve problems and this final
                ' display.
                lblAnswerCorrect.Visible = True
                picShow.Image = My.Resources.AnswerTotal
                lblAnswer.Visible = False
                ' Assigning the expression to Text turns its result into a string, so the label
                ' shows whatever that value prints as.
                lblAnswerCorrect.Text = c1 + c2 + c3 + c4 + c5 + c6 + c7 + c8 + c9 + c10 + c11 + c12 + c13
            End If


            ' Display 4 x 1
            If lblNumTop.Text = "4" And lblNumBottom.Text = "0" Then
                ' The table for four starts from the labels at 4 and 0. If the top label holds
                ' anything outside "1" to "12", none of the twelve blocks matches and the click
                ' changes only lblCount.
                lblNumTop.Text = "4"
                lblNumBottom.Text = "1"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 4 x 2
            ElseIf lblNumTop.Text = "4" And lblNumBottom.Text = "1" Then
                lblNumTop.Text = "4"
                lblNumBottom.Text = "2"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 4 x 3
            ElseIf lblNumTop.Text = "4" And lblNumBottom.Text = "2" Then
                lblNumTop.Text = "4"
                lblNumBottom.Text = "3"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 4 x 4
            ElseIf lblNumTop.Text = "4" And lblNumBottom.Text = "3" Then
                ' Labels at 4 and 3 give 4 x 4. The top assignment repeats "4", keeping blocks
                ' five to twelve from matching on this pass.
                lblNumTop.Text = "4"
                lblNumBottom.Text = "4"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 4 x 5
            ElseIf lblNumTop.Text = "4" And lblNumBottom.Text = "4" Then
                lblNumTop.Text = "4"
                lblNumBottom.Text = "5"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 4 x 6
            ElseIf lblNumTop.Text = "4" And lblNumBottom.Text = "5" Then
                lblNumTop.Text = "4"
                lblNumBottom.Text = "6"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 4 x 7
            ElseIf lblNumTop.Text = "4" And lblNumBottom.Text = "6" Then
                lblNumTop.Text = "4"
                lblNumBottom.Text = "7"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 4 x 8
            ElseIf lblNumTop.Text = "4" And lblNumBottom.Text = "7" Then
                ' Labels at 4 and 7 give 4 x 8. The box is cleared and focused once more, so the
                ' answer for this problem starts empty.
                lblNumTop.Text = "4"
                lblNumBottom.Text = "8"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 4 x 9
            ElseIf lblNumTop.Text = "4" And lblNumBottom.Text = "8" Then
                lblNumTop.Text = "4"
                lblNumBottom.Text = "9"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 4 x 10
            ElseIf lblNumTop.Text = "4" And lblNumBottom.Text = "9" Then
                ' 4 x 10 follows 4 x 9. This is the tenth of the twelve problems for four, and the
                ' first whose bottom text has two characters.
                lblNumTop.Text = "4"
                lblNumBottom.Text = "10"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 4 x 11
            ElseIf lblNumTop.Text = "4" And lblNumBottom.Text = "10" Then
                lblNumTop.Text = "4"
                lblNumBottom.Text = "11"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 4 x 12
            ElseIf lblNumTop.Text = "4" And lblNumBottom.Text = "11" Then
                ' 4 x 12 is the last problem for four. After this, no branch for top four moves
                ' the bottom label any further.
                lblNumTop.Text = "4"
                lblNumBottom.Text = "12"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display the number of correct answers after all problems with four
            ElseIf lblNumTop.Text = "4" And lblNumBottom.Text = "12" Then
                ' Table four's total is selected by the labels at 4 and 12. The image switches to
                ' AnswerTotal and the per-problem answer text is hidden.
                lblAnswerCorrect.Visible = True
                picShow.Image = My.Resources.AnswerTotal
                lblAnswer.Visible = False
                ' This is the same thirteen-term expression as in the other final branches. If one
                ' copy changes, the others must change with it, or tables will report different
                ' figures.
                lblAnswerCorrect.Text = c1 + c2 + c3 + c4 + c5 + c6 + c7 + c8 + c9 + c10 + c11 + c12 + c13
            End If


            ' Display 5 x 1
            If lblNumTop.Text = "5" And lblNumBottom.Text = "0" Then
                ' Five starts from the labels at 5 and 0. This method never writes bottom "0", so
                ' that value must already be in the label for a table run to begin.
                lblNumTop.Text = "5"
                lblNumBottom.Text = "1"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 5 x 2
            ElseIf lblNumTop.Text = "5" And lblNumBottom.Text = "1" Then
                lblNumTop.Text = "5"
                lblNumBottom.Text = "2"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 5 x 3
            ElseIf lblNumTop.Text = "5" And lblNumBottom.Text = "2" Then
                lblNumTop.Text = "5"
                lblNumBottom.Text = "3"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 5 x 4
            ElseIf lblNumTop.Text = "5" And lblNumBottom.Text = "3" Then
                lblNumTop.Text = "5"
                lblNumBottom.Text = "4"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 5 x 5
            ElseIf lblNumTop.Text = "5" And lblNumBottom.Text = "4" Then
                lblNumTop.Text = "5"
                lblNumBottom.Text = "5"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 5 x 6
            ElseIf lblNumTop.Text = "5" And lblNumBottom.Text = "5" Then
                ' Labels at 5 and 5 give 5 x 6. The chain for five is tested top-down, and only
                ' this test has bottom "5", so no earlier branch takes the click.
                lblNumTop.Text = "5"
                lblNumBottom.Text = "6"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 5 x 7
            ElseIf lblNumTop.Text = "5" And lblNumBottom.Text = "6" Then
                lblNumTop.Text = "5"
                lblNumBottom.Text = "7"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 5 x 8
            ElseIf lblNumTop.Text = "5" And lblNumBottom.Text = "7" Then
                lblNumTop.Text = "5"
                lblNumBottom.Text = "8"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 5 x 9
            ElseIf lblNumTop.Text = "5" And lblNumBottom.Text = "8" Then
                lblNumTop.Text = "5"
                lblNumBottom.Text = "9"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 5 x 10
            ElseIf lblNumTop.Text = "5" And lblNumBottom.Text = "9" Then
                ' 5 x 10 means ten of the twelve problems for five have now been shown. Two more
                ' problem clicks and one total click remain.
                lblNumTop.Text = "5"
                lblNumBottom.Text = "10"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 5 x 11
            ElseIf lblNumTop.Text = "5" And lblNumBottom.Text = "10" Then
                lblNumTop.Text = "5"
                lblNumBottom.Text = "11"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 5 x 12
            ElseIf lblNumTop.Text = "5" And lblNumBottom.Text = "11" Then
                ' Labels at 5 and 11 give 5 x 12. btnNext is hidden once more, so reaching the
                ' total needs the button brought back after this answer.
                lblNumTop.Text = "5"
                lblNumBottom.Text = "12"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display the number of correct answers after all problems with five
            ElseIf lblNumTop.Text = "5" And lblNumBottom.Text = "12" Then
                ' This is the total for five, chosen when the bottom already reads "12". This
                ' method never changes the top factor, since every branch writes the top text back
                ' unchanged, so moving from five to six is not done here.
                lblAnswerCorrect.Visible = True
                picShow.Image = My.Resources.AnswerTotal
                lblAnswer.Visible = False
                ' The total text is computed fresh on each click that reaches this branch, so a
                ' repeated click shows any change in c1 through c13 since the last one.
                lblAnswerCorrect.Text = c1 + c2 + c3 + c4 + c5 + c6 + c7 + c8 + c9 + c10 + c11 + c12 + c13
            End If


            ' Display 6 x 1
            If lblNumTop.Text = "6" And lblNumBottom.Text = "0" Then
                ' Six begins with the labels at 6 and 0, giving 6 x 1. Each table's block is a
                ' separate If, so all twelve are tested in order, one to twelve, on every
                ' table-mode click.
                lblNumTop.Text = "6"
                lblNumBottom.Text = "1"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 6 x 2
            ElseIf lblNumTop.Text = "6" And lblNumBottom.Text = "1" Then
                lblNumTop.Text = "6"
                lblNumBottom.Text = "2"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 6 x 3
            ElseIf lblNumTop.Text = "6" And lblNumBottom.Text = "2" Then
                lblNumTop.Text = "6"
                lblNumBottom.Text = "3"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 6 x 4
            ElseIf lblNumTop.Text = "6" And lblNumBottom.Text = "3" Then
                lblNumTop.Text = "6"
                lblNumBottom.Text = "4"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 6 x 5
            ElseIf lblNumTop.Text = "6" And lblNumBottom.Text = "4" Then
                lblNumTop.Text = "6"
                lblNumBottom.Text = "5"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 6 x 6
            ElseIf lblNumTop.Text = "6" And lblNumBottom.Text = "5" Then
                ' Labels at 6 and 5 give 6 x 6. The square is handled like any other step, with no
                ' special case.
                lblNumTop.Text = "6"
                lblNumBottom.Text = "6"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 6 x 7
            ElseIf lblNumTop.Text = "6" And lblNumBottom.Text = "6" Then
                lblNumTop.Text = "6"
                lblNumBottom.Text = "7"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 6 x 8
            ElseIf lblNumTop.Text = "6" And lblNumBottom.Text = "7" Then
                lblNumTop.Text = "6"
                lblNumBottom.Text = "8"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 6 x 9
            ElseIf lblNumTop.Text = "6" And lblNumBottom.Text = "8" Then
                lblNumTop.Text = "6"
                lblNumBottom.Text = "9"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 6 x 10
            ElseIf lblNumTop.Text = "6" And lblNumBottom.Text = "9" Then
                ' 6 x 10: the text "10" is written literally, and the next test in this chain
                ' looks for that exact string.
                lblNumTop.Text = "6"
                lblNumBottom.Text = "10"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 6 x 11
            ElseIf lblNumTop.Text = "6" And lblNumBottom.Text = "10" Then
                lblNumTop.Text = "6"
                lblNumBottom.Text = "11"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 6 x 12
            ElseIf lblNumTop.Text = "6" And lblNumBottom.Text = "11" Then
                ' 6 x 12 is the last problem for six. The following click shows the total instead.
                lblNumTop.Text = "6"
                lblNumBottom.Text = "12"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display the number of correct answers after all problems with six
            ElseIf lblNumTop.Text = "6" And lblNumBottom.Text = "12" Then
                ' lblAnswerCorrect is made visible here. The problem branches leave its visibility
                ' as it is.
                lblAnswerCorrect.Visible = True
                picShow.Image = My.Resources.AnswerTotal
                lblAnswer.Visible = False
                ' The expression is evaluated only inside this branch, so the total label is
                ' updated only when a table has reached bottom "12".
                lblAnswerCorrect.Text = c1 + c2 + c3 + c4 + c5 + c6 + c7 + c8 + c9 + c10 + c11 + c12 + c13
            End If


            ' Display 7 x 1
            If lblNumTop.Text = "7" And lblNumBottom.Text = "0" Then
                ' Labels at 7 and 0 give 7 x 1. The blocks for one to six were tested first and
                ' none matched top "7".
                lblNumTop.Text = "7"
                lblNumBottom.Text = "1"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 7 x 2
            ElseIf lblNumTop.Text = "7" And lblNumBottom.Text = "1" Then
                lblNumTop.Text = "7"
                lblNumBottom.Text = "2"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 7 x 3
            ElseIf lblNumTop.Text = "7" And lblNumBottom.Text = "2" Then
                lblNumTop.Text = "7"
                lblNumBottom.Text = "3"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 7 x 4
            ElseIf lblNumTop.Text = "7" And lblNumBottom.Text = "3" Then
                lblNumTop.Text = "7"
                lblNumBottom.Text = "4"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 7 x 5
            ElseIf lblNumTop.Text = "7" And lblNumBottom.Text = "4" Then
                lblNumTop.Text = "7"
                lblNumBottom.Text = "5"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 7 x 6
            ElseIf lblNumTop.Text = "7" And lblNumBottom.Text = "5" Then
                lblNumTop.Text = "7"
                lblNumBottom.Text = "6"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 7 x 7
            ElseIf lblNumTop.Text = "7" And lblNumBottom.Text = "6" Then
                ' Labels at 7 and 6 give 7 x 7. The picture is cleared so the previous problem's
                ' image does not stay beside the new factors.
                lblNumTop.Text = "7"
                lblNumBottom.Text = "7"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 7 x 8
            ElseIf lblNumTop.Text = "7" And lblNumBottom.Text = "7" Then
                lblNumTop.Text = "7"
                lblNumBottom.Text = "8"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 7 x 9
            ElseIf lblNumTop.Text = "7" And lblNumBottom.Text = "8" Then
                lblNumTop.Text = "7"
                lblNumBottom.Text = "9"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 7 x 10
            ElseIf lblNumTop.Text = "7" And lblNumBottom.Text = "9" Then
                ' 7 x 10 comes from labels at 7 and 9. The bottom label moves from one character
                ' to two, with the change decided purely by text.
                lblNumTop.Text = "7"
                lblNumBottom.Text = "10"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 7 x 11
            ElseIf lblNumTop.Text = "7" And lblNumBottom.Text = "10" Then
                lblNumTop.Text = "7"
                lblNumBottom.Text = "11"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 7 x 12
            ElseIf lblNumTop.Text = "7" And lblNumBottom.Text = "11" Then
                ' 7 x 12 is the last problem for seven. The bottom now matches the total branch
                ' that follows.
                lblNumTop.Text = "7"
                lblNumBottom.Text = "12"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display the number of correct answers after all problems with seven
            ElseIf lblNumTop.Text = "7" And lblNumBottom.Text = "12" Then
                ' Seven's total appears once the labels read 7 and 12, and keeps appearing on each
                ' further click, because nothing here moves either label.
                lblAnswerCorrect.Visible = True
                picShow.Image = My.Resources.AnswerTotal
                lblAnswer.Visible = False
                ' This is the same total expression used at the end of every table. The figure is
                ' not split by table.
                lblAnswerCorrect.Text = c1 + c2 + c3 + c4 + c5 + c6 + c7 + c8 + c9 + c10 + c11 + c12 + c13
            End If


            ' Display 8 x 1
            If lblNumTop.Text = "8" And lblNumBottom.Text = "0" Then
                ' Labels at 8 and 0 give 8 x 1. Each problem step for eight then takes one click,
                ' from 8 x 1 up to 8 x 12.
                lblNumTop.Text = "8"
                lblNumBottom.Text = "1"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()

                ' Display 8 x 2
            ElseIf lblNumTop.Text = "8" And lblNumBottom.Text = "1" Then
                lblNumTop.Text = "8"
                lblNumBottom.Text = "2"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 8 x 3
            ElseIf lblNumTop.Text = "8" And lblNumBottom.Text = "2" Then
                lblNumTop.Text = "8"
                lblNumBottom.Text = "3"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 8 x 4
            ElseIf lblNumTop.Text = "8" And lblNumBottom.Text = "3" Then
                lblNumTop.Text = "8"
                lblNumBottom.Text = "4"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 8 x 5
            ElseIf lblNumTop.Text = "8" And lblNumBottom.Text = "4" Then
                lblNumTop.Text = "8"
                lblNumBottom.Text = "5"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 8 x 6
            ElseIf lblNumTop.Text = "8" And lblNumBottom.Text = "5" Then
                ' Labels at 8 and 5 give 8 x 6. The factor labels are written but not made
                ' visible, so they show only if they are already visible.
                lblNumTop.Text = "8"
                lblNumBottom.Text = "6"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 8 x 7
            ElseIf lblNumTop.Text = "8" And lblNumBottom.Text = "6" Then
                lblNumTop.Text = "8"
                lblNumBottom.Text = "7"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 8 x 8
            ElseIf lblNumTop.Text = "8" And lblNumBottom.Text = "7" Then
                lblNumTop.Text = "8"
                lblNumBottom.Text = "8"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 8 x 9
            ElseIf lblNumTop.Text = "8" And lblNumBottom.Text = "8" Then
                lblNumTop.Text = "8"
                lblNumBottom.Text = "9"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 8 x 10
            ElseIf lblNumTop.Text = "8" And lblNumBottom.Text = "9" Then
                ' 8 x 10 is the tenth problem for eight. The text "9" is replaced by "10" with no
                ' arithmetic.
                lblNumTop.Text = "8"
                lblNumBottom.Text = "10"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 8 x 11
            ElseIf lblNumTop.Text = "8" And lblNumBottom.Text = "10" Then
                lblNumTop.Text = "8"
                lblNumBottom.Text = "11"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 8 x 12
            ElseIf lblNumTop.Text = "8" And lblNumBottom.Text = "11" Then
                ' 8 x 12 ends the problems for eight. The next click goes to the total branch.
                lblNumTop.Text = "8"
                lblNumBottom.Text = "12"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display the number of correct answers after all problems with eight
            ElseIf lblNumTop.Text = "8" And lblNumBottom.Text = "12" Then
                ' The total for eight is shown when the labels read 8 and 12. txtAnswer and
                ' btnEnter keep whatever state the last answer left them in.
                lblAnswerCorrect.Visible = True
                picShow.Image = My.Resources.AnswerTotal
                lblAnswer.Visible = False
                ' The combined c1 to c13 value is written as text. The same figure appears at the
                ' end of any table reached with the same values.
                lblAnswerCorrect.Text = c1 + c2 + c3 + c4 + c5 + c6 + c7 + c8 + c9 + c10 + c11 + c12 + c13
            End If


            ' Display 9 x 1
            If lblNumTop.Text = "9" And lblNumBottom.Text = "0" Then
                ' Labels at 9 and 0 give 9 x 1. A click in table mode with the top at "9" passes
                ' the blocks for one to eight without a match.
                lblNumTop.Text = "9"
                lblNumBottom.Text = "1"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 9 x 2
            ElseIf lblNumTop.Text = "9" And lblNumBottom.Text = "1" Then
                lblNumTop.Text = "9"
                lblNumBottom.Text = "2"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 9 x 3
            ElseIf lblNumTop.Text = "9" And lblNumBottom.Text = "2" Then
                lblNumTop.Text = "9"
                lblNumBottom.Text = "3"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 9 x 4
            ElseIf lblNumTop.Text = "9" And lblNumBottom.Text = "3" Then
                lblNumTop.Text = "9"
                lblNumBottom.Text = "4"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 9 x 5
            ElseIf lblNumTop.Text = "9" And lblNumBottom.Text = "4" Then
                lblNumTop.Text = "9"
                lblNumBottom.Text = "5"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 9 x 6
            ElseIf lblNumTop.Text = "9" And lblNumBottom.Text = "5" Then
                lblNumTop.Text = "9"
                lblNumBottom.Text = "6"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 9 x 7
            ElseIf lblNumTop.Text = "9" And lblNumBottom.Text = "6" Then
                lblNumTop.Text = "9"
                lblNumBottom.Text = "7"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 9 x 8
            ElseIf lblNumTop.Text = "9" And lblNumBottom.Text = "7" Then
                lblNumTop.Text = "9"
                lblNumBottom.Text = "8"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 9 x 9
            ElseIf lblNumTop.Text = "9" And lblNumBottom.Text = "8" Then
                ' Labels at 9 and 8 give 9 x 9. As in every step, the bottom is written once, so
                ' the click ends on this problem.
                lblNumTop.Text = "9"
                lblNumBottom.Text = "9"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 9 x 10
            ElseIf lblNumTop.Text = "9" And lblNumBottom.Text = "9" Then
                ' Labels at 9 and 9 give 9 x 10. Because the new bottom text is "10", the test for
                ' bottom "1" earlier in this chain cannot match on the next click.
                lblNumTop.Text = "9"
                lblNumBottom.Text = "10"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 9 x 11
            ElseIf lblNumTop.Text = "9" And lblNumBottom.Text = "10" Then
                lblNumTop.Text = "9"
                lblNumBottom.Text = "11"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 9 x 12
            ElseIf lblNumTop.Text = "9" And lblNumBottom.Text = "11" Then
                ' 9 x 12 is the last problem for nine. After this answer, the next click shows the
                ' total.
                lblNumTop.Text = "9"
                lblNumBottom.Text = "12"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display the number of correct answers after all problems with nine
            ElseIf lblNumTop.Text = "9" And lblNumBottom.Text = "12" Then
                ' Nine's total is selected by the labels at 9 and 12 and uses the same display as
                ' every other table's final branch.
                lblAnswerCorrect.Visible = True
                picShow.Image = My.Resources.AnswerTotal
                lblAnswer.Visible = False
                lblAnswerCorrect.Text = c1 + c2 + c3 + c4 + c5 + c6 + c7 + c8 + c9 + c10 + c11 + c12 + c13
            End If


            ' Display 10 x 1
            If lblNumTop.Text = "10" And lblNumBottom.Text = "0" Then
                ' Top "10" is a different string from top "1", so the table for one never catches
                ' a click meant for ten, and the reverse also holds.
                lblNumTop.Text = "10"
                lblNumBottom.Text = "1"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 10 x 2
            ElseIf lblNumTop.Text = "10" And lblNumBottom.Text = "1" Then
                lblNumTop.Text = "10"
                lblNumBottom.Text = "2"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 10 x 3
            ElseIf lblNumTop.Text = "10" And lblNumBottom.Text = "2" Then
                lblNumTop.Text = "10"
                lblNumBottom.Text = "3"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 10 x 4
            ElseIf lblNumTop.Text = "10" And lblNumBottom.Text = "3" Then
                lblNumTop.Text = "10"
                lblNumBottom.Text = "4"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 10 x 5
            ElseIf lblNumTop.Text = "10" And lblNumBottom.Text = "4" Then
                lblNumTop.Text = "10"
                lblNumBottom.Text = "5"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 10 x 6
            ElseIf lblNumTop.Text = "10" And lblNumBottom.Text = "5" Then
                lblNumTop.Text = "10"
                lblNumBottom.Text = "6"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 10 x 7
            ElseIf lblNumTop.Text = "10" And lblNumBottom.Text = "6" Then
                ' Labels at 10 and 6 give 10 x 7. Both labels now hold text of different lengths,
                ' and each test compares its full string.
                lblNumTop.Text = "10"
                lblNumBottom.Text = "7"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 10 x 8
            ElseIf lblNumTop.Text = "10" And lblNumBottom.Text = "7" Then
                lblNumTop.Text = "10"
                lblNumBottom.Text = "8"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 10 x 9
            ElseIf lblNumTop.Text = "10" And lblNumBottom.Text = "8" Then
                lblNumTop.Text = "10"
                lblNumBottom.Text = "9"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 10 x 10
            ElseIf lblNumTop.Text = "10" And lblNumBottom.Text = "9" Then
                ' Labels at 10 and 9 give 10 x 10, where both labels read "10". The top assignment
                ' still repeats the same text.
                lblNumTop.Text = "10"
                lblNumBottom.Text = "10"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 10 x 11
            ElseIf lblNumTop.Text = "10" And lblNumBottom.Text = "10" Then
                lblNumTop.Text = "10"
                lblNumBottom.Text = "11"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 10 x 12
            ElseIf lblNumTop.Text = "10" And lblNumBottom.Text = "11" Then
                ' 10 x 12 is the last problem for ten. The bottom reaches "12", and the next click
                ' goes to the total.
                lblNumTop.Text = "10"
                lblNumBottom.Text = "12"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display the number of correct answers after all problems with ten
            ElseIf lblNumTop.Text = "10" And lblNumBottom.Text = "12" Then
                ' Ten's total is chosen by the labels at 10 and 12. The AnswerTotal image replaces
                ' the empty picture left by the last problem.
                lblAnswerCorrect.Visible = True
                picShow.Image = My.Resources.AnswerTotal
                lblAnswer.Visible = False
                lblAnswerCorrect.Text = c1 + c2 + c3 + c4 + c5 + c6 + c7 + c8 + c9 + c10 + c11 + c12 + c13
            End If


            ' Display 11 x 1
            If lblNumTop.Text = "11" And lblNumBottom.Text = "0" Then
                ' Top "11" is matched as a whole string, so neither the block for one nor the
                ' block for ten treats it as their own.
                lblNumTop.Text = "11"
                lblNumBottom.Text = "1"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 11 x 2
            ElseIf lblNumTop.Text = "11" And lblNumBottom.Text = "1" Then
                lblNumTop.Text = "11"
                lblNumBottom.Text = "2"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 11 x 3
            ElseIf lblNumTop.Text = "11" And lblNumBottom.Text = "2" Then
                lblNumTop.Text = "11"
                lblNumBottom.Text = "3"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 11 x 4
            ElseIf lblNumTop.Text = "11" And lblNumBottom.Text = "3" Then
                lblNumTop.Text = "11"
                lblNumBottom.Text = "4"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 11 x 5
            ElseIf lblNumTop.Text = "11" And lblNumBottom.Text = "4" Then
                lblNumTop.Text = "11"
                lblNumBottom.Text = "5"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 11 x 6
            ElseIf lblNumTop.Text = "11" And lblNumBottom.Text = "5" Then
                lblNumTop.Text = "11"
                lblNumBottom.Text = "6"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 11 x 7
            ElseIf lblNumTop.Text = "11" And lblNumBottom.Text = "6" Then
                lblNumTop.Text = "11"
                lblNumBottom.Text = "7"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 11 x 8
            ElseIf lblNumTop.Text = "11" And lblNumBottom.Text = "7" Then
                lblNumTop.Text = "11"
                lblNumBottom.Text = "8"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 11 x 9
            ElseIf lblNumTop.Text = "11" And lblNumBottom.Text = "8" Then
                lblNumTop.Text = "11"
                lblNumBottom.Text = "9"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 11 x 10
            ElseIf lblNumTop.Text = "11" And lblNumBottom.Text = "9" Then
                lblNumTop.Text = "11"
                lblNumBottom.Text = "10"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 11 x 11
            ElseIf lblNumTop.Text = "11" And lblNumBottom.Text = "10" Then
                ' Labels at 11 and 10 give 11 x 11. The branch writes "11" to both labels, with
                ' the top value unchanged.
                lblNumTop.Text = "11"
                lblNumBottom.Text = "11"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 11 x 12
            ElseIf lblNumTop.Text = "11" And lblNumBottom.Text = "11" Then
                ' 11 x 12 ends the problems for eleven. One more click shows the total.
                lblNumTop.Text = "11"
                lblNumBottom.Text = "12"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display the number of correct answers after all problems with eleven
            ElseIf lblNumTop.Text = "11" And lblNumBottom.Text = "12" Then
                ' The total for eleven is shown once the labels read 11 and 12, with lblAnswer
                ' hidden so only the total text is visible.
                lblAnswerCorrect.Visible = True
                picShow.Image = My.Resources.AnswerTotal
                lblAnswer.Visible = False
                lblAnswerCorrect.Text = c1 + c2 + c3 + c4 + c5 + c6 + c7 + c8 + c9 + c10 + c11 + c12 + c13
            End If


            ' Display 12 x 1
            If lblNumTop.Text = "12" And lblNumBottom.Text = "0" Then
                ' Twelve is the last block. A top value beyond "12" has no block, so such a click
                ' falls through every test and changes nothing but lblCount.
                lblNumTop.Text = "12"
                lblNumBottom.Text = "1"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 12 x 2
            ElseIf lblNumTop.Text = "12" And lblNumBottom.Text = "1" Then
                lblNumTop.Text = "12"
                lblNumBottom.Text = "2"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 12 x 3
            ElseIf lblNumTop.Text = "12" And lblNumBottom.Text = "2" Then
                lblNumTop.Text = "12"
                lblNumBottom.Text = "3"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 12 x 4
            ElseIf lblNumTop.Text = "12" And lblNumBottom.Text = "3" Then
                lblNumTop.Text = "12"
                lblNumBottom.Text = "4"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 12 x 5
            ElseIf lblNumTop.Text = "12" And lblNumBottom.Text = "4" Then
                lblNumTop.Text = "12"
                lblNumBottom.Text = "5"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 12 x 6
            ElseIf lblNumTop.Text = "12" And lblNumBottom.Text = "5" Then
                lblNumTop.Text = "12"
                lblNumBottom.Text = "6"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 12 x 7
            ElseIf lblNumTop.Text = "12" And lblNumBottom.Text = "6" Then
                lblNumTop.Text = "12"
                lblNumBottom.Text = "7"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 12 x 8
            ElseIf lblNumTop.Text = "12" And lblNumBottom.Text = "7" Then
                lblNumTop.Text = "12"
                lblNumBottom.Text = "8"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 12 x 9
            ElseIf lblNumTop.Text = "12" And lblNumBottom.Text = "8" Then
                lblNumTop.Text = "12"
                lblNumBottom.Text = "9"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 12 x 10
            ElseIf lblNumTop.Text = "12" And lblNumBottom.Text = "9" Then
                lblNumTop.Text = "12"
                lblNumBottom.Text = "10"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 12 x 11
            ElseIf lblNumTop.Text = "12" And lblNumBottom.Text = "10" Then
                lblNumTop.Text = "12"
                lblNumBottom.Text = "11"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display 12 x 12
            ElseIf lblNumTop.Text = "12" And lblNumBottom.Text = "11" Then
                ' Labels at 12 and 11 give 12 x 12, the largest problem the table sequence
                ' produces.
                lblNumTop.Text = "12"
                lblNumBottom.Text = "12"
                btnNext.Visible = False
                txtAnswer.Enabled = True
                picShow.Image = Nothing
                lblAnswer.Visible = False
                btnEnter.Enabled = True
                txtAnswer.Clear()
                txtAnswer.Focus()


                ' Display the number of correct answers after all problems with twelve
            ElseIf lblNumTop.Text = "12" And lblNumBottom.Text = "12" Then
                ' This is the last test in the method. When the labels read 12 and 12, the click
                ' shows the total, and every later click repeats it, because the labels never
                ' change here.
                lblAnswerCorrect.Visible = True
                picShow.Image = My.Resources.AnswerTotal
                lblAnswer.Visible = False
                ' The same thirteen-term expression ends this table too. All twelve final branches
                ' write an identical value for the same c1 through c13.
                lblAnswerCorrect.Text = c1 + c2 + c3 + c4 + c5 + c6 + c7 + c8 + c9 + c10 + c11 + c12 + c13
            End If

        End If

    End Sub
End Class
