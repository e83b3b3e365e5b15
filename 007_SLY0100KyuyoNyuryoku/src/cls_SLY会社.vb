''' <summary>
''' Loads one company's master row from M_01_会社 and exposes its fields. Read keeps the whole DataSet
''' in m_Local.ds and copies the insurance collection method, password, backup and payer settings
''' into m_Local, where the read-only properties return them. ConnectionString must be set before
''' Read, because it is also handed to m_clsICF, which runs the queries. ITEM looks up any column of
''' the loaded row by name, and Get_起動PARAM maps a startup mode onto the smaller parameter enum.
''' </summary>
Public Class cls_SLY会社

    ''' <summary>
    ''' 給与計算ダイアログ有り
    ''' </summary>
    Public Const CN_RESET_PASS1 As String = "clear"

    ''' <summary>
    ''' 給与計算前にダイアログを表示しない
    ''' </summary>
    Public Const CN_RESET_PASS2 As String = "reset"

    Public Const CN_RESET_PASS3 As String = "000000"

    Public Const CN_RESET_PASS4 As String = "toudaimotokurasi"

#Region "内部クラス定義"

    ''' <summary>保険料徴収方法</summary>
    Public Enum EN_保険料徴収方法
        ''' <summary>前月徴収</summary>
        e前月徴収 = 1
        ''' <summary>当月徴収</summary>
        e当月徴収 = 2
    End Enum

    ''' <summary>支払者区分CD</summary>
    Public Enum EN_支払者区分CD
        ''' <summary>0:法人</summary>
        e法人 = 0
        ''' <summary>1:個人</summary>
        e個人 = 1
    End Enum

    ''' <summary>給与入力状況CD</summary>
    Public Enum EN_給与入力状態CD
        ''' <summary>0:未入力</summary>
        e未入力 = 0
        ''' <summary>1:入力中</summary>
        e入力中 = 1
        ''' <summary>2:入力済</summary>
        e入力済 = 2
    End Enum

    ''' <summary>
    ''' the En_計算率種別
    ''' 0:健康保険 1:所得税 2:厚生年金 3:雇用保険
    ''' </summary>
    Public Enum EN_計算率種別
        kenkouhoken = 0
        syotokuzei = 1
        kouseinenkin = 2
        koyohoken = 3
    End Enum

    ''' <summary>起動モード</summary>
    Public Enum EN_起動MODE
        ''' <summary>通常版</summary>
        通常版 = 0
        ''' <summary>期限間近警告版</summary>
        期限間近版 = 1
        ''' <summary>期限切警告版</summary>
        期限切版 = 2
        ''' <summary>起動禁止版</summary>
        不正 = 3
        ''' <summary>
        ''' Has no counterpart in EN_起動PARAM; Get_起動PARAM has no Case for it.
        ''' </summary>
        eDEMO = 4
    End Enum

    ''' <summary>起動モード</summary>
    Public Enum EN_起動PARAM
        ''' <summary>通常版</summary>
        通常版 = 0
        ''' <summary>警告版</summary>
        期限切版 = 1
        ''' <summary>起動禁止版</summary>
        不正 = 2
    End Enum


#End Region

#Region "内部変数定義"
    ''' <summary>
    ''' Every field is set only by Read; before a successful Read they hold default values and ds is
    ''' Nothing.
    ''' </summary>
    Private Structure STRUCT_LOCAL
        Dim strConnectionString As String     '接続文字列
        Dim int会社CD As Integer
        Dim int保険料徴収方法 As EN_保険料徴収方法
        Dim blnPass As Boolean
        Dim strPassWord As String
        Dim bln自動BKUP As Boolean

        Dim strBKUP_Foleder1 As String
        Dim strBKUP_Foleder2 As String
        Dim strBKUP_Foleder3 As String

        Dim int支払者区分CD As EN_支払者区分CD
        Dim str法人番号 As String
        Dim int支払者CD As Integer
        Dim ds As DataSet

    End Structure '内部構造体の定義(LOCAL)
    Private m_Local As STRUCT_LOCAL            '自クラス内のメンバー変数群

    Private m_clsICF As New cls_PelnotraCommonFunction

#End Region

#Region "公開プロパティー"
    ''' <summary>
    ''' Stored locally and passed to m_clsICF, which executes both queries in Read.
    ''' </summary>
    Friend WriteOnly Property ConnectionString() As String
        Set(ByVal Value As String)
            m_Local.strConnectionString = Value
            m_clsICF.ConectionString = Value
        End Set
    End Property

    ''' <summary>
    ''' Used by Read when it is called with 0 or with no argument.
    ''' </summary>
    Friend WriteOnly Property 会社CD() As Integer
        Set(ByVal Value As Integer)
            m_Local.int会社CD = Value
        End Set
    End Property

    ''' <summary>
    ''' Holds 0, which matches no member, until Read finds a row.
    ''' </summary>
    Friend ReadOnly Property 保険料徴収方法() As EN_保険料徴収方法
        Get
            Return m_Local.int保険料徴収方法
        End Get
    End Property

    '   会社各種情報（配列）読込、書込　（ 会社配列情報[ "項目名" ] 書込のみ可能）
    Default Friend ReadOnly Property ITEM(ByVal strITEM As String) As String
        Get
            ' Read must have run first, because ds is Nothing until then; an empty result gives
            ' "", and a column name that is not in the table raises an error from DataRow.
            If m_Local.ds.Tables(0).Rows.Count > 0 Then
                Return m_Local.ds.Tables(0).Rows(0).Item(strITEM).ToString
            Else
                Return ""
            End If
        End Get
    End Property

    Friend ReadOnly Property Pass管理() As Boolean
        Get
            Return m_Local.blnPass
        End Get
    End Property
    Friend ReadOnly Property PassWord() As String
        Get
            Return m_Local.strPassWord
        End Get
    End Property
    Friend ReadOnly Property 自動BKUP() As Boolean
        Get
            Return m_Local.bln自動BKUP
        End Get
    End Property
    Friend ReadOnly Property BKUP_Folder1() As String
        Get
            Return m_Local.strBKUP_Foleder1
        End Get
    End Property
    Friend ReadOnly Property BKUP_Folder2() As String
        Get
            Return m_Local.strBKUP_Foleder2
        End Get
    End Property

    Friend ReadOnly Property BKUP_Folder3() As String
        Get
            Return m_Local.strBKUP_Foleder3
        End Get
    End Property
    Friend ReadOnly Property 支払者区分CD() As EN_支払者区分CD
        Get
            Return m_Local.int支払者区分CD
        End Get
    End Property
    Friend ReadOnly Property 法人番号() As String
        Get
            Return m_Local.str法人番号
        End Get
    End Property
    Friend ReadOnly Property 支払者社員CD() As Integer
        Get
            Return m_Local.int支払者CD
        End Get
    End Property


