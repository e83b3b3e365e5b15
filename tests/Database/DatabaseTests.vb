''' <summary>
''' The database path of the shared helpers (005) against the SQL Server stand-in: ExecQuery / GetQueryDataSet,
''' cls_SLY会社.Read and cls_控除.READ, with rows typed in for each test.
''' </summary>
Public Class DatabaseTests
    Implements Xunit.IClassFixture(Of SalaryDb)

    ''' <summary>
    ''' The fixture is shared by every test in this class, so rows written by one test stay visible
    ''' to the others. Tests that depend on M_01_会社 delete it first.
    ''' </summary>
    Private ReadOnly m_Db As SalaryDb
    Private ReadOnly m_clsICF As New SLY1000_MENU.cls_PelnotraCommonFunction

    Public Sub New(ByVal db As SalaryDb)
        m_Db = db
        m_clsICF.ConectionString = db.ConnectionString
    End Sub

    <Xunit.Fact>
    Public Sub ExecQuery_WritesRowThatGetQueryDataSetReadsBack()
        ' The new row uses its own ITEMCD 7 so the read-back matches only this row.
        m_clsICF.ExecQuery("INSERT INTO M_02_ITEM (ITEM区分,見出区分,SUB区分,ITEMCD,名称,有効FLG,削除済FLG) VALUES ('SLY_BUSYO',0,0,7,'営業部',0,0);")

        ' The second argument names the result table, which is why it is fetched under "t_Tmp".
        Dim ds As DataSet = m_clsICF.GetQueryDataSet("SELECT ITEMCD,名称 FROM M_02_ITEM WHERE ITEM区分='SLY_BUSYO' AND ITEMCD=7", "t_Tmp")

        Dim row As DataRow = ds.Tables("t_Tmp").Rows(0)
        Xunit.Assert.Equal("営業部", row("名称"))
        Xunit.Assert.Equal(7, row("ITEMCD"))
    End Sub

    <Xunit.Fact>
    Public Sub ExecQuery_RollsBackTheBatchWhenAStatementFails()
        ' Both statements insert 作業ID 90, so the second one fails. The test then expects neither
        ' row to remain, meaning ExecQuery runs the batch as one unit.
        Dim strSQL As String = "INSERT INTO S_03_作業管理 (作業ID,作業区分) VALUES (90,1);" &
                               "INSERT INTO S_03_作業管理 (作業ID,作業区分) VALUES (90,2);"

        Xunit.Assert.Throws(Of SqlClient.SqlException)(Function() m_clsICF.ExecQuery(strSQL))

        ' Without a table name, the result is read from the DataSet's first table.
        Xunit.Assert.Equal(0, m_clsICF.GetQueryDataSet("SELECT 作業ID FROM S_03_作業管理 WHERE 作業ID=90").Tables(0).Rows.Count)
    End Sub

    <Xunit.Fact>
    Public Sub GetQueryDataSet_SqlErrorReachesTheCaller()
        ' The message must name the bad column, which shows the server's error reaches the caller
        ' unchanged.
        Dim ex = Xunit.Assert.Throws(Of SqlClient.SqlException)(Function() m_clsICF.GetQueryDataSet("SELECT 存在しない列 FROM M_01_会社"))

        Xunit.Assert.Contains("存在しない列", ex.Message)
    End Sub

    <Xunit.Fact>
    Public Sub CompanyRead_LoadsTheCompanyRow()
        ' The company table is emptied first so that Read(0) can only find this row. With
        ' PASS管理FLG 1, Pass管理 must come back True.
        m_Db.Execute("DELETE FROM M_01_会社; INSERT INTO M_01_会社 (会社CD,会社名称,代表者名,住所,TEL,保険料徴収方法,PASS管理FLG,PASS,削除済FLG) VALUES (0,'ペラ商事','山田太郎','東京都千代田区1-1','03-0000-0000',0,1,'abc',0)")
        Dim cls会社 As New SLY1000_MENU.cls_SLY会社
        cls会社.ConnectionString = m_Db.ConnectionString

        Xunit.Assert.True(cls会社.Read(0))

        Xunit.Assert.Equal("ペラ商事", cls会社.会社名)
        Xunit.Assert.Equal("東京都千代田区1-1", cls会社.住所)
        Xunit.Assert.True(cls会社.Pass管理)
        Xunit.Assert.Equal("abc", cls会社.PassWord)
    End Sub

    <Xunit.Fact>
    Public Sub ControlRead_LoadsHealthInsuranceOfTheApplicableDate()
        ' Each pass adds one date to M_91 and the grade 1 row under that date to M_92. For
        ' example, the second pass stores grade 1, monthly amount 58000 and health insurance 3000
        ' under 20240301.
        m_Db.Execute("DELETE FROM M_01_会社; INSERT INTO M_01_会社 (会社CD,会社名称,保険料徴収方法,削除済FLG) VALUES (0,'ペラ商事',0,0)")
        ' two rate sets; a grade 1 row (行No 5): 等級 (列No 0), 月額 (1), 健康保険 (4)
        For Each d As String In {"20230301,2900", "20240301,3000"}
            Dim v() As String = d.Split(","c)
            m_Db.Execute("INSERT INTO M_91_計算率適用日付 (種別,適用年月日) VALUES (0," & v(0) & ");" &
                         "INSERT INTO M_92_計算率 (種別,適用年月日,表No,行No,列No,数値) VALUES (0," & v(0) & ",0,5,0,1);" &
                         "INSERT INTO M_92_計算率 (種別,適用年月日,表No,行No,列No,数値) VALUES (0," & v(0) & ",0,5,1,58000);" &
                         "INSERT INTO M_92_計算率 (種別,適用年月日,表No,行No,列No,数値) VALUES (0," & v(0) & ",0,5,4," & v(1) & ")")
        Next
        Dim cls控除 As New SLY1000_MENU.cls_控除
        cls控除.ConectionString = m_Db.ConnectionString

        ' 20240415 lies after both dates, so the latest set not later than it (20240301) must
        ' apply. That set gives 3000 rather than 2900.
        Xunit.Assert.True(cls控除.READ(20240415))

        Xunit.Assert.Equal(3000D, cls控除.Get_健康保険(1))
    End Sub

    <Xunit.Fact>
    Public Sub ZeroWithholdingTax_IsLoggedToTheProfileFile()
        Dim cls控除 As New SLY1000_MENU.cls_控除

        ' With e計算しない the tax is 0, yet a line is still expected in the log file.
        Xunit.Assert.Equal(0D, cls控除.Get_源泉徴収税額2026(0, False, 0, SLY1000_MENU.cls_控除.EN_源泉所得税種別.e計算しない, 0))

        ' The file is read for the current month, under the SystemDrive folder that SalaryDb may
        ' have redirected to its temporary folder.
        Dim strFile As String = IO.Path.Combine(Environ("SystemDrive"), "pellalin", "給与", "給与君ログ" & Now.ToString("yyyyMM") & ".dat")
        Dim strText As String = IO.File.ReadAllText(strFile)
        Xunit.Assert.Contains("[SLY0100]", strText)
        Xunit.Assert.Contains("所得税検索：=◆所得税の計算処理", strText)
    End Sub
End Class
