' Builds a fixed-size Windows Forms screen for answering one multiplication fact at a time: two
' large empty labels with an "x" between them sit above the answer box txtAnswer, and the Ones
' routines grade what is typed there. Ones0 through Ones5 follow one pattern, each comparing the
' typed text with its own fixed answer. Each counts wrong tries in lblCount's text and swaps the
' picture in picShow; on a correct answer or a third miss it locks input and shows btnNext. Each
' routine then stores 1 or 0 in its paired field, c1 through c6. All of them share lblCount, so it
' must read 0 before a new fact's first try.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Thirteen integer flags. Here only c1 to c6 are written, one per Ones routine (c1 by Ones0,
    ''' c2 by Ones1, and so on), as 1 when the answer box still holds that routine's answer after
    ''' grading, else 0.
    ''' </summary>
    Private c1 As Integer
    Private c2 As Integer
    Private c3 As Integer
    Private c4 As Integer
    Private c5 As Integer
    Private c6 As Integer
    Private c7 As Integer
    Private c8 As Integer
    Private c9 As Integer
    Private c10 As Integer
    Private c11 As Integer
    Private c12 As Integer
    Private c13 As Integer

    ''' <summary>
    ''' Builds every control through InitializeComponent before the form is shown, so the grading
    ''' routines can rely on the controls existing.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes the base Form disposal run even if disposing the container throws;
        ' components owns the two timers, so they are released with it.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.btnMenu = New System.Windows.Forms.Button()
        Me.lblNumTop = New System.Windows.Forms.Label()
        Me.lblNumBottom = New System.Windows.Forms.Label()
        Me.txtAnswer = New System.Windows.Forms.TextBox()
        Me.btnEnter = New System.Windows.Forms.Button()
        Me.lblCount = New System.Windows.Forms.Label()
        Me.btnNext = New System.Windows.Forms.Button()
        Me.picShow = New System.Windows.Forms.PictureBox()
        Me.lblAnswer = New System.Windows.Forms.Label()
        Me.lblAnswerCorrect = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tmrTop = New System.Windows.Forms.Timer(Me.components)
        Me.tmrBottom = New System.Windows.Forms.Timer(Me.components)
        CType(Me.picShow, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnMenu
        '
        Me.btnMenu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMenu.Location = New System.Drawing.Point(12, 12)
        Me.btnMenu.Name = "btnMenu"
        Me.btnMenu.Size = New System.Drawing.Size(65, 23)
        Me.btnMenu.TabIndex = 16
        Me.btnMenu.Text = "Menu"
        Me.btnMenu.UseVisualStyleBackColor = True
        '
        'lblNumTop
        '
        Me.lblNumTop.AutoSize = True
        Me.lblNumTop.BackColor = System.Drawing.Color.Transparent
        Me.lblNumTop.Font = New System.Drawing.Font("Arial", 60.0!)
        Me.lblNumTop.Location = New System.Drawing.Point(354, 75)
        Me.lblNumTop.Name = "lblNumTop"
        Me.lblNumTop.Size = New System.Drawing.Size(0, 89)
        Me.lblNumTop.TabIndex = 14
        '
        'lblNumBottom
        '
        Me.lblNumBottom.AutoSize = True
        Me.lblNumBottom.BackColor = System.Drawing.Color.Transparent
        Me.lblNumBottom.Font = New System.Drawing.Font("Arial", 60.0!)
        Me.lblNumBottom.Location = New System.Drawing.Point(354, 169)
        Me.lblNumBottom.Name = "lblNumBottom"
        Me.lblNumBottom.Size = New System.Drawing.Size(0, 89)
        Me.lblNumBottom.TabIndex = 12
        '
        'txtAnswer
        '
        Me.txtAnswer.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAnswer.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAnswer.Location = New System.Drawing.Point(343, 263)
        Me.txtAnswer.Name = "txtAnswer"
        Me.txtAnswer.Size = New System.Drawing.Size(100, 56)
        Me.txtAnswer.TabIndex = 9
        Me.txtAnswer.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnEnter
        '
        Me.btnEnter.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEnter.Location = New System.Drawing.Point(300, 445)
        Me.btnEnter.Name = "btnEnter"
        Me.btnEnter.Size = New System.Drawing.Size(100, 40)
        Me.btnEnter.TabIndex = 10
        Me.btnEnter.Text = "Enter"
        Me.btnEnter.UseVisualStyleBackColor = True
        '
        'lblCount
        '
        Me.lblCount.AutoSize = True
        Me.lblCount.BackColor = System.Drawing.Color.White
        Me.lblCount.Location = New System.Drawing.Point(534, 242)
        Me.lblCount.Name = "lblCount"
        Me.lblCount.Size = New System.Drawing.Size(13, 13)
        Me.lblCount.TabIndex = 17
        Me.lblCount.Text = "0"
        '
        'btnNext
        '
        Me.btnNext.BackgroundImage = My.Resources.Resources.nextArrow
        Me.btnNext.Location = New System.Drawing.Point(425, 454)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(46, 23)
        Me.btnNext.TabIndex = 15
        Me.btnNext.UseVisualStyleBackColor = True
        '
        'picShow
        '
        Me.picShow.BackColor = System.Drawing.Color.Transparent
        Me.picShow.Location = New System.Drawing.Point(28, 43)
        Me.picShow.Name = "picShow"
        Me.picShow.Size = New System.Drawing.Size(205, 118)
        Me.picShow.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picShow.TabIndex = 18
        Me.picShow.TabStop = False
        '
        'lblAnswer
        '
        Me.lblAnswer.AutoSize = True
        Me.lblAnswer.BackColor = System.Drawing.Color.White
        Me.lblAnswer.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnswer.Location = New System.Drawing.Point(180, 98)
        Me.lblAnswer.Name = "lblAnswer"
        Me.lblAnswer.Size = New System.Drawing.Size(22, 24)
        Me.lblAnswer.TabIndex = 19
        Me.lblAnswer.Text = "0"
        '
        'lblAnswerCorrect
        '
        Me.lblAnswerCorrect.AutoSize = True
        Me.lblAnswerCorrect.BackColor = System.Drawing.Color.White
        Me.lblAnswerCorrect.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnswerCorrect.Location = New System.Drawing.Point(167, 66)
        Me.lblAnswerCorrect.Name = "lblAnswerCorrect"
        Me.lblAnswerCorrect.Size = New System.Drawing.Size(22, 24)
        Me.lblAnswerCorrect.TabIndex = 21
        Me.lblAnswerCorrect.Text = "0"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(301, 201)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 55)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = "x"
        '
        'tmrTop
        '
        Me.tmrTop.Interval = 10
        '
        'tmrBottom
        '
        Me.tmrBottom.Interval = 10
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImage = My.Resources.Resources.BgMain
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(492, 493)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblAnswerCorrect)
        Me.Controls.Add(Me.lblAnswer)
        Me.Controls.Add(Me.picShow)
        Me.Controls.Add(Me.lblCount)
        Me.Controls.Add(Me.btnMenu)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.lblNumTop)
        Me.Controls.Add(Me.lblNumBottom)
        Me.Controls.Add(Me.txtAnswer)
        Me.Controls.Add(Me.btnEnter)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmMain"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Multiplication"
        CType(Me.picShow, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    ''' <summary>
    ''' WithEvents lets handlers attach to these controls with Handles clauses; InitializeComponent
    ''' assigns each one.
    ''' </summary>
    Friend WithEvents btnMenu As System.Windows.Forms.Button
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents lblNumTop As System.Windows.Forms.Label
    Friend WithEvents lblNumBottom As System.Windows.Forms.Label
    Friend WithEvents txtAnswer As System.Windows.Forms.TextBox
    Friend WithEvents btnEnter As System.Windows.Forms.Button
    Friend WithEvents lblCount As System.Windows.Forms.Label
    Friend WithEvents picShow As System.Windows.Forms.PictureBox
    Friend WithEvents lblAnswer As System.Windows.Forms.Label
    Friend WithEvents lblAnswerCorrect As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tmrTop As System.Windows.Forms.Timer
    Friend WithEvents tmrBottom As System.Windows.Forms.Timer

#Region "Sub Ones"

    Private Sub Ones0()
        ' Non-numeric text, including an empty box, does not count as a try: the box is just
        ' cleared and refocused, and lblCount is left unchanged.
        If IsNumeric(txtAnswer.Text) = True Then

            ' The match is plain string equality, so input such as "00" or " 0" passes IsNumeric
            ' yet is graded wrong and costs a try.
            If txtAnswer.Text = "0" Then

                picShow.Image = My.Resources.correct
                btnNext.Visible = True
                txtAnswer.Enabled = False
                btnEnter.Enabled = False
            Else
                ' lblCount.Text is a string compared with integers through implicit conversion.
                ' Tracing from "0": the first miss shows incorrect and makes it 1, the second
                ' shows incorrect2 and makes it 2, and the third matches neither branch and makes
                ' it 3, which the check below turns into the answer reveal.
                If lblCount.Text = 0 Then

                    picShow.Image = My.Resources.incorrect
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()

                ElseIf lblCount.Text = 1 Then

                    picShow.Image = My.Resources.incorrect2
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                End If
                ' String plus Integer converts numerically here, so "1" becomes "2", not "11".
                lblCount.Text += 1
            End If
        Else
            txtAnswer.Clear()
            txtAnswer.Focus()
        End If

        ' Runs after every Enter, including correct and non-numeric entries, but only a third
        ' counted miss arrives here with 3.
        If lblCount.Text = 3 Then
            picShow.Image = My.Resources.answer
            lblAnswer.Visible = True
            lblAnswer.Text = "0"
            ' The count is reset here and again by btnNext_Click, so the next fact starts from
            ' zero attempts.
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            ' Any outcome short of the third miss keeps the revealed answer hidden.
            lblAnswer.Visible = False
        End If
        ' Runs after the reveal too. After a third miss the box still holds the wrong text, so c1
        ' ends 0; after a non-numeric entry the box was cleared, so c1 also ends 0.
        If txtAnswer.Text = "0" Then c1 = 1 Else c1 = 0
    End Sub

    ''' <summary>
    ''' Same flow as Ones0, with "1" as the expected text and c2 as its result flag.
    ''' </summary>
    Private Sub Ones1()
        If IsNumeric(txtAnswer.Text) = True Then
            If txtAnswer.Text = "1" Then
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
            ' The reveal shows the same literal the comparison above accepts; changing one without
            ' the other would display an answer different from the one graded.
            lblAnswer.Text = "1"
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If
        If txtAnswer.Text = "1" Then c2 = 1 Else c2 = 0
    End Sub

    ''' <summary>
    ''' Same flow as Ones0, with "2" expected and c3 written.
    ''' </summary>
    Private Sub Ones2()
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
        If txtAnswer.Text = "2" Then c3 = 1 Else c3 = 0
    End Sub

    ''' <summary>
    ''' Same flow as Ones0, with "3" expected and c4 written.
    ''' </summary>
    Private Sub Ones3()
        If IsNumeric(txtAnswer.Text) = True Then
            If txtAnswer.Text = "3" Then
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
            lblAnswer.Text = "3"
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If
        If txtAnswer.Text = "3" Then c4 = 1 Else c4 = 0
    End Sub

    ''' <summary>
    ''' Same flow as Ones0, with "4" expected and c5 written.
    ''' </summary>
    Private Sub Ones4()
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
        If txtAnswer.Text = "4" Then c5 = 1 Else c5 = 0
    End Sub

    ''' <summary>
    ''' Same flow as Ones0, with "5" expected and c6 written.
    ''' </summary>
    Private Sub Ones5()
        If IsNumeric(txtAnswer.Text) = True Then
            If txtAnswer.Text = "5" Then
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
            lblAnswer.Text = "5"
            lblCount.Text = 0
            btnNext.Visible = True
            txtAnswer.Enabled = False
            btnEnter.Enabled = False
        Else
            lblAnswer.Visible = False
        End If
        If txtAnswer.Text = "5" Then c6 = 1 Else c6 = 0
    End Sub
#End Region

End Class
