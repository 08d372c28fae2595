Public Class Setup
    Private Sub BtnQuit_Click(sender As Object, e As EventArgs) Handles BtnQuit.Click
        ' Only OK closes the form; Cancel leaves setup open.
        Select Case MsgBox("确认退出安装？", vbOKCancel, "确认退出")
            Case Is = vbOK
                Me.Close()
        End Select
    End Sub

    Private Sub BtnMini_Click(sender As Object, e As EventArgs) Handles BtnMini.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub
    ''' <summary>
    ''' Shared by Load, BtnDir and BtnInstall, but BtnInstall always reloads it from TxtUrl before
    ''' use.
    ''' </summary>
    Dim Path As String
    Private Sub BtnInstall_Click(sender As Object, e As EventArgs) Handles BtnInstall.Click
        Path = TxtUrl.Text
        ' Confirming a reinstall deletes the whole existing folder, including any files placed
        ' there; declining closes setup without installing anything.
        If My.Computer.FileSystem.DirectoryExists(Path) Then
            If MsgBox("当前位置已存在程序数据，确认重新安装吗？", MsgBoxStyle.OkCancel, "注意") = MsgBoxResult.Ok Then
                My.Computer.FileSystem.DeleteDirectory(Path, FileIO.DeleteDirectoryOption.DeleteAllContents)
            Else
                Me.Close()
                Exit Sub
            End If
        End If
        ' The folder must exist before the Resources folder and two files are copied in; each copy
        ' overwrites an existing target.
        My.Computer.FileSystem.CreateDirectory(Path)
        My.Computer.FileSystem.CopyDirectory(My.Application.Info.DirectoryPath & "\app.file\ApplicationFiles", Path & "\Resources", True)
        My.Computer.FileSystem.CopyFile(My.Application.Info.DirectoryPath & "\app.file\ExecutableFile\App.File", Path & "\语数英理化生小知识.exe", True)
        My.Computer.FileSystem.CopyFile(My.Application.Info.DirectoryPath & "\app.file\ExecutableFile\AppCheck", Path & "\AppCheck", True)
        ' Overwrites the AppCheck file copied just above with fixed text, so only that text
        ' remains in it.
        My.Computer.FileSystem.WriteAllText(Path & "\AppCheck", "73e28c71k37", False)
        If CkStart.Checked Then
            ' The app starts before the confirmation box appears.
            Call Shell(Path & "\语数英理化生小知识.exe", AppWinStyle.NormalFocus)
        End If
        MsgBox("程序已经安装到 " & Path & " 文件夹")
        Me.Close()
    End Sub
    Private Sub BtnDir_Click(sender As Object, e As EventArgs) Handles BtnDir.Click
        ' On Cancel, Path keeps its last value and the box is reset to it, discarding typed edits;
        ' picking D:\Apps gives D:\Apps\语数英理化生小知识.
        If Folder.ShowDialog = Windows.Forms.DialogResult.OK Then
            Path = Folder.SelectedPath & "\语数英理化生小知识"
        End If
        TxtUrl.Text = Path
    End Sub

    Private Sub Setup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Path starts from the text box's default. BtnInstall reads the box again, so a typed
        ' folder is the one installed to.
        Path = TxtUrl.Text
        ' OK here deletes nothing; removal waits for BtnInstall.
        If My.Computer.FileSystem.DirectoryExists(Path) Then
            Select Case MsgBox("目录‘C:\语数英理化生小知识’已存在程序数据，确认重新安装吗？", MsgBoxStyle.OkCancel, "注意")
                Case Is = MsgBoxResult.Cancel
                    Me.Close()
            End Select
        End If
    End Sub
End Class
