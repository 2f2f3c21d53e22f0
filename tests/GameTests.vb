Imports System.IO

''' <summary>
''' Rates of 0 and 999 make each pitch certain: 与四球率 and 出塁率 999 with 打率 0 give only balls,
''' 奪三振率 and 三振率 999 with the rest 0 give only strikes, 打率 999 alone a hit (Rnd is seeded).
''' </summary>
Public Class GameTests
    ''' <summary>
    ''' Each test starts from Reset; Start then builds its own roster and lineups.
    ''' </summary>
    Sub New()
        Reset()
    End Sub

    ''' <summary>
    ''' Rates follow Roster's order DK, Hityo, Yosi, Da, Tyo, Syutu, K. Walks gives ball = 999 + 999
    ''' − 0 = 1998, above every draw. Strikes gives ball = 0 and a strike bound of 0 + 999 + 999,
    ''' which covers every draw.
    ''' </summary>
    Private ReadOnly Walks() As Integer = {0, 0, 999, 0, 0, 999, 0}
    Private ReadOnly Strikes() As Integer = {999, 0, 0, 0, 0, 0, 999}

    ''' <summary>Every player with these rates; the given choices of ready are checked.</summary>
    Private Sub Start(ByVal rates() As Integer, ByVal ParamArray choices() As String)
        ' Each name in choices is a RadioButton on ready, such as ining1 for one 規定 inning or emu
        ' for no extra-inning limit.
        Roster(rates)
        Lineups()
        For Each c As String In choices
            CType(F.ready.Controls.Find(c, True)(0), RadioButton).Checked = True
        Next
        Press(F.ready.bigin)
    End Sub

    Private Function Board() As String
        With F.game
            ' The fields are inning, half, strikes, balls, outs, both scores, both hit counts, the
            ' three bases, batter and pitcher.
            Return String.Join(" ", { .ining.Text, .ou.Text, .scount.Text, .bcount.Text, .ocount.Text, .vscore.Text, .hscore.Text, .vs.Text, .hs.Text, _
                                      .ari1.Checked, .ari2.Checked, .ari3.Checked, .butter.Text, .picher.Text})
        End With
    End Function

    <Fact>
    Sub FourBallsWalkAndForceTheRunnersHome()
        Start(Walks)
        Pitch(3)
        Assert.Equal({"ボール", "1 表 0 3 0 0 0 0 0 False False False V1 HP"}, {F.game.kekka.Text, Board()})
        Pitch(1)
        Assert.Equal({"フォアボール", "1 表 0 0 0 0 0 0 0 True False False V2 HP"}, {F.game.kekka.Text, Board()})
        F.game.ari3.Checked = True
        ' V2's walk fills second and leaves the unforced runner on third. V3's walk with the bases
        ' full then forces in one run, logged on the third line.
        Pitch(8)
        Assert.Equal("1 表 0 0 0 1 0 0 0 True True True V4 HP", Board())
        Assert.Equal("1", F.game.i1v.Text)
        Assert.Equal("1回表　V3　フォアボール　1点", F.game.result.Lines(2))
    End Sub

    <Fact>
    Sub ThreeStrikesAreAStrikeout()
        Start(Strikes)
        Pitch(2)
        Assert.Equal({"ストライク", "1 表 2 0 0 0 0 0 0 False False False V1 HP"}, {F.game.kekka.Text, Board()})
        Pitch(1)
        Assert.Equal({"三振", "1 表 0 0 1 0 0 0 0 False False False V2 HP"}, {F.game.kekka.Text, Board()})
    End Sub

    <Fact>
    Sub SingleMovesEveryRunnerOneBase()
        ' With only 打率 at 999, ball = −999, so the first draw is neither a ball nor a strike. Then
        ' hit = 999, and the extra-base bound (0 + 0) \ 2 = 0 keeps it a single.
        Start({0, 0, 0, 999, 0, 0, 0})
        F.game.ari2.Checked = True
        F.game.ari3.Checked = True
        ' Traced: the runner on third scores, second moves to third, and the batter takes first,
        ' giving True False True, 1 run and 1 hit.
        Pitch(1)
        Assert.Equal({"ヒット", "1 表 0 0 0 1 0 1 0 True False True V2 HP"}, {F.game.kekka.Text, Board()})
        Assert.Equal("1回表　V1　ヒット　1点", F.game.result.Lines(0))
    End Sub

    <Fact>
    Sub ExtraBaseHitsAreChosenByTheFourthDraw()
        ' 打率, 長打率 and 被長打率 at 999 make the hit bound 999 and the extra-base bound (999 + 999) \ 2
        ' = 999. For these seeds, the fourth draw alone picks 2, 3 or 4 bases.
        Start({0, 999, 0, 999, 999, 0, 0})
        Dim runs As New Dictionary(Of String, Integer) From {{"ツーベース", 2}, {"スリーベース", 3}, {"ホームラン", 4}}
        Dim seen As New HashSet(Of String)
        For seed As Integer = 1 To 40
            Dim fourth As Integer = Draws(4, seed)(3)
            F.game.ari1.Checked = True
            F.game.ari2.Checked = True
            F.game.ari3.Checked = True
            Dim before As Integer = Val(F.game.vscore.Text)
            Pitch(1)
            Dim kind As String = If(fourth < 600, "ツーベース", If(fourth < 700, "スリーベース", "ホームラン"))
            Assert.Equal(kind, F.game.kekka.Text)
            Assert.Equal(runs(kind), Val(F.game.vscore.Text) - before)
            ' With the bases full, a double scores 2 and leaves second and third filled. A triple
            ' scores 3 and leaves only third. A homer scores 4 and clears the bases.
            Assert.Equal({False, kind = "ツーベース", kind <> "ホームラン"}, {F.game.ari1.Checked, F.game.ari2.Checked, F.game.ari3.Checked})
            seen.Add(kind)
        Next
        Assert.Equal(3, seen.Count)
    End Sub

    <Fact>
    Sub NextBatterAndCountCorrectionsMoveTheOdds()
        Start(Strikes)
        Dim r() As Integer = Draws(2)
        ' A next batter weaker than this one by 4 (r + 1) makes the first draw a ball.
        F.game.tyouda.Text = 4 * (r(0) + 1)
        Pitch(1)
        Assert.Equal("ボール", F.game.kekka.Text)
        ' With nbh off, the same 長打率 gap adds nothing, so ball is 0 and the Strikes rates give a
        ' strike.
        F.ready.nbh.Checked = False
        Draws(0)
        Pitch(1)
        Assert.Equal("ストライク", F.game.kekka.Text)
        ' Two strikes and no balls take 40 off 打率, so r + 40 just misses.
        For Each counth As Boolean In {True, False}
            F.game.dsansin.Text = 0
            F.game.sansin.Text = 0
            ' With both strikeout rates at 0, ball = −(r + 40), so the first draw goes to the hit
            ' branch. The second draw r(1) then meets hit = r + 40 − 2 × 20 = r with counth on, an
            ' out, or r + 40 without it, a hit.
            F.game.daritu.Text = r(1) + 40
            F.ready.counth.Checked = counth
            F.game.bcount.Text = 0
            F.game.scount.Text = 2
            Draws(0)
            Pitch(1)
            Assert.Equal(If(counth, "アウト", "ヒット"), F.game.kekka.Text)
        Next
    End Sub

    <Fact>
    Sub ThreeOutsChangeSidesAndPitchers()
        Start(Strikes)
        F.game.ari1.Checked = True
        ' Nine pitches are three strikeouts. The side change clears the runner, puts H1 up and
        ' makes VP the pitcher, while V's slot stands at 4.
        Pitch(9)
        Assert.Equal("1 裏 0 0 0 0 0 0 0 False False False H1 VP", Board())
        Assert.Equal({"0", "4", "1"}, {F.game.i1v.Text, F.game.djv.Text, F.game.djh.Text})
        Pitch(9)
        Assert.Equal("2 表 0 0 0 0 0 0 0 False False False V4 HP", Board())
        Assert.Equal("0", F.game.i1h.Text)
        Assert.True(F.game.nageru.Enabled)
    End Sub

    Private Sub AssertEnded(ByVal kekka As String, ByVal score As String)
        Assert.Equal(kekka, F.game.kekka.Text)
        ' The last log line must end with the result, both team names and the score, and nageru
        ' must be disabled.
        Assert.EndsWith(kekka & "　V　" & score & "　H", F.game.result.Text.TrimEnd())
        Assert.False(F.game.nageru.Enabled)
    End Sub

    <Fact>
    Sub TopHalfEndsTheMatchWithTheHomeTeamAhead()
        Start(Strikes, "ining1")
        F.game.hscore.Text = 1
        Pitch(9)
        AssertEnded("試合終了", "0 - 1")
        ' The end is checked before the side change, so the half stays 表.
        Assert.Equal("表", F.game.ou.Text)
    End Sub

    <Fact>
    Sub HomeTeamGoingAheadEndsTheMatchAtOnce()
        Start(Walks, "ining1")
        F.game.ou.Text = "裏"
        F.game.ari1.Checked = True
        F.game.ari2.Checked = True
        F.game.ari3.Checked = True
        F.game.ocount.Text = 2
        ' The forced run puts the home team ahead with two outs, which ends the match without a
        ' third out.
        Pitch(4)
        AssertEnded("試合終了", "0 - 1")
        Assert.Equal("2", F.game.ocount.Text)
    End Sub

    <Fact>
    Sub BottomHalfEndsTheMatchWithTheVisitorsAhead()
        Start(Strikes, "ining1")
        Pitch(9)
        F.game.vscore.Text = 1
        ' The first nine pitches end a scoreless top half. The score set before the bottom half's
        ' third out ends the match 1 − 0.
        Pitch(9)
        AssertEnded("試合終了", "1 - 0")
    End Sub

    <Fact>
    Sub TiedMatchIsADrawAfterTheExtraInningsButNeverWithoutLimit()
        Start(Strikes, "ining1")
        ' Six half innings reach the top of the fourth, and the tied bottom of the fourth ends as
        ' a draw, so 4 ≥ 1 + entyo puts entyo at 3 here.
        Pitch(9 * 6)
        Assert.Equal("4 表", F.game.ining.Text & " " & F.game.ou.Text)
        Pitch(9 * 2)
        AssertEnded("試合終了（引き分け）", "0 - 0")
        Assert.Equal("0", F.game.i4h.Text)
        Reset()
        Start(Strikes, "ining1", "emu")
        ' With emu, the tied bottom of the twelfth passes to inning 13, and innings past 10 add
        ' into column 10.
        F.game.ining.Text = 12
        Pitch(9 * 2)
        Assert.Equal("13 表", F.game.ining.Text & " " & F.game.ou.Text)
        Assert.Equal("0", F.game.i10v.Text)
    End Sub

    <Fact>
    Sub SavedMatchResumesWhereItStood()
        Start(Walks)
        ' Eight walks load the bases and force in five runs; one more ball leaves V9 at a count of
        ' 1.
        Pitch(8 * 4 + 1)
        ' The value is set after the pitches and cleared before loading, so it shows in nsyuturui
        ' only if it came back from the file. The two-line log exercises game_Load.
        ov(0, 4) = "123"
        F.game.result.Text = "1回表　T9　ヒット　0点" & vbLf & "1回表　T1　アウト　0点" & vbLf
        Dim before As String = Board() & F.game.kekka.Text & F.game.result.Text
        Assert.StartsWith("1 表 0 1 0 5 0 0 0 True True True V9 HP", before)
        Assert.Equal(1, Press(F.game.sebu, "Cancel").Count)
        Assert.False(File.Exists(Dat & "gamedat.txt"))
        Press(F.game.sebu)
        Assert.Equal(208, File.ReadAllLines(Dat & "gamedat.txt").Length)
        F.game.moti.PerformClick()
        ov(0, 4) = ""
        Assert.Equal(1, Press(F.title.gameload).Count)
        Assert.Equal({"game"}, Shown())
        Assert.Equal(before, Board() & F.game.kekka.Text & F.game.result.Text)
        ' V9 bats in slot 9, so the next batter wraps to row 0 with 出塁率 123.
        Assert.Equal({"V9", "123"}, {F.game.butter.Text, F.game.nsyuturui.Text})
    End Sub

    <Fact>
    Sub PlayersChangeDuringTheMatchOrTheChangeIsCancelled()
        Start(Strikes)
        Pitch(3)
        F.game.kotai.PerformClick()
        Assert.Equal({"ready"}, Shown())
        Assert.True(F.ready.moca.Enabled)
        ' V1 struck out, so slot 2 is the one selected.
        Assert.True(F.ready.dv2.Checked)
        F.ready.orderv.SelectedIndex = 1
        F.ready.fselectv.SelectedItem = "VP"
        F.ready.oinv.PerformClick()
        ' moca returns without touching the match, but ready keeps VP in slot 2. The next bigin
        ' therefore puts VP up, with the out and the slot kept.
        F.ready.moca.PerformClick()
        Assert.Equal({"game"}, Shown())
        Assert.Equal("V2", F.game.butter.Text)
        F.game.kotai.PerformClick()
        Press(F.ready.bigin)
        Assert.Equal({"game"}, Shown())
        Assert.Equal({"VP", "2", "1", "プレイ！"}, {F.game.butter.Text, F.game.djv.Text, F.game.ocount.Text, F.game.kekka.Text})
    End Sub

    <Fact>
    Sub BackToTheMenuAndTheNextMatchIsFresh()
        Start(Walks)
        Pitch(4)
        F.game.moti.PerformClick()
        Assert.Equal({"title"}, Shown())
        F.title.siai.PerformClick()
        Press(F.ready.bigin)
        ' moti closed the match, so the new one starts with a clean board and an empty log.
        Assert.Equal("1 表 0 0 0 0 0 0 0 False False False V1 HP", Board())
        Assert.Equal("", F.game.result.Text)
    End Sub
End Class
