''' <summary>
''' Runs the main form's clean against a fake profile and system drive under a temp folder, then
''' checks which files are gone, what the result labels say and that the history key is removed. The
''' constructor points the profile and drive environment variables at that folder and then shows the
''' default form instance. Dispose drops that instance so the next test gets a fresh form, and
''' deletes the folder with everything in it.
''' </summary>
Public Class CleanTests
    Implements IDisposable

    Private ReadOnly root As String = Path.Combine(Path.GetTempPath(), "qqclear-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly form As QQClear.Form1

    Public Sub New()
        ' These variables are redirected so that each path the form builds from them lands under
        ' root instead of the real profile or drive.
        Environment.SetEnvironmentVariable("UserProfile", root & "/user")
        Environment.SetEnvironmentVariable("SystemDrive", root & "/c")
        Environment.SetEnvironmentVariable("WinDir", root & "/c/Windows")
        Environment.SetEnvironmentVariable("AllUsersProfile", root & "/all")
        ' The Windows folder is made up front so it exists even in tests that put no file in it.
        Directory.CreateDirectory(root & "/c/Windows")
        form = MyProject.Forms.Form1
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Setting a default form instance to Nothing disposes it, so the next
        ' MyProject.Forms.Form1 is a new form with fresh labels and ticks.
        MyProject.Forms.Form1 = Nothing
        Directory.Delete(root, True)
    End Sub

    Private Function Put(relative As String, Optional size As Integer = 10) As String
        Dim file = Path.Combine(root, relative)
        Directory.CreateDirectory(Path.GetDirectoryName(file))
        ' New Byte(size - 1) holds size zero bytes, so the file is exactly size long, and the size
        ' labels below are summed from these lengths; size 0 gives an empty array and an empty
        ' file.
        System.IO.File.WriteAllBytes(file, New Byte(size - 1) {})
        Return file
    End Function

    <Fact>
    Public Sub CleanDeletesEachPhasesJunkKeepsTheRestAndClearsTheHistoryKeys()
        Const Roaming = "user/AppData/Roaming/", Local = "user/AppData/Local/", Data = "user/My Documents/Tencent Files/"
        Const Users = "user/Application Data/Tencent/Users/12345/QQ/WinTemp/"
        ' The 22 files fall into three label groups: the six under the program's own folders add
        ' up to 1572864 + 5 × 10 = 1572914 bytes; the twelve under the drive, Windows, profile
        ' temp and history folders add up to 2048 + 11 × 10 = 2158; and the four in the per-user
        ' data folders add up to 40.
        Dim junk = {Put(Roaming & "Tencent/QQ/Temp/sub/a.tmp", 1572864), Put(Roaming & "Tencent/QQ/AuTemp/b.tmp"),
            Put(Roaming & "Tencent/QQ/Misc/com.tencent.advertisement/c.swf"), Put(Roaming & "Tencent/QQ/Misc/com.tencent.qzone/d.htm"),
            Put(Roaming & "Tencent/QQ/Misc/GroupAlbumSnapshot/e.jpg"), Put(Data & "All Users/QQ/Misc/f.wav"),
            Put("c/g.log", 2048), Put("c/h.old"), Put("c/Recycled/i.doc"), Put("c/Windows/j.bak"), Put("c/Windows/prefetch/k.pf"),
            Put("c/Windows/temp/l.dat"), Put("user/appdata/local/microsoft/windows/explorer/thumbcache.db"),
            Put(Local & "Microsoft/Windows/Temporary Internet Files/m.htm"), Put(Local & "Microsoft/Windows/History/n.dat"),
            Put(Local & "Temp/sub/o.tmp"), Put(Roaming & "Microsoft/Office/Recent/p.lnk"), Put("all/Documents/DrWatson/q.log"),
            Put(Data & "12345/Image/r.jpg"), Put(Users & "RichOle/s.png"), Put(Users & "com.tencent.qqshow/t.gif"),
            Put(Users & "com.tencent.advertisement/u.swf")}
        ' Each kept file sits just outside a rule: a .log one level below the drive root, a .txt
        ' at the root, a non-shortcut in Recent, a received file while that box is unticked, and a
        ' file in the program folder itself.
        Dim kept = {Put("c/sub/v.log"), Put("c/w.txt"), Put(Roaming & "Microsoft/Office/Recent/x.doc"),
            Put(Data & "12345/FileRecv/y.doc"), Put(Roaming & "Tencent/QQ/z.cfg")}
        ' Gives the history key a value, so that its absence at the end shows the clean removed
        ' it.
        Using key = Registry.CurrentUser.CreateSubKey("Software\Microsoft\Internet Explorer\TypedURLs")
            key.SetValue("url1", "http://a.example")
        End Using

        form.Button2.PerformClick()

        Assert.Empty(junk.Where(AddressOf System.IO.File.Exists))
        Assert.All(kept, Sub(f) Assert.True(System.IO.File.Exists(f), f))
        ' 1572914 bytes is about 1.5 MB, yet the label reads 1MB, so the shown size drops the
        ' fraction; 2158 bytes likewise reads 2KB, while 40 stays in bytes.
        Assert.StartsWith("共清理 1MB 垃圾", form.Label6.Text)
        Assert.StartsWith("共清理 2KB 垃圾", form.Label7.Text)
        Assert.StartsWith("共清理 40B 垃圾", form.Label9.Text)
        ' The summary uses the total 1572914 + 2158 + 40 = 1575112 bytes, which still reads 1MB,
        ' and counts all 22 deleted files.
        Assert.Equal("已成功清理: 1MB 垃圾文件, 累计 22 个 !", form.Label17.Text)
        Assert.True(form.Label18.Visible)
        Dim t = Now
        ' The key may only go after the click returns, so the loop pumps messages for up to five
        ' seconds before the final check.
        While Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\TypedURLs") IsNot Nothing And Now.Subtract(t).TotalSeconds < 5
            Application.DoEvents()
        End While
        Assert.Null(Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\TypedURLs"))
    End Sub

    <Fact>
    Public Sub TickedFileRecvIsCleanedInTheDataFolderThatUserDataInfoNames()
        Dim ini = Put("all/Documents/Tencent/qq/UserDataInfo.ini")
        ' The ini in the all-users documents folder names root/data as the data folder, which then
        ' replaces the default one under My Documents.
        System.IO.File.WriteAllText(ini, "[UserDataSet]" & vbCrLf & "UserDataSavePath=" & root & "/data" & vbCrLf)
        Dim received = Put("data/12345/FileRecv/a.doc"), skipped = Put("data/Users/FileRecv/b.doc")
        Dim misc = Put("data/All Users/QQ/Misc/c.wav"), defaultMisc = Put("user/My Documents/Tencent Files/All Users/QQ/Misc/d.wav")
        ' Ticks the second child of the first group, which a default run leaves unticked, so
        ' received files are cleaned in this test.
        form.TreeView1.Nodes(0).Nodes(1).Checked = True

        form.Button2.PerformClick()

        Assert.False(System.IO.File.Exists(received))
        Assert.False(System.IO.File.Exists(misc))
        Assert.True(System.IO.File.Exists(skipped), "a folder whose name ends in s is not a user's")
        Assert.True(System.IO.File.Exists(defaultMisc), "the default data folder is not used when the ini names one")
    End Sub

    <Fact>
    Public Sub CleanAgainResetsTheLabelsAndCleansWhatCameSince()
        form.Button2.PerformClick()
        ' Made after the first clean, so only the second one can delete it; 3000 bytes is about
        ' 2.9 KB and reads 2KB.
        Dim file = Put("user/AppData/Roaming/Tencent/QQ/Temp/a.tmp", 3000)

        ' Label18 is the clean-again link shown after a run; the labels then hold only this run's
        ' totals, hence 0B for the second group and a count of 1.
        Click(form.Label18)

        Assert.False(System.IO.File.Exists(file))
        Assert.StartsWith("共清理 2KB 垃圾", form.Label6.Text)
        Assert.StartsWith("共清理 0B 垃圾", form.Label7.Text)
        Assert.Equal("已成功清理: 2KB 垃圾文件, 累计 1 个 !", form.Label17.Text)
        Assert.True(form.Label18.Visible And form.Label17.Visible And Not form.ProgressBar1.Visible)
    End Sub

    <Fact>
    Public Sub DetailsListTheFilesThePhaseDeleted()
        Dim file = Put("user/AppData/Roaming/Tencent/QQ/Temp/a.tmp")
        form.Button2.PerformClick()
        Dim text = "", copyShown = False

        ' Label14 opens the details dialog modally, so the check runs from a timer inside the
        ' dialog's message loop and closes it with Button1.
        WhileModal(Sub() Click(form.Label14),
                   Sub()
                       text = MyProject.Forms.Form2.TextBox1.Text
                       copyShown = MyProject.Forms.Form2.Button2.Visible
                       MyProject.Forms.Form2.Button1.PerformClick()
                   End Sub)

        Assert.Contains("a.tmp", text)
        Assert.True(copyShown)
    End Sub

    <Fact>
    Public Sub CleanLeavesTheUsersOwnCommandPromptRunning()
        Dim prompt = Path.Combine(root, "cmd")
        ' A copy of sleep named cmd stands in for a command prompt the user started, so the clean
        ' must not end a process just because of its name.
        System.IO.File.Copy("/bin/sleep", prompt)
        ' Sleeps five seconds, so it is still running after the click unless something ended it.
        Dim own = Process.Start(prompt, "5")

        form.Button2.PerformClick()

        Assert.False(own.HasExited)
    End Sub

    ''' <summary>
    ''' Changes the effective user of the test process through libc, so the clean below runs as uid
    ''' 65534, the nobody user on common Linux systems, with a standard user's rights.
    ''' </summary>
    Private Declare Function seteuid Lib "libc" (uid As Integer) As Integer

    <Fact>
    Public Sub AStandardUsersCleanSkipsTheProtectedWindowsFoldersAndFinishes()
        Dim junk = Put("user/AppData/Local/Temp/a.tmp"), prefetch = Put("c/Windows/prefetch/b.pf")
        ' The whole tree goes to nobody; then the Windows and prefetch folders go back to root,
        ' and mode 700 closes prefetch to others, so the standard user can delete its own temp
        ' file but cannot list prefetch.
        Process.Start("chown", "-R nobody " & root).WaitForExit()
        Process.Start("chown", "root " & root & "/c/Windows " & root & "/c/Windows/prefetch").WaitForExit()
        Process.Start("chmod", "700 " & root & "/c/Windows/prefetch").WaitForExit()
        seteuid(65534)
        Try
            form.Button2.PerformClick()
        Finally
            ' Restored in Finally, so a failing click does not leave the test process, and the
            ' tests after it, without root rights.
            seteuid(0)
        End Try

        Assert.False(System.IO.File.Exists(junk))
        Assert.True(System.IO.File.Exists(prefetch))
        Assert.True(form.Label18.Visible)
    End Sub

    <Fact>
    Public Sub AFileGoneBeforeItsSizeIsReadIsSkippedAndTheRunGoesOn()
        Dim file = Put("user/AppData/Local/Temp/sub/a.tmp")
        ' Through a linked folder the file is listed twice, so one name is gone when it is reached,
        ' as a file that another program deletes.
        Process.Start("ln", "-s sub " & root & "/user/AppData/Local/Temp/link").WaitForExit()

        form.Button2.PerformClick()

        Assert.False(System.IO.File.Exists(file))
        ' The file is counted once, at 10 bytes, even though the folder link lists it twice; the
        ' run still reaches the end and shows the clean-again link.
        Assert.StartsWith("共清理 10B 垃圾", form.Label7.Text)
        Assert.True(form.Label18.Visible)
    End Sub
End Class
