''' <summary>The installer's Setup form, as its My.Application starts it.</summary>
Public Class SetupTests
    Implements IDisposable

    ''' <summary>
    ''' A unique root for each test instance, removed whole in Dispose.
    ''' </summary>
    ReadOnly Root As String = Path.Combine(Path.GetTempPath(), "setup-test-" & Guid.NewGuid().ToString("N"))
    ReadOnly Target As String = Path.Combine(Root, "语数英理化生小知识")
    ''' <summary>
    ''' Set by Start and used by Click and the assertions.
    ''' </summary>
    Dim Form As Setup.Setup

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
        If Directory.Exists(Root) Then Directory.Delete(Root, True)
    End Sub

    ''' <summary>Shows the installer with TxtUrl set to folder, answering its start-up dialogs.</summary>
    Private Function Start(folder As String, ParamArray replies As String()) As List(Of String)
        ' Makes Setup's My.Application.Info.DirectoryPath the folder of the Setup assembly rather
        ' than the test host's.
        AsEntry(GetType(Setup.Setup).Assembly)
        Form = New Setup.Setup()
        ' Set before Show, so the checks that run at start-up see this folder instead of the
        ' default.
        Find(Of TextBox)(Form, "TxtUrl").Text = folder
        Return Answer(Sub() Form.Show(), replies)
    End Function

    Private Function Click(name As String, ParamArray replies As String()) As List(Of String)
        Return Answer(Sub() Find(Of Button)(Form, name).PerformClick(), replies)
    End Function

    ''' <summary>The processes whose command line names folder.</summary>
    Private Function Started(folder As String) As Process()
        ' Reads Linux /proc/<id>/cmdline. The arguments there are separated by NUL characters, so
        ' Contains finds the folder inside any argument.
        Return Process.GetProcesses().Where(Function(p) File.Exists($"/proc/{p.Id}/cmdline") AndAlso File.ReadAllText($"/proc/{p.Id}/cmdline").Contains(folder)).ToArray()
    End Function

    <Fact>
    Public Sub StartShowsAgreementAndDefaultFolder()
        AsEntry(GetType(Setup.Setup).Assembly)
        Form = New Setup.Setup()
        ' With the default folder, start-up opens no dialog.
        Assert.Empty(Answer(Sub() Form.Show()))
        Assert.StartsWith("安装协议", Find(Of TextBox)(Form, "TxtAgree").Text)
        Assert.Equal("C:\语数英理化生小知识", Find(Of TextBox)(Form, "TxtUrl").Text)
    End Sub

    <Fact>
    Public Sub InstallCopiesProgramTextsAndAppCheckIntoTypedFolder()
        Dim shownFirst = Path.Combine(Root, "default")
        ' This folder is asserted below never to be created. That shows the install uses the path
        ' in TxtUrl at click time, not the one shown at start.
        Assert.Empty(Start(shownFirst))
        Find(Of TextBox)(Form, "TxtUrl").Text = Target
        ' Unchecked so the install does not start the program, which Started(Target) then
        ' confirms.
        Find(Of CheckBox)(Form, "CkStart").Checked = False
        Assert.Equal({"Setup|程序已经安装到 " & Target & " 文件夹"}, Click("BtnInstall"))
        Assert.True(Form.IsDisposed)
        Assert.Equal(54, Directory.GetFiles(Path.Combine(Target, "Resources"), "*", SearchOption.AllDirectories).Length)
        Assert.Equal(File.ReadAllBytes(Path.Combine(Here, "语数英理化生小知识.exe")), File.ReadAllBytes(Path.Combine(Target, "语数英理化生小知识.exe")))
        ' Uses FrmMain's own ReadText, so AppCheck must be readable the same way the program reads
        ' it.
        Assert.Equal("73e28c71k37", New 语数英理化生小知识.FrmMain().ReadText(Path.Combine(Target, "AppCheck")))
        Assert.Empty(Started(Target))
        Assert.False(Directory.Exists(shownFirst))
    End Sub

    <Fact>
    Public Sub ReinstallOkReplacesFolderAndCancelLeavesIt()
        Dim stray = Path.Combine(Target, "stray")
        Directory.CreateDirectory(Target)
        File.WriteAllText(stray, "")
        ' The folder already exists, so start-up shows a notice about it, answered with OK.
        Assert.StartsWith("注意|目录", Start(Target, "OK").Single())
        ' Cancel on the reinstall question closes the installer and leaves the existing folder and
        ' its stray file untouched.
        Assert.Equal("注意|当前位置已存在程序数据，确认重新安装吗？", Click("BtnInstall", "Cancel").Single())
        Assert.True(Form.IsDisposed)
        Assert.True(File.Exists(stray))
        Start(Target, "OK")
        Find(Of CheckBox)(Form, "CkStart").Checked = False
        ' Two dialogs: the reinstall confirmation and the success message.
        Assert.Equal(2, Click("BtnInstall", "OK", "OK").Count)
        ' The stray file is gone, so the old folder was replaced rather than merged with the new
        ' files.
        Assert.False(File.Exists(stray))
        Assert.True(File.Exists(Path.Combine(Target, "语数英理化生小知识.exe")))
    End Sub

    <Fact>
    Public Sub InstallWithStartCheckedStartsInstalledProgram()
        Start(Target)
        Click("BtnInstall")
        Dim program = Started(Target)
        ' The program starts asynchronously, so the test polls for up to 5 s.
        For i = 1 To 50
            If program.Length > 0 Then Exit For
            Threading.Thread.Sleep(100)
            program = Started(Target)
        Next
        Assert.NotEmpty(program)
        For Each p In program
            ' Kills the started program so it does not outlive the test or keep files open while
            ' Dispose deletes Root.
            p.Kill()
        Next
    End Sub

    <Fact>
    Public Sub ChooseFolderAppendsProgramFolderAndCancelKeepsIt()
        Start(Target)
        ' "OK:" sets the folder browser's SelectedPath. The installer then appends its folder name
        ' with a backslash.
        Click("BtnDir", "OK:" & Root)
        Assert.Equal(Root & "\语数英理化生小知识", Find(Of TextBox)(Form, "TxtUrl").Text)
        ' Cancel in the browser leaves TxtUrl as it was.
        Click("BtnDir", "Cancel")
        Assert.Equal(Root & "\语数英理化生小知识", Find(Of TextBox)(Form, "TxtUrl").Text)
    End Sub

    <Fact>
    Public Sub QuitAsksAndMinimiseMinimises()
        Start(Target)
        ' Cancel on the quit question keeps the installer open.
        Assert.Equal({"确认退出|确认退出安装？"}, Click("BtnQuit", "Cancel"))
        Assert.True(Form.Visible)
        Click("BtnMini")
        ' With no window manager on the virtual display nothing iconifies the window, so this reads
        ' the state that the form asked for.
        Assert.Equal(FormWindowState.Minimized, GetType(Form).GetField("window_state", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Form))
        Click("BtnQuit", "OK")
        Assert.True(Form.IsDisposed)
    End Sub
End Class
