''' <summary>
''' Computes the payroll deductions for one company: social insurance premiums for salary and bonus,
''' employment insurance, withholding income tax under several yearly rule sets, and dependent and
''' spouse deduction amounts. READ takes the rate cells in effect on a calculation date from the
''' rate master and stores them as scalar rates and fixed-size in-memory tables in m_Local. Every
''' table-based Get_ lookup afterwards reads only that cached state, while the bonus premium
''' functions also query past pay records. The connection string and pay kind must be set before
''' READ, because the choice of effective date depends on the pay kind and on the company's
''' collection method. The tax functions branch on m_Local.int給与種別 and may switch it for a moment,
''' and Get_配偶者特別控除 leaves its results in fields that the 扶養控除, 配偶者控除区分 and 配偶者特別控除額 properties read
''' back.
''' </summary>
Public Class cls_控除
    Inherits cls_ConstData
    '********************************************************************************
    '機能：給与計算の控除項目を計算するクラス
    '作成：2009/10/30
    '********************************************************************************
#Region "列挙体"
    ''' <summary>
    ''' Selects between the salary path and the bonus path in Get_適用年月日 and in every Get_源泉徴収税額
    ''' function. Because the field holding it starts at zero, an instance that never sets 給与種別
    ''' behaves as en給与.
    ''' </summary>
    Enum EN_給与種別
        ''' <summary>
        ''' Value 0, so it is the default state of m_Local.int給与種別.
        ''' </summary>
        en給与
        ''' <summary>
        ''' In the tax functions this value routes to the bonus tables 甲欄 and 乙欄, unless the bonus
        ''' is redirected to the salary path.
        ''' </summary>
        en賞与
    End Enum
    ''' <summary>
    ''' Disability level for a dependent or spouse. Both Get_扶養控除額 functions default the optional
    ''' argument to なし, which adds nothing; 特別障害者 and 一般障害者 add different amounts there and in
    ''' Get_配偶者特別控除.
    ''' </summary>
    Enum EN_障害者 As Integer
        特別障害者 = 0
        一般障害者
        なし
    End Enum
    ''' <summary>
    ''' Only 配偶者 is tested, in Get_扶養控除額2010 and 2011. Any other value takes the non-spouse age
    ''' rules.
    ''' </summary>
    Enum EN_配偶者
        配偶者 = 0
        以外
    End Enum
    ''' <summary>
    ''' Matched against the 表No column of rate rows with 種別 1 inside READ. Value 2 fills both 別表2
    ''' tables, 4 fills 甲欄 and 5 fills 乙欄. Rows with other numbers are ignored there.
    ''' </summary>
    Private Enum EN_表No
        保険料率表 = 0
        所得税別表第2 = 2
        所得税別表第4 = 4
        所得税別表第5 = 5
    End Enum
    ''' <summary>
    ''' Withholding column chosen per employee. 1 and 2 select the table-based calculations, and 3
    ''' yields a tax of 0, which the tax functions then log as a zero result.
    ''' </summary>
    Enum EN_源泉所得税種別
        ''' <summary>
        ''' Routes to the 別表2_甲欄 table for salary and to the 甲欄 table for bonus.
        ''' </summary>
        e甲欄 = 1
        ''' <summary>
        ''' Routes to the 別表2_乙欄 table for salary and to the 乙欄 table for bonus.
        ''' </summary>
        e乙欄 = 2
        ''' <summary>
        ''' Forces the computed tax to 0 in both the salary and the bonus branches.
        ''' </summary>
        e計算しない = 3
    End Enum
    ''' <summary>
    ''' Each member's value is an amount in yen, and several members share the same value, for
    ''' example 270000 appears four times. Converting a number back to a member name therefore
    ''' cannot tell those members apart.
    ''' </summary>
    Enum EN_受給者控除種類 As Integer
        一般障害者 = 270000
        特別障害者 = 400000
        一般寡婦 = 270000
        特別寡婦 = 350000
        寡夫 = 270000
        勤労学生 = 270000
        ひとり親 = 350000
    End Enum
    ''' <summary>
    ''' 配偶者控除区分（シミュレーション用）
    ''' </summary>
    ''' <remarks></remarks>
    Enum EN_配偶者控除区分

        ''' <summary>
        ''' 無し
        ''' </summary>
        ''' <remarks></remarks>
        e無し = 0

        ''' <summary>
        ''' 一般
        ''' </summary>
        ''' <remarks></remarks>
        e配偶者控除_一般 = 1

        ''' <summary>
        ''' 老人
        ''' </summary>
        ''' <remarks></remarks>
        e配偶者控除_老人 = 2

        ''' <summary>
        ''' 特別
        ''' </summary>
        ''' <remarks></remarks>
        e配偶者特別控除 = 3

        ''' <summary>
        ''' 同一生計・障害者・一般配偶者
        ''' </summary>
        ''' <remarks></remarks>
        e同一生計配偶者_障害者_一般 = 4

        ''' <summary>
        ''' 同一生計・障害者・老人配偶者
        ''' </summary>
        ''' <remarks></remarks>
        e同一生計配偶者_障害者_老人 = 5

        ''' <summary>
        ''' 1000万超
        ''' </summary>
        ''' <remarks></remarks>
        e1000万超 = 10

        ''' <summary>
        ''' 1000万超、障害者
        ''' </summary>
        ''' <remarks></remarks>
        e1000万超_障害者 = 11

    End Enum

    ''' <summary>
    ''' 退職控除の有無
    ''' </summary>
    ''' <remarks>退職月の先月以前に支払われるべき給与があった場合、退職金受給月分の源泉徴収の計算において甲欄による所得税額を控除する</remarks>
    Enum EN_退職控除
        ''' <summary>
        ''' Value 0, which 退職控除有無 assigns first and keeps whenever no later branch changes it.
        ''' </summary>
        e有り = 0
        ''' <summary>
        ''' Returned by 退職控除有無 when the payment is outside the windows that function accepts.
        ''' </summary>
        e無し
    End Enum

#End Region

    ''' <summary>
    ''' ローカル定数
    ''' </summary>
    ''' <remarks></remarks>
    Private Structure STRUCT_LOCAL
        ''' <summary>接続文字列</summary>
        Dim strConnectionString As String

        ''' <summary>雇用保険率</summary>
        Dim dbl雇用保険率A As Double
        ''' <summary>
        ''' Employment insurance rate used when the company's 労働保険適用事業所CD is 2. Like the A and C
        ''' rates, it is a per-mille figure: Get_雇用保険 divides it by 1000. READ loads it from row 0,
        ''' column 2 of rate type 3.
        ''' </summary>
        Dim dbl雇用保険率B As Double
        ''' <summary>
        ''' Rate used when the company code is neither 1 nor 2, including a missing or unexpected
        ''' code. It is loaded from row 0, column 3 of rate type 3.
        ''' </summary>
        Dim dbl雇用保険率C As Double

        ''' <summary>健康保険</summary>
        Dim dbl健康保険一般 As Double
        ''' <summary>
        ''' Per-mille health insurance rate from row 1, column 4 of rate type 0. The bonus health
        ''' premium multiplies it by the bonus rounded down to thousands; the salary premium instead
        ''' reads a per-grade amount from the 保険料 table. The 一般 rate above comes from row 0 of the
        ''' same data.
        ''' </summary>
        Dim dbl健康保険個人 As Double
        ''' <summary>介護保険</summary>
        Dim dbl介護保険一般 As Double
        ''' <summary>
        ''' Per-mille nursing care rate from row 1, column 5 of rate type 0, used only by
        ''' Get_賞与介護保険.
        ''' </summary>
        Dim dbl介護保険個人 As Double

        ''' <summary>子供支援金</summary>
        Dim dbl子供支援金一般 As Double
        ''' <summary>
        ''' Per-mille child support rate from row 1, column 6 of rate type 0, used only by
        ''' Get_賞与子供支援金.
        ''' </summary>
        Dim dbl子供支援金個人 As Double

        ''' <summary>厚生年金</summary>
        Dim dbl厚生年金一般 As Double
        ''' <summary>
        ''' Per-mille pension rate from row 1, column 4 of rate type 2, used by Get_賞与厚生年金. The
        ''' general rate comes from row 0 of the same data.
        ''' </summary>
        Dim dbl厚生年金個人 As Double

        ''' <summary>シミュレーション用：給与種別</summary>
        Dim int給与種別 As EN_給与種別

        ''' <summary>
        ''' シュミレーション用：配偶者控除区分
        ''' </summary>
        ''' <remarks></remarks>
        Dim int配偶者控除区分Cd As EN_配偶者控除区分

        ''' <summary>シミュレーション用：扶養等控除額</summary>
        Dim int扶養控除 As Integer
        ''' <summary>データセット</summary>
        Dim ds As DataSet
    End Structure

    ''' <summary>ローカル定数</summary>
    Private m_Local As STRUCT_LOCAL
    ''' <summary>クラス</summary>
    Private m_clsICF As cls_PelnotraCommonFunction
    ''' <summary>
    ''' Company settings object. READ requires its Read(0) to succeed, Get_適用年月日 and 退職控除有無 consult
    ''' its 保険料徴収方法, and its indexer supplies the 労働保険適用事業所CD and 給与締日CD codes.
    ''' </summary>
    Private m_cls会社 As cls_SLY会社
    ''' <summary>
    ''' Last limit amount computed by Get_配偶者特別控除, exposed through 配偶者特別控除額. Each call overwrites
    ''' it, including with 0 when no branch applies.
    ''' </summary>
    Private m_配偶者特別控除額 As Decimal

    ''' <summary>
    ''' Builds the empty cache tables with a fixed number of blank rows each. READ later writes
    ''' cells by row index (行No) instead of adding rows, so every 行No in the rate master must be
    ''' below that table's row count. A larger index makes Rows(intRow) throw. Rows that READ never
    ''' fills keep DBNull in every column.
    ''' </summary>
    Public Sub New()
        MyBase.new()

        'クラス
        m_clsICF = New cls_PelnotraCommonFunction()
        m_cls会社 = New cls_SLY会社

        'データセット初期化
        m_Local.ds = New DataSet

        '健康保険・介護保険
        With m_Local.ds
            ' Grade table shared by the health, nursing care and child support salary lookups. For
            ' rate type 0, READ sends row numbers 0 and 1 to scalar rates, so only rows 2 to 54 of
            ' these 55 rows can receive grade data.
            .Tables.Add("保険料")
            With .Tables("保険料")
                .Columns.Add("等級", System.Type.GetType("System.Int32"))
                .Columns.Add("月額", System.Type.GetType("System.Decimal"))
                .Columns.Add("以上", System.Type.GetType("System.Decimal"))
                .Columns.Add("未満", System.Type.GetType("System.Decimal"))
                .Columns.Add("健康保険", System.Type.GetType("System.Decimal"))
                .Columns.Add("介護保険", System.Type.GetType("System.Decimal"))
                .Columns.Add("子供支援金", System.Type.GetType("System.Decimal"))
                ' Fifty-five placeholder rows, indexes 0 to 54.
                For i As Integer = 1 To 55
                    .Rows.Add()
                Next
            End With

            '厚生年金
            .Tables.Add("厚生年金")
            ' Pension grade table with 52 placeholder rows. As with 保険料, rows 0 and 1 are never
            ' written because READ treats those row numbers as scalar rates.
            With .Tables("厚生年金")
                .Columns.Add("等級", System.Type.GetType("System.Int32"))
                .Columns.Add("月額", System.Type.GetType("System.Decimal"))
                .Columns.Add("以上", System.Type.GetType("System.Decimal"))
                .Columns.Add("未満", System.Type.GetType("System.Decimal"))
                .Columns.Add("厚生年金", System.Type.GetType("System.Decimal"))
                ' Fifty-two rows, indexes 0 to 51.
                For i As Integer = 1 To 52
                    .Rows.Add()
                Next
            End With

            '所得税
            .Tables.Add("別表2_甲欄")
            ' Salary withholding table for column 甲. 以上 is the lower bound of a pay band, 扶養0 to
            ' 扶養7 hold the tax for 0 to 7 dependents, and 行No stores the row's own index so
            ' lookups can break ties between rows with the same 以上.
            With .Tables("別表2_甲欄")
                .Columns.Add("以上", System.Type.GetType("System.Decimal"))
                .Columns.Add("扶養0", System.Type.GetType("System.Decimal"))
                .Columns.Add("扶養1", System.Type.GetType("System.Decimal"))
                .Columns.Add("扶養2", System.Type.GetType("System.Decimal"))
                .Columns.Add("扶養3", System.Type.GetType("System.Decimal"))
                .Columns.Add("扶養4", System.Type.GetType("System.Decimal"))
                .Columns.Add("扶養5", System.Type.GetType("System.Decimal"))
                .Columns.Add("扶養6", System.Type.GetType("System.Decimal"))
                .Columns.Add("扶養7", System.Type.GetType("System.Decimal"))
                .Columns.Add("行No", System.Type.GetType("System.Int32"))
                ' Five hundred rows, so 行No values for table 2 must stay below 500.
                For i As Integer = 1 To 500
                    .Rows.Add()
                Next
            End With

            '所得税　乙欄
            .Tables.Add("別表2_乙欄")
            ' Salary withholding table for column 乙, filled from the same table 2 cells: 以上 from
            ' column 0 and 金額 from column 10.
            With .Tables("別表2_乙欄")
                .Columns.Add("行No", System.Type.GetType("System.Int32"))
                .Columns.Add("以上", System.Type.GetType("System.Decimal"))
                .Columns.Add("金額", System.Type.GetType("System.Decimal"))
                For i As Integer = 1 To 500
                    .Rows.Add()
                Next
            End With

            '賞与 所得税 別表４
            .Tables.Add("甲欄")
            ' Bonus withholding table. 率 is a percentage, and 扶養0 to 扶養7 are salary thresholds in
            ' yen; READ multiplies the source values by 1000 before storing them. The bonus tax
            ' lookup compares these thresholds with the previous month's pay.
            With .Tables("甲欄")
                .Columns.Add("率", System.Type.GetType("System.Decimal"))
                .Columns.Add("扶養0", System.Type.GetType("System.Decimal"))
                .Columns.Add("扶養1", System.Type.GetType("System.Decimal"))
                .Columns.Add("扶養2", System.Type.GetType("System.Decimal"))
                .Columns.Add("扶養3", System.Type.GetType("System.Decimal"))
                .Columns.Add("扶養4", System.Type.GetType("System.Decimal"))
                .Columns.Add("扶養5", System.Type.GetType("System.Decimal"))
                .Columns.Add("扶養6", System.Type.GetType("System.Decimal"))
                .Columns.Add("扶養7", System.Type.GetType("System.Decimal"))
                ' Fifty rows, indexes 0 to 49.
                For i As Integer = 1 To 50
                    .Rows.Add()
                Next
            End With

            '賞与 所得税 別表5
            .Tables.Add("乙欄")
            ' Bonus withholding table for column 乙, with a rate and a threshold amount that READ
            ' also stores multiplied by 1000. It has only ten rows, so 行No values for table 5 must
            ' stay below 10.
            With .Tables("乙欄")
                .Columns.Add("率", System.Type.GetType("System.Decimal"))
                .Columns.Add("金額", System.Type.GetType("System.Decimal"))
                For i As Integer = 1 To 10
                    .Rows.Add()
                Next
            End With

        End With

    End Sub

#Region "プロパティ"

    ''' <summary>
    ''' 接続文字列
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    Public WriteOnly Property ConectionString() As String
        Set(ByVal Value As String)
            ' Kept locally and also passed to both helper objects, because every query in this
            ' class runs through m_clsICF and the company read goes through m_cls会社. It must
            ' therefore be set before READ or any other query method.
            m_Local.strConnectionString = Value

            m_clsICF.ConectionString = Value
            m_cls会社.ConnectionString = Value
        End Set
    End Property

    ''' <summary>
    ''' 給与種別
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    Public WriteOnly Property 給与種別() As EN_給与種別
        Set(ByVal Value As EN_給与種別)
            ' Set this before READ. For en給与, Get_適用年月日 may move the calculation date back one
            ' month when picking the rate tables. The tax functions also read this value, and
            ' their bonus branch switches it for a moment.
            m_Local.int給与種別 = Value
        End Set
    End Property


    ''' <summary>
    ''' 扶養控除
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks>障害者・配偶者の有無の判定に利用する</remarks>
    Public ReadOnly Property 扶養控除() As Integer
        Get
            ' Disability addition from the last Get_配偶者特別控除 call: 0, 270000, 400000 or 750000.
            ' That call resets it to 0 first.
            Return m_Local.int扶養控除
        End Get
    End Property

#End Region

#Region "給与計算"

    ''' <summary>
    ''' 読込み
    ''' </summary>
    ''' <param name="int計算日"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function READ(ByVal int計算日 As Integer) As Boolean
        'データの存在チェック
        With m_cls会社
            ' READ needs the company record first. If it cannot be read, READ returns False before
            ' any rate query, and the cached tables and rates keep whatever an earlier READ
            ' stored.
            If .Read(0) = False Then
                'クローズ
                Return False
            End If
        End With

        '------------------------------------------------------------
        'M92_計算率
        '------------------------------------------------------------
        Dim strSQL As String = String.Empty
        Dim ds As DataSet
        ' The rate master stores each table as separate cells addressed by 行No and 列No with the
        ' value in 数値. For type 0, row 0 holds the general rates, row 1 the individual rates, and
        ' rows 2 and up fill the grade table row with the same index. The effective date comes
        ' from Get_適用年月日, and a -1 returned from there goes into the query text unchanged.
        strSQL = " SELECT * FROM M_92_計算率 WHERE"
        strSQL += " 種別=" & 0
        strSQL += " AND 適用年月日=" & Get_適用年月日(int計算日, EN_計算率種別.健康保険率)
        ds = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")

        ' Each source row sets one cell. For example, a row with 行No 5, 列No 4 sets
        ' 保険料.Rows(5).健康保険. Column numbers not listed in a Case are ignored.
        For i As Integer = 0 To ds.Tables(0).Rows.Count - 1

            Dim intRow As Integer = CInt(ds.Tables(0).Rows(i).Item("行No"))
            If intRow = 0 Then
                Select Case ds.Tables(0).Rows(i).Item("列No")
                    Case 4
                        m_Local.dbl健康保険一般 = ds.Tables(0).Rows(i).Item("数値")
                    Case 5
                        m_Local.dbl介護保険一般 = ds.Tables(0).Rows(i).Item("数値")
                    Case 6
                        m_Local.dbl子供支援金一般 = ds.Tables(0).Rows(i).Item("数値")
                End Select
            ElseIf intRow = 1 Then
                Select Case ds.Tables(0).Rows(i).Item("列No")
                    Case 4
                        m_Local.dbl健康保険個人 = ds.Tables(0).Rows(i).Item("数値")
                    Case 5
                        m_Local.dbl介護保険個人 = ds.Tables(0).Rows(i).Item("数値")
                    Case 6
                        m_Local.dbl子供支援金個人 = ds.Tables(0).Rows(i).Item("数値")
                End Select
            Else
                ' Grade rows. Column 0 is the grade, 1 the standard monthly amount, 2 and 3 the
                ' lower and upper pay bounds, and 4 to 6 the three premium amounts.
                With m_Local.ds.Tables("保険料")
                    Select Case ds.Tables(0).Rows(i).Item("列No")
                        Case 0
                            .Rows(intRow).Item("等級") = ds.Tables(0).Rows(i).Item("数値")
                        Case 1
                            .Rows(intRow).Item("月額") = ds.Tables(0).Rows(i).Item("数値")
                        Case 2
                            .Rows(intRow).Item("以上") = ds.Tables(0).Rows(i).Item("数値")
                        Case 3
                            .Rows(intRow).Item("未満") = ds.Tables(0).Rows(i).Item("数値")
                        Case 4
                            .Rows(intRow).Item("健康保険") = ds.Tables(0).Rows(i).Item("数値")
                        Case 5
                            .Rows(intRow).Item("介護保険") = ds.Tables(0).Rows(i).Item("数値")
                        Case 6
                            .Rows(intRow).Item("子供支援金") = ds.Tables(0).Rows(i).Item("数値")
                    End Select
                End With
            End If
        Next
        ' Disposes the result set before the variable is reused for the next rate type.
        ds.Dispose()

        '------------------------------------------------------------
        '所得税
        '------------------------------------------------------------
        strSQL = " SELECT * FROM M_92_計算率 WHERE"
        ' Rate type 1 carries the income tax tables. 表No tells which withholding table a cell
        ' belongs to, and each table has its own column layout, handled in the Case arms below.
        strSQL += " 種別=" & 1
        strSQL += " AND 適用年月日=" & Get_適用年月日(int計算日, EN_計算率種別.所得税率)
        ds = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")

        For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
            Select Case ds.Tables(0).Rows(i).Item("表No")
                Case EN_表No.所得税別表第2
                    ' For table 2, the same 行No indexes both salary tables. Every cell is offered
                    ' to both blocks below and each block keeps only its own columns; 以上 from
                    ' column 0 is written into both. Column 1 is not stored.
                    Dim intRow As Integer = CInt(ds.Tables(0).Rows(i).Item("行No"))

                    With m_Local.ds.Tables("別表2_甲欄")
                        ' Stores the row index in the row itself so that the salary tax lookup can
                        ' sort by it as a secondary key.
                        .Rows(intRow).Item("行No") = intRow
                        Select Case ds.Tables(0).Rows(i).Item("列No")
                            Case 0
                                .Rows(intRow).Item("以上") = ds.Tables(0).Rows(i).Item("数値")
                            Case 2
                                .Rows(intRow).Item("扶養0") = ds.Tables(0).Rows(i).Item("数値")
                            Case 3
                                .Rows(intRow).Item("扶養1") = ds.Tables(0).Rows(i).Item("数値")
                            Case 4
                                .Rows(intRow).Item("扶養2") = ds.Tables(0).Rows(i).Item("数値")
                            Case 5
                                .Rows(intRow).Item("扶養3") = ds.Tables(0).Rows(i).Item("数値")
                            Case 6
                                .Rows(intRow).Item("扶養4") = ds.Tables(0).Rows(i).Item("数値")
                            Case 7
                                .Rows(intRow).Item("扶養5") = ds.Tables(0).Rows(i).Item("数値")
                            Case 8
                                .Rows(intRow).Item("扶養6") = ds.Tables(0).Rows(i).Item("数値")
                            Case 9
                                ' Columns 2 to 9 map to 扶養0 to 扶養7, so the column number minus 2
                                ' gives the dependent count.
                                .Rows(intRow).Item("扶養7") = ds.Tables(0).Rows(i).Item("数値")
                        End Select
                    End With

                    With m_Local.ds.Tables("別表2_乙欄")
                        .Rows(intRow).Item("行No") = intRow
                        Select Case ds.Tables(0).Rows(i).Item("列No")
                            Case 0
                                .Rows(intRow).Item("以上") = ds.Tables(0).Rows(i).Item("数値")
                            ' Column 10 of table 2 is the 乙 amount. It is stored as read, unlike
                            ' the bonus tables, which are multiplied by 1000.
                            Case 10
                                .Rows(intRow).Item("金額") = ds.Tables(0).Rows(i).Item("数値")
                        End Select
                    End With

                Case EN_表No.所得税別表第4
                    ' Bonus table 4. Column 0 is the rate, and the odd columns 1, 3, 5 and so on
                    ' up to 15 are thresholds for 0 to 7 dependents. The even columns between them
                    ' are not stored.
                    Dim intRow As Integer = CInt(ds.Tables(0).Rows(i).Item("行No"))
                    '以上
                    With m_Local.ds.Tables("甲欄")
                        Select Case ds.Tables(0).Rows(i).Item("列No")
                            Case 0
                                .Rows(intRow).Item("率") = ds.Tables(0).Rows(i).Item("数値")
                            Case 1
                                ' Thresholds are kept in thousands in the source and converted to
                                ' yen here. For example, a stored 68 becomes 68000, which the
                                ' bonus lookup compares with the previous month's pay.
                                .Rows(intRow).Item("扶養0") = ds.Tables(0).Rows(i).Item("数値") * 1000
                            Case 3
                                .Rows(intRow).Item("扶養1") = ds.Tables(0).Rows(i).Item("数値") * 1000
                            Case 5
                                .Rows(intRow).Item("扶養2") = ds.Tables(0).Rows(i).Item("数値") * 1000
                            Case 7
                                .Rows(intRow).Item("扶養3") = ds.Tables(0).Rows(i).Item("数値") * 1000
                            Case 9
                                .Rows(intRow).Item("扶養4") = ds.Tables(0).Rows(i).Item("数値") * 1000
                            Case 11
                                .Rows(intRow).Item("扶養5") = ds.Tables(0).Rows(i).Item("数値") * 1000
                            Case 13
                                .Rows(intRow).Item("扶養6") = ds.Tables(0).Rows(i).Item("数値") * 1000
                            Case 15
                                .Rows(intRow).Item("扶養7") = ds.Tables(0).Rows(i).Item("数値") * 1000
                        End Select
                    End With
                Case EN_表No.所得税別表第5
                    ' Bonus table 5 has a rate in column 0 and a threshold in thousands in column
                    ' 1, which is converted to yen.
                    Dim intRow As Integer = CInt(ds.Tables(0).Rows(i).Item("行No"))
                    With m_Local.ds.Tables("乙欄")
                        Select Case ds.Tables(0).Rows(i).Item("列No")
                            Case 0
                                .Rows(intRow).Item("率") = ds.Tables(0).Rows(i).Item("数値")
                            Case 1
                                .Rows(intRow).Item("金額") = ds.Tables(0).Rows(i).Item("数値") * 1000
                        End Select
                    End With

            End Select
        Next
        ds.Dispose()

        '------------------------------------------------------------
        '厚生年金
        '------------------------------------------------------------
        strSQL = " SELECT * FROM M_92_計算率 WHERE"
        ' Rate type 2 is the pension table, with the same row scheme as type 0: rows 0 and 1 give
        ' scalar rates from column 4, and rows 2 and up fill the 厚生年金 grade table.
        strSQL += " 種別=" & 2
        strSQL += " AND 適用年月日=" & Get_適用年月日(int計算日, EN_計算率種別.厚生年金)
        ds = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")

        For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
            Dim intRow As Integer = CInt(ds.Tables(0).Rows(i).Item("行No"))
            If intRow = 0 Then
                Select Case ds.Tables(0).Rows(i).Item("列No")
                    Case 4
                        m_Local.dbl厚生年金一般 = ds.Tables(0).Rows(i).Item("数値")
                End Select
            ElseIf intRow = 1 Then
                Select Case ds.Tables(0).Rows(i).Item("列No")
                    Case 4
                        m_Local.dbl厚生年金個人 = ds.Tables(0).Rows(i).Item("数値")
                End Select
            Else
                With m_Local.ds.Tables("厚生年金")
                    Select Case ds.Tables(0).Rows(i).Item("列No")
                        Case 0
                            .Rows(intRow).Item("等級") = ds.Tables(0).Rows(i).Item("数値")
                        Case 1
                            .Rows(intRow).Item("月額") = ds.Tables(0).Rows(i).Item("数値")
                        Case 2
                            .Rows(intRow).Item("以上") = ds.Tables(0).Rows(i).Item("数値")
                        Case 3
                            .Rows(intRow).Item("未満") = ds.Tables(0).Rows(i).Item("数値")
                        Case 4
                            .Rows(intRow).Item("厚生年金") = ds.Tables(0).Rows(i).Item("数値")
                    End Select
                End With
            End If
        Next
        ds.Dispose()


        '------------------------------------------------------------
        '雇用保険料
        '------------------------------------------------------------
        strSQL = " SELECT * FROM M_92_計算率 WHERE"
        ' Rate type 3 is employment insurance. Only row 0 is read, with columns 1 to 3 giving the
        ' rates that Get_雇用保険 chooses between by company code.
        strSQL += " 種別=" & 3
        strSQL += " AND 適用年月日=" & Get_適用年月日(int計算日, EN_計算率種別.雇用保険率)
        ds = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")

        For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
            Dim intRow As Integer = CInt(ds.Tables(0).Rows(i).Item("行No"))
            If intRow = 0 Then
                Select Case ds.Tables(0).Rows(i).Item("列No")
                    Case 1
                        m_Local.dbl雇用保険率A = ds.Tables(0).Rows(i).Item("数値")
                    Case 2
                        m_Local.dbl雇用保険率B = ds.Tables(0).Rows(i).Item("数値")
                    Case 3
                        m_Local.dbl雇用保険率C = ds.Tables(0).Rows(i).Item("数値")
                End Select
            End If
        Next
        ds.Dispose()
        ' Rates and tables keep the values from this call until READ is called again; the next
        ' call overwrites only the cells its rows address.
        ds = Nothing

        ' True whenever the company read succeeds, even if some rate query returned no rows. In
        ' that case the tables stay blank and the lookups return 0.
        Return True

    End Function

    ''' <summary>
    ''' 適用年月日を取得する  
    ''' </summary>
    ''' <param name="int計算日"></param>
    ''' <param name="int種別"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Get_適用年月日(ByVal int計算日 As Integer, ByVal int種別 As EN_計算率種別) As Integer
        ' Returns -1 when the calculation date does not parse or no effective date exists;
        ' otherwise it returns the latest 適用年月日 of the given type that is not after the first of
        ' the target month.
        Dim intRet As Integer = -1
        Dim strSQL As String = String.Empty

        ' The date is an eight-digit integer. Formatting 20240415 with "0000/00/00" gives
        ' "2024/04/15", which IsDate accepts. A value such as 0 or 20241340 makes the function
        ' return -1.
        If IsDate(Format(int計算日, "0000/00/00")) = False Then
            Return intRet
        End If

        Dim dat計算日 As Date = Format(int計算日, "0000/00/00")

        ' For salary, every rate type except income tax uses the previous month's tables when the
        ' company collects premiums for the previous month. For example, 20240415 becomes
        ' 2024/03/15 and the query looks up effective dates up to 20240301. Bonus and income tax
        ' keep the calculation date.
        If m_Local.int給与種別 = EN_給与種別.en給与 Then
            If int種別 <> EN_計算率種別.所得税率 Then
                '先月徴収の場合
                If m_cls会社.保険料徴収方法 = cls_SLY会社.EN_保険料徴収方法.e前月徴収 Then
                    dat計算日 = dat計算日.AddMonths(-1)
                End If
            End If
        End If

        '2013改正対応-------------------------------
        If int種別 = EN_計算率種別.所得税率 Then
            If int計算日 >= 20130101 Then
                If dat計算日 < CDate("2013/1/1") Then
                    dat計算日 = CDate("2013/1/1")
                End If
            End If
        End If

        strSQL += " SELECT TOP 1 適用年月日 FROM M_91_計算率適用日付 WHERE"
        ' The cutoff is always the first day of the target month. A calculation on 2024-04-15
        ' queries 適用年月日<=20240401, so a rate effective on 20240410 is first picked in May.
        strSQL += " 適用年月日<=" & dat計算日.ToString("yyyyMM01")
        ' A negative type drops the type filter, so the newest effective date of any type is
        ' returned.
        If int種別 >= 0 Then
            strSQL += " AND 種別=" & int種別
        End If
        ' Sorting descending with TOP 1 yields the most recent effective date on or before the
        ' cutoff.
        strSQL += " ORDER BY 適用年月日 DESC"

        Dim ds As DataSet = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")

        If ds.Tables(0).Rows.Count > 0 Then
            intRet = ds.Tables(0).Rows(0).Item("適用年月日")
        End If
        ds.Dispose()
        ds = Nothing

        Return intRet

    End Function

