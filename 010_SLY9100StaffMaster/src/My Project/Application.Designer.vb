Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.SLY9100_StaffMaster.frmSLY9100_従業員入力
        End Sub
    End Class
End Namespace
