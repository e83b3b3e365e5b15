''' <summary>
''' クラス名:SLY会社
''' </summary>
Public Class cls_SLY会社
    ''' <summary>
    ''' Get_起動PARAM below reduces these five modes to the three-value EN_起動PARAM.
    ''' </summary>
    Public Enum EN_起動MODE
        通常版
        期限間近版
        期限切版
        不正
        eDEMO
    End Enum

    Public Enum EN_起動PARAM
        通常版
        期限切版
        不正
    End Enum
    Public ReadOnly Property Get_起動PARAM(ByVal int起動MODE As EN_起動MODE) As EN_起動PARAM
        Get
            ' 通常版 and 期限間近版 both map to 通常版. Any other mode, such as eDEMO, matches no Case, so
            ' the property returns the enum default 0, which is EN_起動PARAM.通常版.
            Select Case int起動MODE
                Case EN_起動MODE.通常版, EN_起動MODE.期限間近版
                    Get_起動PARAM = EN_起動PARAM.通常版
                Case EN_起動MODE.期限切版
                    Get_起動PARAM = EN_起動PARAM.期限切版
                Case EN_起動MODE.不正
                    Get_起動PARAM = EN_起動PARAM.不正
            End Select
        End Get
    End Property

    ''' <summary>
    ''' Cache filled by Read; the properties below only return these fields, so they stay empty or
    ''' zero until a Read succeeds.
    ''' </summary>
    Private Structure STRUCT_LOCAL
        ''クラスのみで使えるローカル変数 ''
        Dim strConnectionString As String
        Dim int会社CD As Integer
        Dim str会社名 As String
        Dim str会社カナ名 As String
        Dim str郵便番号 As String
        Dim str住所 As String
        Dim str住所カナ As String
        Dim str代表者名 As String
        Dim str連絡者名 As String
        Dim strTEL As String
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
        ''' <summary>
        ''' Holds the whole result of the last Read query, so ITEM can serve columns that have no
        ''' dedicated property.
        ''' </summary>
        Dim ds As DataSet
    End Structure

    Private m_Local As STRUCT_LOCAL
    Private m_clsICF As New cls_PelnotraCommonFunction
    Public Const CN_RESET_PASS1 As String = "clear"
    Public Const CN_RESET_PASS2 As String = "reset"
    Public Const CN_RESET_PASS3 As String = "000000"
    Public Const CN_RESET_PASS4 As String = "RESET_PASSWORD_PLACEHOLDER"
    Public Enum EN_保険料徴収方法
        e前月徴収 = 1
        e当月徴収 = 2
    End Enum
    Public Enum EN_給与入力状態CD
        e未入力
        e入力中
        e入力済
    End Enum
    Public Enum EN_計算率種別
        kenkouhoken
        syotokuzei
        kouseinenkin
        koyohoken
    End Enum

    ''' <summary>
    ''' These values match the numbers stored in 支払者区分CD, which Read converts with Val.
    ''' </summary>
    Public Enum EN_支払者区分CD
        e法人 = 0
        e個人 = 1
    End Enum
    ''' <summary>
    ''' 接続文字列を設定 
    ''' </summary>
    ''' <value>DBへの接続文字列が入ります</value>
    ''' <remarks></remarks>
    Friend WriteOnly Property ConnectionString() As String
        Set(ByVal Value As String)
            m_Local.strConnectionString = Value
            ''icfクラスのプロパティへセット''
            m_clsICF.ConectionString = Value
        End Set
    End Property

    ''' <summary> 
    ''' 会社CDを設定
    ''' </summary>
    ''' <value>会社CDを受け取り、変数にセットします</value>
    ''' <remarks></remarks>
    Friend WriteOnly Property 会社CD() As Integer
        Set(ByVal Value As Integer)
            m_Local.int会社CD = Value
        End Set
    End Property

    ''' <summary> 
    ''' 会社名を返します
    ''' </summary>
    ''' <value>セットした会社CDから会社名称を返します
    ''' </value>
    ''' <remarks></remarks>
    Friend ReadOnly Property 会社名() As String
        Get
            Return m_Local.str会社名
        End Get
    End Property

    Friend ReadOnly Property 住所() As String
        Get
            Return m_Local.str住所
        End Get
    End Property

    Friend ReadOnly Property 代表者名() As String
        Get
            Return m_Local.str代表者名
        End Get
    End Property

    Friend ReadOnly Property TEL() As String
        Get
            Return m_Local.strTEL
        End Get
    End Property

    Friend ReadOnly Property 保険料徴収方法() As EN_保険料徴収方法
        Get
            Return m_Local.int保険料徴収方法
        End Get
    End Property


    ''' <summary>
    ''' Reads any column of the first row returned by the last Read. Read must run first: before it,
    ''' m_Local.ds is Nothing and this throws. An unknown column name throws from the DataRow
    ''' indexer, a NULL column gives an empty string, and an empty result gives "".
    ''' </summary>
    Default Friend ReadOnly Property ITEM(ByVal strITEM As String) As String

        Get
            If m_Local.ds.Tables(0).Rows.Count > 0 Then
                Return m_Local.ds.Tables(0).Rows(0)(strITEM).ToString()
            Else
                Return ""
            End If
        End Get
    End Property

    ''' <summary>
    ''' Alias of the default property ITEM.
    ''' </summary>
    Friend ReadOnly Property Value(ByVal strITEM As String) As String
        Get
            Return ITEM(strITEM)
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

    ''' <summary>
    ''' Loads one company into the cache and returns True only when a row exists that is not marked
    ''' deleted.
    ''' </summary>
    Public Function Read(Optional ByVal int会社CD As Integer = 0) As Boolean
        Dim strSQL As String = String.Empty
        Dim dt As DataTable
        Dim strkey As String
        Read = False
        ' Passing 0, or omitting the argument, falls back to the code set through 会社CD.
        If int会社CD = 0 Then int会社CD = m_Local.int会社CD

        ' Before reading, every company whose PASS equals this fixed literal has password
        ' management turned off and its password cleared. The statement has no 会社CD filter, so it
        ' touches all companies, and any error from it is ignored.
        strSQL = "UPDATE M_01_会社 SET PASS管理FLG=0,PASS='' WHERE "
        strSQL = strSQL & "PASS='nnnnnnnnnwnnnnnnnnnwnnnnnnnnnw'"

        Try
            m_clsICF.ExecQuery(strSQL)
        Catch ex As Exception
        End Try

        strSQL = "SELECT *"
        strSQL = strSQL & " FROM M_01_会社"
        strSQL = strSQL & " WHERE "
        strSQL = strSQL & " 会社CD=" & int会社CD
        strSQL = strSQL & " AND 削除済FLG= 0"
        ' The result replaces m_Local.ds even when it is empty; errors from this query are not
        ' caught here.
        m_Local.ds = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")

        strkey = String.Empty
        dt = m_Local.ds.Tables(0)

        ' When no row is found, the scalar fields keep the values of the previous successful Read
        ' while ITEM returns "".
        If dt.Rows.Count > 0 Then
            With dt.Rows(0)
                m_Local.str会社名 = .Item("会社名称").ToString
                m_Local.str代表者名 = .Item("代表者名").ToString
                m_Local.str郵便番号 = .Item("郵便番号").ToString
                m_Local.str住所 = .Item("住所").ToString
                m_Local.strTEL = .Item("TEL").ToString
                m_Local.int保険料徴収方法 = m_clsICF.ValEx(dt.Rows(0)("保険料徴収方法").ToString)
                'パスワード管理''
                If m_clsICF.ValEx(dt.Rows(0)("PASS管理FLG").ToString) = 1 Then
                    m_Local.blnPass = True
                Else
                    m_Local.blnPass = False
                End If
                m_Local.strPassWord = dt.Rows(0)("PASS").ToString

                If m_clsICF.ValEx(.Item("自動BKUP区分CD").ToString) = 1 Then
                    m_Local.bln自動BKUP = True
                Else
                    m_Local.bln自動BKUP = False
                End If
                m_Local.strBKUP_Foleder1 = .Item("BKUP_Folder1").ToString
                m_Local.strBKUP_Foleder2 = .Item("BKUP_Folder2").ToString
                m_Local.strBKUP_Foleder3 = .Item("BKUP_Folder3").ToString
                ' Val turns an empty or non-numeric value into 0, so a missing 支払者区分CD reads as
                ' e法人.
                m_Local.int支払者区分CD = Val(.Item("支払者区分CD").ToString & "")
                m_Local.str法人番号 = .Item("法人番号").ToString & ""
                m_Local.int支払者CD = Val(.Item("支払者CD").ToString & "")

                Read = True
            End With
        End If
        dt = Nothing
    End Function


End Class
