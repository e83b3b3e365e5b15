''' <summary>
''' 年末調整印刷（源泉徴収票・給与支払報告書）の起動と、各年度レポート共通の明細編集
''' </summary>
Module modSLY0600

    ''' <summary>
    ''' 起動：引数1 = 調整年度(西暦yyyy)。無ければ入力を求める。
    ''' </summary>
    Sub Main(ByVal args() As String)
        Application.EnableVisualStyles()
        ' With no argument the InputBox offers last year as the default. Cancelling returns an
        ' empty string, which fails the numeric test below and ends the program.
        Dim str年 As String = If(args.Length > 0, args(0), InputBox("調整年度（西暦）を入力してください", "年末調整印刷", CStr(Now.Year - 1)))
        If Not IsNumeric(str年) Then Exit Sub

        Dim frm As New Form With {.Text = "年末調整印刷 " & str年 & "年分", .Size = New Size(1100, 850), .WindowState = FormWindowState.Maximized}
        Dim pgb As New ProgressBar With {.Dock = DockStyle.Bottom, .Visible = False}
        Dim arv As New GrapeCity.ActiveReports.Viewer.Win.Viewer With {.Dock = DockStyle.Fill}
        frm.Controls.Add(arv)
        frm.Controls.Add(pgb)

        ' Company code is fixed at 0 here. rpt is held as Object, so NoPrintData and Document are
        ' resolved late, at run time.
        Dim rpt As Object = Run_年末調整印刷(Configuration.ConfigurationManager.ConnectionStrings("Salary").ConnectionString, 0, CInt(str年), pgb)
        ' The report sets NoPrintData in its NoData handler while Run executes, so this is only
        ' meaningful after Run_年末調整印刷 returns.
        If rpt.NoPrintData Then
            MsgBox("印刷するデータがありません", MsgBoxStyle.Information, "年末調整印刷")
            Exit Sub
        End If
        arv.Document = rpt.Document
        Application.Run(frm)
    End Sub

    ''' <summary>
    ''' 調整年度の様式を選び、その年の年末調整データで実行する
    ''' </summary>
    Friend Function Run_年末調整印刷(ByVal strCon As String, ByVal int会社CD As Integer, ByVal int年 As Integer, ByVal pgb As ProgressBar) As GrapeCity.ActiveReports.SectionReport
        Dim rpt As Object
        ' Cases are tested top down, so each year reaches the first layout whose range holds it.
        ' For example, 2022 fails the 2025 and 2024 cases and gets the 2020 layout, and 2017 falls
        ' through to 2016.
        Select Case int年
            Case Is >= 2025
                rpt = New rptSLY0600_年末調整印刷2025
                ' Only the 2025 layout is given the progress bar.
                rpt.PGB = pgb
            Case 2024
                rpt = New rptSLY0600_年末調整印刷2024
            Case Is >= 2020
                rpt = New rptSLY0600_年末調整印刷2020
            Case Is >= 2018
                rpt = New rptSLY0600_年末調整印刷2018
            Case Else
                rpt = New rptSLY0600_年末調整印刷2016
        End Select
        ' These properties must be set before Run, because the report's ReportStart reads the
        ' company and connection and FetchData reads the year.
        rpt.ConnectionString = strCon
        rpt.会社CD = int会社CD
        rpt.調整年度 = int年
        rpt.PAGE_MODE = 0       ' e１＿２頁
        ' @p1 (the year) is used twice in the query. From 2020, 寡婦等CD 2 and 3 also mark 寡婦, so a
        ' 2021 row with code 3 gets both 寡婦 and 寡夫. The LEFT JOIN keeps adjustment rows with no
        ' employee record, and their employee columns are null.
        rpt.DataSource = Get_表(strCon, "SELECT M_09_社員.カナ氏名, M_09_社員.郵便番号, M_09_社員.住所1 + M_09_社員.住所2 AS 住所," &
            " M_09_社員.生年月日, M_09_社員.入社日付, M_09_社員.退職日付, M_09_社員.役職, M_09_社員.年末調整有無FLG, D_11_年末調整.*," &
            " D_11_年末調整.社会保険料給与分 + D_11_年末調整.社会保険料申告分 + D_11_年末調整.小規模企業共済等掛金控除 AS 社会保険料等金額," &
            " IIF(M_09_社員.源泉所得税CD = 2,'*','') AS 乙欄," &
            " IIF(D_11_年末調整.寡婦等CD = 1 Or (@p1 >= 2020 And (D_11_年末調整.寡婦等CD = 2 Or D_11_年末調整.寡婦等CD = 3)),'*','') AS 寡婦," &
            " IIF(D_11_年末調整.寡婦等CD = 2,'*','') AS 寡婦特別," &
            " IIF(D_11_年末調整.寡婦等CD = 3,'*','') AS 寡夫," &
            " IIF(D_11_年末調整.寡婦等CD = 4,'*','') AS ひとり親," &
            " IIF(D_11_年末調整.障害者CD = 1,'*','') AS 障害者一般," &
            " IIF(D_11_年末調整.障害者CD = 2,'*','') AS 障害者特別," &
            " IIF(D_11_年末調整.勤労学生CD = 1,'*','') AS 勤労学生" &
            " FROM D_11_年末調整 LEFT JOIN M_09_社員 ON (D_11_年末調整.会社CD = M_09_社員.会社CD AND D_11_年末調整.社員No = M_09_社員.社員No)" &
            " WHERE D_11_年末調整.会社CD = @p0 AND D_11_年末調整.削除済FLG = 0 AND D_11_年末調整.年 = @p1" &
            " ORDER BY D_11_年末調整.社員No", int会社CD, int年)
        ' Run formats every record synchronously. Each Detail pass calls Set_明細, which issues its
        ' own queries against the same connection string.
        rpt.Run()
        Return rpt
    End Function

    ''' <summary>値をパラメータで渡して表を読む（@p0, @p1 …）</summary>
    Friend Function Get_表(ByVal strCon As String, ByVal strSQL As String, ByVal ParamArray values() As Object) As DataTable
        Dim dt As New DataTable("t_Tmp")
        Using da As New SqlClient.SqlDataAdapter(strSQL, strCon)
            For i As Integer = 0 To values.Length - 1
                ' Values bind by position, so values(0) becomes @p0 and values(1) becomes @p1.
                ' AddWithValue takes the SQL type from each value's .NET type.
                da.SelectCommand.Parameters.AddWithValue("@p" & i, values(i))
            Next
            ' Fill opens and closes the connection itself.
            da.Fill(dt)
        End Using
        Return dt
    End Function

    ''' <summary>
    ''' 明細の非連結項目（中途就退職・生年月日・扶養/障害者数・配偶者・住宅借入金・個人番号・法人番号）を行と M_10_扶養 から編集する。
    ''' 戻り値：中途退職（年末調整なし）ならTrue
    ''' </summary>
    Friend Function Set_明細(ByVal rpt As GrapeCity.ActiveReports.SectionReport, ByVal sec As GrapeCity.ActiveReports.SectionReportModel.Section,
                            ByVal cmp As cls_SLY会社, ByVal strCon As String, ByVal int会社CD As Integer, ByVal int調整年度 As Integer) As Boolean
        Dim icf As New cls_PelnotraCommonFunction
        Dim dte As Date
        ' Ages are judged as of 31 December of the adjustment year. The date is built from a
        ' string, so CDate parses it with the current culture.
        Dim dte年末 As Date = CDate(int調整年度 & "/12/31")
        ' A null field reads as "" and Val gives 0. A row whose employee record is missing
        ' therefore counts as 年末調整有無FLG = 0, which means mid-year leaver.
        Dim bln中途退職 As Boolean = Val(Get_値(rpt, "中途退職FLG")) = 1 OrElse Val(Get_値(rpt, "年末調整有無FLG")) = 0

        '中途就・退職
        For Each str As String In {"入社日付", "退職日付"}
            ' Only dates inside the adjustment year are marked. If both dates fall in that year,
            ' both marks are set, but the leave date overwrites the shared year, month and day
            ' boxes.
            If Get_日付(rpt, str, dte) AndAlso dte.Year = int調整年度 Then
                Set_値(sec, "*", If(str = "入社日付", {"txt_l_中途就退職_就職", "txt_r_中途就退職_就職"}, {"txt_l_中途就退職_退職", "txt_r_中途就退職_退職"}))
                Set_値(sec, icf.WarekiFormat(dte, "yy"), "txt_l_中途就退職_年", "txt_r_中途就退職_年")
                Set_値(sec, Format(dte.Month, "00"), "txt_l_中途就退職_月", "txt_r_中途就退職_月")
                Set_値(sec, Format(dte.Day, "00"), "txt_l_中途就退職_日", "txt_r_中途就退職_日")
            End If
        Next

        '受給者の生年月日（元号欄・未成年者）
        Dim dte生年月日 As Date
        If Get_日付(rpt, "生年月日", dte生年月日) Then
            ' The era name is both printed and used to build control names such as txt_l_<era>. A
            ' layout with no box for that era simply skips it.
            Dim str元号 As String = icf.WarekiFormat(dte生年月日, "ggg")
            Set_値(sec, str元号, "txt_元号")
            Set_値(sec, "*", "txt_l_" & str元号, "txt_r_" & str元号)
            Set_値(sec, icf.WarekiFormat(dte生年月日, "yy"), "txt_l_生年", "txt_r_生年")
            Set_値(sec, Format(dte生年月日.Month, "00"), "txt_l_生月", "txt_r_生月")
            Set_値(sec, Format(dte生年月日.Day, "00"), "txt_l_生日", "txt_r_生日")
            ' A person is marked as a minor if younger than 20 on 31 December.
            If Val(icf.Get_年齢(dte生年月日, cls_PelnotraCommonFunction.EN_年齢.年齢_歳のみ, dte年末)) < 20 Then Set_値(sec, "*", "txt_未成年者", "txt_r_未成年者")
        End If

        '扶養親族・障害者の数、配偶者の合計所得（年齢は年末で判定）
        Dim int特定 As Integer, int特親 As Integer, int老人 As Integer, int老人同居 As Integer, intその他 As Integer, int年少 As Integer
        Dim int特障 As Integer, int特障同居 As Integer, int障害 As Integer
        Dim dbl配偶者所得 As Double = 0, dbl特親控除 As Double = 0
        Dim cls控除 As New cls_控除
        ' Val makes 社員No a Double, which binds as a float parameter. Rows with an empty 氏名 are
        ' excluded.
        For Each dr As DataRow In Get_表(strCon, "SELECT * FROM M_10_扶養 WHERE 会社CD = @p0 AND 社員No = @p1 AND 氏名 <> '' ORDER BY 扶養区分", int会社CD, Val(Get_値(rpt, "社員No"))).Rows
            Dim intAge As Integer = -1
            ' 生年月日 is a yyyymmdd number, so 20100315 becomes "2010/03/15". A value of 0 or an
            ' invalid date leaves intAge at -1, and the row then falls to その他 unless it is the
            ' spouse.
            If Val(dr("生年月日").ToString) > 0 AndAlso IsDate(Format(Val(dr("生年月日").ToString), "0000/00/00")) Then
                intAge = Val(icf.Get_年齢(CDate(Format(Val(dr("生年月日").ToString), "0000/00/00")), cls_PelnotraCommonFunction.EN_年齢.年齢_歳のみ, dte年末))
            End If
            ' Disability counts take in every row, including the spouse, whatever its age band.
            Select Case Val(dr("障害者区分").ToString)
                Case 1
                    int障害 += 1
                Case 2
                    int特障 += 1
                    If Val(dr("同居FLG").ToString) = 1 Then int特障同居 += 1
            End Select
            ' The bands are 0–15 for 年少, 19–22 for 特定 (or 特親), and 70 and over for 老人. Everything
            ' else counts as その他: ages 16–18, ages 23–69, and unknown ages. For example, 17 goes
            ' to その他. If more than one spouse row exists, the last one's income wins.
            If Val(dr("扶養区分").ToString) = 0 Then
                dbl配偶者所得 = Val(dr("所得金額").ToString)
            ElseIf intAge >= 0 AndAlso intAge <= 15 Then
                int年少 += 1
            ElseIf intAge >= 19 AndAlso intAge <= 22 Then
                ' From 2025, a 19–22 dependant whose income passes the check counts as 特親 and adds
                ' its deduction. All other 19–22 dependants count as 特定.
                If int調整年度 >= 2025 AndAlso cls控除.Check_特定扶養親族特別控除額2025(Val(dr("所得金額").ToString)) Then
                    int特親 += 1
                    dbl特親控除 += cls控除.Get_特定扶養親族特別控除額2025(Val(dr("所得金額").ToString))
                Else
                    int特定 += 1
                End If
            ElseIf intAge >= 70 Then
                int老人 += 1
                If Val(dr("同居FLG").ToString) = 1 Then int老人同居 += 1
            Else
                intその他 += 1
            End If
        Next
        ' Get_数値 turns zero counts into Nothing, so the boxes print blank instead of 0.
        Set_値(sec, Get_数値(int特定), "txt_l_扶養家族数特定", "txt_r_扶養家族数特定")
        Set_値(sec, Get_数値(int特親), "txt_l_扶養家族数特親")
        Set_値(sec, Get_数値(dbl特親控除), "txt_l_特定親族特別控除")
        Set_値(sec, Get_数値(int老人), "txt_l_扶養家族数老人", "txt_r_扶養家族数老人")
        Set_値(sec, Get_数値(int老人同居), "txt_l_扶養家族数老人_同居", "txt_r_扶養家族数老人_同居")
        Set_値(sec, Get_数値(intその他), "txt_l_扶養家族数その他", "txt_r_扶養家族数その他")
        Set_値(sec, Get_数値(int年少), "txt_l_扶養家族数年少")
        Set_値(sec, Get_数値(int特障), "txt_l_障害者数特別", "txt_r_障害者数特別")
        Set_値(sec, Get_数値(int特障同居), "txt_l_障害者数特別_同居", "txt_r_障害者数特別_同居")
        Set_値(sec, Get_数値(int障害), "txt_l_障害者数その他", "txt_r_障害者数その他")
        Set_値(sec, Get_数値(dbl配偶者所得), "txt_配偶者所得", "txt_l_配偶者所得", "txt_r_配偶者所得")

        '控除対象配偶者の有無・老人（配偶者控除区分CD：1,4 一般 / 2,5 老人）
        Select Case Val(Get_値(rpt, "配偶者控除区分CD"))
            Case 1, 4
                Set_値(sec, "*", "txt_控除対象配偶者有", "txt_l_控除対象配偶者有", "txt_r_控除対象配偶者有")
            Case 2, 5
                Set_値(sec, "*", "txt_控除対象配偶者有", "txt_l_控除対象配偶者有", "txt_r_控除対象配偶者有", "txt_控除対象配偶者老人", "txt_l_控除対象配偶者老人", "txt_r_控除対象配偶者老人")
            Case Else
                ' With no eligible spouse but some spouse income or special deduction, only the
                ' right copy is marked 無.
                If dbl配偶者所得 > 0 OrElse Val(Get_値(rpt, "配偶者特別控除")) > 0 Then Set_値(sec, "*", "txt_r_控除対象配偶者無")
        End Select

        '保険料の内訳（2016様式は非連結）
        Set_値(sec, Get_数値(Val(Get_値(rpt, "生命保険料"))), "txt_l_新生命保険料金額", "txt_r_新生命保険料金額")
        Set_値(sec, Get_数値(Val(Get_値(rpt, "生命保険料2"))), "txt_r_旧生命保険料金額")
        Set_値(sec, Get_数値(Val(Get_値(rpt, "介護医療保険料"))), "txt_l_介護医療保険料", "txt_r_介護医療保険料")
        Set_値(sec, Get_数値(Val(Get_値(rpt, "年金保険料2"))), "txt_r_旧個人年金保険料")
        ' The amount is printed as text, so 12345 becomes "国民年金保険料等の金額 12,345円".
        If Val(Get_値(rpt, "国民年金料")) > 0 Then Set_値(sec, "国民年金保険料等の金額 " & Format(Val(Get_値(rpt, "国民年金料")), "#,##0") & "円", "txt_r_国民年金")

        '住宅借入金等特別控除
        Set_値(sec, Get_数値(Val(Get_値(rpt, "住宅借入金等特別控除"))), "txt_l_住宅借入金等特別控除額", "txt_r_住宅借入金等特別控除額")
        Set_値(sec, Get_数値(Val(Get_値(rpt, "住宅借入_特別控除適用数"))), "txt_l_住宅借入金等_特別控除適用数")
        Set_値(sec, Get_数値(Val(Get_値(rpt, "住宅借入_特別控除可能額"))), "txt_l_住宅借入金等_特別控除可能額")
        If Val(Get_値(rpt, "住宅借入_特別控除可能額")) > 0 Then Set_値(sec, "住宅借入金等特別控除可能額 " & Format(Val(Get_値(rpt, "住宅借入_特別控除可能額")), "#,##0") & "円", "txt_r_住宅借入")
        ' Housing loans have two entries. Suffix i picks the field names, and only entry 1 feeds
        ' the right copy's start date.
        For i As Integer = 1 To 2
            If Get_日付(rpt, If(i = 1, "居住開始年月日", "居住開始年月日2"), dte) Then
                Set_値(sec, icf.WarekiFormat(dte, "gggyy年MM月dd日"), "txt_l_居住開始年月" & i)
                If i = 1 Then Set_値(sec, "居住開始年月日 " & icf.WarekiFormat(dte, "gggyy年MM月dd日"), "txt_r_居住開始年月日")
            End If
            ' A numeric 0 is left out, while any non-numeric text is printed as it is.
            If Val(Get_値(rpt, "住宅借入_特別控除区分" & i)) <> 0 OrElse Not IsNumeric(Get_値(rpt, "住宅借入_特別控除区分" & i)) Then Set_値(sec, Get_値(rpt, "住宅借入_特別控除区分" & i), "txt_l_住宅借入金等_特別控除区分" & i)
            Set_値(sec, Get_数値(Val(Get_値(rpt, "住宅借入_年末残高" & i))), "txt_l_住宅借入金等_年末残高" & i)
        Next

        '個人番号（受給者）・法人番号（支払者）を１桁ずつ
        Dim clsEmp As New cls_従業員
        clsEmp.ConnectionString = strCon
        clsEmp.会社CD = int会社CD
        ' If Read fails the number is empty and no digit boxes are filled. It is copied to a
        ' string here because the Read below reuses clsEmp and replaces MN.
        Dim strMN As String = If(clsEmp.Read(Val(Get_値(rpt, "社員No"))), clsEmp.MN, "")
        ' One digit goes into each of txt_個人番号1 to 12. A shorter number leaves the later boxes
        ' untouched.
        For i As Integer = 1 To Math.Min(strMN.Length, 12)
            Set_値(sec, strMN.Substring(i - 1, 1), "txt_個人番号" & i)
        Next
        Dim str法人番号 As String = ""
        ' A corporate payer prints its 法人番号. Otherwise the payer employee's own number is used,
        ' read through the same clsEmp, and up to 13 characters are placed one per box.
        If cmp.支払者区分CD = cls_SLY会社.EN_支払者区分CD.e法人 Then
            str法人番号 = cmp.法人番号
        ElseIf cmp.支払者社員CD > 0 AndAlso clsEmp.Read(cmp.支払者社員CD) Then
            str法人番号 = clsEmp.MN
        End If
        For i As Integer = 1 To Math.Min(str法人番号.Length, 13)
            Set_値(sec, str法人番号.Substring(i - 1, 1), "txt_法人番号" & i)
        Next

        Return bln中途退職
    End Function

    ''' <summary>行の項目の値（文字列）</summary>
    Private Function Get_値(ByVal rpt As GrapeCity.ActiveReports.SectionReport, ByVal strName As String) As String
        ' Concatenating with "" turns a Nothing or database-null value into an empty string, so
        ' callers can pass the result straight to Val.
        Return rpt.Fields(strName).Value & ""
    End Function

    ''' <summary>行の日付項目（yyyymmdd）を日付にする。0や日付でない値ならFalse</summary>
    Private Function Get_日付(ByVal rpt As GrapeCity.ActiveReports.SectionReport, ByVal strName As String, ByRef dte As Date) As Boolean
        ' For example, 19850412 becomes "1985/04/12". A value of 0 gives "0000/00/00", and
        ' 20230231 gives a string that IsDate rejects, so both return False and leave dte
        ' unchanged.
        Dim str As String = Format(Val(Get_値(rpt, strName)), "0000/00/00")
        If Val(Get_値(rpt, strName)) > 0 AndAlso IsDate(str) Then
            dte = CDate(str)
            Return True
        End If
        Return False
    End Function

    ''' <summary>0は空欄（Nothing）、それ以外は数値のまま</summary>
    Private Function Get_数値(ByVal dbl As Double) As Object
        If dbl = 0 Then Return Nothing
        Return dbl
    End Function

    ''' <summary>明細にある名前の欄へ値を入れる（様式に無い欄は飛ばす）</summary>
    Private Sub Set_値(ByVal sec As GrapeCity.ActiveReports.SectionReportModel.Section, ByVal v As Object, ByVal ParamArray names() As String)
        For Each n As String In names
            ' A name that is not found yields Nothing and is skipped. This lets every year's
            ' layout share this code while holding only its own fields.
            Dim c As Object = sec.Controls(n)
            If c IsNot Nothing Then c.Value = v
        Next
    End Sub

End Module
