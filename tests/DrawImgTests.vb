''' <summary>
''' The function plotter as the study program opens it (数学 → 小工具 → 绘制常用函数). Curves are drawn
''' on the window, so the tests read them back from the screen, in the form's client pixels.
''' </summary>
Public Class DrawImgTests
    Implements IDisposable

    ''' <summary>
    ''' The DrawImg window under test. xUnit builds a new instance of this class for each test, so
    ''' every test starts with a fresh study program and a freshly opened plotter.
    ''' </summary>
    ReadOnly Plot As Form

    Public Sub New()
        ' OpenTool answers FrmMain's start-up dialogs with OK, clicks this 小工具 menu item, and
        ' picks up the window that the click opened by its form Name.
        Plot = OpenTool("绘制常用函数ToolStripMenuItem", "DrawImg")
        ' Top left, clear of the prompts in the middle of the screen: a closing prompt repaints the
        ' part of the window it covered, which wipes what was drawn there.
        Plot.Location = Point.Empty
    End Sub

    ''' <summary>
    ''' Disposes every open form, the FrmMain behind the plotter included, so no window or drawing
    ''' carries over into the next test.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub

    ''' <summary>Clicks the curve label name and answers its prompts with values, in turn.</summary>
    Private Function Draw(name As String, ParamArray values As String()) As List(Of String)
        ' Each value is sent as an "OK:" reply, so it is typed into the prompt that asks for it,
        ' in order. The list returned holds "title|message" for each dialog the click opened.
        Return Answer(Sub() Raise(Find(Of Label)(Plot, name), "Click"), values.Select(Function(v) "OK:" & v).ToArray())
    End Function

    ''' <summary>What the screen shows of the form's client area below the 100 px group box.</summary>
    Private Function Shot() As Bitmap
        ' Pumps messages a few times with short pauses so the curve's painting reaches the screen
        ' before it is copied. Without this the capture can still show the earlier picture.
        For i = 1 To 5
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Next
        ' The screen position of client point (0,0). Copying from there makes bitmap pixel (x,y)
        ' the same as client pixel (x,y), which all the coordinates in these tests rely on.
        Dim origin = Plot.PointToScreen(Point.Empty)
        ' 620 × 600 covers x 0–619 and y 0–599, the whole range that SameBelowGroupBox compares.
        Dim image As New Bitmap(620, 600)
        Using g = Graphics.FromImage(image)
            g.CopyFromScreen(origin, Point.Empty, image.Size)
        End Using
        Return image
    End Function

    Private Function IsBlack(image As Bitmap, x As Integer, y As Integer) As Boolean
        ' Compares ARGB values rather than Colors, because Color equality also compares the
        ' colour's name. A pixel read from a bitmap is never the named Color.Black, even when it
        ' has the same value.
        Return image.GetPixel(x, y).ToArgb() = Color.Black.ToArgb()
    End Function

    Private Function SameBelowGroupBox(a As Bitmap, b As Bitmap) As Boolean
        For x = 0 To 619
            ' Starts at row 101, so the group box strip (rows 0–100) is left out of the
            ' comparison.
            For y = 101 To 599
                ' Both Colors come from GetPixel and so carry no names, which makes a direct
                ' comparison enough here.
                If a.GetPixel(x, y) <> b.GetPixel(x, y) Then Return False
            Next
        Next
        Return True
    End Function

    <Fact>
    Public Sub LinearFunctionDrawsThroughItsPointsAndClearRestoresGrid()
        ' The untouched grid is the baseline that both the blank-pixel check and the comparison
        ' after clearing are measured against.
        Dim grid = Shot()
        Assert.False(IsBlack(grid, 330, 250))
        ' Answers the slope prompt with 2 and the intercept prompt with 1.
        Draw("ImgOnce", "2", "1")
        Assert.True(IsBlack(Shot(), 330, 250))
        Find(Of Button)(Plot, "BtnClear").PerformClick()
        ' After BtnClear, every pixel below the group box must match the grid taken before
        ' drawing.
        Assert.True(SameBelowGroupBox(grid, Shot()))
    End Sub

    <Fact>
    Public Sub LinearFunctionWithZeroSlopeDrawsHorizontalLineAtB()
        ' Checks the pixel is not black before drawing, so the later black reading can only come
        ' from the new line.
        Assert.False(IsBlack(Shot(), 45, 280))
        Draw("ImgOnce", "0", "2")
        Dim image = Shot()
        Assert.True(IsBlack(image, 45, 280))
        ' A black pixel near both the left edge and the right edge of the same row shows the line
        ' runs horizontally across the width.
        Assert.True(IsBlack(image, 600, 280))
    End Sub

    <Fact>
    Public Sub CircleDrawsThroughItsRadius()
        Assert.False(IsBlack(Shot(), 360, 340))
        Draw("ImgCircle", "2", "0", "0")
        Assert.True(IsBlack(Shot(), 360, 340))
    End Sub

    <Fact>
    Public Sub HyperbolaWithOtherAxisWarnsAndDrawsNothing()
        Dim grid = Shot()
        ' "z" names neither axis. The test takes the last dialog as the warning, and the later
        ' comparison shows that nothing was drawn after it.
        Dim dialogs = Draw("ImgDouzig", "z", "1", "1")
        Assert.Equal("警告|错误输入", dialogs.Last())
        Assert.True(SameBelowGroupBox(grid, Shot()))
    End Sub

    <Fact>
    Public Sub HyperbolaWithAxisYHasAsymptotesBOverA()
        ' With a=1 and b=2, the test expects black at (330,255) and nothing at (330,278), which is
        ' how it tells slope b/a from a/b.
        Assert.False(IsBlack(Shot(), 330, 255))
        Draw("ImgDouzig", "y", "1", "2")
        Dim image = Shot()
        Assert.True(IsBlack(image, 330, 255))
        Assert.False(IsBlack(image, 330, 278))
    End Sub

    <Fact>
    Public Sub TitleFollowsMouseBelowGroupBox()
        ' Moves the mouse to client point (330,310), below the group box, which puts the
        ' coordinates in the title. At y=50, inside the group box strip, the title goes back to
        ' its plain text.
        Raise(Plot, "MouseMove", New MouseEventArgs(MouseButtons.None, 0, 330, 310, 0))
        Assert.Equal("绘制常用函数或方程图像( 1, 1)", Plot.Text)
        Raise(Plot, "MouseMove", New MouseEventArgs(MouseButtons.None, 0, 330, 50, 0))
        Assert.Equal("绘制常用函数或方程图像", Plot.Text)
    End Sub

    <Fact>
    Public Sub NaNTextOrCancelledCoefficientIsAskedAgain()
        ' "NaN" is rejected and asked for again, so three answers produce three prompts, and the
        ' line is still drawn from 2 and 1.
        Assert.Equal(3, Draw("ImgOnce", "2", "NaN", "1").Count)
        Assert.True(IsBlack(Shot(), 330, 250))
        Find(Of Button)(Plot, "BtnClear").PerformClick()
        ' Calls Answer directly because Draw can only send "OK:" replies. Both the bad text and
        ' the Cancel are followed by a new prompt, which gives four dialogs.
        Assert.Equal(4, Answer(Sub() Raise(Find(Of Label)(Plot, "ImgOnce"), "Click"), "OK:abc", "Cancel", "OK:2", "OK:1").Count)
        Assert.True(IsBlack(Shot(), 330, 250))
        Find(Of Button)(Plot, "BtnClear").PerformClick()
        ' The first coefficient, "NaN", is asked for again, so three real answers take four
        ' prompts in all.
        Assert.Equal(4, Draw("ImgInver", "NaN", "1", "1", "0").Count)
        Assert.True(IsBlack(Shot(), 330, 310))
    End Sub

    <Fact>
    Public Sub CalculatorStartsCalcExeOnPath()
        ' A fresh folder name for each run, so a folder left over from an earlier run never
        ' clashes with this one.
        Dim folder = Path.Combine(Path.GetTempPath(), "calc-test-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Dim marker = Path.Combine(folder, "started")
        Dim calc = Path.Combine(folder, "CALC.EXE")
        ' A shell script named CALC.EXE that only creates the marker file. The marker appearing is
        ' the proof that the button started whatever CALC.EXE the PATH resolves to. Depends on
        ' /bin/sh and chmod being present.
        File.WriteAllText(calc, "#!/bin/sh" & vbLf & "touch '" & marker & "'" & vbLf)
        Process.Start("chmod", "+x " & calc).WaitForExit()
        Dim searchPath = Environment.GetEnvironmentVariable("PATH")
        ' Putting the folder first in PATH makes this CALC.EXE win over any other one on the
        ' system.
        Environment.SetEnvironmentVariable("PATH", folder & Path.PathSeparator & searchPath)
        Try
            Find(Of Button)(Plot, "BtnCalc").PerformClick()
            ' Starting the process is asynchronous, so the test polls for up to 50 × 100 ms = 5 s.
            For i = 1 To 50
                If File.Exists(marker) Then Exit For
                Threading.Thread.Sleep(100)
            Next
            Assert.True(File.Exists(marker))
        Finally
            Environment.SetEnvironmentVariable("PATH", searchPath)
            Directory.Delete(folder, True)
        End Try
    End Sub
End Class
