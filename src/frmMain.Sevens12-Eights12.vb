' Runs a multiplication quiz on the form: one routine checks seven times twelve, and one routine
' each checks eight times zero through twelve. Each routine compares txtAnswer with its own fixed
' product string and shows a correct, incorrect or answer image in picShow. All of them share
' lblCount as a miss counter. After three numeric misses the product is revealed in lblAnswer, the
' counter goes back to zero, and input is locked until btnNext is used. Each routine ends by
' writing 1 or 0 into its own c flag, except that Sevens12 and Eights12 both write c13.
Partial Public Class frmMain
#Region "Sevens 12"
    ''' <summary>
    ''' Checks the entry against "84", seven times twelve, and records the outcome in c13.
    ''' </summary>
    Private Sub Sevens12()
        ' Only numeric text can count as a miss. Blank or non-numeric text, such as "abc", is
        ' cleared and lblCount stays the same, so a typo costs no attempt.
        If IsNumeric(txtAnswer.Text) = True Then
            ' The check is a string comparison, not a numeric one. " 84", "084" and "84.0" all
            ' pass IsNumeric but are still treated as wrong answers.
            If txtAnswer.Text = "84" Then
                ' A correct answer locks the entry and leaves lblCount unchanged. Only the reveal
                ' block below sets it back to zero.
                picShow.Image = My.Resources.correct
                btnNext.Visible = True
                txtAnswer.Enabled = False
                btnEnter.Enabled = False
            Else
                ' lblCount.Text is compared with a number through Visual Basic's late-bound
                ' conversion, so the label must hold numeric text or an InvalidCastException
                ' follows. There is no branch for a count of 2, so the third miss shows no
                ' incorrect image and goes straight to the reveal block.
                If lblCount.Text = 0 Then
                    picShow.Image = My.Resources.incorrect
                    ' Focus followed by SelectAll highlights the wrong entry, so the next typed
                    ' digits replace it instead of being appended to it.
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                ElseIf lblCount.Text = 1 Then
                    picShow.Image = My.Resources.incorrect2
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                End If
                ' Because one operand is numeric, + adds numerically instead of joining strings.
                ' For example, "1" + 1 gives 2, which is written back as the text "2".
                lblCount.Text += 1
            End If
        Else
            txtAnswer.Clear()
            txtAnswer.Focus()
        End If
        ' Worked trace: misses at counts 0, 1 and 2 raise the count to 1, 2 and 3. The third miss
        ' reaches this block in the same call, so the answer image and "84" appear, and the
        ' counter resets to 0 for the next routine that reads it.
        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer
            lblAnswer.Visible = True
            ' The revealed text must match the string compared above and the one used for the flag
            ' below. Changing this fact means editing all three literals.
            lblAnswer.Text = "84"
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            ' Any call that does not reach three misses hides lblAnswer. This clears a product
            ' revealed during an earlier call.
            lblAnswer.Visible = False
        End If

        ' The flag reads the box as it is after all handling. After a reveal the box still holds
        ' the third wrong entry, and after non-numeric input it was cleared, so in both cases the
        ' flag is 0. Only a correct entry gives 1.
        If txtAnswer.Text = "84" Then
            c13 = 1
        Else
            c13 = 0
        End If

    End Sub
#End Region

#Region "Eights 0"
    ''' <summary>
    ''' Expects "0", eight times zero, and records the outcome in c1. "00" and "0.0" are numeric but
    ''' fail the string match, so they count as misses.
    ''' </summary>
    Private Sub Eights0()
        If IsNumeric(txtAnswer.Text) = True Then
            If txtAnswer.Text = "0" Then
                picShow.Image = My.Resources.correct
                btnNext.Visible = True
                txtAnswer.Enabled = False
                btnEnter.Enabled = False
            Else
                ' The miss ladder is the same as in every routine here: the first miss shows the
                ' incorrect image, the second shows incorrect2, and the third shows nothing here
                ' and is handled by the reveal check.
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
        ' The reveal is checked after the increment in the same call, so the third miss locks the
        ' entry at once instead of waiting for another submission.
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

        ' c1 is set from the final box contents, so a reveal or cleared input leaves it at 0.
        If txtAnswer.Text = "0" Then
            c1 = 1
        Else
            c1 = 0
        End If

    End Sub
#End Region

#Region "Eights 1"
    ''' <summary>
    ''' Expects "8", eight times one, and records the outcome in c2. The structure matches Eights0;
    ''' only the literal and the flag differ.
    ''' </summary>
    Private Sub Eights1()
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
                ' With Option Strict off, this line turns the label text into a number, adds one
                ' and stores the result back as text. The label is the only place the count is
                ' held.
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
            c2 = 1
        Else
            c2 = 0
        End If

    End Sub
#End Region

#Region "Eights 2"
    ''' <summary>
    ''' Expects "16", eight times two, and records the outcome in c3. A decimal entry such as "16.0"
    ''' is treated as a miss.
    ''' </summary>
    Private Sub Eights2()
        If IsNumeric(txtAnswer.Text) = True Then
            If txtAnswer.Text = "16" Then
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
        ' A count of 3 can only come from the increment above, because the reveal always resets it
        ' to 0 in the same call.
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
            c3 = 1
        Else
            c3 = 0
        End If

    End Sub
#End Region

#Region "Eights 3"
    ''' <summary>
    ''' Expects "24", eight times three, and records the outcome in c4.
    ''' </summary>
    Private Sub Eights3()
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
            ' Clearing non-numeric text also means the c4 check at the end sees an empty box and
            ' records 0.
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
            c4 = 1
        Else
            c4 = 0
        End If

    End Sub
