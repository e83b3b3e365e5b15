''' <summary>
''' Computes payroll deductions: health, nursing-care, pension and employment insurance premiums,
''' withholding income tax under several rate-year variants, dependant and spouse special deduction
''' amounts, and whether deductions still apply to a leaver's pay. The constructor builds
''' fixed-size, empty rate tables in an in-memory DataSet. After ConectionString is set, READ fills
''' those tables and the scalar rates from the rate master for one calculation date, choosing
''' effective dates through Get_適用年月日. The per-grade and withholding lookups then filter the cached
''' tables with DataViews, and the bonus premiums also query pay history. 給与種別 switches the
''' withholding methods between their salary and bonus paths.
''' </summary>
Public Class cls_控除
    Inherits cls_ConstData
    ''' <summary>
    ''' Shared state block holding the scalar rates written by READ, the salary/bonus mode and the
    ''' DataSet of cached rate tables. The calculation methods read from this one copy, so calling
    ''' READ again for another date changes the results of all later calls.
    ''' </summary>
    Private m_Local As STRUCT_LOCAL
    Private Structure STRUCT_LOCAL
        ''' <summary>
        ''' Kept alongside the copies that ConectionString hands to the helper and company objects.
        ''' The SQL built in this class runs through the helper, not through this field.
        ''' </summary>
        Public strConnectionString As String

        '*雇用保険率
        Public dbl雇用保険率A As Double
        Public dbl雇用保険率B As Double
        Public dbl雇用保険率C As Double
        ''' <summary>
        ''' Health and nursing-care rates. The 一般 values come from master row 0 and the 個人 values
        ''' from row 1, in columns 4 and 5. The bonus premium methods use only the 個人 values,
        ''' dividing them by 1000.
        ''' </summary>
        Public dbl健康保険一般 As Double
        Public dbl健康保険個人 As Double
        Public dbl介護保険一般 As Double
        Public dbl介護保険個人 As Double
        '*厚生年金保険料
        Public dbl厚生年金一般 As Double
        Public dbl厚生年金個人 As Double

        ''' <summary>
        ''' Salary or bonus mode for the withholding methods. A new instance starts at 0, which is
        ''' en給与. On its fallback, the bonus path sets this to en給与 for a nested call and then sets
        ''' it back to en賞与.
        ''' </summary>
        Public int給与種別 As cls_控除.EN_給与種別
        ''' <summary>
        ''' Holds the six cached tables created in New and filled by READ: 保険料, 厚生年金, 別表2_甲欄,
        ''' 別表2_乙欄, 甲欄 and 乙欄.
        ''' </summary>
        Public ds As DataSet        '//計算率の格納に使用
    End Structure
    ''' <summary>
    ''' Helper that runs the SQL built in this class and does its rounding, date conversion, age and
    ''' null conversion. It receives the connection string from ConectionString.
    ''' </summary>
    Private m_clsICF As New cls_PelnotraCommonFunction
    ''' <summary>
    ''' Company settings, read at the start of READ. Its 保険料徴収方法 shifts insurance effective dates
    ''' and drives 退職控除有無. Its indexed values supply the employment-insurance office code and the
    ''' pay closing-day code.
    ''' </summary>
    Private m_cls会社 As New cls_SLY会社     '//会社マスターから使用頻度の高いものを保持

    '===========================================================================
    Public WriteOnly Property ConectionString() As String
        Set(ByVal value As String)
            ' Sets the connection for this object, the query helper and the company object
            ' together. It has to be set before READ, because READ reads the company master and
            ' runs every rate query through these objects.
            m_Local.strConnectionString = value
            m_clsICF.ConectionString = value
            m_cls会社.ConnectionString = value
        End Set
    End Property

    Public WriteOnly Property 給与種別() As EN_給与種別
        Set(ByVal value As EN_給与種別)
            ' Set en賞与 before calling a withholding method for a bonus, and en給与 for monthly
            ' salary. The value persists across calls until it is set again.
            m_Local.int給与種別 = value
        End Set
    End Property

    ''' <summary>
    ''' Result of the last Get_配偶者特別控除 call, readable through 配偶者特別控除額. Each call overwrites it,
    ''' including with 0.
    ''' </summary>
    Private m_配偶者特別控除額 As Decimal
    Public Enum EN_給与種別
        en給与 = 0
        en賞与 = 1
    End Enum
    ''' <summary>
    ''' Table numbers found in the 表No column of income-tax rows. 保険料率表 (0) is also compared against
    ''' 行No in READ, to pick out the company-wide rate row of the insurance kinds.
    ''' </summary>
    Private Enum EN_表No
        保険料率表 = 0
        所得税別表第2 = 2
        所得税別表第4 = 4
        所得税別表第5 = 5

    End Enum
    '---------------------------------------------------------------------------
    '   Initialize
    '---------------------------------------------------------------------------
    Public Sub New()
        ' Each table is created with a fixed number of empty rows, so READ can write by row index
        ' (.Rows(行No)) without adding rows. Row indexes start at 0, so a master 行No must be below
        ' its table's row count or the assignment raises.
        m_Local.ds = New DataSet
        With m_Local.ds
            Dim wstrTaleName As String
            Dim I As Integer
            '保険料
            wstrTaleName = "保険料"
            .Tables.Add(wstrTaleName)
            With .Tables(wstrTaleName)
                ' 保険料 columns are the grade, the standard monthly amount, the grade's lower and
                ' upper bounds, and the health and nursing premiums. Get_健康保険 and Get_介護保険 search
                ' by the 等級 value stored here, not by row position.
                .Columns.Add("等級", System.Type.GetType("System.Int32"))
                .Columns.Add("月額", System.Type.GetType("System.Decimal"))
                .Columns.Add("以上", System.Type.GetType("System.Decimal"))
                .Columns.Add("未満", System.Type.GetType("System.Decimal"))
                .Columns.Add("健康保険", System.Type.GetType("System.Decimal"))
                .Columns.Add("介護保険", System.Type.GetType("System.Decimal"))
                ' 55 rows, at indexes 0 to 54. READ routes 行No 0 and 1 to scalar fields, so rows 0
                ' and 1 stay empty here, and their null 等級 does not match a grade filter.
                For I = 1 To 55 '保険料率表_等級 : 1～55
                    .Rows.Add()
                Next
            End With
            '厚生年金
            wstrTaleName = "厚生年金"
            .Tables.Add(wstrTaleName)
            With .Tables(wstrTaleName)
                .Columns.Add("等級", System.Type.GetType("System.Int32"))
                .Columns.Add("月額", System.Type.GetType("System.Decimal"))
                .Columns.Add("以上", System.Type.GetType("System.Decimal"))
                .Columns.Add("未満", System.Type.GetType("System.Decimal"))
                .Columns.Add("厚生年金", System.Type.GetType("System.Decimal"))
                ' 52 rows, indexed the same way. Rows 0 and 1 again stay empty, because those 行No
                ' feed the scalar pension rates.
                For I = 1 To 52  '厚生年金保険*等級 : 1～52
                    .Rows.Add()
                Next
            End With
            '別表第2(主)
            wstrTaleName = "別表2_甲欄"
            ' Salary withholding table for the 甲 column. 以上 is a bracket's lower bound, and 扶養0 to
            ' 扶養7 hold the tax for each dependant count. 行No is copied in so lookups can break
            ' ties between rows that share the same 以上.
            .Tables.Add(wstrTaleName)
            With .Tables(wstrTaleName)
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
                ' 500 rows. Rows that READ never fills keep a null 以上, which a comparison filter
                ' such as 以上<=amount does not select, so unused rows drop out of lookups.
                For I = 1 To 500
                    .Rows.Add()
                Next
            End With
            '別表第2(従)
            wstrTaleName = "別表2_乙欄"
            ' Salary withholding table for the 乙 column. It shares its bracket bounds with 別表2_甲欄,
            ' because READ fills both from the same master rows.
            .Tables.Add(wstrTaleName)
            With .Tables(wstrTaleName)
                .Columns.Add("行No", System.Type.GetType("System.Int32"))
                .Columns.Add("以上", System.Type.GetType("System.Decimal"))
                .Columns.Add("金額", System.Type.GetType("System.Decimal"))
                For I = 1 To 500
                    .Rows.Add()
                Next
            End With
            '別表第4
            wstrTaleName = "甲欄"
            ' Bonus table for the 甲 column. 率 is a percentage, and 扶養0 to 扶養7 are previous-month
            ' pay thresholds that READ stores multiplied by 1000.
            .Tables.Add(wstrTaleName)
            With .Tables(wstrTaleName)
                .Columns.Add("率", System.Type.GetType("System.Decimal"))
                .Columns.Add("扶養0", System.Type.GetType("System.Decimal"))
                .Columns.Add("扶養1", System.Type.GetType("System.Decimal"))
                .Columns.Add("扶養2", System.Type.GetType("System.Decimal"))
                .Columns.Add("扶養3", System.Type.GetType("System.Decimal"))
                .Columns.Add("扶養4", System.Type.GetType("System.Decimal"))
                .Columns.Add("扶養5", System.Type.GetType("System.Decimal"))
                .Columns.Add("扶養6", System.Type.GetType("System.Decimal"))
                .Columns.Add("扶養7", System.Type.GetType("System.Decimal"))
                For I = 1 To 50
                    .Rows.Add()
                Next
            End With
            '別表第5
            wstrTaleName = "乙欄"
            ' Bonus table for the 乙 column, with a percentage 率 and a single pay threshold 金額,
            ' also scaled by 1000 in READ.
            .Tables.Add(wstrTaleName)
            With .Tables(wstrTaleName)
                .Columns.Add("率", System.Type.GetType("System.Decimal"))
                .Columns.Add("金額", System.Type.GetType("System.Decimal"))
                For I = 1 To 10
                    .Rows.Add()
                Next
            End With
        End With
    End Sub
    '---------------------------------------------------------------------------
    '   計算率マスターデータの取得
    '---------------------------------------------------------------------------
    Public Function READ(ByVal int計算日 As Integer) As Boolean
        ' Loads everything the calculation methods need for int計算日, a yyyymmdd integer. Four
        ' passes (health/nursing, income tax, pension, employment) each query M_92_計算率 by 種別 at
        ' the effective date from Get_適用年月日. Each master row is routed by 行No or 表No and by 列No
        ' into a scalar or a cached table. Nothing is cleared first, so values from an earlier
        ' READ survive where the new date has no row.
        Dim dstTmp As DataSet
        Dim strSQL As String
        Dim wint行No As Integer
        Dim ii As Integer

        Dim wint下段_行No As Integer
        Dim wint中段_行No As Integer

        '//会社マスターを読む
        With m_cls会社
            ' The company master is read first, because Get_適用年月日, called in every pass below,
            ' depends on its 保険料徴収方法. If the read fails, the function exits with its default False
            ' and no rate is loaded.
            If .Read(0) = False Then Exit Function
        End With

        strSQL = String.Empty
        ''/*************************************************************************
        ''           計算率 : 健康保険_一般
        ''                    健康保険_個人
        ''                    健康保険_従業員
        ''           計算率適用日付
        ''***************************************************************************
        strSQL = " SELECT * FROM M_92_計算率 WHERE"
        strSQL = strSQL & " 種別=" & EN_計算率種別.健康保険率
        ' Each rate kind has its own effective dates, so the date is resolved per kind. When no
        ' date is found, -1 ends up in the WHERE clause.
        strSQL = strSQL & " AND 適用年月日=" & Get_適用年月日(int計算日, cls_ConstData.EN_計算率種別.健康保険率)

        ' The helper's result is read from its first table and disposed once all rows are routed.
        dstTmp = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")

        With dstTmp
            For ii = 0 To .Tables(0).Rows.Count - 1
                ' 行No selects the destination: 0 holds the company-wide rates, 1 the individual
                ' rates, and any other value is the row index in 保険料.
                wint行No = CInt(.Tables(0).Rows(ii)("行No"))
                If wint行No = EN_表No.保険料率表 Then '健康保険_一般
                    '列
                    Select Case .Tables(0).Rows(ii)("列No")
                        Case 4 : m_Local.dbl健康保険一般 = .Tables(0).Rows(ii)("数値")
                        Case 5 : m_Local.dbl介護保険一般 = .Tables(0).Rows(ii)("数値")
                    End Select
                ElseIf wint行No = 1 Then  '個人
                    '列
                    Select Case .Tables(0).Rows(ii)("列No")
                        Case 4 : m_Local.dbl健康保険個人 = .Tables(0).Rows(ii)("数値")
                        Case 5 : m_Local.dbl介護保険個人 = .Tables(0).Rows(ii)("数値")
                    End Select
                Else
                    With m_Local.ds.Tables("保険料")
                        ' Columns 0 to 5 map, in order, to 等級, 月額, 以上, 未満, 健康保険 and 介護保険. For
                        ' example, a master row with 行No 3 and 列No 4 sets the 健康保険 cell of
                        ' 保険料.Rows(3). A 行No above 54 would raise.
                        Select Case dstTmp.Tables(0).Rows(ii)("列No")
                            Case 0 : .Rows(wint行No)("等級") = dstTmp.Tables(0).Rows(ii)("数値")
                            Case 1 : .Rows(wint行No)("月額") = dstTmp.Tables(0).Rows(ii)("数値")
                            Case 2 : .Rows(wint行No)("以上") = dstTmp.Tables(0).Rows(ii)("数値")
                            Case 3 : .Rows(wint行No)("未満") = dstTmp.Tables(0).Rows(ii)("数値")
                            Case 4 : .Rows(wint行No)("健康保険") = dstTmp.Tables(0).Rows(ii)("数値")
                            Case 5 : .Rows(wint行No)("介護保険") = dstTmp.Tables(0).Rows(ii)("数値")
                        End Select
                    End With
                End If
            Next
        End With
        dstTmp.Dispose()

        ''/*************************************************************************
        ''           計算率 : 所得税_別表第２
        ''***************************************************************************
        strSQL = " SELECT * FROM M_92_計算率 WHERE"
        ' Income-tax rows are routed by 表No first and then by 行No and 列No, so one query fills four
        ' cached tables.
        strSQL = strSQL & " 種別=" & EN_計算率種別.所得税率
        strSQL = strSQL & " AND 適用年月日=" & Get_適用年月日(int計算日, cls_ConstData.EN_計算率種別.所得税率)
        dstTmp = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")

        With dstTmp
            For ii = 0 To .Tables(0).Rows.Count - 1
                ' 表No 2 feeds both salary tables, 4 feeds the bonus 甲 table and 5 feeds the bonus
                ' 乙 table. Rows with any other 表No are skipped.
                Select Case .Tables(0).Rows(ii)("表No")
                    Case EN_表No.所得税別表第2
                        '行
                        wint行No = .Tables(0).Rows(ii)("行No")

                        '甲欄
                        With m_Local.ds.Tables("別表2_甲欄")
                            ' Stores the row's own index in its 行No column, which the salary
                            ' lookups use as a second sort key.
                            .Rows(wint行No)("行No") = wint行No
                            '列
                            Select Case dstTmp.Tables(0).Rows(ii)("列No")
                                Case 0 : .Rows(wint行No)("以上") = dstTmp.Tables(0).Rows(ii)("数値")
                                Case 2 : .Rows(wint行No)("扶養0") = dstTmp.Tables(0).Rows(ii)("数値")
                                Case 3 : .Rows(wint行No)("扶養1") = dstTmp.Tables(0).Rows(ii)("数値")
                                Case 4 : .Rows(wint行No)("扶養2") = dstTmp.Tables(0).Rows(ii)("数値")
                                Case 5 : .Rows(wint行No)("扶養3") = dstTmp.Tables(0).Rows(ii)("数値")
                                Case 6 : .Rows(wint行No)("扶養4") = dstTmp.Tables(0).Rows(ii)("数値")
                                Case 7 : .Rows(wint行No)("扶養5") = dstTmp.Tables(0).Rows(ii)("数値")
                                Case 8 : .Rows(wint行No)("扶養6") = dstTmp.Tables(0).Rows(ii)("数値")
                                Case 9 : .Rows(wint行No)("扶養7") = dstTmp.Tables(0).Rows(ii)("数値")
                            End Select
                        End With

                        '乙欄
                        With m_Local.ds.Tables("別表2_乙欄")
                            ' The same master row is written into the 乙 table as well, so both
                            ' salary tables get identical 以上 values for each 行No. The 乙 table
                            ' keeps only 列No 0 and 10.
                            .Rows(wint行No)("行No") = wint行No
                            '列
                            Select Case dstTmp.Tables(0).Rows(ii)("列No")
                                Case 0 : .Rows(wint行No)("以上") = dstTmp.Tables(0).Rows(ii)("数値")
                                Case 10 : .Rows(wint行No)("金額") = dstTmp.Tables(0).Rows(ii)("数値")
                            End Select
                        End With

                    Case EN_表No.所得税別表第4
                        '行
                        wint下段_行No = .Tables(0).Rows(ii)("行No")
                        ' Column 0 is the rate. Thresholds sit in odd columns 1, 3 … 15 for 扶養0 to
                        ' 扶養7 and are multiplied by 1000, so a stored 68 becomes 68000 and
                        ' compares directly with a pay amount. Even columns above 0 are skipped.
                        With m_Local.ds.Tables("甲欄")
                            '列
                            Select Case dstTmp.Tables(0).Rows(ii)("列No")
                                Case 0 : .Rows(wint下段_行No)("率") = dstTmp.Tables(0).Rows(ii)("数値")
                                Case 1 : .Rows(wint下段_行No)("扶養0") = dstTmp.Tables(0).Rows(ii)("数値") * 1000
                                Case 3 : .Rows(wint下段_行No)("扶養1") = dstTmp.Tables(0).Rows(ii)("数値") * 1000
                                Case 5 : .Rows(wint下段_行No)("扶養2") = dstTmp.Tables(0).Rows(ii)("数値") * 1000
                                Case 7 : .Rows(wint下段_行No)("扶養3") = dstTmp.Tables(0).Rows(ii)("数値") * 1000
                                Case 9 : .Rows(wint下段_行No)("扶養4") = dstTmp.Tables(0).Rows(ii)("数値") * 1000
                                Case 11 : .Rows(wint下段_行No)("扶養5") = dstTmp.Tables(0).Rows(ii)("数値") * 1000
                                Case 13 : .Rows(wint下段_行No)("扶養6") = dstTmp.Tables(0).Rows(ii)("数値") * 1000
                                Case 15 : .Rows(wint下段_行No)("扶養7") = dstTmp.Tables(0).Rows(ii)("数値") * 1000
                            End Select
                        End With

                    Case EN_表No.所得税別表第5  '中段_個人
                        '行
                        wint中段_行No = .Tables(0).Rows(ii)("行No")
                        ' Table 5 has one threshold: 列No 0 is the rate and 列No 1 the pay
                        ' threshold, also scaled by 1000.
                        With m_Local.ds.Tables("乙欄")
                            '列
                            Select Case dstTmp.Tables(0).Rows(ii)("列No")
                                Case 0 : .Rows(wint中段_行No)("率") = dstTmp.Tables(0).Rows(ii)("数値")
                                Case 1 : .Rows(wint中段_行No)("金額") = dstTmp.Tables(0).Rows(ii)("数値") * 1000
                            End Select
                        End With

                End Select

            Next
        End With
        dstTmp.Dispose()


        ''/*************************************************************************
        ''           計算率 : 厚生年金
        ''***************************************************************************
        strSQL = " SELECT * FROM M_92_計算率 WHERE"
        ' Pension rows follow the health layout. 行No 0 and 1 give the company-wide and individual
        ' rates from column 4, and other rows fill 厚生年金 from 列No 0 to 4.
        strSQL = strSQL & " 種別=" & EN_計算率種別.厚生年金
        strSQL = strSQL & " AND 適用年月日=" & Get_適用年月日(int計算日, cls_ConstData.EN_計算率種別.厚生年金)

        dstTmp = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")

        With dstTmp
            For ii = 0 To .Tables(0).Rows.Count - 1
                wint行No = CInt(.Tables(0).Rows(ii)("行No"))

                If wint行No = EN_表No.保険料率表 Then '厚生年金_一般
                    '列
                    Select Case .Tables(0).Rows(ii)("列No")
                        Case 4 : m_Local.dbl厚生年金一般 = .Tables(0).Rows(ii)("数値")
                    End Select
                ElseIf wint行No = 1 Then '個人
                    '列
                    Select Case .Tables(0).Rows(ii)("列No")
                        Case 4 : m_Local.dbl厚生年金個人 = .Tables(0).Rows(ii)("数値")
                    End Select
                Else
                    ' Rows are addressed by 行No as an index, so a 行No above 51 would raise here.
                    With m_Local.ds.Tables("厚生年金")
                        Select Case dstTmp.Tables(0).Rows(ii)("列No")
                            Case 0 : .Rows(wint行No)("等級") = dstTmp.Tables(0).Rows(ii)("数値")
                            Case 1 : .Rows(wint行No)("月額") = dstTmp.Tables(0).Rows(ii)("数値")
                            Case 2 : .Rows(wint行No)("以上") = dstTmp.Tables(0).Rows(ii)("数値")
                            Case 3 : .Rows(wint行No)("未満") = dstTmp.Tables(0).Rows(ii)("数値")
                            Case 4 : .Rows(wint行No)("厚生年金") = dstTmp.Tables(0).Rows(ii)("数値")
                        End Select
                    End With
                End If
            Next
        End With
        dstTmp.Dispose()
        ''/*************************************************************************
        ''           計算率 : 雇用保険_個人負担(一般)
        ''***************************************************************************
        strSQL = " SELECT * FROM M_92_計算率 WHERE"
        ' Employment insurance uses only 行No 0, whose columns 1, 2 and 3 become rates A, B and C.
        ' Rows with any other 行No are ignored.
        strSQL = strSQL & " 種別=" & EN_計算率種別.雇用保険率
        strSQL = strSQL & " AND 適用年月日=" & Get_適用年月日(int計算日, cls_ConstData.EN_計算率種別.雇用保険率)
        dstTmp = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")

        With dstTmp
            For ii = 0 To .Tables(0).Rows.Count - 1
                wint行No = CInt(.Tables(0).Rows(ii)("行No"))
                If wint行No = EN_表No.保険料率表 Then

                    '列
                    Select Case .Tables(0).Rows(ii)("列No")
                        Case 1 : m_Local.dbl雇用保険率A = .Tables(0).Rows(ii)("数値")
                        Case 2 : m_Local.dbl雇用保険率B = .Tables(0).Rows(ii)("数値")
                        Case 3 : m_Local.dbl雇用保険率C = .Tables(0).Rows(ii)("数値")
                    End Select
                End If
            Next
        End With
        dstTmp.Dispose()
        dstTmp = Nothing
        ' Reached once all four passes complete. An out-of-range row index raises an exception out
        ' of READ instead of returning False.
        READ = True
    End Function
    '---------------------------------------------------------------------------
    Public Function Get_適用年月日(ByVal int計算日 As Integer, ByVal int種別 As cls_ConstData.EN_計算率種別) As Integer
        ' Returns the latest effective date in M_91_計算率適用日付 that is not later than the first day
        ' of the calculation month. It returns -1 when int計算日 is not a valid yyyymmdd date or when
        ' no row qualifies. Each READ pass uses it to select the rate set for one kind.
        Dim dstTmp As DataSet
        Dim dt計算日 As Date
        Dim strSQL As String = String.Empty

        Get_適用年月日 = -1

        If IsDate(Format(int計算日, "0000/00/00")) = False Then Exit Function
        ' int計算日 is formatted as 0000/00/00 text and parsed as a date; the check just above
        ' already confirmed that this text parses.
        dt計算日 = Format(int計算日, "0000/00/00")
        ' For insurance kinds, a company on previous-month collection looks up rates one month
        ' earlier; income tax ignores this setting. For example, a calculation date in mid-April
        ' becomes mid-March, and the query then compares against the first of March.
        If int種別 <> cls_ConstData.EN_計算率種別.所得税率 Then
            If m_cls会社.保険料徴収方法 = cls_SLY会社.EN_保険料徴収方法.e前月徴収 Then
                dt計算日 = dt計算日.AddMonths(-1)
            End If
        End If

        '所得税率の2013/1/1 適用日以前で源泉徴収している場合の処理
        If int種別 = cls_ConstData.EN_計算率種別.所得税率 AndAlso int計算日 >= 20130101 AndAlso dt計算日 < "2013/1/1" Then
            dt計算日 = "2013/1/1"
        End If
        strSQL = strSQL & " SELECT TOP 1 適用年月日 FROM M_91_計算率適用日付 WHERE"
        ' The comparison uses the first day of the month, in yyyyMM01 form, so an effective date
        ' later in the same month is not selected for that month.
        strSQL = strSQL & " 適用年月日<=" & dt計算日.ToString("yyyyMM01")

        ' A negative kind drops the 種別 condition and takes the latest date across all kinds.
        If int種別 >= 0 Then strSQL = strSQL & " AND 種別=" & int種別
        ' TOP 1 with descending order returns the single newest qualifying date.
        strSQL = strSQL & " ORDER BY 適用年月日 DESC"
        dstTmp = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")

        If dstTmp.Tables(0).Rows.Count > 0 Then
            Get_適用年月日 = dstTmp.Tables(0).Rows(0)("適用年月日")
        End If

        dstTmp.Dispose()
        dstTmp = Nothing

    End Function
    '***************************************************************************
    '   健康保険料
    '***************************************************************************
    '/*****************************************************************************
    'Get_健康保険
    'returndbl0＝エラー
    '*****************************************************************************/
    Public Function Get_健康保険(ByVal int等級 As Integer) As Decimal
        ' Returns the monthly health premium for a standard grade from the cached 保険料 table. The
        ' result is 0 for a grade of 0 or less, a grade not in the table, a stored premium of 0,
        ' or any exception raised while reading the row, which the Catch swallows. READ has to
        ' have filled the table first.
        Dim dvw As DataView

        Get_健康保険 = 0
        If int等級 <= 0 Then Exit Function
        dvw = New DataView
        dvw.Table = m_Local.ds.Tables("保険料")
        ' Filters on the stored 等級 value, not on the row index. If several rows share a grade,
        ' sorting by 月額 makes the one with the lowest monthly amount win.
        dvw.RowFilter = "等級=" & int等級
        dvw.Sort = "月額"

        Try
            ' A nonzero Count converts to True, so this tests for at least one matching row.
            If dvw.Count Then
                If dvw.Item(0)("健康保険") = 0 Then
                Else
                    Get_健康保険 = dvw.Item(0)("健康保険")
                End If
            End If
        Catch Exc As System.Exception

        End Try

        dvw.Dispose()
        dvw = Nothing
    End Function
    '/*****************************************************************************
    'Get_賞与健康保険
    'returndbl0＝エラー
    '*****************************************************************************/
    Public Function Get_賞与健康保険(ByVal dec支給額 As Decimal,
                                     ByVal int支払日 As Integer,
                                     ByVal int社員No As Integer,
                                     ByVal int賞与年 As Integer,
                                     ByVal int賞与月 As Integer) As Decimal
        ' Computes the individual health premium on one bonus. The payment is truncated to
        ' thousands and multiplied by the individual per-mille rate. It is then capped so that
        ' bonuses counted within the April-to-March year do not exceed 5400000 in total, and
        ' finally rounded to a whole amount. Earlier bonuses are found as bonus runs in M_05_給与
        ' for that year, and their totals are read through Get_総支給合計 for the employee.
        Dim strSQL As String
        Dim dsTmp As DataSet
        Dim dt支払日 As Date
        Dim dtFrom As Date
        Dim dtTo As Date
        Dim dbl負担額 As Double
        Dim int当該月 As Integer
        Dim wint過去年月 As Integer
        Dim I As Integer
        Dim dbl取得額 As Double
        Dim int納付額 As Integer

        Get_賞与健康保険 = 0
        ' A zero or negative payment returns 0 without running any query.
        If dec支給額 <= 0 Then Exit Function
        Dim dec健康保険料 As Decimal = 0
        '千円未満の金額を切捨て
        dec支給額 = Int(dec支給額 / 1000) * 1000

        '//今月
        dec健康保険料 = dec支給額 * (m_Local.dbl健康保険個人 / 1000)

        ' int支払日 is a yyyymmdd integer, and its month decides which April-to-March window the
        ' running total covers.
        dt支払日 = Format(int支払日, "0000/00/00")

        '//月別累計額を計算するため。(仮)
        If dt支払日.Month < 4 Then
            dtFrom = dt支払日.Year - 1 & "/4/1"
            dtTo = dt支払日.Year & "/3/31"
        Else
            dtFrom = dt支払日.Year & "/4/1"
            dtTo = dt支払日.Year + 1 & "/3/31"
        End If

        ' Lists the year and month of runs with 給与区分=2 and 状態CD=1 paid within the window, ordered
        ' by year and month. These are the candidate earlier bonuses.
        strSQL = "SELECT 給与年,給与月 FROM M_05_給与 "
        strSQL = strSQL & " WHERE 支払日 BETWEEN " & dtFrom.ToString("yyyyMMdd") & " AND " & dtTo.ToString("yyyyMMdd")
        strSQL += " AND 給与区分=2"
        strSQL += " AND 状態CD=1"
        strSQL += " ORDER BY 給与年,給与月"

        dsTmp = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")

        ' Both sides are built as year times 100 plus month in the same way, so past months and
        ' the current month compare in the same form.
        dbl負担額 = 0
        '//当該月
        int当該月 = int賞与年 * 100 + int賞与月

        '//前回までの賞与額の累計を計算
        With dsTmp.Tables(0)
            If .Rows.Count > 0 Then
                For I = 0 To .Rows.Count - 1
                    ' Only runs before the current bonus's year-month count toward the total. The
                    ' current month and any later months in the window are excluded, so the
                    ' current payment is not added twice.
                    wint過去年月 = CInt(.Rows(I)("給与年")) * 100 + CInt(.Rows(I)("給与月"))
                    '//前回までの賞与額
                    If wint過去年月 < int当該月 Then
                        ' Each earlier total is truncated to thousands before summing, the same
                        ' way the current payment was truncated.
                        dbl負担額 = dbl負担額 + Int(Get_総支給合計(wint過去年月, int社員No) / 1000) * 1000
                    End If
                Next
            End If
        End With

        ' Cap example: earlier bonuses of 5000000 plus a current 600000 reach 5600000, so only
        ' 400000 is charged at the rate. If the earlier bonuses alone already exceed 5400000, the
        ' remainder is negative and the premium is set to 0.
        If dbl負担額 + dec支給額 >= 5400000 Then
            dec健康保険料 = (5400000 - dbl負担額) * (m_Local.dbl健康保険個人 / 1000)
            If dec健康保険料 < 0 Then
                dec健康保険料 = 0
            End If
        End If

        '//端数処理(切捨て)
        int納付額 = m_clsICF.Calc_端数処理(dec健康保険料, cls_PelnotraCommonFunction.端数処理.切捨)
        '//小数部分(５を超えるとき切上)
        dbl取得額 = (dec健康保険料 - int納付額) * 10
        If dbl取得額 <= 5 Then
            dec健康保険料 = m_clsICF.Calc_端数処理(dec健康保険料, cls_PelnotraCommonFunction.端数処理.切捨)
        Else
            dec健康保険料 = m_clsICF.Calc_端数処理(dec健康保険料, cls_PelnotraCommonFunction.端数処理.切上)
        End If
        Return dec健康保険料
    End Function

    '/*****************************************************************************
    'Get_総支給合計
    'Read_D_10_給与_支給
    '*****************************************************************************/
    Private Function Get_総支給合計(ByVal int年月 As Integer, ByVal int社員No As Integer) As Double
        ' Reads 総支給金額 from D_10_給与 for one employee and one year-month (year times 100 plus month)
        ' with 種別=1, converted through the helper's ValEx. It returns 0 when no row exists. The
        ' bonus premium methods pass each earlier bonus month here.
        Dim strSQL As String
        Dim dstTmp As DataSet

        Get_総支給合計 = 0

        strSQL = "SELECT 総支給金額 FROM D_10_給与"
        strSQL = strSQL & " WHERE "
        strSQL = strSQL & " 年月=" & int年月
        strSQL = strSQL & " AND 種別=1"
        strSQL = strSQL & " AND 社員No=" & int社員No

        dstTmp = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")

        If dstTmp.Tables(0).Rows.Count > 0 Then
            Get_総支給合計 = m_clsICF.ValEx(dstTmp.Tables(0).Rows(0)("総支給金額").ToString)
        End If

        dstTmp.Dispose()
        dstTmp = Nothing

    End Function


    '/*****************************************************************************
    'Get_控除_健康保険
    'Read_D_10_給与_控除
    '*****************************************************************************/
    Private Function Get_控除_健康保険(ByVal int年月 As Integer, ByVal int社員No As Integer) As Double
        ' Same lookup shape as Get_総支給合計, but reads the 健康保険 amount from D_10_給与_控除. It returns 0
        ' when no row exists.
        Dim strSQL As String
        Dim dstTmp As DataSet

        Get_控除_健康保険 = 0

        strSQL = "SELECT 健康保険 FROM D_10_給与_控除"
        strSQL = strSQL & " WHERE "
        strSQL = strSQL & " 年月=" & int年月
        strSQL = strSQL & " AND 種別=1"
        strSQL = strSQL & " AND 社員No=" & int社員No

        dstTmp = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")

        If dstTmp.Tables(0).Rows.Count > 0 Then
            Get_控除_健康保険 = m_clsICF.ValEx(dstTmp.Tables(0).Rows(0)("健康保険").ToString)
        End If

        dstTmp.Dispose()
        dstTmp = Nothing

    End Function

    '***************************************************************************
    '   介護保険料
    '***************************************************************************
    '/*****************************************************************************
    'Get_介護保険
    'returndbl0＝エラー
    '*****************************************************************************/
    Public Function Get_介護保険(ByVal int等級 As Integer) As Decimal
        ' Nursing-care counterpart of Get_健康保険. It reads the 介護保険 column of 保険料 and returns 0 in
        ' the same cases: a missing grade, a zero value or a swallowed exception.
        Dim dvw As DataView

        Get_介護保険 = 0
        If int等級 <= 0 Then Exit Function
        dvw = New DataView
        dvw.Table = m_Local.ds.Tables("保険料")
        dvw.RowFilter = "等級=" & int等級
        dvw.Sort = "月額"

        Try
            If dvw.Count Then
                If dvw.Item(0)("介護保険") = 0 Then
                Else
                    Get_介護保険 = dvw.Item(0)("介護保険")
                End If

            End If
        Catch Exc As System.Exception

        End Try

        dvw.Dispose()
        dvw = Nothing

    End Function


    '/*****************************************************************************
    'Get_賞与介護保険
    '
    'returndbl0＝エラー
    '*****************************************************************************/
    Public Function Get_賞与介護保険(ByVal dec支給額 As Decimal,
                                     ByVal int支払日 As Integer,
                                     ByVal int社員No As Integer,
                                     ByVal int賞与年 As Integer,
                                     ByVal int賞与月 As Integer) As Decimal
        ' Nursing-care counterpart of Get_賞与健康保険, using the individual nursing rate with the same
        ' thousand truncation, April-to-March window, earlier-bonus total and 5400000 cap. Unlike
        ' the health version, it returns the premium without the final rounding step, so the
        ' result may carry a fraction.
        Dim strSQL As String
        Dim dsTmp As DataSet
        Dim dt支払日 As Date
        Dim dtFrom As Date
        Dim dtTo As Date
        Dim dbl負担額 As Double
        Dim int当該月 As Integer
        Dim wint過去年月 As Integer
        Dim I As Integer

        Get_賞与介護保険 = 0
        If dec支給額 <= 0 Then Exit Function

        Dim dec介護保険料 As Decimal = 0

        '千円未満の金額を切捨て
        dec支給額 = Int(dec支給額 / 1000) * 1000

        '//今月
        dec介護保険料 = dec支給額 * (m_Local.dbl介護保険個人 / 1000)

        dt支払日 = Format(int支払日, "0000/00/00")

        '//月別累計額を計算するため。(仮)
        If dt支払日.Month < 4 Then
            dtFrom = dt支払日.Year - 1 & "/4/1"
            dtTo = dt支払日.Year & "/3/31"
        Else
            dtFrom = dt支払日.Year & "/4/1"
            dtTo = dt支払日.Year + 1 & "/3/31"
        End If

        strSQL = "SELECT 給与年,給与月 FROM M_05_給与 "
        strSQL = strSQL & " WHERE 支払日 BETWEEN " & dtFrom.ToString("yyyyMMdd") & " AND " & dtTo.ToString("yyyyMMdd")
        strSQL += " AND 給与区分=2"
        strSQL += " AND 状態CD=1"
        strSQL += " ORDER BY 給与年,給与月"

        dsTmp = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")

        dbl負担額 = 0
        '//当該月
        int当該月 = int賞与年 * 100 + int賞与月

        '//前回までの賞与額の累計を計算
        With dsTmp.Tables(0)
            If .Rows.Count > 0 Then
                For I = 0 To .Rows.Count - 1
                    ' Same year-month comparison as the health version: only earlier months add to
                    ' the total.
                    wint過去年月 = CInt(.Rows(I)("給与年")) * 100 + CInt(.Rows(I)("給与月"))
                    '//前回までの賞与額
                    If wint過去年月 < int当該月 Then
                        dbl負担額 = dbl負担額 + Int(Get_総支給合計(wint過去年月, int社員No) / 1000) * 1000
                    End If
                Next
            End If
        End With
        ' For example, earlier bonuses of 5300000 and a current 200000 give 5500000, so 100000 is
        ' charged. A negative remainder becomes 0.
        If dbl負担額 + dec支給額 >= 5400000 Then
            dec介護保険料 = (5400000 - dbl負担額) * (m_Local.dbl介護保険個人 / 1000)
            If dec介護保険料 < 0 Then
                dec介護保険料 = 0
            End If
        End If
        Return dec介護保険料
    End Function

    '/*****************************************************************************
    'Get_控除_介護保険
    'Read_D_10_給与_控除
    '*****************************************************************************/
    Private Function Get_控除_介護保険(ByVal int年月 As Integer, ByVal int社員No As Integer) As Double
        ' Reads 介護保険料 from D_10_給与_控除 for the employee and year-month with 種別=1. It returns 0 when
        ' no row exists.
        Dim strSQL As String
        Dim dstTmp As DataSet

        Get_控除_介護保険 = 0

        strSQL = "SELECT 介護保険料 FROM D_10_給与_控除"
        strSQL = strSQL & " WHERE "
        strSQL = strSQL & " 年月=" & int年月
        strSQL = strSQL & " AND 種別=1"
        strSQL = strSQL & " AND 社員No=" & int社員No

        dstTmp = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")

        If dstTmp.Tables(0).Rows.Count > 0 Then
            Get_控除_介護保険 = m_clsICF.ValEx(dstTmp.Tables(0).Rows(0)("介護保険料").ToString)
        End If

        dstTmp.Dispose()
        dstTmp = Nothing

    End Function

    '***************************************************************************
    '   厚生年金保険料
    '***************************************************************************
    '/*****************************************************************************
    'Get_厚生年金
    '*****************************************************************************/
    Public Function Get_厚生年金(ByVal int等級 As Integer) As Decimal
        ' Monthly pension premium for a grade, read from the cached 厚生年金 table. It returns 0 in
        ' the same cases as Get_健康保険: a grade of 0 or less, no match, a zero value or a swallowed
        ' exception.
        Dim dvw As DataView
        Get_厚生年金 = 0
        If int等級 <= 0 Then Exit Function
        dvw = New DataView
        dvw.Table = m_Local.ds.Tables("厚生年金")
        dvw.RowFilter = "等級=" & int等級
        dvw.Sort = "月額"
        Try
            If dvw.Count Then
                If dvw.Item(0)("厚生年金") = 0 Then
                Else
                    Get_厚生年金 = dvw.Item(0)("厚生年金")
                End If
            End If
        Catch Exc As System.Exception

        End Try

        dvw.Dispose()
        dvw = Nothing
    End Function
    '/*****************************************************************************
    'Get_賞与厚生年金
    '
    'returndbl0＝エラー
    '*****************************************************************************/
    Public Function Get_賞与厚生年金(ByVal dec支給額 As Decimal) As Decimal
        ' Bonus pension premium. The payment becomes a standard bonus amount through Get_標準賞与額
        ' (thousand truncation, cap of 1500000) and is multiplied by the individual per-mille
        ' pension rate. There is no annual running total and no rounding here. For example,
        ' 2345678 is capped at 1500000 before the rate applies, and 987654 becomes 987000.
        Get_賞与厚生年金 = 0
        If dec支給額 <= 0 Then Exit Function
        '標準賞与額
        dec支給額 = Get_標準賞与額(dec支給額)
        '千円未満の金額を切捨て
        dec支給額 = Int(dec支給額 / 1000) * 1000
        Dim dec厚生年金 As Decimal = 0
        '//今月
        dec厚生年金 = dec支給額 * (m_Local.dbl厚生年金個人 / 1000)
        Return dec厚生年金
    End Function
    '/*****************************************************************************
    'Get_雇用保険
    '
    'returndbl0＝エラー
    '*****************************************************************************/
    Public Function Get_雇用保険(ByVal dec支給額 As Decimal) As Decimal
        ' Employment insurance on one pay amount. The per-mille rate picked by the company's
        ' 労働保険適用事業所CD is applied to the whole amount with no grade table. A fraction above 0.5
        ' then rounds up, and 0.5 or less is dropped.
        Dim dbl取得額 As Double
        Dim dec雇用保険料 As Decimal = 0
        Dim dec雇用保険率 As Decimal = 0

        '等級などは考慮せず支給額*雇用保険率の端数は四捨五入

        If m_cls会社("労働保険適用事業所CD") = 1 Then
            dec雇用保険料 = (m_Local.dbl雇用保険率A / 1000) * dec支給額
            dec雇用保険率 = (m_Local.dbl雇用保険率A / 1000) * 100
        ElseIf m_cls会社("労働保険適用事業所CD") = 2 Then
            dec雇用保険料 = (m_Local.dbl雇用保険率B / 1000) * dec支給額
            dec雇用保険率 = (m_Local.dbl雇用保険率B / 1000) * 100
        Else
            dec雇用保険料 = (m_Local.dbl雇用保険率C / 1000) * dec支給額
            dec雇用保険率 = (m_Local.dbl雇用保険率C / 1000) * 100
        End If

        ' With rate 6 and pay 250300 the premium is 1501.8. The fraction 0.8 exceeds 0.5, so
        ' adding 0.5 gives 1502.3 and Fix leaves 1502. With pay 250250 the premium is 1501.5, the
        ' fraction is not above 0.5, and Fix leaves 1501.
        dbl取得額 = dec雇用保険料 - Fix(dec雇用保険料)

        If dbl取得額 > 0.5 Then
            dec雇用保険料 = dec雇用保険料 + 0.5
        End If
        dec雇用保険料 = Fix(dec雇用保険料)

        Get_雇用保険 = dec雇用保険料

        Return dec雇用保険料

    End Function

    '---------------------------------------------------------------------------
    '   源泉徴収額の計算(2017年新税率)
    '---------------------------------------------------------------------------
    Public Function Get_源泉徴収税額2017(ByVal dec課税対象額 As Decimal,
                                       ByVal bln配偶者 As Boolean,
                                       ByVal int扶養等人数 As Integer,
                                       ByVal int源泉徴収種別 As EN_源泉所得税種別,
                                       ByVal dec前月控除後給与 As Decimal) As Decimal
        ' Withholding tax using the 2017 bounds. In salary mode, the 甲 path takes a table amount
        ' for the pay bracket and dependant count and adds a marginal percentage above 860000. The
        ' 乙 path does the same on its own table and then deducts 1610 per dependant. In bonus
        ' mode, the tax is the bonus times a rate chosen by last month's pay after deductions.
        ' bln配偶者 is passed along and logged but does not enter the calculation.
        Dim dec控除額 As Decimal = 0
        Dim dec納付額 As Decimal = 0
        Dim strSortString As String = String.Empty
        ' The filter, sort and comment strings are collected only for the zero-result log written
        ' at the end.
        Dim strFilterString As String = String.Empty
        Dim strComent As String = String.Empty
        ' The mode field, not a parameter, selects the path, so 給与種別 has to be set before calling.
        If m_Local.int給与種別 = EN_給与種別.en給与 Then
            Select Case int源泉徴収種別
                '//甲欄
                Case EN_源泉所得税種別.e甲欄
                    '課税所得金額
                    With New DataView
                        .Table = m_Local.ds.Tables("別表2_甲欄")
                        ' Amounts above 3550000 use the top bracket row (以上 at most 3550000), and
                        ' their excess is added below. Otherwise the row with the greatest 以上 not
                        ' above the amount is used. Sorting by 以上 and then 行No, both descending,
                        ' puts that row first.
                        If dec課税対象額 > 3550000 Then
                            .RowFilter = "以上<=3550000"
                            strFilterString = strFilterString & "以上<=3550000"
                        Else
                            .RowFilter = "以上<=" & dec課税対象額
                            strFilterString = strFilterString & "以上<=" & dec課税対象額
                        End If
                        .Sort = "以上 DESC,行No DESC"
                        strSortString = strSortString & "以上 DESC,行No DESC"
                        Dim strYojoColumn As String = "扶養0"
                        Dim dec扶養加減額 As Decimal = 0
                        ' Dependant counts 0 to 7 pick the matching column. Above 7, the 扶養7 value
                        ' is reduced by 1610 per extra dependant, so 9 dependants subtract 3220. A
                        ' result below zero is clamped to 0 and noted for the log.
                        Select Case int扶養等人数
                            Case 0 To 7
                                strYojoColumn = "扶養" & int扶養等人数
                            Case Else
                                strYojoColumn = "扶養7"
                                dec扶養加減額 = (int扶養等人数 - 7) * 1610
                        End Select
                        If .Count > 0 Then
                            ' The cell goes through the helper's ConvertDBNull with 0 as the
                            ' fallback value before the reduction is subtracted.
                            dec控除額 = m_clsICF.ConvertDBNull(.Item(0)(strYojoColumn), 0) - dec扶養加減額
                            If dec控除額 < 0 Then
                                dec控除額 = 0
                                strComent = strComent & "控除額がマイナスの為、０をセット"
                            End If
                        End If

                        ' Marginal additions on the excess over each band start, truncated: none
                        ' up to 860000; 23.483% over 860000 below 970000; 33.693% over 970000
                        ' below 1720000; 40.84% over 1720000 below 3550000; 45.945% over 3550000
                        ' above it. The empty Case lines stop exact bounds reaching the next
                        ' range, so the table amount is used as is. Example: 1000000 with table
                        ' value V gives V plus 10107.9, truncated to V+10107.
                        Select Case dec課税対象額
                            Case Is <= 860000
                                '最初pass
                            Case Is < 970000
                                dec控除額 = dec控除額 + (dec課税対象額 - 860000) * 23.483 / 100
                                dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                            Case 970000
                            Case Is < 1720000
                                dec控除額 = dec控除額 + (dec課税対象額 - 970000) * 33.693 / 100
                                dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                            Case 1720000
                            Case Is < 3550000
                                dec控除額 = dec控除額 + (dec課税対象額 - 1720000) * 40.84 / 100
                                dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                            Case 3550000
                            Case Is > 3550000
                                dec控除額 = dec控除額 + (dec課税対象額 - 3550000) * 45.945 / 100
                                dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                        End Select
                    End With

                Case EN_源泉所得税種別.e乙欄
                    '課税所得金額
                    With New DataView
                        ' The 乙 path caps its bracket lookup at 1720000 and takes the base amount
                        ' from the 金額 column.
                        .Table = m_Local.ds.Tables("別表2_乙欄")
                        If dec課税対象額 > 1720000 Then
                            .RowFilter = "以上<=1720000"
                            strFilterString = strFilterString & "以上<=1720000"
                        Else
                            .RowFilter = "以上<=" & dec課税対象額
                            strFilterString = strFilterString & "以上<=" & dec課税対象額
                        End If
                        .Sort = "以上 DESC,行No DESC"
                        strSortString = "以上 DESC,行No DESC"
                        If .Count > 0 Then
                            dec控除額 = m_clsICF.ConvertDBNull(.Item(0)("金額"), 0)
                        End If

                        ' Below 88000 the table is not used, and the tax is 3.063% of the amount,
                        ' truncated. For example, 80000 gives 2450.4, so 2450.
                        If dec課税対象額 < 88000 Then
                            dec控除額 = m_clsICF.Calc_端数処理(dec課税対象額 * 3.063 / 100, cls_PelnotraCommonFunction.端数処理.切捨)
                        Else
                            ' Additions on the excess: from 860000 to below 1720000, 40.84% over
                            ' 860000 (both Case lines below 1720000 use that formula); exactly
                            ' 1720000 adds nothing; above it, 45.945% over 1720000. For example,
                            ' 900000 adds 40000 × 40.84% = 16336.
                            Select Case dec課税対象額
                                Case Is <= 860000
                                    '最初pass
                                Case Is < 970000
                                    dec控除額 = dec控除額 + (dec課税対象額 - 860000) * 40.84 / 100
                                    dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                                Case Is < 1720000
                                    dec控除額 = dec控除額 + (dec課税対象額 - 860000) * 40.84 / 100
                                    dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                                Case 1720000
                                Case Is < 3550000
                                    dec控除額 = dec控除額 + (dec課税対象額 - 1720000) * 45.945 / 100
                                    dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                                Case Else
                                    dec控除額 = dec控除額 + (dec課税対象額 - 1720000) * 45.945 / 100
                                    dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                            End Select
                        End If

                    End With
                    Dim dec扶養者所得控除額 As Decimal
                    ' Each dependant removes 1610 from the 乙 amount, and when that reduction
                    ' reaches or exceeds the tax the result is 0. For example, three dependants on
                    ' a tax of 5000 give 5000 − 4830 = 170.
                    If int扶養等人数 > 0 Then
                        '扶養者所得控除額
                        dec扶養者所得控除額 = New Decimal(1610 * int扶養等人数)
                        If dec扶養者所得控除額 < dec控除額 Then
                            dec控除額 = dec控除額 - dec扶養者所得控除額
                        Else
                            dec控除額 = 0
                        End If
                    End If

                ' No calculation: the result is 0, which is then logged below like any other zero.
                Case EN_源泉所得税種別.e計算しない
                    dec控除額 = 0
            End Select

        Else
            '//前月控除後の給与がない場合や賞与が前月給与の10倍を超える場合は給与の計算方法を使用
            If dec前月控除後給与 <= 0 Or dec課税対象額 > dec前月控除後給与 * 10 Then
                m_Local.int給与種別 = EN_給与種別.en給与
                dec控除額 = Get_源泉徴収税額2017(dec課税対象額, bln配偶者, int扶養等人数, int源泉徴収種別, dec前月控除後給与)
                m_Local.int給与種別 = EN_給与種別.en賞与
            Else
                Select Case int源泉徴収種別
                    '//甲欄
                    Case EN_源泉所得税種別.e甲欄
                        With New DataView
                            .Table = m_Local.ds.Tables("甲欄")
                            Dim strFCND As String = ""
                            ' Dependant counts above 6 all use 扶養7 here. Unlike the salary path,
                            ' there is no per-person reduction beyond seven.
                            Select Case int扶養等人数
                                Case 0
                                    strFCND = "扶養0"
                                Case 1
                                    strFCND = "扶養1"
                                Case 2
                                    strFCND = "扶養2"
                                Case 3
                                    strFCND = "扶養3"
                                Case 4
                                    strFCND = "扶養4"
                                Case 5
                                    strFCND = "扶養5"
                                Case 6
                                    strFCND = "扶養6"
                                Case Else
                                    strFCND = "扶養7"
                            End Select
                            ' Finds the row whose threshold in the chosen column is the largest
                            ' not above last month's pay, and applies that row's 率 as a percentage
                            ' of the bonus. For example, a rate of 4.084 on a 500000 bonus gives
                            ' 20420, truncated. With no matching row, Exit Select leaves 0.
                            .RowFilter = strFCND & "<=" & dec前月控除後給与
                            strFilterString = strFilterString & strFCND & "<" & dec前月控除後給与
                            .Sort = strFCND & " DESC"
                            strSortString = strSortString & strFCND & " DESC"
                            If .Count <= 0 Then Exit Select
                            If Val(.Item(0)("率").ToString) > 0 Then
                                dec控除額 = dec課税対象額 * (.Item(0)("率") / 100)
                                dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                            End If
                        End With
                        '//乙欄
                    Case EN_源泉所得税種別.e乙欄
                        With New DataView
                            .Table = m_Local.ds.Tables("乙欄")
                            Dim strFCND As String = "金額"
                            ' The 乙 path uses the single 金額 threshold column with the same
                            ' percentage-of-bonus rule.
                            .RowFilter = strFCND & "<=" & dec前月控除後給与
                            strFilterString = strFilterString & strFCND & "<" & dec前月控除後給与
                            .Sort = strFCND & " DESC"
                            strSortString = strSortString & strFCND & " DESC"
                            If .Count <= 0 Then Exit Select
                            If Val(.Item(0)("率").ToString) > 0 Then
                                dec控除額 = dec課税対象額 * (.Item(0)("率") / 100)
                                dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                            End If

                        End With
                        '//計算しない
                    Case EN_源泉所得税種別.e計算しない
                        dec控除額 = 0
                End Select
            End If
        End If
        ' Every zero result, including the no-calculation case, appends a diagnostic record to a
        ' file in a fixed folder, named by the current year and month. The record holds the
        ' inputs, the mode and the filter and sort used.
        If dec控除額 = 0 Then
            Dim cls_Log As New cls_Log
            cls_Log.FilePath = "C:\pellalin\給与\"
            Dim strCmt As String = String.Empty
            strCmt = "◆所得税の計算処理（Get_源泉徴収税額)で所得した税額が０円でした" & ControlChars.CrLf
            strCmt = strCmt & ControlChars.Tab & "控除額：" & dec控除額 & ControlChars.CrLf
            strCmt = strCmt & ControlChars.Tab & "課税対象額：" & dec課税対象額 & ControlChars.CrLf
            strCmt = strCmt & ControlChars.Tab & "配偶者：" & bln配偶者 & ControlChars.CrLf
            strCmt = strCmt & ControlChars.Tab & "扶養等人数：" & int扶養等人数 & ControlChars.CrLf
            strCmt = strCmt & ControlChars.Tab & "源泉徴収種別：" & int源泉徴収種別 & ControlChars.CrLf
            strCmt = strCmt & ControlChars.Tab & "前月控除後給与：" & dec前月控除後給与 & ControlChars.CrLf
            strCmt = strCmt & ControlChars.Tab & "給与種別：" & m_Local.int給与種別 & ControlChars.CrLf
            strCmt = strCmt & ControlChars.Tab & "RowFilter：" & strFilterString & ControlChars.CrLf
            strCmt = strCmt & ControlChars.Tab & "その他コメント：" & strComent & ControlChars.CrLf
            strCmt = strCmt & ControlChars.Tab & "SORT：" & strSortString & ControlChars.CrLf

            cls_Log.LogFileWrite("SLY0100", "所得税検索：", strCmt, "給与君ログ" & Now.ToString("yyyyMM") & ".dat")
        End If
        Get_源泉徴収税額2017 = dec控除額
    End Function
    '---------------------------------------------------------------------------
    '   源泉徴収額の計算(2016年新税率)
    '---------------------------------------------------------------------------
    Public Function Get_源泉徴収税額2016(ByVal dec課税対象額 As Decimal,
                                       ByVal bln配偶者 As Boolean,
                                       ByVal int扶養等人数 As Integer,
                                       ByVal int源泉徴収種別 As EN_源泉所得税種別,
                                       ByVal dec前月控除後給与 As Decimal) As Decimal
        ' Same structure as Get_源泉徴収税額2017 with different bounds. The 甲 lookup caps at 3560000,
        ' and additions start above 1010000: 33.693% up to 1720000, 40.84% up to 3560000 and
        ' 45.945% above that. The 乙 path caps at 1720000, adds 40.84% above 1010000 and 45.945%
        ' above 1720000.
        Dim dec控除額 As Decimal = 0
        Dim dec納付額 As Decimal = 0
        Dim strSortString As String = String.Empty
        Dim strFilterString As String = String.Empty
        Dim strComent As String = String.Empty
        If m_Local.int給与種別 = EN_給与種別.en給与 Then
            Select Case int源泉徴収種別
                '//甲欄
                Case EN_源泉所得税種別.e甲欄
                    '課税所得金額
                    With New DataView
                        .Table = m_Local.ds.Tables("別表2_甲欄")
                        If dec課税対象額 > 3560000 Then
                            .RowFilter = "以上<=3560000"
                            strFilterString = strFilterString & "以上<=3560000"
                        Else
                            .RowFilter = "以上<=" & dec課税対象額
                            strFilterString = strFilterString & "以上<=" & dec課税対象額
                        End If
                        .Sort = "以上 DESC,行No DESC"
                        strSortString = strSortString & "以上 DESC,行No DESC"
                        Dim strYojoColumn As String = "扶養0"
                        Dim dec扶養加減額 As Decimal = 0
                        Select Case int扶養等人数
                            Case 0 To 7
                                strYojoColumn = "扶養" & int扶養等人数
                            Case Else
                                strYojoColumn = "扶養7"
                                dec扶養加減額 = (int扶養等人数 - 7) * 1610
                        End Select
                        If .Count > 0 Then
                            dec控除額 = m_clsICF.ConvertDBNull(.Item(0)(strYojoColumn), 0) - dec扶養加減額
                            If dec控除額 < 0 Then
                                dec控除額 = 0
                                strComent = strComent & "控除額がマイナスの為、０をセット"
                            End If
                        End If

                        ' Example: 1800000 adds (1800000 − 1720000) × 40.84% = 32672 to the table
                        ' amount. Exactly 1720000 or 3560000 adds nothing.
                        Select Case dec課税対象額
                            Case Is <= 1010000
                                '最初pass
                            Case Is < 1720000
                                dec控除額 = dec控除額 + (dec課税対象額 - 1010000) * 33.693 / 100
                                dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                            Case 1720000
                            Case Is < 3560000
                                dec控除額 = dec控除額 + (dec課税対象額 - 1720000) * 40.84 / 100
                                dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                            Case 3560000
                            Case Is > 3560000
                                dec控除額 = dec控除額 + (dec課税対象額 - 3560000) * 45.945 / 100
                                dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                        End Select
                    End With

                Case EN_源泉所得税種別.e乙欄
                    '課税所得金額
                    With New DataView
                        .Table = m_Local.ds.Tables("別表2_乙欄")
                        If dec課税対象額 > 1720000 Then
                            .RowFilter = "以上<=1720000"
                            strFilterString = strFilterString & "以上<=1720000"
                        Else
                            .RowFilter = "以上<=" & dec課税対象額
                            strFilterString = strFilterString & "以上<=" & dec課税対象額
                        End If
                        .Sort = "以上 DESC,行No DESC"
                        strSortString = "以上 DESC,行No DESC"
                        If .Count > 0 Then
                            dec控除額 = m_clsICF.ConvertDBNull(.Item(0)("金額"), 0)
                        End If

                        If dec課税対象額 < 88000 Then
                            dec控除額 = m_clsICF.Calc_端数処理(dec課税対象額 * 3.063 / 100, cls_PelnotraCommonFunction.端数処理.切捨)
                        Else
                            ' Example: 1500000 adds 490000 × 40.84% = 200116. Above 1720000, only
                            ' the excess over 1720000 is taxed, at 45.945%.
                            Select Case dec課税対象額
                                Case Is <= 1010000
                                    '最初pass
                                Case Is < 1720000
                                    dec控除額 = dec控除額 + (dec課税対象額 - 1010000) * 40.84 / 100
                                    dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                                Case 1720000
                                Case Else
                                    dec控除額 = dec控除額 + (dec課税対象額 - 1720000) * 45.945 / 100
                                    dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                            End Select
                        End If

                    End With
                    Dim dec扶養者所得控除額 As Decimal
                    If int扶養等人数 > 0 Then
                        '扶養者所得控除額
                        dec扶養者所得控除額 = New Decimal(1610 * int扶養等人数)
                        If dec扶養者所得控除額 < dec控除額 Then
                            dec控除額 = dec控除額 - dec扶養者所得控除額
                        Else
                            dec控除額 = 0
                        End If
                    End If

                Case EN_源泉所得税種別.e計算しない
                    dec控除額 = 0
            End Select

        Else
            '//前月控除後の給与がない場合や賞与が前月給与の10倍を超える場合は給与の計算方法を使用
            If dec前月控除後給与 <= 0 Or dec課税対象額 > dec前月控除後給与 * 10 Then
                ' The recursion calls this 2016 method, so the nested salary calculation keeps the
                ' same bounds.
                m_Local.int給与種別 = EN_給与種別.en給与
                dec控除額 = Get_源泉徴収税額2016(dec課税対象額, bln配偶者, int扶養等人数, int源泉徴収種別, dec前月控除後給与)
                m_Local.int給与種別 = EN_給与種別.en賞与
            Else
                Select Case int源泉徴収種別
                    '//甲欄
                    Case EN_源泉所得税種別.e甲欄
                        With New DataView
                            .Table = m_Local.ds.Tables("甲欄")
                            Dim strFCND As String = ""
                            Select Case int扶養等人数
                                Case 0
                                    strFCND = "扶養0"
                                Case 1
                                    strFCND = "扶養1"
                                Case 2
                                    strFCND = "扶養2"
                                Case 3
                                    strFCND = "扶養3"
                                Case 4
                                    strFCND = "扶養4"
                                Case 5
                                    strFCND = "扶養5"
                                Case 6
                                    strFCND = "扶養6"
                                Case Else
                                    strFCND = "扶養7"
                            End Select
                            .RowFilter = strFCND & "<=" & dec前月控除後給与
                            strFilterString = strFilterString & strFCND & "<" & dec前月控除後給与
                            .Sort = strFCND & " DESC"
                            strSortString = strSortString & strFCND & " DESC"
                            If .Count <= 0 Then Exit Select
                            If Val(.Item(0)("率").ToString) > 0 Then
                                dec控除額 = dec課税対象額 * (.Item(0)("率") / 100)
                                dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                            End If
                        End With
                        '//乙欄
                    Case EN_源泉所得税種別.e乙欄
                        With New DataView
                            .Table = m_Local.ds.Tables("乙欄")
                            Dim strFCND As String = "金額"
                            .RowFilter = strFCND & "<=" & dec前月控除後給与
                            strFilterString = strFilterString & strFCND & "<" & dec前月控除後給与
                            .Sort = strFCND & " DESC"
                            strSortString = strSortString & strFCND & " DESC"
                            If .Count <= 0 Then Exit Select
                            If Val(.Item(0)("率").ToString) > 0 Then
                                dec控除額 = dec課税対象額 * (.Item(0)("率") / 100)
                                dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                            End If

                        End With
                        '//計算しない
                    Case EN_源泉所得税種別.e計算しない
                        dec控除額 = 0
                End Select
            End If
        End If
        If dec控除額 = 0 Then
            Dim cls_Log As New cls_Log
            cls_Log.FilePath = "C:\pellalin\給与\"
            Dim strCmt As String = String.Empty
            strCmt = "◆所得税の計算処理（Get_源泉徴収税額)で所得した税額が０円でした" & ControlChars.CrLf
            strCmt = strCmt & ControlChars.Tab & "控除額：" & dec控除額 & ControlChars.CrLf
            strCmt = strCmt & ControlChars.Tab & "課税対象額：" & dec課税対象額 & ControlChars.CrLf
            strCmt = strCmt & ControlChars.Tab & "配偶者：" & bln配偶者 & ControlChars.CrLf
            strCmt = strCmt & ControlChars.Tab & "扶養等人数：" & int扶養等人数 & ControlChars.CrLf
            strCmt = strCmt & ControlChars.Tab & "源泉徴収種別：" & int源泉徴収種別 & ControlChars.CrLf
            strCmt = strCmt & ControlChars.Tab & "前月控除後給与：" & dec前月控除後給与 & ControlChars.CrLf
            strCmt = strCmt & ControlChars.Tab & "給与種別：" & m_Local.int給与種別 & ControlChars.CrLf
            strCmt = strCmt & ControlChars.Tab & "RowFilter：" & strFilterString & ControlChars.CrLf
            strCmt = strCmt & ControlChars.Tab & "その他コメント：" & strComent & ControlChars.CrLf
            strCmt = strCmt & ControlChars.Tab & "SORT：" & strSortString & ControlChars.CrLf

            cls_Log.LogFileWrite("SLY0100", "所得税検索：", strCmt, "給与君ログ" & Now.ToString("yyyyMM") & ".dat")
        End If
        Get_源泉徴収税額2016 = dec控除額
    End Function

    '---------------------------------------------------------------------------
    '   源泉徴収額の計算(2015年新税率)
    '---------------------------------------------------------------------------
    Public Function Get_源泉徴収税額2015(ByVal dec課税対象額 As Decimal,
                                       ByVal bln配偶者 As Boolean,
                                       ByVal int扶養等人数 As Integer,
                                       ByVal int源泉徴収種別 As EN_源泉所得税種別,
                                       ByVal dec前月控除後給与 As Decimal) As Decimal
        ' Same structure as the 2017 method. The 甲 bands are 32.1615% above 1010000, 33.693% from
        ' 1250000, 40.84% from 1740000 and 45.945% above 3570000, with the lookup capped at
        ' 3570000.
        Dim dec控除額 As Decimal = 0
        Dim dec納付額 As Decimal = 0
        Dim strSortString As String = String.Empty
        Dim strFilterString As String = String.Empty
        Dim strComent As String = String.Empty
        If m_Local.int給与種別 = EN_給与種別.en給与 Then
            Select Case int源泉徴収種別
                '//甲欄
                Case EN_源泉所得税種別.e甲欄
                    '課税所得金額
                    With New DataView
                        .Table = m_Local.ds.Tables("別表2_甲欄")
                        If dec課税対象額 > 3570000 Then
                            .RowFilter = "以上<=3570000"
                            strFilterString = strFilterString & "以上<=3570000"
                        Else
                            .RowFilter = "以上<=" & dec課税対象額
                            strFilterString = strFilterString & "以上<=" & dec課税対象額
                        End If
                        .Sort = "以上 DESC,行No DESC"
                        strSortString = strSortString & "以上 DESC,行No DESC"
                        Dim strYojoColumn As String = "扶養0"
                        Dim dec扶養加減額 As Decimal = 0
                        Select Case int扶養等人数
                            Case 0 To 7
                                strYojoColumn = "扶養" & int扶養等人数
                            Case Else
                                strYojoColumn = "扶養7"
                                dec扶養加減額 = (int扶養等人数 - 7) * 1610
                        End Select
                        If .Count > 0 Then
                            dec控除額 = m_clsICF.ConvertDBNull(.Item(0)(strYojoColumn), 0) - dec扶養加減額
                            If dec控除額 < 0 Then
                                dec控除額 = 0
                                strComent = strComent & "控除額がマイナスの為、０をセット"
                            End If
                        End If

                        ' Example: 1100000 adds 90000 × 32.1615% = 28945.35 to the table amount,
                        ' and the sum is truncated.
                        Select Case dec課税対象額
                            Case Is <= 1010000
                                '最初pass
                            Case Is < 1250000
                                dec控除額 = dec控除額 + (dec課税対象額 - 1010000) * 32.1615 / 100
                                dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                            Case 1250000
                            Case Is < 1740000
                                dec控除額 = dec控除額 + (dec課税対象額 - 1250000) * 33.693 / 100
                                dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                            Case 1740000
                            Case Is < 3570000
                                dec控除額 = dec控除額 + (dec課税対象額 - 1740000) * 40.84 / 100
                                dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                            Case 3570000
                            Case Is > 3570000
                                dec控除額 = dec控除額 + (dec課税対象額 - 3570000) * 45.945 / 100
                                dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                        End Select
                    End With

                Case EN_源泉所得税種別.e乙欄
                    '課税所得金額
                    With New DataView
                        .Table = m_Local.ds.Tables("別表2_乙欄")
                        ' Amounts above 1760000 keep only rows with 以上 strictly below 1760000. An
                        ' amount of exactly 1760000 takes the other branch, with 以上<=1760000.
                        If dec課税対象額 > 1760000 Then
                            .RowFilter = "以上<1760000"
                            strFilterString = strFilterString & "以上<1760000"
                        Else
                            .RowFilter = "以上<=" & dec課税対象額
                            strFilterString = strFilterString & "以上<=" & dec課税対象額
                        End If
                        .Sort = "以上 DESC,行No DESC"
                        strSortString = "以上 DESC,行No DESC"
                        If .Count > 0 Then
                            dec控除額 = m_clsICF.ConvertDBNull(.Item(0)("金額"), 0)
                        End If

                        If dec課税対象額 < 88000 Then
                            dec控除額 = m_clsICF.Calc_端数処理(dec課税対象額 * 3.063 / 100, cls_PelnotraCommonFunction.端数処理.切捨)
                        Else
                            ' 乙 additions on top of the table amount: none up to 1010000; below
                            ' 1250000, 40.84% of the excess over 1010000; from 1250000 on, a fixed
                            ' 396700 plus 40.84% of the excess over 1010000. For example, 1300000
                            ' adds 396700 + 118436 = 515136.
                            Select Case dec課税対象額
                                Case Is <= 1010000
                                    '最初pass
                                Case Is < 1250000
                                    dec控除額 = dec控除額 + (dec課税対象額 - 1010000) * 40.84 / 100
                                    dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                                Case Else
                                    dec控除額 = dec控除額 + (396700 + (dec課税対象額 - 1010000) * 40.84 / 100)
                                    dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                            End Select
                        End If

                    End With
                    Dim dec扶養者所得控除額 As Decimal
                    If int扶養等人数 > 0 Then
                        '扶養者所得控除額
                        dec扶養者所得控除額 = New Decimal(1610 * int扶養等人数)
                        If dec扶養者所得控除額 < dec控除額 Then
                            dec控除額 = dec控除額 - dec扶養者所得控除額
                        Else
                            dec控除額 = 0
                        End If
                    End If

                Case EN_源泉所得税種別.e計算しない
                    dec控除額 = 0
            End Select

        Else
            '//前月控除後の給与がない場合や賞与が前月給与の10倍を超える場合は給与の計算方法を使用
            If dec前月控除後給与 <= 0 Or dec課税対象額 > dec前月控除後給与 * 10 Then
                m_Local.int給与種別 = EN_給与種別.en給与
                dec控除額 = Get_源泉徴収税額2015(dec課税対象額, bln配偶者, int扶養等人数, int源泉徴収種別, dec前月控除後給与)
                m_Local.int給与種別 = EN_給与種別.en賞与
            Else
                Select Case int源泉徴収種別
                    '//甲欄
                    Case EN_源泉所得税種別.e甲欄
                        With New DataView
                            .Table = m_Local.ds.Tables("甲欄")
                            Dim strFCND As String = ""
                            Select Case int扶養等人数
                                Case 0
                                    strFCND = "扶養0"
                                Case 1
                                    strFCND = "扶養1"
                                Case 2
                                    strFCND = "扶養2"
                                Case 3
                                    strFCND = "扶養3"
                                Case 4
                                    strFCND = "扶養4"
                                Case 5
                                    strFCND = "扶養5"
                                Case 6
                                    strFCND = "扶養6"
                                Case Else
                                    strFCND = "扶養7"
                            End Select
                            .RowFilter = strFCND & "<=" & dec前月控除後給与
                            strFilterString = strFilterString & strFCND & "<" & dec前月控除後給与
                            .Sort = strFCND & " DESC"
                            strSortString = strSortString & strFCND & " DESC"
                            If .Count <= 0 Then Exit Select
                            If Val(.Item(0)("率").ToString) > 0 Then
                                dec控除額 = dec課税対象額 * (.Item(0)("率") / 100)
                                dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                            End If
                        End With
                        '//乙欄
                    Case EN_源泉所得税種別.e乙欄
                        With New DataView
                            .Table = m_Local.ds.Tables("乙欄")
                            Dim strFCND As String = "金額"
                            .RowFilter = strFCND & "<=" & dec前月控除後給与
                            strFilterString = strFilterString & strFCND & "<" & dec前月控除後給与
                            .Sort = strFCND & " DESC"
                            strSortString = strSortString & strFCND & " DESC"
                            If .Count <= 0 Then Exit Select
                            If Val(.Item(0)("率").ToString) > 0 Then
                                dec控除額 = dec課税対象額 * (.Item(0)("率") / 100)
                                dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                            End If

                        End With
                        '//計算しない
                    Case EN_源泉所得税種別.e計算しない
                        dec控除額 = 0
                End Select
            End If
        End If
        If dec控除額 = 0 Then
            Dim cls_Log As New cls_Log
            cls_Log.FilePath = "C:\pellalin\給与\"
            Dim strCmt As String = String.Empty
            strCmt = "◆所得税の計算処理（Get_源泉徴収税額)で所得した税額が０円でした" & ControlChars.CrLf
            strCmt = strCmt & ControlChars.Tab & "控除額：" & dec控除額 & ControlChars.CrLf
            strCmt = strCmt & ControlChars.Tab & "課税対象額：" & dec課税対象額 & ControlChars.CrLf
            strCmt = strCmt & ControlChars.Tab & "配偶者：" & bln配偶者 & ControlChars.CrLf
            strCmt = strCmt & ControlChars.Tab & "扶養等人数：" & int扶養等人数 & ControlChars.CrLf
            strCmt = strCmt & ControlChars.Tab & "源泉徴収種別：" & int源泉徴収種別 & ControlChars.CrLf
            strCmt = strCmt & ControlChars.Tab & "前月控除後給与：" & dec前月控除後給与 & ControlChars.CrLf
            strCmt = strCmt & ControlChars.Tab & "給与種別：" & m_Local.int給与種別 & ControlChars.CrLf
            strCmt = strCmt & ControlChars.Tab & "RowFilter：" & strFilterString & ControlChars.CrLf
            strCmt = strCmt & ControlChars.Tab & "その他コメント：" & strComent & ControlChars.CrLf
            strCmt = strCmt & ControlChars.Tab & "SORT：" & strSortString & ControlChars.CrLf

            cls_Log.LogFileWrite("SLY0100", "所得税検索：", strCmt, "給与君ログ" & Now.ToString("yyyyMM") & ".dat")
        End If
        Get_源泉徴収税額2015 = dec控除額
    End Function

    '---------------------------------------------------------------------------
    '   源泉徴収額の計算(2013年新税率)
    '---------------------------------------------------------------------------
    Public Function Get_源泉徴収税額2013(ByVal dec課税対象額 As Decimal,
                                       ByVal bln配偶者 As Boolean,
                                       ByVal int扶養等人数 As Integer,
                                       ByVal int源泉徴収種別 As EN_源泉所得税種別,
                                       ByVal dec前月控除後給与 As Decimal) As Decimal
        ' Same structure again. The 甲 lookup caps at 1760000, with bands of 32.1615% above
        ' 1010000, 33.693% from 1250000 and 40.84% above 1740000, and no higher band. The 乙 path
        ' matches the 2015 method.
        Dim dec控除額 As Decimal = 0
        Dim dec納付額 As Decimal = 0
        Dim strSortString As String = String.Empty
        Dim strFilterString As String = String.Empty
        Dim strComent As String = String.Empty
        If m_Local.int給与種別 = EN_給与種別.en給与 Then
            Select Case int源泉徴収種別
                '//甲欄
                Case EN_源泉所得税種別.e甲欄
                    '課税所得金額
                    With New DataView
                        .Table = m_Local.ds.Tables("別表2_甲欄")
                        If dec課税対象額 > 1760000 Then
                            .RowFilter = "以上<=1760000"
                            strFilterString = strFilterString & "以上<=1760000"
                        Else
                            .RowFilter = "以上<=" & dec課税対象額
                            strFilterString = strFilterString & "以上<=" & dec課税対象額
                        End If
                        .Sort = "以上 DESC,行No DESC"
                        strSortString = strSortString & "以上 DESC,行No DESC"
                        Dim strYojoColumn As String = "扶養0"
                        Dim dec扶養加減額 As Decimal = 0
                        Select Case int扶養等人数
                            Case 0 To 7
                                strYojoColumn = "扶養" & int扶養等人数
                            Case Else
                                strYojoColumn = "扶養7"
                                dec扶養加減額 = (int扶養等人数 - 7) * 1610
                        End Select
                        If .Count > 0 Then
                            dec控除額 = m_clsICF.ConvertDBNull(.Item(0)(strYojoColumn), 0) - dec扶養加減額
                            If dec控除額 < 0 Then
                                dec控除額 = 0
                                strComent = strComent & "控除額がマイナスの為、０をセット"
                            End If
                        End If

                        ' Example: 2000000 adds (2000000 − 1740000) × 40.84% = 106184 to the
                        ' amount from the row found at the 1760000 cap.
                        Select Case dec課税対象額
                            Case Is <= 1010000
                                '最初pass
                            Case Is < 1250000
                                dec控除額 = dec控除額 + (dec課税対象額 - 1010000) * 32.1615 / 100
                                dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                            Case 1250000
                            Case Is < 1740000
                                dec控除額 = dec控除額 + (dec課税対象額 - 1250000) * 33.693 / 100
                                dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                            Case 1740000
                            Case Is > 1740000
                                dec控除額 = dec控除額 + (dec課税対象額 - 1740000) * 40.84 / 100
                                dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                        End Select
                    End With

                Case EN_源泉所得税種別.e乙欄
                    '課税所得金額
                    With New DataView
                        .Table = m_Local.ds.Tables("別表2_乙欄")
                        If dec課税対象額 > 1760000 Then
                            .RowFilter = "以上<1760000"
                            strFilterString = strFilterString & "以上<1760000"
                        Else
                            .RowFilter = "以上<=" & dec課税対象額
                            strFilterString = strFilterString & "以上<=" & dec課税対象額
                        End If
                        .Sort = "以上 DESC,行No DESC"
                        strSortString = "以上 DESC,行No DESC"
                        If .Count > 0 Then
                            dec控除額 = m_clsICF.ConvertDBNull(.Item(0)("金額"), 0)
                        End If

                        If dec課税対象額 < 88000 Then
                            dec控除額 = m_clsICF.Calc_端数処理(dec課税対象額 * 3.063 / 100, cls_PelnotraCommonFunction.端数処理.切捨)
                        Else
                            Select Case dec課税対象額
                                Case Is <= 1010000
                                    '最初pass
                                Case Is < 1250000
                                    dec控除額 = dec控除額 + (dec課税対象額 - 1010000) * 40.84 / 100
                                    dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                                Case Else
                                    dec控除額 = dec控除額 + (396700 + (dec課税対象額 - 1010000) * 40.84 / 100)
                                    dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                            End Select
                        End If

                    End With
                    Dim dec扶養者所得控除額 As Decimal
                    If int扶養等人数 > 0 Then
                        '扶養者所得控除額
                        dec扶養者所得控除額 = New Decimal(1610 * int扶養等人数)
                        If dec扶養者所得控除額 < dec控除額 Then
                            dec控除額 = dec控除額 - dec扶養者所得控除額
                        Else
                            dec控除額 = 0
                        End If
                    End If

                Case EN_源泉所得税種別.e計算しない
                    dec控除額 = 0
            End Select

        Else
            '//前月控除後の給与がない場合や賞与が前月給与の10倍を超える場合は給与の計算方法を使用
            If dec前月控除後給与 <= 0 Or dec課税対象額 > dec前月控除後給与 * 10 Then
                m_Local.int給与種別 = EN_給与種別.en給与
                dec控除額 = Get_源泉徴収税額2013(dec課税対象額, bln配偶者, int扶養等人数, int源泉徴収種別, dec前月控除後給与)
                m_Local.int給与種別 = EN_給与種別.en賞与
            Else
                Select Case int源泉徴収種別
                    '//甲欄
                    Case EN_源泉所得税種別.e甲欄
                        With New DataView
                            .Table = m_Local.ds.Tables("甲欄")
                            Dim strFCND As String = ""
                            Select Case int扶養等人数
                                Case 0
                                    strFCND = "扶養0"
                                Case 1
                                    strFCND = "扶養1"
                                Case 2
                                    strFCND = "扶養2"
                                Case 3
                                    strFCND = "扶養3"
                                Case 4
                                    strFCND = "扶養4"
                                Case 5
                                    strFCND = "扶養5"
                                Case 6
                                    strFCND = "扶養6"
                                Case Else
                                    strFCND = "扶養7"
                            End Select
                            .RowFilter = strFCND & "<=" & dec前月控除後給与
                            strFilterString = strFilterString & strFCND & "<" & dec前月控除後給与
                            .Sort = strFCND & " DESC"
                            strSortString = strSortString & strFCND & " DESC"
                            If .Count <= 0 Then Exit Select
                            If Val(.Item(0)("率").ToString) > 0 Then
                                dec控除額 = dec課税対象額 * (.Item(0)("率") / 100)
                                dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                            End If
                        End With
                        '//乙欄
                    Case EN_源泉所得税種別.e乙欄
                        With New DataView
                            .Table = m_Local.ds.Tables("乙欄")
                            Dim strFCND As String = "金額"
                            .RowFilter = strFCND & "<=" & dec前月控除後給与
                            strFilterString = strFilterString & strFCND & "<" & dec前月控除後給与
                            .Sort = strFCND & " DESC"
                            strSortString = strSortString & strFCND & " DESC"
                            If .Count <= 0 Then Exit Select
                            If Val(.Item(0)("率").ToString) > 0 Then
                                dec控除額 = dec課税対象額 * (.Item(0)("率") / 100)
                                dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                            End If

                        End With
                        '//計算しない
                    Case EN_源泉所得税種別.e計算しない
                        dec控除額 = 0
                End Select
            End If
        End If
        If dec控除額 = 0 Then
            Dim cls_Log As New cls_Log
            cls_Log.FilePath = "C:\pellalin\給与\"
            Dim strCmt As String = String.Empty
            strCmt = "◆所得税の計算処理（Get_源泉徴収税額)で所得した税額が０円でした" & ControlChars.CrLf
            strCmt = strCmt & ControlChars.Tab & "控除額：" & dec控除額 & ControlChars.CrLf
            strCmt = strCmt & ControlChars.Tab & "課税対象額：" & dec課税対象額 & ControlChars.CrLf
            strCmt = strCmt & ControlChars.Tab & "配偶者：" & bln配偶者 & ControlChars.CrLf
            strCmt = strCmt & ControlChars.Tab & "扶養等人数：" & int扶養等人数 & ControlChars.CrLf
            strCmt = strCmt & ControlChars.Tab & "源泉徴収種別：" & int源泉徴収種別 & ControlChars.CrLf
            strCmt = strCmt & ControlChars.Tab & "前月控除後給与：" & dec前月控除後給与 & ControlChars.CrLf
            strCmt = strCmt & ControlChars.Tab & "給与種別：" & m_Local.int給与種別 & ControlChars.CrLf
            strCmt = strCmt & ControlChars.Tab & "RowFilter：" & strFilterString & ControlChars.CrLf
            strCmt = strCmt & ControlChars.Tab & "その他コメント：" & strComent & ControlChars.CrLf
            strCmt = strCmt & ControlChars.Tab & "SORT：" & strSortString & ControlChars.CrLf

            cls_Log.LogFileWrite("SLY0100", "所得税検索：", strCmt, "給与君ログ" & Now.ToString("yyyyMM") & ".dat")
        End If
        Get_源泉徴収税額2013 = dec控除額
    End Function


    '---------------------------------------------------------------------------
    '   源泉徴収額の計算(2010年新税率)
    '---------------------------------------------------------------------------
    Public Function Get_源泉徴収税額2010(ByVal dec課税対象額 As Decimal,
                                       ByVal bln配偶者 As Boolean,
                                       ByVal int扶養等人数 As Integer,
                                       ByVal int源泉徴収種別 As EN_源泉所得税種別,
                                       ByVal dec前月控除後給与 As Decimal) As Decimal
        ' Older variant with several differences: 1580 per dependant instead of 1610, sorting by
        ' 以上 only with no 行No tie-break, 3% for 乙 amounts below 88000, and no truncation of the
        ' salary-path additions. The bonus lookups use a strict below-comparison against last
        ' month's pay.
        Dim dec控除額 As Decimal = 0
        Dim dec納付額 As Decimal = 0
        Dim strSortString As String = String.Empty
        Dim strFilterString As String = String.Empty
        Dim strComent As String = String.Empty
        If m_Local.int給与種別 = EN_給与種別.en給与 Then
            Select Case int源泉徴収種別
                '//甲欄
                Case EN_源泉所得税種別.e甲欄
                    '課税所得金額
                    With New DataView
                        .Table = m_Local.ds.Tables("別表2_甲欄")
                        If dec課税対象額 > 1760000 Then
                            .RowFilter = "以上<=1760000"
                            strFilterString = strFilterString & "以上<=1760000"
                        Else
                            .RowFilter = "以上<=" & dec課税対象額
                            strFilterString = strFilterString & "以上<=" & dec課税対象額
                        End If
                        .Sort = "以上 DESC"
                        strSortString = strSortString & "以上 DESC"
                        Dim strYojoColumn As String = "扶養0"
                        Dim dec扶養加減額 As Decimal = 0
                        Select Case int扶養等人数
                            Case 0 To 7
                                strYojoColumn = "扶養" & int扶養等人数
                            Case Else
                                strYojoColumn = "扶養7"
                                dec扶養加減額 = (int扶養等人数 - 7) * 1580
                        End Select
                        If .Count > 0 Then
                            dec控除額 = m_clsICF.ConvertDBNull(.Item(0)(strYojoColumn), 0) - dec扶養加減額
                            If dec控除額 < 0 Then
                                dec控除額 = 0
                                strComent = strComent & "控除額がマイナスの為、０をセット"
                            End If
                        End If
                        ' Case order matters: above 1760000 is tested before above 1010000. The
                        ' top band adds 38% of the excess over 1760000 and the middle band 31.5%
                        ' of the excess over 1010000; exactly 1010000 or 1760000 adds nothing. For
                        ' example, 1500000 adds 490000 × 31.5% = 154350.
                        Select Case dec課税対象額
                            Case 1010000
                            Case Is = 1760000
                            Case Is > 1760000
                                dec控除額 = dec控除額 + (dec課税対象額 - 1760000) * 38 / 100
                            Case Is > 1010000   '高い方　1010000～
                                dec控除額 = dec控除額 + (dec課税対象額 - 1010000) * 31.5 / 100
                        End Select
                    End With

                Case EN_源泉所得税種別.e乙欄
                    '課税所得金額
                    With New DataView
                        .Table = m_Local.ds.Tables("別表2_乙欄")
                        If dec課税対象額 > 1760000 Then
                            .RowFilter = "以上<1760000"
                            strFilterString = strFilterString & "以上<1760000"
                        Else
                            .RowFilter = "以上<=" & dec課税対象額
                            strFilterString = strFilterString & "以上<=" & dec課税対象額
                        End If
                        .Sort = "以上 DESC"
                        strSortString = "以上 DESC"
                        If .Count > 0 Then
                            dec控除額 = m_clsICF.ConvertDBNull(.Item(0)("金額"), 0)
                        End If
                        ' Below 88000 the tax is 3%, truncated, so 50000 gives 1500. Above
                        ' 1010000, 38% of the excess is added to the table amount without
                        ' truncation.
                        Select Case dec課税対象額
                            Case Is < 88000
                                dec控除額 = m_clsICF.Calc_端数処理(dec課税対象額 * 3 / 100, cls_PelnotraCommonFunction.端数処理.切捨)
                            Case Is > 1010000
                                dec控除額 = dec控除額 + (dec課税対象額 - 1010000) * 38 / 100
                        End Select
                    End With
                    Dim dec扶養者所得控除額 As Decimal
                    ' Here each dependant removes 1580 instead of 1610.
                    If int扶養等人数 > 0 Then
                        '扶養者所得控除額
                        dec扶養者所得控除額 = New Decimal(1580 * int扶養等人数)
                        If dec扶養者所得控除額 < dec控除額 Then
                            dec控除額 = dec控除額 - dec扶養者所得控除額
                        Else
                            dec控除額 = 0
                        End If
                    End If

                Case EN_源泉所得税種別.e計算しない
                    dec控除額 = 0
            End Select

        Else
            '//前月控除後の給与がない場合や賞与が前月給与の10倍を超える場合は給与の計算方法を使用
            If dec前月控除後給与 <= 0 Or dec課税対象額 > dec前月控除後給与 * 10 Then
                m_Local.int給与種別 = EN_給与種別.en給与
                dec控除額 = Get_源泉徴収税額2010(dec課税対象額, bln配偶者, int扶養等人数, int源泉徴収種別, dec前月控除後給与)
                m_Local.int給与種別 = EN_給与種別.en賞与
            Else
                Select Case int源泉徴収種別
                    '//甲欄
                    Case EN_源泉所得税種別.e甲欄
                        With New DataView
                            .Table = m_Local.ds.Tables("甲欄")
                            Dim strFCND As String = ""
                            Select Case int扶養等人数
                                Case 0
                                    strFCND = "扶養0"
                                Case 1
                                    strFCND = "扶養1"
                                Case 2
                                    strFCND = "扶養2"
                                Case 3
                                    strFCND = "扶養3"
                                Case 4
                                    strFCND = "扶養4"
                                Case 5
                                    strFCND = "扶養5"
                                Case 6
                                    strFCND = "扶養6"
                                Case Else
                                    strFCND = "扶養7"
                            End Select
                            ' The comparison is strict, so a row whose threshold equals last
                            ' month's pay is not selected.
                            .RowFilter = strFCND & "<" & dec前月控除後給与
                            strFilterString = strFilterString & strFCND & "<" & dec前月控除後給与
                            .Sort = strFCND & " DESC"
                            strSortString = strSortString & strFCND & " DESC"
                            If .Count <= 0 Then Exit Select
                            If Val(.Item(0)("率").ToString) > 0 Then
                                dec控除額 = dec課税対象額 * (.Item(0)("率") / 100)
                                dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                            End If
                        End With
                        '//乙欄
                    Case EN_源泉所得税種別.e乙欄
                        With New DataView
                            .Table = m_Local.ds.Tables("乙欄")
                            Dim strFCND As String = "金額"
                            .RowFilter = strFCND & "<" & dec前月控除後給与
                            strFilterString = strFilterString & strFCND & "<" & dec前月控除後給与
                            .Sort = strFCND & " DESC"
                            strSortString = strSortString & strFCND & " DESC"
                            If .Count <= 0 Then Exit Select
                            If Val(.Item(0)("率").ToString) > 0 Then
                                dec控除額 = dec課税対象額 * (.Item(0)("率") / 100)
                                dec控除額 = m_clsICF.Calc_端数処理(dec控除額, cls_PelnotraCommonFunction.端数処理.切捨)
                            End If

                        End With
                        '//計算しない
                    Case EN_源泉所得税種別.e計算しない
                        dec控除額 = 0
                End Select
            End If
        End If
        If dec控除額 = 0 Then
            Dim cls_Log As New cls_Log
            cls_Log.FilePath = "C:\pellalin\給与\"
            Dim strCmt As String = String.Empty
            strCmt = "◆所得税の計算処理（Get_源泉徴収税額)で所得した税額が０円でした" & ControlChars.CrLf
            strCmt = strCmt & ControlChars.Tab & "控除額：" & dec控除額 & ControlChars.CrLf
            strCmt = strCmt & ControlChars.Tab & "課税対象額：" & dec課税対象額 & ControlChars.CrLf
            strCmt = strCmt & ControlChars.Tab & "配偶者：" & bln配偶者 & ControlChars.CrLf
            strCmt = strCmt & ControlChars.Tab & "扶養等人数：" & int扶養等人数 & ControlChars.CrLf
            strCmt = strCmt & ControlChars.Tab & "源泉徴収種別：" & int源泉徴収種別 & ControlChars.CrLf
            strCmt = strCmt & ControlChars.Tab & "前月控除後給与：" & dec前月控除後給与 & ControlChars.CrLf
            strCmt = strCmt & ControlChars.Tab & "給与種別：" & m_Local.int給与種別 & ControlChars.CrLf
            strCmt = strCmt & ControlChars.Tab & "RowFilter：" & strFilterString & ControlChars.CrLf
            strCmt = strCmt & ControlChars.Tab & "その他コメント：" & strComent & ControlChars.CrLf
            strCmt = strCmt & ControlChars.Tab & "SORT：" & strSortString & ControlChars.CrLf

            cls_Log.LogFileWrite("SLY0100", "所得税検索：", strCmt, "給与君ログ" & Now.ToString("yyyyMM") & ".dat")
        End If
        Get_源泉徴収税額2010 = dec控除額
    End Function


    '//2010/8 追加
    Public Function Get_扶養控除額2010(ByVal e配偶者 As EN_配偶者,
                                    ByVal int生年月日 As Integer,
                                    ByVal int計算日 As Integer,
                                    ByVal e同居 As EN_同居,
                                    Optional ByVal e障害者 As EN_障害者 = EN_障害者.なし) As Double
        ' Dependant deduction for one person. It starts at 380000, adds any disability amount,
        ' then adds an age-based amount using the age on int計算日. A spouse gets 100000 more at 70
        ' or over. Others get 250000 at ages 16 to 22, and at 70 or over 200000 if living together
        ' or 100000 otherwise. For example, a non-spouse aged 75, living together, with special
        ' disability gives 380000 + 750000 + 200000 = 1330000.
        Dim dbl扶養控除 As Double = 380000
        ' The age is held as text starting at 0. A zero or invalid birth date leaves it at 0, so
        ' this variant adds no age-based amount.
        Dim str年齢 As String = 0
        If int生年月日 <> 0 Then
            If IsDate(m_clsICF.ConvertLongDate(int生年月日)) = True Then
                str年齢 = m_clsICF.Get_年齢(m_clsICF.ConvertLongDate(int生年月日), cls_PelnotraCommonFunction.EN_年齢.年齢_歳のみ, m_clsICF.ConvertLongDate(int計算日))
            End If
        End If

        '//障害者の場合に加算する金額
        Select Case e障害者
            ' Special disability adds 750000 when living together and 400000 otherwise, and
            ' general disability adds 270000. なし, the default, adds nothing.
            Case EN_障害者.特別障害者
                If e同居 = EN_同居.同居 Then
                    dbl扶養控除 += 750000
                Else
                    dbl扶養控除 += 400000
                End If
            Case EN_障害者.一般障害者
                dbl扶養控除 += 270000
        End Select

        If e配偶者 = EN_配偶者.配偶者 Then
            ' The text age is compared with 70 by implicit numeric conversion; the non-spouse
            ' branch converts it with Val instead.
            If str年齢 >= 70 Then '老人は10万
                dbl扶養控除 += 100000
            End If
        Else
            Select Case Val(str年齢)
                Case 16 To 22 '
                    dbl扶養控除 += 250000
                Case Is >= 70
                    If e同居 = EN_同居.同居 Then
                        dbl扶養控除 += 200000
                    Else
                        dbl扶養控除 += 100000
                    End If
                Case Else
            End Select
        End If

        Get_扶養控除額2010 = dbl扶養控除
    End Function
    Public Function Get_扶養控除額2011(ByVal e配偶者 As EN_配偶者,
                                       ByVal int生年月日 As Integer,
                                       ByVal int計算日 As Integer,
                                       ByVal e同居 As EN_同居,
                                       Optional ByVal e障害者 As EN_障害者 = EN_障害者.なし) As Double
        ' Same as the 2010 variant except for non-spouses. Ages 0 to 15 remove the 380000 base,
        ' and the 250000 addition applies to ages 19 to 22, so ages 16 to 18 keep just 380000.
        ' Examples: aged 10 without disability gives 0; aged 20 gives 630000; aged 10 with general
        ' disability gives 270000.
        Dim dbl扶養控除 As Double = 380000
        ' A zero or unparsable birth date leaves the age at 0. For a non-spouse that falls into
        ' the 0-to-15 case and removes the base amount.
        Dim str年齢 As String = 0
        If int生年月日 <> 0 Then
            If IsDate(m_clsICF.ConvertLongDate(int生年月日)) = True Then
                str年齢 = m_clsICF.Get_年齢(m_clsICF.ConvertLongDate(int生年月日), cls_PelnotraCommonFunction.EN_年齢.年齢_歳のみ, m_clsICF.ConvertLongDate(int計算日))
            End If
        End If

        '//障害者の場合に加算する金額
        Select Case e障害者
            Case EN_障害者.特別障害者
                If e同居 = EN_同居.同居 Then
                    dbl扶養控除 += 750000
                Else
                    dbl扶養控除 += 400000
                End If
            Case EN_障害者.一般障害者
                dbl扶養控除 += 270000
        End Select

        If e配偶者 = EN_配偶者.配偶者 Then
            If str年齢 >= 70 Then '老人は10万
                dbl扶養控除 += 100000
            End If
        Else
            Select Case Val(str年齢)
                '//配偶者を除く年齢１６歳未満の扶養者
                Case 0 To 15
                    dbl扶養控除 -= 380000
                Case 19 To 22
                    dbl扶養控除 += 250000
                Case Is >= 70
                    If e同居 = EN_同居.同居 Then
                        dbl扶養控除 += 200000
                    Else
                        dbl扶養控除 += 100000
                    End If
                Case Else
            End Select
        End If

        Get_扶養控除額2011 = dbl扶養控除
    End Function

    '   配偶者特別控除額
    Public Property 配偶者特別控除額() As Decimal
        Get
            Return m_配偶者特別控除額
        End Get
        Set(ByVal value As Decimal)
            m_配偶者特別控除額 = value
        End Set
    End Property


    ''' <summary>
    ''' Decides the spouse special deduction. When own income is at most 10000000 and the spouse's
    ''' income is above 380000, an amount is chosen by spouse-income step, stored in m_配偶者特別控除額 (0
    ''' in every other case), and True is returned if it is positive. For example, 520000 gives
    ''' 260000 and True, while exactly 380000, or 760000 and above, gives 0 and False.
    ''' </summary>
    Public Function Get_配偶者特別控除(ByVal dec本人合計所得 As Decimal, ByVal dec配偶者合計所得 As Decimal) As Boolean
        Get_配偶者特別控除 = False
        Dim dec額 As Decimal = 0

        If dec本人合計所得 <= 10000000 AndAlso dec配偶者合計所得 > 380000 Then
            ' Steps are checked in ascending order, so the first upper bound above the spouse
            ' income applies. For example, 450000 falls in the below-500000 step, giving 310000.
            Select Case dec配偶者合計所得
                Case Is < 400000
                    dec額 = 380000
                Case Is < 450000
                    dec額 = 360000
                Case Is < 500000
                    dec額 = 310000
                Case Is < 550000
                    dec額 = 260000
                Case Is < 600000
                    dec額 = 210000
                Case Is < 650000
                    dec額 = 160000
                Case Is < 700000
                    dec額 = 110000
                Case Is < 750000
                    dec額 = 60000
                Case Is < 760000
                    dec額 = 30000
                Case Is >= 760000


            End Select
        End If
        m_配偶者特別控除額 = dec額
        If dec額 > 0 Then
            Return True
        Else
            ' Returns the function's own value, which is still False from the start.
            Return Get_配偶者特別控除
        End If
    End Function

    '/*****************************************************************************
    'Get_標準賞与額
    '1千未満切り捨て上限が150万
    'returndbl0＝エラー
    '*****************************************************************************/
    Private Function Get_標準賞与額(ByVal dec支給額 As Decimal) As Decimal
        ' Standard bonus amount for the pension premium: truncated to thousands and capped at
        ' 1500000. For example, 1234567 becomes 1234000, and 2000000 becomes 1500000.
        Dim dec標準賞与額 As Decimal
        '1千未満は、切り捨てる。
        dec標準賞与額 = m_clsICF.Calc_端数処理(dec支給額 / 1000, cls_PelnotraCommonFunction.端数処理.切捨) * 1000

        If dec標準賞与額 > 1500000 Then dec標準賞与額 = 1500000
        Get_標準賞与額 = dec標準賞与額

    End Function
    '//退職控除
    Public Function 退職控除有無(ByVal int退職日 As Integer,
                                ByVal int支払日 As Integer,
                                ByVal int支払期間開始日 As Integer,
                                ByVal int支払期間終了日 As Integer) As EN_退職控除
        ' Decides whether deductions still apply to a payment for an employee with a retirement
        ' date. The result defaults to e有り and stays e有り when int退職日 is 0. Dates are yyyymmdd
        ' integers converted by the helper. DateDiff by month counts calendar-month boundaries
        ' crossed, so the last day of one month and the first of the next differ by 1.
        Const cst末 As Integer = 31 '
        Dim dt支給日 As Date
        Dim dt退職日 As Date
        Dim dt支払期間開始日 As Date
        Dim dt支払期間終了日 As Date

        退職控除有無 = EN_退職控除.e有り
        If int退職日 = 0 Then Exit Function
        dt支給日 = m_clsICF.ConvertLongDate(int支払日)

        dt支払期間開始日 = m_clsICF.ConvertLongDate(int支払期間開始日)
        dt支払期間終了日 = m_clsICF.ConvertLongDate(int支払期間終了日)

        dt退職日 = m_clsICF.ConvertLongDate(int退職日)

        Dim dt退職日_翌月1日 As Date
        dt退職日_翌月1日 = dt退職日.AddDays(1)

        ' Current-month collection: a payment in any month after the retirement month gives e無し.
        ' In the same month, the result is e有り only when retirement falls on the month's last day,
        ' so retiring mid-month and being paid that month gives e無し.
        If m_cls会社.保険料徴収方法 = cls_SLY会社.EN_保険料徴収方法.e当月徴収 Then
            '翌月給与なしのため
            If DateDiff(DateInterval.Month, dt退職日, dt支給日) >= 1 Then
                退職控除有無 = EN_退職控除.e無し
            Else
                If dt退職日.Day = Date.DaysInMonth(dt退職日.Year, dt退職日.Month) Then '月末
                    退職控除有無 = EN_退職控除.e有り

                Else
                    退職控除有無 = EN_退職控除.e無し

                End If
            End If
            Exit Function
        End If

        ' Other collection methods, with retirement on a month's last day: e有り when the company's
        ' 給与締日CD equals 31. Otherwise the result is e有り only if the payment is at most one month
        ' boundary after the retirement month.
        If dt退職日.Day = Date.DaysInMonth(dt退職日.Year, dt退職日.Month) Then '月末
            If m_cls会社("給与締日CD") = cst末 Then
                退職控除有無 = EN_退職控除.e有り


            Else
                If DateDiff(DateInterval.Month, dt退職日, dt支給日) <= 1 Then
                    退職控除有無 = EN_退職控除.e有り
                Else
                    退職控除有無 = EN_退職控除.e無し

                End If
            End If

        Else
            ' Retirement not at month end: e無し when the retirement date lies inside the pay
            ' period. Otherwise e有り if the payment is at most one month boundary after the period
            ' start, and e無し beyond that.
            If dt支払期間開始日 <= dt退職日 And dt退職日 <= dt支払期間終了日 Then
                退職控除有無 = EN_退職控除.e無し
            ElseIf DateDiff(DateInterval.Month, dt支払期間開始日, dt支給日) <= 1 Then
                退職控除有無 = EN_退職控除.e有り
            Else
                退職控除有無 = EN_退職控除.e無し

            End If

        End If


    End Function

    ''' <summary>
    ''' Amounts for each recipient deduction kind. Several members share 270000, so converting a
    ''' value back to a name cannot tell them apart.
    ''' </summary>
    Public Enum EN_受給者控除種類
        一般障害者 = 270000
        特別障害者 = 400000
        一般寡婦 = 270000
        特別寡婦 = 350000
        寡夫 = 270000
        勤労学生 = 270000
    End Enum

    ''' <summary>
    ''' Living arrangement matters only for special disability and for non-spouse dependants aged 70
    ''' or over.
    ''' </summary>
    Public Enum EN_同居
        同居 = 0
        別居 = 1
    End Enum

    ''' <summary>
    ''' e計算しない makes the withholding methods return 0, which also triggers the zero-result log. Any
    ''' other value outside these three matches no Case and gives 0 as well.
    ''' </summary>
    Public Enum EN_源泉所得税種別
        e甲欄 = 1
        e乙欄 = 2
        e計算しない = 3
    End Enum

    ''' <summary>
    ''' 退職控除有無 starts from e有り (0) and returns it when no retirement date is given.
    ''' </summary>
    Public Enum EN_退職控除
        e有り = 0
        e無し = 1
    End Enum

    ''' <summary>
    ''' Spouses skip the under-16 and student-age cases and receive only the 100000 addition at 70
    ''' or over.
    ''' </summary>
    Public Enum EN_配偶者
        配偶者 = 0
        以外 = 1
    End Enum

    ''' <summary>
    ''' なし is the default for the optional disability parameter of the dependant deduction methods.
    ''' </summary>
    Public Enum EN_障害者
        特別障害者 = 0
        一般障害者 = 1
        なし = 2
    End Enum
End Class
