Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the programs' forms as a user would: answers the modal dialogs (MsgBox, InputBox, the
''' folder browser) that an action opens, finds controls by their designer names, and raises a
''' control's own events.
''' </summary>
Module Ui
    ''' <summary>
    ''' Runs action and answers each modal dialog it opens in turn with the next reply: "OK",
    ''' "Cancel", or "OK:text", which first types text into the dialog (an InputBox's text box or
    ''' the folder browser's path). Returns each dialog as "title|message".
    ''' </summary>
    Function Answer(action As Action, ParamArray replies As String()) As List(Of String)
        Dim seen As New List(Of String)
        Dim handled As New HashSet(Of Form)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                Dim dialog = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f.Modal AndAlso f.Visible AndAlso Not handled.Contains(f))
                If dialog Is Nothing Then Return
                handled.Add(dialog)
                Dim reply = If(seen.Count < replies.Length, replies(seen.Count), "OK")
                Dim message = Field(dialog, "msgbox_text")
                If message Is Nothing Then message = String.Join(" ", dialog.Controls.OfType(Of Label).Select(Function(l) l.Text))
                seen.Add(dialog.Text & "|" & message)
                If reply.StartsWith("OK:") Then
                    Dim text = reply.Substring(3)
                    Dim box = dialog.Controls.OfType(Of TextBox).FirstOrDefault()
                    If box IsNot Nothing Then box.Text = text
                    Dim browser = TryCast(Field(dialog, "owner"), FolderBrowserDialog)
                    If browser IsNot Nothing Then browser.SelectedPath = text
                End If
                dialog.DialogResult = If(reply = "Cancel", DialogResult.Cancel, DialogResult.OK)
            End Sub
        timer.Start()
        Try
            action()
            Application.DoEvents()
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
        Return seen
    End Function

    Private Function Field(target As Object, name As String) As Object
        Dim info = target.GetType().GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance)
        Return If(info Is Nothing, Nothing, info.GetValue(target))
    End Function

    ''' <summary>The control or menu item that the designer named name, anywhere on form.</summary>
    Function Find(Of T As ComponentModel.Component)(form As Form, name As String) As T
        Dim control = form.Controls.Find(name, True).FirstOrDefault()
        If control IsNot Nothing Then Return CType(CObj(control), T)
        Return CType(CObj(MenuItems(form).Single(Function(i) i.Name = name)), T)
    End Function

    ''' <summary>Every item of form's menus, at any depth.</summary>
    Function MenuItems(form As Form) As IEnumerable(Of ToolStripMenuItem)
        Dim below As Func(Of ToolStripItemCollection, IEnumerable(Of ToolStripMenuItem)) = Nothing
        below = Function(items) items.OfType(Of ToolStripMenuItem).SelectMany(Function(i) {i}.Concat(below(i.DropDownItems)))
        Return below(form.MainMenuStrip.Items)
    End Function

    ''' <summary>Raises a control's own event through its protected On... method, as user input does.</summary>
    Sub Raise(control As Control, eventName As String, Optional args As EventArgs = Nothing)
        control.GetType().GetMethod("On" & eventName, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {If(args, EventArgs.Empty)})
    End Sub

    ''' <summary>
    ''' Starts the study program's FrmMain, answering its start-up dialogs with OK, and opens the
    ''' tool window that its 小工具 menu item opens.
    ''' </summary>
    Function OpenTool(item As String, name As String) As Form
        Dim dialogs As List(Of String) = Nothing
        Find(Of ToolStripMenuItem)(StartStudy(dialogs, "OK", "OK"), item).PerformClick()
        Return OpenForm(name)
    End Function

    ''' <summary>Shows a new FrmMain, answering its start-up dialogs, as My.Application starts it.</summary>
    Function StartStudy(ByRef dialogs As List(Of String), ParamArray replies As String()) As 语数英理化生小知识.FrmMain
        AsEntry(GetType(语数英理化生小知识.FrmMain).Assembly)
        Dim form As New 语数英理化生小知识.FrmMain()
        dialogs = Answer(Sub() form.Show(), replies)
        Return form
    End Function

    ''' <summary>The open window of the given type, as the program's own code opened it.</summary>
    Function OpenForm(name As String) As Form
        Return Application.OpenForms.Cast(Of Form).SingleOrDefault(Function(f) f.Name = name AndAlso Not f.IsDisposed)
    End Function

    ''' <summary>
    ''' Gives program's My.Application on this thread that program as its entry assembly, as when it
    ''' runs on its own, so that My.Application.Info.DirectoryPath is the folder of its exe (the
    ''' test host is the entry assembly here).
    ''' </summary>
    Sub AsEntry(program As Assembly)
        Dim application = program.GetTypes().Single(Function(t) t.Name = "MyProject").GetProperty("Application", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)
        Dim info = GetType(ApplicationServices.ApplicationBase).GetFields(BindingFlags.NonPublic Or BindingFlags.Instance).Single(Function(f) f.FieldType Is GetType(ApplicationServices.AssemblyInfo))
        info.SetValue(application, New ApplicationServices.AssemblyInfo(program))
    End Sub

    Sub CloseAll()
        For Each f In Application.OpenForms.Cast(Of Form).ToArray()
            f.Dispose()
        Next
        Application.DoEvents()
    End Sub

    ''' <summary>The folder that the programs under test take as their own.</summary>
    ReadOnly Property Here As String = Path.GetDirectoryName(GetType(Ui).Assembly.Location)
End Module
