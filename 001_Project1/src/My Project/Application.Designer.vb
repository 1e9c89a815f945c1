Namespace My
    Partial Friend Class MyApplication
        ' The program starts with Form2, the MDI window "Agenda Mujer".
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Project1.Form2
        End Sub
    End Class
End Namespace
