<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SolveEquation
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SolveEquation))
        Me.TxtConst = New System.Windows.Forms.TextBox
        Me.TxtOnce = New System.Windows.Forms.TextBox
        Me.TxtSqr = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TxtConst1 = New System.Windows.Forms.TextBox
        Me.Txty1 = New System.Windows.Forms.TextBox
        Me.Txty2 = New System.Windows.Forms.TextBox
        Me.TxtConst2 = New System.Windows.Forms.TextBox
        Me.Txtx2 = New System.Windows.Forms.TextBox
        Me.Txtx1 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.TxtResultX1 = New System.Windows.Forms.TextBox
        Me.TxtResultX2 = New System.Windows.Forms.TextBox
        Me.TxtResultx = New System.Windows.Forms.TextBox
        Me.TxtResulty = New System.Windows.Forms.TextBox
        Me.BtnSolve1 = New System.Windows.Forms.Button
        Me.BtnSolve2 = New System.Windows.Forms.Button
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'TxtConst
        '
        Me.TxtConst.Location = New System.Drawing.Point(324, 20)
        Me.TxtConst.Name = "TxtConst"
        Me.TxtConst.Size = New System.Drawing.Size(100, 21)
        Me.TxtConst.TabIndex = 0
        '
        'TxtOnce
        '
        Me.TxtOnce.Location = New System.Drawing.Point(174, 20)
        Me.TxtOnce.Name = "TxtOnce"
        Me.TxtOnce.Size = New System.Drawing.Size(100, 21)
        Me.TxtOnce.TabIndex = 1
        '
        'TxtSqr
        '
        Me.TxtSqr.Location = New System.Drawing.Point(24, 20)
        Me.TxtSqr.Name = "TxtSqr"
        Me.TxtSqr.Size = New System.Drawing.Size(100, 21)
        Me.TxtSqr.TabIndex = 2
        '
        'TextBox4
        '
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox4.Font = New System.Drawing.Font("宋体", 40.0!)
        Me.TextBox4.Location = New System.Drawing.Point(0, 60)
        Me.TextBox4.Multiline = True
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(34, 75)
        Me.TextBox4.TabIndex = 3
        Me.TextBox4.Text = "{"
        '
        'TxtConst1
        '
        Me.TxtConst1.Location = New System.Drawing.Point(324, 60)
        Me.TxtConst1.Name = "TxtConst1"
        Me.TxtConst1.Size = New System.Drawing.Size(100, 21)
        Me.TxtConst1.TabIndex = 4
        '
        'Txty1
        '
        Me.Txty1.Location = New System.Drawing.Point(174, 60)
        Me.Txty1.Name = "Txty1"
        Me.Txty1.Size = New System.Drawing.Size(100, 21)
        Me.Txty1.TabIndex = 5
        '
        'Txty2
        '
        Me.Txty2.Location = New System.Drawing.Point(174, 90)
        Me.Txty2.Name = "Txty2"
        Me.Txty2.Size = New System.Drawing.Size(100, 21)
        Me.Txty2.TabIndex = 6
        '
        'TxtConst2
        '
        Me.TxtConst2.Location = New System.Drawing.Point(324, 90)
        Me.TxtConst2.Name = "TxtConst2"
        Me.TxtConst2.Size = New System.Drawing.Size(100, 21)
        Me.TxtConst2.TabIndex = 7
        '
        'Txtx2
        '
        Me.Txtx2.Location = New System.Drawing.Point(24, 90)
        Me.Txtx2.Name = "Txtx2"
        Me.Txtx2.Size = New System.Drawing.Size(100, 21)
        Me.Txtx2.TabIndex = 8
        '
        'Txtx1
        '
        Me.Txtx1.Location = New System.Drawing.Point(24, 60)
        Me.Txtx1.Name = "Txtx1"
        Me.Txtx1.Size = New System.Drawing.Size(100, 21)
        Me.Txtx1.TabIndex = 9
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(130, 69)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(23, 12)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = " x+"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(130, 99)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(23, 12)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = " x+"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(283, 99)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(23, 12)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = " y="
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(283, 69)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(23, 12)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = " y="
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(130, 29)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(29, 12)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "X^2+"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(283, 29)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(23, 12)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = " X="
        '
        'TextBox11
        '
        Me.TextBox11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox11.Font = New System.Drawing.Font("宋体", 40.0!)
        Me.TextBox11.Location = New System.Drawing.Point(441, 6)
        Me.TextBox11.Multiline = True
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.ReadOnly = True
        Me.TextBox11.Size = New System.Drawing.Size(34, 75)
        Me.TextBox11.TabIndex = 16
        Me.TextBox11.Text = "{"
        '
        'TextBox12
        '
        Me.TextBox12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox12.Font = New System.Drawing.Font("宋体", 40.0!)
        Me.TextBox12.Location = New System.Drawing.Point(441, 57)
        Me.TextBox12.Multiline = True
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.ReadOnly = True
        Me.TextBox12.Size = New System.Drawing.Size(34, 75)
        Me.TextBox12.TabIndex = 17
        Me.TextBox12.Text = "{"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(468, 96)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(23, 12)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = " y="
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(468, 42)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(23, 12)
        Me.Label8.TabIndex = 19
        Me.Label8.Text = "X2="
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(468, 9)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(23, 12)
        Me.Label9.TabIndex = 20
        Me.Label9.Text = "X1="
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(468, 62)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(23, 12)
        Me.Label10.TabIndex = 21
        Me.Label10.Text = " x="
        '
        'TxtResultX1
        '
        Me.TxtResultX1.Location = New System.Drawing.Point(497, 6)
        Me.TxtResultX1.Name = "TxtResultX1"
        Me.TxtResultX1.ReadOnly = True
        Me.TxtResultX1.Size = New System.Drawing.Size(75, 21)
        Me.TxtResultX1.TabIndex = 22
        '
        'TxtResultX2
        '
        Me.TxtResultX2.Location = New System.Drawing.Point(497, 33)
        Me.TxtResultX2.Name = "TxtResultX2"
        Me.TxtResultX2.ReadOnly = True
        Me.TxtResultX2.Size = New System.Drawing.Size(75, 21)
        Me.TxtResultX2.TabIndex = 23
        '
        'TxtResultx
        '
        Me.TxtResultx.Location = New System.Drawing.Point(497, 60)
        Me.TxtResultx.Name = "TxtResultx"
        Me.TxtResultx.ReadOnly = True
        Me.TxtResultx.Size = New System.Drawing.Size(75, 21)
        Me.TxtResultx.TabIndex = 24
        '
        'TxtResulty
        '
        Me.TxtResulty.Location = New System.Drawing.Point(497, 87)
        Me.TxtResulty.Name = "TxtResulty"
        Me.TxtResulty.ReadOnly = True
        Me.TxtResulty.Size = New System.Drawing.Size(75, 21)
        Me.TxtResulty.TabIndex = 25
        '
        'BtnSolve1
        '
        Me.BtnSolve1.Location = New System.Drawing.Point(578, 17)
        Me.BtnSolve1.Name = "BtnSolve1"
        Me.BtnSolve1.Size = New System.Drawing.Size(40, 24)
        Me.BtnSolve1.TabIndex = 26
        Me.BtnSolve1.Text = "解"
        Me.BtnSolve1.UseVisualStyleBackColor = True
        '
        'BtnSolve2
        '
        Me.BtnSolve2.Location = New System.Drawing.Point(578, 69)
        Me.BtnSolve2.Name = "BtnSolve2"
        Me.BtnSolve2.Size = New System.Drawing.Size(40, 24)
        Me.BtnSolve2.TabIndex = 27
        Me.BtnSolve2.Text = "解"
        Me.BtnSolve2.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(22, 5)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(113, 12)
        Me.Label11.TabIndex = 28
        Me.Label11.Text = "一元一（二）次方程"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(22, 45)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(77, 12)
        Me.Label12.TabIndex = 29
        Me.Label12.Text = "二元一次方程"
        '
        'SolveEquation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(624, 121)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.BtnSolve2)
        Me.Controls.Add(Me.BtnSolve1)
        Me.Controls.Add(Me.TxtResulty)
        Me.Controls.Add(Me.TxtResultx)
        Me.Controls.Add(Me.TxtResultX2)
        Me.Controls.Add(Me.TxtResultX1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TextBox12)
        Me.Controls.Add(Me.TextBox11)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Txtx1)
        Me.Controls.Add(Me.Txtx2)
        Me.Controls.Add(Me.TxtConst2)
        Me.Controls.Add(Me.Txty2)
        Me.Controls.Add(Me.Txty1)
        Me.Controls.Add(Me.TxtConst1)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TxtSqr)
        Me.Controls.Add(Me.TxtOnce)
        Me.Controls.Add(Me.TxtConst)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(640, 160)
        Me.MinimumSize = New System.Drawing.Size(640, 160)
        Me.Name = "SolveEquation"
        Me.Text = "解方程"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TxtConst As System.Windows.Forms.TextBox
    Friend WithEvents TxtOnce As System.Windows.Forms.TextBox
    Friend WithEvents TxtSqr As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TxtConst1 As System.Windows.Forms.TextBox
    Friend WithEvents Txty1 As System.Windows.Forms.TextBox
    Friend WithEvents Txty2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtConst2 As System.Windows.Forms.TextBox
    Friend WithEvents Txtx2 As System.Windows.Forms.TextBox
    Friend WithEvents Txtx1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TxtResultX1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtResultX2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtResultx As System.Windows.Forms.TextBox
    Friend WithEvents TxtResulty As System.Windows.Forms.TextBox
    Friend WithEvents BtnSolve1 As System.Windows.Forms.Button
    Friend WithEvents BtnSolve2 As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
End Class
