Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.SLY9200_HokenMaster.SLY9200_保険率所得税率マスタ
        End Sub
    End Class
End Namespace
