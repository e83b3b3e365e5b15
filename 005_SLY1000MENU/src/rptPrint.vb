''' <summary>
''' 給与の帳票（賃金台帳・社員一覧賃金台帳・現金支給金種一覧表・銀行振込一覧表）を、各レポートが読む
''' プロパティとデータソースで実行してプレビューを表示する。給与明細印刷（SLY0500_kyuyoInsatu）も
''' Get_給与DataTable を使う。
''' </summary>
Public Module rptPrint

    ''' <summary>
    ''' Font name and size passed to the 賃金台帳 and 社員一覧賃金台帳 reports.
    ''' </summary>
    Private Const CN_FONT名 As String = "ＭＳ Ｐゴシック"
    Private Const CN_FONTSIZE As Integer = 8

    ''' <summary>
    ''' 給与・控除・社員の行（年月の範囲。種別 -1 は全種別、社員No 0 は全社員）。
    ''' 支払日・支払タイトルは M_05_給与、部署名は M_02_ITEM（SLY_BUSYO）から。
    ''' </summary>
    Public Function Get_給与DataTable(ByVal strCN As String, ByVal int会社CD As Integer, ByVal int年月開始 As Integer, ByVal int年月終了 As Integer, ByVal int種別 As Integer, ByVal int社員No As Integer) As DataTable
        Dim strSQL As String = "SELECT M_09_社員.氏名, M_09_社員.性別CD, M_09_社員.銀行名, M_09_社員.支店名, M_09_社員.口座種別CD, M_09_社員.口座番号, 部署.部署名, D_10_給与.*"
        strSQL &= ", D_10_給与_控除.健康保険, D_10_給与_控除.介護保険料, D_10_給与_控除.子供支援金, D_10_給与_控除.厚生年金, D_10_給与_控除.雇用保険料"
        strSQL &= ", D_10_給与_控除.社会保険合計, D_10_給与_控除.課税対象額, D_10_給与_控除.所得税, D_10_給与_控除.住民税"
        ' Adds the deduction columns 控除9 through 控除20 one at a time.
        For i As Integer = 9 To 20
            strSQL &= ", D_10_給与_控除.控除" & i
        Next
        ' The year-end adjustment amounts are selected twice, the second time under the aliases
        ' 年調還付 and 年調徴収, so readers can use either name.
        strSQL &= ", D_10_給与_控除.年末調整還付金, D_10_給与_控除.年末調整徴収金, D_10_給与_控除.年末調整還付金 AS 年調還付, D_10_給与_控除.年末調整徴収金 AS 年調徴収"
        strSQL &= ", D_10_給与_控除.定額減税控除, D_10_給与_控除.定額減税残額, M_05_給与.支払日, M_05_給与.支払タイトル"
        ' The LEFT JOIN keeps salary rows that have no deduction row, leaving their deduction
        ' columns null. The INNER JOIN on M_09_社員 drops salary rows whose employee is not found.
        strSQL &= " FROM (((D_10_給与 LEFT JOIN D_10_給与_控除 ON D_10_給与.会社CD=D_10_給与_控除.会社CD AND D_10_給与.年月=D_10_給与_控除.年月"
        strSQL &= "     AND D_10_給与.種別=D_10_給与_控除.種別 AND D_10_給与.社員No=D_10_給与_控除.社員No)"
        strSQL &= " INNER JOIN M_09_社員 ON D_10_給与.会社CD=M_09_社員.会社CD AND D_10_給与.社員No=M_09_社員.社員No)"
        ' A department code with no matching SLY_BUSYO row leaves 部署名 null.
        strSQL &= " LEFT JOIN (SELECT ITEMCD,名称 AS 部署名 FROM M_02_ITEM WHERE ITEM区分='SLY_BUSYO' AND 見出区分=0 AND 削除済FLG=0) AS 部署 ON D_10_給与.部署CD=部署.ITEMCD)"
        ' The pay master is matched by building a yyyymm number from its year and month, so 給与年
        ' 2024 with 給与月 6 gives 202406.
        strSQL &= " LEFT JOIN M_05_給与 ON D_10_給与.会社CD=M_05_給与.会社CD AND D_10_給与.年月=M_05_給与.給与年*100+M_05_給与.給与月"
        strSQL &= " WHERE D_10_給与.会社CD=@会社CD AND D_10_給与.年月 BETWEEN @年月開始 AND @年月終了 AND D_10_給与.削除済FLG=0"
        ' 種別 -1 and 社員No 0 (or below) leave out their filters. Both parameters are still added,
        ' and they go unused when their condition is not in the SQL.
        If int種別 >= 0 Then strSQL &= " AND D_10_給与.種別=@種別"
        If int社員No > 0 Then strSQL &= " AND D_10_給与.社員No=@社員No"
        strSQL &= " ORDER BY D_10_給与.年月, D_10_給与.種別, D_10_給与.部署CD, D_10_給与.社員No"

        Dim dt As New DataTable("t_Tmp")
        Dim clsICF As New cls_PelnotraCommonFunction
        clsICF.ConectionString = strCN
        Using cn As New SqlClient.SqlConnection
            ' If no connection is obtained, an empty table with no columns is returned.
            If clsICF.Get_SqlConnecttion(cn) = False Then Return dt
            Dim cmd As New SqlClient.SqlCommand(strSQL, cn)
            cmd.Parameters.AddWithValue("@会社CD", int会社CD)
            cmd.Parameters.AddWithValue("@年月開始", int年月開始)
            cmd.Parameters.AddWithValue("@年月終了", int年月終了)
            cmd.Parameters.AddWithValue("@種別", int種別)
            cmd.Parameters.AddWithValue("@社員No", int社員No)
            Dim da As New SqlClient.SqlDataAdapter(cmd)
            da.Fill(dt)
        End Using
        Return dt
    End Function

    ''' <summary>
    ''' レポートを保存された余白で実行し、プレビューを表示する（印刷データ無しはメッセージのみ）
    ''' </summary>
    Public Function Show_Report(ByVal rpt As GrapeCity.ActiveReports.SectionReport, ByVal strReportID As String) As rptPreview
        Dim frm As New rptPreview(rpt, strReportID)
        frm.ShowReport()
        Return frm
    End Function

    ''' <summary>
    ''' 賃金台帳（1 年分、社員ごと）
    ''' </summary>
    Public Function Print_賃金台帳(ByVal strCN As String, ByVal int会社CD As Integer, ByVal int印刷年 As Integer, ByVal int社員No As Integer) As rptPreview
        Dim rpt As New rptSLY0550_賃金台帳印刷
        rpt.ConnectionString = strCN
        rpt.会社CD = int会社CD
        rpt.印刷年 = int印刷年
        rpt.社員番号 = int社員No
        rpt.フォント名 = CN_FONT名
        rpt.フォントサイズ = CN_FONTSIZE
        Dim ds As New DataSet
        ' The year range 印刷年*100+1 to 印刷年*100+99 covers every month; for 2024 that is 202401 to
        ' 202499. 種別 -1 takes every kind of payment.
        ds.Tables.Add(Get_給与DataTable(strCN, int会社CD, int印刷年 * 100 + 1, int印刷年 * 100 + 99, -1, int社員No))
        rpt.DS = ds
        ' 明細は DS から 1 ページに組むので、データソースは社員の 1 行（社員No・氏名）だけ（無ければ NoData）
        Dim dt社員 As DataTable = ds.Tables(0).DefaultView.ToTable(True, "社員No", "氏名")
        rpt.DataSource = dt社員
        Return Show_Report(rpt, "rptSLY0550")
    End Function

    ''' <summary>
    ''' 社員一覧賃金台帳（1 か月分、1 ページ 7 人。部署CD 0 は全部署）
    ''' </summary>
    Public Function Print_社員一覧賃金台帳(ByVal strCN As String, ByVal int会社CD As Integer, ByVal int印刷年 As Integer, ByVal int印刷月 As Integer, ByVal int給与種別 As Integer, ByVal int部署CD As Integer) As rptPreview
        Dim rpt As New rptSLY0551_社員一覧賃金台帳印刷
        rpt.ConnectionString = strCN
        rpt.会社CD = int会社CD
        rpt.印刷年 = int印刷年
        rpt.印刷月 = int印刷月
        rpt.給与種別 = int給与種別
        rpt.部署CD = int部署CD
        rpt.フォント名 = CN_FONT名
        rpt.フォントサイズ = CN_FONTSIZE
        ' No data source is set here; this report receives only the properties above.
        Return Show_Report(rpt, "rptSLY0551")
    End Function

    ''' <summary>
    ''' 現金支給金種一覧表（現金支給額を一万円から一円までの枚数に分ける）
    ''' </summary>
    Public Function Print_現金支給金種一覧表(ByVal strCN As String, ByVal int会社CD As Integer, ByVal int年 As Integer, ByVal int月 As Integer, ByVal int給与種別 As Integer) As rptPreview
        ' The start and end are the same month, and 社員No 0 takes every employee.
        Dim dt As DataTable = Get_給与DataTable(strCN, int会社CD, int年 * 100 + int月, int年 * 100 + int月, int給与種別, 0)
        Dim a金額() As Integer = {10000, 5000, 1000, 500, 100, 50, 10, 5, 1}
        Dim a金種() As String = {"一万円", "五千円", "千円", "五百円", "百円", "五十円", "十円", "五円", "一円"}
        Dim dtDS As New DataTable
        For Each strCol As String In New String() {"社員番号", "氏名", "部署CD", "部署名", "支給金額"}
            dtDS.Columns.Add(strCol)
        Next
        ' The column type can still be changed because the table has no rows yet.
        dtDS.Columns("支給金額").DataType = GetType(Long)
        For Each str金種 As String In a金種
            dtDS.Columns.Add(str金種, GetType(Long))
        Next
        For Each dr As DataRow In dt.Rows
            ' Val on the text turns a null amount into 0, so that row is skipped, as are negative
            ' amounts.
            Dim lng残 As Long = CLng(Val(dr("現金支給額").ToString))
            If lng残 <= 0 Then Continue For
            Dim drDS As DataRow = dtDS.NewRow
            drDS("社員番号") = dr("社員No")
            drDS("氏名") = dr("氏名")
            drDS("部署CD") = dr("部署CD")
            drDS("部署名") = dr("部署名")
            drDS("支給金額") = lng残
            ' The amount is split greedily from the largest denomination down. For example, 12345
            ' gives 一万円 1, 千円 2, 百円 3, 十円 4, 五円 1, and 0 for the rest.
            For i As Integer = 0 To a金額.Length - 1
                drDS(a金種(i)) = lng残 \ a金額(i)
                lng残 = lng残 Mod a金額(i)
            Next
            dtDS.Rows.Add(drDS)
        Next
        Dim rpt As New rptSLY0560_現金支給金種一覧表
        rpt.ConnectionString = strCN
        rpt.会社CD = int会社CD
        rpt.タイトル = Get_タイトル(dt)
        rpt.DataSource = dtDS
        Return Show_Report(rpt, "rptSLY0560")
    End Function

    ''' <summary>
    ''' 銀行振込一覧表（銀行振込額のある社員、口座は M_09_社員）
    ''' </summary>
    Public Function Print_銀行振込一覧表(ByVal strCN As String, ByVal int会社CD As Integer, ByVal int年 As Integer, ByVal int月 As Integer, ByVal int給与種別 As Integer) As rptPreview
        Dim dt As DataTable = Get_給与DataTable(strCN, int会社CD, int年 * 100 + int月, int年 * 100 + int月, int給与種別, 0)
        Dim dtDS As New DataTable
        For Each strCol As String In New String() {"社員番号", "氏名", "銀行名", "支店名", "口座種別CD", "口座番号", "支給金額"}
            dtDS.Columns.Add(strCol)
        Next
        dtDS.Columns("口座種別CD").DataType = GetType(Integer)
        dtDS.Columns("支給金額").DataType = GetType(Long)
        For Each dr As DataRow In dt.Rows
            ' The two bank transfer amounts are added, with nulls counted as 0; only employees
            ' with a positive total are listed.
            Dim lng振込 As Long = CLng(Val(dr("銀行1振込額").ToString) + Val(dr("銀行2振込額").ToString))
            If lng振込 <= 0 Then Continue For
            ' The values are given in column order, and Val turns a null account type into 0 for
            ' the Integer column.
            dtDS.Rows.Add(dr("社員No"), dr("氏名"), dr("銀行名"), dr("支店名"), Val(dr("口座種別CD").ToString), dr("口座番号"), lng振込)
        Next
        Dim rpt As New rptSLY0561_銀行振込一覧表
        rpt.ConnectionString = strCN
        rpt.会社CD = int会社CD
        rpt.タイトル = Get_タイトル(dt)
        rpt.DataSource = dtDS
        Return Show_Report(rpt, "rptSLY0561")
    End Function

    ''' <summary>
    ''' 帳票タイトル（その月の M_05_給与.支払タイトル）
    ''' </summary>
    Private Function Get_タイトル(ByVal dt As DataTable) As String
        ' Every row here is for the same month, so the first row's title stands for all of them.
        ' An empty table gives an empty title.
        If dt.Rows.Count = 0 Then Return ""
        Return dt.Rows(0)("支払タイトル").ToString
    End Function

End Module
