Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.NumberMe.frmMain
        End Sub
    End Class
End Namespace
