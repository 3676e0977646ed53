' Checks a typed answer against a fixed expected string, with one routine per question, and sets
' the form's feedback controls from the result. Every routine here follows the same steps and
' differs only in the string it accepts and the flag it writes. The attempt counter is kept as
' text in lblCount.Text and is read and incremented through Visual Basic's implicit
' string-to-number conversion, so the label must always hold a number. A wrong numeric entry
' advances the counter, and when it reaches 3 the expected value is revealed, the counter goes
' back to 0, and entry is locked so that only btnNext is offered. Non-numeric input is cleared
' without using up an attempt.
Partial Public Class frmMain
    ''' <summary>
    ''' Each call handles one submission. Starting from lblCount 0, wrong answers move it 0 to 1, 1
    ''' to 2 and 2 to 3, and the third miss triggers the reveal block below.
    ''' </summary>
    Private Sub Threes8()
        ' IsNumeric decides whether the entry counts as an attempt at all. Text such as "abc", or
        ' an empty box, falls to the Else branch and is not counted.
        If IsNumeric(txtAnswer.Text) Then
            ' This is a plain string comparison, not a numeric one. "24" passes, but " 24" or
            ' "024" passes IsNumeric and is still counted as a miss.
            If txtAnswer.Text = "24" Then
                picShow.Image = My.Resources.correct
                ' A correct answer locks the textbox and the Enter button and shows btnNext. The
                ' counter is left as it was.
                btnNext.Visible = True : txtAnswer.Enabled = False
                btnEnter.Enabled = False
            Else
                ' lblCount.Text is compared with an Integer, so Visual Basic converts the label
                ' text to a number before testing it.
                If lblCount.Text = 0 Then
                    picShow.Image = My.Resources.incorrect
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                ElseIf lblCount.Text = 1 Then
                    picShow.Image = My.Resources.incorrect2
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                End If
                ' In Visual Basic, String plus Integer is numeric addition. "1" becomes 2, which
                ' is stored back as the text "2".
                lblCount.Text += 1
            End If
        Else
            ' The box is cleared instead of counted, so non-numeric input never moves the counter
            ' toward the reveal.
            txtAnswer.Clear()
            txtAnswer.Focus()
        End If
        ' Example: misses entered with lblCount at 0, 1 and 2 raise it to 3, so this block runs
        ' straight after the third wrong numeric answer and replaces any incorrect image.
        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer
            lblAnswer.Visible = True
            lblAnswer.Text = "24"
            ' The counter goes back to 0 so that the next question starts with its own three
            ' attempts.
            lblCount.Text = 0
            ' This locks entry the same way a correct answer does, so the user can only move on.
            btnNext.Visible = True : txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            ' Any call that does not reveal hides the answer label, so a value revealed for an
            ' earlier question does not stay on screen.
            lblAnswer.Visible = False
        End If

        ' This re-reads the box after the branches above. An accepted answer gives 1. A reveal
        ' leaves the wrong entry in the box and gives 0, and a cleared non-numeric entry also
        ' gives 0.
        If txtAnswer.Text = "24" Then
            c9 = 1
        Else
            c9 = 0
        End If
    End Sub
    ''' <summary>
    ''' Same steps as Threes8, with "27" as the only accepted text. The third wrong numeric entry
    ''' reveals 27.
    ''' </summary>
    Private Sub Threes9()
        If IsNumeric(txtAnswer.Text) Then
            If txtAnswer.Text = "27" Then
                picShow.Image = My.Resources.correct
                btnNext.Visible = True : txtAnswer.Enabled = False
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
                ' Only numeric misses are counted. For example, entering 26 three times reaches 3
                ' and triggers the reveal, while an "x" typed in between costs nothing.
                lblCount.Text += 1
            End If
        Else
            txtAnswer.Clear()
            txtAnswer.Focus()
        End If
        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer
            lblAnswer.Visible = True
            lblAnswer.Text = "27"
            lblCount.Text = 0
            btnNext.Visible = True : txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If

        ' The flag comes from the final box text, so it is 1 only when "27" was accepted on this
        ' call.
        If txtAnswer.Text = "27" Then
            c10 = 1
        Else
            c10 = 0
        End If
    End Sub
    ''' <summary>
    ''' Accepts only the exact text "30". The counting and reveal logic repeats Threes8 step for
    ''' step.
    ''' </summary>
    Private Sub Threes10()
        If IsNumeric(txtAnswer.Text) Then
            If txtAnswer.Text = "30" Then
                picShow.Image = My.Resources.correct
                btnNext.Visible = True : txtAnswer.Enabled = False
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
                ' After this increment, a count of 3 sends control into the reveal block directly
                ' below on the same call.
                lblCount.Text += 1
            End If
        Else
            txtAnswer.Clear()
            txtAnswer.Focus()
        End If
        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer
            lblAnswer.Visible = True
            ' The revealed text must match the literal tested above; the two need to be changed
            ' together.
            lblAnswer.Text = "30"
            lblCount.Text = 0
            btnNext.Visible = True : txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If

        If txtAnswer.Text = "30" Then
            c11 = 1
        Else
            c11 = 0
        End If
    End Sub
    ''' <summary>
    ''' Expects exactly "33" and records the outcome in c12.
    ''' </summary>
    Private Sub Threes11()
        If IsNumeric(txtAnswer.Text) Then
            If txtAnswer.Text = "33" Then
                picShow.Image = My.Resources.correct
                btnNext.Visible = True : txtAnswer.Enabled = False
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
                ' A miss entered with count 1 shows incorrect2 and moves the counter to 2, which
                ' leaves one more try before the reveal.
                lblCount.Text += 1
            End If
        Else
            txtAnswer.Clear()
            txtAnswer.Focus()
        End If
        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer
            lblAnswer.Visible = True
            ' Shows the accepted value only after three numeric misses, with the textbox and Enter
            ' button disabled next.
            lblAnswer.Text = "33"
            lblCount.Text = 0
            btnNext.Visible = True : txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If

        If txtAnswer.Text = "33" Then
            c12 = 1
        Else
            c12 = 0
        End If
    End Sub
    ''' <summary>
    ''' Expects exactly "36" and writes c13. Apart from that, it is identical to the routines above.
    ''' </summary>
    Private Sub Threes12()
        If IsNumeric(txtAnswer.Text) Then
            If txtAnswer.Text = "36" Then
                picShow.Image = My.Resources.correct
                btnNext.Visible = True : txtAnswer.Enabled = False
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
                ' The counter changes only on a wrong numeric entry. Neither a correct answer nor
                ' a non-numeric one reaches this line.
                lblCount.Text += 1
            End If
        Else
            txtAnswer.Clear()
            txtAnswer.Focus()
        End If
        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer
            lblAnswer.Visible = True
            lblAnswer.Text = "36"
            lblCount.Text = 0
            btnNext.Visible = True : txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            ' This hides the answer label on every call that does not reveal, including a correct
            ' answer.
            lblAnswer.Visible = False
        End If

        If txtAnswer.Text = "36" Then
            c13 = 1
        Else
            c13 = 0
        End If
    End Sub
    ''' <summary>
    ''' Expects the text "0". An entry of "0" passes IsNumeric and takes the correct path, while
    ''' "0.0" is numeric but fails the string match and counts as a miss.
    ''' </summary>
    Private Sub Fours0()
        If IsNumeric(txtAnswer.Text) Then
            If txtAnswer.Text = "0" Then
                picShow.Image = My.Resources.correct
                btnNext.Visible = True : txtAnswer.Enabled = False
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
                ' A string such as "2" plus 1 is converted to a number and summed, giving the text
                ' "3" that the reveal check reads next.
                lblCount.Text += 1
            End If
        Else
            txtAnswer.Clear()
            txtAnswer.Focus()
        End If
        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer
            lblAnswer.Visible = True
            ' The revealed value is the same literal the check above compares against, so change
            ' both together.
            lblAnswer.Text = "0"
            lblCount.Text = 0
            btnNext.Visible = True : txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If

        If txtAnswer.Text = "0" Then
            c1 = 1
        Else
            c1 = 0
        End If
    End Sub
    ''' <summary>
    ''' Accepts only "4" and writes c2 from the final box text.
    ''' </summary>
    Private Sub Fours1()
        If IsNumeric(txtAnswer.Text) Then
            If txtAnswer.Text = "4" Then
                picShow.Image = My.Resources.correct
                btnNext.Visible = True : txtAnswer.Enabled = False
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
            ' The box is emptied and focused, and lblCount and the image are left unchanged.
            txtAnswer.Clear()
            txtAnswer.Focus()
        End If
        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer
            lblAnswer.Visible = True
            lblAnswer.Text = "4"
            lblCount.Text = 0
            btnNext.Visible = True : txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If

        If txtAnswer.Text = "4" Then
            c2 = 1
        Else
            c2 = 0
        End If
    End Sub
    ''' <summary>
    ''' Accepts only "8" and writes c3, following the same attempt and reveal sequence.
    ''' </summary>
    Private Sub Fours2()
        If IsNumeric(txtAnswer.Text) Then
            If txtAnswer.Text = "8" Then
                picShow.Image = My.Resources.correct
                btnNext.Visible = True : txtAnswer.Enabled = False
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
        ' Example: answers of 7, 9 and 6 take the counter to 3, so 8 is revealed and the counter
        ' returns to 0.
        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer
            lblAnswer.Visible = True
            lblAnswer.Text = "8"
            lblCount.Text = 0
            btnNext.Visible = True : txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If

        If txtAnswer.Text = "8" Then
            c3 = 1
        Else
            c3 = 0
        End If
    End Sub
    ''' <summary>
    ''' Accepts only "12" and writes c4.
    ''' </summary>
    Private Sub Fours3()
        If IsNumeric(txtAnswer.Text) Then
            If txtAnswer.Text = "12" Then
                picShow.Image = My.Resources.correct
                btnNext.Visible = True : txtAnswer.Enabled = False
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
        ' The check runs whatever the path above was, but only a third numeric miss can have
        ' raised the counter to 3 on this call.
        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer
            lblAnswer.Visible = True
            lblAnswer.Text = "12"
            lblCount.Text = 0
            btnNext.Visible = True : txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If

        If txtAnswer.Text = "12" Then
            c4 = 1
        Else
            c4 = 0
        End If
    End Sub
    ''' <summary>
    ''' Accepts only "16" and writes c5.
    ''' </summary>
    Private Sub Fours4()
        If IsNumeric(txtAnswer.Text) Then
            If txtAnswer.Text = "16" Then
                picShow.Image = My.Resources.correct
                btnNext.Visible = True : txtAnswer.Enabled = False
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
            lblAnswer.Text = "16"
            lblCount.Text = 0
            btnNext.Visible = True : txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If

        ' Because the reveal leaves the wrong entry in the box, a revealed answer still records 0
        ' here.
        If txtAnswer.Text = "16" Then
            c5 = 1
        Else
            c5 = 0
        End If
    End Sub
    ''' <summary>
    ''' Accepts only "20" and writes c6.
    ''' </summary>
    Private Sub Fours5()
        If IsNumeric(txtAnswer.Text) Then
            If txtAnswer.Text = "20" Then
                picShow.Image = My.Resources.correct
                btnNext.Visible = True : txtAnswer.Enabled = False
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
                ' The second miss stores 2 here. One more wrong numeric entry leads to the reveal.
                lblCount.Text += 1
            End If
        Else
            txtAnswer.Clear()
            txtAnswer.Focus()
        End If
        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer
            lblAnswer.Visible = True
            lblAnswer.Text = "20"
            lblCount.Text = 0
            btnNext.Visible = True : txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If

        If txtAnswer.Text = "20" Then
            c6 = 1
        Else
            c6 = 0
        End If
    End Sub
    ''' <summary>
    ''' Accepts "24", the same text as Threes8, but records the outcome in c7.
    ''' </summary>
    Private Sub Fours6()
        If IsNumeric(txtAnswer.Text) Then
            If txtAnswer.Text = "24" Then
                picShow.Image = My.Resources.correct
                btnNext.Visible = True : txtAnswer.Enabled = False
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
        ' Reaching 3 overwrites the incorrect image with the answer image and shows the expected
        ' text.
        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer
            lblAnswer.Visible = True
            lblAnswer.Text = "24"
            lblCount.Text = 0
            btnNext.Visible = True : txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If

        If txtAnswer.Text = "24" Then
            c7 = 1
        Else
            c7 = 0
        End If
    End Sub
    ''' <summary>
    ''' Accepts only "28" and writes c8.
    ''' </summary>
    Private Sub Fours7()
        If IsNumeric(txtAnswer.Text) Then
            If txtAnswer.Text = "28" Then
                picShow.Image = My.Resources.correct
                btnNext.Visible = True : txtAnswer.Enabled = False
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
            ' Focus returns to the emptied box so that the user can type again without clicking.
            txtAnswer.Clear()
            txtAnswer.Focus()
        End If
        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer
            lblAnswer.Visible = True
            lblAnswer.Text = "28"
            lblCount.Text = 0
            btnNext.Visible = True : txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If

        If txtAnswer.Text = "28" Then
            c8 = 1
        Else
            c8 = 0
        End If
    End Sub
    ''' <summary>
    ''' Accepts only "32" and writes c9, the same flag that Threes8 writes. Whichever of the two
    ''' routines runs last decides its value.
    ''' </summary>
    Private Sub Fours8()
        If IsNumeric(txtAnswer.Text) Then
            If txtAnswer.Text = "32" Then
                picShow.Image = My.Resources.correct
                btnNext.Visible = True : txtAnswer.Enabled = False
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
        ' Like every other routine here, the reveal is followed by resetting lblCount to 0 and
        ' locking entry.
        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer
            lblAnswer.Visible = True
            lblAnswer.Text = "32"
            lblCount.Text = 0
            btnNext.Visible = True : txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If

        ' The flag is set to 1 only when the box still holds the accepted "32" at the end of this
        ' call.
        If txtAnswer.Text = "32" Then
            c9 = 1
        Else
            c9 = 0
        End If
    End Sub
End Class
