' Checks a typed answer against one fixed product per method (six times 11 and 12, seven times 0
' through 11) and drives the quiz form's feedback from the result. Each method reads txtAnswer,
' sets a picture in picShow, and uses the text of lblCount as a miss counter that all of them
' share. Numeric wrong answers raise the counter, and when it reaches 3 the expected answer is
' revealed in lblAnswer and the counter returns to 0. A correct answer or a reveal disables
' txtAnswer and btnEnter and shows btnNext, and the input stays disabled until other code turns it
' back on. Each method ends by setting one c flag to 1 only when the box still holds the expected
' answer.
Partial Public Class frmMain
    ''' <summary>
    ''' Handles one press of Enter for 6 × 11, whose expected reply is the exact string "66".
    ''' lblCount is reset only on a reveal, so a question answered correctly after one or two misses
    ''' leaves the count above 0, and the next question starts with fewer tries left.
    ''' </summary>
    Private Sub Sixes11()
        ' IsNumeric screens out blank and non-numeric text. Such input is cleared further down and
        ' never counts as a miss.
        If IsNumeric(txtAnswer.Text) Then
            'check if it is 66
            If txtAnswer.Text = "66" Then
                'picture correct
                picShow.Image = My.Resources.correct
                'show buttons next
                btnNext.Visible = True
                'disable buttons
                txtAnswer.Enabled = False
                ' With both the box and Enter disabled, btnNext is the only way left to move on.
                btnEnter.Enabled = False

            Else
                'check counter
                If lblCount.Text = 0 Then
                    ' The match is an exact string compare, so text like "066" or " 66" passes
                    ' IsNumeric but still lands here as a miss. The string-to-number comparison
                    ' needs Option Strict off. The first miss (count 0) shows the plain incorrect
                    ' picture.
                    picShow.Image = My.Resources.incorrect
                    txtAnswer.Focus()
                    ' Selecting the wrong text means the next digits typed replace it instead of
                    ' being appended.
                    txtAnswer.SelectAll()
                ElseIf lblCount.Text = 1 Then
                    ' The second miss (count 1) shows incorrect2. A third miss (count 2) matches
                    ' neither branch and leaves the picture alone, because the reveal below
                    ' replaces it in the same call.
                    picShow.Image = My.Resources.incorrect2
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                End If
                ' Text + 1 converts the label text to a number, adds 1, and stores the sum back as
                ' text, so "2" becomes "3". Label text that is not a number would throw here and
                ' in the comparisons above.
                lblCount.Text += 1
            End If
        Else
            ' Non-numeric entry: the box is emptied and refocused, and the counter keeps its
            ' value.
            txtAnswer.Clear()
            txtAnswer.Focus()
        End If

        'check counter
        If lblCount.Text = 3 Then
            ' This check runs on every press, whichever branch ran above. The count reaches 3 only
            ' on the third numeric miss (0→1, 1→2, 2→3); a correct answer never increments it.
            picShow.Image = My.Resources.answer
            lblAnswer.Visible = True
            ' The expected answer is written here as well as in the compare above, so both must
            ' change together.
            lblAnswer.Text = "66"
            ' Resetting to 0 gives the next question a fresh allowance of three misses.
            lblCount.Text = 0
            'show buttons next
            btnNext.Visible = True
            'disable buttons
            txtAnswer.Enabled = False
            ' The reveal locks input exactly as a correct answer does, so the form looks the same
            ' to the next step apart from lblAnswer.
            btnEnter.Enabled = False
        Else
            ' Any press that does not reach 3 keeps lblAnswer hidden.
            lblAnswer.Visible = False
        End If

        'counter for finished sixes
        If txtAnswer.Text = "66" Then
            ' After a reveal the box still holds the last wrong reply, and after non-numeric input
            ' it is empty, so c12 ends at 0 in both cases. Only a correct reply leaves 1.
            c12 = 1
        Else
            c12 = 0
        End If
    End Sub
    ''' <summary>
    ''' Same flow as Sixes11 for 6 × 12, with expected text "72" and result flag c13.
    ''' </summary>
    Private Sub Sixes12()
        If IsNumeric(txtAnswer.Text) Then
            'check if it is 72
            If txtAnswer.Text = "72" Then
                'picture correct
                picShow.Image = My.Resources.correct
                'show buttons next
                btnNext.Visible = True
                'disable buttons
                txtAnswer.Enabled = False
                ' Input is locked only on a match. A wrong reply leaves the box enabled for
                ' another try.
                btnEnter.Enabled = False

            Else
                'check counter
                If lblCount.Text = 0 Then
                    ' Count 0 means no miss on this question yet, unless an earlier question left
                    ' a count behind.
                    picShow.Image = My.Resources.incorrect
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                ElseIf lblCount.Text = 1 Then
                    picShow.Image = My.Resources.incorrect2
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                End If
                ' Increments for every numeric miss, including the third one that triggers the
                ' reveal below.
                lblCount.Text += 1
            End If
        Else
            ' A cleared box is also why c13 is set to 0 after a non-numeric press.
            txtAnswer.Clear()
            txtAnswer.Focus()
        End If

        'check counter
        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer
            lblAnswer.Visible = True
            lblAnswer.Text = "72"
            ' The counter returns to 0 only here, after the third miss, never after a correct
            ' answer.
            lblCount.Text = 0
            'show buttons next
            btnNext.Visible = True
            'disable buttons
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If

        'counter for finished sixes
        If txtAnswer.Text = "72" Then
            ' Reflects only the final state of the box after this press, not how many tries it
            ' took.
            c13 = 1
        Else
            c13 = 0
        End If
    End Sub
    ''' <summary>
    ''' Checks 7 × 0, expected text "0". Numeric text such as "00" or "-0" passes IsNumeric but
    ''' differs from "0", so it counts as a miss. Sets c1.
    ''' </summary>
    Private Sub Sevens0()
        If IsNumeric(txtAnswer.Text) Then
            'check if it is 0
            If txtAnswer.Text = "0" Then
                'picture correct
                picShow.Image = My.Resources.correct
                'show buttons next
                btnNext.Visible = True
                'disable buttons
                txtAnswer.Enabled = False
                ' From here the only route forward is btnNext.
                btnEnter.Enabled = False

            Else
                'check counter
                If lblCount.Text = 0 Then
                    picShow.Image = My.Resources.incorrect
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                ElseIf lblCount.Text = 1 Then
                    ' Reached only on the second numeric miss, so incorrect2 marks one try left.
                    picShow.Image = My.Resources.incorrect2
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                End If
                ' Example: after two misses the label reads "2". This third miss makes it "3", and
                ' the block below then reveals "0".
                lblCount.Text += 1
            End If
        Else
            txtAnswer.Clear()
            txtAnswer.Focus()
        End If

        'check counter
        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer
            lblAnswer.Visible = True
            ' The revealed text is the same literal the compare checks against.
            lblAnswer.Text = "0"
            lblCount.Text = 0
            'show buttons next
            btnNext.Visible = True
            'disable buttons
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If

        'counter for finished sevens
        If txtAnswer.Text = "0" Then
            ' c1 is the flag for this question. It is 1 only if the box still reads exactly "0".
            c1 = 1
        Else
            c1 = 0
        End If
    End Sub
    ''' <summary>
    ''' Checks 7 × 1, expected text "7", recording the result in c2.
    ''' </summary>
    Private Sub Sevens1()
        If IsNumeric(txtAnswer.Text) Then
            'check if it is 7
            If txtAnswer.Text = "7" Then
                'picture correct
                picShow.Image = My.Resources.correct
                'show buttons next
                btnNext.Visible = True
                'disable buttons
                txtAnswer.Enabled = False
                btnEnter.Enabled = False

            Else
                'check counter
                If lblCount.Text = 0 Then
                    picShow.Image = My.Resources.incorrect
                    txtAnswer.Focus()
                    ' Focus returns to the box so the student can retype without clicking.
                    txtAnswer.SelectAll()
                ElseIf lblCount.Text = 1 Then
                    picShow.Image = My.Resources.incorrect2
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                End If
                ' Non-numeric presses never reach this line, so they cost no try.
                lblCount.Text += 1
            End If
        Else
            txtAnswer.Clear()
            txtAnswer.Focus()
        End If

        'check counter
        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer
            lblAnswer.Visible = True
            lblAnswer.Text = "7"
            ' Cleared to 0 so the shared counter does not carry a reveal into the next question.
            lblCount.Text = 0
            'show buttons next
            btnNext.Visible = True
            'disable buttons
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If

        'counter for finished sevens
        If txtAnswer.Text = "7" Then
            ' A revealed answer does not count: the box still holds the wrong reply, giving 0.
            c2 = 1
        Else
            c2 = 0
        End If
    End Sub
    ''' <summary>
    ''' Checks 7 × 2, expected text "14", recording the result in c3.
    ''' </summary>
    Private Sub Sevens2()
        If IsNumeric(txtAnswer.Text) Then
            'check if it is 14
            If txtAnswer.Text = "14" Then
                'picture correct
                picShow.Image = My.Resources.correct
                'show buttons next
                btnNext.Visible = True
                'disable buttons
                txtAnswer.Enabled = False
                btnEnter.Enabled = False

            Else
                'check counter
                If lblCount.Text = 0 Then
                    picShow.Image = My.Resources.incorrect
                    txtAnswer.Focus()
                    ' Select-all keeps the wrong reply visible while making it easy to overwrite.
                    txtAnswer.SelectAll()
                ElseIf lblCount.Text = 1 Then
                    picShow.Image = My.Resources.incorrect2
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                End If
                ' For example, a first wrong "12" moves the label from "0" to "1" and shows the
                ' incorrect picture.
                lblCount.Text += 1
            End If
        Else
            txtAnswer.Clear()
            txtAnswer.Focus()
        End If

        'check counter
        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer
            lblAnswer.Visible = True
            ' Shown only after three numeric misses on this question, counting any misses left
            ' over from earlier.
            lblAnswer.Text = "14"
            lblCount.Text = 0
            'show buttons next
            btnNext.Visible = True
            'disable buttons
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If

        'counter for finished sevens
        If txtAnswer.Text = "14" Then
            ' c3 is set on every press, not just the last one, so a later press overwrites it.
            c3 = 1
        Else
            c3 = 0
        End If
    End Sub
    ''' <summary>
    ''' Checks 7 × 3, expected text "21", recording the result in c4.
    ''' </summary>
    Private Sub Sevens3()
        If IsNumeric(txtAnswer.Text) Then
            'check if it is 21
            If txtAnswer.Text = "21" Then
                'picture correct
                picShow.Image = My.Resources.correct
                'show buttons next
                btnNext.Visible = True
                'disable buttons
                txtAnswer.Enabled = False
                btnEnter.Enabled = False

            Else
                'check counter
                If lblCount.Text = 0 Then
                    picShow.Image = My.Resources.incorrect
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                ElseIf lblCount.Text = 1 Then
                    picShow.Image = My.Resources.incorrect2
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                End If
                ' The sum is written back as text, so lblCount always shows the current number of
                ' misses.
                lblCount.Text += 1
            End If
        Else
            txtAnswer.Clear()
            txtAnswer.Focus()
        End If

        'check counter
        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer
            lblAnswer.Visible = True
            lblAnswer.Text = "21"
            ' Clearing the counter happens after the reveal has read it, which is why both can sit
            ' in the same block.
            lblCount.Text = 0
            'show buttons next
            btnNext.Visible = True
            'disable buttons
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If

        'counter for finished sevens
        If txtAnswer.Text = "21" Then
            ' Only a reply identical to "21" sets c4 to 1.
            c4 = 1
        Else
            c4 = 0
        End If
    End Sub
    ''' <summary>
    ''' Checks 7 × 4, expected text "28", recording the result in c5.
    ''' </summary>
    Private Sub Sevens4()
        If IsNumeric(txtAnswer.Text) Then
            'check if it is 28
            If txtAnswer.Text = "28" Then
                'picture correct
                picShow.Image = My.Resources.correct
                'show buttons next
                btnNext.Visible = True
                'disable buttons
                txtAnswer.Enabled = False
                btnEnter.Enabled = False

            Else
                'check counter
                If lblCount.Text = 0 Then
                    picShow.Image = My.Resources.incorrect
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                ElseIf lblCount.Text = 1 Then
                    picShow.Image = My.Resources.incorrect2
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                End If
                ' A third numeric miss takes the count from "2" to "3" here, with no picture
                ' change until the reveal below.
                lblCount.Text += 1
            End If
        Else
            txtAnswer.Clear()
            txtAnswer.Focus()
        End If

        'check counter
        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer
            lblAnswer.Visible = True
            lblAnswer.Text = "28"
            ' After this reset, the next question starts counting misses from 0.
            lblCount.Text = 0
            'show buttons next
            btnNext.Visible = True
            'disable buttons
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If

        'counter for finished sevens
        If txtAnswer.Text = "28" Then
            ' With a non-numeric press the box was cleared above, so c5 becomes 0.
            c5 = 1
        Else
            c5 = 0
        End If
    End Sub
    ''' <summary>
    ''' Checks 7 × 5, expected text "35", recording the result in c6.
    ''' </summary>
    Private Sub Sevens5()
        If IsNumeric(txtAnswer.Text) Then
            'check if it is 35
            If txtAnswer.Text = "35" Then
                'picture correct
                picShow.Image = My.Resources.correct
                'show buttons next
                btnNext.Visible = True
                'disable buttons
                txtAnswer.Enabled = False
                btnEnter.Enabled = False

            Else
                'check counter
                If lblCount.Text = 0 Then
                    picShow.Image = My.Resources.incorrect
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                ElseIf lblCount.Text = 1 Then
                    picShow.Image = My.Resources.incorrect2
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                End If
                ' For example, replies "30", "36" and "34" take the count 0→1→2→3, and the third
                ' one reveals "35".
                lblCount.Text += 1
            End If
        Else
            txtAnswer.Clear()
            txtAnswer.Focus()
        End If

        'check counter
        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer
            lblAnswer.Visible = True
            lblAnswer.Text = "35"
            ' The counter goes back to 0 while the disabled box keeps the last wrong reply.
            lblCount.Text = 0
            'show buttons next
            btnNext.Visible = True
            'disable buttons
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If

        'counter for finished sevens
        If txtAnswer.Text = "35" Then
            ' c6 stays 0 after a reveal, so it counts only answers the student typed correctly.
            c6 = 1
        Else
            c6 = 0
        End If
    End Sub
    ''' <summary>
    ''' Checks 7 × 6, expected text "42", recording the result in c7.
    ''' </summary>
    Private Sub Sevens6()
        If IsNumeric(txtAnswer.Text) Then
            'check if it is 42
            If txtAnswer.Text = "42" Then
                'picture correct
                picShow.Image = My.Resources.correct
                'show buttons next
                btnNext.Visible = True
                'disable buttons
                txtAnswer.Enabled = False
                btnEnter.Enabled = False

            Else
                'check counter
                If lblCount.Text = 0 Then
                    picShow.Image = My.Resources.incorrect
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                ElseIf lblCount.Text = 1 Then
                    picShow.Image = My.Resources.incorrect2
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                End If
                ' Each numeric miss adds exactly one. Blank or non-numeric presses are handled in
                ' the Else below and add nothing.
                lblCount.Text += 1
            End If
        Else
            txtAnswer.Clear()
            txtAnswer.Focus()
        End If

        'check counter
        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer
            lblAnswer.Visible = True
            ' The expected answer appears twice in this method, here and in the compare at the
            ' top.
            lblAnswer.Text = "42"
            lblCount.Text = 0
            'show buttons next
            btnNext.Visible = True
            'disable buttons
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If

        'counter for finished sevens
        If txtAnswer.Text = "42" Then
            ' c7 records only whether the box now holds "42".
            c7 = 1
        Else
            c7 = 0
        End If
    End Sub
    ''' <summary>
    ''' Checks 7 × 7, expected text "49", recording the result in c8.
    ''' </summary>
    Private Sub Sevens7()
        If IsNumeric(txtAnswer.Text) Then
            'check if it is 49
            If txtAnswer.Text = "49" Then
                'picture correct
                picShow.Image = My.Resources.correct
                'show buttons next
                btnNext.Visible = True
                'disable buttons
                txtAnswer.Enabled = False
                btnEnter.Enabled = False

            Else
                'check counter
                If lblCount.Text = 0 Then
                    picShow.Image = My.Resources.incorrect
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                ElseIf lblCount.Text = 1 Then
                    picShow.Image = My.Resources.incorrect2
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                End If
                ' Because the count outlives the question, it can already be 1 or 2 on the first
                ' miss here.
                lblCount.Text += 1
            End If
        Else
            txtAnswer.Clear()
            txtAnswer.Focus()
        End If

        'check counter
        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer
            lblAnswer.Visible = True
            lblAnswer.Text = "49"
            ' Resetting here rather than on a correct answer means only a reveal clears the shared
            ' count.
            lblCount.Text = 0
            'show buttons next
            btnNext.Visible = True
            'disable buttons
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If

        'counter for finished sevens
        If txtAnswer.Text = "49" Then
            ' A correct first reply and a correct third reply both give c8 = 1.
            c8 = 1
        Else
            c8 = 0
        End If
    End Sub
    ''' <summary>
    ''' Checks 7 × 8, expected text "56", recording the result in c9.
    ''' </summary>
    Private Sub Sevens8()
        If IsNumeric(txtAnswer.Text) Then
            'check if it is 56
            If txtAnswer.Text = "56" Then
                'picture correct
                picShow.Image = My.Resources.correct
                'show buttons next
                btnNext.Visible = True
                'disable buttons
                txtAnswer.Enabled = False
                btnEnter.Enabled = False

            Else
                'check counter
                If lblCount.Text = 0 Then
                    picShow.Image = My.Resources.incorrect
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                ElseIf lblCount.Text = 1 Then
                    picShow.Image = My.Resources.incorrect2
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                End If
                ' The label text is converted to a number and the sum stored back as text, as in
                ' the methods above.
                lblCount.Text += 1
            End If
        Else
            txtAnswer.Clear()
            txtAnswer.Focus()
        End If

        'check counter
        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer
            lblAnswer.Visible = True
            lblAnswer.Text = "56"
            ' After a reveal the answer picture, lblAnswer and btnNext are all showing, and input
            ' is locked.
            lblCount.Text = 0
            'show buttons next
            btnNext.Visible = True
            'disable buttons
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If

        'counter for finished sevens
        If txtAnswer.Text = "56" Then
            ' c9 ends at 0 after a reveal because "56" was never typed.
            c9 = 1
        Else
            c9 = 0
        End If
    End Sub
    ''' <summary>
    ''' Checks 7 × 9, expected text "63", recording the result in c10.
    ''' </summary>
    Private Sub Sevens9()
        If IsNumeric(txtAnswer.Text) Then
            'check if it is 63
            If txtAnswer.Text = "63" Then
                'picture correct
                picShow.Image = My.Resources.correct
                'show buttons next
                btnNext.Visible = True
                'disable buttons
                txtAnswer.Enabled = False
                btnEnter.Enabled = False

            Else
                'check counter
                If lblCount.Text = 0 Then
                    picShow.Image = My.Resources.incorrect
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                ElseIf lblCount.Text = 1 Then
                    picShow.Image = My.Resources.incorrect2
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                End If
                ' The reveal test below runs right after this increment, so the third miss
                ' triggers it in the same press.
                lblCount.Text += 1
            End If
        Else
            txtAnswer.Clear()
            txtAnswer.Focus()
        End If

        'check counter
        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer
            lblAnswer.Visible = True
            lblAnswer.Text = "63"
            ' Clearing the count lets the next question allow three fresh misses.
            lblCount.Text = 0
            'show buttons next
            btnNext.Visible = True
            'disable buttons
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If

        'counter for finished sevens
        If txtAnswer.Text = "63" Then
            ' c10 depends only on the box text after this press.
            c10 = 1
        Else
            c10 = 0
        End If
    End Sub
    ''' <summary>
    ''' Checks 7 × 10, expected text "70", recording the result in c11.
    ''' </summary>
    Private Sub Sevens10()
        If IsNumeric(txtAnswer.Text) Then
            'check if it is 70
            If txtAnswer.Text = "70" Then
                'picture correct
                picShow.Image = My.Resources.correct
                'show buttons next
                btnNext.Visible = True
                'disable buttons
                txtAnswer.Enabled = False
                btnEnter.Enabled = False

            Else
                'check counter
                If lblCount.Text = 0 Then
                    picShow.Image = My.Resources.incorrect
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                ElseIf lblCount.Text = 1 Then
                    picShow.Image = My.Resources.incorrect2
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                End If
                ' Example: a wrong "07" is numeric but differs from "70", so it counts here as a
                ' miss.
                lblCount.Text += 1
            End If
        Else
            txtAnswer.Clear()
            txtAnswer.Focus()
        End If

        'check counter
        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer
            lblAnswer.Visible = True
            lblAnswer.Text = "70"
            ' The counter is reset while lblAnswer stays visible until a later press that does not
            ' reach 3.
            lblCount.Text = 0
            'show buttons next
            btnNext.Visible = True
            'disable buttons
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If

        'counter for finished sevens
        If txtAnswer.Text = "70" Then
            ' Only an exact "70" left in the box sets c11 to 1.
            c11 = 1
        Else
            c11 = 0
        End If
    End Sub
    ''' <summary>
    ''' Checks 7 × 11, expected text "77", and writes its result into c12.
    ''' </summary>
    Private Sub Sevens11()
        If IsNumeric(txtAnswer.Text) Then
            'check if it is 77
            If txtAnswer.Text = "77" Then
                'picture correct
                picShow.Image = My.Resources.correct
                'show buttons next
                btnNext.Visible = True
                'disable buttons
                txtAnswer.Enabled = False
                btnEnter.Enabled = False

            Else
                'check counter
                If lblCount.Text = 0 Then
                    picShow.Image = My.Resources.incorrect
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                ElseIf lblCount.Text = 1 Then
                    picShow.Image = My.Resources.incorrect2
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                End If
                ' The third numeric miss makes this "3", and the block below then reveals "77".
                lblCount.Text += 1
            End If
        Else
            txtAnswer.Clear()
            txtAnswer.Focus()
        End If

        'check counter
        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer
            lblAnswer.Visible = True
            lblAnswer.Text = "77"
            ' Reset before leaving, so the shared counter starts the next question at 0.
            lblCount.Text = 0
            'show buttons next
            btnNext.Visible = True
            'disable buttons
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If

        'counter for finished sevens
        If txtAnswer.Text = "77" Then
            ' After a reveal the box holds the last wrong reply, so this gives 0. Only a typed
            ' "77" gives 1.
            c12 = 1
        Else
            c12 = 0
        End If
    End Sub


End Class
