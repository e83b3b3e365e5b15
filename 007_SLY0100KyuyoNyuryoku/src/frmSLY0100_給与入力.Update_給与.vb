' Writes one employee's pay data for the current company, year-month and pay kind to the database.
' Update_給与 rewrites the D_10_給与 row from the form's attendance, time, payment and total fields.
' IsData_控除 reports whether a matching D_10_給与_控除 row already exists. Insert_控除 adds that
' deduction row. All three methods build the same four-part key from m_Local (company code, padded
' year-month, pay kind) and txt_社員番号, so the rows they write and check line up. SQL is run through
' m_clsICF, and failures are recorded through m_clsLog.
Imports GrapeCity.Win.Editors
Imports GrapeCity.Win.Input
Imports GrapeCity.Win.Input.Interop

Partial Public Class frmSLY0100_給与入力
    Inherits System.Windows.Forms.Form

    ''//ローカル変数

    Private Function Update_給与() As Boolean

        ' intErrStep records how far the method got and is embedded in the log tag, so a failure
        ' logged as "Update_給与(2)" means the SQL was fully built and the execute call threw.
        Dim intErrStep As Integer = 1
        Dim blnReturn As Boolean = False

        Dim strSQL As String
        strSQL = " UPDATE D_10_給与 SET "
        ' Each numeric field is written as Val(control.Value & ""). Appending the empty string
        ' turns a missing value into "", and Val then gives 0, so a blank input is stored as zero
        ' instead of leaving a gap in the statement.
        strSQL = strSQL & " 部署CD=" & Val(lbl_所属.Tag) & ","
        ' Single quotes in the name are doubled so the text stays one SQL string literal; for
        ' example, O'Neil becomes 'O''Neil'.
        strSQL = strSQL & " 氏名='" & Replace(lbl_氏名.Text, "'", "''") & "',"
        strSQL = strSQL & " 出勤日数=" & Val(txt_出勤.Value & "") & ","
        strSQL = strSQL & " 休出日数=" & Val(txt_休出.Value & "") & ", "
        strSQL = strSQL & " 特休日数=" & Val(txt_特休.Value & "") & ", "
        strSQL = strSQL & " 有休日数=" & Val(txt_有休.Value & "") & ", "
        strSQL = strSQL & " 欠勤日数=" & Val(txt_欠勤.Value & "") & ", "
        strSQL = strSQL & " 有休残日数=" & Val(txt_有休残.Value & "") & ","
        ' Hours and minutes are joined as text before Val, so 7 hours with minutes "05" gives
        ' "705" and stores 705. If the hours box is blank, only the minute digits remain, for
        ' example 5.
        strSQL = strSQL & " 出勤時間=" & Val(num_出勤時.Value & "" & m_clsINP.DateGetvalue(dte_出勤分, "mm") & "") & ","
        strSQL = strSQL & " 遅早時間=" & Val(num_遅早時.Value & "" & m_clsINP.DateGetvalue(dte_遅早分, "mm") & "") & ", "
        strSQL = strSQL & " 時間外時間=" & Val(txt_時間外時.Value & "" & m_clsINP.DateGetvalue(dte_時間外分, "mm") & "") & ", "
        strSQL = strSQL & " 休日出勤時間=" & Val(txt_休日出勤時.Value & "" & m_clsINP.DateGetvalue(dte_休日出勤分, "mm") & "") & ", "
        strSQL = strSQL & " 深夜出勤時間=" & Val(txt_深夜出勤時.Value & "" & m_clsINP.DateGetvalue(dte_深夜出勤分, "mm") & "") & ", "
        strSQL = strSQL & " 基本給=" & Val(txt_支給1.Value & "") & ","
        strSQL = strSQL & " 支給2=" & Val(txt_支給2.Value & "") & ","
        strSQL = strSQL & " 支給3=" & Val(txt_支給3.Value & "") & ","
        strSQL = strSQL & " 支給4=" & Val(txt_支給4.Value & "") & ","
        strSQL = strSQL & " 支給5=" & Val(txt_支給5.Value & "") & ","
        strSQL = strSQL & " 支給6=" & Val(txt_支給6.Value & "") & ","
        strSQL = strSQL & " 支給7=" & Val(txt_支給7.Value & "") & ","
        strSQL = strSQL & " 支給8=" & Val(txt_支給8.Value & "") & ","
        strSQL = strSQL & " 支給9=" & Val(txt_支給9.Value & "") & ","
        strSQL = strSQL & " 支給10=" & Val(txt_支給10.Value & "") & ","
        strSQL = strSQL & " 支給11=" & Val(txt_支給11.Value & "") & ","
        strSQL = strSQL & " 支給12=" & Val(txt_支給12.Value & "") & ","
        strSQL = strSQL & " 支給13=" & Val(txt_支給13.Value & "") & ","
        strSQL = strSQL & " 支給14=" & Val(txt_支給14.Value & "") & ","
        strSQL = strSQL & " 支給15=" & Val(txt_支給15.Value & "") & ","
        strSQL = strSQL & " 支給16=" & Val(txt_支給16.Value & "") & ","
        strSQL = strSQL & " 支給17=" & Val(txt_支給17.Value & "") & ","
        strSQL = strSQL & " 支給18=" & Val(txt_支給18.Value & "") & ","
        strSQL = strSQL & " 支給19=" & Val(txt_支給19.Value & "") & ","
        strSQL = strSQL & " 支給20=" & Val(txt_支給20.Value & "") & ","

        ' The totals are taken as shown in txt_合計1 through txt_合計8 and are not recalculated here.
        strSQL = strSQL & " 総支給金額=" & Val(txt_合計1.Value & "") & ","
        strSQL = strSQL & " 控除合計額=" & Val(txt_合計2.Value & "") & ", "
        strSQL = strSQL & " 差引支給額=" & Val(txt_合計3.Value & "") & ", "
        strSQL = strSQL & " 銀行1振込額=" & Val(txt_合計4.Value & "") & ", "
        strSQL = strSQL & " 銀行2振込額=" & Val(txt_合計5.Value & "") & ", "
        strSQL = strSQL & " 現金支給額=" & Val(txt_合計6.Value & "") & ", "
        strSQL = strSQL & " 翌月繰越額=" & Val(txt_合計7.Value & "") & ", "
        strSQL = strSQL & " 前月繰越額=" & Val(txt_合計8.Value & "") & ", "
        strSQL = strSQL & " 削除済FLG=0,"
        ' The update date and time come from the yyyyMMdd and HHmmss formats and are written
        ' unquoted, so these columns receive plain digit numbers.
        strSQL = strSQL & " 更新日=" & Now.ToString("yyyyMMdd") & ", "
        strSQL = strSQL & " 更新時間=" & Now.ToString("HHmmss")

        ' The year-month key appends the month, padded to two digits, after the year digits, so
        ' month 3 becomes "03". The employee number goes in as its raw value without Val.
        strSQL = strSQL & " WHERE 会社CD=" & m_Local.int会社CD
        strSQL = strSQL & " AND 年月=" & m_Local.int給与年 & Format(m_Local.int給与月, "00")
        strSQL = strSQL & " AND 種別=" & m_Local.int給与種別
        strSQL = strSQL & " AND 社員No=" & txt_社員番号.Value & ""
        strSQL = strSQL & ";"

        intErrStep = 2   '//データベース接続

        Try

            Call m_clsICF.ExecQuery(strSQL)

            blnReturn = True

            ' A successful update is logged as well, with False as the last argument where the
            ' failure branch passes True. The tag still shows step 2 because intErrStep changes
            ' only afterwards.
            m_clsLog.Write_Err("UPDATE", strSQL, My.Application.Info.AssemblyName, "Update_給与(" & intErrStep & ")", False)
            intErrStep = 3   '//成功

        Catch ex As Exception
            ' Any exception is logged with its message and the SQL, and the function returns
            ' False. The caller sees only the Boolean result.
            m_clsLog.Write_Err(ex.Message, strSQL, My.Application.Info.AssemblyName, "Update_給与(" & intErrStep & ")", True)

        Finally

        End Try

        Return blnReturn

    End Function

    ' 存在チェック関数「IsData_控除」
    ' 
    ' 機能　　 : 「D_10_給与_控除 」テーブルに該当する情報があるかどうか調べる
    ' 
    ' 返り値　 : 存在する場合 true  存在しない場合 - False
    ' 
    ' 機能説明 : 「D_10_給与_控除」テーブルを調べ、該当する「社員No」をもつ情報が
    '            テーブル上に1件以上存在する場合は true そうでない場合は
    '            False を返します。
    ' 
    Private Function IsData_控除() As Boolean

        Dim rsTmp As DataSet                              '//レコードセット
        Dim bytRet As Boolean
        Dim strSQL As String
        bytRet = False                              '//関数の戻り値

        '// SQL文の設定
        strSQL = " SELECT 社員No FROM D_10_給与_控除 WHERE "
        strSQL = strSQL & "     会社CD=" & m_Local.int会社CD
        strSQL = strSQL & " AND 年月=" & m_Local.int給与年 & Format(m_Local.int給与月, "00")
        strSQL = strSQL & " AND 種別=" & m_Local.int給与種別
        strSQL = strSQL & " AND 社員No=" & txt_社員番号.Value & ""

        '// クエリの実行
        rsTmp = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")

        ' Only the first table of the returned DataSet is checked, and any row count above zero
        ' gives True.
        If rsTmp.Tables(0).Rows.Count > 0 Then
            ' データが存在する場合
            bytRet = True
        End If

        '// 終了
        Call rsTmp.Dispose()

        rsTmp = Nothing

        '// 関数の戻り値を返す
        Return bytRet


    End Function


    ''' <summary>
    ''' Builds one INSERT for D_10_給与_控除, keyed the same way as Update_給与. It maps txt_控除1 through
    ''' txt_控除20 by position onto the column list, so the VALUES order must match the column order
    ''' exactly. The dependant count comes from m_Local, not from the form.
    ''' </summary>
    Private Function Insert_控除() As Boolean

        Dim blnReturn As Boolean = False

        Dim strSQL As String
        Dim 還付金 As Integer = 0
        Dim 徴収金 As Integer = 0

        ' The year-end refund and collection amounts are read only while their boxes are visible;
        ' a hidden box contributes 0.
        If txt_年末調整還付金.Visible Then
            還付金 = CInt(txt_年末調整還付金.Value)
        End If
        If txt_年末調整徴収金.Visible Then
            徴収金 = CInt(txt_年末調整徴収金.Value)
        End If

        strSQL = " INSERT INTO D_10_給与_控除 ("
        '//会社CD , 年月 ,種別 ,社員No ,
        strSQL = strSQL & " 会社CD ,年月,種別,社員No,"
        '//健康保険 ,介護保険料 ,厚生年金 ,雇用保険料 ,社会保険合計 ,課税対象額 ,所得税 ,住民税 ,控除9 ,控除10 ,
        strSQL = strSQL & " 健康保険,介護保険料,厚生年金,雇用保険料,社会保険合計,課税対象額,所得税,住民税,控除9,控除10,"
        '//控除11 ,控除12 ,控除13 ,控除14 ,控除15 ,控除16 ,控除17 ,控除18 ,控除19 ,控除20 ,
        strSQL = strSQL & " 控除11,控除12,控除13,控除14,控除15,控除16,控除17,控除18,控除19,控除20,"
        '//扶養人数 ,年末調整還付金 ,年末調整徴収金 ,
        strSQL = strSQL & " 扶養人数,年末調整還付金,年末調整徴収金,"
        '//削除済FLG ,
        strSQL = strSQL & " 削除済FLG,"
        '//登録日 , 更新日 , 更新時間)
        strSQL = strSQL & " 登録日 , 更新日 , 更新時間)"
        '//値
        strSQL = strSQL & " VALUES("
        '//会社CD , 年月 ,種別 ,社員No ,
        strSQL = strSQL & m_Local.int会社CD & "," & m_Local.int給与年 & Format(m_Local.int給与月, "00") & "," & m_Local.int給与種別 & "," & txt_社員番号.Value & ","
        '//健康保険 ,介護保険料 ,厚生年金 ,雇用保険料 ,社会保険合計 ,
        strSQL = strSQL & Val(txt_控除1.Value & "") & "," & Val(txt_控除2.Value & "") & "," & Val(txt_控除3.Value & "") & "," & Val(txt_控除4.Value & "") & "," & Val(txt_控除5.Value & "") & ","
        '//課税対象額 ,所得税 ,住民税 ,控除9 ,控除10 ,
        strSQL = strSQL & Val(txt_控除6.Value & "") & "," & Val(txt_控除7.Value & "") & "," & Val(txt_控除8.Value & "") & "," & Val(txt_控除9.Value & "") & "," & Val(txt_控除10.Value & "") & ","
        '//控除11 ,控除12 ,控除13 ,控除14 ,控除15 ,
        strSQL = strSQL & Val(txt_控除11.Value & "") & "," & Val(txt_控除12.Value & "") & "," & Val(txt_控除13.Value & "") & "," & Val(txt_控除14.Value & "") & "," & Val(txt_控除15.Value & "") & ","
        '//控除16 ,控除17 ,控除18 ,控除19 ,控除20 ,
        strSQL = strSQL & Val(txt_控除16.Value & "") & "," & Val(txt_控除17.Value & "") & "," & Val(txt_控除18.Value & "") & "," & Val(txt_控除19.Value & "") & "," & Val(txt_控除20.Value & "") & ","
        '//扶養人数 ,年末調整還付金 ,年末調整徴収金 ,
        strSQL = strSQL & m_Local.int扶養人数 & "," & vbCrLf

        ' The vbCrLf added just before this only splits the statement text across lines, and SQL
        ' treats it as whitespace.
        strSQL = strSQL & "" & 還付金 & "," & 徴収金 & ","

        '//削除済FLG ,
        strSQL = strSQL & "0,"

        '//登録日 , 更新日 , 更新時間)
        strSQL = strSQL & Now.ToString("yyyyMMdd") & "," & Now.ToString("yyyyMMdd") & "," & Now.ToString("HHmmss")
        ' 登録日 and 更新日 both receive today's yyyyMMdd value, so a new row shows equal registration
        ' and update dates.
        strSQL = strSQL & " );"

        Try

            Call m_clsICF.ExecQuery(strSQL)

            blnReturn = True


        Catch ex As Exception
            ' Unlike Update_給与, a successful insert is not logged. A failure is logged under the
            ' tag "Insert_給与", and the function returns False.
            m_clsLog.Write_Err(ex.Message, strSQL, My.Application.Info.AssemblyName, "Insert_給与", True)

        Finally

        End Try

        Return blnReturn

    End Function


End Class
