Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.SLY1000_MENU.frmSLY0000_MENU
        End Sub
    End Class
End Namespace
