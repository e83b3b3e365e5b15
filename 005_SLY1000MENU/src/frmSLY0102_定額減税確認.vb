''' <summary>
''' A modal dialog that shows one grid row of ten columns: the June to December salaries, then
''' bonuses 1 to 3, in the order of EN_DGVCol. The caller sets the write-only properties before
''' showing it, and the Load handler reads them. In e変更確認 mode, each cell takes the 摘要 text of the
''' supplied DataSet row with the matching 月. In e金額確認 mode, it queries D_10_給与_控除 for the
''' employee's year, shows each period's 定額減税控除 and puts their total in lbl_Msg2. The
''' ConectionString setter also passes the value to the common-function object that runs that query,
''' so it must be set before the form loads.
''' </summary>
Public Class frmSLY0102_定額減税確認

    'グリッドのカラム定義
    Private Enum EN_DGVCol
        ''' <summary>給与１</summary>
        e給与6月
        ''' <summary>給与２</summary>
        e給与7月
        ''' <summary>給与３</summary>
        e給与8月
        ''' <summary>給与４</summary>
        e給与9月
        ''' <summary>給与５</summary>
        e給与10月
        ''' <summary>給与６</summary>
        e給与11月
        ''' <summary>給与７</summary>
        e給与12月
        ''' <summary>賞与１</summary>
        e賞与1
        ''' <summary>賞与2</summary>
        e賞与2
        ''' <summary>賞与3</summary>
        e賞与3
    End Enum

    ''' <summary>定額減税確認パターン</summary>
    Public Enum EN_MODE
        ''' <summary>年調 → 源泉 連動確認</summary>
        e変更確認
        ''' <summary>源泉 → 年調 反映金額確認</summary>
        e金額確認
    End Enum

    ''' <summary>ローカル変数</summary>
    Private Structure STRUCT_LOCAL
        ''' <summary>定額減税月次情報DS</summary>
        Dim ds定額減税 As DataSet
        ''' <summary>確認パターン</summary>
        Dim int確認MODE As EN_MODE
        ''' <summary>接続文字列</summary>
        Dim strConnectionString As String
        ''' <summary>呼び出し元会社CD</summary>
        Dim int会社CD As Integer
        ''' <summary>呼び出し元給与年</summary>
        Dim int給与年 As Integer
        ''' <summary>呼び出し元社員No</summary>
        Dim int社員No As Integer
    End Structure
    ''' <summary>ローカル変数</summary>
    Private m_Local As STRUCT_LOCAL

    ''' <summary>共通関数クラス</summary>
    Private m_clsICF As New cls_PelnotraCommonFunction

    ''' <summary>定額減税月次情報</summary>
    Public WriteOnly Property 定額減税情報() As DataSet
        Set(value As DataSet)
            '定額減税月次情報DS
            m_Local.ds定額減税 = value
        End Set
    End Property

    ''' <summary>確認パターン</summary>
    Public WriteOnly Property MODE As EN_MODE
        Set(value As EN_MODE)
            '確認パターン
            m_Local.int確認MODE = value
        End Set
    End Property

    ''' <summary>接続文字列</summary>
    Public WriteOnly Property ConectionString() As String
        Set(value As String)
            '接続文字列
            m_Local.strConnectionString = value
            '給与共通関数クラスにも設定
            m_clsICF.ConectionString = value
        End Set
    End Property

    ''' <summary>会社CD</summary>
    Public WriteOnly Property 会社CD() As Integer
        Set(value As Integer)
            '呼び出し元会社CD
            m_Local.int会社CD = value
        End Set
    End Property
    ''' <summary>給与年</summary>
    Public WriteOnly Property 給与年() As Integer
        Set(value As Integer)
            '呼び出し元給与年
            m_Local.int給与年 = value
        End Set
    End Property

    ''' <summary>社員No</summary>
    Public WriteOnly Property 社員No() As Integer
        Set(value As Integer)
            '呼び出し元社員No
            m_Local.int社員No = value
        End Set
    End Property

    ''' <summary>閉じるボタン押下</summary>
    Private Sub btn_閉じる_Click(sender As Object, e As EventArgs) Handles btn_閉じる.Click
        ' Reports OK to the ShowDialog caller, whatever is on screen; this form sets no other
        ' result.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>Form Load イベント</summary>
    Private Sub frmSLY0102_定額減税確認_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' If the caller never sets MODE, the field keeps its default of 0, which is e変更確認.
        Select Case m_Local.int確認MODE
            '年調 → 源泉 連動確認
            Case EN_MODE.e変更確認

                ' The ten slots follow the column order. Slots 0 to 6 hold months 6 to 12, and
                ' slots 7 to 9 hold the codes 21 to 23 used for bonuses 1 to 3. A slot with no
                ' matching row stays Nothing and its cell shows blank.
                Dim strRow(9) As String

                With dgv_Info
                    '定額減税月次情報DataSetから取得
                    For Each dr As DataRow In m_Local.ds定額減税.Tables(0).Rows
                        ' A 月 value outside these ten cases is ignored. If two rows share a 月, the
                        ' later row's text wins.
                        Select Case dr("月")
                            Case 6
                                strRow(0) = dr("摘要").ToString
                            Case 7
                                strRow(1) = dr("摘要").ToString
                            Case 8
                                strRow(2) = dr("摘要").ToString
                            Case 9
                                strRow(3) = dr("摘要").ToString
                            Case 10
                                strRow(4) = dr("摘要").ToString
                            Case 11
                                strRow(5) = dr("摘要").ToString
                            Case 12
                                strRow(6) = dr("摘要").ToString
                            Case 21
                                strRow(7) = dr("摘要").ToString
                            Case 22
                                strRow(8) = dr("摘要").ToString
                            Case 23
                                strRow(9) = dr("摘要").ToString
                        End Select
                    Next
                    ' Each Load adds exactly one row built from the collected slots.
                    .Rows.Add(strRow)
                End With


            '源泉 → 年調 反映金額確認
            Case EN_MODE.e金額確認

                ' Uses the same ten-slot layout as the change-check mode, but fills it with
                ' deduction amounts.
                Dim strRow(9) As String

                With dgv_Info
                    '給与控除テーブル情報を取得
                    Dim strSQL As String = "SELECT * FROM D_10_給与_控除 "
                    strSQL &= " WHERE "
                    strSQL &= " 会社CD=" & m_Local.int会社CD
                    strSQL &= " AND 年月>=" & m_Local.int給与年 & "06"
                    strSQL &= " AND 年月<=" & m_Local.int給与年 & "24"
                    strSQL &= " AND 社員No=" & m_Local.int社員No
                    strSQL &= " AND 削除済FLG=0"
                    strSQL &= " "

                    'データセットを取得
                    Dim dsAll As DataSet = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")

                    ' The total adds only the periods matched below, so a fetched 年月 such as
                    ' 202415 is neither shown nor counted.
                    Dim curg控除合計 As Integer = 0

                    For Each dr2 As DataRow In dsAll.Tables(0).Rows
                        ' Takes the two characters after the four-digit year. For example,
                        ' "202421" gives "21", which Val turns into 21, so the value lands in the
                        ' bonus 1 column.
                        Select Case Val(dr2("年月").ToString.Substring(4, 2))
                            Case 6
                                ' Val reads a blank or null value as 0, so a period with no amount
                                ' shows 0. If two rows share a period, the cell keeps the last one
                                ' but the total adds both.
                                strRow(0) = Val(dr2("定額減税控除").ToString)
                                curg控除合計 += Val(dr2("定額減税控除").ToString)
                            Case 7
                                strRow(1) = Val(dr2("定額減税控除").ToString)
                                curg控除合計 += Val(dr2("定額減税控除").ToString)
                            Case 8
                                strRow(2) = Val(dr2("定額減税控除").ToString)
                                curg控除合計 += Val(dr2("定額減税控除").ToString)
                            Case 9
                                strRow(3) = Val(dr2("定額減税控除").ToString)
                                curg控除合計 += Val(dr2("定額減税控除").ToString)
                            Case 10
                                strRow(4) = Val(dr2("定額減税控除").ToString)
                                curg控除合計 += Val(dr2("定額減税控除").ToString)
                            Case 11
                                strRow(5) = Val(dr2("定額減税控除").ToString)
                                curg控除合計 += Val(dr2("定額減税控除").ToString)
                            Case 12
                                strRow(6) = Val(dr2("定額減税控除").ToString)
                                curg控除合計 += Val(dr2("定額減税控除").ToString)
                            Case 21
                                strRow(7) = Val(dr2("定額減税控除").ToString)
                                curg控除合計 += Val(dr2("定額減税控除").ToString)
                            Case 22
                                strRow(8) = Val(dr2("定額減税控除").ToString)
                                curg控除合計 += Val(dr2("定額減税控除").ToString)
                            Case 23
                                strRow(9) = Val(dr2("定額減税控除").ToString)
                                curg控除合計 += Val(dr2("定額減税控除").ToString)
                        End Select
                    Next
                    .Rows.Add(strRow)

                    ' Shows the sum of every matched period's deduction. For example, 10000 in
                    ' June and 5000 in July produce "合計：15000".
                    lbl_Msg2.Text = "合計：" & curg控除合計

                End With

        End Select
    End Sub
End Class
