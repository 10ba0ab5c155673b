Imports QQClear.My

Public Class WindowTests
    Implements IDisposable

    Private ReadOnly form As QQClear.Form1 = MyProject.Forms.Form1

    Public Sub New()
        form.Show()
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        MyProject.Forms.Form1 = Nothing
    End Sub

    <Fact>
    Public Sub AboutShowsTheAboutTextWithoutTheCopyButton()
        Dim text = "", copyShown = True
        WhileModal(Sub() form.TM_About.PerformClick(),
                   Sub()
                       text = MyProject.Forms.Form2.TextBox1.Text
                       copyShown = MyProject.Forms.Form2.Button2.Visible
                       Click(MyProject.Forms.Form2.PictureBox5)
                   End Sub)

        Assert.Equal(QQClear.My.Resources.String2, text)
        Assert.False(copyShown)
    End Sub

    <Fact>
    Public Sub CopyPutsTheDetailsOnTheClipboard()
        Dim text = "", copied = ""
        WhileModal(Sub() Click(form.Label15),
                   Sub()
                       text = MyProject.Forms.Form2.TextBox1.Text
                       MyProject.Forms.Form2.Button2.PerformClick()
                       copied = Clipboard.GetText()
                       MyProject.Forms.Form2.Button1.PerformClick()
                   End Sub)

        Assert.Contains("部分记录", copied)
        Assert.Equal(text, copied)
    End Sub

    <Fact>
    Public Sub OnlineUpdateShowsTheRunningVersion()
        Dim title = "", version = ""
        WhileModal(Sub() form.TM_Setting.PerformClick(),
                   Sub()
                       title = MyProject.Forms.Form3.Text
                       version = MyProject.Forms.Form3.Label1.Text
                       MyProject.Forms.Form3.Button1.PerformClick()
                   End Sub)

        Assert.Equal("升级", title)
        Assert.Contains(MyProject.Application.Info.Version.ToString, version)
    End Sub
End Class
