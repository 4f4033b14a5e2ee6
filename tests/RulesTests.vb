''' <summary>The rules that the jobs rest on: answers, points, clues and tiles.</summary>
Public Class RulesTests

    <Fact>
    Public Sub EachTileLoadsItsOwnValueAndOnlyTheTwoWordValuesShowTheHint()
        Dim firstClues = {"freedom1", "justice1", "equality1", "education1", "diversity1", "humanrights1", "coexistence1", "peace1", "love1", "safety1", "solidarity1", "movement1"}
        Dim game = StartRound()
        ' Clicks each tile in turn without answering. Only tiles 6 and 12 show the hint, and their
        ' entries in Values are the only two-word values.
        For number = 1 To 12
            Click(Tile(game, number))
            Assert.Equal(Values(number - 1), game.lbl_answer1.Text)
            Assert.Equal(firstClues(number - 1), Shown(game.Value1_que))
            Assert.Equal(number = 6 OrElse number = 12, game.lbl_hint1.Visible)
        Next
    End Sub

    <Fact>
    Public Sub EachSpellingIsAcceptedAndASolvedTileStaysSolved()
        Dim game = StartRound()
        Solve(game, 1, answer:="Ελευθερία")
        ' Three spellings (as listed, all capitals, all lower case) are each accepted, and the
        ' solved tile's image differs with the spelling used.
        Solve(game, 2, answer:="ΔΙΚΑΙΟΣΥΝΗ")
        Solve(game, 3, answer:="ισότητα")
        ' Tile 1 is solved and disabled, so this click has no effect, while tile 12 becomes
        ' active. The counter's 9 is 12 minus the three solved values.
        Click(Tile(game, 1))
        Click(Tile(game, 12))
        Assert.Equal({"freedom1", "justice3", "equality2"}, {1, 2, 3}.Select(Function(n) Shown(Tile(game, n))))
        Assert.All({1, 2, 3}, Sub(n) Assert.False(Tile(game, n).Enabled))
        Assert.Equal("activevalue", Shown(Tile(game, 12)))
        Assert.Equal("9", game.Timer2_startgame_lbl.Text)
    End Sub

    <Fact>
    Public Sub WrongEmptyOrSpacedAnswersBlinkAndChangeNothing()
        Dim game = StartRound()
        Click(Tile(game, 6))
        Click(game.Value2_que)
        ' A different value, an empty text and the right value with a trailing space must all be
        ' refused without changing any state. The comparison therefore does no trimming.
        For Each answer In {"Ειρήνη", "", "Ανθρώπινα Δικαιώματα "}
            game.Value_answer_txt.Text = answer
            Click(game.Values_answer_btn)
            Assert.Equal(2, Blinks(game.False_lbl, game.Timer5_falseblink))
            Assert.Equal("4", game.Vathmologia_lbl.Text)
            Assert.Equal("12", game.Timer2_startgame_lbl.Text)
            Assert.Equal("2", game.Value6_helps_lbl.Text)
            Assert.Equal("activevalue", Shown(Tile(game, 6)))
            Assert.True(Tile(game, 6).Enabled)
        Next
        Assert.False(game.Correct_lbl.Visible)
    End Sub

    <Fact>
    Public Sub OneTwoOrThreeCluesGiveEightFourOrTwoPoints()
        ' Points per solve depend on the clues used: the score starts at 4, then +8 gives 12, +4
        ' gives 16 and +2 gives 18.
        Dim game = StartRound()
        Solve(game, 1, clues:=1)
        Assert.Equal("12", game.Vathmologia_lbl.Text)
        Solve(game, 2, clues:=2)
        Assert.Equal("16", game.Vathmologia_lbl.Text)
        Solve(game, 3, clues:=3)
        Assert.Equal("18", game.Vathmologia_lbl.Text)
    End Sub

    <Fact>
    Public Sub CluesAreKeptPerValueAndTheThirdOpensOnlyAfterTheSecond()
        Dim game = StartRound()
        Click(Tile(game, 1))
        ' Asking for the third clue before the second does nothing, so the count stays 1.
        Click(game.Value3_que)
        Assert.Equal("1", game.Value1_helps_lbl.Text)
        Click(game.Value2_que)
        Click(Tile(game, 2))
        Click(game.Value2_que)
        Click(game.Value3_que)
        ' Tile 1 has its second clue open, tile 2 has both open and tile 3 has none, so tile 3
        ' shows h1 on both clue buttons.
        Click(Tile(game, 3))
        Assert.Equal({"h1", "h1"}, {Shown(game.Value2_que), Shown(game.Value3_que)})
        ' Returning to a tile restores that tile's own clue state. An opened clue's button is
        ' disabled and only the next clue stays clickable.
        Click(Tile(game, 1))
        Assert.Equal({"freedom2", "h1"}, {Shown(game.Value2_que), Shown(game.Value3_que)})
        Assert.False(game.Value2_que.Enabled)
        Assert.True(game.Value3_que.Enabled)
        Click(Tile(game, 2))
        Assert.Equal({"justice2", "justice3"}, {Shown(game.Value2_que), Shown(game.Value3_que)})
        Assert.False(game.Value3_que.Enabled)
    End Sub
End Class
