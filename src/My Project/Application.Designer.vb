Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.DrataTor.Text_Flipper
        End Sub
    End Class
End Namespace
