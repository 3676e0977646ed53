' Grades a typed answer against one fixed expected value per method, and every method follows the
' same three-try flow over shared form controls. Each method reads txtAnswer and shows feedback in
' picShow. It keeps the count of wrong numeric tries as text in lblCount, and after the third miss
' it reveals the expected value in lblAnswer. A correct answer and a reveal both end the question
' the same way: btnNext is shown and txtAnswer and btnEnter are disabled, and no method here turns
' them back on. The expected values step by 2 in the first region (14 to 24) and by 3 in the
' second (0 to 21), and each method ends by writing 1 or 0 into one of the fields c1 to c13.
Partial Public Class frmMain
#Region "Twos"

    ''' <summary>
    ''' Expects exactly "14" and records into c8. The check is a string comparison, so input such as
    ''' "14.0" or " 14" passes IsNumeric but is still graded as a wrong try.
    ''' </summary>
    Private Sub Twos7()
        ' Non-numeric input skips grading entirely, so it neither costs a try nor changes the
        ' picture.
        If IsNumeric(txtAnswer.Text) = True Then
            If txtAnswer.Text = "14" Then
                picShow.Image = My.Resources.correct
                btnNext.Visible = True
                ' Disabling the box and the Enter button stops a second submission from grading an
                ' already solved question again.
                txtAnswer.Enabled = False
                btnEnter.Enabled = False
            Else
                ' lblCount stores the miss count as text, so comparing it with 0 and 1 relies on
                ' late-bound conversion of the string to a number.
                If lblCount.Text = 0 Then
                    picShow.Image = My.Resources.incorrect
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()

                ElseIf lblCount.Text = 1 Then
                    picShow.Image = My.Resources.incorrect2
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                End If

                ' Adding 1 turns the text into a number and back, so "2" becomes "3". This has to
                ' happen before the check below so that the third miss triggers the reveal in the
                ' same call.
                lblCount.Text += 1
            End If
        Else
            ' Clearing the box here also means the closing comparison finds an empty box and
            ' records 0.
            txtAnswer.Clear()
            txtAnswer.Focus()
        End If
        ' Only the wrong-answer path can raise the count, and the reveal sets it back to 0, so
        ' this fires at most once per question. For example, misses of 5, 7 and 9 take the count
        ' 0, 1, 2, 3 and then reveal 14.
        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer

            lblAnswer.Visible = True
            lblAnswer.Text = "14"
            ' Resetting here starts the next question at 0. A correct answer leaves the count at
            ' whatever it had reached.
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            ' Hides an answer label left visible by an earlier reveal whenever this call did not
            ' reveal.
            lblAnswer.Visible = False
        End If

        ' This runs after the reveal, when the box still holds the wrong entry, so a revealed
        ' question records 0 and only a correct entry records 1.
        If txtAnswer.Text = "14" Then
            c8 = 1
        Else
            c8 = 0
        End If
    End Sub

    ''' <summary>
    ''' Expects "16" and records into c9.
    ''' </summary>
    Private Sub Twos8()
        If IsNumeric(txtAnswer.Text) = True Then
            If txtAnswer.Text = "16" Then
                picShow.Image = My.Resources.correct
                btnNext.Visible = True
                txtAnswer.Enabled = False
                btnEnter.Enabled = False
            Else
                ' A count other than 0 or 1, such as 2 on the third miss, leaves the picture
                ' unchanged at this point.
                If lblCount.Text = 0 Then
                    picShow.Image = My.Resources.incorrect
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()

                ElseIf lblCount.Text = 1 Then
                    picShow.Image = My.Resources.incorrect2
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                End If

                ' The counter only advances on numeric wrong entries. A correct entry on the
                ' second or third try leaves it at 1 or 2.
                lblCount.Text += 1
            End If
        Else
            txtAnswer.Clear()
            txtAnswer.Focus()
        End If
        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer

            lblAnswer.Visible = True
            lblAnswer.Text = "16"
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If

        If txtAnswer.Text = "16" Then
            c9 = 1
        Else
            c9 = 0
        End If
    End Sub

    ''' <summary>
    ''' Expects "18" and records into c10.
    ''' </summary>
    Private Sub Twos9()
        If IsNumeric(txtAnswer.Text) = True Then
            If txtAnswer.Text = "18" Then
                picShow.Image = My.Resources.correct
                btnNext.Visible = True
                txtAnswer.Enabled = False
                btnEnter.Enabled = False
            Else
                ' lblCount.Text must hold a whole-number string for these comparisons and the
                ' increment to work.
                If lblCount.Text = 0 Then
                    picShow.Image = My.Resources.incorrect
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()

                ElseIf lblCount.Text = 1 Then
                    picShow.Image = My.Resources.incorrect2
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                End If

                lblCount.Text += 1
            End If
        Else
            ' Input such as "abc" or an empty box fails IsNumeric, so the entry is cleared and
            ' focus returns without counting a try.
            txtAnswer.Clear()
            txtAnswer.Focus()
        End If
        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer

            lblAnswer.Visible = True
            lblAnswer.Text = "18"
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If

        ' c10 is overwritten on every call, so each grading pass replaces the previous value.
        If txtAnswer.Text = "18" Then
            c10 = 1
        Else
            c10 = 0
        End If
    End Sub

    ''' <summary>
    ''' Expects "20" and records into c11.
    ''' </summary>
    Private Sub Twos10()
        If IsNumeric(txtAnswer.Text) = True Then
            If txtAnswer.Text = "20" Then
                picShow.Image = My.Resources.correct
                btnNext.Visible = True
                txtAnswer.Enabled = False
                btnEnter.Enabled = False
            Else
                If lblCount.Text = 0 Then
                    picShow.Image = My.Resources.incorrect
                    ' Focus plus SelectAll leaves the wrong entry highlighted, so the next
                    ' keystroke replaces it.
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()

                ElseIf lblCount.Text = 1 Then
                    picShow.Image = My.Resources.incorrect2
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                End If

                lblCount.Text += 1
            End If
        Else
            txtAnswer.Clear()
            txtAnswer.Focus()
        End If
        ' When a wrong try moves the count from 2 to 3, this block shows the answer picture, puts
        ' "20" in lblAnswer and returns the count to 0, all in the same call.
        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer

            lblAnswer.Visible = True
            lblAnswer.Text = "20"
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If

        If txtAnswer.Text = "20" Then
            c11 = 1
        Else
            c11 = 0
        End If
    End Sub

    ''' <summary>
    ''' Expects "22" and records into c12.
    ''' </summary>
    Private Sub Twos11()
        If IsNumeric(txtAnswer.Text) = True Then
            If txtAnswer.Text = "22" Then
                picShow.Image = My.Resources.correct
                btnNext.Visible = True
                txtAnswer.Enabled = False
                btnEnter.Enabled = False
            Else
                If lblCount.Text = 0 Then
                    picShow.Image = My.Resources.incorrect
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()

                ElseIf lblCount.Text = 1 Then
                    picShow.Image = My.Resources.incorrect2
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                End If

                ' Counts as a try only after the numeric check has passed and the comparison with
                ' "22" has failed.
                lblCount.Text += 1
            End If
        Else
            txtAnswer.Clear()
            txtAnswer.Focus()
        End If
        ' The reveal locks the input just as a correct answer does, so the only difference between
        ' the two outcomes is the picture, the visible label and the value written to c12.
        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer

            lblAnswer.Visible = True
            lblAnswer.Text = "22"
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If

        If txtAnswer.Text = "22" Then
            c12 = 1
        Else
            c12 = 0
        End If
    End Sub

    ''' <summary>
    ''' Expects "24" and records into c13, the highest of the fields written in this group.
    ''' </summary>
    Private Sub Twos12()
        If IsNumeric(txtAnswer.Text) = True Then
            If txtAnswer.Text = "24" Then
                picShow.Image = My.Resources.correct
                btnNext.Visible = True
                txtAnswer.Enabled = False
                btnEnter.Enabled = False
            Else
                If lblCount.Text = 0 Then
                    picShow.Image = My.Resources.incorrect
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()

                ElseIf lblCount.Text = 1 Then
                    picShow.Image = My.Resources.incorrect2
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                End If

                lblCount.Text += 1
            End If
        Else
            txtAnswer.Clear()
            txtAnswer.Focus()
        End If
        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer

            lblAnswer.Visible = True
            lblAnswer.Text = "24"
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If

        ' Because the comparison is exact, a numeric variant such as "24.0" records 0 even though
        ' it was numerically equal.
        If txtAnswer.Text = "24" Then
            c13 = 1
        Else
            c13 = 0
        End If
    End Sub

#End Region

#Region "Threes"

    ''' <summary>
    ''' Expects "0" and records into c1. Only the exact text "0" passes, so numeric entries such as
    ''' "00" or "-0" are graded as wrong tries.
    ''' </summary>
    Private Sub Threes0()
        If IsNumeric(txtAnswer.Text) = True Then
            If txtAnswer.Text = "0" Then
                picShow.Image = My.Resources.correct
                btnNext.Visible = True
                txtAnswer.Enabled = False
                btnEnter.Enabled = False
            Else
                If lblCount.Text = 0 Then
                    picShow.Image = My.Resources.incorrect
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()

                ElseIf lblCount.Text = 1 Then
                    picShow.Image = My.Resources.incorrect2
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                End If

                lblCount.Text += 1
            End If
        Else
            txtAnswer.Clear()
            txtAnswer.Focus()
        End If
        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer

            lblAnswer.Visible = True
            lblAnswer.Text = "0"
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If

        ' An empty box left by a non-numeric entry is not "0", so c1 is set to 0 in that case too.
        If txtAnswer.Text = "0" Then
            c1 = 1
        Else
            c1 = 0
        End If
    End Sub

    ''' <summary>
    ''' Expects "3" and records into c2.
    ''' </summary>
    Private Sub Threes1()
        If IsNumeric(txtAnswer.Text) = True Then
            If txtAnswer.Text = "3" Then
                picShow.Image = My.Resources.correct
                btnNext.Visible = True
                txtAnswer.Enabled = False
                btnEnter.Enabled = False
            Else
                If lblCount.Text = 0 Then
                    picShow.Image = My.Resources.incorrect
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()

                ElseIf lblCount.Text = 1 Then
                    picShow.Image = My.Resources.incorrect2
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                End If

                ' After this increment a second wrong try leaves the count at 2, one short of the
                ' reveal.
                lblCount.Text += 1
            End If
        Else
            txtAnswer.Clear()
            txtAnswer.Focus()
        End If
        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer

            lblAnswer.Visible = True
            lblAnswer.Text = "3"
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If

        If txtAnswer.Text = "3" Then
            c2 = 1
        Else
            c2 = 0
        End If
    End Sub

    ''' <summary>
    ''' Expects "6" and records into c3.
    ''' </summary>
    Private Sub Threes2()
        If IsNumeric(txtAnswer.Text) = True Then
            If txtAnswer.Text = "6" Then
                picShow.Image = My.Resources.correct
                btnNext.Visible = True
                txtAnswer.Enabled = False
                btnEnter.Enabled = False
            Else
                If lblCount.Text = 0 Then
                    picShow.Image = My.Resources.incorrect
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()

                ElseIf lblCount.Text = 1 Then
                    picShow.Image = My.Resources.incorrect2
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                End If

                lblCount.Text += 1
            End If
        Else
            txtAnswer.Clear()
            txtAnswer.Focus()
        End If
        ' Example: wrong tries of 4, 5 and 7 reach a count of 3 here, so "6" is shown and the
        ' counter is cleared.
        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer

            lblAnswer.Visible = True
            lblAnswer.Text = "6"
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If

        If txtAnswer.Text = "6" Then
            c3 = 1
        Else
            c3 = 0
        End If
    End Sub

    ''' <summary>
    ''' Expects "9" and records into c4.
    ''' </summary>
    Private Sub Threes3()
        If IsNumeric(txtAnswer.Text) = True Then
            If txtAnswer.Text = "9" Then
                picShow.Image = My.Resources.correct
                btnNext.Visible = True
                txtAnswer.Enabled = False
                btnEnter.Enabled = False
            Else
                If lblCount.Text = 0 Then
                    picShow.Image = My.Resources.incorrect
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()

                ElseIf lblCount.Text = 1 Then
                    picShow.Image = My.Resources.incorrect2
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                End If

                lblCount.Text += 1
            End If
        Else
            ' Clearing rather than selecting the text means a non-numeric entry is discarded
            ' instead of left for editing.
            txtAnswer.Clear()
            txtAnswer.Focus()
        End If
        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer

            lblAnswer.Visible = True
            lblAnswer.Text = "9"
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If

        If txtAnswer.Text = "9" Then
            c4 = 1
        Else
            c4 = 0
        End If
    End Sub

    ''' <summary>
    ''' Expects "12" and records into c5.
    ''' </summary>
    Private Sub Threes4()
        If IsNumeric(txtAnswer.Text) = True Then
            If txtAnswer.Text = "12" Then
                picShow.Image = My.Resources.correct
                btnNext.Visible = True
                txtAnswer.Enabled = False
                btnEnter.Enabled = False
            Else
                If lblCount.Text = 0 Then
                    picShow.Image = My.Resources.incorrect
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()

                ElseIf lblCount.Text = 1 Then
                    picShow.Image = My.Resources.incorrect2
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                End If

                lblCount.Text += 1
            End If
        Else
            txtAnswer.Clear()
            txtAnswer.Focus()
        End If
        ' The reveal has to follow the increment above; otherwise the third miss would only be
        ' caught on a fourth submission.
        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer

            lblAnswer.Visible = True
            lblAnswer.Text = "12"
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If

        If txtAnswer.Text = "12" Then
            c5 = 1
        Else
            c5 = 0
        End If
    End Sub

    ''' <summary>
    ''' Expects "15" and records into c6.
    ''' </summary>
    Private Sub Threes5()
        If IsNumeric(txtAnswer.Text) = True Then
            If txtAnswer.Text = "15" Then
                picShow.Image = My.Resources.correct
                btnNext.Visible = True
                txtAnswer.Enabled = False
                btnEnter.Enabled = False
            Else
                If lblCount.Text = 0 Then
                    picShow.Image = My.Resources.incorrect
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()

                ElseIf lblCount.Text = 1 Then
                    picShow.Image = My.Resources.incorrect2
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                End If

                lblCount.Text += 1
            End If
        Else
            txtAnswer.Clear()
            txtAnswer.Focus()
        End If
        ' lblAnswer gets the expected text only here, so it can show a stale value from another
        ' question until a reveal overwrites it.
        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer

            lblAnswer.Visible = True
            lblAnswer.Text = "15"
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If

        If txtAnswer.Text = "15" Then
            c6 = 1
        Else
            c6 = 0
        End If
    End Sub

    ''' <summary>
    ''' Expects "18", the same text as the Twos method writing c10, but records its own result into
    ''' c7.
    ''' </summary>
    Private Sub Threes6()
        If IsNumeric(txtAnswer.Text) = True Then
            If txtAnswer.Text = "18" Then
                picShow.Image = My.Resources.correct
                btnNext.Visible = True
                txtAnswer.Enabled = False
                btnEnter.Enabled = False
            Else
                If lblCount.Text = 0 Then
                    picShow.Image = My.Resources.incorrect
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()

                ElseIf lblCount.Text = 1 Then
                    picShow.Image = My.Resources.incorrect2
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                End If

                lblCount.Text += 1
            End If
        Else
            txtAnswer.Clear()
            txtAnswer.Focus()
        End If
        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer

            lblAnswer.Visible = True
            lblAnswer.Text = "18"
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If

        If txtAnswer.Text = "18" Then
            c7 = 1
        Else
            c7 = 0
        End If
    End Sub

    ''' <summary>
    ''' Expects "21" and records into c8, the same field the Twos method expecting "14" writes, so
    ''' whichever of the two runs later decides the value.
    ''' </summary>
    Private Sub Threes7()
        If IsNumeric(txtAnswer.Text) = True Then
            If txtAnswer.Text = "21" Then
                picShow.Image = My.Resources.correct
                btnNext.Visible = True
                txtAnswer.Enabled = False
                btnEnter.Enabled = False
            Else
                If lblCount.Text = 0 Then
                    picShow.Image = My.Resources.incorrect
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()

                ElseIf lblCount.Text = 1 Then
                    picShow.Image = My.Resources.incorrect2
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                End If

                lblCount.Text += 1
            End If
        Else
            txtAnswer.Clear()
            txtAnswer.Focus()
        End If
        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer

            lblAnswer.Visible = True
            lblAnswer.Text = "21"
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If

        ' As in the other graders, the value depends only on the box text at the end of the call,
        ' not on how many tries were used.
        If txtAnswer.Text = "21" Then
            c8 = 1
        Else
            c8 = 0
        End If
    End Sub

#End Region

End Class
