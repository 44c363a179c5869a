Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.条形码打印系统.Formmain
        End Sub
    End Class
End Namespace
