Namespace My

    ''' <summary>
    ''' The application framework's start: the main menu, Form1, is the main form.
    ''' </summary>
    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.DeviceApplication9.Form1
        End Sub

    End Class

End Namespace
