' Stand-in for WMI, which Mono cannot reach ("Cannot create ActiveX component"). Off Windows the
' build compiles this module into the program, and the program's GetObject call binds to it rather
' than to Visual Basic's. Its one operating system reports a Win32Shutdown request on stderr and in
' the scratch Windows' log, and never shuts anything down.
Public Module Wmi

    Public Function GetObject(moniker As String) As Object
        Return New Service()
    End Function

    Public Class Service
        Public Function InstancesOf(className As String) As OperatingSystem()
            If className = "Win32_OperatingSystem" Then Return {New OperatingSystem()}
            Return {}
        End Function
    End Class

    Public Class OperatingSystem
        Public Function Win32Shutdown(flags As Integer, reserved As Integer) As Integer
            Dim line = "Win32Shutdown " & flags & " " & reserved
            Console.Error.WriteLine(line)
            IO.File.AppendAllText(IO.Path.Combine(If(Environment.GetEnvironmentVariable("SCRATCH"), "."), "stubs.log"), line & vbLf)
            Return 0
        End Function
    End Class

End Module
