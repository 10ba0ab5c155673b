''' <summary>
''' Drives the main form's menu, tabs, dialogs, dragging and tree through real control events. Each
''' test works on the shown default instance, and Dispose sets it to Nothing so the next test gets a
''' fresh one. Because ShowDialog blocks until its dialog closes, each modal dialog is read and
''' closed from WhileModal's timer.
''' </summary>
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
                       ' The About text and the details share Form2; here the copy button is
                       ' hidden, and the picture box closes the dialog.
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
                       ' Read right after the copy and before the dialog closes.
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
    <Fact>
    Public Sub TheFolderChosenInTheBrowserGoesToTextBox1AndCancelKeepsIt()
        form.TextBox1.Text = "/opt/qq"
        WhileModal(Sub() form.Button1.PerformClick(), Sub() OpenDialog().CancelButton.PerformClick())
        Assert.Equal("/opt/qq", form.TextBox1.Text)

        Dim folder = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "qqclear-qq")).FullName
        form.FolderBrowserDialog1.SelectedPath = folder
        WhileModal(Sub() form.Button1.PerformClick(), Sub() OpenDialog().AcceptButton.PerformClick())
        Assert.Equal(folder, form.TextBox1.Text)
    End Sub

    Private Function OpenDialog() As Form
        ' The browse dialog is the last visible open form other than the main one.
        Return Application.OpenForms.Cast(Of Form).Last(Function(f) f IsNot form AndAlso f.Visible)
    End Function

    <Fact>
    Public Sub TheMenuOpensUnderItsButtonAndTogglesTopMost()
        Click(form.PictureBox2)
        Assert.True(form.ContextMenuStrip1.Visible)
        ' The menu opens 502 pixels right of and 20 pixels below the form's top-left corner.
        Assert.Equal(New Point(form.Left + 502, form.Top + 20), form.ContextMenuStrip1.Location)

        ' TopMost starts on, so the first click turns off both the form's TopMost and the check
        ' mark.
        form.TM_TopMost.PerformClick()
        Assert.False(form.TopMost Or form.TM_TopMost.Checked)
        form.TM_TopMost.PerformClick()
        Assert.True(form.TopMost And form.TM_TopMost.Checked)
        form.ContextMenuStrip1.Close()
    End Sub

    <Fact>
    Public Sub TheHomePageOpensInTheBrowser()
        Click(form.PictureBox1)
        ' Passes if opening the home page raises no exception.
        form.TM_Home.PerformClick()
    End Sub

    ''' <summary>
    ''' My.Resources returns a new Bitmap on each read, so images are compared by their top-left
    ''' pixel rather than by reference.
    ''' </summary>
    Private Shared Function Shade(image As Image) As Color
        Return CType(image, Bitmap).GetPixel(0, 0)
    End Function

    <Fact>
    Public Sub ATabShowsItsLineAndOnlyThePressedTabIsDown()
        Click(form.PictureBox9)
        ' The press leaves PictureBox9 down, and the leave that follows must not undo that;
        ' hovering over PictureBox8 shows its hover image, while PictureBox7 returns to normal.
        Raise(form.PictureBox9, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
        Raise(form.PictureBox9, "OnMouseLeave", EventArgs.Empty)
        Raise(form.PictureBox8, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 5, 5, 0))

        Assert.Equal("本程序可以深入且彻底清理QQ空间垃圾", form.Label2.Text)
        Assert.Equal(Shade(QQClear.My.Resources.qzone_down), Shade(form.PictureBox9.Image))
        Assert.Equal(Shade(QQClear.My.Resources.home_normal), Shade(form.PictureBox7.Image))
        Assert.Equal(Shade(QQClear.My.Resources.qq_move), Shade(form.PictureBox8.Image))
    End Sub

    <Fact>
    Public Sub DraggingWithTheLeftButtonMovesTheFormByTheMouseOffset()
        Dim start = form.Location
        Raise(form, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 10, 5, 0))
        Raise(form, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 14, 8, 0))
        ' Pressed at (10, 5) and moved to (14, 8), so the form moves by (4, 3).
        Assert.Equal(New Point(start.X + 4, start.Y + 3), form.Location)
    End Sub

    <Fact>
    Public Sub ALeftClickOnANodeTicksTheSevenGroupsAgain()
        For Each node As TreeNode In form.TreeView1.Nodes
            node.Checked = False
        Next
        ' A right click leaves the ticks as they are.
        Raise(form.TreeView1, "OnNodeMouseClick", New TreeNodeMouseClickEventArgs(form.TreeView1.Nodes(3), MouseButtons.Right, 1, 0, 0))
        Assert.False(form.TreeView1.Nodes(3).Checked)

        ' A left click on a node ticks every top-level node again.
        Raise(form.TreeView1, "OnNodeMouseClick", New TreeNodeMouseClickEventArgs(form.TreeView1.Nodes(3), MouseButtons.Left, 1, 0, 0))
        Assert.All(form.TreeView1.Nodes.Cast(Of TreeNode), Sub(node) Assert.True(node.Checked))
    End Sub
End Class
