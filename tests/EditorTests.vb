Imports System.IO

Public Class EditorTests
    ''' <summary>
    ''' Each test starts from Reset and Roster(1, 2, 3, 4, 5, 6, 7). This gives teams V and H, V1 to
    ''' V9 and VP in Player 0 to 9, and H1 to H9 and HP in 10 to 19, each with the rates 1 to 7 in
    ''' the order DK, Hityo, Yosi, Da, Tyo, Syutu, K. goedit then opens edit mode.
    ''' </summary>
    Sub New()
        Reset()
        Roster(1, 2, 3, 4, 5, 6, 7)
        F.title.Show()
        F.title.goedit.PerformClick()
    End Sub

    ''' <summary>
    ''' Copies the list's items into a String array so that Assert.Equal compares whole lists in
    ''' order.
    ''' </summary>
    Private Function Items(ByVal l As ListBox) As String()
        Return l.Items.Cast(Of String).ToArray()
    End Function

    <Fact>
    Sub EditModeOpensWithTheTeamLists()
        Assert.Equal({"editmain"}, Shown())
        Assert.Equal({"V", "H"}, Items(F.editmain.team1))
        Assert.Equal({"V", "H"}, Items(F.editmain.team2))
    End Sub

    <Fact>
    Sub NewTeamIsAddedAndTheSelectedTeamRenamed()
        F.editmain.nteam.Text = "N"
        ' The new team lands in TeamName(2), the first slot after V and H.
        F.editmain.newT.PerformClick()
        Assert.Equal("N", TeamName(2))
        F.editmain.team1.SelectedItem = "V"
        F.editmain.nteam.Text = "W"
        ' TNameC renames the team selected in team1 to nteam's text. Both lists and that team's
        ' players follow, so VP in Player(9) now belongs to W.
        F.editmain.TNameC.PerformClick()
        Assert.Equal({"W", "H", "N"}, Items(F.editmain.team1))
        Assert.Equal({"W", "H", "N"}, Items(F.editmain.team2))
        Assert.Equal("W", Player(9).DPTeam)
    End Sub

    <Fact>
    Sub TeamsNeedANameAndASelectionAndStopAt100()
        Assert.Equal({"チームの名前を入力してください。"}, Press(F.editmain.newT))
        F.editmain.nteam.Text = "W"
        Assert.Equal({"チームを選択してください。チーム名を変更できるのは選択チーム１のリストで選択したチームになります。"}, Press(F.editmain.TNameC))
        ' With V and H in slots 0 and 1, filling 2 to 99 takes all 100 slots that newT uses. Its
        ' refusal leaves slot 100 untouched.
        For i As Integer = 2 To 99
            TeamName(i) = "T" & i
        Next
        Assert.Equal({"これ以上チームを登録できません。チームを削除してください。"}, Press(F.editmain.newT))
        Assert.Equal(Nothing, TeamName(100))
    End Sub

    <Fact>
    Sub EachListShowsItsTeamsPlayers()
        F.editmain.team1.SelectedItem = "V"
        F.editmain.team2.SelectedItem = "H"
        ' plist1 follows team1's selection, so it shows V's ten players with VP last.
        Assert.Equal({"V1", "V2", "V3", "V4", "V5", "V6", "V7", "V8", "V9", "VP"}, Items(F.editmain.plist1))
        Assert.Equal("H1", Items(F.editmain.plist2)(0))
        Assert.Equal(10, F.editmain.plist2.Items.Count)
    End Sub

    ''' <summary>
    ''' Sets every edit1 field. The rates 101 to 107 all differ, so each one can be traced to its
    ''' PData member.
    ''' </summary>
    Private Sub Fill(ByVal team As String, ByVal name As String)
        With F.edit1
            .nteamname.Text = team
            .npname.Text = name
            .ndsansin.Text = "101"
            .nhityo.Text = "102"
            .nyosi.Text = "103"
            .nda.Text = "104"
            .ntyo.Text = "105"
            .nsyutu.Text = "106"
            .nsansin.Text = "107"
        End With
    End Sub

    <Fact>
    Sub NewPlayerIsRegistered()
        F.editmain.team1.SelectedItem = "H"
        F.editmain.newP.PerformClick()
        Assert.Equal({"edit1"}, Shown())
        ' newP fills the team field from team1's selection.
        Assert.Equal("H", F.edit1.nteamname.Text)
        Fill("H", "New")
        Assert.Empty(Press(F.edit1.editok))
        Assert.Equal({"editmain"}, Shown())
        ' Player(20) is the first slot after the 20 roster players.
        Dim p As PData = Player(20)
        Assert.Equal({"H", "New"}, {p.DPTeam, p.DPName})
        Assert.Equal({101, 102, 103, 104, 105, 106, 107}, {p.DPDK, p.DPHityo, p.DPYosi, p.DPDa, p.DPTyo, p.DPSyutu, p.DPK})
        Assert.Contains("New", Items(F.editmain.plist1))
    End Sub

    <Fact>
    Sub PlayerWindowChecksItsFieldsAndCancels()
        F.editmain.newP.PerformClick()
        Fill("V", "New")
        ' A 打率 that is not a plain number is refused. The next steps show the checks, in turn, for
        ' an empty team, a team that does not exist and a name already taken.
        F.edit1.nda.Text = "1 2"
        Assert.Equal({"打率を設定してください。"}, Press(F.edit1.editok))
        Fill("", "New")
        Assert.Equal({"所属チームを設定してください。"}, Press(F.edit1.editok))
        Fill("Z", "New")
        Assert.Equal({"所属チームが存在しないチームです。"}, Press(F.edit1.editok))
        Fill("V", "V1")
        Assert.Equal({"既に同じ名前の選手がいます。"}, Press(F.edit1.editok))
        ' can leaves edit1 without saving, so Player(20) still has no name at all.
        F.edit1.can.PerformClick()
        Assert.Equal({"editmain"}, Shown())
        Assert.Equal(Nothing, Player(20).DPName)
    End Sub

    <Fact>
    Sub TeamInTheLastSlotIsAccepted()
        ' Slot 100 lies past the slots newT fills, yet edit1 still accepts a team found there.
        TeamName(100) = "Z"
        F.editmain.newP.PerformClick()
        Fill("Z", "New")
        Assert.Empty(Press(F.edit1.editok))
        Assert.Equal("Z", Player(20).DPTeam)
    End Sub

    <Fact>
    Sub PlayerIsEdited()
        F.editmain.team1.SelectedItem = "V"
        F.editmain.plist1.SelectedItem = "V2"
        F.editmain.edit.PerformClick()
        ' edit fills edit1 from the selected player, here V2's rates 1 and 7.
        Assert.Equal({"V2", "1", "7"}, {F.edit1.npname.Text, F.edit1.ndsansin.Text, F.edit1.nsansin.Text})
        F.edit1.nteamname.Text = "H"
        F.edit1.npname.Text = "V3"
        F.edit1.nda.Text = "350"
        Assert.Equal({"既に同じ名前の選手がいます。"}, Press(F.edit1.editok))
        ' The player's own name passes the duplicate check, which the other player's name V3 did
        ' not.
        F.edit1.npname.Text = "V2"
        Assert.Empty(Press(F.edit1.editok))
        Assert.Equal({"H", "V2"}, {Player(1).DPTeam, Player(1).DPName})
        ' Only the changed 打率 takes a new value. The untouched 長打率 keeps 5, and V2 leaves V's
        ' list.
        Assert.Equal({350, 5}, {Player(1).DPDa, Player(1).DPTyo})
        Assert.DoesNotContain("V2", Items(F.editmain.plist1))
    End Sub

    <Fact>
    Sub EditNeedsASelectedPlayer()
        F.editmain.team1.SelectedItem = "V"
        ' edit and delP both need a player selected in plist1.
        Assert.Equal({"選手を選択してください。"}, Press(F.editmain.edit))
        Assert.Equal({"選手を選択してください。"}, Press(F.editmain.delP))
    End Sub

    <Fact>
    Sub PlayerMovesBetweenTheTwoTeams()
        F.editmain.team1.SelectedItem = "V"
        F.editmain.team2.SelectedItem = "H"
        F.editmain.plist1.SelectedItem = "V1"
        F.editmain.moveR.PerformClick()
        Assert.Equal("H", Player(0).DPTeam)
        ' The moved V1 shows first in plist2, ahead of H's own players.
        Assert.Equal("V1", F.editmain.plist2.Items(0))
        Assert.DoesNotContain("V1", Items(F.editmain.plist1))
        F.editmain.plist2.SelectedItem = "H1"
        F.editmain.plist1.SelectedIndex = 2
        F.editmain.moveL.PerformClick()
        Assert.Equal("V", Player(10).DPTeam)
        ' With index 2 selected in plist1, the moved H1 shows at that index.
        Assert.Equal("H1", F.editmain.plist1.Items(2))
        Assert.DoesNotContain("H1", Items(F.editmain.plist2))
    End Sub

    <Fact>
    Sub MoveNeedsTwoTeamsAndAPlayer()
        F.editmain.team1.SelectedItem = "V"
        F.editmain.plist1.SelectedItem = "V1"
        ' moveR needs a team in team2, and the same team on both sides is refused in either
        ' direction. moveL needs a player selected in plist2. V1 stays in V throughout.
        Assert.Equal({"移動先のチームを選択してください。"}, Press(F.editmain.moveR))
        F.editmain.team2.SelectedItem = "V"
        Assert.Equal({"同じチームでの選手の移動はできません。"}, Press(F.editmain.moveR))
        Assert.Equal({"同じチームでの選手の移動はできません。"}, Press(F.editmain.moveL))
        F.editmain.team2.SelectedItem = "H"
        Assert.Equal({"選手を選択してください。"}, Press(F.editmain.moveL))
        Assert.Equal("V", Player(0).DPTeam)
    End Sub

    <Fact>
    Sub PlayerIsDeletedAfterOk()
        F.editmain.team1.SelectedItem = "V"
        F.editmain.plist1.SelectedItem = "V3"
        ' Cancel on the confirmation keeps V3.
        Assert.Equal({"V3選手を削除してよろしいですか？"}, Press(F.editmain.delP, "Cancel"))
        Assert.Equal("V3", Player(2).DPName)
        Press(F.editmain.delP)
        ' Deleting clears the slot to an empty name, an empty team and 0 rather than removing it.
        Assert.Equal({"", "", 0}, {Player(2).DPName, Player(2).DPTeam, Player(2).DPK})
        Assert.DoesNotContain("V3", Items(F.editmain.plist1))
    End Sub

    <Fact>
    Sub RosterIsSavedAndLoadedBack()
        ' Loading before any save only reports that no save data exists.
        Assert.Equal({"セーブデータが存在しません。"}, Press(F.editmain.rodo))
        Press(F.editmain.sebu)
        Assert.Equal(45110, File.ReadAllLines(Dat & "dat.txt").Length)
        TeamName(0) = "X"
        Player(0).DPDa = 999
        ' Cancel on the load prompt keeps the changes made after saving. OK brings back V and the
        ' saved 打率 4.
        Press(F.editmain.rodo, "Cancel")
        Assert.Equal("X", TeamName(0))
        Press(F.editmain.rodo)
        Assert.Equal({"V", "H"}, Items(F.editmain.team1))
        Assert.Equal(4, Player(0).DPDa)
        ' Empty slots come back as empty strings, where a fresh roster had Nothing.
        Assert.Equal("", Player(20).DPName)
    End Sub

    <Fact>
    Sub EditEndGoesBackToTheMenuAfterOk()
        ' editend asks first: Cancel stays in edit mode and OK returns to the title.
        Press(F.editmain.editend, "Cancel")
        Assert.Equal({"editmain"}, Shown())
        Press(F.editmain.editend)
        Assert.Equal({"title"}, Shown())
    End Sub
End Class
