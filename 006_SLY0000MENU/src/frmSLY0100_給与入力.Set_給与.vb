' Loads one employee's monthly pay record into the salary entry form, and switches the form to
' another employee when a row in the employee grid is clicked. The click handler offers to save
' pending edits, clears the form, loads the employee through Set_従業員, then calls Set_給与 for the
' current pay year and month and recomputes totals. Set_給与 reads the pay row joined to its
' deduction row and always fills the payment fields. Attendance, deductions, year-end adjustment,
' the bank/cash split and the status bar are filled only when full data is requested. Both methods
' share state through m_Local: company, pay year and month, pay kind, the change flag and the
' manual bank flag.
Imports GrapeCity.Win.Editors
Imports AS_ActiveReports2016
Partial Public Class frmSLY0100_給与入力
    Inherits System.Windows.Forms.Form

#Region "給与データSET処理"
    ''' <summary>
    ''' Returns True only when a pay row exists. blnAllData fills every section; when it is False,
    ''' bln前月COPY adds just the first four deductions. Controls without a matching column or
    ''' positive time are left untouched, so the caller must clear the form first.
    ''' </summary>
    Private Function Set_給与(ByVal int社員No As Integer, ByVal int年月 As Integer, ByVal blnAllData As Boolean, ByVal bln前月COPY As Boolean) As Boolean
        Dim strSQL As String
        Dim Ds As DataSet
        Set_給与 = False

        strSQL = String.Empty
        strSQL = strSQL & " SELECT D_10_給与.*,"
        strSQL = strSQL & " D_10_給与_控除.健康保険,"
        strSQL = strSQL & " D_10_給与_控除.介護保険料,"
        strSQL = strSQL & " D_10_給与_控除.厚生年金,"
        strSQL = strSQL & " D_10_給与_控除.雇用保険料,"
        strSQL = strSQL & " D_10_給与_控除.社会保険合計,"
        strSQL = strSQL & " D_10_給与_控除.課税対象額,"
        strSQL = strSQL & " D_10_給与_控除.所得税,"
        strSQL = strSQL & " D_10_給与_控除.住民税,"
        strSQL = strSQL & " D_10_給与_控除.控除9,"
        strSQL = strSQL & " D_10_給与_控除.控除10,"
        strSQL = strSQL & " D_10_給与_控除.控除11,"
        strSQL = strSQL & " D_10_給与_控除.控除12,"
        strSQL = strSQL & " D_10_給与_控除.控除13,"
        strSQL = strSQL & " D_10_給与_控除.控除14,"
        strSQL = strSQL & " D_10_給与_控除.控除15,"
        strSQL = strSQL & " D_10_給与_控除.控除16,"
        strSQL = strSQL & " D_10_給与_控除.控除17,"
        strSQL = strSQL & " D_10_給与_控除.控除18,"
        strSQL = strSQL & " D_10_給与_控除.控除19,"
        strSQL = strSQL & " D_10_給与_控除.控除20,"
        strSQL = strSQL & " D_10_給与_控除.年末調整還付金,"
        strSQL = strSQL & " D_10_給与_控除.年末調整徴収金"
        strSQL = strSQL & " FROM D_10_給与 " & vbCrLf
        ' LEFT JOIN keeps a pay row that has no deduction row. Its deduction columns then come
        ' back null, and Val of the empty ToString turns them into 0.
        strSQL = strSQL & " LEFT JOIN D_10_給与_控除 ON D_10_給与.会社CD=D_10_給与_控除.会社CD AND D_10_給与.年月=D_10_給与_控除.年月 AND "
        strSQL = strSQL & " D_10_給与.種別=D_10_給与_控除.種別 AND D_10_給与.社員No=D_10_給与_控除.社員No "
        strSQL = strSQL & " WHERE" & vbCrLf
        strSQL = strSQL & "     D_10_給与.会社CD=" & m_Local.int会社CD
        strSQL = strSQL & " AND D_10_給与.年月=" & int年月
        strSQL = strSQL & " AND D_10_給与.種別=" & CInt(m_Local.int給与種別)
        strSQL = strSQL & " AND D_10_給与.社員No=" & int社員No
        ' Rows flagged as deleted are ignored, so a deleted record behaves like a missing one.
        strSQL = strSQL & " AND D_10_給与.削除済FLG=0" & vbCrLf

        Ds = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")

        If Ds.Tables(0).Rows.Count > 0 Then
            With Ds.Tables(0).Rows(0)
                If blnAllData = True Then

                    Me.txt_出勤.Value = Val(.Item("出勤日数").ToString)
                    Me.txt_休出.Value = Val(.Item("休出日数").ToString)
                    Me.txt_特休.Value = Val(.Item("特休日数").ToString)
                    Me.txt_有休.Value = Val(.Item("有休日数").ToString)
                    Me.txt_欠勤.Value = Val(.Item("欠勤日数").ToString)
                    Me.txt_有休残.Value = Val(.Item("有休残日数").ToString)

                    ' Times are stored as an hhmm integer. For example, 830 gives Fix(830/100)=8
                    ' hours, and 830-800=30 becomes CDate("00:30") for the minute control. The
                    ' subtraction runs before the string concatenation because & binds more
                    ' loosely than arithmetic.
                    If Ds.Tables(0).Rows(0).Item("出勤時間") > 0 Then
                        Dim int出勤時 As Integer
                        int出勤時 = Fix(Ds.Tables(0).Rows(0).Item("出勤時間") / 100)
                        Me.num_出勤時.Value = int出勤時
                        Me.dte_出勤分.Value = CDate("00:" & Ds.Tables(0).Rows(0).Item("出勤時間") - Me.num_出勤時.Value * 100)
                    End If

                    If Ds.Tables(0).Rows(0).Item("遅早時間") > 0 Then
                        Me.num_遅早時.Value = CInt(Fix(Ds.Tables(0).Rows(0).Item("遅早時間") / 100))
                        Me.dte_遅早分.Value = CDate("00:" & Ds.Tables(0).Rows(0).Item("遅早時間") - Me.num_遅早時.Value * 100)
                    End If

                    If Ds.Tables(0).Rows(0).Item("時間外時間") > 0 Then
                        Me.txt_時間外時.Value = CInt(Fix(Ds.Tables(0).Rows(0).Item("時間外時間") / 100))
                        Me.dte_時間外分.Value = CDate("00:" & Ds.Tables(0).Rows(0).Item("時間外時間") - Me.txt_時間外時.Value * 100)
                    End If

                    If Ds.Tables(0).Rows(0).Item("休日出勤時間") > 0 Then
                        Me.txt_休日出勤時.Value = CInt(Fix(Ds.Tables(0).Rows(0).Item("休日出勤時間") / 100))
                        Me.dte_休日出勤分.Value = CDate("00:" & Ds.Tables(0).Rows(0).Item("休日出勤時間") - Me.txt_休日出勤時.Value * 100)
                    End If

                    ' Unlike the other times, this value goes through ValEx on its string, so a
                    ' null column is treated as not positive and skipped.
                    If m_clsICF.ValEx(Ds.Tables(0).Rows(0).Item("深夜出勤時間").ToString) > 0 Then
                        Me.txt_深夜出勤時.Value = CInt(Fix(Ds.Tables(0).Rows(0).Item("深夜出勤時間") / 100))
                        Me.dte_深夜出勤分.Value = CDate("00:" & Ds.Tables(0).Rows(0).Item("深夜出勤時間") - Me.txt_深夜出勤時.Value * 100)
                    End If
                End If

                ' Payments are loaded in every mode, including a previous-month copy. Column 基本給
                ' feeds the first payment box.
                Me.txt_支給1.Value = Val(.Item("基本給").ToString)
                Me.txt_支給2.Value = Val(.Item("支給2").ToString)
                Me.txt_支給3.Value = Val(.Item("支給3").ToString)
                Me.txt_支給4.Value = Val(.Item("支給4").ToString)
                Me.txt_支給5.Value = Val(.Item("支給5").ToString)
                Me.txt_支給6.Value = Val(.Item("支給6").ToString)
                Me.txt_支給7.Value = Val(.Item("支給7").ToString)
                Me.txt_支給8.Value = Val(.Item("支給8").ToString)
                Me.txt_支給9.Value = Val(.Item("支給9").ToString)
                Me.txt_支給10.Value = Val(.Item("支給10").ToString)
                Me.txt_支給11.Value = Val(.Item("支給11").ToString)
                Me.txt_支給12.Value = Val(.Item("支給12").ToString)
                Me.txt_支給13.Value = Val(.Item("支給13").ToString)
                Me.txt_支給14.Value = Val(.Item("支給14").ToString)
                Me.txt_支給15.Value = Val(.Item("支給15").ToString)
                Me.txt_支給16.Value = Val(.Item("支給16").ToString)
                Me.txt_支給17.Value = Val(.Item("支給17").ToString)
                Me.txt_支給18.Value = Val(.Item("支給18").ToString)
                Me.txt_支給19.Value = Val(.Item("支給19").ToString)
                Me.txt_支給20.Value = Val(.Item("支給20").ToString)


                If blnAllData = True Then
                    Me.txt_控除1.Value = Val(.Item("健康保険").ToString)
                    Me.txt_控除2.Value = Val(.Item("介護保険料").ToString)
                    Me.txt_控除3.Value = Val(.Item("厚生年金").ToString)
                    Me.txt_控除4.Value = Val(.Item("雇用保険料").ToString)
                    Me.txt_控除5.Value = Val(.Item("社会保険合計").ToString)
                    Me.txt_控除6.Value = Val(.Item("課税対象額").ToString)
                    Me.txt_控除7.Value = Val(.Item("所得税").ToString)
                    Me.txt_控除8.Value = Val(.Item("住民税").ToString)
                    Me.txt_控除9.Value = Val(.Item("控除9").ToString)
                    Me.txt_控除10.Value = Val(.Item("控除10").ToString)
                    Me.txt_控除11.Value = Val(.Item("控除11").ToString)
                    Me.txt_控除12.Value = Val(.Item("控除12").ToString)
                    Me.txt_控除13.Value = Val(.Item("控除13").ToString)
                    Me.txt_控除14.Value = Val(.Item("控除14").ToString)
                    Me.txt_控除15.Value = Val(.Item("控除15").ToString)
                    Me.txt_控除16.Value = Val(.Item("控除16").ToString)
                    Me.txt_控除17.Value = Val(.Item("控除17").ToString)
                    Me.txt_控除18.Value = Val(.Item("控除18").ToString)
                    Me.txt_控除19.Value = Val(.Item("控除19").ToString)
                    Me.txt_控除20.Value = Val(.Item("控除20").ToString)
                    ' Stored dates and times are numbers shaped by a digit pattern. For example, a
                    ' time of 93015 prints as 09:30:15.
                    Me.stsLabel_1.Text = "データ登録日：" & Format(.Item("登録日"), "0000/00/00")
                    ' The update date is appended only when it differs from the registration date,
                    ' so an unedited record shows one date.
                    If .Item("登録日") <> .Item("更新日") Then
                        Me.stsLabel_1.Text &= " データ更新日：" & Format(.Item("更新日"), "0000/00/00")
                    End If
                    Me.stsLabel_1.Text &= " 更新時間：" & Format(.Item("更新時間"), "00:00:00")
                ElseIf bln前月COPY = True Then
                    Me.txt_控除1.Value = Val(.Item("健康保険").ToString)
                    Me.txt_控除2.Value = Val(.Item("介護保険料").ToString)
                    Me.txt_控除3.Value = Val(.Item("厚生年金").ToString)
                    Me.txt_控除4.Value = Val(.Item("雇用保険料").ToString)
                End If

                If blnAllData = True Then
                    ' Stored year-end amounts take priority. Only when both are zero, the refund
                    ' box is visible and Is年調Data表示 agrees, the yearly adjustment table supplies
                    ' the figure.
                    If Val(Ds.Tables(0).Rows(0).Item("年末調整還付金").ToString) = 0 AndAlso Val(Ds.Tables(0).Rows(0).Item("年末調整徴収金").ToString) = 0 Then
                        If Me.txt_年末調整還付金.Visible AndAlso Is年調Data表示() Then
                            strSQL = " SELECT 差引超過額 FROM D_11_年末調整 "
                            strSQL = strSQL & " WHERE "
                            strSQL = strSQL & " 会社CD=" & m_Local.int会社CD
                            strSQL = strSQL & " AND 年=" & m_Local.int給与年
                            strSQL = strSQL & " AND 社員No=" & int社員No

                            Dim Ds_年 As DataSet
                            Ds_年 = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")
                            If Ds_年.Tables(0).Rows.Count > 0 Then
                                ' A non-negative difference is a refund. A negative one becomes a
                                ' collection with its sign flipped, so -1200 gives refund 0 and
                                ' collection 1200. Each single-line branch sets both boxes.
                                If m_clsICF.ValEx(Ds_年.Tables(0).Rows(0).Item("差引超過額").ToString) >= 0 Then _
                                    Me.txt_年末調整還付金.Value = m_clsICF.ValEx(Ds_年.Tables(0).Rows(0).Item("差引超過額").ToString) : Me.txt_年末調整徴収金.Value = 0 Else _
                                    Me.txt_年末調整還付金.Value = 0 : Me.txt_年末調整徴収金.Value = m_clsICF.ValEx(Ds_年.Tables(0).Rows(0).Item("差引超過額").ToString) * -1
                            End If
                        End If
                    Else
                        Me.txt_年末調整還付金.Value = m_clsICF.ValEx(Ds.Tables(0).Rows(0).Item("年末調整還付金").ToString)
                        Me.txt_年末調整徴収金.Value = m_clsICF.ValEx(Ds.Tables(0).Rows(0).Item("年末調整徴収金").ToString)
                    End If
                    Me.txt_合計4.Value = Val(.Item("銀行1振込額").ToString)
                    Me.txt_合計6.Value = Val(.Item("現金支給額").ToString)
                    '銀行元気=手入力の場合
                    If Val(.Item("銀行1振込額").ToString) > 0 _
                    AndAlso Val(.Item("現金支給額").ToString) > 0 Then
                        m_Local.bln銀行元気手入力FLG = True
                    Else
                        m_Local.bln銀行元気手入力FLG = False
                    End If
                End If
            End With
            Set_給与 = True
        Else
            ' Even without a pay row, the year-end figures can still come from the yearly table,
            ' using the same rule as above. The method still returns False.
            If Me.txt_年末調整還付金.Visible AndAlso Is年調Data表示() _
            AndAlso blnAllData = True Then
                strSQL = " SELECT 差引超過額 FROM D_11_年末調整 "
                strSQL = strSQL & " WHERE "
                strSQL = strSQL & " 会社CD=" & m_Local.int会社CD
                strSQL = strSQL & " AND 年=" & m_Local.int給与年
                strSQL = strSQL & " AND 社員No=" & int社員No

                Dim Ds_年 As DataSet
                Ds_年 = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")
                If Ds_年.Tables(0).Rows.Count > 0 Then
                    If m_clsICF.ValEx(Ds_年.Tables(0).Rows(0).Item("差引超過額").ToString) >= 0 Then _
                        Me.txt_年末調整還付金.Value = m_clsICF.ValEx(Ds_年.Tables(0).Rows(0).Item("差引超過額").ToString) : Me.txt_年末調整徴収金.Value = 0 Else _
                        Me.txt_年末調整還付金.Value = 0 : Me.txt_年末調整徴収金.Value = m_clsICF.ValEx(Ds_年.Tables(0).Rows(0).Item("差引超過額").ToString) * -1
                End If
            End If

            Me.stsLabel_1.Text = "データは登録されていません。"
        End If

        ' Only the main query result is disposed here.
        Ds.Dispose()
        Ds = Nothing

    End Function
#End Region

#Region "従業員情報データグリッドのセル①クリック処理"
    ''' <summary>
    ''' Switches the form to the employee in the clicked row. Unsaved edits are offered for saving
    ''' first, and a failed save keeps the current employee on screen.
    ''' </summary>
    Private Sub dgv_従業員_CellClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles dgv_従業員.CellClick

        Dim int社員No As Integer
        int社員No = 0
        Dim res As Integer

        ' A negative row index is a header click and has no employee.
        If e.RowIndex < 0 Then Exit Sub

        ' The first cell of each grid row holds the employee number.
        int社員No = CInt(dgv_従業員.Rows(e.RowIndex).Cells(0).Value)

        ' Clicking the employee already shown does nothing, so unsaved edits are not disturbed.
        If int社員No = Me.txt_社員番号.Value Then Exit Sub

        If int社員No > 0 Then

            '変更チェック
            If m_Local.blnChangeFlg = True And m_Local.enm起動 = cls_SLY会社.EN_起動PARAM.通常版 Then
                res = MessageBox.Show("入力内容が変更されています。登録しますか？", "確認 - 給与君", _
                 MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)

                If res = Windows.Forms.DialogResult.Yes Then

                    ' If saving fails, the method exits before Clear_Form, so the user's entries
                    ' stay on screen.
                    If Save_給与() = False Then
                        Exit Sub
                    End If
                End If
            End If
            ' Clearing comes first because Set_給与 writes only the fields it has data for, such as
            ' times above zero.
            Call Clear_Form()
            If Set_従業員(int社員No) = True Then
                ' The month is zero-padded before concatenation, so month 3 becomes "03" and the
                ' string forms the six-digit year-month that converts to the Integer parameter.
                ' Full data is requested with no previous-month copy, and the return value is
                ' ignored, so a missing pay record leaves cleared fields.
                Set_給与(int社員No, m_Local.int給与年 & Format(m_Local.int給与月, "00"), True, False)
            End If

            ' Totals are recomputed even when the employee or pay data failed to load, so the
            ' total boxes reflect whatever is now in the form.
            Call Calc_合計()

            ' The change flag is reset after loading, so the values just loaded are not treated as
            ' the user's unsaved edits.
            m_Local.blnChangeFlg = False

            Me.num_出勤時.Focus()
        End If

    End Sub

#End Region


End Class
