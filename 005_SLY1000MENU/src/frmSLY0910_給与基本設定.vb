' Lets the user choose which pay slots of one company's year are active in table M_05_給与: twelve
' monthly slots (給与月 1–12) and four bonus slots (21–24). The caller sets 会社CD, ConectionString and
' 給与年 before showing the form, because Load already queries with them. Load ticks the monthly
' boxes, then overwrites each box from the stored 有効FLG of existing rows. OK and btn_支払日 both save
' every slot (existence check, then insert or update) and close the form. btn_支払日 also blanks the
' payment fields of rows that already exist.
Option Explicit On

Public Class frmSLY0910_給与基本設定
#Region "定数変数定義"

    ''' <summary>
    ''' 変数構造体
    ''' </summary>
    Private Structure STRUCT_LOCAL
        Dim strConnectionString As String       ':接続文字列
        Dim int会社CD As Integer                ':会社CD
        Dim dte給与年 As DateTime               ':給与年
    End Structure
    ''' <summary>
    ''' Filled only through the properties below; every query reads company and year from here.
    ''' </summary>
    Private m_Local As STRUCT_LOCAL

    ''' <summary>
    ''' Runs every query of this form and gets its connection string from the ConectionString
    ''' property.
    ''' </summary>
    Private m_clsICF As New cls_PelnotraCommonFunction       ':PelnotraCommonFunctionクラス
#End Region