#Region "健康保険"
    ''' <summary>
    ''' 健康保険料を取得する
    ''' </summary>
    ''' <param name="int等級"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Get_健康保険(ByVal int等級 As Integer) As Decimal
        ' The salary premium is the fixed amount stored for the grade in the 保険料 table, not a rate
        ' times pay. It returns 0 for a grade of 0 or less, a grade with no row, a zero amount, or
        ' any exception.
        Dim decRet As Decimal = 0
        If int等級 <= 0 Then
            Return decRet
        End If
        Dim dv As New DataView

        dv.Table = m_Local.ds.Tables("保険料")
        ' If two rows share a grade, sorting by 月額 makes the one with the lowest standard monthly
        ' amount win.
        dv.RowFilter = "等級=" & int等級
        dv.Sort = "月額"

        Try
            If dv.Count = 0 Then
                Exit Try
            End If

            ' A blank cell holds DBNull, and comparing it with 0 throws. The Catch below turns
            ' that into a result of 0.
            If dv(0).Item("健康保険") = 0 Then
                Exit Try
            End If

            decRet = dv(0).Item("健康保険")
        Catch ex As Exception
            '特になし
        End Try
        dv.Dispose()
        dv = Nothing
        Return decRet
    End Function

    ''' <summary>
    ''' 健康保険料を取得する(賞与)
    ''' </summary>
    ''' <param name="dec支給額">支給額</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Get_賞与健康保険(ByVal dec支給額 As Decimal, ByVal int支払日 As Integer, ByVal int社員No As Integer, ByVal int賞与年 As Integer, ByVal int賞与月 As Integer) As Decimal
        ' Returns 0 for zero or negative pay before any query runs.
        If dec支給額 <= 0 Then
            Return 0
        End If

        Dim decRet As Decimal = 0
        '千円未満は切り捨て
        dec支給額 = CDec(Int((dec支給額 / 1000)) * 1000)

        ' The rate is per mille. For example, with a rate of 49.9, a bonus of 1,234,567 is first
        ' cut to 1,234,000 and then gives 61,576.6 before the annual cap and rounding.
        decRet = CDec(dec支給額 * (m_Local.dbl健康保険個人 / 1000))

        'このOBJECTの値を基に、対象となる期間を算出する
        Dim dat支払日 As Date = Format(int支払日, "0000/00/00")
        Dim dat開始 As Date '支給期間開始日
        Dim dat終了 As Date '支給期間終了日
        ' The accumulation period runs from April to March. A payment on 20250215 uses 2024/04/01
        ' to 2025/03/31, and one on 20250715 uses 2025/04/01 to 2026/03/31.
        If dat支払日.Month < 4 Then
            dat開始 = CDate((dat支払日.Year - 1) & "/4/1")
            dat終了 = CDate(dat支払日.Year & "/3/31")
        Else
            dat開始 = CDate(dat支払日.Year & "/4/1")
            dat終了 = CDate(dat支払日.Year + 1 & "/3/31")
        End If

        '今回の年度に支給した賞与および給与の合計額を取得
        Dim strSQL As String = "SELECT 給与年,給与月 FROM M_05_給与 "
        ' Lists bonus runs (給与区分 2) whose payment date is inside that period and whose status is
        ' 入力中 or 入力済, ordered by year and month.
        strSQL += " WHERE 支払日 BETWEEN " & dat開始.ToString("yyyyMMdd") & " AND " & dat終了.ToString("yyyyMMdd")
        strSQL += " AND 給与区分=2"
        strSQL += " AND 状態CD IN(" & cls_SLY会社.EN_給与入力状態CD.e入力中 & "," & cls_SLY会社.EN_給与入力状態CD.e入力済 & ")"
        strSQL += " ORDER BY 給与年,給与月"

        Dim ds As DataSet = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")
        Dim dbl賞与給与合計額 As Double = 0

        ' Year and month are joined as text without zero padding. Year 2025 with month 7 gives
        ' 20257, and with month 12 gives 202512. Past runs are compared in the same form.
        Dim int給賞 As Integer = CInt(int賞与年 & int賞与月)
        If ds.Tables(0).Rows.Count > 0 Then
            For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                Dim int給与年月 As Integer = CInt(ds.Tables(0).Rows(i).Item("給与年").ToString & ds.Tables(0).Rows(i).Item("給与月").ToString)
                If int給与年月 < int給賞 Then
                    ' Each earlier run adds its gross amount for this employee, cut to thousands,
                    ' from Get_総支給合計. The current run and later ones are skipped by the comparison
                    ' above.
                    dbl賞与給与合計額 += Int(Get_総支給合計(int給与年月, int社員No) / 1000) * 1000
                End If
            Next i
        End If

        'E．前記C及びDの金額の合計額につき、年度の累計額が573万円に達した場合には、573万円-D=Eとする。
        If dbl賞与給与合計額 + dec支給額 >= 5730000 Then
            decRet = CDec((5730000 - dbl賞与給与合計額) * (m_Local.dbl健康保険個人 / 1000))
            ' If earlier bonuses alone already exceed 5,730,000, the remaining room is negative
            ' and the premium becomes 0.
            If decRet < 0 Then
                decRet = 0
            End If
        End If

        ' Rounds to the yen, keeping a fraction of exactly 0.5 or less and raising anything above
        ' it. The tenths digit is compared with 5: 61,576.6 gives 6 and becomes 61,577, while
        ' 61,576.5 gives 5 and stays 61,576.
        Dim int切捨 As Integer = m_clsICF.Calc_端数処理(decRet, cls_PelnotraCommonFunction.端数処理.切捨)
        Dim dbl端数 As Double = (decRet - int切捨) * 10
        If dbl端数 <= 5 Then
            decRet = m_clsICF.Calc_端数処理(decRet, cls_PelnotraCommonFunction.端数処理.切捨)
        Else
            decRet = m_clsICF.Calc_端数処理(decRet, cls_PelnotraCommonFunction.端数処理.切上)
        End If

        Return decRet

    End Function

    ''' <summary>
    ''' 総支給額の合計を取得する
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function Get_総支給合計(ByVal int年月 As Integer, ByVal int社員No As Integer) As Double
        ' Returns the 総支給金額 of the first matching row for the month key and employee with 種別 1, or
        ' 0 when none exists. The month key is the same unpadded year-and-month number the bonus
        ' functions build.
        Dim dblRet As Double = 0

        Dim strSQL As String = "SELECT 総支給金額 FROM D_10_給与"
        strSQL += " WHERE "
        strSQL += " 年月=" & int年月
        strSQL += " AND 種別=1"
        strSQL += " AND 社員No=" & int社員No
        Dim ds As DataSet = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")

        If ds.Tables(0).Rows.Count > 0 Then
            ' ValEx converts the cell text, so a blank or DBNull cell is handled through its
            ' string form rather than cast directly.
            dblRet = m_clsICF.ValEx(ds.Tables(0).Rows(0).Item("総支給金額").ToString)
        End If

        ds.Dispose()
        ds = Nothing

        Return dblRet

    End Function

    ''' <summary>
    ''' 控除（健康保険料）
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function Get_控除_健康保険(ByVal int年月 As Integer, ByVal int社員No As Integer) As Double
        ' Reads the stored health premium for a month key and employee from the deduction records
        ' with 種別 1. It returns 0 when there is no row and uses only the first row when several
        ' match.
        Dim dblRet As Double = 0

        Dim strSQL As String = "SELECT 健康保険 FROM D_10_給与_控除"
        strSQL += " WHERE "
        strSQL += " 年月=" & int年月
        strSQL += " AND 種別=1"
        strSQL += " AND 社員No=" & int社員No

        Dim ds As DataSet = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")

        If ds.Tables(0).Rows.Count > 0 Then
            dblRet = m_clsICF.ValEx(ds.Tables(0).Rows(0).Item("健康保険").ToString)
        End If

        ds.Dispose()
        ds = Nothing

        Return dblRet

    End Function

#End Region

