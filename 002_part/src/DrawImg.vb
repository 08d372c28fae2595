''' <summary>
''' Plots functions and conic curves on a fixed grid where 30 pixels make one unit, math x = 0 is
''' pixel column 300 and math y = 0 is pixel row 340, so a point (x, y) lands at screen (300 + 30x,
''' 340 − 30y). The Paint handler and the clear button draw the same grid and labels. Each plot
''' button reads its coefficients through InputBox and InputNum, asking again for any entry InputNum
''' turns into NaN, then draws on a Graphics obtained from CreateGraphics. Most plotters sweep x_1
''' from 0 to 25 in 0.001 steps, use x_1 − 10 as the math x, negate the function value because
''' screen rows grow downward, and draw one short black line per step. Curves are not stored
''' anywhere, so a repaint runs only the Paint handler and shows the bare grid; the mouse handler
''' inverts the same mapping to show pointer coordinates in the title.
''' </summary>
Public Class DrawImg

    '鼠标移动事件
    '功能：在窗口标题动态显示当前位置
    '返回值：无
    Private Sub DrawImg_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        Dim X As Integer = e.X
        Dim Y As Integer = e.Y
        ' Rows above pixel 100 lie outside the grid, which starts at row 100, so only the plain
        ' caption is shown there.
        If Y > 100 Then
            ' X/30 − 10 and −((Y − 100)/30 − 8) invert the plot mapping, so the red axes at column
            ' 300 and row 340 read as 0; pointer (360, 280) gives (2, 2). Str puts a leading space
            ' before non-negative numbers, so the title shows "( 2, 2)".
            Me.Text = "绘制常用函数或方程图像" & "(" & Str(X / 30 - 10) & "," & Str(-((Y - 100) / 30 - 8)) & ")"
        Else
            Me.Text = "绘制常用函数或方程图像"
        End If
    End Sub

    '功能：初始化坐标轴，画十字交叉轴
    '返回值：无
    Private Sub DrawImg_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' The font is created on every paint and disposed at the end of the handler.
        Dim ft As New Font("Arial", 10, FontStyle.Regular)
        Dim i, j As Integer '　定义两个整数变量作为循环计数
        '　绘制网格
        For i = 0 To 620 Step 30
            If i <> 300 Then
                e.Graphics.DrawLine(Pens.LightGreen, i, 100, i, 620)  '　画浅绿色竖线
            Else
                e.Graphics.DrawLine(Pens.Red, i, 100, i, 620)         '　画红色竖线
            End If
        Next
        ' Rows 100, 130, …, 610 are drawn; row 340 is math y = 0 and is drawn red as the x axis,
        ' and since 340 − 100 = 240 = 8 × 30, eight units of positive y fit above it.
        For i = 100 To 620 Step 30
            If i <> 340 Then
                e.Graphics.DrawLine(Pens.LightGreen, 0, i, 620, i)    '　画浅绿色横线
            Else
                e.Graphics.DrawLine(Pens.Red, 0, i, 620, i)           '　画红色横线
            End If
        Next
        '　标注数字
        i = 0                       '　横轴起点
        j = 100                     '　纵轴起点
        '坐标窗口是绘图窗口去掉工具栏高度后的窗口 =  (-10,8)--(11,-9) 
        '　从－10开始，标注到10
        For x As Integer = -10 To 10
            ' Twenty-one labels from −10 to 10 go along row 340, one every 30 pixels from column
            ' 0, so the label "0" sits at column 300 on the y axis.
            e.Graphics.DrawString(CStr(x), ft, Brushes.Black, i, 340)
            i += 30
        Next
        '　从8开始，标注到-9　（这里程序如此处理：0即是x轴正方向的最大值，也是y轴负方向的最大值。在标注y轴负方向的最大值时，由于已经标注，所以这里需要避免标注两次为0的点。之所以最后标注y轴负方向的最大值，是因为在上一个For循环中已经标注。 ）
        For y As Integer = 8 To -9 Step -1
            ' Eighteen labels from 8 down to −9 go down column 300 from row 100 to row 610; 0 is
            ' skipped because the x-axis loop already wrote "0" at (300, 340).
            If y <> 0 Then e.Graphics.DrawString(CStr(y), ft, Brushes.Black, 300, j)
            j += 30
        Next
        ft.Dispose()

    End Sub

    '功能：清屏
    '返回值：无
    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ' Clear(White) paints over the whole drawing surface, removing every curve; the rest
        ' repeats the Paint handler's grid and label steps line for line, so any change to the
        ' grid has to be made in both places.
        Dim g As Graphics = Me.CreateGraphics()
        g.Clear(Color.White)    '　清屏
        Dim ft As New Font("Arial", 10, FontStyle.Regular)
        Dim i, j As Integer '　定义两个整数变量作为循环计数
        '　绘制网格
        For i = 0 To 620 Step 30
            If i <> 300 Then
                g.DrawLine(Pens.LightGreen, i, 100, i, 620)  '　画浅绿色竖线
            Else
                g.DrawLine(Pens.Red, i, 100, i, 620)         '　画红色竖线
            End If
        Next
        For i = 100 To 620 Step 30
            If i <> 340 Then
                g.DrawLine(Pens.LightGreen, 0, i, 620, i)    '　画浅绿色横线
            Else
                g.DrawLine(Pens.Red, 0, i, 620, i)           '　画红色横线
            End If
        Next
        '　标注数字
        i = 0                       '　横轴起点
        j = 100                     '　纵轴起点
        '坐标窗口是绘图窗口去掉工具栏高度后的窗口 =  (-10,8)--(11,-9) 
        '　从－10开始，标注到10
        For x As Integer = -10 To 10
            g.DrawString(CStr(x), ft, Brushes.Black, i, 340)
            i += 30
        Next
        '　从8开始，标注到-9　（这里程序如此处理：0即是x轴正方向的最大值，也是y轴负方向的最大值。在标注y轴负方向的最大值时，由于已经标注，所以这里需要避免标注两次为0的点。之所以最后标注y轴负方向的最大值，是因为在上一个For循环中已经标注。 ）
        For y As Integer = 8 To -9 Step -1
            If y <> 0 Then g.DrawString(CStr(y), ft, Brushes.Black, 300, j)
            j += 30
        Next
        ' Both the Graphics and the font are released once drawing ends; nothing drawn here is
        ' kept for later repaints.
        g.Dispose()
        ft.Dispose()
    End Sub

    '正弦函数A·sin(w·x+f)
    '功能：画正弦函数
    '返回值：无
    Private Sub ImgSin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImgSin.Click
        ' InputNum turns the InputBox text into a Single, and into NaN when it is not a number,
        ' such as the empty text that Cancel gives. The While repeats only while the value is
        ' neither <= 0 nor > 0, which holds only for NaN, so such an entry is asked again.
        Dim A As Single = InputNum(InputBox("请输入Asin(wx+f)中的A", "请输入系数", ""))
        While Not (A <= 0 Or A > 0)
            A = InputNum(InputBox("请输入Asin(wx+f)中的A", "请输入系数", ""))
        End While
        ' w scales the argument, so the period is 2π/|w| units; w = 2 repeats every π ≈ 3.14
        ' units, about 94 pixels.
        Dim w As Single = InputNum(InputBox("请输入Asin(wx+f)中的w", "请输入w", ""))
        While Not (w <= 0 Or w > 0)
            w = InputNum(InputBox("请输入Asin(wx+f)中的w", "请输入w", ""))
        End While
        ' f is in radians and shifts the curve left by f/w units, since sin(w·x + f) = sin(w·(x +
        ' f/w)).
        Dim fi As Single = InputNum(InputBox("请输入Asin(wx+f)中的弧度数f", "请输入f", ""))
        While Not (fi <= 0 Or fi > 0)
            fi = InputNum(InputBox("请输入Asin(wx+f)中的弧度数f", "请输入f", ""))
        End While
        Dim x_1, y_1 As Single
        Dim xx_1, yy_1 As Single
        ' Each plotter creates its own Graphics and disposes it after the loop; the curve exists
        ' only on screen and is lost when the form repaints.
        Dim g As Graphics = Me.CreateGraphics()
        x_1 = 0
        ' x_1 runs from 0 to 25 in steps of 0.001, i.e. math x from −10 to 15, giving about 25,000
        ' segments, all drawn on the one Graphics g. Screen x is 30·x_1, so everything past
        ' x_1 ≈ 20.7 falls right of the 620 px grid.
        While x_1 <= 25
            ' With A = 2, w = 1, f = 0, at math x = π/2 (x_1 ≈ 11.57) y_1 is −2, which maps to row
            ' 30·(−2) + 340 = 280, two units above the red axis.
            y_1 = -(A * Math.Sin(w * (x_1 - 10) + fi))         '　计算Y坐标,如果不加负号，图形会上下颠倒
            xx_1 = x_1 + 0.001
            yy_1 = -(A * Math.Sin(w * (xx_1 - 10) + fi))       '　计算对应的新点的Y坐标
            x_1 = x_1 + 0.001
            ' Screen x is 30·x_1 and screen y is 30·y_1 + 340, the plot mapping with the grid
            ' origin at pixel (300, 340).
            g.DrawLine(Pens.Black, 30 * x_1, 30 * y_1 + 340, 30 * xx_1, 30 * yy_1 + 340)
        End While
        g.Dispose()
    End Sub

    '余弦函数a·cos(w·x+f)
    '功能：画余弦函数
    '返回值：无
    Private Sub ImgCos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImgCos.Click
        Dim A As Single = InputNum(InputBox("请输入Acos(wx+f)中的A", "请输入系数", ""))
        While Not (A <= 0 Or A > 0)
            A = InputNum(InputBox("请输入Acos(wx+f)中的A", "请输入系数", ""))
        End While
        Dim w As Single = InputNum(InputBox("请输入Acos(wx+f)中的w", "请输入w", ""))
        While Not (w <= 0 Or w > 0)
            w = InputNum(InputBox("请输入Acos(wx+f)中的w", "请输入w", ""))
        End While
        Dim fi As Single = InputNum(InputBox("请输入Acos(wx+f)中的弧度数f", "请输入f", ""))
        While Not (fi <= 0 Or fi > 0)
            fi = InputNum(InputBox("请输入Acos(wx+f)中的弧度数f", "请输入f", ""))
        End While
        Dim x_1, y_1 As Single
        Dim xx_1, yy_1 As Single
        Dim g As Graphics = Me.CreateGraphics()
        x_1 = 0
        ' Same sweep as the sine plot: x_1 from 0 to 25 by 0.001 stands for math x from −10 to 15,
        ' evaluated as A·cos(w·(x_1 − 10) + f).
        While x_1 <= 25
            ' For A = 1, w = 1, f = 0 at x_1 = 10, cos 0 = 1 so y_1 = −1 and the point is drawn at
            ' row 310.
            y_1 = -(A * Math.Cos(w * (x_1 - 10) + fi))         '　计算Y坐标,如果不加负号，图形会上下颠倒
            xx_1 = x_1 + 0.001
            yy_1 = -(A * Math.Cos(w * (xx_1 - 10) + fi))       '　计算对应的新点的Y坐标
            x_1 = x_1 + 0.001
            g.DrawLine(Pens.Black, 30 * x_1, 30 * y_1 + 340, 30 * xx_1, 30 * yy_1 + 340)
        End While
        g.Dispose()
    End Sub
    ''' <summary>
    ''' Reads A, w and f like the sine plot, then samples A·tan(w·x + f) over math x from −10 to 15.
    ''' </summary>
    Private Sub ImgTan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImgTan.Click
        Dim A As Single = InputNum(InputBox("请输入ATan(wx+f)中的A", "请输入系数", ""))
        While Not (A <= 0 Or A > 0)
            A = InputNum(InputBox("请输入ATan(wx+f)中的A", "请输入系数", ""))
        End While
        Dim w As Single = InputNum(InputBox("请输入ATan(wx+f)中的w", "请输入w", ""))
        While Not (w <= 0 Or w > 0)
            w = InputNum(InputBox("请输入ATan(wx+f)中的w", "请输入w", ""))
        End While
        Dim fi As Single = InputNum(InputBox("请输入ATan(wx+f)中的弧度数f", "请输入f", ""))
        While Not (fi <= 0 Or fi > 0)
            fi = InputNum(InputBox("请输入ATan(wx+f)中的弧度数f", "请输入f", ""))
        End While
        Dim x_1, y_1 As Single
        Dim xx_1, yy_1 As Single
        Dim g As Graphics = Me.CreateGraphics()
        x_1 = 0
        While x_1 <= 25
            ' Near w·x + f = π/2 + kπ Math.Tan returns very large magnitudes, so the samples on
            ' either side of such a point map far above and below the grid.
            y_1 = -(A * Math.Tan(w * (x_1 - 10) + fi))         '　计算Y坐标,如果不加负号，图形会上下颠倒
            xx_1 = x_1 + 0.001
            yy_1 = -(A * Math.Tan(w * (xx_1 - 10) + fi))       '　计算对应的新点的Y坐标
            x_1 = x_1 + 0.001
            g.DrawLine(Pens.Black, 30 * x_1, 30 * y_1 + 340, 30 * xx_1, 30 * yy_1 + 340)
        End While
        g.Dispose()
    End Sub
    ''' <summary>
    ''' Plots the quadratic a·x² + b·x + c from three coefficients read in that order.
    ''' </summary>
    Private Sub ImgSqr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImgSqr.Click
        Dim a As Single = InputNum(InputBox("请输入二次项系数", "请输入系数", ""))
        While Not (a <= 0 Or a > 0)
            a = InputNum(InputBox("请输入二次项系数", "请输入系数", ""))
        End While
        Dim b As Single = InputNum(InputBox("请输入一次项系数", "请输入系数", ""))
        While Not (b <= 0 Or b > 0)
            b = InputNum(InputBox("请输入一次项系数", "请输入系数", ""))
        End While
        Dim c As Single = InputNum(InputBox("请输入常数项", "请输入常数项", ""))
        While Not (c <= 0 Or c > 0)
            c = InputNum(InputBox("请输入常数项", "请输入常数项", ""))
        End While
        Dim x_1, y_1 As Single
        Dim xx_1, yy_1 As Single
        Dim g As Graphics = Me.CreateGraphics()
        ' x_1 is never set here; a VB local Single starts at 0, so the sweep begins at math x =
        ' −10 as in the sine plot.
        While x_1 <= 25
            ' With a = 1, b = 0, c = −4 the value at math x = 2 (x_1 = 12) is 0, so the curve
            ' crosses the red axis at column 360.
            y_1 = -(a * Math.Pow(x_1 - 10, 2) + b * (x_1 - 10) + c)         '　计算Y坐标,如果不加负号，图形会上下颠倒
            xx_1 = x_1 + 0.001
            yy_1 = -(a * Math.Pow(xx_1 - 10, 2) + b * (xx_1 - 10) + c)       '　计算对应的新点的Y坐标
            x_1 = x_1 + 0.001
            g.DrawLine(Pens.Black, 30 * x_1, 30 * y_1 + 340, 30 * xx_1, 30 * yy_1 + 340)       '　画曲线
        End While
        g.Dispose()
    End Sub

    '三次函数a·(x^3)+b·(x^2)+c·(x)+d
    '功能：画三次函数
    '返回值：无
    Private Sub ImgThr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImgThr.Click
        Dim a As Single = InputNum(InputBox("请输入三次项系数", "请输入系数", ""))
        While Not (a <= 0 Or a > 0)
            a = InputNum(InputBox("请输入三次项系数", "请输入系数", ""))
        End While
        Dim b As Single = InputNum(InputBox("请输入二次项系数", "请输入系数", ""))
        While Not (b <= 0 Or b > 0)
            b = InputNum(InputBox("请输入二次项系数", "请输入系数", ""))
        End While
        Dim c As Single = InputNum(InputBox("请输入一次项系数", "请输入系数", ""))
        While Not (c <= 0 Or c > 0)
            c = InputNum(InputBox("请输入一次项系数", "请输入系数", ""))
        End While
        Dim d As Single = InputNum(InputBox("请输入常数项", "请输入常数项", ""))
        While Not (d <= 0 Or d > 0)
            d = InputNum(InputBox("请输入常数项", "请输入常数项", ""))
        End While
        Dim x_1, y_1 As Single
        Dim xx_1, yy_1 As Single
        Dim g As Graphics = Me.CreateGraphics()
        ' x_1 again starts at its default 0; the cubic is evaluated at math x = x_1 − 10 through
        ' Math.Pow.
        While x_1 <= 25
            ' With a = 1 and b = c = d = 0, x_1 = 11 gives x = 1, y_1 = −1, row 310.
            y_1 = -(a * Math.Pow(x_1 - 10, 3) + b * Math.Pow(x_1 - 10, 2) + c * (x_1 - 10) + d)         '　计算Y坐标,如果不加负号，图形会上下颠倒
            xx_1 = x_1 + 0.001
            yy_1 = -(a * Math.Pow(xx_1 - 10, 3) + b * Math.Pow(xx_1 - 10, 2) + c * (xx_1 - 10) + d)       '　计算对应的新点的Y坐标
            x_1 = x_1 + 0.001
            g.DrawLine(Pens.Black, 30 * x_1, 30 * y_1 + 340, 30 * xx_1, 30 * yy_1 + 340)
        End While
        g.Dispose()
    End Sub

    '以自然对数e为底的对数函数n·ln(x)
    '功能：画以自然对数e为底的对数函数
    '返回值：无
    Private Sub ImgLne_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImgLne.Click
        Dim n As Single = InputNum(InputBox("请输入nln(x)中的n", "请输入系数", ""))
        While Not (n <= 0 Or n > 0)
            n = InputNum(InputBox("请输入nln(x)中的n", "请输入系数", ""))
        End While
        Dim x_1, y_1 As Single
        Dim xx_1, yy_1 As Single
        Dim g As Graphics = Me.CreateGraphics()
        ' The start is 0.000001 rather than 0, but Math.Log receives x_1 − 10, so finite values
        ' appear only once x_1 passes 10, that is for math x > 0.
        x_1 = 0.000001
        While x_1 <= 25
            ' Math.Log returns NaN for a negative argument and negative infinity at 0; for n = 1
            ' at math x = e (x_1 ≈ 12.72) y_1 is −1, drawn at row 310.
            y_1 = -(n * Math.Log(x_1 - 10))         '　计算Y坐标,如果不加负号，图形会上下颠倒
            xx_1 = x_1 + 0.001
            yy_1 = -(n * Math.Log(xx_1 - 10))       '　计算对应的新点的Y坐标
            x_1 = x_1 + 0.001
            g.DrawLine(Pens.Black, 30 * x_1, 30 * y_1 + 340, 30 * xx_1, 30 * yy_1 + 340)
        End While
        g.Dispose()
    End Sub

    'n·log(x)
    '功能：画以10为底的对数函数
    '返回值：无
    Private Sub ImgLog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImgLog.Click
        Dim n As Single = InputNum(InputBox("请输入nlog(x)中的n", "请输入系数", ""))
        While Not (n <= 0 Or n > 0)
            n = InputNum(InputBox("请输入nlog(x)中的n", "请输入系数", ""))
        End While
        Dim x_1, y_1 As Single
        Dim xx_1, yy_1 As Single
        Dim g As Graphics = Me.CreateGraphics()
        x_1 = 0.000001
        While x_1 <= 25
            ' Same sweep as the natural log plot but base 10; for n = 2 at math x = 10 (x_1 = 20)
            ' y_1 = −2 and the point lands at row 280, column 600.
            y_1 = -(n * Math.Log10(x_1 - 10))         '　计算Y坐标,如果不加负号，图形会上下颠倒
            xx_1 = x_1 + 0.001
            yy_1 = -(n * Math.Log10(xx_1 - 10))       '　计算对应的新点的Y坐标
            x_1 = x_1 + 0.001
            g.DrawLine(Pens.Black, 30 * x_1, 30 * y_1 + 340, 30 * xx_1, 30 * yy_1 + 340)
        End While
        g.Dispose()
    End Sub

    '一次函数k·x+b
    '功能：画一次函数（即直线）
    '返回值：无
    Private Sub ImgOnce_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImgOnce.Click
        Dim k As Single = InputNum(InputBox("请输入kx+b中的k", "请输入斜率", ""))
        While Not (k <= 0 Or k > 0)
            k = InputNum(InputBox("请输入kx+b中的k", "请输入斜率", ""))
        End While
        Dim b As Single = InputNum(InputBox("请输入kx+b中的b", "请输入截距", ""))
        While Not (b <= 0 Or b > 0)
            b = InputNum(InputBox("请输入kx+b中的b", "请输入截距", ""))
        End While
        Dim x_1, y_1 As Single
        Dim xx_1, yy_1 As Single
        Dim g As Graphics = Me.CreateGraphics()
        While x_1 <= 25
            ' A zero slope skips sampling: one horizontal line at row 340 − 30·b is drawn across
            ' columns 0 to 640, and x_1 is set to 26 so the While ends after that single pass.
            If k <> 0 Then
                ' With k = 1, b = 1 the line passes math (0, 1), that is x_1 = 10 and row 310.
                y_1 = -(k * (x_1 - 10) + b)         '　计算Y坐标,如果不加负号，图形会上下颠倒
                xx_1 = x_1 + 0.001
                yy_1 = -(k * (xx_1 - 10) + b)       '　计算对应的新点的Y坐标
                x_1 = x_1 + 0.001
                g.DrawLine(Pens.Black, 30 * x_1, 30 * y_1 + 340, 30 * xx_1, 30 * yy_1 + 340)
            Else
                ' For b = 2 the row is 30·(−2) + 340 = 280.
                g.DrawLine(Pens.Black, 0, 30 * (-b) + 340, 640, 30 * (-b) + 340)
                x_1 = 26
            End If
        End While
        g.Dispose()
    End Sub

    '幂函数n·x^a
    '功能：画幂函数
    '返回值：无
    Private Sub ImgMi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImgMi.Click
        Dim n As Single = InputNum(InputBox("请输入nx^a中的n", "请输入系数", ""))
        While Not (n <= 0 Or n > 0)
            n = InputNum(InputBox("请输入nx^a中的n", "请输入系数", ""))
        End While
        Dim a As Single = InputNum(InputBox("请输入nx^a中的a", "请输入幂数", ""))
        While Not (a <= 0 Or a > 0)
            a = InputNum(InputBox("请输入nx^a中的a", "请输入幂数", ""))
        End While
        Dim x_1, y_1 As Single
        Dim xx_1, yy_1 As Single
        Dim g As Graphics = Me.CreateGraphics()
        While x_1 <= 25
            ' Math.Pow with a negative base and a non-integer exponent returns NaN, so for a = 0.5
            ' only math x ≥ 0 gives points; for n = 1, a = 2 at math x = 3 the value is 9, row 70,
            ' above the grid's top row 100.
            y_1 = -(n * (Math.Pow(x_1 - 10, a)))         '　计算Y坐标,如果不加负号，图形会上下颠倒
            xx_1 = x_1 + 0.001
            yy_1 = -(n * (Math.Pow(xx_1 - 10, a)))       '　计算对应的新点的Y坐标
            x_1 = x_1 + 0.001
            g.DrawLine(Pens.Black, 30 * x_1, 30 * y_1 + 340, 30 * xx_1, 30 * yy_1 + 340)
        End While
        g.Dispose()
    End Sub

    '指数函数n·a^x
    '功能：画指数函数
    '返回值：无
    Private Sub ImgIndex_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImgIndex.Click
        Dim n As Single = InputNum(InputBox("请输入na^x中的n", "请输入系数", ""))
        While Not (n <= 0 Or n > 0)
            n = InputNum(InputBox("请输入na^x中的n", "请输入系数", ""))
        End While
        Dim a As Single = InputNum(InputBox("请输入na^x中的a", "请输入底数", ""))
        While Not (a <= 0 Or a > 0)
            a = InputNum(InputBox("请输入na^x中的a", "请输入底数", ""))
        End While
        Dim x_1, y_1 As Single
        Dim xx_1, yy_1 As Single
        Dim g As Graphics = Me.CreateGraphics()
        While x_1 <= 25
            ' a ≥ 0 uses Math.Pow(a, x) directly; with n = 1, a = 2 at math x = 3 (x_1 = 13) y_1 =
            ' −8, row 100, the top edge of the grid.
            If a >= 0 Then
                y_1 = -(n * (Math.Pow(a, x_1 - 10)))         '　计算Y坐标,如果不加负号，图形会上下颠倒
                xx_1 = x_1 + 0.001
                yy_1 = -(n * (Math.Pow(a, xx_1 - 10)))       '　计算对应的新点的Y坐标
                x_1 = x_1 + 0.001
            Else
                ' For a < 0 this branch plots n·(−a)^−x, so a = −2 gives n·2^−x.
                y_1 = -(n * (-a) ^ -(x_1 - 10))
                xx_1 = x_1 + 0.001
                yy_1 = -(n * (-a) ^ -(xx_1 - 10))
                x_1 = x_1 + 0.001
            End If
            g.DrawLine(Pens.Black, 30 * x_1, 30 * y_1 + 340, 30 * xx_1, 30 * yy_1 + 340)
        End While
        g.Dispose()
    End Sub

    '开立方函数
    '功能：画开立方函数
    '返回值：无
    Private Sub ImgOpencub_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImgOpencub.Click
        Dim a As Single = InputNum(InputBox("请输入函数的系数", "请输入系数", ""))
        While Not (a <= 0 Or a > 0)
            a = InputNum(InputBox("请输入函数的系数", "请输入系数", ""))
        End While
        Dim x_1, y_1 As Single
        Dim xx_1, yy_1 As Single
        Dim g As Graphics = Me.CreateGraphics()
        While x_1 <= 25
            ' (1 / 3) is a Double, and raising a negative base to it gives NaN, so only math x ≥ 0
            ' yields values on this first line.
            y_1 = -(a * (x_1 - 10) ^ (1 / 3))
            xx_1 = x_1 + 0.001
            yy_1 = -(a * (xx_1 - 10) ^ (1 / 3))
            x_1 = x_1 + 0.001
            g.DrawLine(Pens.Black, 30 * x_1, 30 * y_1 + 340, 30 * xx_1, 30 * yy_1 + 340)
            ' The second line redraws each point at (−x, −y), mirroring the x ≥ 0 half through the
            ' origin to give the x < 0 half of the odd cube-root curve; a = 1 at math x = 8 draws
            ' at column 540, row 280 and at column 60, row 400.
            g.DrawLine(Pens.Black, 300 - 30 * (x_1 - 10), 30 * -y_1 + 340, 300 - 30 * (xx_1 - 10), 30 * -yy_1 + 340)
        End While
        g.Dispose()
    End Sub

    '开平方函数
    '功能：画开平方函数
    '返回值：无
    Private Sub ImgOpensqr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImgOpensqr.Click
        Dim a As Single = InputNum(InputBox("请输入函数的系数", "请输入系数", ""))
        While Not (a <= 0 Or a > 0)
            a = InputNum(InputBox("请输入函数的系数", "请输入系数", ""))
        End While
        Dim x_1, y_1 As Single
        Dim xx_1, yy_1 As Single
        Dim g As Graphics = Me.CreateGraphics()
        While x_1 <= 25
            ' Only math x ≥ 0 gives a real square root; for a = 1 at math x = 4 y_1 = −2, drawn at
            ' row 280, column 420.
            y_1 = -(a * (x_1 - 10) ^ (1 / 2))
            xx_1 = x_1 + 0.001
            yy_1 = -(a * (xx_1 - 10) ^ (1 / 2))
            x_1 = x_1 + 0.001
            g.DrawLine(Pens.Black, 30 * x_1, 30 * y_1 + 340, 30 * xx_1, 30 * yy_1 + 340)
        End While
        g.Dispose()
    End Sub

    '椭圆(x/a)^2+(y/b)^2=1
    '功能：画椭圆
    '返回值：无
    Private Sub ImgEllipse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImgEllipse.Click
        Dim a As Single = InputNum(InputBox("请输入椭圆在原点时x轴上顶点横坐标", "顶点横坐标", ""))
        While Not (a <= 0 Or a > 0)
            a = InputNum(InputBox("请输入椭圆在原点时x轴上顶点横坐标", "顶点横坐标", ""))
        End While
        Dim b As Single = InputNum(InputBox("请输入椭圆在原点时y轴上顶点横坐标", "顶点横坐标", ""))
        While Not (b <= 0 Or b > 0)
            b = InputNum(InputBox("请输入椭圆在原点时y轴上顶点横坐标", "顶点横坐标", ""))
        End While
        Dim c As Single = InputNum(InputBox("请输入椭圆圆心横坐标", "请输入横坐标", ""))
        While Not (c <= 0 Or c > 0)
            c = InputNum(InputBox("请输入椭圆圆心横坐标", "请输入横坐标", ""))
        End While
        Dim d As Single = InputNum(InputBox("请输入椭圆圆心纵坐标", "请输入纵坐标", ""))
        While Not (d <= 0 Or d > 0)
            d = InputNum(InputBox("请输入椭圆圆心纵坐标", "请输入纵坐标", ""))
        End While
        ' The bounding box is 2a by 2b units with its top-left corner at math (c − a, d + b); a =
        ' 2, b = 1, c = 1, d = 0 gives left 270, top 310, size 120 × 60, centred on column 330,
        ' row 340, which is math (1, 0).
        Me.CreateGraphics().DrawEllipse(Pens.Black, 300 - 30 * (a - c), 340 - 30 * (b + d), 60 * a, 60 * b)
    End Sub

    '圆(x/a)^2+(y/b)^2=1
    '功能：画圆
    '返回值：无
    Private Sub ImgCircle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImgCircle.Click
        Dim a As Single = InputNum(InputBox("请输入半径", "请输入半径", ""))
        While Not (a <= 0 Or a > 0)
            a = InputNum(InputBox("请输入半径", "请输入半径", ""))
        End While
        Dim c As Single = InputNum(InputBox("请输入圆心横坐标", "请输入横坐标", ""))
        While Not (c <= 0 Or c > 0)
            c = InputNum(InputBox("请输入圆心横坐标", "请输入横坐标", ""))
        End While
        Dim d As Single = InputNum(InputBox("请输入圆心纵坐标", "请输入纵坐标", ""))
        While Not (d <= 0 Or d > 0)
            d = InputNum(InputBox("请输入圆心纵坐标", "请输入纵坐标", ""))
        End While
        ' Same box as the ellipse with both half-axes equal to the radius a; radius 1 centred at
        ' (0, 0) gives a 60 × 60 box at (270, 310).
        Me.CreateGraphics().DrawEllipse(Pens.Black, 300 - 30 * (a - c), 340 - 30 * (a + d), 60 * a, 60 * a)
    End Sub

    '双曲线(x/a)^2-(y/b)^2=1
    '功能：画双曲线
    '返回值：无
    Private Sub ImgDouzig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImgDouzig.Click
        ' The axis letter is asked first; only empty text, which Cancel also returns, is asked
        ' again, and any other text than x, X, y or Y reaches the warning box after a and b have
        ' been read.
        Dim XY As String = InputBox("请输入实轴（x或y）", "实轴", "")
        While XY = ""
            XY = InputBox("请输入实轴（x或y）", "实轴", "")
        End While
        Dim a As Single = InputNum(InputBox("请输入x轴上顶点或虚轴横坐标", "顶点横坐标", ""))
        While Not (a <= 0 Or a > 0)
            a = InputNum(InputBox("请输入x轴上顶点或虚轴横坐标", "顶点横坐标", ""))
        End While
        Dim b As Single = InputNum(InputBox("请输入y轴上顶点或虚轴纵坐标", "顶点纵坐标", ""))
        While Not (b <= 0 Or b > 0)
            b = InputNum(InputBox("请输入y轴上顶点或虚轴纵坐标", "顶点纵坐标", ""))
        End While
        Dim x_1, y_1 As Single
        Dim xx_1, yy_1 As Single
        Dim g As Graphics = Me.CreateGraphics()
        If XY = "x" Or XY = "X" Then
            While x_1 <= 25
                ' For the x case (x/a)² − (y/b)² = 1 gives y = ±b·√(x²/a² − 1), real only for |x|
                ' ≥ |a|; a = b = 1 at x = 2 gives about 1.73.
                y_1 = -((((b ^ 2) * ((x_1 - 10) ^ 2) / (a ^ 2)) - (b ^ 2)) ^ (1 / 2))
                xx_1 = x_1 + 0.001
                yy_1 = -((((b ^ 2) * ((xx_1 - 10) ^ 2) / (a ^ 2)) - (b ^ 2)) ^ (1 / 2))
                x_1 = x_1 + 0.001
                g.DrawLine(Pens.Black, 30 * x_1, 30 * y_1 + 340, 30 * xx_1, 30 * yy_1 + 340)
                ' The second line mirrors each sample across the x axis, drawing the lower halves
                ' of both branches.
                g.DrawLine(Pens.Black, 30 * x_1, 30 * (-y_1) + 340, 30 * xx_1, 30 * (-yy_1) + 340)
            End While
        ElseIf XY = "y" Or XY = "Y" Then
            While x_1 <= 25
                ' For the y case (y/b)² − (x/a)² = 1 gives y = ±b·√(x²/a² + 1), real for every x,
                ' so both branches span the whole sweep with vertices at ±b when x = 0.
                y_1 = -((((b ^ 2) * ((x_1 - 10) ^ 2) / (a ^ 2)) + (b ^ 2)) ^ (1 / 2))
                xx_1 = x_1 + 0.001
                yy_1 = -((((b ^ 2) * ((xx_1 - 10) ^ 2) / (a ^ 2)) + (b ^ 2)) ^ (1 / 2))
                x_1 = x_1 + 0.001
                g.DrawLine(Pens.Black, 30 * x_1, 30 * y_1 + 340, 30 * xx_1, 30 * yy_1 + 340)
                g.DrawLine(Pens.Black, 30 * x_1, 30 * (-y_1) + 340, 30 * xx_1, 30 * (-yy_1) + 340)
            End While
        Else
            MsgBox("错误输入", , "警告")
        End If
        g.Dispose()
    End Sub

    '抛物线y^2=n·x
    '功能：画抛物线
    '返回值：无
    Private Sub ImgThrow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImgThrow.Click
        Dim n As Single = InputNum(InputBox("请输入y^2=nx中的n", "请输入系数", ""))
        While Not (n <= 0 Or n > 0)
            n = InputNum(InputBox("请输入y^2=nx中的n", "请输入系数", ""))
        End While
        Dim x_1, y_1 As Single
        Dim xx_1, yy_1 As Single
        Dim g As Graphics = Me.CreateGraphics()
        While x_1 <= 25
            ' y² = n·x gives y = ±√(n·x), real for x ≥ 0 when n > 0 and for x ≤ 0 when n < 0; with
            ' n = 4 at x = 1 this line draws row 280 and the next line row 400.
            y_1 = -((n * (x_1 - 10)) ^ (1 / 2))
            xx_1 = x_1 + 0.001
            yy_1 = -((n * (xx_1 - 10)) ^ (1 / 2))       '　计算对应的新点的Y坐标
            x_1 = x_1 + 0.001
            g.DrawLine(Pens.Black, 30 * x_1, 30 * y_1 + 340, 30 * xx_1, 30 * yy_1 + 340)
            g.DrawLine(Pens.Black, 30 * x_1, 30 * (-y_1) + 340, 30 * xx_1, 30 * (-yy_1) + 340)
        End While
        g.Dispose()
    End Sub

    '对数函数nlog(a)x
    '对数函数的函数
    '返回值：logn----N
    Function logn(ByVal N As Single, ByVal a As Single)
        ' Uses change of base, ln N / ln a, so N = 8, a = 2 gives 3; a base of 1 makes the divisor
        ' 0 and a non-positive N makes Math.Log give NaN or negative infinity, and floating
        ' division yields infinity or NaN rather than an exception.
        Dim value As Single = Math.Log(N) / Math.Log(a)
        Return value
    End Function

    '输入框中的数
    '功能：把输入框中的文字转为数
    '返回值：文字不是数（如取消时的空文字）时为NaN，让询问它的循环再问一次
    Function InputNum(ByVal Text As String) As Single
        ' IsNumeric decides whether CSng is tried, so text such as "abc" or Cancel's empty text
        ' never reaches the conversion.
        If IsNumeric(Text) Then Return CSng(Text)
        Return Single.NaN
    End Function

    '功能：画对数函数
    '返回值：无
    Private Sub ImgLogan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImgLogan.Click
        Dim n As Single = InputNum(InputBox("请输入nlog(a)x的系数n", "请输入系数", ""))
        While Not (n <= 0 Or n > 0)
            n = InputNum(InputBox("请输入nlog(a)x的系数n", "请输入系数", ""))
        End While
        Dim a As Single = InputNum(InputBox("请输入nlog(a)x的底数a", "请输入底数", ""))
        While Not (a <= 0 Or a > 0)
            a = InputNum(InputBox("请输入nlog(a)x的底数a", "请输入底数", ""))
        End While
        Dim x_1, y_1 As Single
        Dim xx_1, yy_1 As Single
        Dim g As Graphics = Me.CreateGraphics()
        While x_1 <= 25
            ' logn takes the math x first and the base second; for n = 1, a = 2 at math x = 4 (x_1
            ' = 14) y_1 = −2, drawn at row 280, while math x ≤ 0 gives NaN or infinity.
            y_1 = -(n * logn(x_1 - 10, a))         '　计算Y坐标,如果不加负号，图形会上下颠倒
            xx_1 = x_1 + 0.001
            yy_1 = -(n * logn(xx_1 - 10, a))       '　计算对应的新点的Y坐标
            x_1 = x_1 + 0.001
            g.DrawLine(Pens.Black, 30 * x_1, 30 * y_1 + 340, 30 * xx_1, 30 * yy_1 + 340)
        End While
        g.Dispose()
    End Sub

    '对勾函数nx+n(b/x)
    '功能：画对勾函数
    '返回值：无
    Private Sub ImgOppo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImgOppo.Click
        Dim n As Single = InputNum(InputBox("请输入nx+n(b/x)的系数n", "请输入系数", ""))
        While Not (n <= 0 Or n > 0)
            n = InputNum(InputBox("请输入nx+n(b/x)的系数n", "请输入系数", ""))
        End While
        Dim b As Single = InputNum(InputBox("请输入nx+n(b/x)的常数b", "请输入常数", ""))
        While Not (b <= 0 Or b > 0)
            b = InputNum(InputBox("请输入nx+n(b/x)的常数b", "请输入常数", ""))
        End While
        Dim x_1, y_1 As Single
        Dim xx_1, yy_1 As Single
        Dim g As Graphics = Me.CreateGraphics()
        While x_1 <= 25
            ' For n = 1, b = 1 the lowest point on x > 0 is 2 at x = 1 (x_1 = 11), row 280; near x
            ' = 0 the b/x term grows without bound.
            y_1 = -(n * (x_1 - 10) + n * (b / (x_1 - 10)))
            xx_1 = x_1 + 0.001
            yy_1 = -(n * (xx_1 - 10) + n * (b / (xx_1 - 10)))       '　计算对应的新点的Y坐标
            x_1 = x_1 + 0.001
            g.DrawLine(Pens.Black, 30 * x_1, 30 * y_1 + 340, 30 * xx_1, 30 * yy_1 + 340)
        End While
        g.Dispose()
    End Sub

    '反比例函数b/(k(x-n))
    '功能：画反比例函数
    '返回值：无
    Private Sub ImgInver_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImgInver.Click
        Dim n As Single
        Dim k As Single = InputNum(InputBox("请输入b/(k(x-n))的系数k", "请输入系数", ""))
        While Not (k <= 0 Or k > 0)
            k = InputNum(InputBox("请输入b/(k(x-n))的系数k", "请输入系数", ""))
        End While
        Dim b As Single = InputNum(InputBox("请输入b/(k(x-n))的常数b", "请输入常数", ""))
        While Not (b <= 0 Or b > 0)
            b = InputNum(InputBox("请输入b/(k(x-n))的常数b", "请输入常数", ""))
        End While
        n = InputNum(InputBox("请输入b/(k(x-n))的常数n", "请输入常数", ""))
        While Not (n <= 0 Or n > 0)
            n = InputNum(InputBox("请输入b/(k(x-n))的常数n", "请输入常数", ""))
        End While
        Dim x_1, y_1 As Single
        Dim xx_1, yy_1 As Single
        Dim g As Graphics = Me.CreateGraphics()
        While x_1 <= 25
            ' The vertical asymptote is at math x = n, where x_1 − 10 − n is zero; with b = 1, k =
            ' 1, n = 2 at x = 3 the value is 1, drawn at row 310, column 390.
            y_1 = -(b / (k * (x_1 - 10 - n)))
            xx_1 = x_1 + 0.001
            yy_1 = -(b / (k * (xx_1 - 10 - n)))       '　计算对应的新点的Y坐标
            x_1 = x_1 + 0.001
            g.DrawLine(Pens.Black, 30 * x_1, 30 * y_1 + 340, 30 * xx_1, 30 * yy_1 + 340)
        End While
        g.Dispose()
    End Sub

    '绝对值函数a[nx+m]+b[kx+l]
    '功能：画绝对值函数
    '返回值：无
    Private Sub ImgAbs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImgAbs.Click
        Dim a As Single = InputNum(InputBox("请输入a[nx+m]+b[kx+l]中的a", "请输入系数", ""))
        While Not (a <= 0 Or a > 0)
            a = InputNum(InputBox("请输入a[nx+m]+b[kx+l]中的a", "请输入系数", ""))
        End While
        Dim b As Single = InputNum(InputBox("请输入a[nx+m]+b[kx+l]中的b", "请输入系数", ""))
        While Not (b <= 0 Or b > 0)
            b = InputNum(InputBox("请输入a[nx+m]+b[kx+l]中的b", "请输入系数", ""))
        End While
        Dim n As Single = InputNum(InputBox("请输入a[nx+m]+b[kx+l]中的n", "请输入系数", ""))
        While Not (n <= 0 Or n > 0)
            n = InputNum(InputBox("请输入a[nx+m]+b[kx+l]中的n", "请输入系数", ""))
        End While
        Dim k As Single = InputNum(InputBox("请输入a[nx+m]+b[kx+l]中的k", "请输入系数", ""))
        While Not (k <= 0 Or k > 0)
            k = InputNum(InputBox("请输入a[nx+m]+b[kx+l]中的k", "请输入系数", ""))
        End While
        Dim m As Single = InputNum(InputBox("请输入a[nx+m]+b[kx+l]中的m", "请输入常数", ""))
        While Not (m <= 0 Or m > 0)
            m = InputNum(InputBox("请输入a[nx+m]+b[kx+l]中的m", "请输入常数", ""))
        End While
        Dim l As Single = InputNum(InputBox("请输入a[nx+m]+b[kx+l]中的l", "请输入常数", ""))
        While Not (l <= 0 Or l > 0)
            l = InputNum(InputBox("请输入a[nx+m]+b[kx+l]中的l", "请输入常数", ""))
        End While
        Dim x_1, y_1 As Single
        Dim xx_1, yy_1 As Single
        Dim g As Graphics = Me.CreateGraphics()
        Dim y_flat As Single
        While x_1 <= 25
            ' When a = b and n = k both terms share the slope magnitude, so the curve is flat
            ' between the roots −m/n and −l/k at height b·|l − m|; this segment is drawn directly
            ' on every pass, besides the sampled curve. a = b = 1, n = k = 1, m = 0, l = −2 gives
            ' the segment from column 300 to 360 at row 280.
            If a = b And n = k Then
                y_flat = -(b * Math.Abs(l + k * (-m / k)))
                g.DrawLine(Pens.Black, (30 * (-m / n)) + 300, 30 * y_flat + 340, (30 * (-l / k)) + 300, 30 * y_flat + 340)
            End If
            ' The value a·|n·x + m| + b·|k·x + l| is sampled like the other plots whether or not
            ' the flat segment was drawn.
            y_1 = -((a * Math.Abs(n * (x_1 - 10) + m)) + (b * Math.Abs(k * (x_1 - 10) + l)))
            xx_1 = x_1 + 0.001
            yy_1 = -((a * Math.Abs(n * (xx_1 - 10) + m)) + (b * Math.Abs(k * (xx_1 - 10) + l)))
            x_1 = x_1 + 0.001
            g.DrawLine(Pens.Black, 30 * x_1, 30 * y_1 + 340, 30 * xx_1, 30 * yy_1 + 340)
        End While
        g.Dispose()
    End Sub

    '竖线x=a
    '功能：画竖线
    '返回值：无
    Private Sub ImgLine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImgLine.Click
        Dim a As Single = InputNum(InputBox("请输入竖线横坐标", "请输入横坐标", ""))
        While Not (a <= 0 Or a > 0)
            a = InputNum(InputBox("请输入竖线横坐标", "请输入横坐标", ""))
        End While
        ' The line runs from row 100 to 640 at column 300 + 30·a; a = −2 gives column 240.
        Me.CreateGraphics().DrawLine(Pens.Black, (30 * a) + 300, 100, (30 * a) + 300, 640)
    End Sub

    '功能：打开计算器程序
    '返回值：无
    Private Sub BtnCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCalc.Click
        ' Shell starts CALC.EXE in a normal, focused window and returns without waiting for it to
        ' close.
        Shell("CALC.EXE", AppWinStyle.NormalFocus)
    End Sub
End Class
