' Checks typed answers to a fixed set of multiplication facts, one method per question. Each
' method compares txtAnswer against its product as an exact string and sets the shared picture,
' label and button state. Every method follows the same path: non-numeric input is rejected
' without being counted, the first two wrong tries each show a feedback image, the third wrong try
' reveals the answer, and input is locked once the question is settled. lblCount.Text is the
' wrong-try counter shared by all the methods, read and incremented through implicit string-number
' conversion, and only a reveal sets it back to 0. Each method ends by writing 1 or 0 to one of c1
' to c13, and Elevens2 and Twelves2 both write c3, so whichever runs later decides its value.
Partial Public Class frmMain
    ''' <summary>
    ''' Scores txtAnswer against 22. The wrong-try count kept in lblCount.Text by earlier calls
    ''' decides which feedback is shown.
    ''' </summary>
    Private Sub Elevens2()
        ' Non-numeric text is screened out first, so it neither shows a wrong image nor uses up
        ' one of the tries.
        If IsNumeric(txtAnswer.Text) = True Then
            ' The comparison is on the exact string, so numeric input such as "022" or "22.0"
            ' passes IsNumeric yet counts as a wrong try.
            If txtAnswer.Text = "22" Then
                picShow.Image = My.Resources.correct
                ' A right answer shows btnNext and disables the box and btnEnter so the question
                ' can't be answered again. lblCount is left as it is on this path.
                btnNext.Visible = True
                txtAnswer.Enabled = False
                btnEnter.Enabled = False
            Else
                ' lblCount.Text is compared and later incremented as a number through VB's
                ' implicit conversion. Only counts 0 and 1 change the image. At count 2 neither
                ' branch runs, because the reveal block below replaces the image anyway.
                If lblCount.Text = 0 Then
                    picShow.Image = My.Resources.incorrect
                    ' Focus and SelectAll put the cursor back with the wrong answer highlighted,
                    ' so the next keystroke replaces it.
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                ElseIf lblCount.Text = 1 Then
                    picShow.Image = My.Resources.incorrect2
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                End If
                ' The count is raised after the image is chosen, so the first wrong try shows
                ' incorrect and leaves the count at 1.
                lblCount.Text += 1
            End If
        Else
            ' Clearing the box also means the c3 check below sees an empty string and records 0.
            txtAnswer.Clear()
            txtAnswer.Focus()
        End If


        ' This block runs on the third wrong try. For example, entering 20, then 21, then 23 takes
        ' the count from 0 to 1 to 2 to 3. This block then shows the answer image and 22, and
        ' locks input as a right answer would.
        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer
            lblAnswer.Visible = True
            lblAnswer.Text = "22"
            ' The reset keeps a 3 out of the shared counter. If a 3 carried into the next
            ' question, a wrong try there would match neither branch above and raise the count to
            ' 4, so the reveal check would never match.
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            ' A call that doesn't reach three wrong tries hides lblAnswer, which also hides any
            ' answer revealed by an earlier question.
            lblAnswer.Visible = False
        End If

        ' Records the result in c3: 1 only when the box holds exactly 22. A revealed answer leaves
        ' the third wrong entry in the box, and a non-numeric entry leaves it empty, so both
        ' record 0.
        If txtAnswer.Text = "22" Then
            c3 = 1
        Else : c3 = 0
        End If

    End Sub

    ''' <summary>
    ''' Same flow as Elevens2, with 33 as the answer and c4 as the result slot.
    ''' </summary>
    Private Sub Elevens3()
        If IsNumeric(txtAnswer.Text) = True Then
            If txtAnswer.Text = "33" Then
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
                ' Only wrong numeric tries are counted. Letters can be typed any number of times
                ' without ever reaching the reveal.
                lblCount.Text += 1
            End If
        Else
            txtAnswer.Clear()
            txtAnswer.Focus()
        End If


        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer
            lblAnswer.Visible = True
            lblAnswer.Text = "33"
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If

        ' c4 ends as 1 only if 33 was entered. After a reveal the box still holds the third wrong
        ' answer, so c4 stays 0.
        If txtAnswer.Text = "33" Then
            c4 = 1
        Else : c4 = 0
        End If
    End Sub

    ''' <summary>
    ''' Checks 44 and writes c5. In each Elevens method here, the slot number is one above the
    ''' multiplier, so Elevens4 writes c5.
    ''' </summary>
    Private Sub Elevens4()
        If IsNumeric(txtAnswer.Text) = True Then
            If txtAnswer.Text = "44" Then
                picShow.Image = My.Resources.correct
                btnNext.Visible = True
                txtAnswer.Enabled = False
                btnEnter.Enabled = False
            Else
                ' At count 2 on entry, neither branch runs. The incorrect2 image from the second
                ' try stays only until the reveal block below swaps in the answer image.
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
            lblAnswer.Text = "44"
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If

        If txtAnswer.Text = "44" Then
            c5 = 1
        Else : c5 = 0
        End If
    End Sub

    ''' <summary>
    ''' Checks 55 and writes c6, with the same three-try flow.
    ''' </summary>
    Private Sub Elevens5()
        If IsNumeric(txtAnswer.Text) = True Then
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
                lblCount.Text += 1
            End If
        Else
            txtAnswer.Clear()
            txtAnswer.Focus()
        End If


        ' The reveal check runs after both branches above, so it also sees the count a wrong try
        ' has just raised.
        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer
            lblAnswer.Visible = True
            lblAnswer.Text = "55"
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If

        If txtAnswer.Text = "55" Then
            c6 = 1
        Else : c6 = 0
        End If
    End Sub

    ''' <summary>
    ''' Checks 66 and writes c7.
    ''' </summary>
    Private Sub Elevens6()
        If IsNumeric(txtAnswer.Text) = True Then
            If txtAnswer.Text = "66" Then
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


        ' This check relies on the count returning to 0 at every reveal. Starting from 0, exactly
        ' three wrong numeric tries reach 3.
        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer
            lblAnswer.Visible = True
            lblAnswer.Text = "66"
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If

        If txtAnswer.Text = "66" Then
            c7 = 1
        Else : c7 = 0
        End If
    End Sub

    ''' <summary>
    ''' Checks 77 and writes c8.
    ''' </summary>
    Private Sub Elevens7()
        If IsNumeric(txtAnswer.Text) = True Then
            If txtAnswer.Text = "77" Then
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
            ' Non-numeric input is cleared and focused but picShow is left alone, so the previous
            ' feedback image stays on screen.
            txtAnswer.Clear()
            txtAnswer.Focus()
        End If


        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer
            lblAnswer.Visible = True
            lblAnswer.Text = "77"
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If

        If txtAnswer.Text = "77" Then
            c8 = 1
        Else : c8 = 0
        End If
    End Sub

    ''' <summary>
    ''' Checks 88 and writes c9.
    ''' </summary>
    Private Sub Elevens8()
        If IsNumeric(txtAnswer.Text) = True Then
            If txtAnswer.Text = "88" Then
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
            lblAnswer.Text = "88"
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If

        ' The result is read from txtAnswer after the reveal block runs, so what is written
        ' depends only on the text left in the box.
        If txtAnswer.Text = "88" Then
            c9 = 1
        Else : c9 = 0
        End If
    End Sub

    ''' <summary>
    ''' Checks 99 and writes c10.
    ''' </summary>
    Private Sub Elevens9()
        If IsNumeric(txtAnswer.Text) = True Then
            If txtAnswer.Text = "99" Then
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
            lblAnswer.Text = "99"
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If

        If txtAnswer.Text = "99" Then
            c10 = 1
        Else : c10 = 0
        End If
    End Sub

    ''' <summary>
    ''' Checks 110 and writes c11. The three-digit answer is matched the same exact-string way.
    ''' </summary>
    Private Sub Elevens10()
        If IsNumeric(txtAnswer.Text) = True Then
            ' An entry such as 110.0 is numeric but isn't the string "110", so it is treated as a
            ' wrong try.
            If txtAnswer.Text = "110" Then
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
            lblAnswer.Text = "110"
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If

        If txtAnswer.Text = "110" Then
            c11 = 1
        Else : c11 = 0
        End If
    End Sub

    ''' <summary>
    ''' Checks 121 and writes c12.
    ''' </summary>
    Private Sub Elevens11()
        If IsNumeric(txtAnswer.Text) = True Then
            If txtAnswer.Text = "121" Then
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
            lblAnswer.Text = "121"
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If

        If txtAnswer.Text = "121" Then
            c12 = 1
        Else : c12 = 0
        End If
    End Sub

    ''' <summary>
    ''' Checks 132 and writes c13, the highest slot written in this file.
    ''' </summary>
    Private Sub Elevens12()
        If IsNumeric(txtAnswer.Text) = True Then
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
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If

        If txtAnswer.Text = "132" Then
            c13 = 1
        Else : c13 = 0
        End If
    End Sub

    ''' <summary>
    ''' Checks the answer 0 and writes c1. It shares lblCount and all the controls with the Elevens
    ''' methods.
    ''' </summary>
    Private Sub Twelves0()
        If IsNumeric(txtAnswer.Text) = True Then
            ' Only the exact string "0" is accepted. Entries such as "00" or "-0" are numeric but
            ' count as wrong tries.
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

        ' After non-numeric input the box is empty rather than "0", so c1 is set to 0.
        If txtAnswer.Text = "0" Then
            c1 = 1
        Else : c1 = 0
        End If
    End Sub

    ''' <summary>
    ''' Checks 12 and writes c2.
    ''' </summary>
    Private Sub Twelves1()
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
            c2 = 1
        Else : c2 = 0
        End If
    End Sub

    ''' <summary>
    ''' Checks 24 and writes c3, the same variable that Elevens2 writes. Whichever of the two runs
    ''' later overwrites the other's result.
    ''' </summary>
    Private Sub Twelves2()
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

        ' A right answer and a reveal both leave btnNext visible. Only an entry of exactly 24
        ' makes this result 1.
        If txtAnswer.Text = "24" Then
            c3 = 1
        Else : c3 = 0
        End If
    End Sub

End Class
