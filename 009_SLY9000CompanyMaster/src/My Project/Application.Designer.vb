Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.SLY9000_CompanyMaster.frmSLY9000_会社情報入力
        End Sub
    End Class
End Namespace
