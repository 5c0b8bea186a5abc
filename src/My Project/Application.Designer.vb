Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.激光雷达测速系统.Form1
        End Sub
    End Class
End Namespace
