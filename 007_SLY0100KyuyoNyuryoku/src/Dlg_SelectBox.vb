''' <summary>
''' A picker dialog that lists up to 50 codes from a master table, chosen by the selection type, as
''' buttons and reports which one was clicked. The caller sets ConnectionString and 検索TYPE before
''' showing it. On Load, Init_Form builds the button grid, Set_Data runs the query for the type into
''' arrITEM, and Set_List copies items from a start offset onto the buttons and hides the unused
''' ones. A button click maps the button's name suffix back to an array index, copies that row into
''' the selected fields, sets 確定 and closes. 閉じる clears 確定 and the code, so callers should check 確定
''' before reading 選択CD.
''' </summary>
Public Class Dlg_SelectBox
    ''' <summary>
    ''' All dialog state lives here. initalize must run before the form loads, and the constructor
    ''' does this, because the arrays are Nothing until it sizes them.
    ''' </summary>
    Private Structure STRUCT_LOCAL
        Public strConnectionString As String
        ''' <summary>
        ''' Matches the 50 elements of btnITEM (indexes 0 to 49), and Set_List uses it to know how
        ''' many buttons to blank.
        ''' </summary>
        Public intBtnMAX As Integer
        Public int件数 As Integer
        ''' <summary>
        ''' Sized to 201 slots by initalize, so Set_Data keeps at most 201 rows.
        ''' </summary>
        Public arrITEM() As STRUCT_ITEM
        ''' <summary>
        ''' Offset into arrITEM of the item shown on button 0. The click handler adds it to the
        ''' button index to find the chosen row.
        ''' </summary>
        Public intStartPos As Integer
        Public int選択TYPE As en選択TYPE
        Public strITEM区分 As String
        ''' <summary>
        ''' Only the アイテムマスタ query reads this and 終了CD, and -1 means the range has no bound on that
        ''' side.
        ''' </summary>
        Public int開始CD As Integer
        Public int終了CD As Integer
        Public int選択CD As Integer
        Public str選択名称 As String
        Public str選択略称 As String
        Public int選択単価 As Integer
        Public btnITEM() As Button '50まで
        Public bln確定 As Boolean
        Public blnクリア As Boolean
        Public Sub initalize()
            intBtnMAX = 50
            int開始CD = -1
            int終了CD = -1
            ' Creates 50 empty slots; Init_Form fills each one with a Button.
            ReDim btnITEM(49)
            ReDim arrITEM(200)
        End Sub
    End Structure


    Private Structure STRUCT_ITEM
        Public intCD As Integer
        Public str名称 As String
        Public str略称 As String
        Public strKANA As String
        Public int単価 As Integer
        Public int商品分類 As Integer
        Public blnSelected As Boolean
    End Structure


    ''' <summary>
    ''' The value chooses the query, the title and the message in Set_Data.
    ''' </summary>
    Public Enum en選択TYPE
        給与年 = 0
        賞与年 = 1
        商品マスタPET美容 = 2
        商品マスタPETホテル = 3
        担当者マスタ = 4
        アイテムマスタ = 5
        年末調整年 = 6
    End Enum
    Private m_Local As STRUCT_LOCAL
    Private m_clsICF As New cls_PelnotraCommonFunction      'クラス：共通関数
    ''' <summary>
    ''' Background for items whose blnSelected is True; other buttons are Transparent.
    ''' </summary>
    Private clickColor As System.Drawing.Color = Drawing.Color.Aqua

    Public WriteOnly Property ConnectionString As String
        Set(value As String)
            m_Local.strConnectionString = value
            ' The helper runs the queries, so this must be set before Load, because Set_Data
            ' queries during Load.
            m_clsICF.ConectionString = value
        End Set
    End Property

    Public WriteOnly Property 検索TYPE As en選択TYPE
        Set(value As en選択TYPE)
            m_Local.int選択TYPE = value
        End Set
    End Property

    Public ReadOnly Property 選択CD As Integer
        Get
            Return m_Local.int選択CD
        End Get
    End Property

    Public ReadOnly Property 確定 As Boolean
        Get
            Return m_Local.bln確定
        End Get
    End Property

    Public ReadOnly Property クリア As Boolean
        Get
            Return m_Local.blnクリア
        End Get
    End Property

    '---------------------------------------------------------------------------
    '　機能：コンストラクタｰ処理
    '---------------------------------------------------------------------------
    Public Sub New()
        ' この呼び出しはデザイナで必要です。
        InitializeComponent()
        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        m_Local.initalize()
    End Sub

    '---------------------------------------------------------------------------
    '　機能：ロード処理
    '---------------------------------------------------------------------------
    Private Sub Dlg_SelectBox_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' The order matters: the buttons must exist before Set_List writes to them, and arrITEM
        ' must be filled first, or every button is hidden.
        Init_Form()     'フォームの初期処理を行う
        Set_Data()      '検索条件に合致したデータをセットする
        Set_List(0)     '画面に一覧リストを表示

    End Sub

    '---------------------------------------------------------------------------
    '　機能：フォームの初期処理
    '---------------------------------------------------------------------------
    Private Sub Init_Form()

        m_clsICF.SetRegionToLabel(lbl_Message)

        Dim Width, Height
        Dim ltm, Xp0
        Dim n As Integer

        Width = 124
        Height = 50
        ltm = 5
        Xp0 = 5

        ' The buttons fill columns of 10 from top to bottom, across 5 columns. For example, n = 23
        ' gives Top = 5 + 3*50 = 155 and Left = 5 + 2*124 = 253.
        For n = 0 To UBound(m_Local.btnITEM)
            m_Local.btnITEM(n) = New Button
            With m_Local.btnITEM(n)
                .Top = ltm + ((n Mod 10) * Height)
                .Left = Xp0 + (Int(n / 10) * Width)
                .Width = Width
                .Height = Height
                .Font = New System.Drawing.Font("MS UI Gothic", 11, System.Drawing.FontStyle.Regular)
                ' The placeholder text is replaced by Set_List. The two-digit name suffix is what
                ' btn_ITEM_Click parses to find the button's index.
                .Text = "TEXT" & n.ToString("00")
                .Name = "btn_ITEM" & n.ToString("00")
                .Visible = True
            End With
            ' Every button shares one handler, which tells them apart by Name.
            AddHandler m_Local.btnITEM(n).Click, AddressOf btn_ITEM_Click
        Next
        Me.con.Controls.AddRange(m_Local.btnITEM)
        Me.TopMost = True
    End Sub

    '---------------------------------------------------------------------------
    '　機能：検索条件に合致したデータをセットする
    '---------------------------------------------------------------------------
    Private Sub Set_Data()

        Dim ds As DataSet
        Dim strSQL As String = ""

        Dim i As Integer
        Dim arr(4) As String

        Select Case m_Local.int選択TYPE
            Case en選択TYPE.給与年
                Text = "給与年選択"
                lbl_Message.Text = "給与年を選択して下さい。"

                strSQL = ""
                strSQL += "SELECT ITEMCD AS CD,"
                strSQL += " 名称,略称,"
                strSQL += " 0 AS 単価"
                strSQL += " FROM "
                strSQL += " M_02_ITEM "
                strSQL += " WHERE "
                strSQL += "     ITEM区分='SLY_NEN'"
                ' The upper limit reaches the next year from June onward, since adding seven
                ' months crosses into it; through May only years up to the current one are listed.
                strSQL += " AND ITEMCD <= " & Now.AddMonths(7).Year
                strSQL += " AND 見出区分=0"
                strSQL += " AND 有効FLG=0 "
                strSQL += " AND 削除済FLG=0 "
                strSQL += " ORDER BY ITEMCD"
            Case en選択TYPE.賞与年
                Text = "賞与年選択"
                lbl_Message.Text = "賞与年を選択して下さい。"

                strSQL = ""
                strSQL += "SELECT ITEMCD AS CD,"
                strSQL += " 名称,略称,"
                strSQL += " 0 AS 単価"
                strSQL += " FROM "
                strSQL += " M_02_ITEM "
                strSQL += " WHERE "
                strSQL += "     ITEM区分='SLY_NEN'"
                ' Unlike the pay-year case, the next year is always included.
                strSQL += " AND ITEMCD <= " & Now.AddYears(1).Year
                strSQL += " AND 見出区分=0"
                strSQL += " AND 有効FLG=0 "
                strSQL += " AND 削除済FLG=0 "
                strSQL += " ORDER BY ITEMCD"

            Case en選択TYPE.商品マスタPET美容
                lbl_Message.Text = String.Empty
                strSQL = ""
                strSQL += "SELECT 商品CD AS CD,"
                strSQL += " 商品名 AS 名称,"
                strSQL += " 略称,"
                strSQL += " 販売単価 AS 単価 "
                strSQL += " FROM "
                strSQL += " M_20_商品 "
                strSQL += " WHERE "
                ' ISNULL lets rows with NULL flags count as active here. The year queries compare
                ' the flags directly, so by SQL rules rows with NULL flags drop out of those
                ' queries.
                strSQL += "     ISNULL(有効FLG,0)=0 "
                strSQL += " AND ISNULL(削除済FLG,0)=0 "
                ' The two product types overlap: categories 2 and 4 appear in both lists.
                strSQL += " AND 商品区分 IN(1,2,4)"
                strSQL += " ORDER BY M_20_商品.商品CD"
            Case en選択TYPE.商品マスタPETホテル
                lbl_Message.Text = String.Empty
                strSQL = ""
                strSQL += "SELECT 商品CD AS CD,"
                strSQL += " 商品名 AS 名称,"
                strSQL += " 略称,"
                strSQL += " 販売単価 AS 単価 "
                strSQL += " FROM "
                strSQL += " M_20_商品 "
                strSQL += " WHERE "
                strSQL += "     ISNULL(有効FLG,0)=0 "
                strSQL += " AND ISNULL(削除済FLG,0)=0 "
                strSQL += " AND 商品区分 IN(2,3,4)"
                strSQL += " ORDER BY M_20_商品.商品CD"
            Case en選択TYPE.担当者マスタ
                lbl_Message.Text = String.Empty
                strSQL = ""
                strSQL += "SELECT 担当者CD AS CD,"
                strSQL += " 担当者名 AS 名称,略称,"
                strSQL += " 0 AS 単価"
                strSQL += " FROM "
                strSQL += " M_09_担当者 "
                strSQL += " WHERE "
                strSQL += "     ISNULL(有効FLG,0)=0 "
                strSQL += " AND ISNULL(削除済FLG,0)=0 "
                strSQL += " ORDER BY M_09_担当者.担当者CD"
            Case en選択TYPE.アイテムマスタ
                lbl_Message.Text = String.Empty
                strSQL = ""
                strSQL += "SELECT ITEMCD AS CD,"
                strSQL += " 名称,略称,"
                strSQL += " 0 AS 単価"
                strSQL += " FROM "
                strSQL += " M_02_ITEM "
                strSQL += " WHERE "
                ' Doubling single quotes keeps the value inside the string literal.
                strSQL += "     ITEM区分='" & Replace(m_Local.strITEM区分, "'", "''") & "'"
                strSQL += " AND 見出区分=0"
                strSQL += " AND ISNULL(有効FLG,0)=0 "
                strSQL += " AND ISNULL(削除済FLG,0)=0 "
                ' Each bound is added only when it is not -1. For example, 開始 10 with 終了 -1 yields
                ' "ITEMCD >= 10", and both -1 adds no range at all.
                If m_Local.int開始CD <> -1 And m_Local.int終了CD <> -1 Then
                    strSQL += " AND ITEMCD BETWEEN " & m_Local.int開始CD & " AND " & m_Local.int終了CD
                ElseIf m_Local.int開始CD <> -1 Then
                    strSQL += " AND ITEMCD >= " & m_Local.int開始CD
                ElseIf m_Local.int終了CD <> -1 Then
                    strSQL += " AND ITEMCD <= " & m_Local.int終了CD
                End If
                strSQL += " ORDER BY M_02_ITEM.ITEMCD"
            Case en選択TYPE.年末調整年
                Text = "年末調整年選択"
                lbl_Message.Text = "年末調整を行う年を選択して下さい。"

                strSQL = ""
                strSQL += "SELECT ITEMCD AS CD,"
                strSQL += " 名称,略称,"
                strSQL += " 0 AS 単価"
                strSQL += " FROM "
                strSQL += " M_02_ITEM "
                strSQL += " WHERE "
                strSQL += "     ITEM区分='SLY_NEN'"
                ' Only years up to the current one, unlike the two pay cases above.
                strSQL += " AND ITEMCD <= " & Now.Year
                strSQL += " AND 見出区分=0"
                strSQL += " AND 有効FLG=0 "
                strSQL += " AND 削除済FLG=0 "
                strSQL += " ORDER BY ITEMCD"

        End Select


        ' Every query aliases its columns to CD, 名称, 略称 and 単価, so the loop below reads all types
        ' the same way.
        ds = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")

        m_Local.int件数 = 0
        For i = 0 To ds.Tables(0).Rows.Count - 1
            ' Rows beyond the 201st are dropped silently, and int件数 ends up as the number kept.
            If m_Local.int件数 > UBound(m_Local.arrITEM) Then Exit For
            ' CD and 単価 go through implicit conversion, so a DBNull there fails the conversion. 名称
            ' and 略称 use ToString, which turns DBNull into an empty string.
            m_Local.arrITEM(m_Local.int件数).intCD = ds.Tables(0).Rows(i)("CD")
            m_Local.arrITEM(m_Local.int件数).str名称 = ds.Tables(0).Rows(i)("名称").ToString
            m_Local.arrITEM(m_Local.int件数).str略称 = ds.Tables(0).Rows(i)("略称").ToString
            m_Local.arrITEM(m_Local.int件数).int単価 = ds.Tables(0).Rows(i)("単価")
            m_Local.int件数 = m_Local.int件数 + 1
        Next

        ds.Dispose()
        ds = Nothing

    End Sub

    ''' <summary>
    ''' Shows up to 50 items starting at arrITEM index int配列START and hides the remaining buttons.
    ''' </summary>
    Private Sub Set_List(int配列START As Integer)

        Dim Max, i As Integer
        m_Local.intStartPos = int配列START

        Max = m_Local.int件数 - 1

        With m_Local
            For i = 0 To Max
                If .intStartPos + i < .int件数 Then
                    With .arrITEM(.intStartPos + i)
                        ' Stops once all 50 buttons are used, even if more items remain.
                        If i >= 50 Then Exit For
                        ' The leading space is widened to a full-width space along with the name
                        ' in Set_名称.
                        Set_名称(i, .intCD, Space(1) & .str名称.ToString, .blnSelected, True)
                    End With
                End If
            Next
            ' This loop continues from the i the first loop left behind. With 12 items, i is 12
            ' afterward and buttons 12 to 49 are hidden. With 0 items, all 50 are hidden. After an
            ' Exit For at 50, it does not run.
            For i = i To m_Local.intBtnMAX - 1
                Set_名称(i, 0, "", False, False)
            Next
        End With
    End Sub

    Private Sub Set_名称(BtnIndex As Integer,
                         intCD As Integer,
                         str名称 As String,
                         Selected As Boolean,
                         blnVisible As Boolean)

        Dim clr As System.Drawing.Color
        clr = Color.Transparent
        If Selected = True Then clr = clickColor

        With m_Local.btnITEM(BtnIndex)
            ' VbStrConv.Wide turns half-width characters into full-width ones before display.
            .Text = StrConv(str名称, VbStrConv.Wide)
            ' Tag holds the code, or 0 for a hidden button. The click handler reads the row from
            ' arrITEM rather than Tag.
            .Tag = intCD
            .Visible = blnVisible
            .BackColor = clr
        End With
    End Sub

    Private Sub btn_ITEM_Click(sender As Object, e As EventArgs)
        Dim id As Integer
        ' The last two characters of a name such as "btn_ITEM07" give 7, which is added to
        ' intStartPos to reach the row.
        id = m_clsICF.ValEx(Strings.Right(CType(sender, Button).Name, 2))

        m_Local.int選択CD = m_Local.arrITEM(m_Local.intStartPos + id).intCD
        m_Local.str選択名称 = m_Local.arrITEM(m_Local.intStartPos + id).str名称
        m_Local.str選択略称 = m_Local.arrITEM(m_Local.intStartPos + id).str略称
        m_Local.int選択単価 = m_Local.arrITEM(m_Local.intStartPos + id).int単価
        ' 確定 True, together with the copied fields, is what the caller reads once Close returns.
        m_Local.bln確定 = True
        m_Local.blnクリア = False
        Me.Close()

    End Sub

    Private Sub btn_閉じる_Click(sender As Object, e As EventArgs) Handles btn_閉じる.Click
        ' Closing without a pick resets 選択CD to 0, so a code left over from an earlier pick cannot
        ' leak out.
        m_Local.bln確定 = False
        m_Local.blnクリア = False
        m_Local.int選択CD = 0
        Me.Close()
    End Sub

End Class
