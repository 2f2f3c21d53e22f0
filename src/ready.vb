''' <summary>
''' Prepares a match before play for two sides, whose control names end in v and h. Choosing a team
''' fills that side's pitcher and fielder lists from the shared Player array, and picking a player
''' shows that player's figures. The order buttons then write fielders into a nine-slot batting
''' order. Each side keeps its order in a table, ov or oh, indexed by rows 0–9 and columns 0–7: rows
''' 0–8 are batting slots and row 9 is the pitcher, with column 0 the name, columns 1–3 pitcher
''' figures and 4–7 batting figures. The steps run in order: team first, then players and order,
''' then the start button, which checks both tables and copies settings and the current matchup onto
''' the game form before switching to it.
''' </summary>
Public Class ready

    ''' <summary>
    ''' Rebuilds both visitor lists from every Player entry 0 to 5000 whose DPTeam equals the chosen
    ''' team. Clearing first stops a team change from mixing two rosters. Each name goes into both
    ''' lists, so any player of the team can be picked as pitcher or as fielder.
    ''' </summary>
    Private Sub vteamname_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vteamname.SelectedIndexChanged
        Pselectv.Items.Clear()
        fselectv.Items.Clear()
        For x = 0 To 5000
            If Player(x).DPTeam = vteamname.SelectedItem Then
                Pselectv.Items.Add(Player(x).DPName)
                fselectv.Items.Add(Player(x).DPName)
            End If
        Next

    End Sub

    ''' <summary>
    ''' Home-side counterpart of the visitor handler, filling Pselecth and fselecth.
    ''' </summary>
    Private Sub hteamname_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hteamname.SelectedIndexChanged
        Pselecth.Items.Clear()
        fselecth.Items.Clear()
        For x = 0 To 5000
            If Player(x).DPTeam = hteamname.SelectedItem Then
                Pselecth.Items.Add(Player(x).DPName)
                fselecth.Items.Add(Player(x).DPName)
            End If
        Next

    End Sub

    Private Sub Pselectv_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pselectv.SelectedIndexChanged
        ' x is declared outside the loop so that Exit For leaves it on the first index whose
        ' DPName matches. The lines below read that entry, so when names repeat the lowest index
        ' wins.
        Dim x As Integer
        For x = 0 To 5000
            If Player(x).DPName = Pselectv.SelectedItem Then
                Exit For
            End If
        Next
        sdsansinv.Text = Player(x).DPDK
        shityoudav.Text = Player(x).DPHityo
        syosikyuv.Text = Player(x).DPYosi
        ' Row 9 of ov holds the visitor pitcher as a whole record in all eight columns. Order rows
        ' are written by oinv_Click only in columns 0 and 4–7. bigin_Click reads column 0 of this
        ' row to confirm that a pitcher was chosen.
        ov(9, 0) = Player(x).DPName
        ov(9, 1) = Player(x).DPDK
        ov(9, 2) = Player(x).DPHityo
        ov(9, 3) = Player(x).DPYosi
        ov(9, 4) = Player(x).DPSyutu
        ov(9, 5) = Player(x).DPTyo
        ov(9, 6) = Player(x).DPDa
        ov(9, 7) = Player(x).DPK
    End Sub

    ''' <summary>
    ''' Mirror of the visitor pitcher handler: it shows the home pitcher's figures and stores the
    ''' full record in row 9 of oh.
    ''' </summary>
    Private Sub Pselecth_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pselecth.SelectedIndexChanged
        Dim x As Integer
        For x = 0 To 5000
            If Player(x).DPName = Pselecth.SelectedItem Then
                Exit For
            End If
        Next
        sdsansinh.Text = Player(x).DPDK
        shityodah.Text = Player(x).DPHityo
        syosikyuh.Text = Player(x).DPYosi
        oh(9, 0) = Player(x).DPName
        oh(9, 1) = Player(x).DPDK
        oh(9, 2) = Player(x).DPHityo
        oh(9, 3) = Player(x).DPYosi
        oh(9, 4) = Player(x).DPSyutu
        oh(9, 5) = Player(x).DPTyo
        oh(9, 6) = Player(x).DPDa
        oh(9, 7) = Player(x).DPK

    End Sub

    Private Sub fselectv_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fselectv.SelectedIndexChanged
        ' Shows only the batting figures. oinv_Click copies these labels, not the Player entry,
        ' into the order table, so a fielder must be selected here before the order button is
        ' pressed.
        Dim x As Integer = 0
        For x = 0 To 5000
            If Player(x).DPName = fselectv.SelectedItem Then
                Exit For
            End If
        Next
        syuturuiv.Text = Player(x).DPSyutu
        tyoudav.Text = Player(x).DPTyo
        darituv.Text = Player(x).DPDa
        sansinv.Text = Player(x).DPK

    End Sub

    ''' <summary>
    ''' Home mirror of the visitor fielder handler, filling the labels that oinh_Click reads.
    ''' </summary>
    Private Sub fselecth_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fselecth.SelectedIndexChanged
        Dim x As Integer = 0
        For x = 0 To 5000
            If Player(x).DPName = fselecth.SelectedItem Then
                Exit For
            End If
        Next
        syuturuih.Text = Player(x).DPSyutu
        tyoudah.Text = Player(x).DPTyo
        darituh.Text = Player(x).DPDa
        sansinh.Text = Player(x).DPK
    End Sub

    ''' <summary>
    ''' Writes the shown fielder into the visitor slot selected in orderv, then moves the selection
    ''' on so that repeated clicks fill the order downward.
    ''' </summary>
    Private Sub oinv_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles oinv.Click
        ' With nothing selected, slot 0 is filled. Its list entry is replaced by the new name and
        ' slot 1 is selected. RemoveAt(0) needs orderv to hold at least one entry.
        If orderv.SelectedIndex < 0 Then
            ov(0, 0) = fselectv.Text
            ov(0, 4) = syuturuiv.Text
            ov(0, 5) = tyoudav.Text
            ov(0, 6) = darituv.Text
            ov(0, 7) = sansinv.Text
            orderv.Items.RemoveAt(0)
            orderv.Items.Insert(0, fselectv.Text)
            orderv.SelectedIndex = 1

        Else
            ' Columns 1–3 of an order row are left untouched. Pitcher figures are kept only in row
            ' 9.
            ov(orderv.SelectedIndex, 0) = fselectv.Text
            ov(orderv.SelectedIndex, 4) = syuturuiv.Text
            ov(orderv.SelectedIndex, 5) = tyoudav.Text
            ov(orderv.SelectedIndex, 6) = darituv.Text
            ov(orderv.SelectedIndex, 7) = sansinv.Text
            ' After this insert the list holds ten entries until the old name is removed. The
            ' selection is moved down onto the old name here, as Windows does by itself and Mono
            ' does not.
            Dim s As Integer = orderv.SelectedIndex
            orderv.Items.Insert(s, fselectv.Text)
            orderv.SelectedIndex = s + 1
            ' Example: with slot 3 selected, the new name goes in at 3 and the old one sits at 4.
            ' Index 4 is then removed and reselected, and after the removal it is the next slot,
            ' so the next click fills slot 4. With slot 8 selected, the old name sits at index 9.
            ' Once it is removed index 9 no longer exists, so the else branch selects 8 and the
            ' last slot stays selected.
            If Not (orderv.SelectedIndex = 9) Then
                Dim y As Integer = orderv.SelectedIndex
                orderv.Items.RemoveAt(orderv.SelectedIndex)
                orderv.SelectedIndex = y
            Else
                Dim y As Integer = orderv.SelectedIndex - 1
                orderv.Items.RemoveAt(orderv.SelectedIndex)
                orderv.SelectedIndex = y
            End If
        End If


    End Sub

    ''' <summary>
    ''' Home counterpart of oinv_Click, using orderh, oh and the home labels with the same slot
    ''' arithmetic. For example, replacing slot 8 leaves slot 8 selected.
    ''' </summary>
    Private Sub oinh_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles oinh.Click
        If orderh.SelectedIndex < 0 Then
            oh(0, 0) = fselecth.Text
            oh(0, 4) = syuturuih.Text
            oh(0, 5) = tyoudah.Text
            oh(0, 6) = darituh.Text
            oh(0, 7) = sansinh.Text
            orderh.Items.RemoveAt(0)
            orderh.Items.Insert(0, fselecth.Text)
            orderh.SelectedIndex = 1
        Else
            oh(orderh.SelectedIndex, 0) = fselecth.Text
            oh(orderh.SelectedIndex, 4) = syuturuih.Text
            oh(orderh.SelectedIndex, 5) = tyoudah.Text
            oh(orderh.SelectedIndex, 6) = darituh.Text
            oh(orderh.SelectedIndex, 7) = sansinh.Text
            Dim s As Integer = orderh.SelectedIndex
            orderh.Items.Insert(s, fselecth.Text)
            orderh.SelectedIndex = s + 1
            If Not (orderh.SelectedIndex = 9) Then
                Dim y As Integer = orderh.SelectedIndex
                orderh.Items.RemoveAt(orderh.SelectedIndex)
                orderh.SelectedIndex = y
            Else
                Dim y As Integer = orderh.SelectedIndex - 1
                orderh.Items.RemoveAt(orderh.SelectedIndex)
                orderh.SelectedIndex = y
            End If
        End If

    End Sub

    ''' <summary>
    ''' Opens the title form at this form's screen position and hides this form instead of closing
    ''' it, so its lists and order tables keep their contents.
    ''' </summary>
    Private Sub moti_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles moti.Click
        title.Location = Me.Location
        title.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Switches to the game form without any of bigin_Click's checks or copying, so the game shows
    ''' whatever its fields already hold.
    ''' </summary>
    Private Sub moca_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles moca.Click

        game.Location = Me.Location
        game.Show()
        Me.Hide()

    End Sub

    Private Sub bigin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bigin.Click

        ' dnasi becomes 1 when any order cell is empty. pvari and phari become 1 when the
        ' visitor's or home pitcher appears in that side's batting rows.
        Dim dnasi As Integer = 0
        Dim pvari As Integer = 0
        Dim phari As Integer = 0
        ' Rows 0 to 9 are checked on both sides, so a missing pitcher in row 9 counts as an
        ' incomplete order just as an empty batting slot does. A single empty name on either side
        ' is enough.
        For x = 0 To 9
            If ov(x, 0) <> "" And oh(x, 0) <> "" Then
            Else
                dnasi = 1
            End If
        Next
        ' Without DH, each side's pitcher name must match one of its batting rows 0–8. The message
        ' is only a warning here: the game fields below are still filled, and only the switch at
        ' the end is held back.
        If dhari.Checked = False Then
            For x = 0 To 8
                If Pselectv.Text = ov(x, 0) Then pvari = 1
                If Pselecth.Text = oh(x, 0) Then phari = 1
            Next
            If pvari = 0 Or phari = 0 Then
                MsgBox("ＤＨなしの場合はオーダーにピッチャーを入れてください。", , "オーダー不完全")
            End If
        End If
        ' An incomplete order stops everything: nothing is copied to the game form.
        If dnasi = 1 Then
            MsgBox("オーダーか投手が完全に設定されていません。", , "オーダー不完全")
        Else
            ' A custom inning count needs text in nini000. The other inning options ignore that
            ' box.
            If iningnini.Checked = True And nini000.Text = "" Then
                MsgBox("規定イニング数を任意に設定する場合は、イニング数を入力してください。", , "設定不完全")
            Else

                ' The first checked option sets the regulation innings. Integers assigned to Text
                ' become strings, for example "9". If no option is checked, kitei keeps its
                ' previous text.
                If ining9.Checked = True Then
                    game.kitei.Text = 9
                ElseIf ining1.Checked = True Then
                    game.kitei.Text = 1
                ElseIf ining3.Checked = True Then
                    game.kitei.Text = 3
                ElseIf ining5.Checked = True Then
                    game.kitei.Text = 5
                ElseIf ining7.Checked = True Then
                    game.kitei.Text = 7
                ElseIf ining50.Checked = True Then
                    game.kitei.Text = 50
                ElseIf ining100.Checked = True Then
                    game.kitei.Text = 100
                ElseIf iningnini.Checked = True Then
                    game.kitei.Text = nini000.Text
                End If
                ' Sets the extra-inning limit. ee copies the regulation count through Val, so a
                ' kitei of "7" gives "7", and a custom entry that is not numeric gives 0.
                If eno.Checked = True Then
                    game.entyo.Text = "なし"
                ElseIf e3.Checked = True Then
                    game.entyo.Text = 3
                ElseIf e6.Checked = True Then
                    game.entyo.Text = 6
                ElseIf ee.Checked = True Then
                    game.entyo.Text = Val(game.kitei.Text)
                ElseIf emu.Checked = True Then
                    game.entyo.Text = "∞"
                End If
                game.TNv.Text = vteamname.Text
                game.TNh.Text = hteamname.Text
                ' When game.ou reads "表", the visitor bats. The home pitcher therefore faces
                ' visitor batters taken from ov, and the else branch mirrors this with the sides
                ' swapped.
                If game.ou.Text = "表" Then
                    game.picher.Text = Pselecth.Text
                    Dim x As Integer = 0
                    ' This loop does not exit on a match and scans all 5001 entries. When names
                    ' repeat, the last matching entry's figures win, unlike the select handlers,
                    ' which keep the first.
                    For x = 0 To 5000
                        If Player(x).DPName = game.picher.Text Then
                            game.dsansin.Text = Player(x).DPDK
                            game.hityouda.Text = Player(x).DPHityo
                            game.yosikyu.Text = Player(x).DPYosi
                        End If
                    Next
                    ' dvN marks the visitor slot that is up. djv gets N, the batter's name and
                    ' figures come from row N−1, and the next batter's two figures come from row
                    ' N. Example: dv4 gives djv 4, butter ov(3,0), figures from row 3 and
                    ' next-batter figures from row 4.
                    If dv1.Checked = True Then
                        game.djv.Text = 1
                        game.butter.Text = ov(0, 0)
                        game.syuturui.Text = ov(0, 4)
                        game.tyouda.Text = ov(0, 5)
                        game.daritu.Text = ov(0, 6)
                        game.sansin.Text = ov(0, 7)
                        game.nsyuturui.Text = ov(1, 4)
                        game.ntyouda.Text = ov(1, 5)
                    ElseIf dv2.Checked = True Then
                        game.djv.Text = 2
                        game.butter.Text = ov(1, 0)
                        game.syuturui.Text = ov(1, 4)
                        game.tyouda.Text = ov(1, 5)
                        game.daritu.Text = ov(1, 6)
                        game.sansin.Text = ov(1, 7)
                        game.nsyuturui.Text = ov(2, 4)
                        game.ntyouda.Text = ov(2, 5)
                    ElseIf dv3.Checked = True Then
                        game.djv.Text = 3
                        game.butter.Text = ov(2, 0)
                        game.syuturui.Text = ov(2, 4)
                        game.tyouda.Text = ov(2, 5)
                        game.daritu.Text = ov(2, 6)
                        game.sansin.Text = ov(2, 7)
                        game.nsyuturui.Text = ov(3, 4)
                        game.ntyouda.Text = ov(3, 5)
                    ElseIf dv4.Checked = True Then
                        game.djv.Text = 4
                        game.butter.Text = ov(3, 0)
                        game.syuturui.Text = ov(3, 4)
                        game.tyouda.Text = ov(3, 5)
                        game.daritu.Text = ov(3, 6)
                        game.sansin.Text = ov(3, 7)
                        game.nsyuturui.Text = ov(4, 4)
                        game.ntyouda.Text = ov(4, 5)
                    ElseIf dv5.Checked = True Then
                        game.djv.Text = 5
                        game.butter.Text = ov(4, 0)
                        game.syuturui.Text = ov(4, 4)
                        game.tyouda.Text = ov(4, 5)
                        game.daritu.Text = ov(4, 6)
                        game.sansin.Text = ov(4, 7)
                        game.nsyuturui.Text = ov(5, 4)
                        game.ntyouda.Text = ov(5, 5)
                    ElseIf dv6.Checked = True Then
                        game.djv.Text = 6
                        game.butter.Text = ov(5, 0)
                        game.syuturui.Text = ov(5, 4)
                        game.tyouda.Text = ov(5, 5)
                        game.daritu.Text = ov(5, 6)
                        game.sansin.Text = ov(5, 7)
                        game.nsyuturui.Text = ov(6, 4)
                        game.ntyouda.Text = ov(6, 5)
                    ElseIf dv7.Checked = True Then
                        game.djv.Text = 7
                        game.butter.Text = ov(6, 0)
                        game.syuturui.Text = ov(6, 4)
                        game.tyouda.Text = ov(6, 5)
                        game.daritu.Text = ov(6, 6)
                        game.sansin.Text = ov(6, 7)
                        game.nsyuturui.Text = ov(7, 4)
                        game.ntyouda.Text = ov(7, 5)
                    ElseIf dv8.Checked = True Then
                        game.djv.Text = 8
                        game.butter.Text = ov(7, 0)
                        game.syuturui.Text = ov(7, 4)
                        game.tyouda.Text = ov(7, 5)
                        game.daritu.Text = ov(7, 6)
                        game.sansin.Text = ov(7, 7)
                        game.nsyuturui.Text = ov(8, 4)
                        game.ntyouda.Text = ov(8, 5)
                    ElseIf dv9.Checked = True Then
                        ' Slot 9 wraps around, so the next batter is row 0, the top of the order.
                        game.djv.Text = 9
                        game.butter.Text = ov(8, 0)
                        game.syuturui.Text = ov(8, 4)
                        game.tyouda.Text = ov(8, 5)
                        game.daritu.Text = ov(8, 6)
                        game.sansin.Text = ov(8, 7)
                        game.nsyuturui.Text = ov(0, 4)
                        game.ntyouda.Text = ov(0, 5)
                    End If
                    ' The home side is fielding in this half, so only its current slot number is
                    ' copied to djh. No home batter data is written here.
                    If dh1.Checked = True Then
                        game.djh.Text = 1
                    ElseIf dh2.Checked = True Then
                        game.djh.Text = 2
                    ElseIf dh3.Checked = True Then
                        game.djh.Text = 3
                    ElseIf dh4.Checked = True Then
                        game.djh.Text = 4
                    ElseIf dh5.Checked = True Then
                        game.djh.Text = 5
                    ElseIf dh6.Checked = True Then
                        game.djh.Text = 6
                    ElseIf dh7.Checked = True Then
                        game.djh.Text = 7
                    ElseIf dh8.Checked = True Then
                        game.djh.Text = 8
                    ElseIf dh9.Checked = True Then
                        game.djh.Text = 9
                    End If
                Else
                    ' Other half: the visitor pitcher takes the mound, and home batters come from
                    ' oh using the same N and N−1 row scheme.
                    game.picher.Text = Pselectv.Text
                    Dim x As Integer = 0
                    For x = 0 To 5000
                        If Player(x).DPName = game.picher.Text Then
                            game.dsansin.Text = Player(x).DPDK
                            game.hityouda.Text = Player(x).DPHityo
                            game.yosikyu.Text = Player(x).DPYosi
                        End If
                    Next
                    If dh1.Checked = True Then
                        game.djh.Text = 1
                        game.butter.Text = oh(0, 0)
                        game.syuturui.Text = oh(0, 4)
                        game.tyouda.Text = oh(0, 5)
                        game.daritu.Text = oh(0, 6)
                        game.sansin.Text = oh(0, 7)
                        game.nsyuturui.Text = oh(1, 4)
                        game.ntyouda.Text = oh(1, 5)
                    ElseIf dh2.Checked = True Then
                        game.djh.Text = 2
                        game.butter.Text = oh(1, 0)
                        game.syuturui.Text = oh(1, 4)
                        game.tyouda.Text = oh(1, 5)
                        game.daritu.Text = oh(1, 6)
                        game.sansin.Text = oh(1, 7)
                        game.nsyuturui.Text = oh(2, 4)
                        game.ntyouda.Text = oh(2, 5)
                    ElseIf dh3.Checked = True Then
                        game.djh.Text = 3
                        game.butter.Text = oh(2, 0)
                        game.syuturui.Text = oh(2, 4)
                        game.tyouda.Text = oh(2, 5)
                        game.daritu.Text = oh(2, 6)
                        game.sansin.Text = oh(2, 7)
                        game.nsyuturui.Text = oh(3, 4)
                        game.ntyouda.Text = oh(3, 5)
                    ElseIf dh4.Checked = True Then
                        game.djh.Text = 4
                        game.butter.Text = oh(3, 0)
                        game.syuturui.Text = oh(3, 4)
                        game.tyouda.Text = oh(3, 5)
                        game.daritu.Text = oh(3, 6)
                        game.sansin.Text = oh(3, 7)
                        game.nsyuturui.Text = oh(4, 4)
                        game.ntyouda.Text = oh(4, 5)
                    ElseIf dh5.Checked = True Then
                        game.djh.Text = 5
                        game.butter.Text = oh(4, 0)
                        game.syuturui.Text = oh(4, 4)
                        game.tyouda.Text = oh(4, 5)
                        game.daritu.Text = oh(4, 6)
                        game.sansin.Text = oh(4, 7)
                        game.nsyuturui.Text = oh(5, 4)
                        game.ntyouda.Text = oh(5, 5)
                    ElseIf dh6.Checked = True Then
                        game.djh.Text = 6
                        game.butter.Text = oh(5, 0)
                        game.syuturui.Text = oh(5, 4)
                        game.tyouda.Text = oh(5, 5)
                        game.daritu.Text = oh(5, 6)
                        game.sansin.Text = oh(5, 7)
                        game.nsyuturui.Text = oh(6, 4)
                        game.ntyouda.Text = oh(6, 5)
                    ElseIf dh7.Checked = True Then
                        game.djh.Text = 7
                        game.butter.Text = oh(6, 0)
                        game.syuturui.Text = oh(6, 4)
                        game.tyouda.Text = oh(6, 5)
                        game.daritu.Text = oh(6, 6)
                        game.sansin.Text = oh(6, 7)
                        game.nsyuturui.Text = oh(7, 4)
                        game.ntyouda.Text = oh(7, 5)
                    ElseIf dh8.Checked = True Then
                        game.djh.Text = 8
                        game.butter.Text = oh(7, 0)
                        game.syuturui.Text = oh(7, 4)
                        game.tyouda.Text = oh(7, 5)
                        game.daritu.Text = oh(7, 6)
                        game.sansin.Text = oh(7, 7)
                        game.nsyuturui.Text = oh(8, 4)
                        game.ntyouda.Text = oh(8, 5)
                    ElseIf dh9.Checked = True Then
                        ' Home slot 9 also wraps, so the next batter figures come from row 0.
                        game.djh.Text = 9
                        game.butter.Text = oh(8, 0)
                        game.syuturui.Text = oh(8, 4)
                        game.tyouda.Text = oh(8, 5)
                        game.daritu.Text = oh(8, 6)
                        game.sansin.Text = oh(8, 7)
                        game.nsyuturui.Text = oh(0, 4)
                        game.ntyouda.Text = oh(0, 5)
                    End If
                    ' The visitor side is fielding here, so only its slot number goes to djv.
                    If dv1.Checked = True Then
                        game.djv.Text = 1
                    ElseIf dv2.Checked = True Then
                        game.djv.Text = 2
                    ElseIf dv3.Checked = True Then
                        game.djv.Text = 3
                    ElseIf dv4.Checked = True Then
                        game.djv.Text = 4
                    ElseIf dv5.Checked = True Then
                        game.djv.Text = 5
                    ElseIf dv6.Checked = True Then
                        game.djv.Text = 6
                    ElseIf dv7.Checked = True Then
                        game.djv.Text = 7
                    ElseIf dv8.Checked = True Then
                        game.djv.Text = 8
                    ElseIf dv9.Checked = True Then
                        game.djv.Text = 9
                    End If
                End If

                ' Without DH, the switch happens only when both pitchers were found in their
                ' orders. After the warning above, this form stays open even though the game
                ' fields were already filled. With DH, the switch always happens once the earlier
                ' checks pass, and kekka is set first in both cases.
                If dhari.Checked = False Then
                    If pvari = 1 And phari = 1 Then
                        game.kekka.Text = "プレイ！"
                        game.Location = Me.Location
                        game.Show()
                        Me.Hide()
                    End If
                Else
                    game.kekka.Text = "プレイ！"
                    game.Location = Me.Location
                    game.Show()
                    Me.Hide()
                End If

            End If

        End If
    End Sub
End Class
