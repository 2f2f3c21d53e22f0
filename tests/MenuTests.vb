Imports System.Drawing
Imports System.Reflection

Public Class MenuTests
    Sub New()
        Reset()
    End Sub

    <Fact>
    Sub StartReadsTheRosterAndCyclesTheTitleColours()
        Roster(1, 2, 3, 4, 5, 6, 7)
        F.editmain.Show()
        ' The roster saved here is read back when the title is shown, after the arrays are
        ' cleared.
        Press(F.editmain.sebu)
        F.editmain.Dispose()
        Array.Clear(Player, 0, Player.Length)
        Array.Clear(TeamName, 0, TeamName.Length)
        F.title.Show()
        Assert.Equal({"title"}, Shown())
        Assert.Equal("V", TeamName(0))
        Assert.Equal("HP", Player(19).DPName)
        Assert.Equal(7, Player(19).DPK)
        ' Timer1_Tick is private, so it is called by reflection. Four ticks go Red, DarkRed,
        ' DimGray and back to Red, with Label6 matching Label5.
        Dim tick As MethodInfo = GetType(title).GetMethod("Timer1_Tick", BindingFlags.NonPublic Or BindingFlags.Instance)
        Dim seen As New List(Of Color)
        For i As Integer = 1 To 4
            tick.Invoke(F.title, {Nothing, Nothing})
            seen.Add(F.title.Label5.ForeColor)
            Assert.Equal(F.title.Label5.ForeColor, F.title.Label6.ForeColor)
        Next
        Assert.Equal({Color.Red, Color.DarkRed, Color.DimGray, Color.Red}, seen)
    End Sub

    <Fact>
    Sub QuitClosesEveryWindowEvenAfterThePlayerWindow()
        F.title.Show()
        F.title.goedit.PerformClick()
        F.editmain.newP.PerformClick()
        F.edit1.can.PerformClick()
        Press(F.editmain.editend)
        Assert.Equal({"title"}, Shown())
        ' No form stays open, even after edit1 was opened and cancelled.
        F.title.syuryo.PerformClick()
        Assert.Equal(0, Application.OpenForms.Count)
    End Sub

    <Fact>
    Sub ResumeWithoutASavedMatchSaysSo()
        F.title.Show()
        ' Without gamedat.txt, gameload shows one message and stays on the title.
        Assert.Equal({"セーブデータが存在しません。"}, Press(F.title.gameload))
        Assert.Equal({"title"}, Shown())
    End Sub
End Class
