' Runs one round of a word-guessing game over twelve values. Clicking the second value picture
' loads the accepted answers and clue state for the value that picture holds, and the answer
' button checks the typed text against them. Form labels act as shared state: Value_current_lbl
' names the value being answered, each ValueN_helps_lbl counts the clues shown, each
' ValueN_solved_lbl flags a solved value, and Vathmologia_lbl holds the running score. A correct
' answer marks the value solved, adds points that shrink as more clues were used, and counts
' Timer2_startgame_lbl down. Two timers blink a Correct or False label, each stepped by a counter
' held in its own label.
Partial Public Class Form_refuge

    ''' <summary>
    ''' Checks the typed answer against the three forms that a picture click stored in lbl_answer1
    ''' to lbl_answer3. A picture click therefore has to come first, because it also sets
    ''' Value_current_lbl, which decides which value gets scored.
    ''' </summary>
    Private Sub Values_answer_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Values_answer_btn.Click
        ' The comparison is exact and case-sensitive, which is why three casings are stored. Any
        ' other spelling, or extra spaces, counts as wrong. Or evaluates all three comparisons,
        ' but that changes nothing here because they have no side effects.
        If Value_answer_txt.Text = lbl_answer1.Text Or Value_answer_txt.Text = lbl_answer2.Text Or Value_answer_txt.Text = lbl_answer3.Text Then
            ' Starts the two-flash Correct blink. Timer6_correctblink_Tick switches the timer off
            ' again after its fourth step.
            Timer6_correctblink.Enabled = True
            ' Both extra clue buttons are greyed and locked, so no more clues can be asked for on
            ' a value that is already answered.
            Value1_que.Image = My.Resources.v1
            Value2_que.Image = My.Resources.h1
            Value2_que.Enabled = False
            Value3_que.Image = My.Resources.h1
            Value3_que.Enabled = False
            ' Each branch shows the solved picture for the current value, sets its solved flag to
            ' "1" (which Value2_pic_Click reads to choose the image), and disables the picture so
            ' it can't be chosen again. It also copies that value's clue count into
            ' VathmologiaPlus_lbl so the score can be worked out below. If the value is "0" or
            ' anything outside 1 to 12, no branch runs and VathmologiaPlus_lbl keeps whatever it
            ' held.
            If Value_current_lbl.Text = "1" Then
                Value1_pic.Image = My.Resources.freedom1
                Value1_solved_lbl.Text = "1"
                Value1_pic.Enabled = False
                VathmologiaPlus_lbl.Text = Value1_helps_lbl.Text
            ElseIf Value_current_lbl.Text = "2" Then
                Value2_pic.Image = My.Resources.justice3
                Value2_solved_lbl.Text = "1"
                Value2_pic.Enabled = False
                VathmologiaPlus_lbl.Text = Value2_helps_lbl.Text
            ElseIf Value_current_lbl.Text = "3" Then
                Value3_pic.Image = My.Resources.equality2
                Value3_solved_lbl.Text = "1"
                Value3_pic.Enabled = False
                VathmologiaPlus_lbl.Text = Value3_helps_lbl.Text
            ElseIf Value_current_lbl.Text = "4" Then
                Value4_pic.Image = My.Resources.education3
                Value4_solved_lbl.Text = "1"
                Value4_pic.Enabled = False
                VathmologiaPlus_lbl.Text = Value4_helps_lbl.Text
            ElseIf Value_current_lbl.Text = "5" Then
                Value5_pic.Image = My.Resources.diversity3
                Value5_solved_lbl.Text = "1"
                Value5_pic.Enabled = False
                VathmologiaPlus_lbl.Text = Value5_helps_lbl.Text
            ElseIf Value_current_lbl.Text = "6" Then
                Value6_pic.Image = My.Resources.humanrights1
                Value6_solved_lbl.Text = "1"
                Value6_pic.Enabled = False
                VathmologiaPlus_lbl.Text = Value6_helps_lbl.Text
            ElseIf Value_current_lbl.Text = "7" Then
                Value7_pic.Image = My.Resources.coexistence1
                Value7_solved_lbl.Text = "1"
                Value7_pic.Enabled = False
                VathmologiaPlus_lbl.Text = Value7_helps_lbl.Text
            ElseIf Value_current_lbl.Text = "8" Then
                Value8_pic.Image = My.Resources.peace2
                Value8_solved_lbl.Text = "1"
                Value8_pic.Enabled = False
                VathmologiaPlus_lbl.Text = Value8_helps_lbl.Text
            ElseIf Value_current_lbl.Text = "9" Then
                Value9_pic.Image = My.Resources.love2
                Value9_solved_lbl.Text = "1"
                Value9_pic.Enabled = False
                VathmologiaPlus_lbl.Text = Value9_helps_lbl.Text
            ElseIf Value_current_lbl.Text = "10" Then
                Value10_pic.Image = My.Resources.safety2
                Value10_solved_lbl.Text = "1"
                Value10_pic.Enabled = False
                VathmologiaPlus_lbl.Text = Value10_helps_lbl.Text
            ElseIf Value_current_lbl.Text = "11" Then
                Value11_pic.Image = My.Resources.solidarity2
                Value11_solved_lbl.Text = "1"
                Value11_pic.Enabled = False
                VathmologiaPlus_lbl.Text = Value11_helps_lbl.Text
            ElseIf Value_current_lbl.Text = "12" Then
                Value12_pic.Image = My.Resources.movement1
                Value12_solved_lbl.Text = "1"
                Value12_pic.Enabled = False
                VathmologiaPlus_lbl.Text = Value12_helps_lbl.Text
            End If
            ' Turns the clue count into points, halving them for each extra clue: one clue gives
            ' 8, two give 4 and three give 2. Any other text passes through unchanged and is then
            ' parsed as the point value itself.
            If VathmologiaPlus_lbl.Text = "1" Then
                VathmologiaPlus_lbl.Text = "8"
            ElseIf VathmologiaPlus_lbl.Text = "2" Then
                VathmologiaPlus_lbl.Text = "4"
            ElseIf VathmologiaPlus_lbl.Text = "3" Then
                VathmologiaPlus_lbl.Text = "2"
            End If
            ' Both labels must hold integer text, or Convert.ToInt32 throws. For example, with two
            ' clues used and a score of "10", positive is 4, so the label becomes "14".
            Dim positive As Integer = System.Convert.ToInt32(VathmologiaPlus_lbl.Text)
            Dim current As Integer = System.Convert.ToInt32(Vathmologia_lbl.Text)
            Dim total As Integer = current + positive
            Vathmologia_lbl.Text = total.ToString
            ' Clears the pending points so a later pass that matches no value branch starts from
            ' "0".
            VathmologiaPlus_lbl.Text = "0"
            ' The stored answers and the current value go back to their start, so pressing the
            ' button again does not score this value a second time.
            lbl_answer1.Text = "Answer1"
            lbl_answer2.Text = "Answer2"
            lbl_answer3.Text = "Answer3"
            Value_current_lbl.Text = "0"
            ' Counts down the rounds still open, for example "12" becomes "11". The text must
            ' parse as a non-negative integer, or Convert.ToUInt32 throws before the subtraction.
            Timer2_startgame_lbl.Text = System.Convert.ToString(System.Convert.ToUInt32(Timer2_startgame_lbl.Text) - 1)
            ' When the count reaches zero, Button1 is shown. Nothing else in this handler makes it
            ' visible.
            If Timer2_startgame_lbl.Text = "0" Then
                Button1.Visible = True
            End If
        Else
            ' A wrong answer changes no state. It only starts the two-flash False blink, so the
            ' player can try again with the same clues.
            Timer5_falseblink.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' A four-step state machine driven by Timer5_falseblink_lbl: steps 1 and 3 show False_lbl, and
    ''' steps 2 and 4 hide it. Each tick handles one step, so the label flashes twice over four
    ''' timer intervals.
    ''' </summary>
    Private Sub Timer5_falseblink_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5_falseblink.Tick
        ' The label must start at "1". Any other text matches no branch, so the timer keeps
        ' ticking without changing anything or turning itself off.
        If Timer5_falseblink_lbl.Text = "1" Then
            False_lbl.Visible = True
            Timer5_falseblink_lbl.Text = "2"
        ElseIf Timer5_falseblink_lbl.Text = "2" Then
            False_lbl.Visible = False
            Timer5_falseblink_lbl.Text = "3"
        ElseIf Timer5_falseblink_lbl.Text = "3" Then
            False_lbl.Visible = True
            Timer5_falseblink_lbl.Text = "4"
        ElseIf Timer5_falseblink_lbl.Text = "4" Then
            ' The last step resets the counter to "1" before disabling the timer, so the next
            ' wrong answer replays the full sequence. If the timer is enabled again in the middle
            ' of a blink, it simply carries on from the current step.
            False_lbl.Visible = False
            Timer5_falseblink_lbl.Text = "1"
            Timer5_falseblink.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same four-step blink as the false timer, but on Correct_lbl with its counter in
    ''' Timer6_correctblink_lbl. It also needs "1" as its starting text.
    ''' </summary>
    Private Sub Timer6_correctblink_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer6_correctblink.Tick
        If Timer6_correctblink_lbl.Text = "1" Then
            Correct_lbl.Visible = True
            Timer6_correctblink_lbl.Text = "2"
        ElseIf Timer6_correctblink_lbl.Text = "2" Then
            Correct_lbl.Visible = False
            Timer6_correctblink_lbl.Text = "3"
        ElseIf Timer6_correctblink_lbl.Text = "3" Then
            Correct_lbl.Visible = True
            Timer6_correctblink_lbl.Text = "4"
        ElseIf Timer6_correctblink_lbl.Text = "4" Then
            Correct_lbl.Visible = False
            Timer6_correctblink_lbl.Text = "1"
            Timer6_correctblink.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Makes the second picture the active choice. It redraws the other pictures, resets the clue
    ''' controls and loads the answers for the value named in Value2_lbl. Value2_lbl, not the
    ''' picture's position, decides which value is played.
    ''' </summary>
    Private Sub Value2_pic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Value2_pic.Click
        Value2_pic.Image = My.Resources.activevalue

        ' Every other picture goes back to its solved image if its flag is "1", or to its question
        ' image otherwise. This removes any earlier active highlight. Only this picture keeps the
        ' active image.
        If Value1_solved_lbl.Text = "1" Then
            Value1_pic.Image = My.Resources.freedom1
        Else
            Value1_pic.Image = My.Resources.q1
        End If

        If Value3_solved_lbl.Text = "1" Then
            Value3_pic.Image = My.Resources.equality2
        Else
            Value3_pic.Image = My.Resources.q3
        End If

        If Value4_solved_lbl.Text = "1" Then
            Value4_pic.Image = My.Resources.education3
        Else
            Value4_pic.Image = My.Resources.q4
        End If

        If Value5_solved_lbl.Text = "1" Then
            Value5_pic.Image = My.Resources.diversity3
        Else
            Value5_pic.Image = My.Resources.q5
        End If

        If Value6_solved_lbl.Text = "1" Then
            Value6_pic.Image = My.Resources.humanrights1
        Else
            Value6_pic.Image = My.Resources.q6
        End If

        If Value7_solved_lbl.Text = "1" Then
            Value7_pic.Image = My.Resources.coexistence1
        Else
            Value7_pic.Image = My.Resources.q7
        End If

        If Value8_solved_lbl.Text = "1" Then
            Value8_pic.Image = My.Resources.peace2
        Else
            Value8_pic.Image = My.Resources.q8
        End If

        If Value9_solved_lbl.Text = "1" Then
            Value9_pic.Image = My.Resources.love2
        Else
            Value9_pic.Image = My.Resources.q9
        End If

        If Value10_solved_lbl.Text = "1" Then
            Value10_pic.Image = My.Resources.safety2
        Else
            Value10_pic.Image = My.Resources.q10
        End If

        If Value11_solved_lbl.Text = "1" Then
            Value11_pic.Image = My.Resources.solidarity2
        Else
            Value11_pic.Image = My.Resources.q11
        End If

        If Value12_solved_lbl.Text = "1" Then
            Value12_pic.Image = My.Resources.movement1
        Else
            Value12_pic.Image = My.Resources.q12
        End If

        ' Resets the clue buttons to their default before the value branch runs: the second clue
        ' can be asked for, and the third stays locked until the second is used. The text box is
        ' also emptied.
        Value2_que.Image = My.Resources.h1
        Value2_que.Enabled = True
        Value3_que.Image = My.Resources.h1
        Value3_que.Enabled = False
        Value_answer_txt.Text = ""
        ' Each branch stores the answer in title case, upper case and lower case, and sets
        ' Value_current_lbl so the answer button scores the right value. It always shows the first
        ' clue image in Value1_que. If Value2_lbl holds text outside 1 to 12, none of this runs
        ' and the answers stored earlier stay in place.
        If Value2_lbl.Text = "1" Then
            lbl_answer1.Text = "Ελευθερία"
            lbl_answer2.Text = "ΕΛΕΥΘΕΡΙΑ"
            lbl_answer3.Text = "ελευθερία"
            Value_current_lbl.Text = "1"
            Value1_que.Image = My.Resources.freedom1
            Value2_que.Enabled = True
            ' lbl_hint1 is shown only for values 6 and 12, whose answers are two words. Every
            ' other branch hides it.
            lbl_hint1.Visible = False
            ' Restores the clue progress saved in the helps count. With "2", the second clue image
            ' is shown and only the third button is enabled. With "3", both extra images are shown
            ' and both buttons are locked. With any other text, only the first clue shows and the
            ' second button stays enabled.
            If Value1_helps_lbl.Text = "2" Then
                Value2_que.Image = My.Resources.freedom2
                Value2_que.Enabled = False
                Value3_que.Enabled = True
            ElseIf Value1_helps_lbl.Text = "3" Then
                Value2_que.Image = My.Resources.freedom2
                Value2_que.Enabled = False
                Value3_que.Image = My.Resources.freedom3
                Value3_que.Enabled = False
            End If
        ElseIf Value2_lbl.Text = "2" Then
            lbl_answer1.Text = "Δικαιοσύνη"
            lbl_answer2.Text = "ΔΙΚΑΙΟΣΥΝΗ"
            lbl_answer3.Text = "δικαιοσύνη"
            Value_current_lbl.Text = "2"
            Value1_que.Image = My.Resources.justice1
            Value2_que.Enabled = True
            lbl_hint1.Visible = False
            If Value2_helps_lbl.Text = "2" Then
                Value2_que.Image = My.Resources.justice2
                Value2_que.Enabled = False
                Value3_que.Enabled = True
            ElseIf Value2_helps_lbl.Text = "3" Then
                Value2_que.Image = My.Resources.justice2
                Value2_que.Enabled = False
                Value3_que.Image = My.Resources.justice3
                Value3_que.Enabled = False
            End If
        ElseIf Value2_lbl.Text = "3" Then
            lbl_answer1.Text = "Ισότητα"
            lbl_answer2.Text = "ΙΣΟΤΗΤΑ"
            lbl_answer3.Text = "ισότητα"
            Value_current_lbl.Text = "3"
            Value1_que.Image = My.Resources.equality1
            Value2_que.Enabled = True
            lbl_hint1.Visible = False
            If Value3_helps_lbl.Text = "2" Then
                Value2_que.Image = My.Resources.equality2
                Value2_que.Enabled = False
                Value3_que.Enabled = True
            ElseIf Value3_helps_lbl.Text = "3" Then
                Value2_que.Image = My.Resources.equality2
                Value2_que.Enabled = False
                Value3_que.Image = My.Resources.equality3
                Value3_que.Enabled = False
            End If
        ElseIf Value2_lbl.Text = "4" Then
            lbl_answer1.Text = "Εκπαίδευση"
            lbl_answer2.Text = "ΕΚΠΑΙΔΕΥΣΗ"
            lbl_answer3.Text = "εκπαίδευση"
            Value_current_lbl.Text = "4"
            Value1_que.Image = My.Resources.education1
            Value2_que.Enabled = True
            lbl_hint1.Visible = False
            If Value4_helps_lbl.Text = "2" Then
                Value2_que.Image = My.Resources.education2
                Value2_que.Enabled = False
                Value3_que.Enabled = True
            ElseIf Value4_helps_lbl.Text = "3" Then
                Value2_que.Image = My.Resources.education2
                Value2_que.Enabled = False
                Value3_que.Image = My.Resources.education3
                Value3_que.Enabled = False
            End If

        ElseIf Value2_lbl.Text = "5" Then
            lbl_answer1.Text = "Διαφορετικότητα"
            lbl_answer2.Text = "ΔΙΑΦΟΡΕΤΙΚΟΤΗΤΑ"
            lbl_answer3.Text = "διαφορετικότητα"
            Value_current_lbl.Text = "5"
            Value1_que.Image = My.Resources.diversity1
            Value2_que.Enabled = True
            lbl_hint1.Visible = False
            If Value5_helps_lbl.Text = "2" Then
                Value2_que.Image = My.Resources.diversity2
                Value2_que.Enabled = False
                Value3_que.Enabled = True
            ElseIf Value5_helps_lbl.Text = "3" Then
                Value2_que.Image = My.Resources.diversity2
                Value2_que.Enabled = False
                Value3_que.Image = My.Resources.diversity3
                Value3_que.Enabled = False
            End If
        ElseIf Value2_lbl.Text = "6" Then
            lbl_answer1.Text = "Ανθρώπινα Δικαιώματα"
            lbl_answer2.Text = "ΑΝΘΡΩΠΙΝΑ ΔΙΚΑΙΩΜΑΤΑ"
            lbl_answer3.Text = "ανθρώπινα δικαιώματα"
            Value_current_lbl.Text = "6"
            Value1_que.Image = My.Resources.humanrights1
            Value2_que.Enabled = True
            ' One of the two branches that show lbl_hint1, matching the space in this value's
            ' stored answers.
            lbl_hint1.Visible = True
            If Value6_helps_lbl.Text = "2" Then
                Value2_que.Image = My.Resources.humanrights2
                Value2_que.Enabled = False
                Value3_que.Enabled = True
            ElseIf Value6_helps_lbl.Text = "3" Then
                Value2_que.Image = My.Resources.humanrights2
                Value2_que.Enabled = False
                Value3_que.Image = My.Resources.humanrights3
                Value3_que.Enabled = False
            End If
        ElseIf Value2_lbl.Text = "7" Then
            lbl_answer1.Text = "Συνύπαρξη"
            lbl_answer2.Text = "ΣΥΝΥΠΑΡΞΗ"
            lbl_answer3.Text = "συνύπαρξη"
            Value_current_lbl.Text = "7"
            Value1_que.Image = My.Resources.coexistence1
            Value2_que.Enabled = True
            lbl_hint1.Visible = False
            If Value7_helps_lbl.Text = "2" Then
                Value2_que.Image = My.Resources.coexistence2
                Value2_que.Enabled = False
                Value3_que.Enabled = True
            ElseIf Value7_helps_lbl.Text = "3" Then
                Value2_que.Image = My.Resources.coexistence2
                Value2_que.Enabled = False
                Value3_que.Image = My.Resources.coexistence3
                Value3_que.Enabled = False
            End If
        ElseIf Value2_lbl.Text = "8" Then
            lbl_answer1.Text = "Ειρήνη"
            lbl_answer2.Text = "ΕΙΡΗΝΗ"
            lbl_answer3.Text = "ειρήνη"
            Value_current_lbl.Text = "8"
            Value1_que.Image = My.Resources.peace1
            Value2_que.Enabled = True
            lbl_hint1.Visible = False
            If Value8_helps_lbl.Text = "2" Then
                Value2_que.Image = My.Resources.peace2
                Value2_que.Enabled = False
                Value3_que.Enabled = True
            ElseIf Value8_helps_lbl.Text = "3" Then
                Value2_que.Image = My.Resources.peace2
                Value2_que.Enabled = False
                Value3_que.Image = My.Resources.peace3
                Value3_que.Enabled = False
            End If
        ElseIf Value2_lbl.Text = "9" Then
            lbl_answer1.Text = "Αγάπη"
            lbl_answer2.Text = "ΑΓΑΠΗ"
            lbl_answer3.Text = "αγάπη"
            Value_current_lbl.Text = "9"
            Value1_que.Image = My.Resources.love1
            Value2_que.Enabled = True
            lbl_hint1.Visible = False
            If Value9_helps_lbl.Text = "2" Then
                Value2_que.Image = My.Resources.love2
                Value2_que.Enabled = False
                Value3_que.Enabled = True
            ElseIf Value9_helps_lbl.Text = "3" Then
                Value2_que.Image = My.Resources.love2
                Value2_que.Enabled = False
                Value3_que.Image = My.Resources.love3
                Value3_que.Enabled = False
            End If
        ElseIf Value2_lbl.Text = "10" Then
            lbl_answer1.Text = "Ασφάλεια"
            lbl_answer2.Text = "ΑΣΦΑΛΕΙΑ"
            lbl_answer3.Text = "ασφάλεια"
            Value_current_lbl.Text = "10"
            Value1_que.Image = My.Resources.safety1
            Value2_que.Enabled = True
            lbl_hint1.Visible = False
            If Value10_helps_lbl.Text = "2" Then
                Value2_que.Image = My.Resources.safety2
                Value2_que.Enabled = False
                Value3_que.Enabled = True
            ElseIf Value10_helps_lbl.Text = "3" Then
                Value2_que.Image = My.Resources.safety2
                Value2_que.Enabled = False
                Value3_que.Image = My.Resources.safety3
                Value3_que.Enabled = False
            End If
        ElseIf Value2_lbl.Text = "11" Then
            lbl_answer1.Text = "Αλληλεγγύη"
            lbl_answer2.Text = "ΑΛΛΗΛΕΓΓΥΗ"
            lbl_answer3.Text = "αλληλεγγύη"
            Value_current_lbl.Text = "11"
            Value1_que.Image = My.Resources.solidarity1
            Value2_que.Enabled = True
            lbl_hint1.Visible = False
            If Value11_helps_lbl.Text = "2" Then
                Value2_que.Image = My.Resources.solidarity2
                Value2_que.Enabled = False
                Value3_que.Enabled = True
            ElseIf Value11_helps_lbl.Text = "3" Then
                Value2_que.Image = My.Resources.solidarity2
                Value2_que.Enabled = False
                Value3_que.Image = My.Resources.solidarity3
                Value3_que.Enabled = False
            End If
        ElseIf Value2_lbl.Text = "12" Then
            lbl_answer1.Text = "Ελεύθερη Μετακίνηση"
            lbl_answer2.Text = "ΕΛΕΥΘΕΡΗ ΜΕΤΑΚΙΝΗΣΗ"
            lbl_answer3.Text = "ελεύθερη μετακίνηση"
            Value_current_lbl.Text = "12"
            Value1_que.Image = My.Resources.movement1
            Value2_que.Enabled = True
            lbl_hint1.Visible = True
            If Value12_helps_lbl.Text = "2" Then
                Value2_que.Image = My.Resources.movement2
                Value2_que.Enabled = False
                Value3_que.Enabled = True
            ElseIf Value12_helps_lbl.Text = "3" Then
                Value2_que.Image = My.Resources.movement2
                Value2_que.Enabled = False
                Value3_que.Image = My.Resources.movement3
                Value3_que.Enabled = False
            End If
        End If
    End Sub
End Class
