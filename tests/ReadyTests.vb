''' <summary>
''' Tests the pre-match window ready on a roster where V4 has 出塁率 400, so its value can be followed.
''' Lineups fills both orders with players 1 to 9 of each team and leaves the last slot selected;
''' moti returns to the title. bigin hands the match its innings, team names, slots, the home
''' pitcher's rates and the batter's. With ining5, ee and slot 3, kitei and entyo are 5, V3 bats and
''' V4's 400 becomes the next batter's 出塁率. Starting is refused while a slot is empty, while 任意
''' innings lacks a number, or, without DH, until VP and HP are in the orders.
''' </summary>
Public Class ReadyTests
    Sub New()
        Reset()
        Roster(1, 2, 3, 4, 5, 6, 7)
        Player(3).DPSyutu = 400
    End Sub

    <Fact>
    Sub OrderIsBuiltByRepeatedClicksAndMenuIsReachedAgain()
        Lineups()
        Assert.Equal({"ready"}, Shown())
        Assert.Equal({"V", "H"}, F.ready.vteamname.Items.Cast(Of String))
        Assert.Equal({"V1", "V2", "V3", "V4", "V5", "V6", "V7", "V8", "V9"}, F.ready.orderv.Items.Cast(Of String))
        Assert.Equal({"H1", "H2", "H3", "H4", "H5", "H6", "H7", "H8", "H9"}, F.ready.orderh.Items.Cast(Of String))
        Assert.Equal(8, F.ready.orderv.SelectedIndex)
        Assert.Equal({"V4", "400", "5", "4", "7"}, {ov(3, 0), ov(3, 4), ov(3, 5), ov(3, 6), ov(3, 7)})
        Assert.Equal({"H9", "HP", "1", "2", "3"}, {oh(8, 0), oh(9, 0), oh(9, 1), oh(9, 2), oh(9, 3)})
        F.ready.moti.PerformClick()
        Assert.Equal({"title"}, Shown())
    End Sub

    <Fact>
    Sub StartTakesInningsSlotsAndTheBatter()
        Lineups()
        F.ready.ining5.Checked = True
        F.ready.ee.Checked = True
        F.ready.dv3.Checked = True
        Assert.Empty(Press(F.ready.bigin))
        Assert.Equal({"game"}, Shown())
        With F.game
            Assert.Equal({"5", "5", "V", "H"}, {.kitei.Text, .entyo.Text, .TNv.Text, .TNh.Text})
            Assert.Equal({"3", "1", "プレイ！"}, {.djv.Text, .djh.Text, .kekka.Text})
            Assert.Equal({"HP", "1", "2", "3"}, {.picher.Text, .dsansin.Text, .hityouda.Text, .yosikyu.Text})
            Assert.Equal({"V3", "6", "5", "4", "7", "400"}, {.butter.Text, .syuturui.Text, .tyouda.Text, .daritu.Text, .sansin.Text, .nsyuturui.Text})
        End With
    End Sub

    <Fact>
    Sub StartRefusesIncompleteOrdersAndAPitcherOutsideTheOrderWithoutDH()
        Lineups()
        oh(4, 0) = ""
        Assert.Equal({"オーダーか投手が完全に設定されていません。"}, Press(F.ready.bigin))
        oh(4, 0) = "H5"
        F.ready.iningnini.Checked = True
        Assert.Equal({"規定イニング数を任意に設定する場合は、イニング数を入力してください。"}, Press(F.ready.bigin))
        F.ready.ining9.Checked = True
        F.ready.dhari.Checked = False
        Assert.Equal({"ＤＨなしの場合はオーダーにピッチャーを入れてください。"}, Press(F.ready.bigin))
        Assert.Equal({"ready"}, Shown())
        F.ready.orderv.SelectedIndex = 8
        F.ready.fselectv.SelectedItem = "VP"
        F.ready.oinv.PerformClick()
        F.ready.orderh.SelectedIndex = 8
        F.ready.fselecth.SelectedItem = "HP"
        F.ready.oinh.PerformClick()
        Assert.Empty(Press(F.ready.bigin))
        Assert.Equal({"game"}, Shown())
    End Sub
End Class
