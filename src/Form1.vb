''' <summary>
''' Deletes temporary, cache and history files in three stages and reports how much each stage
''' removed. cleanAll drives a run by calling DelFiles once for each folder and pattern. DelFiles
''' deletes the matching files and adds to the shared size, count and file-name fields; cleanAll
''' resets these at the start and splits them into per-stage totals and name lists. Picture boxes
''' act as buttons whose images are swapped from the assembly resources on hover and press, and
''' selectIndex keeps one of nine tab icons drawn as pressed. The shared Form2 and Form3 instances
''' serve as the message, about, details and update dialogs.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Number of files deleted in the current run. cleanAll sets it to zero first, and DelFiles
    ''' adds one only after a delete succeeds.
    ''' </summary>
    Private GetFileCount As Integer
    ''' <summary>
    ''' Total bytes deleted in the current run, summed over all three stages. Each stage's share is
    ''' found by subtracting the totals of the earlier stages.
    ''' </summary>
    Private GetFileSizeInfo As Long
    ''' <summary>
    ''' DelFiles appends each deleted path followed by a CR/LF pair. cleanAll empties it at the end
    ''' of each stage, so it only ever holds the current stage's paths.
    ''' </summary>
    Private GetFileName As String		'获取已清理的文件名字符串，用于查看已清理的详情
    ''' <summary>
    ''' These three hold the path lists of stages one, two and three, copied at the end of each
    ''' stage; Label14, Label15 and Label16 show them.
    ''' </summary>
    Private tempGetFileName1 As String	'临时存储已清理的文件名字符串，用于查看已清理的详情
    Private tempGetFileName2 As String	'临时存储已清理的文件名字符串，用于查看已清理的详情
    Private tempGetFileName3 As String	'临时存储已清理的文件名字符串，用于查看已清理的详情

    '声明读写到INI文件的API
    Private Declare Function GetPrivateProfileString Lib "kernel32" Alias "GetPrivateProfileStringA" (ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpDefault As String, ByVal lpReturnedString As String, ByVal nSize As Integer, ByVal lpFileName As String) As Integer
    ''' <summary>
    ''' Both declarations use the ANSI entry points, so section, key, value and file name are
    ''' marshalled as ANSI strings.
    ''' </summary>
    Private Declare Function WritePrivateProfileString Lib "kernel32" Alias "WritePrivateProfileStringA" (ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpString As String, ByVal lpFileName As String) As Integer

    '用于读INI文件
    Public Function GetINI(ByVal Section As String, ByVal KeyName As String, ByVal lpDefault As String, ByVal FileName As String) As String
        Dim Temp As String = ""

        ' The API writes the value into this buffer, so it is first padded to 256 spaces;
        ' Len(Temp) then passes 256 as the buffer size.
        Temp = LSet(Temp, 256)
        GetPrivateProfileString(Section, KeyName, lpDefault, Temp, Len(Temp), FileName)

        ' The API ends the value with a null character, and everything up to it is returned.
        ' Example: for the value D:\Data, the null is found at position 8, so Left takes 7
        ' characters.
        Return Strings.Left(Temp, InStr(Temp, Chr(0)) - 1)
    End Function

    '用于写INI文件
    Public Function WriteINI(ByVal Section As String, ByVal KeyName As String, ByVal lpString As String, ByVal FileName As String) As Long
        ' Returns the API's result directly, which is nonzero when the write succeeded.
        Return WritePrivateProfileString(Section, KeyName, lpString, FileName)
    End Function

    ''' <summary>
    ''' Cursor position, in form client coordinates, saved when a mouse button goes down on the form
    ''' itself. The MouseMove handler measures the drag from this point.
    ''' </summary>
    Private X1 As Integer
    Private Y1 As Integer
    Private Sub Form1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        ' While the left button is held, the form moves by the cursor's offset from the grab
        ' point, so that point stays under the cursor. Example: grabbed at (10,20); the cursor
        ' reaches (15,22); the form moves 5 right and 2 down, and the cursor is back at (10,20) in
        ' client coordinates.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Me.Top = Me.Top + (e.Y - Y1)
            Me.Left = Me.Left + (e.X - X1)
        End If
    End Sub
    Private Sub Form1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        X1 = e.X
        Y1 = e.Y
    End Sub

    ''' <summary>
    ''' Created and started in Form1_Load rather than in the designer; its Tick handler runs every
    ''' 500 ms on the UI thread.
    ''' </summary>
    Private WithEvents ReduceMemory As Timer
    Private Sub ReduceMemory_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReduceMemory.Tick
        Try
            ' Setting MinWorkingSet lowers the process working set. Any exception, such as a
            ' refused request, is swallowed, so the timer keeps firing.
            System.Diagnostics.Process.GetCurrentProcess.MinWorkingSet = New IntPtr(5) '回收未使用的内存
            System.Diagnostics.Process.GetCurrentProcess.MinWorkingSet = New IntPtr(5) '回收未使用的内存
        Catch exp As Exception
        End Try
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Pixels painted in exactly RGB(252,2,252) are drawn transparent, so those areas of the
        ' background image cut out the window's shape.
        Me.TransparencyKey = System.Drawing.Color.FromArgb(252, 2, 252)

        ReduceMemory = New Timer()
        ReduceMemory.Interval = 500
        ReduceMemory.Enabled = True

        ' GetProcessesByName returns every process with this program's name, including this one.
        ' So UBound > 0 means at least two are running. Example: a second copy sees two entries,
        ' UBound 1, and shows the notice; a single copy gets UBound 0 and carries on.
        If UBound(Process.GetProcessesByName(Process.GetCurrentProcess.ProcessName)) > 0 Then
            Form2.Text = "QQ垃圾清理器"
            Form2.Label1.Text = "邱秋垃圾清理器 版本号:1.0.0.0 日期:2011.01.22"
            Form2.TextBox1.TextAlign = HorizontalAlignment.Center
            Form2.TextBox1.Text = vbCrLf & vbCrLf & vbCrLf & vbCrLf & "对不起! 程序已在运行,禁止重复运行! 8秒内自动关闭"
            Form2.Button1.Enabled = False
            Form2.PictureBox5.Enabled = False
            Form2.TextBox1.ScrollBars = ScrollBars.None
            Form2.TextBox1.ReadOnly = False
            Form2.TextBox1.TabStop = False
            Form2.StartPosition = FormStartPosition.CenterScreen
            Form2.Show()
            ' waitSeconds keeps pumping messages, so the notice stays drawn for the 8 seconds; End
            ' then stops this copy without running the rest of the load.
            waitSeconds(8)
            End
        End If

        Try
            ' If the key or value is missing, regKey is Nothing and the call throws. The empty
            ' Catch leaves TextBox1 unchanged, so the user can still choose the folder with
            ' Button1.
            Dim regk As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine
            Dim regKey As Microsoft.Win32.RegistryKey
            regKey = regk.OpenSubKey("Software\Tencent\QQ2009\", True)
            TextBox1.Text = regKey.GetValue("Install")
            regKey.Close()
            regk.Close()
        Catch exception As Exception
        End Try

        Label4.Text = "System Version: " & System.Environment.OSVersion.VersionString

        ' Index 0 matches the home icon, so the home tab starts out as the selected one for the
        ' hover handlers. Expanding nodes 0 and 1 requires the tree to have at least two root
        ' nodes.
        selectIndex = 0
        TreeView1.Nodes(0).Expand()
        TreeView1.Nodes(1).Expand()
    End Sub

    ''' <summary>
    ''' Every button image, sound-free text resource and script is read from this resource set by
    ''' key. Each key must exist, because the handlers assign the returned object directly.
    ''' </summary>
    Private resPackage As New System.Resources.ResourceManager("QQClear.Resources", System.Reflection.Assembly.GetExecutingAssembly)

    ''' <summary>
    ''' Each title-bar picture box uses three images: *_move on hover, *_down on press and *_normal
    ''' when the cursor leaves. No handler restores an image on mouse up, so the pressed image stays
    ''' until the cursor moves or leaves.
    ''' </summary>
    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.MouseLeave
        PictureBox1.Image = resPackage.GetObject("link_normal")
    End Sub
    Private Sub PictureBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseMove
        PictureBox1.Image = resPackage.GetObject("link_move")
    End Sub
    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        PictureBox1.Image = resPackage.GetObject("link_down")
    End Sub

    ''' <summary>
    ''' Same three-state swap, using the set_* images.
    ''' </summary>
    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox2.MouseLeave
        PictureBox2.Image = resPackage.GetObject("set_normal")
    End Sub
    Private Sub PictureBox2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox2.MouseMove
        PictureBox2.Image = resPackage.GetObject("set_move")
    End Sub
    Private Sub PictureBox2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox2.MouseDown
        PictureBox2.Image = resPackage.GetObject("set_down")
    End Sub

    ''' <summary>
    ''' Same three-state swap, using the min_* images.
    ''' </summary>
    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox3.MouseLeave
        PictureBox3.Image = resPackage.GetObject("min_normal")
    End Sub
    Private Sub PictureBox3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox3.MouseMove
        PictureBox3.Image = resPackage.GetObject("min_move")
    End Sub
    Private Sub PictureBox3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox3.MouseDown
        PictureBox3.Image = resPackage.GetObject("min_down")
    End Sub

    ''' <summary>
    ''' Same three-state swap, using the max_* images, although clicking this box opens the about
    ''' dialog.
    ''' </summary>
    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox4.MouseLeave
        PictureBox4.Image = resPackage.GetObject("max_normal")
    End Sub
    Private Sub PictureBox4_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox4.MouseMove
        PictureBox4.Image = resPackage.GetObject("max_move")
    End Sub
    Private Sub PictureBox4_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox4.MouseDown
        PictureBox4.Image = resPackage.GetObject("max_down")
    End Sub

    ''' <summary>
    ''' Same three-state swap, using the close_* images.
    ''' </summary>
    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox5.MouseLeave
        PictureBox5.Image = resPackage.GetObject("close_normal")
    End Sub
    Private Sub PictureBox5_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox5.MouseMove
        PictureBox5.Image = resPackage.GetObject("close_move")
    End Sub
    Private Sub PictureBox5_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox5.MouseDown
        PictureBox5.Image = resPackage.GetObject("close_down")
    End Sub

    ''' <summary>
    ''' Same three-state swap, using the setting_* images.
    ''' </summary>
    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox6.MouseLeave
        PictureBox6.Image = resPackage.GetObject("setting_normal")
    End Sub
    Private Sub PictureBox6_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox6.MouseMove
        PictureBox6.Image = resPackage.GetObject("setting_move")
    End Sub
    Private Sub PictureBox6_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox6.MouseDown
        PictureBox6.Image = resPackage.GetObject("setting_down")
    End Sub

    ''' <summary>
    ''' It is changed only in Form1_Load and in the MouseDown handlers of PictureBox7 to
    ''' PictureBox15, and it is read by their MouseMove and MouseLeave handlers.
    ''' </summary>
    Private selectIndex As Integer		'当前鼠标所点击的图标，0-主页，1-QQ,2-QQ空间,3-QQTM,4-QQ音乐,5-QQLive,6-QQ宠物,7-QQ游戏,8-QQ秀
    ''' <summary>
    ''' Puts all nine tab icons back to their normal images. Each MouseDown handler calls it before
    ''' drawing its own icon as pressed, so only one icon ever looks pressed.
    ''' </summary>
    Private Sub unSelect()
        PictureBox7.Image = resPackage.GetObject("home_normal")
        PictureBox8.Image = resPackage.GetObject("qq_normal")
        PictureBox9.Image = resPackage.GetObject("qzone_normal")
        PictureBox10.Image = resPackage.GetObject("qqtm_normal")
        PictureBox11.Image = resPackage.GetObject("music_normal")
        PictureBox12.Image = resPackage.GetObject("live_normal")
        PictureBox13.Image = resPackage.GetObject("pet_normal")
        PictureBox14.Image = resPackage.GetObject("game_normal")
        PictureBox15.Image = resPackage.GetObject("show_normal")
    End Sub

    ''' <summary>
    ''' On leave, the selected tab keeps its pressed image and any other tab returns to normal,
    ''' which undoes the hover image set in MouseMove.
    ''' </summary>
    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox7.MouseLeave
        If selectIndex = 0 Then
            PictureBox7.Image = resPackage.GetObject("home_down")
        Else
            PictureBox7.Image = resPackage.GetObject("home_normal")
        End If
    End Sub
    ''' <summary>
    ''' The hover image is skipped for the selected tab; without this check, moving over it would
    ''' replace its pressed look.
    ''' </summary>
    Private Sub PictureBox7_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox7.MouseMove
        If selectIndex <> 0 Then
            PictureBox7.Image = resPackage.GetObject("home_move")
        End If
    End Sub
    ''' <summary>
    ''' The order matters: unSelect first clears every icon, then this icon is drawn as pressed and
    ''' selectIndex is recorded. Reversing the first two steps would wipe out the new pressed image.
    ''' </summary>
    Private Sub PictureBox7_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox7.MouseDown
        unSelect()
        PictureBox7.Image = resPackage.GetObject("home_down")
        selectIndex = 0
    End Sub

    ''' <summary>
    ''' Same selected-tab rule as PictureBox7, with index 1.
    ''' </summary>
    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox8.MouseLeave
        If selectIndex = 1 Then
            PictureBox8.Image = resPackage.GetObject("qq_down")
        Else
            PictureBox8.Image = resPackage.GetObject("qq_normal")
        End If
    End Sub
    Private Sub PictureBox8_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox8.MouseMove
        If selectIndex <> 1 Then
            PictureBox8.Image = resPackage.GetObject("qq_move")
        End If
    End Sub
    ''' <summary>
    ''' Same select sequence as PictureBox7, with index 1.
    ''' </summary>
    Private Sub PictureBox8_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox8.MouseDown
        unSelect()
        PictureBox8.Image = resPackage.GetObject("qq_down")
        selectIndex = 1
    End Sub

    ''' <summary>
    ''' Same selected-tab rule, with index 2.
    ''' </summary>
    Private Sub PictureBox9_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox9.MouseLeave
        If selectIndex = 2 Then
            PictureBox9.Image = resPackage.GetObject("qzone_down")
        Else
            PictureBox9.Image = resPackage.GetObject("qzone_normal")
        End If
    End Sub
    Private Sub PictureBox9_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox9.MouseMove
        If selectIndex <> 2 Then
            PictureBox9.Image = resPackage.GetObject("qzone_move")
        End If
    End Sub
    Private Sub PictureBox9_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox9.MouseDown
        unSelect()
        PictureBox9.Image = resPackage.GetObject("qzone_down")
        selectIndex = 2
    End Sub

    ''' <summary>
    ''' Same selected-tab rule, with index 3.
    ''' </summary>
    Private Sub PictureBox10_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox10.MouseLeave
        If selectIndex = 3 Then
            PictureBox10.Image = resPackage.GetObject("qqtm_down")
        Else
            PictureBox10.Image = resPackage.GetObject("qqtm_normal")
        End If
    End Sub
    Private Sub PictureBox10_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox10.MouseMove
        If selectIndex <> 3 Then
            PictureBox10.Image = resPackage.GetObject("qqtm_move")
        End If
    End Sub
    Private Sub PictureBox10_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox10.MouseDown
        unSelect()
        PictureBox10.Image = resPackage.GetObject("qqtm_down")
        selectIndex = 3
    End Sub

    ''' <summary>
    ''' Same selected-tab rule, with index 4.
    ''' </summary>
    Private Sub PictureBox11_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox11.MouseLeave
        If selectIndex = 4 Then
            PictureBox11.Image = resPackage.GetObject("music_down")
        Else
            PictureBox11.Image = resPackage.GetObject("music_normal")
        End If
    End Sub
    Private Sub PictureBox11_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox11.MouseMove
        If selectIndex <> 4 Then
            PictureBox11.Image = resPackage.GetObject("music_move")
        End If
    End Sub
    Private Sub PictureBox11_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox11.MouseDown
        unSelect()
        PictureBox11.Image = resPackage.GetObject("music_down")
        selectIndex = 4
    End Sub

    ''' <summary>
    ''' Same selected-tab rule, with index 5.
    ''' </summary>
    Private Sub PictureBox12_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox12.MouseLeave
        If selectIndex = 5 Then
            PictureBox12.Image = resPackage.GetObject("live_down")
        Else
            PictureBox12.Image = resPackage.GetObject("live_normal")
        End If
    End Sub
    Private Sub PictureBox12_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox12.MouseMove
        If selectIndex <> 5 Then
            PictureBox12.Image = resPackage.GetObject("live_move")
        End If
    End Sub
    Private Sub PictureBox12_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox12.MouseDown
        unSelect()
        PictureBox12.Image = resPackage.GetObject("live_down")
        selectIndex = 5
    End Sub

    ''' <summary>
    ''' Same selected-tab rule, with index 6.
    ''' </summary>
    Private Sub PictureBox13_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox13.MouseLeave
        If selectIndex = 6 Then
            PictureBox13.Image = resPackage.GetObject("pet_down")
        Else
            PictureBox13.Image = resPackage.GetObject("pet_normal")
        End If
    End Sub
    Private Sub PictureBox13_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox13.MouseMove
        If selectIndex <> 6 Then
            PictureBox13.Image = resPackage.GetObject("pet_move")
        End If
    End Sub
    Private Sub PictureBox13_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox13.MouseDown
        unSelect()
        PictureBox13.Image = resPackage.GetObject("pet_down")
        selectIndex = 6
    End Sub

    ''' <summary>
    ''' Same selected-tab rule, with index 7.
    ''' </summary>
    Private Sub PictureBox14_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox14.MouseLeave
        If selectIndex = 7 Then
            PictureBox14.Image = resPackage.GetObject("game_down")
        Else
            PictureBox14.Image = resPackage.GetObject("game_normal")
        End If
    End Sub
    Private Sub PictureBox14_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox14.MouseMove
        If selectIndex <> 7 Then
            PictureBox14.Image = resPackage.GetObject("game_move")
        End If
    End Sub
    Private Sub PictureBox14_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox14.MouseDown
        unSelect()
        PictureBox14.Image = resPackage.GetObject("game_down")
        selectIndex = 7
    End Sub

    ''' <summary>
    ''' Same selected-tab rule, with index 8.
    ''' </summary>
    Private Sub PictureBox15_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox15.MouseLeave
        If selectIndex = 8 Then
            PictureBox15.Image = resPackage.GetObject("show_down")
        Else
            PictureBox15.Image = resPackage.GetObject("show_normal")
        End If
    End Sub
    Private Sub PictureBox15_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox15.MouseMove
        If selectIndex <> 8 Then
            PictureBox15.Image = resPackage.GetObject("show_move")
        End If
    End Sub
    Private Sub PictureBox15_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox15.MouseDown
        unSelect()
        PictureBox15.Image = resPackage.GetObject("show_down")
        selectIndex = 8
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' Starting a URL through Process.Start opens it in the default browser.
        System.Diagnostics.Process.Start("http://homepage.example")
    End Sub
    Private Sub PictureBox2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        ' ContextMenuStrip.Show with two integers takes screen coordinates, so the menu opens at a
        ' fixed offset of 502,20 from the form's top-left corner.
        ContextMenuStrip1.Show(Me.Left + 502, Me.Top + 20)
    End Sub
    Private Sub PictureBox5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        End
    End Sub
    Private Sub PictureBox3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        ' Only minimizes the window; it does not hide it.
        Me.WindowState = FormWindowState.Minimized
    End Sub
    Private Sub PictureBox4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        ' Form2 is a single shared default instance, so every caller sets the title, labels and
        ' Button2 visibility that it needs. Settings left by an earlier use would otherwise carry
        ' over. Here Button2 is hidden.
        Form2.Text = "关于"
        Form2.Label1.Text = "邱秋垃圾清理器 版本号:1.0.0.0 日期:2011.01.22"
        Form2.Button2.Visible = False
        ' The about text is read from the String2 resource.
        Form2.TextBox1.Text = resPackage.GetObject("String2")
        Form2.StartPosition = FormStartPosition.CenterParent
        My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Asterisk)
        Form2.ShowDialog()
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        FolderBrowserDialog1.Description = "选择QQ安装目录,例如:C:\Program Files\Tencent\QQ"
        ' The dialog's result is not checked. Cancel leaves SelectedPath unchanged, so the text
        ' box keeps, or gets back, the last chosen folder.
        FolderBrowserDialog1.ShowDialog()
        If FolderBrowserDialog1.SelectedPath <> "" Then
            TextBox1.Text = FolderBrowserDialog1.SelectedPath
        End If
    End Sub

    Private Sub PictureBox7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox7.Click
        ' Clicking a tab only changes the caption in Label2; the selection itself is handled in
        ' the MouseDown handlers.
        Label2.Text = "主页面板用于实现""一键清理""所有垃圾"
    End Sub
    Private Sub PictureBox8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox8.Click
        Label2.Text = "本程序可以深入且彻底清理QQ垃圾文件"
    End Sub
    Private Sub PictureBox9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox9.Click
        Label2.Text = "本程序可以深入且彻底清理QQ空间垃圾"
    End Sub
    Private Sub PictureBox10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox10.Click
        Label2.Text = "本程序可以深入且彻底清理QQTM垃圾"
    End Sub
    Private Sub PictureBox11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox11.Click
        Label2.Text = "本程序可以深入且彻底清理QQ音乐垃圾"
    End Sub
    Private Sub PictureBox12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox12.Click
        Label2.Text = "本程序可以深入且彻底清理QQLive垃圾"
    End Sub
    Private Sub PictureBox13_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox13.Click
        Label2.Text = "本程序可以深入且彻底清理QQ宠物垃圾"
    End Sub
    Private Sub PictureBox14_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox14.Click
        Label2.Text = "本程序可以深入且彻底清理QQ游戏垃圾"
    End Sub
    Private Sub PictureBox15_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox15.Click
        Label2.Text = "本程序可以深入且彻底清理QQShow垃圾"
    End Sub

    ''' <summary>
    ''' Busy-waits while calling DoEvents, so the UI keeps painting and other event handlers can run
    ''' during the wait. The loop compares the Seconds component of the elapsed time. Example: with
    ''' 8, it ends once 8 whole seconds have passed.
    ''' </summary>
    Private Sub waitSeconds(ByVal seconds As Integer)
        Dim t As Date
        t = Now
        While (Now.Subtract(t).Seconds < seconds)
            Application.DoEvents()
        End While
    End Sub
    ''' <summary>
    ''' Same busy-wait, comparing the Milliseconds component of the elapsed time; cleanAll uses it
    ''' for 300 ms pauses between stages.
    ''' </summary>
    Private Sub waitMilliSeconds(ByVal milliseconds As Integer)
        Dim t As Date
        t = Now
        While (Now.Subtract(t).Milliseconds < milliseconds)
            Application.DoEvents()
        End While
    End Sub

    ''' <summary>
    ''' 遍历目录，删除所有匹配的垃圾文件，并显示进度条
    ''' </summary>
    ''' <param name="path">目录路径</param>
    ''' <param name="method">遍历方法 2-仅当前目录下的文件 3-包括子目录下所有文件</param>
    ''' <param name="pattern">要遍历的文件类型，如：*.* *.exe</param>
    Private Sub DelFiles(ByVal path As String, ByVal method As FileIO.SearchOption, ByVal pattern As String)
        ' A folder that does not exist is skipped quietly, and the progress bar and counters are
        ' left as they were.
        If System.IO.Directory.Exists(path) = False Then
            Exit Sub
        End If
        Dim Files As System.Collections.ObjectModel.ReadOnlyCollection(Of String)
        ' A folder that the user may not list, such as a protected Windows folder, is skipped too.
        Try
            ' Exceptions other than UnauthorizedAccessException reach the caller. In the first
            ' stage each call is wrapped in its own Try, so a failure there skips only that
            ' folder.
            Files = My.Computer.FileSystem.GetFiles(path, method, pattern)
        Catch exp As UnauthorizedAccessException
            Exit Sub
        End Try
        Dim f As IO.FileInfo
        ProgressBar1.Value = 0
        ' The bar is rescaled for every folder. With an empty folder, both Maximum and Value are
        ' 0.
        ProgressBar1.Maximum = Files.Count
        Dim i As Integer = 0
        For Each VarFiles As String In Files
            f = New IO.FileInfo(VarFiles)	'打开文件
            i = i + 1
            ProgressBar1.Value = i
            ' The length is read before the delete, because the size can no longer be read once
            ' the file is gone. A file that is gone already or that cannot be deleted is not counted.
            Try
                Dim size As Long = f.Length
                My.Computer.FileSystem.DeleteFile(VarFiles)		'删除文件
                GetFileSizeInfo += size		'计算已空间
                GetFileName += VarFiles + vbCrLf
                GetFileCount += 1
            Catch exp As Exception
            End Try
        Next
        ' Leaves the bar full after each folder, whether or not every file could be deleted.
        ProgressBar1.Value = ProgressBar1.Maximum
    End Sub

    Private Sub cleanAll()
        Dim myPath As String
        ' The account data root comes from the UserDataSavePath key of the INI file under
        ' AllUsersProfile. If the file or key is absent, the default folder under UserProfile is
        ' used. Later steps list account subfolders of this path.
        myPath = GetINI("UserDataSet", "UserDataSavePath", System.Environment.GetEnvironmentVariable("UserProfile") & "\My Documents\Tencent Files\", System.Environment.GetEnvironmentVariable("AllUsersProfile") & "\Documents\Tencent\qq\UserDataInfo.ini")

        Dim GetFileSize1, GetFileSize2, GetFileSize3 As Long
        Dim j As Integer
        j = 0
        Dim t As Date
        t = Now
        Dim sw As IO.StreamWriter

        ' Hiding the start button stops a second run from being started while this one is in
        ' progress; Label18 offers the repeat run afterwards.
        Button2.Visible = False		'隐藏“立即开始清理”按钮
        ' The shared totals must be reset before any DelFiles call, because the stage sizes below
        ' are computed as differences of GetFileSizeInfo.
        GetFileSizeInfo = 0
        GetFileCount = 0

        PictureBox16.Image = resPackage.GetObject("loading")
        Panel1.Visible = True
        ProgressBar1.Value = 0

        Label11.Text = "正在扫描中"
        Label11.ForeColor = Color.Red
        '清理QQ临时文件
        If System.Environment.OSVersion.Version.Major >= 6 Then
            Label2.Text = "正在清理:QQ临时文件,请稍后..."

            Try
                DelFiles(System.Environment.GetEnvironmentVariable("UserProfile") & "\AppData\Roaming\Tencent\QQ\Temp", FileIO.SearchOption.SearchAllSubDirectories, "*.*")
            Catch exp As Exception
            End Try
            Try
                DelFiles(System.Environment.GetEnvironmentVariable("UserProfile") & "\AppData\Roaming\Tencent\QQ\AuTemp", FileIO.SearchOption.SearchAllSubDirectories, "*.*")
            Catch exp As Exception
            End Try

            Label2.Text = "正在清理:QQ广告文件,请稍后..."
            Try
                DelFiles(System.Environment.GetEnvironmentVariable("UserProfile") & "\AppData\Roaming\Tencent\QQ\Misc\com.tencent.advertisement", FileIO.SearchOption.SearchAllSubDirectories, "*.*")
            Catch exp As Exception
            End Try

            Label2.Text = "正在清理:QQ空间垃圾文件,请稍后..."
            Try
                DelFiles(System.Environment.GetEnvironmentVariable("UserProfile") & "\AppData\Roaming\Tencent\QQ\Misc\com.tencent.qzone", FileIO.SearchOption.SearchAllSubDirectories, "*.*")
            Catch exp As Exception
            End Try

            Label2.Text = "正在清理:QQ群的垃圾文件,请稍后..."
            Try
                DelFiles(System.Environment.GetEnvironmentVariable("UserProfile") & "\AppData\Roaming\Tencent\QQ\Misc\GroupAlbumSnapshot", FileIO.SearchOption.SearchAllSubDirectories, "*.*")
            Catch exp As Exception
            End Try
        Else
            Label2.Text = "正在清理:QQ临时文件,请稍后..."
            Try
                DelFiles(System.Environment.GetEnvironmentVariable("UserProfile") & "\Application Data\Tencent\qq\Temp", FileIO.SearchOption.SearchAllSubDirectories, "*.*")
            Catch exp As Exception
            End Try

            Try
                DelFiles(System.Environment.GetEnvironmentVariable("UserProfile") & "\Application Data\Tencent\qq\AuTemp", FileIO.SearchOption.SearchAllSubDirectories, "*.*")
            Catch exp As Exception
            End Try

            Label2.Text = "正在清理:QQ广告文件,请稍后..."
            Try
                DelFiles(System.Environment.GetEnvironmentVariable("UserProfile") & "\Application Data\Tencent\qq\Misc\com.tencent.advertisement", FileIO.SearchOption.SearchAllSubDirectories, "*.*")
            Catch exp As Exception
            End Try

            Label2.Text = "正在清理:QQ空间垃圾文件,请稍后..."
            Try
                DelFiles(System.Environment.GetEnvironmentVariable("UserProfile") & "\Application Data\Tencent\qq\Misc\com.tencent.qzone", FileIO.SearchOption.SearchAllSubDirectories, "*.*")
            Catch exp As Exception
            End Try

            Label2.Text = "正在清理:QQ群的垃圾文件,请稍后..."
            Try
                DelFiles(System.Environment.GetEnvironmentVariable("UserProfile") & "\Application Data\Tencent\qq\Misc\GroupAlbumSnapshot", FileIO.SearchOption.SearchAllSubDirectories, "*.*")
            Catch exp As Exception
            End Try
        End If

        Label2.Text = "正在清理:QQ铃声和QQ秀,请稍后..."
        Try
            ' This folder lies under the INI-derived root, so it is cleaned in both OS branches.
            DelFiles(myPath & "\All Users\QQ\Misc", FileIO.SearchOption.SearchAllSubDirectories, "*.*")
        Catch exp As Exception
        End Try

        ' Received files are deleted only when the second child of the first tree node is checked.
        ' Account folders whose name ends in s are skipped, so a folder named All Users is left
        ' out while a folder named 12345 is processed.
        If (TreeView1.Nodes(0).Nodes(1).Checked = True) Then
            Try
                Dim strlist() As String = IO.Directory.GetDirectories(myPath)
                For j = 0 To strlist.GetUpperBound(0)
                    If Microsoft.VisualBasic.Right(strlist(j), 1) <> "s" Then
                        Label2.Text = "正在清理:QQ接收的所有文件,请稍后..."
                        DelFiles(strlist(j) & "\FileRecv", FileIO.SearchOption.SearchAllSubDirectories, "*.*")
                    End If
                Next
            Catch exp As Exception
            End Try
        End If

        ' Stage one's size is everything counted so far. Example: 1536 bytes falls in the KB
        ' branch and shows Int(1536/1024) = 1KB; 3,000,000 bytes shows Int(2.86) = 2MB; 900 bytes
        ' shows 900B.
        GetFileSize1 = GetFileSizeInfo
        If (GetFileSize1 >= 1024 And GetFileSize1 < 1048576) Then
            ' The time is rounded down and then 1 is added, so a stage that took 0.4 s shows 1
            ' second and one that took 2.7 s shows 3.
            Label6.Text = "共清理 " + CStr(Int(GetFileSize1 / 1024)) + "KB 垃圾 用时 " + CStr(Int(Now.Subtract(t).TotalSeconds) + 1) + " 秒"
        ElseIf (GetFileSize1 >= 1048576) Then
            Label6.Text = "共清理 " + CStr(Int(GetFileSize1 / 1048576)) + "MB 垃圾 用时 " + CStr(Int(Now.Subtract(t).TotalSeconds) + 1) + " 秒"
        Else
            Label6.Text = "共清理 " + CStr(GetFileSize1) + "B 垃圾 用时 " + CStr(Int(Now.Subtract(t).TotalSeconds) + 1) + " 秒"
        End If

        ' DelFiles changes Maximum for every folder, so it is set back to 100 here before Value
        ' marks the stage's share: 30, then 60, then 100.
        ProgressBar1.Maximum = 100
        ProgressBar1.Value = 30
        ' The stage's path list is moved into its own field and the shared list is emptied, so the
        ' next stage starts with a fresh list.
        tempGetFileName1 = GetFileName
        GetFileName = ""
        waitMilliSeconds(300)
        Label11.Text = "扫描已完成"
        Label11.ForeColor = Color.ForestGreen

        Label12.Text = "正在扫描中"
        Label12.ForeColor = Color.Red

        ' The stage timer restarts, so Label7 shows only this stage's time.
        j = 0
        t = Now
        '清理系统垃圾
        Label2.Text = "正在清理:系统垃圾文件,请稍后..."
        ' SearchTopLevelOnly limits these patterns to the root of the system drive, so its
        ' subfolders are never searched.
        DelFiles(System.Environment.GetEnvironmentVariable("SystemDrive"), FileIO.SearchOption.SearchTopLevelOnly, "*.temp")
        DelFiles(System.Environment.GetEnvironmentVariable("SystemDrive"), FileIO.SearchOption.SearchTopLevelOnly, "*._mp")
        DelFiles(System.Environment.GetEnvironmentVariable("SystemDrive"), FileIO.SearchOption.SearchTopLevelOnly, "*.log")
        DelFiles(System.Environment.GetEnvironmentVariable("SystemDrive"), FileIO.SearchOption.SearchTopLevelOnly, "*.gid")
        DelFiles(System.Environment.GetEnvironmentVariable("SystemDrive"), FileIO.SearchOption.SearchTopLevelOnly, "*.chk")
        DelFiles(System.Environment.GetEnvironmentVariable("SystemDrive"), FileIO.SearchOption.SearchTopLevelOnly, "*.old")
        ' SearchTopLevelOnly leaves any subfolders of Recycled in place; only the files at its top
        ' level are removed.
        DelFiles(System.Environment.GetEnvironmentVariable("SystemDrive") + "\Recycled", FileIO.SearchOption.SearchTopLevelOnly, "*.*")

        DelFiles(System.Environment.GetEnvironmentVariable("WinDir"), FileIO.SearchOption.SearchTopLevelOnly, "*.bak")
        DelFiles(System.Environment.GetEnvironmentVariable("WinDir"), FileIO.SearchOption.SearchTopLevelOnly, "*.tmp")
        ' Only files directly inside prefetch and the Windows temp folder are deleted; their
        ' subfolders are not searched.
        DelFiles(System.Environment.GetEnvironmentVariable("WinDir") + "\prefetch", FileIO.SearchOption.SearchTopLevelOnly, "*.*")
        DelFiles(System.Environment.GetEnvironmentVariable("WinDir") + "\temp", FileIO.SearchOption.SearchTopLevelOnly, "*.*")

        Label2.Text = "正在清理:网页历史文件,请稍后..."
        If System.Environment.OSVersion.Version.Major >= 6 Then
            ' The trailing backslash does not matter to Directory.Exists or GetFiles; only *.db
            ' files at the top of this folder are matched.
            DelFiles(System.Environment.GetEnvironmentVariable("UserProfile") + "\appdata\local\microsoft\windows\explorer\", FileIO.SearchOption.SearchTopLevelOnly, "*.db")
            DelFiles(System.Environment.GetEnvironmentVariable("UserProfile") + "\AppData\Local\Microsoft\Windows\Temporary Internet Files", FileIO.SearchOption.SearchTopLevelOnly, "*.*")
            DelFiles(System.Environment.GetEnvironmentVariable("UserProfile") + "\AppData\Local\Microsoft\Windows\History", FileIO.SearchOption.SearchTopLevelOnly, "*.*")

            Label2.Text = "正在清理:Windows临时目录,请稍后..."
            ' Only the temp folder is searched recursively (SearchAllSubDirectories). The
            ' neighbouring history and recent folders use SearchTopLevelOnly, so only their top level
            ' is touched.
            DelFiles(System.Environment.GetEnvironmentVariable("UserProfile") + "\AppData\Local\Temp", FileIO.SearchOption.SearchAllSubDirectories, "*.*")		'清理临时目录

            Label2.Text = "正在清理:其他目录下的垃圾,请稍后..."
            ' Only .lnk shortcut files are matched here, so other files in the Recent folder are
            ' kept.
            DelFiles(System.Environment.GetEnvironmentVariable("UserProfile") + "\AppData\Roaming\Microsoft\Office\Recent", FileIO.SearchOption.SearchTopLevelOnly, "*.lnk")
        Else
            ' The older profile layout keeps cookies, recent items and the browser cache directly
            ' under UserProfile and Local Settings.
            DelFiles(System.Environment.GetEnvironmentVariable("UserProfile") + "\cookies", FileIO.SearchOption.SearchTopLevelOnly, "*.*")
            DelFiles(System.Environment.GetEnvironmentVariable("UserProfile") + "\Recent", FileIO.SearchOption.SearchTopLevelOnly, "*.*")
            DelFiles(System.Environment.GetEnvironmentVariable("UserProfile") + "\Local Settings\Temporary Internet Files", FileIO.SearchOption.SearchTopLevelOnly, "*.*")

            Label2.Text = "正在清理:Windows临时目录,请稍后..."
            DelFiles(System.Environment.GetEnvironmentVariable("UserProfile") + "\Local Settings\Temp", FileIO.SearchOption.SearchAllSubDirectories, "*.*")		'清理临时目录

            Label2.Text = "正在清理:其他目录下的垃圾,请稍后..."
            DelFiles(System.Environment.GetEnvironmentVariable("UserProfile") + "\Application Data\Microsoft\Office\Recent", FileIO.SearchOption.SearchTopLevelOnly, "*.lnk")
        End If

        ' DelFiles is called outside the OS branch, so it runs in both branches; a missing
        ' DrWatson folder is simply skipped.
        DelFiles(System.Environment.GetEnvironmentVariable("AllUsersProfile") + "\Documents\DrWatson", FileIO.SearchOption.SearchTopLevelOnly, "*.*")

        '删除指定注册表项，用DOS批处理方法
        Label2.Text = "正在清理:Windows的历史痕迹,请稍后..."
        ' The script text comes from the String1 resource. It is written in the system ANSI code
        ' page so that cmd.exe reads it in the encoding it expects. The False argument overwrites
        ' any earlier copy of the file.
        ' A user who may not write to the Windows folder gets no script, and the run goes on.
        Dim cmdId As Integer
        Try
            ' The script is written to the Windows folder and run from there; the same path is
            ' used again below to end its process and delete the file.
            sw = New IO.StreamWriter(System.Environment.GetEnvironmentVariable("WinDir") + "\DelReg.cmd", False, System.Text.Encoding.Default)
            sw.Write(resPackage.GetObject("String1"))
            sw.Flush()
            sw.Close()
            ' The short pause comes after the file is closed and before it is run.
            System.Threading.Thread.Sleep(200)
            ' Shell returns the process Id of the started cmd. This Id is the only link to the
            ' script process used further down. If writing failed, cmdId stays 0 and no process is
            ' matched later.
            cmdId = Shell("cmd /c " + System.Environment.GetEnvironmentVariable("WinDir") + "\DelReg.cmd", AppWinStyle.Hide)
        Catch exp As UnauthorizedAccessException
        End Try

        ' Stage two's size is the running total minus stage one's. Example: totals of 5000 bytes
        ' after stage one and 12000 now give 7000 bytes, shown as 6KB.
        GetFileSize2 = GetFileSizeInfo - GetFileSize1
        If (GetFileSize2 >= 1024 And GetFileSize2 < 1048576) Then
            Label7.Text = "共清理 " + CStr(Int(GetFileSize2 / 1024)) + "KB 垃圾 用时 " + CStr(Int(Now.Subtract(t).TotalSeconds) + 1) + " 秒"
        ElseIf (GetFileSize2 >= 1048576) Then
            Label7.Text = "共清理 " + CStr(Int(GetFileSize2 / 1048576)) + "MB 垃圾 用时 " + CStr(Int(Now.Subtract(t).TotalSeconds) + 1) + " 秒"
        Else
            Label7.Text = "共清理 " + CStr(GetFileSize2) + "B 垃圾 用时 " + CStr(Int(Now.Subtract(t).TotalSeconds) + 1) + " 秒"
        End If

        Try
            ' Only the script's own cmd is ended, never a command prompt that the user has open.
            Dim myProcess As Process() = Array.FindAll(Process.GetProcessesByName("cmd"), Function(p) p.Id = cmdId)
            If myProcess.Length > 0 Then
                myProcess(0).Kill()
            End If
            ' File.Delete does not throw for a missing file; if the file is still locked, the
            ' exception is swallowed and the script stays on disk.
            System.IO.File.Delete(System.Environment.GetEnvironmentVariable("WinDir") + "\DelReg.cmd")
        Catch exp As Exception
        End Try

        ProgressBar1.Maximum = 100
        ProgressBar1.Value = 60
        tempGetFileName2 = GetFileName
        GetFileName = ""
        waitMilliSeconds(300)
        Label12.Text = "扫描已完成"
        Label12.ForeColor = Color.ForestGreen

        '清理图片和头像文件
        Label13.Text = "正在扫描中"
        Label13.ForeColor = Color.Red

        j = 0
        t = Now
        Try
            ' The account folders under the INI-derived root are listed again for the image
            ' folders, using the same rule that skips names ending in s.
            Dim strlist() As String = IO.Directory.GetDirectories(myPath)

            For j = 0 To strlist.GetUpperBound(0)
                If Microsoft.VisualBasic.Right(strlist(j), 1) <> "s" Then
                    Label2.Text = "正在清理:QQ聊天临时图片,请稍后..."
                    DelFiles(strlist(j) & "\Image", FileIO.SearchOption.SearchAllSubDirectories, "*.*")
                End If
            Next

        Catch exp As Exception
        End Try
        Try
            ' If the Users folder is missing, GetDirectories throws and the outer Catch skips all
            ' three loops below. Each loop has its own Try, so a failure in one still lets the
            ' later loops run.
            Dim UsersStr() As String = IO.Directory.GetDirectories(System.Environment.GetEnvironmentVariable("UserProfile") & "\Application Data\Tencent\Users")
            Try
                For j = 0 To UsersStr.GetUpperBound(0)
                    If Microsoft.VisualBasic.Right(UsersStr(j), 1) <> "s" Then
                        Label2.Text = "正在清理:QQ截图临时图片,请稍后..."
                        DelFiles(UsersStr(j) & "\QQ\WinTemp\RichOle", FileIO.SearchOption.SearchAllSubDirectories, "*.*")			'清理截图时的临时图片
                    End If
                Next
            Catch exp As Exception
            End Try
            Try
                For j = 0 To UsersStr.GetUpperBound(0)
                    If Microsoft.VisualBasic.Right(UsersStr(j), 1) <> "s" Then
                        Label2.Text = "正在清理:QQ秀临时图片,请稍后..."
                        DelFiles(UsersStr(j) & "\QQ\WinTemp\com.tencent.qqshow", FileIO.SearchOption.SearchAllSubDirectories, "*.*")		'清理QQshow临时图片文件
                    End If
                Next
            Catch exp As Exception
            End Try
            Try
                For j = 0 To UsersStr.GetUpperBound(0)
                    If Microsoft.VisualBasic.Right(UsersStr(j), 1) <> "s" Then
                        Label2.Text = "正在清理:QQ广告文件,请稍后..."
                        DelFiles(UsersStr(j) & "\QQ\WinTemp\com.tencent.advertisement", FileIO.SearchOption.SearchAllSubDirectories, "*.*")
                    End If
                Next
            Catch exp As Exception
            End Try
        Catch exp As Exception
        End Try

        ' Stage three's size is what remains after subtracting the first two stages, so the three
        ' labels add up to the total shown in Label17.
        GetFileSize3 = GetFileSizeInfo - GetFileSize1 - GetFileSize2
        If (GetFileSize3 >= 1024 And GetFileSize3 < 1048576) Then
            Label9.Text = "共清理 " + CStr(Int(GetFileSize3 / 1024)) + "KB 垃圾 用时 " + CStr(Int(Now.Subtract(t).TotalSeconds) + 1) + " 秒"
        ElseIf (GetFileSize3 >= 1048576) Then
            Label9.Text = "共清理 " + CStr(Int(GetFileSize3 / 1048576)) + "MB 垃圾 用时 " + CStr(Int(Now.Subtract(t).TotalSeconds) + 1) + " 秒"
        Else
            Label9.Text = "共清理 " + CStr(GetFileSize3) + "B 垃圾 用时 " + CStr(Int(Now.Subtract(t).TotalSeconds) + 1) + " 秒"
        End If

        ' The overall line uses the same byte, KB and MB thresholds as the stage labels and adds
        ' the number of files actually deleted.
        If GetFileSizeInfo >= 1024 And GetFileSizeInfo < 1048576 Then
            Label17.Text = "已成功清理: " + CStr(Int(GetFileSizeInfo / 1024)) + "KB 垃圾文件, 累计 " + CStr(GetFileCount) + " 个 !"
        ElseIf GetFileSizeInfo >= 1048576 Then
            Label17.Text = "已成功清理: " + CStr(Int(GetFileSizeInfo / 1048576)) + "MB 垃圾文件, 累计 " + CStr(GetFileCount) + " 个 !"
        Else
            Label17.Text = "已成功清理: " + CStr(GetFileSizeInfo) + "B 垃圾文件, 累计 " + CStr(GetFileCount) + " 个 !"
        End If

        ProgressBar1.Maximum = 100
        ProgressBar1.Value = 100
        tempGetFileName3 = GetFileName
        GetFileName = ""
        waitMilliSeconds(300)
        Label13.Text = "扫描已完成"
        Label13.ForeColor = Color.ForestGreen
        PictureBox16.Image = resPackage.GetObject("warn")

        waitMilliSeconds(300)
        ' The progress bar is hidden and Label17 and Label18 are shown in its place; Label18_Click
        ' reverses this before it starts another run.
        ProgressBar1.Visible = False
        Label17.Visible = True
        Label18.Visible = True
        Label2.Text = "恭喜您啦! 所有垃圾文件已经清理完毕"
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        cleanAll()
        ' The sound plays in the background only after cleanAll has returned, so it marks the end
        ' of the run.
        My.Computer.Audio.Play(My.Resources.skin, AudioPlayMode.Background)
    End Sub


    ''' <summary>
    ''' 再次开始清理
    ''' </summary>
    Private Sub Label18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label18.Click
        ' Puts the stage labels back to their idle text before rerunning. Label11 is not reset
        ' here, because cleanAll sets it to the scanning text as its first status change.
        ProgressBar1.Value = 0
        Label12.Text = "扫描已就绪"
        Label13.Text = "扫描已就绪"
        Label6.Text = "共清理 0KB 垃圾 用时 0 秒"
        ' Labels 7 and 9 copy Label6's reset text, so all three stages show the same zero summary.
        Label7.Text = Label6.Text
        Label9.Text = Label6.Text
        ProgressBar1.Visible = True
        Label17.Visible = False
        Label18.Visible = False
        cleanAll()
        My.Computer.Audio.Play(My.Resources.skin, AudioPlayMode.Background)
    End Sub


    ''' <summary>
    ''' 显示主界面
    ''' </summary>
    Private Sub TM_See_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TM_See.Click
        ' Show makes the window visible but does not restore it from the minimized state.
        Me.Show()
    End Sub

    Private Sub TM_TopMost_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TM_TopMost.Click
        ' Each click flips whether the window stays above other windows.
        If Me.TopMost Then
            Me.TopMost = False
        Else
            Me.TopMost = True
        End If
    End Sub

    '在线更新
    Private Sub TM_Setting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TM_Setting.Click
        ' Form3 is a shared default instance shown modally; unlike PictureBox6_Click, this path
        ' also plays the asterisk sound.
        Form3.Text = "升级"
        Form3.StartPosition = FormStartPosition.CenterParent
        My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Asterisk)
        Form3.ShowDialog()
    End Sub

    Private Sub TM_Home_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TM_Home.Click
        System.Diagnostics.Process.Start("http://homepage.example")
    End Sub

    Private Sub TM_About_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TM_About.Click
        ' Same about dialog as PictureBox4_Click; Button2 is hidden here, while the details
        ' dialogs show it.
        Form2.Text = "关于"
        Form2.Label1.Text = "邱秋垃圾清理器 版本号:1.0.0.0 日期:2011.01.22"
        Form2.Button2.Visible = False
        Form2.TextBox1.Text = resPackage.GetObject("String2")
        Form2.StartPosition = FormStartPosition.CenterParent
        My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Asterisk)
        Form2.ShowDialog()
    End Sub

    '退出
    Private Sub TM_End_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TM_End.Click
        End
    End Sub
    Private Sub NotifyIcon1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' Only a left-button double-click shows the window; other buttons return at once.
        If e.Button <> Windows.Forms.MouseButtons.Left Then Exit Sub
        Me.Show()
    End Sub

    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox6.Click
        ' Opens the same update dialog as the menu item, but without a sound.
        Form3.Text = "升级"
        Form3.StartPosition = FormStartPosition.CenterParent
        Form3.ShowDialog()
    End Sub

    Private Sub Label14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label14.Click
        ' Shows stage one's summary from Label6 and the paths saved in tempGetFileName1. Before
        ' any run the field is Nothing, so only the header line appears.
        Form2.Text = "详情"
        Form2.Label1.Text = "本次" & Label6.Text
        Form2.Button2.Visible = True
        Form2.TextBox1.Text = vbCrLf & "-------------部分记录以及所有历史痕迹省略不写-------------" & vbCrLf & vbCrLf & tempGetFileName1
        Form2.StartPosition = FormStartPosition.CenterParent
        Form2.ShowDialog()
    End Sub
    Private Sub Label15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label15.Click
        ' Same details dialog for stage two, built from Label7 and tempGetFileName2.
        Form2.Text = "详情"
        Form2.Label1.Text = "本次" & Label7.Text
        Form2.Button2.Visible = True
        Form2.TextBox1.Text = vbCrLf & "-------------部分记录以及所有历史痕迹省略不写-------------" & vbCrLf & vbCrLf & tempGetFileName2
        Form2.StartPosition = FormStartPosition.CenterParent
        Form2.ShowDialog()
    End Sub
    Private Sub Label16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label16.Click
        ' Same details dialog for stage three, built from Label9 and tempGetFileName3.
        Form2.Text = "详情"
        Form2.Label1.Text = "本次" & Label9.Text
        Form2.Button2.Visible = True
        Form2.TextBox1.Text = vbCrLf & "-------------部分记录以及所有历史痕迹省略不写-------------" & vbCrLf & vbCrLf & tempGetFileName3
        Form2.StartPosition = FormStartPosition.CenterParent
        Form2.ShowDialog()
    End Sub

    Private Sub TreeView1_NodeMouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles TreeView1.NodeMouseClick
        ' A left click on any node checks root nodes 0 to 6, so the tree must have at least seven
        ' root nodes. Child nodes, such as the one cleanAll reads, keep their own checked state.
        If e.Button <> Windows.Forms.MouseButtons.Left Then Exit Sub
        Dim tempIndex As Integer
        For tempIndex = 0 To 6
            TreeView1.Nodes(tempIndex).Checked = True
        Next
    End Sub

End Class
