' Holds the input check, deletion and employee-loading steps of the pay entry form, all driven by
' the company, year, month and pay type kept in m_Local. Delete_給与賞与 soft-deletes the entered
' employee's pay rows and deduction rows for the period and then calls Chk_data, which recounts
' pay rows against employees and rewrites the period's status code in M_05_給与. Set_従業員 puts the
' period context on m_cls社員 before calling its Read, then shows the employee, the
' employment-insurance exemption label and the dependents count. Is年調Data表示 uses the company's
' 年末調整方法CD setting to decide whether year-end adjustment data applies to the current period.
Partial Public Class frmSLY0100_給与入力
    Inherits System.Windows.Forms.Form

#Region "変数"
#End Region

#Region "入力チェック(Check_Input)"
    ''' <summary>
    ''' 入力チェック
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function Check_Input() As Boolean

        ' The function returns False unless every check passes; at present the only check is the
        ' employee number.
        Check_Input = False

        Dim blnErr As Boolean = False

        With Me

            ' An employee number of 0 counts as not entered.
            If .txt_社員番号.Value = 0 Then
                MessageBox.Show("社員番号は必ず入力してください", "入力エラー - 給与君", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                blnErr = True
            End If

            ' Focus goes back to the employee number so the user can correct it right away.
            If blnErr = True Then
                .txt_社員番号.Focus()
            Else
                Check_Input = True
            End If

        End With
    End Function
#End Region

#Region "データチェック"
    ''' <summary>
    ''' 取込データの件数をチェックする
    '''   1:取込一部
    '''   2:取込済
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Chk_data()

        Try

            Dim Sql As String

            ' Counts employee rows for the company with 有効FLG, 削除済FLG and 退職日付 all equal to 0.
            Sql = " SELECT COUNT(社員No) AS 件数 FROM M_09_社員"
            Sql &= "  WHERE 有効FLG=0 AND 削除済FLG=0"
            Sql &= "    AND 退職日付 = 0"
            Sql &= "    AND 会社CD=" & m_Local.int会社CD
            Dim ds As DataSet
            Dim cnt1 As Integer = 0

            ds = m_clsICF.GetQueryDataSet(Sql, "t_Tmp")
            cnt1 = m_clsICF.ValEx(ds.Tables(0).Rows(0)("件数").ToString())

            Sql = " SELECT COUNT(社員No) AS 件数 FROM D_10_給与"
            ' 年月 is the year followed by a two-digit month, so year 2024 and month 3 give 202403.
            ' Unlike the delete, this count has no 種別 filter.
            Sql &= "  WHERE 年月=" & m_Local.int給与年 & m_Local.int給与月.ToString("00")
            Sql += "    AND  削除済FLG=0"
            Sql &= "    AND 会社CD=" & m_Local.int会社CD
            Dim cnt2 As Integer = 0

            ds = m_clsICF.GetQueryDataSet(Sql, "t_Tmp")
            cnt2 = m_clsICF.ValEx(ds.Tables(0).Rows(0)("件数").ToString())

            ' When no pay rows remain for the period, the status code is left as it was.
            If cnt2 > 0 Then

                Try
                    '全員分のデータがない場合は、取込一部。
                    If cnt2 < cnt1 Then
                        Sql = " UPDATE M_05_給与 SET 状態CD=" & 1
                        Sql &= " WHERE 給与年=" & m_Local.int給与年
                        Sql &= " AND 会社CD=" & m_Local.int会社CD
                        ' M_05_給与 keeps year and month in separate columns rather than a combined
                        ' 年月.
                        Sql &= " AND 給与月=" & m_Local.int給与月
                        m_clsICF.ExecQuery(Sql)

                    Else '全員分のデータがある場合は、取込済
                        Sql = " UPDATE M_05_給与 SET 状態CD=" & 2
                        Sql &= " WHERE 給与年=" & m_Local.int給与年
                        Sql &= " AND 会社CD=" & m_Local.int会社CD
                        Sql &= " AND 給与月=" & m_Local.int給与月
                        m_clsICF.ExecQuery(Sql)

                    End If
                Catch ex As Exception
                    ' The inner handler logs the failing UPDATE text, so an update error does not
                    ' reach the outer handler.
                    m_clsLog.Write_Err(ex.Message, Sql, My.Application.Info.AssemblyName, "Chk_data", True)

                End Try

            End If

        Catch ex As Exception
            ' The outer handler logs errors from the count queries with an empty SQL string.
            ' Errors are logged here rather than thrown, so the calling method goes on.
            m_clsLog.Write_Err(ex.Message, "", My.Application.Info.AssemblyName, "Chk_data", True)

        End Try

    End Sub
#End Region

#Region "削除核"

    ''' <summary>
    ''' 給与賞与を削除(削除済にする)する
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function Delete_給与賞与() As Boolean

        ' Deletion is a soft delete: it sets 削除済FLG to 1 and stamps the update date and time.
        Dim Sql As String = "UPDATE D_10_給与 SET" & vbNewLine

        Dim blnRet As Boolean = False

        Sql &= " 削除済FLG=1,"
        ' The date is written as a yyyyMMdd number and the time as an HHmmss number, without
        ' quotes.
        Sql &= " 更新日=" & Now.ToString("yyyyMMdd") & " , "
        Sql &= " 更新時間=" & Now.ToString("HHmmss")
        Sql &= " WHERE 会社CD=" & m_Local.int会社CD
        Sql &= " AND 年月=" & m_Local.int給与年 & Format(m_Local.int給与月, "00")
        ' The 種別 filter keeps salary and bonus rows of the same 年月 apart.
        Sql &= " AND 種別=" & CType(m_Local.int給与種別, Integer)
        Sql &= " AND 社員No=" & Me.txt_社員番号.Value

        Try
            blnRet = m_clsICF.ExecQuery(Sql)
        Catch ex As Exception
            m_clsLog.Write_Err(ex.Message, Sql, My.Application.Info.AssemblyName, "Delete_給与賞与", True)
            ' If the main update throws, the method returns False at once. In that case the
            ' deduction table is not touched and Chk_data is not called.
            Return False
        Finally
        End Try

        '控除金額テーブルも削除する
        Sql = "UPDATE D_10_給与_控除 SET" & vbNewLine
        ' The deduction table is soft-deleted with the same key as the pay table.
        Sql &= " 削除済FLG=1,"
        Sql &= " 更新日=" & Now.ToString("yyyyMMdd") & " , "
        Sql &= " 更新時間=" & Now.ToString("HHmmss")
        Sql &= " WHERE 会社CD=" & m_Local.int会社CD
        Sql &= " AND 年月=" & m_Local.int給与年 & Format(m_Local.int給与月, "00")
        Sql &= " AND 種別=" & CType(m_Local.int給与種別, Integer)
        Sql &= " AND 社員No=" & Me.txt_社員番号.Value

        Try
            blnRet = m_clsICF.ExecQuery(Sql)

            ' The completion message appears whenever ExecQuery does not throw, whatever value it
            ' returns.
            MsgBox("削除完了", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "確認")
        Catch ex As Exception
            m_clsLog.Write_Err(ex.Message, Sql, My.Application.Info.AssemblyName, "Delete_給与賞与", True)
            blnRet = False
        Finally

        End Try

        '取込データをチェック
        Call Chk_data()

        ' This line runs after Chk_data has recomputed the status, even if the deduction update
        ' failed. The result is only the deduction update's outcome, because blnRet was
        ' overwritten.
        Return blnRet

    End Function
#End Region

#Region "Disposedハンドラ(frmSLY_給与入力_Disposed)"
    ''' <summary>
    ''' Disposedハンドラ
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmSLY_給与入力_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        ' Drops the form's references to its helper objects when the form is disposed.
        m_clsICF = Nothing
        m_clsINP = Nothing
        m_cls会社 = Nothing
        m_cls控除 = Nothing
        m_cls社員 = Nothing
    End Sub
#End Region

#Region "従業員クラスインスタンス"
    ''' <summary>
    ''' 従業員クラス ReadProcess
    ''' </summary>
    ''' <param name="int社員No">[I ]社員No</param>
    ''' <returns></returns>
    ''' <remarks>従業員クラス各プロパティにセット処理</remarks>
    Private Function Set_従業員(ByVal int社員No As Integer) As Boolean

        Dim sSql As String = String.Empty

        ' The function stays False if Read fails or if a retirement check exits early.
        Set_従業員 = False

        If Me.m_Local.int給与種別 = EN_給与種別.en給与 Then
            ' The age reference date is the last day of the pay month. For 2024 and month 2,
            ' 2024/02/01 plus one month is 2024/03/01; minus one day gives 2024/02/29, stored as
            ' "20240229".
            m_cls社員.年齢算出日 = CDate(Me.m_Local.int給与年 & "/" & Me.m_Local.int給与月 & "/1").AddMonths(1).AddDays(-1).ToString("yyyyMMdd")
            m_cls社員.給与年 = Me.m_Local.int給与年
            m_cls社員.給与月 = Me.m_Local.int給与月
            m_cls社員.給与種別 = Me.m_Local.int給与種別
            ' Period values such as 20240401 are formatted as "2024/04/01".
            m_cls社員.勤務期間_開始 = Format(Me.m_Local.int支払期間開始, "0000/00/00")
            m_cls社員.勤務期間_終了 = Format(Me.m_Local.int支払期間終了, "0000/00/00")
        Else
            m_cls社員.給与年 = Me.m_Local.int給与年
            m_cls社員.給与月 = Me.m_Local.int給与月
            m_cls社員.給与種別 = Me.m_Local.int給与種別
            ' For a bonus, the start and end of the work period are both the payment date.
            m_cls社員.勤務期間_開始 = Format(Me.m_Local.int支払日付, "0000/00/00")
            m_cls社員.勤務期間_終了 = Format(Me.m_Local.int支払日付, "0000/00/00")
        End If

        If Me.m_cls社員.Read(int社員No) = True Then
            If Me.m_Local.int給与種別 = EN_給与種別.en給与 Then
                ' Dates are compared as yyyyMMdd integers, and 0 means no retirement date. A
                ' retirement date of 20240331 with a period start of 20240401 blocks entry.
                If m_cls社員.退職日付 <> 0 AndAlso m_cls社員.退職日付 < m_Local.int支払期間開始 Then
                    MsgBox("退職日付以降の給与は入力できません。" & vbNewLine & "退職日付、給与支払期間を確認して下さい", MsgBoxStyle.Information, "確認 - 給与君")
                    Exit Function
                End If
            Else
                If m_cls社員.退職日付 <> 0 AndAlso m_cls社員.退職日付 < m_Local.int支払日付 Then
                    MsgBox("退職日付以降の賞与は入力できません。" & vbNewLine & "退職日付、賞与支払日付を確認して下さい", MsgBoxStyle.Information, "確認 - 給与君")
                    Exit Function
                End If
            End If

            '20231003 SLY120
            If m_cls社員.退職日付 <> 0 Then
                ' Any nonzero retirement date that passed the check above still gets this notice.
                MessageBox.Show("退職日付が入力されています。" & vbNewLine & _
                                "社会保険料控除額をご確認ください。", _
                                "確認 - 給与君", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            '20230920 SLY000
            If m_Local.int給与年 >= 2021 AndAlso m_cls社員.寡婦区分 = cls_従業員.EN_寡婦区分.e特別の寡婦 Then
                ' The warning does not stop the load.
                MsgBox("寡婦区分が「特別の寡婦」に設定されています。「寡婦」または「ひとり親」に変更してください", MsgBoxStyle.Information, "寡婦区分の設定をお願いします")
            End If


            Me.txt_社員番号.Value = m_cls社員.社員番号
            Me.lbl_氏名.Text = m_cls社員.社員氏名

            Me.lbl_所属.Text = m_cls社員("部署名").ToString
            Me.lbl_所属.Tag = m_cls社員("部署CD").ToString

            ' The employee number is locked once an employee is loaded.
            Me.txt_社員番号.Enabled = False
            ' The exemption state is reset first so it does not carry over from a previously
            ' loaded employee.
            Me.lbl_雇用保険免除.Visible = False
            Me.m_Local.bln雇用保険料免除 = False

            If m_cls会社.保険料徴収方法 = cls_SLY会社.EN_保険料徴収方法.e当月徴収 Then
                '雇用保険料免除者チェック
                '当月徴収
                Dim dtChk日付 As Date
                ' The reference date is April 1 of the year that the April-to-March span starts
                ' in. Months 1 to 3 use the previous year, so 2020 month 3 gives 2019/4/1.
                If Me.m_Local.int給与月 < 4 Then
                    dtChk日付 = CDate(Me.m_Local.int給与年 - 1 & "/4/1")
                Else
                    dtChk日付 = CDate(Me.m_Local.int給与年 & "/4/1")
                End If
                ' The age check runs only for periods whose 年月 number is 202003 or lower.
                If Val(Me.m_Local.int給与年 & Me.m_Local.int給与月.ToString("00")) <= 202003 Then
                    'SLY120　20231003
                    If Me.m_clsICF.ValEx(Me.m_cls社員("生年月日").ToString) > 0 Then
                        ' The stored yyyyMMdd birth date is formatted as "0000/00/00" and
                        ' converted to a Date.
                        Dim dtChkDay As Date = Format(Me.m_clsICF.ValEx(Me.m_cls社員("生年月日").ToString), "0000/00/00")
                        ' An age of 64 or more in whole years at the reference date shows the
                        ' label and sets the exemption flag.
                        If Me.m_clsICF.Get_年齢(dtChkDay, cls_PelnotraCommonFunction.EN_年齢.年齢_歳のみ, dtChk日付) >= 64 Then
                            Me.lbl_雇用保険免除.Visible = True
                            Me.m_Local.bln雇用保険料免除 = True
                        End If
                    End If
                End If
            Else
                'SLY120　20231003
                Dim dtChk日付 As Date
                ' The other collection method shifts the boundary by one month: months 1 to 4 use
                ' the previous April, and the cutoff is 202004. For example, 2020 month 4 gives
                ' 2019/4/1.
                If Me.m_Local.int給与月 < 5 Then
                    dtChk日付 = CDate(Me.m_Local.int給与年 - 1 & "/4/1")
                Else
                    dtChk日付 = CDate(Me.m_Local.int給与年 & "/4/1")
                End If
                If Val(Me.m_Local.int給与年 & Me.m_Local.int給与月.ToString("00")) <= 202004 Then
                    'SLY120　20231003
                    If Me.m_clsICF.ValEx(Me.m_cls社員("生年月日").ToString) > 0 Then
                        Dim dtChkDay As Date = Format(Me.m_clsICF.ValEx(Me.m_cls社員("生年月日").ToString), "0000/00/00")
                        If Me.m_clsICF.Get_年齢(dtChkDay, cls_PelnotraCommonFunction.EN_年齢.年齢_歳のみ, dtChk日付) >= 64 Then
                            Me.lbl_雇用保険免除.Visible = True
                            Me.m_Local.bln雇用保険料免除 = True
                        End If
                    End If
                End If
            End If

            If Me.m_Local.int給与種別 = EN_給与種別.en給与 Then
                Dim dtWork As Date = CDate(Me.m_Local.int給与年 & "/" & Me.m_Local.int給与月 & "/1")
                ' The button shows the Japanese-era year and month followed by 給与.
                Me.btn_入力種別.Text = Me.m_clsICF.WarekiFormat(dtWork, "gggyy年M月") & "：給与"
            Else
                Dim dtWork As Date = CDate(Me.m_Local.int給与年 & "/1/1")
                ' For bonuses the month value minus 20 is shown in parentheses, so 22 displays
                ' (2).
                Me.btn_入力種別.Text = Me.m_clsICF.WarekiFormat(dtWork, "gggyy年") & "：賞与(" & (Me.m_Local.int給与月 - 20) & ")"
            End If

            Dim bln初期表示 As Boolean = False
            ' The dependents count is the master's 扶養等人数 plus the value from Get_扶養人数, which is
            ' called with bln初期表示 set to False.
            Me.m_Local.int扶養人数 = Val(Me.m_cls社員("扶養等人数").ToString) + Get_扶養人数(bln初期表示)
            Me.txt_扶養人数.Value = Me.m_Local.int扶養人数

            ' True is reached only after every message and display step has run.
            Set_従業員 = True
        End If

    End Function
#End Region

    ''' <summary>
    ''' For pay, returns True only in month 12 when 年末調整方法CD is 1. For bonuses, returns True when
    ''' the setting is 3 and the current month equals the highest 給与月 among that year's rows with
    ''' 給与区分=2.
    ''' </summary>
    Private Function Is年調Data表示() As Boolean
        Is年調Data表示 = False
        If Me.m_Local.int給与種別 = EN_給与種別.en給与 Then
            If Me.m_cls会社("年末調整方法CD") = 1 AndAlso Me.m_Local.int給与月 = 12 Then
                Is年調Data表示 = True
            End If
        Else
            If Me.m_cls会社("年末調整方法CD") = 3 Then
                Dim sSql As String = " SELECT MAX(給与月) AS 給与月 FROM M_05_給与 "
                sSql &= " WHERE "
                sSql &= " 会社CD=" & Me.m_Local.int会社CD
                sSql &= " AND 給与年=" & Me.m_Local.int給与年
                sSql &= " AND 有効FLG=0"
                sSql &= " AND 給与区分=2"
                Dim ds As DataSet = Me.m_clsICF.GetQueryDataSet(sSql, "t_Tmp")
                If ds.Tables(0).Rows.Count > 0 Then
                    If ds.Tables(0).Rows(0)("給与月") = Me.m_Local.int給与月 Then
                        Is年調Data表示 = True
                    End If
                End If
                ds.Dispose()
                ds = Nothing
            End If
        End If
    End Function

End Class
