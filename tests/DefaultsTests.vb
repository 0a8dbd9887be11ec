Imports System.Reflection
Imports Microsoft.Win32
Imports Ultimate_Windows_Tweaker

''' <summary>
''' Checks that restoring defaults returns every tweak control to the state a freshly opened window
''' shows, and that applying afterwards writes the matching default registry values. TweakState
''' snapshots the form's controls by reflection into a name-to-text dictionary, so two whole
''' snapshots compare in one Assert.Equal. The test opens one window only to take the reference
''' snapshot and disposes it. It then opens a second window, changes controls on several pages,
''' clicks Button4 and compares snapshots. Finally it clicks Button1 and reads the registry.
''' </summary>
Public Class DefaultsTests

    ''' <summary>The state of each tweak control of the form, by name.</summary>
    Private Shared Function TweakState(form As App1) As Dictionary(Of String, String)
        Dim state As New Dictionary(Of String, String)
        ' In VB, WithEvents controls are properties, so this finds them; the DeclaringType filter
        ' drops properties inherited from Form and Control.
        For Each p In GetType(App1).GetProperties(BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).Where(Function(x) x.DeclaringType Is GetType(App1))
            ' Properties that are not controls give Nothing, which matches no branch and adds no
            ' entry.
            Dim c = TryCast(p.GetValue(form), Control)
            If TypeOf c Is CheckBox Then
                ' A CheckBox records both Checked and Enabled, for example "True True", so a box
                ' left disabled differs from one that is enabled.
                state(p.Name) = CType(c, CheckBox).Checked & " " & c.Enabled
            ElseIf TypeOf c Is RadioButton Then
                state(p.Name) = CType(c, RadioButton).Checked
            ElseIf TypeOf c Is TrackBar Then
                state(p.Name) = CType(c, TrackBar).Value
            ElseIf TypeOf c Is NumericUpDown Then
                ' NumericUpDown records Enabled as well, because a tweak can enable or disable it
                ' independently of its value.
                state(p.Name) = CType(c, NumericUpDown).Value & " " & c.Enabled
            ElseIf TypeOf c Is DomainUpDown OrElse TypeOf c Is ComboBox OrElse TypeOf c Is TextBoxBase Then
                state(p.Name) = c.Text
            End If
        Next
        Return state
    End Function

    <Fact>
    Public Sub RestoreDefaultsGivesTheStateOfAnEmptyRegistry()
        Dim fresh = StartTests.ShowApp()
        Dim defaults = TweakState(fresh)
        fresh.Dispose()
        Dim form = StartTests.ShowApp()
        ' A tweak page must be shown first: Button.PerformClick does nothing unless the button can
        ' be selected, and the buttons are hidden on non-tweak pages.
        StartTests.ClickLink(form.sideperformance)
        form.delpagefile.Checked = True
        form.showstatusbar.Checked = False
        form.CheckBox4.Checked = False
        form.enableslideshow.Checked = True
        form.slideshowdura.Enabled = True
        form.halfmb.Checked = True
        form.firstbar.Value = 9000
        form.first.Text = "9000"
        form.minthumbnail.Value = 300
        form.delaytime.Value = 900
        form.ComboBox2.Text = "Never Group"
        form.DomainUpDown2.Text = "20"
        form.TextBox1.Text = "Notice"
        ' After Button4, the test expects the whole snapshot to equal the fresh window's,
        ' including the Enabled halves of the entries.
        form.Button4.PerformClick()
        Assert.Equal(defaults, TweakState(form))
        ' CheckBox4 was unchecked above, so this shows that its default really is checked and
        ' enabled, rather than that nothing changed.
        Assert.Equal("True True", defaults("CheckBox4"))
        form.Button1.PerformClick()
        ' After applying the defaults, ClearPageFileAtShutdown is expected to be absent,
        ' SecondLevelDataCache 1024, hover time 400, thumbnail size 200 and TaskbarGlomLevel 0.
        Assert.Null(Registry.LocalMachine.OpenSubKey("SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management").GetValue("ClearPageFileAtShutdown"))
        Assert.Equal(1024, Registry.LocalMachine.OpenSubKey("SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management").GetValue("SecondLevelDataCache"))
        Assert.Equal(400, Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced").GetValue("ExtendedUIHoverTime"))
        Assert.Equal(200, Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\Taskband").GetValue("MinThumbSizePx"))
        Assert.Equal(0, Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced").GetValue("TaskbarGlomLevel"))
        form.Dispose()
    End Sub

End Class
