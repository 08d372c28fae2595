''' <summary>The installer's Setup form, as its My.Application starts it.</summary>
Public Class SetupTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub

    <Fact>
    Public Sub StartShowsAgreementAndDefaultFolder()
        AsEntry(GetType(Setup.Setup).Assembly)
        Dim form As New Setup.Setup()
        Assert.Empty(Answer(Sub() form.Show()))
        Assert.StartsWith("安装协议", Find(Of TextBox)(form, "TxtAgree").Text)
        Assert.Equal("C:\语数英理化生小知识", Find(Of TextBox)(form, "TxtUrl").Text)
    End Sub
End Class
