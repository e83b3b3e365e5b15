' Saves one employee's pay record for the selected pay period from this form's controls to the
' database, as two tables: the main pay row in D_10_給与 and the deductions row in D_10_給与_控除. Each
' method builds one SQL statement as text, reading values straight from the on-screen controls and
' from m_Local. The rows are keyed by company code, year-month, pay type and employee number.
' IsData_控除 checks whether a deductions row already exists for that key, which decides whether
' Update_控除 (which needs an existing row) or Insert_控除 (which creates one) applies. The write
' methods catch database errors, log them through m_clsLog and return False.
Partial Public Class frmSLY0100_給与入力
    Inherits System.Windows.Forms.Form

#Region "給与データ更新関係"

    '###############################################################################
    '　機能：給与データ UPDATE
    '　引数：none
    ' 戻値：True:更新成功 , false:失敗
    '###############################################################################
    Private Function Update_給与() As Boolean
        ' Progress marker included in the error log. It is 1 while the SQL is built and 2 while it
        ' runs; the value 3 set after success is never logged.
        Dim lngStep As Integer = 1
        Update_給与 = False

        ' Every numeric field is wrapped in Val(... & ""): the & "" turns a Nothing value into an
        ' empty string, and Val then gives 0 for empty or non-numeric text, so blank boxes are
        ' written as 0.
        Dim strSQL As String = " UPDATE D_10_給与 SET "
        ' The department code comes from the label's Tag, not from its displayed text.
        strSQL &= " 部署CD=" & Val(lbl_所属.Tag) & ","
        ' Single quotes in the name are doubled so the text literal stays intact, e.g. O'Neil
        ' becomes 'O''Neil'.
        strSQL &= " 氏名='" & Replace(lbl_氏名.Text, "'", "''") & "',"
        strSQL &= " 出勤日数=" & Val(txt_出勤.Value & "") & ","
        strSQL &= " 休出日数=" & Val(txt_休出.Value & "") & ", "
        strSQL &= " 特休日数=" & Val(txt_特休.Value & "") & ", "
        strSQL &= " 有休日数=" & Val(txt_有休.Value & "") & ", "
        strSQL &= " 欠勤日数=" & Val(txt_欠勤.Value & "") & ", "
        strSQL &= " 有休残日数=" & Val(txt_有休残.Value & "") & ","
        ' Hours and minutes are joined as text before Val parses them. If the hour box holds 8 and
        ' DateGetvalue returns "30" for "mm", the string "830" is stored as 830.
        strSQL &= " 出勤時間=" & Val(num_出勤時.Value & "" & m_clsINP.DateGetvalue(dte_出勤分, "mm") & "") & ","
        strSQL &= " 遅早時間=" & Val(num_遅早時.Value & "" & m_clsINP.DateGetvalue(dte_遅早分, "mm") & "") & ", "
        strSQL &= " 時間外時間=" & Val(txt_時間外時.Value & "" & m_clsINP.DateGetvalue(dte_時間外分, "mm") & "") & ", "
        strSQL &= " 休日出勤時間=" & Val(txt_休日出勤時.Value & "" & m_clsINP.DateGetvalue(dte_休日出勤分, "mm") & "") & ", "
        strSQL &= " 深夜出勤時間=" & Val(txt_深夜出勤時.Value & "" & m_clsINP.DateGetvalue(dte_深夜出勤分, "mm") & "") & ", "
        strSQL &= " 基本給=" & Val(txt_支給1.Value & "") & ","
        strSQL &= " 支給2=" & Val(txt_支給2.Value & "") & ","
        strSQL &= " 支給3=" & Val(txt_支給3.Value & "") & ","
        strSQL &= " 支給4=" & Val(txt_支給4.Value & "") & ","
        strSQL &= " 支給5=" & Val(txt_支給5.Value & "") & ","
        strSQL &= " 支給6=" & Val(txt_支給6.Value & "") & ","
        strSQL &= " 支給7=" & Val(txt_支給7.Value & "") & ","
        strSQL &= " 支給8=" & Val(txt_支給8.Value & "") & ","
        strSQL &= " 支給9=" & Val(txt_支給9.Value & "") & ","
        strSQL &= " 支給10=" & Val(txt_支給10.Value & "") & ","
        strSQL &= " 支給11=" & Val(txt_支給11.Value & "") & ","
        strSQL &= " 支給12=" & Val(txt_支給12.Value & "") & ","
        strSQL &= " 支給13=" & Val(txt_支給13.Value & "") & ","
        strSQL &= " 支給14=" & Val(txt_支給14.Value & "") & ","
        strSQL &= " 支給15=" & Val(txt_支給15.Value & "") & ","
        strSQL &= " 支給16=" & Val(txt_支給16.Value & "") & ","
        strSQL &= " 支給17=" & Val(txt_支給17.Value & "") & ","
        strSQL &= " 支給18=" & Val(txt_支給18.Value & "") & ","
        strSQL &= " 支給19=" & Val(txt_支給19.Value & "") & ","
        strSQL &= " 支給20=" & Val(txt_支給20.Value & "") & ","
        ' The eight 合計 boxes map in order to total pay, total deductions, net pay, the two bank
        ' transfers, cash, carry-forward to next month and carry-over from last month.
        strSQL &= " 総支給金額=" & Val(txt_合計1.Value & "") & ","
        strSQL &= " 控除合計額=" & Val(txt_合計2.Value & "") & ", "
        strSQL &= " 差引支給額=" & Val(txt_合計3.Value & "") & ", "
        strSQL &= " 銀行1振込額=" & Val(txt_合計4.Value & "") & ", "
        strSQL &= " 銀行2振込額=" & Val(txt_合計5.Value & "") & ", "
        strSQL &= " 現金支給額=" & Val(txt_合計6.Value & "") & ", "
        strSQL &= " 翌月繰越額=" & Val(txt_合計7.Value & "") & ", "
        strSQL &= " 前月繰越額=" & Val(txt_合計8.Value & "") & ", "

        ' Any row this updates is marked as not deleted, which also restores a row that was
        ' flagged deleted.
        strSQL &= " 削除済FLG=0,"
        ' Date and time are written as unquoted numbers such as yyyyMMdd and HHmmss. Now is read
        ' separately for each one.
        strSQL &= " 更新日=" & Now.ToString("yyyyMMdd") & ", "
        strSQL &= " 更新時間=" & Now.ToString("HHmmss")

        strSQL &= " WHERE 会社CD=" & m_Local.int会社CD
        ' Year-month is the year followed by the month padded to two digits, so month 4 of year Y
        ' becomes Y04 as one number.
        strSQL &= " AND 年月=" & m_Local.int給与年 & Format(m_Local.int給与月, "00")
        strSQL &= " AND 種別=" & m_Local.int給与種別
        ' The employee number goes into the SQL as raw text, without Val.
        strSQL &= " AND 社員No=" & txt_社員番号.Value & ""

        strSQL &= ";"

        lngStep = 2
        Try
            ' If no row matches the key, the UPDATE changes nothing and the function still returns
            ' True.
            m_clsICF.ExecQuery(strSQL)
            Update_給与 = True
            lngStep = 3
        Catch ex As Exception
            ' The failing SQL and the step number are logged, and the function keeps its False
            ' result.
            m_clsLog.Write_Err(ex.Message, strSQL, My.Application.Info.AssemblyName, "Update_給与(" & lngStep & ")", True)
        Finally

        End Try
    End Function

