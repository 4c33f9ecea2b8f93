Imports Microsoft.Win32

''' <summary>
''' Each test changes controls on a running form, applies, and then checks the restarted form's
''' controls and sometimes the registry values written along the way.
''' </summary>
Public Class ApplyTests

    ''' <summary>
    ''' Passes the change through to Program.ApplyAndRestart together with a selector that picks the
    ''' form's Button1, so every test that uses this helper applies through that button.
    ''' </summary>
    Private Shared Function ApplyAndRestart(change As Action(Of App1)) As App1
        Return Program.ApplyAndRestart(change, Function(program) program.Button1)
    End Function

    <Fact>
    Public Sub CheckboxesComeBackAsAppliedWhateverTheirPolarity()
        Using form = ApplyAndRestart(Sub(program)
                                         program.enablecheckbox.Checked = True
                                         program.hidepower.Checked = True
                                         program.enabletilelock.Checked = True
                                         program.enabledetectionof.Checked = False
                                         ' These boxes all get the same value, so they are set in
                                         ' one loop and checked together below with And.
                                         For Each box In {program.disableaeropeek, program.removeshortc, program.disableinternetcomm, program.disablewinmediacenter,
                                                          program.disablewinmobilitycenter, program.addscanwithdefender, program.disablechanginglockscreenim}
                                             box.Checked = True
                                         Next
                                     End Sub)
            Assert.True(form.enablecheckbox.Checked)
            Assert.True(form.hidepower.Checked)
            Assert.True(form.enabletilelock.Checked)
            ' The box was cleared before the apply, so it must come back cleared rather than at
            ' some default.
            Assert.False(form.enabledetectionof.Checked)
            Assert.True(form.disableaeropeek.Checked And form.removeshortc.Checked And form.disableinternetcomm.Checked And form.disablewinmediacenter.Checked)
            Assert.True(form.disablewinmobilitycenter.Checked And form.addscanwithdefender.Checked And form.disablechanginglockscreenim.Checked)
        End Using
        ' With hidepower checked the stored flag is 0, so this box is the inverse of the registry
        ' value it writes.
        Assert.Equal(0, Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\ImmersiveShell\Launcher").GetValue("Launcher_ShowPowerButtonOnStartScreen"))
    End Sub

    <Fact>
    Public Sub DesktopBackgroundOnStartAndWinKeysCanBeSetAndCleared()
        Using form = ApplyAndRestart(Sub(program)
                                         program.showdesktopback.Checked = True
                                         program.disablewinkeyshortcuts.Checked = True
                                     End Sub)
            Assert.True(form.showdesktopback.Checked And form.disablewinkeyshortcuts.Checked)
        End Using
        ' A second round clears both boxes, which shows that unchecking writes a value that reads
        ' back as off, not just that checking does.
        Using form = ApplyAndRestart(Sub(program)
                                         program.showdesktopback.Checked = False
                                         program.disablewinkeyshortcuts.Checked = False
                                     End Sub)
            Assert.False(form.showdesktopback.Checked Or form.disablewinkeyshortcuts.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub ServiceStartTypeComesBack()
        Using form = ApplyAndRestart(Sub(program)
                                         program.disablewinupdate.Checked = True
                                         program.turnoffsearchindexer.Checked = True
                                     End Sub)
            Assert.True(form.disablewinupdate.Checked And form.turnoffsearchindexer.Checked)
        End Using
        ' 4 is the Windows service start type for a disabled service, written for both wuauserv
        ' and WSearch.
        Assert.Equal(4, Registry.LocalMachine.OpenSubKey("SYSTEM\CurrentControlSet\Services\wuauserv").GetValue("Start"))
        Assert.Equal(4, Registry.LocalMachine.OpenSubKey("SYSTEM\CurrentControlSet\Services\WSearch").GetValue("Start"))
    End Sub

    <Fact>
    Public Sub InternetExplorerYesNoFlagsComeBack()
        Using form = ApplyAndRestart(Sub(program)
                                         program.checkexecsign.Checked = False
                                         program.showhttpserror.Checked = True
                                     End Sub)
            Assert.False(form.checkexecsign.Checked)
            Assert.True(form.showhttpserror.Checked)
        End Using
        ' The Internet Explorer flag is kept as the string "no", not as a number.
        Assert.Equal("no", Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Download").GetValue("CheckExeSignatures"))
    End Sub

    <Fact>
    Public Sub SlidersStoredAsStringsComeBack()
        Using form = ApplyAndRestart(Sub(program)
                                         program.scrollbarwidth.Value = 300
                                         program.firstbar.Value = 5000
                                     End Sub)
            Assert.Equal(300, form.scrollbarwidth.Value)
            Assert.Equal(5000, form.firstbar.Value)
            ' The text box beside the slider must show the same number as the slider.
            Assert.Equal("5000", form.first.Text)
        End Using
        ' The width is stored as a string and negated, so a slider value of 300 becomes "-300".
        Assert.Equal("-300", Registry.CurrentUser.OpenSubKey("Control Panel\Desktop\WindowMetrics").GetValue("ScrollWidth"))
    End Sub

    <Fact>
    Public Sub SecondLevelCacheSizeComesBack()
        Using form = ApplyAndRestart(Sub(program) program.twomb.Checked = True)
            Assert.True(form.twomb.Checked)
        End Using
        ' Checking the two-megabyte option stores 2048 as the cache size.
        Assert.Equal(2048, Registry.LocalMachine.OpenSubKey("SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management").GetValue("SecondLevelDataCache"))
    End Sub

    <Fact>
    Public Sub LogonNoticeTextsComeBack()
        Using form = ApplyAndRestart(Sub(program)
                                         program.TextBox1.Text = "Notice"
                                         program.RichTextBox1.Text = "Authorised users only."
                                     End Sub)
            Assert.Equal("Notice", form.TextBox1.Text)
            Assert.Equal("Authorised users only.", form.RichTextBox1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ApplyTellsWhetherEveryTweakWasApplied()
        Using form = StartProgram()
            ' Both applies below go to this same form, with autorestart cleared first.
            form.autorestart.Checked = False
            Raise(form.Button1, "OnClick", EventArgs.Empty)
            ' A first apply with untouched settings must report full success in the balloon.
            Assert.Equal("You have successfully applied the tweaks!", BalloonText())
            ' Putting a non-numeric text in the padding box makes the second apply report a
            ' partial failure.
            form.changewindowpaddingsize.Text = "wide"
            Raise(form.Button1, "OnClick", EventArgs.Empty)
            Assert.StartsWith("Some tweaks could not be applied.", BalloonText())
        End Using
    End Sub

    <Fact>
    Public Sub HibernationIsTurnedOffThroughPowercfg()
        ' The returned form is not inspected, so it is disposed at once.
        ApplyAndRestart(Sub(program) program.disablehibernate.Checked = True).Dispose()
        Assert.True(StubsReported("powercfg -h off"))
    End Sub

    <Theory>
    <InlineData(DialogResult.Yes, True)>
    <InlineData(DialogResult.No, False)>
    Public Sub ClosingAfterApplyOffersARestart(answer As DialogResult, restarts As Boolean)
        ' The Wmi stub appends each Win32Shutdown request to stubs.log under SCRATCH. Deleting the
        ' file first means only this run's request can match.
        Dim log = IO.Path.Combine(Environment.GetEnvironmentVariable("SCRATCH"), "stubs.log")
        IO.File.Delete(log)
        Dim form = StartProgram()
        Raise(form.Button1, "OnClick", EventArgs.Empty)
        ' The answer is queued before Close so that the prompt shown while closing receives it.
        AnswerNextMessageBox(answer)
        form.Close()
        ' "Win32Shutdown 6 0" is the stub's line for flags 6 and reserved 0, and it is present
        ' only when the answer was Yes.
        Assert.Equal(restarts, IO.File.Exists(log) AndAlso IO.File.ReadAllLines(log).Contains("Win32Shutdown 6 0"))
        ' Whichever answer is given, Applied is back at 0 once the form has closed.
        Assert.Equal(0, Registry.CurrentUser.OpenSubKey("Software\Ultimate Windows Tweaker").GetValue("Applied"))
    End Sub

End Class