#End Region

#Region "公開メソッド"

    ''' <summary>
    ''' Returns True only when an undeleted row exists; otherwise the function keeps its default of
    ''' False and m_Local keeps any earlier values.
    ''' </summary>
    Public Function Read(Optional ByVal int会社CD As Integer = 0) As Boolean
        Dim Dr As DataRow
        Dim Dt As DataTable
        Dim strSQL As String = String.Empty
        Dim Ret As Boolean = False
        Dim strCharItemNM As String = String.Empty

        ' 0 means "use the code set through the 会社CD property".
        If int会社CD = 0 Then
            int会社CD = m_Local.int会社CD
        End If

        ' Clears the flag and password on any company whose PASS equals this fixed text; errors
        ' are swallowed so the load below still runs.
        strSQL = "UPDATE M_01_会社 SET PASS管理FLG=0,PASS='' WHERE "
        strSQL = strSQL & "PASS='nnnnnnnnnwnnnnnnnnnwnnnnnnnnnw'"
        Try
            m_clsICF.ExecQuery(strSQL)
        Catch ex As Exception

        End Try

        '会社各種データ取得
        strSQL = "SELECT *"
        strSQL = strSQL & " FROM M_01_会社"
        strSQL = strSQL & " WHERE "
        ' The code is embedded as a number, and 削除済FLG = 0 excludes deleted companies.
        strSQL = strSQL & " 会社CD=" & int会社CD
        strSQL = strSQL & " AND 削除済FLG= 0"
        m_Local.ds = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")

        strCharItemNM = String.Empty
        Dt = m_Local.ds.Tables(0)
        If Dt.Rows.Count > 0 Then
            Dr = Dt.Rows(0)
            m_Local.int保険料徴収方法 = m_clsICF.ValEx(Dt.Rows(0)("保険料徴収方法").ToString)
            ' Only a value of 1 enables password control; any other value ValEx returns disables
            ' it.
            If m_clsICF.ValEx(Dt.Rows(0)("PASS管理FLG").ToString) = 1 Then
                m_Local.blnPass = True
            Else
                m_Local.blnPass = False
            End If
            m_Local.strPassWord = Dt.Rows(0)("PASS").ToString

            ' Same rule as above: 1 turns automatic backup on, anything else turns it off.
            If m_clsICF.ValEx(Dr("自動BKUP区分CD").ToString) = 1 Then
                m_Local.bln自動BKUP = True
            Else
                m_Local.bln自動BKUP = False
            End If
            m_Local.strBKUP_Foleder1 = Dr("BKUP_Folder1").ToString
            m_Local.strBKUP_Foleder2 = Dr("BKUP_Folder2").ToString
            m_Local.strBKUP_Foleder3 = Dr("BKUP_Folder3").ToString

            ' An empty column gives Val("") = 0, so a null payer type becomes e法人 and a null payer
            ' code becomes 0.
            m_Local.int支払者区分CD = Val(String.Concat(Dr("支払者区分CD").ToString, ""))
            m_Local.str法人番号 = String.Concat(Dr("法人番号").ToString, "")
            m_Local.int支払者CD = Val(String.Concat(Dr("支払者CD").ToString, ""))


            Read = True
        End If
        Dt = Nothing

    End Function

    ''' <summary>
    ''' 期限間近版 is treated as 通常版; eDEMO or any unmatched value falls out of the Select, so the
    ''' property returns the default 0, which is 通常版.
    ''' </summary>
    Public ReadOnly Property Get_起動PARAM(ByVal int起動MODE As EN_起動MODE) As EN_起動PARAM
        Get

            Select Case int起動MODE
                Case EN_起動MODE.通常版, EN_起動MODE.期限間近版
                    Return EN_起動PARAM.通常版

                Case EN_起動MODE.期限切版
                    Return EN_起動PARAM.期限切版

                Case EN_起動MODE.不正
                    Return EN_起動PARAM.不正


            End Select
        End Get
    End Property

#End Region

End Class
