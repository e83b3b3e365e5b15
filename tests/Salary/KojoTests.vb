Namespace Salary

    ''' <summary>
    ''' The rules of cls_控除 that 給与入力's 控除計算 rests on, with rate rows typed in here (M_91/M_92 from 2020-01-01).
    ''' </summary>
    Public Class KojoTests

        ''' <summary>Company 0 (当月徴収, 労働保険適用事業所CD as given) and the rate rows; returns cls_控除 read for 2025-04-25.</summary>
        Private Function Read(db As SalaryDb, int事業所CD As Integer) As SLY1000_MENU.cls_控除
            Dim sql As New Text.StringBuilder
            ' 保険料徴収方法 2 is the 当月徴収 setting named in Read's summary. The 労働保険適用事業所CD from the
            ' caller picks the 雇用保険 rate column: 1 reads the 5.5‰ cell and 2 the 6.5‰ cell of the
            ' rows below, as the 雇用保険 test with 2 confirms.
            sql.AppendLine("INSERT INTO M_01_会社 (会社CD,会社名称,保険料徴収方法,労働保険適用事業所CD,給与締日CD) VALUES (0,'テスト商事',2," & int事業所CD & ",31);")
            For i As Integer = 0 To 3
                ' 種別 0 to 3 each get 適用年月日 20200101, which is on or before the read date 20250425,
                ' so every table applies.
                sql.AppendLine("INSERT INTO M_91_計算率適用日付 (種別,適用年月日) VALUES (" & i & ",20200101);")
            Next
            ' 種別, 表No, 行No, 列No, 数値: 雇用保険率 A 5.5‰ / B 6.5‰; 別表第2 rows 以上 740000 (扶養0 73390, 扶養7 40000)
            ' and 以上 88000 (乙欄 金額 3200).
            For Each c As Decimal() In {
                    New Decimal() {3, 0, 0, 1, 5.5D}, New Decimal() {3, 0, 0, 2, 6.5D},
                    New Decimal() {1, 2, 1, 0, 740000}, New Decimal() {1, 2, 1, 2, 73390}, New Decimal() {1, 2, 1, 9, 40000},
                    New Decimal() {1, 2, 2, 0, 88000}, New Decimal() {1, 2, 2, 10, 3200}}
                ' Every rate row carries the same 適用年月日 20200101 as its M_91 row. The rows appear
                ' to be matched on that date.
                sql.AppendLine("INSERT INTO M_92_計算率 (種別,適用年月日,表No,行No,列No,数値) VALUES (" & c(0) & ",20200101," & c(1) & "," & c(2) & "," & c(3) & "," & c(4) & ");")
            Next
            ' All inserts go to the database as one batch before cls_控除 reads anything.
            db.Execute(sql.ToString)
            Dim cls As New SLY1000_MENU.cls_控除
            cls.ConectionString = db.ConnectionString
            ' 給与種別 is set before READ, so the read is for salary. The bonus test switches it only
            ' after reading.
            cls.給与種別 = SLY1000_MENU.cls_控除.EN_給与種別.en給与
            ' READ takes the date as a yyyyMMdd integer. Asserting True here means every test
            ' below starts from a successful read.
            Xunit.Assert.True(cls.READ(20250425))
            Return cls
        End Function

        <Xunit.Fact>
        Public Sub 甲欄は74万円を超える分に20_42パーセントを足して切り捨てる()
            Using db As New SalaryDb
                ' 事業所CD 1 keeps rate A.
                Dim cls = Read(db, 1)
                ' 73390 + (760001 - 740000) × 20.42% = 73390 + 4084.2042 → 77474
                Xunit.Assert.Equal(77474D, cls.Get_源泉徴収税額2020(760001, False, 0, SLY1000_MENU.cls_控除.EN_源泉所得税種別.e甲欄, 0))
            End Using
        End Sub

        <Xunit.Fact>
        Public Sub 甲欄は扶養8人目から1人1610円を引く()
            Using db As New SalaryDb
                ' Nine dependants is past the last column (扶養7), so the table has no cell for it
                ' and the per-person reduction applies.
                Dim cls = Read(db, 1)
                ' 扶養7 40000 - (9 - 7) × 1610 = 36780
                Xunit.Assert.Equal(36780D, cls.Get_源泉徴収税額2020(740000, False, 9, SLY1000_MENU.cls_控除.EN_源泉所得税種別.e甲欄, 0))
            End Using
        End Sub

        <Xunit.Fact>
        Public Sub 乙欄は8万8千円未満なら3_063パーセントを切り捨てる()
            Using db As New SalaryDb
                Dim cls = Read(db, 1)
                ' 50000 × 3.063% = 1531.5 → 1531
                Xunit.Assert.Equal(1531D, cls.Get_源泉徴収税額2020(50000, False, 0, SLY1000_MENU.cls_控除.EN_源泉所得税種別.e乙欄, 0))
            End Using
        End Sub

        <Xunit.Fact>
        Public Sub 乙欄は170万円を超える分に45_945パーセントを足す()
            Using db As New SalaryDb
                Dim cls = Read(db, 1)
                ' row 以上 740000 (no 乙欄 金額) + (3600000 - 1700000) × 45.945% = 872955
                Xunit.Assert.Equal(872955D, cls.Get_源泉徴収税額2020(3600000, False, 0, SLY1000_MENU.cls_控除.EN_源泉所得税種別.e乙欄, 0))
            End Using
        End Sub

        <Xunit.Fact>
        Public Sub 前月給与のない賞与は同じ年の月額表で計算する()
            Using db As New SalaryDb
                Dim cls = Read(db, 1)
                ' Only 給与種別 changes after READ. The tables loaded for 2025-04-25 are reused for
                ' the 2026 calculation.
                cls.給与種別 = SLY1000_MENU.cls_控除.EN_給与種別.en賞与
                ' 2026 table: 73390 + (785000 - 740000) × 20.42% = 73390 + 9189 = 82579
                Xunit.Assert.Equal(82579D, cls.Get_源泉徴収税額2026(785000, False, 0, SLY1000_MENU.cls_控除.EN_源泉所得税種別.e甲欄, 0))
            End Using
        End Sub

        <Xunit.Fact>
        Public Sub 雇用保険は事業所区分の率で0_5を超える端数だけ切り上げる()
            Using db As New SalaryDb
                ' 事業所CD 2 selects column 2, the 6.5‰ rate.
                Dim cls = Read(db, 2)
                ' rate B 6.5‰: 300100 → 1950.65 → 1951; 300070 → 1950.455 → 1950
                Xunit.Assert.Equal(1951D, cls.Get_雇用保険(300100))
                ' 1950.455 has a fraction below 0.5, so it drops to 1950. 1951 on the line above
                ' came from a fraction above it.
                Xunit.Assert.Equal(1950D, cls.Get_雇用保険(300070))
            End Using
        End Sub

        <Xunit.Fact>
        Public Sub 当月徴収で月の途中に退職した月の給与は社会保険を控除しない()
            Using db As New SalaryDb
                Dim cls = Read(db, 1)
                ' Both calls share the pay date 20250425 and the period 20250401–20250430; only
                ' the first argument changes. 20250415 is inside the period and gives e無し.
                ' 20250430, the period's last day, gives e有り.
                Xunit.Assert.Equal(SLY1000_MENU.cls_控除.EN_退職控除.e無し, cls.退職控除有無(20250415, 20250425, 20250401, 20250430))
                Xunit.Assert.Equal(SLY1000_MENU.cls_控除.EN_退職控除.e有り, cls.退職控除有無(20250430, 20250425, 20250401, 20250430))
            End Using
        End Sub

        <Xunit.Fact>
        Public Sub 当月徴収で12月末に退職した人の1月に払う給与は社会保険を控除しない()
            Using db As New SalaryDb
                Dim cls = Read(db, 1)
                Xunit.Assert.Equal(SLY1000_MENU.cls_控除.EN_退職控除.e無し, cls.退職控除有無(20251231, 20260125, 20251201, 20251231))
            End Using
        End Sub

    End Class

End Namespace
