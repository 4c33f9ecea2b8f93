Imports System.IO

Public Class StartTests

    <Fact>
    Public Sub StartsOnSystemInformationFilledFromTheStandIns()
        ' The expected processor text comes from the host's /proc/cpuinfo: the part after the
        ' first ": " on the first "model name" line.
        Dim cpu = File.ReadLines("/proc/cpuinfo").First(Function(line) line.StartsWith("model name"))
        Using form = StartProgram()
            ' At start the tab control holds only the SysInfo page.
            Assert.Equal({form.SysInfo}, form.TabControl1.TabPages.Cast(Of TabPage)())
            Assert.Equal("Windows 8.1 Pro", form.os.Text)
            Assert.Equal(cpu.Substring(cpu.IndexOf(": ") + 2), form.processor.Text)
            Assert.Equal("6.8 Windows Experience Index", form.wei.Text)
        End Using
    End Sub

End Class
