Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.桌面倒计时.Ctrl
        End Sub
    End Class
End Namespace
