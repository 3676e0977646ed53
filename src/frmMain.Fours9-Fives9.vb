Partial Public Class frmMain
#Region " 4 x a "
    ''' <summary>
    ''' Checks the typed answer to 4 x 9 = 36. Text that is not a number is cleared and does not
    ''' count as a miss. A wrong number counts as a miss, and the third miss reveals the answer and
    ''' locks input. The score field is written last. The other checking methods repeat these steps
    ''' with their own expected answer and score field.
    ''' </summary>
    Private Sub Fours9()
        ' IsNumeric is False for empty text, so pressing Enter with nothing typed only refocuses
        ' the box and uses up no attempt.
        If IsNumeric(txtAnswer.Text) Then                                      'ถ้าค่าที่รับเข้ามาเป็นตัวเลข
            ' This is an exact string match, not a numeric one. Input such as "036", " 36" or
            ' "36.0" passes IsNumeric but fails here and counts as a miss. The same literal
            ' appears three times in this method, and all three must change together.
            If txtAnswer.Text = "36" Then                                      'และถ้าที่ป้อนมาถูกต้อง
                picShow.Image = My.Resources.correct                        'ให้แสดงรูป correct
                ' Locking txtAnswer and btnEnter leaves btnNext as the only way on, so a solved
                ' question cannot be answered again.
                btnNext.Visible = True                                         'และ ให้ปุ่ม NEXT ทำงาน
                txtAnswer.Enabled = False                                      'ให้ txtAnswer ใช้งานไม่ได้
                btnEnter.Enabled = False                                       'พร้อมทั้ง ให้ปุ่ม btnEnter ทำงานไม่ได้ด้วย
            Else                                                               'แต่ถ้าไม่ถูก
                ' Only the first two misses choose a picture. On the third miss the counter is 2,
                ' neither branch runs, and the reveal block below sets the answer picture instead.
                If lblCount.Text = 0 Then                                      'และ  lblCount = 0
                    picShow.Image = My.Resources.incorrect                       'ให้แสดงรูป incorrect
                    ' Focus followed by SelectAll lets the child type over the wrong answer
                    ' without deleting it first.
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                ElseIf lblCount.Text = 1 Then                                  'แต่ถ้า lblCount = 1
                    picShow.Image = My.Resources.incorrect2                      'ให้แสดงรูป incorrect2
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                End If
                ' The increment must stay before the reveal check. Misses 1, 2 and 3 leave the
                ' counter at 1, 2 and 3, so the third wrong answer triggers the reveal in the same
                ' press.
                lblCount.Text += 1                                             'นอกนั้นให้ lblCount เพิ่มขึ้น 1
            End If
        Else                                                               'นอกนั้น
            ' Non-numeric text is removed rather than counted, so letters or symbols never use up
            ' one of the three attempts.
            txtAnswer.Clear()                                              'ต้อง ให้กด txtAnswer ให้ค่าว่าง
            txtAnswer.Focus()                                              'จุดโฟกัสของตัวเลขคือที่ txtAnswer
        End If
        ' This check runs on every press, including after a correct answer. It fires only when the
        ' counter has just reached 3.
        If lblCount.Text = 3 Then                                          'และถ้า lblCount ผิดครบ 3 ครั้งนั้น
            picShow.Image = My.Resources.answer                             'แสดงรูป answer โดยแสดงตำแหน่งตัวเลข
            lblAnswer.Visible = True
            ' Must match the literal in the comparison above, or the revealed answer will disagree
            ' with the one that was accepted.
            lblAnswer.Text = "36"
            ' This is the only place the counter returns to 0. The correct-answer branch leaves it
            ' unchanged.
            lblCount.Text = 0                                              'ให้กลับสู่ศูนย์ของตัวแปรเพื่อเริ่มใหม่
            btnNext.Visible = True                                         'พร้อมทั้งให้ปุ่ม btnNext ทำงาน
            txtAnswer.Enabled = False                                      'ให้ txtAnswer ใช้งานไม่ได้
            btnEnter.Enabled = False                                       'พร้อมทั้ง ให้ปุ่ม btnEnter ใช้งานไม่ได้ด้วย
        Else
            ' Hiding the label on every non-reveal press clears an answer that was shown for an
            ' earlier question.
            lblAnswer.Visible = False
        End If
        ' The score is read after the reveal step. After a reveal the box still holds the third
        ' wrong answer, so a revealed question scores 0. Cleared non-numeric input also scores 0,
        ' and only an exact match scores 1.
        If txtAnswer.Text = "36" Then                                      'ให้ c10 เท่ากับ 1 ถ้าได้คำตอบถูก frmResult จะได้รู้
            c10 = 1
        Else
            c10 = 0
        End If
    End Sub
    ''' <summary>
    ''' Checks 4 x 10 = 40 and writes c11. The steps are the same as in Fours9.
    ''' </summary>
    Private Sub Fours10()
        If IsNumeric(txtAnswer.Text) Then                                      'ถ้าค่าที่รับเข้ามาเป็นตัวเลข
            ' The expected text "40" is also used by Fives8. The two methods differ only in the
            ' score field they write.
            If txtAnswer.Text = "40" Then                                      'และถ้าที่ป้อนมาถูกต้อง
                picShow.Image = My.Resources.correct                        'ให้แสดงรูป correct
                btnNext.Visible = True                                         'และ ให้ปุ่ม NEXT ทำงาน
                txtAnswer.Enabled = False                                      'ให้ txtAnswer ใช้งานไม่ได้
                btnEnter.Enabled = False                                       'พร้อมทั้ง ให้ปุ่ม btnEnter ทำงานไม่ได้ด้วย
            Else                                                               'แต่ถ้าไม่ถูก
                If lblCount.Text = 0 Then                                      'และ  lblCount = 0
                    picShow.Image = My.Resources.incorrect                       'ให้แสดงรูป incorrect
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                ElseIf lblCount.Text = 1 Then                                  'แต่ถ้า lblCount = 1
                    picShow.Image = My.Resources.incorrect2                      'ให้แสดงรูป incorrect2
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                End If
                ' Counting before the reveal check makes the third wrong answer reveal 40 in the
                ' same press.
                lblCount.Text += 1                                             'นอกนั้นให้ lblCount เพิ่มขึ้น 1
            End If
        Else                                                               'นอกนั้น
            txtAnswer.Clear()                                              'ต้อง ให้กด txtAnswer ให้ค่าว่าง
            txtAnswer.Focus()                                              'จุดโฟกัสของตัวเลขคือที่ txtAnswer
        End If
        If lblCount.Text = 3 Then                                          'และถ้า lblCount ผิดครบ 3 ครั้งนั้น
            picShow.Image = My.Resources.answer                             'แสดงรูป answer โดยแสดงตำแหน่งตัวเลข
            lblAnswer.Visible = True
            lblAnswer.Text = "40"
            lblCount.Text = 0                                              'ให้กลับสู่ศูนย์ของตัวแปรเพื่อเริ่มใหม่
            btnNext.Visible = True                                         'พร้อมทั้งให้ปุ่ม btnNext ทำงาน
            txtAnswer.Enabled = False                                      'ให้ txtAnswer ใช้งานไม่ได้
            btnEnter.Enabled = False                                       'พร้อมทั้ง ให้ปุ่ม btnEnter ใช้งานไม่ได้ด้วย
        Else
            lblAnswer.Visible = False
        End If
        ' A reveal leaves the wrong answer in the box, so c11 ends at 0 in that case.
        If txtAnswer.Text = "40" Then                                      'ให้ c11 เท่ากับ 1 ถ้าได้คำตอบถูก frmResult จะได้รู้
            c11 = 1
        Else
            c11 = 0
        End If
    End Sub
    ''' <summary>
    ''' Checks 4 x 11 = 44 and writes c12. The steps are the same as in Fours9.
    ''' </summary>
    Private Sub Fours11()
        If IsNumeric(txtAnswer.Text) Then                                      'ถ้าค่าที่รับเข้ามาเป็นตัวเลข
            If txtAnswer.Text = "44" Then                                      'และถ้าที่ป้อนมาถูกต้อง
                picShow.Image = My.Resources.correct                        'ให้แสดงรูป correct
                btnNext.Visible = True                                         'และ ให้ปุ่ม NEXT ทำงาน
                txtAnswer.Enabled = False                                      'ให้ txtAnswer ใช้งานไม่ได้
                btnEnter.Enabled = False                                       'พร้อมทั้ง ให้ปุ่ม btnEnter ทำงานไม่ได้ด้วย
            Else                                                               'แต่ถ้าไม่ถูก
                If lblCount.Text = 0 Then                                      'และ  lblCount = 0
                    picShow.Image = My.Resources.incorrect                       'ให้แสดงรูป incorrect
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                ElseIf lblCount.Text = 1 Then                                  'แต่ถ้า lblCount = 1
                    picShow.Image = My.Resources.incorrect2                      'ให้แสดงรูป incorrect2
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                End If
                ' Counting before the reveal check makes the third wrong answer reveal 44 in the
                ' same press.
                lblCount.Text += 1                                             'นอกนั้นให้ lblCount เพิ่มขึ้น 1
            End If
        Else                                                               'นอกนั้น
            txtAnswer.Clear()                                              'ต้อง ให้กด txtAnswer ให้ค่าว่าง
            txtAnswer.Focus()                                              'จุดโฟกัสของตัวเลขคือที่ txtAnswer
        End If
        If lblCount.Text = 3 Then                                          'และถ้า lblCount ผิดครบ 3 ครั้งนั้น
            picShow.Image = My.Resources.answer                             'แสดงรูป answer โดยแสดงตำแหน่งตัวเลข
            lblAnswer.Visible = True
            lblAnswer.Text = "44"
            lblCount.Text = 0                                              'ให้กลับสู่ศูนย์ของตัวแปรเพื่อเริ่มใหม่
            btnNext.Visible = True                                         'พร้อมทั้งให้ปุ่ม btnNext ทำงาน
            txtAnswer.Enabled = False                                      'ให้ txtAnswer ใช้งานไม่ได้
            btnEnter.Enabled = False                                       'พร้อมทั้ง ให้ปุ่ม btnEnter ใช้งานไม่ได้ด้วย
        Else
            lblAnswer.Visible = False
        End If
        ' A reveal leaves the wrong answer in the box, so c12 ends at 0 in that case.
        If txtAnswer.Text = "44" Then                                      'ให้ c12 เท่ากับ 1 ถ้าได้คำตอบถูก frmResult จะได้รู้
            c12 = 1
        Else
            c12 = 0
        End If
    End Sub
    ''' <summary>
    ''' Checks 4 x 12 = 48 and writes c13. The steps are the same as in Fours9.
    ''' </summary>
    Private Sub Fours12()
        If IsNumeric(txtAnswer.Text) Then                                      'ถ้าค่าที่รับเข้ามาเป็นตัวเลข
            If txtAnswer.Text = "48" Then                                      'และถ้าที่ป้อนมาถูกต้อง
                picShow.Image = My.Resources.correct                        'ให้แสดงรูป correct
                btnNext.Visible = True                                         'และ ให้ปุ่ม NEXT ทำงาน
                txtAnswer.Enabled = False                                      'ให้ txtAnswer ใช้งานไม่ได้
                btnEnter.Enabled = False                                       'พร้อมทั้ง ให้ปุ่ม btnEnter ทำงานไม่ได้ด้วย
            Else                                                               'แต่ถ้าไม่ถูก
                If lblCount.Text = 0 Then                                      'และ  lblCount = 0
                    picShow.Image = My.Resources.incorrect                       'ให้แสดงรูป incorrect
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                ElseIf lblCount.Text = 1 Then                                  'แต่ถ้า lblCount = 1
                    picShow.Image = My.Resources.incorrect2                      'ให้แสดงรูป incorrect2
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                End If
                ' Counting before the reveal check makes the third wrong answer reveal 48 in the
                ' same press.
                lblCount.Text += 1                                             'นอกนั้นให้ lblCount เพิ่มขึ้น 1
            End If
        Else                                                               'นอกนั้น
            txtAnswer.Clear()                                              'ต้อง ให้กด txtAnswer ให้ค่าว่าง
            txtAnswer.Focus()                                              'จุดโฟกัสของตัวเลขคือที่ txtAnswer
        End If
        If lblCount.Text = 3 Then                                          'และถ้า lblCount ผิดครบ 3 ครั้งนั้น
            picShow.Image = My.Resources.answer                             'แสดงรูป answer โดยแสดงตำแหน่งตัวเลข
            lblAnswer.Visible = True
            lblAnswer.Text = "48"
            lblCount.Text = 0                                              'ให้กลับสู่ศูนย์ของตัวแปรเพื่อเริ่มใหม่
            btnNext.Visible = True                                         'พร้อมทั้งให้ปุ่ม btnNext ทำงาน
            txtAnswer.Enabled = False                                      'ให้ txtAnswer ใช้งานไม่ได้
            btnEnter.Enabled = False                                       'พร้อมทั้ง ให้ปุ่ม btnEnter ใช้งานไม่ได้ด้วย
        Else
            lblAnswer.Visible = False
        End If
        ' A reveal leaves the wrong answer in the box, so c13 ends at 0 in that case.
        If txtAnswer.Text = "48" Then                                      'ให้ c13 เท่ากับ 1 ถ้าได้คำตอบถูก frmResult จะได้รู้
            c13 = 1
        Else
            c13 = 0
        End If
    End Sub
#End Region
#Region " 5 x a "
    ''' <summary>
    ''' Checks 5 x 0 = 0 and writes c1. The steps are the same as in Fours9.
    ''' </summary>
    Private Sub Fives0()
        If IsNumeric(txtAnswer.Text) Then                                      'ถ้าค่าที่รับเข้ามาเป็นตัวเลข
            ' Only the single character "0" is accepted. "00" or "0.0" pass IsNumeric but count as
            ' misses.
            If txtAnswer.Text = "0" Then                                      'และถ้าที่ป้อนมาถูกต้อง
                picShow.Image = My.Resources.correct                        'ให้แสดงรูป correct
                btnNext.Visible = True                                         'และ ให้ปุ่ม NEXT ทำงาน
                txtAnswer.Enabled = False                                      'ให้ txtAnswer ใช้งานไม่ได้
                btnEnter.Enabled = False                                       'พร้อมทั้ง ให้ปุ่ม btnEnter ทำงานไม่ได้ด้วย
            Else                                                               'แต่ถ้าไม่ถูก
                If lblCount.Text = 0 Then                                      'และ  lblCount = 0
                    picShow.Image = My.Resources.incorrect                       'ให้แสดงรูป incorrect
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                ElseIf lblCount.Text = 1 Then                                  'แต่ถ้า lblCount = 1
                    picShow.Image = My.Resources.incorrect2                      'ให้แสดงรูป incorrect2
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                End If
                ' Counting before the reveal check makes the third wrong answer reveal 0 in the
                ' same press.
                lblCount.Text += 1                                             'นอกนั้นให้ lblCount เพิ่มขึ้น 1
            End If
        Else                                                               'นอกนั้น
            txtAnswer.Clear()                                              'ต้อง ให้กด txtAnswer ให้ค่าว่าง
            txtAnswer.Focus()                                              'จุดโฟกัสของตัวเลขคือที่ txtAnswer
        End If
        If lblCount.Text = 3 Then                                          'และถ้า lblCount ผิดครบ 3 ครั้งนั้น
            picShow.Image = My.Resources.answer                             'แสดงรูป answer โดยแสดงตำแหน่งตัวเลข
            lblAnswer.Visible = True
            lblAnswer.Text = "0"
            lblCount.Text = 0                                              'ให้กลับสู่ศูนย์ของตัวแปรเพื่อเริ่มใหม่
            btnNext.Visible = True                                         'พร้อมทั้งให้ปุ่ม btnNext ทำงาน
            txtAnswer.Enabled = False                                      'ให้ txtAnswer ใช้งานไม่ได้
            btnEnter.Enabled = False                                       'พร้อมทั้ง ให้ปุ่ม btnEnter ใช้งานไม่ได้ด้วย
        Else
            lblAnswer.Visible = False
        End If
        ' A reveal leaves the wrong answer in the box, so c1 ends at 0 in that case.
        If txtAnswer.Text = "0" Then                                      'ให้ c1 เท่ากับ 1 ถ้าได้คำตอบถูก frmResult จะได้รู้
            c1 = 1
        Else
            c1 = 0
        End If
    End Sub
    ''' <summary>
    ''' Checks 5 x 1 = 5 and writes c2. The steps are the same as in Fours9.
    ''' </summary>
    Private Sub Fives1()
        If IsNumeric(txtAnswer.Text) Then                                      'ถ้าค่าที่รับเข้ามาเป็นตัวเลข
            If txtAnswer.Text = "5" Then                                      'และถ้าที่ป้อนมาถูกต้อง
                picShow.Image = My.Resources.correct                        'ให้แสดงรูป correct
                btnNext.Visible = True                                         'และ ให้ปุ่ม NEXT ทำงาน
                txtAnswer.Enabled = False                                      'ให้ txtAnswer ใช้งานไม่ได้
                btnEnter.Enabled = False                                       'พร้อมทั้ง ให้ปุ่ม btnEnter ทำงานไม่ได้ด้วย
            Else                                                               'แต่ถ้าไม่ถูก
                If lblCount.Text = 0 Then                                      'และ  lblCount = 0
                    picShow.Image = My.Resources.incorrect                       'ให้แสดงรูป incorrect
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                ElseIf lblCount.Text = 1 Then                                  'แต่ถ้า lblCount = 1
                    picShow.Image = My.Resources.incorrect2                      'ให้แสดงรูป incorrect2
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                End If
                ' Counting before the reveal check makes the third wrong answer reveal 5 in the
                ' same press.
                lblCount.Text += 1                                             'นอกนั้นให้ lblCount เพิ่มขึ้น 1
            End If
        Else                                                               'นอกนั้น
            txtAnswer.Clear()                                              'ต้อง ให้กด txtAnswer ให้ค่าว่าง
            txtAnswer.Focus()                                              'จุดโฟกัสของตัวเลขคือที่ txtAnswer
        End If
        If lblCount.Text = 3 Then                                          'และถ้า lblCount ผิดครบ 3 ครั้งนั้น
            picShow.Image = My.Resources.answer                             'แสดงรูป answer โดยแสดงตำแหน่งตัวเลข
            lblAnswer.Visible = True
            lblAnswer.Text = "5"
            lblCount.Text = 0                                              'ให้กลับสู่ศูนย์ของตัวแปรเพื่อเริ่มใหม่
            btnNext.Visible = True                                         'พร้อมทั้งให้ปุ่ม btnNext ทำงาน
            txtAnswer.Enabled = False                                      'ให้ txtAnswer ใช้งานไม่ได้
            btnEnter.Enabled = False                                       'พร้อมทั้ง ให้ปุ่ม btnEnter ใช้งานไม่ได้ด้วย
        Else
            lblAnswer.Visible = False
        End If
        ' A reveal leaves the wrong answer in the box, so c2 ends at 0 in that case.
        If txtAnswer.Text = "5" Then                                      'ให้ c2 เท่ากับ 1 ถ้าได้คำตอบถูก frmResult จะได้รู้
            c2 = 1
        Else
            c2 = 0
        End If
    End Sub
    ''' <summary>
    ''' Checks 5 x 2 = 10 and writes c3. The steps are the same as in Fours9.
    ''' </summary>
    Private Sub Fives2()
        If IsNumeric(txtAnswer.Text) Then                                      'ถ้าค่าที่รับเข้ามาเป็นตัวเลข
            If txtAnswer.Text = "10" Then                                      'และถ้าที่ป้อนมาถูกต้อง
                picShow.Image = My.Resources.correct                        'ให้แสดงรูป correct
                btnNext.Visible = True                                         'และ ให้ปุ่ม NEXT ทำงาน
                txtAnswer.Enabled = False                                      'ให้ txtAnswer ใช้งานไม่ได้
                btnEnter.Enabled = False                                       'พร้อมทั้ง ให้ปุ่ม btnEnter ทำงานไม่ได้ด้วย
            Else                                                               'แต่ถ้าไม่ถูก
                If lblCount.Text = 0 Then                                      'และ  lblCount = 0
                    picShow.Image = My.Resources.incorrect                       'ให้แสดงรูป incorrect
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                ElseIf lblCount.Text = 1 Then                                  'แต่ถ้า lblCount = 1
                    picShow.Image = My.Resources.incorrect2                      'ให้แสดงรูป incorrect2
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                End If
                ' Counting before the reveal check makes the third wrong answer reveal 10 in the
                ' same press.
                lblCount.Text += 1                                             'นอกนั้นให้ lblCount เพิ่มขึ้น 1
            End If
        Else                                                               'นอกนั้น
            txtAnswer.Clear()                                              'ต้อง ให้กด txtAnswer ให้ค่าว่าง
            txtAnswer.Focus()                                              'จุดโฟกัสของตัวเลขคือที่ txtAnswer
        End If
        If lblCount.Text = 3 Then                                          'และถ้า lblCount ผิดครบ 3 ครั้งนั้น
            picShow.Image = My.Resources.answer                             'แสดงรูป answer โดยแสดงตำแหน่งตัวเลข
            lblAnswer.Visible = True
            lblAnswer.Text = "10"
            lblCount.Text = 0                                              'ให้กลับสู่ศูนย์ของตัวแปรเพื่อเริ่มใหม่
            btnNext.Visible = True                                         'พร้อมทั้งให้ปุ่ม btnNext ทำงาน
            txtAnswer.Enabled = False                                      'ให้ txtAnswer ใช้งานไม่ได้
            btnEnter.Enabled = False                                       'พร้อมทั้ง ให้ปุ่ม btnEnter ใช้งานไม่ได้ด้วย
        Else
            lblAnswer.Visible = False
        End If
        ' A reveal leaves the wrong answer in the box, so c3 ends at 0 in that case.
        If txtAnswer.Text = "10" Then                                      'ให้ c3 เท่ากับ 1 ถ้าได้คำตอบถูก frmResult จะได้รู้
            c3 = 1
        Else
            c3 = 0
        End If
    End Sub
    ''' <summary>
    ''' Checks 5 x 3 = 15 and writes c4. The steps are the same as in Fours9.
    ''' </summary>
    Private Sub Fives3()
        If IsNumeric(txtAnswer.Text) Then                                      'ถ้าค่าที่รับเข้ามาเป็นตัวเลข
            If txtAnswer.Text = "15" Then                                      'และถ้าที่ป้อนมาถูกต้อง
                picShow.Image = My.Resources.correct                        'ให้แสดงรูป correct
                btnNext.Visible = True                                         'และ ให้ปุ่ม NEXT ทำงาน
                txtAnswer.Enabled = False                                      'ให้ txtAnswer ใช้งานไม่ได้
                btnEnter.Enabled = False                                       'พร้อมทั้ง ให้ปุ่ม btnEnter ทำงานไม่ได้ด้วย
            Else                                                               'แต่ถ้าไม่ถูก
                If lblCount.Text = 0 Then                                      'และ  lblCount = 0
                    picShow.Image = My.Resources.incorrect                       'ให้แสดงรูป incorrect
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                ElseIf lblCount.Text = 1 Then                                  'แต่ถ้า lblCount = 1
                    picShow.Image = My.Resources.incorrect2                      'ให้แสดงรูป incorrect2
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                End If
                ' Counting before the reveal check makes the third wrong answer reveal 15 in the
                ' same press.
                lblCount.Text += 1                                             'นอกนั้นให้ lblCount เพิ่มขึ้น 1
            End If
        Else                                                               'นอกนั้น
            txtAnswer.Clear()                                              'ต้อง ให้กด txtAnswer ให้ค่าว่าง
            txtAnswer.Focus()                                              'จุดโฟกัสของตัวเลขคือที่ txtAnswer
        End If
        If lblCount.Text = 3 Then                                          'และถ้า lblCount ผิดครบ 3 ครั้งนั้น
            picShow.Image = My.Resources.answer                             'แสดงรูป answer โดยแสดงตำแหน่งตัวเลข
            lblAnswer.Visible = True
            lblAnswer.Text = "15"
            lblCount.Text = 0                                              'ให้กลับสู่ศูนย์ของตัวแปรเพื่อเริ่มใหม่
            btnNext.Visible = True                                         'พร้อมทั้งให้ปุ่ม btnNext ทำงาน
            txtAnswer.Enabled = False                                      'ให้ txtAnswer ใช้งานไม่ได้
            btnEnter.Enabled = False                                       'พร้อมทั้ง ให้ปุ่ม btnEnter ใช้งานไม่ได้ด้วย
        Else
            lblAnswer.Visible = False
        End If
        ' A reveal leaves the wrong answer in the box, so c4 ends at 0 in that case.
        If txtAnswer.Text = "15" Then                                      'ให้ c4 เท่ากับ 1 ถ้าได้คำตอบถูก frmResult จะได้รู้
            c4 = 1
        Else
            c4 = 0
        End If
    End Sub
    ''' <summary>
    ''' Checks 5 x 4 = 20 and writes c5. The steps are the same as in Fours9.
    ''' </summary>
    Private Sub Fives4()
        If IsNumeric(txtAnswer.Text) Then                                      'ถ้าค่าที่รับเข้ามาเป็นตัวเลข
            If txtAnswer.Text = "20" Then                                      'และถ้าที่ป้อนมาถูกต้อง
                picShow.Image = My.Resources.correct                        'ให้แสดงรูป correct
                btnNext.Visible = True                                         'และ ให้ปุ่ม NEXT ทำงาน
                txtAnswer.Enabled = False                                      'ให้ txtAnswer ใช้งานไม่ได้
                btnEnter.Enabled = False                                       'พร้อมทั้ง ให้ปุ่ม btnEnter ทำงานไม่ได้ด้วย
            Else                                                               'แต่ถ้าไม่ถูก
                If lblCount.Text = 0 Then                                      'และ  lblCount = 0
                    picShow.Image = My.Resources.incorrect                       'ให้แสดงรูป incorrect
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                ElseIf lblCount.Text = 1 Then                                  'แต่ถ้า lblCount = 1
                    picShow.Image = My.Resources.incorrect2                      'ให้แสดงรูป incorrect2
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                End If
                ' Counting before the reveal check makes the third wrong answer reveal 20 in the
                ' same press.
                lblCount.Text += 1                                             'นอกนั้นให้ lblCount เพิ่มขึ้น 1
            End If
        Else                                                               'นอกนั้น
            txtAnswer.Clear()                                              'ต้อง ให้กด txtAnswer ให้ค่าว่าง
            txtAnswer.Focus()                                              'จุดโฟกัสของตัวเลขคือที่ txtAnswer
        End If
        If lblCount.Text = 3 Then                                          'และถ้า lblCount ผิดครบ 3 ครั้งนั้น
            picShow.Image = My.Resources.answer                             'แสดงรูป answer โดยแสดงตำแหน่งตัวเลข
            lblAnswer.Visible = True
            lblAnswer.Text = "20"
            lblCount.Text = 0                                              'ให้กลับสู่ศูนย์ของตัวแปรเพื่อเริ่มใหม่
            btnNext.Visible = True                                         'พร้อมทั้งให้ปุ่ม btnNext ทำงาน
            txtAnswer.Enabled = False                                      'ให้ txtAnswer ใช้งานไม่ได้
            btnEnter.Enabled = False                                       'พร้อมทั้ง ให้ปุ่ม btnEnter ใช้งานไม่ได้ด้วย
        Else
            lblAnswer.Visible = False
        End If
        ' A reveal leaves the wrong answer in the box, so c5 ends at 0 in that case.
        If txtAnswer.Text = "20" Then                                      'ให้ c5 เท่ากับ 1 ถ้าได้คำตอบถูก frmResult จะได้รู้
            c5 = 1
        Else
            c5 = 0
        End If
    End Sub
    ''' <summary>
    ''' Checks 5 x 5 = 25 and writes c6. The steps are the same as in Fours9.
    ''' </summary>
    Private Sub Fives5()
        If IsNumeric(txtAnswer.Text) Then                                      'ถ้าค่าที่รับเข้ามาเป็นตัวเลข
            If txtAnswer.Text = "25" Then                                      'และถ้าที่ป้อนมาถูกต้อง
                picShow.Image = My.Resources.correct                        'ให้แสดงรูป correct
                btnNext.Visible = True                                         'และ ให้ปุ่ม NEXT ทำงาน
                txtAnswer.Enabled = False                                      'ให้ txtAnswer ใช้งานไม่ได้
                btnEnter.Enabled = False                                       'พร้อมทั้ง ให้ปุ่ม btnEnter ทำงานไม่ได้ด้วย
            Else                                                               'แต่ถ้าไม่ถูก
                If lblCount.Text = 0 Then                                      'และ  lblCount = 0
                    picShow.Image = My.Resources.incorrect                       'ให้แสดงรูป incorrect
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                ElseIf lblCount.Text = 1 Then                                  'แต่ถ้า lblCount = 1
                    picShow.Image = My.Resources.incorrect2                      'ให้แสดงรูป incorrect2
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                End If
                ' Counting before the reveal check makes the third wrong answer reveal 25 in the
                ' same press.
                lblCount.Text += 1                                             'นอกนั้นให้ lblCount เพิ่มขึ้น 1
            End If
        Else                                                               'นอกนั้น
            txtAnswer.Clear()                                              'ต้อง ให้กด txtAnswer ให้ค่าว่าง
            txtAnswer.Focus()                                              'จุดโฟกัสของตัวเลขคือที่ txtAnswer
        End If
        If lblCount.Text = 3 Then                                          'และถ้า lblCount ผิดครบ 3 ครั้งนั้น
            picShow.Image = My.Resources.answer                             'แสดงรูป answer โดยแสดงตำแหน่งตัวเลข
            lblAnswer.Visible = True
            lblAnswer.Text = "25"
            lblCount.Text = 0                                              'ให้กลับสู่ศูนย์ของตัวแปรเพื่อเริ่มใหม่
            btnNext.Visible = True                                         'พร้อมทั้งให้ปุ่ม btnNext ทำงาน
            txtAnswer.Enabled = False                                      'ให้ txtAnswer ใช้งานไม่ได้
            btnEnter.Enabled = False                                       'พร้อมทั้ง ให้ปุ่ม btnEnter ใช้งานไม่ได้ด้วย
        Else
            lblAnswer.Visible = False
        End If
        ' A reveal leaves the wrong answer in the box, so c6 ends at 0 in that case.
        If txtAnswer.Text = "25" Then                                      'ให้ c6 เท่ากับ 1 ถ้าได้คำตอบถูก frmResult จะได้รู้
            c6 = 1
        Else
            c6 = 0
        End If
    End Sub
    ''' <summary>
    ''' Checks 5 x 6 = 30 and writes c7. The steps are the same as in Fours9.
    ''' </summary>
    Private Sub Fives6()
        If IsNumeric(txtAnswer.Text) Then                                      'ถ้าค่าที่รับเข้ามาเป็นตัวเลข
            If txtAnswer.Text = "30" Then                                      'และถ้าที่ป้อนมาถูกต้อง
                picShow.Image = My.Resources.correct                        'ให้แสดงรูป correct
                btnNext.Visible = True                                         'และ ให้ปุ่ม NEXT ทำงาน
                txtAnswer.Enabled = False                                      'ให้ txtAnswer ใช้งานไม่ได้
                btnEnter.Enabled = False                                       'พร้อมทั้ง ให้ปุ่ม btnEnter ทำงานไม่ได้ด้วย
            Else                                                               'แต่ถ้าไม่ถูก
                If lblCount.Text = 0 Then                                      'และ  lblCount = 0
                    picShow.Image = My.Resources.incorrect                       'ให้แสดงรูป incorrect
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                ElseIf lblCount.Text = 1 Then                                  'แต่ถ้า lblCount = 1
                    picShow.Image = My.Resources.incorrect2                      'ให้แสดงรูป incorrect2
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                End If
                ' Counting before the reveal check makes the third wrong answer reveal 30 in the
                ' same press.
                lblCount.Text += 1                                             'นอกนั้นให้ lblCount เพิ่มขึ้น 1
            End If
        Else                                                               'นอกนั้น
            txtAnswer.Clear()                                              'ต้อง ให้กด txtAnswer ให้ค่าว่าง
            txtAnswer.Focus()                                              'จุดโฟกัสของตัวเลขคือที่ txtAnswer
        End If
        If lblCount.Text = 3 Then                                          'และถ้า lblCount ผิดครบ 3 ครั้งนั้น
            picShow.Image = My.Resources.answer                             'แสดงรูป answer โดยแสดงตำแหน่งตัวเลข
            lblAnswer.Visible = True
            lblAnswer.Text = "30"
            lblCount.Text = 0                                              'ให้กลับสู่ศูนย์ของตัวแปรเพื่อเริ่มใหม่
            btnNext.Visible = True                                         'พร้อมทั้งให้ปุ่ม btnNext ทำงาน
            txtAnswer.Enabled = False                                      'ให้ txtAnswer ใช้งานไม่ได้
            btnEnter.Enabled = False                                       'พร้อมทั้ง ให้ปุ่ม btnEnter ใช้งานไม่ได้ด้วย
        Else
            lblAnswer.Visible = False
        End If
        ' A reveal leaves the wrong answer in the box, so c7 ends at 0 in that case.
        If txtAnswer.Text = "30" Then                                      'ให้ c7 เท่ากับ 1 ถ้าได้คำตอบถูก frmResult จะได้รู้
            c7 = 1
        Else
            c7 = 0
        End If
    End Sub
    ''' <summary>
    ''' Checks 5 x 7 = 35 and writes c8. The steps are the same as in Fours9.
    ''' </summary>
    Private Sub Fives7()
        If IsNumeric(txtAnswer.Text) Then                                      'ถ้าค่าที่รับเข้ามาเป็นตัวเลข
            If txtAnswer.Text = "35" Then                                      'และถ้าที่ป้อนมาถูกต้อง
                picShow.Image = My.Resources.correct                        'ให้แสดงรูป correct
                btnNext.Visible = True                                         'และ ให้ปุ่ม NEXT ทำงาน
                txtAnswer.Enabled = False                                      'ให้ txtAnswer ใช้งานไม่ได้
                btnEnter.Enabled = False                                       'พร้อมทั้ง ให้ปุ่ม btnEnter ทำงานไม่ได้ด้วย
            Else                                                               'แต่ถ้าไม่ถูก
                If lblCount.Text = 0 Then                                      'และ  lblCount = 0
                    picShow.Image = My.Resources.incorrect                       'ให้แสดงรูป incorrect
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                ElseIf lblCount.Text = 1 Then                                  'แต่ถ้า lblCount = 1
                    picShow.Image = My.Resources.incorrect2                      'ให้แสดงรูป incorrect2
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                End If
                ' Counting before the reveal check makes the third wrong answer reveal 35 in the
                ' same press.
                lblCount.Text += 1                                             'นอกนั้นให้ lblCount เพิ่มขึ้น 1
            End If
        Else                                                               'นอกนั้น
            txtAnswer.Clear()                                              'ต้อง ให้กด txtAnswer ให้ค่าว่าง
            txtAnswer.Focus()                                              'จุดโฟกัสของตัวเลขคือที่ txtAnswer
        End If
        If lblCount.Text = 3 Then                                          'และถ้า lblCount ผิดครบ 3 ครั้งนั้น
            picShow.Image = My.Resources.answer                             'แสดงรูป answer โดยแสดงตำแหน่งตัวเลข
            lblAnswer.Visible = True
            lblAnswer.Text = "35"
            lblCount.Text = 0                                              'ให้กลับสู่ศูนย์ของตัวแปรเพื่อเริ่มใหม่
            btnNext.Visible = True                                         'พร้อมทั้งให้ปุ่ม btnNext ทำงาน
            txtAnswer.Enabled = False                                      'ให้ txtAnswer ใช้งานไม่ได้
            btnEnter.Enabled = False                                       'พร้อมทั้ง ให้ปุ่ม btnEnter ใช้งานไม่ได้ด้วย
        Else
            lblAnswer.Visible = False
        End If
        ' A reveal leaves the wrong answer in the box, so c8 ends at 0 in that case.
        If txtAnswer.Text = "35" Then                                      'ให้ c8 เท่ากับ 1 ถ้าได้คำตอบถูก frmResult จะได้รู้
            c8 = 1
        Else
            c8 = 0
        End If
    End Sub
    ''' <summary>
    ''' Checks 5 x 8 = 40 and writes c9. The expected text is the same as in Fours10, but the score
    ''' goes to a different field.
    ''' </summary>
    Private Sub Fives8()
        If IsNumeric(txtAnswer.Text) Then                                      'ถ้าค่าที่รับเข้ามาเป็นตัวเลข
            If txtAnswer.Text = "40" Then                                      'และถ้าที่ป้อนมาถูกต้อง
                picShow.Image = My.Resources.correct                        'ให้แสดงรูป correct
                btnNext.Visible = True                                         'และ ให้ปุ่ม NEXT ทำงาน
                txtAnswer.Enabled = False                                      'ให้ txtAnswer ใช้งานไม่ได้
                btnEnter.Enabled = False                                       'พร้อมทั้ง ให้ปุ่ม btnEnter ทำงานไม่ได้ด้วย
            Else                                                               'แต่ถ้าไม่ถูก
                If lblCount.Text = 0 Then                                      'และ  lblCount = 0
                    picShow.Image = My.Resources.incorrect                       'ให้แสดงรูป incorrect
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                ElseIf lblCount.Text = 1 Then                                  'แต่ถ้า lblCount = 1
                    picShow.Image = My.Resources.incorrect2                      'ให้แสดงรูป incorrect2
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                End If
                ' Counting before the reveal check makes the third wrong answer reveal 40 in the
                ' same press.
                lblCount.Text += 1                                             'นอกนั้นให้ lblCount เพิ่มขึ้น 1
            End If
        Else                                                               'นอกนั้น
            txtAnswer.Clear()                                              'ต้อง ให้กด txtAnswer ให้ค่าว่าง
            txtAnswer.Focus()                                              'จุดโฟกัสของตัวเลขคือที่ txtAnswer
        End If
        If lblCount.Text = 3 Then                                          'และถ้า lblCount ผิดครบ 3 ครั้งนั้น
            picShow.Image = My.Resources.answer                             'แสดงรูป answer โดยแสดงตำแหน่งตัวเลข
            lblAnswer.Visible = True
            lblAnswer.Text = "40"
            lblCount.Text = 0                                              'ให้กลับสู่ศูนย์ของตัวแปรเพื่อเริ่มใหม่
            btnNext.Visible = True                                         'พร้อมทั้งให้ปุ่ม btnNext ทำงาน
            txtAnswer.Enabled = False                                      'ให้ txtAnswer ใช้งานไม่ได้
            btnEnter.Enabled = False                                       'พร้อมทั้ง ให้ปุ่ม btnEnter ใช้งานไม่ได้ด้วย
        Else
            lblAnswer.Visible = False
        End If
        ' A reveal leaves the wrong answer in the box, so c9 ends at 0 in that case.
        If txtAnswer.Text = "40" Then                                      'ให้ c9 เท่ากับ 1 ถ้าได้คำตอบถูก frmResult จะได้รู้
            c9 = 1
        Else
            c9 = 0
        End If
    End Sub
    ''' <summary>
    ''' Checks 5 x 9 = 45 and writes c10. Fours9 writes the same field.
    ''' </summary>
    Private Sub Fives9()
        If IsNumeric(txtAnswer.Text) Then                                      'ถ้าค่าที่รับเข้ามาเป็นตัวเลข
            If txtAnswer.Text = "45" Then                                      'และถ้าที่ป้อนมาถูกต้อง
                picShow.Image = My.Resources.correct                        'ให้แสดงรูป correct
                btnNext.Visible = True                                         'และ ให้ปุ่ม NEXT ทำงาน
                txtAnswer.Enabled = False                                      'ให้ txtAnswer ใช้งานไม่ได้
                btnEnter.Enabled = False                                       'พร้อมทั้ง ให้ปุ่ม btnEnter ทำงานไม่ได้ด้วย
            Else                                                               'แต่ถ้าไม่ถูก
                If lblCount.Text = 0 Then                                      'และ  lblCount = 0
                    picShow.Image = My.Resources.incorrect                       'ให้แสดงรูป incorrect
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                ElseIf lblCount.Text = 1 Then                                  'แต่ถ้า lblCount = 1
                    picShow.Image = My.Resources.incorrect2                      'ให้แสดงรูป incorrect2
                    txtAnswer.Focus()
                    txtAnswer.SelectAll()
                End If
                ' Counting before the reveal check makes the third wrong answer reveal 45 in the
                ' same press.
                lblCount.Text += 1                                             'นอกนั้นให้ lblCount เพิ่มขึ้น 1
            End If
        Else                                                               'นอกนั้น
            txtAnswer.Clear()                                              'ต้อง ให้กด txtAnswer ให้ค่าว่าง
            txtAnswer.Focus()                                              'จุดโฟกัสของตัวเลขคือที่ txtAnswer
        End If
        If lblCount.Text = 3 Then                                          'และถ้า lblCount ผิดครบ 3 ครั้งนั้น
            picShow.Image = My.Resources.answer                             'แสดงรูป answer โดยแสดงตำแหน่งตัวเลข
            lblAnswer.Visible = True
            lblAnswer.Text = "45"
            lblCount.Text = 0                                              'ให้กลับสู่ศูนย์ของตัวแปรเพื่อเริ่มใหม่
            btnNext.Visible = True                                         'พร้อมทั้งให้ปุ่ม btnNext ทำงาน
            txtAnswer.Enabled = False                                      'ให้ txtAnswer ใช้งานไม่ได้
            btnEnter.Enabled = False                                       'พร้อมทั้ง ให้ปุ่ม btnEnter ใช้งานไม่ได้ด้วย
        Else
            lblAnswer.Visible = False
        End If
        ' This overwrites any c10 value left by Fours9. After a reveal the box still holds the
        ' wrong answer, so c10 ends at 0 in that case.
        If txtAnswer.Text = "45" Then                                      'ให้ c10 เท่ากับ 1 ถ้าได้คำตอบถูก frmResult จะได้รู้
            c10 = 1
        Else
            c10 = 0
        End If
    End Sub
#End Region
End Class
