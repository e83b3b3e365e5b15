' Builds one INSERT statement for the D_11_年末調整 table from the form's current inputs and executes
' it through m_clsICF.ExecQuery. Values come from m_Local (company code, adjustment year, spouse
' deduction code), the form's text boxes, option buttons and check boxes, and fixed row and column
' positions of dgv_年末調整. The VALUES part is built strictly in the order of the column list, so
' each appended value must line up with its column. Insert_年末調整 returns True only after ExecQuery
' returns; an exception is rethrown to the caller instead.
Partial Public Class frmSLY0200_年末調整入力
    Inherits System.Windows.Forms.Form

    '-----------------------------------------------------------------------------
    '構造体(Local)

#Region " insert制御 "

    '///////////////////////////////////////////////////////////////////////////////////////////////////////////
    '機能      : 年末調整テーブルへInsert処理（インポート用）
    '///////////////////////////////////////////////////////////////////////////////////////////////////////////
    Private Function Insert_年末調整() As Boolean
        Dim str_SQL As String

        str_SQL = String.Empty
        ' The result stays False unless the statement actually executes.
        Insert_年末調整 = False

        ' The column list fixes the order of every value appended below; adding or removing a
        ' column means adding or removing a value at the same position, or later values shift into
        ' the wrong columns.
        str_SQL = str_SQL & " INSERT INTO D_11_年末調整 ("
        str_SQL = str_SQL & " 会社CD ,年,社員No,"
        str_SQL = str_SQL & " 部署CD,氏名,"
        str_SQL = str_SQL & " 生命保険料,年金保険料,社会保険料,"
        str_SQL = str_SQL & " 国民年金料, 地震保険料, 旧長期損害保険料, "
        str_SQL = str_SQL & " 小規模企業共済等掛金控除,住宅控除,"
        str_SQL = str_SQL & " 寡婦等CD,事実婚FLG,障害者CD,勤労学生CD,前職情報CD,"
        str_SQL = str_SQL & " 前職会社名,前職受給額,前職社会保険控除,前職所得額,"
        str_SQL = str_SQL & " 前職会社所在地,前職退職年月日,"
        str_SQL = str_SQL & " 給与手当金額,給与手当税額,"
        str_SQL = str_SQL & " 賞与等金額,賞与等税額,"
        str_SQL = str_SQL & " 小計金額,小計税額,"
        str_SQL = str_SQL & " 給与所得控除後の金額,所得金額調整控除額,給与所得控除後の金額調整控除後,"
        str_SQL = str_SQL & " 社会保険料給与分,社会保険料申告分,"
        str_SQL = str_SQL & " 小規模企業共済等掛金,"
        str_SQL = str_SQL & " 生命保険料控除,地震保険料控除,"
        str_SQL = str_SQL & " 配偶者特別控除,扶養基礎等の控除額,基礎控除額,"

        str_SQL = str_SQL & " 所得控除額の合計,"
        str_SQL = str_SQL & " 差引課税給与所得金額,"
        str_SQL = str_SQL & " 年末調整額,"
        str_SQL = str_SQL & " 住宅借入金等特別控除,"
        str_SQL = str_SQL & " 居住開始年月日,"
        str_SQL = str_SQL & " 年調所得税額,年調年税額,"
        str_SQL = str_SQL & " 差引超過額,"
        str_SQL = str_SQL & " 生命保険料2,年金保険料2,介護医療保険料,"
        str_SQL = str_SQL & " 住宅借入_特別控除適用数, 住宅借入_特別控除可能額, "
        str_SQL = str_SQL & " 居住開始年月日2, 住宅借入_特別控除区分1,住宅借入_特別控除区分2,"
        str_SQL = str_SQL & " 住宅借入_年末残高1,住宅借入_年末残高2, "
        str_SQL = str_SQL & " 非課税通勤手当,非課税通勤手当月数,中途退職FLG,"
        str_SQL = str_SQL & " 配偶者控除区分Cd, "
        str_SQL = str_SQL & " 定額減税FLG,定額減税本人FLG,定額減税配偶者FLG,定額減税扶養人数,"
        str_SQL = str_SQL & " 削除済FLG,"
        str_SQL = str_SQL & " 登録日 , 更新日 , 更新時間)"

        str_SQL = str_SQL & " VALUES("
        ' Company code, year and employee number go in as unquoted numbers, so they must be
        ' numeric for the statement to parse.
        str_SQL = str_SQL & Me.m_Local.int会社CD & "," & Me.m_Local.int調整年 & ","
        str_SQL = str_SQL & Me.txt_社員番号.Value & ","
        str_SQL = str_SQL & "" & vbCrLf

        ' Val turns the Tag into a number, so a non-numeric Tag gives 0, and "12abc" gives 12; the
        ' name's single quotes are doubled so the text stays inside its SQL string literal.
        str_SQL = str_SQL & CStr(Val(Me.lbl_所属.Tag)) & ",'" & Replace(Me.txt_氏名.Text, "'", "''") & "',"
        str_SQL = str_SQL & "" & vbCrLf
        str_SQL = str_SQL & Me.txt_生命保険料1.Value & "," & Me.txt_年金保険料1.Value
        str_SQL = str_SQL & "," & Me.txt_社会保険料.Value & ","
        str_SQL = str_SQL & "" & vbCrLf
        str_SQL = str_SQL & Me.txt_国民年金.Value & "," & Me.txt_地震保険料.Value
        str_SQL = str_SQL & "," & Me.txt_損害保険.Value & ","
        str_SQL = str_SQL & "" & vbCrLf
        str_SQL = str_SQL & Me.txt_小規模企業控除.Value & "," & Me.txt_住宅控除.Value & ","
        str_SQL = str_SQL & "" & vbCrLf
        ' 寡婦等CD is 1 to 4 for the first checked option in this order, or 0 when none is checked.
        If Me.opt_寡婦01.Checked Then
            str_SQL = str_SQL & "1,"
        ElseIf Me.opt_寡婦02.Checked Then
            str_SQL = str_SQL & "2,"
        ElseIf Me.opt_寡婦03.Checked Then
            str_SQL = str_SQL & "3,"
        ElseIf Me.opt_寡婦04.Checked Then
            str_SQL = str_SQL & "4,"
        Else
            str_SQL = str_SQL & "0,"
        End If
        ' 事実婚FLG is always written as 0.
        str_SQL = str_SQL & "0,"

        ' 障害者CD is 1 or 2 for the checked option, else 0.
        If Me.opt_障害者01.Checked Then
            str_SQL = str_SQL & "1,"
        ElseIf Me.opt_障害者02.Checked Then
            str_SQL = str_SQL & "2,"
        Else
            str_SQL = str_SQL & "0,"
        End If

        ' 勤労学生CD and then 前職情報CD are each 1 or 0 from a check box.
        If Me.Chk_職業01.Checked Then
            str_SQL = str_SQL & "1,"
        Else
            str_SQL = str_SQL & "0,"
        End If

        If Me.Chk_前職情報.Checked Then
            str_SQL = str_SQL & "1,"
        Else
            str_SQL = str_SQL & "0,"
        End If

        str_SQL = str_SQL & "'" & Replace(Me.txt_前職会社名.Text, "'", "''") & "',"
        str_SQL = str_SQL & Me.txt_前職所得.Value & "," & Me.txt_前職社会保険.Value
        str_SQL = str_SQL & "," & Me.txt_前職所得税.Value & ","
        str_SQL = str_SQL & "" & vbCrLf

        str_SQL = str_SQL & " '" & Replace(Me.txt_前職会社所在地.Text, "'", "''") & "',"

        Dim int前職退職年月日 As Integer
        int前職退職年月日 = 0
        ' When Get_日付 returns True, the value held in int前職退職年月日 is written as the retirement
        ' date; otherwise the column gets 0.
        If Get_日付(Me.cmb_前職退職日付_年.SelectedValue, CType(Me.cmb_前職退職日付_月.SelectedItem, GrapeCity.Win.Input.Interop.ClassicListItemBase).Value, Me.cmb_前職退職日付_日.SelectedValue, int前職退職年月日) = True Then
            str_SQL = str_SQL & int前職退職年月日 & ","
        Else
            str_SQL = str_SQL & "0,"
        End If

        ' Grid positions are fixed: rows 0 to 2 fill amount and tax pairs, rows 3 to 11 and 13 to
        ' 15 fill single amounts from column 1, and rows 12, 16 and 20 to 22 are never read. The
        ' grid must therefore have at least 25 rows.
        With Me.dgv_年末調整
            str_SQL = str_SQL & Me.m_clsICF.ValEx(.Rows(0).Cells(1).Value.ToString) & "," & Me.m_clsICF.ValEx(.Rows(0).Cells(2).Value & "") & ","
            str_SQL = str_SQL & Me.m_clsICF.ValEx(.Rows(1).Cells(1).Value.ToString) & "," & Me.m_clsICF.ValEx(.Rows(1).Cells(2).Value.ToString) & ","
            str_SQL = str_SQL & Me.m_clsICF.ValEx(.Rows(2).Cells(1).Value) & "" & "," & Me.m_clsICF.ValEx(.Rows(2).Cells(2).Value) & ""
            str_SQL = str_SQL & "," & Me.m_clsICF.ValEx(.Rows(3).Cells(1).Value) & "" & ","
            str_SQL = str_SQL & Me.m_clsICF.ValEx(.Rows(4).Cells(1).Value) & "" & ","
            str_SQL = str_SQL & Me.m_clsICF.ValEx(.Rows(5).Cells(1).Value) & "" & ","
            str_SQL = str_SQL & Me.m_clsICF.ValEx(.Rows(6).Cells(1).Value) & "" & ","
            str_SQL = str_SQL & Me.m_clsICF.ValEx(.Rows(7).Cells(1).Value) & "" & ","
            str_SQL = str_SQL & Me.m_clsICF.ValEx(.Rows(8).Cells(1).Value) & "" & ","
            str_SQL = str_SQL & Me.m_clsICF.ValEx(.Rows(9).Cells(1).Value) & "" & ","
            str_SQL = str_SQL & Me.m_clsICF.ValEx(.Rows(10).Cells(1).Value) & "" & ","
            str_SQL = str_SQL & Me.m_clsICF.ValEx(.Rows(11).Cells(1).Value) & "" & ","
            str_SQL = str_SQL & Me.m_clsICF.ValEx(.Rows(13).Cells(1).Value) & "" & ","
            str_SQL = str_SQL & Me.m_clsICF.ValEx(.Rows(14).Cells(1).Value) & "" & ","
            str_SQL = str_SQL & Me.m_clsICF.ValEx(.Rows(15).Cells(1).Value) & "" & ","
            ' Row 17 supplies two values: column 1 for 差引課税給与所得金額 and column 2 for 年末調整額.
            str_SQL = str_SQL & Me.m_clsICF.ValEx(.Rows(17).Cells(1).Value) & "" & ","
            str_SQL = str_SQL & Me.m_clsICF.ValEx(.Rows(17).Cells(2).Value) & "" & ","
            str_SQL = str_SQL & Me.m_clsICF.ValEx(.Rows(18).Cells(2).Value) & "" & ","
            ' If the housing loan deduction in row 18 is 0, 居住開始年月日 is stored as 0 whatever the
            ' date picker holds.
            If Me.m_clsICF.ValEx(.Rows(18).Cells(2).Value) = 0 Then
                str_SQL = str_SQL & "0,"
            Else
                If IsDate(Me.dte_居住開始年月日1.Text) Then
                    ' Only the date part is kept and written as an unquoted yyyyMMdd number; for
                    ' example, 1 May 2023 becomes 20230501.
                    Dim strYMD As Date = New Date(Me.dte_居住開始年月日1.Value.Year, Me.dte_居住開始年月日1.Value.Month, Me.dte_居住開始年月日1.Value.Day)
                    str_SQL = str_SQL & (strYMD.ToString("yyyyMMdd")) & ","
                Else
                    str_SQL = str_SQL & "0,"
                End If
            End If
            ' Rows 19, 23 and 24 fill 年調所得税額, 年調年税額 and 差引超過額 in that order.
            str_SQL = str_SQL & Me.m_clsICF.ValEx(.Rows(19).Cells(2).Value) & "" & ","
            str_SQL = str_SQL & Me.m_clsICF.ValEx(.Rows(23).Cells(2).Value) & "" & ","
            str_SQL = str_SQL & Me.m_clsICF.ValEx(.Rows(24).Cells(2).Value) & "" & ","
        End With
        str_SQL = str_SQL & Me.m_clsICF.ValEx(Me.txt_生命保険料2.Value & "") & "," & vbCrLf
        str_SQL = str_SQL & Me.m_clsICF.ValEx(Me.txt_年金保険料2.Value & "") & "," & vbCrLf
        str_SQL = str_SQL & Me.m_clsICF.ValEx(Me.txt_介護医療保険料.Value & "") & "," & vbCrLf
        str_SQL = str_SQL & Me.m_clsICF.ValEx(Me.txt_住宅借入金_特別控除適用数.Value & "") & "," & vbCrLf
        str_SQL = str_SQL & Me.m_clsICF.ValEx(Me.txt_住宅借入金_特別控除可能額.Value & "") & "," & vbCrLf
        ' Unlike the first residence date, the second date is not tied to any deduction amount and
        ' is written whenever the control text parses as a date.
        If IsDate(Me.dte_居住開始年月日2.Text) Then
            Dim strYMD As Date = New Date(Me.dte_居住開始年月日2.Value.Year, Me.dte_居住開始年月日2.Value.Month, Me.dte_居住開始年月日2.Value.Day)
            str_SQL = str_SQL & (strYMD.ToString("yyyyMMdd")) & ","
        Else
            str_SQL = str_SQL & "0,"
        End If
        ' The two housing-loan category combo boxes are stored as quoted, trimmed text rather than
        ' as codes.
        str_SQL = str_SQL & "'" & Replace(Me.cmb住宅借入特別控除区分1.Text.Trim, "'", "''") & "'," & vbCrLf
        str_SQL = str_SQL & "'" & Replace(Me.cmb住宅借入特別控除区分2.Text.Trim, "'", "''") & "'," & vbCrLf
        str_SQL = str_SQL & Me.m_clsICF.ValEx(Me.txt_住宅借入金_年末残高1.Value & "") & "," & vbCrLf
        str_SQL = str_SQL & Me.m_clsICF.ValEx(Me.txt_住宅借入金_年末残高2.Value & "") & ","
        str_SQL = str_SQL & Me.m_clsICF.ValEx(Me.txt_非課税通勤手当.Value & "") & ","
        ' 非課税通勤手当月数 receives an empty string literal, and 中途退職FLG is always 0.
        str_SQL = str_SQL & "'',"
        str_SQL = str_SQL & "0,"


        ' 配偶者控除区分Cd comes from m_Local, so it must be set before this insert runs.
        str_SQL = str_SQL & Me.m_Local.int配偶者控除区分Cd & ","

        ' With the fixed-amount tax reduction unchecked, all four reduction columns get 0
        ' regardless of the other check boxes and the dependant count.
        If chk_年末定額減税実行.Checked = True Then
            str_SQL = str_SQL & "1,"
            If chk_本人定額減税対象者.Checked = True Then
                str_SQL = str_SQL & "1,"
            Else
                str_SQL = str_SQL & "0,"
            End If

            If Chk_定額減税配偶者.Checked = True Then
                str_SQL = str_SQL & "1,"
            Else
                str_SQL = str_SQL & "0,"
            End If
            ' The dependant count is appended unquoted, so an empty value here would leave a gap
            ' in the statement.
            str_SQL = str_SQL & Me.txt_扶養親族定額減税対象人数.Value & ","

        Else
            str_SQL = str_SQL & "0,0,0,0,"
        End If

        ' New rows start as not deleted.
        str_SQL = str_SQL & "0,"

        ' 登録日 and 更新日 both get today's date as yyyyMMdd, and 更新時間 gets HHmmss; for example,
        ' 14:03:09 becomes 140309.
        str_SQL = str_SQL & Now.ToString("yyyyMMdd") & "," & Now.ToString("yyyyMMdd") & "," & Now.ToString("HHmmss")

        str_SQL = str_SQL & " );"

        ' A failure in ExecQuery reaches the caller as an exception, so callers must catch it
        ' rather than rely on a False result.
        Try
            '実行
            Me.m_clsICF.ExecQuery(str_SQL)
            Insert_年末調整 = True
        Catch ex As Exception
            Throw ex
        Finally
        End Try

    End Function

#End Region

End Class
