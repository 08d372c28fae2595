''' <summary>
''' Solves two kinds of equation typed into a form: a single equation a·x² + b·x = c, and a
''' two-unknown linear system x1·x + y1·y = c1, x2·x + y2·y = c2. Each coefficient box has a
''' TextChanged handler that parses its text with Val and caches the number in a Double field. The
''' two solve buttons then read those cached fields, so a box left untouched counts as 0. Each solve
''' clears its result boxes first, checks for degenerate input and writes roots with Str, or reports
''' in a message box.
''' </summary>
Public Class SolveEquation

    ''' <summary>
    ''' Discriminant of the quadratic case, kept as a field and overwritten on every full quadratic
    ''' solve.
    ''' </summary>
    Dim Delta As Double
    ''' <summary>
    ''' Val takes the leading numeric part of the text ("12abc" gives 12, non-numeric text gives 0),
    ''' so the cached coefficient follows every keystroke.
    ''' </summary>
    Private Sub TxtSqr_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtSqr.TextChanged
        If Val(TxtSqr.Text) <= 0 Or Val(TxtSqr.Text) > 0 Then
            TxtSqrNum = Val(TxtSqr.Text)
        Else
            MsgBox("二次项系数必须为一个数字！")
        End If
    End Sub
    Dim TxtSqrNum As Double
    Dim TxtOnceNum As Double
    Private Sub BtnSolve1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSolve1.Click
        TxtResultX1.Text = ""
        TxtResultX2.Text = ""
        ' With a and b both zero there is no unknown left to solve for, so focus returns to the
        ' quadratic coefficient box.
        If TxtSqrNum = 0 And TxtOnceNum = 0 Then
            MsgBox("不能一次项和二次项系数都为零")
            TxtSqr.Focus()
        ElseIf TxtSqrNum = 0 And TxtOnceNum <> 0 Then
            ' Linear case b·x = c, so x = c / b; only the first result box is filled.
            TxtResultX1.Text = Str(TxtConstNum / TxtOnceNum)
        ElseIf TxtSqrNum <> 0 And TxtOnceNum = 0 Then
            ' With b = 0 the equation is a·x² = c, and a real root needs c / a ≥ 0; only the
            ' non-negative square root is shown.
            If TxtConstNum / TxtSqrNum >= 0 Then
                TxtResultX1.Text = Str((TxtConstNum / TxtSqrNum) ^ 0.5)
            Else
                MsgBox("方程无实根！")
            End If
        Else
            ' The constant sits on the right-hand side, so Delta = b² + 4ac. Example: a=1, b=-3,
            ' c=-2 gives 9 − 8 = 1, and the roots below are (3+1)/2 = 2 and (3−1)/2 = 1.
            Delta = TxtOnceNum ^ 2 - 4 * -TxtConstNum * TxtSqrNum
            If Delta < 0 Then
                MsgBox("方程无实根！")
            Else
                TxtResultX1.Text = Str((-TxtOnceNum + Delta ^ 0.5) / (2 * TxtSqrNum))
                TxtResultX2.Text = Str((-TxtOnceNum - Delta ^ 0.5) / (2 * TxtSqrNum))
            End If
        End If
    End Sub
    Private Sub BtnSolve2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSolve2.Click
        TxtResultx.Text = ""
        TxtResulty.Text = ""
        ' This test reads the boxes directly through Val rather than the cached fields, and
        ' rejects input where every matching pair is equal and zero.
        If ((Val(Txtx1.Text) = Val(Txtx2.Text) And (Val(Txtx1.Text) = 0 Or Val(Txtx2.Text) = 0)) And (Val(Txty1.Text) = Val(Txty2.Text) And (Val(Txty1.Text) = 0 Or Val(Txty2.Text) = 0)) And (Val(TxtConst1.Text) = Val(TxtConst2.Text) And (Val(TxtConst1.Text) = 0 Or Val(TxtConst2.Text) = 0))) Then
            MsgBox("不能x,y与常数的系数都相等或者为0！")
        ElseIf Val(Txtx1.Text) = 0 And Val(Txtx2.Text) = 0 And (Val(Txty1.Text) = 0 And Val(Txty2.Text) = 0) And (Val(TxtConst1.Text) = 0 And Val(TxtConst2.Text) = 0) Then
            MsgBox("数据不能全部为0！")
        ElseIf Txtx1Num * Txty2Num - Txtx2Num * Txty1Num = 0 Then
            MsgBox("方程组没有唯一解！")
        Else
            ' Cramer's rule. Example: x+y=3, x−y=1 gives x = (1·1 − (−1)·3)/(1·1 − 1·(−1)) = 4/2 =
            ' 2, and y = (1·1 − 1·3)/(−2) = 1.
            TxtResultx.Text = Str((TxtConst2Num * Txty1Num - Txty2Num * TxtConst1Num) / (Txty1Num * Txtx2Num - Txtx1Num * Txty2Num))
            TxtResulty.Text = Str((Txtx1Num * TxtConst2Num - Txtx2Num * TxtConst1Num) / (Txtx1Num * Txty2Num - Txtx2Num * Txty1Num))
        End If
    End Sub
    Private Sub TxtOnce_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtOnce.TextChanged
        If Val(TxtOnce.Text) <= 0 Or Val(TxtOnce.Text) > 0 Then
            TxtOnceNum = Val(TxtOnce.Text)
        Else
            MsgBox("一次项系数必须为一个数字！")
        End If
    End Sub
    Dim TxtConstNum As Double
    Private Sub TxtConst_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtConst.TextChanged
        If Val(TxtConst.Text) <= 0 Or Val(TxtConst.Text) > 0 Then
            TxtConstNum = Val(TxtConst.Text)
        Else
            MsgBox("常项系数必须为一个数字！")
        End If
    End Sub
    Dim Txtx1Num As Double
    Private Sub TxtX1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txtx1.TextChanged
        If Val(Txtx1.Text) <= 0 Or Val(Txtx1.Text) > 0 Then
            Txtx1Num = Val(Txtx1.Text)
        Else
            MsgBox("x的系数必须为一个数字！")
        End If
    End Sub
    Dim Txty1Num As Double
    Private Sub TxtY1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txty1.TextChanged
        If Val(Txty1.Text) <= 0 Or Val(Txty1.Text) > 0 Then
            Txty1Num = Val(Txty1.Text)
        Else
            MsgBox("y的系数必须为一个数字！")
        End If
    End Sub
    Dim TxtConst1Num As Double
    Private Sub TxtConst1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtConst1.TextChanged
        If Val(TxtConst1.Text) <= 0 Or Val(TxtConst1.Text) > 0 Then
            TxtConst1Num = Val(TxtConst1.Text)
        Else
            MsgBox("常数项必须为一个数字！")
        End If
    End Sub
    Dim TxtConst2Num As Double
    Private Sub TxtConst2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtConst2.TextChanged
        If Val(TxtConst2.Text) <= 0 Or Val(TxtConst2.Text) > 0 Then
            TxtConst2Num = Val(TxtConst2.Text)
        Else
            MsgBox("常数项系数必须为一个数字！")
        End If
    End Sub
    Dim Txty2Num As Double
    Private Sub TxtY2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txty2.TextChanged
        If Val(Txty2.Text) <= 0 Or Val(Txty2.Text) > 0 Then
            Txty2Num = Val(Txty2.Text)
        Else
            MsgBox("y的系数必须为一个数字！")
        End If
    End Sub
    Dim Txtx2Num As Double
    Private Sub TxtX2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txtx2.TextChanged
        If Val(Txtx2.Text) <= 0 Or Val(Txtx2.Text) > 0 Then
            Txtx2Num = Val(Txtx2.Text)
        Else
            MsgBox("二次项系数必须为一个数字！")
        End If
    End Sub
End Class
