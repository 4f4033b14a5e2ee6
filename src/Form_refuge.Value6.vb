' Handles a click on the sixth value picture. It makes that slot the active one and loads
' whichever word number Value6_lbl holds into the answer and hint controls that all slots share.
' All state lives in label texts: each ValueN_solved_lbl decides whether slot N shows its solved
' picture or its q placeholder, each ValueN_helps_lbl holds how many hints word N has unlocked,
' and Value_current_lbl records the loaded word. Slots are repainted first, then the three hint
' pictures and the answer box are reset, and only then is the chosen word filled in. That order
' lets a word's saved hint level override the reset defaults. Each click overwrites whatever an
' earlier slot loaded into the shared controls.
Partial Public Class Form_refuge

    ''' <summary>
    ''' Makes slot 6 the active value. It repaints every other slot by its solved flag and resets
    ''' the hint pictures and the answer box. It then loads the word whose number is in Value6_lbl,
    ''' with as many hints as that word's helps label says are unlocked.
    ''' </summary>
    Private Sub Value6_pic_Click(sender As System.Object, e As System.EventArgs) Handles Value6_pic.Click

        ' Slot 6 gets the active marker and is left out of the repaint that follows, so after the
        ' click it is the only slot showing that marker.
        Value6_pic.Image = My.Resources.activevalue

        '---all values images

        '1 value


        If Value1_solved_lbl.Text = "1" Then
            ' Solved state is a text flag. Only the exact text "1" counts as solved, and any other
            ' text, including an empty label, shows the q placeholder picture.
            Value1_pic.Image = My.Resources.freedom1
        Else
            Value1_pic.Image = My.Resources.q1
        End If

        '2 value

        If Value2_solved_lbl.Text = "1" Then
            Value2_pic.Image = My.Resources.justice3
        Else
            Value2_pic.Image = My.Resources.q2
        End If

        '3 value

        If Value3_solved_lbl.Text = "1" Then
            Value3_pic.Image = My.Resources.equality2
        Else
            Value3_pic.Image = My.Resources.q3
        End If

        '4 value

        If Value4_solved_lbl.Text = "1" Then
            Value4_pic.Image = My.Resources.education3
        Else
            Value4_pic.Image = My.Resources.q4
        End If

        '5 value

        If Value5_solved_lbl.Text = "1" Then
            Value5_pic.Image = My.Resources.diversity3
        Else
            Value5_pic.Image = My.Resources.q5
        End If


        '7 value

        If Value7_solved_lbl.Text = "1" Then
            Value7_pic.Image = My.Resources.coexistence1
        Else
            Value7_pic.Image = My.Resources.q7
        End If

        '8 value

        If Value8_solved_lbl.Text = "1" Then
            Value8_pic.Image = My.Resources.peace2
        Else
            Value8_pic.Image = My.Resources.q8
        End If


        '9 value

        If Value9_solved_lbl.Text = "1" Then
            Value9_pic.Image = My.Resources.love2
        Else
            Value9_pic.Image = My.Resources.q9
        End If

        '10 value

        If Value10_solved_lbl.Text = "1" Then
            Value10_pic.Image = My.Resources.safety2
        Else
            Value10_pic.Image = My.Resources.q10
        End If


        '11 value

        If Value11_solved_lbl.Text = "1" Then
            Value11_pic.Image = My.Resources.solidarity2
        Else
            Value11_pic.Image = My.Resources.q11
        End If


        '12 value

        If Value12_solved_lbl.Text = "1" Then
            Value12_pic.Image = My.Resources.movement1
        Else
            Value12_pic.Image = My.Resources.q12
        End If

        ' load current value
        Value2_que.Image = My.Resources.h1
        ' This resets the hint pictures to the no-extra-hints state: the second picture shows h1
        ' and can be clicked, while the third shows h1 and is locked. A word whose helps label is
        ' neither "2" nor "3" keeps exactly this state after its branch runs.
        Value2_que.Enabled = True

        Value3_que.Image = My.Resources.h1
        Value3_que.Enabled = False

        ' Clears any text typed for the word that was loaded before.
        Value_answer_txt.Text = ""


        '-- refuge

        If Value6_lbl.Text = "1" Then


            ' Three spellings of the expected answer are kept: capitalised, all capitals and all
            ' lower case, each with the accents as written.
            lbl_answer1.Text = "Ελευθερία"
            lbl_answer2.Text = "ΕΛΕΥΘΕΡΙΑ"
            lbl_answer3.Text = "ελευθερία"

            ' Records which word is loaded. In every branch it takes the same number as
            ' Value6_lbl, so the slot label and the current-word label agree after the click.
            Value_current_lbl.Text = "1"


            '---- que load

            Value1_que.Image = My.Resources.freedom1
            Value2_que.Enabled = True

            ' lbl_hint1 stays hidden for this word.
            lbl_hint1.Visible = False


            ' Hint progress is read from the helps label of the word number, not of slot 6; for
            ' Value6_lbl "1" that is Value1_helps_lbl. At "2" the second picture is revealed and
            ' locked, and the third button is unlocked for the next reveal while keeping its h1
            ' image.
            If Value1_helps_lbl.Text = "2" Then
                Value2_que.Image = My.Resources.freedom2
                Value2_que.Enabled = False

                Value3_que.Enabled = True

            ElseIf Value1_helps_lbl.Text = "3" Then
                ' "3" means both extra hints are revealed, so both pictures load and both hint
                ' buttons lock.
                Value2_que.Image = My.Resources.freedom2
                Value2_que.Enabled = False
                Value3_que.Image = My.Resources.freedom3

                Value3_que.Enabled = False

            End If



        ElseIf Value6_lbl.Text = "2" Then
            ' Word 2 follows the same pattern, with its own spellings and hint pictures.
            lbl_answer1.Text = "Δικαιοσύνη"
            lbl_answer2.Text = "ΔΙΚΑΙΟΣΥΝΗ"
            lbl_answer3.Text = "δικαιοσύνη"

            Value_current_lbl.Text = "2"

            '---- que load

            Value1_que.Image = My.Resources.justice1
            Value2_que.Enabled = True

            lbl_hint1.Visible = False

            ' Only Value2_helps_lbl is consulted here, so hint progress follows the word wherever
            ' it is loaded from.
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



        ElseIf Value6_lbl.Text = "3" Then
            ' Word 3 follows the same pattern.
            lbl_answer1.Text = "Ισότητα"
            lbl_answer2.Text = "ΙΣΟΤΗΤΑ"
            lbl_answer3.Text = "ισότητα"

            Value_current_lbl.Text = "3"

            '---- que load

            Value1_que.Image = My.Resources.equality1
            Value2_que.Enabled = True

            lbl_hint1.Visible = False

            ' For example, Value6_lbl "3" with Value3_helps_lbl "2" ends with Value1_que showing
            ' equality1, Value2_que showing equality2 and locked, and Value3_que enabled but still
            ' showing h1 from the reset.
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


        ElseIf Value6_lbl.Text = "4" Then
            ' Word 4 follows the same pattern.
            lbl_answer1.Text = "Εκπαίδευση"
            lbl_answer2.Text = "ΕΚΠΑΙΔΕΥΣΗ"
            lbl_answer3.Text = "εκπαίδευση"

            Value_current_lbl.Text = "4"


            '---- que load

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


        ElseIf Value6_lbl.Text = "5" Then
            ' Word 5 follows the same pattern.
            lbl_answer1.Text = "Διαφορετικότητα"
            lbl_answer2.Text = "ΔΙΑΦΟΡΕΤΙΚΟΤΗΤΑ"
            lbl_answer3.Text = "διαφορετικότητα"

            Value_current_lbl.Text = "5"

            '---- que load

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


        ElseIf Value6_lbl.Text = "6" Then
            ' Word 6 is the first of the two answers made of two words, and all three spellings
            ' keep the space between them.
            lbl_answer1.Text = "Ανθρώπινα Δικαιώματα"
            lbl_answer2.Text = "ΑΝΘΡΩΠΙΝΑ ΔΙΚΑΙΩΜΑΤΑ"
            lbl_answer3.Text = "ανθρώπινα δικαιώματα"

            Value_current_lbl.Text = "6"

            '---- que load

            Value1_que.Image = My.Resources.humanrights1
            Value2_que.Enabled = True

            ' lbl_hint1 is shown only in this branch and in the word 12 branch. Every other branch
            ' hides it, so its visibility always reflects the word just loaded.
            lbl_hint1.Visible = True

            ' Read from Value6_helps_lbl because the loaded word is number 6, not because the
            ' click came from slot 6.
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


        ElseIf Value6_lbl.Text = "7" Then
            ' Word 7 follows the same pattern.
            lbl_answer1.Text = "Συνύπαρξη"
            lbl_answer2.Text = "ΣΥΝΥΠΑΡΞΗ"
            lbl_answer3.Text = "συνύπαρξη"

            Value_current_lbl.Text = "7"

            '---- que load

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


        ElseIf Value6_lbl.Text = "8" Then
            ' Word 8 follows the same pattern.
            lbl_answer1.Text = "Ειρήνη"
            lbl_answer2.Text = "ΕΙΡΗΝΗ"
            lbl_answer3.Text = "ειρήνη"

            Value_current_lbl.Text = "8"

            '---- que load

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


        ElseIf Value6_lbl.Text = "9" Then
            ' Word 9 follows the same pattern.
            lbl_answer1.Text = "Αγάπη"
            lbl_answer2.Text = "ΑΓΑΠΗ"
            lbl_answer3.Text = "αγάπη"

            Value_current_lbl.Text = "9"

            '---- que load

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


                ' With both extra hints already revealed, the third button is locked as well, so
                ' this word offers no more hint clicks.
                Value3_que.Enabled = False

            End If


        ElseIf Value6_lbl.Text = "10" Then
            ' Word 10 follows the same pattern.
            lbl_answer1.Text = "Ασφάλεια"
            lbl_answer2.Text = "ΑΣΦΑΛΕΙΑ"
            lbl_answer3.Text = "ασφάλεια"

            Value_current_lbl.Text = "10"

            '---- que load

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


        ElseIf Value6_lbl.Text = "11" Then
            ' Word 11 follows the same pattern.
            lbl_answer1.Text = "Αλληλεγγύη"
            lbl_answer2.Text = "ΑΛΛΗΛΕΓΓΥΗ"
            lbl_answer3.Text = "αλληλεγγύη"

            Value_current_lbl.Text = "11"

            '---- que load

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


        ElseIf Value6_lbl.Text = "12" Then
            ' This is the last word number handled. If Value6_lbl holds text outside "1" to "12",
            ' no branch matches: Value1_que, the answer labels and Value_current_lbl keep what an
            ' earlier load left, while the reset above still applies.
            lbl_answer1.Text = "Ελεύθερη Μετακίνηση"
            lbl_answer2.Text = "ΕΛΕΥΘΕΡΗ ΜΕΤΑΚΙΝΗΣΗ"
            lbl_answer3.Text = "ελεύθερη μετακίνηση"

            Value_current_lbl.Text = "12"

            '---- que load

            Value1_que.Image = My.Resources.movement1
            Value2_que.Enabled = True

            ' This is the second and last branch that shows lbl_hint1, alongside word 6, the other
            ' answer made of two words.
            lbl_hint1.Visible = True

            ' A helps value of "1", empty or anything else leaves the reset state, so only the
            ' first hint picture shows and the second hint button stays clickable.
            If Value12_helps_lbl.Text = "2" Then
                Value2_que.Image = My.Resources.movement2
                Value2_que.Enabled = False
                Value3_que.Enabled = True

            ElseIf Value12_helps_lbl.Text = "3" Then
                Value2_que.Image = My.Resources.movement2
                Value2_que.Enabled = False
                Value3_que.Image = My.Resources.movement3

                ' Both hint buttons end up locked here, which matches the "3" case in every other
                ' branch.
                Value3_que.Enabled = False

            End If


        End If

    End Sub

End Class
