' Runs the intro and the start of each round on this form by handing control from one timer to the
' next. The start button plays a typewriter loop and starts typing the intro text. When the typing
' ends, the next button appears and blinks, and a corridor loop plays. Clicking next slides the
' intro label left, which reveals another label and Button1. Button1 resets the twelve value
' labels and the score, then reveals the question pictures one per tick. Timer2_startgame_lbl
' holds the reveal step between ticks; when it reads "0", Button1 passes the character and the
' score to level 2 instead.
Partial Public Class Form_refuge

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '------------------------------------
        'Initialize code for refuge's form
        '------------------------------------

    End Sub

    Private Sub Timer1_typewriting_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1_typewriting.Tick
        ' The tick after the label holds the whole text ends the typing, so the button, music and
        ' blink start one interval after the last character appears.
        If lblinfo_2.Text.Length = intro_info.Length Then
            btn_typewriting_ok.Visible = True
            ' Playing a new background loop replaces the typewriter sound that the start button
            ' began.
            My.Computer.Audio.Play(My.Resources.Corridor, AudioPlayMode.BackgroundLoop)
            Timer4_nextblink.Enabled = True
            Timer1_typewriting.Enabled = False
        Else
            ' This shows the first typewriting_count characters. For example, with a 40-character
            ' intro and a count of 39, the label gets 39 characters, and the next tick shows all
            ' 40.
            lblinfo_2.Text = intro_info.Substring(0, typewriting_count)
            typewriting_count += 1
        End If
    End Sub

    Private Sub Timer2_startgame_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2_startgame.Tick
        '-----------------------------------------
        'Initialize questions effect in the form
        '-----------------------------------------

        If Timer2_startgame_lbl.Text = "1" Then
            ' Each branch shows one picture, enables it, and stores the next step as text. The
            ' reveal needs thirteen ticks: twelve pictures and then the step that shows the
            ' questions.
            Value1_pic.Image = My.Resources.q1
            Value1_pic.Enabled = True
            Timer2_startgame_lbl.Text = "2"
        ElseIf Timer2_startgame_lbl.Text = "2" Then

            Value2_pic.Image = My.Resources.q2
            Value2_pic.Enabled = True
            Timer2_startgame_lbl.Text = "3"
        ElseIf Timer2_startgame_lbl.Text = "3" Then

            Value3_pic.Image = My.Resources.q3
            Value3_pic.Enabled = True
            Timer2_startgame_lbl.Text = "4"
        ElseIf Timer2_startgame_lbl.Text = "4" Then

            Value4_pic.Image = My.Resources.q4
            Value4_pic.Enabled = True
            Timer2_startgame_lbl.Text = "5"
        ElseIf Timer2_startgame_lbl.Text = "5" Then

            Value5_pic.Image = My.Resources.q5
            Value5_pic.Enabled = True
            Timer2_startgame_lbl.Text = "6"
        ElseIf Timer2_startgame_lbl.Text = "6" Then

            Value6_pic.Image = My.Resources.q6
            Value6_pic.Enabled = True
            Timer2_startgame_lbl.Text = "7"
        ElseIf Timer2_startgame_lbl.Text = "7" Then

            Value7_pic.Image = My.Resources.q7
            Value7_pic.Enabled = True
            Timer2_startgame_lbl.Text = "8"
        ElseIf Timer2_startgame_lbl.Text = "8" Then

            Value8_pic.Image = My.Resources.q8
            Value8_pic.Enabled = True
            Timer2_startgame_lbl.Text = "9"
        ElseIf Timer2_startgame_lbl.Text = "9" Then

            Value9_pic.Image = My.Resources.q9
            Value9_pic.Enabled = True
            Timer2_startgame_lbl.Text = "10"
        ElseIf Timer2_startgame_lbl.Text = "10" Then

            Value10_pic.Image = My.Resources.q10
            Value10_pic.Enabled = True
            Timer2_startgame_lbl.Text = "11"
        ElseIf Timer2_startgame_lbl.Text = "11" Then

            Value11_pic.Image = My.Resources.q11
            Value11_pic.Enabled = True
            Timer2_startgame_lbl.Text = "12"
        ElseIf Timer2_startgame_lbl.Text = "12" Then

            Value12_pic.Image = My.Resources.q12
            Value12_pic.Enabled = True
            Timer2_startgame_lbl.Text = "13"
        Else
            'Questions will be visible and the game ready to begin
            Timer2_startgame_lbl.Text = "12"
            ' This point is reached once the label holds "13", that is, after Value12_pic has been
            ' shown.
            Value1_que.Visible = True
            Value2_que.Visible = True
            Value3_que.Visible = True
            Value_answer_txt.Visible = True
            Values_answer_btn.Visible = True
            ' Stopping here leaves the step label at "12" until something else changes it.
            Timer2_startgame.Enabled = False
        End If
    End Sub

    Private Sub Timer3_movingintro_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3_movingintro.Tick

        '---------------------------------
        'Initialize walking of label info
        '---------------------------------
        ' The steps are read off the label's right edge (its left edge plus 680 unscaled), and each
        ' is met once it is passed, since the form's scaling moves and widens the label.
        If lblinfo_2.Right <= -20 Then
            Timer3_movingintro.Enabled = False
        ElseIf lblinfo_2.Right <= 380 Then
            ' This assignment repeats on every tick from this point until the label is out of
            ' sight.
            lblinfo_1.Visible = True
        ElseIf lblinfo_2.Right <= 580 AndAlso lblinfo_2.Right > 570 Then
            ' Only on the tick that passes this step, so a click that has hidden Button1 stands.
            Button1.Visible = True
        End If
        ' This shift also runs on the tick that disables the timer, so the label comes to rest 10
        ' pixels past that last step, out of sight.
        lblinfo_2.Left = lblinfo_2.Left - 10
    End Sub

    Private Sub btn_typewriting_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_typewriting_ok.Click
        ' Hiding the button that started the slide keeps a second click from doing anything while
        ' the label moves.
        Timer3_movingintro.Enabled = True
        btn_typewriting_ok.Visible = False
    End Sub


    Private Sub btn_Start_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Start.Click
        ' This loop plays until the typing timer replaces it with the corridor loop.
        My.Computer.Audio.Play(My.Resources.typerwriter, AudioPlayMode.BackgroundLoop)
        btn_Start.Visible = False
        lblinfo_2.Visible = True
        Timer1_typewriting.Enabled = True

    End Sub


    Private Sub Timer4_nextblink_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4_nextblink.Tick

        '------------------------------------------
        'Initialize effect blink in BPP >> NEXT <<
        '------------------------------------------

            If btn_typewriting_ok.BackColor = Color.White Then
                ' Any colour other than White changes to White on the next tick, so the blink
                ' settles into a White and Yellow cycle.
                btn_typewriting_ok.BackColor = Color.Yellow
            Else
                btn_typewriting_ok.BackColor = Color.White
            End If
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' With every value solved, the character and the points go on to level 2, and no new
        ' round starts.
        If Timer2_startgame_lbl.Text = "0" Then
            ' These lines copy the picture, character type and score onto the level 2 form before
            ' showing it.
            lvl2.PictureBox2.Image = PictureBox2.Image
            lvl2.CharacterType_lbl.Text = CharacterType_lbl.Text
            lvl2.Vathmologia_lbl.Text = Vathmologia_lbl.Text
            lvl2.Show()
            Exit Sub
        End If

        ' Each value label gets back its own number, so every question value starts the round
        ' unsolved.
        Value1_lbl.Text = "1"
        Value2_lbl.Text = "2"
        Value3_lbl.Text = "3"
        Value4_lbl.Text = "4"
        Value5_lbl.Text = "5"
        Value6_lbl.Text = "6"
        Value7_lbl.Text = "7"
        Value8_lbl.Text = "8"
        Value9_lbl.Text = "9"
        Value10_lbl.Text = "10"
        Value11_lbl.Text = "11"
        Value12_lbl.Text = "12"
        ' A new round starts with a score of "4".
        Vathmologia_lbl.Text = "4"
        Button1.Visible = False
        ' Button1 is hidden while the reveal runs. The reveal starts from whatever step
        ' Timer2_startgame_lbl holds at this moment.
        Timer2_startgame.Enabled = True
    End Sub
End Class