#Region "介護保険"
    ''' <summary>
    ''' 介護保険料を取得する
    ''' </summary>
    ''' <param name="int等級"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Get_介護保険(ByVal int等級 As Integer) As Decimal
        ' Same lookup as Get_健康保険, reading the 介護保険 column of the shared grade table. Grade 0 or
        ' less, a missing grade, a zero cell or any exception gives 0.
        Dim decRet As Decimal = 0
        If int等級 <= 0 Then
            Return decRet
        End If

        Dim dv As New DataView

        dv.Table = m_Local.ds.Tables("保険料")
        dv.RowFilter = "等級=" & int等級
        dv.Sort = "月額"

        Try
            If dv.Count = 0 Then
                Exit Try
            End If

            ' A DBNull cell throws in this comparison, and the Catch then leaves the result at 0.
            If dv(0).Item("介護保険") = 0 Then
                Exit Try
            End If

            decRet = dv(0).Item("介護保険")
        Catch ex As Exception
            '特になし
        End Try
        dv.Dispose()
        dv = Nothing

        Return decRet
    End Function

    ''' <summary>
    ''' 介護保険料を取得する
    ''' </summary>
    ''' <param name="dec支給額">支給額</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Get_賞与介護保険(ByVal dec支給額 As Decimal, ByVal int支払日 As Integer, ByVal int社員No As Integer, ByVal int賞与年 As Integer, ByVal int賞与月 As Integer) As Decimal
        ' Same steps as Get_賞与健康保険: cut the bonus to thousands, apply the individual nursing care
        ' rate, limit the fiscal-year total to 5,730,000, then round.
        If dec支給額 <= 0 Then
            Return 0
        End If

        Dim decRet As Decimal = 0
        '千円未満は切り捨て
        dec支給額 = CDec(Int((dec支給額 / 1000)) * 1000)

        ' Uses the per-mille individual nursing care rate loaded from row 1, column 5 of rate type
        ' 0.
        decRet = CDec(dec支給額 * (m_Local.dbl介護保険個人 / 1000))

        'このOBJECTの値を基に、対象となる期間を算出する
        Dim dat支払日 As Date = Format(int支払日, "0000/00/00")
        Dim dat開始 As Date '支給期間開始日
        Dim dat終了 As Date '支給期間終了日
        If dat支払日.Month < 4 Then
            dat開始 = CDate((dat支払日.Year - 1) & "/4/1")
            dat終了 = CDate(dat支払日.Year & "/3/31")
        Else
            dat開始 = CDate(dat支払日.Year & "/4/1")
            dat終了 = CDate(dat支払日.Year + 1 & "/3/31")
        End If

        '今回の年度に支給した賞与および給与の合計額を取得
        Dim strSQL As String = "SELECT 給与年,給与月 FROM M_05_給与 "
        strSQL += " WHERE 支払日 BETWEEN " & dat開始.ToString("yyyyMMdd") & " AND " & dat終了.ToString("yyyyMMdd")
        strSQL += " AND 給与区分=2"
        strSQL += " AND 状態CD IN(" & cls_SLY会社.EN_給与入力状態CD.e入力中 & "," & cls_SLY会社.EN_給与入力状態CD.e入力済 & ")"
        strSQL += " ORDER BY 給与年,給与月"

        Dim ds As DataSet = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")
        Dim dbl賞与給与合計額 As Double = 0

        Dim int給賞 As Integer = CInt(int賞与年 & int賞与月)
        If ds.Tables(0).Rows.Count > 0 Then
            For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                Dim int給与年月 As Integer = CInt(ds.Tables(0).Rows(i).Item("給与年").ToString & ds.Tables(0).Rows(i).Item("給与月").ToString)
                If int給与年月 < int給賞 Then
                    dbl賞与給与合計額 += Int(Get_総支給合計(int給与年月, int社員No) / 1000) * 1000
                End If
            Next i
        End If

        'E．前記C及びDの金額の合計額につき、年度の累計額が573万円に達した場合には、573万円-D=Eとする。
        If dbl賞与給与合計額 + dec支給額 >= 5730000 Then
            ' Charges only the room left under 5,730,000 once earlier bonuses plus this one reach
            ' the cap, and never less than 0.
            decRet = CDec((5730000 - dbl賞与給与合計額) * (m_Local.dbl介護保険個人 / 1000))
            If decRet < 0 Then
                decRet = 0
            End If
        End If

        ' Rounds fractions above 0.5 up and leaves 0.5 or less to be dropped by Fix. For example,
        ' 1,000.6 becomes 1,001.1 and then 1,001, while 1,000.5 becomes 1,000.
        If decRet - Fix(decRet) > 0.5 Then
            decRet += 0.5
        End If

        decRet = Fix(decRet)
        Return decRet
    End Function

    ''' <summary>
    ''' 控除（介護保険料）
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function Get_控除_介護保険(ByVal int年月 As Integer, ByVal int社員No As Integer) As Double
        ' Reads the stored nursing care premium for a month key and employee from the deduction
        ' records with 種別 1, giving 0 when no row exists.
        Dim dblRet As Double = 0

        Dim strSQL As String = "SELECT 介護保険料 FROM D_10_給与_控除"
        strSQL += " WHERE "
        strSQL += " 年月=" & int年月
        strSQL += " AND 種別=1"
        strSQL += " AND 社員No=" & int社員No

        Dim ds As DataSet = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")

        If ds.Tables(0).Rows.Count > 0 Then
            dblRet = m_clsICF.ValEx(ds.Tables(0).Rows(0).Item("介護保険料").ToString)
        End If

        ds.Dispose()
        ds = Nothing

        Return dblRet

    End Function

#End Region

#Region "子供・子育て支援金"
    ''' <summary>
    ''' 子供・子育て支援金を取得する
    ''' </summary>
    ''' <param name="int等級"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Get_子供支援金(ByVal int等級 As Integer) As Decimal
        ' Same lookup as the other grade premiums, using the 子供支援金 column. The blank check is
        ' explicit here, so a missing grade row or a DBNull cell exits without relying on the
        ' Catch.
        Dim decRet As Decimal = 0
        Dim decRet支援金 As Decimal = 0
        If int等級 <= 0 Then
            Return decRet
        End If

        Dim dv As New DataView
        dv.Table = m_Local.ds.Tables("保険料")
        dv.RowFilter = "等級=" & int等級
        dv.Sort = "月額"

        Try
            ' OrElse stops before the item is read when the view is empty, so dv(0) is never
            ' touched on an empty view.
            If dv.Count = 0 OrElse dv(0).Item("子供支援金") Is DBNull.Value Then
                Exit Try
            End If

            If dv(0).Item("子供支援金") = 0 Then
                Exit Try
            End If

            decRet支援金 = dv(0).Item("子供支援金")
        Catch ex As Exception
            '特になし
        End Try
        dv.Dispose()
        dv = Nothing
        decRet = decRet支援金

        Return decRet
    End Function

    ''' <summary>
    ''' 子供・子育て支援金を取得する(賞与)
    ''' </summary>
    ''' <param name="dec支給額">支給額</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Get_賞与子供支援金(ByVal dec支給額 As Decimal, ByVal int支払日 As Integer, ByVal int社員No As Integer, ByVal int賞与年 As Integer, ByVal int賞与月 As Integer) As Decimal
        ' Bonus child support follows the health and nursing care bonus pattern: thousands cut,
        ' per-mille individual rate, fiscal-year cap of 5,730,000, then rounding.
        If dec支給額 <= 0 Then
            Return 0
        End If

        Dim decRet As Decimal = 0
        '千円未満は切り捨て
        dec支給額 = CDec(Int((dec支給額 / 1000)) * 1000)

        decRet = CDec(dec支給額 * (m_Local.dbl子供支援金個人 / 1000))

        'このOBJECTの値を基に、対象となる期間を算出する
        Dim dat支払日 As Date = Format(int支払日, "0000/00/00")
        Dim dat開始 As Date '支給期間開始日
        Dim dat終了 As Date '支給期間終了日
        If dat支払日.Month < 4 Then
            dat開始 = CDate((dat支払日.Year - 1) & "/4/1")
            dat終了 = CDate(dat支払日.Year & "/3/31")
        Else
            dat開始 = CDate(dat支払日.Year & "/4/1")
            dat終了 = CDate(dat支払日.Year + 1 & "/3/31")
        End If

        '今回の年度に支給した賞与および給与の合計額を取得
        Dim strSQL As String = "SELECT 給与年,給与月 FROM M_05_給与 "
        strSQL += " WHERE 支払日 BETWEEN " & dat開始.ToString("yyyyMMdd") & " AND " & dat終了.ToString("yyyyMMdd")
        strSQL += " AND 給与区分=2"
        strSQL += " AND 状態CD IN(" & cls_SLY会社.EN_給与入力状態CD.e入力中 & "," & cls_SLY会社.EN_給与入力状態CD.e入力済 & ")"
        strSQL += " ORDER BY 給与年,給与月"

        Dim ds As DataSet = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")
        Dim dbl賞与給与合計額 As Double = 0

        Dim int給賞 As Integer = CInt(int賞与年 & int賞与月)
        If ds.Tables(0).Rows.Count > 0 Then
            For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                Dim int給与年月 As Integer = CInt(ds.Tables(0).Rows(i).Item("給与年").ToString & ds.Tables(0).Rows(i).Item("給与月").ToString)
                If int給与年月 < int給賞 Then
                    dbl賞与給与合計額 += Int(Get_総支給合計(int給与年月, int社員No) / 1000) * 1000
                End If
            Next i
        End If

        'E．前記C及びDの金額の合計額につき、年度の累計額が573万円に達した場合には、573万円-D=Eとする。
        If dbl賞与給与合計額 + dec支給額 >= 5730000 Then
            ' Limits the charged base to the room left under 5,730,000 and clamps a negative
            ' result to 0.
            decRet = CDec((5730000 - dbl賞与給与合計額) * (m_Local.dbl子供支援金個人 / 1000))
            If decRet < 0 Then
                decRet = 0
            End If
        End If

        ' Rounds fractions above 0.5 up before Fix truncates, so exactly 0.5 rounds down.
        If decRet - Fix(decRet) > 0.5 Then
            decRet += 0.5
        End If

        decRet = Fix(decRet)
        Return decRet
    End Function