#Region "プロパティ"

    ''' <summary>
    ''' 外部からの値設定
    ''' </summary>
    Public WriteOnly Property 会社CD() As Integer
        Set(ByVal Value As Integer)
            m_Local.int会社CD = Value
        End Set
    End Property

    ''' <summary>
    ''' 外部からの値設定
    ''' </summary>
    Public WriteOnly Property ConectionString() As String
        Set(ByVal Value As String)
            m_Local.strConnectionString = Value
            ' Without this forward, m_clsICF would query without the connection string the caller
            ' supplied.
            m_clsICF.ConectionString = Value
        End Set
    End Property

    ''' <summary>
    ''' 給与年
    ''' </summary>
    Public Property 給与年() As DateTime
        Get
            Return m_Local.dte給与年
        End Get
        Set(ByVal Value As DateTime)
            m_Local.dte給与年 = Value
        End Set
    End Property
#End Region

#Region "イベント"
    Private Sub Button_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OK_Button.Click, btn_支払日.Click
        Dim bln支払日クリア As Boolean = False
        ' The only difference between the two buttons: btn_支払日 asks the update to blank the
        ' payment date, period and title.
        If sender.name = btn_支払日.Name Then
            bln支払日クリア = True
        End If

        '○給与マスタ登録
        save_給与マスタ(Chk_給与01.Checked, 1, bln支払日クリア)
        save_給与マスタ(Chk_給与02.Checked, 2, bln支払日クリア)
        save_給与マスタ(Chk_給与03.Checked, 3, bln支払日クリア)
        save_給与マスタ(Chk_給与04.Checked, 4, bln支払日クリア)
        save_給与マスタ(Chk_給与05.Checked, 5, bln支払日クリア)
        save_給与マスタ(Chk_給与06.Checked, 6, bln支払日クリア)
        save_給与マスタ(Chk_給与07.Checked, 7, bln支払日クリア)
        save_給与マスタ(Chk_給与08.Checked, 8, bln支払日クリア)
        save_給与マスタ(Chk_給与09.Checked, 9, bln支払日クリア)
        save_給与マスタ(Chk_給与10.Checked, 10, bln支払日クリア)
        save_給与マスタ(Chk_給与11.Checked, 11, bln支払日クリア)
        save_給与マスタ(Chk_給与12.Checked, 12, bln支払日クリア)
        ' Bonus slots are numbered 21–24 to keep them above 12, which Insert_給与マスタ uses to set
        ' 給与区分 to 2.
        save_給与マスタ(Chk_賞与01.Checked, 21, bln支払日クリア)
        save_給与マスタ(Chk_賞与02.Checked, 22, bln支払日クリア)
        save_給与マスタ(Chk_賞与03.Checked, 23, bln支払日クリア)
        save_給与マスタ(Chk_賞与04.Checked, 24, bln支払日クリア)

        'フォームを閉じる
        Me.Close()
    End Sub

    ''' <summary>
    ''' 給与マスタ保存
    ''' </summary>
    Private Function save_給与マスタ(ByVal bln有効 As Boolean, ByVal int給与月 As Integer, ByVal bln支払日クリア As Boolean) As Boolean
        ' Returns True once either branch has run, because the results of the insert and update
        ' are not checked.
        save_給与マスタ = False
        If IsData_給与マスタ(int給与月) = False Then
            Insert_給与マスタ(bln有効, int給与月)
        Else
            Update_給与マスタ(bln有効, int給与月, bln支払日クリア)
        End If
        save_給与マスタ = True
    End Function
    ''' <summary>
    ''' Returns True when at least one row matches the company, year and slot.
    ''' </summary>
    Private Function IsData_給与マスタ(ByVal int給与月 As Integer) As Boolean
        IsData_給与マスタ = False
        Dim sql As String = String.Empty
        sql = sql & " SELECT * FROM M_05_給与"
        sql = sql & " WHERE "
        sql = sql & "     会社CD=" & m_Local.int会社CD
        ' Only the year part of 給与年 is used, so any date within the same year selects the same
        ' rows.
        sql = sql & " AND 給与年=" & m_Local.dte給与年.Year
        sql = sql & " AND 給与月=" & int給与月
        Dim ds As DataSet = m_clsICF.GetQueryDataSet(sql, "t_Tmp")
        If ds.Tables(0).Rows.Count = 0 Then
            IsData_給与マスタ = False
        Else
            IsData_給与マスタ = True
        End If
    End Function
    Private Function Insert_給与マスタ(ByVal bln有効 As Boolean, ByVal int給与月 As Integer) As Boolean
        Insert_給与マスタ = False

        Dim sql As String = "INSERT INTO M_05_給与 ("

        sql = sql & " 会社CD,給与年,給与月,給与区分,"
        sql = sql & " 状態CD,"
        sql = sql & " 支払日,給与集計期間開始,給与集計期間終了,"
        sql = sql & " 支払タイトル,"
        sql = sql & " 有効FLG,削除済FLG,"
        sql = sql & " 登録日,更新日,更新時間"
        sql = sql & " ) VALUES("

        sql = sql & m_Local.int会社CD & ","
        sql = sql & m_Local.dte給与年.Year & ","
        sql = sql & int給与月 & ","
        ' Slots 1–12 get 給与区分 1 and slots 21–24 get 2. For example, slot 22 produces "…,22,2,".
        If int給与月 <= 12 Then
            sql = sql & "1,"
        Else
            sql = sql & "2,"
        End If
        sql = sql & "0,"
        ' A new row starts with payment date and period start/end set to 0 and an empty title.
        sql = sql & " 0,0,0,"
        sql = sql & "'',"
        ' The check state is stored inverted: checked writes 0 and unchecked writes 1, matching
        ' how Load reads 有効FLG back.
        If bln有効 = True Then
            sql = sql & "0,"
        Else
            sql = sql & "1,"
        End If
        sql = sql & "0,"
        ' Registration and update dates are written as unquoted yyyyMMdd numbers and the time as
        ' HHmmss.
        sql = sql & Now.ToString("yyyyMMdd") & ","
        sql = sql & Now.ToString("yyyyMMdd") & ","
        sql = sql & Now.ToString("HHmmss")
        sql = sql & ")"

        m_clsICF.ExecQuery(sql)

        Insert_給与マスタ = True
    End Function
    ''' <summary>
    ''' Updates all rows for the company, year and slot. 削除済FLG is always reset to 0, so a row
    ''' flagged as deleted becomes live again.
    ''' </summary>
    Private Function Update_給与マスタ(ByVal bln有効 As Boolean, ByVal int給与月 As Integer, ByVal bln支払日クリア As Boolean) As Boolean
        Update_給与マスタ = False

        Dim sql As String = "UPDATE M_05_給与 SET"
        If bln有効 = True Then
            sql = sql & " 有効FLG=0,"
        Else
            sql = sql & " 有効FLG=1,"
        End If
        ' Only the btn_支払日 path sends True here. The OK path leaves existing payment date, period
        ' and title unchanged.
        If bln支払日クリア = True Then
            sql = sql & "支払日=0,給与集計期間開始=0,給与集計期間終了=0,"
            sql = sql & " 支払タイトル='',"
        End If

        sql = sql & " 削除済FLG=0,"
        sql = sql & " 更新日=" & Now.ToString("yyyyMMdd") & ","
        sql = sql & " 更新時間=" & Now.ToString("HHmmss")
        sql = sql & " WHERE "
        sql = sql & "     会社CD=" & m_Local.int会社CD
        sql = sql & " AND 給与年=" & m_Local.dte給与年.Year
        sql = sql & " AND 給与月=" & int給与月

        m_clsICF.ExecQuery(sql)

        Update_給与マスタ = True
    End Function

    ''' <summary>
    ''' 外部から呼ばれるイベントこのイベントを行う（キャンセルボタンにこの動き）
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub Cancel_Button_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Cancel_Button.Click
        ' Cancel saves nothing, because the saving calls run only in Button_Click.
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub frmSLY0910_給与基本設定_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The monthly boxes start ticked, so a year with no stored rows shows every month as
        ' active. This handler never sets the bonus boxes before the query.
        Chk_給与01.Checked = True
        Chk_給与02.Checked = True
        Chk_給与03.Checked = True
        Chk_給与04.Checked = True
        Chk_給与05.Checked = True
        Chk_給与06.Checked = True
        Chk_給与07.Checked = True
        Chk_給与08.Checked = True
        Chk_給与09.Checked = True
        Chk_給与10.Checked = True
        Chk_給与11.Checked = True
        Chk_給与12.Checked = True

        Dim sql As String = String.Empty
        sql = sql & " SELECT * FROM M_05_給与"
        sql = sql & " WHERE "
        sql = sql & "     会社CD=" & m_Local.int会社CD
        sql = sql & " AND 給与年=" & m_Local.dte給与年.Year
        Dim ds As DataSet = m_clsICF.GetQueryDataSet(sql, "t_Tmp")
        ' With no rows for this company and year, the defaults set above stay on screen.
        If ds.Tables(0).Rows.Count = 0 Then
            Exit Sub
        Else
            Dim i As Integer
            For i = 0 To ds.Tables(0).Rows.Count - 1
                With ds.Tables(0)
                    Dim 有効 As Boolean
                    ' 0 in 有効FLG means active, the reverse of a usual true/false flag.
                    If .Rows(i)("有効FLG") = 0 Then
                        有効 = True
                    Else
                        有効 = False
                    End If
                    ' Rows whose 給与月 is not one of the sixteen slots match no case and leave every
                    ' box unchanged.
                    Select Case .Rows(i)("給与月")
                        Case 1 : Chk_給与01.Checked = 有効
                        Case 2 : Chk_給与02.Checked = 有効
                        Case 3 : Chk_給与03.Checked = 有効
                        Case 4 : Chk_給与04.Checked = 有効
                        Case 5 : Chk_給与05.Checked = 有効
                        Case 6 : Chk_給与06.Checked = 有効
                        Case 7 : Chk_給与07.Checked = 有効
                        Case 8 : Chk_給与08.Checked = 有効
                        Case 9 : Chk_給与09.Checked = 有効
                        Case 10 : Chk_給与10.Checked = 有効
                        Case 11 : Chk_給与11.Checked = 有効
                        Case 12 : Chk_給与12.Checked = 有効
                        Case 21 : Chk_賞与01.Checked = 有効
                        Case 22 : Chk_賞与02.Checked = 有効
                        Case 23 : Chk_賞与03.Checked = 有効
                        Case 24 : Chk_賞与04.Checked = 有効

                    End Select
                End With
            Next
        End If
    End Sub
#End Region

#Region "ファンクション"
#End Region

End Class
