' Saves, checks and soft-deletes one employee's monthly pay entry on the pay-entry form. It builds
' SQL text from the form's inputs and the shared m_Local settings and runs it through m_clsICF.
' Update_控除 writes the deduction row. Update_定額減税 spreads the employee's fixed tax-reduction total
' across the months held in m_Local.ds定額減税 and writes them back, and Check_定額減税 compares that
' in-memory table with the saved deduction rows and marks any differences. Delete_給与賞与 chains
' these steps and ends with Chk_data, which refreshes the month's entry status.
Imports GrapeCity.Win.Input
Imports System.Data.SqlClient

Partial Public Class frmSLY0100_給与入力
    Inherits System.Windows.Forms.Form

#Region "メンバー変数"

#End Region


    ''' ************************************************************************************************
    ''' <summary>
    ''' 控除情報更新
    ''' </summary>
    ''' <return>TRUE:更新成功 , FALSE:更新失敗</return>
    ''' ************************************************************************************************
    Private Function Update_控除() As Boolean
        ' Step marker written into the error log, so a logged failure shows how far the method got
        ' (1 = building, 2 = executing, 6 = done).
        Dim int_RTN As Integer = 1
        Dim bln_RTN As Boolean = False

        Dim 年末調整還付金 As Long = 0
        Dim 年末調整徴収金 As Long = 0

        ' The year-end adjustment amounts are taken only while their boxes are shown; when a box
        ' is hidden, 0 is written, which clears any earlier value.
        If txt_年末調整還付金.Visible = True Then 年末調整還付金 = txt_年末調整還付金.Value
        If txt_年末調整徴収金.Visible = True Then 年末調整徴収金 = txt_年末調整徴収金.Value

        int_RTN = 1

        ' Each Val(x & "") turns an empty or null box into 0, so a blank field stores zero rather
        ' than breaking the SQL.
        Dim Cmd As String = " UPDATE D_10_給与_控除 SET "
        Cmd = Cmd & " 健康保険=" & Val(txt_控除1.Value & "") & ","
        Cmd = Cmd & " 介護保険料=" & Val(txt_控除2.Value & "") & ", "
        Cmd = Cmd & " 厚生年金=" & Val(txt_控除3.Value & "") & ", "
        Cmd = Cmd & " 雇用保険料=" & Val(txt_控除4.Value & "") & ", "
        Cmd = Cmd & " 社会保険合計=" & Val(txt_控除5.Value & "") & ", "
        Cmd = Cmd & " 課税対象額=" & Val(txt_控除6.Value & "") & ", "
        Cmd = Cmd & " 所得税=" & Val(txt_控除7.Value & "") & ", "
        Cmd = Cmd & " 住民税=" & Val(txt_控除8.Value & "") & ", "
        Cmd = Cmd & " 控除9=" & Val(txt_控除9.Value & "") & ", "
        Cmd = Cmd & " 控除10=" & Val(txt_控除10.Value & "") & ", "
        Cmd = Cmd & " 控除11=" & Val(txt_控除11.Value & "") & ","
        Cmd = Cmd & " 控除12=" & Val(txt_控除12.Value & "") & ", "
        Cmd = Cmd & " 控除13=" & Val(txt_控除13.Value & "") & ", "
        Cmd = Cmd & " 控除14=" & Val(txt_控除14.Value & "") & ", "
        Cmd = Cmd & " 控除15=" & Val(txt_控除15.Value & "") & ", "
        Cmd = Cmd & " 控除16=" & Val(txt_控除16.Value & "") & ", "
        Cmd = Cmd & " 控除17=" & Val(txt_控除17.Value & "") & ", "
        Cmd = Cmd & " 控除18=" & Val(txt_控除18.Value & "") & ", "
        Cmd = Cmd & " 控除19=" & Val(txt_控除19.Value & "") & ", "
        Cmd = Cmd & " 控除20=" & Val(txt_控除20.Value & "") & ", "
        Cmd = Cmd & " 子供支援金=" & Val(txt_控除21.Value & "") & ", "
        ' The dependant count comes from m_Local, not from a box on this form.
        Cmd = Cmd & " 扶養人数=" & m_Local.int扶養人数 & ","
        Cmd = Cmd & " 年末調整還付金=" & 年末調整還付金 & ","
        Cmd = Cmd & " 年末調整徴収金=" & 年末調整徴収金 & ","
        Cmd = Cmd & " 定額減税控除=" & Val(txt_所得税減税額.Value & "") & ","
        Cmd = Cmd & " 定額減税残額=" & Val(txt_定額減税残額.Value & "") & ","
        Cmd = Cmd & " 削除済FLG=0,"
        ' Date and time are stored as plain numbers, for example yyyyMMdd and HHmmss, with no
        ' quotes.
        Cmd = Cmd & " 更新日=" & Now.ToString("yyyyMMdd") & " , "
        Cmd = Cmd & " 更新時間=" & Now.ToString("HHmmss")
        Cmd = Cmd & " WHERE 会社CD=" & m_Local.int会社CD
        ' 年月 is the four-digit year followed by the month padded to two digits, so month 3 becomes
        ' "03"; the Delete and Chk_data queries build the key the same way.
        Cmd = Cmd & " AND 年月=" & m_Local.int給与年 & Format(m_Local.int給与月, "00")
        Cmd = Cmd & " AND 種別=" & CInt(m_Local.int給与種別)
        Cmd = Cmd & " AND 社員No=" & txt_社員番号.Value

        Cmd = Cmd & ";"

        int_RTN = 2
        Try
            ' The result of ExecQuery is not checked, so only an exception makes the method return
            ' False.
            m_clsICF.ExecQuery(Cmd)
            bln_RTN = True

            int_RTN = 6
        Catch ex As Exception
            m_clsLog.Write_Err(ex.Message, Cmd, My.Application.Info.AssemblyName, "Update_控除(" & int_RTN & ")", True)
        Finally

        End Try

        Return bln_RTN
    End Function

    ''' ************************************************************************************************
    ''' <summary>
    ''' 定額減税更新
    ''' </summary>
    ''' <return>TRUE:更新成功 , FALSE:更新失敗</return>
    ''' ************************************************************************************************
    Private Function Update_定額減税(bln削除MODE As Boolean) As Boolean
        Dim int_RTN As Integer = 1
        Dim bln_RTN As Boolean = False
        ' Running balance, starting at the employee's total reduction and reduced month by month
        ' in table row order.
        Dim intTableMax As Integer = m_Local.int定額減税額
        '// 月ごとの定額減税額を計算
        For Each Row As DataRow In m_Local.ds定額減税.Tables(0).Rows
            ' Worked example with a total of 30000 and rows month 6 = 10000, month 7 (current) =
            ' 15000 from the box, month 8 = 10000. Month 6 leaves 20000. Month 7 leaves 5000.
            ' Month 8 asks for more than remains, so its amount is cut to 5000 and the balance
            ' becomes 0.
            If Row("月") = m_Local.int給与月 Then
                ' In delete mode the current month's reduction becomes 0, which returns its share
                ' to the later months.
                If bln削除MODE Then
                    Row("減税額") = 0
                Else
                    Row("減税額") = txt_所得税減税額.Value
                End If
                ' The balance is clamped at 0 so an entered amount larger than what remains can't
                ' produce a negative balance.
                intTableMax -= Row("減税額")
                If intTableMax < 0 Then intTableMax = 0
                Row("減税残額") = intTableMax
            Else
                If intTableMax >= Row("減税額") Then
                    intTableMax -= Row("減税額")
                    Row("減税残額") = intTableMax
                Else
                    Row("減税額") = intTableMax
                    intTableMax = 0
                    Row("減税残額") = intTableMax
                End If
            End If
        Next

        ' The rows of m_Local.ds定額減税 were changed in place above, so Check_定額減税 and the
        ' confirmation form later see these recalculated values.
        Dim Cmd As String = " UPDATE D_20_定額減税 SET "
        Cmd = Cmd & "定額減税残額=" & intTableMax & ","
        For Each Row As DataRow In m_Local.ds定額減税.Tables(0).Rows
            ' One pair of columns per month, named from the 月 value, for example 定額減税7 and 定額減税残7.
            Cmd &= "定額減税" & Row("月") & "=" & Row("減税額").ToString() & ","
            Cmd &= "定額減税残" & Row("月") & "=" & Row("減税残額").ToString() & ","
        Next
        Cmd = Cmd & " 削除済FLG=0,"
        Cmd = Cmd & " 更新日=" & Now.ToString("yyyyMMdd") & " , "
        Cmd = Cmd & " 更新時間=" & Now.ToString("HHmmss")
        Cmd = Cmd & " WHERE "
        Cmd = Cmd & " 対象年=" & m_Local.int給与年
        Cmd = Cmd & " AND 会社CD=" & m_Local.int会社CD
        Cmd = Cmd & " AND 社員No=" & txt_社員番号.Value

        Try
            m_clsICF.ExecQuery(Cmd)
            bln_RTN = True

            int_RTN = 6
        Catch ex As Exception
            m_clsLog.Write_Err(ex.Message, Cmd, My.Application.Info.AssemblyName, "Update_控除(" & int_RTN & ")", True)
        Finally

        End Try

        Return bln_RTN
    End Function
    ''' <summary>
    ''' Returns True when at least one month in m_Local.ds定額減税 differs from the saved deduction
    ''' rows; each differing row gets 摘要 = "要確認".
    ''' </summary>
    Private Function Check_定額減税() As Boolean
        Dim bln_RTN As Boolean = False
        Dim SqlStr As String = "SELECT * FROM D_10_給与_控除 "
        SqlStr = SqlStr & " WHERE "
        SqlStr = SqlStr & " 会社CD=" & m_Local.int会社CD
        ' Covers every 年月 of the pay year, from year&"01" up to year&"99".
        SqlStr = SqlStr & " AND 年月>=" & m_Local.int給与年 & "01"
        SqlStr = SqlStr & " AND 年月<=" & m_Local.int給与年 & "99"
        SqlStr = SqlStr & " AND 社員No=" & txt_社員番号.Value
        SqlStr = SqlStr & " AND 削除済FLG=0"
        Dim dsRet As DataSet = m_clsICF.GetQueryDataSet(SqlStr, "t_Tmp")
        For Each Row As DataRow In dsRet.Tables(0).Rows
            ' 年月 is split back into its four-digit year and its last two digits, the month.
            Dim iYear As Integer = Strings.Left(Row("年月").ToString(), 4)
            Dim iMonth As Integer = Strings.Right(Row("年月").ToString(), 2)
            For i As Integer = 0 To m_Local.ds定額減税.Tables(0).Rows.Count - 1
                With m_Local.ds定額減税.Tables(0)
                    ' Only the first matching table row is compared; Exit For then moves on to the
                    ' next saved row.
                    If .Rows(i)("年") = iYear AndAlso .Rows(i)("月") = iMonth AndAlso .Rows(i)("支払日") >= 20240601 Then
                        ' Both values go through Val, so a null on either side compares as 0.
                        If Val(.Rows(i)("減税額") & "") <> Val(Row("定額減税控除").ToString()) Then
                            .Rows(i)("摘要") = "要確認"
                            bln_RTN = True
                        End If
                        If Val(.Rows(i)("減税残額") & "") <> Val(Row("定額減税残額").ToString()) Then
                            .Rows(i)("摘要") = "要確認"
                            bln_RTN = True
                        End If
                        Exit For
                    End If
                End With
            Next
        Next

        dsRet.Dispose()
        dsRet = Nothing

        Return bln_RTN
    End Function

    ''' ************************************************************************************************
    ''' <summary>
    ''' 入力チェック
    ''' </summary>
    ''' <return>TRUE:入力OK , FALSE:入力未</return>
    ''' ************************************************************************************************
    Private Function Check_Input() As Boolean
        ' Only a 社員番号 of 0 is rejected; the user is warned, focus returns to the box, and the
        ' method returns False.
        Dim bln_RTN As Boolean = False
        Dim bln_Focus As Boolean = False
        '// 社員番号
        Select Case txt_社員番号.Value
            Case 0
                MessageBox.Show("社員番号は必ず入力してください", "入力エラー - 給与君", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                bln_Focus = True
        End Select

        If bln_Focus = True Then
            txt_社員番号.Focus()
        Else
            bln_RTN = True
        End If

        Return bln_RTN
    End Function

    ''' <summary>
    ''' Sets the month's entry status in M_05_給与 by comparing how many active employees the company
    ''' has with how many pay rows exist for the month.
    ''' </summary>
    Private Sub Chk_data()

        Try
            ' Active means 有効FLG=0, not deleted, and no retirement date (退職日付 = 0).
            Dim SqlString = " SELECT COUNT(社員No) AS 件数 FROM M_09_社員"
            SqlString = SqlString & "  WHERE 有効FLG=0 AND 削除済FLG=0"
            SqlString = SqlString & "    AND 退職日付 = 0"
            SqlString = SqlString & "    AND 会社CD=" & m_Local.int会社CD
            Dim ds As DataSet
            Dim intcnt_min As Integer = 0

            ds = m_clsICF.GetQueryDataSet(SqlString, "t_Tmp")
            intcnt_min = m_clsICF.ValEx(ds.Tables(0).Rows(0)("件数").ToString)

            SqlString = " SELECT COUNT(社員No) AS 件数 FROM D_10_給与"
            SqlString = SqlString & "  WHERE 年月=" & m_Local.int給与年 & (m_Local.int給与月).ToString("00")
            SqlString = SqlString & "    AND  削除済FLG=0"
            SqlString = SqlString & "    AND 会社CD=" & m_Local.int会社CD
            Dim intcnt_Month As Integer = 0


            ds = m_clsICF.GetQueryDataSet(SqlString, "t_Tmp")
            intcnt_Month = m_clsICF.ValEx(ds.Tables(0).Rows(0)("件数").ToString)

            ' With no pay rows for the month, the status is left unchanged. Otherwise, for
            ' example, 12 active employees with 10 rows gives 入力中, and 12 rows gives 入力済.
            If intcnt_Month > 0 Then
                Try
                    If intcnt_Month < intcnt_min Then
                        SqlString = " UPDATE M_05_給与 SET 状態CD=" & cls_SLY会社.EN_給与入力状態CD.e入力中
                        SqlString = SqlString & " WHERE 給与年=" & m_Local.int給与年
                        SqlString = SqlString & " AND 会社CD=" & m_Local.int会社CD
                        SqlString = SqlString & " AND 給与月=" & m_Local.int給与月
                        m_clsICF.ExecQuery(SqlString)
                    Else
                        SqlString = " UPDATE M_05_給与 SET 状態CD=" & cls_SLY会社.EN_給与入力状態CD.e入力済
                        SqlString = SqlString & " WHERE 給与年=" & m_Local.int給与年
                        SqlString = SqlString & " AND 会社CD=" & m_Local.int会社CD
                        SqlString = SqlString & " AND 給与月=" & m_Local.int給与月
                        m_clsICF.ExecQuery(SqlString)
                    End If
                Catch ex As Exception
                    ' This inner handler logs the failing UPDATE text; the outer one logs with an
                    ' empty command.
                    m_clsLog.Write_Err(ex.Message, SqlString, My.Application.Info.AssemblyName, "Chk_data", True)
                End Try

            End If

        Catch ex As Exception
            m_clsLog.Write_Err(ex.Message, "", My.Application.Info.AssemblyName, "Chk_data", True)
        End Try
    End Sub
    ''' <summary>
    ''' Soft-deletes the employee's pay row and then the deduction row for the current month and 種別
    ''' by setting 削除済FLG=1.
    ''' </summary>
    Private Function Delete_給与賞与() As Boolean

        Dim Cmd As String = "UPDATE D_10_給与 SET "
        Dim bln_Exec As Boolean = False

        Cmd = Cmd & " 削除済FLG=1,"
        Cmd = Cmd & " 更新日=" & Now.ToString("yyyyMMdd") & " , "
        Cmd = Cmd & " 更新時間=" & Now.ToString("HHmmss")
        Cmd = Cmd & " WHERE 会社CD=" & m_Local.int会社CD
        Cmd = Cmd & " AND 年月=" & m_Local.int給与年 & Format(m_Local.int給与月, "00")
        Cmd = Cmd & " AND 種別=" & CInt(m_Local.int給与種別)
        Cmd = Cmd & " AND 社員No=" & txt_社員番号.Value
        Try
            bln_Exec = m_clsICF.ExecQuery(Cmd)
        Catch ex As Exception
            m_clsLog.Write_Err(ex.Message, Cmd, My.Application.Info.AssemblyName, "Delete_給与賞与", True)
            ' If the pay row can't be flagged, nothing else runs: the deduction row, the
            ' tax-reduction recalculation and the status refresh are all skipped.
            Return False
        Finally

        End Try

        Cmd = "UPDATE D_10_給与_控除 SET" & vbCrLf
        Cmd = Cmd & " 削除済FLG=1,"
        Cmd = Cmd & " 更新日=" & Now.ToString("yyyyMMdd") & " , "
        Cmd = Cmd & " 更新時間=" & Now.ToString("HHmmss")
        Cmd = Cmd & " WHERE 会社CD=" & m_Local.int会社CD
        Cmd = Cmd & " AND 年月=" & m_Local.int給与年 & Format(m_Local.int給与月, "00")
        Cmd = Cmd & " AND 種別=" & CInt(m_Local.int給与種別)
        Cmd = Cmd & " AND 社員No=" & txt_社員番号.Value
        Try
            bln_Exec = m_clsICF.ExecQuery(Cmd)
            ' The message follows the second ExecQuery whatever value it returns; only an
            ' exception skips it.
            MsgBox("削除完了", vbInformation + vbOKOnly, "確認")
        Catch ex As Exception
            ' A failure here is logged, but the recalculation and the status refresh below still
            ' run, and the method returns False.
            bln_Exec = False
            m_clsLog.Write_Err(ex.Message, Cmd, My.Application.Info.AssemblyName, "Delete_給与賞与", True)
        Finally

        End Try

        If m_Local.bln定額減税対象者 = True Then
            ' Recalculates in delete mode; the confirmation form opens only when the update
            ' succeeds and Check_定額減税 finds mismatches.
            If Update_定額減税(True) = True Then
                If Check_定額減税() = True Then
                    Dim frm定額減税確認 As New frmSLY0102_定額減税確認
                    With frm定額減税確認
                        .定額減税情報 = m_Local.ds定額減税
                        .ShowDialog()
                    End With
                    frm定額減税確認.Dispose()
                    frm定額減税確認 = Nothing
                End If
            End If
        End If

        ' Runs after the deletion, so the lower row count can move the month back to 入力中.
        Chk_data()

        Delete_給与賞与 = bln_Exec
    End Function

    ''' <summary>
    ''' Drops the form's references to the shared helper objects when the form is disposed.
    ''' </summary>
    Private Sub frmSLY_給与入力_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        m_clsICF = Nothing
        m_clsINP = Nothing
        m_cls会社 = Nothing
        m_cls控除 = Nothing
        m_cls社員 = Nothing
    End Sub
End Class
