Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.TweakSSD.frmMain
        End Sub
    End Class
End Namespace
