Namespace My

    'Starts the program with MainWindow as its main form; the compiler's My template supplies Sub Main.
    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.PEM_Interface.MainWindow
        End Sub

    End Class

End Namespace
