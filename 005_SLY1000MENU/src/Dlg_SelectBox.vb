''' <summary>
''' A picker dialog that runs one of several master-table queries, chosen by 検索TYPE, and shows the
''' rows as up to fifty generated buttons. The caller sets ConnectionString and 検索TYPE before the
''' form loads. Load then builds the buttons, fills m_Local.arrITEM from the query and paints the
''' first page. A button click copies that row into the 選択 fields, sets 確定 and closes the form, and
''' the close button clears the choice instead. The caller reads 選択CD, 確定 and クリア after the form has
''' closed.
''' </summary>
Public Class Dlg_SelectBox

#Region "定数"

#End Region

#Region "変数定義"
    ''' <summary>
    ''' Holds all dialog state in one value: the query inputs, the loaded rows with their count, the
    ''' generated buttons, and the caller-visible result fields.
    ''' </summary>
    Private Structure STRUCT_LOCAL
        Dim strConnectionString As String

        Dim intBtnMAX As Integer
        Dim int件数 As Integer
        Dim arrITEM() As STRUCT_ITEM

        Dim intStartPos As Integer
        Dim int選択TYPE As en選択TYPE
        Dim strITEM区分 As String

        ''' <summary>
        ''' -1 in 開始CD or 終了CD means that side of the code range is unbounded; the アイテムマスタ query
        ''' only adds the limits that are not -1.
        ''' </summary>
        Dim int開始CD As Integer
        Dim int終了CD As Integer

        Dim int選択CD As Integer
        Dim str選択名称 As String
        Dim str選択略称 As String
        Dim int選択単価 As Integer

        Dim btnITEM() As Button

        Dim bln確定 As Boolean
        Dim blnクリア As Boolean

        ''' <summary>
        ''' Must run before Init_Form, which walks btnITEM. It sets 50 buttons (indexes 0-49) and
        ''' 201 row slots (upper bound 200).
        ''' </summary>
        Sub initalize()
            intBtnMAX = 50
            int開始CD = -1
            int終了CD = -1

            ReDim btnITEM(intBtnMAX - 1)
            ReDim arrITEM(200)

        End Sub
    End Structure
    ''' <summary>
    ''' One query row. blnSelected decides whether Set_名称 paints the button in clickColor.
    ''' </summary>
    Private Structure STRUCT_ITEM
        Dim intCD As Integer
        Dim str名称 As String
        Dim str略称 As String
        Dim strKANA As String
        Dim int単価 As Integer
        Dim int商品分類 As Integer
        Dim blnSelected As Boolean
    End Structure
    Public Enum en選択TYPE
        給与年 = 0
        賞与年 = 1
        商品マスタPET美容 = 2
        商品マスタPETホテル = 3
        担当者マスタ = 4
        アイテムマスタ = 5
        年末調整年 = 6
        e法定調書 = 7
    End Enum

    Private m_Local As STRUCT_LOCAL
    Private m_clsICF As cls_PelnotraCommonFunction

    Private clickColor As Color = Color.Aqua     '選択時の色を青色に設定しています。

#End Region

#Region "プロパティ"
    ''' <summary>
    ''' The value is also passed to the common-function object that runs the query, so it must be
    ''' set before Load calls Set_Data.
    ''' </summary>
    Public WriteOnly Property ConnectionString() As String
        Set(ByVal value As String)
            m_Local.strConnectionString = value
            m_clsICF.ConectionString = value
        End Set
    End Property
    ''' <summary>
    ''' Selects the SQL branch in Set_Data. If it is never set, the structure default 0 (給与年) is
    ''' used.
    ''' </summary>
    Public WriteOnly Property 検索TYPE() As en選択TYPE
        Set(ByVal value As en選択TYPE)
            m_Local.int選択TYPE = value
        End Set
    End Property
    ''' <summary>
    ''' Holds the clicked row's code after an item click, or 0 after the close button.
    ''' </summary>
    Public ReadOnly Property 選択CD() As Integer
        Get
            Return m_Local.int選択CD
        End Get
    End Property
    Public ReadOnly Property 確定() As Boolean
        Get
            Return m_Local.bln確定
        End Get
    End Property
    Public ReadOnly Property クリア() As Boolean
        Get
            Return m_Local.blnクリア
        End Get
    End Property
