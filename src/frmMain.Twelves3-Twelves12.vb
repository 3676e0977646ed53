' Grades typed answers for the twelves times table, from 12 × 3 through 12 × 12, with one method
' per question and all of them driving the same form controls. Each method reads txtAnswer, sets
' the feedback image in picShow, and counts wrong numeric attempts in the text of lblCount.
' Because that counter lives in a label rather than a local, it persists between calls and is
' shared by every question. On the third wrong attempt the method reveals the answer in lblAnswer
' and resets the counter, then, as with a correct answer, disables input and shows btnNext. Every
' call ends by overwriting its question's flag field with 1 or 0.
Partial Public Class frmMain
    'twelves
    ''' <summary>
    ''' Checks the typed answer to 12 × 3 = 36 and stores the result in c4. Each TwelvesN below
    ''' follows the same steps and writes c(N+1), so Twelves12 (144) writes c13.
    ''' </summary>
    Private Sub Twelves3()
        ' Text that is not numeric, such as an empty box or letters, skips grading completely and
        ' leaves the wrong-attempt counter unchanged, so a typo costs no attempt.
        If IsNumeric(txtAnswer.Text) Then
            ' This is an exact string comparison, not a numeric one. Input such as "036" or "36.0"
            ' passes IsNumeric above but fails here, so it counts as a wrong attempt.
            If txtAnswer.Text = "36" Then
                picShow.Image = My.Resources.correct
                btnNext.Visible = True
                ' Disabling the box and the Enter button stops further grading of this question,
                ' which leaves btnNext as the way forward.
                txtAnswer.Enabled = False
                btnEnter.Enabled = False
            Else
                ' The label text holds the number of wrong numeric attempts so far, and implicit
                ' conversion makes these comparisons with 0 and 1 numeric. On entry the count is 0
                ' to 2, because reaching 3 resets it below.
                If lblCount.Text = 0 Then
                    picShow.Image = My.Resources.incorrect
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                ElseIf lblCount.Text = 1 Then
                    picShow.Image = My.Resources.incorrect2
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                End If
                ' The += converts the label text to a number, adds 1 and stores the result back as
                ' text, so "1" becomes "2". It has to run before the check below so that the third
                ' miss is revealed in the same call.
                lblCount.Text += 1
            End If
        Else
            ' Because the box is cleared, the flag check at the end sees empty text and records 0
            ' for this call.
            txtAnswer.Clear()
            txtAnswer.Focus()
        End If
        ' This check runs on every path, correct answers included. Trace: "35" at count 0 shows
        ' incorrect and sets the count to 1. "30" shows incorrect2 and sets it to 2. "33" sets it
        ' to 3, which lands here, reveals 36 and resets the count to 0.
        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer
            lblAnswer.Visible = True
            lblAnswer.Text = "36"
            ' Resetting here keeps the shared counter in the 0 to 2 range that the branches above
            ' expect for whichever question is graded next.
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            ' This hides an answer left visible by an earlier reveal on any call that does not
            ' reach three misses.
            lblAnswer.Visible = False
        End If
        ' The flag is recomputed from the box on every call, so it reflects only the latest
        ' attempt. It is 1 only while the exact text "36" is in the box, and 0 after a wrong,
        ' revealed or cleared entry.
        If txtAnswer.Text = "36" Then
            c4 = 1
        Else
            c4 = 0
        End If
    End Sub
    ''' <summary>
    ''' This method repeats Twelves3 with 48 and c5. The methods share no helper, so a change to the
    ''' grading flow must be copied into every TwelvesN.
    ''' </summary>
    Private Sub Twelves4()
        If IsNumeric(txtAnswer.Text) Then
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
            ' The revealed text is a separate literal. It must match the literals at 50 and 82, or
            ' the shown answer will disagree with the grading.
            lblAnswer.Text = "48"
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If
        If txtAnswer.Text = "48" Then
            c5 = 1
        Else
            c5 = 0
        End If
    End Sub
    Private Sub Twelves5()
        If IsNumeric(txtAnswer.Text) Then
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
                ' A call with non-numeric text skips this line, so the count stays where it was,
                ' for example still 2 after two misses.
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
        If txtAnswer.Text = "60" Then
            c6 = 1
        Else
            c6 = 0
        End If
    End Sub
    Private Sub Twelves6()
        If IsNumeric(txtAnswer.Text) Then
            If txtAnswer.Text = "72" Then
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
            ' The answer image replaces whichever incorrect image an earlier miss left in picShow.
            picShow.Image = My.Resources.answer
            lblAnswer.Visible = True
            lblAnswer.Text = "72"
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If
        ' A revealed question always scores 0 here, since reaching the reveal requires the box to
        ' hold a numeric value other than "72".
        If txtAnswer.Text = "72" Then
            c7 = 1
        Else
            c7 = 0
        End If
    End Sub
    Private Sub Twelves7()
        If IsNumeric(txtAnswer.Text) Then
            If txtAnswer.Text = "84" Then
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
            lblAnswer.Text = "84"
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If
        If txtAnswer.Text = "84" Then
            c8 = 1
        Else
            c8 = 0
        End If
    End Sub
    Private Sub Twelves8()
        If IsNumeric(txtAnswer.Text) Then
            If txtAnswer.Text = "96" Then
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
            lblAnswer.Text = "96"
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If
        If txtAnswer.Text = "96" Then
            c9 = 1
        Else
            c9 = 0
        End If
    End Sub
    Private Sub Twelves9()
        If IsNumeric(txtAnswer.Text) Then
            ' From this question on, the expected text has three digits. Input such as "0108" is
            ' numeric but fails this exact match and uses up an attempt.
            If txtAnswer.Text = "108" Then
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
            lblAnswer.Text = "108"
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If
        ' Because the flag is written last, a correct "108" after two misses still records 1. The
        ' earlier misses affect only the counter, not the flag.
        If txtAnswer.Text = "108" Then
            c10 = 1
        Else
            c10 = 0
        End If
    End Sub
    Private Sub Twelves10()
        If IsNumeric(txtAnswer.Text) Then
            If txtAnswer.Text = "120" Then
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
            lblAnswer.Text = "120"
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If
        If txtAnswer.Text = "120" Then
            c11 = 1
        Else
            c11 = 0
        End If
    End Sub
    Private Sub Twelves11()
        If IsNumeric(txtAnswer.Text) Then
            ' As in every method, a correct answer leaves lblCount unchanged, so the counter value
            ' carries into the next call of any TwelvesN.
            If txtAnswer.Text = "132" Then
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
            lblAnswer.Text = "132"
            ' The count returns to 0 only here, on a reveal, and not on the correct-answer path
            ' above.
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If
        If txtAnswer.Text = "132" Then
            c12 = 1
        Else
            c12 = 0
        End If
    End Sub
    Private Sub Twelves12()
        If IsNumeric(txtAnswer.Text) Then
            If txtAnswer.Text = "144" Then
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
            ' The literal "144" appears three times in this method: in the match, in the reveal
            ' and in the flag check.
            lblAnswer.Text = "144"
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If
        If txtAnswer.Text = "144" Then
            ' c13 is the last flag. Fields c4 through c13 hold the results for 12 × 3 through 12 ×
            ' 12, so each multiplier n maps to c(n+1).
            c13 = 1
        Else
            c13 = 0
        End If
    End Sub
End Class
