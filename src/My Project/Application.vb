Namespace My
    Partial Friend Class MyApplication
        ' The main form is the default instance, which SettingWin reaches as MainWin.
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.AlviVel.MainWin
        End Sub
    End Class
End Namespace
