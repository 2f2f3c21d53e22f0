''' <summary>
''' Searches the player table Player(0) to Player(5000) and shows each match as one row spread
''' across eight parallel ListBoxes: pns holds name and team, and the other seven each hold one
''' statistic. ns_Click filters by part of a name, Button1_Click by a threshold on the statistic
''' chosen in komoku, and sts_Click by team. Each clears all eight lists, calls kosin(True), adds to
''' all eight in the same order for each player, then calls kosin(False), so row i means the same
''' player in every list. The SelectedIndexChanged handlers rely on that alignment to keep one row
''' selected across all columns.
''' </summary>
Public Class sati

    ''' <summary>
    ''' Begins (kaisi True) or ends the update of the eight result lists. Mono's ListBox lays out
    ''' the whole list again on every Items.Add unless it is between BeginUpdate and EndUpdate, so
    ''' listing all 5001 slots took minutes there.
    ''' </summary>
    Private Sub kosin(ByVal kaisi As Boolean)
        ' The array holds all eight result lists, so a True call must be matched by a False call
        ' once the Items.Add loop is done. Each handler below pairs them around its fill loop,
        ' including the Button1_Click branch for an unknown item, which only ends the update it
        ' opened.
        For Each l As ListBox In New ListBox() {pns, dss, hityos, yosis, das, tyos, syutus, ss}
            If kaisi = True Then
                l.BeginUpdate()
            Else
                l.EndUpdate()
            End If
        Next
    End Sub

    Private Sub ns_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ns.Click
        Dim idx As Integer


        ' An empty search box is handled as its own case: the user must confirm before everything
        ' is listed, and Cancel leaves the current lists as they are apart from the box being
        ' cleared at the end.
        If yoname.Text = "" Then
            If MsgBox("検索する文字列を入力しない場合、全選手を表示しますがよろしいですか？", MsgBoxStyle.OkCancel, _
                        "全選手表示") = MsgBoxResult.Ok Then
                ' All eight lists are cleared together before kosin(True), so the loop starts from
                ' empty lists and row numbers stay aligned.
                pns.Items.Clear()
                dss.Items.Clear()
                hityos.Items.Clear()
                yosis.Items.Clear()
                das.Items.Clear()
                tyos.Items.Clear()
                syutus.Items.Clear()
                ss.Items.Clear()
                kosin(True)

                ' No filter here: every slot from 0 to 5000 becomes a row, including slots with no
                ' name, which show only the separator and empty parentheses because VB
                ' concatenation treats Nothing as an empty string.
                For idx = 0 To 5000
                    ' The name column joins name and team with a full-width space, the same format
                    ' as sts_Click; Button1_Click joins them with no space.
                    pns.Items.Add(Player(idx).DPName & "　(" & Player(idx).DPTeam & ")")
                    dss.Items.Add(Player(idx).DPDK)
                    hityos.Items.Add(Player(idx).DPHityo)
                    yosis.Items.Add(Player(idx).DPYosi)
                    das.Items.Add(Player(idx).DPDa)
                    tyos.Items.Add(Player(idx).DPTyo)
                    syutus.Items.Add(Player(idx).DPSyutu)
                    ss.Items.Add(Player(idx).DPK)
                Next

                ' kosin(False) runs before the message box, so the lists are out of update mode by
                ' the time the user is told the search is done.
                kosin(False)
                MsgBox("検索が終わりました。", MsgBoxStyle.OkOnly, _
                       "検索終了")
            End If

        Else
            pns.Items.Clear()
            dss.Items.Clear()
            hityos.Items.Clear()
            yosis.Items.Clear()
            das.Items.Clear()
            tyos.Items.Clear()
            syutus.Items.Clear()
            ss.Items.Clear()
            kosin(True)

            For idx = 0 To 5000
                ' IndexOf matches a part of the name: searching for one character lists every name
                ' that contains it. A slot never read from dat.txt holds Nothing and counts as empty.
                If If(Player(idx).DPName, "").IndexOf(yoname.Text) <> -1 Then
                    ' A match adds one value to each of the eight lists, keeping rows aligned.
                    ' Example: if only slots 3 and 40 have names containing the search text, slot
                    ' 3 becomes row 0 and slot 40 becomes row 1 in every list.
                    pns.Items.Add(Player(idx).DPName & "　(" & Player(idx).DPTeam & ")")
                    dss.Items.Add(Player(idx).DPDK)
                    hityos.Items.Add(Player(idx).DPHityo)
                    yosis.Items.Add(Player(idx).DPYosi)
                    das.Items.Add(Player(idx).DPDa)
                    tyos.Items.Add(Player(idx).DPTyo)
                    syutus.Items.Add(Player(idx).DPSyutu)
                    ss.Items.Add(Player(idx).DPK)
                End If
            Next
            kosin(False)
            MsgBox("検索が終わりました。", MsgBoxStyle.OkOnly, _
                       "検索終了")
        End If
        ' The box is emptied on every path, including Cancel, so the next click with no new text
        ' asks again about listing all players.
        yoname.Text = ""
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim idx As Integer

        ' An empty threshold becomes 0 so the CDbl calls below have a number to convert; other
        ' text that is not numeric makes CDbl throw inside the loop.
        If wari.Text = "" Then
            wari.Text = 0
        End If

        pns.Items.Clear()
        dss.Items.Clear()
        hityos.Items.Clear()
        yosis.Items.Clear()
        das.Items.Clear()
        tyos.Items.Clear()
        syutus.Items.Clear()
        ss.Items.Clear()
        kosin(True)

        ' komoku.Text picks the statistic to compare: 奪三振率 uses DPDK, 被長打率 DPHityo, 与死四球率 DPYosi,
        ' 打率 DPDa, 長打確率 DPTyo, 出塁率 DPSyutu and 三振率 DPK. The text must match one of these exactly
        ' or it falls to the last Else. All eight columns are filled whichever statistic is
        ' chosen.
        If komoku.Text = "奪三振率" Then
            ' ijo checked keeps values at or above the threshold and unchecked keeps values at or
            ' below it; the bound is inclusive either way.
            If ijo.Checked = True Then
                For idx = 0 To 5000
                    ' The at-or-above test has no name check, so any slot whose value passes is
                    ' listed, named or not. Example: threshold 7.5 lists a DPDK of 7.5 and one of
                    ' 9.1, but not 7.49.
                    If Player(idx).DPDK >= CDbl(wari.Text) Then
                        pns.Items.Add(Player(idx).DPName & "(" & Player(idx).DPTeam & ")")
                        dss.Items.Add(Player(idx).DPDK)
                        hityos.Items.Add(Player(idx).DPHityo)
                        yosis.Items.Add(Player(idx).DPYosi)
                        das.Items.Add(Player(idx).DPDa)
                        tyos.Items.Add(Player(idx).DPTyo)
                        syutus.Items.Add(Player(idx).DPSyutu)
                        ss.Items.Add(Player(idx).DPK)
                    End If
                Next
            Else
                For idx = 0 To 5000
                    ' The at-or-below test skips empty names and a DPDK of exactly 0. VB compares
                    ' a Nothing name as equal to "", so slots that were never read are skipped
                    ' too. Example: with threshold 3, a named player at 2.4 is listed and one at 0
                    ' is not.
                    If Player(idx).DPDK <= CDbl(wari.Text) AndAlso Player(idx).DPName <> "" AndAlso Player(idx).DPDK <> 0 Then
                        pns.Items.Add(Player(idx).DPName & "(" & Player(idx).DPTeam & ")")
                        dss.Items.Add(Player(idx).DPDK)
                        hityos.Items.Add(Player(idx).DPHityo)
                        yosis.Items.Add(Player(idx).DPYosi)
                        das.Items.Add(Player(idx).DPDa)
                        tyos.Items.Add(Player(idx).DPTyo)
                        syutus.Items.Add(Player(idx).DPSyutu)
                        ss.Items.Add(Player(idx).DPK)
                    End If
                Next
            End If
            kosin(False)
            MsgBox("検索が終わりました。", MsgBoxStyle.OkOnly, _
               "検索終了")
        ElseIf komoku.Text = "被長打率" Then
            If ijo.Checked = True Then
                For idx = 0 To 5000
                    If Player(idx).DPHityo >= CDbl(wari.Text) Then
                        pns.Items.Add(Player(idx).DPName & "(" & Player(idx).DPTeam & ")")
                        dss.Items.Add(Player(idx).DPDK)
                        hityos.Items.Add(Player(idx).DPHityo)
                        yosis.Items.Add(Player(idx).DPYosi)
                        das.Items.Add(Player(idx).DPDa)
                        tyos.Items.Add(Player(idx).DPTyo)
                        syutus.Items.Add(Player(idx).DPSyutu)
                        ss.Items.Add(Player(idx).DPK)
                    End If
                Next
            Else
                For idx = 0 To 5000
                    ' As in the 奪三振率 branch, empty names and a value of exactly 0 are left out of
                    ' the at-or-below list.
                    If Player(idx).DPHityo <= CDbl(wari.Text) AndAlso Player(idx).DPName <> "" AndAlso Player(idx).DPHityo <> 0 Then
                        pns.Items.Add(Player(idx).DPName & "(" & Player(idx).DPTeam & ")")
                        dss.Items.Add(Player(idx).DPDK)
                        hityos.Items.Add(Player(idx).DPHityo)
                        yosis.Items.Add(Player(idx).DPYosi)
                        das.Items.Add(Player(idx).DPDa)
                        tyos.Items.Add(Player(idx).DPTyo)
                        syutus.Items.Add(Player(idx).DPSyutu)
                        ss.Items.Add(Player(idx).DPK)
                    End If
                Next
            End If
            kosin(False)
            MsgBox("検索が終わりました。", MsgBoxStyle.OkOnly, _
               "検索終了")
        ElseIf komoku.Text = "与死四球率" Then
            If ijo.Checked = True Then
                For idx = 0 To 5000
                    If Player(idx).DPYosi >= CDbl(wari.Text) Then
                        pns.Items.Add(Player(idx).DPName & "(" & Player(idx).DPTeam & ")")
                        dss.Items.Add(Player(idx).DPDK)
                        hityos.Items.Add(Player(idx).DPHityo)
                        yosis.Items.Add(Player(idx).DPYosi)
                        das.Items.Add(Player(idx).DPDa)
                        tyos.Items.Add(Player(idx).DPTyo)
                        syutus.Items.Add(Player(idx).DPSyutu)
                        ss.Items.Add(Player(idx).DPK)
                    End If
                Next
            Else
                For idx = 0 To 5000
                    ' The same zero and empty-name exclusions apply to DPYosi.
                    If Player(idx).DPYosi <= CDbl(wari.Text) AndAlso Player(idx).DPName <> "" AndAlso Player(idx).DPYosi <> 0 Then
                        pns.Items.Add(Player(idx).DPName & "(" & Player(idx).DPTeam & ")")
                        dss.Items.Add(Player(idx).DPDK)
                        hityos.Items.Add(Player(idx).DPHityo)
                        yosis.Items.Add(Player(idx).DPYosi)
                        das.Items.Add(Player(idx).DPDa)
                        tyos.Items.Add(Player(idx).DPTyo)
                        syutus.Items.Add(Player(idx).DPSyutu)
                        ss.Items.Add(Player(idx).DPK)
                    End If
                Next
            End If
            kosin(False)
            MsgBox("検索が終わりました。", MsgBoxStyle.OkOnly, _
               "検索終了")
        ElseIf komoku.Text = "打率" Then
            If ijo.Checked = True Then
                For idx = 0 To 5000
                    If Player(idx).DPDa >= CDbl(wari.Text) Then
                        pns.Items.Add(Player(idx).DPName & "(" & Player(idx).DPTeam & ")")
                        dss.Items.Add(Player(idx).DPDK)
                        hityos.Items.Add(Player(idx).DPHityo)
                        yosis.Items.Add(Player(idx).DPYosi)
                        das.Items.Add(Player(idx).DPDa)
                        tyos.Items.Add(Player(idx).DPTyo)
                        syutus.Items.Add(Player(idx).DPSyutu)
                        ss.Items.Add(Player(idx).DPK)
                    End If
                Next
            Else
                For idx = 0 To 5000
                    ' Unlike the 奪三振率, 被長打率 and 与死四球率 branches, this at-or-below test drops only
                    ' unnamed slots. A named player at 0 is still listed, so threshold 0.200 lists
                    ' both 0.180 and 0.000.
                    If Player(idx).DPDa <= CDbl(wari.Text) AndAlso Player(idx).DPName <> "" Then
                        pns.Items.Add(Player(idx).DPName & "(" & Player(idx).DPTeam & ")")
                        dss.Items.Add(Player(idx).DPDK)
                        hityos.Items.Add(Player(idx).DPHityo)
                        yosis.Items.Add(Player(idx).DPYosi)
                        das.Items.Add(Player(idx).DPDa)
                        tyos.Items.Add(Player(idx).DPTyo)
                        syutus.Items.Add(Player(idx).DPSyutu)
                        ss.Items.Add(Player(idx).DPK)
                    End If
                Next
            End If
            kosin(False)
            MsgBox("検索が終わりました。", MsgBoxStyle.OkOnly, _
               "検索終了")
        ElseIf komoku.Text = "長打確率" Then
            If ijo.Checked = True Then
                For idx = 0 To 5000
                    If Player(idx).DPTyo >= CDbl(wari.Text) Then
                        pns.Items.Add(Player(idx).DPName & "(" & Player(idx).DPTeam & ")")
                        dss.Items.Add(Player(idx).DPDK)
                        hityos.Items.Add(Player(idx).DPHityo)
                        yosis.Items.Add(Player(idx).DPYosi)
                        das.Items.Add(Player(idx).DPDa)
                        tyos.Items.Add(Player(idx).DPTyo)
                        syutus.Items.Add(Player(idx).DPSyutu)
                        ss.Items.Add(Player(idx).DPK)
                    End If
                Next
            Else
                For idx = 0 To 5000
                    ' As with 打率, only unnamed slots are dropped here, and zero values stay in the
                    ' list.
                    If Player(idx).DPTyo <= CDbl(wari.Text) AndAlso Player(idx).DPName <> "" Then
                        pns.Items.Add(Player(idx).DPName & "(" & Player(idx).DPTeam & ")")
                        dss.Items.Add(Player(idx).DPDK)
                        hityos.Items.Add(Player(idx).DPHityo)
                        yosis.Items.Add(Player(idx).DPYosi)
                        das.Items.Add(Player(idx).DPDa)
                        tyos.Items.Add(Player(idx).DPTyo)
                        syutus.Items.Add(Player(idx).DPSyutu)
                        ss.Items.Add(Player(idx).DPK)
                    End If
                Next
            End If
            kosin(False)
            MsgBox("検索が終わりました。", MsgBoxStyle.OkOnly, _
               "検索終了")
        ElseIf komoku.Text = "出塁率" Then
            If ijo.Checked = True Then
                For idx = 0 To 5000
                    If Player(idx).DPSyutu >= CDbl(wari.Text) Then
                        pns.Items.Add(Player(idx).DPName & "(" & Player(idx).DPTeam & ")")
                        dss.Items.Add(Player(idx).DPDK)
                        hityos.Items.Add(Player(idx).DPHityo)
                        yosis.Items.Add(Player(idx).DPYosi)
                        das.Items.Add(Player(idx).DPDa)
                        tyos.Items.Add(Player(idx).DPTyo)
                        syutus.Items.Add(Player(idx).DPSyutu)
                        ss.Items.Add(Player(idx).DPK)
                    End If
                Next
            Else
                For idx = 0 To 5000
                    If Player(idx).DPSyutu <= CDbl(wari.Text) AndAlso Player(idx).DPName <> "" Then
                        pns.Items.Add(Player(idx).DPName & "(" & Player(idx).DPTeam & ")")
                        dss.Items.Add(Player(idx).DPDK)
                        hityos.Items.Add(Player(idx).DPHityo)
                        yosis.Items.Add(Player(idx).DPYosi)
                        das.Items.Add(Player(idx).DPDa)
                        tyos.Items.Add(Player(idx).DPTyo)
                        syutus.Items.Add(Player(idx).DPSyutu)
                        ss.Items.Add(Player(idx).DPK)
                    End If
                Next
            End If
            kosin(False)
            MsgBox("検索が終わりました。", MsgBoxStyle.OkOnly, _
               "検索終了")
        ElseIf komoku.Text = "三振率" Then
            If ijo.Checked = True Then
                For idx = 0 To 5000
                    If Player(idx).DPK >= CDbl(wari.Text) Then
                        pns.Items.Add(Player(idx).DPName & "(" & Player(idx).DPTeam & ")")
                        dss.Items.Add(Player(idx).DPDK)
                        hityos.Items.Add(Player(idx).DPHityo)
                        yosis.Items.Add(Player(idx).DPYosi)
                        das.Items.Add(Player(idx).DPDa)
                        tyos.Items.Add(Player(idx).DPTyo)
                        syutus.Items.Add(Player(idx).DPSyutu)
                        ss.Items.Add(Player(idx).DPK)
                    End If
                Next
            Else
                For idx = 0 To 5000
                    ' The 三振率 at-or-below test keeps zero values as well and drops only unnamed
                    ' slots.
                    If Player(idx).DPK <= CDbl(wari.Text) AndAlso Player(idx).DPName <> "" Then
                        pns.Items.Add(Player(idx).DPName & "(" & Player(idx).DPTeam & ")")
                        dss.Items.Add(Player(idx).DPDK)
                        hityos.Items.Add(Player(idx).DPHityo)
                        yosis.Items.Add(Player(idx).DPYosi)
                        das.Items.Add(Player(idx).DPDa)
                        tyos.Items.Add(Player(idx).DPTyo)
                        syutus.Items.Add(Player(idx).DPSyutu)
                        ss.Items.Add(Player(idx).DPK)
                    End If
                Next
            End If
            kosin(False)
            MsgBox("検索が終わりました。", MsgBoxStyle.OkOnly, _
               "検索終了")
        Else
            ' No fill loop ran, so this only closes the update opened above. The lists stay empty
            ' because they were cleared before the item was checked.
            kosin(False)
            MsgBox("項目名が間違っています。コンボボックスの中から選択してください。", MsgBoxStyle.OkOnly, _
           "項目不明")
        End If
        ' The threshold box is reset to 0 after every search, including the unknown-item case, so
        ' clicking again without retyping searches with threshold 0.
        wari.Text = 0
    End Sub

    ''' <summary>
    ''' Opens editmain at this form's screen position. Hide leaves this form and its filled lists in
    ''' place instead of disposing them.
    ''' </summary>
    Private Sub modo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles modo.Click
        editmain.Location = Location
        editmain.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Each of the eight SelectedIndexChanged handlers copies its list's index to the other seven,
    ''' so clicking any column highlights the same row in all of them. That row is the same player
    ''' only because the fill loops add to all eight lists together. Setting another list's index
    ''' runs that list's handler in turn, which writes the same index back.
    ''' </summary>
    Private Sub ss_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ss.SelectedIndexChanged
        dss.SelectedIndex = ss.SelectedIndex
        hityos.SelectedIndex = ss.SelectedIndex
        pns.SelectedIndex = ss.SelectedIndex
        das.SelectedIndex = ss.SelectedIndex
        tyos.SelectedIndex = ss.SelectedIndex
        syutus.SelectedIndex = ss.SelectedIndex
        yosis.SelectedIndex = ss.SelectedIndex
    End Sub

    Private Sub dss_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dss.SelectedIndexChanged
        ss.SelectedIndex = dss.SelectedIndex
        hityos.SelectedIndex = dss.SelectedIndex
        pns.SelectedIndex = dss.SelectedIndex
        das.SelectedIndex = dss.SelectedIndex
        tyos.SelectedIndex = dss.SelectedIndex
        syutus.SelectedIndex = dss.SelectedIndex
        yosis.SelectedIndex = dss.SelectedIndex
    End Sub

    Private Sub hityos_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hityos.SelectedIndexChanged
        ss.SelectedIndex = hityos.SelectedIndex
        dss.SelectedIndex = hityos.SelectedIndex
        pns.SelectedIndex = hityos.SelectedIndex
        das.SelectedIndex = hityos.SelectedIndex
        tyos.SelectedIndex = hityos.SelectedIndex
        syutus.SelectedIndex = hityos.SelectedIndex
        yosis.SelectedIndex = hityos.SelectedIndex
    End Sub

    ''' <summary>
    ''' pns is the name column, so selecting a name lines up that player's figures in the seven
    ''' statistic lists.
    ''' </summary>
    Private Sub pns_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pns.SelectedIndexChanged
        ss.SelectedIndex = pns.SelectedIndex
        dss.SelectedIndex = pns.SelectedIndex
        hityos.SelectedIndex = pns.SelectedIndex
        das.SelectedIndex = pns.SelectedIndex
        tyos.SelectedIndex = pns.SelectedIndex
        syutus.SelectedIndex = pns.SelectedIndex
        yosis.SelectedIndex = pns.SelectedIndex
    End Sub

    Private Sub das_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles das.SelectedIndexChanged
        ss.SelectedIndex = das.SelectedIndex
        dss.SelectedIndex = das.SelectedIndex
        hityos.SelectedIndex = das.SelectedIndex
        pns.SelectedIndex = das.SelectedIndex
        tyos.SelectedIndex = das.SelectedIndex
        syutus.SelectedIndex = das.SelectedIndex
        yosis.SelectedIndex = das.SelectedIndex
    End Sub

    Private Sub tyos_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tyos.SelectedIndexChanged
        ss.SelectedIndex = tyos.SelectedIndex
        dss.SelectedIndex = tyos.SelectedIndex
        hityos.SelectedIndex = tyos.SelectedIndex
        pns.SelectedIndex = tyos.SelectedIndex
        das.SelectedIndex = tyos.SelectedIndex
        syutus.SelectedIndex = tyos.SelectedIndex
        yosis.SelectedIndex = tyos.SelectedIndex
    End Sub

    Private Sub syutus_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles syutus.SelectedIndexChanged
        ss.SelectedIndex = syutus.SelectedIndex
        dss.SelectedIndex = syutus.SelectedIndex
        hityos.SelectedIndex = syutus.SelectedIndex
        pns.SelectedIndex = syutus.SelectedIndex
        das.SelectedIndex = syutus.SelectedIndex
        tyos.SelectedIndex = syutus.SelectedIndex
        yosis.SelectedIndex = syutus.SelectedIndex
    End Sub

    Private Sub yosis_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles yosis.SelectedIndexChanged
        ss.SelectedIndex = yosis.SelectedIndex
        dss.SelectedIndex = yosis.SelectedIndex
        hityos.SelectedIndex = yosis.SelectedIndex
        pns.SelectedIndex = yosis.SelectedIndex
        das.SelectedIndex = yosis.SelectedIndex
        tyos.SelectedIndex = yosis.SelectedIndex
        syutus.SelectedIndex = yosis.SelectedIndex
    End Sub

    ''' <summary>
    ''' Lists the players whose team equals the item picked in stn; unlike the other two searches,
    ''' there is no confirmation or threshold step.
    ''' </summary>
    Private Sub sts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sts.Click
        Dim idx As Integer

        pns.Items.Clear()
        dss.Items.Clear()
        hityos.Items.Clear()
        yosis.Items.Clear()
        das.Items.Clear()
        tyos.Items.Clear()
        syutus.Items.Clear()
        ss.Items.Clear()
        kosin(True)

        For idx = 0 To 5000
            ' DPTeam is compared with stn.SelectedItem, so a player is listed only when the team
            ' text equals the selected item exactly. A team string that differs even by one space
            ' is skipped.
            If Player(idx).DPTeam = stn.SelectedItem Then
                pns.Items.Add(Player(idx).DPName & "　(" & Player(idx).DPTeam & ")")
                dss.Items.Add(Player(idx).DPDK)
                hityos.Items.Add(Player(idx).DPHityo)
                yosis.Items.Add(Player(idx).DPYosi)
                das.Items.Add(Player(idx).DPDa)
                tyos.Items.Add(Player(idx).DPTyo)
                syutus.Items.Add(Player(idx).DPSyutu)
                ss.Items.Add(Player(idx).DPK)
            End If
        Next

        ' Ends the update opened above, so the lists lay out once with all of the team's rows.
        kosin(False)
        MsgBox("検索が終わりました。", MsgBoxStyle.OkOnly, _
               "検索終了")

    End Sub
End Class
