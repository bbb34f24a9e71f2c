Namespace My
    ''' <summary>
    ''' The application framework's start: the compiler supplies Main and runs this class, which
    ''' opens the main window.
    ''' </summary>
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.PWNCMDS.Form1
        End Sub
    End Class
End Namespace
