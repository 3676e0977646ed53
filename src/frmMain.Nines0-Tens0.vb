' Grades one typed answer per call against a fixed product and drives the form's feedback controls
' from the result. Each Nines method expects nine times its own suffix, from 0 up to 108, and
' Tens0 expects ten times zero; all follow the same steps. The miss count lives in lblCount's
' text, so it carries over from one call to the next, and within these methods it is reset only
' when the third miss reveals the answer. A correct answer or a reveal disables txtAnswer and
' btnEnter and shows btnNext. Every call ends by writing a 1 or a 0 into one of the fields c1 to
' c13 for its question.
Partial Public Class frmMain
    ''' <summary>
    ''' Expects "0", that is nine times zero, and records the outcome in c1.
    ''' </summary>
    Private Sub Nines0()
        ' IsNumeric gates the grading. Text that is blank or not a number is wiped without
        ' counting as a miss, so stray input never uses up one of the three tries.
        If IsNumeric(txtAnswer.Text) Then
            ' The match is on the exact text, not the numeric value. Input such as "00" or "0.0"
            ' passes IsNumeric but still counts as a miss.
            If txtAnswer.Text = "0" Then
                picShow.Image = My.Resources.correct
                ' Disabling txtAnswer and btnEnter locks the question once it is right, so it
                ' cannot be resubmitted, and btnNext is left as the way on.
                btnNext.Visible = True
                txtAnswer.Enabled = False
                btnEnter.Enabled = False
            Else
                ' lblCount.Text is compared and incremented as a number through Visual Basic's
                ' implicit string conversion, so the label serves as the miss counter. A count of
                ' 0 picks the incorrect image and a count of 1 picks incorrect2. On the third miss
                ' the count is 2, so neither branch matches and the image is left for the reveal
                ' block below to replace.
                If lblCount.Text = 0 Then
                    picShow.Image = My.Resources.incorrect
                    ' Focus followed by SelectAll highlights the wrong entry, so the next
                    ' keystroke replaces it instead of appending to it.
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                ElseIf lblCount.Text = 1 Then
                    picShow.Image = My.Resources.incorrect2
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                End If
                ' Adding 1 to the label's text converts it to a number and stores the sum back as
                ' text, so "1" becomes "2". This runs for every numeric miss, whichever image was
                ' chosen.
                lblCount.Text += 1
            End If
        Else
            ' Clearing the box here also means the flag step at the end sees an empty box and
            ' writes 0.
            Me.txtAnswer.Clear()
            Me.txtAnswer.Focus()
        End If
        ' This check runs after either branch, so it catches the increment that turned 2 into 3.
        ' The third wrong numeric answer shows the answer image and the expected value. It then
        ' resets the counter to 0, so the next question starts with three tries.
        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer
            lblAnswer.Visible = True
            lblAnswer.Text = "0"
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            ' Every call that does not reveal hides the answer label, including a call that finds
            ' the answer correct.
            lblAnswer.Visible = False
        End If
        ' The flag reads the box after grading and is 1 only when the exact expected text is still
        ' there. After a reveal the box still holds the last wrong entry, so the flag ends at 0.
        If txtAnswer.Text = "0" Then
            c1 = 1
        Else
            c1 = 0
        End If
    End Sub
    ''' <summary>
    ''' Same steps as Nines0, with "9" (nine times one) as the expected text and c2 as the flag.
    ''' </summary>
    Private Sub Nines1()
        If IsNumeric(txtAnswer.Text) Then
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
                ' Trace three wrong tries such as "8", "10" and "7". The count goes from 0 to 1
                ' with the incorrect image, then from 1 to 2 with incorrect2, then from 2 to 3
                ' with no image change, and the block below reveals "9".
                lblCount.Text += 1
            End If
        Else
            Me.txtAnswer.Clear()
            Me.txtAnswer.Focus()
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
        ' c2 becomes 1 only for the exact text "9"; "9.0" counts as wrong both here and in the
        ' grading above.
        If txtAnswer.Text = "9" Then
            c2 = 1
        Else
            c2 = 0
        End If
    End Sub
    ''' <summary>
    ''' Expects "18" (nine times two); its outcome goes to c3.
    ''' </summary>
    Private Sub Nines2()
        If IsNumeric(txtAnswer.Text) Then
            ' A numeric near miss such as "81" counts as one of the three tries, the same as any
            ' other wrong number.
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
            ' Clearing the box does not change lblCount, so after a blank or non-numeric Enter the
            ' reveal check below reads the same count as before the call.
            Me.txtAnswer.Clear()
            Me.txtAnswer.Focus()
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
            c3 = 1
        Else
            c3 = 0
        End If
    End Sub
    ''' <summary>
    ''' Expects "27" (nine times three) and records the result in c4.
    ''' </summary>
    Private Sub Nines3()
        If IsNumeric(txtAnswer.Text) Then
            If txtAnswer.Text = "27" Then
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
            Me.txtAnswer.Clear()
            Me.txtAnswer.Focus()
        End If
        ' When this call's miss brings the count to 3, lblAnswer shows "27" while the disabled box
        ' keeps the wrong entry.
        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer
            lblAnswer.Visible = True
            lblAnswer.Text = "27"
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If
        If txtAnswer.Text = "27" Then
            c4 = 1
        Else
            c4 = 0
        End If
    End Sub
    ''' <summary>
    ''' Expects "36" (nine times four); the flag is c5.
    ''' </summary>
    Private Sub Nines4()
        If IsNumeric(txtAnswer.Text) Then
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
                ' Only numeric wrong answers reach this increment. A correct answer leaves the
                ' count alone, so a question solved on the second try leaves lblCount at 1 for
                ' whatever runs next.
                lblCount.Text += 1
            End If
        Else
            Me.txtAnswer.Clear()
            Me.txtAnswer.Focus()
        End If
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
            c5 = 1
        Else
            c5 = 0
        End If
    End Sub
    ''' <summary>
    ''' Expects "45" (nine times five); the flag is c6.
    ''' </summary>
    Private Sub Nines5()
        If IsNumeric(txtAnswer.Text) Then
            If txtAnswer.Text = "45" Then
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
            Me.txtAnswer.Clear()
            Me.txtAnswer.Focus()
        End If
        ' The reveal needs lblCount to hold 0, 1 or 2 on entry. A larger value would step past 3
        ' on a miss and never equal it, so the answer would not be shown.
        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer
            lblAnswer.Visible = True
            lblAnswer.Text = "45"
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If
        If txtAnswer.Text = "45" Then
            c6 = 1
        Else
            c6 = 0
        End If
    End Sub
    ''' <summary>
    ''' Expects "54" (nine times six); the flag is c7.
    ''' </summary>
    Private Sub Nines6()
        If IsNumeric(txtAnswer.Text) Then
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
            Me.txtAnswer.Clear()
            Me.txtAnswer.Focus()
        End If
        ' Suppose a correct "54" comes after one miss. The count stays at 1, so this test fails,
        ' lblAnswer is hidden and the correct image stays in place.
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
            c7 = 1
        Else
            c7 = 0
        End If
    End Sub
    ''' <summary>
    ''' Expects "63" (nine times seven); the flag is c8.
    ''' </summary>
    Private Sub Nines7()
        If IsNumeric(txtAnswer.Text) Then
            If txtAnswer.Text = "63" Then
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
            Me.txtAnswer.Clear()
            Me.txtAnswer.Focus()
        End If
        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer
            lblAnswer.Visible = True
            lblAnswer.Text = "63"
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If
        If txtAnswer.Text = "63" Then
            c8 = 1
        Else
            c8 = 0
        End If
    End Sub
    ''' <summary>
    ''' Expects "72" (nine times eight); the flag is c9.
    ''' </summary>
    Private Sub Nines8()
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
            Me.txtAnswer.Clear()
            Me.txtAnswer.Focus()
        End If
        If lblCount.Text = 3 Then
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
        If txtAnswer.Text = "72" Then
            c9 = 1
        Else
            c9 = 0
        End If
    End Sub
    ''' <summary>
    ''' Expects "81" (nine times nine); the flag is c10.
    ''' </summary>
    Private Sub Nines9()
        If IsNumeric(txtAnswer.Text) Then
            If txtAnswer.Text = "81" Then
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
            Me.txtAnswer.Clear()
            Me.txtAnswer.Focus()
        End If
        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer
            lblAnswer.Visible = True
            lblAnswer.Text = "81"
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If
        If txtAnswer.Text = "81" Then
            c10 = 1
        Else
            c10 = 0
        End If
    End Sub
    ''' <summary>
    ''' Expects "90" (nine times ten); the flag is c11.
    ''' </summary>
    Private Sub Nines10()
        If IsNumeric(txtAnswer.Text) Then
            If txtAnswer.Text = "90" Then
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
            Me.txtAnswer.Clear()
            Me.txtAnswer.Focus()
        End If
        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer
            lblAnswer.Visible = True
            lblAnswer.Text = "90"
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If
        If txtAnswer.Text = "90" Then
            c11 = 1
        Else
            c11 = 0
        End If
    End Sub
    ''' <summary>
    ''' Expects "99" (nine times eleven); the flag is c12.
    ''' </summary>
    Private Sub Nines11()
        If IsNumeric(txtAnswer.Text) Then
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
            Me.txtAnswer.Clear()
            Me.txtAnswer.Focus()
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
            c12 = 1
        Else
            c12 = 0
        End If
    End Sub
    ''' <summary>
    ''' Expects "108" (nine times twelve), the largest expected value here; the flag is c13.
    ''' </summary>
    Private Sub Nines12()
        If IsNumeric(txtAnswer.Text) Then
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
            Me.txtAnswer.Clear()
            Me.txtAnswer.Focus()
        End If
        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer
            lblAnswer.Visible = True
            ' A reveal shows the three-character "108" in lblAnswer, and the counter goes back to
            ' 0 in the same step.
            lblAnswer.Text = "108"
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If
        If txtAnswer.Text = "108" Then
            c13 = 1
        Else
            c13 = 0
        End If
    End Sub
    ''' <summary>
    ''' Expects "0" (ten times zero) with the same steps as Nines0. It writes its outcome to c1, the
    ''' same flag Nines0 uses, so whichever of the two ran last decides that flag.
    ''' </summary>
    Private Sub Tens0()
        If IsNumeric(txtAnswer.Text) Then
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
            Me.txtAnswer.Clear()
            Me.txtAnswer.Focus()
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
        ' As in the other methods, the flag comes from the box's final text. A reveal or a cleared
        ' non-numeric entry leaves c1 at 0.
        If txtAnswer.Text = "0" Then
            c1 = 1
        Else
            c1 = 0
        End If
    End Sub
End Class
