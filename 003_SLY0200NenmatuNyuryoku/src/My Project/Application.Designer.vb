Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.SLY0200_NenmatuNyuryoku.frmSLY0200_年末調整入力
        End Sub
    End Class
End Namespace
