' Each method grades one answer typed into txtAnswer against a fixed expected string and uses the
' result to update the form's feedback controls. A numeric entry that matches shows the correct
' image and locks input. A numeric miss adds one to the try counter kept as text in lblCount and
' shows a first or second wrong image. A non-numeric entry is cleared without using a try. When
' lblCount reaches 3, the expected value is revealed in lblAnswer, the counter returns to 0 and
' input stays locked until btnNext is used. Every method ends by writing 1 or 0 into one of the c
' fields, depending on whether the box still holds the expected text.
Partial Public Class frmMain

    Private Sub Fives10()
        ' IsNumeric gates the grading, so letters or an empty box never count as a try. The match
        ' below is an exact string test, so an entry like 050 or 50.0 passes this gate but is
        ' graded as wrong.
        If IsNumeric(txtAnswer.Text) = True Then
            If txtAnswer.Text = "50" Then
                ' A match disables txtAnswer and btnEnter so the question cannot be answered
                ' again, and shows btnNext as the way on.
                picShow.Image = My.Resources.correct
                btnNext.Visible = True
                txtAnswer.Enabled = False
                btnEnter.Enabled = False
            Else
                ' lblCount.Text is compared with numbers through VB's string-to-number conversion,
                ' so it must always hold digits. At 0 the first wrong image is shown and at 1 the
                ' second; at 2 no image is set here, because the reveal block further down
                ' replaces it on the same call.
                If lblCount.Text = 0 Then
                    picShow.Image = My.Resources.incorrect
                    txtAnswer.Focus()
                    ' Focus plus SelectAll leaves the wrong entry highlighted, so typing the next
                    ' guess overwrites it.
                    txtAnswer.SelectAll()
                ElseIf lblCount.Text = 1 Then
                    picShow.Image = My.Resources.incorrect2
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                End If
                ' Adding 1 to the label text converts it to a number and back, for example "2"
                ' becomes "3", which triggers the reveal below during this same call.
                lblCount.Text += 1
            End If
        Else
            ' A non-numeric entry is wiped and lblCount is left alone, so it costs no try and
            ' cannot make the reveal check below fire.
            txtAnswer.Clear()
            txtAnswer.Focus()
        End If

        ' Trace: wrong answers 40, 45 and 49 move lblCount from 0 to 1, 1 to 2 and 2 to 3. The
        ' third call lands here, shows 50 and sets the counter back to 0.
        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer
            lblAnswer.Visible = True
            lblAnswer.Text = "50"
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            ' Any call that does not reveal hides lblAnswer, which clears a value left visible by
            ' an earlier reveal.
            lblAnswer.Visible = False
        End If
        ' This runs after the branches above. A correct entry keeps its text, so c11 becomes 1. A
        ' revealed question still holds the last wrong entry, and a non-numeric entry was cleared,
        ' so both give 0.
        If txtAnswer.Text = "50" Then
            c11 = 1
        Else
            c11 = 0
        End If
    End Sub

    Private Sub Fives11()
        If IsNumeric(txtAnswer.Text) = True Then
            ' Same grading as Fives10, with 55 as the only accepted text.
            If txtAnswer.Text = "55" Then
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
                ' A second wrong answer such as 56 moves lblCount from 1 to 2 and leaves the
                ' incorrect2 image showing until the next try.
                lblCount.Text += 1
            End If
        Else
            txtAnswer.Clear()
            txtAnswer.Focus()
        End If

        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer
            lblAnswer.Visible = True
            lblAnswer.Text = "55"
            ' Resetting to 0 matters because every grading method tests lblCount against 0, 1 and
            ' 3. A leftover 3 would skip both wrong images, and the next miss would push it to 4,
            ' so the reveal would never fire.
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If
        ' c12 holds this question's result.
        If txtAnswer.Text = "55" Then
            c12 = 1
        Else
            c12 = 0
        End If
    End Sub

    Private Sub Fives12()
        If IsNumeric(txtAnswer.Text) = True Then
            ' The accepted text is 60. A correct entry leaves lblCount unchanged, since only the
            ' reveal branch resets it.
            If txtAnswer.Text = "60" Then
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
                ' From 0 or 1 this adds one try; from 2 it reaches 3 and the reveal follows.
                lblCount.Text += 1
            End If
        Else
            txtAnswer.Clear()
            txtAnswer.Focus()
        End If

        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer
            lblAnswer.Visible = True
            lblAnswer.Text = "60"
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If
        ' c13 is 1 only when the box holds exactly 60 at this point.
        If txtAnswer.Text = "60" Then
            c13 = 1
        Else
            c13 = 0
        End If
    End Sub

    Private Sub Sixes0()
        If IsNumeric(txtAnswer.Text) = True Then
            ' The expected text is 0, so 00 or 0.0 passes IsNumeric but still counts as a wrong
            ' try.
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
            ' Clearing a blank or non-numeric entry leaves txtAnswer empty, which later makes c1
            ' equal 0.
            txtAnswer.Clear()
            txtAnswer.Focus()
        End If

        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer
            lblAnswer.Visible = True
            ' The revealed text is 0, the same string the match test uses.
            lblAnswer.Text = "0"
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If
        If txtAnswer.Text = "0" Then
            ' c1 is set to 1 only for an exact "0".
            c1 = 1
        Else
            c1 = 0
        End If
    End Sub

    Private Sub Sixes1()
        If IsNumeric(txtAnswer.Text) = True Then
            ' Only the text 6 is accepted; for example, 6.0 is treated as a miss.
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
                ' Example: a first miss of 7 shows the incorrect image and moves lblCount to 1.
                lblCount.Text += 1
            End If
        Else
            txtAnswer.Clear()
            txtAnswer.Focus()
        End If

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
        ' c2 records whether this question ended with 6 in the box.
        If txtAnswer.Text = "6" Then
            c2 = 1
        Else
            c2 = 0
        End If
    End Sub

    Private Sub Sixes2()
        If IsNumeric(txtAnswer.Text) = True Then
            ' Accepted text is 12. A miss such as 13 follows the same 0, 1, 2 path through
            ' lblCount.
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

        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer
            lblAnswer.Visible = True
            ' After three misses, 12 is shown here while the box keeps the third wrong entry.
            lblAnswer.Text = "12"
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If
        If txtAnswer.Text = "12" Then
            ' c3 is 1 only for an exact "12".
            c3 = 1
        Else
            c3 = 0
        End If
    End Sub

    Private Sub Sixes3()
        If IsNumeric(txtAnswer.Text) = True Then
            ' Accepted text is 18.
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

        ' Three numeric misses in a row, with non-numeric entries between them ignored, lead here.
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
            ' c4 records the result for 18.
            c4 = 1
        Else
            c4 = 0
        End If
    End Sub

    Private Sub Sixes4()
        If IsNumeric(txtAnswer.Text) = True Then
            ' Accepted text is 24.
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
                ' The counter goes up only on numeric misses, never on a match.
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
        If txtAnswer.Text = "24" Then
            ' c5 records the result for 24.
            c5 = 1
        Else
            c5 = 0
        End If
    End Sub
    Private Sub Sixes5()
        If IsNumeric(txtAnswer.Text) = True Then
            ' Accepted text is 30.
            If txtAnswer.Text = "30" Then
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
            lblAnswer.Text = "30"
            ' The counter is reset only here, so the next question starts from 0 after a reveal.
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If
        If txtAnswer.Text = "30" Then
            ' c6 records the result for 30.
            c6 = 1
        Else
            c6 = 0
        End If
    End Sub

    Private Sub Sixes6()
        If IsNumeric(txtAnswer.Text) = True Then
            ' Accepted text is 36.
            If txtAnswer.Text = "36" Then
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

        ' Equality against 3 is numeric, so a label holding "3" matches.
        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer
            lblAnswer.Visible = True
            lblAnswer.Text = "36"
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If
        If txtAnswer.Text = "36" Then
            ' c7 records the result for 36.
            c7 = 1
        Else
            c7 = 0
        End If
    End Sub

    Private Sub Sixes7()
        If IsNumeric(txtAnswer.Text) = True Then
            ' Accepted text is 42.
            If txtAnswer.Text = "42" Then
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
                ' Example: a third miss, such as 41 after two earlier misses, moves lblCount from
                ' 2 to 3.
                lblCount.Text += 1
            End If
        Else
            txtAnswer.Clear()
            txtAnswer.Focus()
        End If

        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer
            lblAnswer.Visible = True
            lblAnswer.Text = "42"
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If
        If txtAnswer.Text = "42" Then
            ' c8 records the result for 42.
            c8 = 1
        Else
            c8 = 0
        End If
    End Sub

    Private Sub Sixes8()
        If IsNumeric(txtAnswer.Text) = True Then
            ' Accepted text is 48.
            If txtAnswer.Text = "48" Then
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
            ' 48 is displayed as the answer in the same form the match test expects.
            lblAnswer.Text = "48"
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If
        If txtAnswer.Text = "48" Then
            ' c9 records the result for 48.
            c9 = 1
        Else
            c9 = 0
        End If
    End Sub

    Private Sub Sixes9()
        If IsNumeric(txtAnswer.Text) = True Then
            ' Accepted text is 54.
            If txtAnswer.Text = "54" Then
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

        ' At 3 the image switches to the answer picture, replacing whichever wrong image was
        ' shown.
        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer
            lblAnswer.Visible = True
            lblAnswer.Text = "54"
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If
        If txtAnswer.Text = "54" Then
            ' c10 records the result for 54.
            c10 = 1
        Else
            c10 = 0
        End If
    End Sub

    Private Sub Sixes10()
        If IsNumeric(txtAnswer.Text) = True Then
            ' Accepted text is 60, the same as Fives12.
            If txtAnswer.Text = "60" Then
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
            ' 60 is revealed after the third numeric miss.
            lblAnswer.Text = "60"
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If
        If txtAnswer.Text = "60" Then
            ' This writes c11, the same field Fives10 writes, so whichever of the two runs last
            ' decides its value.
            c11 = 1
        Else
            c11 = 0
        End If
    End Sub

End Class
