Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Faster_Knuddels_1._1._5.hauptseite
        End Sub
    End Class
End Namespace
