<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMain))
        Me.TxtShow = New System.Windows.Forms.TextBox()
        Me.GBSubs = New System.Windows.Forms.GroupBox()
        Me.LbAbout = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.FontSize = New System.Windows.Forms.TrackBar()
        Me.CTCLIPBOARD = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.语文ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.经典古诗词名句ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.宋词鉴赏辞典ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.唐诗300首中英文对照ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.唐诗300首ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.元曲三百首ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.高中语文课本文言文知识梳理大全16册全ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.高中语文文言文大全ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.高中语文文言文完全复习大全ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.数学ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.小学数学常用公式一览表ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.小学数学定义定理公式大全ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.常用数学公式几何公式初中ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.高中数学公式口诀大全ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.一生受用的数学公式ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.重要的数学公式ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.小工具ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.解方程工具ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.绘制常用函数ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.英语ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.词汇表ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.初中英语单词表总表ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.高中英语单词表总表ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.大学英语四级词汇表ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.英语四级高频词汇700个ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.口语ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.句最常用英语口语ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.精典口语ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.记单词ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.联想记忆单词1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.联想记忆单词2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.联想记忆单词3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.联想记忆单词4ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.联想记忆单词5ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.联想记忆单词6ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.联想记忆单词7ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.联想记忆单词8ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.四级词汇重点词辨析ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.英语词根词缀记忆大全ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.语法ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.第1章英文文法的最基本规则ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.第2章现在式和现在进行式ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.第3章过去式和过去进行式ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.第4章完成式ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.第5章未来式ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.第6章否定句子ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.第7章问句ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.第8章被动语气ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.第9章动词如何转换成名词ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.第10章如何将动词改成形容词ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.第11章词组和子句ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.第12章冠词ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.第13章形容词的比较级ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.第14章总复习的例子ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.第15篇英语语法讲义ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.第16篇初中英语语法大全ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.英语谚语500句ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.物理ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.初中物理公式大全及常用量ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.高中物理公式大全ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.化学ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.初中化学方程式总汇ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.高中化学常用公式ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.高中化学重要知识点ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.生物ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.高中生物学生常见易错知识综合ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.高中生物知识点总结大全ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GBSubs.SuspendLayout()
        CType(Me.FontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TxtShow
        '
        Me.TxtShow.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtShow.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.TxtShow.ForeColor = System.Drawing.Color.Black
        Me.TxtShow.Location = New System.Drawing.Point(12, 67)
        Me.TxtShow.Multiline = True
        Me.TxtShow.Name = "TxtShow"
        Me.TxtShow.ReadOnly = True
        Me.TxtShow.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TxtShow.Size = New System.Drawing.Size(600, 362)
        Me.TxtShow.TabIndex = 0
        Me.TxtShow.Text = resources.GetString("TxtShow.Text")
        '
        'GBSubs
        '
        Me.GBSubs.BackgroundImage = Global.语数英理化生小知识.My.Resources.Resources.绿色背景
        Me.GBSubs.Controls.Add(Me.LbAbout)
        Me.GBSubs.Controls.Add(Me.Label4)
        Me.GBSubs.Controls.Add(Me.Label3)
        Me.GBSubs.Controls.Add(Me.Label2)
        Me.GBSubs.Controls.Add(Me.FontSize)
        Me.GBSubs.Controls.Add(Me.CTCLIPBOARD)
        Me.GBSubs.Controls.Add(Me.MenuStrip1)
        Me.GBSubs.Location = New System.Drawing.Point(12, 6)
        Me.GBSubs.Name = "GBSubs"
        Me.GBSubs.Size = New System.Drawing.Size(599, 51)
        Me.GBSubs.TabIndex = 1
        Me.GBSubs.TabStop = False
        Me.GBSubs.Text = "科目"
        '
        'LbAbout
        '
        Me.LbAbout.AutoSize = True
        Me.LbAbout.Location = New System.Drawing.Point(540, 0)
        Me.LbAbout.Name = "LbAbout"
        Me.LbAbout.Size = New System.Drawing.Size(53, 12)
        Me.LbAbout.TabIndex = 2
        Me.LbAbout.Text = "版权信息"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(440, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(17, 12)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "72"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(275, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(11, 12)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "8"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(338, 36)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 12)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "字体大小"
        '
        'FontSize
        '
        Me.FontSize.Location = New System.Drawing.Point(277, 6)
        Me.FontSize.Maximum = 72
        Me.FontSize.Minimum = 8
        Me.FontSize.Name = "FontSize"
        Me.FontSize.Size = New System.Drawing.Size(180, 45)
        Me.FontSize.TabIndex = 2
        Me.FontSize.Value = 10
        '
        'CTCLIPBOARD
        '
        Me.CTCLIPBOARD.Location = New System.Drawing.Point(493, 20)
        Me.CTCLIPBOARD.Name = "CTCLIPBOARD"
        Me.CTCLIPBOARD.Size = New System.Drawing.Size(100, 21)
        Me.CTCLIPBOARD.TabIndex = 1
        Me.CTCLIPBOARD.Text = "复制到剪切板"
        Me.CTCLIPBOARD.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.语文ToolStripMenuItem, Me.数学ToolStripMenuItem, Me.英语ToolStripMenuItem, Me.物理ToolStripMenuItem, Me.化学ToolStripMenuItem, Me.生物ToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(3, 17)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(593, 25)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        '语文ToolStripMenuItem
        '
        Me.语文ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.经典古诗词名句ToolStripMenuItem, Me.宋词鉴赏辞典ToolStripMenuItem, Me.唐诗300首中英文对照ToolStripMenuItem, Me.唐诗300首ToolStripMenuItem, Me.元曲三百首ToolStripMenuItem, Me.高中语文课本文言文知识梳理大全16册全ToolStripMenuItem, Me.高中语文文言文大全ToolStripMenuItem, Me.高中语文文言文完全复习大全ToolStripMenuItem})
        Me.语文ToolStripMenuItem.Name = "语文ToolStripMenuItem"
        Me.语文ToolStripMenuItem.Size = New System.Drawing.Size(44, 21)
        Me.语文ToolStripMenuItem.Text = "语文"
        '
        '经典古诗词名句ToolStripMenuItem
        '
        Me.经典古诗词名句ToolStripMenuItem.Name = "经典古诗词名句ToolStripMenuItem"
        Me.经典古诗词名句ToolStripMenuItem.Size = New System.Drawing.Size(315, 22)
        Me.经典古诗词名句ToolStripMenuItem.Text = "经典古诗词名句"
        '
        '宋词鉴赏辞典ToolStripMenuItem
        '
        Me.宋词鉴赏辞典ToolStripMenuItem.Name = "宋词鉴赏辞典ToolStripMenuItem"
        Me.宋词鉴赏辞典ToolStripMenuItem.Size = New System.Drawing.Size(315, 22)
        Me.宋词鉴赏辞典ToolStripMenuItem.Text = "宋词鉴赏辞典"
        '
        '唐诗300首中英文对照ToolStripMenuItem
        '
        Me.唐诗300首中英文对照ToolStripMenuItem.Name = "唐诗300首中英文对照ToolStripMenuItem"
        Me.唐诗300首中英文对照ToolStripMenuItem.Size = New System.Drawing.Size(315, 22)
        Me.唐诗300首中英文对照ToolStripMenuItem.Text = "唐诗300首（中英文对照）"
        '
        '唐诗300首ToolStripMenuItem
        '
        Me.唐诗300首ToolStripMenuItem.Name = "唐诗300首ToolStripMenuItem"
        Me.唐诗300首ToolStripMenuItem.Size = New System.Drawing.Size(315, 22)
        Me.唐诗300首ToolStripMenuItem.Text = "唐诗300首"
        '
        '元曲三百首ToolStripMenuItem
        '
        Me.元曲三百首ToolStripMenuItem.Name = "元曲三百首ToolStripMenuItem"
        Me.元曲三百首ToolStripMenuItem.Size = New System.Drawing.Size(315, 22)
        Me.元曲三百首ToolStripMenuItem.Text = "元曲三百首"
        '
        '高中语文课本文言文知识梳理大全16册全ToolStripMenuItem
        '
        Me.高中语文课本文言文知识梳理大全16册全ToolStripMenuItem.Name = "高中语文课本文言文知识梳理大全16册全ToolStripMenuItem"
        Me.高中语文课本文言文知识梳理大全16册全ToolStripMenuItem.Size = New System.Drawing.Size(315, 22)
        Me.高中语文课本文言文知识梳理大全16册全ToolStripMenuItem.Text = "高中语文课本文言文知识梳理大全(1—6册全)"
        '
        '高中语文文言文大全ToolStripMenuItem
        '
        Me.高中语文文言文大全ToolStripMenuItem.Name = "高中语文文言文大全ToolStripMenuItem"
        Me.高中语文文言文大全ToolStripMenuItem.Size = New System.Drawing.Size(315, 22)
        Me.高中语文文言文大全ToolStripMenuItem.Text = "高中语文文言文大全"
        '
        '高中语文文言文完全复习大全ToolStripMenuItem
        '
        Me.高中语文文言文完全复习大全ToolStripMenuItem.Name = "高中语文文言文完全复习大全ToolStripMenuItem"
        Me.高中语文文言文完全复习大全ToolStripMenuItem.Size = New System.Drawing.Size(315, 22)
        Me.高中语文文言文完全复习大全ToolStripMenuItem.Text = "高中语文文言文完全复习大全"
        '
        '数学ToolStripMenuItem
        '
        Me.数学ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.小学数学常用公式一览表ToolStripMenuItem, Me.小学数学定义定理公式大全ToolStripMenuItem, Me.常用数学公式几何公式初中ToolStripMenuItem, Me.高中数学公式口诀大全ToolStripMenuItem, Me.一生受用的数学公式ToolStripMenuItem, Me.重要的数学公式ToolStripMenuItem, Me.小工具ToolStripMenuItem})
        Me.数学ToolStripMenuItem.Name = "数学ToolStripMenuItem"
        Me.数学ToolStripMenuItem.Size = New System.Drawing.Size(44, 21)
        Me.数学ToolStripMenuItem.Text = "数学"
        '
        '小学数学常用公式一览表ToolStripMenuItem
        '
        Me.小学数学常用公式一览表ToolStripMenuItem.Name = "小学数学常用公式一览表ToolStripMenuItem"
        Me.小学数学常用公式一览表ToolStripMenuItem.Size = New System.Drawing.Size(244, 22)
        Me.小学数学常用公式一览表ToolStripMenuItem.Text = "小学数学常用公式一览表"
        '
        '小学数学定义定理公式大全ToolStripMenuItem
        '
        Me.小学数学定义定理公式大全ToolStripMenuItem.Name = "小学数学定义定理公式大全ToolStripMenuItem"
        Me.小学数学定义定理公式大全ToolStripMenuItem.Size = New System.Drawing.Size(244, 22)
        Me.小学数学定义定理公式大全ToolStripMenuItem.Text = "小学数学定义定理公式大全"
        '
        '常用数学公式几何公式初中ToolStripMenuItem
        '
        Me.常用数学公式几何公式初中ToolStripMenuItem.Name = "常用数学公式几何公式初中ToolStripMenuItem"
        Me.常用数学公式几何公式初中ToolStripMenuItem.Size = New System.Drawing.Size(244, 22)
        Me.常用数学公式几何公式初中ToolStripMenuItem.Text = "常用数学公式几何公式（初中）"
        '
        '高中数学公式口诀大全ToolStripMenuItem
        '
        Me.高中数学公式口诀大全ToolStripMenuItem.Name = "高中数学公式口诀大全ToolStripMenuItem"
        Me.高中数学公式口诀大全ToolStripMenuItem.Size = New System.Drawing.Size(244, 22)
        Me.高中数学公式口诀大全ToolStripMenuItem.Text = "高中数学公式口诀大全"
        '
        '一生受用的数学公式ToolStripMenuItem
        '
        Me.一生受用的数学公式ToolStripMenuItem.Name = "一生受用的数学公式ToolStripMenuItem"
        Me.一生受用的数学公式ToolStripMenuItem.Size = New System.Drawing.Size(244, 22)
        Me.一生受用的数学公式ToolStripMenuItem.Text = "一生受用的数学公式"
        '
        '重要的数学公式ToolStripMenuItem
        '
        Me.重要的数学公式ToolStripMenuItem.Name = "重要的数学公式ToolStripMenuItem"
        Me.重要的数学公式ToolStripMenuItem.Size = New System.Drawing.Size(244, 22)
        Me.重要的数学公式ToolStripMenuItem.Text = "重要的数学公式"
        '
        '小工具ToolStripMenuItem
        '
        Me.小工具ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.解方程工具ToolStripMenuItem, Me.绘制常用函数ToolStripMenuItem})
        Me.小工具ToolStripMenuItem.Name = "小工具ToolStripMenuItem"
        Me.小工具ToolStripMenuItem.Size = New System.Drawing.Size(244, 22)
        Me.小工具ToolStripMenuItem.Text = "小工具"
        '
        '解方程工具ToolStripMenuItem
        '
        Me.解方程工具ToolStripMenuItem.Name = "解方程工具ToolStripMenuItem"
        Me.解方程工具ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.解方程工具ToolStripMenuItem.Text = "解方程"
        '
        '绘制常用函数ToolStripMenuItem
        '
        Me.绘制常用函数ToolStripMenuItem.Name = "绘制常用函数ToolStripMenuItem"
        Me.绘制常用函数ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.绘制常用函数ToolStripMenuItem.Text = "绘制常用函数"
        '
        '英语ToolStripMenuItem
        '
        Me.英语ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.词汇表ToolStripMenuItem, Me.口语ToolStripMenuItem, Me.记单词ToolStripMenuItem, Me.语法ToolStripMenuItem, Me.英语谚语500句ToolStripMenuItem})
        Me.英语ToolStripMenuItem.Name = "英语ToolStripMenuItem"
        Me.英语ToolStripMenuItem.Size = New System.Drawing.Size(44, 21)
        Me.英语ToolStripMenuItem.Text = "英语"
        '
        '词汇表ToolStripMenuItem
        '
        Me.词汇表ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.初中英语单词表总表ToolStripMenuItem1, Me.高中英语单词表总表ToolStripMenuItem1, Me.大学英语四级词汇表ToolStripMenuItem1, Me.英语四级高频词汇700个ToolStripMenuItem1})
        Me.词汇表ToolStripMenuItem.Name = "词汇表ToolStripMenuItem"
        Me.词汇表ToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.词汇表ToolStripMenuItem.Text = "词汇表"
        '
        '初中英语单词表总表ToolStripMenuItem1
        '
        Me.初中英语单词表总表ToolStripMenuItem1.Name = "初中英语单词表总表ToolStripMenuItem1"
        Me.初中英语单词表总表ToolStripMenuItem1.Size = New System.Drawing.Size(219, 22)
        Me.初中英语单词表总表ToolStripMenuItem1.Text = "01 初中英语单词表总表"
        '
        '高中英语单词表总表ToolStripMenuItem1
        '
        Me.高中英语单词表总表ToolStripMenuItem1.Name = "高中英语单词表总表ToolStripMenuItem1"
        Me.高中英语单词表总表ToolStripMenuItem1.Size = New System.Drawing.Size(219, 22)
        Me.高中英语单词表总表ToolStripMenuItem1.Text = "02 高中英语单词表总表"
        '
        '大学英语四级词汇表ToolStripMenuItem1
        '
        Me.大学英语四级词汇表ToolStripMenuItem1.Name = "大学英语四级词汇表ToolStripMenuItem1"
        Me.大学英语四级词汇表ToolStripMenuItem1.Size = New System.Drawing.Size(219, 22)
        Me.大学英语四级词汇表ToolStripMenuItem1.Text = "03大学英语四级词汇表"
        '
        '英语四级高频词汇700个ToolStripMenuItem1
        '
        Me.英语四级高频词汇700个ToolStripMenuItem1.Name = "英语四级高频词汇700个ToolStripMenuItem1"
        Me.英语四级高频词汇700个ToolStripMenuItem1.Size = New System.Drawing.Size(219, 22)
        Me.英语四级高频词汇700个ToolStripMenuItem1.Text = "04英语四级高频词汇700个"
        '
        '口语ToolStripMenuItem
        '
        Me.口语ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.句最常用英语口语ToolStripMenuItem1, Me.精典口语ToolStripMenuItem1})
        Me.口语ToolStripMenuItem.Name = "口语ToolStripMenuItem"
        Me.口语ToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.口语ToolStripMenuItem.Text = "口语"
        '
        '句最常用英语口语ToolStripMenuItem1
        '
        Me.句最常用英语口语ToolStripMenuItem1.Name = "句最常用英语口语ToolStripMenuItem1"
        Me.句最常用英语口语ToolStripMenuItem1.Size = New System.Drawing.Size(193, 22)
        Me.句最常用英语口语ToolStripMenuItem1.Text = "999句最常用英语口语"
        '
        '精典口语ToolStripMenuItem1
        '
        Me.精典口语ToolStripMenuItem1.Name = "精典口语ToolStripMenuItem1"
        Me.精典口语ToolStripMenuItem1.Size = New System.Drawing.Size(193, 22)
        Me.精典口语ToolStripMenuItem1.Text = "精典口语"
        '
        '记单词ToolStripMenuItem
        '
        Me.记单词ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.联想记忆单词1ToolStripMenuItem, Me.联想记忆单词2ToolStripMenuItem, Me.联想记忆单词3ToolStripMenuItem, Me.联想记忆单词4ToolStripMenuItem, Me.联想记忆单词5ToolStripMenuItem, Me.联想记忆单词6ToolStripMenuItem, Me.联想记忆单词7ToolStripMenuItem, Me.联想记忆单词8ToolStripMenuItem, Me.四级词汇重点词辨析ToolStripMenuItem, Me.英语词根词缀记忆大全ToolStripMenuItem})
        Me.记单词ToolStripMenuItem.Name = "记单词ToolStripMenuItem"
        Me.记单词ToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.记单词ToolStripMenuItem.Text = "记单词"
        '
        '联想记忆单词1ToolStripMenuItem
        '
        Me.联想记忆单词1ToolStripMenuItem.Name = "联想记忆单词1ToolStripMenuItem"
        Me.联想记忆单词1ToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.联想记忆单词1ToolStripMenuItem.Text = "联想记忆单词1"
        '
        '联想记忆单词2ToolStripMenuItem
        '
        Me.联想记忆单词2ToolStripMenuItem.Name = "联想记忆单词2ToolStripMenuItem"
        Me.联想记忆单词2ToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.联想记忆单词2ToolStripMenuItem.Text = "联想记忆单词2"
        '
        '联想记忆单词3ToolStripMenuItem
        '
        Me.联想记忆单词3ToolStripMenuItem.Name = "联想记忆单词3ToolStripMenuItem"
        Me.联想记忆单词3ToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.联想记忆单词3ToolStripMenuItem.Text = "联想记忆单词3"
        '
        '联想记忆单词4ToolStripMenuItem
        '
        Me.联想记忆单词4ToolStripMenuItem.Name = "联想记忆单词4ToolStripMenuItem"
        Me.联想记忆单词4ToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.联想记忆单词4ToolStripMenuItem.Text = "联想记忆单词4"
        '
        '联想记忆单词5ToolStripMenuItem
        '
        Me.联想记忆单词5ToolStripMenuItem.Name = "联想记忆单词5ToolStripMenuItem"
        Me.联想记忆单词5ToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.联想记忆单词5ToolStripMenuItem.Text = "联想记忆单词5"
        '
        '联想记忆单词6ToolStripMenuItem
        '
        Me.联想记忆单词6ToolStripMenuItem.Name = "联想记忆单词6ToolStripMenuItem"
        Me.联想记忆单词6ToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.联想记忆单词6ToolStripMenuItem.Text = "联想记忆单词6"
        '
        '联想记忆单词7ToolStripMenuItem
        '
        Me.联想记忆单词7ToolStripMenuItem.Name = "联想记忆单词7ToolStripMenuItem"
        Me.联想记忆单词7ToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.联想记忆单词7ToolStripMenuItem.Text = "联想记忆单词7"
        '
        '联想记忆单词8ToolStripMenuItem
        '
        Me.联想记忆单词8ToolStripMenuItem.Name = "联想记忆单词8ToolStripMenuItem"
        Me.联想记忆单词8ToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.联想记忆单词8ToolStripMenuItem.Text = "联想记忆单词8"
        '
        '四级词汇重点词辨析ToolStripMenuItem
        '
        Me.四级词汇重点词辨析ToolStripMenuItem.Name = "四级词汇重点词辨析ToolStripMenuItem"
        Me.四级词汇重点词辨析ToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.四级词汇重点词辨析ToolStripMenuItem.Text = "四级词汇重点词辨析"
        '
        '英语词根词缀记忆大全ToolStripMenuItem
        '
        Me.英语词根词缀记忆大全ToolStripMenuItem.Name = "英语词根词缀记忆大全ToolStripMenuItem"
        Me.英语词根词缀记忆大全ToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.英语词根词缀记忆大全ToolStripMenuItem.Text = "英语词根词缀记忆大全"
        '
        '语法ToolStripMenuItem
        '
        Me.语法ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.第1章英文文法的最基本规则ToolStripMenuItem, Me.第2章现在式和现在进行式ToolStripMenuItem, Me.第3章过去式和过去进行式ToolStripMenuItem, Me.第4章完成式ToolStripMenuItem, Me.第5章未来式ToolStripMenuItem, Me.第6章否定句子ToolStripMenuItem, Me.第7章问句ToolStripMenuItem, Me.第8章被动语气ToolStripMenuItem, Me.第9章动词如何转换成名词ToolStripMenuItem, Me.第10章如何将动词改成形容词ToolStripMenuItem, Me.第11章词组和子句ToolStripMenuItem, Me.第12章冠词ToolStripMenuItem, Me.第13章形容词的比较级ToolStripMenuItem, Me.第14章总复习的例子ToolStripMenuItem, Me.第15篇英语语法讲义ToolStripMenuItem, Me.第16篇初中英语语法大全ToolStripMenuItem})
        Me.语法ToolStripMenuItem.Name = "语法ToolStripMenuItem"
        Me.语法ToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.语法ToolStripMenuItem.Text = "语法"
        '
        '第1章英文文法的最基本规则ToolStripMenuItem
        '
        Me.第1章英文文法的最基本规则ToolStripMenuItem.Name = "第1章英文文法的最基本规则ToolStripMenuItem"
        Me.第1章英文文法的最基本规则ToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.第1章英文文法的最基本规则ToolStripMenuItem.Text = "第1章　英文文法的最基本规则"
        '
        '第2章现在式和现在进行式ToolStripMenuItem
        '
        Me.第2章现在式和现在进行式ToolStripMenuItem.Name = "第2章现在式和现在进行式ToolStripMenuItem"
        Me.第2章现在式和现在进行式ToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.第2章现在式和现在进行式ToolStripMenuItem.Text = "第2章　现在式和现在进行式"
        '
        '第3章过去式和过去进行式ToolStripMenuItem
        '
        Me.第3章过去式和过去进行式ToolStripMenuItem.Name = "第3章过去式和过去进行式ToolStripMenuItem"
        Me.第3章过去式和过去进行式ToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.第3章过去式和过去进行式ToolStripMenuItem.Text = "第3章　过去式和过去进行式"
        '
        '第4章完成式ToolStripMenuItem
        '
        Me.第4章完成式ToolStripMenuItem.Name = "第4章完成式ToolStripMenuItem"
        Me.第4章完成式ToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.第4章完成式ToolStripMenuItem.Text = "第4章　完成式"
        '
        '第5章未来式ToolStripMenuItem
        '
        Me.第5章未来式ToolStripMenuItem.Name = "第5章未来式ToolStripMenuItem"
        Me.第5章未来式ToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.第5章未来式ToolStripMenuItem.Text = "第5章   未来式"
        '
        '第6章否定句子ToolStripMenuItem
        '
        Me.第6章否定句子ToolStripMenuItem.Name = "第6章否定句子ToolStripMenuItem"
        Me.第6章否定句子ToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.第6章否定句子ToolStripMenuItem.Text = "第6章　否定句子"
        '
        '第7章问句ToolStripMenuItem
        '
        Me.第7章问句ToolStripMenuItem.Name = "第7章问句ToolStripMenuItem"
        Me.第7章问句ToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.第7章问句ToolStripMenuItem.Text = "第7章 问句"
        '
        '第8章被动语气ToolStripMenuItem
        '
        Me.第8章被动语气ToolStripMenuItem.Name = "第8章被动语气ToolStripMenuItem"
        Me.第8章被动语气ToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.第8章被动语气ToolStripMenuItem.Text = "第8章  被动语气"
        '
        '第9章动词如何转换成名词ToolStripMenuItem
        '
        Me.第9章动词如何转换成名词ToolStripMenuItem.Name = "第9章动词如何转换成名词ToolStripMenuItem"
        Me.第9章动词如何转换成名词ToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.第9章动词如何转换成名词ToolStripMenuItem.Text = "第9章 动词如何转换成名词"
        '
        '第10章如何将动词改成形容词ToolStripMenuItem
        '
        Me.第10章如何将动词改成形容词ToolStripMenuItem.Name = "第10章如何将动词改成形容词ToolStripMenuItem"
        Me.第10章如何将动词改成形容词ToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.第10章如何将动词改成形容词ToolStripMenuItem.Text = "第10章 如何将动词改成形容词"
        '
        '第11章词组和子句ToolStripMenuItem
        '
        Me.第11章词组和子句ToolStripMenuItem.Name = "第11章词组和子句ToolStripMenuItem"
        Me.第11章词组和子句ToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.第11章词组和子句ToolStripMenuItem.Text = "第11章 词组和子句"
        '
        '第12章冠词ToolStripMenuItem
        '
        Me.第12章冠词ToolStripMenuItem.Name = "第12章冠词ToolStripMenuItem"
        Me.第12章冠词ToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.第12章冠词ToolStripMenuItem.Text = "第12章 冠词"
        '
        '第13章形容词的比较级ToolStripMenuItem
        '
        Me.第13章形容词的比较级ToolStripMenuItem.Name = "第13章形容词的比较级ToolStripMenuItem"
        Me.第13章形容词的比较级ToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.第13章形容词的比较级ToolStripMenuItem.Text = "第13章 形容词的比较级"
        '
        '第14章总复习的例子ToolStripMenuItem
        '
        Me.第14章总复习的例子ToolStripMenuItem.Name = "第14章总复习的例子ToolStripMenuItem"
        Me.第14章总复习的例子ToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.第14章总复习的例子ToolStripMenuItem.Text = "第14章 总复习的例子"
        '
        '第15篇英语语法讲义ToolStripMenuItem
        '
        Me.第15篇英语语法讲义ToolStripMenuItem.Name = "第15篇英语语法讲义ToolStripMenuItem"
        Me.第15篇英语语法讲义ToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.第15篇英语语法讲义ToolStripMenuItem.Text = "第15篇 英语语法讲义"
        '
        '第16篇初中英语语法大全ToolStripMenuItem
        '
        Me.第16篇初中英语语法大全ToolStripMenuItem.Name = "第16篇初中英语语法大全ToolStripMenuItem"
        Me.第16篇初中英语语法大全ToolStripMenuItem.Size = New System.Drawing.Size(239, 22)
        Me.第16篇初中英语语法大全ToolStripMenuItem.Text = "第16篇 初中英语语法大全"
        '
        '英语谚语500句ToolStripMenuItem
        '
        Me.英语谚语500句ToolStripMenuItem.Name = "英语谚语500句ToolStripMenuItem"
        Me.英语谚语500句ToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.英语谚语500句ToolStripMenuItem.Text = "英语谚语500句"
        '
        '物理ToolStripMenuItem
        '
        Me.物理ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.初中物理公式大全及常用量ToolStripMenuItem, Me.高中物理公式大全ToolStripMenuItem})
        Me.物理ToolStripMenuItem.Name = "物理ToolStripMenuItem"
        Me.物理ToolStripMenuItem.Size = New System.Drawing.Size(44, 21)
        Me.物理ToolStripMenuItem.Text = "物理"
        '
        '初中物理公式大全及常用量ToolStripMenuItem
        '
        Me.初中物理公式大全及常用量ToolStripMenuItem.Name = "初中物理公式大全及常用量ToolStripMenuItem"
        Me.初中物理公式大全及常用量ToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.初中物理公式大全及常用量ToolStripMenuItem.Text = "初中物理公式大全及常用量"
        '
        '高中物理公式大全ToolStripMenuItem
        '
        Me.高中物理公式大全ToolStripMenuItem.Name = "高中物理公式大全ToolStripMenuItem"
        Me.高中物理公式大全ToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.高中物理公式大全ToolStripMenuItem.Text = "高中物理公式大全"
        '
        '化学ToolStripMenuItem
        '
        Me.化学ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.初中化学方程式总汇ToolStripMenuItem, Me.高中化学常用公式ToolStripMenuItem, Me.高中化学重要知识点ToolStripMenuItem})
        Me.化学ToolStripMenuItem.Name = "化学ToolStripMenuItem"
        Me.化学ToolStripMenuItem.Size = New System.Drawing.Size(44, 21)
        Me.化学ToolStripMenuItem.Text = "化学"
        '
        '初中化学方程式总汇ToolStripMenuItem
        '
        Me.初中化学方程式总汇ToolStripMenuItem.Name = "初中化学方程式总汇ToolStripMenuItem"
        Me.初中化学方程式总汇ToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.初中化学方程式总汇ToolStripMenuItem.Text = "初中化学方程式总汇"
        '
        '高中化学常用公式ToolStripMenuItem
        '
        Me.高中化学常用公式ToolStripMenuItem.Name = "高中化学常用公式ToolStripMenuItem"
        Me.高中化学常用公式ToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.高中化学常用公式ToolStripMenuItem.Text = "高中化学常用公式"
        '
        '高中化学重要知识点ToolStripMenuItem
        '
        Me.高中化学重要知识点ToolStripMenuItem.Name = "高中化学重要知识点ToolStripMenuItem"
        Me.高中化学重要知识点ToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.高中化学重要知识点ToolStripMenuItem.Text = "高中化学重要知识点"
        '
        '生物ToolStripMenuItem
        '
        Me.生物ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.高中生物学生常见易错知识综合ToolStripMenuItem, Me.高中生物知识点总结大全ToolStripMenuItem})
        Me.生物ToolStripMenuItem.Name = "生物ToolStripMenuItem"
        Me.生物ToolStripMenuItem.Size = New System.Drawing.Size(44, 21)
        Me.生物ToolStripMenuItem.Text = "生物"
        '
        '高中生物学生常见易错知识综合ToolStripMenuItem
        '
        Me.高中生物学生常见易错知识综合ToolStripMenuItem.Name = "高中生物学生常见易错知识综合ToolStripMenuItem"
        Me.高中生物学生常见易错知识综合ToolStripMenuItem.Size = New System.Drawing.Size(244, 22)
        Me.高中生物学生常见易错知识综合ToolStripMenuItem.Text = "高中生物学生常见易错知识综合"
        '
        '高中生物知识点总结大全ToolStripMenuItem
        '
        Me.高中生物知识点总结大全ToolStripMenuItem.Name = "高中生物知识点总结大全ToolStripMenuItem"
        Me.高中生物知识点总结大全ToolStripMenuItem.Size = New System.Drawing.Size(244, 22)
        Me.高中生物知识点总结大全ToolStripMenuItem.Text = "高中生物知识点总结大全"
        '
        'FrmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Global.语数英理化生小知识.My.Resources.Resources.绿色背景
        Me.ClientSize = New System.Drawing.Size(624, 441)
        Me.Controls.Add(Me.GBSubs)
        Me.Controls.Add(Me.TxtShow)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(640, 480)
        Me.MinimumSize = New System.Drawing.Size(640, 480)
        Me.Name = "FrmMain"
        Me.Text = "语数英理化生小知识"
        Me.GBSubs.ResumeLayout(False)
        Me.GBSubs.PerformLayout()
        CType(Me.FontSize, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TxtShow As System.Windows.Forms.TextBox
    Friend WithEvents GBSubs As System.Windows.Forms.GroupBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents 语文ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 数学ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 英语ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 物理ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 化学ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 经典古诗词名句ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 宋词鉴赏辞典ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 唐诗300首中英文对照ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 唐诗300首ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 元曲三百首ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 常用数学公式几何公式初中ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 高中数学公式口诀大全ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 小学数学常用公式一览表ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 小学数学定义定理公式大全ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 一生受用的数学公式ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 重要的数学公式ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 英语谚语500句ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 词汇表ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 初中英语单词表总表ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 高中英语单词表总表ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 大学英语四级词汇表ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 英语四级高频词汇700个ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 口语ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 句最常用英语口语ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 精典口语ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 记单词ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 联想记忆单词1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 联想记忆单词2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 联想记忆单词3ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 联想记忆单词4ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 联想记忆单词5ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 联想记忆单词6ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 联想记忆单词7ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 联想记忆单词8ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 四级词汇重点词辨析ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 英语词根词缀记忆大全ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 语法ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 第1章英文文法的最基本规则ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 第2章现在式和现在进行式ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 第3章过去式和过去进行式ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 第4章完成式ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 第5章未来式ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 第6章否定句子ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 第7章问句ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 第8章被动语气ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 第9章动词如何转换成名词ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 第10章如何将动词改成形容词ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 第11章词组和子句ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 第12章冠词ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 第13章形容词的比较级ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 第14章总复习的例子ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 第15篇英语语法讲义ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 第16篇初中英语语法大全ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 初中物理公式大全及常用量ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 高中物理公式大全ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 初中化学方程式总汇ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 高中化学常用公式ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CTCLIPBOARD As System.Windows.Forms.Button
    Friend WithEvents FontSize As System.Windows.Forms.TrackBar
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LbAbout As System.Windows.Forms.Label
    Friend WithEvents 生物ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 高中化学重要知识点ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 高中生物学生常见易错知识综合ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 高中生物知识点总结大全ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 高中语文课本文言文知识梳理大全16册全ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 高中语文文言文大全ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 高中语文文言文完全复习大全ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 小工具ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 解方程工具ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 绘制常用函数ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
