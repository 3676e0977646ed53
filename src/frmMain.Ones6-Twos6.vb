' Grades one typed answer per call for a set of arithmetic questions, with each method owning one
' question and its expected string. Every method takes the same path. Input that IsNumeric rejects
' is wiped without costing an attempt, while a numeric entry is compared as exact text with the
' expected value, and a wrong one advances the attempt count kept as text in lblCount. When that
' count reaches 3 the method reveals the answer, resets the count to 0 and locks the input, just
' as a correct answer locks it. All methods share txtAnswer, lblCount, picShow, lblAnswer, btnNext
' and btnEnter, and each ends by setting one c field to 1 or 0, with Ones6 and Twos6 both writing
' c7.
Partial Public Class frmMain
    ''' <summary>
    ''' Expects "6" and sets c7. Like every method here, it needs lblCount.Text to hold a whole
    ''' number, because that text is compared with and added to integers through implicit
    ''' conversion.
    ''' </summary>
    Private Sub Ones6()
        ' IsNumeric only decides whether the entry counts as an attempt; the grading itself is the
        ' string comparison on the next line.
        If IsNumeric(txtAnswer.Text) = True Then
            ' Exact text match: "06" or "6.0" pass IsNumeric yet differ from "6", so each is
            ' graded as a wrong attempt even though its value is six.
            If txtAnswer.Text = "6" Then
                picShow.Image = My.Resources.correct
                ' Showing btnNext and disabling txtAnswer and btnEnter stops any further grading
                ' of this question. The attempt count is not reset on this path; only the reveal
                ' block below resets it.
                btnNext.Visible = True
                txtAnswer.Enabled = False
                btnEnter.Enabled = False
            Else
                ' The count before this attempt picks the picture: 0 shows incorrect and 1 shows
                ' incorrect2. At 2 neither branch runs, because the reveal block below replaces
                ' the image anyway.
                If lblCount.Text = 0 Then
                    picShow.Image = My.Resources.incorrect
                    ' Focus plus SelectAll lets the next try overwrite the wrong number without
                    ' clearing the box by hand.
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                ElseIf lblCount.Text = 1 Then
                    picShow.Image = My.Resources.incorrect2
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                End If
                ' With a String operand and the integer 1, VB's + adds numerically and stores the
                ' sum back as text, so "2" becomes "3", not "21".
                lblCount.Text += 1
            End If
        Else
            ' Non-numeric text, including an empty box, is wiped without touching lblCount, so it
            ' costs no attempt.
            txtAnswer.Clear()
            txtAnswer.Focus()
        End If

        ' Trace of three wrong entries: the count goes 0 to 1 with incorrect, then 1 to 2 with
        ' incorrect2, then 2 to 3, which lands here, so the third miss reveals the answer.
        If lblCount.Text = 3 Then
            ' The answer image replaces whichever incorrect picture the earlier misses left in
            ' picShow.
            picShow.Image = My.Resources.answer
            lblAnswer.Visible = True
            lblAnswer.Text = "6"
            ' Resetting to 0 here means the count never stays at 3 between calls, so grading after
            ' a reveal starts again from the first-miss picture.
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            ' Any call that stops short of the reveal hides lblAnswer, so an answer shown earlier
            ' does not stay on screen.
            lblAnswer.Visible = False
        End If

        ' Read after grading: a correct entry stays in the disabled box and gives 1, while a wiped
        ' non-numeric entry or a revealed miss gives 0.
        If txtAnswer.Text = "6" Then
            c7 = 1
        Else
            c7 = 0
        End If
    End Sub
    ''' <summary>
    ''' Expects "7" and sets c8. In every method here the c index is one more than the numeric
    ''' suffix of the method name.
    ''' </summary>
    Private Sub Ones7()
        If IsNumeric(txtAnswer.Text) = True Then
            If txtAnswer.Text = "7" Then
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
            lblAnswer.Text = "7"
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If

        If txtAnswer.Text = "7" Then
            c8 = 1
        Else
            c8 = 0
        End If
    End Sub
    ''' <summary>
    ''' Expects "8" and sets c9; the correct branch leaves lblCount as it was, so only a reveal
    ''' returns it to 0.
    ''' </summary>
    Private Sub Ones8()
        If IsNumeric(txtAnswer.Text) = True Then
            If txtAnswer.Text = "8" Then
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
            lblAnswer.Text = "8"
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If

        If txtAnswer.Text = "8" Then
            c9 = 1
        Else
            c9 = 0
        End If
    End Sub
    ''' <summary>
    ''' Expects "9" and sets c10.
    ''' </summary>
    Private Sub Ones9()
        ' A decimal such as "9.0" is numeric here and so costs an attempt, although its value
        ' equals the expected nine.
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
            txtAnswer.Clear()
            txtAnswer.Focus()
        End If

        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer
            lblAnswer.Visible = True
            lblAnswer.Text = "9"
            lblCount.Text = 0
            ' After a reveal btnNext is shown just as after a correct answer, so moving on does
            ' not depend on answering correctly.
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If

        If txtAnswer.Text = "9" Then
            c10 = 1
        Else
            c10 = 0
        End If
    End Sub
    ''' <summary>
    ''' Expects "10" and sets c11. This is the first two-character answer, and the match needs
    ''' exactly "10", so "010" is a wrong attempt.
    ''' </summary>
    Private Sub Ones10()
        If IsNumeric(txtAnswer.Text) = True Then
            If txtAnswer.Text = "10" Then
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
            lblAnswer.Text = "10"
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If

        ' For a correct entry this repeats the earlier comparison on the same unchanged text, so
        ' the flag agrees with the correct branch.
        If txtAnswer.Text = "10" Then
            c11 = 1
        Else
            c11 = 0
        End If
    End Sub
    ''' <summary>
    ''' Expects "11" and sets c12.
    ''' </summary>
    Private Sub Ones11()
        If IsNumeric(txtAnswer.Text) = True Then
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
                lblCount.Text += 1
            End If
        Else
            txtAnswer.Clear()
            txtAnswer.Focus()
        End If

        ' On a third numeric miss, lblAnswer receives "11" while txtAnswer keeps the wrong entry,
        ' which is why the flag below comes out 0.
        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer
            lblAnswer.Visible = True
            lblAnswer.Text = "11"
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If

        If txtAnswer.Text = "11" Then
            c12 = 1
        Else
            c12 = 0
        End If
    End Sub
    ''' <summary>
    ''' Expects "12" and sets c13, the highest c index written in these methods.
    ''' </summary>
    Private Sub Ones12()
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
            c13 = 1
        Else
            c13 = 0
        End If
    End Sub
    ''' <summary>
    ''' Twos methods expect twice their suffix as text; this one wants "0" and sets c1.
    ''' </summary>
    Private Sub Twos0()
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
            ' IsNumeric rejects an empty box, so pressing enter with nothing typed is never graded
            ' as the answer "0".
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

        If txtAnswer.Text = "0" Then
            c1 = 1
        Else
            c1 = 0
        End If
    End Sub
    ''' <summary>
    ''' Expects "2" and sets c2.
    ''' </summary>
    Private Sub Twos1()
        If IsNumeric(txtAnswer.Text) = True Then
            If txtAnswer.Text = "2" Then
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
            lblAnswer.Text = "2"
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If

        If txtAnswer.Text = "2" Then
            c2 = 1
        Else
            c2 = 0
        End If
    End Sub
    ''' <summary>
    ''' Expects "4" and sets c3.
    ''' </summary>
    Private Sub Twos2()
        If IsNumeric(txtAnswer.Text) = True Then
            If txtAnswer.Text = "4" Then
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
            lblAnswer.Text = "4"
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If

        If txtAnswer.Text = "4" Then
            c3 = 1
        Else
            c3 = 0
        End If
    End Sub
    ''' <summary>
    ''' Expects "6", the same string as Ones6, but writes c4 instead of c7.
    ''' </summary>
    Private Sub Twos3()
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
            c4 = 1
        Else
            c4 = 0
        End If
    End Sub
    ''' <summary>
    ''' Expects "8" and sets c5.
    ''' </summary>
    Private Sub Twos4()
        If IsNumeric(txtAnswer.Text) = True Then
            If txtAnswer.Text = "8" Then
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
            lblAnswer.Text = "8"
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If

        If txtAnswer.Text = "8" Then
            c5 = 1
        Else
            c5 = 0
        End If
    End Sub
    ''' <summary>
    ''' Expects "10" and sets c6; as with Ones10 the comparison is on text, so "10.0" counts as a
    ''' miss.
    ''' </summary>
    Private Sub Twos5()
        If IsNumeric(txtAnswer.Text) = True Then
            If txtAnswer.Text = "10" Then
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
            lblAnswer.Text = "10"
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If

        If txtAnswer.Text = "10" Then
            c6 = 1
        Else
            c6 = 0
        End If
    End Sub
    ''' <summary>
    ''' Expects "12" and sets c7, the field Ones6 also sets, so the value left there comes from
    ''' whichever of the two ran last.
    ''' </summary>
    Private Sub Twos6()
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

        ' A reveal leaves the wrong entry in the box, so reaching the answer only through the
        ' reveal still sets c7 to 0.
        If txtAnswer.Text = "12" Then
            c7 = 1
        Else
            c7 = 0
        End If
    End Sub
End Class
