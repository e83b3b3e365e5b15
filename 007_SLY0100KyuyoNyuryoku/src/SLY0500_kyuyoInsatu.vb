''' <summary>
''' 給与明細印刷：frmSLY0100 の印刷ボタンから、引数 種別(1桁)+年(4桁)+月(2桁)+社員No で起動される。
''' その月の給与・控除・社員から rptSLY0500_給与明細印刷 を実行し、プレビュー（印刷）を表示する。
''' </summary>
Module SLY0500_kyuyoInsatu

    Sub Main(ByVal args() As String)
        Application.EnableVisualStyles()
        Dim frm As SLY1000_MENU.rptPreview = Show_明細(Configuration.ConfigurationManager.ConnectionStrings("Salary").ConnectionString, If(args.Length > 0, args(0), ""))
        If frm IsNot Nothing AndAlso Not frm.IsDisposed Then Application.Run(frm)
    End Sub

    Friend Function Show_明細(ByVal strCN As String, ByVal strArg As String) As SLY1000_MENU.rptPreview
        ' The argument is one digit of pay kind, six of year and month, then the staff number;
        ' e.g. 12024030015 gives kind 1, 202403 and staff 15. A shorter or non-numeric argument
        ' returns Nothing, so Main runs no form.
        If strArg.Length < 8 OrElse Not IsNumeric(strArg) Then
            MsgBox("印刷する給与が指定されていません", vbInformation, "給与明細印刷")
            Return Nothing
        End If
        Dim int種別 As Integer = CInt(strArg.Substring(0, 1))
        Dim int年月 As Integer = CInt(strArg.Substring(1, 6))
        Dim int社員No As Integer = CInt(strArg.Substring(7))

        Dim rpt As New SLY1000_MENU.rptSLY0500_給与明細印刷
        rpt.ConnectionString = strCN
        rpt.会社CD = 0
        rpt.給与種別 = int種別
        ' The month is passed as both ends of the range, so only that one month is read.
        rpt.DataSource = SLY1000_MENU.Get_給与DataTable(strCN, 0, int年月, int年月, int種別, int社員No)
        Return SLY1000_MENU.Show_Report(rpt, "rptSLY0500")
    End Function

End Module
