Partial Public Class frmMain
    ''' <summary>
    ''' Feedback and the next-question button start hidden, so nothing about an answer shows before
    ''' the user submits one.
    ''' </summary>
    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblAnswer.Visible = False
        btnNext.Visible = False
        lblAnswerCorrect.Visible = False
    End Sub

    Private Sub btnEnter_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnEnter.Click
        ' Enter does nothing itself beyond calling Answer.
        Answer()
    End Sub

    'Goes back to the main menu
    Private Sub btnMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMenu.Click
        'Asks if the user is sure they want to leave
        Dim MsgBoxAnswer As DialogResult = MessageBox.Show("Are you sure you want to exit.", "Multiplication", MessageBoxButtons.YesNo)
        'If the user presses yes then the menu is shown
        If MsgBoxAnswer = DialogResult.Yes Then
            'shows the menu form
            frmMenu.Show()
            'hides this form
            Me.Hide()
        Else
            'If the user decides not to leave then the users text cursor is appeared in the answer box.
            txtAnswer.Focus()
        End If
    End Sub
End Class
