''' <summary>
''' Shares program-wide state as module globals that any code can read and write: a player table,
''' team names, and two 10-by-8 string grids.
''' </summary>
Module dataModule
    Public X As Integer
    Structure PData
        Dim DPTeam As String
        Dim DPName As String
        Dim DPDK As Integer
        Dim DPHityo As Integer
        Dim DPYosi As Integer
        Dim DPDa As Integer
        Dim DPTyo As Integer
        Dim DPSyutu As Integer
        Dim DPK As Integer
    End Structure
    ''' <summary>
    ''' Visual Basic array bounds are inclusive, so this holds 5001 entries (indices 0 through
    ''' 5000), and TeamName holds 101.
    ''' </summary>
    Public Player(5000) As PData
    Public TeamName(100) As String
    Public ov(9, 7), oh(9, 7) As String 'ov:垂直方向用，各ゲームに参加するチーム名　0:she  1:si  2:off(Hitta)','oh:水平方向用，各チームの出場選手名 6:d 7:K
End Module
