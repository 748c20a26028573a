' Visual Basic's application framework starts the program with the default instance of Form1 as
' its main form, the same instance that Form3 and Form4 write into.

Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.ExpressIt.Form1
        End Sub
    End Class
End Namespace
