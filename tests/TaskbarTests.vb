Imports System.IO

Public Class TaskbarTests

    ''' <summary>
    ''' POSIX dup and dup2 from libc let the test repoint file descriptor 2 and later put it back.
    ''' This catches native writes that bypass Console.Error.
    ''' </summary>
    Private Declare Function dup Lib "libc" (fd As Integer) As Integer
    Private Declare Function dup2 Lib "libc" (oldfd As Integer, newfd As Integer) As Integer

    ''' <summary>
    ''' Runs the action with the process's native stderr, where the user32 stand-in reports each
    ''' window change, going to a file, and returns the lines written there.
    ''' </summary>
    Private Shared Function User32Report(action As Action) As String()
        Dim report = Path.GetTempFileName()
        Using stream As New FileStream(report, FileMode.Create)
            ' Saves a duplicate of the original stderr descriptor before fd 2 is pointed at the
            ' temporary file.
            Dim saved = dup(2)
            dup2(stream.SafeFileHandle.DangerousGetHandle().ToInt32(), 2)
            Try
                action()
            Finally
                ' Restored in Finally, so a failing action cannot leave the rest of the test run
                ' writing stderr into the file.
                dup2(saved, 2)
            End Try
        End Using
        ' Read only after the FileStream is disposed, so the captured lines are read back from a
        ' closed file.
        Return File.ReadAllLines(report)
    End Function

    <Fact>
    Public Sub QuickActionsShowAndHideTheTrayWindows()
        Using form = StartProgram()
            ' Setting Checked raises CheckedChanged directly, so no Raise call is needed. Six
            ' changes must produce six ShowWindow lines, in this order.
            Dim report = User32Report(Sub()
                                          form.Taskbar.Checked = True
                                          form.Taskbar.Checked = False
                                          form.taskbuttons.Checked = True
                                          form.clock.Checked = True
                                          form.space.Checked = True
                                          form.space.Checked = False
                                      End Sub)
            ' Checking Taskbar hides Shell_TrayWnd and unchecking shows it again. The space option
            ' maximizes the clock window when checked and minimizes it when unchecked.
            Assert.Equal({"user32: ShowWindow Shell_TrayWnd 0 -> hidden",
                          "user32: ShowWindow Shell_TrayWnd 1 -> shown",
                          "user32: ShowWindow TrayNotifyWnd 0 -> hidden",
                          "user32: ShowWindow TrayClockWClass 0 -> hidden",
                          "user32: ShowWindow TrayClockWClass 3 -> maximized",
                          "user32: ShowWindow TrayClockWClass 2 -> minimized"}, report)
        End Using
    End Sub

    <Fact>
    Public Sub RestoreDefaultsPutsTheThumbnailSlidersBack()
        Using form = StartProgram()
            For Each slider In {form.minthumbnail, form.maxthumbnail, form.topmargin, form.bottommargin, form.leftmargin, form.rightmargin, form.delaytime}
                slider.Value = 100
                ' Setting Value does not raise Scroll, so OnScroll is raised by hand to update
                ' each slider's label as a drag would.
                Raise(slider, "OnScroll", EventArgs.Empty)
            Next
            Assert.Equal("100", form.slide5.Text)
            Raise(form.Button2, "OnClick", EventArgs.Empty)
            ' Button2 resets the sliders to 200, 200, 16, 16, 16, 16 and 400, and each paired
            ' label must follow.
            Assert.Equal({200, 200, 16, 16, 16, 16, 400}, {form.minthumbnail.Value, form.maxthumbnail.Value, form.topmargin.Value, form.bottommargin.Value, form.leftmargin.Value, form.rightmargin.Value, form.delaytime.Value})
            Assert.Equal({"200", "200", "16", "16", "16", "16", "400"}, {form.slide1.Text, form.slide11.Text, form.slide2.Text, form.slide3.Text, form.slide4.Text, form.slide5.Text, form.val.Text})
        End Using
    End Sub

    <Fact>
    Public Sub TypedNumberMovesItsSlider()
        Using form = StartProgram()
            form.textusernameslide.Text = "40"
            Assert.Equal(40, form.usernameslide.Value)
            ' An empty, a non-numeric and an out-of-range entry each leave the slider at 40
            ' instead of moving it.
            For Each typed In {"", "4x", "5001"}
                form.textusernameslide.Text = typed
            Next
            Assert.Equal(40, form.usernameslide.Value)
        End Using
    End Sub

    <Fact>
    Public Sub NotificationTimeLabelFollowsItsSlider()
        Using form = StartProgram()
            form.notificationsdisplay.Value = 30
            Raise(form.notificationsdisplay, "OnScroll", EventArgs.Empty)
            ' The label shows the slider value followed by " sec".
            Assert.Equal("30 sec", form.Label46.Text)
        End Using
    End Sub

End Class