#End Region

#Region "給与控除データ更新関係"

    '###############################################################################
    '　機能：給与控除データ SELECT
    '　引数：none
    ' 戻値：True:成功 , false:失敗
    '###############################################################################
    Private Function IsData_控除() As Boolean
        ' Uses the same four-part key as the update methods. True means a deductions row already
        ' exists for this key.
        IsData_控除 = False

        Dim argSQL As String
        argSQL = " SELECT 社員No FROM D_10_給与_控除 WHERE "
        argSQL = argSQL & "     会社CD=" & m_Local.int会社CD
        argSQL = argSQL & " AND 年月=" & m_Local.int給与年 & Format(m_Local.int給与月, "00")
        argSQL = argSQL & " AND 種別=" & m_Local.int給与種別
        argSQL = argSQL & " AND 社員No=" & txt_社員番号.Value & ""

        ' Errors from this query are not caught here and propagate to the caller.
        Dim tmpDS As DataSet = m_clsICF.GetQueryDataSet(argSQL, "t_Tmp")
        ' Only the first table in the result is checked, and any row count above zero counts as
        ' existing.
        If tmpDS.Tables(0).Rows.Count > 0 Then IsData_控除 = True
        tmpDS.Dispose()
        tmpDS = Nothing
    End Function

    '###############################################################################
    '　機能：給与控除データ INSERT
    '　引数：none
    ' 戻値：True:更新成功 , false:失敗
    '###############################################################################
    Private Function Insert_控除() As Boolean
        Insert_控除 = False

        ' The year-end refund and collection amounts are saved only while their boxes are shown;
        ' hidden boxes give 0.
        Dim U還付金 As Int64 = 0
        Dim U徴収金 As Int64 = 0
        If txt_年末調整還付金.Visible = True Then
            U還付金 = txt_年末調整還付金.Value
        End If
        If txt_年末調整徴収金.Visible = True Then
            U徴収金 = txt_年末調整徴収金.Value
        End If

        Dim strSQL As String = " INSERT INTO D_10_給与_控除 ("
        strSQL &= " 会社CD ,年月,種別,社員No,"
        ' Deduction boxes 1 to 20 map by position to these columns: boxes 1 to 8 go to the named
        ' insurance and tax columns and 9 to 20 go to 控除9 to 控除20. The VALUES list must keep the
        ' same order.
        strSQL &= " 健康保険,介護保険料,厚生年金,雇用保険料,社会保険合計,課税対象額,所得税,住民税,控除9,控除10,"
        strSQL &= " 控除11,控除12,控除13,控除14,控除15,控除16,控除17,控除18,控除19,控除20,"
        strSQL &= " 扶養人数,年末調整還付金,年末調整徴収金,"
        strSQL &= " 削除済FLG,"
        strSQL &= " 登録日 , 更新日 , 更新時間)"

        strSQL &= " VALUES("
        ' Key values are built the same way as in the WHERE clauses of the update methods, so a
        ' row inserted here is the one the update methods later find.
        strSQL &= m_Local.int会社CD & "," & m_Local.int給与年 & Format(m_Local.int給与月, "00") & "," & m_Local.int給与種別 & "," & txt_社員番号.Value & ","

        strSQL &= Val(txt_控除1.Value & "") & "," & Val(txt_控除2.Value & "") & "," & Val(txt_控除3.Value & "") & "," & Val(txt_控除4.Value & "") & "," & Val(txt_控除5.Value & "") & ","
        strSQL &= Val(txt_控除6.Value & "") & "," & Val(txt_控除7.Value & "") & "," & Val(txt_控除8.Value & "") & "," & Val(txt_控除9.Value & "") & "," & Val(txt_控除10.Value & "") & ","
        strSQL &= Val(txt_控除11.Value & "") & "," & Val(txt_控除12.Value & "") & "," & Val(txt_控除13.Value & "") & "," & Val(txt_控除14.Value & "") & "," & Val(txt_控除15.Value & "") & ","
        strSQL &= Val(txt_控除16.Value & "") & "," & Val(txt_控除17.Value & "") & "," & Val(txt_控除18.Value & "") & "," & Val(txt_控除19.Value & "") & "," & Val(txt_控除20.Value & "") & ","
        ' The dependants count comes from m_Local, not from a control. The vbCrLf is only
        ' whitespace inside the statement.
        strSQL &= m_Local.int扶養人数 & "," & vbCrLf

        strSQL &= U還付金 & "," & U徴収金 & ","
        strSQL &= "0,"
        ' Registration date and update date both take today's date, read from separate Now calls.
        strSQL &= Now.ToString("yyyyMMdd") & "," & Now.ToString("yyyyMMdd") & "," & Now.ToString("HHmmss")

        strSQL &= " );"

        Try

            m_clsICF.ExecQuery(strSQL)
            Insert_控除 = True

        Catch ex As Exception
            ' The label logged here is "Insert_給与", not this function's name.
            m_clsLog.Write_Err(ex.Message, strSQL, My.Application.Info.AssemblyName, "Insert_給与", True)

        Finally

        End Try
    End Function

    '###############################################################################
    '　機能：給与控除データ UPDATE
    '　引数：none
    ' 戻値：True:更新成功 , false:失敗
    '###############################################################################
    Private Function Update_控除() As Boolean
        ' Same step scheme as Update_給与. Only 1 or 2 can reach the log, and the value 6 is set
        ' after success.
        Dim lngStep As Integer = 1
        Update_控除 = False

        ' Visibility rule matches Insert_控除, so a hidden year-end box overwrites a stored amount
        ' with 0.
        Dim U還付金 As Int64 = 0
        Dim U徴収金 As Int64 = 0
        If txt_年末調整還付金.Visible = True Then
            U還付金 = txt_年末調整還付金.Value
        End If
        If txt_年末調整徴収金.Visible = True Then
            U徴収金 = txt_年末調整徴収金.Value
        End If

        lngStep = 1
        Dim strSQL As String = " UPDATE D_10_給与_控除 SET "

        ' Columns are set in the same box-to-column order used by Insert_控除.
        strSQL &= " 健康保険=" & Val(txt_控除1.Value & "") & ","
        strSQL &= " 介護保険料=" & Val(txt_控除2.Value & "") & ", "
        strSQL &= " 厚生年金=" & Val(txt_控除3.Value & "") & ", "
        strSQL &= " 雇用保険料=" & Val(txt_控除4.Value & "") & ", "
        strSQL &= " 社会保険合計=" & Val(txt_控除5.Value & "") & ", "
        strSQL &= " 課税対象額=" & Val(txt_控除6.Value & "") & ", "
        strSQL &= " 所得税=" & Val(txt_控除7.Value & "") & ", "
        strSQL &= " 住民税=" & Val(txt_控除8.Value & "") & ", "
        strSQL &= " 控除9=" & Val(txt_控除9.Value & "") & ", "
        strSQL &= " 控除10=" & Val(txt_控除10.Value & "") & ", "
        strSQL &= " 控除11=" & Val(txt_控除11.Value & "") & ","
        strSQL &= " 控除12=" & Val(txt_控除12.Value & "") & ", "
        strSQL &= " 控除13=" & Val(txt_控除13.Value & "") & ", "
        strSQL &= " 控除14=" & Val(txt_控除14.Value & "") & ", "
        strSQL &= " 控除15=" & Val(txt_控除15.Value & "") & ", "
        strSQL &= " 控除16=" & Val(txt_控除16.Value & "") & ", "
        strSQL &= " 控除17=" & Val(txt_控除17.Value & "") & ", "
        strSQL &= " 控除18=" & Val(txt_控除18.Value & "") & ", "
        strSQL &= " 控除19=" & Val(txt_控除19.Value & "") & ", "
        strSQL &= " 控除20=" & Val(txt_控除20.Value & "") & ", "
        ' Registration date is left unchanged; only the update date and time are refreshed.
        strSQL &= " 扶養人数=" & m_Local.int扶養人数 & ","

        strSQL &= " 年末調整還付金=" & U還付金 & ","
        strSQL &= " 年末調整徴収金=" & U徴収金 & ","

        strSQL &= " 削除済FLG=0,"
        strSQL &= " 更新日=" & Now.ToString("yyyyMMdd") & " , "
        strSQL &= " 更新時間=" & Now.ToString("HHmmss")

        strSQL &= " WHERE 会社CD=" & m_Local.int会社CD
        strSQL &= " AND 年月=" & m_Local.int給与年 & Format(m_Local.int給与月, "00")
        strSQL &= " AND 種別=" & m_Local.int給与種別
        strSQL &= " AND 社員No=" & txt_社員番号.Value & ""

        strSQL &= ";"

        lngStep = 2
        Try
            m_clsICF.ExecQuery(strSQL)
            Update_控除 = True
            lngStep = 6
        Catch ex As Exception
            ' The failing SQL and the step number are logged, and False is returned.
            m_clsLog.Write_Err(ex.Message, strSQL, My.Application.Info.AssemblyName, "Update_控除(" & lngStep & ")", True)
        Finally

        End Try
    End Function

#End Region

End Class
