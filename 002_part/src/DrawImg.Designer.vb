<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DrawImg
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DrawImg))
        Me.GBFunction = New System.Windows.Forms.GroupBox()
        Me.ImgLine = New System.Windows.Forms.Label()
        Me.ImgLogan = New System.Windows.Forms.Label()
        Me.ImgCircle = New System.Windows.Forms.Label()
        Me.ImgThrow = New System.Windows.Forms.Label()
        Me.ImgEllipse = New System.Windows.Forms.Label()
        Me.ImgDouzig = New System.Windows.Forms.Label()
        Me.ImgOpencub = New System.Windows.Forms.Label()
        Me.ImgOppo = New System.Windows.Forms.Label()
        Me.ImgInver = New System.Windows.Forms.Label()
        Me.ImgAbs = New System.Windows.Forms.Label()
        Me.ImgOpensqr = New System.Windows.Forms.Label()
        Me.ImgIndex = New System.Windows.Forms.Label()
        Me.ImgMi = New System.Windows.Forms.Label()
        Me.ImgLog = New System.Windows.Forms.Label()
        Me.ImgLne = New System.Windows.Forms.Label()
        Me.ImgThr = New System.Windows.Forms.Label()
        Me.ImgOnce = New System.Windows.Forms.Label()
        Me.ImgSqr = New System.Windows.Forms.Label()
        Me.ImgCos = New System.Windows.Forms.Label()
        Me.ImgTan = New System.Windows.Forms.Label()
        Me.ImgSin = New System.Windows.Forms.Label()
        Me.BtnClear = New System.Windows.Forms.Button()
        Me.BtnCalc = New System.Windows.Forms.Button()
        Me.GBFunction.SuspendLayout()
        Me.SuspendLayout()
        '
        'GBFunction
        '
        Me.GBFunction.Controls.Add(Me.BtnCalc)
        Me.GBFunction.Controls.Add(Me.ImgLine)
        Me.GBFunction.Controls.Add(Me.ImgLogan)
        Me.GBFunction.Controls.Add(Me.ImgCircle)
        Me.GBFunction.Controls.Add(Me.ImgThrow)
        Me.GBFunction.Controls.Add(Me.ImgEllipse)
        Me.GBFunction.Controls.Add(Me.ImgDouzig)
        Me.GBFunction.Controls.Add(Me.ImgOpencub)
        Me.GBFunction.Controls.Add(Me.ImgOppo)
        Me.GBFunction.Controls.Add(Me.ImgInver)
        Me.GBFunction.Controls.Add(Me.ImgAbs)
        Me.GBFunction.Controls.Add(Me.ImgOpensqr)
        Me.GBFunction.Controls.Add(Me.ImgIndex)
        Me.GBFunction.Controls.Add(Me.ImgMi)
        Me.GBFunction.Controls.Add(Me.ImgLog)
        Me.GBFunction.Controls.Add(Me.ImgLne)
        Me.GBFunction.Controls.Add(Me.ImgThr)
        Me.GBFunction.Controls.Add(Me.ImgOnce)
        Me.GBFunction.Controls.Add(Me.ImgSqr)
        Me.GBFunction.Controls.Add(Me.ImgCos)
        Me.GBFunction.Controls.Add(Me.ImgTan)
        Me.GBFunction.Controls.Add(Me.ImgSin)
        Me.GBFunction.Controls.Add(Me.BtnClear)
        Me.GBFunction.Location = New System.Drawing.Point(0, 0)
        Me.GBFunction.Name = "GBFunction"
        Me.GBFunction.Size = New System.Drawing.Size(620, 100)
        Me.GBFunction.TabIndex = 0
        Me.GBFunction.TabStop = False
        Me.GBFunction.Text = "常用函数"
        '
        'ImgLine
        '
        Me.ImgLine.AutoSize = True
        Me.ImgLine.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.ImgLine.Location = New System.Drawing.Point(490, 20)
        Me.ImgLine.Name = "ImgLine"
        Me.ImgLine.Size = New System.Drawing.Size(35, 14)
        Me.ImgLine.TabIndex = 22
        Me.ImgLine.Text = "竖线"
        '
        'ImgLogan
        '
        Me.ImgLogan.AutoSize = True
        Me.ImgLogan.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.ImgLogan.Location = New System.Drawing.Point(365, 80)
        Me.ImgLogan.Name = "ImgLogan"
        Me.ImgLogan.Size = New System.Drawing.Size(63, 14)
        Me.ImgLogan.TabIndex = 21
        Me.ImgLogan.Text = "对数函数"
        '
        'ImgCircle
        '
        Me.ImgCircle.AutoSize = True
        Me.ImgCircle.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.ImgCircle.Location = New System.Drawing.Point(483, 50)
        Me.ImgCircle.Name = "ImgCircle"
        Me.ImgCircle.Size = New System.Drawing.Size(21, 14)
        Me.ImgCircle.TabIndex = 20
        Me.ImgCircle.Text = "圆"
        '
        'ImgThrow
        '
        Me.ImgThrow.AutoSize = True
        Me.ImgThrow.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.ImgThrow.Location = New System.Drawing.Point(469, 80)
        Me.ImgThrow.Name = "ImgThrow"
        Me.ImgThrow.Size = New System.Drawing.Size(49, 14)
        Me.ImgThrow.TabIndex = 19
        Me.ImgThrow.Text = "抛物线"
        '
        'ImgEllipse
        '
        Me.ImgEllipse.AutoSize = True
        Me.ImgEllipse.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.ImgEllipse.Location = New System.Drawing.Point(428, 80)
        Me.ImgEllipse.Name = "ImgEllipse"
        Me.ImgEllipse.Size = New System.Drawing.Size(35, 14)
        Me.ImgEllipse.TabIndex = 18
        Me.ImgEllipse.Text = "椭圆"
        '
        'ImgDouzig
        '
        Me.ImgDouzig.AutoSize = True
        Me.ImgDouzig.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.ImgDouzig.Location = New System.Drawing.Point(428, 50)
        Me.ImgDouzig.Name = "ImgDouzig"
        Me.ImgDouzig.Size = New System.Drawing.Size(49, 14)
        Me.ImgDouzig.TabIndex = 17
        Me.ImgDouzig.Text = "双曲线"
        '
        'ImgOpencub
        '
        Me.ImgOpencub.AutoSize = True
        Me.ImgOpencub.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.ImgOpencub.Location = New System.Drawing.Point(282, 80)
        Me.ImgOpencub.Name = "ImgOpencub"
        Me.ImgOpencub.Size = New System.Drawing.Size(77, 14)
        Me.ImgOpencub.TabIndex = 16
        Me.ImgOpencub.Text = "开立方函数"
        '
        'ImgOppo
        '
        Me.ImgOppo.AutoSize = True
        Me.ImgOppo.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.ImgOppo.Location = New System.Drawing.Point(359, 50)
        Me.ImgOppo.Name = "ImgOppo"
        Me.ImgOppo.Size = New System.Drawing.Size(63, 14)
        Me.ImgOppo.TabIndex = 14
        Me.ImgOppo.Text = "对勾函数"
        '
        'ImgInver
        '
        Me.ImgInver.AutoSize = True
        Me.ImgInver.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.ImgInver.Location = New System.Drawing.Point(331, 20)
        Me.ImgInver.Name = "ImgInver"
        Me.ImgInver.Size = New System.Drawing.Size(77, 14)
        Me.ImgInver.TabIndex = 13
        Me.ImgInver.Text = "反比例函数"
        '
        'ImgAbs
        '
        Me.ImgAbs.AutoSize = True
        Me.ImgAbs.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.ImgAbs.Location = New System.Drawing.Point(414, 20)
        Me.ImgAbs.Name = "ImgAbs"
        Me.ImgAbs.Size = New System.Drawing.Size(77, 14)
        Me.ImgAbs.TabIndex = 12
        Me.ImgAbs.Text = "绝对值函数"
        '
        'ImgOpensqr
        '
        Me.ImgOpensqr.AutoSize = True
        Me.ImgOpensqr.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.ImgOpensqr.Location = New System.Drawing.Point(282, 50)
        Me.ImgOpensqr.Name = "ImgOpensqr"
        Me.ImgOpensqr.Size = New System.Drawing.Size(77, 14)
        Me.ImgOpensqr.TabIndex = 11
        Me.ImgOpensqr.Text = "开平方函数"
        '
        'ImgIndex
        '
        Me.ImgIndex.AutoSize = True
        Me.ImgIndex.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.ImgIndex.Location = New System.Drawing.Point(198, 80)
        Me.ImgIndex.Name = "ImgIndex"
        Me.ImgIndex.Size = New System.Drawing.Size(63, 14)
        Me.ImgIndex.TabIndex = 10
        Me.ImgIndex.Text = "指数函数"
        '
        'ImgMi
        '
        Me.ImgMi.AutoSize = True
        Me.ImgMi.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.ImgMi.Location = New System.Drawing.Point(143, 80)
        Me.ImgMi.Name = "ImgMi"
        Me.ImgMi.Size = New System.Drawing.Size(49, 14)
        Me.ImgMi.TabIndex = 9
        Me.ImgMi.Text = "幂函数"
        '
        'ImgLog
        '
        Me.ImgLog.AutoSize = True
        Me.ImgLog.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.ImgLog.Location = New System.Drawing.Point(143, 50)
        Me.ImgLog.Name = "ImgLog"
        Me.ImgLog.Size = New System.Drawing.Size(133, 14)
        Me.ImgLog.TabIndex = 8
        Me.ImgLog.Text = "以10为底的对数函数"
        '
        'ImgLne
        '
        Me.ImgLne.AutoSize = True
        Me.ImgLne.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.ImgLne.Location = New System.Drawing.Point(143, 20)
        Me.ImgLne.Name = "ImgLne"
        Me.ImgLne.Size = New System.Drawing.Size(182, 14)
        Me.ImgLne.TabIndex = 7
        Me.ImgLne.Text = "以自然对数e为底的对数函数"
        '
        'ImgThr
        '
        Me.ImgThr.AutoSize = True
        Me.ImgThr.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.ImgThr.Location = New System.Drawing.Point(74, 80)
        Me.ImgThr.Name = "ImgThr"
        Me.ImgThr.Size = New System.Drawing.Size(63, 14)
        Me.ImgThr.TabIndex = 6
        Me.ImgThr.Text = "三次函数"
        '
        'ImgOnce
        '
        Me.ImgOnce.AutoSize = True
        Me.ImgOnce.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.ImgOnce.Location = New System.Drawing.Point(74, 50)
        Me.ImgOnce.Name = "ImgOnce"
        Me.ImgOnce.Size = New System.Drawing.Size(63, 14)
        Me.ImgOnce.TabIndex = 5
        Me.ImgOnce.Text = "一次函数"
        '
        'ImgSqr
        '
        Me.ImgSqr.AutoSize = True
        Me.ImgSqr.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.ImgSqr.Location = New System.Drawing.Point(74, 20)
        Me.ImgSqr.Name = "ImgSqr"
        Me.ImgSqr.Size = New System.Drawing.Size(63, 14)
        Me.ImgSqr.TabIndex = 4
        Me.ImgSqr.Text = "二次函数"
        '
        'ImgCos
        '
        Me.ImgCos.AutoSize = True
        Me.ImgCos.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.ImgCos.Location = New System.Drawing.Point(6, 50)
        Me.ImgCos.Name = "ImgCos"
        Me.ImgCos.Size = New System.Drawing.Size(63, 14)
        Me.ImgCos.TabIndex = 3
        Me.ImgCos.Text = "余弦函数"
        '
        'ImgTan
        '
        Me.ImgTan.AutoSize = True
        Me.ImgTan.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.ImgTan.Location = New System.Drawing.Point(5, 80)
        Me.ImgTan.Name = "ImgTan"
        Me.ImgTan.Size = New System.Drawing.Size(63, 14)
        Me.ImgTan.TabIndex = 2
        Me.ImgTan.Text = "正切函数"
        '
        'ImgSin
        '
        Me.ImgSin.AutoSize = True
        Me.ImgSin.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.ImgSin.Location = New System.Drawing.Point(5, 20)
        Me.ImgSin.Name = "ImgSin"
        Me.ImgSin.Size = New System.Drawing.Size(63, 14)
        Me.ImgSin.TabIndex = 1
        Me.ImgSin.Text = "正弦函数"
        '
        'BtnClear
        '
        Me.BtnClear.Font = New System.Drawing.Font("宋体", 8.0!)
        Me.BtnClear.Location = New System.Drawing.Point(524, 12)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(96, 65)
        Me.BtnClear.TabIndex = 0
        Me.BtnClear.Text = "清除图像"
        Me.BtnClear.UseVisualStyleBackColor = True
        '
        'BtnCalc
        '
        Me.BtnCalc.Location = New System.Drawing.Point(524, 71)
        Me.BtnCalc.Name = "BtnCalc"
        Me.BtnCalc.Size = New System.Drawing.Size(96, 23)
        Me.BtnCalc.TabIndex = 23
        Me.BtnCalc.Text = "计算器"
        Me.BtnCalc.UseVisualStyleBackColor = True
        '
        'DrawImg
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(624, 601)
        Me.Controls.Add(Me.GBFunction)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(640, 640)
        Me.MinimumSize = New System.Drawing.Size(640, 640)
        Me.Name = "DrawImg"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "绘制常用函数或方程图像"
        Me.GBFunction.ResumeLayout(False)
        Me.GBFunction.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GBFunction As System.Windows.Forms.GroupBox
    Friend WithEvents BtnClear As System.Windows.Forms.Button
    Friend WithEvents ImgCos As System.Windows.Forms.Label
    Friend WithEvents ImgTan As System.Windows.Forms.Label
    Friend WithEvents ImgSin As System.Windows.Forms.Label
    Friend WithEvents ImgThr As System.Windows.Forms.Label
    Friend WithEvents ImgOnce As System.Windows.Forms.Label
    Friend WithEvents ImgSqr As System.Windows.Forms.Label
    Friend WithEvents ImgMi As System.Windows.Forms.Label
    Friend WithEvents ImgLog As System.Windows.Forms.Label
    Friend WithEvents ImgLne As System.Windows.Forms.Label
    Friend WithEvents ImgCircle As System.Windows.Forms.Label
    Friend WithEvents ImgThrow As System.Windows.Forms.Label
    Friend WithEvents ImgEllipse As System.Windows.Forms.Label
    Friend WithEvents ImgDouzig As System.Windows.Forms.Label
    Friend WithEvents ImgOpencub As System.Windows.Forms.Label
    Friend WithEvents ImgOppo As System.Windows.Forms.Label
    Friend WithEvents ImgInver As System.Windows.Forms.Label
    Friend WithEvents ImgAbs As System.Windows.Forms.Label
    Friend WithEvents ImgOpensqr As System.Windows.Forms.Label
    Friend WithEvents ImgIndex As System.Windows.Forms.Label
    Friend WithEvents ImgLogan As System.Windows.Forms.Label
    Friend WithEvents ImgLine As System.Windows.Forms.Label
    Friend WithEvents BtnCalc As System.Windows.Forms.Button
End Class
