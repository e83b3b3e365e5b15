''' <summary>
''' Loads a single employee row, joined with a department-name lookup, and turns its columns into
''' the flags and grades used by pay and bonus processing. Before calling Read, the caller sets
''' ConnectionString, 会社CD (also passed to the company object), the employee number, 給与種別, the pay
''' year and month or the work period, and 年齢算出日. Read loads the company settings first, because the
''' premium collection method decides which month-end the age is measured at. An age of 40 to 64 at
''' that point sets 介護保険有無. The indexer exposes any column of the loaded row afterward.
''' </summary>
Public Class cls_従業員
    Private Structure STRUCT_LOCAL
        Public strConnectionString As String
        Public int会社CD As Integer
        Public int社員No As Integer
        Public str氏名 As String
        Public int退職日付 As Integer
        Public bln介護保険有無 As Boolean
        Public bln介護保険控除 As Boolean
        Public bln所得税控除 As Boolean
        Public bln住民税控除 As Boolean
        Public int健康保険等級 As Integer
        Public int厚生年金等級 As Integer
        ''' <summary>
        ''' Kept after Read so the ITEM indexer can return any column of the loaded row.
        ''' </summary>
        Public ds As DataSet
        ''' <summary>
        ''' An 8-digit number in yyyymmdd form, which Read turns into a date with the "0000/00/00"
        ''' format.
        ''' </summary>
        Public int年齢算出日 As Integer
        Public int給与年 As Integer
        Public int給与月 As Integer
        Public dte勤務期間_開始 As DateTime
        ''' <summary>
        ''' Read compares this and 勤務期間_開始 only in the age-65 branch. 勤務期間_開始 also supplies the year
        ''' and month for the bonus end date.
        ''' </summary>
        Public dte勤務期間_終了 As DateTime
        Public int給与種別 As EN_給与種別
    End Structure


    Private m_Local As STRUCT_LOCAL
    Private m_clsICF As New cls_PelnotraCommonFunction      'クラス：共通関数
    Private m_cls会社 As New cls_SLY会社

    Public WriteOnly Property 給与種別 As EN_給与種別
        Set(value As EN_給与種別)
            m_Local.int給与種別 = value
        End Set
    End Property

    '---------------------------------------------------------------------------
    '　機能：Connectionstringを置き換える
    '---------------------------------------------------------------------------
    Friend WriteOnly Property ConnectionString As String
        Set(value As String)
            m_Local.strConnectionString = value
            m_clsICF.ConectionString = value
            ' The company object shares the same connection, because Read loads its settings.
            m_cls会社.ConnectionString = value
        End Set
    End Property

    Public Property 社員番号 As Integer
        Get
            社員番号 = m_Local.int社員No
        End Get
        Set(value As Integer)
            m_Local.int社員No = value
        End Set
    End Property

    Public Property 社員氏名 As String
        Get
            社員氏名 = m_Local.str氏名
        End Get
        Set(value As String)
            m_Local.str氏名 = value
        End Set
    End Property

    Public Property 退職日付 As Integer
        Get
            退職日付 = m_Local.int退職日付
        End Get
        Set(value As Integer)
            m_Local.int退職日付 = value
        End Set
    End Property

    Friend WriteOnly Property 会社CD As Integer
        Set(value As Integer)
            m_Local.int会社CD = value
            ' Also passed to the company object, whose Read needs it.
            m_cls会社.会社CD = value
        End Set
    End Property

    Friend WriteOnly Property 年齢算出日 As Integer
        Set(value As Integer)
            m_Local.int年齢算出日 = value
        End Set
    End Property

    '給与年の設定
    Friend WriteOnly Property 給与年 As Integer
        Set(value As Integer)
            m_Local.int給与年 = value
        End Set
    End Property

    '給与月の設定
    Friend WriteOnly Property 給与月 As Integer
        Set(value As Integer)
            m_Local.int給与月 = value
        End Set
    End Property

    '入社日付の設定
    Friend WriteOnly Property 勤務期間_開始 As Date
        Set(value As Date)
            m_Local.dte勤務期間_開始 = value
        End Set
    End Property

    '退職日付の設定
    Friend WriteOnly Property 勤務期間_終了 As Date
        Set(value As Date)
            m_Local.dte勤務期間_終了 = value
        End Set
    End Property

    ''' <summary>
    ''' Returns the named column of the first row as text, or an empty string before any Read or
    ''' when no row was found. An unknown column name throws from the DataRow indexer.
    ''' </summary>
    Default Friend ReadOnly Property ITEM(strITEM As String) As String
        Get
            Dim strVALUE As String = ""
            If m_Local.ds Is Nothing Then
            ElseIf m_Local.ds.Tables(0).Rows.Count > 0 Then
                Return m_Local.ds.Tables(0).Rows(0)(strITEM).ToString()
            End If
            Return strVALUE
        End Get
    End Property


    Friend ReadOnly Property 介護保険有無 As Boolean
        Get
            Return m_Local.bln介護保険有無
        End Get
    End Property

    Friend ReadOnly Property 介護保険控除 As Boolean
        Get
            Return m_Local.bln介護保険控除
        End Get
    End Property

    Friend ReadOnly Property 所得税控除 As Boolean
        Get
            Return m_Local.bln所得税控除
        End Get
    End Property

    Friend ReadOnly Property 住民税控除 As Boolean
        Get
            Return m_Local.bln住民税控除
        End Get
    End Property

    Friend ReadOnly Property 健康保険等級 As Integer
        Get
            Return m_Local.int健康保険等級
        End Get
    End Property

    Friend ReadOnly Property 厚生年金等級 As Integer
        Get
            Return m_Local.int厚生年金等級
        End Get
    End Property

    '---------------------------------------------------------------------------
    '　機能：従業員の１名のみのデータを取得する
    '　引数：引数無し：初期読み込み
    '　　　：社員番号あり
    '---------------------------------------------------------------------------
    Public Function Read(Optional ByVal int社員No As Integer = 0) As Boolean
        Dim 日付 As DateTime
        Dim 計算日 As DateTime

        Dim 終了日 As DateTime

        Dim strSQL As String = String.Empty
        Dim strWHERE As String
        Dim int年齢 As Integer

        With m_Local
            Read = False
            ' A nonzero argument counts as True and wins. Zero falls back to the number already
            ' stored through 社員番号.
            If int社員No Then
            Else
                int社員No = .int社員No
            End If
            If int社員No = 0 Then
                ' With no usable number, Read shows a message and returns False without querying.
                MsgBox("社員番号が不正です")
            Else
                ' Loads the company record so its 保険料徴収方法 is known for the end date below.
                m_cls会社.[Read](0)

                strSQL = "SELECT M_09_社員.*,部署.部署名"
                strSQL += " FROM M_09_社員"
                ' The LEFT JOIN keeps the employee even without a matching department, leaving 部署名
                ' NULL.
                strSQL += " LEFT JOIN (SELECT ITEMCD,名称 AS 部署名 FROM M_02_ITEM WHERE ITEM区分='SLY_BUSYO' AND 見出区分=0"
                strSQL += "     AND 削除済FLG=0 ) AS 部署 ON M_09_社員.部署CD=部署.ITEMCD"
                strSQL += " WHERE "
                strSQL += " 会社CD=" & .int会社CD
                strSQL += " AND 社員No =" & int社員No
                strSQL += " AND 削除済FLG= 0"

                .ds = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")
                strWHERE = String.Empty

                Dim dt As DataTable
                dt = .ds.Tables(0)
                ' When no row matches, Read stays False and the earlier field values are kept, but
                ' ds already holds the empty result.
                If dt.Rows.Count() > 0 Then
                    .int社員No = m_clsICF.ValEx(dt.Rows(0).Item("社員No").ToString)
                    .str氏名 = dt.Rows(0).Item("氏名").ToString

                    '生年月日で年齢が計算できなければ介護保険FLGは0になる
                    If m_clsICF.ValEx(dt.Rows(0).Item("生年月日").ToString) = 0 Then
                        ' With no birth date, the flag is False, yet the rest of Read still runs
                        ' and can return True.
                        MsgBox("生年月日が設定されていない為、介護保険の有無が判別できません" & vbNewLine &
                               "従業員で生年月日の設定を行ってください", vbInformation, "介護保険判別エラー")
                        .bln介護保険有無 = False
                    Else
                        '生年月日が取得できればその年月日で年齢計算する
                        日付 = Format(m_clsICF.ValEx(dt.Rows(0).Item("生年月日").ToString), "0000/00/00")
                        計算日 = Now
                        If IsDate(Format(.int年齢算出日, "0000/00/00")) Then
                            計算日 = Format(.int年齢算出日, "0000/00/00")

                            If m_cls会社.保険料徴収方法 = cls_SLY会社.EN_保険料徴収方法.e前月徴収 Then
                            End If

                        End If
                        日付 = 日付.AddDays(-1)      '前日を設定する


                        ' The end date is a month-end. For pay with 当月徴収, month 4 gives the last
                        ' day of April. With any other method, it gives the last day of March. For
                        ' a bonus, it is the last day of the month of 勤務期間_開始.
                        If .int給与種別 = EN_給与種別.en給与 Then
                            '給与計算
                            If m_cls会社.保険料徴収方法 = cls_SLY会社.EN_保険料徴収方法.e当月徴収 Then
                                終了日 = m_Local.int給与年 & "/" & m_Local.int給与月 & "/1"
                                終了日 = 終了日.AddMonths(1).AddDays(-1)   '月末を設定する
                            Else
                                終了日 = m_Local.int給与年 & "/" & m_Local.int給与月 & "/1"
                                終了日 = 終了日.AddMonths(-1)
                                終了日 = 終了日.AddMonths(1).AddDays(-1)   '月末を設定する
                            End If
                        Else
                            '賞与計算
                            '賞与計算の時は入力された年月をもとに日付を作る
                            終了日 = m_Local.dte勤務期間_開始.ToString("yyyy/MM") & "/1"
                            終了日 = 終了日.AddMonths(1).AddDays(-1)   '月末を設定する

                        End If

                        ' Age in whole years at 終了日, computed from the birth date moved back one
                        ' day.
                        int年齢 = m_clsICF.Get_年齢(日付, cls_PelnotraCommonFunction.EN_年齢.年齢_歳のみ, 終了日)

                        ' Only ages 40 to 64 inclusive set the flag True. Every other age leaves
                        ' it False, including 65, whatever the work-period test gives.
                        If (40 <= int年齢 And int年齢 <= 64) Then
                            '介護保険料確定
                            .bln介護保険有無 = True
                        ElseIf int年齢 = 65 Then
                            '65歳の場合で誕生日が当月もしくは過去であれば介護保険の徴収が行われていない
                            Dim 介護保険判定日 As DateTime = 日付

                            If m_Local.dte勤務期間_開始 <= 介護保険判定日 AndAlso 介護保険判定日 <= m_Local.dte勤務期間_終了 Then
                                .bln介護保険有無 = False
                            Else
                                .bln介護保険有無 = False
                            End If
                        ElseIf 65 < int年齢 Then
                            .bln介護保険有無 = False
                        Else
                            .bln介護保険有無 = False
                        End If
                    End If

                    '介護保険控除
                    If m_clsICF.ValEx(dt.Rows(0).Item("介護保険控除FLG").ToString) = False Then
                        ' ValEx's number is compared with False, so 0 gives False and any other
                        ' value gives True. The same rule applies to the two flags below.
                        .bln介護保険控除 = False
                    Else
                        .bln介護保険控除 = True
                    End If

                    '所得税控除
                    If m_clsICF.ValEx(dt.Rows(0).Item("所得税控除FLG").ToString) = False Then
                        .bln所得税控除 = False
                    Else
                        .bln所得税控除 = True
                    End If

                    '住民税控除
                    If m_clsICF.ValEx(dt.Rows(0).Item("住民税控除FLG").ToString) = False Then
                        .bln住民税控除 = False
                    Else
                        .bln住民税控除 = True
                    End If

                    ' The retirement date and both grades are stored as numbers, read through the
                    ' same helper.
                    .int退職日付 = m_clsICF.ValEx(dt.Rows(0).Item("退職日付").ToString)
                    .int健康保険等級 = m_clsICF.ValEx(dt.Rows(0).Item("健康保険等級").ToString)
                    .int厚生年金等級 = m_clsICF.ValEx(dt.Rows(0).Item("厚生年金等級").ToString)
                    ' True only when the employee row was found.
                    Read = True
                End If
                ' Only the DataTable reference is dropped; the DataSet stays in ds for the
                ' indexer.
                dt = Nothing
            End If
        End With
    End Function

    ''' <summary>
    ''' Decides whether the age end date follows the pay year and month or the start of the work
    ''' period.
    ''' </summary>
    Public Enum EN_給与種別
        en給与 = 0
        en賞与 = 1
    End Enum

End Class
