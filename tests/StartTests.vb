Imports Ultimate_Windows_Tweaker

''' <summary>
''' Holds helpers shared by all test classes, plus one startup test. ShowApp opens the window as the
''' program would, ClickLink fires link handlers without a mouse, and AnswerMessageBoxes answers
''' modal boxes from a timer. The startup test compares the system information page with values read
''' from Environment, My.Computer and /proc/cpuinfo.
''' </summary>
Public Class StartTests

    ''' <summary>Creates App1 and shows it as the program's start does, with its Load and Shown run.</summary>
    Friend Shared Function ShowApp() As App1
        Dim form As New App1()
        form.Show()
        ' Form.Shown is raised through a posted message, so the queue must be pumped once before
        ' tests read controls filled by Load or Shown.
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>Clicks a link label as a user does, raising its LinkClicked.</summary>
    Friend Shared Sub ClickLink(link As LinkLabel)
        Dim onLinkClicked = GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        ' Only the first link of the label is used, so the label must have at least one link.
        onLinkClicked.Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
    End Sub

    ''' <summary>Answers each message box that opens with the given result, and collects its text.</summary>
    Friend Shared Function AnswerMessageBoxes(answer As DialogResult) As List(Of String)
        Dim texts As New List(Of String)
        ' A WinForms Timer ticks through the message loop, which a modal message box keeps
        ' pumping, so it fires while the box blocks the test.
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   ' ToList copies the boxes first, because setting DialogResult
                                   ' closes them and changes OpenForms during the loop.
                                   For Each box In Application.OpenForms.Cast(Of Form).Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                                       ' The text is read before the answer closes the box.
                                       texts.Add(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box))
                                       box.DialogResult = answer
                                   Next
                               End Sub
        ' The timer is never stopped, and the returned list fills later, so the caller reads it
        ' only after the boxes have appeared.
        timer.Start()
        Return texts
    End Function

    <Fact>
    Public Sub WindowOpensOnSystemInformation()
        Dim form = ShowApp()
        Assert.Equal({"SysInfo"}, form.TabControl1.TabPages.Cast(Of TabPage).Select(Function(p) p.Name).ToArray())
        Assert.False(form.Button1.Visible)
        Assert.True(form.sidesysinfo.Font.Bold)
        Assert.Equal(If(Environment.Is64BitOperatingSystem, "64-bit", "32-bit"), form.systype.Text)
        Assert.Equal(Environment.UserName, form.username.Text)
        Assert.Equal(Environment.MachineName, form.Compname.Text)
        Dim bytes = My.Computer.Info.TotalPhysicalMemory
        ' 1048576 is 2^20 and 1073741824 is 2^30; for example, 8589934592 bytes gives "8192 MB/8
        ' GB".
        Assert.Equal(Math.Round(bytes / 1048576, 0) & " MB/" & Math.Round(bytes / 1073741824, 0) & " GB", form.ram.Text)
        Assert.Equal("Not Available", form.wei.Text)
        Assert.Equal("Ultimate Windows Tweaker 3", form.Text)
        Assert.Equal("3.0.0.0", GetType(App1).Assembly.GetName().Version.ToString())
        Assert.Equal("Windows 8", form.os.Text)
        Dim cpu = IO.File.ReadAllLines("/proc/cpuinfo").First(Function(l) l.StartsWith("model name"))
        ' Only the part after the first colon is kept, trimmed, so colons inside the model name
        ' survive.
        Assert.Equal(cpu.Split({":"c}, 2)(1).Trim(), form.processor.Text)
        form.Close()
    End Sub

End Class
