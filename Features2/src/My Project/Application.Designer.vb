Namespace My
    ' The start of the program: the application framework of MyType WindowsForms opens Form1.
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Features_2.Form1
        End Sub
    End Class
End Namespace
