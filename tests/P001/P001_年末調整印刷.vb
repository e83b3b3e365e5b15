''' <summary>年末調整データを入れた２人（山田：配偶者・扶養３人、佐藤：扶養なし）。2018年・2021年・2026年は山田１人</summary>
Public Class P001Db
    Inherits SalaryDb

    ''' <summary>
    ''' Runs once for each test class that uses it, so the three P001 theories share these rows.
    ''' </summary>
    Public Sub New()
        Dim sly As New SLY1000_MENU.cls_SLY
        ' Encodes with 20200101, the same date each row carries as 登録日.
        Dim MN = Function(s As String) sly.Move_String(s, 20200101, True)
        ' Expected dependent counts follow the birth dates. The one born 20040820 is young in 2017
        ' and 2019 (年少 2), その他 in 2022 and 特定 in 2024 and 2025; the one born 19500101 counts as 老人
        ' from 2022; 障害者区分 2 gives 障害者数特別 1.
        Execute("INSERT INTO M_01_会社 (会社CD,会社名称,住所,TEL,法人番号,支払者区分CD) VALUES (0,N'株式会社ペラリン商事',N'東京都千代田区丸の内1-1-1',N'03-1234-5678',N'1234567890123',0);" &
            "INSERT INTO M_09_社員 (会社CD,社員No,氏名,カナ氏名,役職,住所1,住所2,STAFF_CMNT,生年月日,入社日付,源泉所得税CD,年末調整有無FLG,登録日) VALUES " &
            "(0,1,N'山田 太郎',N'ﾔﾏﾀﾞ ﾀﾛｳ',N'課長',N'東京都千代田区千代田1-1',N'',N'" & MN("123456789012") & "',19800515,20100401,1,1,20200101)," &
            "(0,2,N'佐藤 花子',N'ｻﾄｳ ﾊﾅｺ',N'',N'東京都渋谷区渋谷2-2',N'',N'" & MN("987654321098") & "',19950210,20240701,1,1,20200101);" &
            "INSERT INTO M_10_扶養 (会社CD,社員No,扶養区分,氏名,カナ氏名,STAFF_CMNT,生年月日,同居FLG,障害者区分,登録日) VALUES " &
            "(0,1,0,N'山田 花江',N'ﾔﾏﾀﾞ ﾊﾅｴ',N'" & MN("111122223333") & "',19820310,1,0,20200101)," &
            "(0,1,1,N'山田 一郎',N'ﾔﾏﾀﾞ ｲﾁﾛｳ',N'" & MN("444455556666") & "',20150601,1,0,20200101)," &
            "(0,1,2,N'山田 次郎',N'ﾔﾏﾀﾞ ｼﾞﾛｳ',N'" & MN("777788889999") & "',20040820,1,0,20200101)," &
            "(0,1,3,N'山田 一',N'ﾔﾏﾀﾞ ﾊｼﾞﾒ',N'" & MN("222233334444") & "',19500101,1,2,20200101);")
        ' Years with both employees, so each report has two people.
        For Each y As Integer In {2017, 2019, 2022, 2024, 2025}
            Execute("INSERT INTO D_11_年末調整 (会社CD,年,社員No,氏名,小計金額,給与所得控除後の金額,給与所得控除後の金額調整控除後,社会保険料給与分,生命保険料控除,配偶者特別控除,基礎控除額,所得控除額の合計,年調年税額,配偶者控除区分Cd,住宅借入金等特別控除) VALUES " &
                "(0," & y & ",1,N'山田 太郎',6000000,4360000,4360000,880000,40000,380000,480000,2430000,98500,1,120000)," &
                "(0," & y & ",2,N'佐藤 花子',1800000,1180000,1180000,260000,0,0,480000,740000,21900,0,0);")
        Next
        ' Years with only the first employee, so the person count is odd.
        For Each y As Integer In {2018, 2021, 2026}
            Execute("INSERT INTO D_11_年末調整 (会社CD,年,社員No,氏名,小計金額,給与所得控除後の金額,配偶者控除区分Cd) VALUES (0," & y & ",1,N'山田 太郎',6000000,4360000,1)")
        Next
        ' 会社1：役職だけが違う２人（執行役員・執行役）
        Execute("INSERT INTO M_01_会社 (会社CD,会社名称,住所,TEL,法人番号,支払者区分CD) VALUES (1,N'株式会社ペラリン物産',N'東京都港区芝公園4-2-8',N'03-9876-5432',N'3210987654321',0);" &
            "INSERT INTO M_09_社員 (会社CD,社員No,氏名,カナ氏名,役職,住所1,住所2,STAFF_CMNT,生年月日,入社日付,源泉所得税CD,年末調整有無FLG,登録日) VALUES " &
            "(1,1,N'鈴木 一郎',N'ｽｽﾞｷ ｲﾁﾛｳ',N'執行役員',N'東京都港区芝1-1',N'',N'" & MN("135791357913") & "',19700101,20000401,1,1,20200101)," &
            "(1,2,N'高橋 二郎',N'ﾀｶﾊｼ ｼﾞﾛｳ',N'執行役',N'東京都港区芝2-2',N'',N'" & MN("246802468024") & "',19650101,20000401,1,1,20200101);")
        ' Company 1's two rows differ in 役職, which decides whether the type printed is 給与・賞与 or
        ' 役員報酬.
        For Each y As Integer In {2017, 2019, 2022, 2024, 2025}
            Execute("INSERT INTO D_11_年末調整 (会社CD,年,社員No,氏名,小計金額,給与所得控除後の金額,配偶者控除区分Cd) VALUES " &
                "(1," & y & ",1,N'鈴木 一郎',9000000,7050000,0),(1," & y & ",2,N'高橋 二郎',12000000,10050000,0)")
        Next
    End Sub
