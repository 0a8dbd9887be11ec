Imports Ultimate_Windows_Tweaker

Public Class StartTests

    ''' <summary>Creates App1 and shows it as the program's start does, with its Load and Shown run.</summary>
    Friend Shared Function ShowApp() As App1
        Dim form As New App1()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    <Fact>
    Public Sub WindowOpensOnSystemInformation()
        Dim form = ShowApp()
        Assert.Equal({"SysInfo"}, form.TabControl1.TabPages.Cast(Of TabPage).Select(Function(p) p.Name).ToArray())
        Assert.False(form.Button1.Visible)
        Assert.True(form.sidesysinfo.Font.Bold)
        Assert.Equal(If(Environment.Is64BitOperatingSystem, "64-bit", "32-bit"), form.systype.Text)
        Assert.Equal(Environment.UserName, form.username.Text)
        Assert.Equal(Environment.UserDomainName, form.Compname.Text)
        Dim bytes = My.Computer.Info.TotalPhysicalMemory
        Assert.Equal(Math.Round(bytes / 1048576, 0) & " MB/" & Math.Round(bytes / 1048576000, 0) & " GB", form.ram.Text)
        Assert.Equal("Not Available", form.wei.Text)
        Assert.Equal("Ultimate Windows Tweaker 3", form.Text)
        form.Close()
    End Sub

End Class
