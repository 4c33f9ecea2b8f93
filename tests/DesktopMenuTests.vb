Imports System.IO
Imports Microsoft.Win32

Public Class DesktopMenuTests

    ''' <summary>
    ''' Opens DesktopBackground\Shell under HKCR read-only; each desktop menu entry the tests check
    ''' is a subkey of it.
    ''' </summary>
    Private Shared Function Shell() As RegistryKey
        Return Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell")
    End Function

    <Fact>
    Public Sub DesktopMenuEntriesComeBackWithTheirPositions()
        ' The first apply-and-restart only seeds the registry, and the form it returns is disposed
        ' at once. The second run unchecks Calculator, applies again and keeps the restarted form,
        ' so every assertion below is about state read back from the registry at load.
        ApplyAndRestart(Sub(program)
                            program.createrestorecontext.Checked = True
                            program.godmode.Checked = True
                            program.cbgodmode.SelectedItem = "Top"
                            program.calculator.Checked = True
                        End Sub, Function(program) program.contextmenuapply).Dispose()
        Using form = ApplyAndRestart(Sub(program) program.calculator.Checked = False, Function(program) program.contextmenuapply)
            Assert.True(form.createrestorecontext.Checked)
            Assert.True(form.godmode.Checked)
            Assert.Equal("Top", form.cbgodmode.SelectedItem)
            Assert.True(form.cbgodmode.Enabled)
            Assert.False(form.calculator.Checked)
        End Using
        ' The God Mode entry still carries its command after the second apply, even though only
        ' Calculator was changed.
        Assert.Equal("explorer shell:::{ED7BA470-8E54-465E-825C-99712043E01C}", Shell().OpenSubKey("God Mode\Command").GetValue(""))
        ' Checking the restore-point entry also writes the script under the scratch C: folder from
        ' the embedded resource.
        Assert.Equal(Ultimate_Windows_Tweaker_3.My.Resources.RestorePoint, File.ReadAllText(Path.Combine(Environment.GetEnvironmentVariable("SCRATCH"), "C:/RestorePoint.vbs")))
    End Sub

    <Fact>
    Public Sub EntryWithNoPositionChosenIsAddedWithoutOne()
        Using form = StartProgram()
            form.notepad.Checked = True
            ' An index of -1 leaves no position chosen for Notepad, while Paint gets an explicit
            ' "Bottom".
            form.cbnotepad.SelectedIndex = -1
            form.paint1.Checked = True
            form.cbpaint.SelectedItem = "Bottom"
            Raise(form.contextmenuapply, "OnClick", EventArgs.Empty)
            ' The balloon reports a partial failure, yet the registry checks below show that both
            ' entries were still written.
            Assert.StartsWith("Some tweaks could not be applied.", BalloonText())
        End Using
        Assert.Equal("Notepad.exe", Shell().OpenSubKey("Notepad\Command").GetValue(""))
        ' With no position chosen, the Position value is left out altogether rather than written
        ' empty.
        Assert.Null(Shell().OpenSubKey("Notepad").GetValue("Position"))
        Assert.Equal("Bottom", Shell().OpenSubKey("Paint").GetValue("Position"))
    End Sub

    <Fact>
    Public Sub DefenderSubCommandsAreJoinedAndPruned()
        Using form = StartProgram()
            form.wdopen.Checked = True
            form.wdupdate.Checked = True
            form.cbdefender.SelectedItem = "Top"
            Raise(form.contextmenuapply, "OnClick", EventArgs.Empty)
            Assert.Equal("You have successfully applied the tweaks!", BalloonText())
            ' Checked Defender sub-commands are joined with ";" into one SubCommands value, and
            ' each one also gets a command key in the HKLM CommandStore.
            Assert.Equal("WD-Open;WD-Update", Shell().OpenSubKey("WindowsDefender").GetValue("SubCommands"))
            Assert.NotNull(Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer\CommandStore\Shell\WD-Update\command"))
            ' Unchecking one sub-command and applying again rewrites SubCommands without it.
            form.wdopen.Checked = False
            Raise(form.contextmenuapply, "OnClick", EventArgs.Empty)
            Assert.Equal("WD-Update", Shell().OpenSubKey("WindowsDefender").GetValue("SubCommands"))
        End Using
        ' Here the change action is an assertion: after a restart the form must show Update
        ' checked and Open unchecked, as read from SubCommands.
        Using form = ApplyAndRestart(Sub(program) Assert.True(program.wdupdate.Checked And Not program.wdopen.Checked), Function(program) program.contextmenuapply)
            form.wdupdate.Checked = False
            Raise(form.contextmenuapply, "OnClick", EventArgs.Empty)
        End Using
        ' Once the last sub-command is unchecked, the whole WindowsDefender key is removed rather
        ' than left with an empty list.
        Assert.Null(Shell().OpenSubKey("WindowsDefender"))
    End Sub

    <Fact>
    Public Sub ThisPcFoldersComeBack()
        ' Same two-pass pattern as the desktop menu test. Three folders are added, then one is
        ' removed, and the restarted form must show exactly the two that remain.
        ApplyAndRestart(Sub(program)
                            program.onedrive.Checked = True
                            program.controlpanelthispc.Checked = True
                            program.recyclebinthispc.Checked = True
                        End Sub, Function(program) program.thispcapply).Dispose()
        Using form = ApplyAndRestart(Sub(program) program.recyclebinthispc.Checked = False, Function(program) program.thispcapply)
            Assert.True(form.onedrive.Checked)
            Assert.True(form.controlpanelthispc.Checked)
            Assert.False(form.recyclebinthispc.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub ThisPcFolderThatCannotBeRemovedIsReported()
        ' Plants an extra DefaultIcon subkey under this folder's namespace key; with it in place,
        ' unchecking the folder and applying must end in the partial-failure balloon.
        Registry.LocalMachine.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\MyComputer\NameSpace\{6DFD7C5C-2451-11d3-A299-00C04F8EF6AF}\DefaultIcon")
        Using form = StartProgram()
            form.folderoptionsthispc.Checked = False
            Raise(form.thispcapply, "OnClick", EventArgs.Empty)
            Assert.StartsWith("Some tweaks could not be applied.", BalloonText())
        End Using
    End Sub

    <Fact>
    Public Sub ModernAppEntriesAndDesktopIconsComeBack()
        ApplyAndRestart(Sub(program)
                            program.modreadinglist.Checked = True
                            ' Reading List is added with no position, while Games is placed at
                            ' "Top".
                            program.cbreadinglist.SelectedIndex = -1
                            program.modgames.Checked = True
                            program.cbgames.SelectedItem = "Top"
                            program.modnews.Checked = True
                            program.convertintoTiles.Checked = True
                            program.iconsize.Value = 64
                        End Sub, Function(program) program.modernclick).Dispose()
        ' After the restart, the icon size both sets the slider and shows 64 in its label. This
        ' proves the load path fills the label from the stored value.
        Using form = ApplyAndRestart(Sub(program) program.modnews.Checked = False, Function(program) program.modernclick)
            Assert.True(form.modreadinglist.Checked And form.modgames.Checked)
            Assert.Equal("Top", form.cbgames.SelectedItem)
            Assert.False(form.modnews.Checked)
            Assert.True(form.convertintoTiles.Checked)
            Assert.Equal(64, form.iconsize.Value)
            Assert.Equal("64", form.currenticonsize.Text)
        End Using
    End Sub

    <Fact>
    Public Sub StartScreenAnimationsBitIsClearedAndSet()
        ' Reads byte index 4 of UserPreferencesMask on each call, so each assertion sees the value
        ' written by the latest click.
        Dim mask = Function() CType(Registry.CurrentUser.OpenSubKey("Control Panel\Desktop").GetValue("UserPreferencesMask"), Byte())(4)
        Using form = StartProgram()
            Raise(form.disableAnimations, "OnClick", EventArgs.Empty)
            ' Disabling leaves 0x10. Enabling gives 0x12, which sets only bit 0x02 of that byte,
            ' so the two buttons clear and set one bit and leave the rest alone.
            Assert.Equal(&H10, mask())
            Raise(form.enableAnimations, "OnClick", EventArgs.Empty)
            Assert.Equal(&H12, mask())
        End Using
    End Sub

End Class
