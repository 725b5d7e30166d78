Namespace My

    'The program's start: the compiler's Sub Main runs MyApplication, whose main form is Form1.
    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.GridTest.Form1
        End Sub
    End Class
End Namespace
