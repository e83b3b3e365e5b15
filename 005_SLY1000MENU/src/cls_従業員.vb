''' <summary>
''' Holds one employee's record for a company and derives payroll flags from it. Callers first set
''' the connection string and company code, which are also handed to the shared helper and company
''' objects. They may also set the pay type, pay year and month, and work period, then call Read.
''' Read loads the employee row, with its department name joined in, into a DataSet and copies the
''' fields into the private structure. The read-only properties and the ITEM indexer then expose
''' those values. The four dependant functions query the dependant table by the stored company code
''' and employee number, so those must be set or read first, and they report query errors in a
''' message box instead of throwing.
''' </summary>
Public Class cls_従業員
    ''' <summary>
    ''' Single holder of per-instance state, filled by the property setters and overwritten field by
    ''' field on each successful Read.
    ''' </summary>
    Private m_Local As STRUCT_LOCAL
    ''' <summary>
    ''' Runs every query and does the age and date conversions; it receives its connection string
    ''' through the ConnectionString setter.
    ''' </summary>
    Dim m_clsICF As New cls_PelnotraCommonFunction
    ''' <summary>
    ''' Read calls its Read(0) to get the company's premium collection method, which chooses how the
    ''' care-insurance reference date is built.
    ''' </summary>
    Dim m_cls会社 As New cls_SLY会社
    ''' <summary>
    ''' Used only for Get_同居FLG inside the dependant functions.
    ''' </summary>
    Dim m_clsSLY As New cls_SLY


    Public WriteOnly Property 給与種別() As EN_給与種別
        Set(value As EN_給与種別)
            m_Local.int給与種別 = value
        End Set
    End Property


    ''' <summary>
    ''' Must be set before Read or any dependant function, because the helper and company objects
    ''' run the queries with this value.
    ''' </summary>
    Friend WriteOnly Property ConnectionString() As String
        Set(ByVal Value As String)
            Me.m_Local.strConnectionString = Value
            Me.m_clsICF.ConectionString = Value
            Me.m_cls会社.ConnectionString = Value
        End Set
    End Property
    '   ----------------------------------------------------------------------------------------------------------------------------
    Friend WriteOnly Property 年齢算出日() As Integer
        Set(value As Integer)
            m_Local.int年齢算出日 = value
        End Set
    End Property
    ''' <summary>
    ''' Used by Read only when the pay type is en給与 and this year is above 0; otherwise the
    ''' reference date falls back to Now or to the work period.
    ''' </summary>
    Friend WriteOnly Property 給与年() As Integer
        Set(value As Integer)
            m_Local.int給与年 = value
        End Set
    End Property
    Friend WriteOnly Property 給与月() As Integer
        Set(value As Integer)
            m_Local.int給与月 = value
        End Set
    End Property
    '   -------------------------------------------------- ここから 会社モジュール ------------------------------------------------------
    Friend WriteOnly Property 会社CD() As Integer
        Set(ByVal Value As Integer)
            Me.m_Local.int会社CD = Value
            Me.m_cls会社.会社CD = Value
        End Set
    End Property


    ''' <summary>
    ''' Read called with 0 or no argument falls back to this value, so setting it here selects the
    ''' employee to load.
    ''' </summary>
    Public Property 社員番号() As Integer
        Get
            社員番号 = m_Local.int社員No
        End Get
        Set(ByVal Value As Integer)
            Me.m_Local.int社員No = Value
        End Set
    End Property

    Public Property 社員氏名() As String
        Get
            社員氏名 = m_Local.str氏名
        End Get
        Set(ByVal Value As String)
            Me.m_Local.str氏名 = Value
        End Set
    End Property


    Public Property 生年月日() As Integer
        Get
            生年月日 = m_Local.int生年月日
        End Get
        Set(ByVal value As Integer)
            m_Local.int生年月日 = value
        End Set
    End Property

    Public Property 入社日付() As Integer
        Get
            入社日付 = m_Local.int入社日付
        End Get
        Set(ByVal Value As Integer)
            Me.m_Local.int入社日付 = Value
        End Set
    End Property
    Public Property 退職日付() As Integer
        Get
            退職日付 = m_Local.int退職日付
        End Get
        Set(ByVal Value As Integer)
            Me.m_Local.int退職日付 = Value
        End Set
    End Property
    '   -------------------------------------------------------------------------------------------------
    Friend WriteOnly Property 勤務期間_開始() As Date
        Set(value As Date)
            m_Local.dte勤務期間_開始 = value
        End Set
    End Property
    Friend WriteOnly Property 勤務期間_終了() As Date
        Set(value As Date)
            m_Local.dte勤務期間_終了 = value
        End Set
    End Property
    '   -------------------------------------------------------------

    Default Friend ReadOnly Property ITEM(ByVal strITEM As String) As String
        Get
            Dim str値 As String = ""
            If Not m_Local.ds Is Nothing Then
                If m_Local.ds.Tables(0).Rows.Count > 0 Then
                    str値 = m_Local.ds.Tables(0).Rows(0).Item(strITEM).ToString
                End If
            End If
            Return str値
        End Get
    End Property

    Friend ReadOnly Property 介護保険有無() As Boolean
        Get
            Return m_Local.bln介護保険有無
        End Get
    End Property

    Friend ReadOnly Property 介護保険控除() As Boolean
        Get
            Return m_Local.bln介護保険控除
        End Get
    End Property

    Friend ReadOnly Property 所得税控除() As Boolean
        Get
            Return m_Local.bln所得税控除
        End Get
    End Property

    Friend ReadOnly Property 住民税控除() As Boolean
        Get
            Return m_Local.bln住民税控除
        End Get
    End Property

    Friend ReadOnly Property 健康保険等級() As Integer
        Get
            Return m_Local.int健康保険等級
        End Get
    End Property

    Friend ReadOnly Property 厚生年金等級() As Integer
        Get
            Return m_Local.int厚生年金等級
        End Get
    End Property

    ''' <summary>
    ''' Text built from STAFF_CMNT by Move_String in Read; "" before any successful Read.
    ''' </summary>
    Friend ReadOnly Property MN() As String
        Get
            Return If(m_Local.strMN, "")
        End Get
    End Property

    ''' <summary>
    ''' Needs Read to have run, since ds is used here without the Nothing check that ITEM makes.
    ''' Returns whole years from the stored birth date to the given day, or 0 when there is no row
    ''' or the birth value does not form a valid date.
    ''' </summary>
    Friend ReadOnly Property 年齢(ByVal dte起点日 As Date) As Integer
        Get
            Dim 戻り As Integer = 0
            If m_Local.ds.Tables(0).Rows.Count > 0 Then
                ' Val turns the text into a number and Format with "0000/00/00" inserts slashes
                ' into an eight-digit yyyymmdd value; a blank or zero birth date fails IsDate and
                ' leaves 0.
                If IsDate(Format(Val(m_Local.ds.Tables(0).Rows(0).Item("生年月日").ToString), "0000/00/00")) = True Then
                    Dim dte生年月日 As Date = Format(Val(m_Local.ds.Tables(0).Rows(0).Item("生年月日").ToString), "0000/00/00")
                    Dim int算出年齢 As Integer = m_clsICF.Get_年齢(dte生年月日, cls_PelnotraCommonFunction.EN_年齢.年齢_歳のみ, dte起点日)
                    戻り = int算出年齢
                End If
            End If
            Return 戻り
        End Get


    End Property

    ReadOnly Property 寡婦区分() As EN_寡婦区分
        Get
            Return m_Local.int寡婦区分
        End Get
    End Property

    ReadOnly Property 障害者区分() As EN_障害者
        Get
            Return m_Local.int障害者区分
        End Get
    End Property

    ReadOnly Property 扶養等の人数() As Integer
        Get
            Return m_Local.int扶養等の人数
        End Get
    End Property

    Friend ReadOnly Property 定額減税しない() As Boolean
        Get
            Return m_Local.bln定額減税しないFLG
        End Get
    End Property

    Public ReadOnly Property 定額減税区分() As cls_SLY.EN_定額減税区分CD
        Get
            Return m_Local.int定額減税区分CD
        End Get
    End Property


    ''' <summary>
    ''' Returns True only when an undeleted row for the company and employee number is found. On
    ''' success it fills every field and derives the care-insurance flag from age; on no row it
    ''' returns False, replaces ds with the empty result, and leaves the fields from any earlier
    ''' Read in place.
    ''' </summary>
    Public Function Read(Optional ByVal int社員No As Integer = 0) As Boolean
        '　社員情報を取得する関数
        '   引数 ： int社員No=読込む社員、省略または0の時は前回読んだ社員
        Dim strSQL As String = String.Empty
        Read = False
        ' An omitted argument arrives as 0, which equals Nothing for Integer, so the last stored
        ' employee number is used; if that is also 0 a message is shown and Read returns False
        ' without querying.
        If int社員No = Nothing Then
            int社員No = Me.m_Local.int社員No
        End If
        If int社員No = Nothing Then
            MsgBox("社員番号が不正です") : Exit Function
        End If

        ' Loaded before the employee query so 保険料徴収方法 matches the current company code when the
        ' reference date is chosen below.
        m_cls会社.Read(0)
        ''    給与支給控除等一覧表（年末調整）対象者を取得
        strSQL = "SELECT M_09_社員.*,部署.部署名"
        strSQL = strSQL & " FROM M_09_社員"
        ' A LEFT JOIN keeps the employee even with no matching active department item; 部署名 is then
        ' DBNull.
        strSQL = strSQL & " LEFT JOIN (SELECT ITEMCD,名称 AS 部署名 FROM M_02_ITEM WHERE ITEM区分='SLY_BUSYO' AND 見出区分=0"
        strSQL = strSQL & "     AND 削除済FLG=0 ) AS 部署 ON M_09_社員.部署CD=部署.ITEMCD"
        strSQL = strSQL & " WHERE "
        strSQL = strSQL & " 会社CD=" & Me.m_Local.int会社CD
        strSQL = strSQL & " AND 社員No =" & int社員No
        strSQL = strSQL & " AND 削除済FLG= 0"

        Me.m_Local.ds = Me.m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")
        Dim strIdx As String = String.Empty

        With Me.m_Local.ds.Tables(0)
            If .Rows.Count > 0 Then
                Dim R As DataRow = m_Local.ds.Tables(0).Rows(0)
                Me.m_Local.int社員No = Val(R.Item("社員No").ToString)
                Me.m_Local.str氏名 = R.Item("氏名").ToString
                Me.m_Local.strカナ氏名 = R.Item("カナ氏名").ToString
                Me.m_Local.int性別CD = Val(R.Item("性別CD").ToString)
                Me.m_Local.int生年月日 = Val(R.Item("生年月日").ToString)
                Me.m_Local.int入社日付 = Val(R.Item("入社日付").ToString)
                Me.m_Local.int退職日付 = Val(R.Item("退職日付").ToString)
                ' With no birth date, the care-insurance flag is forced False after a message, but
                ' the deduction flags, grades and other fields below are still read.
                If m_Local.int生年月日 = 0 Then
                    Dim STR As String = "社員No:" & m_Local.int社員No & vbCrLf
                    STR = STR & "氏名:" & m_Local.str氏名 & vbCrLf
                    STR = STR & "生年月日:" & R.Item("生年月日").ToString & vbCrLf
                    MsgBox(STR & "生年月日が設定されていない為、介護保険の有無が判別できません" & vbCrLf & "従業員登録画面で生年月日の設定を行ってください", vbInformation + vbOKOnly, "介護保険判別エラー")
                    Me.m_Local.bln介護保険有無 = False
                Else

                    Dim dte生年月日 As Date = Format(m_clsICF.ValEx(.Rows(0).Item("生年月日").ToString), "0000/00/00")
                    Dim dte現在日 As Date = Date.Now

                    If IsDate(Format(m_Local.int年齢算出日, "0000/00/00")) = True Then
                        dte現在日 = Format(m_Local.int年齢算出日, "0000/00/00")
                        If m_cls会社.保険料徴収方法 = cls_SLY会社.EN_保険料徴収方法.e前月徴収 Then
                        End If
                    End If
                    ' Shifts the birth date back one day before the age is computed, so the age
                    ' passed to the 40–64 test is counted from the day before the birthday.
                    dte生年月日 = dte生年月日.AddDays(-1)
                    ''   給与支給関係の場合は
                    ''   給料期間の終わりの日を設定する
                    Dim dte基準日 As Date = Now
                    If m_Local.int給与種別 = cls_従業員.EN_給与種別.en給与 Then
                        If m_Local.int給与年 > 0 Then
                            ' Current-month collection uses the last day of the pay month: first
                            ' of month 6 plus one month minus one day gives the last day of month
                            ' 6.
                            If m_cls会社.保険料徴収方法 = cls_SLY会社.EN_保険料徴収方法.e当月徴収 Then
                                dte基準日 = m_Local.int給与年 & "/" & m_Local.int給与月 & "/1"
                                dte基準日 = dte基準日.AddMonths(+1).AddDays(-1)
                            Else
                                ' Previous-month collection steps back one month first, so pay
                                ' month 1 yields the last day of month 12 of the year before.
                                dte基準日 = m_Local.int給与年 & "/" & m_Local.int給与月 & "/1"
                                dte基準日 = dte基準日.AddMonths(-1)
                                dte基準日 = dte基準日.AddMonths(+1).AddDays(-1)
                            End If
                        End If
                    Else
                        ' Uses the month of the work-period start; if that was never set, Date's
                        ' default value gives month 1 of year 1.
                        dte基準日 = m_Local.dte勤務期間_開始.ToString("yyyy/MM") & "/1"
                        dte基準日 = dte基準日.AddMonths(+1).AddDays(-1)
                    End If

                    Dim int年齢 As Integer = m_clsICF.Get_年齢(dte生年月日, cls_PelnotraCommonFunction.EN_年齢.年齢_歳のみ, dte基準日)

                    ' Only ages 40 to 64 inclusive set the flag True; age 39 and every age from 65
                    ' up end False.
                    If int年齢 >= 40 And int年齢 <= 64 Then
                        Me.m_Local.bln介護保険有無 = True
                    ElseIf int年齢 = 65 Then
                        If dte生年月日 >= m_Local.dte勤務期間_開始 AndAlso dte生年月日 <= m_Local.dte勤務期間_終了 Then
                            Me.m_Local.bln介護保険有無 = False
                        Else
                            Me.m_Local.bln介護保険有無 = False
                        End If
                    ElseIf int年齢 > 65 Then
                        Me.m_Local.bln介護保険有無 = False
                    Else
                        Me.m_Local.bln介護保険有無 = False
                    End If
                End If
                ' Each deduction flag is False when the column reads as 0 and True for any other
                ' number; blank text reads as 0 and so gives False.
                If m_clsICF.ValEx(.Rows(0).Item("介護保険控除FLG").ToString) = 0 Then
                    Me.m_Local.bln介護保険控除 = False
                Else
                    Me.m_Local.bln介護保険控除 = True
                End If
                If Val(R.Item("所得税控除FLG").ToString) = 0 Then
                    Me.m_Local.bln所得税控除 = False
                Else
                    Me.m_Local.bln所得税控除 = True
                End If
                If m_clsICF.ValEx(.Rows(0).Item("住民税控除FLG").ToString) = 0 Then
                    Me.m_Local.bln住民税控除 = False
                Else
                    Me.m_Local.bln住民税控除 = True
                End If
                Me.m_Local.int健康保険等級 = m_clsICF.ValEx(.Rows(0).Item("健康保険等級").ToString)
                Me.m_Local.int厚生年金等級 = m_clsICF.ValEx(.Rows(0).Item("厚生年金等級").ToString)
                Dim cls As New cls_SLY
                ' The registration date is passed as the raw column value, so a DBNull date goes
                ' to Move_String unchanged.
                m_Local.strMN = cls.Move_String(R.Item("STAFF_CMNT").ToString, R.Item("登録日"), False).ToString
                m_Local.int寡婦区分 = Val(R.Item("寡婦区分CD").ToString)
                m_Local.int障害者区分 = Val(R.Item("障害者区分CD").ToString)
                m_Local.int扶養等の人数 = Val(R.Item("扶養等人数").ToString)
                ' The flat-rate tax cut fields are set when the clock year is 2024 or later. In an
                ' earlier year they keep the values from an earlier Read, or False and 0 on a new
                ' instance.
                If Now.Year >= 2024 Then
                    ' Only the value 1 sets the flag; 0, 2 or blank all give False.
                    If Val(R.Item("定額減税しないFLG").ToString) = 1 Then
                        Me.m_Local.bln定額減税しないFLG = True
                    Else
                        Me.m_Local.bln定額減税しないFLG = False
                    End If
                    Me.m_Local.int定額減税区分CD = Val(R.Item("定額減税区分CD").ToString)
                End If
                Read = True
            End If
        End With
    End Function
    ''' <summary>
    ''' Values match the 障害者区分CD column read by Val in Read; a code with no member, such as 0, is
    ''' still stored as that number.
    ''' </summary>
    Public Enum EN_障害者
        e一般 = 1
        e特別 = 2
        e無し = 99
    End Enum
    ''' <summary>
    ''' en給与 is 0, the structure's default, so a new instance uses the pay-month path in Read unless
    ''' 給与種別 is set.
    ''' </summary>
    Public Enum EN_給与種別
        en給与 = 0
        en賞与 = 1
    End Enum

    Public Enum EN_寡婦区分
        e寡婦 = 1
        e特別の寡婦 = 2
        e寡夫 = 3
        eひとり親 = 4
    End Enum
    ''' <summary>
    ''' True when any named dependant with a nonzero birth date is younger than the given age at the
    ''' given day. Dependants with no birth date never count. A nonzero birth value that is not a
    ''' valid date leaves the age at 0, which counts as younger for any positive age limit.
    ''' </summary>
    Public Function isUnder扶養家族(int指定年齢 As Integer, dte基準日 As Date) As Boolean
        ' 指定年齢未満の扶養家族がいるかの判定
        Dim bln As Boolean = False

        Dim strSQL As String = "SELECT * FROM M_10_扶養 "
        strSQL = strSQL & "WHERE 会社CD=" & Me.m_Local.int会社CD
        strSQL = strSQL & " AND 社員No=" & Me.m_Local.int社員No
        strSQL = strSQL & " ORDER BY 扶養区分;"
        Try
            Dim ds As DataSet = Me.m_clsICF.GetQueryDataSet(strSQL.ToString, "t_Tmp")
            For Each R As DataRow In ds.Tables(0).Rows
                ' Rows with an empty name are skipped here and in the other three dependant
                ' functions.
                If R.Item("氏名").ToString.Length > 0 Then
                    ' 扶養区分 0 marks the spouse and any other value marks a non-spouse; blank text
                    ' reads as 0 and so counts as the spouse.
                    Dim W_配偶者 As cls_控除.EN_配偶者 = IIf(Val(R.Item("扶養区分").ToString) = 0, cls_控除.EN_配偶者.配偶者, cls_控除.EN_配偶者.以外)
                    ''  生年月日をチェック（配偶者で生年月日がないときは両親とする)
                    Dim int生年月日 As Integer = Val(R.Item("生年月日").ToString)

                    ''   配偶者の世帯は　同居・別居を問わず世帯人数とするⅠ_D_配偶者以外.doc
                    ''    配偶者以外は　同居を問わず世帯合計とするⅠ_ECのA欄.doc
                    '   同居別居を取得
                    Dim INT同居FLG As cls_SLY.EN_同居FLGCD = m_clsSLY.Get_同居FLG(Val(R.Item("同居FLG").ToString), int生年月日, dte基準日.ToString("yyyyMMdd"))

                    ''  障害者をチェック
                    Dim W_障害区分 As cls_控除.EN_障害者 = cls_控除.EN_障害者.なし
                    ''  若年者数は年齢でチェック

                    Dim int年齢 As Integer = 0
                    ''   生年月日がない時は両親と考える
                    If int生年月日 > 0 Then
                        If IsDate(Me.m_clsICF.ConvertLongDate(int生年月日)) Then
                            int年齢 = Me.m_clsICF.Get_年齢(Me.m_clsICF.ConvertLongDate(int生年月日), cls_PelnotraCommonFunction.EN_年齢.年齢_歳のみ, dte基準日)
                        End If
                    End If
                    ' Only codes 1 and 2 map to a disability kind; every other value leaves なし.
                    Dim 障害者区分 As Double = Val(R.Item("障害者区分").ToString)
                    Select Case True
                        Case 障害者区分 = 1
                            W_障害区分 = cls_控除.EN_障害者.一般障害者
                        Case 障害者区分 = 2
                            W_障害区分 = cls_控除.EN_障害者.特別障害者
                    End Select
                    If W_配偶者 = cls_控除.EN_配偶者.配偶者 Then
                        If int生年月日 > 0 Then
                            If int年齢 < int指定年齢 Then  ''int指定年齢歳未満が条件の配偶者
                                bln = True
                            End If
                        End If
                    Else
                        If int生年月日 > 0 Then
                            If int年齢 < int指定年齢 Then  ''int指定年齢歳未満が条件の配偶者以外
                                bln = True
                            End If
                        End If
                    End If
                End If
            Next
            ds.Dispose()
            ds = Nothing
        Catch ex As Exception
            MessageBox.Show(ex.Message, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        Return bln
    End Function

    ''' <summary>
    ''' True when any named dependant's disability kind equals the given one, spouse or not. Because
    ''' unmapped codes become なし, passing なし matches any named dependant whose code is neither 1 nor
    ''' 2.
    ''' </summary>
    Public Function is障害者_扶養家族(int指定障害者区分 As cls_控除.EN_障害者) As Boolean
        ' 指定した障害者区分の扶養家族がいるかの判定
        Dim bln As Boolean = False

        Dim strSQL As String = "SELECT * FROM M_10_扶養 "
        strSQL = strSQL & "WHERE 会社CD=" & Me.m_Local.int会社CD
        strSQL = strSQL & " AND 社員No=" & Me.m_Local.int社員No
        strSQL = strSQL & " ORDER BY 扶養区分;"
        Try
            Dim ds As DataSet = Me.m_clsICF.GetQueryDataSet(strSQL.ToString, "t_Tmp")
            For Each R As DataRow In ds.Tables(0).Rows
                If R.Item("氏名").ToString.Length > 0 Then
                    Dim W_配偶者 As cls_控除.EN_配偶者 = IIf(Val(R.Item("扶養区分").ToString) = 0, cls_控除.EN_配偶者.配偶者, cls_控除.EN_配偶者.以外)

                    ''  障害者をチェック
                    Dim W_障害区分 As cls_控除.EN_障害者 = cls_控除.EN_障害者.なし

                    Dim 障害者区分 As Double = Val(R.Item("障害者区分").ToString)
                    Select Case True
                        Case 障害者区分 = 1
                            W_障害区分 = cls_控除.EN_障害者.一般障害者
                        Case 障害者区分 = 2
                            W_障害区分 = cls_控除.EN_障害者.特別障害者
                    End Select
                    If W_配偶者 = cls_控除.EN_配偶者.配偶者 Then
                        If W_障害区分 = int指定障害者区分 Then
                            bln = True
                        End If
                    Else
                        If W_障害区分 = int指定障害者区分 Then
                            bln = True
                        End If
                    End If
                End If
            Next
            ds.Dispose()
            ds = Nothing
        Catch ex As Exception
            MessageBox.Show(ex.Message, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        Return bln
    End Function

    ''' <summary>
    ''' True as soon as a named row with 扶養区分 0 is met, after which the loop stops; the age and
    ''' cohabitation values computed before that check do not affect the result.
    ''' </summary>
    Public Function is配偶者(dte基準日 As Date) As Boolean
        ' 配偶者がいるかの判定
        Dim bln As Boolean = False

        Dim strSQL As String = "SELECT * FROM M_10_扶養 "
        strSQL = strSQL & "WHERE 会社CD=" & Me.m_Local.int会社CD
        strSQL = strSQL & " AND 社員No=" & Me.m_Local.int社員No
        strSQL = strSQL & " ORDER BY 扶養区分;"
        Try
            Dim ds As DataSet = Me.m_clsICF.GetQueryDataSet(strSQL.ToString, "t_Tmp")
            For Each R As DataRow In ds.Tables(0).Rows
                If R.Item("氏名").ToString.Length > 0 Then
                    Dim W_配偶者 As cls_控除.EN_配偶者 = IIf(Val(R.Item("扶養区分").ToString) = 0, cls_控除.EN_配偶者.配偶者, cls_控除.EN_配偶者.以外)
                    ''  生年月日をチェック（配偶者で生年月日がないときは両親とする)
                    Dim int生年月日 As Integer = Val(R.Item("生年月日").ToString)
                    ''   配偶者の世帯は　同居・別居を問わず世帯人数とするⅠ_D_配偶者以外.doc
                    ''    配偶者以外は　同居を問わず世帯合計とするⅠ_ECのA欄.doc
                    '   同居別居を取得
                    Dim INT同居FLG As cls_SLY.EN_同居FLGCD = m_clsSLY.Get_同居FLG(Val(R.Item("同居FLG").ToString), int生年月日, dte基準日.ToString("yyyyMMdd"))

                    ''  障害者をチェック
                    Dim W_障害区分 As cls_控除.EN_障害者 = cls_控除.EN_障害者.なし
                    ''  若年者数は年齢でチェック

                    Dim int年齢 As Integer = 0
                    ''   生年月日がない時は両親と考える
                    If int生年月日 > 0 Then
                        If IsDate(Me.m_clsICF.ConvertLongDate(int生年月日)) Then
                            int年齢 = Me.m_clsICF.Get_年齢(Me.m_clsICF.ConvertLongDate(int生年月日), cls_PelnotraCommonFunction.EN_年齢.年齢_歳のみ, dte基準日)
                        End If
                    End If
                    Dim 障害者区分 As Double = Val(R.Item("障害者区分").ToString)
                    Select Case True
                        Case 障害者区分 = 1
                            W_障害区分 = cls_控除.EN_障害者.一般障害者
                        Case 障害者区分 = 2
                            W_障害区分 = cls_控除.EN_障害者.特別障害者
                    End Select
                    If W_配偶者 = cls_控除.EN_配偶者.配偶者 Then
                        ' Exit For is safe to use here because the answer can no longer change
                        ' once a spouse is found.
                        bln = True
                        Exit For
                    End If
                End If
            Next
            ds.Dispose()
            ds = Nothing
        Catch ex As Exception
            MessageBox.Show(ex.Message, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        Return bln
    End Function
    ''' <summary>
    ''' Counts every dependant row with a non-empty name, spouse or not. The base date only feeds
    ''' the age and cohabitation lookups, which do not change the count. For example, three rows
    ''' with one blank name return 2. An error returns the count reached so far.
    ''' </summary>
    Public Function Get_扶養人数(dte基準日 As Date) As Integer
        ' 扶養家族の人数を取得
        Dim int人数 As Integer = 0

        Dim strSQL As String = "SELECT * FROM M_10_扶養 "
        strSQL = strSQL & "WHERE 会社CD=" & Me.m_Local.int会社CD
        strSQL = strSQL & " AND 社員No=" & Me.m_Local.int社員No
        strSQL = strSQL & " ORDER BY 扶養区分;"
        Try
            Dim ds As DataSet = Me.m_clsICF.GetQueryDataSet(strSQL.ToString, "t_Tmp")
            For Each R As DataRow In ds.Tables(0).Rows
                If R.Item("氏名").ToString.Length > 0 Then
                    Dim W_配偶者 As cls_控除.EN_配偶者 = IIf(Val(R.Item("扶養区分").ToString) = 0, cls_控除.EN_配偶者.配偶者, cls_控除.EN_配偶者.以外)
                    ''  生年月日をチェック（配偶者で生年月日がないときは両親とする)
                    Dim int生年月日 As Integer = Val(R.Item("生年月日").ToString)
                    ''   配偶者の世帯は　同居・別居を問わず世帯人数とするⅠ_D_配偶者以外.doc
                    ''    配偶者以外は　同居を問わず世帯合計とするⅠ_ECのA欄.doc
                    '   同居別居を取得
                    Dim INT同居FLG As cls_SLY.EN_同居FLGCD = m_clsSLY.Get_同居FLG(Val(R.Item("同居FLG").ToString), int生年月日, dte基準日.ToString("yyyyMMdd"))

                    ''  障害者をチェック
                    Dim W_障害区分 As cls_控除.EN_障害者 = cls_控除.EN_障害者.なし
                    ''  若年者数は年齢でチェック

                    Dim int年齢 As Integer = 0
                    ''   生年月日がない時は両親と考える
                    If int生年月日 > 0 Then
                        If IsDate(Me.m_clsICF.ConvertLongDate(int生年月日)) Then
                            int年齢 = Me.m_clsICF.Get_年齢(Me.m_clsICF.ConvertLongDate(int生年月日), cls_PelnotraCommonFunction.EN_年齢.年齢_歳のみ, dte基準日)
                        End If
                    End If
                    Dim 障害者区分 As Double = Val(R.Item("障害者区分").ToString)
                    Select Case True
                        Case 障害者区分 = 1
                            W_障害区分 = cls_控除.EN_障害者.一般障害者
                        Case 障害者区分 = 2
                            W_障害区分 = cls_控除.EN_障害者.特別障害者
                    End Select
                    If W_配偶者 = cls_控除.EN_配偶者.配偶者 Then
                        int人数 += 1
                    Else
                        int人数 += 1
                    End If
                End If
            Next
            ds.Dispose()
            ds = Nothing
        Catch ex As Exception
            MessageBox.Show(ex.Message, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        Return int人数
    End Function
    ''' <summary>
    ''' Field defaults are 0, False, Nothing and the zero Date, which the properties return until a
    ''' setter or Read assigns them.
    ''' </summary>
    Private Structure STRUCT_LOCAL
        Dim strConnectionString As String
        Dim int会社CD As Integer
        Dim int社員No As Integer
        Dim str氏名 As String
        Dim strカナ氏名 As String
        Dim int性別CD As cls_SLY.EN_性別
        Dim int生年月日 As Integer
        Dim int入社日付 As Integer
        Dim int退職日付 As Integer
        Dim bln介護保険有無 As Boolean
        Dim bln介護保険控除 As Boolean
        Dim bln所得税控除 As Boolean
        Dim bln住民税控除 As Boolean
        Dim int健康保険等級 As Integer
        Dim int厚生年金等級 As Integer
        ''' <summary>
        ''' Last query result from Read; ITEM checks it for Nothing, while the 年齢 property reads it
        ''' directly.
        ''' </summary>
        Public ds As DataSet
        Dim int年齢算出日 As Integer
        Dim int給与年 As Integer
        Dim int給与月 As Integer
        Dim dte勤務期間_開始 As Date
        Dim dte勤務期間_終了 As Date
        Public int給与種別 As EN_給与種別
        Public int寡婦区分 As EN_寡婦区分
        Public int障害者区分 As EN_障害者
        Public int扶養等の人数 As Integer
        Public strMN As String
        Public bln定額減税しないFLG As Boolean
        ''' <summary>
        ''' Set only inside the year check in Read, so it can keep an earlier value or stay 0.
        ''' </summary>
        Public int定額減税区分CD As cls_SLY.EN_定額減税区分CD
    End Structure
End Class
