Imports System.Drawing

''' <summary>One test for each job that the program offers (J1 to J10).</summary>
Public Class JobsTests

    <Fact>
    Public Sub J1_StartShowsTheIntroScreenWithThreeCharacters()
        ' Captured inside the running program and checked only after Application.Run has returned.
        ' The title stays Nothing unless the intro was visible when the step ran.
        Dim title As String = Nothing
        Dim characters As New List(Of String)
        Dim ended = RunProgram(Sub()
                                   Dim intro = Forms.Form_intro
                                   title = If(intro.Visible, intro.Text, Nothing)
                                   ' Each picture is named by matching its image bytes against the
                                   ' program's resource bitmaps, so the list holds resource names
                                   ' in PictureBox2, 3, 4 order.
                                   characters.AddRange({Shown(intro.PictureBox2), Shown(intro.PictureBox3), Shown(intro.PictureBox4)})
                                   ' Closing the intro must end the message loop by itself. If it
                                   ' did not, the ten-second guard in RunProgram would close the
                                   ' forms and ended would be False.
                                   intro.Close()
                               End Sub)
        Assert.Equal("Modern Odyssey - SyreLia", title)
        Assert.Equal({"refugee", "immigrant", "traveler"}, characters)
        Assert.True(ended, "closing the intro screen, the main form, ends the program")
    End Sub

    ''' <summary>
    ''' Each row pairs a picture on the intro screen with the Greek caption and resource image that
    ''' the game screen must then show for that character.
    ''' </summary>
    <Theory>
    <InlineData("PictureBox2", "Πρόσφυγας", "refugee")>
    <InlineData("PictureBox3", "Μετανάστης", "immigrant")>
    <InlineData("PictureBox4", "Ταξιδιώτης", "traveler")>
    Public Sub J2_ChoosingACharacterOpensTheGameScreen(picture As String, caption As String, image As String)
        Dim game = PickCharacter(picture)
        Assert.True(game.Visible)
        Assert.Equal(caption, game.CharacterType_lbl.Text)
        Assert.Equal(image, Shown(game.PictureBox2))
        Assert.True(game.btn_Start.Visible)
        Assert.False(Forms.Form_intro.Visible)
    End Sub

    <Fact>
    Public Sub J3_StartTypesTheIntroductionLetterByLetterThenBlinksContinue()
        Dim game = PickCharacter()
        Click(game.btn_Start)
        Assert.False(game.btn_Start.Visible)
        Dim lengths As New HashSet(Of Integer)
        ' Polls about every 5 ms until the continue button appears, recording each text length it
        ' sees. More than 100 distinct lengths means the text grew in many small steps rather than
        ' appearing at once.
        Assert.True(WaitUntil(Function()
                                  lengths.Add(game.lblinfo_2.Text.Length)
                                  Return game.btn_typewriting_ok.Visible
                              End Function))
        Assert.True(lengths.Count > 100, "the text grows letter by letter")
        Assert.StartsWith("Οι στόχοι και οι αξίες της ΕΕ", game.lblinfo_2.Text)
        Assert.EndsWith("την αλληλεγγύη και την ισότητα.", game.lblinfo_2.Text)
        Dim colors As New HashSet(Of Color)
        ' Waits at most two seconds for two different back colours. The wait's result is not
        ' checked; the assert below covers it, and ordering by colour name puts White before
        ' Yellow.
        WaitUntil(Function()
                      colors.Add(game.btn_typewriting_ok.BackColor)
                      Return colors.Count = 2
                  End Function, 2)
        Assert.Equal({Color.White, Color.Yellow}, colors.OrderBy(Function(c) c.Name))
    End Sub

    <Fact>
    Public Sub J4_ContinueSlidesTheTextOffThenShowsTheInstructionAndPlay()
        Dim game = ReadIntro()
        Click(game.btn_typewriting_ok)
        Assert.False(game.btn_typewriting_ok.Visible)
        ' The play button appears only some time after continue is pressed, so it is awaited
        ' before being clicked.
        Assert.True(WaitUntil(Function() game.Button1.Visible))
        Click(game.Button1)
        ' Once the sliding timer stops, the text must be fully past the left edge, so its Right is
        ' below 0.
        Assert.True(WaitUntil(Function() Not game.Timer3_movingintro.Enabled))
        Assert.True(game.lblinfo_2.Right < 0, "the text has left the screen")
        Assert.True(game.lblinfo_1.Visible)
        Assert.False(game.Button1.Visible, "ΠΑΙΞΕ, once clicked, stays hidden")
    End Sub

    <Fact>
    Public Sub J5_PlayTurnsTheTilesIntoQuestionsOneByOne()
        Dim game = ReadIntro()
        Click(game.btn_typewriting_ok)
        Assert.True(WaitUntil(Function() game.Button1.Visible))
        Click(game.Button1)
        ' The score starts at 4 before any value is solved.
        Assert.Equal("4", game.Vathmologia_lbl.Text)
        Dim tiles = Enumerable.Range(1, 12).Select(Function(n) Tile(game, n)).ToList()
        Dim clickable As New HashSet(Of Integer)
        Assert.True(WaitUntil(Function()
                                  ' Records how many tiles, counted from the first, are enabled at
                                  ' each poll. Seeing every count from 0 to 12 shows the tiles
                                  ' unlock one at a time and in order, never two between polls.
                                  clickable.Add(tiles.TakeWhile(Function(t) t.Enabled).Count())
                                  Return game.Values_answer_btn.Visible
                              End Function))
        Assert.Equal(Enumerable.Range(0, 13), clickable.OrderBy(Function(n) n))
        ' Once the answer button shows, every tile carries its question image, q1 to q12 in tile
        ' order.
        Assert.Equal(Enumerable.Range(1, 12).Select(Function(n) "q" & n), tiles.Select(Function(t) Shown(t)))
        Assert.True(game.Value1_que.Visible AndAlso game.Value2_que.Visible AndAlso game.Value3_que.Visible AndAlso game.Value_answer_txt.Visible)
    End Sub

    <Fact>
    Public Sub J6_PickingATileShowsItActiveWithTheFirstClueOfItsValue()
        Dim game = StartRound()
        ' Only the picked tile turns active while its neighbour keeps its question image. The
        ' three answer labels hold the value's three accepted spellings: as written, all capitals
        ' and all lower case.
        Click(Tile(game, 6))
        Assert.Equal("activevalue", Shown(Tile(game, 6)))
        Assert.Equal("q5", Shown(Tile(game, 5)))
        Assert.Equal("humanrights1", Shown(game.Value1_que))
        Assert.Equal({"Ανθρώπινα Δικαιώματα", "ΑΝΘΡΩΠΙΝΑ ΔΙΚΑΙΩΜΑΤΑ", "ανθρώπινα δικαιώματα"}, {game.lbl_answer1.Text, game.lbl_answer2.Text, game.lbl_answer3.Text})
        Assert.True(game.lbl_hint1.Visible)
    End Sub

    <Fact>
    Public Sub J7_AskingForCluesShowsTheSecondThenTheThirdPicture()
        Dim game = StartRound()
        Click(Tile(game, 1))
        Click(game.Value2_que)
        Assert.Equal("freedom2", Shown(game.Value2_que))
        ' The helps label counts the clues open for value 1: one at the start, two after the
        ' second clue, three after the third.
        Assert.Equal("2", game.Value1_helps_lbl.Text)
        Click(game.Value3_que)
        Assert.Equal("freedom3", Shown(game.Value3_que))
        Assert.Equal("3", game.Value1_helps_lbl.Text)
    End Sub

    <Fact>
    Public Sub J8_ARightAnswerBlinksSolvesAndLocksTheTileAndScores()
        Dim game = StartRound()
        ' One-clue solve: the correct label blinks twice, the tile shows its first clue image and
        ' is locked, and the score goes from 4 to 4 + 8 = 12.
        Solve(game, 1)
        Assert.Equal(2, Blinks(game.Correct_lbl, game.Timer6_correctblink))
        Assert.Equal("freedom1", Shown(Tile(game, 1)))
        Assert.False(Tile(game, 1).Enabled)
        Assert.Equal("12", game.Vathmologia_lbl.Text)
        ' A second press after the value is solved counts as wrong. The false label blinks, the
        ' score stays 12, and the counter reads 11 because one of the 12 values is solved.
        Click(game.Values_answer_btn)
        Assert.Equal(2, Blinks(game.False_lbl, game.Timer5_falseblink))
        Assert.Equal("12", game.Vathmologia_lbl.Text)
        Assert.Equal("11", game.Timer2_startgame_lbl.Text)
    End Sub

    <Fact>
    Public Sub J9_SolvingTheLastValueThenPlayOpensLevel2WithCharacterAndPoints()
        ' Uses the traveler, so level 2 must carry over a character other than the default
        ' refugee.
        Dim game = StartRound("PictureBox4")
        For number = 1 To 11
            Solve(game, number)
        Next
        ' The play button stays hidden until the twelfth value is solved.
        Assert.False(game.Button1.Visible)
        Solve(game, 12)
        Assert.True(game.Button1.Visible)
        Click(game.Button1)
        Dim level2 = Forms.lvl2
        Assert.True(level2.Visible)
        Assert.Equal("Ταξιδιώτης", level2.CharacterType_lbl.Text)
        Assert.Equal("traveler", Shown(level2.PictureBox2))
        ' Twelve one-clue solves give 4 + 12 × 8 = 100 points, which level 2 takes over.
        Assert.Equal("100", level2.Vathmologia_lbl.Text)
        Assert.False(game.Timer2_startgame.Enabled, "no new round starts")
        ' Closing level 2 leaves the game screen visible.
        level2.Close()
        Assert.True(game.Visible)
    End Sub

    <Fact>
    Public Sub J10_ExitGameClosesBothScreensAndEndsTheProgram()
        ' Declared outside the lambda so both forms can still be checked after Application.Run has
        ' returned.
        Dim intro As Form = Nothing, game As Global.ModernOdyssey.Form_refuge = Nothing
        Dim ended = RunProgram(Sub()
                                   intro = Forms.Form_intro
                                   Click(intro.Controls("PictureBox2"))
                                   game = Forms.Form_refuge
                                   Click(game.Button2)
                               End Sub)
        Assert.True(ended, "Exit Game ends the program")
        ' Both forms must be disposed, not merely hidden.
        Assert.True(game.IsDisposed)
        Assert.True(intro.IsDisposed)
    End Sub
End Class
