Imports System.IO
Imports System.Reflection

' The tests share one scratch Windows and one user interface, so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the program's form for a test the way the program starts it, and raises the events that
''' only a user can raise.
''' </summary>
Friend Module Program

    ''' <summary>
    ''' Creates the main form through My.Application's OnCreateMainForm and shows it, which runs
    ''' App1_Load against the scratch Windows.
    ''' </summary>
    Function StartProgram() As App1
        ' The runner moves to the tests' folder; the program runs where its C: drive is.
        Directory.SetCurrentDirectory(Environment.GetEnvironmentVariable("SCRATCH"))
        Dim application As New Ultimate_Windows_Tweaker_3.My.MyApplication
        Dim type = application.GetType()
        type.GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(application, Nothing)
        Dim form As App1 = type.GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(application)
        form.Show()
        Return form
    End Function

    ''' <summary>
    ''' Changes controls on the started program, clicks the given apply button and starts the
    ''' program again on the same registry.
    ''' </summary>
    Function ApplyAndRestart(change As Action(Of App1), apply As Func(Of App1, Button)) As App1
        Using form = StartProgram()
            change(form)
            Raise(apply(form), "OnClick", EventArgs.Empty)
        End Using
        Return StartProgram()
    End Function

    ''' <summary>
    ''' Raises a protected On... event method of a control, as a user's click or scroll does.
    ''' </summary>
    Sub Raise(control As Control, method As String, e As EventArgs)
        control.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {e})
    End Sub

    ''' <summary>
    ''' Answers the next message box that the program shows with the given button.
    ''' </summary>
    Sub AnswerNextMessageBox(answer As DialogResult)
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(form) form.Modal)
                                   If box Is Nothing Then Return
                                   timer.Dispose()
                                   box.DialogResult = answer
                               End Sub
        timer.Start()
    End Sub

    ''' <summary>
    ''' The text of the newest balloon that the program's tray icon shows; under Mono a balloon is
    ''' a form of its own.
    ''' </summary>
    Function BalloonText() As String
        Return Application.OpenForms.Cast(Of Form)().Last(Function(form) form.GetType().Name = "BalloonWindow").Text
    End Function

    ''' <summary>
    ''' Waits up to five seconds for the stand-in programs' log to hold the line.
    ''' </summary>
    Function StubsReported(line As String) As Boolean
        Dim log = Path.Combine(Environment.GetEnvironmentVariable("SCRATCH"), "stubs.log")
        For attempt = 1 To 50
            If File.Exists(log) AndAlso File.ReadAllLines(log).Contains(line) Then Return True
            Threading.Thread.Sleep(100)
        Next
        Return False
    End Function

End Module
