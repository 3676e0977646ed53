Partial Public Class frmMain
    ' Both timers tick in the same clock tick, and a plain New Random takes its seed from the clock
    ' on the .NET Framework, so each generator gets its own seed from this one.
    Private rndSeed As New Random

    Private Sub tmrTop_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrTop.Tick
        Dim rndNumTop As New Random(rndSeed.Next())
        For loop1 = 1 To 1
            ' Next excludes its upper bound, so this yields 1 through 12.
            lblNumTop.Text = rndNumTop.Next(1, 13)
            tmrTop.Stop()
        Next
    End Sub

    Private Sub tmrBottom_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrBottom.Tick
        Dim rndNumBottom As New Random(rndSeed.Next())
        For loop1 = 1 To 10
            ' The bound 13 is excluded, giving 0 through 12.
            lblNumBottom.Text = rndNumBottom.Next(0, 13)
            tmrBottom.Stop()
        Next

        ' Both labels are revealed here, when the bottom timer fires, whether or not the top timer
        ' has fired.
        lblNumTop.Visible = True
        lblNumBottom.Visible = True
    End Sub


End Class
