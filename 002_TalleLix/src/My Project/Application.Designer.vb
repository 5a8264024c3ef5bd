Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.TalleLix.Form10
        End Sub
    End Class
End Namespace
