''' <summary>
''' クラス名:アイテム
''' </summary>
Public Class cls_アイテム

    Public Enum enNameFields
        名称 = 1
        略称
        KANA
    End Enum

    ''' <summary>
    ''' Numbering starts at 1 so that 0 means "not set"; READ refuses to run while ProjectType is
    ''' still 0.
    ''' </summary>
    Public Enum EN_ProType
        CRM = 1
        COP
        PET
        ACCESS
    End Enum
    Public Enum EN_見出区分
        アイテム
        見出
    End Enum
    ''' <summary>
    ''' One M_02_ITEM row: the caller sets the three key fields, and READ fills the three text
    ''' fields.
    ''' </summary>
    Private Structure STRUCT_ITEM
        Dim strITEM区分 As String
        Dim int見出区分 As Integer
        Dim intITEMCD As Integer
        Dim str名称 As String
        Dim str略称 As String
        Dim strKANA As String
    End Structure
    ''クラスのみで使えるローカル変数 ''
    Private Structure STRUCT_LOCAL
        Dim objITEM As STRUCT_ITEM
        Dim strConnectionString As String
        Dim intProjectType As EN_ProType
    End Structure

    Private m_Local As STRUCT_LOCAL
    Private m_clsICF As New cls_PelnotraCommonFunction

    ''' <summary> 
    ''' 接続文字列を設定します
    ''' </summary>
    ''' <value>DBへの接続文字列が入ります</value>
    ''' <remarks></remarks>
    Public WriteOnly Property ConnectionString() As String
        Set(ByVal Value As String)
            m_Local.strConnectionString = Value
            ''icfクラスのプロパティへセット''
            m_clsICF.ConectionString = Value
        End Set
    End Property
    Public Property ITEM区分() As String
        Get
            Return m_Local.objITEM.strITEM区分
        End Get
        Set(ByVal Value As String)
            m_Local.objITEM.strITEM区分 = Value
        End Set
    End Property
    Public WriteOnly Property ProjectType() As EN_ProType
        Set(ByVal Value As EN_ProType)
            m_Local.intProjectType = Value
        End Set
    End Property
    ''' <summary> 
    ''' 見出区分を返します
    ''' </summary>
    ''' <value>見出区分が入ります</value>
    ''' <remarks></remarks>
    Public Property 見出区分() As EN_見出区分
        Get
            Return m_Local.objITEM.int見出区分
        End Get
        Set(ByVal Value As EN_見出区分)
            m_Local.objITEM.int見出区分 = Value
        End Set
    End Property

    ''' <summary> 
    ''' ITEMCDを返します
    ''' </summary>
    ''' <value>ITEMCDを返します</value>
    ''' <remarks></remarks>
    Public Property ITEMCD() As Integer
        Get
            Return m_Local.objITEM.intITEMCD
        End Get
        Set(ByVal Value As Integer)
            m_Local.objITEM.intITEMCD = Value
        End Set
    End Property
    ''' <summary>
    ''' セットしたCDから名称を返します
    ''' </summary>
    ''' <value>名称を返します</value>
    ''' <remarks></remarks>
    Public Property [名称]() As String
        Get
            Return m_Local.objITEM.str名称
        End Get
        Set(ByVal Value As String)
            m_Local.objITEM.str名称 = Value
        End Set
    End Property
    ''' <summary>
    ''' セットしたCDから略称を返します
    ''' </summary>
    ''' <value>略称を返します</value>
    ''' <remarks></remarks>
    Public Property [略称]() As String
        Get
            Return m_Local.objITEM.str略称
        End Get
        Set(ByVal Value As String)
            m_Local.objITEM.str略称 = Value
        End Set
    End Property

    ''' <summary>
    ''' セットしたCDからカナ名称を返します
    ''' </summary>
    ''' <value>カナ名称を返します</value>
    ''' <remarks></remarks>
    Public Property [KANA]() As String
        Get
            Return m_Local.objITEM.strKANA
        End Get
        Set(ByVal Value As String)
            m_Local.objITEM.strKANA = Value
        End Set
    End Property



    ''' <summary>
    ''' データの読込
    ''' </summary>
    ''' <value>登録されているデータの読込みを行います</value>
    ''' <remarks></remarks>
    Public Function READ() As Boolean
        Dim blnRet As Boolean
        blnRet = True
        ' Without a ProjectType, a message is shown and the function returns False without
        ' querying.
        If m_Local.intProjectType = 0 Then
            MsgBox("プロジェクト種別が設定されていません")
            blnRet = False
            Exit Function
        End If
        Dim strSQL As String = String.Empty
        Dim ds As DataSet

        ' ITEM区分, 見出区分 and ITEMCD must be set through their properties before the call; single
        ' quotes in the text key are doubled.
        With m_Local.objITEM
            strSQL = strSQL & "SELECT * FROM M_02_ITEM  WHERE "
            strSQL = strSQL & "     ITEM区分='" & Replace(.strITEM区分, "'", "''") & "'"
            strSQL = strSQL & " AND 見出区分=" & .int見出区分
            strSQL = strSQL & " AND ITEMCD=" & .intITEMCD
            ' Access compares 削除済FLG directly, while the other types use the two-argument IsNull,
            ' so a NULL flag counts as not deleted.
            If m_Local.intProjectType = EN_ProType.ACCESS Then
                strSQL = strSQL & " AND 削除済FLG=0 "
            Else
                strSQL = strSQL & " AND IsNull(削除済FLG,0) = 0 "
            End If

            Try
                ds = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")
                ' Only the first matching row is used. When none matches, READ returns False and
                ' the name fields keep their previous values.
                If ds.Tables(0).Rows.Count > 0 Then
                    .str名称 = ds.Tables(0).Rows(0).Item("名称").ToString
                    .str略称 = ds.Tables(0).Rows(0).Item("略称").ToString
                    ' The kana column depends on the project type: カナ名称 for CRM and COP, KANA for
                    ' PET. For ACCESS, strKANA is left as it was.
                    Select Case m_Local.intProjectType
                        Case EN_ProType.CRM
                            .strKANA = ds.Tables(0).Rows(0).Item("カナ名称").ToString
                        Case EN_ProType.COP
                            .strKANA = ds.Tables(0).Rows(0).Item("カナ名称").ToString
                        Case EN_ProType.PET
                            .strKANA = ds.Tables(0).Rows(0).Item("KANA").ToString
                    End Select
                Else
                    blnRet = False
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
                blnRet = False
            End Try

        End With
        Return blnRet
    End Function

End Class
