Imports 语数英理化生小知识

''' <summary>
''' Each test starts its own FrmMain. Dispose closes every form and deletes any AppCheck file a test
''' wrote, so the next start again finds no AppCheck.
''' </summary>
Public Class FrmMainTests
    Implements IDisposable

    ''' <summary>
    ''' The start of the warning FrmMain shows when AppCheck is missing or holds some other value.
    ''' </summary>
    Const InstallWarning = "您可能没有经过正确安装就使用程序"
    ''' <summary>
    ''' Sits in Here, the folder that AsEntry makes the program treat as its own.
    ''' </summary>
    ReadOnly AppCheck As String = Path.Combine(Here, "AppCheck")

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
        ' File.Delete does not throw when the file is absent, which covers the tests that never
        ' write AppCheck.
        File.Delete(AppCheck)
    End Sub

    <Fact>
    Public Sub StartWithoutAppCheckAsksInstallWarningAndOkKeepsItOpen()
        Dim dialogs As List(Of String) = Nothing
        ' The first OK answers the install warning. Any further start-up dialog also gets OK.
        Dim form = StartStudy(dialogs, "OK", "OK")
        Assert.StartsWith("警告|" & InstallWarning, dialogs(0))
        Assert.True(form.Visible)
        Assert.EndsWith("菜单中选择一个科目和要学习的内容。", Find(Of TextBox)(form, "TxtShow").Text)
    End Sub

    <Fact>
    Public Sub StartWithOtherAppCheckAsksTheSameAndCancelCloses()
        ' Written as UTF-16, the encoding these tests use to read the program's texts. The content
        ' differs from what the program expects, so the warning still appears.
        File.WriteAllText(AppCheck, "another value", Text.Encoding.Unicode)
        Dim dialogs As List(Of String) = Nothing
        Dim form = StartStudy(dialogs, "Cancel", "OK")
        Assert.StartsWith("警告|" & InstallWarning, dialogs(0))
        ' Cancel on the warning leaves the form not visible.
        Assert.False(form.Visible)
    End Sub

    <Fact>
    Public Sub StartWarnsOnlyWhenResourcesFolderIsMissing()
        Dim resources = Path.Combine(Here, "Resources")
        Dim aside = resources & ".aside"
        ' Creating the folder first means there is always something to move aside, so the Finally
        ' move back has a source even if Resources did not exist before. Afterwards Resources
        ' always exists.
        Directory.CreateDirectory(resources)
        Directory.Move(resources, aside)
        Dim dialogs As List(Of String) = Nothing
        Try
            StartStudy(dialogs, "OK", "OK")
        Finally
            Directory.Move(aside, resources)
        End Try
        ' The second dialog, coming after the install warning.
        Assert.Equal("警告|未发现资源文件，仅可以使用小工具！", dialogs(1))
        CloseAll()
        ' With Resources back in place, only the install warning remains, so Single passes.
        StartStudy(dialogs, "OK", "OK")
        Assert.Single(dialogs)
    End Sub

    <Fact>
    Public Sub FontSliderSetsTextFontSize()
        Dim dialogs As List(Of String) = Nothing
        Dim form = StartStudy(dialogs, "OK", "OK")
        Dim slider = Find(Of TrackBar)(form, "FontSize")
        ' Setting Value does not raise Scroll, which is only raised by user input, so the test
        ' raises Scroll itself.
        slider.Value = 24
        Raise(slider, "Scroll")
        Assert.Equal(24.0F, Find(Of TextBox)(form, "TxtShow").Font.Size)
    End Sub

    <Fact>
    Public Sub AboutShowsCopyrightMessage()
        Dim dialogs As List(Of String) = Nothing
        Dim form = StartStudy(dialogs, "OK", "OK")
        ' No replies are given, so Answer closes the About box with OK.
        dialogs = Answer(Sub() Raise(Find(Of Label)(form, "LbAbout"), "Click"))
        Assert.StartsWith("版权信息|此程序所有权归开发者所有", Assert.Single(dialogs))
    End Sub

    <Fact>
    Public Sub ToolsMenuOpensEachToolOnceAndReusesIt()
        Dim dialogs As List(Of String) = Nothing
        Dim form = StartStudy(dialogs, "OK", "OK")
        ' Each pair is a menu item name and the Name of the form that the item opens.
        For Each pair In {({"解方程工具ToolStripMenuItem", "SolveEquation"}), ({"绘制常用函数ToolStripMenuItem", "DrawImg"})}
            Dim item = Find(Of ToolStripMenuItem)(form, pair(0))
            item.PerformClick()
            Dim first = OpenForm(pair(1))
            Assert.NotNull(first)
            item.PerformClick()
            ' OpenForm uses SingleOrDefault, so a second window opened by the second click would
            ' throw instead of returning the first one.
            Assert.Same(first, OpenForm(pair(1)))
        Next
    End Sub

    ''' <summary>The menu items that read a study text: all leaves but the 小工具 tools.</summary>
    Private Function TextItems(form As FrmMain) As ToolStripMenuItem()
        ' The items directly under 小工具. They are excluded because they open tools, not texts.
        Dim tools = Find(Of ToolStripMenuItem)(form, "小工具ToolStripMenuItem").DropDownItems.Cast(Of ToolStripItem)
        ' Only leaves are kept, since items with their own drop-down are submenu headers.
        Return MenuItems(form).Where(Function(i) i.DropDownItems.Count = 0 AndAlso Not tools.Contains(i)).ToArray()
    End Function

    Private Function StudyText(name As String) As String
        ' Single requires exactly one file with this name across all Resources subfolders; a name
        ' that is missing or appears twice throws.
        Return Directory.EnumerateFiles(Path.Combine(Here, "Resources"), "*", SearchOption.AllDirectories).Single(Function(f) Path.GetFileName(f) = name)
    End Function

    <Fact>
    Public Sub EveryMenuItemShowsItsOwnStudyText()
        Dim dialogs As List(Of String) = Nothing
        ' Only one reply is given; any later start-up dialog is answered with OK by default.
        Dim form = StartStudy(dialogs, "OK")
        Dim items = TextItems(form)
        ' 54 is the same count of files that the installer test expects under Resources.
        Assert.Equal(54, items.Length)
        For Each item In items
            item.PerformClick()
            Assert.Equal(File.ReadAllText(StudyText(item.Text), Text.Encoding.Unicode), Find(Of TextBox)(form, "TxtShow").Text)
        Next
    End Sub

    <Fact>
    Public Sub MissingStudyTextShowsReadTextMessage()
        Dim dialogs As List(Of String) = Nothing
        Dim form = StartStudy(dialogs, "OK")
        Dim item = TextItems(form).First()
        Dim text = StudyText(item.Text)
        ' The file is moved aside and restored in Finally, so later tests still find it even if
        ' the click throws.
        File.Move(text, text & ".aside")
        Try
            item.PerformClick()
        Finally
            File.Move(text & ".aside", text)
        End Try
        Assert.Equal("所选文件已不存在，请重新安装程序或者还原资源文件！", Find(Of TextBox)(form, "TxtShow").Text)
    End Sub

    <Fact>
    Public Sub CopyButtonPutsShownTextOnClipboardAndPassesOverEmptyText()
        Dim dialogs As List(Of String) = Nothing
        Dim form = StartStudy(dialogs, "OK")
        Dim item = TextItems(form).Last()
        item.PerformClick()
        Find(Of Button)(form, "CTCLIPBOARD").PerformClick()
        Assert.Equal(Find(Of TextBox)(form, "TxtShow").Text, Clipboard.GetText())
        Dim text = StudyText(item.Text)
        File.Move(text, text & ".aside")
        Try
            ' An empty file stands in for the text, so the copy button is clicked while the box
            ' shows nothing.
            File.WriteAllText(text, "")
            item.PerformClick()
            Find(Of Button)(form, "CTCLIPBOARD").PerformClick()
        Finally
            File.Delete(text)
            File.Move(text & ".aside", text)
        End Try
        ' Only the empty display is checked; the copy click itself just has to complete.
        Assert.Equal("", Find(Of TextBox)(form, "TxtShow").Text)
    End Sub
End Class
