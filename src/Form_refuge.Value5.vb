' Handles a click on the fifth value tile by making it the active tile and loading its puzzle into
' the answer and clue controls that all tiles share. All state lives in label texts: a solved flag
' for each tile, the number of the value assigned to the tile, and a count of revealed clues for
' each value. The handler first redraws the other eleven tiles from their solved flags and resets
' the clue and answer boxes. It then uses the value number to fill in the accepted answer
' spellings, the first clue picture and any clues already revealed. The clue count is read from
' the label for the value number, not the tile number, so progress follows the value to whichever
' tile holds it.
Partial Public Class Form_refuge

    Private Sub Value5_pic_Click(sender As System.Object, e As System.EventArgs) Handles Value5_pic.Click
        ' The clicked tile always gets the active picture, and its own solved flag is not
        ' consulted, so it stays highlighted even when already solved.
        Value5_pic.Image = My.Resources.activevalue

        'display the existing values
        If Value1_solved_lbl.Text = "1" Then Value1_pic.Image = My.Resources.freedom1 Else Value1_pic.Image = My.Resources.q1
        ' Only the exact text "1" counts as solved, and any other text, including empty, shows
        ' that tile's question picture. The fifth tile is absent from this list because it was
        ' just given the active picture.
        If Value2_solved_lbl.Text = "1" Then Value2_pic.Image = My.Resources.justice3 Else Value2_pic.Image = My.Resources.q2
        If Value3_solved_lbl.Text = "1" Then Value3_pic.Image = My.Resources.equality2 Else Value3_pic.Image = My.Resources.q3
        If Value4_solved_lbl.Text = "1" Then Value4_pic.Image = My.Resources.education3 Else Value4_pic.Image = My.Resources.q4
        If Value6_solved_lbl.Text = "1" Then Value6_pic.Image = My.Resources.humanrights1 Else Value6_pic.Image = My.Resources.q6
        If Value7_solved_lbl.Text = "1" Then Value7_pic.Image = My.Resources.coexistence1 Else Value7_pic.Image = My.Resources.q7
        If Value8_solved_lbl.Text = "1" Then Value8_pic.Image = My.Resources.peace2 Else Value8_pic.Image = My.Resources.q8
        If Value9_solved_lbl.Text = "1" Then Value9_pic.Image = My.Resources.love2 Else Value9_pic.Image = My.Resources.q9
        If Value10_solved_lbl.Text = "1" Then Value10_pic.Image = My.Resources.safety2 Else Value10_pic.Image = My.Resources.q10
        If Value11_solved_lbl.Text = "1" Then Value11_pic.Image = My.Resources.solidarity2 Else Value11_pic.Image = My.Resources.q11
        If Value12_solved_lbl.Text = "1" Then Value12_pic.Image = My.Resources.movement1 Else Value12_pic.Image = My.Resources.q12

        ' Both extra clue boxes go back to the h1 picture before the branch below restores saved
        ' progress. A helps level other than "2" or "3" matches neither inner branch, so this
        ' reset state is what the player sees.
        Value2_que.Image = My.Resources.h1
        ' Only the second box starts enabled, so the third clue cannot be opened before the
        ' second.
        Value2_que.Enabled = True
        Value3_que.Image = My.Resources.h1
        Value3_que.Enabled = False
        ' Clears any answer typed while another tile was selected.
        Value_answer_txt.Text = ""

        'ελευθερία
        If Value5_lbl.Text = "1" Then
            ' The same answer is kept in title, upper and lower case, one form per label.
            lbl_answer1.Text = "Ελευθερία"
            lbl_answer2.Text = "ΕΛΕΥΘΕΡΙΑ"
            lbl_answer3.Text = "ελευθερία"
            ' Value_current_lbl takes the same number as Value5_lbl, so after this handler it
            ' names the value whose answers are loaded.
            Value_current_lbl.Text = "1"
            ' The first clue picture is shown at once, whatever the helps level.
            Value1_que.Image = My.Resources.freedom1
            ' Repeats the enabling done before the branch, so the second box stays clickable
            ' unless the helps level below disables it.
            Value2_que.Enabled = True
            ' The hint label stays hidden for one-word answers, and only cases 6 and 12 show it.
            lbl_hint1.Visible = False
            ' The helps level counts the clues already revealed. At "2" the second picture is
            ' shown and its box disabled, which enables the third. At "3" both pictures are shown
            ' and both boxes are disabled, so no clue can be opened again.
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
        ElseIf Value5_lbl.Text = "2" Then
            lbl_answer1.Text = "Δικαιοσύνη"
            lbl_answer2.Text = "ΔΙΚΑΙΟΣΥΝΗ"
            lbl_answer3.Text = "δικαιοσύνη"
            Value_current_lbl.Text = "2"
            Value1_que.Image = My.Resources.justice1
            Value2_que.Enabled = True
            lbl_hint1.Visible = False
            ' The helps level comes from the label of value 2, not of tile 5, because the number
            ' in Value5_lbl picks both the answer and the progress record. For example, Value5_lbl
            ' "2" with Value2_helps_lbl "3" shows justice2 and justice3 with both boxes disabled.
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
        ElseIf Value5_lbl.Text = "3" Then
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
                ' This case sets the third picture before the second, unlike the other cases, but
                ' the resulting state is identical.
                Value3_que.Image = My.Resources.equality3
                Value2_que.Image = My.Resources.equality2
                Value2_que.Enabled = False
                Value3_que.Enabled = False
            End If
        ElseIf Value5_lbl.Text = "4" Then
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
                Value3_que.Image = My.Resources.education3
                Value2_que.Image = My.Resources.education2
                Value2_que.Enabled = False
                Value3_que.Enabled = False
            End If
        ElseIf Value5_lbl.Text = "5" Then
            lbl_answer1.Text = "Διαφορετικότητα"
            lbl_answer2.Text = "ΔΙΑΦΟΡΕΤΙΚΟΤΗΤΑ"
            lbl_answer3.Text = "διαφορετικότητα"
            Value_current_lbl.Text = "5"
            Value1_que.Image = My.Resources.diversity1
            Value2_que.Enabled = True
            lbl_hint1.Visible = False
            ' For value 5 the level is read from Value5_helps_lbl, which here matches the tile
            ' number as well.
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
        ElseIf Value5_lbl.Text = "6" Then
            lbl_answer1.Text = "Ανθρώπινα Δικαιώματα"
            lbl_answer2.Text = "ΑΝΘΡΩΠΙΝΑ ΔΙΚΑΙΩΜΑΤΑ"
            lbl_answer3.Text = "ανθρώπινα δικαιώματα"
            Value_current_lbl.Text = "6"
            Value1_que.Image = My.Resources.humanrights1
            Value2_que.Enabled = True
            ' The human rights answer has two words, and the hint label is shown for it.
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
        ElseIf Value5_lbl.Text = "7" Then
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
        ElseIf Value5_lbl.Text = "8" Then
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
        ElseIf Value5_lbl.Text = "9" Then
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
        ElseIf Value5_lbl.Text = "10" Then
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
        ElseIf Value5_lbl.Text = "11" Then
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
        ElseIf Value5_lbl.Text = "12" Then
            ' If Value5_lbl holds none of "1" to "12", no case runs. The answer labels,
            ' Value_current_lbl and the first clue picture then keep whatever the previously
            ' opened tile left, while the clue and answer boxes are already reset.
            lbl_answer1.Text = "Ελεύθερη Μετακίνηση"
            lbl_answer2.Text = "ΕΛΕΥΘΕΡΗ ΜΕΤΑΚΙΝΗΣΗ"
            lbl_answer3.Text = "ελεύθερη μετακίνηση"
            Value_current_lbl.Text = "12"
            Value1_que.Image = My.Resources.movement1
            Value2_que.Enabled = True
            ' Free movement is the other two-word answer, so the hint label is shown here too.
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
