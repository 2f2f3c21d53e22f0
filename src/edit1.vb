''' <summary>
''' Edit form for one player record, the one at index X in the shared Player array. On OK it
''' validates the team name, the player name and seven numeric fields, writes them into Player(X),
''' rebuilds the editmain player list for the team selected there, clears the inputs and returns to
''' editmain. Cancel clears the inputs and returns without saving.
''' </summary>
Public Class edit1

    Private Sub editok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editok.Click
        Dim namecount As Integer
        Dim tcheck As Integer
        Dim pcheck As Integer

        '（所属の）存在チームが選択されているか、存在する名前を入力されているかチェック

        namecount = 0

        ' On a match, tcheck keeps the index of the matching team; with none it ends at 101.
        For tcheck = 0 To 100
            If nteamname.Text = TeamName(tcheck) Then
                Exit For
            End If

        Next

        ' namecount counts the other roster entries with this name; X is the record being edited.
        For pcheck = 0 To 5000
            If npname.Text = Player(pcheck).DPName And pcheck <> X Then
                namecount = namecount + 1
            End If
        Next

        ' The ElseIf chain shows only the first failed check, so a form with several problems
        ' reports them one at a time in this order.
        If nteamname.Text = "" Then
            MsgBox("所属チームを設定してください。", MsgBoxStyle.OkOnly, "設定不完全")

        ElseIf tcheck = 101 Then
            MsgBox("所属チームが存在しないチームです。", MsgBoxStyle.OkOnly, "設定不完全")

        ElseIf npname.Text = "" Then
            MsgBox("名前を設定してください。", MsgBoxStyle.OkOnly, "設定不完全")

        ElseIf namecount >= 1 Then
            MsgBox("既に同じ名前の選手がいます。", MsgBoxStyle.OkOnly, "設定不完全")

        ' IsNumeric is False for a blank field and for text such as "1 2" that CInt below cannot read.
        ElseIf Not IsNumeric(ndsansin.Text) Then
            MsgBox("奪三振率を設定してください。", MsgBoxStyle.OkOnly, "設定不完全")

        ElseIf Not IsNumeric(nhityo.Text) Then
            MsgBox("被長打率を設定してください。", MsgBoxStyle.OkOnly, "設定不完全")

        ElseIf Not IsNumeric(nyosi.Text) Then
            MsgBox("与四球率を設定してください。", MsgBoxStyle.OkOnly, "設定不完全")

        ElseIf Not IsNumeric(nda.Text) Then
            MsgBox("打率を設定してください。", MsgBoxStyle.OkOnly, "設定不完全")

        ElseIf Not IsNumeric(ntyo.Text) Then
            MsgBox("長打率を設定してください。", MsgBoxStyle.OkOnly, "設定不完全")

        ElseIf Not IsNumeric(nsyutu.Text) Then
            MsgBox("出塁率を設定してください。", MsgBoxStyle.OkOnly, "設定不完全")

        ElseIf Not IsNumeric(nsansin.Text) Then
            MsgBox("三振率を設定してください。", MsgBoxStyle.OkOnly, "設定不完全")

        Else


            Player(X).DPTeam = nteamname.Text
            Player(X).DPName = npname.Text
            ' CInt rounds fractional input to even at .5, so "2.5" is stored as 2 and "3.5" as 4.
            Player(X).DPDK = CInt(ndsansin.Text)
            Player(X).DPHityo = CInt(nhityo.Text)
            Player(X).DPYosi = CInt(nyosi.Text)
            Player(X).DPDa = CInt(nda.Text)
            Player(X).DPTyo = CInt(ntyo.Text)
            Player(X).DPSyutu = CInt(nsyutu.Text)
            Player(X).DPK = CInt(nsansin.Text)

            editmain.plist1.Items.Clear()

            ' X is reused as the loop index here, so after saving it holds 5000 rather than the
            ' index of the edited record.
            X = 0
            Do While (X <= 4999)
                ' If nothing is selected in team1, no names are added and the list stays empty.
                If editmain.team1.SelectedItem <> "" Then
                    If Player(X).DPTeam = editmain.team1.SelectedItem Then
                        editmain.plist1.Items.Add(Player(X).DPName)
                    End If
                End If

                X = X + 1
            Loop

            npname.Text = ""
            ' The first three rate fields are cleared only when nonzero, so an entered 0 stays in
            ' its box for the next edit; CDbl does not throw here because these fields passed
            ' IsNumeric.
            If CDbl(ndsansin.Text) <> 0 Then
                ndsansin.Text = ""
            End If
            If CDbl(nhityo.Text) <> 0 Then
                nhityo.Text = ""
            End If
            If CDbl(nyosi.Text) <> 0 Then
                nyosi.Text = ""
            End If
            nda.Text = ""
            ntyo.Text = ""
            nsyutu.Text = ""
            nsansin.Text = ""
            editmain.Show()
            Me.Hide()
        End If
    End Sub

    Private Sub can_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles can.Click
        npname.Text = ""
        ' Val reads text it cannot parse as 0, so unvalidated text such as "abc" does not throw
        ' and stays in the box.
        If Val(ndsansin.Text) <> 0 Then
            ndsansin.Text = ""
        End If
        If Val(nhityo.Text) <> 0 Then
            nhityo.Text = ""
        End If
        If Val(nyosi.Text) <> 0 Then
            nyosi.Text = ""
        End If
        nda.Text = ""
        ntyo.Text = ""
        nsyutu.Text = ""
        nsansin.Text = ""
        editmain.Show()
        Me.Hide()
    End Sub

End Class
