Partial Public Class frmMain
    ''' <summary>
    ''' Runs the routine named for the top factor's group and the bottom factor, chosen by the exact
    ''' text of lblNumTop and lblNumBottom. The table covers 12 top values (1 to 12) times 13 bottom
    ''' values (0 to 12), 156 pairs in all. If either label holds text outside those strings, no
    ''' block matches and the method returns without calling anything or signalling it. Examples are
    ''' a top of "0", an empty label, "01" or " 5".
    ''' </summary>
    Private Sub Answer()

        ' Each pair is tested by its own If rather than an ElseIf chain, so all 156 tests are
        ' evaluated on every call, even after a match. The pairs are distinct, so with unchanged
        ' labels at most one routine runs. If a called routine rewrites either label to a pair
        ' tested further down, that later block also runs in the same call. Pairs tested earlier
        ' are not revisited.
        If lblNumTop.Text = "1" And lblNumBottom.Text = "0" Then

            ' String equality here follows the project's Option Compare setting, but the texts
            ' tested are digits only, so binary and text comparison agree and only the exact
            ' characters matter. Trace: with top "1" and bottom "0" this test is true. Each of the
            ' other 155 tests then fails, because each differs from "1" and "0" in at least one
            ' label.
            Ones0()
        End If

        ' And evaluates both comparisons in every test, even when the top text already differs, so
        ' each call reads the two labels 156 times each.
        If lblNumTop.Text = "1" And lblNumBottom.Text = "1" Then

            Ones1()
        End If

        ' A label filled from a plain integer matches here, since 2.ToString() gives "2". A value
        ' written in another format, such as "2.0", matches no block at all.
        If lblNumTop.Text = "1" And lblNumBottom.Text = "2" Then

            Ones2()
        End If

        If lblNumTop.Text = "1" And lblNumBottom.Text = "3" Then

            Ones3()
        End If
        If lblNumTop.Text = "1" And lblNumBottom.Text = "4" Then

            Ones4()
        End If
        If lblNumTop.Text = "1" And lblNumBottom.Text = "5" Then

            Ones5()
        End If
        If lblNumTop.Text = "1" And lblNumBottom.Text = "6" Then

            Ones6()
        End If
        If lblNumTop.Text = "1" And lblNumBottom.Text = "7" Then

            Ones7()
        End If
        If lblNumTop.Text = "1" And lblNumBottom.Text = "8" Then

            Ones8()
        End If
        If lblNumTop.Text = "1" And lblNumBottom.Text = "9" Then

            Ones9()
        End If
        ' Matching is on the whole string, so a bottom text of "10" selects only this block and
        ' never the "1" block above. A two-digit value is found only when written without leading
        ' zeros or padding.
        If lblNumTop.Text = "1" And lblNumBottom.Text = "10" Then

            Ones10()
        End If
        If lblNumTop.Text = "1" And lblNumBottom.Text = "11" Then

            Ones11()
        End If
        ' Bottom "12" closes each group. Adding a bottom value such as "13" would take one new
        ' block after the "12" test in every group, 12 blocks in all, to keep one test per pair.
        If lblNumTop.Text = "1" And lblNumBottom.Text = "12" Then

            Ones12()
        End If
        ' The blocks are grouped by top value, with the bottom rising from 0 to 12 inside each
        ' group. This order affects the result only when a called routine changes the labels.
        If lblNumTop.Text = "2" And lblNumBottom.Text = "0" Then

            ' Swapping the labels changes the routine. Top "2" with bottom "12" calls Twos12,
            ' while top "12" with bottom "2" calls Twelves2, which expects "24" and writes c3.
            Twos0()
        End If

        If lblNumTop.Text = "2" And lblNumBottom.Text = "1" Then

            Twos1()
        End If

        If lblNumTop.Text = "2" And lblNumBottom.Text = "2" Then

            Twos2()
        End If

        If lblNumTop.Text = "2" And lblNumBottom.Text = "3" Then

            Twos3()
        End If
        If lblNumTop.Text = "2" And lblNumBottom.Text = "4" Then

            Twos4()
        End If
        If lblNumTop.Text = "2" And lblNumBottom.Text = "5" Then

            Twos5()
        End If
        If lblNumTop.Text = "2" And lblNumBottom.Text = "6" Then

            Twos6()
        End If
        If lblNumTop.Text = "2" And lblNumBottom.Text = "7" Then

            Twos7()
        End If
        If lblNumTop.Text = "2" And lblNumBottom.Text = "8" Then

            Twos8()
        End If
        If lblNumTop.Text = "2" And lblNumBottom.Text = "9" Then

            Twos9()
        End If
        If lblNumTop.Text = "2" And lblNumBottom.Text = "10" Then

            Twos10()
        End If
        If lblNumTop.Text = "2" And lblNumBottom.Text = "11" Then

            Twos11()
        End If
        If lblNumTop.Text = "2" And lblNumBottom.Text = "12" Then

            Twos12()
        End If
        ' Pairs are not folded together. Top "3" with bottom "4" calls Threes4, and top "4" with
        ' bottom "3" calls Fours3, so the two orders of the same two numbers go to separate
        ' routines.
        If lblNumTop.Text = "3" And lblNumBottom.Text = "0" Then

            Threes0()
        End If

        If lblNumTop.Text = "3" And lblNumBottom.Text = "1" Then

            Threes1()
        End If

        If lblNumTop.Text = "3" And lblNumBottom.Text = "2" Then

            Threes2()
        End If

        If lblNumTop.Text = "3" And lblNumBottom.Text = "3" Then

            Threes3()
        End If
        If lblNumTop.Text = "3" And lblNumBottom.Text = "4" Then

            Threes4()
        End If
        If lblNumTop.Text = "3" And lblNumBottom.Text = "5" Then

            Threes5()
        End If
        If lblNumTop.Text = "3" And lblNumBottom.Text = "6" Then

            Threes6()
        End If
        If lblNumTop.Text = "3" And lblNumBottom.Text = "7" Then

            Threes7()
        End If
        If lblNumTop.Text = "3" And lblNumBottom.Text = "8" Then

            Threes8()
        End If
        If lblNumTop.Text = "3" And lblNumBottom.Text = "9" Then

            Threes9()
        End If
        If lblNumTop.Text = "3" And lblNumBottom.Text = "10" Then

            Threes10()
        End If
        If lblNumTop.Text = "3" And lblNumBottom.Text = "11" Then

            Threes11()
        End If
        If lblNumTop.Text = "3" And lblNumBottom.Text = "12" Then

            Threes12()

        End If
        ' Answer takes no arguments and returns nothing. A caller sees the outcome only through
        ' what the selected routine changes on the form, such as picShow, lblAnswer, lblCount, the
        ' buttons and the flags, as Elevens2 does.
        If lblNumTop.Text = "4" And lblNumBottom.Text = "0" Then

            Fours0()

        End If

        If lblNumTop.Text = "4" And lblNumBottom.Text = "1" Then

            Fours1()

        End If

        If lblNumTop.Text = "4" And lblNumBottom.Text = "2" Then

            Fours2()

        End If

        If lblNumTop.Text = "4" And lblNumBottom.Text = "3" Then

            Fours3()

        End If
        If lblNumTop.Text = "4" And lblNumBottom.Text = "4" Then

            Fours4()

        End If
        If lblNumTop.Text = "4" And lblNumBottom.Text = "5" Then

            Fours5()

        End If
        If lblNumTop.Text = "4" And lblNumBottom.Text = "6" Then

            Fours6()

        End If
        If lblNumTop.Text = "4" And lblNumBottom.Text = "7" Then

            Fours7()

        End If
        If lblNumTop.Text = "4" And lblNumBottom.Text = "8" Then

            Fours8()

        End If
        If lblNumTop.Text = "4" And lblNumBottom.Text = "9" Then

            Fours9()

        End If
        If lblNumTop.Text = "4" And lblNumBottom.Text = "10" Then

            Fours10()

        End If
        If lblNumTop.Text = "4" And lblNumBottom.Text = "11" Then

            Fours11()

        End If
        If lblNumTop.Text = "4" And lblNumBottom.Text = "12" Then

            Fours12()

        End If

        ' Answer reads neither txtAnswer nor lblCount; the selected routine reads them itself. A
        ' submission is therefore judged on whatever the answer box holds at the moment this
        ' method runs.
        If lblNumTop.Text = "5" And lblNumBottom.Text = "0" Then

            Fives0()

        End If

        If lblNumTop.Text = "5" And lblNumBottom.Text = "1" Then

            Fives1()

        End If

        If lblNumTop.Text = "5" And lblNumBottom.Text = "2" Then

            Fives2()

        End If

        If lblNumTop.Text = "5" And lblNumBottom.Text = "3" Then

            Fives3()

        End If
        If lblNumTop.Text = "5" And lblNumBottom.Text = "4" Then

            Fives4()

        End If
        If lblNumTop.Text = "5" And lblNumBottom.Text = "5" Then

            Fives5()

        End If
        If lblNumTop.Text = "5" And lblNumBottom.Text = "6" Then

            Fives6()

        End If
        If lblNumTop.Text = "5" And lblNumBottom.Text = "7" Then

            Fives7()

        End If
        If lblNumTop.Text = "5" And lblNumBottom.Text = "8" Then

            Fives8()

        End If
        If lblNumTop.Text = "5" And lblNumBottom.Text = "9" Then

            Fives9()

        End If
        If lblNumTop.Text = "5" And lblNumBottom.Text = "10" Then

            Fives10()

        End If
        If lblNumTop.Text = "5" And lblNumBottom.Text = "11" Then

            Fives11()

        End If
        If lblNumTop.Text = "5" And lblNumBottom.Text = "12" Then

            Fives12()

        End If

        ' Only the selected routine changes lblCount. When no block matches, the count keeps its
        ' value, so an unmatched pair neither adds a wrong try nor resets the count.
        If lblNumTop.Text = "6" And lblNumBottom.Text = "0" Then

            Sixes0()

        End If

        If lblNumTop.Text = "6" And lblNumBottom.Text = "1" Then

            Sixes1()

        End If

        If lblNumTop.Text = "6" And lblNumBottom.Text = "2" Then

            Sixes2()

        End If

        If lblNumTop.Text = "6" And lblNumBottom.Text = "3" Then

            Sixes3()

        End If
        If lblNumTop.Text = "6" And lblNumBottom.Text = "4" Then

            Sixes4()

        End If
        If lblNumTop.Text = "6" And lblNumBottom.Text = "5" Then

            Sixes5()

        End If
        If lblNumTop.Text = "6" And lblNumBottom.Text = "6" Then

            Sixes6()

        End If
        If lblNumTop.Text = "6" And lblNumBottom.Text = "7" Then

            Sixes7()

        End If
        If lblNumTop.Text = "6" And lblNumBottom.Text = "8" Then

            Sixes8()

        End If
        If lblNumTop.Text = "6" And lblNumBottom.Text = "9" Then

            Sixes9()

        End If
        If lblNumTop.Text = "6" And lblNumBottom.Text = "10" Then

            Sixes10()

        End If
        If lblNumTop.Text = "6" And lblNumBottom.Text = "11" Then

            Sixes11()

        End If
        If lblNumTop.Text = "6" And lblNumBottom.Text = "12" Then

            ' Sixes12 is the 78th block, the halfway point: six groups of 13 blocks come before
            ' Sevens0, which is the 79th.
            Sixes12()

        End If

        ' The routine is chosen by both labels together. Changing lblNumBottom alone from "0" to
        ' "1" moves the call from Sevens0 to Sevens1 within the same group.
        If lblNumTop.Text = "7" And lblNumBottom.Text = "0" Then

            Sevens0()

        End If

        If lblNumTop.Text = "7" And lblNumBottom.Text = "1" Then

            Sevens1()

        End If

        If lblNumTop.Text = "7" And lblNumBottom.Text = "2" Then

            Sevens2()

        End If

        If lblNumTop.Text = "7" And lblNumBottom.Text = "3" Then

            Sevens3()

        End If
        If lblNumTop.Text = "7" And lblNumBottom.Text = "4" Then

            Sevens4()

        End If
        If lblNumTop.Text = "7" And lblNumBottom.Text = "5" Then

            Sevens5()

        End If
        If lblNumTop.Text = "7" And lblNumBottom.Text = "6" Then

            Sevens6()

        End If
        If lblNumTop.Text = "7" And lblNumBottom.Text = "7" Then

            Sevens7()

        End If
        If lblNumTop.Text = "7" And lblNumBottom.Text = "8" Then

            Sevens8()

        End If
        If lblNumTop.Text = "7" And lblNumBottom.Text = "9" Then

            Sevens9()

        End If
        If lblNumTop.Text = "7" And lblNumBottom.Text = "10" Then

            Sevens10()

        End If
        If lblNumTop.Text = "7" And lblNumBottom.Text = "11" Then

            Sevens11()

        End If
        If lblNumTop.Text = "7" And lblNumBottom.Text = "12" Then

            Sevens12()

        End If

        If lblNumTop.Text = "8" And lblNumBottom.Text = "0" Then

            Eights0()

        End If

        If lblNumTop.Text = "8" And lblNumBottom.Text = "1" Then

            Eights1()

        End If

        If lblNumTop.Text = "8" And lblNumBottom.Text = "2" Then

            Eights2()

        End If

        If lblNumTop.Text = "8" And lblNumBottom.Text = "3" Then

            Eights3()

        End If
        If lblNumTop.Text = "8" And lblNumBottom.Text = "4" Then

            Eights4()

        End If
        If lblNumTop.Text = "8" And lblNumBottom.Text = "5" Then

            Eights5()

        End If
        If lblNumTop.Text = "8" And lblNumBottom.Text = "6" Then

            Eights6()

        End If
        If lblNumTop.Text = "8" And lblNumBottom.Text = "7" Then

            Eights7()

        End If
        If lblNumTop.Text = "8" And lblNumBottom.Text = "8" Then

            Eights8()

        End If
        If lblNumTop.Text = "8" And lblNumBottom.Text = "9" Then

            Eights9()

        End If
        If lblNumTop.Text = "8" And lblNumBottom.Text = "10" Then

            Eights10()

        End If
        If lblNumTop.Text = "8" And lblNumBottom.Text = "11" Then

            Eights11()

        End If
        If lblNumTop.Text = "8" And lblNumBottom.Text = "12" Then

            Eights12()

        End If

        If lblNumTop.Text = "9" And lblNumBottom.Text = "0" Then

            Nines0()

        End If

        If lblNumTop.Text = "9" And lblNumBottom.Text = "1" Then

            Nines1()

        End If

        If lblNumTop.Text = "9" And lblNumBottom.Text = "2" Then

            Nines2()

        End If

        If lblNumTop.Text = "9" And lblNumBottom.Text = "3" Then

            Nines3()

        End If
        If lblNumTop.Text = "9" And lblNumBottom.Text = "4" Then

            Nines4()

        End If
        If lblNumTop.Text = "9" And lblNumBottom.Text = "5" Then

            Nines5()

        End If
        If lblNumTop.Text = "9" And lblNumBottom.Text = "6" Then

            Nines6()

        End If
        If lblNumTop.Text = "9" And lblNumBottom.Text = "7" Then

            Nines7()

        End If
        If lblNumTop.Text = "9" And lblNumBottom.Text = "8" Then

            Nines8()

        End If
        If lblNumTop.Text = "9" And lblNumBottom.Text = "9" Then

            Nines9()

        End If
        If lblNumTop.Text = "9" And lblNumBottom.Text = "10" Then

            Nines10()

        End If
        If lblNumTop.Text = "9" And lblNumBottom.Text = "11" Then

            Nines11()

        End If
        If lblNumTop.Text = "9" And lblNumBottom.Text = "12" Then

            Nines12()

        End If

        ' Top texts "10", "11" and "12" are also compared as whole strings, so they never fall
        ' into the "1" group at the start of the method.
        If lblNumTop.Text = "10" And lblNumBottom.Text = "0" Then

            ' Trace for top "10" and bottom "0": the first group compares "10" with "1" and fails
            ' all 13 tests. The groups for "2" to "9" fail too, so this is the first true test,
            ' the 118th.
            Tens0()

        End If

        If lblNumTop.Text = "10" And lblNumBottom.Text = "1" Then

            Tens1()

        End If

        If lblNumTop.Text = "10" And lblNumBottom.Text = "2" Then

            Tens2()

        End If

        If lblNumTop.Text = "10" And lblNumBottom.Text = "3" Then

            Tens3()

        End If
        If lblNumTop.Text = "10" And lblNumBottom.Text = "4" Then

            Tens4()

        End If
        If lblNumTop.Text = "10" And lblNumBottom.Text = "5" Then

            Tens5()

        End If
        If lblNumTop.Text = "10" And lblNumBottom.Text = "6" Then

            Tens6()

        End If
        If lblNumTop.Text = "10" And lblNumBottom.Text = "7" Then

            Tens7()

        End If
        If lblNumTop.Text = "10" And lblNumBottom.Text = "8" Then

            Tens8()

        End If
        If lblNumTop.Text = "10" And lblNumBottom.Text = "9" Then

            Tens9()

        End If
        If lblNumTop.Text = "10" And lblNumBottom.Text = "10" Then

            Tens10()

        End If
        If lblNumTop.Text = "10" And lblNumBottom.Text = "11" Then

            Tens11()

        End If
        If lblNumTop.Text = "10" And lblNumBottom.Text = "12" Then

            Tens12()

        End If

        If lblNumTop.Text = "11" And lblNumBottom.Text = "0" Then

            Elevens0()

        End If

        ' Top "11" with bottom "1" matches only here. Top "1" with bottom "11" was already caught
        ' by the Ones11 block, because both labels are compared whole.
        If lblNumTop.Text = "11" And lblNumBottom.Text = "1" Then

            Elevens1()

        End If

        If lblNumTop.Text = "11" And lblNumBottom.Text = "2" Then

            ' Elevens2 changes picShow, txtAnswer, btnEnter, btnNext, lblCount, lblAnswer and c3,
            ' but never lblNumTop or lblNumBottom, so no later block can also fire in this call.
            Elevens2()

        End If

        If lblNumTop.Text = "11" And lblNumBottom.Text = "3" Then

            Elevens3()

        End If
        If lblNumTop.Text = "11" And lblNumBottom.Text = "4" Then

            ' Elevens4 expects "44" and writes c5. In the Elevens and Twelves routines shown, the
            ' flag number is the bottom value plus one, so 11 x 4 uses c5 and 11 x 12 uses c13.
            Elevens4()

        End If
        If lblNumTop.Text = "11" And lblNumBottom.Text = "5" Then

            Elevens5()

        End If
        If lblNumTop.Text = "11" And lblNumBottom.Text = "6" Then

            Elevens6()

        End If
        If lblNumTop.Text = "11" And lblNumBottom.Text = "7" Then

            ' Elevens7 expects the exact text "77". The first wrong try shows incorrect, the
            ' second shows incorrect2, and the third reveals "77", sets lblCount back to 0 and
            ' disables further entry.
            Elevens7()

        End If
        If lblNumTop.Text = "11" And lblNumBottom.Text = "8" Then

            Elevens8()

        End If
        If lblNumTop.Text = "11" And lblNumBottom.Text = "9" Then

            Elevens9()

        End If
        If lblNumTop.Text = "11" And lblNumBottom.Text = "10" Then

            ' Elevens10 expects the three-character text "110". An entry such as "110.0", which
            ' IsNumeric accepts, still counts as a wrong try because the match is on text.
            Elevens10()

        End If
        If lblNumTop.Text = "11" And lblNumBottom.Text = "11" Then

            Elevens11()

        End If
        If lblNumTop.Text = "11" And lblNumBottom.Text = "12" Then

            ' Elevens12 writes c13, the highest flag number used by the routines shown.
            Elevens12()

        End If

        ' This is the last group. Any top value beyond "12" has no block, so extending the range
        ' takes one block per bottom value, 13 for each new top value, plus the routines they
        ' call.
        If lblNumTop.Text = "12" And lblNumBottom.Text = "0" Then

            ' Twelves0 writes c1, Twelves1 writes c2 and Twelves2 writes c3, so this group follows
            ' the same bottom-plus-one flag rule. Flags are shared across groups: 11 x 2 and 12 x
            ' 2 both write c3.
            Twelves0()

        End If

        If lblNumTop.Text = "12" And lblNumBottom.Text = "1" Then

            ' Twelves1 expects the typed answer "12". That is the same text that selects this
            ' group through lblNumTop, but the two are separate: one is the question label, the
            ' other is what was entered in txtAnswer.
            Twelves1()

        End If

        If lblNumTop.Text = "12" And lblNumBottom.Text = "2" Then

            ' Twelves2 and Elevens2 both overwrite c3 on every submission. Whichever of the two
            ' questions was submitted last decides the value c3 holds afterwards.
            Twelves2()

        End If

        If lblNumTop.Text = "12" And lblNumBottom.Text = "3" Then

            Twelves3()

        End If
        ' The remaining blocks of this group run only when lblNumTop is exactly "12". A top text
        ' of "012" or "12.0" reaches none of them.
        If lblNumTop.Text = "12" And lblNumBottom.Text = "4" Then

            Twelves4()

        End If
        If lblNumTop.Text = "12" And lblNumBottom.Text = "5" Then

            Twelves5()

        End If
        If lblNumTop.Text = "12" And lblNumBottom.Text = "6" Then

            Twelves6()

        End If
        If lblNumTop.Text = "12" And lblNumBottom.Text = "7" Then

            Twelves7()

        End If
        If lblNumTop.Text = "12" And lblNumBottom.Text = "8" Then

            Twelves8()

        End If
        If lblNumTop.Text = "12" And lblNumBottom.Text = "9" Then

            Twelves9()

        End If
        ' Trace for top "12" and bottom "10": every test in the groups "1" to "11" fails on the
        ' top text, 143 tests in all. This block is the 154th tested, the 11th in its group.
        If lblNumTop.Text = "12" And lblNumBottom.Text = "10" Then

            Twelves10()

        End If
        If lblNumTop.Text = "12" And lblNumBottom.Text = "11" Then

            Twelves11()

        End If
        If lblNumTop.Text = "12" And lblNumBottom.Text = "12" Then

            ' Twelves12 is tested 156th, so the pair "12" and "12" is reached only after all 155
            ' earlier tests have failed for it. When it returns, Answer ends.
            Twelves12()

        End If

    End Sub
End Class
