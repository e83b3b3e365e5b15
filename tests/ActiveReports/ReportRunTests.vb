''' <summary>
''' The rules a report relies on when it runs (binding, summaries, page numbers, NoData), through 005's
''' rptSLY0561_銀行振込一覧表 run as a print program would: connection, company, title, a DataTable, Run().
''' </summary>
Public Class ReportRunTests
    Implements Xunit.IClassFixture(Of SalaryDb)

    Private ReadOnly m_db As SalaryDb

    Public Sub New(ByVal db As SalaryDb)
        m_db = db
        m_db.Execute("DELETE FROM M_01_会社; INSERT INTO M_01_会社 (会社CD, 会社名称, 削除済FLG) VALUES (1, N'ペルノトラ商事', 0)")
    End Sub

    Private Shared Function 振込Table(ByVal intRows As Integer) As DataTable
        Dim tbl As New DataTable
        tbl.Columns.Add("社員番号", GetType(Integer))
        tbl.Columns.Add("氏名", GetType(String))
        tbl.Columns.Add("銀行名", GetType(String))
        tbl.Columns.Add("支店名", GetType(String))
        tbl.Columns.Add("口座種別CD", GetType(Integer))
        tbl.Columns.Add("口座番号", GetType(String))
        tbl.Columns.Add("支給金額", GetType(Integer))
        For i As Integer = 1 To intRows
            tbl.Rows.Add(i, "社員" & i, "みずほ銀行", "本店", If(i Mod 2 = 0, 2, 1), (1234560 + i).ToString, 1000 * i)
        Next
        Return tbl
    End Function

    Private Function Run(ByVal tbl As DataTable) As SLY1000_MENU.rptSLY0561_銀行振込一覧表
        Dim rpt As New SLY1000_MENU.rptSLY0561_銀行振込一覧表
        rpt.ConnectionString = m_db.ConnectionString
        rpt.会社CD = 1
        rpt.タイトル = "銀行振込一覧表"
        rpt.DataSource = tbl
        rpt.Run()
        Return rpt
    End Function

    ''' <summary>The text printed by every item of that control name, page after page.</summary>
    Private Shared Function Printed(ByVal rpt As GrapeCity.ActiveReports.SectionReport, ByVal strName As String) As List(Of String)
        Return rpt.Document.Pages.SelectMany(Function(p) p.Items).Where(Function(it) it.Name = strName).Select(Function(it) it.Text).ToList()
    End Function

    <Xunit.Fact>
    Public Sub RowsPrintTheirFieldsThroughOutputFormatAndTheDetailFormat()
        Dim rpt = Run(振込Table(2))

        Xunit.Assert.Equal(1, rpt.Document.Pages.Count)
        Xunit.Assert.Equal({"社員1", "社員2"}, Printed(rpt, "txt_休出"))
        Xunit.Assert.Equal({"1,000", "2,000"}, Printed(rpt, "txt_出勤時間"))
        ' Detail_Format names the account type from 口座種別CD.
        Xunit.Assert.Equal({"普通", "当座"}, Printed(rpt, "txt_口座種別名"))
        ' ReportStart's company name stays: the rows have no 会社名 field.
        Xunit.Assert.Equal({"ペルノトラ商事"}, Printed(rpt, "txt_会社名"))
        Xunit.Assert.False(rpt.NoPrintData)
    End Sub

    <Xunit.Fact>
    Public Sub FooterTotalsCountAllRowsAndPagesAreNumbered()
        Dim rpt = Run(振込Table(60))
        Dim intPages As Integer = rpt.Document.Pages.Count

        Xunit.Assert.True(intPages >= 2)
        Xunit.Assert.Equal(60, Printed(rpt, "txt_休出").Count)
        ' 1000 + 2000 + … + 60000, and the number of names.
        Xunit.Assert.Equal({"1,830,000"}, Printed(rpt, "TextBox14"))
        Xunit.Assert.Equal({"60"}, Printed(rpt, "TextBox26"))
        Xunit.Assert.Equal(Enumerable.Range(1, intPages).Select(Function(i) i.ToString), Printed(rpt, "txt_Page"))
        Xunit.Assert.All(Printed(rpt, "txt_MaxPage"), Sub(s) Xunit.Assert.Equal(intPages.ToString, s))
    End Sub

    <Xunit.Fact>
    Public Sub NoRowsRaiseNoDataAndPrintNoPage()
        Dim rpt = Run(振込Table(0))

        Xunit.Assert.True(rpt.NoPrintData)
        Xunit.Assert.Empty(rpt.Document.Pages)
    End Sub

End Class
