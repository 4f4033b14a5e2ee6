' Handles a click on the fourth picture tile by marking it active, redrawing every other tile, and
' loading the word puzzle assigned to this tile. The form's labels hold the shared state. Each
' ValueN_solved_lbl holds "1" once tile N is solved, Value4_lbl names which of twelve words this
' tile carries, and each ValueN_helps_lbl records how far the hints for word N have been revealed.
' Control runs in a fixed order: tile images first, then a reset of the hint buttons and answer
' box, then one branch per word. That branch writes the accepted spellings and the word number
' into labels and restores that word's hint progress over the reset.
Partial Public Class Form_refuge

    Private Sub Value4_pic_Click(sender As Object, e As EventArgs) Handles Value4_pic.Click
        ' Tile 4 always gets the active marker, even if it was already solved, and the checks
        ' below skip tile 4 so the marker stays in place.
        Value4_pic.Image = My.Resources.activevalue

        ' A tile counts as solved only when its label text is exactly "1"; any other text,
        ' including an empty label, brings back the question-mark placeholder.
        If Value1_solved_lbl.Text = "1" Then
            Value1_pic.Image = My.Resources.freedom1
        Else
            Value1_pic.Image = My.Resources.q1 ' Ερωτηματικο αρχικης εικονας
        End If

        If Value2_solved_lbl.Text = "1" Then
            Value2_pic.Image = My.Resources.justice3
        Else
            Value2_pic.Image = My.Resources.q2 ' Ερωτηματικο αρχικης εικονας
        End If

        If Value3_solved_lbl.Text = "1" Then
            Value3_pic.Image = My.Resources.equality2
        Else
            Value3_pic.Image = My.Resources.q3 ' Ερωτηματικο αρχικης εικονας
        End If

        ' Tile 4 is missing from this sequence on purpose; every other tile from 1 to 12 gets the
        ' same solved-or-placeholder check.
        If Value5_solved_lbl.Text = "1" Then
            Value5_pic.Image = My.Resources.diversity3
        Else
            Value5_pic.Image = My.Resources.q5 ' Ερωτηματικο αρχικης εικονας
        End If

        If Value6_solved_lbl.Text = "1" Then
            Value6_pic.Image = My.Resources.humanrights1
        Else
            Value6_pic.Image = My.Resources.q6 ' Ερωτηματικο αρχικης εικονας
        End If

        If Value7_solved_lbl.Text = "1" Then
            Value7_pic.Image = My.Resources.coexistence1
        Else
            Value7_pic.Image = My.Resources.q7 ' Ερωτηματικο αρχικης εικονας
        End If

        If Value8_solved_lbl.Text = "1" Then
            Value8_pic.Image = My.Resources.peace2
        Else
            Value8_pic.Image = My.Resources.q8 ' Ερωτηματικο αρχικης εικονας
        End If

        If Value9_solved_lbl.Text = "1" Then
            Value9_pic.Image = My.Resources.love2
        Else
            Value9_pic.Image = My.Resources.q9 ' Ερωτηματικο αρχικης εικονας
        End If

        If Value10_solved_lbl.Text = "1" Then
            Value10_pic.Image = My.Resources.safety2
        Else
            Value10_pic.Image = My.Resources.q10 ' Ερωτηματικο αρχικης εικονας
        End If

        If Value11_solved_lbl.Text = "1" Then
            Value11_pic.Image = My.Resources.solidarity2
        Else
            Value11_pic.Image = My.Resources.q11 ' Ερωτηματικο αρχικης εικονας
        End If

        If Value12_solved_lbl.Text = "1" Then
            Value12_pic.Image = My.Resources.movement1
        Else
            Value12_pic.Image = My.Resources.q12 ' Ερωτηματικο αρχικης εικονας
        End If

        ' Both hint buttons return to the default before any word is loaded: the second hint is
        ' clickable and the third is locked. The word branch below then overrides this where more
        ' hints were already used.
        Value2_que.Image = My.Resources.h1
        Value2_que.Enabled = True
        Value3_que.Image = My.Resources.h1
        Value3_que.Enabled = False
        ' Clearing the answer box keeps text typed for a previously selected tile from carrying
        ' over to this one.
        Value_answer_txt.Text = ""

        ' The text of Value4_lbl chooses the word, "1" through "12". Any other text matches no
        ' branch, so the answer labels, Value_current_lbl and Value1_que keep what the previously
        ' clicked tile set, while the reset above still applies.
        If Value4_lbl.Text = "1" Then
            ' Mixed case, all capitals and all lower case are stored as three separate spellings
            ' of the same answer.
            lbl_answer1.Text = "Ελευθερία"
            lbl_answer2.Text = "ΕΛΕΥΘΕΡΙΑ"
            lbl_answer3.Text = "ελευθερία"
            ' The word number is copied here so the rest of the form can tell which word is in
            ' play without reading Value4_lbl.
            Value_current_lbl.Text = "1"
            ' The first hint picture of the chosen word is shown unconditionally, so at least one
            ' hint is always visible.
            Value1_que.Image = My.Resources.freedom1
            Value2_que.Enabled = True
            lbl_hint1.Visible = False
            ' Progress is read from the helps label of the word (here word 1), not of tile 4, so
            ' the revealed hints follow the word to whichever tile holds it. "2" shows the second
            ' picture, locks its button and unlocks the third. "3" shows all three and locks both.
            ' Any other text keeps the reset state with only the first picture.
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

        ElseIf Value4_lbl.Text = "2" Then
            ' Word 2 repeats the same pattern, reading its hint progress from Value2_helps_lbl.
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

        ElseIf Value4_lbl.Text = "3" Then
            ' Word 3 uses Value3_helps_lbl for its hint progress.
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

        ElseIf Value4_lbl.Text = "4" Then
            ' Word 4 reads Value4_helps_lbl, which belongs to the word numbered 4 and not to the
            ' tile that was clicked.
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

        ElseIf Value4_lbl.Text = "5" Then
            ' Word 5 follows the same layout with Value5_helps_lbl.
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

        ElseIf Value4_lbl.Text = "6" Then
            ' Word 6 is a two-word answer, so its three spellings contain a space.
            lbl_answer1.Text = "Ανθρώπινα Δικαιώματα"
            lbl_answer2.Text = "ΑΝΘΡΩΠΙΝΑ ΔΙΚΑΙΩΜΑΤΑ"
            lbl_answer3.Text = "ανθρώπινα δικαιώματα"
            Value_current_lbl.Text = "6"
            Value1_que.Image = My.Resources.humanrights1
            Value2_que.Enabled = True
            ' lbl_hint1 is made visible only in this branch and the word 12 branch, the two
            ' answers made of two words; every other branch hides it.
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

        ElseIf Value4_lbl.Text = "7" Then
            ' Word 7 reads its progress from Value7_helps_lbl.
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

        ElseIf Value4_lbl.Text = "8" Then
            ' Word 8 reads its progress from Value8_helps_lbl.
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

        ElseIf Value4_lbl.Text = "9" Then
            ' Word 9 reads its progress from Value9_helps_lbl.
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

        ElseIf Value4_lbl.Text = "10" Then
            ' Word 10 reads its progress from Value10_helps_lbl.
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

        ElseIf Value4_lbl.Text = "11" Then
            ' Word 11 reads its progress from Value11_helps_lbl.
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

        ElseIf Value4_lbl.Text = "12" Then
            ' Word 12 is the second two-word answer and the last case handled.
            lbl_answer1.Text = "Ελεύθερη Μετακίνηση"
            lbl_answer2.Text = "ΕΛΕΥΘΕΡΗ ΜΕΤΑΚΙΝΗΣΗ"
            lbl_answer3.Text = "ελεύθερη μετακίνηση"
            Value_current_lbl.Text = "12"
            Value1_que.Image = My.Resources.movement1
            Value2_que.Enabled = True
            ' lbl_hint1 is shown again here, matching word 6, because this answer also has two
            ' words.
            lbl_hint1.Visible = True
            ' As in the other branches, a helps value other than "2" or "3" leaves only the first
            ' hint visible and the second hint button enabled.
            If Value12_helps_lbl.Text = "2" Then
                Value2_que.Image = My.Resources.movement2
                Value2_que.Enabled = False
                Value3_que.Enabled = True
            ElseIf Value12_helps_lbl.Text = "3" Then
                Value2_que.Image = My.Resources.movement2
                Value2_que.Enabled = False
                Value3_que.Image = My.Resources.movement3
                ' With all three hints revealed, neither hint button can be clicked again until a
                ' different word is loaded and the reset runs.
                Value3_que.Enabled = False
            End If
        End If
    End Sub

End Class
