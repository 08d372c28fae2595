Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.语数英理化生小知识.FrmMain
        End Sub
    End Class
End Namespace
