''' <summary>
''' Drives the program's own forms as a user would. My.Forms keeps one default instance of each
''' form per thread, so each test runs on a thread of its own and starts from new forms.
''' </summary>
Friend Module Ui

    Sub Run(ByVal body As Action)
        Dim failure As Exception = Nothing
        Dim worker As New Threading.Thread(
            Sub()
                Try
                    body()
                Catch ex As Exception
                    failure = ex
                Finally
                    For Each open As Form In Application.OpenForms.Cast(Of Form).ToArray()
                        open.Dispose()
                    Next
                End Try
            End Sub)
        worker.IsBackground = True
        worker.SetApartmentState(Threading.ApartmentState.STA)
        worker.Start()
        Assert.True(worker.Join(60000), "the program did not come back within a minute")
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>Runs act once, from the message loop that runs next on this thread.</summary>
    Sub Later(ByVal act As Action)
        Dim once As New Timer With {.Interval = 100}
        AddHandler once.Tick, Sub()
                                  once.Dispose()
                                  act()
                              End Sub
        once.Start()
    End Sub

    Function Modal() As Form
        Return Application.OpenForms.Cast(Of Form).Last(Function(open) open.Modal)
    End Function

    Sub Press(ByVal box As Form, ByVal choice As String)
        box.Controls.OfType(Of Button).Single(Function(b) b.Text.Replace("&", "") = choice).PerformClick()
    End Sub

    ''' <summary>Picks a choice on the menu and clicks Get Started; returns the quiz.</summary>
    Function Begin(ByVal pick As Func(Of frmMenu, RadioButton)) As frmMain
        Dim menu As frmMenu = My.Forms.frmMenu
        menu.Show()
        pick(menu).Checked = True
        menu.btnGo.PerformClick()
        Return My.Forms.frmMain
    End Function

    Sub Answer(ByVal quiz As frmMain, ByVal text As String)
        quiz.txtAnswer.Text = text
        quiz.btnEnter.PerformClick()
    End Sub

    Function Problem(ByVal quiz As frmMain) As String
        Return quiz.lblNumTop.Text & " x " & quiz.lblNumBottom.Text
    End Function

    ''' <summary>Each placeholder picture is one plain colour, which tells the pictures apart.</summary>
    Function Colour(ByVal picture As Image) As Color
        Return DirectCast(picture, Bitmap).GetPixel(0, 0)
    End Function

    ''' <summary>Lets the quiz's message loop run until both random timers have stopped.</summary>
    Sub WaitForTimers(ByVal quiz As frmMain)
        Dim giveUp As Date = Now.AddSeconds(5)
        While (quiz.tmrTop.Enabled OrElse quiz.tmrBottom.Enabled) AndAlso Now < giveUp
            Application.DoEvents()
            Threading.Thread.Sleep(2)
        End While
    End Sub
End Module
