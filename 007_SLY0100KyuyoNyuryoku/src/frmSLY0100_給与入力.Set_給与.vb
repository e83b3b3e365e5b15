' Loads one employee's stored pay record for the current company, pay month and pay type, and
' fills the attendance, payment, deduction and year-end adjustment boxes. It also handles a click
' in the employee grid and computes the deduction boxes. A grid click may first save pending
' edits, then clears the form, loads the employee through Set_従業員, fills the pay boxes through
' Set_給与 and recomputes totals with Calc_合計. The deduction button reads the employee object
' m_cls社員 and the deduction helper m_cls控除, and reads and writes settings held in m_Local. It
' requires a selected employee and works from the current 合計1 value.
Imports GrapeCity.Win.Input
Imports GrapeCity.Win.Editors
Imports SLY0100_Common '2015/12/18
Imports common
Imports GrapeCity.Win.CalendarControl

Partial Public Class frmSLY0100_給与入力
    Inherits System.Windows.Forms.Form

#Region "給与データのセット"
    ''' <summary>
    ''' 給与データの取得、画面への表示を行う
    ''' </summary>
    ''' <param name="int社員No"></param>
    ''' <param name="int年月"></param>
    ''' <param name="blnAllData">全てのデータをセットするかフラグ</param>
    ''' <returns>true データセットOK  false データセットNG</returns>
    ''' <remarks></remarks>
    Private Function Set_給与(ByVal int社員No As Integer, ByVal int年月 As Integer, ByVal blnAllData As Boolean) As Boolean
        ' Stays False unless a pay row is found, so the caller learns whether stored pay data
        ' existed for this employee and month.
        Dim blnTMP As Boolean = False
        Dim strSQL As String = String.Empty
        Dim ds給与 As DataSet
        Dim dr給与 As DataRow
        Dim intWork As Integer
        Dim ds年調 As DataSet

        '2015/1/22
        '給与画面
        strSQL = ""
        ' The LEFT JOIN keeps a pay row even when it has no deduction row; the deduction columns
        ' are then null and the Val(... & "") reads below turn them into 0.
        strSQL &= " SELECT D_10_給与.*,"
        strSQL &= " D_10_給与_控除.健康保険,"
        strSQL &= " D_10_給与_控除.介護保険料,"
        strSQL &= " D_10_給与_控除.厚生年金,"
        strSQL &= " D_10_給与_控除.雇用保険料,"
        strSQL &= " D_10_給与_控除.社会保険合計,"
        strSQL &= " D_10_給与_控除.課税対象額,"
        strSQL &= " D_10_給与_控除.所得税,"
        strSQL &= " D_10_給与_控除.住民税,"
        strSQL &= " D_10_給与_控除.控除9,"
        strSQL &= " D_10_給与_控除.控除10,"
        strSQL &= " D_10_給与_控除.控除11,"
        strSQL &= " D_10_給与_控除.控除12,"
        strSQL &= " D_10_給与_控除.控除13,"
        strSQL &= " D_10_給与_控除.控除14,"
        strSQL &= " D_10_給与_控除.控除15,"
        strSQL &= " D_10_給与_控除.控除16,"
        strSQL &= " D_10_給与_控除.控除17,"
        strSQL &= " D_10_給与_控除.控除18,"
        strSQL &= " D_10_給与_控除.控除19,"
        strSQL &= " D_10_給与_控除.控除20,"
        strSQL &= " D_10_給与_控除.年末調整還付金,"
        strSQL &= " D_10_給与_控除.年末調整徴収金"
        strSQL &= " FROM D_10_給与 " & vbCrLf
        strSQL &= " LEFT JOIN D_10_給与_控除 ON D_10_給与.会社CD=D_10_給与_控除.会社CD AND D_10_給与.年月=D_10_給与_控除.年月 AND "
        strSQL &= " D_10_給与.種別=D_10_給与_控除.種別 AND D_10_給与.社員No=D_10_給与_控除.社員No "
        strSQL &= " WHERE" & vbCrLf
        ' Filter values are concatenated as numbers, and the pay type enum is cast so its numeric
        ' value goes into the SQL text.
        strSQL &= "     D_10_給与.会社CD=" & m_Local.int会社CD
        strSQL &= " AND D_10_給与.年月=" & int年月
        strSQL &= " AND D_10_給与.種別=" & CType(m_Local.int給与種別, Integer)
        strSQL &= " AND D_10_給与.社員No=" & int社員No
        strSQL &= " AND D_10_給与.削除済FLG=0" & vbCrLf

        ' Only the first returned row is used.
        ds給与 = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")
        If ds給与.Tables(0).Rows.Count > 0 Then
            '表示項目をセット
            dr給与 = ds給与.Tables(0).Rows(0)

            '社員ステータスバーの【欠使現】
            If blnAllData Then
                ' DBNull.ToString gives an empty string and Val("") is 0, so a missing column
                ' value shows as zero instead of raising an error.
                txt_出勤.Value = Val(dr給与("出勤日数").ToString & "")
                txt_休出.Value = Val(dr給与("休出日数").ToString & "")
                txt_特休.Value = Val(dr給与("特休日数").ToString & "")
                txt_有休.Value = Val(dr給与("有休日数").ToString & "")
                txt_欠勤.Value = Val(dr給与("欠勤日数").ToString & "")
                txt_有休残.Value = Val(dr給与("有休残日数").ToString & "")

                '勤怠欄
                If ds給与.Tables(0).Rows(0).Item("出勤時間") > 0 Then
                    intWork = Fix(ds給与.Tables(0).Rows(0).Item("出勤時間") / 100)
                    num_出勤時.Value = intWork
                    dte_出勤分.Value = CDate("00:" & (ds給与.Tables(0).Rows(0).Item("出勤時間")) - (num_出勤時.Value * 100))
                End If
                If ds給与.Tables(0).Rows(0).Item("遅早時間") > 0 Then
                    num_遅早時.Value = CInt(Fix(ds給与.Tables(0).Rows(0).Item("遅早時間") / 100))
                    dte_遅早分.Value = CDate("00:" & (ds給与.Tables(0).Rows(0).Item("遅早時間")) - (num_遅早時.Value * 100))
                End If
                If ds給与.Tables(0).Rows(0).Item("時間外時間") > 0 Then
                    txt_時間外時.Value = CInt(Fix(ds給与.Tables(0).Rows(0).Item("時間外時間") / 100))
                    dte_時間外分.Value = CDate("00:" & (ds給与.Tables(0).Rows(0).Item("時間外時間")) - (txt_時間外時.Value * 100))
                End If
                If ds給与.Tables(0).Rows(0).Item("休日出勤時間") > 0 Then
                    txt_休日出勤時.Value = CInt(Fix(ds給与.Tables(0).Rows(0).Item("休日出勤時間") / 100))
                    dte_休日出勤分.Value = CDate("00:" & (ds給与.Tables(0).Rows(0).Item("休日出勤時間")) - (txt_休日出勤時.Value * 100))
                End If
                ' Unlike the other time columns, this one goes through ValEx before the
                ' comparison.
                If m_clsICF.ValEx(ds給与.Tables(0).Rows(0).Item("深夜出勤時間").ToString) > 0 Then
                    txt_深夜出勤時.Value = CInt(Fix(ds給与.Tables(0).Rows(0).Item("深夜出勤時間") / 100))
                    dte_深夜出勤分.Value = CDate("00:" & (ds給与.Tables(0).Rows(0).Item("深夜出勤時間")) - (txt_深夜出勤時.Value * 100))
                End If
            End If

            '支給：支給1～支給20
            txt_支給1.Value = Val(dr給与("基本給").ToString & "")
            txt_支給2.Value = Val(dr給与("支給2").ToString & "")
            txt_支給3.Value = Val(dr給与("支給3").ToString & "")
            txt_支給4.Value = Val(dr給与("支給4").ToString & "")
            txt_支給5.Value = Val(dr給与("支給5").ToString & "")
            txt_支給6.Value = Val(dr給与("支給6").ToString & "")
            txt_支給7.Value = Val(dr給与("支給7").ToString & "")
            txt_支給8.Value = Val(dr給与("支給8").ToString & "")
            txt_支給9.Value = Val(dr給与("支給9").ToString & "")
            txt_支給10.Value = Val(dr給与("支給10").ToString & "")
            txt_支給11.Value = Val(dr給与("支給11").ToString & "")
            txt_支給12.Value = Val(dr給与("支給12").ToString & "")
            txt_支給13.Value = Val(dr給与("支給13").ToString & "")
            txt_支給14.Value = Val(dr給与("支給14").ToString & "")
            txt_支給15.Value = Val(dr給与("支給15").ToString & "")
            txt_支給16.Value = Val(dr給与("支給16").ToString & "")
            txt_支給17.Value = Val(dr給与("支給17").ToString & "")
            txt_支給18.Value = Val(dr給与("支給18").ToString & "")
            txt_支給19.Value = Val(dr給与("支給19").ToString & "")
            txt_支給20.Value = Val(dr給与("支給20").ToString & "")

            '控除：全てのデータをセットする場合
            If blnAllData Then
                ' Boxes 1 to 8 map to named insurance and tax columns, and boxes 9 to 20 to
                ' same-numbered columns. These boxes are filled only when all data is requested.
                txt_控除1.Value = Val(dr給与("健康保険").ToString & "")
                txt_控除2.Value = Val(dr給与("介護保険料").ToString & "")
                txt_控除3.Value = Val(dr給与("厚生年金").ToString & "")
                txt_控除4.Value = Val(dr給与("雇用保険料").ToString & "")
                txt_控除5.Value = Val(dr給与("社会保険合計").ToString & "")
                txt_控除6.Value = Val(dr給与("課税対象額").ToString & "")
                txt_控除7.Value = Val(dr給与("所得税").ToString & "")
                txt_控除8.Value = Val(dr給与("住民税").ToString & "")
                txt_控除9.Value = Val(dr給与("控除9").ToString & "")
                txt_控除10.Value = Val(dr給与("控除10").ToString & "")
                txt_控除11.Value = Val(dr給与("控除11").ToString & "")
                txt_控除12.Value = Val(dr給与("控除12").ToString & "")
                txt_控除13.Value = Val(dr給与("控除13").ToString & "")
                txt_控除14.Value = Val(dr給与("控除14").ToString & "")
                txt_控除15.Value = Val(dr給与("控除15").ToString & "")
                txt_控除16.Value = Val(dr給与("控除16").ToString & "")
                txt_控除17.Value = Val(dr給与("控除17").ToString & "")
                txt_控除18.Value = Val(dr給与("控除18").ToString & "")
                txt_控除19.Value = Val(dr給与("控除19").ToString & "")
                txt_控除20.Value = Val(dr給与("控除20").ToString & "")
            End If

            ' When both stored year-end values are zero, 差引超過額 is taken from the year-end table
            ' for the pay year. A value of zero or more becomes the refund. A negative value is
            ' negated into the collection, so -1200 gives refund 0 and collection 1200. The table
            ' is read only when the refund box is visible and Is年調Data表示 allows it.
            If blnAllData Then
                '年末調整還付
                If Val(ds給与.Tables(0).Rows(0)("年末調整還付金").ToString) = 0 AndAlso _
                    Val(ds給与.Tables(0).Rows(0)("年末調整徴収金").ToString) = 0 Then
                    '還付・徴収がない場合（年末調整をまだしていない場合）
                    If txt_年末調整還付金.Visible AndAlso Is年調Data表示() Then
                        '画面見えている
                        strSQL = " SELECT 差引超過額 FROM D_11_年末調整 "
                        strSQL &= " WHERE "
                        strSQL &= " 会社CD=" & m_Local.int会社CD
                        strSQL &= " AND 年=" & m_Local.int給与年
                        strSQL &= " AND 社員No=" & int社員No
                        ds年調 = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")
                        If ds年調.Tables(0).Rows.Count > 0 Then
                            If m_clsICF.ValEx(ds年調.Tables(0).Rows(0)("差引超過額").ToString) >= 0 Then
                                txt_年末調整還付金.Value = m_clsICF.ValEx(ds年調.Tables(0).Rows(0)("差引超過額").ToString)
                                txt_年末調整徴収金.Value = 0
                            Else
                                txt_年末調整還付金.Value = 0
                                txt_年末調整徴収金.Value = m_clsICF.ValEx(ds年調.Tables(0).Rows(0)("差引超過額").ToString) * -1
                            End If
                        End If
                    End If
                Else
                    '還付・徴収がある場合
                    txt_年末調整還付金.Value = m_clsICF.ValEx(ds給与.Tables(0).Rows(0)("年末調整還付金").ToString)
                    txt_年末調整徴収金.Value = m_clsICF.ValEx(ds給与.Tables(0).Rows(0)("年末調整徴収金").ToString)
                End If
            End If
            ' True whenever a pay row was found, even when blnAllData is False and only payments
            ' were filled.
            blnTMP = True
        Else
            '給与データが存在しない場合
            If txt_年末調整還付金.Visible AndAlso Is年調Data表示() AndAlso blnAllData Then     '画面の全データを表示する場合
                '画面見えている
                strSQL = " SELECT 差引超過額 FROM D_11_年末調整 "
                strSQL &= " WHERE "
                strSQL &= " 会社CD=" & m_Local.int会社CD
                strSQL &= " AND 年=" & m_Local.int給与年
                strSQL &= " AND 社員No=" & int社員No
                ds年調 = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")
                If ds年調.Tables(0).Rows.Count > 0 Then
                    If m_clsICF.ValEx(ds年調.Tables(0).Rows(0)("差引超過額").ToString) >= 0 Then
                        txt_年末調整還付金.Value = m_clsICF.ValEx(ds年調.Tables(0).Rows(0)("差引超過額").ToString)
                        txt_年末調整徴収金.Value = 0
                    Else
                        txt_年末調整還付金.Value = 0
                        txt_年末調整徴収金.Value = m_clsICF.ValEx(ds年調.Tables(0).Rows(0)("差引超過額").ToString) * -1
                    End If
                End If
            End If

        End If

        ' Only the pay DataSet is disposed here.
        ds給与.Dispose()
        ds給与 = Nothing

        Return blnTMP

    End Function
