''' <summary>
''' Search screen. The eight result lists are filled in step, one row per player, so a row index
''' means the same player in every list; every search keeps this by clearing all eight and adding to
''' all eight together.
''' </summary>
Public Class sati

    ''' <summary>
    ''' Begins (kaisi True) or ends the update of the eight result lists. Mono's ListBox lays out
    ''' the whole list again on every Items.Add unless it is between BeginUpdate and EndUpdate, so
    ''' listing all 5001 slots took minutes there.
    ''' </summary>
    Private Sub kosin(ByVal kaisi As Boolean)
        For Each l As ListBox In New ListBox() {pns, dss, hityos, yosis, das, tyos, syutus, ss}
            If kaisi = True Then
                l.BeginUpdate()
            Else
                l.EndUpdate()
            End If
        Next
    End Sub

    ''' <summary>
    ''' Name search. A blank name, once confirmed, lists every index 0 to 5000. Any other text lists
    ''' players whose name contains it anywhere, using String.IndexOf.
    ''' </summary>
    Private Sub ns_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ns.Click
        Dim idx As Integer


        ' The confirmation comes only for a blank box. If the user cancels, the lists keep their
        ' earlier contents.
        If yoname.Text = "" Then
            Dim A As MsgBoxResult = MsgBox("検索する文字列を入力しない場合、全選手を表示しますがよろしいですか？", MsgBoxStyle.OkCancel, _
                        "全選手表示")
            If A = MsgBoxResult.Ok Then
                pns.Items.Clear()
                dss.Items.Clear()
                hityos.Items.Clear()
                yosis.Items.Clear()
                das.Items.Clear()
                tyos.Items.Clear()
                syutus.Items.Clear()
                ss.Items.Clear()
                kosin(True)

                ' Blank-name mode applies no filter at all, so indices whose name is empty are
                ' added as well.
                For idx = 0 To 5000
                    ' The name column shows the team in parentheses after a full-width space. The
                    ' rate search leaves the space out.
                    pns.Items.Add(Player(idx).DPName & "　(" & Player(idx).DPTeam & ")")
                    dss.Items.Add(Player(idx).DPDK)
                    hityos.Items.Add(Player(idx).DPHityo)
                    yosis.Items.Add(Player(idx).DPYosi)
                    das.Items.Add(Player(idx).DPDa)
                    tyos.Items.Add(Player(idx).DPTyo)
                    syutus.Items.Add(Player(idx).DPSyutu)
                    ss.Items.Add(Player(idx).DPK)
                Next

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
        ' The search box is cleared every time, even after the confirmation is cancelled.
        yoname.Text = ""
    End Sub

    ''' <summary>
    ''' Rate search. The threshold is the whole number typed in wari (mask "999", so 0 to 999),
    ''' compared as-is with the chosen statistic and not scaled. With 以上 and 5 typed, a player
    ''' matches when the value is 5 or more.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim idxA, idxB, idxC, idxD, idxE, idxF, idxG, idxH, idxI, idxJ, idxK, idxL, idxM, idxN As Integer

        ' An empty threshold becomes 0 so that CDbl below gets a number.
        If wari.Text = "" Then
            wari.Text = 0
        End If

        ' The lists are cleared before the item check, so an unknown item leaves all eight lists
        ' empty.
        pns.Items.Clear()
        dss.Items.Clear()
        hityos.Items.Clear()
        yosis.Items.Clear()
        das.Items.Clear()
        tyos.Items.Clear()
        syutus.Items.Clear()
        ss.Items.Clear()
        kosin(True)

        ' The branch is chosen by the literal combo text. A new item added to komoku needs its own
        ' branch with exactly the same text, or it falls through to the 項目不明 message.
        If komoku.Text = "奪三振率" Then
            If ijo.Checked = True Then
                For idxA = 0 To 5000
                    If Player(idxA).DPDK >= CDbl(wari.Text) Then
                        pns.Items.Add(Player(idxA).DPName & "(" & Player(idxA).DPTeam & ")")
                        dss.Items.Add(Player(idxA).DPDK)
                        hityos.Items.Add(Player(idxA).DPHityo)
                        yosis.Items.Add(Player(idxA).DPYosi)
                        das.Items.Add(Player(idxA).DPDa)
                        tyos.Items.Add(Player(idxA).DPTyo)
                        syutus.Items.Add(Player(idxA).DPSyutu)
                        ss.Items.Add(Player(idxA).DPK)
                    End If
                Next
            Else
                For idxB = 0 To 5000
                    ' The 以下 branch also needs a non-empty name and a non-zero 奪三振率. Without
                    ' these, unnamed slots and players with no value would match any threshold.
                    ' The 以上 branch checks only the threshold.
                    If Player(idxB).DPDK <= CDbl(wari.Text) AndAlso Player(idxB).DPName <> "" AndAlso Player(idxB).DPDK <> 0 Then
                        pns.Items.Add(Player(idxB).DPName & "(" & Player(idxB).DPTeam & ")")
                        dss.Items.Add(Player(idxB).DPDK)
                        hityos.Items.Add(Player(idxB).DPHityo)
                        yosis.Items.Add(Player(idxB).DPYosi)
                        das.Items.Add(Player(idxB).DPDa)
                        tyos.Items.Add(Player(idxB).DPTyo)
                        syutus.Items.Add(Player(idxB).DPSyutu)
                        ss.Items.Add(Player(idxB).DPK)
                    End If
                Next
            End If
            kosin(False)
            MsgBox("検索が終わりました。", MsgBoxStyle.OkOnly, _
               "検索終了")
        ElseIf komoku.Text = "被長打率" Then
            If ijo.Checked = True Then
                For idxC = 0 To 5000
                    If Player(idxC).DPHityo >= CDbl(wari.Text) Then
                        pns.Items.Add(Player(idxC).DPName & "(" & Player(idxC).DPTeam & ")")
                        dss.Items.Add(Player(idxC).DPDK)
                        hityos.Items.Add(Player(idxC).DPHityo)
                        yosis.Items.Add(Player(idxC).DPYosi)
                        das.Items.Add(Player(idxC).DPDa)
                        tyos.Items.Add(Player(idxC).DPTyo)
                        syutus.Items.Add(Player(idxC).DPSyutu)
                        ss.Items.Add(Player(idxC).DPK)
                    End If
                Next
            Else
                For idxD = 0 To 5000
                    ' The empty-name and zero-value exclusions here match the 奪三振率 以下 branch.
                    If Player(idxD).DPHityo <= CDbl(wari.Text) AndAlso Player(idxD).DPName <> "" AndAlso Player(idxD).DPHityo <> 0 Then
                        pns.Items.Add(Player(idxD).DPName & "(" & Player(idxD).DPTeam & ")")
                        dss.Items.Add(Player(idxD).DPDK)
                        hityos.Items.Add(Player(idxD).DPHityo)
                        yosis.Items.Add(Player(idxD).DPYosi)
                        das.Items.Add(Player(idxD).DPDa)
                        tyos.Items.Add(Player(idxD).DPTyo)
                        syutus.Items.Add(Player(idxD).DPSyutu)
                        ss.Items.Add(Player(idxD).DPK)
                    End If
                Next
            End If
            kosin(False)
            MsgBox("検索が終わりました。", MsgBoxStyle.OkOnly, _
               "検索終了")
        ElseIf komoku.Text = "与死四球率" Then
            If ijo.Checked = True Then
                For idxE = 0 To 5000
                    If Player(idxE).DPYosi >= CDbl(wari.Text) Then
                        pns.Items.Add(Player(idxE).DPName & "(" & Player(idxE).DPTeam & ")")
                        dss.Items.Add(Player(idxE).DPDK)
                        hityos.Items.Add(Player(idxE).DPHityo)
                        yosis.Items.Add(Player(idxE).DPYosi)
                        das.Items.Add(Player(idxE).DPDa)
                        tyos.Items.Add(Player(idxE).DPTyo)
                        syutus.Items.Add(Player(idxE).DPSyutu)
                        ss.Items.Add(Player(idxE).DPK)
                    End If
                Next
            Else
                For idxF = 0 To 5000
                    ' Same exclusions as the other 以下 branches: empty names and zero values are
                    ' left out.
                    If Player(idxF).DPYosi <= CDbl(wari.Text) AndAlso Player(idxF).DPName <> "" AndAlso Player(idxF).DPYosi <> 0 Then
                        pns.Items.Add(Player(idxF).DPName & "(" & Player(idxF).DPTeam & ")")
                        dss.Items.Add(Player(idxF).DPDK)
                        hityos.Items.Add(Player(idxF).DPHityo)
                        yosis.Items.Add(Player(idxF).DPYosi)
                        das.Items.Add(Player(idxF).DPDa)
                        tyos.Items.Add(Player(idxF).DPTyo)
                        syutus.Items.Add(Player(idxF).DPSyutu)
                        ss.Items.Add(Player(idxF).DPK)
                    End If
                Next
            End If
            kosin(False)
            MsgBox("検索が終わりました。", MsgBoxStyle.OkOnly, _
               "検索終了")
        ElseIf komoku.Text = "打率" Then
            If ijo.Checked = True Then
                For idxG = 0 To 5000
                    If Player(idxG).DPDa >= CDbl(wari.Text) Then
                        pns.Items.Add(Player(idxG).DPName & "(" & Player(idxG).DPTeam & ")")
                        dss.Items.Add(Player(idxG).DPDK)
                        hityos.Items.Add(Player(idxG).DPHityo)
                        yosis.Items.Add(Player(idxG).DPYosi)
                        das.Items.Add(Player(idxG).DPDa)
                        tyos.Items.Add(Player(idxG).DPTyo)
                        syutus.Items.Add(Player(idxG).DPSyutu)
                        ss.Items.Add(Player(idxG).DPK)
                    End If
                Next
            Else
                For idxH = 0 To 5000
                    ' For 打率 only empty names are excluded, so a player whose 打率 is 0 is still
                    ' listed.
                    If Player(idxH).DPDa <= CDbl(wari.Text) AndAlso Player(idxH).DPName <> "" Then
                        pns.Items.Add(Player(idxH).DPName & "(" & Player(idxH).DPTeam & ")")
                        dss.Items.Add(Player(idxH).DPDK)
                        hityos.Items.Add(Player(idxH).DPHityo)
                        yosis.Items.Add(Player(idxH).DPYosi)
                        das.Items.Add(Player(idxH).DPDa)
                        tyos.Items.Add(Player(idxH).DPTyo)
                        syutus.Items.Add(Player(idxH).DPSyutu)
                        ss.Items.Add(Player(idxH).DPK)
                    End If
                Next
            End If
            kosin(False)
            MsgBox("検索が終わりました。", MsgBoxStyle.OkOnly, _
               "検索終了")
        ElseIf komoku.Text = "長打確率" Then
            If ijo.Checked = True Then
                For idxI = 0 To 5000
                    If Player(idxI).DPTyo >= CDbl(wari.Text) Then
                        pns.Items.Add(Player(idxI).DPName & "(" & Player(idxI).DPTeam & ")")
                        dss.Items.Add(Player(idxI).DPDK)
                        hityos.Items.Add(Player(idxI).DPHityo)
                        yosis.Items.Add(Player(idxI).DPYosi)
                        das.Items.Add(Player(idxI).DPDa)
                        tyos.Items.Add(Player(idxI).DPTyo)
                        syutus.Items.Add(Player(idxI).DPSyutu)
                        ss.Items.Add(Player(idxI).DPK)
                    End If
                Next
            Else
                For idxJ = 0 To 5000
                    ' Only empty names are excluded, so a 長打確率 of 0 still matches.
                    If Player(idxJ).DPTyo <= CDbl(wari.Text) AndAlso Player(idxJ).DPName <> "" Then
                        pns.Items.Add(Player(idxJ).DPName & "(" & Player(idxJ).DPTeam & ")")
                        dss.Items.Add(Player(idxJ).DPDK)
                        hityos.Items.Add(Player(idxJ).DPHityo)
                        yosis.Items.Add(Player(idxJ).DPYosi)
                        das.Items.Add(Player(idxJ).DPDa)
                        tyos.Items.Add(Player(idxJ).DPTyo)
                        syutus.Items.Add(Player(idxJ).DPSyutu)
                        ss.Items.Add(Player(idxJ).DPK)
                    End If
                Next
            End If
            kosin(False)
            MsgBox("検索が終わりました。", MsgBoxStyle.OkOnly, _
               "検索終了")
        ElseIf komoku.Text = "出塁率" Then
            If ijo.Checked = True Then
                For idxK = 0 To 5000
                    If Player(idxK).DPSyutu >= CDbl(wari.Text) Then
                        pns.Items.Add(Player(idxK).DPName & "(" & Player(idxK).DPTeam & ")")
                        dss.Items.Add(Player(idxK).DPDK)
                        hityos.Items.Add(Player(idxK).DPHityo)
                        yosis.Items.Add(Player(idxK).DPYosi)
                        das.Items.Add(Player(idxK).DPDa)
                        tyos.Items.Add(Player(idxK).DPTyo)
                        syutus.Items.Add(Player(idxK).DPSyutu)
                        ss.Items.Add(Player(idxK).DPK)
                    End If
                Next
            Else
                For idxL = 0 To 5000
                    ' Only empty names are excluded, so an 出塁率 of 0 still matches.
                    If Player(idxL).DPSyutu <= CDbl(wari.Text) AndAlso Player(idxL).DPName <> "" Then
                        pns.Items.Add(Player(idxL).DPName & "(" & Player(idxL).DPTeam & ")")
                        dss.Items.Add(Player(idxL).DPDK)
                        hityos.Items.Add(Player(idxL).DPHityo)
                        yosis.Items.Add(Player(idxL).DPYosi)
                        das.Items.Add(Player(idxL).DPDa)
                        tyos.Items.Add(Player(idxL).DPTyo)
                        syutus.Items.Add(Player(idxL).DPSyutu)
                        ss.Items.Add(Player(idxL).DPK)
                    End If
                Next
            End If
            kosin(False)
            MsgBox("検索が終わりました。", MsgBoxStyle.OkOnly, _
               "検索終了")
        ElseIf komoku.Text = "三振率" Then
            If ijo.Checked = True Then
                For idxM = 0 To 5000
                    If Player(idxM).DPK >= CDbl(wari.Text) Then
                        pns.Items.Add(Player(idxM).DPName & "(" & Player(idxM).DPTeam & ")")
                        dss.Items.Add(Player(idxM).DPDK)
                        hityos.Items.Add(Player(idxM).DPHityo)
                        yosis.Items.Add(Player(idxM).DPYosi)
                        das.Items.Add(Player(idxM).DPDa)
                        tyos.Items.Add(Player(idxM).DPTyo)
                        syutus.Items.Add(Player(idxM).DPSyutu)
                        ss.Items.Add(Player(idxM).DPK)
                    End If
                Next
            Else
                For idxN = 0 To 5000
                    ' Only empty names are excluded, so a 三振率 of 0 still matches.
                    If Player(idxN).DPK <= CDbl(wari.Text) AndAlso Player(idxN).DPName <> "" Then
                        pns.Items.Add(Player(idxN).DPName & "(" & Player(idxN).DPTeam & ")")
                        dss.Items.Add(Player(idxN).DPDK)
                        hityos.Items.Add(Player(idxN).DPHityo)
                        yosis.Items.Add(Player(idxN).DPYosi)
                        das.Items.Add(Player(idxN).DPDa)
                        tyos.Items.Add(Player(idxN).DPTyo)
                        syutus.Items.Add(Player(idxN).DPSyutu)
                        ss.Items.Add(Player(idxN).DPK)
                    End If
                Next
            End If
            kosin(False)
            MsgBox("検索が終わりました。", MsgBoxStyle.OkOnly, _
               "検索終了")
        Else
            kosin(False)
            MsgBox("項目名が間違っています。コンボボックスの中から選択してください。", MsgBoxStyle.OkOnly, _
           "項目不明")
        End If
        ' The threshold goes back to 0 after every search, including the unknown-item case.
        wari.Text = 0
    End Sub

    ''' <summary>
    ''' Returns to editmain. It is placed at this form's current position so the screen does not
    ''' jump.
    ''' </summary>
    Private Sub modo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles modo.Click
        editmain.Location = Location
        editmain.Show()
        ' Hide, not Close, so this form's results and inputs are still there when it is shown
        ' again.
        Me.Hide()
    End Sub

    ''' <summary>
    ''' The eight selection handlers share one rule: whichever list changes, the other seven take
    ''' the same SelectedIndex. This needs equal item counts in every list, because setting an index
    ''' past a list's end throws. When the lists are cleared the index becomes -1, which passes
    ''' through without error.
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
    ''' Team search. A player is listed only when DPTeam equals the selected stn item exactly, so a
    ''' partial team name finds nothing. Indices with an empty name are not skipped.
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

        kosin(False)
        MsgBox("検索が終わりました。", MsgBoxStyle.OkOnly, _
               "検索終了")

    End Sub
End Class
