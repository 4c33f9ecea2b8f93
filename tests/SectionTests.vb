''' <summary>
''' Each section link on the side is driven by raising OnLinkClicked with its first link, and the
''' tab control's pages are then compared in order with the pages that section should own. Button1
''' and Button3 depend on both the section and the selected page: on FileExplorer2 and Start1 the
''' apply button shows, on DesktopContextMenu and ThisPc it hides, and on SysInfo and About the
''' buttons are hidden. The clicked link turns bold while the one chosen before loses bold. Clicking
''' Label21 must hand an address to explorer.exe, which is confirmed by polling the process log
''' through StubsReported.
''' </summary>
Public Class SectionTests

    Private Shared Sub Click(link As LinkLabel)
        Raise(link, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(link.Links(0)))
    End Sub

    Private Shared Function Pages(form As App1) As TabPage()
        Return form.TabControl1.TabPages.Cast(Of TabPage)().ToArray()
    End Function

    <Fact>
    Public Sub EachSideLinkShowsItsOwnPagesAndApplyWhereItBelongs()
        Using form = StartProgram()
            Assert.False(form.Button1.Visible)
            Click(form.sidecontextmenu)
            Assert.Equal({form.ModernApps, form.DesktopContextMenu, form.FileExplorer2}, Pages(form))
            Assert.False(form.Button1.Visible)
            form.TabControl1.SelectedTab = form.FileExplorer2
            Assert.True(form.Button1.Visible)
            form.TabControl1.SelectedTab = form.DesktopContextMenu
            Assert.False(form.Button1.Visible)
            Click(form.sideperformance)
            Assert.Equal({form.Performance}, Pages(form))
            Click(form.sidecustomiza)
            Assert.Equal({form.Taskbar1, form.FileExplorer, form.ModernUI, form.Start1, form.Start2, form.ThisPc}, Pages(form))
            form.TabControl1.SelectedTab = form.ThisPc
            Assert.False(form.Button1.Visible)
            form.TabControl1.SelectedTab = form.Start1
            Assert.True(form.Button1.Visible)
            Click(form.sideuser)
            Assert.Equal({form.UserAccounts}, Pages(form))
            Click(form.sidesecurity)
            Assert.Equal({form.Security}, Pages(form))
            Click(form.sideie)
            Assert.Equal({form.IE}, Pages(form))
            Click(form.sideadditional)
            Assert.Equal({form.Additional}, Pages(form))
            Assert.True(form.Button1.Visible And form.Button3.Visible)
            Click(form.sidesysinfo)
            Assert.Equal({form.SysInfo}, Pages(form))
            Assert.False(form.Button1.Visible Or form.Button3.Visible)
            Assert.True(form.sidesysinfo.Font.Bold)
            Assert.False(form.sideadditional.Font.Bold)
        End Using
    End Sub

    <Fact>
    Public Sub AboutLinkShowsTheAboutPageAlone()
        Using form = StartProgram()
            Click(form.sidecustomiza)
            Click(form.sideabout)
            Assert.Equal({form.About}, Pages(form))
            Assert.False(form.Button1.Visible Or form.Button3.Visible Or form.Button4.Visible Or form.Button5.Visible)
            Assert.True(form.sideabout.Font.Bold)
            Assert.False(form.sidesysinfo.Font.Bold Or form.sidecustomiza.Font.Bold)
        End Using
    End Sub

    <Fact>
    Public Sub PublisherLinkHandsItsAddressToExplorer()
        Using form = StartProgram()
            Raise(form.Label21, "OnClick", EventArgs.Empty)
            Assert.True(StubsReported("explorer.exe https://contoso-labs.example/"))
        End Using
    End Sub

End Class