#End Region



    ''' <summary>
    ''' m_clsICF is created first so the ConnectionString setter can write to it. initalize runs
    ''' after InitializeComponent because Init_Form depends on the arrays it sizes.
    ''' </summary>
    Public Sub New()
        m_clsICF = New cls_PelnotraCommonFunction()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化処理を追加します。
        m_Local.initalize()
    End Sub


    ''' <summary>
    ''' The order matters: the buttons must exist and the rows must be loaded before Set_List writes
    ''' row data onto the buttons.
    ''' </summary>
    Private Sub Dlg_SelectBox_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call Init_Form()

        Call Set_Data()

        Call Set_List(0)

    End Sub
    Private Sub Init_Form()

        m_clsICF.SetRegionToLabel(lbl_Message)

        Dim w = 124
        Dim h = 50
        Dim t = 5           'TOPマージン
        Dim l = 5           'LEFTマージン

        For ii = 0 To UBound(m_Local.btnITEM)

            m_Local.btnITEM(ii) = New Button()

            With m_Local.btnITEM(ii)

                ' The buttons fill columns of ten, top to bottom. Index 23 goes to row 3, column
                ' 2: top 5+3*50=155, left 5+2*124=253.
                .Top = t + (ii Mod 10) * h
                .Left = l + CInt(Int(ii / 10)) * w
                .Width = w
                .Height = h
                .Font = New Font("MS UI Gothic", 11, FontStyle.Regular)
                .Text = "TEXT" + ii.ToString("00")
                ' The two-digit suffix is how btn_ITEM_Click recovers a button's index, so the
                ' "00" format must match the Right(…, 2) there.
                .Name = "btn_ITEM" + ii.ToString("00")
                .Visible = True

            End With

            ' All fifty buttons share one handler, which tells them apart only by Name.
            AddHandler m_Local.btnITEM(ii).Click, AddressOf btn_ITEM_Click

        Next

        '作成したボタンをコンテナに移管させる。
        Me.con.Controls.AddRange(m_Local.btnITEM)

        '最前面に表示
        Me.TopMost = True

    End Sub

    Private Sub Set_Data()

        Dim strSQL As String = ""
        Dim args(4) As String
        Dim ds As DataSet

        ' Only the year types set the window title. The master types clear the message label and
        ' keep the designer's title.
        Select Case m_Local.int選択TYPE
            Case en選択TYPE.給与年
                Me.Text = "給与年選択"
                Me.lbl_Message.Text = "給与年を選択して下さい。"
                strSQL += "SELECT ITEMCD AS CD,"
                strSQL += " 名称,略称,"
                strSQL += " 0 AS 単価"
                strSQL += " FROM "
                strSQL += " M_02_ITEM "
                strSQL += " WHERE "
                strSQL += "     ITEM区分='SLY_NEN'"
                ' Now plus seven months lets next year's code through from June onward; from
                ' January to May, the limit is the current year.
                strSQL += " AND ITEMCD <= " + Now.AddMonths(7).Year.ToString()
                strSQL += " AND 見出区分=0"
                ' These plain flag tests reject rows whose flags are NULL, unlike the ISNULL
                ' checks in the master-table branches.
                strSQL += " AND 有効FLG=0 "
                strSQL += " AND 削除済FLG=0 "
                strSQL += " ORDER BY ITEMCD"
            Case en選択TYPE.賞与年
                Me.Text = "賞与年選択"
                Me.lbl_Message.Text = "賞与年を選択して下さい。"
                strSQL += "SELECT ITEMCD AS CD,"
                strSQL += " 名称,略称,"
                strSQL += " 0 AS 単価"
                strSQL += " FROM "
                strSQL += " M_02_ITEM "
                strSQL += " WHERE "
                strSQL += "     ITEM区分='SLY_NEN'"
                ' Bonus years always go up to next year, whatever the month.
                strSQL += " AND ITEMCD <= " + Now.AddYears(1).Year.ToString()
                strSQL += " AND 見出区分=0"
                strSQL += " AND 有効FLG=0 "
                strSQL += " AND 削除済FLG=0 "
                strSQL += " ORDER BY ITEMCD"
            Case en選択TYPE.商品マスタPET美容
                Me.lbl_Message.Text = String.Empty
                strSQL += "SELECT 商品CD AS CD,"
                strSQL += " 商品名 AS 名称,"
                strSQL += " 略称,"
                strSQL += " 販売単価 AS 単価 "
                strSQL += " FROM "
                strSQL += " M_20_商品 "
                strSQL += " WHERE "
                strSQL += "     ISNULL(有効FLG,0)=0 "
                strSQL += " AND ISNULL(削除済FLG,0)=0 "
                ' Categories 2 and 4 appear in both the grooming list and the hotel list (2,3,4).
                strSQL += " AND 商品区分 IN(1,2,4)"
                strSQL += " ORDER BY M_20_商品.商品CD"
            Case en選択TYPE.商品マスタPETホテル
                Me.lbl_Message.Text = String.Empty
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
                Me.lbl_Message.Text = String.Empty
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
                Me.lbl_Message.Text = String.Empty
                strSQL += "SELECT ITEMCD AS CD,"
                strSQL += " 名称,略称,"
                strSQL += " 0 AS 単価"
                strSQL += " FROM "
                strSQL += " M_02_ITEM "
                strSQL += " WHERE "
                ' Doubling single quotes keeps the category value inside its SQL string literal.
                strSQL += "     ITEM区分='" + Replace(m_Local.strITEM区分, "'", "''") + "'"
                strSQL += " AND 見出区分=0"
                strSQL += " AND ISNULL(有効FLG,0)=0 "
                strSQL += " AND ISNULL(削除済FLG,0)=0 "
                With m_Local
                    ' Both limits give an inclusive BETWEEN. Only 開始CD = 10 gives ITEMCD >= 10,
                    ' and only 終了CD = 20 gives ITEMCD <= 20.
                    If (.int開始CD <> -1) And (.int終了CD <> -1) Then
                        strSQL += " AND ITEMCD BETWEEN " + .int開始CD.ToString() + " AND " + .int終了CD.ToString()
                    ElseIf .int開始CD <> -1 Then
                        strSQL += " AND ITEMCD >= " + .int開始CD.ToString()
                    ElseIf .int終了CD <> -1 Then
                        strSQL += " AND ITEMCD <= " + .int終了CD.ToString()
                    End If
                End With
                strSQL += " ORDER BY M_02_ITEM.ITEMCD"
            Case en選択TYPE.年末調整年
                Me.Text = "年末調整年選択"
                Me.lbl_Message.Text = "年末調整を行う年を選択して下さい。"
                strSQL += "SELECT ITEMCD AS CD,"
                strSQL += " 名称,略称,"
                strSQL += " 0 AS 単価"
                strSQL += " FROM "
                strSQL += " M_02_ITEM "
                strSQL += " WHERE "
                strSQL += "     ITEM区分='SLY_NEN'"
                ' Year-end adjustment and statutory report selection both stop at the current
                ' calendar year.
                strSQL += " AND ITEMCD <= " + Now.Year.ToString()
                strSQL += " AND 見出区分=0"
                strSQL += " AND 有効FLG=0 "
                strSQL += " AND 削除済FLG=0 "
                strSQL += " ORDER BY ITEMCD"

            Case en選択TYPE.e法定調書
                Me.Text = "年末調整年選択"
                Me.lbl_Message.Text = "法定調書出力を行う年末調整の年を選択して下さい。"
                strSQL += "SELECT ITEMCD AS CD,"
                strSQL += " 名称,略称,"
                strSQL += " 0 AS 単価"
                strSQL += " FROM "
                strSQL += " M_02_ITEM "
                strSQL += " WHERE "
                strSQL += "     ITEM区分='SLY_NEN'"
                strSQL += " AND ITEMCD <= " + Now.Year.ToString()
                strSQL += " AND 見出区分=0"
                strSQL += " AND 有効FLG=0 "
                strSQL += " AND 削除済FLG=0 "
                strSQL += " ORDER BY ITEMCD"
        End Select

        ds = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")

        ' The array only grows. It starts with 201 slots, so 201 rows fit, and 202 rows reallocate
        ' it to exactly 202. ReDim drops the old contents, but the loop below refills them.
        If ds.Tables(0).Rows.Count > m_Local.arrITEM.Length Then
            ReDim m_Local.arrITEM(ds.Tables(0).Rows.Count - 1)
        End If

        With m_Local
            ' int件数, not the array length, is the number of valid rows. Set_List relies on it
            ' because the array can hold unused slots.
            .int件数 = 0
            For ii = 0 To ds.Tables(0).Rows.Count - 1
                ' A NULL in CD or 単価 makes CInt throw, while NULL 名称 or 略称 become empty strings
                ' through ToString.
                .arrITEM(.int件数).intCD = CInt(ds.Tables(0).Rows(ii).Item("CD"))
                .arrITEM(.int件数).str名称 = ds.Tables(0).Rows(ii).Item("名称").ToString()
                .arrITEM(.int件数).str略称 = ds.Tables(0).Rows(ii).Item("略称").ToString()
                .arrITEM(.int件数).int単価 = CInt(ds.Tables(0).Rows(ii).Item("単価"))
                .int件数 += 1
            Next ii

        End With

        ds.Dispose()
        ds = Nothing


    End Sub

    ''' <summary>
    ''' Paints one page of up to 50 rows, starting at array index int配列START, onto the buttons in
    ''' order. Load calls it with 0.
    ''' </summary>
    Private Sub Set_List(ByVal int配列START As Integer)

        With m_Local

            .intStartPos = int配列START

            Dim ii As Integer

            For ii = 0 To (.int件数 - 1)

                If (.intStartPos + ii) < .int件数 Then

                    With .arrITEM(.intStartPos + ii)

                        ' A page holds at most 50 rows. At start 0 with 60 rows, the loop exits
                        ' with ii = 50.
                        If ii >= 50 Then
                            Exit For
                        End If

                        Call Set_名称(ii, .intCD, Space(1) + .str名称.ToString(), .blnSelected, True)

                    End With

                End If

            Next

            ' The loop continues from wherever the first loop left ii and hides every button after
            ' it. With 12 rows, buttons 12-49 are hidden. With 60 rows, ii is already 50, so
            ' nothing runs. With no rows, all 50 buttons are hidden.
            For ii = ii To .intBtnMAX - 1
                Call Set_名称(ii, 0, "", False, False)
            Next

        End With

    End Sub

    ''' <summary>
    ''' Writes one row onto one button. The name is widened to full-width characters, the code goes
    ''' into Tag, and the background is clickColor only for selected rows.
    ''' </summary>
    Private Sub Set_名称(ByVal BtnIndex As Integer, ByVal intCD As Integer, ByVal str名称 As String, ByVal Selected As Boolean, ByVal blnVisible As Boolean)

        Dim clr As Color = Color.Transparent

        If Selected Then
            clr = clickColor
        End If

        With m_Local.btnITEM(BtnIndex)
            .Text = StrConv(str名称, VbStrConv.Wide)
            .Tag = intCD
            .Visible = blnVisible
            .BackColor = clr
        End With

    End Sub

    Private Sub btn_ITEM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' The button index comes from the last two characters of its Name; for example, btn_ITEM23
        ' gives 23. Adding intStartPos maps that index back to the array row currently shown on
        ' the button.
        Dim BtnIndex As Integer = CInt(m_clsICF.ValEx(Microsoft.VisualBasic.Right(CType(sender, Button).Name, 2)))

        With m_Local

            .int選択CD = .arrITEM(.intStartPos + BtnIndex).intCD
            .str選択名称 = .arrITEM(.intStartPos + BtnIndex).str名称
            .str選択略称 = .arrITEM(.intStartPos + BtnIndex).str略称
            .int選択単価 = .arrITEM(.intStartPos + BtnIndex).int単価


            ' 確定 tells the caller that a row was chosen, and the selection fields above hold that
            ' row.
            .bln確定 = True
            .blnクリア = False

            Me.Close()

        End With

    End Sub

    ''' <summary>
    ''' Closing without a choice resets the result to 確定 False and code 0, so the caller cannot
    ''' mistake an earlier pick for a new one.
    ''' </summary>
    Private Sub btn_閉じる_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_閉じる.Click

        With m_Local
            .bln確定 = False
            .blnクリア = False
            .int選択CD = 0
        End With

        Me.Close()

    End Sub

End Class