End Class

Public Class P001_年末調整印刷
    Implements Xunit.IClassFixture(Of P001Db)

    Private ReadOnly m_Db As P001Db

    Public Sub New(ByVal db As P001Db)
        m_Db = db
    End Sub

    ''' <summary>年ごとの様式で２人分の票が１頁に出て、金額・扶養の数・番号が行と M_10_扶養 のとおり</summary>
    <Xunit.Theory>
    <Xunit.InlineData(2017, "rptSLY0600_年末調整印刷2016", "", "", "1", "2")>
    <Xunit.InlineData(2019, "rptSLY0600_年末調整印刷2018", "", "", "1", "2")>
    <Xunit.InlineData(2022, "rptSLY0600_年末調整印刷2020", "", "1", "1", "1")>
    <Xunit.InlineData(2024, "rptSLY0600_年末調整印刷2024", "1", "1", "", "1")>
    <Xunit.InlineData(2025, "rptSLY0600_年末調整印刷2025", "1", "1", "", "1")>
    Public Sub 年末調整印刷(ByVal int年 As Integer, ByVal str様式 As String, ByVal str特定 As String, ByVal str老人 As String, ByVal strその他 As String, ByVal str年少 As String)
        Dim rpt = SLY0600_NenmatuInsatu.modSLY0600.Run_年末調整印刷(m_Db.ConnectionString, 0, int年, New ProgressBar)

        ' The form is the newest one not later than the data year, e.g. 2019 uses the 2018 form
        ' and 2022 the 2020 form.
        Xunit.Assert.Equal(str様式, rpt.GetType().Name)
        ' One page for each person, so two people give two pages.
        Xunit.Assert.Equal(2, rpt.Document.Pages.Count)
        ' 一人一頁：頁の項目を票ごとに分ける（同じ名前が再び出たら次の人）
        Dim 票 As New List(Of Dictionary(Of String, String))
        For Each item In rpt.Document.Pages.SelectMany(Function(p) p.Items)
            ' Starts a new person's dictionary whenever a name already seen comes up again, which
            ' relies on names being unique within one person's page.
            If 票.Count = 0 OrElse 票(票.Count - 1).ContainsKey(item.Name) Then 票.Add(New Dictionary(Of String, String))
            票(票.Count - 1)(item.Name) = item.Text
        Next
        Dim 山田 = 票(0), 佐藤 = 票(1)
        Xunit.Assert.Equal("6,000,000", 山田("txt_l_支払金額"))
        Xunit.Assert.Equal("6,000,000", 山田("txt_r_支払金額"))
        Xunit.Assert.Equal("98,500", 山田("txt_l_源泉徴収税額"))
        Xunit.Assert.Equal("120,000", 山田("txt_r_住宅借入金等特別控除額"))
        Xunit.Assert.Equal(str特定, 山田("txt_l_扶養家族数特定"))
        Xunit.Assert.Equal(str老人, 山田("txt_l_扶養家族数老人"))
        Xunit.Assert.Equal(strその他, 山田("txt_l_扶養家族数その他"))
        Xunit.Assert.Equal(str年少, 山田("txt_l_扶養家族数年少"))
        Xunit.Assert.Equal("1", 山田("txt_l_障害者数特別"))
        Xunit.Assert.Equal("山田 一郎", 山田("txt_扶養16氏名1"))
        ' The number is printed one digit per box, 1 to 12, so joining the boxes yields the
        ' decoded number.
        Xunit.Assert.Equal("123456789012", String.Concat(Enumerable.Range(1, 12).Select(Function(i) 山田("txt_個人番号" & i))))
        Xunit.Assert.Equal("1234567890123", String.Concat(Enumerable.Range(1, 13).Select(Function(i) 山田("txt_法人番号" & i))))
        Xunit.Assert.Equal("1,800,000", 佐藤("txt_l_支払金額"))
        Xunit.Assert.Equal("21,900", 佐藤("txt_r_源泉徴収税額"))
        ' The second employee joined on 20240701, so the 就職 mark appears only on the 2024 slip.
        Xunit.Assert.Equal(If(int年 = 2024, "*", ""), 佐藤("txt_l_中途就退職_就職"))
    End Sub

    ''' <summary>役職の「執行役」は役員報酬、「執行役員」は従業員なので給与・賞与</summary>
    <Xunit.Theory>
    <Xunit.InlineData(2017)>
    <Xunit.InlineData(2019)>
    <Xunit.InlineData(2022)>
    <Xunit.InlineData(2024)>
    <Xunit.InlineData(2025)>
    Public Sub 執行役員は給与(ByVal int年 As Integer)
        ' Company 1, where the two people differ only in 役職.
        Dim rpt = SLY0600_NenmatuInsatu.modSLY0600.Run_年末調整印刷(m_Db.ConnectionString, 1, int年, New ProgressBar)

        Dim lst As New List(Of String)
        For Each item In rpt.Document.Pages.SelectMany(Function(p) p.Items)
            If item.Name = "txt_l_種別" OrElse item.Name = "txt_r_種別" Then lst.Add(item.Text)
        Next
        ' Both people's left and right copies, in employee order: number 1 (執行役員) and then number
        ' 2 (執行役).
        Xunit.Assert.Equal({"給与・賞与", "給与・賞与", "役員報酬", "役員報酬"}, lst)
    End Sub

    ''' <summary>人数が奇数なら両面印刷の埋め草の頁が付き、前の人の欄を何も持たない</summary>
    <Xunit.Theory>
    <Xunit.InlineData(2018)>
    <Xunit.InlineData(2021)>
    <Xunit.InlineData(2026)>
    Public Sub 埋め草の頁は空欄(ByVal int年 As Integer)
        ' With one person the report still has two pages, and page index 1 is the filler.
        Dim rpt As GrapeCity.ActiveReports.SectionReport = SLY0600_NenmatuInsatu.modSLY0600.Run_年末調整印刷(m_Db.ConnectionString, 0, int年, New ProgressBar)

        Xunit.Assert.Equal(2, rpt.Document.Pages.Count)
        Dim lst As New List(Of String)
        For Each item As GrapeCity.ActiveReports.Document.Page.Item In rpt.Document.Pages(1).Items
            ' Only text boxes that hold text are collected, so the printed fixed labels do not
            ' count.
            If item.Name.StartsWith("txt") AndAlso item.Text <> "" Then lst.Add(item.Name & "=" & item.Text)
        Next
        Xunit.Assert.Empty(lst)
    End Sub

    ''' <summary>プレビューの印刷ボタン：印刷ダイアログのOKで全頁がプリンタへ（頁ごとのPNGファイル）</summary>
    <Xunit.Fact>
    Public Sub プレビューから印刷()
        Dim rpt As GrapeCity.ActiveReports.SectionReport = SLY0600_NenmatuInsatu.modSLY0600.Run_年末調整印刷(m_Db.ConnectionString, 0, 2022, New ProgressBar)
        Dim doc As GrapeCity.ActiveReports.Document.SectionDocument = rpt.Document
        ' A unique document name, because the printed files are named after it.
        doc.Name = "rpt_" & Guid.NewGuid().ToString("N")
        Dim frm As New Form
        Dim arv As New GrapeCity.ActiveReports.Viewer.Win.Viewer With {.Dock = DockStyle.Fill}
        frm.Controls.Add(arv)
        arv.Document = doc
        frm.Show()
        ' The print dialog opens modally inside PerformClick; this timer keeps ticking within the
        ' dialog's message loop and clicks its accept button.
        Dim tmr As New Timer With {.Interval = 300}
        AddHandler tmr.Tick, Sub()
                                 For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                     If f.Text = "Print" AndAlso f.AcceptButton IsNot Nothing Then
                                         tmr.Stop()
                                         f.AcceptButton.PerformClick()
                                     End If
                                 Next
                             End Sub
        tmr.Start()
        For Each c As Control In arv.Controls
            If TypeOf c Is ToolStrip Then CType(c, ToolStrip).Items("btnPrint").PerformClick()
        Next
        tmr.Stop()
        frm.Close()

        Dim strPrinter As String = If(String.IsNullOrEmpty(doc.Printer.PrinterName), "printer", doc.Printer.PrinterName)
        For i As Integer = 1 To 2
            Dim strFile As String = IO.Path.Combine(IO.Path.GetTempPath(), "print", strPrinter, doc.Name & "_" & i & ".png")
            Xunit.Assert.True(IO.File.Exists(strFile), strFile)
            IO.File.Delete(strFile)
        Next
    End Sub

End Class
