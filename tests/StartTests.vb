''' <summary>
''' Writes the install key under the local machine hive, shows the default form and checks what Load
''' fills in.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub LoadShowsTheSystemVersionAndTheInstallFolderFromTheRegistry()
        Dim key = Microsoft.Win32.Registry.LocalMachine.CreateSubKey("Software\Tencent\QQ2009")
        key.SetValue("Install", "/opt/qq-test")
        key.Close()
        Try
            Dim form = MyProject.Forms.Form1
            form.Show()
            ' Lets Load and any pending layout run before the labels are read.
            Application.DoEvents()
            Assert.Equal("System Version: " & Environment.OSVersion.VersionString, form.Label4.Text)
            Assert.Equal("/opt/qq-test", form.TextBox1.Text)
            Assert.True(form.TreeView1.Nodes(0).IsExpanded And form.TreeView1.Nodes(1).IsExpanded)
        Finally
            Microsoft.Win32.Registry.LocalMachine.DeleteSubKeyTree("Software\Tencent\QQ2009")
            ' The key is deleted and the default instance disposed in Finally, so other tests
            ' start without either.
            MyProject.Forms.Form1 = Nothing
        End Try
    End Sub
End Class
