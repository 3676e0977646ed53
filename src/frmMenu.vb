''' <summary>
''' Starts a round on the default instance of frmMain from a menu of radio buttons, then hides the
''' menu. Each fixed choice from radMult1 to radMult12 puts its own number, 1 to 12, in frmMain's
''' top label and 0 in the bottom one. The random choice draws both numbers instead. Each branch
''' also clears the picture, the typed answer and both answer labels, enables typing and entering,
''' and hides btnNext. A second button opens frmPractice as a modal dialog.
''' </summary>
Public Class frmMenu

    ''' <summary>
    ''' Each radio button is tested in its own If. When none is checked, only lblCount is reset and
    ''' frmMain is never shown.
    ''' </summary>
    Private Sub btnGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGo.Click

        ' Every fixed branch follows this pattern and differs only in the number written to
        ' lblNumTop. For example, radMult7 shows top "7" and bottom "0".
        If radMult1.Checked Then
            ' Show comes before the field updates and before Focus. Focus has no effect while the
            ' control is not visible.
            frmMain.Show()
            Me.Hide()
            ' The top number is stored only as label text, so frmMain has to read it back from
            ' lblNumTop.
            frmMain.lblNumTop.Text = ("1")
            frmMain.lblNumBottom.Text = ("0")
            ' Clearing the image and both answer labels removes any result shown from the previous
            ' round.
            frmMain.picShow.Image = Nothing
            frmMain.txtAnswer.Clear()
            frmMain.lblAnswerCorrect.Text = ""
            frmMain.lblAnswer.Text = ""
            ' Input may have been disabled at the end of a previous round, so it is switched back
            ' on here.
            frmMain.txtAnswer.Enabled = True
            frmMain.btnEnter.Enabled = True
            ' btnNext stays hidden until frmMain shows it again, so a new round starts with only
            ' Enter available.
            frmMain.btnNext.Visible = False
            frmMain.txtAnswer.Focus()
        End If

        If radMult2.Checked Then
            frmMain.Show()
            Me.Hide()
            frmMain.lblNumTop.Text = ("2")
            frmMain.lblNumBottom.Text = ("0")
            frmMain.picShow.Image = Nothing
            frmMain.txtAnswer.Clear()
            frmMain.lblAnswerCorrect.Text = ""
            frmMain.lblAnswer.Text = ""
            frmMain.txtAnswer.Enabled = True
            frmMain.btnEnter.Enabled = True
            frmMain.btnNext.Visible = False
            frmMain.txtAnswer.Focus()
        End If

        If radMult3.Checked Then
            frmMain.Show()
            Me.Hide()
            frmMain.lblNumTop.Text = ("3")
            frmMain.lblNumBottom.Text = ("0")
            frmMain.picShow.Image = Nothing
            frmMain.txtAnswer.Clear()
            frmMain.lblAnswerCorrect.Text = ""
            frmMain.lblAnswer.Text = ""
            frmMain.txtAnswer.Enabled = True
            frmMain.btnEnter.Enabled = True
            frmMain.btnNext.Visible = False
            frmMain.txtAnswer.Focus()
        End If

        If radMult4.Checked Then
            frmMain.Show()
            Me.Hide()
            frmMain.lblNumTop.Text = ("4")
            frmMain.lblNumBottom.Text = ("0")
            frmMain.picShow.Image = Nothing
            frmMain.txtAnswer.Clear()
            frmMain.lblAnswerCorrect.Text = ""
            frmMain.lblAnswer.Text = ""
            frmMain.txtAnswer.Enabled = True
            frmMain.btnEnter.Enabled = True
            frmMain.btnNext.Visible = False
            frmMain.txtAnswer.Focus()
        End If

        If radMult5.Checked Then
            frmMain.Show()
            Me.Hide()
            frmMain.lblNumTop.Text = ("5")
            frmMain.lblNumBottom.Text = ("0")
            frmMain.picShow.Image = Nothing
            frmMain.txtAnswer.Clear()
            frmMain.lblAnswerCorrect.Text = ""
            frmMain.lblAnswer.Text = ""
            ' Here btnEnter is enabled before txtAnswer, unlike most branches. Both are set before
            ' Focus, so the order has no effect.
            frmMain.btnEnter.Enabled = True
            frmMain.txtAnswer.Enabled = True
            frmMain.btnNext.Visible = False
            frmMain.txtAnswer.Focus()
        End If

        If radMult6.Checked Then
            frmMain.Show()
            Me.Hide()
            frmMain.lblNumTop.Text = ("6")
            frmMain.lblNumBottom.Text = ("0")
            frmMain.picShow.Image = Nothing
            frmMain.txtAnswer.Clear()
            frmMain.lblAnswerCorrect.Text = ""
            frmMain.lblAnswer.Text = ""
            frmMain.txtAnswer.Enabled = True
            frmMain.btnEnter.Enabled = True
            frmMain.btnNext.Visible = False
            frmMain.txtAnswer.Focus()
        End If

        If radMult7.Checked Then
            frmMain.Show()
            Me.Hide()
            frmMain.lblNumTop.Text = ("7")
            frmMain.lblNumBottom.Text = ("0")
            frmMain.picShow.Image = Nothing
            frmMain.txtAnswer.Clear()
            frmMain.lblAnswerCorrect.Text = ""
            frmMain.lblAnswer.Text = ""
            frmMain.txtAnswer.Enabled = True
            frmMain.btnEnter.Enabled = True
            frmMain.btnNext.Visible = False
            frmMain.txtAnswer.Focus()
        End If

        If radMult8.Checked Then
            frmMain.Show()
            Me.Hide()
            frmMain.lblNumTop.Text = ("8")
            frmMain.lblNumBottom.Text = ("0")
            frmMain.picShow.Image = Nothing
            frmMain.txtAnswer.Clear()
            frmMain.lblAnswerCorrect.Text = ""
            frmMain.lblAnswer.Text = ""
            frmMain.btnEnter.Enabled = True
            frmMain.txtAnswer.Enabled = True
            frmMain.btnNext.Visible = False
            frmMain.txtAnswer.Focus()
        End If

        If radMult9.Checked Then
            frmMain.Show()
            Me.Hide()
            frmMain.lblNumTop.Text = ("9")
            frmMain.lblNumBottom.Text = ("0")
            frmMain.picShow.Image = Nothing
            frmMain.txtAnswer.Clear()
            frmMain.lblAnswerCorrect.Text = ""
            frmMain.lblAnswer.Text = ""
            frmMain.txtAnswer.Enabled = True
            frmMain.btnEnter.Enabled = True
            frmMain.btnNext.Visible = False
            frmMain.txtAnswer.Focus()
        End If

        If radMult10.Checked Then
            frmMain.Show()
            Me.Hide()
            frmMain.lblNumTop.Text = ("10")
            frmMain.lblNumBottom.Text = ("0")
            frmMain.picShow.Image = Nothing
            frmMain.txtAnswer.Clear()
            frmMain.lblAnswerCorrect.Text = ""
            frmMain.lblAnswer.Text = ""
            frmMain.txtAnswer.Enabled = True
            frmMain.btnEnter.Enabled = True
            frmMain.btnNext.Visible = False
            frmMain.txtAnswer.Focus()
        End If

        If radMult11.Checked Then
            frmMain.Show()
            Me.Hide()
            frmMain.lblNumTop.Text = ("11")
            frmMain.lblNumBottom.Text = ("0")
            frmMain.picShow.Image = Nothing
            frmMain.txtAnswer.Clear()
            frmMain.lblAnswerCorrect.Text = ""
            frmMain.lblAnswer.Text = ""
            frmMain.txtAnswer.Enabled = True
            frmMain.btnEnter.Enabled = True
            frmMain.btnNext.Visible = False
            frmMain.txtAnswer.Focus()
        End If

        If radMult12.Checked Then
            frmMain.Show()
            Me.Hide()
            frmMain.lblNumTop.Text = ("12")
            frmMain.lblNumBottom.Text = ("0")
            frmMain.picShow.Image = Nothing
            frmMain.txtAnswer.Clear()
            frmMain.lblAnswerCorrect.Text = ""
            frmMain.lblAnswer.Text = ""
            frmMain.txtAnswer.Enabled = True
            frmMain.btnEnter.Enabled = True
            frmMain.btnNext.Visible = False
            frmMain.txtAnswer.Focus()
        End If

        ' This runs after whichever branch was taken, even when none was. The Integer 0 is
        ' converted to the text "0" by an implicit conversion.
        frmMain.lblCount.Text = 0
        Dim rng As Random = New Random()
        ' rng2 is seeded from rng: two New Random made in the same clock tick share a seed on the
        ' .NET Framework, and the top and bottom numbers would then be nearly equal.
        Dim rng2 As Random = New Random(rng.Next())

        ' Unlike the fixed choices, both numbers are drawn, so the bottom one is not always 0.
        If radRandom.Checked Then
            frmMain.Show()
            Me.Hide()
            ' The upper bound of Next is exclusive, so the top number falls in 1 to 12, matching
            ' the fixed choices.
            frmMain.lblNumTop.Text = (rng.Next(1, 13))
            ' The bottom number can be 0 to 12. A draw of 12 on top and 12 below gives the largest
            ' pair.
            frmMain.lblNumBottom.Text = (rng2.Next(0, 13))
            frmMain.picShow.Image = Nothing
            frmMain.txtAnswer.Clear()
            frmMain.lblAnswerCorrect.Text = ""
            frmMain.lblAnswer.Text = ""
            frmMain.txtAnswer.Enabled = True
            frmMain.btnEnter.Enabled = True
            frmMain.btnNext.Visible = False
            frmMain.txtAnswer.Focus()
        End If

    End Sub

    ''' <summary>
    ''' ShowDialog blocks this handler until frmPractice closes. Unlike btnGo, the menu is not
    ''' hidden, and the user returns to it afterwards.
    ''' </summary>
    Private Sub btnPractice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPractice.Click
        frmPractice.ShowDialog()
    End Sub
End Class
