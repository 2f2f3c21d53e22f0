''' <summary>
''' Tests the search window sati, reached from edit mode, on a roster where V1 has 打率 300 and H1 has
''' 0, against 4 for everyone else. Name search lists the players whose names contain the text, with
''' team and seven rates, then clears the box. A blank box asks first: Cancel keeps the old rows and
''' OK lists everyone. Rate search compares wari with the stored value, at least by default and at
''' most with ika, then resets wari to 0; an unknown item empties all columns. Team search lists one
''' team, the eight columns keep one row selected together, and modo returns to edit mode.
''' </summary>
Public Class SearchTests
    Sub New()
        Reset()
        Roster(1, 2, 3, 4, 5, 6, 7)
        Player(0).DPDa = 300
        Player(10).DPDa = 0
        F.title.Show()
        F.title.goedit.PerformClick()
        F.editmain.kensaku.PerformClick()
    End Sub

    Private Function Columns() As ListBox()
        With F.sati
            Return {.pns, .dss, .hityos, .yosis, .das, .tyos, .syutus, .ss}
        End With
    End Function

    ''' <summary>The eight result columns, row by row.</summary>
    Private Function Rows() As String()
        Return Enumerable.Range(0, F.sati.pns.Items.Count).Select(Function(i) String.Join(" ", Columns().Select(Function(c) c.Items(i)))).ToArray()
    End Function

    <Fact>
    Sub NameSearchListsPartMatchesOnARosterNotReadFromAFile()
        Assert.Equal({"sati"}, Shown())
        F.sati.yoname.Text = "1"
        Assert.Equal({"検索が終わりました。"}, Press(F.sati.ns))
        Assert.Equal({"V1　(V) 1 2 3 300 5 6 7", "H1　(H) 1 2 3 0 5 6 7"}, Rows())
        Assert.Equal("", F.sati.yoname.Text)
    End Sub

    <Fact>
    Sub BlankNameListsEveryoneOnlyAfterOk()
        F.sati.yoname.Text = "V"
        Press(F.sati.ns)
        Assert.Equal("検索する文字列を入力しない場合、全選手を表示しますがよろしいですか？", Press(F.sati.ns, "Cancel")(0))
        Assert.Equal(10, Rows().Length)
        Assert.Equal(2, Press(F.sati.ns).Count)
        Assert.Equal(5001, Rows().Length)
    End Sub

    <Fact>
    Sub RateSearchTakesAtLeastOrAtMost()
        F.sati.komoku.Text = "打率"
        F.sati.wari.Text = "5"
        Press(F.sati.Button1)
        Assert.Equal({"V1(V) 1 2 3 300 5 6 7"}, Rows())
        Assert.Equal("0", F.sati.wari.Text)
        F.sati.ika.Checked = True
        F.sati.wari.Text = "4"
        Press(F.sati.Button1)
        Assert.Equal(19, Rows().Length)
        Assert.Contains("H1(H) 1 2 3 0 5 6 7", Rows())
    End Sub

    <Fact>
    Sub UnknownRateItemEmptiesTheLists()
        F.sati.komoku.Text = "球速"
        Assert.Equal({"項目名が間違っています。コンボボックスの中から選択してください。"}, Press(F.sati.Button1))
        Assert.Empty(Rows())
    End Sub

    <Fact>
    Sub TeamSearchRowsSelectTogetherAndBackToTheEditor()
        F.sati.stn.SelectedItem = "H"
        Press(F.sati.sts)
        Assert.Equal(10, Rows().Length)
        Assert.Equal("H1　(H)", F.sati.pns.Items(0))
        Dim cols() As ListBox = Columns()
        For i As Integer = 0 To 7
            cols(i).SelectedIndex = i
            Assert.Equal({i}, cols.Select(Function(c) c.SelectedIndex).Distinct())
        Next
        F.sati.modo.PerformClick()
        Assert.Equal({"editmain"}, Shown())
    End Sub
End Class
