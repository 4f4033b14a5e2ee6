Partial Public Class Form_refuge

    ''' <summary>
    ''' Makes tile 1 the active tile. It redraws the other tiles, resets the hint boxes, loads the
    ''' answers and pictures for the value in Value1_lbl, then restores that value's hint progress.
    ''' </summary>
    Private Sub Value1_pic_Click(sender As Object, e As EventArgs) Handles Value1_pic.Click
        ' Tile 1's own solved label is not read, so even a solved tile 1 shows the active picture
        ' while it is selected. Another tile's click handler, such as Value3_pic_Click, later
        ' redraws it from Value1_solved_lbl.
        Value1_pic.Image = My.Resources.activevalue
        ' Every other tile is redrawn on each click so only tile 1 shows the active picture.
        ' Solved tiles show a picture of their value and the rest show their question picture.
        If Value2_solved_lbl.Text = "1" Then Value2_pic.Image = My.Resources.justice3 Else Value2_pic.Image = My.Resources.q2
        ' The picture for a solved tile is not always the same clue number. Some values use their
        ' first picture and others their second or third. Value3_pic_Click repeats this same
        ' mapping, so changing one solved picture means changing it in both handlers.
        If Value3_solved_lbl.Text = "1" Then Value3_pic.Image = My.Resources.equality2 Else Value3_pic.Image = My.Resources.q3
        If Value4_solved_lbl.Text = "1" Then Value4_pic.Image = My.Resources.education3 Else Value4_pic.Image = My.Resources.q4
        If Value5_solved_lbl.Text = "1" Then Value5_pic.Image = My.Resources.diversity3 Else Value5_pic.Image = My.Resources.q5
        If Value6_solved_lbl.Text = "1" Then Value6_pic.Image = My.Resources.humanrights1 Else Value6_pic.Image = My.Resources.q6
        If Value7_solved_lbl.Text = "1" Then Value7_pic.Image = My.Resources.coexistence1 Else Value7_pic.Image = My.Resources.q7
        ' Solved labels are only read here and never written, so redrawing the tiles never changes
        ' which values count as solved.
        If Value8_solved_lbl.Text = "1" Then Value8_pic.Image = My.Resources.peace2 Else Value8_pic.Image = My.Resources.q8
        If Value9_solved_lbl.Text = "1" Then Value9_pic.Image = My.Resources.love2 Else Value9_pic.Image = My.Resources.q9
        ' The test is on the exact text "1", so a label holding "10" or " 1" counts as unsolved
        ' and brings back the question picture.
        If Value10_solved_lbl.Text = "1" Then Value10_pic.Image = My.Resources.safety2 Else Value10_pic.Image = My.Resources.q10
        If Value11_solved_lbl.Text = "1" Then Value11_pic.Image = My.Resources.solidarity2 Else Value11_pic.Image = My.Resources.q11
        If Value12_solved_lbl.Text = "1" Then Value12_pic.Image = My.Resources.movement1 Else Value12_pic.Image = My.Resources.q12

        ' Both hint boxes go back to the covered picture before the branch below. Only the second
        ' box is clickable, so the third hint can't be revealed before the second.
        Value2_que.Image = My.Resources.h1
        ' This covers the case where no hint progress was recorded. Each value branch sets it
        ' again, and the nested helps check may then turn it off.
        Value2_que.Enabled = True
        Value3_que.Image = My.Resources.h1
        ' Value3_que_Click does not check whether the second hint was taken. This disabled state
        ' is the only thing that keeps the third hint from being revealed first.
        Value3_que.Enabled = False

        ' Clears the previous guess so it isn't carried over to the new answers.
        Value_answer_txt.Text = ""
        ' All comparisons are on text, so "10" matches only that exact string. If Value1_lbl holds
        ' anything outside "1" to "12", no branch runs. The answer labels and Value_current_lbl
        ' then keep the previous value while the hint boxes stay reset.
        If Value1_lbl.Text = "1" Then
            ' These are the three accepted spellings: title case, capitals and lower case. The
            ' capitals carry no accent marks (ΕΛΕΥΘΕΡΙΑ against ελευθερία), so each form is
            ' written out in full and a new value needs all three.
            lbl_answer1.Text = "Ελευθερία"
            lbl_answer2.Text = "ΕΛΕΥΘΕΡΙΑ"
            lbl_answer3.Text = "ελευθερία"
            ' Value_current_lbl links the tile to the hint handlers. Value2_que_Click and
            ' Value3_que_Click read it to choose the pictures and the helps label to update.
            Value_current_lbl.Text = "1"
            ' The first clue picture is set with no condition, so it shows as soon as the value
            ' loads. Value1_que_Click is empty, so clicking this picture changes nothing.
            Value1_que.Image = My.Resources.freedom1
            ' This repeats the reset above so each branch stands on its own. The nested check
            ' below may lock the box again.
            Value2_que.Enabled = True
            ' lbl_hint1 is shown only for values 6 and 12, the two answers made of two words.
            lbl_hint1.Visible = False
            ' Restores progress. With "2" the second picture is shown, its box is locked and the
            ' third box is opened. With "3" both pictures are shown and both boxes are locked.
            ' Other text leaves the covered pictures from above.
            If Value1_helps_lbl.Text = "2" Then
                ' Progress is read from the helps label of the matched value, not of the tile. The
                ' branch for each value number reads the helps label with that same number.
                Value2_que.Image = My.Resources.freedom2
                Value2_que.Enabled = False
                Value3_que.Enabled = True
            ElseIf Value1_helps_lbl.Text = "3" Then
                Value2_que.Image = My.Resources.freedom2
                Value2_que.Enabled = False
                ' In the "3" case neither hint box is left enabled, so no more hints can be taken
                ' for this value until its helps label changes.
                Value3_que.Image = My.Resources.freedom3
                Value3_que.Enabled = False
            End If
        ElseIf Value1_lbl.Text = "2" Then
            ' Each remaining branch repeats the layout of value 1 with its own answers, pictures
            ' and helps label. A new value needs all of these lines, plus matching branches in
            ' both hint handlers and in Value3_pic_Click.
            lbl_answer1.Text = "Δικαιοσύνη"
            lbl_answer2.Text = "ΔΙΚΑΙΟΣΥΝΗ"
            lbl_answer3.Text = "δικαιοσύνη"
            ' Worked example: with Value1_lbl holding "2", this sets Value_current_lbl to "2". A
            ' later click on the second hint box then writes Value2_helps_lbl, so progress follows
            ' the value even though tile 1 was clicked.
            Value_current_lbl.Text = "2"
            Value1_que.Image = My.Resources.justice1
            Value2_que.Enabled = True
            lbl_hint1.Visible = False
            If Value2_helps_lbl.Text = "2" Then
                ' The picture restored for a recorded "2" must match the one Value2_que_Click sets
                ' for the same value. Otherwise returning to the tile would show a different
                ' second clue.
                Value2_que.Image = My.Resources.justice2
                Value2_que.Enabled = False
                Value3_que.Enabled = True
            ElseIf Value2_helps_lbl.Text = "3" Then
                Value2_que.Image = My.Resources.justice2
                Value2_que.Enabled = False
                Value3_que.Image = My.Resources.justice3
                Value3_que.Enabled = False
            End If
        ElseIf Value1_lbl.Text = "3" Then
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
        ElseIf Value1_lbl.Text = "4" Then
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
        ElseIf Value1_lbl.Text = "5" Then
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
        ElseIf Value1_lbl.Text = "6" Then
            ' This is one of the two answers that contain a space. All three stored forms keep a
            ' single space between the words, so a guess with different spacing differs from every
            ' stored string.
            lbl_answer1.Text = "Ανθρώπινα Δικαιώματα"
            lbl_answer2.Text = "ΑΝΘΡΩΠΙΝΑ ΔΙΚΑΙΩΜΑΤΑ"
            lbl_answer3.Text = "ανθρώπινα δικαιώματα"
            Value_current_lbl.Text = "6"
            Value1_que.Image = My.Resources.humanrights1
            Value2_que.Enabled = True
            ' lbl_hint1 is set in every branch, not only in these two. Switching from value 6 to a
            ' one-word value hides it again, and if no branch matches it keeps its last state.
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
        ElseIf Value1_lbl.Text = "7" Then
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
        ElseIf Value1_lbl.Text = "8" Then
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
        ElseIf Value1_lbl.Text = "9" Then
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
        ElseIf Value1_lbl.Text = "10" Then
            lbl_answer1.Text = "Ασφάλεια"
            lbl_answer2.Text = "ΑΣΦΑΛΕΙΑ"
            lbl_answer3.Text = "ασφάλεια"
            ' The hint handlers compare Value_current_lbl with the same exact text "10". The
            ' number strings must therefore agree character for character across all handlers.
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
        ElseIf Value1_lbl.Text = "11" Then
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
        ElseIf Value1_lbl.Text = "12" Then
            lbl_answer1.Text = "Ελεύθερη Μετακίνηση"
            lbl_answer2.Text = "ΕΛΕΥΘΕΡΗ ΜΕΤΑΚΙΝΗΣΗ"
            lbl_answer3.Text = "ελεύθερη μετακίνηση"
            Value_current_lbl.Text = "12"
            Value1_que.Image = My.Resources.movement1
            Value2_que.Enabled = True
            ' Value 12 is the other two-word answer, so lbl_hint1 is shown here just as it is for
            ' value 6.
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

    ''' <summary>
    ''' Reveals the second picture of the current value and records "2" in that value's helps label,
    ''' so returning to the tile restores it, and locks its own box. Only after that does it open the
    ''' third hint box. Does nothing when Value_current_lbl is not "1" to "12".
    ''' </summary>
    Private Sub Value2_que_Click(sender As Object, e As EventArgs) Handles Value2_que.Click
        ' Every branch keys on Value_current_lbl and not on which tile was clicked. The progress
        ' recorded here belongs to whichever value the last tile click loaded.
        If Value_current_lbl.Text = "1" Then
            Value2_que.Image = My.Resources.freedom2
            ' Value1_pic_Click and Value3_pic_Click both lock this box when the helps label is "2"
            ' or "3". After either of them runs, this handler cannot lower a recorded "3" back to
            ' "2".
            Value2_que.Enabled = False
            Value1_helps_lbl.Text = "2"
            ' Apart from the tile handlers' restore branches, this is the only place the third box
            ' is opened, which is what makes the second hint come before the third.
            Value3_que.Enabled = True
        ElseIf Value_current_lbl.Text = "2" Then
            Value2_que.Image = My.Resources.justice2
            Value2_que.Enabled = False
            Value2_helps_lbl.Text = "2"
            Value3_que.Enabled = True
        ElseIf Value_current_lbl.Text = "3" Then
            Value2_que.Image = My.Resources.equality2
            Value2_que.Enabled = False
            Value3_helps_lbl.Text = "2"
            Value3_que.Enabled = True
        ElseIf Value_current_lbl.Text = "4" Then
            Value2_que.Image = My.Resources.education2
            Value2_que.Enabled = False
            Value4_helps_lbl.Text = "2"
            Value3_que.Enabled = True
        ElseIf Value_current_lbl.Text = "5" Then
            Value2_que.Image = My.Resources.diversity2
            Value2_que.Enabled = False
            Value5_helps_lbl.Text = "2"
            Value3_que.Enabled = True
        ElseIf Value_current_lbl.Text = "6" Then
            Value2_que.Image = My.Resources.humanrights2
            Value2_que.Enabled = False
            ' Values 6 and 7 write the helps label after opening the third box, the reverse of the
            ' other values. Both steps finish inside this handler, so the end state is the same.
            Value3_que.Enabled = True
            Value6_helps_lbl.Text = "2"
        ElseIf Value_current_lbl.Text = "7" Then
            Value2_que.Image = My.Resources.coexistence2
            Value2_que.Enabled = False
            Value3_que.Enabled = True
            Value7_helps_lbl.Text = "2"
        ElseIf Value_current_lbl.Text = "8" Then
            Value2_que.Image = My.Resources.peace2
            Value2_que.Enabled = False
            Value8_helps_lbl.Text = "2"
            Value3_que.Enabled = True
        ElseIf Value_current_lbl.Text = "9" Then
            Value2_que.Image = My.Resources.love2
            Value2_que.Enabled = False
            Value9_helps_lbl.Text = "2"
            Value3_que.Enabled = True
        ElseIf Value_current_lbl.Text = "10" Then
            Value2_que.Image = My.Resources.safety2
            Value2_que.Enabled = False
            Value10_helps_lbl.Text = "2"
            Value3_que.Enabled = True
        ElseIf Value_current_lbl.Text = "11" Then
            Value2_que.Image = My.Resources.solidarity2
            Value2_que.Enabled = False
            Value11_helps_lbl.Text = "2"
            Value3_que.Enabled = True
        ElseIf Value_current_lbl.Text = "12" Then
            Value2_que.Image = My.Resources.movement2
            Value2_que.Enabled = False
            Value12_helps_lbl.Text = "2"
            Value3_que.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Reveals the third picture of the current value and records "3", so the next tile click shows
    ''' both extra pictures. Does nothing when Value_current_lbl is not "1" to "12".
    ''' </summary>
    Private Sub Value3_que_Click(sender As Object, e As EventArgs) Handles Value3_que.Click
        ' The third box is not disabled here. It stays clickable until the next tile click reads
        ' "3" and locks it, and a repeat click only sets the same picture and text again.
        If Value_current_lbl.Text = "1" Then
            Value3_que.Image = My.Resources.freedom3
            ' The tile handlers read "3" to show both extra pictures. It replaces the "2" written
            ' by Value2_que_Click, and the "3" restore branch still shows the second picture.
            Value1_helps_lbl.Text = "3"
        ElseIf Value_current_lbl.Text = "2" Then
            Value3_que.Image = My.Resources.justice3
            Value2_helps_lbl.Text = "3"
        ElseIf Value_current_lbl.Text = "3" Then
            Value3_que.Image = My.Resources.equality3
            Value3_helps_lbl.Text = "3"
        ElseIf Value_current_lbl.Text = "4" Then
            Value3_que.Image = My.Resources.education3
            Value4_helps_lbl.Text = "3"
        ElseIf Value_current_lbl.Text = "5" Then
            Value3_que.Image = My.Resources.diversity3
            Value5_helps_lbl.Text = "3"
        ElseIf Value_current_lbl.Text = "6" Then
            Value3_que.Image = My.Resources.humanrights3
            Value6_helps_lbl.Text = "3"
        ElseIf Value_current_lbl.Text = "7" Then
            Value3_que.Image = My.Resources.coexistence3
            Value7_helps_lbl.Text = "3"
        ElseIf Value_current_lbl.Text = "8" Then
            Value3_que.Image = My.Resources.peace3
            Value8_helps_lbl.Text = "3"
        ElseIf Value_current_lbl.Text = "9" Then
            Value3_que.Image = My.Resources.love3
            Value9_helps_lbl.Text = "3"
        ElseIf Value_current_lbl.Text = "10" Then
            Value3_que.Image = My.Resources.safety3
            Value10_helps_lbl.Text = "3"
        ElseIf Value_current_lbl.Text = "11" Then
            Value3_que.Image = My.Resources.solidarity3
            Value11_helps_lbl.Text = "3"
        ElseIf Value_current_lbl.Text = "12" Then
            Value3_que.Image = My.Resources.movement3
            Value12_helps_lbl.Text = "3"
        End If
    End Sub

    ''' <summary>
    ''' Clicking the first clue picture does nothing. That picture is set only by the tile handlers
    ''' when a value loads.
    ''' </summary>
    Private Sub Value1_que_Click(sender As Object, e As EventArgs) Handles Value1_que.Click

    End Sub


End Class
