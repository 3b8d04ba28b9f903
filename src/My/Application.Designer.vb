Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.akbCalendar.akbCalendar
        End Sub
    End Class
End Namespace
