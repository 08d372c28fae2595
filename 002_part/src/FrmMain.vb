' Shows study notes in one window. Almost every menu item is tied to one text file with no
' extension, kept in a Resources folder beside the executable. The item reads that file through
' ReadText and puts the whole text into TxtShow, replacing what was there. ReadText is the one
' shared reader, so the encoding and the missing-file message are set in one place for all
' handlers. On load the form checks for an AppCheck marker file and for the Resources folder, and
' warns about each; the install warning lets the user quit. The other controls work on whatever
' TxtShow holds: they copy it, resize its font, or open the two tool forms and an about box.
Imports System.IO ''打开文件
Imports System.Text ''文件编码
Imports Microsoft.VisualBasic
''' <summary>
''' TxtShow is the only state the handlers share. Each content handler overwrites its Text, and the
''' clipboard and font controls read or restyle whatever was loaded last.
''' </summary>
Public Class FrmMain

    Private Sub 经典古诗词名句ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 经典古诗词名句ToolStripMenuItem.Click
        ' Paths are built by joining strings onto the application directory, with no extension, so
        ' a file must exist under exactly this name. If it does not, ReadText returns a notice
        ' string, and that notice is shown in TxtShow as though it were the content.
        Dim str$ = ReadText(My.Application.Info.DirectoryPath & "\Resources\语文\经典古诗词名句")
        TxtShow.Text = str
    End Sub

    Private Sub 宋词鉴赏辞典ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 宋词鉴赏辞典ToolStripMenuItem.Click
        Dim str$ = ReadText(My.Application.Info.DirectoryPath & "\Resources\语文\宋词鉴赏辞典")
        TxtShow.Text = str
    End Sub

    Private Sub 唐诗300首中英文对照ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 唐诗300首中英文对照ToolStripMenuItem.Click
        ' The file name has full-width parentheses that the menu item's identifier leaves out, so
        ' renaming the file means editing this literal, not the handler name.
        Dim str$ = ReadText(My.Application.Info.DirectoryPath & "\Resources\语文\唐诗300首（中英文对照）")
        TxtShow.Text = str
    End Sub

    Private Sub 唐诗300首ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 唐诗300首ToolStripMenuItem.Click
        Dim str$ = ReadText(My.Application.Info.DirectoryPath & "\Resources\语文\唐诗300首")
        TxtShow.Text = str
    End Sub

    Private Sub 元曲三百首ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 元曲三百首ToolStripMenuItem.Click
        Dim str$ = ReadText(My.Application.Info.DirectoryPath & "\Resources\语文\元曲三百首")
        TxtShow.Text = str
    End Sub

    Private Sub 小学数学常用公式一览表ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 小学数学常用公式一览表ToolStripMenuItem.Click
        ' The maths entries read from their own subfolder; each handler has the folder name
        ' written into its literal, so moving a file means editing the matching handler.
        Dim str$ = ReadText(My.Application.Info.DirectoryPath & "\Resources\数学\小学数学常用公式一览表")
        TxtShow.Text = str
    End Sub

    Private Sub 小学数学定义定理公式大全ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 小学数学定义定理公式大全ToolStripMenuItem.Click
        Dim str$ = ReadText(My.Application.Info.DirectoryPath & "\Resources\数学\小学数学定义定理公式大全")
        TxtShow.Text = str
    End Sub

    Private Sub 常用数学公式几何公式初中ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 常用数学公式几何公式初中ToolStripMenuItem.Click
        Dim str$ = ReadText(My.Application.Info.DirectoryPath & "\Resources\数学\常用数学公式几何公式（初中）")
        TxtShow.Text = str
    End Sub

    Private Sub 高中数学公式口诀大全ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 高中数学公式口诀大全ToolStripMenuItem.Click
        Dim str$ = ReadText(My.Application.Info.DirectoryPath & "\Resources\数学\高中数学公式口诀大全")
        TxtShow.Text = str
    End Sub

    Private Sub 一生受用的数学公式ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 一生受用的数学公式ToolStripMenuItem.Click
        Dim str$ = ReadText(My.Application.Info.DirectoryPath & "\Resources\数学\一生受用的数学公式")
        TxtShow.Text = str
    End Sub


    Private Sub 重要的数学公式ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 重要的数学公式ToolStripMenuItem.Click
        Dim str$ = ReadText(My.Application.Info.DirectoryPath & "\Resources\数学\重要的数学公式")
        TxtShow.Text = str
    End Sub

    Private Sub 初中英语单词表总表ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles 初中英语单词表总表ToolStripMenuItem1.Click
        ' The numeric prefixes are part of the file names. 01 and 02 are followed by a space,
        ' while 03 and 04 are not, so each literal must match its file character for character.
        Dim str$ = ReadText(My.Application.Info.DirectoryPath & "\Resources\单词与口语\01 初中英语单词表总表")
        TxtShow.Text = str
    End Sub

    Private Sub 高中英语单词表总表ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles 高中英语单词表总表ToolStripMenuItem1.Click
        Dim str$ = ReadText(My.Application.Info.DirectoryPath & "\Resources\单词与口语\02 高中英语单词表总表")
        TxtShow.Text = str
    End Sub

    Private Sub 大学英语四级词汇表ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles 大学英语四级词汇表ToolStripMenuItem1.Click
        Dim str$ = ReadText(My.Application.Info.DirectoryPath & "\Resources\单词与口语\03大学英语四级词汇表")
        TxtShow.Text = str
    End Sub

    Private Sub 英语四级高频词汇700个ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles 英语四级高频词汇700个ToolStripMenuItem1.Click
        Dim str$ = ReadText(My.Application.Info.DirectoryPath & "\Resources\单词与口语\04英语四级高频词汇700个")
        TxtShow.Text = str
    End Sub

    Private Sub 句最常用英语口语ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles 句最常用英语口语ToolStripMenuItem1.Click
        ' The identifiers begin at 句, because a VB identifier cannot start with a digit, but the
        ' file name keeps the 999 prefix.
        Dim str$ = ReadText(My.Application.Info.DirectoryPath & "\Resources\单词与口语\999句最常用英语口语")
        TxtShow.Text = str
    End Sub

    Private Sub 精典口语ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles 精典口语ToolStripMenuItem1.Click
        Dim str$ = ReadText(My.Application.Info.DirectoryPath & "\Resources\单词与口语\精典口语")
        TxtShow.Text = str
    End Sub

    Private Sub 联想记忆单词1ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 联想记忆单词1ToolStripMenuItem.Click
        ' The eight numbered memory files each have their own menu item and handler, differing
        ' only in the trailing digit. A ninth file would need a new item and handler.
        Dim str$ = ReadText(My.Application.Info.DirectoryPath & "\Resources\记单词\联想记忆单词1")
        TxtShow.Text = str
    End Sub

    Private Sub 联想记忆单词2ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 联想记忆单词2ToolStripMenuItem.Click
        Dim str$ = ReadText(My.Application.Info.DirectoryPath & "\Resources\记单词\联想记忆单词2")
        TxtShow.Text = str
    End Sub

    Private Sub 联想记忆单词3ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 联想记忆单词3ToolStripMenuItem.Click
        Dim str$ = ReadText(My.Application.Info.DirectoryPath & "\Resources\记单词\联想记忆单词3")
        TxtShow.Text = str
    End Sub

    Private Sub 联想记忆单词4ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 联想记忆单词4ToolStripMenuItem.Click
        Dim str$ = ReadText(My.Application.Info.DirectoryPath & "\Resources\记单词\联想记忆单词4")
        TxtShow.Text = str
    End Sub

    Private Sub 联想记忆单词5ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 联想记忆单词5ToolStripMenuItem.Click
        Dim str$ = ReadText(My.Application.Info.DirectoryPath & "\Resources\记单词\联想记忆单词5")
        TxtShow.Text = str
    End Sub

    Private Sub 联想记忆单词6ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 联想记忆单词6ToolStripMenuItem.Click
        Dim str$ = ReadText(My.Application.Info.DirectoryPath & "\Resources\记单词\联想记忆单词6")
        TxtShow.Text = str
    End Sub

    Private Sub 联想记忆单词7ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 联想记忆单词7ToolStripMenuItem.Click
        Dim str$ = ReadText(My.Application.Info.DirectoryPath & "\Resources\记单词\联想记忆单词7")
        TxtShow.Text = str
    End Sub

    Private Sub 联想记忆单词8ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 联想记忆单词8ToolStripMenuItem.Click
        Dim str$ = ReadText(My.Application.Info.DirectoryPath & "\Resources\记单词\联想记忆单词8")
        TxtShow.Text = str
    End Sub

    Private Sub 四级词汇重点词辨析ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 四级词汇重点词辨析ToolStripMenuItem.Click
        Dim str$ = ReadText(My.Application.Info.DirectoryPath & "\Resources\记单词\四级词汇重点词辨析")
        TxtShow.Text = str
    End Sub

    Private Sub 英语词根词缀记忆大全ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 英语词根词缀记忆大全ToolStripMenuItem.Click
        Dim str$ = ReadText(My.Application.Info.DirectoryPath & "\Resources\记单词\英语词根词缀记忆大全")
        TxtShow.Text = str
    End Sub

    Private Sub 第1章英文文法的最基本规则ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 第1章英文文法的最基本规则ToolStripMenuItem.Click
        ' In chapters 1, 2, 3, 4 and 6 the number and title are split by a full-width space.
        ' Chapter 5 uses three spaces and chapter 8 uses two. A lookup only succeeds if the
        ' literal matches these exact characters.
        Dim str$ = ReadText(My.Application.Info.DirectoryPath & "\Resources\语法\第1章　英文文法的最基本规则")
        TxtShow.Text = str
    End Sub

    Private Sub 第2章现在式和现在进行式ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 第2章现在式和现在进行式ToolStripMenuItem.Click
        Dim str$ = ReadText(My.Application.Info.DirectoryPath & "\Resources\语法\第2章　现在式和现在进行式")
        TxtShow.Text = str
    End Sub

    Private Sub 第3章过去式和过去进行式ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 第3章过去式和过去进行式ToolStripMenuItem.Click
        Dim str$ = ReadText(My.Application.Info.DirectoryPath & "\Resources\语法\第3章　过去式和过去进行式")
        TxtShow.Text = str
    End Sub

    Private Sub 第4章完成式ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 第4章完成式ToolStripMenuItem.Click
        Dim str$ = ReadText(My.Application.Info.DirectoryPath & "\Resources\语法\第4章　完成式")
        TxtShow.Text = str
    End Sub

    Private Sub 第5章未来式ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 第5章未来式ToolStripMenuItem.Click
        Dim str$ = ReadText(My.Application.Info.DirectoryPath & "\Resources\语法\第5章   未来式")
        TxtShow.Text = str
    End Sub

    Private Sub 第6章否定句子ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 第6章否定句子ToolStripMenuItem.Click
        Dim str$ = ReadText(My.Application.Info.DirectoryPath & "\Resources\语法\第6章　否定句子")
        TxtShow.Text = str
    End Sub

    Private Sub 第7章问句ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 第7章问句ToolStripMenuItem.Click
        Dim str$ = ReadText(My.Application.Info.DirectoryPath & "\Resources\语法\第7章 问句")
        TxtShow.Text = str
    End Sub

    Private Sub 第8章被动语气ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 第8章被动语气ToolStripMenuItem.Click
        Dim str$ = ReadText(My.Application.Info.DirectoryPath & "\Resources\语法\第8章  被动语气")
        TxtShow.Text = str
    End Sub

    Private Sub 第9章动词如何转换成名词ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 第9章动词如何转换成名词ToolStripMenuItem.Click
        Dim str$ = ReadText(My.Application.Info.DirectoryPath & "\Resources\语法\第9章 动词如何转换成名词")
        TxtShow.Text = str
    End Sub

    Private Sub 第10章如何将动词改成形容词ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 第10章如何将动词改成形容词ToolStripMenuItem.Click
        Dim str$ = ReadText(My.Application.Info.DirectoryPath & "\Resources\语法\第10章 如何将动词改成形容词")
        TxtShow.Text = str
    End Sub

    Private Sub 第11章词组和子句ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 第11章词组和子句ToolStripMenuItem.Click
        Dim str$ = ReadText(My.Application.Info.DirectoryPath & "\Resources\语法\第11章 词组和子句")
        TxtShow.Text = str
    End Sub

    Private Sub 第12章冠词ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 第12章冠词ToolStripMenuItem.Click
        Dim str$ = ReadText(My.Application.Info.DirectoryPath & "\Resources\语法\第12章 冠词")
        TxtShow.Text = str
    End Sub

    Private Sub 第13章形容词的比较级ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 第13章形容词的比较级ToolStripMenuItem.Click
        Dim str$ = ReadText(My.Application.Info.DirectoryPath & "\Resources\语法\第13章 形容词的比较级")
        TxtShow.Text = str
    End Sub

    Private Sub 第14章总复习的例子ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 第14章总复习的例子ToolStripMenuItem.Click
        Dim str$ = ReadText(My.Application.Info.DirectoryPath & "\Resources\语法\第14章 总复习的例子")
        TxtShow.Text = str
    End Sub

    Private Sub 第15篇英语语法讲义ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 第15篇英语语法讲义ToolStripMenuItem.Click
        ' Entries 15 and 16 use 篇 instead of 章 in both the identifier and the file name, so they
        ' must not be renamed to follow the chapter pattern.
        Dim str$ = ReadText(My.Application.Info.DirectoryPath & "\Resources\语法\第15篇 英语语法讲义")
        TxtShow.Text = str
    End Sub

    Private Sub 第16篇初中英语语法大全ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 第16篇初中英语语法大全ToolStripMenuItem.Click
        Dim str$ = ReadText(My.Application.Info.DirectoryPath & "\Resources\语法\第16篇 初中英语语法大全")
        TxtShow.Text = str
    End Sub

    Private Sub 英语谚语500句ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 英语谚语500句ToolStripMenuItem.Click
        ' This entry sits after the grammar chapters in the code but reads from the 单词与口语 folder,
        ' like the vocabulary lists.
        Dim str$ = ReadText(My.Application.Info.DirectoryPath & "\Resources\单词与口语\英语谚语500句")
        TxtShow.Text = str
    End Sub

    Private Sub 初中物理公式大全及常用量ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 初中物理公式大全及常用量ToolStripMenuItem.Click
        ' The physics entries read from the 物理 subfolder.
        Dim str$ = ReadText(My.Application.Info.DirectoryPath & "\Resources\物理\初中物理公式大全及常用量")
        TxtShow.Text = str
    End Sub

    Private Sub 高中物理公式大全ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 高中物理公式大全ToolStripMenuItem.Click
        Dim str$ = ReadText(My.Application.Info.DirectoryPath & "\Resources\物理\高中物理公式大全")
        TxtShow.Text = str
    End Sub

    Private Sub 初中化学方程式总汇ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 初中化学方程式总汇ToolStripMenuItem.Click
        ' The chemistry entries read from the 化学 subfolder; the third chemistry handler appears
        ' further down but uses the same folder.
        Dim str$ = ReadText(My.Application.Info.DirectoryPath & "\Resources\化学\初中化学方程式总汇")
        TxtShow.Text = str
    End Sub

    Private Sub 高中化学常用公式ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 高中化学常用公式ToolStripMenuItem.Click
        Dim str$ = ReadText(My.Application.Info.DirectoryPath & "\Resources\化学\高中化学常用公式")
        TxtShow.Text = str
    End Sub

    Private Sub CTCLIPBOARD_Click(sender As Object, e As EventArgs) Handles CTCLIPBOARD.Click
        ' Clipboard.SetText rejects an empty string, which an empty study file leaves in TxtShow,
        ' so nothing is copied then.
        If TxtShow.Text <> "" Then My.Computer.Clipboard.SetText(TxtShow.Text)
    End Sub

    ''' <summary>
    ''' The loading handlers only replace Text, so the size picked here stays in effect when another
    ''' document is opened.
    ''' </summary>
    Private Sub FontSize_Scroll(sender As Object, e As EventArgs) Handles FontSize.Scroll
        ' The designer limits the slider to 8..72 and starts it at 10, matching TxtShow's initial
        ' 10 pt font. Moving it to 24 gives a 24 pt font.
        ' "宋体" is named explicitly so that resizing keeps the same face the designer set on
        ' TxtShow.
        TxtShow.Font = New Font("宋体", FontSize.Value)
    End Sub

    Private Sub LbAbout_Click(sender As Object, e As EventArgs) Handles LbAbout.Click
        ' The notice and the usage line are joined with &, and vbCr puts the contact line on its
        ' own line. With vbOKOnly there is only one button, so the return value is not checked.
        MsgBox("此程序所有权归开发者所有，但其中文字内容与信息均来自于网络分享，开发者并未获得授权或者拥有其版权，所以请不要将其用于盈利或者商业目的，开发者对此不承担法律责任，且开发者有权追究任意分发其中信息的行为。" &
               "内容仅限于个人使用以及参考交流" & vbCr &
               "联系邮箱：contact@mail.example，开发者：StudyDev", vbOKOnly, "版权信息")
    End Sub

    Private Sub 高中化学重要知识点ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 高中化学重要知识点ToolStripMenuItem.Click
        Dim str$ = ReadText(My.Application.Info.DirectoryPath & "\Resources\化学\高中化学重要知识点")
        TxtShow.Text = str
    End Sub

    Private Sub 高中生物学生常见易错知识综合ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 高中生物学生常见易错知识综合ToolStripMenuItem.Click
        ' The biology entries read from the 生物 subfolder.
        Dim str$ = ReadText(My.Application.Info.DirectoryPath & "\Resources\生物\高中生物学生常见易错知识综合")
        TxtShow.Text = str
    End Sub

    Private Sub 高中生物知识点总结大全ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 高中生物知识点总结大全ToolStripMenuItem.Click
        Dim str$ = ReadText(My.Application.Info.DirectoryPath & "\Resources\生物\高中生物知识点总结大全")
        TxtShow.Text = str
    End Sub


    Private Sub 高中语文课本文言文知识梳理大全16册全ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 高中语文课本文言文知识梳理大全16册全ToolStripMenuItem.Click
        ' The file name has ASCII parentheses and a dash between 1 and 6, which the identifier
        ' shortens to 16. The literal, not the identifier, has to match the file.
        Dim str$ = ReadText(My.Application.Info.DirectoryPath & "\Resources\语文\高中语文课本文言文知识梳理大全(1—6册全)")
        TxtShow.Text = str
    End Sub

    Private Sub 高中语文文言文大全ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 高中语文文言文大全ToolStripMenuItem.Click
        Dim str$ = ReadText(My.Application.Info.DirectoryPath & "\Resources\语文\高中语文文言文大全")
        TxtShow.Text = str
    End Sub

    Private Sub 高中语文文言文完全复习大全ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 高中语文文言文完全复习大全ToolStripMenuItem.Click
        Dim str$ = ReadText(My.Application.Info.DirectoryPath & "\Resources\语文\高中语文文言文完全复习大全")
        TxtShow.Text = str
    End Sub

    Private Sub 解方程工具ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 解方程工具ToolStripMenuItem.Click
        ' SolveEquation is reached through VB's default form instance. Show opens it without
        ' blocking this form, and while it stays open, later clicks act on that same instance
        ' rather than creating another window.
        SolveEquation.Show()
    End Sub

    ''' <summary>
    ''' Runs before the form is first shown. A missing AppCheck file and one whose contents differ
    ''' from the expected literal lead to the same warning: OK continues normally and Cancel closes
    ''' the form.
    ''' </summary>
    Private Sub FrmMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\AppCheck") Then
            ' Read through ReadText, so the marker is decoded as UTF-16 like the resources. The
            ' comparison that follows is exact, so a trailing newline or a different encoding in
            ' the file also counts as a mismatch.
            Dim Str$ = ReadText(My.Application.Info.DirectoryPath & "\AppCheck")
            If Str <> "73e28c71k37" Then
                If MsgBox("您可能没有经过正确安装就使用程序，虽然这不会影响您的正常使用，但是建议您重新安装！点击确认继续使用文件，点击取消则退出程序", MsgBoxStyle.OkCancel, "警告") = MsgBoxResult.Cancel Then
                    Me.Close()
                End If
            End If
        Else
            If MsgBox("您可能没有经过正确安装就使用程序，虽然这不会影响您的正常使用，但是建议您重新安装！点击确认继续使用文件，点击取消则退出程序", MsgBoxStyle.OkCancel, "警告") = MsgBoxResult.Cancel Then
                Me.Close()
            End If
        End If
        ' Checked apart from the install result, and only for the folder as a whole. If the folder
        ' is missing, the content menus still respond, but each one shows ReadText's missing-file
        ' notice instead of text.
        If Not My.Computer.FileSystem.DirectoryExists(My.Application.Info.DirectoryPath & "\Resources") Then
            MsgBox("未发现资源文件，仅可以使用小工具！", vbOKOnly, "警告")
        End If
    End Sub

    ''' <summary>
    ''' Declared with no return type, so it returns Object, and each caller's Dim str$ turns the
    ''' result into a String before it reaches TxtShow.
    ''' </summary>
    Public Function ReadText(ByVal FilePath As String)
        ' A missing file is reported as returned text, not as an exception, so callers need no
        ' error handling for that case. Other I/O errors from the read below pass up to the click
        ' handler that called it.
        If Not File.Exists(FilePath) Then
            Return "所选文件已不存在，请重新安装程序或者还原资源文件！"
        End If
        ' Files are decoded as UTF-16 little-endian (Encoding.Unicode), and the resource files and
        ' AppCheck are expected to be saved that way.
        Return My.Computer.FileSystem.ReadAllText(FilePath, Encoding.Unicode)
    End Function

    Private Sub 绘制常用函数ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 绘制常用函数ToolStripMenuItem.Click
        ' DrawImg is opened the same way as SolveEquation, through its default instance and
        ' without blocking this form.
        DrawImg.Show()
    End Sub

End Class
