Imports System.IO

''' <summary>
''' The match screen. Every rate is the whole number 0 to 999 entered in edit1, so a .300 average
''' is 300. The pitcher, batter and next-batter fields come from ov and oh in ready's layout: rows
''' 0 to 8 are the batting slots and row 9 is the pitcher.
''' </summary>
Public Class game

    ''' <summary>
    ''' The batting side's suffix: "v" in the top half (表), "h" in the bottom half (裏). It picks
    ''' the labels iNv/iNh, vscore/hscore, vs/hs and djv/djh.
    ''' </summary>
    Private Function seme() As String
        If ou.Text = "表" Then
            Return "v"
        End If
        Return "h"
    End Function

    Private Sub nageru_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nageru.Click
        Dim r As Integer = Int(Rnd() * 1000)
        Dim ball As Integer = Val(yosikyu.Text) + Val(syuturui.Text) - Val(daritu.Text)
        ' 次打者補正: a next batter weaker than this one gives this one more balls.
        If ready.nbh.Checked = True Then
            ball = ball + ((Val(syuturui.Text) + Val(tyouda.Text)) - (Val(nsyuturui.Text) + Val(ntyouda.Text))) \ 4
        End If
        If r < ball Then
            bcount.Text = Val(bcount.Text) + 1
            If bcount.Text = "4" Then
                ' Only forced runners move up.
                Dim runs As Integer = 0
                If ari1.Checked = True Then
                    If ari2.Checked = True Then
                        If ari3.Checked = True Then runs = 1
                        ari3.Checked = True
                    End If
                    ari2.Checked = True
                End If
                ari1.Checked = True
                daseki("フォアボール", runs)
            Else
                kekka.Text = "ボール"
            End If
        ElseIf r < ball + Val(dsansin.Text) + Val(sansin.Text) Then
            scount.Text = Val(scount.Text) + 1
            If scount.Text = "3" Then
                ocount.Text = Val(ocount.Text) + 1
                daseki("三振", 0)
            Else
                kekka.Text = "ストライク"
            End If
        Else
            Dim hit As Integer = Val(daritu.Text)
            ' カウント補正: each ball more than strikes makes a hit likelier, and the reverse.
            If ready.counth.Checked = True Then
                hit = hit + (Val(bcount.Text) - Val(scount.Text)) * 20
            End If
            If Int(Rnd() * 1000) < hit Then
                ' n is the number of bases the batter and every runner move.
                Dim n As Integer = 1
                If Int(Rnd() * 1000) < (Val(tyouda.Text) + Val(hityouda.Text)) \ 2 Then
                    r = Int(Rnd() * 1000)
                    If r < 600 Then
                        n = 2
                    ElseIf r < 700 Then
                        n = 3
                    Else
                        n = 4
                    End If
                End If
                Dim runs As Integer = 0
                For k As Integer = 1 To n
                    If ari3.Checked = True Then runs = runs + 1
                    ari3.Checked = ari2.Checked
                    ari2.Checked = ari1.Checked
                    ari1.Checked = (k = 1)
                Next
                Controls(seme() & "s").Text = Val(Controls(seme() & "s").Text) + 1
                daseki(New String() {"ヒット", "ツーベース", "スリーベース", "ホームラン"}(n - 1), runs)
            Else
                ocount.Text = Val(ocount.Text) + 1
                daseki("アウト", 0)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Ends a plate appearance: adds its runs, logs it and brings up the next batter. Three outs
    ''' change sides. From inning kitei on the match ends when the home team goes ahead in the
    ''' bottom half or a half ends with one team ahead, and as a draw after a tied bottom half of
    ''' inning kitei + entyo (なし counts 0, ∞ has no limit).
    ''' </summary>
    Private Sub daseki(ByVal kek As String, ByVal runs As Integer)
        Dim t As String = seme()
        ' Innings 10 and later add into the tenth column.
        Dim col As Control = Controls("i" & Math.Min(Val(ining.Text), 10) & t)
        col.Text = Val(col.Text) + runs
        Controls(t & "score").Text = Val(Controls(t & "score").Text) + runs
        kekka.Text = kek
        result.AppendText(ining.Text & "回" & ou.Text & "　" & butter.Text & "　" & kek & "　" & runs & "点" & vbLf)
        scount.Text = 0
        bcount.Text = 0
        Controls("dj" & t).Text = Val(Controls("dj" & t).Text) Mod 9 + 1

        Dim ini As Integer = Val(ining.Text)
        Dim v As Integer = Val(vscore.Text)
        Dim h As Integer = Val(hscore.Text)
        If ini >= Val(kitei.Text) And t = "h" And h > v Then
            siaisyuryo("試合終了")
        ElseIf ocount.Text = "3" Then
            If ini >= Val(kitei.Text) And ((t = "v" And h > v) Or (t = "h" And v > h)) Then
                siaisyuryo("試合終了")
            ElseIf ini >= Val(kitei.Text) + Val(entyo.Text) And t = "h" And entyo.Text <> "∞" Then
                siaisyuryo("試合終了（引き分け）")
            Else
                ocount.Text = 0
                ari1.Checked = False
                ari2.Checked = False
                ari3.Checked = False
                ' The fielding side's row 9 is the new pitcher.
                Dim p(,) As String = ov
                If t = "h" Then
                    ou.Text = "表"
                    ining.Text = ini + 1
                    p = oh
                Else
                    ou.Text = "裏"
                End If
                picher.Text = p(9, 0)
                dsansin.Text = p(9, 1)
                hityouda.Text = p(9, 2)
                yosikyu.Text = p(9, 3)
                dasya()
            End If
        Else
            dasya()
        End If
    End Sub

    ''' <summary>
    ''' Fills the batter from row slot - 1 of the batting side and the next batter from the row
    ''' after it, slot 9 wrapping to row 0, as ready.bigin_Click does.
    ''' </summary>
    Private Sub dasya()
        Dim o(,) As String = ov
        Dim d As Integer = Val(djv.Text)
        If seme() = "h" Then
            o = oh
            d = Val(djh.Text)
        End If
        butter.Text = o(d - 1, 0)
        syuturui.Text = o(d - 1, 4)
        tyouda.Text = o(d - 1, 5)
        daritu.Text = o(d - 1, 6)
        sansin.Text = o(d - 1, 7)
        nsyuturui.Text = o(d Mod 9, 4)
        ntyouda.Text = o(d Mod 9, 5)
    End Sub

    Private Sub siaisyuryo(ByVal kek As String)
        kekka.Text = kek
        result.AppendText(kek & "　" & TNv.Text & "　" & vscore.Text & " - " & hscore.Text & "　" & TNh.Text & vbLf)
        nageru.Enabled = False
    End Sub

    Private Sub sebu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sebu.Click
        Dim FN As String = Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)
        Directory.CreateDirectory(FN & "\bassballsim")
        If MsgBox(FN & "\bassballsim\gamedat.txtに試合経過を保存します。データが既に存在する場合は上書きされますがよろしいですか？", MsgBoxStyle.OkCancel, "試合経過保存") = MsgBoxResult.Ok Then
            ' The 208 lines go in the order that title.gameload_Click reads them.
            Dim sr As New StreamWriter(FN & "\bassballsim\gamedat.txt", False, System.Text.Encoding.Default)
            Dim i, j As Integer
            For Each s As Object In New Object() {scount.Text, bcount.Text, ocount.Text, vs.Text, vscore.Text, hs.Text, hscore.Text, _
                                                  ari1.Checked, ari2.Checked, ari3.Checked, TNv.Text, TNh.Text, ining.Text, ou.Text}
                sr.WriteLine(s)
            Next
            For i = 1 To 10
                sr.WriteLine(Controls("i" & i & "v").Text)
            Next
            For i = 1 To 10
                sr.WriteLine(Controls("i" & i & "h").Text)
            Next
            For i = 0 To 9
                For j = 0 To 7
                    sr.WriteLine(ov(i, j))
                    sr.WriteLine(oh(i, j))
                Next
            Next
            For Each s As Object In New Object() {djv.Text, djh.Text, ready.dhari.Checked, _
                                                  ready.Pselectv.Text, ready.sdsansinv.Text, ready.shityoudav.Text, ready.syosikyuv.Text, _
                                                  ready.Pselecth.Text, ready.sdsansinh.Text, ready.shityodah.Text, ready.syosikyuh.Text, _
                                                  picher.Text, butter.Text, kekka.Text}
                sr.WriteLine(s)
            Next
            sr.Close()
            ' Mono's RichTextBox.SaveFile writes a character past 255 as \'hhhh, which no reader takes
            ' back, so the log goes out here with every such character, and \ { }, as \uN?.
            Dim rtf As String = "{\rtf1\ansi "
            For Each c As Char In result.Text
                If c = vbLf Then
                    rtf = rtf & "\par "
                ElseIf AscW(c) > 127 Or "\{}".Contains(c) Then
                    rtf = rtf & "\u" & CShort(AscW(c) - If(AscW(c) > 32767, 65536, 0)) & "?"
                Else
                    rtf = rtf & c
                End If
            Next
            File.WriteAllText(FN & "\bassballsim\resultdat.rtf", rtf & "}")
        End If
    End Sub

    ''' <summary>
    ''' Opens ready on the current batting slots. Its 設定終了 goes on with the changed players and
    ''' its キャンセル (moca) comes back unchanged.
    ''' </summary>
    Private Sub kotai_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kotai.Click
        CType(ready.Controls.Find("dv" & djv.Text, True)(0), RadioButton).Checked = True
        CType(ready.Controls.Find("dh" & djh.Text, True)(0), RadioButton).Checked = True
        ready.moca.Enabled = True
        ready.Location = Me.Location
        ready.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Mono's RichTextBox cannot lay out a log of two lines or more that title.gameload's LoadFile
    ''' read before this form was first shown, and the program ended; the same log put back as plain
    ''' text shows. The log holds no formatting, so nothing is lost.
    ''' </summary>
    Private Sub game_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim kiroku As String = result.Text
        result.Clear()
        result.Text = kiroku
    End Sub

    ''' <summary>
    ''' Close, not Hide, so that the next 試合モード starts a fresh match.
    ''' </summary>
    Private Sub moti_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles moti.Click
        title.Location = Me.Location
        title.Show()
        Me.Close()
    End Sub
End Class
