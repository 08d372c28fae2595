<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Setup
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Setup))
        Me.LbTitle = New System.Windows.Forms.Label()
        Me.BtnQuit = New System.Windows.Forms.Button()
        Me.BtnMini = New System.Windows.Forms.Button()
        Me.CkStart = New System.Windows.Forms.CheckBox()
        Me.BtnInstall = New System.Windows.Forms.Button()
        Me.TxtAgree = New System.Windows.Forms.TextBox()
        Me.TxtUrl = New System.Windows.Forms.TextBox()
        Me.Folder = New System.Windows.Forms.FolderBrowserDialog()
        Me.BtnDir = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'LbTitle
        '
        Me.LbTitle.AutoSize = True
        Me.LbTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LbTitle.Font = New System.Drawing.Font("楷体", 16.0!)
        Me.LbTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LbTitle.Location = New System.Drawing.Point(0, 0)
        Me.LbTitle.Name = "LbTitle"
        Me.LbTitle.Size = New System.Drawing.Size(516, 22)
        Me.LbTitle.TabIndex = 0
        Me.LbTitle.Text = "语数英理化生小知识安装程序                    "
        '
        'BtnQuit
        '
        Me.BtnQuit.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnQuit.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BtnQuit.FlatAppearance.BorderSize = 0
        Me.BtnQuit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnQuit.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.BtnQuit.ForeColor = System.Drawing.Color.Red
        Me.BtnQuit.Location = New System.Drawing.Point(450, 0)
        Me.BtnQuit.Name = "BtnQuit"
        Me.BtnQuit.Size = New System.Drawing.Size(30, 22)
        Me.BtnQuit.TabIndex = 1
        Me.BtnQuit.Text = "X"
        Me.BtnQuit.UseVisualStyleBackColor = False
        '
        'BtnMini
        '
        Me.BtnMini.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnMini.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BtnMini.FlatAppearance.BorderSize = 0
        Me.BtnMini.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnMini.ForeColor = System.Drawing.Color.Blue
        Me.BtnMini.Location = New System.Drawing.Point(420, 0)
        Me.BtnMini.Name = "BtnMini"
        Me.BtnMini.Size = New System.Drawing.Size(30, 22)
        Me.BtnMini.TabIndex = 2
        Me.BtnMini.Text = "一"
        Me.BtnMini.UseVisualStyleBackColor = False
        '
        'CkStart
        '
        Me.CkStart.AutoSize = True
        Me.CkStart.Checked = True
        Me.CkStart.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CkStart.Location = New System.Drawing.Point(12, 200)
        Me.CkStart.Name = "CkStart"
        Me.CkStart.Size = New System.Drawing.Size(132, 16)
        Me.CkStart.TabIndex = 3
        Me.CkStart.Text = "安装完成后启动程序"
        Me.CkStart.UseVisualStyleBackColor = True
        '
        'BtnInstall
        '
        Me.BtnInstall.Location = New System.Drawing.Point(393, 194)
        Me.BtnInstall.Name = "BtnInstall"
        Me.BtnInstall.Size = New System.Drawing.Size(75, 23)
        Me.BtnInstall.TabIndex = 4
        Me.BtnInstall.Text = "安装"
        Me.BtnInstall.UseVisualStyleBackColor = True
        '
        'TxtAgree
        '
        Me.TxtAgree.Location = New System.Drawing.Point(4, 25)
        Me.TxtAgree.Multiline = True
        Me.TxtAgree.Name = "TxtAgree"
        Me.TxtAgree.ReadOnly = True
        Me.TxtAgree.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TxtAgree.Size = New System.Drawing.Size(464, 130)
        Me.TxtAgree.TabIndex = 5
        Me.TxtAgree.Text = resources.GetString("TxtAgree.Text")
        '
        'TxtUrl
        '
        Me.TxtUrl.Location = New System.Drawing.Point(4, 160)
        Me.TxtUrl.Name = "TxtUrl"
        Me.TxtUrl.Size = New System.Drawing.Size(400, 21)
        Me.TxtUrl.TabIndex = 7
        Me.TxtUrl.Text = "C:\语数英理化生小知识"
        '
        'Folder
        '
        Me.Folder.SelectedPath = "C:\语数英理化生小知识"
        '
        'BtnDir
        '
        Me.BtnDir.Font = New System.Drawing.Font("宋体", 8.0!)
        Me.BtnDir.Location = New System.Drawing.Point(408, 160)
        Me.BtnDir.Name = "BtnDir"
        Me.BtnDir.Size = New System.Drawing.Size(61, 21)
        Me.BtnDir.TabIndex = 8
        Me.BtnDir.Text = "选择路径"
        Me.BtnDir.UseVisualStyleBackColor = True
        '
        'Setup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(480, 225)
        Me.Controls.Add(Me.BtnDir)
        Me.Controls.Add(Me.TxtUrl)
        Me.Controls.Add(Me.TxtAgree)
        Me.Controls.Add(Me.BtnInstall)
        Me.Controls.Add(Me.CkStart)
        Me.Controls.Add(Me.BtnMini)
        Me.Controls.Add(Me.BtnQuit)
        Me.Controls.Add(Me.LbTitle)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Setup"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "语数英理化生小知识"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LbTitle As System.Windows.Forms.Label
    Friend WithEvents BtnQuit As System.Windows.Forms.Button
    Friend WithEvents BtnMini As System.Windows.Forms.Button
    Friend WithEvents CkStart As System.Windows.Forms.CheckBox
    Friend WithEvents BtnInstall As System.Windows.Forms.Button
    Friend WithEvents TxtAgree As System.Windows.Forms.TextBox
    Friend WithEvents TxtUrl As System.Windows.Forms.TextBox
    Friend WithEvents Folder As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents BtnDir As System.Windows.Forms.Button

End Class