#End Region
#Region "厚生年金"
    ''' <summary>
    ''' 厚生年金を取得する
    ''' </summary>
    ''' <param name="int等級"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Get_厚生年金(ByVal int等級 As Integer) As Decimal
        ' Reads the pension amount for a grade from the 厚生年金 table. Grade 0 or less, a missing
        ' row, a zero cell or any exception returns 0.
        Dim decRet As Decimal = 0
        If int等級 <= 0 Then
            Return decRet
        End If

        Dim dv As New DataView

        dv.Table = m_Local.ds.Tables("厚生年金")
        dv.RowFilter = "等級=" & int等級
        dv.Sort = "月額"

        Try
            If dv.Count = 0 Then
                Exit Try
            End If

            ' A DBNull cell throws here, and the Catch then leaves the result at 0.
            If dv(0).Item("厚生年金") = 0 Then
                Exit Try
            End If

            decRet = dv(0).Item("厚生年金")
        Catch ex As Exception
            '特になし
        End Try
        dv.Dispose()
        dv = Nothing

        Return decRet
    End Function

    ''' <summary>
    ''' 厚生年金を取得する
    ''' </summary>
    ''' <param name="dec支給額">支給額</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Get_賞与厚生年金(ByVal dec支給額 As Decimal) As Decimal
        ' The bonus pension premium has no fiscal-year accumulation and no employee query. Each
        ' payment is capped on its own by Get_標準賞与額.
        If dec支給額 <= 0 Then
            Return 0
        End If

        Dim decRet As Decimal = 0

        ' Cuts the bonus to thousands and caps it at 1,500,000. For example, 2,345,678 becomes
        ' 2,345,000 and then 1,500,000. The second cut to thousands below leaves an already capped
        ' value unchanged.
        dec支給額 = Get_標準賞与額(dec支給額)

        '千円未満は切り捨て
        dec支給額 = CDec(Int((dec支給額 / 1000)) * 1000)

        decRet = CDec(dec支給額 * (m_Local.dbl厚生年金個人 / 1000))
        ' Rounds fractions above 0.5 up before Fix truncates, the same rule as the other bonus
        ' premiums.
        If decRet - Fix(decRet) > 0.5 Then
            decRet += 0.5
        End If

        decRet = Fix(decRet)
        Return decRet
    End Function

    ''' <summary>
    ''' Returns the number of decimal places recorded in a Decimal value. Decimal.GetBits returns
    ''' four integers, and bits 16 to 23 of the fourth hold the scale. The shift binds tighter than
    ''' And, so the shifted value is masked. For example, 1.23D gives 2.
    ''' </summary>
    Public Shared Function GetScale(ByVal value As Decimal) As Integer
        ' BitConverterで分解し、分解した4つの要素のうち、
        ' 4番目の要素の16bit～23bitが指数を表す数値
        Dim bits As Object = Decimal.GetBits(value)
        Return bits(3) >> 16 And &HFF
    End Function

#End Region

#Region "雇用保険料"

    ''' <summary>
    ''' The per-mille rate is chosen by the company's 労働保険適用事業所CD: 1 uses rate A, 2 uses rate B, and
    ''' any other code uses rate C.
    ''' </summary>
    Public Function Get_雇用保険(ByVal dec支給額 As Decimal) As Decimal
        Dim decRet As Decimal = 0
        Dim dec雇用保険 As Decimal = 0

        With m_cls会社
            Select Case m_cls会社("労働保険適用事業所CD")
                Case 1
                    dec雇用保険 = CDec(m_Local.dbl雇用保険率A / 1000 * dec支給額)
                Case 2
                    dec雇用保険 = CDec(m_Local.dbl雇用保険率B / 1000 * dec支給額)
                Case Else
                    dec雇用保険 = CDec(m_Local.dbl雇用保険率C / 1000 * dec支給額)
            End Select

            ' Rounds fractions above 0.5 up and drops 0.5 or less. For example, 251,234 at 5.5 per
            ' mille gives 1,381.787, then 1,382.287, then 1,382.
            If dec雇用保険 - Fix(dec雇用保険) > 0.5 Then
                dec雇用保険 += 0.5
            End If
            decRet = Fix(dec雇用保険)
        End With

        Return decRet
    End Function
    ''' <summary>
    ''' 所得税を取得する
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Get_源泉徴収税額2026(ByVal dec課税対象額 As Decimal, ByVal bln配偶者 As Boolean, ByVal int扶養等人数 As Integer, ByVal int源泉徴収種別 As EN_源泉所得税種別, ByVal dec前月控除後給与 As Decimal) As Decimal
        ' The salary branch looks up the table 2 band and adds a percentage of any excess over
        ' fixed boundaries. The bonus branch either falls back to the salary branch or applies a
        ' rate from the bonus tables to the whole bonus. bln配偶者 only appears in the log. A zero
        ' result, including one from e計算しない, is logged before returning.
        Dim decRet As Decimal = Nothing
        Dim dec控除額 As Decimal = 0
        Dim strRowFilter As String = String.Empty
        Dim strSort As String = String.Empty
        Dim strOther As String = String.Empty

        If m_Local.int給与種別 = EN_給与種別.en給与 Then
            Select Case int源泉徴収種別
                Case EN_源泉所得税種別.e甲欄
                    Dim dv As New DataView
                    dv.Table = m_Local.ds.Tables("別表2_甲欄")
                    ' The filter stops at 3,500,000, so larger pay reads the top band row and the
                    ' excess above 3,500,000 is added further down.
                    If dec課税対象額 > 3500000 Then
                        dv.RowFilter = "以上<=3500000"
                        strRowFilter += "以上<=3500000"
                    Else
                        dv.RowFilter = "以上<=" & dec課税対象額
                        strRowFilter += "以上<=" & dec課税対象額
                    End If
                    ' Taking the first row of a descending sort on 以上 gives the band whose lower
                    ' bound is the largest not above the pay. 行No breaks ties between rows with
                    ' the same 以上. For example, pay of 305,500 with bands at 305,000 and 308,000
                    ' reads the 305,000 row.
                    dv.Sort = "以上 DESC,行No DESC"    '超えない
                    strSort += "以上 DESC,行No DESC"    '超えない

                    Dim strColumn As String = "扶養0"
                    Dim dec特定 As Decimal: dec特定 = 0
                    '7人以上の時の計算 7人以上であれば扶養7にて計算を行う
                    Select Case int扶養等人数
                        Case 0 To 7
                            strColumn = "扶養" & int扶養等人数
                        Case Else
                            strColumn = "扶養7"
                            ' Beyond seven dependents the 扶養7 column is used and 1610 is
                            ' subtracted for each extra person. For example, nine dependents
                            ' subtract 3,220.
                            dec特定 = (int扶養等人数 - 7) * 1610
                    End Select

                    If dv.Count > 0 Then
                        ' A blank cell counts as 0. A negative result after the subtraction is
                        ' clamped to 0, and a note is kept in strOther for the zero log.
                        dec控除額 = CDbl(m_clsICF.ConvertDBNull(dv(0).Item(strColumn), 0)) - dec特定
                        If dec控除額 < 0 Then
                            dec控除額 = 0
                            strOther += "控除額がマイナスの為、０をセット"
                        End If
                    End If

                    ' Pay up to 740,000 uses the table value alone. Above that, each band adds its
                    ' percentage of the part above the band start, and exact boundary values use
                    ' the table value alone. Exit Select leaves the withholding-column Select, so
                    ' processing continues at the zero-result check.
                    If dec課税対象額 <= 740000 Then
                        Exit Select
                    ElseIf dec課税対象額 > 740000 AndAlso dec課税対象額 < 790000 Then
                        ' For example, 760,000 adds 20,000 × 20.42 / 100 = 4,084 to the table
                        ' value, and the sum is then truncated to the yen.
                        dec控除額 += (dec課税対象額 - 740000) * 20.42 / 100
                        dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                    ElseIf dec課税対象額 = 790000 Then
                        Exit Select
                    ElseIf dec課税対象額 > 790000 AndAlso dec課税対象額 < 960000 Then
                        ' For example, 800,000 adds 10,000 × 23.483 / 100 = 2,348.3 to the table
                        ' value, and the sum is truncated to whole yen.
                        dec控除額 += (dec課税対象額 - 790000) * 23.483 / 100
                        dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                    ElseIf dec課税対象額 = 960000 Then
                        Exit Select
                    ElseIf dec課税対象額 > 960000 AndAlso dec課税対象額 < 1710000 Then
                        dec控除額 += (dec課税対象額 - 960000) * 33.693 / 100
                        dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                    ElseIf dec課税対象額 = 1710000 Then
                        Exit Select
                    ElseIf dec課税対象額 > 1710000 AndAlso dec課税対象額 < 2130000 Then
                        dec控除額 += (dec課税対象額 - 1710000) * 40.84 / 100
                        dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                    ElseIf dec課税対象額 = 2130000 Then
                        Exit Select
                    ElseIf dec課税対象額 > 2130000 AndAlso dec課税対象額 < 2170000 Then
                        dec控除額 += (dec課税対象額 - 2130000) * 40.84 / 100
                        dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                    ElseIf dec課税対象額 = 2170000 Then
                        Exit Select
                    ElseIf dec課税対象額 > 2170000 AndAlso dec課税対象額 < 2210000 Then
                        dec控除額 += (dec課税対象額 - 2170000) * 40.84 / 100
                        dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                    ElseIf dec課税対象額 = 2210000 Then
                        Exit Select
                    ElseIf dec課税対象額 > 2210000 AndAlso dec課税対象額 < 2250000 Then
                        dec控除額 += (dec課税対象額 - 2210000) * 40.84 / 100
                        dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                    ElseIf dec課税対象額 = 2250000 Then
                        Exit Select
                    ElseIf dec課税対象額 > 2250000 AndAlso dec課税対象額 < 3500000 Then

                        dec控除額 += (dec課税対象額 - 2250000) * 40.84 / 100
                        dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                    ElseIf dec課税対象額 = 3500000 Then
                        Exit Select
                    ElseIf dec課税対象額 > 3500000 Then
                        ' Above the table's top band the excess over 3,500,000 is added at 45.945
                        ' percent. For example, 4,000,000 adds 229,725.
                        dec控除額 += (dec課税対象額 - 3500000) * 45.945 / 100
                        dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                    End If
                Case EN_源泉所得税種別.e乙欄
                    Dim dv2 As New DataView
                    dv2.Table = m_Local.ds.Tables("別表2_乙欄")
                    ' The 乙 lookup stops at 1,720,000, so larger pay reads the highest band at or
                    ' below that bound.
                    If dec課税対象額 > 1720000 Then
                        dv2.RowFilter = "以上<=1720000"
                        strRowFilter += "以上<=1720000"
                    Else
                        dv2.RowFilter = "以上<=" & dec課税対象額
                        strRowFilter += "以上<=" & dec課税対象額
                    End If
                    dv2.Sort = "以上 DESC,行No DESC"    '超えない
                    strSort = "以上 DESC,行No DESC"    '超えない

                    If dv2.Count > 0 Then
                        dec控除額 = CDec(m_clsICF.ConvertDBNull(dv2(0).Item("金額"), 0))
                    End If

                    ' Pay below 105,000 ignores the table and takes 3.063 percent of the pay,
                    ' truncated. For example, 100,000 gives 3,063.
                    If dec課税対象額 < 105000 Then
                        dec控除額 = CDec(m_clsICF.Calc_端数処理(dec課税対象額 * 3.063 / 100, cls_PelnotraCommonFunction.端数処理.切捨))
                    ElseIf dec課税対象額 > 740000 AndAlso dec課税対象額 < 1710000 Then
                        dec控除額 += (dec課税対象額 - 740000) * 40.84 / 100
                        dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                    ElseIf dec課税対象額 > 1710000 Then
                        ' Above 1,710,000 both branches add 45.945 percent of the excess over
                        ' 1,710,000, so the 3,500,000 test does not change the result.
                        If dec課税対象額 < 3500000 Then
                            dec控除額 += (dec課税対象額 - 1710000) * 45.945 / 100
                            dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                        Else
                            dec控除額 += (dec課税対象額 - 1710000) * 45.945 / 100
                            dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                        End If
                    End If

                    ' Subtracts 1610 per dependent and floors the tax at 0. For example, three
                    ' dependents subtract 4,830, and a tax of 4,000 becomes 0. A reduction equal
                    ' to the tax also gives 0.
                    If int扶養等人数 > 0 Then
                        Dim dec控除 As Decimal = CType(1610 * int扶養等人数, Decimal)

                        If dec控除 < dec控除額 Then
                            dec控除額 -= dec控除
                        Else
                            dec控除額 = 0
                        End If
                    End If

                Case EN_源泉所得税種別.e計算しない
                    dec控除額 = 0
            End Select
        Else
            '賞与で.前月控除後給与がない場合 又は　課税対象額が前月控除後給与の１０倍より大きい場合給与計算
            If dec前月控除後給与 <= 0 Or (dec課税対象額 > (dec前月控除後給与 * 10)) Then

                ' The recursive call reads m_Local.int給与種別, so the kind is set to salary for that
                ' call and set back to bonus afterwards. There is no Try/Finally, so an exception
                ' inside the call leaves the kind at en給与. A zero result is logged by the inner
                ' call and again by this one.
                m_Local.int給与種別 = EN_給与種別.en給与

                dec控除額 = Get_源泉徴収税額2026(dec課税対象額, bln配偶者, int扶養等人数, int源泉徴収種別, dec前月控除後給与)

                m_Local.int給与種別 = EN_給与種別.en賞与

            Else
                Select Case int源泉徴収種別
                    Case EN_源泉所得税種別.e甲欄
                        Dim dv3 As New DataView
                        dv3.Table = m_Local.ds.Tables("甲欄")

                        '(2012/12まで)配偶者があるかないかは、引かれている控除額が配偶者37000控除なのか否かで判断する
                        Dim strColumn2 As String = ""

                        '(2013/1から)配偶者は従来の所得控除額の増額に代えて居住者本人の所得金額等に応じた「配偶者特別控除額」を設ける
                        'ただし、配偶者特別控除が36万円控除でこの場合配偶者控除とは異なり１人とみなす
                        'ここで計数表を切り分ける
                        'ここでは扶養をつけておく

                        '扶養人数7人以上の場合は7人扱いとする
                        Select Case int扶養等人数
                            Case 0
                                strColumn2 = "扶養0"
                            Case 1
                                strColumn2 = "扶養1"
                            Case 2
                                strColumn2 = "扶養2"
                            Case 3
                                strColumn2 = "扶養3"
                            Case 4
                                strColumn2 = "扶養4"
                            Case 5
                                strColumn2 = "扶養5"
                            Case 6
                                strColumn2 = "扶養6"
                            Case Else
                                strColumn2 = "扶養7"
                        End Select

                        ' The threshold column is chosen by dependent count, with eight or more
                        ' using 扶養7. The first row of a descending sort is the highest threshold
                        ' not above the previous month's pay, and 率 breaks ties. Rows left blank
                        ' fall out of the filter.
                        dv3.RowFilter = strColumn2 & "<=" & dec前月控除後給与  'あたい以下（等しいか超えない）
                        strRowFilter += strColumn2 & "<=" & dec前月控除後給与  'あたい以下（等しいか超えない）
                        dv3.Sort = strColumn2 & " DESC,率 DESC"     'カラムの降順にソート
                        strSort += strColumn2 & " DESC,率 DESC"     'カラムの降順にソート
                        If dv3.Count > 0 Then
                            'メンセン入力の場合、計算式が「率÷100」ではなく、データを修正する
                            'ここでは強制的に計算式で処理を続行します
                            If Val(dv3(0).Item("率").ToString) > 0 Then
                                dec控除額 = dec課税対象額 * (dv3(0).Item("率") / 100)
                                dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                            End If
                        End If
                    Case EN_源泉所得税種別.e乙欄
                        Dim dv4 As New DataView

                        dv4.Table = m_Local.ds.Tables("乙欄")
                        Dim strColumn3 As String = "金額"

                        ' The bonus 乙 lookup filters on 金額 not above the previous month's pay and
                        ' takes the highest such row. The row's rate then applies to the whole
                        ' bonus.
                        dv4.RowFilter = strColumn3 & "<=" & dec前月控除後給与
                        strRowFilter += strColumn3 & "<" & dec前月控除後給与

                        dv4.Sort = strColumn3 & " DESC"    'カラム降順にソート
                        strSort += strColumn3 & " DESC"    'カラム降順にソート
                        If dv4.Count > 0 Then
                            'メンセン入力の場合、計算式が「率÷100」ではなく、データを修正する
                            'ここでは強制的に計算式で処理を続行します
                            If Val(dv4(0).Item("率").ToString) > 0 Then
                                dec控除額 = dec課税対象額 * (dv4(0).Item("率") / 100)
                                dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                            End If
                        End If
                    Case EN_源泉所得税種別.e計算しない
                        dec控除額 = 0
                End Select
            End If
        End If

        ' Writes the inputs, filter text and sort text to a monthly log file under the system
        ' drive whenever the result is exactly 0. That includes expected zeros such as e計算しない and
        ' small pay.
        If dec控除額 = 0 Then

            Dim objLog As New cls_Log
            objLog.FilePath = Environ("SystemDrive") & "\pellalin\給与\"

            Dim strMessage As String = String.Empty
            strMessage = "◆所得税の計算処理（Get_源泉徴収税額)で所得した税額が０円でした" & vbCrLf
            strMessage += "" & vbTab & "控除額：" & dec控除額 & vbCrLf
            strMessage += "" & vbTab & "課税対象額：" & dec課税対象額 & vbCrLf
            strMessage += "" & vbTab & "配偶者：" & bln配偶者 & vbCrLf
            strMessage += "" & vbTab & "扶養等人数：" & int扶養等人数 & vbCrLf
            strMessage += "" & vbTab & "源泉徴収種別：" & int源泉徴収種別 & vbCrLf
            strMessage += "" & vbTab & "前月控除後給与：" & dec前月控除後給与 & vbCrLf
            strMessage += "" & vbTab & "給与種別：" & m_Local.int給与種別 & vbCrLf
            strMessage += "" & vbTab & "RowFilter：" & strRowFilter & vbCrLf
            strMessage += "" & vbTab & "その他コメント：" & strOther & vbCrLf
            strMessage += "" & vbTab & "SORT：" & strSort & vbCrLf

            ' The file name carries the current year and month, so entries are grouped per
            ' calendar month of execution, not per pay period.
            objLog.LogFileWrite("SLY0100", "所得税検索：", strMessage, "給与君ログ" & Now.ToString("yyyyMM") & ".dat")
        End If

        decRet = dec控除額

        Return decRet

    End Function

    ''' <summary>
    ''' 特定扶養親族特別控除の対象かどうか
    ''' </summary>
    ''' <param name="dec特定扶養親族の合計所得金額">特定扶養親族の合計所得金額</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Check_特定扶養親族特別控除額2025(ByVal dec特定扶養親族の合計所得金額 As Decimal) As Boolean
        ' Returns False for income up to 580,000 and True for every amount above it. Each branch
        ' above that bound returns True, including amounts beyond 1,230,000.
        Dim blnRet As Boolean = False

        Select Case dec特定扶養親族の合計所得金額
            Case Is <= 580000
                blnRet = False
            Case Is <= 850000
                blnRet = True
            Case Is <= 900000
                blnRet = True
            Case Is <= 950000
                blnRet = True
            Case Is <= 1000000
                blnRet = True
            Case Is <= 1050000
                blnRet = True
            Case Is <= 1100000
                blnRet = True
            Case Is <= 1150000
                blnRet = True
            Case Is <= 1200000
                blnRet = True
            Case Is <= 1230000
                blnRet = True
            Case Else
                blnRet = True
        End Select

        Return blnRet

    End Function

    ''' <summary>
    ''' 特定扶養親族特別控除額を取得する
    ''' </summary>
    ''' <param name="dec特定扶養親族の合計所得金額">特定扶養親族の合計所得金額</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Get_特定扶養親族特別控除額2025(ByVal dec特定扶養親族の合計所得金額 As Decimal) As Decimal
        ' Maps income to an amount by upper bound. For example, 900,000 gives 610,000 and
        ' 1,210,000 gives 30,000. Income up to 580,000 or above 1,230,000 matches no amount and
        ' returns 0.
        Dim decRet As Decimal = 0

        Select Case dec特定扶養親族の合計所得金額
            Case Is <= 580000
                decRet -= 0
            Case Is <= 850000
                decRet = 630000
            Case Is <= 900000
                decRet = 610000
            Case Is <= 950000
                decRet = 510000
            Case Is <= 1000000
                decRet = 410000
            Case Is <= 1050000
                decRet = 310000
            Case Is <= 1100000
                decRet = 210000
            Case Is <= 1150000
                decRet = 110000
            Case Is <= 1200000
                decRet = 60000
            Case Is <= 1230000
                decRet = 30000
        End Select

        Return decRet

    End Function

    ''' <summary>
    ''' 扶養区分を取得する
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Get_扶養区分2025(ByVal int生年月日 As Integer, ByVal int所得金額 As Integer, ByVal bln配偶者 As Boolean, ByVal int計算日 As Integer, ByVal e同居 As cls_SLY.EN_同居FLGCD) As String
        ' Returns a two-digit code for non-spouse dependents aged 19 to 22 whose income maps to an
        ' amount in Get_特定扶養親族特別控除額2025, and an empty string in every other case. For example, age
        ' 20 with income 900,000 gives 610,000 and then "20".
        Dim objRet As Object = "00"
        Dim strNen As String = 0

        If int生年月日 <> 0 Then
            If IsDate(m_clsICF.ConvertLongDate(int生年月日)) = True Then
                strNen = m_clsICF.Get_年齢(m_clsICF.ConvertLongDate(int生年月日), cls_PelnotraCommonFunction.EN_年齢.年齢_歳のみ, m_clsICF.ConvertLongDate(int計算日))
            End If
        End If

        ' Spouses skip all rules and end with the default "00", which becomes an empty string.
        If bln配偶者 Then
        Else
            ' Ages 15 and under and ages 16 to 18 fall through with "00". Only ages 19 to 22 reach
            ' the amount-to-code mapping.
            Select Case Val(strNen)
                Case 0 To 15
                Case 19 To 22
                    If Check_特定扶養親族特別控除額2025(int所得金額) Then
                        ' Income above 1,230,000 passes the check but maps to 0, which matches no
                        ' Case and leaves "00".
                        Select Case CInt(Get_特定扶養親族特別控除額2025(int所得金額))
                            Case 630000
                                objRet = "10"
                            Case 610000
                                objRet = "20"
                            Case 510000
                                objRet = "30"
                            Case 410000
                                objRet = "40"
                            Case 310000
                                objRet = "50"
                            Case 210000
                                objRet = "60"
                            Case 110000
                                objRet = "70"
                            Case 60000
                                objRet = "80"
                            Case 30000
                                objRet = "90"
                        End Select
                    Else
                        Select Case e同居
                            Case cls_SLY.EN_同居FLGCD.e同居_老親等, cls_SLY.EN_同居FLGCD.e同居_老親以外
                                objRet = "00"
                            Case Else
                                objRet = "00"
                        End Select
                    End If
                Case Is >= 70
                    objRet = "00"
                Case Else
                    Select Case e同居
                        Case cls_SLY.EN_同居FLGCD.e同居_老親等, cls_SLY.EN_同居FLGCD.e同居_老親以外
                            objRet = "00"
                        Case Else
                            objRet = "00"
                    End Select
            End Select
        End If

        ' "00" is turned into an empty string, so callers see either a code from "10" to "90" or
        ' "".
        If objRet = "00" Then
            objRet = ""
        End If

        Return CStr(objRet)

    End Function

    ''' <summary>
    ''' 所得税を取得する
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Get_源泉徴収税額2020(ByVal dec課税対象額 As Decimal, ByVal bln配偶者 As Boolean, ByVal int扶養等人数 As Integer, ByVal int源泉徴収種別 As EN_源泉所得税種別, ByVal dec前月控除後給与 As Decimal) As Decimal
        ' Same structure as Get_源泉徴収税額2026, with earlier band boundaries. The salary 甲 bands start
        ' at 740,000, 780,000, 950,000 and 1,700,000, and 乙 switches to the flat 3.063 percent
        ' below 88,000.
        Dim decRet As Decimal = Nothing
        Dim dec控除額 As Decimal = 0
        Dim strRowFilter As String = String.Empty
        Dim strSort As String = String.Empty
        Dim strOther As String = String.Empty

        If m_Local.int給与種別 = EN_給与種別.en給与 Then
            Select Case int源泉徴収種別
                Case EN_源泉所得税種別.e甲欄
                    Dim dv As New DataView
                    dv.Table = m_Local.ds.Tables("別表2_甲欄")
                    If dec課税対象額 > 3500000 Then
                        dv.RowFilter = "以上<=3500000"
                        strRowFilter += "以上<=3500000"
                    Else
                        dv.RowFilter = "以上<=" & dec課税対象額
                        strRowFilter += "以上<=" & dec課税対象額
                    End If
                    dv.Sort = "以上 DESC,行No DESC"    '超えない
                    strSort += "以上 DESC,行No DESC"    '超えない

                    Dim strColumn As String = "扶養0"
                    Dim dec特定 As Decimal: dec特定 = 0
                    '7人以上の時の計算 7人以上であれば扶養7にて計算を行う
                    Select Case int扶養等人数
                        Case 0 To 7
                            strColumn = "扶養" & int扶養等人数
                        Case Else
                            strColumn = "扶養7"
                            dec特定 = (int扶養等人数 - 7) * 1610
                    End Select

                    If dv.Count > 0 Then
                        dec控除額 = CDbl(m_clsICF.ConvertDBNull(dv(0).Item(strColumn), 0)) - dec特定
                        If dec控除額 < 0 Then
                            dec控除額 = 0
                            strOther += "控除額がマイナスの為、０をセット"
                        End If
                    End If

                    If dec課税対象額 <= 740000 Then
                        Exit Select
                    ElseIf dec課税対象額 > 740000 AndAlso dec課税対象額 < 780000 Then
                        ' For example, 770,000 adds 30,000 × 20.42 / 100 = 6,126 to the table
                        ' value before truncation.
                        dec控除額 += (dec課税対象額 - 740000) * 20.42 / 100
                        dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                    ElseIf dec課税対象額 = 780000 Then
                        Exit Select
                    ElseIf dec課税対象額 > 780000 AndAlso dec課税対象額 < 950000 Then
                        ' The 23.483 percent band here runs from 780,000 to 950,000. For example,
                        ' 800,000 adds 4,696.6, and the sum is truncated.
                        dec控除額 += (dec課税対象額 - 780000) * 23.483 / 100
                        dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                    ElseIf dec課税対象額 = 950000 Then
                        Exit Select
                    ElseIf dec課税対象額 > 950000 AndAlso dec課税対象額 < 1700000 Then
                        ' For example, 1,000,000 adds 50,000 × 33.693 / 100 = 16,846.5 to the
                        ' table value, which is then truncated.
                        dec控除額 += (dec課税対象額 - 950000) * 33.693 / 100
                        dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                    ElseIf dec課税対象額 = 1700000 Then
                        Exit Select
                    ElseIf dec課税対象額 > 1700000 AndAlso dec課税対象額 < 2170000 Then
                        dec控除額 += (dec課税対象額 - 1700000) * 40.84 / 100
                        dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                    ElseIf dec課税対象額 = 2170000 Then
                        Exit Select
                    ElseIf dec課税対象額 > 2170000 AndAlso dec課税対象額 < 2210000 Then
                        dec控除額 += (dec課税対象額 - 2170000) * 40.84 / 100
                        dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                    ElseIf dec課税対象額 = 2210000 Then
                        Exit Select
                    ElseIf dec課税対象額 > 2210000 AndAlso dec課税対象額 < 2250000 Then
                        dec控除額 += (dec課税対象額 - 2210000) * 40.84 / 100
                        dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                    ElseIf dec課税対象額 = 2250000 Then
                        Exit Select
                    ElseIf dec課税対象額 > 2250000 AndAlso dec課税対象額 < 3500000 Then

                        dec控除額 += (dec課税対象額 - 2250000) * 40.84 / 100
                        dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                    ElseIf dec課税対象額 = 3500000 Then
                        Exit Select
                    ElseIf dec課税対象額 > 3500000 Then
                        dec控除額 += (dec課税対象額 - 3500000) * 45.945 / 100
                        dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                    End If
                Case EN_源泉所得税種別.e乙欄
                    Dim dv2 As New DataView
                    dv2.Table = m_Local.ds.Tables("別表2_乙欄")
                    If dec課税対象額 > 1720000 Then
                        dv2.RowFilter = "以上<=1720000"
                        strRowFilter += "以上<=1720000"
                    Else
                        dv2.RowFilter = "以上<=" & dec課税対象額
                        strRowFilter += "以上<=" & dec課税対象額
                    End If
                    dv2.Sort = "以上 DESC,行No DESC"    '超えない
                    strSort = "以上 DESC,行No DESC"    '超えない

                    If dv2.Count > 0 Then
                        dec控除額 = CDec(m_clsICF.ConvertDBNull(dv2(0).Item("金額"), 0))
                    End If

                    ' Below 88,000 the 乙 tax is 3.063 percent of pay, truncated, ignoring the
                    ' table. For example, 80,000 gives 2,450.
                    If dec課税対象額 < 88000 Then
                        dec控除額 = CDec(m_clsICF.Calc_端数処理(dec課税対象額 * 3.063 / 100, cls_PelnotraCommonFunction.端数処理.切捨))
                    ElseIf dec課税対象額 > 740000 AndAlso dec課税対象額 < 1700000 Then
                        ' Between 740,000 and 1,700,000 the 乙 tax adds 40.84 percent of the excess
                        ' over 740,000. Above 1,700,000 it adds 45.945 percent of the excess over
                        ' 1,700,000.
                        dec控除額 += (dec課税対象額 - 740000) * 40.84 / 100
                        dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                    ElseIf dec課税対象額 > 1700000 Then
                        If dec課税対象額 < 3500000 Then
                            dec控除額 += (dec課税対象額 - 1700000) * 45.945 / 100
                            dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                        Else
                            dec控除額 += (dec課税対象額 - 1700000) * 45.945 / 100
                            dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                        End If
                    End If

                    If int扶養等人数 > 0 Then
                        Dim dec控除 As Decimal = CType(1610 * int扶養等人数, Decimal)

                        If dec控除 < dec控除額 Then
                            dec控除額 -= dec控除
                        Else
                            dec控除額 = 0
                        End If
                    End If

                Case EN_源泉所得税種別.e計算しない
                    dec控除額 = 0

            End Select
        Else
            '賞与で.前月控除後給与がない場合 又は　課税対象額が前月控除後給与の１０倍より大きい場合給与計算
            If dec前月控除後給与 <= 0 Or (dec課税対象額 > (dec前月控除後給与 * 10)) Then

                ' Salary kind is set only for the recursive call and restored to bonus after it
                ' returns, with no Try/Finally around the call.
                m_Local.int給与種別 = EN_給与種別.en給与

                dec控除額 = Get_源泉徴収税額2020(dec課税対象額, bln配偶者, int扶養等人数, int源泉徴収種別, dec前月控除後給与)

                m_Local.int給与種別 = EN_給与種別.en賞与

            Else
                Select Case int源泉徴収種別
                    Case EN_源泉所得税種別.e甲欄
                        Dim dv3 As New DataView
                        dv3.Table = m_Local.ds.Tables("甲欄")

                        '(2012/12まで)配偶者があるかないかは、引かれている控除額が配偶者37000控除なのか否かで判断する
                        Dim strColumn2 As String = ""

                        '(2013/1から)配偶者は従来の所得控除額の増額に代えて居住者本人の所得金額等に応じた「配偶者特別控除額」を設ける
                        'ただし、配偶者特別控除が36万円控除でこの場合配偶者控除とは異なり１人とみなす
                        'ここで計数表を切り分ける
                        'ここでは扶養をつけておく

                        '扶養人数7人以上の場合は7人扱いとする
                        Select Case int扶養等人数
                            Case 0
                                strColumn2 = "扶養0"
                            Case 1
                                strColumn2 = "扶養1"
                            Case 2
                                strColumn2 = "扶養2"
                            Case 3
                                strColumn2 = "扶養3"
                            Case 4
                                strColumn2 = "扶養4"
                            Case 5
                                strColumn2 = "扶養5"
                            Case 6
                                strColumn2 = "扶養6"
                            Case Else
                                strColumn2 = "扶養7"
                        End Select

                        ' Unlike the 2026 version, the sort has no 率 tie-breaker, so rows with
                        ' equal thresholds come back in the view's own order.
                        dv3.RowFilter = strColumn2 & "<=" & dec前月控除後給与  'あたい未満
                        strRowFilter += strColumn2 & "<" & dec前月控除後給与  'あたい未満
                        dv3.Sort = strColumn2 & " DESC"     'カラムの降順にソート
                        strSort += strColumn2 & " DESC"     'カラムの降順にソート
                        If dv3.Count > 0 Then
                            'メンセン入力の場合、計算式が「率÷100」ではなく、データを修正する
                            'ここでは強制的に計算式で処理を続行します
                            If Val(dv3(0).Item("率").ToString) > 0 Then
                                dec控除額 = dec課税対象額 * (dv3(0).Item("率") / 100)
                                dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                            End If
                        End If
                    Case EN_源泉所得税種別.e乙欄
                        Dim dv4 As New DataView

                        dv4.Table = m_Local.ds.Tables("乙欄")
                        Dim strColumn3 As String = "金額"

                        dv4.RowFilter = strColumn3 & "<=" & dec前月控除後給与
                        strRowFilter += strColumn3 & "<" & dec前月控除後給与

                        dv4.Sort = strColumn3 & " DESC"    'カラム降順にソート
                        strSort += strColumn3 & " DESC"    'カラム降順にソート
                        If dv4.Count > 0 Then
                            'メンセン入力の場合、計算式が「率÷100」ではなく、データを修正する
                            'ここでは強制的に計算式で処理を続行します
                            If Val(dv4(0).Item("率").ToString) > 0 Then
                                ' The selected rate applies to the full bonus and the product is
                                ' truncated to the yen. A blank or zero rate leaves 0.
                                dec控除額 = dec課税対象額 * (dv4(0).Item("率") / 100)
                                dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                            End If
                        End If
                    Case EN_源泉所得税種別.e計算しない
                        dec控除額 = 0
                End Select
            End If
        End If

        ' Same zero-result log as the other versions. The recursive salary fallback can write two
        ' entries for one bonus.
        If dec控除額 = 0 Then

            Dim objLog As New cls_Log
            objLog.FilePath = Environ("SystemDrive") & "\pellalin\給与\"

            Dim strMessage As String = String.Empty
            strMessage = "◆所得税の計算処理（Get_源泉徴収税額)で所得した税額が０円でした" & vbCrLf
            strMessage += "" & vbTab & "控除額：" & dec控除額 & vbCrLf
            strMessage += "" & vbTab & "課税対象額：" & dec課税対象額 & vbCrLf
            strMessage += "" & vbTab & "配偶者：" & bln配偶者 & vbCrLf
            strMessage += "" & vbTab & "扶養等人数：" & int扶養等人数 & vbCrLf
            strMessage += "" & vbTab & "源泉徴収種別：" & int源泉徴収種別 & vbCrLf
            strMessage += "" & vbTab & "前月控除後給与：" & dec前月控除後給与 & vbCrLf
            strMessage += "" & vbTab & "給与種別：" & m_Local.int給与種別 & vbCrLf
            strMessage += "" & vbTab & "RowFilter：" & strRowFilter & vbCrLf
            strMessage += "" & vbTab & "その他コメント：" & strOther & vbCrLf
            strMessage += "" & vbTab & "SORT：" & strSort & vbCrLf

            objLog.LogFileWrite("SLY0100", "所得税検索：", strMessage, "給与君ログ" & Now.ToString("yyyyMM") & ".dat")
        End If

        decRet = dec控除額

        Return decRet

    End Function

    ''' <summary>
    ''' 所得税を取得する
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Get_源泉徴収税額2017(ByVal dec課税対象額 As Decimal, ByVal bln配偶者 As Boolean, ByVal int扶養等人数 As Integer, ByVal int源泉徴収種別 As EN_源泉所得税種別, ByVal dec前月控除後給与 As Decimal) As Decimal
        ' Same structure as the later versions with one band fewer. The salary 甲 filter stops at
        ' 3,550,000, and its bands start at 860,000 (23.483), 970,000 (33.693), 1,720,000 (40.84)
        ' and 3,550,000 (45.945).
        Dim decRet As Decimal = Nothing
        Dim dec控除額 As Decimal = 0
        Dim strRowFilter As String = String.Empty
        Dim strSort As String = String.Empty
        Dim strOther As String = String.Empty

        If m_Local.int給与種別 = EN_給与種別.en給与 Then
            Select Case int源泉徴収種別
                Case EN_源泉所得税種別.e甲欄
                    Dim dv As New DataView
                    dv.Table = m_Local.ds.Tables("別表2_甲欄")
                    If dec課税対象額 > 3550000 Then
                        dv.RowFilter = "以上<=3550000"
                        strRowFilter += "以上<=3550000"
                    Else
                        dv.RowFilter = "以上<=" & dec課税対象額
                        strRowFilter += "以上<=" & dec課税対象額
                    End If
                    dv.Sort = "以上 DESC,行No DESC"    '超えない
                    strSort += "以上 DESC,行No DESC"    '超えない

                    Dim strColumn As String = "扶養0"
                    Dim dec特定 As Decimal: dec特定 = 0
                    '7人以上の時の計算 7人以上であれば扶養7にて計算を行う
                    Select Case int扶養等人数
                        Case 0 To 7
                            strColumn = "扶養" & int扶養等人数
                        Case Else
                            strColumn = "扶養7"
                            dec特定 = (int扶養等人数 - 7) * 1610
                    End Select

                    If dv.Count > 0 Then
                        dec控除額 = CDbl(m_clsICF.ConvertDBNull(dv(0).Item(strColumn), 0)) - dec特定
                        If dec控除額 < 0 Then
                            dec控除額 = 0
                            strOther += "控除額がマイナスの為、０をセット"
                        End If
                    End If

                    If dec課税対象額 <= 860000 Then
                        Exit Select
                    ElseIf dec課税対象額 > 860000 AndAlso dec課税対象額 < 970000 Then
                        ' For example, 900,000 adds 40,000 × 23.483 / 100 = 9,393.2 to the table
                        ' value before truncation.
                        dec控除額 += (dec課税対象額 - 860000) * 23.483 / 100
                        dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                    ElseIf dec課税対象額 = 970000 Then
                        Exit Select
                    ElseIf dec課税対象額 > 970000 AndAlso dec課税対象額 < 1720000 Then
                        dec控除額 += (dec課税対象額 - 970000) * 33.693 / 100
                        dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                    ElseIf dec課税対象額 = 1720000 Then
                        Exit Select
                    ElseIf dec課税対象額 > 1720000 AndAlso dec課税対象額 < 3550000 Then
                        ' For example, 2,000,000 adds 280,000 × 40.84 / 100 = 114,352 to the table
                        ' value.
                        dec控除額 += (dec課税対象額 - 1720000) * 40.84 / 100
                        dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                    ElseIf dec課税対象額 = 3550000 Then
                        Exit Select
                    ElseIf dec課税対象額 > 3550000 Then
                        dec控除額 += (dec課税対象額 - 3550000) * 45.945 / 100
                        dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                    End If
                Case EN_源泉所得税種別.e乙欄
                    Dim dv2 As New DataView
                    dv2.Table = m_Local.ds.Tables("別表2_乙欄")
                    If dec課税対象額 > 1720000 Then
                        dv2.RowFilter = "以上<=1720000"
                        strRowFilter += "以上<=1720000"
                    Else
                        dv2.RowFilter = "以上<=" & dec課税対象額
                        strRowFilter += "以上<=" & dec課税対象額
                    End If
                    dv2.Sort = "以上 DESC,行No DESC"    '超えない
                    strSort = "以上 DESC,行No DESC"    '超えない

                    If dv2.Count > 0 Then
                        dec控除額 = CDec(m_clsICF.ConvertDBNull(dv2(0).Item("金額"), 0))
                    End If

                    If dec課税対象額 < 88000 Then
                        dec控除額 = CDec(m_clsICF.Calc_端数処理(dec課税対象額 * 3.063 / 100, cls_PelnotraCommonFunction.端数処理.切捨))
                    ElseIf dec課税対象額 > 860000 AndAlso dec課税対象額 < 970000 Then
                        ' Pay between 860,000 and 1,720,000 adds 40.84 percent of the excess over
                        ' 860,000. Both this branch and the next one use that formula.
                        dec控除額 += (dec課税対象額 - 860000) * 40.84 / 100
                        dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                    ElseIf dec課税対象額 > 860000 AndAlso dec課税対象額 < 1720000 Then
                        dec控除額 += (dec課税対象額 - 860000) * 40.84 / 100
                        dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                    ElseIf dec課税対象額 > 1720000 Then
                        If dec課税対象額 < 3550000 Then
                            ' Above 1,720,000 both branches add 45.945 percent of the excess over
                            ' 1,720,000, whatever side of 3,550,000 the pay falls on.
                            dec控除額 += (dec課税対象額 - 1720000) * 45.945 / 100
                            dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                        Else
                            dec控除額 += (dec課税対象額 - 1720000) * 45.945 / 100
                            dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                        End If
                    End If

                    If int扶養等人数 > 0 Then
                        Dim dec控除 As Decimal = CType(1610 * int扶養等人数, Decimal)

                        If dec控除 < dec控除額 Then
                            dec控除額 -= dec控除
                        Else
                            dec控除額 = 0
                        End If
                    End If

                Case EN_源泉所得税種別.e計算しない
                    dec控除額 = 0
            End Select
        Else
            '賞与で.前月控除後給与がない場合 又は　課税対象額が前月控除後給与の１０倍より大きい場合給与計算
            If dec前月控除後給与 <= 0 Or (dec課税対象額 > (dec前月控除後給与 * 10)) Then

                ' Salary kind is used only for the recursive call and then restored to bonus.
                m_Local.int給与種別 = EN_給与種別.en給与

                dec控除額 = Get_源泉徴収税額2017(dec課税対象額, bln配偶者, int扶養等人数, int源泉徴収種別, dec前月控除後給与)

                m_Local.int給与種別 = EN_給与種別.en賞与

            Else
                Select Case int源泉徴収種別
                    Case EN_源泉所得税種別.e甲欄
                        Dim dv3 As New DataView
                        dv3.Table = m_Local.ds.Tables("甲欄")

                        '(2012/12まで)配偶者があるかないかは、引かれている控除額が配偶者37000控除なのか否かで判断する
                        Dim strColumn2 As String = ""

                        '(2013/1から)配偶者は従来の所得控除額の増額に代えて居住者本人の所得金額等に応じた「配偶者特別控除額」を設ける
                        'ただし、配偶者特別控除が36万円控除でこの場合配偶者控除とは異なり１人とみなす
                        'ここで計数表を切り分ける
                        'ここでは扶養をつけておく

                        '扶養人数7人以上の場合は7人扱いとする
                        Select Case int扶養等人数
                            Case 0
                                strColumn2 = "扶養0"
                            Case 1
                                strColumn2 = "扶養1"
                            Case 2
                                strColumn2 = "扶養2"
                            Case 3
                                strColumn2 = "扶養3"
                            Case 4
                                strColumn2 = "扶養4"
                            Case 5
                                strColumn2 = "扶養5"
                            Case 6
                                strColumn2 = "扶養6"
                            Case Else
                                strColumn2 = "扶養7"
                        End Select

                        ' The threshold column is chosen by dependent count, with eight or more
                        ' using 扶養7. The highest threshold not above the previous month's pay
                        ' selects the rate row, sorted by that column alone.
                        dv3.RowFilter = strColumn2 & "<=" & dec前月控除後給与  'あたい未満
                        strRowFilter += strColumn2 & "<" & dec前月控除後給与  'あたい未満
                        dv3.Sort = strColumn2 & " DESC"     'カラムの降順にソート
                        strSort += strColumn2 & " DESC"     'カラムの降順にソート
                        If dv3.Count > 0 Then
                            'メンセン入力の場合、計算式が「率÷100」ではなく、データを修正する
                            'ここでは強制的に計算式で処理を続行します
                            If Val(dv3(0).Item("率").ToString) > 0 Then
                                dec控除額 = dec課税対象額 * (dv3(0).Item("率") / 100)
                                dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                            End If
                        End If
                    Case EN_源泉所得税種別.e乙欄
                        Dim dv4 As New DataView

                        dv4.Table = m_Local.ds.Tables("乙欄")
                        Dim strColumn3 As String = "金額"

                        dv4.RowFilter = strColumn3 & "<=" & dec前月控除後給与
                        strRowFilter += strColumn3 & "<" & dec前月控除後給与

                        dv4.Sort = strColumn3 & " DESC"    'カラム降順にソート
                        strSort += strColumn3 & " DESC"    'カラム降順にソート
                        If dv4.Count > 0 Then
                            'メンセン入力の場合、計算式が「率÷100」ではなく、データを修正する
                            'ここでは強制的に計算式で処理を続行します
                            If Val(dv4(0).Item("率").ToString) > 0 Then
                                dec控除額 = dec課税対象額 * (dv4(0).Item("率") / 100)
                                dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                            End If
                        End If
                    Case EN_源泉所得税種別.e計算しない
                        dec控除額 = 0
                End Select
            End If
        End If

        If dec控除額 = 0 Then

            Dim objLog As New cls_Log
            objLog.FilePath = Environ("SystemDrive") & "\pellalin\給与\"

            Dim strMessage As String = String.Empty
            strMessage = "◆所得税の計算処理（Get_源泉徴収税額)で所得した税額が０円でした" & vbCrLf
            strMessage += "" & vbTab & "控除額：" & dec控除額 & vbCrLf
            strMessage += "" & vbTab & "課税対象額：" & dec課税対象額 & vbCrLf
            strMessage += "" & vbTab & "配偶者：" & bln配偶者 & vbCrLf
            strMessage += "" & vbTab & "扶養等人数：" & int扶養等人数 & vbCrLf
            strMessage += "" & vbTab & "源泉徴収種別：" & int源泉徴収種別 & vbCrLf
            strMessage += "" & vbTab & "前月控除後給与：" & dec前月控除後給与 & vbCrLf
            strMessage += "" & vbTab & "給与種別：" & m_Local.int給与種別 & vbCrLf
            strMessage += "" & vbTab & "RowFilter：" & strRowFilter & vbCrLf
            strMessage += "" & vbTab & "その他コメント：" & strOther & vbCrLf
            strMessage += "" & vbTab & "SORT：" & strSort & vbCrLf

            objLog.LogFileWrite("SLY0100", "所得税検索：", strMessage, "給与君ログ" & Now.ToString("yyyyMM") & ".dat")
        End If

        decRet = dec控除額

        Return decRet

    End Function

    ''' <summary>
    ''' 所得税を取得する
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Get_源泉徴収税額2016(ByVal dec課税対象額 As Decimal, ByVal bln配偶者 As Boolean, ByVal int扶養等人数 As Integer, ByVal int源泉徴収種別 As EN_源泉所得税種別, ByVal dec前月控除後給与 As Decimal) As Decimal
        ' Salary 甲 here has three bands above the table's 1,010,000 threshold: 33.693 percent up
        ' to 1,720,000, 40.84 percent up to 3,560,000, and 45.945 percent beyond. The table filter
        ' stops at 3,560,000.
        Dim decRet As Decimal = Nothing
        Dim dec控除額 As Decimal = 0
        Dim strRowFilter As String = String.Empty
        Dim strSort As String = String.Empty
        Dim strOther As String = String.Empty

        If m_Local.int給与種別 = EN_給与種別.en給与 Then
            Select Case int源泉徴収種別
                Case EN_源泉所得税種別.e甲欄
                    Dim dv As New DataView
                    dv.Table = m_Local.ds.Tables("別表2_甲欄")
                    If dec課税対象額 > 3560000 Then
                        dv.RowFilter = "以上<=3560000"
                        strRowFilter += "以上<=3560000"
                    Else
                        dv.RowFilter = "以上<=" & dec課税対象額
                        strRowFilter += "以上<=" & dec課税対象額
                    End If
                    dv.Sort = "以上 DESC,行No DESC"    '超えない
                    strSort += "以上 DESC,行No DESC"    '超えない

                    Dim strColumn As String = "扶養0"
                    Dim dec特定 As Decimal: dec特定 = 0
                    '7人以上の時の計算 7人以上であれば扶養7にて計算を行う
                    Select Case int扶養等人数
                        Case 0 To 7
                            strColumn = "扶養" & int扶養等人数
                        Case Else
                            strColumn = "扶養7"
                            dec特定 = (int扶養等人数 - 7) * 1610
                    End Select

                    If dv.Count > 0 Then
                        dec控除額 = CDbl(m_clsICF.ConvertDBNull(dv(0).Item(strColumn), 0)) - dec特定
                        If dec控除額 < 0 Then
                            dec控除額 = 0
                            strOther += "控除額がマイナスの為、０をセット"
                        End If
                    End If

                    If dec課税対象額 <= 1010000 Then
                        Exit Select
                    ElseIf dec課税対象額 > 1010000 AndAlso dec課税対象額 < 1720000 Then
                        ' For example, 1,100,000 adds 90,000 × 33.693 / 100 = 30,323.7 to the
                        ' table value before truncation.
                        dec控除額 += (dec課税対象額 - 1010000) * 33.693 / 100
                        dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                    ElseIf dec課税対象額 = 1720000 Then
                        Exit Select
                    ElseIf dec課税対象額 > 1720000 AndAlso dec課税対象額 < 3560000 Then
                        dec控除額 += (dec課税対象額 - 1720000) * 40.84 / 100
                        dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                    ElseIf dec課税対象額 = 3560000 Then
                        Exit Select
                    ElseIf dec課税対象額 > 3560000 Then
                        ' For example, 4,000,000 adds 440,000 × 45.945 / 100 = 202,158 to the
                        ' table value.
                        dec控除額 += (dec課税対象額 - 3560000) * 45.945 / 100
                        dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                    End If
                Case EN_源泉所得税種別.e乙欄
                    Dim dv2 As New DataView
                    dv2.Table = m_Local.ds.Tables("別表2_乙欄")
                    If dec課税対象額 > 1720000 Then
                        dv2.RowFilter = "以上<=1720000"
                        strRowFilter += "以上<=1720000"
                    Else
                        dv2.RowFilter = "以上<=" & dec課税対象額
                        strRowFilter += "以上<=" & dec課税対象額
                    End If
                    dv2.Sort = "以上 DESC,行No DESC"    '超えない
                    strSort = "以上 DESC,行No DESC"    '超えない

                    If dv2.Count > 0 Then
                        dec控除額 = CDec(m_clsICF.ConvertDBNull(dv2(0).Item("金額"), 0))
                    End If

                    If dec課税対象額 < 88000 Then
                        dec控除額 = CDec(m_clsICF.Calc_端数処理(dec課税対象額 * 3.063 / 100, cls_PelnotraCommonFunction.端数処理.切捨))
                    ElseIf dec課税対象額 > 1010000 AndAlso dec課税対象額 < 1720000 Then
                        ' 乙 pay between 1,010,000 and 1,720,000 adds 40.84 percent of the excess
                        ' over 1,010,000. Above 1,720,000 it adds 45.945 percent of the excess
                        ' over 1,720,000.
                        dec控除額 += (dec課税対象額 - 1010000) * 40.84 / 100
                        dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                    ElseIf dec課税対象額 > 1720000 Then
                        dec控除額 += (dec課税対象額 - 1720000) * 45.945 / 100
                        dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                    End If

                    If int扶養等人数 > 0 Then
                        Dim dec控除 As Decimal = CType(1610 * int扶養等人数, Decimal)

                        If dec控除 < dec控除額 Then
                            dec控除額 -= dec控除
                        Else
                            dec控除額 = 0
                        End If
                    End If

                Case EN_源泉所得税種別.e計算しない
                    dec控除額 = 0
            End Select
        Else
            '賞与で.前月控除後給与がない場合 又は　課税対象額が前月控除後給与の１０倍より大きい場合給与計算
            If dec前月控除後給与 <= 0 Or (dec課税対象額 > (dec前月控除後給与 * 10)) Then

                ' Salary kind is set only for the recursive call and restored to bonus after it.
                m_Local.int給与種別 = EN_給与種別.en給与

                dec控除額 = Get_源泉徴収税額2016(dec課税対象額, bln配偶者, int扶養等人数, int源泉徴収種別, dec前月控除後給与)

                m_Local.int給与種別 = EN_給与種別.en賞与

            Else
                Select Case int源泉徴収種別
                    Case EN_源泉所得税種別.e甲欄
                        Dim dv3 As New DataView
                        dv3.Table = m_Local.ds.Tables("甲欄")

                        '(2012/12まで)配偶者があるかないかは、引かれている控除額が配偶者37000控除なのか否かで判断する
                        Dim strColumn2 As String = ""

                        '(2013/1から)配偶者は従来の所得控除額の増額に代えて居住者本人の所得金額等に応じた「配偶者特別控除額」を設ける
                        'ただし、配偶者特別控除が36万円控除でこの場合配偶者控除とは異なり１人とみなす
                        'ここで計数表を切り分ける
                        'ここでは扶養をつけておく

                        '扶養人数7人以上の場合は7人扱いとする
                        Select Case int扶養等人数
                            Case 0
                                strColumn2 = "扶養0"
                            Case 1
                                strColumn2 = "扶養1"
                            Case 2
                                strColumn2 = "扶養2"
                            Case 3
                                strColumn2 = "扶養3"
                            Case 4
                                strColumn2 = "扶養4"
                            Case 5
                                strColumn2 = "扶養5"
                            Case 6
                                strColumn2 = "扶養6"
                            Case Else
                                strColumn2 = "扶養7"
                        End Select

                        ' The same bonus lookup as 2017: pick the highest threshold not above the
                        ' previous month's pay in the column for the dependent count, then apply
                        ' that row's rate to the whole bonus.
                        dv3.RowFilter = strColumn2 & "<=" & dec前月控除後給与  'あたい未満
                        strRowFilter += strColumn2 & "<" & dec前月控除後給与  'あたい未満
                        dv3.Sort = strColumn2 & " DESC"     'カラムの降順にソート
                        strSort += strColumn2 & " DESC"     'カラムの降順にソート
                        If dv3.Count > 0 Then
                            'メンセン入力の場合、計算式が「率÷100」ではなく、データを修正する
                            'ここでは強制的に計算式で処理を続行します
                            If Val(dv3(0).Item("率").ToString) > 0 Then
                                dec控除額 = dec課税対象額 * (dv3(0).Item("率") / 100)
                                dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                            End If
                        End If
                    Case EN_源泉所得税種別.e乙欄
                        Dim dv4 As New DataView

                        dv4.Table = m_Local.ds.Tables("乙欄")
                        Dim strColumn3 As String = "金額"

                        dv4.RowFilter = strColumn3 & "<=" & dec前月控除後給与
                        strRowFilter += strColumn3 & "<" & dec前月控除後給与

                        dv4.Sort = strColumn3 & " DESC"    'カラム降順にソート
                        strSort += strColumn3 & " DESC"    'カラム降順にソート
                        If dv4.Count > 0 Then
                            'メンセン入力の場合、計算式が「率÷100」ではなく、データを修正する
                            'ここでは強制的に計算式で処理を続行します
                            If Val(dv4(0).Item("率").ToString) > 0 Then
                                dec控除額 = dec課税対象額 * (dv4(0).Item("率") / 100)
                                dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                            End If
                        End If
                    Case EN_源泉所得税種別.e計算しない
                        dec控除額 = 0
                End Select
            End If
        End If

        If dec控除額 = 0 Then

            Dim objLog As New cls_Log
            objLog.FilePath = Environ("SystemDrive") & "\pellalin\給与\"

            Dim strMessage As String = String.Empty
            strMessage = "◆所得税の計算処理（Get_源泉徴収税額)で所得した税額が０円でした" & vbCrLf
            strMessage += "" & vbTab & "控除額：" & dec控除額 & vbCrLf
            strMessage += "" & vbTab & "課税対象額：" & dec課税対象額 & vbCrLf
            strMessage += "" & vbTab & "配偶者：" & bln配偶者 & vbCrLf
            strMessage += "" & vbTab & "扶養等人数：" & int扶養等人数 & vbCrLf
            strMessage += "" & vbTab & "源泉徴収種別：" & int源泉徴収種別 & vbCrLf
            strMessage += "" & vbTab & "前月控除後給与：" & dec前月控除後給与 & vbCrLf
            strMessage += "" & vbTab & "給与種別：" & m_Local.int給与種別 & vbCrLf
            strMessage += "" & vbTab & "RowFilter：" & strRowFilter & vbCrLf
            strMessage += "" & vbTab & "その他コメント：" & strOther & vbCrLf
            strMessage += "" & vbTab & "SORT：" & strSort & vbCrLf

            objLog.LogFileWrite("SLY0100", "所得税検索：", strMessage, "給与君ログ" & Now.ToString("yyyyMM") & ".dat")
        End If

        decRet = dec控除額

        Return decRet

    End Function

    ''' <summary>
    ''' 所得税を取得する
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Get_源泉徴収税額2015(ByVal dec課税対象額 As Decimal, ByVal bln配偶者 As Boolean, ByVal int扶養等人数 As Integer, ByVal int源泉徴収種別 As EN_源泉所得税種別, ByVal dec前月控除後給与 As Decimal) As Decimal
        ' Salary 甲 here adds a 32.1615 percent band between 1,010,000 and 1,250,000, then 33.693
        ' percent to 1,740,000, 40.84 percent to 3,570,000, and 45.945 percent beyond. The table
        ' filter stops at 3,570,000.
        Dim decRet As Decimal = Nothing
        Dim dec控除額 As Decimal = 0
        Dim strRowFilter As String = String.Empty
        Dim strSort As String = String.Empty
        Dim strOther As String = String.Empty

        If m_Local.int給与種別 = EN_給与種別.en給与 Then
            Select Case int源泉徴収種別
                Case EN_源泉所得税種別.e甲欄
                    Dim dv As New DataView
                    dv.Table = m_Local.ds.Tables("別表2_甲欄")
                    If dec課税対象額 > 3570000 Then
                        dv.RowFilter = "以上<=3570000"
                        strRowFilter += "以上<=3570000"
                    Else
                        dv.RowFilter = "以上<=" & dec課税対象額
                        strRowFilter += "以上<=" & dec課税対象額
                    End If
                    dv.Sort = "以上 DESC,行No DESC"    '超えない
                    strSort += "以上 DESC,行No DESC"    '超えない

                    Dim strColumn As String = "扶養0"
                    Dim dec特定 As Decimal: dec特定 = 0
                    '7人以上の時の計算 7人以上であれば扶養7にて計算を行う
                    Select Case int扶養等人数
                        Case 0 To 7
                            strColumn = "扶養" & int扶養等人数
                        Case Else
                            strColumn = "扶養7"
                            dec特定 = (int扶養等人数 - 7) * 1610
                    End Select

                    If dv.Count > 0 Then
                        dec控除額 = CDbl(m_clsICF.ConvertDBNull(dv(0).Item(strColumn), 0)) - dec特定
                        If dec控除額 < 0 Then
                            dec控除額 = 0
                            strOther += "控除額がマイナスの為、０をセット"
                        End If
                    End If

                    If dec課税対象額 <= 1010000 Then
                        Exit Select
                    ElseIf dec課税対象額 > 1010000 AndAlso dec課税対象額 < 1250000 Then
                        ' For example, 1,100,000 adds 90,000 × 32.1615 / 100 = 28,945.35 to the
                        ' table value, and the sum is truncated.
                        dec控除額 += (dec課税対象額 - 1010000) * 32.1615 / 100
                        dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                    ElseIf dec課税対象額 = 1250000 Then
                        Exit Select
                    ElseIf dec課税対象額 > 1250000 AndAlso dec課税対象額 < 1740000 Then
                        dec控除額 += (dec課税対象額 - 1250000) * 33.693 / 100
                        dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                    ElseIf dec課税対象額 = 1740000 Then
                        Exit Select
                    ElseIf dec課税対象額 > 1740000 AndAlso dec課税対象額 < 3570000 Then
                        dec控除額 += (dec課税対象額 - 1740000) * 40.84 / 100
                        dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                    ElseIf dec課税対象額 = 3570000 Then
                        Exit Select
                    ElseIf dec課税対象額 > 3570000 Then
                        dec控除額 += (dec課税対象額 - 3570000) * 45.945 / 100
                        dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                    End If
                Case EN_源泉所得税種別.e乙欄
                    Dim dv2 As New DataView
                    dv2.Table = m_Local.ds.Tables("別表2_乙欄")
                    If dec課税対象額 > 1760000 Then
                        ' The 乙 filter here uses a strict bound below 1,760,000, so a row whose 以上
                        ' is exactly 1,760,000 is excluded for larger pay.
                        dv2.RowFilter = "以上<1760000"
                        strRowFilter += "以上<1760000"
                    Else
                        dv2.RowFilter = "以上<=" & dec課税対象額
                        strRowFilter += "以上<=" & dec課税対象額
                    End If
                    dv2.Sort = "以上 DESC,行No DESC"    '超えない
                    strSort = "以上 DESC,行No DESC"    '超えない

                    If dv2.Count > 0 Then
                        dec控除額 = CDec(m_clsICF.ConvertDBNull(dv2(0).Item("金額"), 0))
                    End If

                    If dec課税対象額 < 88000 Then
                        dec控除額 = CDec(m_clsICF.Calc_端数処理(dec課税対象額 * 3.063 / 100, cls_PelnotraCommonFunction.端数処理.切捨))
                    ElseIf dec課税対象額 > 1010000 AndAlso dec課税対象額 < 1250000 Then
                        dec控除額 += (dec課税対象額 - 1010000) * 40.84 / 100
                        dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                    ElseIf dec課税対象額 >= 1250000 Then
                        ' At 1,250,000 and above the addition is 396,700 plus 40.84 percent of the
                        ' excess over 1,010,000. For example, 1,300,000 adds 396,700 + 118,436 =
                        ' 515,136 to the table value.
                        dec控除額 += 396700 + (dec課税対象額 - 1010000) * 40.84 / 100
                        dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                    End If

                    If int扶養等人数 > 0 Then
                        Dim dec控除 As Decimal = CType(1610 * int扶養等人数, Decimal)

                        If dec控除 < dec控除額 Then
                            dec控除額 -= dec控除
                        Else
                            dec控除額 = 0
                        End If
                    End If

                Case EN_源泉所得税種別.e計算しない
                    dec控除額 = 0
            End Select
        Else
            '賞与で.前月控除後給与がない場合 又は　課税対象額が前月控除後給与の１０倍より大きい場合給与計算
            If dec前月控除後給与 <= 0 Or (dec課税対象額 > (dec前月控除後給与 * 10)) Then

                ' Salary kind is set only for the recursive call and restored afterwards.
                m_Local.int給与種別 = EN_給与種別.en給与

                dec控除額 = Get_源泉徴収税額2015(dec課税対象額, bln配偶者, int扶養等人数, int源泉徴収種別, dec前月控除後給与)

                m_Local.int給与種別 = EN_給与種別.en賞与

            Else
                Select Case int源泉徴収種別
                    Case EN_源泉所得税種別.e甲欄
                        Dim dv3 As New DataView
                        dv3.Table = m_Local.ds.Tables("甲欄")

                        '(2012/12まで)配偶者があるかないかは、引かれている控除額が配偶者37000控除なのか否かで判断する
                        Dim strColumn2 As String = ""

                        '(2013/1から)配偶者は従来の所得控除額の増額に代えて居住者本人の所得金額等に応じた「配偶者特別控除額」を設ける
                        'ただし、配偶者特別控除が36万円控除でこの場合配偶者控除とは異なり１人とみなす
                        'ここで計数表を切り分ける
                        'ここでは扶養をつけておく

                        '扶養人数7人以上の場合は7人扱いとする
                        Select Case int扶養等人数
                            Case 0
                                strColumn2 = "扶養0"
                            Case 1
                                strColumn2 = "扶養1"
                            Case 2
                                strColumn2 = "扶養2"
                            Case 3
                                strColumn2 = "扶養3"
                            Case 4
                                strColumn2 = "扶養4"
                            Case 5
                                strColumn2 = "扶養5"
                            Case 6
                                strColumn2 = "扶養6"
                            Case Else
                                strColumn2 = "扶養7"
                        End Select

                        ' The highest threshold not above the previous month's pay selects the
                        ' rate row, sorted by the chosen dependent column alone.
                        dv3.RowFilter = strColumn2 & "<=" & dec前月控除後給与  'あたい未満
                        strRowFilter += strColumn2 & "<" & dec前月控除後給与  'あたい未満
                        dv3.Sort = strColumn2 & " DESC"     'カラムの降順にソート
                        strSort += strColumn2 & " DESC"     'カラムの降順にソート
                        If dv3.Count > 0 Then
                            'メンセン入力の場合、計算式が「率÷100」ではなく、データを修正する
                            'ここでは強制的に計算式で処理を続行します
                            If Val(dv3(0).Item("率").ToString) > 0 Then
                                dec控除額 = dec課税対象額 * (dv3(0).Item("率") / 100)
                                dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                            End If
                        End If
                    Case EN_源泉所得税種別.e乙欄
                        Dim dv4 As New DataView

                        dv4.Table = m_Local.ds.Tables("乙欄")
                        Dim strColumn3 As String = "金額"

                        dv4.RowFilter = strColumn3 & "<=" & dec前月控除後給与
                        strRowFilter += strColumn3 & "<" & dec前月控除後給与

                        dv4.Sort = strColumn3 & " DESC"    'カラム降順にソート
                        strSort += strColumn3 & " DESC"    'カラム降順にソート
                        If dv4.Count > 0 Then
                            'メンセン入力の場合、計算式が「率÷100」ではなく、データを修正する
                            'ここでは強制的に計算式で処理を続行します
                            If Val(dv4(0).Item("率").ToString) > 0 Then
                                dec控除額 = dec課税対象額 * (dv4(0).Item("率") / 100)
                                dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                            End If
                        End If
                    Case EN_源泉所得税種別.e計算しない
                        dec控除額 = 0
                End Select
            End If
        End If

        If dec控除額 = 0 Then

            Dim objLog As New cls_Log
            objLog.FilePath = Environ("SystemDrive") & "\pellalin\給与\"

            Dim strMessage As String = String.Empty
            strMessage = "◆所得税の計算処理（Get_源泉徴収税額)で所得した税額が０円でした" & vbCrLf
            strMessage += "" & vbTab & "控除額：" & dec控除額 & vbCrLf
            strMessage += "" & vbTab & "課税対象額：" & dec課税対象額 & vbCrLf
            strMessage += "" & vbTab & "配偶者：" & bln配偶者 & vbCrLf
            strMessage += "" & vbTab & "扶養等人数：" & int扶養等人数 & vbCrLf
            strMessage += "" & vbTab & "源泉徴収種別：" & int源泉徴収種別 & vbCrLf
            strMessage += "" & vbTab & "前月控除後給与：" & dec前月控除後給与 & vbCrLf
            strMessage += "" & vbTab & "給与種別：" & m_Local.int給与種別 & vbCrLf
            strMessage += "" & vbTab & "RowFilter：" & strRowFilter & vbCrLf
            strMessage += "" & vbTab & "その他コメント：" & strOther & vbCrLf
            strMessage += "" & vbTab & "SORT：" & strSort & vbCrLf

            objLog.LogFileWrite("SLY0100", "所得税検索：", strMessage, "給与君ログ" & Now.ToString("yyyyMM") & ".dat")
        End If

        decRet = dec控除額

        Return decRet

    End Function

    ''' <summary>
    ''' 所得税を取得する
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Get_源泉徴収税額2013(ByVal dec課税対象額 As Decimal, ByVal bln配偶者 As Boolean, ByVal int扶養等人数 As Integer, ByVal int源泉徴収種別 As EN_源泉所得税種別, ByVal dec前月控除後給与 As Decimal) As Decimal
        ' Salary 甲 here reads the table up to 1,760,000 and adds three bands: 32.1615 percent to
        ' 1,250,000, 33.693 percent to 1,740,000, and 40.84 percent of the excess over 1,740,000
        ' with no upper band.
        Dim decRet As Decimal = Nothing
        Dim dec控除額 As Decimal = 0
        Dim strRowFilter As String = String.Empty
        Dim strSort As String = String.Empty
        Dim strOther As String = String.Empty

        If m_Local.int給与種別 = EN_給与種別.en給与 Then
            Select Case int源泉徴収種別
                Case EN_源泉所得税種別.e甲欄
                    Dim dv As New DataView
                    dv.Table = m_Local.ds.Tables("別表2_甲欄")
                    If dec課税対象額 > 1760000 Then
                        dv.RowFilter = "以上<=1760000"
                        strRowFilter += "以上<=1760000"
                    Else
                        dv.RowFilter = "以上<=" & dec課税対象額
                        strRowFilter += "以上<=" & dec課税対象額
                    End If
                    dv.Sort = "以上 DESC,行No DESC"    '超えない
                    strSort += "以上 DESC,行No DESC"    '超えない

                    Dim strColumn As String = "扶養0"
                    Dim dec特定 As Decimal: dec特定 = 0
                    '7人以上の時の計算 7人以上であれば扶養7にて計算を行う
                    Select Case int扶養等人数
                        Case 0 To 7
                            strColumn = "扶養" & int扶養等人数
                        Case Else
                            strColumn = "扶養7"
                            dec特定 = (int扶養等人数 - 7) * 1610
                    End Select

                    If dv.Count > 0 Then
                        dec控除額 = CDbl(m_clsICF.ConvertDBNull(dv(0).Item(strColumn), 0)) - dec特定
                        If dec控除額 < 0 Then
                            dec控除額 = 0
                            strOther += "控除額がマイナスの為、０をセット"
                        End If
                    End If

                    If dec課税対象額 <= 1010000 Then
                        Exit Select
                    ElseIf dec課税対象額 > 1010000 AndAlso dec課税対象額 < 1250000 Then
                        dec控除額 += (dec課税対象額 - 1010000) * 32.1615 / 100
                        dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                    ElseIf dec課税対象額 = 1250000 Then
                        Exit Select
                    ElseIf dec課税対象額 > 1250000 AndAlso dec課税対象額 < 1740000 Then
                        dec控除額 += (dec課税対象額 - 1250000) * 33.693 / 100
                        dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                    ElseIf dec課税対象額 = 1740000 Then
                        Exit Select
                    ElseIf dec課税対象額 > 1740000 Then
                        ' For example, 2,000,000 adds 260,000 × 40.84 / 100 = 106,184 to the table
                        ' value, then truncates.
                        dec控除額 += (dec課税対象額 - 1740000) * 40.84 / 100
                        dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                    End If
                Case EN_源泉所得税種別.e乙欄
                    Dim dv2 As New DataView
                    dv2.Table = m_Local.ds.Tables("別表2_乙欄")
                    If dec課税対象額 > 1760000 Then
                        dv2.RowFilter = "以上<1760000"
                        strRowFilter += "以上<1760000"
                    Else
                        dv2.RowFilter = "以上<=" & dec課税対象額
                        strRowFilter += "以上<=" & dec課税対象額
                    End If
                    dv2.Sort = "以上 DESC,行No DESC"    '超えない
                    strSort = "以上 DESC,行No DESC"    '超えない

                    If dv2.Count > 0 Then
                        dec控除額 = CDec(m_clsICF.ConvertDBNull(dv2(0).Item("金額"), 0))
                    End If

                    If dec課税対象額 < 88000 Then
                        dec控除額 = CDec(m_clsICF.Calc_端数処理(dec課税対象額 * 3.063 / 100, cls_PelnotraCommonFunction.端数処理.切捨))
                    ElseIf dec課税対象額 > 1010000 AndAlso dec課税対象額 < 1250000 Then
                        dec控除額 += (dec課税対象額 - 1010000) * 40.84 / 100
                        dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                    ElseIf dec課税対象額 >= 1250000 Then
                        ' The same 乙 formula as 2015: 396,700 plus 40.84 percent of the excess
                        ' over 1,010,000 for pay of 1,250,000 or more.
                        dec控除額 += 396700 + (dec課税対象額 - 1010000) * 40.84 / 100
                        dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                    End If

                    If int扶養等人数 > 0 Then
                        Dim dec控除 As Decimal = CType(1610 * int扶養等人数, Decimal)

                        If dec控除 < dec控除額 Then
                            dec控除額 -= dec控除
                        Else
                            dec控除額 = 0
                        End If
                    End If

                Case EN_源泉所得税種別.e計算しない
                    dec控除額 = 0
            End Select
        Else
            '賞与で.前月控除後給与がない場合 又は　課税対象額が前月控除後給与の１０倍より大きい場合給与計算
            If dec前月控除後給与 <= 0 Or (dec課税対象額 > (dec前月控除後給与 * 10)) Then

                ' Salary kind is set only for the recursive call and restored to bonus afterwards.
                m_Local.int給与種別 = EN_給与種別.en給与

                dec控除額 = Get_源泉徴収税額2013(dec課税対象額, bln配偶者, int扶養等人数, int源泉徴収種別, dec前月控除後給与)

                m_Local.int給与種別 = EN_給与種別.en賞与

            Else
                Select Case int源泉徴収種別
                    Case EN_源泉所得税種別.e甲欄
                        Dim dv3 As New DataView
                        dv3.Table = m_Local.ds.Tables("甲欄")

                        '(2012/12まで)配偶者があるかないかは、引かれている控除額が配偶者37000控除なのか否かで判断する
                        Dim strColumn2 As String = ""

                        '(2013/1から)配偶者は従来の所得控除額の増額に代えて居住者本人の所得金額等に応じた「配偶者特別控除額」を設ける
                        'ただし、配偶者特別控除が36万円控除でこの場合配偶者控除とは異なり１人とみなす
                        'ここで計数表を切り分ける
                        'ここでは扶養をつけておく

                        '扶養人数7人以上の場合は7人扱いとする
                        Select Case int扶養等人数
                            Case 0
                                strColumn2 = "扶養0"
                            Case 1
                                strColumn2 = "扶養1"
                            Case 2
                                strColumn2 = "扶養2"
                            Case 3
                                strColumn2 = "扶養3"
                            Case 4
                                strColumn2 = "扶養4"
                            Case 5
                                strColumn2 = "扶養5"
                            Case 6
                                strColumn2 = "扶養6"
                            Case Else
                                strColumn2 = "扶養7"
                        End Select

                        ' The bonus 甲 lookup uses the highest threshold not above the previous
                        ' month's pay in the dependent column and applies its rate to the whole
                        ' bonus.
                        dv3.RowFilter = strColumn2 & "<=" & dec前月控除後給与  'あたい未満
                        strRowFilter += strColumn2 & "<" & dec前月控除後給与  'あたい未満
                        dv3.Sort = strColumn2 & " DESC"     'カラムの降順にソート
                        strSort += strColumn2 & " DESC"     'カラムの降順にソート
                        If dv3.Count > 0 Then
                            'メンセン入力の場合、計算式が「率÷100」ではなく、データを修正する
                            'ここでは強制的に計算式で処理を続行します
                            If Val(dv3(0).Item("率").ToString) > 0 Then
                                dec控除額 = dec課税対象額 * (dv3(0).Item("率") / 100)
                                dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                            End If
                        End If
                    Case EN_源泉所得税種別.e乙欄
                        Dim dv4 As New DataView

                        dv4.Table = m_Local.ds.Tables("乙欄")
                        Dim strColumn3 As String = "金額"

                        dv4.RowFilter = strColumn3 & "<=" & dec前月控除後給与
                        strRowFilter += strColumn3 & "<" & dec前月控除後給与

                        dv4.Sort = strColumn3 & " DESC"    'カラム降順にソート
                        strSort += strColumn3 & " DESC"    'カラム降順にソート
                        If dv4.Count > 0 Then
                            'メンセン入力の場合、計算式が「率÷100」ではなく、データを修正する
                            'ここでは強制的に計算式で処理を続行します
                            If Val(dv4(0).Item("率").ToString) > 0 Then
                                dec控除額 = dec課税対象額 * (dv4(0).Item("率") / 100)
                                dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                            End If
                        End If
                    Case EN_源泉所得税種別.e計算しない
                        dec控除額 = 0
                End Select
            End If
        End If

        If dec控除額 = 0 Then

            Dim objLog As New cls_Log
            objLog.FilePath = Environ("SystemDrive") & "\pellalin\給与\"

            Dim strMessage As String = String.Empty
            strMessage = "◆所得税の計算処理（Get_源泉徴収税額)で所得した税額が０円でした" & vbCrLf
            strMessage += "" & vbTab & "控除額：" & dec控除額 & vbCrLf
            strMessage += "" & vbTab & "課税対象額：" & dec課税対象額 & vbCrLf
            strMessage += "" & vbTab & "配偶者：" & bln配偶者 & vbCrLf
            strMessage += "" & vbTab & "扶養等人数：" & int扶養等人数 & vbCrLf
            strMessage += "" & vbTab & "源泉徴収種別：" & int源泉徴収種別 & vbCrLf
            strMessage += "" & vbTab & "前月控除後給与：" & dec前月控除後給与 & vbCrLf
            strMessage += "" & vbTab & "給与種別：" & m_Local.int給与種別 & vbCrLf
            strMessage += "" & vbTab & "RowFilter：" & strRowFilter & vbCrLf
            strMessage += "" & vbTab & "その他コメント：" & strOther & vbCrLf
            strMessage += "" & vbTab & "SORT：" & strSort & vbCrLf

            objLog.LogFileWrite("SLY0100", "所得税検索：", strMessage, "給与君ログ" & Now.ToString("yyyyMM") & ".dat")
        End If

        decRet = dec控除額

        Return decRet

    End Function
    ''' <summary>
    ''' 所得税を取得する
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Get_源泉徴収税額2010(ByVal dec課税対象額 As Decimal, ByVal bln配偶者 As Boolean, ByVal int扶養等人数 As Integer, ByVal int源泉徴収種別 As EN_源泉所得税種別, ByVal dec前月控除後給与 As Decimal) As Decimal
        ' The oldest variant. Each dependent beyond seven, and each 乙 dependent, is worth 1580
        ' instead of 1610, ties between bands are not broken by 行No, and the band additions are
        ' not truncated afterwards, so the result can carry a fraction.
        Dim decRet As Decimal = Nothing
        Dim dec控除額 As Decimal = 0
        Dim strRowFilter As String = String.Empty
        Dim strSort As String = String.Empty
        Dim strOther As String = String.Empty

        If m_Local.int給与種別 = EN_給与種別.en給与 Then
            Select Case int源泉徴収種別
                Case EN_源泉所得税種別.e甲欄
                    Dim dv As New DataView
                    dv.Table = m_Local.ds.Tables("別表2_甲欄")
                    If dec課税対象額 > 1760000 Then
                        dv.RowFilter = "以上<=1760000"
                        strRowFilter += "以上<=1760000"
                    Else
                        dv.RowFilter = "以上<=" & dec課税対象額
                        strRowFilter += "以上<=" & dec課税対象額
                    End If
                    dv.Sort = "以上 DESC"    '超えない
                    strSort += "以上 DESC"    '超えない

                    Dim strColumn As String = "扶養0"
                    Dim dec特定 As Decimal: dec特定 = 0
                    '7人以上の時の計算 7人以上であれば扶養7にて計算を行う
                    Select Case int扶養等人数
                        Case 0 To 7
                            strColumn = "扶養" & int扶養等人数
                        Case Else
                            strColumn = "扶養7"
                            ' Beyond seven dependents, 1580 is subtracted per extra person. For
                            ' example, ten dependents subtract 4,740 from the 扶養7 value.
                            dec特定 = (int扶養等人数 - 7) * 1580
                    End Select

                    If dv.Count > 0 Then
                        dec控除額 = CDbl(m_clsICF.ConvertDBNull(dv(0).Item(strColumn), 0)) - dec特定
                        If dec控除額 < 0 Then
                            dec控除額 = 0
                            strOther += "控除額がマイナスの為、０をセット"
                        End If
                    End If

                    ' The first matching Case wins. Exactly 1,010,000 or 1,760,000 keeps the table
                    ' value, anything above 1,760,000 adds 38 percent of the excess over
                    ' 1,760,000, and pay between the two adds 31.5 percent of the excess over
                    ' 1,010,000.
                    Select Case dec課税対象額
                        Case 1010000, 1760000
                            Exit Select
                        Case Is > 1760000
                            ' For example, 2,000,000 adds 240,000 × 38 / 100 = 91,200 to the table
                            ' value.
                            dec控除額 += ((dec課税対象額 - 1760000) * 38) / 100
                        Case Is > 1010000
                            dec控除額 += (dec課税対象額 - 1010000) * 31.5 / 100
                    End Select
                Case EN_源泉所得税種別.e乙欄
                    Dim dv2 As New DataView
                    dv2.Table = m_Local.ds.Tables("別表2_乙欄")
                    If dec課税対象額 > 1760000 Then
                        dv2.RowFilter = "以上<1760000"
                        strRowFilter += "以上<1760000"
                    Else
                        dv2.RowFilter = "以上<=" & dec課税対象額
                        strRowFilter += "以上<=" & dec課税対象額
                    End If
                    dv2.Sort = "以上 DESC"    '超えない
                    strSort = "以上 DESC"    '超えない

                    If dv2.Count > 0 Then
                        dec控除額 = CDec(m_clsICF.ConvertDBNull(dv2(0).Item("金額"), 0))
                    End If

                    Select Case dec課税対象額
                        Case Is < 88000
                            ' Below 88,000 the 乙 tax is 3 percent of pay, truncated. For example,
                            ' 80,000 gives 2,400. Above 1,010,000, 38 percent of the excess is
                            ' added without truncation.
                            dec控除額 = CDec(m_clsICF.Calc_端数処理((dec課税対象額 * 3) / 100, cls_PelnotraCommonFunction.端数処理.切捨))
                        Case Is > 1010000
                            dec控除額 += ((dec課税対象額 - 1010000) * 38) / 100
                    End Select
                    If int扶養等人数 > 0 Then
                        ' The per-dependent reduction is 1580 in this version, and the tax is
                        ' floored at 0 when the reduction is equal or larger.
                        Dim dec控除 As Decimal = CType(1580 * int扶養等人数, Decimal)

                        If dec控除 < dec控除額 Then
                            dec控除額 -= dec控除
                        Else
                            dec控除額 = 0
                        End If
                    End If

                Case EN_源泉所得税種別.e計算しない
                    dec控除額 = 0
            End Select
        Else
            '賞与で.前月控除後給与がない場合 又は　課税対象額が前月控除後給与の１０倍より大きい場合給与計算
            If dec前月控除後給与 <= 0 Or (dec課税対象額 > (dec前月控除後給与 * 10)) Then

                ' Salary kind is set only for the recursive call and restored to bonus afterwards.
                m_Local.int給与種別 = EN_給与種別.en給与

                dec控除額 = Get_源泉徴収税額2010(dec課税対象額, bln配偶者, int扶養等人数, int源泉徴収種別, dec前月控除後給与)

                m_Local.int給与種別 = EN_給与種別.en賞与

            Else
                Select Case int源泉徴収種別
                    Case EN_源泉所得税種別.e甲欄
                        Dim dv3 As New DataView
                        dv3.Table = m_Local.ds.Tables("甲欄")

                        '(2012/12まで)配偶者があるかないかは、引かれている控除額が配偶者37000控除なのか否かで判断する
                        Dim strColumn2 As String = ""

                        '(2013/1から)配偶者は従来の所得控除額の増額に代えて居住者本人の所得金額等に応じた「配偶者特別控除額」を設ける
                        'ただし、配偶者特別控除が36万円控除でこの場合配偶者控除とは異なり１人とみなす
                        'ここで計数表を切り分ける
                        'ここでは扶養をつけておく

                        '扶養人数7人以上の場合は7人扱いとする
                        Select Case int扶養等人数
                            Case 0
                                strColumn2 = "扶養0"
                            Case 1
                                strColumn2 = "扶養1"
                            Case 2
                                strColumn2 = "扶養2"
                            Case 3
                                strColumn2 = "扶養3"
                            Case 4
                                strColumn2 = "扶養4"
                            Case 5
                                strColumn2 = "扶養5"
                            Case 6
                                strColumn2 = "扶養6"
                            Case Else
                                strColumn2 = "扶養7"
                        End Select

                        ' This version uses a strict less-than filter, so a threshold equal to the
                        ' previous month's pay is excluded and the next lower row is chosen.
                        dv3.RowFilter = strColumn2 & "<" & dec前月控除後給与
                        strRowFilter += strColumn2 & "<" & dec前月控除後給与
                        dv3.Sort = strColumn2 & " DESC"     'カラムの降順にソート
                        strSort += strColumn2 & " DESC"     'カラムの降順にソート
                        If dv3.Count > 0 Then
                            'メンセン入力の場合、計算式が「率÷100」ではなく、データを修正する
                            'ここでは強制的に計算式で処理を続行します
                            If Val(dv3(0).Item("率").ToString) > 0 Then
                                dec控除額 = dec課税対象額 * (dv3(0).Item("率") / 100)
                                dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                            End If
                        End If
                    Case EN_源泉所得税種別.e乙欄
                        Dim dv4 As New DataView

                        dv4.Table = m_Local.ds.Tables("乙欄")
                        Dim strColumn3 As String = "金額"

                        ' Strict less-than here as well: only 乙 rows whose amount is below the
                        ' previous month's pay qualify.
                        dv4.RowFilter = strColumn3 & "<" & dec前月控除後給与
                        strRowFilter += strColumn3 & "<" & dec前月控除後給与

                        dv4.Sort = strColumn3 & " DESC"    'カラム降順にソート
                        strSort += strColumn3 & " DESC"    'カラム降順にソート
                        If dv4.Count > 0 Then
                            'メンセン入力の場合、計算式が「率÷100」ではなく、データを修正する
                            'ここでは強制的に計算式で処理を続行します
                            If Val(dv4(0).Item("率").ToString) > 0 Then
                                dec控除額 = dec課税対象額 * (dv4(0).Item("率") / 100)
                                dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                            End If
                        End If
                    Case EN_源泉所得税種別.e計算しない
                        dec控除額 = 0
                End Select
            End If
        End If

        If dec控除額 = 0 Then

            Dim objLog As New cls_Log
            objLog.FilePath = Environ("SystemDrive") & "\pellalin\給与\"

            Dim strMessage As String = String.Empty
            strMessage = "◆所得税の計算処理（Get_源泉徴収税額)で所得した税額が０円でした" & vbCrLf
            strMessage += "" & vbTab & "控除額：" & dec控除額 & vbCrLf
            strMessage += "" & vbTab & "課税対象額：" & dec課税対象額 & vbCrLf
            strMessage += "" & vbTab & "配偶者：" & bln配偶者 & vbCrLf
            strMessage += "" & vbTab & "扶養等人数：" & int扶養等人数 & vbCrLf
            strMessage += "" & vbTab & "源泉徴収種別：" & int源泉徴収種別 & vbCrLf
            strMessage += "" & vbTab & "前月控除後給与：" & dec前月控除後給与 & vbCrLf
            strMessage += "" & vbTab & "給与種別：" & m_Local.int給与種別 & vbCrLf
            strMessage += "" & vbTab & "RowFilter：" & strRowFilter & vbCrLf
            strMessage += "" & vbTab & "その他コメント：" & strOther & vbCrLf
            strMessage += "" & vbTab & "SORT：" & strSort & vbCrLf

            objLog.LogFileWrite("SLY0100", "所得税検索：", strMessage, "給与君ログ" & Now.ToString("yyyyMM") & ".dat")
        End If

        decRet = dec控除額

        Return decRet

    End Function

    ''' <summary>
    ''' Starts from a base of 380,000, adds a disability amount, then adds an age-based amount. Age
    ''' is counted at the calculation date and stays 0 when the birth date is 0 or does not parse.
    ''' For example, a non-spouse aged 20 with no disability gives 630,000, a spouse aged 72 gives
    ''' 480,000, and a live-in dependent with 特別障害者 aged 40 gives 1,130,000.
    ''' </summary>
    Public Function Get_扶養控除額2010(ByVal e配偶者 As EN_配偶者, ByVal int生年月日 As Integer, ByVal int計算日 As Integer, ByVal e同居 As cls_SLY.EN_同居FLGCD, Optional ByVal e障害者 As EN_障害者 = EN_障害者.なし) As Double
        Dim dblRet As Double = 380000
        ' Holds the age as text and starts at "0", so Val and CDbl below always see a number even
        ' without a birth date.
        Dim strNen As String = 0

        If int生年月日 <> 0 Then
            If IsDate(m_clsICF.ConvertLongDate(int生年月日)) = True Then
                strNen = m_clsICF.Get_年齢(m_clsICF.ConvertLongDate(int生年月日), cls_PelnotraCommonFunction.EN_年齢.年齢_歳のみ, m_clsICF.ConvertLongDate(int計算日))
            End If
        End If

        ' 特別障害者 adds 750,000 for any of the three living-together codes and 400,000 otherwise.
        ' 一般障害者 adds 270,000, and なし adds nothing.
        Select Case e障害者
            Case EN_障害者.特別障害者
                Select Case e同居
                    Case cls_SLY.EN_同居FLGCD.e同居_老親等
                        '特別障害＋同居
                        dblRet += 750000
                    Case cls_SLY.EN_同居FLGCD.e同居_老親以外
                        '特別障害＋同居
                        dblRet += 750000
                    Case cls_SLY.EN_同居FLGCD.e同居する
                        '特別障害＋同居
                        dblRet += 750000
                    Case Else
                        '特別障害
                        dblRet += 400000
                End Select
            Case EN_障害者.一般障害者
                '障害
                dblRet += 270000
        End Select

        If e配偶者 = EN_配偶者.配偶者 Then
            ' For a spouse, only age 70 and over adds 100,000.
            If CDbl(strNen) >= 70 Then
                dblRet += 100000
            End If
        Else
            ' Non-spouse ages 16 to 22 add 250,000. At 70 and over, the three living-together
            ' codes add 200,000 and any other code adds 100,000. Other ages keep the base.
            Select Case Val(strNen)
                Case 16 To 22
                    dblRet += 250000
                Case Is >= 70
                    Select Case e同居
                        Case cls_SLY.EN_同居FLGCD.e同居_老親等
                            dblRet += 200000
                        Case cls_SLY.EN_同居FLGCD.e同居_老親以外
                            dblRet += 200000
                        Case cls_SLY.EN_同居FLGCD.e同居する
                            dblRet += 200000
                        Case Else
                            dblRet += 100000
                    End Select
            End Select
        End If

        Return dblRet

    End Function

    ''' <summary>
    ''' Same outline as the 2010 version with different age rules. Ages up to 15 cancel the 380,000
    ''' base, 19 to 22 add 250,000, 16 to 18 and 23 to 69 keep the base, and 同居_老親以外 at 70 and over
    ''' adds 100,000.
    ''' </summary>
    Public Function Get_扶養控除額2011(ByVal e配偶者 As EN_配偶者, ByVal int生年月日 As Integer, ByVal int計算日 As Integer, ByVal e同居 As cls_SLY.EN_同居FLGCD, Optional ByVal e障害者 As EN_障害者 = EN_障害者.なし) As Double
        Dim dblRet As Double = 380000
        Dim strNen As String = 0

        If int生年月日 <> 0 Then
            If IsDate(m_clsICF.ConvertLongDate(int生年月日)) = True Then
                strNen = m_clsICF.Get_年齢(m_clsICF.ConvertLongDate(int生年月日), cls_PelnotraCommonFunction.EN_年齢.年齢_歳のみ, m_clsICF.ConvertLongDate(int計算日))
            End If
        End If

        Select Case e障害者
            Case EN_障害者.特別障害者
                Select Case e同居
                    Case cls_SLY.EN_同居FLGCD.e同居_老親等
                        '特別障害＋同居
                        dblRet += 750000
                    Case cls_SLY.EN_同居FLGCD.e同居_老親以外
                        '特別障害＋同居
                        dblRet += 750000
                    Case cls_SLY.EN_同居FLGCD.e同居する
                        '特別障害＋同居
                        dblRet += 750000
                    Case Else
                        '特別障害
                        dblRet += 400000
                End Select
            Case EN_障害者.一般障害者
                '障害
                dblRet += 270000
        End Select

        If e配偶者 = EN_配偶者.配偶者 Then
            If CDbl(strNen) >= 70 Then
                dblRet += 100000
            End If
        Else
            Select Case Val(strNen)
                Case 0 To 15
                    ' The disability amount is added before this subtraction. For example, a child
                    ' aged 10 with 一般障害者 gives 380,000 + 270,000 − 380,000 = 270,000, and without
                    ' disability 0.
                    dblRet -= 380000    '本来これは控除ではない考え
                Case 19 To 22
                    dblRet += 250000
                Case Is >= 70
                    Select Case e同居
                        Case cls_SLY.EN_同居FLGCD.e同居_老親等
                            dblRet += 200000
                        Case cls_SLY.EN_同居FLGCD.e同居_老親以外
                            ' At 70 and over, 同居_老親等 and 同居する add 200,000, while 同居_老親以外 and any
                            ' other code add 100,000.
                            dblRet += 100000
                        Case cls_SLY.EN_同居FLGCD.e同居する
                            dblRet += 200000
                        Case Else
                            dblRet += 100000
                    End Select
            End Select
        End If

        Return dblRet

    End Function

