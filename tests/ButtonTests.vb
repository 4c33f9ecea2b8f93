Imports System.IO
Imports Microsoft.Win32

Public Class ButtonTests

    ''' <summary>
    ''' Registry path whose value "29" the shortcut-arrow button writes under HKLM and that the test
    ''' reads back after each click.
    ''' </summary>
    Private Shared ReadOnly ShellIcons As String = "SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer\Shell Icons"

    <Fact>
    Public Sub ShortcutArrowsAreRemovedAndRestored()
        ' The first start finds no value "29", so the button offers removal; clicking it writes
        ' the icon path into the scratch registry.
        Using form = StartProgram()
            Assert.Equal("Remove Shortcut Arrows From Shortcut Icons", form.removeshortarrows.Text)
            Raise(form.removeshortarrows, "OnClick", EventArgs.Empty)
            Assert.Equal("C:\ProgramData\empty.ico", Registry.LocalMachine.OpenSubKey(ShellIcons).GetValue("29"))
        End Using
        ' A fresh start reads the value written above, so the same button now offers restoring;
        ' clicking it deletes the value and flips the caption back.
        Using form = StartProgram()
            Assert.Equal("Restore Shortcut Arrows From Shortcut Icons", form.removeshortarrows.Text)
            Raise(form.removeshortarrows, "OnClick", EventArgs.Empty)
            Assert.Equal("Remove Shortcut Arrows From Shortcut Icons", form.removeshortarrows.Text)
        End Using
        ' Checked after both forms are disposed, so the deletion happened in the click and not
        ' when the form closed.
        Assert.Null(Registry.LocalMachine.OpenSubKey(ShellIcons).GetValue("29"))
    End Sub

    ''' <summary>
    ''' Every key and value under a registry key, one line each.
    ''' </summary>
    Private Shared Function Dump(key As RegistryKey) As IEnumerable(Of String)
        ' Recurses depth first: a key's own values come before everything under its subkeys. The
        ' comparison at the restore-defaults test is ordered, so two snapshots match only when
        ' names, values and their order are all unchanged.
        Return key.GetValueNames().Select(Function(name) key.Name & " " & name & "=" & String.Join(",", key.GetValue(name))).Concat(
            key.GetSubKeyNames().SelectMany(Function(name) Dump(key.OpenSubKey(name)))).ToList()
    End Function

    <Fact>
    Public Sub RestoreDefaultsPutsControlsBackAndWritesNothing()
        Using form = StartProgram()
            form.enableaccesstocamera.Checked = False
            form.disablewinupdate.Checked = True
            form.disablechanginglockscreenim.Checked = True
            form.eightmb.Checked = True
            form.godmode.Checked = True
            form.cbgodmode.SelectedItem = "Top"
            form.firstbar.Value = 9000
            form.textlefttoright.Text = "300"
            form.TextBox1.Text = "Notice"
            form.homepage.Text = "https://home.example/"
            form.ComboBox2.Text = "Never Group"
            form.minthumbnail.Value = 100
            ' The snapshot of all three hives is taken after the controls are changed but before
            ' the click. Any write by Button4 then shows up as a difference.
            Dim before = Dump(Registry.CurrentUser).Concat(Dump(Registry.LocalMachine)).Concat(Dump(Registry.ClassesRoot)).ToList()
            ' Button4 only resets controls, so the registry must stay exactly as it was while each
            ' control returns to its default.
            Raise(form.Button4, "OnClick", EventArgs.Empty)
            Assert.Equal(before, Dump(Registry.CurrentUser).Concat(Dump(Registry.LocalMachine)).Concat(Dump(Registry.ClassesRoot)).ToList())
            Assert.True(form.enableaccesstocamera.Checked)
            Assert.False(form.disablewinupdate.Checked Or form.disablechanginglockscreenim.Checked)
            Assert.True(form.onemb.Checked And Not form.eightmb.Checked)
            Assert.False(form.godmode.Checked Or form.cbgodmode.Enabled)
            Assert.Equal("Middle", form.cbgodmode.SelectedItem)
            Assert.Equal(2000, form.firstbar.Value)
            Assert.Equal("2000", form.first.Text)
            Assert.Equal(0, form.lefttoright.Value)
            Assert.Equal("", form.TextBox1.Text)
            ' The home page box is the one changed control that the reset leaves alone.
            Assert.Equal("https://home.example/", form.homepage.Text)
            Assert.Equal("Always Group", form.ComboBox2.Text)
            Assert.Equal(200, form.minthumbnail.Value)
        End Using
    End Sub

    <Fact>
    Public Sub CreateRestorePointWritesTheScriptAndRunsIt()
        ' On Linux "C:/RestorePoint.vbs" is not a rooted path, so Path.Combine puts it under the
        ' scratch folder, which is where the program's C: drive lives.
        Dim script = Path.Combine(Environment.GetEnvironmentVariable("SCRATCH"), "C:/RestorePoint.vbs")
        File.Delete(script)
        Using form = StartProgram()
            Raise(form.Button5, "OnClick", EventArgs.Empty)
        End Using
        Assert.Equal(Ultimate_Windows_Tweaker_3.My.Resources.RestorePoint, File.ReadAllText(script))
        ' The file must hold the embedded RestorePoint resource exactly, and the WScript launch
        ' must reach the process log within the polling window of StubsReported.
        Assert.True(StubsReported("WScript C:\RestorePoint.vbs"))
    End Sub

    <Fact>
    Public Sub ProgramButtonsStartTheirWindowsPrograms()
        Using form = StartProgram()
            Raise(form.Button6, "OnClick", EventArgs.Empty)
            Raise(form.sfcscan, "OnClick", EventArgs.Empty)
            Raise(form.recovery, "OnClick", EventArgs.Empty)
        End Using
        Assert.True(StubsReported("UserAccountControlSettings.exe"))
        Assert.True(StubsReported("cmd.exe /k sfc /scannow"))
        Assert.True(StubsReported("shutdown.exe /r /o /f /t 00"))
    End Sub

    <Fact>
    Public Sub RecentListIsCleared()
        ' Plants a RecentDocs entry so the clear button has something to remove.
        Registry.CurrentUser.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\RecentDocs\.txt").SetValue("0", New Byte() {1, 2})
        Using form = StartProgram()
            Raise(form.clearrecentlistitems, "OnClick", EventArgs.Empty)
        End Using
        ' The whole RecentDocs key must be gone, not just the planted value.
        Assert.Null(Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\RecentDocs"))
    End Sub

End Class
