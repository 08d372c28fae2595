''' <summary>The equation solver as the study program opens it: 数学 → 小工具 → 解方程工具.</summary>
Public Class SolveEquationTests
    Implements IDisposable

    ''' <summary>
    ''' A fresh solver for each test, opened through FrmMain's 小工具 menu.
    ''' </summary>
    ReadOnly Solver As Form

    Public Sub New()
        Solver = OpenTool("解方程工具ToolStripMenuItem", "SolveEquation")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub

    ''' <summary>Types aX^2+bX=c into the boxes, clicks BtnSolve1 and returns its dialogs.</summary>
    Private Function Solve1(a As String, b As String, c As String) As List(Of String)
        Find(Of TextBox)(Solver, "TxtSqr").Text = a
        Find(Of TextBox)(Solver, "TxtOnce").Text = b
        Find(Of TextBox)(Solver, "TxtConst").Text = c
        Return Answer(Sub() Find(Of Button)(Solver, "BtnSolve1").PerformClick())
    End Function

    Private Function Shown(name As String) As String
        Return Find(Of TextBox)(Solver, name).Text
    End Function

    ''' <summary>
    ''' Example rows: 1,-3,-2 is X²-3X=-2, with roots 2 and 1. For 0,2,6 the equation is linear,
    ''' 2X=6, giving 3 with TxtResultX2 left empty. Results carry a leading space, as the program
    ''' shows them.
    ''' </summary>
    <Theory>
    <InlineData("1", "-3", "-2", " 2", " 1")>
    <InlineData("0", "2", "6", " 3", "")>
    <InlineData("2", "0", "8", " 2", "")>
    Public Sub Solve1FindsRealRoots(a As String, b As String, c As String, x1 As String, x2 As String)
        Assert.Empty(Solve1(a, b, c))
        Assert.Equal(x1, Shown("TxtResultX1"))
        Assert.Equal(x2, Shown("TxtResultX2"))
    End Sub

    <Fact>
    Public Sub Solve1WarnsAndClearsEarlierAnswer()
        ' Gives the result boxes an answer first, so the later checks show that each warning
        ' clears it.
        Solve1("1", "-3", "-2")
        Assert.Equal({"语数英理化生小知识|不能一次项和二次项系数都为零"}, Solve1("0", "0", "5"))
        Assert.Equal("", Shown("TxtResultX1"))
        ' X²=-4 has no real root. In the next case, X²+X+1=0, the discriminant is 1-4=-3.
        Assert.Equal({"语数英理化生小知识|方程无实根！"}, Solve1("1", "0", "-4"))
        Assert.Equal({"语数英理化生小知识|方程无实根！"}, Solve1("1", "1", "-1"))
        Assert.Equal("", Shown("TxtResultX2"))
    End Sub

    <Fact>
    Public Sub Solve2SolvesLinearPairAndWarnsOnParallelAndAllZero()
        Dim boxes = {"Txtx1", "Txty1", "TxtConst1", "Txtx2", "Txty2", "TxtConst2"}
        ' x+y=3 and x-y=1, giving x=2 and y=1.
        Dim values = {"1", "1", "3", "1", "-1", "1"}
        For i = 0 To 5
            Find(Of TextBox)(Solver, boxes(i)).Text = values(i)
        Next
        Assert.Empty(Answer(Sub() Find(Of Button)(Solver, "BtnSolve2").PerformClick()))
        Assert.Equal(" 2", Shown("TxtResultx"))
        Assert.Equal(" 1", Shown("TxtResulty"))
        ' Changes the second equation to 2x+2y=1, which has the same slope as x+y=3 (1·2-1·2=0),
        ' so there is no unique solution.
        Find(Of TextBox)(Solver, "Txtx2").Text = "2"
        Find(Of TextBox)(Solver, "Txty2").Text = "2"
        Assert.Equal({"语数英理化生小知识|方程组没有唯一解！"}, Answer(Sub() Find(Of Button)(Solver, "BtnSolve2").PerformClick()))
        Assert.Equal("", Shown("TxtResulty"))
        ' With every coefficient and constant zero, the solver gives a separate warning.
        For Each box In boxes
            Find(Of TextBox)(Solver, box).Text = "0"
        Next
        Assert.Equal({"语数英理化生小知识|不能x,y与常数的系数都相等或者为0！"}, Answer(Sub() Find(Of Button)(Solver, "BtnSolve2").PerformClick()))
        Assert.Equal("", Shown("TxtResultx"))
    End Sub
End Class