#End Region

#End Region

    ''' <summary>
    ''' Holds the limit amount from the last Get_配偶者特別控除 call. The setter lets callers replace it,
    ''' and the next call overwrites it again.
    ''' </summary>
    Public Property 配偶者特別控除額() As Decimal
        Get
            Return m_配偶者特別控除額
        End Get
        Set(ByVal Value As Decimal)
            m_配偶者特別控除額 = Value
        End Set
    End Property

    ''' <summary>
    ''' 配偶者控除区分
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property 配偶者控除区分() As EN_配偶者控除区分
        Get
            ' Category set by Get_配偶者特別控除. It starts as e無し on each call and may be upgraded to a
            ' disability category at the end of that call.
            Return m_Local.int配偶者控除区分Cd
        End Get
    End Property
    ''' <summary>
    ''' Resets the category and disability addition, picks a rule set by year, sets a category and a
    ''' limit amount from own and spouse income and int年齢, then applies the spouse's disability. It
    ''' returns True when a limit amount is set, when own income exceeds 10,000,000, or when a
    ''' disability level applies; otherwise it returns False.
    ''' </summary>
    Public Function Get_配偶者特別控除(ByVal int年 As Integer, ByVal int年齢 As Integer, ByVal dec本人合計所得 As Decimal, ByVal dec配偶者合計所得 As Decimal, ByVal e同居 As cls_SLY.EN_同居FLGCD,
                                 ByVal e障害者 As EN_障害者) As Boolean
        Dim bln1000万超 As Boolean = False
        '配偶者控除区分初期化
        m_Local.int配偶者控除区分Cd = EN_配偶者控除区分.e無し
        '扶養控除額初期化
        m_Local.int扶養控除 = 0
        Dim dec特定限度額 As Decimal = 0
        Select Case int年
            Case Is >= 2025
                ' From 2025 the spouse income limit is 580,000. With int年齢 70 or over the amounts
                ' are 480,000, 320,000 or 160,000 for own income up to 9,000,000, up to 9,500,000,
                ' or up to 10,000,000.
                If dec本人合計所得 <= 10000000 AndAlso dec配偶者合計所得 <= 580000 AndAlso 70 <= int年齢 Then
                    m_Local.int配偶者控除区分Cd = EN_配偶者控除区分.e配偶者控除_老人
                    Select Case dec本人合計所得
                        Case Is <= 9000000
                            dec特定限度額 = 480000
                        Case Is <= 9500000
                            dec特定限度額 = 320000
                        Case Else
                            dec特定限度額 = 160000
                    End Select
                ElseIf dec本人合計所得 <= 10000000 AndAlso dec配偶者合計所得 <= 580000 AndAlso int年齢 < 70 Then
                    m_Local.int配偶者控除区分Cd = EN_配偶者控除区分.e配偶者控除_一般
                    Select Case dec本人合計所得
                        Case Is <= 9000000
                            dec特定限度額 = 380000
                        Case Is <= 9500000
                            dec特定限度額 = 260000
                        Case Else
                            dec特定限度額 = 130000
                    End Select
                ElseIf dec本人合計所得 <= 10000000 AndAlso 580000 < dec配偶者合計所得 AndAlso dec配偶者合計所得 <= 950000 Then
                    m_Local.int配偶者控除区分Cd = EN_配偶者控除区分.e配偶者特別控除
                    Select Case dec本人合計所得
                        Case Is <= 9000000
                            dec特定限度額 = 380000
                        Case Is <= 9500000
                            dec特定限度額 = 260000
                        Case Else
                            dec特定限度額 = 130000
                    End Select
                ElseIf dec本人合計所得 <= 10000000 AndAlso 950000 < dec配偶者合計所得 AndAlso dec配偶者合計所得 <= 1330000 Then
                    m_Local.int配偶者控除区分Cd = EN_配偶者控除区分.e配偶者特別控除
                    Select Case dec本人合計所得
                        Case Is <= 9000000
                            Select Case dec配偶者合計所得
                                Case Is <= 950000
                                    dec特定限度額 = 380000
                                Case Is <= 1000000
                                    dec特定限度額 = 360000
                                Case Is <= 1050000
                                    dec特定限度額 = 310000
                                Case Is <= 1100000
                                    dec特定限度額 = 260000
                                Case Is <= 1150000
                                    dec特定限度額 = 210000
                                Case Is <= 1200000
                                    dec特定限度額 = 160000
                                Case Is <= 1250000
                                    dec特定限度額 = 110000
                                Case Is <= 1300000
                                    dec特定限度額 = 60000
                                Case Else
                                    dec特定限度額 = 30000
                            End Select
                        Case Is <= 9500000
                            Select Case dec配偶者合計所得
                                Case Is <= 950000
                                    dec特定限度額 = 260000
                                Case Is <= 1000000
                                    dec特定限度額 = 240000
                                Case Is <= 1050000
                                    dec特定限度額 = 210000
                                Case Is <= 1100000
                                    dec特定限度額 = 180000
                                Case Is <= 1150000
                                    dec特定限度額 = 140000
                                Case Is <= 1200000
                                    dec特定限度額 = 110000
                                Case Is <= 1250000
                                    dec特定限度額 = 80000
                                Case Is <= 1300000
                                    dec特定限度額 = 40000
                                Case Else
                                    dec特定限度額 = 20000
                            End Select
                        Case Else
                            Select Case dec配偶者合計所得
                                Case Is <= 950000
                                    dec特定限度額 = 130000
                                Case Is <= 1000000
                                    dec特定限度額 = 120000
                                Case Is <= 1050000
                                    dec特定限度額 = 110000
                                Case Is <= 1100000
                                    dec特定限度額 = 90000
                                Case Is <= 1150000
                                    dec特定限度額 = 70000
                                Case Is <= 1200000
                                    dec特定限度額 = 60000
                                Case Is <= 1250000
                                    dec特定限度額 = 40000
                                Case Is <= 1300000
                                    dec特定限度額 = 20000
                                Case Else
                                    dec特定限度額 = 10000
                            End Select
                    End Select
                ElseIf 10000000 < dec本人合計所得 Then
                    m_Local.int配偶者控除区分Cd = EN_配偶者控除区分.e1000万超
                    bln1000万超 = True
                End If
            Case Is >= 2020
                ' From 2020 to 2024 the spouse limits are 480,000, 950,000 and 1,330,000, with the
                ' same own-income tiers.
                If dec本人合計所得 <= 10000000 AndAlso dec配偶者合計所得 <= 480000 AndAlso 70 <= int年齢 Then
                    m_Local.int配偶者控除区分Cd = EN_配偶者控除区分.e配偶者控除_老人
                    Select Case dec本人合計所得
                        Case Is <= 9000000
                            dec特定限度額 = 480000
                        Case Is <= 9500000
                            dec特定限度額 = 320000
                        Case Else
                            dec特定限度額 = 160000
                    End Select
                ElseIf dec本人合計所得 <= 10000000 AndAlso dec配偶者合計所得 <= 480000 AndAlso int年齢 < 70 Then
                    m_Local.int配偶者控除区分Cd = EN_配偶者控除区分.e配偶者控除_一般
                    Select Case dec本人合計所得
                        Case Is <= 9000000
                            dec特定限度額 = 380000
                        Case Is <= 9500000
                            dec特定限度額 = 260000
                        Case Else
                            dec特定限度額 = 130000
                    End Select
                ElseIf dec本人合計所得 <= 10000000 AndAlso 480000 < dec配偶者合計所得 AndAlso dec配偶者合計所得 <= 950000 Then
                    m_Local.int配偶者控除区分Cd = EN_配偶者控除区分.e配偶者特別控除
                    Select Case dec本人合計所得
                        Case Is <= 9000000
                            dec特定限度額 = 380000
                        Case Is <= 9500000
                            dec特定限度額 = 260000
                        Case Else
                            dec特定限度額 = 130000
                    End Select
                ElseIf dec本人合計所得 <= 10000000 AndAlso 950000 < dec配偶者合計所得 AndAlso dec配偶者合計所得 <= 1330000 Then
                    m_Local.int配偶者控除区分Cd = EN_配偶者控除区分.e配偶者特別控除
                    Select Case dec本人合計所得
                        Case Is <= 9000000
                            ' For example, own 9,200,000 and spouse 1,020,000 fall in the
                            ' 9,500,000 tier at up to 1,050,000, giving 210,000.
                            Select Case dec配偶者合計所得
                                Case Is <= 1000000
                                    dec特定限度額 = 360000
                                Case Is <= 1050000
                                    dec特定限度額 = 310000
                                Case Is <= 1100000
                                    dec特定限度額 = 260000
                                Case Is <= 1150000
                                    dec特定限度額 = 210000
                                Case Is <= 1200000
                                    dec特定限度額 = 160000
                                Case Is <= 1250000
                                    dec特定限度額 = 110000
                                Case Is <= 1300000
                                    dec特定限度額 = 60000
                                Case Else
                                    dec特定限度額 = 30000
                            End Select
                        Case Is <= 9500000
                            Select Case dec配偶者合計所得
                                Case Is <= 1000000
                                    dec特定限度額 = 240000
                                Case Is <= 1050000
                                    dec特定限度額 = 210000
                                Case Is <= 1100000
                                    dec特定限度額 = 180000
                                Case Is <= 1150000
                                    dec特定限度額 = 140000
                                Case Is <= 1200000
                                    dec特定限度額 = 110000
                                Case Is <= 1250000
                                    dec特定限度額 = 80000
                                Case Is <= 1300000
                                    dec特定限度額 = 40000
                                Case Else
                                    dec特定限度額 = 20000
                            End Select
                        Case Else
                            Select Case dec配偶者合計所得
                                Case Is <= 1000000
                                    dec特定限度額 = 120000
                                Case Is <= 1050000
                                    dec特定限度額 = 110000
                                Case Is <= 1100000
                                    dec特定限度額 = 90000
                                Case Is <= 1150000
                                    dec特定限度額 = 70000
                                Case Is <= 1200000
                                    dec特定限度額 = 60000
                                Case Is <= 1250000
                                    dec特定限度額 = 40000
                                Case Is <= 1300000
                                    dec特定限度額 = 20000
                                Case Else
                                    dec特定限度額 = 10000
                            End Select
                    End Select
                ElseIf 10000000 < dec本人合計所得 Then
                    m_Local.int配偶者控除区分Cd = EN_配偶者控除区分.e1000万超
                    bln1000万超 = True
                End If
            Case Is >= 2018
                ' From 2018 to 2019 the spouse limits are 380,000, 850,000 and 1,230,000.
                If dec本人合計所得 <= 10000000 AndAlso dec配偶者合計所得 <= 380000 AndAlso 70 <= int年齢 Then
                    m_Local.int配偶者控除区分Cd = EN_配偶者控除区分.e配偶者控除_老人
                    Select Case dec本人合計所得
                        Case Is <= 9000000
                            dec特定限度額 = 480000
                        Case Is <= 9500000
                            dec特定限度額 = 320000
                        Case Else
                            dec特定限度額 = 160000
                    End Select
                ElseIf dec本人合計所得 <= 10000000 AndAlso dec配偶者合計所得 <= 380000 AndAlso int年齢 < 70 Then
                    m_Local.int配偶者控除区分Cd = EN_配偶者控除区分.e配偶者控除_一般
                    Select Case dec本人合計所得
                        Case Is <= 9000000
                            dec特定限度額 = 380000
                        Case Is <= 9500000
                            dec特定限度額 = 260000
                        Case Else
                            dec特定限度額 = 130000
                    End Select
                ElseIf dec本人合計所得 <= 10000000 AndAlso 380000 < dec配偶者合計所得 AndAlso dec配偶者合計所得 <= 850000 Then
                    m_Local.int配偶者控除区分Cd = EN_配偶者控除区分.e配偶者特別控除
                    Select Case dec本人合計所得
                        Case Is <= 9000000
                            dec特定限度額 = 380000
                        Case Is <= 9500000
                            dec特定限度額 = 260000
                        Case Else
                            dec特定限度額 = 130000
                    End Select
                ElseIf dec本人合計所得 <= 10000000 AndAlso 850000 < dec配偶者合計所得 AndAlso dec配偶者合計所得 <= 1230000 Then
                    m_Local.int配偶者控除区分Cd = EN_配偶者控除区分.e配偶者特別控除
                    Select Case dec本人合計所得
                        Case Is <= 9000000
                            Select Case dec配偶者合計所得
                                Case Is <= 900000
                                    dec特定限度額 = 360000
                                Case Is <= 950000
                                    dec特定限度額 = 310000
                                Case Is <= 1000000
                                    dec特定限度額 = 260000
                                Case Is <= 1050000
                                    dec特定限度額 = 210000
                                Case Is <= 1100000
                                    dec特定限度額 = 160000
                                Case Is <= 1150000
                                    dec特定限度額 = 110000
                                Case Is <= 1200000
                                    dec特定限度額 = 60000
                                Case Else
                                    dec特定限度額 = 30000
                            End Select
                        Case Is <= 9500000
                            Select Case dec配偶者合計所得
                                Case Is <= 900000
                                    dec特定限度額 = 240000
                                Case Is <= 950000
                                    dec特定限度額 = 210000
                                Case Is <= 1000000
                                    dec特定限度額 = 180000
                                Case Is <= 1050000
                                    dec特定限度額 = 140000
                                Case Is <= 1100000
                                    dec特定限度額 = 110000
                                Case Is <= 1150000
                                    dec特定限度額 = 80000
                                Case Is <= 1200000
                                    dec特定限度額 = 40000
                                Case Else
                                    dec特定限度額 = 20000
                            End Select
                        Case Else
                            ' For example, own 9,800,000 and spouse 880,000 fall in the top tier
                            ' at up to 900,000, giving 120,000.
                            Select Case dec配偶者合計所得
                                Case Is <= 900000
                                    dec特定限度額 = 120000
                                Case Is <= 950000
                                    dec特定限度額 = 110000
                                Case Is <= 1000000
                                    dec特定限度額 = 90000
                                Case Is <= 1050000
                                    dec特定限度額 = 70000
                                Case Is <= 1100000
                                    dec特定限度額 = 60000
                                Case Is <= 1150000
                                    dec特定限度額 = 40000
                                Case Is <= 1200000
                                    dec特定限度額 = 20000
                                Case Else
                                    dec特定限度額 = 10000
                            End Select
                    End Select
                ElseIf 10000000 < dec本人合計所得 Then
                    m_Local.int配偶者控除区分Cd = EN_配偶者控除区分.e1000万超
                    bln1000万超 = True
                End If
            Case Else
                ' Before 2018 int年齢 is ignored, the category stays e無し, and only spouse income
                ' above 380,000 counts. Brackets use strict upper bounds: 520,000 gives 260,000,
                ' and 760,000 or more gives 0.
                If dec本人合計所得 <= 10000000 AndAlso 380000 < dec配偶者合計所得 Then
                    Select Case dec配偶者合計所得
                        Case Is < 400000
                            dec特定限度額 = 380000
                        Case Is < 450000
                            dec特定限度額 = 360000
                        Case Is < 500000
                            dec特定限度額 = 310000
                        Case Is < 550000
                            dec特定限度額 = 260000
                        Case Is < 600000
                            dec特定限度額 = 210000
                        Case Is < 650000
                            dec特定限度額 = 160000
                        Case Is < 700000
                            dec特定限度額 = 110000
                        Case Is < 750000
                            dec特定限度額 = 60000
                        Case Is < 760000
                            dec特定限度額 = 30000
                        Case Is >= 760000
                    End Select
                End If

        End Select

        ' Applied after the income rules. Disability adds to m_Local.int扶養控除, upgrades a general,
        ' elderly or over-10-million category to its disability form, and sets the return flag
        ' even when no deduction category was found.
        Select Case e障害者

            Case EN_障害者.特別障害者
                Select Case e同居
                    Case cls_SLY.EN_同居FLGCD.e同居_老親等
                        ' 特別障害者 living together under any of the three codes adds 750,000, and
                        ' otherwise 400,000.
                        m_Local.int扶養控除 += 750000
                    Case cls_SLY.EN_同居FLGCD.e同居_老親以外
                        m_Local.int扶養控除 += 750000
                    Case cls_SLY.EN_同居FLGCD.e同居する
                        m_Local.int扶養控除 += 750000
                    Case Else
                        m_Local.int扶養控除 += 400000
                End Select

                If m_Local.int配偶者控除区分Cd = EN_配偶者控除区分.e配偶者控除_一般 Then
                    m_Local.int配偶者控除区分Cd = EN_配偶者控除区分.e同一生計配偶者_障害者_一般
                ElseIf m_Local.int配偶者控除区分Cd = EN_配偶者控除区分.e配偶者控除_老人 Then
                    m_Local.int配偶者控除区分Cd = EN_配偶者控除区分.e同一生計配偶者_障害者_老人
                ElseIf m_Local.int配偶者控除区分Cd = EN_配偶者控除区分.e1000万超 Then
                    m_Local.int配偶者控除区分Cd = EN_配偶者控除区分.e1000万超_障害者
                End If

                bln1000万超 = True


            Case EN_障害者.一般障害者
                '障害
                m_Local.int扶養控除 += 270000
                If m_Local.int配偶者控除区分Cd = EN_配偶者控除区分.e配偶者控除_一般 Then
                    m_Local.int配偶者控除区分Cd = EN_配偶者控除区分.e同一生計配偶者_障害者_一般
                ElseIf m_Local.int配偶者控除区分Cd = EN_配偶者控除区分.e配偶者控除_老人 Then
                    m_Local.int配偶者控除区分Cd = EN_配偶者控除区分.e同一生計配偶者_障害者_老人
                ElseIf m_Local.int配偶者控除区分Cd = EN_配偶者控除区分.e1000万超 Then
                    m_Local.int配偶者控除区分Cd = EN_配偶者控除区分.e1000万超_障害者
                End If

                bln1000万超 = True

        End Select

        ' Stores the limit even when it is 0, so the property never keeps a value from an earlier
        ' call.
        m_配偶者特別控除額 = dec特定限度額
        If dec特定限度額 > 0 Then
            bln1000万超 = True
        End If
        Return bln1000万超

    End Function

    ''' <summary>
    ''' Cuts the bonus to thousands and caps it at 1,500,000. For example, 987,654 gives 987,000,
    ''' and 2,000,500 gives 1,500,000.
    ''' </summary>
    Private Function Get_標準賞与額(ByVal dec支給額 As Decimal) As Decimal
        Dim decRet As Decimal
        decRet = m_clsICF.Calc_端数処理(dec支給額 / 1000, cls_PelnotraCommonFunction.端数処理.切捨) * 1000
        If decRet > 1500000 Then
            decRet = 1500000
        End If
        Return decRet
    End Function

    ''' <summary>
    ''' 退職控除の有無
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function 退職控除有無(ByVal int退職日 As Integer,
                          ByVal int支払日 As Integer,
                          ByVal int支払期間開始日 As Integer,
                          ByVal int支払期間終了日 As Integer) As EN_退職控除

        退職控除有無 = EN_退職控除.e有り

        '退職日がない場合は引き戻し対象ではないので除外
        If int退職日 = 0 Then
            退職控除有無 = EN_退職控除.e有り
            ' A retirement date of 0 returns e有り at once without reading any other date.
            Exit Function
        End If

        ' All four dates are eight-digit integers converted by ConvertLongDate, so the period
        ' dates must also be valid once the retirement date is non-zero.
        Dim dat支払日 As Date = m_clsICF.ConvertLongDate(int支払日)
        Dim dat開始 As Date = m_clsICF.ConvertLongDate(int支払期間開始日)
        Dim dat終了 As Date = m_clsICF.ConvertLongDate(int支払期間終了日)
        Dim dat退職日 As Date = m_clsICF.ConvertLongDate(int退職日)
        Dim dat退職日の翌日 As Date = dat退職日.AddDays(1)

        ' For 当月徴収, the result is e有り only when the payment month is not after the
        ' retirement month and the retirement falls on the last day of its month. Every
        ' other case gives e無し.
        If m_cls会社.保険料徴収方法 = cls_SLY会社.EN_保険料徴収方法.e当月徴収 Then

            ' DateDiff in months counts calendar month boundaries, not days. A retirement on
            ' 2025-03-31 with payment on 2025-03-25 gives 0, and payment on 2025-04-10 gives 1 and
            ' leads to e無し.
            If DateDiff(DateInterval.Month, dat退職日, dat支払日) < 1 Then
                If dat退職日.Day = Date.DaysInMonth(dat退職日.Year, dat退職日.Month) Then
                    '１ヶ月未満なのか
                    退職控除有無 = EN_退職控除.e有り
                Else
                    '無し
                    退職控除有無 = EN_退職控除.e無し

                End If
            Else
                '無し
                退職控除有無 = EN_退職控除.e無し
            End If

        Else

            ' Select Case True takes the first true arm, so a month-end retirement is always
            ' decided inside the first arm and never reaches the pay-period tests.
            Select Case True
                Case dat退職日.Day = Date.DaysInMonth(dat退職日.Year, dat退職日.Month) '退職日が月末の時の場合
                    Select Case True
                        ' With company closing-day code 31, a month-end retirement gives e有り
                        ' whatever the payment date.
                        Case m_cls会社("給与締日CD") = 31 '月末締めなのか

                            '月末締めで、且つ、20日以降に退職の場合は、当月支給にて退職者支給の対象になるので、引き戻し対象。
                            '20日以降に退職されて、翌月支払いの場合は加味されないので、ここで排除する。
                            退職控除有無 = EN_退職控除.e有り

                        ' Otherwise a month-end retirement is e有り when payment falls in the same
                        ' month or the next one.
                        Case DateDiff(DateInterval.Month, dat退職日, dat支払日) <= 1 '支払日が翌月である


                            '当月支給分の場合、引き戻し対象
                            退職控除有無 = EN_退職控除.e有り

                        ' A month-end retirement paid two or more calendar months later gives e無し.
                        Case Else

                            退職控除有無 = EN_退職控除.e無し

                    End Select

                ' A retirement that is not at month end but falls inside the pay period, with both
                ' ends included, gives e無し.
                Case dat開始 <= dat退職日 And dat退職日 <= dat終了    '給与で控除した期間内の場合


                    退職控除有無 = EN_退職控除.e無し

                ' Otherwise the payment month is measured from the period start. For example, a
                ' period starting 2025-04-01 paid on 2025-05-25 gives 1 and e有り, and paid on
                ' 2025-06-25 gives 2 and e無し.
                Case DateDiff(DateInterval.Month, dat開始, dat支払日) <= 1  '翌月払いのケース－版

                    '当月支給分の場合、引き戻し対象
                    退職控除有無 = EN_退職控除.e有り

                Case Else

                    退職控除有無 = EN_退職控除.e無し


            End Select


        End If


    End Function

End Class
