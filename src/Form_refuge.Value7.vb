' Handles a click on tile 7 of twelve value tiles: it marks tile 7 active, redraws the other
' eleven tiles as solved or unsolved, then loads the value numbered by Value7_lbl into the shared
' clue area. The form's labels hold all state: a solved label of "1" marks a solved tile, each
' helps label counts revealed clues, Value_current_lbl records the loaded value, and lbl_answer1
' to lbl_answer3 receive its accepted spellings. Clue slots Value1_que to Value3_que and the
' answer box are shared by every tile, so they are reset first and then filled.
Partial Public Class Form_refuge

    ''' <summary>
    ''' Click handler for tile 7. Value7_lbl holds a value number "1" to "12" that picks whose clues
    ''' and answer spellings are loaded. That value's helps label holds how many clues are revealed:
    ''' "2" or "3", and anything else means only the first.
    ''' </summary>
    Private Sub Value7_pic_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Value7_pic.Click

        ' Set before the resets below, and tile 7 is the one tile those resets leave out, so it
        ' keeps the active image while every other tile reverts to its solved or question-mark
        ' image.
        Value7_pic.Image = My.Resources.activevalue

        'DEFAULT IMAGES FOR ALL VALUES
        If Value1_solved_lbl.Text = "1" Then
            ' A tile counts as solved only when its solved label is exactly "1"; any other text,
            ' including an empty label, falls to the Else branch and shows the tile's q image.
            Value1_pic.Image = My.Resources.freedom1
        Else
            Value1_pic.Image = My.Resources.q1
        End If
        If Value2_solved_lbl.Text = "1" Then
            Value2_pic.Image = My.Resources.justice3
        Else
            Value2_pic.Image = My.Resources.q2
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
        ' The checks jump from tile 6 to tile 8, so clicking tile 7 never overwrites its own
        ' active image with a solved or unsolved one.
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


        ' Baseline for the shared clue slots before any value is loaded: slot 2 shows the h1 image
        ' and can be clicked, slot 3 shows h1 and cannot. A value whose helps label is neither "2"
        ' nor "3" keeps exactly this state, which is the one-clue case.
        Value2_que.Image = My.Resources.h1
        Value2_que.Enabled = True
        Value3_que.Image = My.Resources.h1
        Value3_que.Enabled = False
        ' Clearing the answer box stops text typed for a previously shown value from carrying over
        ' to the newly loaded one.
        Value_answer_txt.Text = ""

        ' The number in Value7_lbl, not the tile's position, chooses the value, and each branch
        ' reads that chosen value's helps label. Example: Value7_lbl "3" with Value3_helps_lbl "2"
        ' loads the three Ισότητα spellings, sets Value_current_lbl to "3", shows equality1 and
        ' equality2, locks slot 2 and leaves slot 3 enabled. Text outside "1" to "12" matches no
        ' branch, so the answer labels, Value_current_lbl and slot 1 keep their earlier contents
        ' while slots 2 and 3 stay at the baseline.
        If Value7_lbl.Text = "1" Then '  ΕΛΕΥΘΕΡΙΑ


            ' The same answer is stored in three casings, title, upper and lower, one per label,
            ' so all three forms are available together for the chosen value.
            lbl_answer1.Text = "Ελευθερία"
            lbl_answer2.Text = "ΕΛΕΥΘΕΡΙΑ"
            lbl_answer3.Text = "ελευθερία"

            ' Written as the same number as the branch, so Value_current_lbl always names the
            ' value whose answers were just loaded.
            Value_current_lbl.Text = "1"
            Value1_que.Image = My.Resources.freedom1
            Value2_que.Enabled = True

            ' lbl_hint1 is hidden here and in every branch except values 6 and 12, which show it.
            lbl_hint1.Visible = False
            ' With "2", the second clue image is shown and its slot locked, and slot 3, still
            ' showing h1 from the baseline, becomes the one clickable slot for the next clue.
            If Value1_helps_lbl.Text = "2" Then
                Value2_que.Image = My.Resources.freedom2
                Value2_que.Enabled = False
                Value3_que.Enabled = True

            ElseIf Value1_helps_lbl.Text = "3" Then
                ' "3" means all three clues are revealed, so slots 2 and 3 show their images and are locked.
                Value2_que.Image = My.Resources.freedom2
                Value2_que.Enabled = False
                Value3_que.Image = My.Resources.freedom3
                Value3_que.Enabled = False

            End If

        ElseIf Value7_lbl.Text = "2" Then  'ΔΙΚΑΙΟΣΥΝΗ 

            lbl_answer1.Text = "Δικαιοσύνη"
            lbl_answer2.Text = "ΔΙΚΑΙΟΣΥΝΗ"
            lbl_answer3.Text = "δικαιοσύνη"

            Value_current_lbl.Text = "2"
            Value1_que.Image = My.Resources.justice1
            Value2_que.Enabled = True

            lbl_hint1.Visible = False
            ' Same three-way pattern as value 1; across the twelve branches only the answer
            ' strings, the resource names and the helps label that is read change.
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

        ElseIf Value7_lbl.Text = "3" Then   'ΙΣΟΤΗΤΑ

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

        ElseIf Value7_lbl.Text = "4" Then   ' ΕΚΠΑΙΔΕΥΣΗ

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

        ElseIf Value7_lbl.Text = "5" Then  ' ΔΙΑΦΟΡΕΤΙΚΟΤΗΤΑ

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

        ElseIf Value7_lbl.Text = "6" Then  'ΑΝΘΡΩΠΙΝΑ ΔΙΚΑΙΩΜΑΤΑ

            ' This answer and the value 12 answer are the only two containing a space, and their
            ' branches are the only ones that make lbl_hint1 visible.
            lbl_answer1.Text = "Ανθρώπινα Δικαιώματα"
            lbl_answer2.Text = "ΑΝΘΡΩΠΙΝΑ ΔΙΚΑΙΩΜΑΤΑ"
            lbl_answer3.Text = "ανθρώπινα δικαιώματα"

            Value_current_lbl.Text = "6"
            Value1_que.Image = My.Resources.humanrights1
            Value2_que.Enabled = True

            ' Shown only for this value and value 12; every other branch hides the label, so a
            ' hint left over from a previous value disappears.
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

        ElseIf Value7_lbl.Text = "7" Then   ' ΣΥΝΥΠΑΡΞΗ


            lbl_answer1.Text = "Συνύπαρξη"
            lbl_answer2.Text = "ΣΥΝΥΠΑΡΞΗ"
            lbl_answer3.Text = "συνύπαρξη"

            ' Tile 7 can also load value 7 itself; this branch reads Value7_helps_lbl exactly as
            ' the other branches read their own helps labels.
            Value_current_lbl.Text = "7"
            Value1_que.Image = My.Resources.coexistence1
            Value2_que.Enabled = True


            lbl_hint1.Visible = False
            If Value7_helps_lbl.Text = "2" Then
                Value2_que.Image = My.Resources.coexistence2
                Value2_que.Enabled = False
                Value3_que.Enabled = True

            ElseIf Value7_helps_lbl.Text = "3" Then
                ' In the "3" case both later slots show their clue images and are disabled, so no
                ' slot remains clickable for this value.
                Value2_que.Image = My.Resources.coexistence2
                Value2_que.Enabled = False
                Value3_que.Image = My.Resources.coexistence3
                Value3_que.Enabled = False

            End If


        ElseIf Value7_lbl.Text = "8" Then    ' ΕΙΡΗΝΗ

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

        ElseIf Value7_lbl.Text = "9" Then  'ΑΓΑΠΗ 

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


        ElseIf Value7_lbl.Text = "10" Then  'ΑΣΦΑΛΕΙΑ   

            lbl_answer1.Text = "Ασφάλεια"
            lbl_answer2.Text = "ΑΣΦΑΛΕΙΑ"
            lbl_answer3.Text = "ασφάλεια"


            ' Values 10 to 12 are two-character strings matched by exact equality, so "10" never
            ' falls into the "1" branch above.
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


        ElseIf Value7_lbl.Text = "11" Then  'ΑΛΛΗΛΕΓΓΥΗ  

            lbl_answer1.Text = "Αλληλεγγύη"
            lbl_answer2.Text = "ΑΛΛΗΛΕΓΓΥΗ"
            lbl_answer3.Text = "αλληλεγγύη"


            Value_current_lbl.Text = "11"
            Value1_que.Image = My.Resources.solidarity1
            Value2_que.Enabled = True


            ' The helps label is compared as text, so a count such as "4" or an empty label leaves
            ' the baseline state from the top of the method, showing only the first clue.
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

        ElseIf Value7_lbl.Text = "12" Then   'ΕΛΕΥΘΕΡΗ ΜΕΤΑΚΙΝΗΣΗ

            lbl_answer1.Text = "Ελεύθερη Μετακίνηση"
            lbl_answer2.Text = "ΕΛΕΥΘΕΡΗ ΜΕΤΑΚΙΝΗΣΗ"
            lbl_answer3.Text = "ελεύθερη μετακίνηση"

            Value_current_lbl.Text = "12"
            Value1_que.Image = My.Resources.movement1
            Value2_que.Enabled = True

            ' Value 12 is the second value that shows lbl_hint1.
            lbl_hint1.Visible = True
            If Value12_helps_lbl.Text = "2" Then
                Value2_que.Image = My.Resources.movement2
                Value2_que.Enabled = False
                Value3_que.Enabled = True

            ElseIf Value12_helps_lbl.Text = "3" Then
                Value2_que.Image = My.Resources.movement2
                Value2_que.Enabled = False
                Value3_que.Image = My.Resources.movement3
                ' After this the method ends with tile 7 active, the other tiles redrawn, and the
                ' shared slots and answer labels describing the value chosen by Value7_lbl.
                Value3_que.Enabled = False

            End If

        End If


    End Sub


End Class
