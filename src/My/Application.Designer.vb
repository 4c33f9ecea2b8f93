Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Ultimate_Windows_Tweaker_3.App1
        End Sub
    End Class
End Namespace
