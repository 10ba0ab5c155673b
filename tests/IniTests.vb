''' <summary>
''' Checks the form's ini reader and writer against files in a fresh temp folder, reading back what
''' the writer stores.
''' </summary>
Public Class IniTests
    Private ReadOnly form As New QQClear.Form1
    Private ReadOnly folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "qqclear-ini-" & Guid.NewGuid().ToString("N"))).FullName

    <Fact>
    Public Sub GetINIReadsAKeyOfASectionElseTheDefault()
        Dim file = folder & "\UserDataInfo.ini"
        ' The file is written through a forward-slash path while the form is given the backslash
        ' one, so GetINI has to reach it either way; the same key in the earlier Other section is
        ' a decoy.
        System.IO.File.WriteAllText(file.Replace("\", "/"), "[Other]" & vbCrLf & "UserDataSavePath=wrong" & vbCrLf & "[userdataset]" & vbCrLf & "  UserDataSavePath  =  D:\QQ Data  " & vbCrLf)

        ' Section and key match regardless of case, and the spaces around the key and the value
        ' are trimmed.
        Assert.Equal("D:\QQ Data", form.GetINI("UserDataSet", "userdatasavepath", "none", file))
        Assert.Equal("none", form.GetINI("UserDataSet", "Missing", "none", file))
        Assert.Equal("none", form.GetINI("UserDataSet", "UserDataSavePath", "none", folder & "\missing.ini"))
        ' A missing file yields the default, cut to 255 characters.
        Assert.Equal(New String("x"c, 255), form.GetINI("S", "K", New String("x"c, 300), folder & "\missing.ini"))
    End Sub

    <Fact>
    Public Sub WriteINIAddsOrReplacesAKeyThatGetINIReadsBack()
        Dim file = folder & "\settings.ini"
        form.WriteINI("Main", "Path", "C:\QQ", file)
        form.WriteINI("Main", "Skin", "blue", file)
        ' Writing Path a second time replaces the value in place; the same key under Other is kept
        ' separate.
        form.WriteINI("Main", "Path", "D:\QQ", file)
        form.WriteINI("Other", "Path", "E:\QQ", file)

        Assert.Equal("D:\QQ", form.GetINI("Main", "Path", "", file))
        Assert.Equal("blue", form.GetINI("Main", "Skin", "", file))
        Assert.Equal("E:\QQ", form.GetINI("Other", "Path", "", file))
    End Sub
End Class
