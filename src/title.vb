' Acts as the start menu form of a baseball simulation. On load it reads team names and player
' records from dat.txt under the Program Files folder into the shared TeamName and Player arrays.
' The buttons then do one of four things: fill the team lists of the edit form or of the match
' setup form, restore a saved match from gamedat.txt and resultdat.rtf into the game and ready
' forms, or close every form. All of these depend on title_Load having filled the arrays first,
' and Timer1 keeps two labels cycling colours in the meantime.
Imports System.IO
Imports System.Text

Public Class title
    ''' <summary>
    ''' Step counter for Timer1_Tick's colour cycle; it only ever holds 0, 1 or 2, going back to 0
    ''' after the third step.
    ''' </summary>
    Dim C As Integer = 0
    ''' <summary>
    ''' The lists are cleared before they are filled so repeated visits don't duplicate names, and
    ''' then this form hands its screen position to the editor and closes.
    ''' </summary>
    Private Sub goedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles goedit.Click
        editmain.team1.Items.Clear()
        editmain.team2.Items.Clear()
        ' Runs to 100, matching the 101 names read in title_Load, as do the match-mode lists below.
        For i As Integer = 0 To 100 Step 1
            If TeamName(i) <> "" Then
                editmain.team1.Items.Add(TeamName(i))
                editmain.team2.Items.Add(TeamName(i))
            End If
        Next
        ' Copying Location makes the next form open exactly where this one sat; every button that
        ' leaves this form does the same.
        editmain.Location = Me.Location
        editmain.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Unlike goedit_Click this does not clear the ready lists first, so any items already in them
    ''' stay.
    ''' </summary>
    Private Sub siai_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles siai.Click
        For i As Integer = 0 To 100 Step 1
            If TeamName(i) <> "" Then
                ready.vteamname.Items.Add(TeamName(i))
                ready.hteamname.Items.Add(TeamName(i))
            End If
        Next
        ' moca is disabled only on this path; gameload_Click never changes it.
        ready.moca.Enabled = False
        ready.Location = Me.Location
        ready.Show()
        Me.Close()
    End Sub

    Private Sub title_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each file path is plain concatenation onto the Program Files folder, and CreateDirectory
        ' does nothing when the folder already exists, so running it on every load is harmless.
        Dim folderPath As String = System.Environment.GetFolderPath( _
                                            Environment.SpecialFolder.ProgramFiles)
        
        ' フォルダを作成（引数にはドライブも指定可）  
        System.IO.Directory.CreateDirectory(folderPath & "\bassballsim")
        ' When dat.txt is absent nothing is read and the TeamName and Player arrays are left as
        ' they are.
        If File.Exists(folderPath & "\bassballsim\dat.txt") Then
            ' The layout is purely positional: 101 team-name lines, then 5001 player records of
            ' nine lines each, 101 + 45009 = 45110 lines in all. ReadLine yields Nothing once the
            ' end of the file is reached.
            Dim strReader As New StreamReader(folderPath & "\bassballsim\dat.txt", _
                                                    System.Text.Encoding.Default)
            Dim i As Integer
            For i = 0 To 100 Step 1
                TeamName(i) = strReader.ReadLine()
            Next
            ' Each record is nine consecutive lines in exactly this field order, so one missing
            ' line shifts every later field of every later player.
            For i = 0 To 5000 Step 1
                Player(i).DPTeam = strReader.ReadLine()
                Player(i).DPName = strReader.ReadLine()
                Player(i).DPDK = strReader.ReadLine()
                Player(i).DPHityo = strReader.ReadLine()
                Player(i).DPYosi = strReader.ReadLine()
                Player(i).DPDa = strReader.ReadLine()
                Player(i).DPTyo = strReader.ReadLine()
                Player(i).DPSyutu = strReader.ReadLine()
                Player(i).DPK = strReader.ReadLine()
            Next
            strReader.Close()
        End If
    End Sub
    ''' <summary>
    ''' Closes each of the five other forms and then this one.
    ''' </summary>
    Private Sub syuryo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles syuryo.Click
        editmain.Close()
        edit1.Close()
        game.Close()
        ready.Close()
        sati.Close()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Restores a saved match in a fixed sequence: confirm, read gamedat.txt, load the result log,
    ''' rebuild ready's selections and lists, fill the pitcher and batter panels, then show game and
    ''' hide this form.
    ''' </summary>
    Private Sub gameload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gameload.Click
        Dim i As Integer
        Dim j As Integer
        Dim folderPath As String = System.Environment.GetFolderPath( _
                                            Environment.SpecialFolder.ProgramFiles)
        
        ' フォルダを作成（引数にはドライブも指定可）  
        System.IO.Directory.CreateDirectory(folderPath & "\bassballsim")
        If File.Exists(folderPath & "\bassballsim\gamedat.txt") Then
            ' Choosing Cancel matches no Case, so nothing is read and this form stays as it is.
            Select Case MsgBox(folderPath & "\bassballsim\gamedat.txtからデータを読み込みます。よろしいですか？", MsgBoxStyle.OkCancel, "試合経過読み込み")
                Case MsgBoxResult.Ok
                    Dim strReader As New StreamReader(folderPath & "\bassballsim\gamedat.txt", _
                                                    System.Text.Encoding.Default)
                    ' The line's position in gamedat.txt alone decides which control receives it,
                    ' so this read order must match the order in which the file was written, line
                    ' for line.
                    game.scount.Text = strReader.ReadLine()
                    game.bcount.Text = strReader.ReadLine()
                    game.ocount.Text = strReader.ReadLine()
                    game.vs.Text = strReader.ReadLine()
                    game.vscore.Text = strReader.ReadLine()
                    game.hs.Text = strReader.ReadLine()
                    game.hscore.Text = strReader.ReadLine()
                    ' Checked takes a Boolean, so these lines are converted implicitly and have to
                    ' hold text that converts to a Boolean.
                    game.ari1.Checked = strReader.ReadLine()
                    game.ari2.Checked = strReader.ReadLine()
                    game.ari3.Checked = strReader.ReadLine()
                    game.TNv.Text = strReader.ReadLine()
                    game.TNh.Text = strReader.ReadLine()
                    game.ining.Text = strReader.ReadLine()
                    game.ou.Text = strReader.ReadLine()
                    game.i1v.Text = strReader.ReadLine()
                    game.i2v.Text = strReader.ReadLine()
                    game.i3v.Text = strReader.ReadLine()
                    game.i4v.Text = strReader.ReadLine()
                    game.i5v.Text = strReader.ReadLine()
                    game.i6v.Text = strReader.ReadLine()
                    game.i7v.Text = strReader.ReadLine()
                    game.i8v.Text = strReader.ReadLine()
                    game.i9v.Text = strReader.ReadLine()
                    game.i10v.Text = strReader.ReadLine()

                    game.i1h.Text = strReader.ReadLine()
                    game.i2h.Text = strReader.ReadLine()
                    game.i3h.Text = strReader.ReadLine()
                    game.i4h.Text = strReader.ReadLine()
                    game.i5h.Text = strReader.ReadLine()
                    game.i6h.Text = strReader.ReadLine()
                    game.i7h.Text = strReader.ReadLine()
                    game.i8h.Text = strReader.ReadLine()
                    game.i9h.Text = strReader.ReadLine()
                    game.i10h.Text = strReader.ReadLine()

                    ' These loops read 10 by 8 values per side, interleaved as one ov line and
                    ' then one oh line for each (i, j), which makes 160 lines in total.
                    For i = 0 To 9 Step 1
                        For j = 0 To 7 Step 1
                            ov(i, j) = strReader.ReadLine()
                            oh(i, j) = strReader.ReadLine()
                        Next
                    Next
                    game.djv.Text = strReader.ReadLine()
                    game.djh.Text = strReader.ReadLine()
                    ' dhari is another line converted implicitly to a Boolean.
                    ready.dhari.Checked = strReader.ReadLine()
                    ready.Pselectv.Text = strReader.ReadLine()
                    ready.sdsansinv.Text = strReader.ReadLine()
                    ready.shityoudav.Text = strReader.ReadLine()
                    ready.syosikyuv.Text = strReader.ReadLine()
                    ready.Pselecth.Text = strReader.ReadLine()
                    ready.sdsansinh.Text = strReader.ReadLine()
                    ready.shityodah.Text = strReader.ReadLine()
                    ready.syosikyuh.Text = strReader.ReadLine()
                    ' The picher and butter values read here are overwritten further down from ov
                    ' and oh row data.
                    game.picher.Text = strReader.ReadLine()
                    game.butter.Text = strReader.ReadLine()
                    game.kekka.Text = strReader.ReadLine()
                    ' File.Exists checks only gamedat.txt, so resultdat.rtf must sit beside it or
                    ' this load fails; the reader is closed first, so a failure leaves gamedat.txt free.
                    strReader.Close()
                    game.result.LoadFile(folderPath & "\bassballsim\resultdat.rtf", RichTextBoxStreamType.RichText)

                    ready.vteamname.Text = game.TNv.Text
                    ready.hteamname.Text = game.TNh.Text
                    ' djv's text is compared with the integers 1 through 9, so "3" ticks dv3, and
                    ' any value outside that range ticks no button.
                    Select Case game.djv.Text
                        Case 1
                            ready.dv1.Checked = True
                        Case 2
                            ready.dv2.Checked = True
                        Case 3
                            ready.dv3.Checked = True
                        Case 4
                            ready.dv4.Checked = True
                        Case 5
                            ready.dv5.Checked = True
                        Case 6
                            ready.dv6.Checked = True
                        Case 7
                            ready.dv7.Checked = True
                        Case 8
                            ready.dv8.Checked = True
                        Case 9
                            ready.dv9.Checked = True
                    End Select

                    Select Case game.djh.Text
                        Case 1
                            ready.dh1.Checked = True
                        Case 2
                            ready.dh2.Checked = True
                        Case 3
                            ready.dh3.Checked = True
                        Case 4
                            ready.dh4.Checked = True
                        Case 5
                            ready.dh5.Checked = True
                        Case 6
                            ready.dh6.Checked = True
                        Case 7
                            ready.dh7.Checked = True
                        Case 8
                            ready.dh8.Checked = True
                        Case 9
                            ready.dh9.Checked = True
                    End Select
                    ' Only rows 0 to 8 go into the batting order lists; row 9 is used further down
                    ' as the pitcher source.
                    ready.orderv.Items.Clear()
                    ready.orderh.Items.Clear()
                    For i = 0 To 8 Step 1
                        ready.orderv.Items.Add(ov(i, 0))
                        ready.orderh.Items.Add(oh(i, 0))
                    Next
                    ' The selection lists are cleared so that loading a save more than once does
                    ' not pile up player names.
                    ready.Pselectv.Items.Clear()
                    ready.fselectv.Items.Clear()
                    ready.Pselecth.Items.Clear()
                    ready.fselecth.Items.Clear()
                    ' In the top half the visitors bat, so the pitcher comes from oh row 9 and the
                    ' batter from ov. For example, djv = 3 gives batter ov(2,0) and next-batter
                    ' stats ov(3,4) and ov(3,5); djv = 9 wraps to row 0 for the next batter.
                    If game.ou.Text = "表" Then
                        ' Both branches run the same player scan and differ only in which team is
                        ' checked first, so a player whose team matches both names goes into both
                        ' sides' lists.
                        For i = 0 To 5000 Step 1
                            If Player(i).DPTeam = game.TNv.Text Then
                                ready.Pselectv.Items.Add(Player(i).DPName)
                                ready.fselectv.Items.Add(Player(i).DPName)
                            End If
                            If Player(i).DPTeam = game.TNh.Text Then
                                ready.Pselecth.Items.Add(Player(i).DPName)
                                ready.fselecth.Items.Add(Player(i).DPName)
                            End If
                        Next
                        game.picher.Text = oh(9, 0)
                        game.dsansin.Text = oh(9, 1)
                        game.hityouda.Text = oh(9, 2)
                        game.yosikyu.Text = oh(9, 3)
                        game.butter.Text = ov(Val(game.djv.Text) - 1, 0)
                        game.syuturui.Text = ov(Val(game.djv.Text) - 1, 4)
                        game.tyouda.Text = ov(Val(game.djv.Text) - 1, 5)
                        game.daritu.Text = ov(Val(game.djv.Text) - 1, 6)
                        game.sansin.Text = ov(Val(game.djv.Text) - 1, 7)
                        game.nsyuturui.Text = ov(Val(game.djv.Text) Mod 9, 4)
                        game.ntyouda.Text = ov(Val(game.djv.Text) Mod 9, 5)
                    Else
                        For i = 0 To 5000 Step 1
                            If Player(i).DPTeam = game.TNh.Text Then
                                ready.Pselecth.Items.Add(Player(i).DPName)
                                ready.fselecth.Items.Add(Player(i).DPName)
                            End If
                            If Player(i).DPTeam = game.TNv.Text Then
                                ready.Pselectv.Items.Add(Player(i).DPName)
                                ready.fselectv.Items.Add(Player(i).DPName)
                            End If
                        Next
                        game.picher.Text = ov(9, 0)
                        game.dsansin.Text = ov(9, 1)
                        game.hityouda.Text = ov(9, 2)
                        game.yosikyu.Text = ov(9, 3)
                        ' The bottom half mirrors the top half: the visitors' row 9 supplies the
                        ' pitcher and djh picks the home batter, so djh = 1 reads oh(0, ...) for
                        ' the current batter and oh(1,4) and oh(1,5) for the next one.
                        game.butter.Text = oh(Val(game.djh.Text) - 1, 0)
                        game.syuturui.Text = oh(Val(game.djh.Text) - 1, 4)
                        game.tyouda.Text = oh(Val(game.djh.Text) - 1, 5)
                        game.daritu.Text = oh(Val(game.djh.Text) - 1, 6)
                        game.sansin.Text = oh(Val(game.djh.Text) - 1, 7)
                        game.nsyuturui.Text = oh(Val(game.djh.Text) Mod 9, 4)
                        game.ntyouda.Text = oh(Val(game.djh.Text) Mod 9, 5)
                    End If
                    ' These team lists are not cleared here, so names added by an earlier
                    ' siai_Click remain alongside the new ones.
                    For i = 0 To 100 Step 1
                        If TeamName(i) <> "" Then
                            ready.vteamname.Items.Add(TeamName(i))
                            ready.hteamname.Items.Add(TeamName(i))
                        End If
                    Next
                    game.Location = Me.Location
                    game.Show()
                    ' Hide, unlike the Close used by the other buttons, leaves this form open but
                    ' invisible.
                    Me.Hide()
            End Select
        Else
            ' Only a missing gamedat.txt reaches this message; a missing resultdat.rtf is not
            ' checked for.
            MsgBox("セーブデータが存在しません。", MsgBoxStyle.OkOnly, "データ不明")
        End If
    End Sub

    ''' <summary>
    ''' Each tick moves both labels one step through red, dark red and dim gray, so the colour cycle
    ''' repeats every three ticks at whatever interval Timer1 is set to.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If C = 0 Then
            Label5.ForeColor = Color.Red
            Label6.ForeColor = Color.Red
            C = C + 1
        ElseIf C = 1 Then
            Label5.ForeColor = Color.DarkRed
            Label6.ForeColor = Color.DarkRed
            C = C + 1
        ElseIf C = 2 Then
            Label5.ForeColor = Color.DimGray
            Label6.ForeColor = Color.DimGray
            C = 0
        End If
    End Sub
End Class
