Imports System.IO
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the tests share: the program's default forms, a clean start, a small roster and message
''' boxes answered by a timer, as a user clicks them.
''' </summary>
Module Ui
    ReadOnly Property F As BaseBallSim.My.MyProject.MyForms
        Get
            Return BaseBallSim.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>The data folder under Mono with MONO_IOMAP=all.</summary>
    Public Const Dat As String = "/bassballsim/"

    ''' <summary>
    ''' Closes every window, empties the roster and both orders, removes the data files and starts
    ''' Rnd on a fixed seed.
    ''' </summary>
    Sub Reset()
        For Each fm As Form In Application.OpenForms.Cast(Of Form).ToArray()
            fm.Dispose()
        Next
        F.title = Nothing
        F.editmain = Nothing
        F.edit1 = Nothing
        F.sati = Nothing
        F.ready = Nothing
        F.game = Nothing
        Array.Clear(Player, 0, Player.Length)
        Array.Clear(TeamName, 0, TeamName.Length)
        Array.Clear(ov, 0, ov.Length)
        Array.Clear(oh, 0, oh.Length)
        For Each n As String In {"dat.txt", "gamedat.txt", "resultdat.rtf"}
            File.Delete(Dat & n)
        Next
        Draws(0)
    End Sub

    ''' <summary>
    ''' Teams V and H, each with batters V1 to V9 (H1 to H9) and pitcher VP (HP), all with the seven
    ''' rates in edit1's order: 奪三振率, 被長打率, 与四球率, 打率, 長打確率, 出塁率, 三振率.
    ''' </summary>
    Sub Roster(ByVal ParamArray r() As Integer)
        Dim i As Integer = 0
        For Each t As String In {"V", "H"}
            TeamName(i \ 10) = t
            For Each n As String In {"1", "2", "3", "4", "5", "6", "7", "8", "9", "P"}
                Player(i) = New PData With {.DPTeam = t, .DPName = t & n, .DPDK = r(0), .DPHityo = r(1), .DPYosi = r(2), _
                                            .DPDa = r(3), .DPTyo = r(4), .DPSyutu = r(5), .DPK = r(6)}
                i = i + 1
            Next
        Next
    End Sub

    ''' <summary>
    ''' From the menu's 試合モード, as a user does: V at H, pitchers VP and HP, batting orders 1 to
    ''' 9 with ←入れ替え, DH on.
    ''' </summary>
    Sub Lineups()
        F.title.Show()
        F.title.siai.PerformClick()
        With F.ready
            .vteamname.SelectedItem = "V"
            .hteamname.SelectedItem = "H"
            .Pselectv.SelectedItem = "VP"
            .Pselecth.SelectedItem = "HP"
            For i As Integer = 1 To 9
                .fselectv.SelectedItem = "V" & i
                .oinv.PerformClick()
                .fselecth.SelectedItem = "H" & i
                .oinh.PerformClick()
            Next
            .dhari.Checked = True
        End With
    End Sub

    ''' <summary>Lineups, then 設定終了.</summary>
    Sub Play()
        Lineups()
        Press(F.ready.bigin)
    End Sub

    Sub Pitch(ByVal n As Integer)
        For i As Integer = 1 To n
            F.game.nageru.PerformClick()
        Next
    End Sub

    ''' <summary>
    ''' Starts Rnd again on seed and returns its first n draws of Int(Rnd() * 1000), which the next
    ''' pitches then meet.
    ''' </summary>
    Function Draws(ByVal n As Integer, Optional ByVal seed As Integer = 7) As Integer()
        Dim r(n - 1) As Integer
        Rnd(-1)
        Randomize(seed)
        For i As Integer = 0 To n - 1
            r(i) = Int(Rnd() * 1000)
        Next
        Rnd(-1)
        Randomize(seed)
        Return r
    End Function

    ''' <summary>The names of the visible windows.</summary>
    Function Shown() As String()
        Return Application.OpenForms.Cast(Of Form).Where(Function(fm) fm.Visible).Select(Function(fm) fm.Name).ToArray()
    End Function

    ''' <summary>
    ''' Clicks b and answers each message box that it opens with the button captioned answer;
    ''' returns their texts.
    ''' </summary>
    Function Press(ByVal b As Button, Optional ByVal answer As String = "OK") As List(Of String)
        Dim said As New List(Of String)
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               For Each fm As Form In Application.OpenForms
                                   If fm.GetType().Name = "MessageBoxForm" Then
                                       said.Add(fm.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(fm))
                                       CType(fm.Controls.Cast(Of Control).First(Function(c) c.Text = answer), Button).PerformClick()
                                       Return
                                   End If
                               Next
                           End Sub
        t.Start()
        b.PerformClick()
        t.Dispose()
        Return said
    End Function
End Module
