' Team and player roster editor over the shared TeamName (indices 0–100) and Player arrays: it
' creates, edits, deletes and moves players between two team lists and creates or renames teams. A
' player slot counts as empty when its DPName is "", and every lookup scans the arrays for a
' matching name, so the first match wins when names repeat. Save and load write and read one
' plain-text file in a fixed line order, which both methods must keep in step. Player creation and
' editing hand off to edit1, search hands off to sati, and exit returns to title.
Imports System.IO
Public Class editmain
    Private Sub sebu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sebu.Click
        '保存ボタンを押すとセーブ
        Dim FN As String = Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)
        ' CreateDirectory does nothing if the folder already exists, so it is safe to call before
        ' every save.
        Directory.CreateDirectory(FN & "\bassballsim")
        If MsgBox(FN & "\bassballsim\dat.txtにデータを保存します。データが既に存在する場合は上書きされますがよろしいですか？（存在しない場合は作製されます）", MsgBoxStyle.OkCancel, "セーブ") = MsgBoxResult.Ok Then

            ' The old file is deleted first because OpenWrite does not truncate, and a shorter new
            ' file would otherwise keep leftover lines from the old one.
            If File.Exists(FN & "\bassballsim\dat.txt") Then
                File.Delete(FN & "\bassballsim\dat.txt")
            End If
            Dim f As FileStream = File.OpenWrite(FN & "\bassballsim\dat.txt")
            Dim n As Integer
            Dim sr As New IO.StreamWriter(f, System.Text.Encoding.Default)
            ' Layout: 101 team-name lines, then nine lines for each player in slots 0–5000, giving
            ' 101 + 5001 × 9 = 45110 lines in total. rodo_Click reads them back in exactly this
            ' order.
            For n = 0 To 100
                sr.WriteLine(TeamName(n))
            Next
            For n = 0 To 5000
                sr.WriteLine(Player(n).DPTeam)
                sr.WriteLine(Player(n).DPName)
                sr.WriteLine(Player(n).DPDK)
                sr.WriteLine(Player(n).DPHityo)
                sr.WriteLine(Player(n).DPYosi)
                sr.WriteLine(Player(n).DPDa)
                sr.WriteLine(Player(n).DPTyo)
                sr.WriteLine(Player(n).DPSyutu)
                sr.WriteLine(Player(n).DPK)
            Next
            ' Closing the writer flushes buffered text and also closes the underlying FileStream.
            sr.Close()
        End If
    End Sub

    Private Sub newP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles newP.Click
        '新規ボタンを押す
        '空の選手ナンバーを捜す
        Dim Y As Integer
        ' Finds the first free slot. If none of slots 0–4999 is free, the loop runs to the end and
        ' leaves X at 5000.
        For X = 0 To 4999
            If Player(X).DPName = "" Then Exit For
        Next
        If X >= 5000 Then
            MsgBox("これ以上選手を登録できません。他の選手を削除してください。", , "新規選手登録不可")
        Else
            '選手登録ウィンドウへ
            For Y = 0 To 100
                If TeamName(Y) <> "" Then
                    edit1.nteamname.Items.Add(TeamName(Y))
                End If
            Next
            ' The new player's team defaults to the team currently selected in the left list.
            edit1.nteamname.Text = team1.SelectedItem
            edit1.Show()
            Me.Hide()
        End If
    End Sub

    Private Sub edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edit.Click
        '編集ボタンを押す
        '選手のナンバーを捜す
        Dim Y As Integer
        For X = 0 To 4999
            ' A player is located by display name, not by index. With nothing selected,
            ' SelectedItem is Nothing, which VB compares as equal to "", so the loop stops at the
            ' first empty slot and the next check rejects it.
            If Player(X).DPName = plist1.SelectedItem Then Exit For
        Next
        If X >= 5000 OrElse Player(X).DPName = "" Then
            MsgBox("選手を選択してください。", , "選手未選択")
        Else
            '選手情報を入れる
            edit1.nteamname.Text = Player(X).DPTeam
            edit1.npname.Text = Player(X).DPName
            edit1.ndsansin.Text = Player(X).DPDK
            edit1.nhityo.Text = Player(X).DPHityo
            edit1.nyosi.Text = Player(X).DPYosi
            edit1.nda.Text = Player(X).DPDa
            edit1.ntyo.Text = Player(X).DPTyo
            edit1.nsyutu.Text = Player(X).DPSyutu
            edit1.nsansin.Text = Player(X).DPK
            '選手登録ウィンドウへ
            For Y = 0 To 100
                If TeamName(Y) <> "" Then
                    edit1.nteamname.Items.Add(TeamName(Y))
                End If
            Next
            edit1.Show()
            Me.Hide()
        End If
    End Sub

    Private Sub moveR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles moveR.Click
        '右の動かすボタンを押す
        '選手のナンバーを捜す
        For X = 0 To 4999
            If Player(X).DPName = plist1.SelectedItem Then Exit For
        Next
        ' The same-team check runs before the check for a missing target team. If both lists have
        ' nothing selected, Nothing = Nothing is true, so the user sees the same-team message.
        If team1.SelectedItem = team2.SelectedItem Then
            MsgBox("同じチームでの選手の移動はできません。", , "同チーム選択")
        ElseIf team2.SelectedItem Is Nothing Then
            MsgBox("移動先のチームを選択してください。", , "チーム未選択")
        ElseIf X >= 5000 OrElse Player(X).DPName = "" Then
            MsgBox("選手を選択してください。", , "選手未選択")
        Else
            '選手を移した先に移動
            Player(X).DPTeam = team2.SelectedItem
            If plist2.SelectedIndex < 0 Then
                plist2.Items.Insert(0, Player(X).DPName)
            Else
                ' Inserting at SelectedIndex places the player above the selected row. For
                ' example, with row 2 selected, the player becomes row 2 and the old row 2 moves
                ' to row 3.
                plist2.Items.Insert(plist2.SelectedIndex, Player(X).DPName)
            End If
            plist1.Items.Remove(plist1.SelectedItem)
        End If
    End Sub

    Private Sub moveL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles moveL.Click
        '左の動かすボタンを押す
        '選手のナンバーを捜す
        For X = 0 To 4999
            ' Mirror of moveR_Click with the roles swapped: the player is taken from plist2/team2
            ' and moved to team1.
            If Player(X).DPName = plist2.SelectedItem Then Exit For
        Next
        If team1.SelectedItem = team2.SelectedItem Then
            MsgBox("同じチームでの選手の移動はできません。", , "同チーム選択")
        ElseIf team1.SelectedItem Is Nothing Then
            MsgBox("移動先のチームを選択してください。", , "チーム未選択")
        ElseIf X >= 5000 OrElse Player(X).DPName = "" Then
            MsgBox("選手を選択してください。", , "選手未選択")
        Else
            '選手を移した先に移動
            Player(X).DPTeam = team1.SelectedItem
            If plist1.SelectedIndex < 0 Then
                plist1.Items.Insert(0, Player(X).DPName)
            Else
                plist1.Items.Insert(plist1.SelectedIndex, Player(X).DPName)
            End If
            plist2.Items.Remove(plist2.SelectedItem)
        End If
    End Sub

    Private Sub delP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles delP.Click
        '削除ボタンを押す
        '選手のナンバーを捜す
        For X = 0 To 4999
            If Player(X).DPName = plist1.SelectedItem Then Exit For
        Next
        If X >= 5000 OrElse Player(X).DPName = "" Then
            MsgBox("選手を選択してください。", , "選手未選択")
        Else
            If MsgBox(Player(X).DPName & "選手を削除してよろしいですか？", MsgBoxStyle.OkCancel, "選手削除") = MsgBoxResult.Ok Then
                'リストより削除
                plist1.Items.Remove(plist1.SelectedItem)
                'データを空に
                Player(X).DPTeam = ""
                Player(X).DPName = ""
                Player(X).DPDK = 0
                Player(X).DPHityo = 0
                Player(X).DPYosi = 0
                Player(X).DPDa = 0
                Player(X).DPTyo = 0
                Player(X).DPSyutu = 0
                Player(X).DPK = 0
            End If
        End If
    End Sub

    Private Sub newT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles newT.Click
        '新規ボタンを押す
        Dim Z As Integer
        If nteam.Text = "" Then
            MsgBox("チームの名前を入力してください。", , "チーム名未入力")

        Else
            '新規番号を探す
            For Z = 0 To 100
                ' If no slot is empty, the loop leaves Z at 101.
                If TeamName(Z) = "" Then Exit For
            Next
            ' Both a free slot found at index 100 and no free slot at all (Z = 101) end up in this
            ' branch.
            If Z >= 100 Then
                MsgBox("これ以上チームを登録できません。チームを削除してください。", , "新規チーム登録不可")
            Else
                TeamName(Z) = nteam.Text
                ' The new team is added to both list boxes so it can be chosen as either the
                ' source or the target of a move.
                team1.Items.Add(TeamName(Z))
                team2.Items.Add(TeamName(Z))
            End If
        End If
    End Sub

    Private Sub TNameC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TNameC.Click
        'チーム名変更ボタン
        Dim Z As Integer
        If nteam.Text = "" Then
            MsgBox("チームの名前を入力してください。", , "チーム名未入力")

        Else
            '選択チームを探す
            For Z = 0 To 100
                ' Only the team selected in team1 can be renamed. Z ends at 101 when no name
                ' matches.
                If TeamName(Z) = team1.SelectedItem Then Exit For
            Next
            If Z > 100 OrElse TeamName(Z) = "" Then
                MsgBox("チームを選択してください。チーム名を変更できるのは選択チーム１のリストで選択したチームになります。", , "チーム未選択")
            Else
                '選手一覧で所属してるチームを全て探す
                For X = 0 To 4999
                    ' Players are reassigned before TeamName and team1 change, because this
                    ' comparison still needs the old name from team1.SelectedItem.
                    If Player(X).DPTeam = team1.SelectedItem Then
                        Player(X).DPTeam = nteam.Text
                    End If
                Next
                'チーム名を変える
                TeamName(Z) = nteam.Text
                team1.SelectedItem = nteam.Text
                '再表示
                team1.Items.Clear()
                team2.Items.Clear()
                For Z = 0 To 100
                    If TeamName(Z) <> "" Then
                        team1.Items.Add(TeamName(Z))
                        team2.Items.Add(TeamName(Z))
                    End If
                Next
            End If

        End If
    End Sub

    Private Sub team1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles team1.SelectedIndexChanged
        plist1.Items.Clear()
        For X = 0 To 4999
            ' With no selection, Nothing compares as equal to "", so the list stays empty.
            If team1.SelectedItem <> "" Then

                If Player(X).DPTeam = team1.SelectedItem Then
                    plist1.Items.Add(Player(X).DPName)
                End If
            End If
        Next
    End Sub

    Private Sub team2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles team2.SelectedIndexChanged
        plist2.Items.Clear()
        For X = 0 To 4999
            If team2.SelectedItem <> "" Then
                If Player(X).DPTeam = team2.SelectedItem Then
                    plist2.Items.Add(Player(X).DPName)
                End If
            End If
        Next
    End Sub

    Private Sub rodo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rodo.Click
        '読込ボタンを押す
        Dim FN As String = Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)
        Directory.CreateDirectory(FN & "\bassballsim")
        If File.Exists(FN & "\bassballsim\dat.txt") Then
            Dim n As Integer
            Dim f As IO.StreamReader
            Dim m As Integer
            If MsgBox(FN & "\bassballsim\dat.txtからデータを読み込みます。現在の保存されていない編集中のデータは破棄されますがよろしいですか？", MsgBoxStyle.OkCancel, "ロード") = MsgBoxResult.Ok Then
                ' Uses the same system default encoding as the save, so non-ASCII names read back
                ' unchanged.
                f = New IO.StreamReader((FN & "\bassballsim\dat.txt"), System.Text.Encoding.Default)
                For n = 0 To 100
                    TeamName(n) = f.ReadLine()
                Next
                ' Reads fields in exactly the order sebu_Click writes them, and CInt parses each
                ' numeric line. A short or reordered file shifts every field that follows.
                For n = 0 To 5000
                    Player(n).DPTeam = f.ReadLine()
                    Player(n).DPName = f.ReadLine()
                    Player(n).DPDK = CInt(f.ReadLine())
                    Player(n).DPHityo = CInt(f.ReadLine())
                    Player(n).DPYosi = CInt(f.ReadLine())
                    Player(n).DPDa = CInt(f.ReadLine())
                    Player(n).DPTyo = CInt(f.ReadLine())
                    Player(n).DPSyutu = CInt(f.ReadLine())
                    Player(n).DPK = CInt(f.ReadLine())
                Next
                f.Close()
                ' Only the team lists are rebuilt here. The player lists refresh once a team
                ' selection changes.
                team1.Items.Clear()
                team2.Items.Clear()
                For m = 0 To 100
                    If TeamName(m) <> "" Then
                        team1.Items.Add(TeamName(m))
                        team2.Items.Add(TeamName(m))
                    End If
                Next
            End If
        Else
            MsgBox("セーブデータが存在しません。", , "データ不明")
        End If
    End Sub


    Private Sub editend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles editend.Click
        '終了ボタンを押す
        If MsgBox("保存していない編集データは失われてしまいますがよろしいですか？（保存していても確認のため表示されます）", MsgBoxStyle.OkCancel, "編集終了確認") = MsgBoxResult.Ok Then
            ' Copying the location makes the title form appear where this form was.
            title.Location = Me.Location
            title.Show()
            Me.Hide()
        End If
    End Sub

    Private Sub kensaku_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kensaku.Click
        Dim Y As Integer
        For Y = 0 To 100
            If TeamName(Y) <> "" Then
                ' Fills the search form's team list from the non-empty TeamName entries before
                ' showing it at this form's position.
                sati.stn.Items.Add(TeamName(Y))
            End If
        Next
        sati.Location = Me.Location
        sati.Show()
        Me.Hide()
    End Sub
End Class