#End Region

#Region "Eights 4"
    ''' <summary>
    ''' Expects "32", eight times four, and records the outcome in c5. The literal appears three
    ''' times: in the check, in the reveal text and in the flag test.
    ''' </summary>
    Private Sub Eights4()
        If IsNumeric(txtAnswer.Text) = True Then
            If txtAnswer.Text = "32" Then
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
            lblAnswer.Text = "32"
            ' Resetting here, rather than on a correct answer, means a correct answer after one or
            ' two misses leaves the count at 1 or 2.
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If

        If txtAnswer.Text = "32" Then
            c5 = 1
        Else
            c5 = 0
        End If

    End Sub
#End Region

#Region "Eights 5"
    ''' <summary>
    ''' Expects "40", eight times five, and records the outcome in c6.
    ''' </summary>
    Private Sub Eights5()
        If IsNumeric(txtAnswer.Text) = True Then
            If txtAnswer.Text = "40" Then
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
        ' When the count is 1 or 2, this branch is skipped and lblAnswer is hidden instead.
        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer
            lblAnswer.Visible = True
            lblAnswer.Text = "40"
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If

        If txtAnswer.Text = "40" Then
            c6 = 1
        Else
            c6 = 0
        End If

    End Sub
#End Region

#Region "Eights 6"
    ''' <summary>
    ''' Expects "48", eight times six, and records the outcome in c7.
    ''' </summary>
    Private Sub Eights6()
        If IsNumeric(txtAnswer.Text) = True Then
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
        ' Entering "48" on the third try is matched first, so the count stays at 2 and no reveal
        ' happens.
        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer
            lblAnswer.Visible = True
            lblAnswer.Text = "48"
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If

        If txtAnswer.Text = "48" Then
            c7 = 1
        Else
            c7 = 0
        End If

    End Sub
#End Region

#Region "Eights 7"
    ''' <summary>
    ''' Expects "56", eight times seven, and records the outcome in c8.
    ''' </summary>
    Private Sub Eights7()
        If IsNumeric(txtAnswer.Text) = True Then
            If txtAnswer.Text = "56" Then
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
            ' A non-numeric entry skips the miss ladder entirely, so lblCount cannot reach 3 on
            ' this call unless it already held 3.
            txtAnswer.Clear()
            txtAnswer.Focus()
        End If
        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer
            lblAnswer.Visible = True
            lblAnswer.Text = "56"
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If

        If txtAnswer.Text = "56" Then
            c8 = 1
        Else
            c8 = 0
        End If

    End Sub
#End Region

#Region "Eights 8"
    ''' <summary>
    ''' Expects "64", eight times eight, and records the outcome in c9.
    ''' </summary>
    Private Sub Eights8()
        If IsNumeric(txtAnswer.Text) = True Then
            If txtAnswer.Text = "64" Then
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
        ' Besides showing the product, the reveal disables txtAnswer and btnEnter and shows
        ' btnNext, the same end state as a correct answer.
        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer
            lblAnswer.Visible = True
            lblAnswer.Text = "64"
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If

        If txtAnswer.Text = "64" Then
            c9 = 1
        Else
            c9 = 0
        End If

    End Sub
#End Region

#Region "Eights 9"
    ''' <summary>
    ''' Expects "72", eight times nine, and records the outcome in c10.
    ''' </summary>
    Private Sub Eights9()
        If IsNumeric(txtAnswer.Text) = True Then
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

        ' After a correct entry the box is disabled but still holds "72", so this test gives 1.
        If txtAnswer.Text = "72" Then
            c10 = 1
        Else
            c10 = 0
        End If

    End Sub
#End Region

#Region "Eights 10"
    ''' <summary>
    ''' Expects "80", eight times ten, and records the outcome in c11.
    ''' </summary>
    Private Sub Eights10()
        If IsNumeric(txtAnswer.Text) = True Then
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
                lblCount.Text += 1
            End If
        Else
            txtAnswer.Clear()
            txtAnswer.Focus()
        End If
        ' The reveal block runs after both the numeric and non-numeric paths, so it also re-checks
        ' the count left over from earlier calls.
        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer
            lblAnswer.Visible = True
            lblAnswer.Text = "80"
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If

        If txtAnswer.Text = "80" Then
            c11 = 1
        Else
            c11 = 0
        End If

    End Sub
#End Region

#Region "Eights 11"
    ''' <summary>
    ''' Expects "88", eight times eleven, and records the outcome in c12.
    ''' </summary>
    Private Sub Eights11()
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
        ' Three misses leave the box holding the last wrong entry while "88" is shown in
        ' lblAnswer.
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

        If txtAnswer.Text = "88" Then
            c12 = 1
        Else
            c12 = 0
        End If

    End Sub
#End Region

#Region "Eights 12"
    ''' <summary>
    ''' Expects "96", eight times twelve. It writes c13, the same flag Sevens12 writes, so whichever
    ''' of the two runs last decides that flag's value.
    ''' </summary>
    Private Sub Eights12()
        If IsNumeric(txtAnswer.Text) = True Then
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

        ' The flag is 1 only when the box still reads exactly "96" at the end of this call.
        If txtAnswer.Text = "96" Then
            c13 = 1
        Else
            c13 = 0
        End If

    End Sub
#End Region

End Class
