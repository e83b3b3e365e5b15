Partial Public Class rptSLY0600_年末調整印刷2016
    Inherits GrapeCity.ActiveReports.SectionReport

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As EventArgs) Handles Detail.Format
        ' The extra pass added at an even count has no row, so 社員No is null.
        If IsDBNull(Me.Fields("社員No").Value) Then Exit Sub      ' 奇数人数のときの埋め草
        Set_明細(Me, Detail, m_clsCMP, m_Local.strConnectionString, m_Local.int会社CD, m_Local.int調整年度)
        Set_扶養家族(Me.Fields("社員No").Value)
        ' The right 摘要 is copied last, after Set_扶養家族 has appended overflow dependants to the left
        ' one.
        txt_r_摘要.Text = txt_l_摘要.Text
    End Sub

End Class
