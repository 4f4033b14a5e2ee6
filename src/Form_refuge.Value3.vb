' Handles the player choosing the third picture slot of a word-guessing screen: the clicked slot
' gets the active image, every other slot shows either its solved image or its numbered question
' image, the clue buttons are reset and the answer box is cleared. Which of twelve values sits
' behind slot three is read from Value3_lbl, and that number picks the three stored spellings, the
' first clue image, the hint label's visibility and the Value_current_lbl text. Progress lives in
' label texts rather than fields: a ValueN_solved_lbl reading "1" marks that value solved, and a
' ValueN_helps_lbl records how far its clues were revealed. The clue-button reset must run before
' the value branch, because each branch only overrides it when its helps label reads "2" or "3".
Partial Public Class Form_refuge

    ''' <summary>
    ''' Every test in this handler is an exact string comparison against label text, so a label
    ''' holding " 1" or "01" counts as not matched and falls to the else or no-branch case.
    ''' </summary>
    Private Sub Value3_pic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Value3_pic.Click

        ' Slot three is given the active image without checking Value3_solved_lbl, so it is
        ' highlighted even if already solved.
        Value3_pic.Image = My.Resources.activevalue

        ' Slot three is left out of these checks, having just been set above. For each other slot,
        ' "1" is the only text that counts as solved; empty or any other text shows that slot's
        ' question image, e.g. slot 4 shows q4.
        If Value1_solved_lbl.Text = "1" Then
            Value1_pic.Image = My.Resources.freedom1
        Else
            Value1_pic.Image = My.Resources.q1
        End If

        If Value2_solved_lbl.Text = "1" Then
            Value2_pic.Image = My.Resources.justice3
        Else
            Value2_pic.Image = My.Resources.q2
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

        'επαναφορά εικόνας βοηθειών
        Value2_que.Image = My.Resources.h1
        ' Default clue state for a value with no extra clues revealed: the second-clue button
        ' shows the placeholder h1 and can be clicked. The third-clue button also shows h1 but
        ' stays locked until the second clue has been revealed.
        Value2_que.Enabled = True
        Value3_que.Image = My.Resources.h1
        ' Each branch below leaves these two buttons as set here unless its helps label reads "2"
        ' or "3", so any other helps text, including empty, keeps this reset state.
        Value3_que.Enabled = False

        'καθαρίζει την απάντηση του χρήστη
        Value_answer_txt.Text = ""


        'επιλογή εικόνας απάντησης
        If Value3_lbl.Text = "1" Then
            'ελευθερία
            lbl_answer1.Text = "Ελευθερία"
            ' The same word is stored three times, in title, upper and lower case. If Value3_lbl
            ' holds none of "1" to "12", no branch runs and these labels, Value_current_lbl,
            ' Value1_que and lbl_hint1 keep whatever the previous selection left, while the clue
            ' buttons still show the reset state.
            lbl_answer2.Text = "ΕΛΕΥΘΕΡΙΑ"
            lbl_answer3.Text = "ελευθερία"
            ' Value_current_lbl is set to the same number the branch matched on, e.g. Value3_lbl
            ' "7" gives "7", so the active value is recorded separately from the slot that was
            ' clicked.
            Value_current_lbl.Text = "1"
            Value1_que.Image = My.Resources.freedom1
            Value2_que.Enabled = True
            ' The helps label consulted is the one numbered by the value, not by the slot: with
            ' Value3_lbl "1" it is Value1_helps_lbl, even though slot three was clicked.
            lbl_hint1.Visible = False

            ' The value's helps label remembers how far its helps have gone, so clues
            ' already revealed show again on return. "2" means the second clue was revealed, and
            ' "3" means both were.
            If Value1_helps_lbl.Text = "2" Then
                Value2_que.Image = My.Resources.freedom2
                Value2_que.Enabled = False
                ' For "2" the third-clue button is unlocked, but its image stays h1 from the
                ' reset, so the third clue is still hidden until that button is used.
                Value3_que.Enabled = True
            ElseIf Value1_helps_lbl.Text = "3" Then
                ' For "3" both clue images are restored from this value's resources before the
                ' buttons are locked; the order of the two image assignments differs between
                ' branches but has no effect, since nothing reads them in between.
                Value3_que.Image = My.Resources.freedom3
                Value2_que.Image = My.Resources.freedom2
                Value2_que.Enabled = False
                ' With all three clues shown, the second and third buttons are locked.
                Value3_que.Enabled = False
            End If
        ElseIf Value3_lbl.Text = "2" Then
            'δικαιοσύνη
            lbl_answer1.Text = "Δικαιοσύνη"
            lbl_answer2.Text = "ΔΙΚΑΙΟΣΥΝΗ"
            lbl_answer3.Text = "δικαιοσύνη"
            ' Worked trace: Value3_lbl "2" with Value2_helps_lbl "3" ends with Value1_que showing
            ' justice1, Value2_que showing justice2 and locked, and Value3_que showing justice3
            ' and locked.
            Value_current_lbl.Text = "2"
            Value1_que.Image = My.Resources.justice1
            Value2_que.Enabled = True
            lbl_hint1.Visible = False

            ' With Value2_helps_lbl "2" instead, Value2_que shows justice2 and is locked, and
            ' Value3_que keeps h1 but becomes clickable.
            If Value2_helps_lbl.Text = "2" Then
                Value2_que.Image = My.Resources.justice2
                Value2_que.Enabled = False
                Value3_que.Enabled = True

            ElseIf Value2_helps_lbl.Text = "3" Then
                Value3_que.Image = My.Resources.justice3
                Value2_que.Image = My.Resources.justice2
                Value2_que.Enabled = False
                Value3_que.Enabled = False
            End If
        ElseIf Value3_lbl.Text = "3" Then
            'ισότητα
            lbl_answer1.Text = "Ισότητα"
            lbl_answer2.Text = "ΙΣΟΤΗΤΑ"
            lbl_answer3.Text = "ισότητα"
            Value_current_lbl.Text = "3"
            Value1_que.Image = My.Resources.equality1
            Value2_que.Enabled = True
            lbl_hint1.Visible = False

            ' Each value's clue images follow the same pattern, name1 for the first clue, name2
            ' and name3 for the later ones, and each branch only touches its own value's
            ' resources.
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
        ElseIf Value3_lbl.Text = "4" Then
            'εκπαίδευση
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
        ElseIf Value3_lbl.Text = "5" Then
            'διαφορετικότητα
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
        ElseIf Value3_lbl.Text = "6" Then
            'ανθρώπινα δικαιώματα
            lbl_answer1.Text = "Ανθρώπινα Δικαιώματα"
            lbl_answer2.Text = "ΑΝΘΡΩΠΙΝΑ ΔΙΚΑΙΩΜΑΤΑ"
            lbl_answer3.Text = "ανθρώπινα δικαιώματα"
            Value_current_lbl.Text = "6"
            Value1_que.Image = My.Resources.humanrights1
            Value2_que.Enabled = True
            ' Values 6 and 12 are the only branches that make lbl_hint1 visible, and both have
            ' two-word answers; every other branch hides it, so a hint shown for one value does
            ' not carry over when another is chosen.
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
        ElseIf Value3_lbl.Text = "7" Then
            'συνύπαρξη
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
        ElseIf Value3_lbl.Text = "8" Then
            'ειρήνη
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
        ElseIf Value3_lbl.Text = "9" Then
            'αγάπη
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
        ElseIf Value3_lbl.Text = "10" Then
            'ασφάλεια
            lbl_answer1.Text = "Ασφάλεια"
            lbl_answer2.Text = "ΑΣΦΑΛΕΙΑ"
            lbl_answer3.Text = "ασφάλεια"
            ' Values "10", "11" and "12" are matched as two-character strings, so
            ' Value_current_lbl receives "10", "11" or "12" and not a single digit.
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
        ElseIf Value3_lbl.Text = "11" Then
            'αλληλεγγύη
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
        ElseIf Value3_lbl.Text = "12" Then
            'ελευθερη μετακινηση
            lbl_answer1.Text = "Ελεύθερη Μετακίνηση"
            lbl_answer2.Text = "ΕΛΕΥΘΕΡΗ ΜΕΤΑΚΙΝΗΣΗ"
            lbl_answer3.Text = "ελεύθερη μετακίνηση"
            Value_current_lbl.Text = "12"
            Value1_que.Image = My.Resources.movement1
            Value2_que.Enabled = True
            ' Second of the two branches that show lbl_hint1, matching the two-word answer stored
            ' just above.
            lbl_hint1.Visible = True

            If Value12_helps_lbl.Text = "2" Then
                Value2_que.Image = My.Resources.movement2
                Value2_que.Enabled = False
                Value3_que.Enabled = True

            ElseIf Value12_helps_lbl.Text = "3" Then
                ' The last branch restores clues the same way as the others; once both clue
                ' buttons are locked here, only another handler changing Value12_helps_lbl or the
                ' reset at the top of a later click can unlock them.
                Value2_que.Image = My.Resources.movement2
                Value2_que.Enabled = False
                Value3_que.Image = My.Resources.movement3
                Value3_que.Enabled = False
            End If
        End If
    End Sub

End Class
