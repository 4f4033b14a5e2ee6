' Handles the twelfth value tile and the exit button. A tile click redraws every other tile as
' solved or unsolved from hidden flag labels, and resets the hint boxes and the answer box. It
' then loads the accepted spellings, current-value marker and hint progress for whichever value
' Value12_lbl names. All state lives in control properties: the ValueN_solved_lbl and
' ValueN_helps_lbl labels are read here, and lbl_answer1 to lbl_answer3 and Value_current_lbl are
' written. The exit button closes this form and then Form_intro.
Partial Public Class Form_refuge

    ''' <summary>
    ''' Selects tile 12. Its label holds a number from 1 to 12 that picks which value the tile
    ''' stands for, so this one handler serves whatever value has been placed there. Everything
    ''' shown is rebuilt from labels on each click rather than undone from the previous selection.
    ''' </summary>
    Private Sub Value12_pic_Click(sender As Object, e As EventArgs) Handles Value12_pic.Click
        ' Marks this tile as active. The eleven checks below repaint tiles 1 to 11, so a tile that
        ' was active before loses its highlight.
        Value12_pic.Image = My.Resources.activevalue


        'κατασκευή pic_values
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

        ' Hint boxes start from a default state on every click: box 2 shows h1 and is clickable,
        ' and box 3 shows h1 and is locked. The branches below only move forward from this state,
        ' so a helps count other than "2" or "3" leaves the default in place.
        Value2_que.Image = My.Resources.h1
        Value2_que.Enabled = True
        Value3_que.Image = My.Resources.h1
        Value3_que.Enabled = False

        ' Clears any guess typed for the previous value so it does not carry over to the newly
        ' selected one.
        Value_answer_txt.Text = ""

        ' Each branch stores three accepted spellings of the answer (capitalised, upper case and
        ' lower case, in that order) and the value's number. If the label holds anything outside
        ' "1" to "12", no branch runs. The answer labels and current marker then keep the previous
        ' value's data, even though the tiles and hints above have already been reset.
        If Value12_lbl.Text = "1" Then
            lbl_answer1.Text = "Ελευθερία"
            lbl_answer2.Text = "ΕΛΕΥΘΕΡΙΑ"
            lbl_answer3.Text = "ελευθερία"
            Value_current_lbl.Text = "1"
            ' The first hint picture is shown without being asked for; only the second and third
            ' depend on the helps count.
            Value1_que.Image = My.Resources.freedom1
            ' This re-enables the second hint even when Value12_pic was not the sender. Only the
            ' "2" and "3" cases below disable it again.
            Value2_que.Enabled = True

            ' The extra text hint is hidden for most values; only the branches for 6 and 12 set it
            ' visible, and both of those answers are two words.
            lbl_hint1.Visible = False
            ' With count "2", the second hint picture is shown and its box locked, and the third
            ' box is unlocked for the next hint. With count "3", both pictures are shown and the
            ' second and third boxes are locked.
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

        ElseIf Value12_lbl.Text = "2" Then
            ' Same pattern as value 1, but reading Value2_helps_lbl. Each branch reads only its
            ' own helps label, so hint progress is kept per value. For instance, with
            ' Value2_helps_lbl at "3", returning to this value shows justice2 and justice3 with
            ' both hint boxes locked.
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

        ElseIf Value12_lbl.Text = "3" Then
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

        ElseIf Value12_lbl.Text = "4" Then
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

        ElseIf Value12_lbl.Text = "5" Then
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

        ElseIf Value12_lbl.Text = "6" Then
            lbl_answer1.Text = "Ανθρώπινα Δικαιώματα"
            lbl_answer2.Text = "ΑΝΘΡΩΠΙΝΑ ΔΙΚΑΙΩΜΑΤΑ"
            lbl_answer3.Text = "ανθρώπινα δικαιώματα"
            Value_current_lbl.Text = "6"
            Value1_que.Image = My.Resources.humanrights1
            Value2_que.Enabled = True

            ' One of the two branches that turns the text hint on.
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

        ElseIf Value12_lbl.Text = "7" Then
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

        ElseIf Value12_lbl.Text = "8" Then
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

        ElseIf Value12_lbl.Text = "9" Then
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

        ElseIf Value12_lbl.Text = "10" Then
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

        ElseIf Value12_lbl.Text = "11" Then
            lbl_answer1.Text = "Αλληλεγγύη"
            lbl_answer2.Text = "ΑΛΛΗΛΕΓΓΥΗ"
            lbl_answer3.Text = "αλληλεγγύη"
            ' Value_current_lbl receives the same text as Value12_lbl in every branch, so after a
            ' click with an in-range label the two always match.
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

        ElseIf Value12_lbl.Text = "12" Then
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

    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click


    End Sub

    ''' <summary>
    ''' Closes this form first and then the intro form through its default instance, so one click
    ''' shuts both windows.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
        Form_intro.Close()

    End Sub
End Class