#End Region

#Region "従業員クリック"
    ''' <summary>
    ''' 従業員が選択されたときに従業員選択制御を行う
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgv_従業員_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_従業員.CellClick
        ' A header row click gives a negative row index and is ignored.
        If e.RowIndex < 0 Then Exit Sub
        ' Column 0 of the grid holds the employee number.
        Dim int社員No As Integer = CInt(dgv_従業員.Rows(e.RowIndex).Cells(0).Value)
        Dim intRet As Integer = 0

        ' Clicking the employee already shown does nothing, so unsaved edits on screen are kept.
        If int社員No = txt_社員番号.Value Then Exit Sub
        If int社員No > 0 Then
            ' The save prompt appears only in the normal launch mode and only when edits are
            ' pending. Choosing No carries on and discards the edits. Choosing Yes with a failed
            ' save stops here and keeps the current employee.
            If m_Local.blnChangeFlg And m_Local.enm起動 = cls_SLY会社.EN_起動PARAM.通常版 Then
                intRet = MessageBox.Show("入力内容が変更されています。登録しますか？", "確認 - 給与君", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
                Select Case intRet
                    Case Windows.Forms.DialogResult.Yes
                        '登録
                        If Save_給与() = False Then
                            Exit Sub
                        End If
                End Select
            End If

            '表示データクリア処理
            Clear_Form()

            ' The pay month key is the year followed by the two-digit month, so month 4 becomes
            ' "04". Pay data is loaded only when the employee loaded.
            If Set_従業員(int社員No) Then
                Set_給与(int社員No, CType(m_Local.int給与年 & Format(m_Local.int給与月, "00"), Integer), True)
            End If

            '合計処理
            Calc_合計()

            ' Cleared after loading so the freshly displayed values do not count as unsaved
            ' changes.
            m_Local.blnChangeFlg = False

            num_出勤時.Focus()

        End If

    End Sub
#End Region

#Region "保険料計算"
    ''' <summary>
    ''' 保険料の計算を行う
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btn_保険料計算_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_控除計算.Click
        Dim int金額計 As Integer
        Dim bln配偶者所得有 As Boolean
        Dim intSngo As Integer
        Dim dtm前月 As Date
        Dim dec前月支給額 As Decimal

        ' Every calculation below reads the selected employee, so nothing runs without one.
        If txt_社員番号.Value = 0 Then
            MsgBox("社員を選択してください", MsgBoxStyle.Information, "確認")
            txt_社員番号.Focus()
            Exit Sub
        End If

        ' The retirement result comes from the retirement date and the pay date and period. For
        ' regular pay, the monthly health, nursing and pension premiums are written only when it
        ' is e有り; otherwise those boxes keep their current values.
        intSngo = m_cls控除.退職控除有無(m_cls社員.退職日付, m_Local.int支払日付, m_Local.int支払期間開始, m_Local.int支払期間終了)

        ' For bonuses, health insurance is computed from 合計1 together with the pay date, employee,
        ' year and month, not from the grade.
        If Val(m_cls社員("健康保険有無CD")) = 1 Then
            If m_Local.int給与種別 = EN_給与種別.en給与 Then
                If intSngo = cls_控除.EN_退職控除.e有り Then
                    txt_控除1.Value = m_cls控除.Get_健康保険(m_cls社員.健康保険等級)
                End If
            Else
                txt_控除1.Value = m_cls控除.Get_賞与健康保険(txt_合計1.Value,
                                                             m_Local.int支払日付,
                                                             CInt(txt_社員番号.Value),
                                                             m_Local.int給与年,
                                                             m_Local.int給与月)
            End If
        Else
            txt_控除1.Value = 0
        End If
        ' Nursing care insurance needs both employee flags to be set.
        If m_cls社員.介護保険有無 AndAlso m_cls社員.介護保険控除 Then
            If m_Local.int給与種別 = EN_給与種別.en給与 Then
                If intSngo = cls_控除.EN_退職控除.e有り Then
                    txt_控除2.Value = m_cls控除.Get_介護保険(m_cls社員.健康保険等級)
                End If
            Else
                txt_控除2.Value = m_cls控除.Get_賞与介護保険(txt_合計1.Value,
                                                          m_Local.int支払日付,
                                                             CInt(txt_社員番号.Value),
                                                             m_Local.int給与年,
                                                             m_Local.int給与月)
            End If
        Else
            txt_控除2.Value = 0
        End If
        If Val(m_cls社員("厚生年金有無CD")) = 1 Then
            If m_Local.int給与種別 = EN_給与種別.en給与 Then
                If intSngo = cls_控除.EN_退職控除.e有り Then
                    txt_控除3.Value = m_cls控除.Get_厚生年金(m_cls社員.厚生年金等級)
                End If
            Else
                txt_控除3.Value = m_cls控除.Get_賞与厚生年金(txt_合計1.Value)
            End If
        Else
            txt_控除3.Value = 0
        End If
        ' Employment insurance uses 合計1 for both pay types. The exemption flag checked next
        ' overrides any computed amount with 0.
        If Val(m_cls社員("雇用保険有無CD")) = 1 Then
            txt_控除4.Value = m_cls控除.Get_雇用保険(txt_合計1.Value)
        Else
            txt_控除4.Value = 0
        End If
        '2014/04/22
        If m_Local.bln雇用保険料免除 Then
            txt_控除4.Value = 0
        End If
        ' Box 5 is the social insurance total of boxes 1 to 4 and feeds the taxable amount.
        txt_控除5.Value = txt_控除1.Value + txt_控除2.Value + txt_控除3.Value + txt_控除4.Value

        '支給20と支給５～１６の合計
        int金額計 = txt_支給20.Value
        For intTmp As Integer = 5 To 16 Step 1
            If CType(Me.con.Controls("txt_支給" & intTmp), GrapeCity.Win.Input.Interop.Number).Tag = 1 Then
                int金額計 += CType(Me.con.Controls("txt_支給" & intTmp), GrapeCity.Win.Input.Interop.Number).Value
            End If
        Next

        ' For regular pay, these amounts are also removed from the taxable base. For example, 合計1
        ' 300000, insurance 45000, payment 20 10000 and one tagged payment 5000 give 240000. For
        ' bonuses, only the insurance is subtracted.
        If m_Local.int給与種別 = EN_給与種別.en給与 Then
            txt_控除6.Value = txt_合計1.Value - txt_控除5.Value - int金額計
        Else
            txt_控除6.Value = txt_合計1.Value - txt_控除5.Value
        End If

        '所得税
        If m_cls社員.所得税控除 Then
            bln配偶者所得有 = False
            ' The pay date is read as digits: the first four are the year and the next two the
            ' month. Day 1 is used so that subtracting one month gives the previous month.
            dtm前月 = CDate(m_Local.int支払日付.ToString.Substring(0, 4) & "/" & m_Local.int支払日付.ToString.Substring(4, 2) & "/01")
            dtm前月 = dtm前月.AddMonths(-1)

            dec前月支給額 = 0
            ' Only bonuses pass the previous month's taxable amount to the tax table. When that
            ' amount is zero or less, a warning is shown but the calculation still runs.
            If m_Local.int給与種別 = EN_給与種別.en賞与 Then
                dec前月支給額 = Get_課税対象額(txt_社員番号.Value, dtm前月.ToString("yyyyMM"))
                If dec前月支給額 <= 0 Then
                    MessageBox.Show("前月の給与明細書が作成されていないため所得税額の計算が正しく行われない可能性があります", "確認", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End If
            End If

            ' The dependent count is the employee's own count plus Get_扶養人数, plus one when the
            ' spouse class is 1 or 2. It is stored in m_Local rather than kept in a local
            ' variable.
            m_Local.int扶養人数 = Val(m_cls社員("扶養等人数").ToString) + Get_扶養人数()
            bln配偶者所得有 = False
            If Val(m_cls社員("配偶者区分CD").ToString) = 1 Or Val(m_cls社員("配偶者区分CD").ToString) = 2 Then
                bln配偶者所得有 = True
                m_Local.int扶養人数 += 1
            End If

            ' Cases are tested from the top with descending year thresholds, so each pay year
            ' takes the newest tax table whose threshold it reaches. Reordering the cases would
            ' send later years to older tables.
            Select Case m_Local.int給与年
                Case Is >= 2017
                    txt_控除7.Value = m_cls控除.Get_源泉徴収税額2017(txt_控除6.Value, bln配偶者所得有, m_Local.int扶養人数, CType(Val(m_cls社員("源泉所得税CD").ToString), cls_控除.EN_源泉所得税種別), dec前月支給額)
                Case Is >= 2016
                    txt_控除7.Value = m_cls控除.Get_源泉徴収税額2016(txt_控除6.Value, bln配偶者所得有, m_Local.int扶養人数, CType(Val(m_cls社員("源泉所得税CD").ToString), cls_控除.EN_源泉所得税種別), dec前月支給額)
                Case Is >= 2015
                    txt_控除7.Value = m_cls控除.Get_源泉徴収税額2015(txt_控除6.Value, bln配偶者所得有, m_Local.int扶養人数, CType(Val(m_cls社員("源泉所得税CD").ToString), cls_控除.EN_源泉所得税種別), dec前月支給額)
                Case Is >= 2013
                    txt_控除7.Value = m_cls控除.Get_源泉徴収税額2013(txt_控除6.Value, bln配偶者所得有, m_Local.int扶養人数, CType(Val(m_cls社員("源泉所得税CD").ToString), cls_控除.EN_源泉所得税種別), dec前月支給額)
                Case Else
                    txt_控除7.Value = m_cls控除.Get_源泉徴収税額2010(txt_控除6.Value, bln配偶者所得有, m_Local.int扶養人数, CType(Val(m_cls社員("源泉所得税CD").ToString), cls_控除.EN_源泉所得税種別), dec前月支給額)
            End Select
        End If

        '住民税
        If m_Local.int給与種別 = EN_給与種別.en給与 Then

            If m_cls社員.住民税控除 Then
                If m_Local.int給与月 = 6 Then
                    txt_控除8.Value = Val(m_cls社員("住民税初回金額").ToString)
                Else
                    txt_控除8.Value = Val(m_cls社員("住民税金額").ToString)
                End If
            End If
        End If

        ' Totals are recomputed so they reflect the deduction boxes just written.
        Calc_合計()

    End Sub

#End Region

End Class
