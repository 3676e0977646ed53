' Runs the answer checks for one quiz form: each method grades the typed answer in txtAnswer
' against one fixed expected string and updates the picture, buttons and reveal label. The Tens
' methods expect ten times their number, Elevens0 expects "0" and Elevens1 expects "11". Every
' method follows the same path: it grades numeric input, counts wrong attempts in lblCount.Text,
' and reveals the answer on the third wrong attempt. It then stores a 1 or 0 result in a c field,
' and the other methods of the class share that form state. Each method assumes lblCount.Text
' holds a number, because it compares and adds to that text as a number.
Partial Public Class frmMain
#Region "Tens"
    ''' <summary>
    ''' Grades the answer for the expected value "10" and records the outcome in c2. A correct
    ''' answer shows the correct image, shows btnNext and locks input. A wrong answer shows a
    ''' warning image and adds 1 to the attempt count, and the third wrong answer reveals "10"
    ''' instead.
    ''' </summary>
    Private Sub Tens1()
        ' Only numeric text is graded, so letters or an empty box never count as an attempt and
        ' never raise lblCount.
        If IsNumeric(txtAnswer.Text) Then 'Check for numerical value
            ' The check compares strings exactly, not values. For example, "010" or "10.0" passes
            ' IsNumeric but is not equal to "10", so it is graded wrong.
            If txtAnswer.Text = "10" Then
                picShow.Image = My.Resources.correct
                ' Showing btnNext and disabling both txtAnswer and btnEnter means no further
                ' attempt can be made on this question after a correct answer.
                btnNext.Visible = True
                txtAnswer.Enabled = False
                btnEnter.Enabled = False
            Else
                ' The label text is compared numerically with 0 and 1. When the count is 2 neither
                ' branch runs, so the image from the second miss stays while the count moves on to
                ' 3 below.
                If lblCount.Text = 0 Then
                    picShow.Image = My.Resources.incorrect
                    ' Focusing and selecting the wrong answer lets the next keystrokes replace it
                    ' without clearing the box first.
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                ElseIf lblCount.Text = 1 Then
                    picShow.Image = My.Resources.incorrect2
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                End If
                ' The + operator converts the label text to a number and adds 1, so "2" becomes 3
                ' rather than "21". Three misses therefore move the count 0 to 1, 1 to 2 and 2 to
                ' 3.
                lblCount.Text += 1 'Add 1 to label for checking
            End If
        Else
            ' The box is cleared and the counter is left alone, so non-numeric input costs no
            ' attempt.
            txtAnswer.Clear() 'Clear input if non numeric
            txtAnswer.Focus()
        End If

        ' This check runs after the increment above, so the third wrong answer reveals the answer
        ' in the same call. For example, misses on "5", "15" and "12" take the count to 3 and land
        ' here.
        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer
            lblAnswer.Visible = True 'Turn on label
            lblAnswer.Text = "10"
            ' Within this method the count is set back to 0 only on this reveal path. A correct
            ' answer leaves it at whatever value it had reached.
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            ' Every path except the reveal hides lblAnswer, including a correct answer, so a label
            ' revealed earlier does not stay visible.
            lblAnswer.Visible = False 'Turn label off
        End If
        ' The result flag is read from the box as it stands after all the steps above. A correct
        ' answer leaves "10" in the box, so the flag is 1. The reveal path keeps the last wrong
        ' answer and non-numeric input was cleared, so both give 0.
        If txtAnswer.Text = "10" Then
            ' Elevens1 also writes c2, so c2 reflects whichever of the two methods ran last.
            c2 = 1
        Else
            c2 = 0
        End If
    End Sub


    ''' <summary>
    ''' Works exactly like Tens1, but the expected value is "20" and the result flag is c3.
    ''' </summary>
    Private Sub Tens2()
        If IsNumeric(txtAnswer.Text) Then 'Check for numerical value
            ' The check compares exact text, so "20.0" is numeric yet graded wrong.
            If txtAnswer.Text = "20" Then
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
                ' Numeric addition on the label text, so a count of "1" becomes 2.
                lblCount.Text += 1 'Add 1 to label for checking
            End If
        Else
            txtAnswer.Clear() 'Clear input if non numeric
            txtAnswer.Focus()
        End If

        ' Reached with a count of 3 only on the call that graded the third wrong answer.
        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer
            lblAnswer.Visible = True 'Turn on label
            lblAnswer.Text = "20"
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False 'Turn label off
        End If
        ' The flag is set to 1 only when "20" is still in the box after a correct answer. A reveal
        ' or a cleared entry sets it to 0.
        If txtAnswer.Text = "20" Then
            c3 = 1
        Else
            c3 = 0
        End If
    End Sub


    ''' <summary>
    ''' Works like Tens1, but the expected value is "30" and the result flag is c4.
    ''' </summary>
    Private Sub Tens3()
        If IsNumeric(txtAnswer.Text) Then 'Check for numerical value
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
                ' The third miss lifts the count from 2 to 3, which triggers the reveal block
                ' below.
                lblCount.Text += 1 'Add 1 to label for checking
            End If
        Else
            txtAnswer.Clear() 'Clear input if non numeric
            txtAnswer.Focus()
        End If

        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer
            lblAnswer.Visible = True 'Turn on label
            lblAnswer.Text = "30"
            ' The count is set back to 0 only here, when "30" is revealed.
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False 'Turn label off
        End If
        ' Sets c4 to 1 for a correct answer left in the box, and to 0 after a reveal or
        ' non-numeric input.
        If txtAnswer.Text = "30" Then
            c4 = 1
        Else
            c4 = 0
        End If
    End Sub


    ''' <summary>
    ''' Works like Tens1, but the expected value is "40" and the result flag is c5.
    ''' </summary>
    Private Sub Tens4()
        If IsNumeric(txtAnswer.Text) Then 'Check for numerical value
            If txtAnswer.Text = "40" Then
                picShow.Image = My.Resources.correct
                btnNext.Visible = True
                txtAnswer.Enabled = False
                btnEnter.Enabled = False
            Else
                ' A count of 0 shows the first wrong image and a count of 1 shows the second. A
                ' count of 2 changes no image before the reveal.
                If lblCount.Text = 0 Then
                    picShow.Image = My.Resources.incorrect
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                ElseIf lblCount.Text = 1 Then
                    picShow.Image = My.Resources.incorrect2
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                End If
                lblCount.Text += 1 'Add 1 to label for checking
            End If
        Else
            txtAnswer.Clear() 'Clear input if non numeric
            txtAnswer.Focus()
        End If

        ' Three graded misses make the count 3, so "40" is shown and input is locked.
        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer
            lblAnswer.Visible = True 'Turn on label
            lblAnswer.Text = "40"
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False 'Turn label off
        End If
        ' Sets c5 from the text left in the box, which is "40" only after a correct answer.
        If txtAnswer.Text = "40" Then
            c5 = 1
        Else
            c5 = 0
        End If
    End Sub


    ''' <summary>
    ''' Works like Tens1, but the expected value is "50" and the result flag is c6.
    ''' </summary>
    Private Sub Tens5()
        If IsNumeric(txtAnswer.Text) Then 'Check for numerical value
            If txtAnswer.Text = "50" Then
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
                ' Adds 1 numerically to the text of the attempt count label.
                lblCount.Text += 1 'Add 1 to label for checking
            End If
        Else
            txtAnswer.Clear() 'Clear input if non numeric
            txtAnswer.Focus()
        End If

        ' On the reveal path the wrong answer stays in txtAnswer, so c6 ends up 0 below.
        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer
            lblAnswer.Visible = True 'Turn on label
            lblAnswer.Text = "50"
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False 'Turn label off
        End If
        ' Sets c6 to 1 only for a correct "50" still in the box.
        If txtAnswer.Text = "50" Then
            c6 = 1
        Else
            c6 = 0
        End If
    End Sub


    ''' <summary>
    ''' Works like Tens1, but the expected value is "60" and the result flag is c7.
    ''' </summary>
    Private Sub Tens6()
        If IsNumeric(txtAnswer.Text) Then 'Check for numerical value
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
                lblCount.Text += 1 'Add 1 to label for checking
            End If
        Else
            ' Non-numeric input is cleared without being counted, so the attempt count stays where
            ' it was.
            txtAnswer.Clear() 'Clear input if non numeric
            txtAnswer.Focus()
        End If

        ' The third wrong answer reveals "60", sets the count back to 0 and disables input.
        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer
            lblAnswer.Visible = True 'Turn on label
            lblAnswer.Text = "60"
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False 'Turn label off
        End If
        ' Sets c7 from the final contents of the box.
        If txtAnswer.Text = "60" Then
            c7 = 1
        Else
            c7 = 0
        End If
    End Sub


    ''' <summary>
    ''' Works like Tens1, but the expected value is "70" and the result flag is c8.
    ''' </summary>
    Private Sub Tens7()
        If IsNumeric(txtAnswer.Text) Then 'Check for numerical value
            ' The check compares exact text, so "070" counts as a wrong attempt.
            If txtAnswer.Text = "70" Then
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
                lblCount.Text += 1 'Add 1 to label for checking
            End If
        Else
            txtAnswer.Clear() 'Clear input if non numeric
            txtAnswer.Focus()
        End If

        ' Reveals "70" once three numeric misses have been counted.
        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer
            lblAnswer.Visible = True 'Turn on label
            lblAnswer.Text = "70"
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False 'Turn label off
        End If
        ' Sets c8 to 1 only for a correct answer that is still in the box.
        If txtAnswer.Text = "70" Then
            c8 = 1
        Else
            c8 = 0
        End If
    End Sub


    ''' <summary>
    ''' Works like Tens1, but the expected value is "80" and the result flag is c9.
    ''' </summary>
    Private Sub Tens8()
        If IsNumeric(txtAnswer.Text) Then 'Check for numerical value
            If txtAnswer.Text = "80" Then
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
                ' A count of "2" becomes 3 here, which triggers the reveal below.
                lblCount.Text += 1 'Add 1 to label for checking
            End If
        Else
            txtAnswer.Clear() 'Clear input if non numeric
            txtAnswer.Focus()
        End If

        ' Shows the answer image and "80", then resets the count and locks input.
        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer
            lblAnswer.Visible = True 'Turn on label
            lblAnswer.Text = "80"
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False 'Turn label off
        End If
        ' Sets c9 from the box contents after all grading steps.
        If txtAnswer.Text = "80" Then
            c9 = 1
        Else
            c9 = 0
        End If
    End Sub


    ''' <summary>
    ''' Works like Tens1, but the expected value is "90" and the result flag is c10.
    ''' </summary>
    Private Sub Tens9()
        If IsNumeric(txtAnswer.Text) Then 'Check for numerical value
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
                ' Numeric addition to the attempt count held in the label text.
                lblCount.Text += 1 'Add 1 to label for checking
            End If
        Else
            txtAnswer.Clear() 'Clear input if non numeric
            txtAnswer.Focus()
        End If

        ' The third graded miss reveals "90" in lblAnswer.
        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer
            lblAnswer.Visible = True 'Turn on label
            lblAnswer.Text = "90"
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False 'Turn label off
        End If
        ' Sets c10 to 1 only after a correct "90" answer.
        If txtAnswer.Text = "90" Then
            c10 = 1
        Else
            c10 = 0
        End If
    End Sub


    ''' <summary>
    ''' Works like Tens1, but the expected value is "100" and the result flag is c11.
    ''' </summary>
    Private Sub Tens10()
        If IsNumeric(txtAnswer.Text) Then 'Check for numerical value
            ' A three-digit exact match is needed, so "100.0" is graded wrong.
            If txtAnswer.Text = "100" Then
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
                lblCount.Text += 1 'Add 1 to label for checking
            End If
        Else
            txtAnswer.Clear() 'Clear input if non numeric
            txtAnswer.Focus()
        End If

        ' Reveals "100" once the attempt count reaches 3.
        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer
            lblAnswer.Visible = True 'Turn on label
            lblAnswer.Text = "100"
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False 'Turn label off
        End If
        ' Sets c11 to 1 only when "100" remains in the box.
        If txtAnswer.Text = "100" Then
            c11 = 1
        Else
            c11 = 0
        End If
    End Sub


    ''' <summary>
    ''' Works like Tens1, but the expected value is "110" and the result flag is c12.
    ''' </summary>
    Private Sub Tens11()
        If IsNumeric(txtAnswer.Text) Then 'Check for numerical value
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
                ' Adds 1 to the attempt count after each graded miss.
                lblCount.Text += 1 'Add 1 to label for checking
            End If
        Else
            txtAnswer.Clear() 'Clear input if non numeric
            txtAnswer.Focus()
        End If

        ' The third miss reveals "110", resets the count and disables further entry.
        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer
            lblAnswer.Visible = True 'Turn on label
            lblAnswer.Text = "110"
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False 'Turn label off
        End If
        ' Sets c12 from the box contents, which are 0 after a reveal or a cleared entry.
        If txtAnswer.Text = "110" Then
            c12 = 1
        Else
            c12 = 0
        End If
    End Sub


    ''' <summary>
    ''' Works like Tens1, but the expected value is "120" and the result flag is c13.
    ''' </summary>
    Private Sub Tens12()
        If IsNumeric(txtAnswer.Text) Then 'Check for numerical value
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
                ' Counts a numeric wrong answer toward the reveal at 3.
                lblCount.Text += 1 'Add 1 to label for checking
            End If
        Else
            txtAnswer.Clear() 'Clear input if non numeric
            txtAnswer.Focus()
        End If

        ' Shows "120" once three wrong numeric answers have been counted.
        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer
            lblAnswer.Visible = True 'Turn on label
            lblAnswer.Text = "120"
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False 'Turn label off
        End If
        ' Sets c13 to 1 only for a correct "120" left in the box.
        If txtAnswer.Text = "120" Then
            c13 = 1
        Else
            c13 = 0
        End If
    End Sub
#End Region

#Region "Elevens"
    ''' <summary>
    ''' Works like Tens1, but the expected value is "0" and the result flag is c1.
    ''' </summary>
    Private Sub Elevens0()
        If IsNumeric(txtAnswer.Text) Then 'Check for numerical value
            ' The check compares exact text, so "00" or "0.0" passes IsNumeric but is graded
            ' wrong.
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
                ' Adds 1 to the attempt count after each wrong numeric answer.
                lblCount.Text += 1 'Add 1 to label for checking
            End If
        Else
            txtAnswer.Clear() 'Clear input if non numeric
            txtAnswer.Focus()
        End If

        ' The third wrong answer reveals "0", sets the count back to 0 and locks input.
        If lblCount.Text = 3 Then

            picShow.Image = My.Resources.answer
            lblAnswer.Visible = True 'Turn on label
            lblAnswer.Text = "0"
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False 'Turn label off
        End If
        ' Sets c1 to 1 only if "0" is still in the box after a correct answer.
        If txtAnswer.Text = "0" Then
            c1 = 1
        Else
            c1 = 0
        End If
    End Sub

    ''' <summary>
    ''' Works like Tens1, but the expected value is "11" and the result flag is c2, the same field
    ''' that Tens1 writes.
    ''' </summary>
    Private Sub Elevens1()
        If IsNumeric(txtAnswer.Text) Then 'Check for numerical value
            ' The check compares exact text, so "011" is graded as a miss.
            If txtAnswer.Text = "11" Then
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
                ' Numeric increment of the attempt count held in the label text.
                lblCount.Text += 1 'Add 1 to label for checking
            End If
        Else
            txtAnswer.Clear() 'Clear input if non numeric
            txtAnswer.Focus()
        End If

        ' Reveals "11" on the third miss and resets the count to 0.
        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer
            lblAnswer.Visible = True 'Turn on label
            lblAnswer.Text = "11"
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False 'Turn label off
        End If
        ' Overwrites any value that Tens1 left in c2, using this question's result.
        If txtAnswer.Text = "11" Then
            c2 = 1
        Else
            c2 = 0
        End If
    End Sub

#End Region
End Class
