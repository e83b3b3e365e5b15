' Loads one employee into a payroll or bonus entry form, checks the entry, writes its deduction
' row, soft-deletes it, and refreshes the month's completion status, all for the company, year,
' month and type held in m_Local. Set_従業員 fills the labels and works out the dependent count into
' m_Local.int扶養人数, which Update_控除 later writes back with the control values. Delete_給与賞与 flags
' both the main and deduction rows as deleted and then calls Chk_data, which compares active
' employees with registered entries and sets the month's 状態CD. Each query is built by string
' concatenation, run through m_clsICF, and any exception is logged through m_clsLog rather than
' raised. Is年調Data表示 decides from the company's year-end method whether the year-end refund and
' collection figures apply.
Option Strict Off
Option Explicit On

Imports GrapeCity.Win.Editors
Partial Public Class frmSLY0100_給与入力
    Inherits System.Windows.Forms.Form

    '通常変数

    '共通クラス

    'クラス（テーブルデータクラス）


    '-----------------------------------------------------------------------------------------------
    '   機能：給与（控除）情報書き込み（共通）
    '
    '   引数：なし
    '
    '   戻値：True      - 更新成功
    '       ：False     - 更新失敗
    '
    '   備考：
    '-----------------------------------------------------------------------------------------------
    Private Function Update_控除() As Boolean

        Dim strSQL As String
        ' intStep goes into the error log's method label, so a failure shows how far the method
        ' got (1 while building the SQL, 2 when the update was attempted).
        Dim intStep As Integer = 1        'エラー表示用の手順No
        Dim err_cnt As Integer
        Dim blnRet As Boolean
        Dim int還付金 As Integer
        Dim int徴収金 As Integer

        blnRet = False                      '書き込み実行結果（True=実行,False=未実行）
        int還付金 = 0
        int徴収金 = 0
        ' A hidden year-end field is written as 0, so its stored amount is cleared rather than
        ' kept.
        If txt_年末調整還付金.Visible Then
            int還付金 = CInt(txt_年末調整還付金.Value)
        End If
        If txt_年末調整徴収金.Visible Then
            int徴収金 = CInt(txt_年末調整徴収金.Value)
        End If
        intStep = 1

        'SQL文の設定
        strSQL = " UPDATE D_10_給与_控除 SET "
        ' Appending "" before Val turns an empty control value into 0 instead of failing, so every
        ' deduction column always receives a number.
        strSQL = strSQL & " 健康保険=" & Val(txt_控除1.Value & "") & ","
        strSQL = strSQL & " 介護保険料=" & Val(txt_控除2.Value & "") & ", "
        strSQL = strSQL & " 厚生年金=" & Val(txt_控除3.Value & "") & ", "
        strSQL = strSQL & " 雇用保険料=" & Val(txt_控除4.Value & "") & ", "
        strSQL = strSQL & " 社会保険合計=" & Val(txt_控除5.Value & "") & ", "
        strSQL = strSQL & " 課税対象額=" & Val(txt_控除6.Value & "") & ", "
        strSQL = strSQL & " 所得税=" & Val(txt_控除7.Value & "") & ", "
        strSQL = strSQL & " 住民税=" & Val(txt_控除8.Value & "") & ", "
        strSQL = strSQL & " 控除9=" & Val(txt_控除9.Value & "") & ", "
        strSQL = strSQL & " 控除10=" & Val(txt_控除10.Value & "") & ", "
        strSQL = strSQL & " 控除11=" & Val(txt_控除11.Value & "") & ","
        strSQL = strSQL & " 控除12=" & Val(txt_控除12.Value & "") & ", "
        strSQL = strSQL & " 控除13=" & Val(txt_控除13.Value & "") & ", "
        strSQL = strSQL & " 控除14=" & Val(txt_控除14.Value & "") & ", "
        strSQL = strSQL & " 控除15=" & Val(txt_控除15.Value & "") & ", "
        strSQL = strSQL & " 控除16=" & Val(txt_控除16.Value & "") & ", "
        strSQL = strSQL & " 控除17=" & Val(txt_控除17.Value & "") & ", "
        strSQL = strSQL & " 控除18=" & Val(txt_控除18.Value & "") & ", "
        strSQL = strSQL & " 控除19=" & Val(txt_控除19.Value & "") & ", "
        strSQL = strSQL & " 控除20=" & Val(txt_控除20.Value & "") & ", "
        ' The dependent count comes from m_Local, not from txt_扶養人数, so it is the value Set_従業員
        ' computed when the employee was loaded.
        strSQL = strSQL & " 扶養人数=" & m_Local.int扶養人数 & ","
        strSQL = strSQL & " 年末調整還付金=" & int還付金 & ","
        strSQL = strSQL & " 年末調整徴収金=" & int徴収金 & ","
        ' Clearing 削除済FLG makes saving revive a row that Delete_給与賞与 had flagged as deleted.
        strSQL = strSQL & " 削除済FLG=0,"
        ' Date and time are written as bare digit strings, e.g. 20200315 and 093005, with no
        ' quotes.
        strSQL = strSQL & " 更新日=" & Now.ToString("yyyyMMdd") & " , "
        strSQL = strSQL & " 更新時間=" & Now.ToString("HHmmss")
        strSQL = strSQL & " WHERE 会社CD=" & m_Local.int会社CD
        ' 年月 is the year followed by the zero-padded month, e.g. year 2020 and month 3 give
        ' 202003.
        strSQL = strSQL & " AND 年月=" & m_Local.int給与年 & Format(m_Local.int給与月, "00")
        strSQL = strSQL & " AND 種別=" & m_Local.int給与種別
        strSQL = strSQL & " AND 社員No=" & txt_社員番号.Value
        strSQL = strSQL & ";"
        intStep = 2
        Try
            'DBの更新実施
            m_clsICF.ExecQuery(strSQL)

            ' Success only means ExecQuery did not throw; its return value is not checked here.
            blnRet = True
            intStep = 6
        Catch ex As Exception

            ' The exception is logged and swallowed, so the caller sees only False.
            m_clsLog.Write_Err(ex.Message, strSQL, My.Application.Info.AssemblyName, "Update_控除(" & CStr(intStep) & ")", True)

        Finally
        End Try


        Return blnRet

    End Function

    '-----------------------------------------------------------------------------------------------
    '   機能：入力された情報のチェック
    '
    '   引数：なし
    '
    '   戻値：True      - チェック成功
    '       ：False     - チェック失敗
    '
    '   備考：
    '-----------------------------------------------------------------------------------------------
    Private Function Check_Input() As Boolean

        Dim blnRet As Boolean
        Dim blnERR As Boolean

        blnRet = False
        blnERR = False

        ' Only an employee number of 0 is rejected; no other input is checked here.
        Select Case txt_社員番号.Value
            Case 0
                MessageBox.Show("社員番号は必ず入力してください", "入力エラー - 給与君", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                blnERR = True
        End Select
        If blnERR = True Then
            ' Focus goes back to the number field so the user can correct it straight away.
            txt_社員番号.Focus()
        Else
            blnRet = True
        End If

        Return blnRet

    End Function

    '-----------------------------------------------------------------------------------------------
    '   機能：給与データの登録件数から給与の状態を更新
    '
    '   引数：なし
    '
    '   戻値：なし
    '
    '   備考：
    '-----------------------------------------------------------------------------------------------
    Private Sub Chk_data()
        Dim strSQL As String
        Dim ds As DataSet
        Dim int登録済金額 As Integer
        Dim int給与データ As Integer
        Try
            '給与データからの取得件数をカウント
            strSQL = " SELECT COUNT(社員No) AS 件数 FROM M_09_社員"
            strSQL = strSQL & "  WHERE 有効FLG=0 AND 削除済FLG=0"
            '退職者チェックを外す
            strSQL = strSQL & "    AND 退職日付 = 0"
            strSQL = strSQL & "    AND 会社CD=" & m_Local.int会社CD
            int給与データ = 0

            ds = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")
            ' ValEx reads the COUNT result as a number for the comparison below.
            int給与データ = m_clsICF.ValEx(ds.Tables(0).Rows(0).Item("件数").ToString)

            '給与データからの取得件数をカウント
            strSQL = " SELECT COUNT(社員No) AS 件数 FROM D_10_給与"
            ' This count has no type filter, so every undeleted entry of the company in the month
            ' counts toward the total.
            strSQL = strSQL & "  WHERE 年月=" & CStr(m_Local.int給与年) & m_Local.int給与月.ToString("00")
            strSQL = strSQL & "    AND  削除済FLG=0"
            strSQL = strSQL & "    AND 会社CD=" & m_Local.int会社CD

            int登録済金額 = 0

            ds = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")
            ' Despite its name, int登録済金額 holds the count of registered entries, not an amount.
            int登録済金額 = m_clsICF.ValEx(ds.Tables(0).Rows(0).Item("件数").ToString)

            '0以外なら登録済み
            If int登録済金額 > 0 Then
                Try
                    ' Fewer entries than employees marks the month 状態CD=1, otherwise 2; e.g. 10
                    ' employees and 7 entries give 1, while 10 or more entries give 2.
                    If int登録済金額 < int給与データ Then
                        strSQL = " UPDATE M_05_給与 SET 状態CD=" & 1
                        ' M_05_給与 stores year and month in separate columns, unlike the combined
                        ' 年月 used in D_10_給与.
                        strSQL = strSQL & " WHERE 給与年=" & m_Local.int給与年
                        strSQL = strSQL & " AND 会社CD=" & m_Local.int会社CD
                        strSQL = strSQL & " AND 給与月=" & m_Local.int給与月
                        m_clsICF.ExecQuery(strSQL)

                    Else
                        strSQL = " UPDATE M_05_給与 SET 状態CD=" & 2
                        strSQL = strSQL & " WHERE 給与年=" & m_Local.int給与年
                        strSQL = strSQL & " AND 会社CD=" & m_Local.int会社CD
                        strSQL = strSQL & " AND 給与月=" & m_Local.int給与月
                        m_clsICF.ExecQuery(strSQL)
                    End If
                Catch ex As Exception
                    ' An update failure is logged with its SQL; failures in the counting queries
                    ' reach the outer handler, which logs no SQL.
                    m_clsLog.Write_Err(ex.Message, strSQL, My.Application.Info.AssemblyName, "Chk_data", True)

                End Try
            End If
        Catch ex As Exception

            m_clsLog.Write_Err(ex.Message, "", My.Application.Info.AssemblyName, "Chk_data", True)

        End Try

    End Sub
    '-----------------------------------------------------------------------------------------------
    '   機能：給与・控除情報の削除（削除済FLGを設定）
    '
    '   引数：なし
    '
    '   戻値：True      - 更新成功
    '       ：False     - 更新失敗
    '
    '   備考：
    '-----------------------------------------------------------------------------------------------
    Private Function Delete_給与賞与() As Boolean

        Dim strSQL As String
        Dim blnRet As Boolean

        ' Deletion is a soft delete: the rows stay and only 削除済FLG and the update stamp change.
        strSQL = "UPDATE D_10_給与 SET" & vbNewLine
        blnRet = False

        strSQL = strSQL & " 削除済FLG=1,"
        strSQL = strSQL & " 更新日=" & Now.ToString("yyyyMMdd") & " , "
        strSQL = strSQL & " 更新時間=" & Now.ToString("HHmmss")
        strSQL = strSQL & " WHERE 会社CD=" & m_Local.int会社CD
        strSQL = strSQL & " AND 年月=" & m_Local.int給与年 & Format(m_Local.int給与月, "00")
        strSQL = strSQL & " AND 種別=" & m_Local.int給与種別
        strSQL = strSQL & " AND 社員No=" & txt_社員番号.Value
        Try
            'DBの更新実施（給与賞与額ファイル）
            blnRet = m_clsICF.ExecQuery(strSQL)
        Catch ex As Exception
            m_clsLog.Write_Err(ex.Message, strSQL, My.Application.Info.AssemblyName, "Delete_給与賞与", True)
            ' If the main row cannot be flagged, the deduction row is not touched and Chk_data is
            ' not run.
            Return False

        Finally
        End Try

        ' There is no transaction: if this second update fails, the main row stays deleted and
        ' False is returned.
        strSQL = "UPDATE D_10_給与_控除 SET" & vbNewLine

        strSQL = strSQL & " 削除済FLG=1,"
        strSQL = strSQL & " 更新日=" & Now.ToString("yyyyMMdd") & " , "
        strSQL = strSQL & " 更新時間=" & Now.ToString("HHmmss")
        strSQL = strSQL & " WHERE 会社CD=" & m_Local.int会社CD
        strSQL = strSQL & " AND 年月=" & m_Local.int給与年 & Format(m_Local.int給与月, "00")
        strSQL = strSQL & " AND 種別=" & m_Local.int給与種別
        strSQL = strSQL & " AND 社員No=" & txt_社員番号.Value
        Try
            'DBの更新実施（給与賞与額控除ファイル）
            blnRet = m_clsICF.ExecQuery(strSQL)
            ' The completion message follows the second ExecQuery whatever value it returns; only
            ' an exception skips it.
            MsgBox("削除完了", vbInformation, "確認")

        Catch ex As Exception
            m_clsLog.Write_Err(ex.Message, strSQL, My.Application.Info.AssemblyName, "Delete_給与賞与", True)
            blnRet = False

        Finally
        End Try
        ' Chk_data runs even when the second update failed, so the month status reflects the main
        ' rows' new count.
        Chk_data()
        Return blnRet

    End Function
    Private Sub frmSLY_給与入力_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        'クラス開放
        m_clsICF = Nothing
        m_clsINP = Nothing

        m_cls会社 = Nothing
        m_cls控除 = Nothing
        m_cls社員 = Nothing

    End Sub

    '-----------------------------------------------------------------------------------------------
    '   機能：社員情報をセット（給与入力用）
    '
    '   引数：int社員No
    '
    '   戻値：True    -　セット成功
    '         False   -  セット失敗
    '   備考：
    '-----------------------------------------------------------------------------------------------
    Private Function Set_従業員(ByVal int社員No As Integer) As Boolean

        Dim strSQL As String
        Dim old_意向 As DateTime
        Dim dtmWork As DateTime
        Dim blnSet As Boolean

        Dim dtm判定 As DateTime
        Dim dtm生年月日 As DateTime
        Dim dtmWork_年調月 As DateTime
        Dim dtmWork_賞与日付 As DateTime

        strSQL = String.Empty
        ' The function returns False unless the employee is read and passes the retirement checks.
        Set_従業員 = False

        If m_Local.int給与種別 = EN_給与種別.en給与 Then


            dtmWork = CDate(m_Local.int給与年 & "/" & m_Local.int給与月 & "/1")
            ' The age reference date is the last day of the pay month, e.g. 2020/2 gives 2020/2/1,
            ' plus one month less one day, "20200229".
            m_cls社員.年齢算出日 = dtmWork.AddMonths(1).AddDays(-1).ToString("yyyyMMdd")

            m_cls社員.給与年 = m_Local.int給与年
            m_cls社員.給与月 = m_Local.int給与月
            m_cls社員.給与種別 = m_Local.int給与種別
            ' The period bounds are digit dates shaped for display, e.g. 20200101 becomes
            ' "2020/01/01"; for a bonus both bounds are the payment date.
            m_cls社員.勤務期間_開始 = Format(m_Local.int支払期間開始, "0000/00/00")
            m_cls社員.勤務期間_終了 = Format(m_Local.int支払期間終了, "0000/00/00")
        Else
            m_cls社員.給与年 = m_Local.int給与年
            m_cls社員.給与月 = m_Local.int給与月
            m_cls社員.給与種別 = m_Local.int給与種別
            m_cls社員.勤務期間_開始 = Format(m_Local.int支払日付, "0000/00/00")
            m_cls社員.勤務期間_終了 = Format(m_Local.int支払日付, "0000/00/00")
        End If

        ' The year, month, type and period are set on m_cls社員 before Read is called.
        If m_cls社員.Read(int社員No) Then
            If m_Local.int給与種別 = EN_給与種別.en給与 Then
                If m_cls社員.退職日付 <> 0 Then
                    ' Retirement and period dates are compared as yyyyMMdd integers, e.g. retired
                    ' 20200115 with a period starting 20200201 is refused.
                    If m_cls社員.退職日付 < m_Local.int支払期間開始 Then
                        MsgBox("退職日付以降の給与は入力できません。" & vbNewLine & "退職日付、給与支払期間を確認して下さい", vbInformation, "確認 - 給与君")
                        Exit Function
                    End If
                End If
            Else
                If m_cls社員.退職日付 <> 0 Then
                    If m_cls社員.退職日付 < m_Local.int支払日付 Then
                        MsgBox("退職日付以降の賞与は入力できません。" & vbNewLine & "退職日付、賞与支払日付を確認して下さい", vbInformation, "確認 - 給与君")
                        Exit Function
                    End If
                End If
            End If

            ' A retirement date that passed the checks above still triggers a reminder to review
            ' the social insurance deductions.
            If m_cls社員.退職日付 <> 0 Then
                MessageBox.Show("退職日付が入力されています。" _
                               & vbNewLine & "社会保険料控除額をご確認ください。", "確認 - 給与君", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

            blnSet = True

            txt_社員番号.Value = m_cls社員.社員番号
            lbl_氏名.Text = m_cls社員.社員氏名
            lbl_所属.Text = m_cls社員.Item("部署名").ToString
            lbl_所属.Tag = m_cls社員.Item("部署CD").ToString

            ' Locking the number field keeps the loaded employee fixed for the rest of the entry.
            txt_社員番号.Enabled = False


            ' January to March belong to the year that started on the previous April 1; e.g. month
            ' 2 of 2020 uses 2019/4/1. For a bonus the month is taken from the payment date.
            If (m_Local.int給与種別 = EN_給与種別.en給与 AndAlso m_Local.int給与月 < 4) OrElse _
               (m_Local.int給与種別 <> EN_給与種別.en給与 AndAlso (m_Local.int支払日付 \ 100) Mod 100 < 4) Then
                dtmWork_年調月 = CDate(m_Local.int給与年 - 1 & "/4/1")
            Else
                dtmWork_年調月 = CDate(m_Local.int給与年 & "/4/1")
            End If

            '雇用保険料免除者なら表示
            ''現在：給与算出年月時点で６４歳以上なら表示
            lbl_雇用保険免除.Visible = False
            m_Local.bln雇用保険料免除 = False
            ' A birth date of 0 skips the check, leaving the exemption off.
            If m_clsICF.ValEx(m_cls社員.Item("生年月日").ToString) > 0 Then
                dtm生年月日 = Format(m_clsICF.ValEx(m_cls社員.Item("生年月日").ToString), "0000/00/00")
                ' The age is taken at the April 1 found above, e.g. born 1956/3/10 and reference
                ' 2020/4/1 gives 64, so the exemption label shows and m_Local.bln雇用保険料免除 is set.
                If CDbl(m_clsICF.Get_年齢(dtm生年月日, cls_PelnotraCommonFunction.EN_年齢.年齢_歳のみ, _
                                         dtmWork_年調月)) >= 64 Then
                    lbl_雇用保険免除.Visible = True
                    m_Local.bln雇用保険料免除 = True
                End If
            End If

            '入力種別
            If m_Local.int給与種別 = EN_給与種別.en給与 Then
                dtmWork_賞与日付 = CDate(m_Local.int給与年 & "/" & m_Local.int給与月 & "/1")
                ' WarekiFormat shows the date in the Japanese era calendar.
                btn_入力種別.Text = m_clsICF.WarekiFormat(dtmWork_賞与日付, "gggyy年M月") & "：" & "給与"
            Else
                dtmWork_賞与日付 = CDate(m_Local.int給与年 & "/1/1")
                ' For a bonus the shown number is 給与月 minus 20, e.g. 給与月 22 displays "(2)".
                btn_入力種別.Text = m_clsICF.WarekiFormat(dtmWork_賞与日付, "gggyy年") & "：" & "賞与" _
                                        & "(" & (m_Local.int給与月 - 20).ToString & ")"
            End If

            '扶養人数（内容：社員情報中の値をセットしてから、各控除の配偶者控除を加算）
            m_Local.int扶養人数 = Val(m_cls社員.Item("扶養等人数").ToString) + Get_扶養人数()
            If Val(m_cls社員.Item("配偶者区分CD").ToString) = 1 Or Val(m_cls社員.Item("配偶者区分CD").ToString) = 2 Then   '有り
                m_Local.int扶養人数 = m_Local.int扶養人数 + 1
            End If

            ' Both the field and m_Local hold the count; Update_控除 writes the m_Local value.
            txt_扶養人数.Value = m_Local.int扶養人数
            Set_従業員 = True
        Else
            Set_従業員 = False
        End If


    End Function

    '-----------------------------------------------------------------------------------------------
    '   機能：会社.年末調整方法によって年調還付・徴収欄を表示するか？
    '   引数：なし
    '   戻値：True    -　表示
    '         False   -  非表示
    '   備考：Me.会社情報取得後に呼び出すこと
    '-----------------------------------------------------------------------------------------------
    Private Function Is年調Data表示() As Boolean

        Dim strSQL As String
        Dim ds As DataSet

        Dim bln表示 As Boolean

        bln表示 = False

        ' m_cls会社 must already be loaded, since both branches read 年末調整方法CD from it.
        If m_Local.int給与種別 = EN_給与種別.en給与 Then
            '給与の場合
            'Aが対象：年末調整方法CD → 1->毎月調整金額,2->徴収金額,3->均等調整
            '指定月が12月の場合のみ
            If (CDbl(m_cls会社.Item("年末調整方法CD")) = 1) AndAlso _
               (m_Local.int給与月 = 12) Then
                bln表示 = True
            End If
        Else
            '賞与の場合
            '賞与Data取得済の指定年月の内、最も遅い月を取得し、その月が指定月と一致する場合に表示
            '　※賞与支払い月(1-12)でチェックすると同月が複数のパターンが考えられる
            '　　（例：夏7月、冬12月）年明けの1月は未計上
            If CDbl(m_cls会社.Item("年末調整方法CD")) = 3 Then
                ' The latest 給与月 among the year's valid rows with 給与区分=2 is compared with the
                ' current month, so only the final bonus of the year shows the figures.
                strSQL = " SELECT MAX(給与月) AS 給与月 FROM M_05_給与 "
                strSQL = strSQL & " WHERE "
                strSQL = strSQL & " 会社CD=" & m_Local.int会社CD
                strSQL = strSQL & " AND 給与年=" & m_Local.int給与年
                strSQL = strSQL & " AND 有効FLG=0"
                strSQL = strSQL & " AND 給与区分=2"
                ds = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")
                If ds.Tables(0).Rows.Count > 0 Then
                    If ds.Tables(0).Rows(0).Item("給与月") = m_Local.int給与月 Then
                        bln表示 = True
                    End If
                End If

                ' The DataSet is released once the comparison is done.
                ds.Dispose()
                ds = Nothing
            End If
        End If

        Return bln表示
    End Function

End Class
