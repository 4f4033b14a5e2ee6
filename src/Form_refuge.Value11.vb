' Handles a click on the eleventh value picture in a clue-guessing panel of Greek value words by
' making that slot the active one and loading the value it is mapped to. First every other value
' picture is repainted from its solved label, so after the click only slot 11 shows the active
' image. The shared clue buttons and answer box are then reset. Value11_lbl then picks one of
' twelve values, whose branch fills the answer labels, the current-value label and clue 1. It also
' restores clues 2 and 3 from that value's helps label, so earlier progress survives switching
' between slots.
Partial Public Class Form_refuge

    Private Sub Value11_pic_Click(sender As System.Object, e As System.EventArgs) Handles Value11_pic.Click
        ' Slot 11's own solved label is never read here, so the clicked slot always shows the
        ' active image, even when its value was already solved.
        Value11_pic.Image = My.Resources.activevalue
        'If the value has been solved before, automatically set its solved image to view
        If Value1_solved_lbl.Text = "1" Then Value1_pic.Image = My.Resources.freedom1 Else Value1_pic.Image = My.Resources.q1
        If Value2_solved_lbl.Text = "1" Then Value2_pic.Image = My.Resources.justice3 Else Value2_pic.Image = My.Resources.q2
        If Value3_solved_lbl.Text = "1" Then Value3_pic.Image = My.Resources.equality2 Else Value3_pic.Image = My.Resources.q3
        If Value4_solved_lbl.Text = "1" Then Value4_pic.Image = My.Resources.education3 Else Value4_pic.Image = My.Resources.q4
        If Value5_solved_lbl.Text = "1" Then Value5_pic.Image = My.Resources.diversity3 Else Value5_pic.Image = My.Resources.q5
        If Value6_solved_lbl.Text = "1" Then Value6_pic.Image = My.Resources.humanrights1 Else Value6_pic.Image = My.Resources.q6
        If Value7_solved_lbl.Text = "1" Then Value7_pic.Image = My.Resources.coexistence1 Else Value7_pic.Image = My.Resources.q7
        If Value8_solved_lbl.Text = "1" Then Value8_pic.Image = My.Resources.peace2 Else Value8_pic.Image = My.Resources.q8
        If Value9_solved_lbl.Text = "1" Then Value9_pic.Image = My.Resources.love2 Else Value9_pic.Image = My.Resources.q9
        If Value10_solved_lbl.Text = "1" Then Value10_pic.Image = My.Resources.safety2 Else Value10_pic.Image = My.Resources.q10
        ' Slot 11 is left out of this list because it was just given the active image, and
        ' repainting it here would overwrite that.
        If Value12_solved_lbl.Text = "1" Then Value12_pic.Image = My.Resources.movement1 Else Value12_pic.Image = My.Resources.q12


        ' These defaults reset the shared clue area before any branch runs: clue 2 shows the
        ' placeholder and can be clicked, clue 3 shows the placeholder and is locked, and the
        ' typed answer is cleared. A value whose helps label is neither "2" nor "3" keeps exactly
        ' this state.
        Value2_que.Image = My.Resources.h1
        Value2_que.Enabled = True
        Value3_que.Image = My.Resources.h1
        ' Clue 3 starts locked, and only a helps count of "2" unlocks it, so clue 3 can only be
        ' opened after clue 2 has been revealed.
        Value3_que.Enabled = False
        Value_answer_txt.Text = ""

        ' Value11_lbl holds which of the twelve values this slot shows, as text from "1" to "12".
        ' That number, not the slot number, picks the answer, the clue images and the helps label.
        ' For example, "3" loads the equality images and reads Value3_helps_lbl. If the text
        ' matches none of the twelve, such as empty or "13", no branch runs. The answer labels,
        ' Value_current_lbl and clue 1 then keep whatever the last selection left, while clues 2
        ' and 3 still reset.
        If Value11_lbl.Text = "1" Then
            ' The three answer labels always receive the same word in three casings: capitalised
            ' first letter, all upper case, and all lower case, accents kept where the casing has
            ' them.
            lbl_answer1.Text = "Ελευθερία"
            lbl_answer2.Text = "ΕΛΕΥΘΕΡΙΑ"
            lbl_answer3.Text = "ελευθερία"
            ' Value_current_lbl is set to the same number as the branch taken, so it records which
            ' value is open rather than which slot was clicked.
            Value_current_lbl.Text = "1"
            Value1_que.Image = My.Resources.freedom1
            ' Clue 2 is re-enabled here even after the reset above, and the helps check below may
            ' then lock it again.
            Value2_que.Enabled = True
            ' The shared hint label is hidden for every single-word answer. Only branches 6 and
            ' 12, whose answers are two words, make it visible.
            lbl_hint1.Visible = False
            ' The value's helps label holds how many picture clues have already been revealed for this
            ' value. With "2", clue 2 is shown, its button is locked and clue 3 is unlocked. With
            ' "3", clues 2 and 3 are both shown and both are locked. Any other text, including
            ' empty, leaves only clue 1 and the reset state above.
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

        ElseIf Value11_lbl.Text = "2" Then
            ' Branch 2 follows the same pattern as branch 1, with justice images, and reads
            ' Value2_helps_lbl for the clue state.
            lbl_answer1.Text = "Δικαιοσύνη"
            lbl_answer2.Text = "ΔΙΚΑΙΟΣΥΝΗ"
            lbl_answer3.Text = "δικαιοσύνη"
            Value_current_lbl.Text = "2"
            Value1_que.Image = My.Resources.justice1
            Value2_que.Enabled = True
            lbl_hint1.Visible = False
            ' The helps label read is chosen by value number: this reads value 2's count, even
            ' though the click came from slot 11.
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

        ElseIf Value11_lbl.Text = "3" Then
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

        ElseIf Value11_lbl.Text = "4" Then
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

        ElseIf Value11_lbl.Text = "5" Then
            ' Branch 5 has the longest single-word answer. Its clue state comes from
            ' Value5_helps_lbl in the same way.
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

        ElseIf Value11_lbl.Text = "6" Then
            ' The answer is two words, and all three spellings keep the single space between them.
            lbl_answer1.Text = "Ανθρώπινα Δικαιώματα"
            lbl_answer2.Text = "ΑΝΘΡΩΠΙΝΑ ΔΙΚΑΙΩΜΑΤΑ"
            lbl_answer3.Text = "ανθρώπινα δικαιώματα"
            Value_current_lbl.Text = "6"
            Value1_que.Image = My.Resources.humanrights1
            Value2_que.Enabled = True
            ' This is one of two branches that show the hint label, matching the two-word answer
            ' above.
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

        ElseIf Value11_lbl.Text = "7" Then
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

        ElseIf Value11_lbl.Text = "8" Then
            ' Branch 8 loads the peace images, and Value8_helps_lbl decides how many of them are
            ' shown.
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

        ElseIf Value11_lbl.Text = "9" Then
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

        ElseIf Value11_lbl.Text = "10" Then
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

        ElseIf Value11_lbl.Text = "11" Then
            ' In branch 11 the slot shows its own-numbered value, so the helps label read is
            ' Value11_helps_lbl.
            lbl_answer1.Text = "Αλληλεγγύη"
            lbl_answer2.Text = "ΑΛΛΗΛΕΓΓΥΗ"
            lbl_answer3.Text = "αλληλεγγύη"
            Value_current_lbl.Text = "11"
            Value1_que.Image = My.Resources.solidarity1
            Value2_que.Enabled = True
            lbl_hint1.Visible = False
            ' Traced example: with Value11_helps_lbl "2", clue 2 shows solidarity2 and is locked,
            ' and clue 3 keeps the placeholder but becomes clickable.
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

        ElseIf Value11_lbl.Text = "12" Then
            ' Branch 12 is the second two-word answer, again with a single space kept in all three
            ' casings.
            lbl_answer1.Text = "Ελεύθερη Μετακίνηση"
            lbl_answer2.Text = "ΕΛΕΥΘΕΡΗ ΜΕΤΑΚΙΝΗΣΗ"
            lbl_answer3.Text = "ελεύθερη μετακίνηση"
            Value_current_lbl.Text = "12"
            Value1_que.Image = My.Resources.movement1
            Value2_que.Enabled = True
            ' The hint label is shown here, as in branch 6.
            lbl_hint1.Visible = True
            ' Traced example: with Value12_helps_lbl "3", clue 2 shows movement2 and clue 3 shows
            ' movement3, and both are disabled, so no clue button stays clickable for this value.
            ' With "2", only clue 3 remains clickable.
            If Value12_helps_lbl.Text = "2" Then
                Value2_que.Image = My.Resources.movement2
                Value2_que.Enabled = False
                Value3_que.Enabled = True
            ElseIf Value12_helps_lbl.Text = "3" Then
                ' The "3" case sets clue 2 again itself rather than relying on the "2" case,
                ' because only one arm of this If runs.
                Value2_que.Image = My.Resources.movement2
                Value2_que.Enabled = False
                Value3_que.Image = My.Resources.movement3
                Value3_que.Enabled = False
            End If
        End If
    End Sub

End Class
