' Handles the salary-entry form's print, register, delete and close buttons, plus the register
' path that writes a salary record. The click handler branches on the sender's name. Print and
' close first offer to save pending edits when the change flag is set and the launch mode is the
' normal edition, and they stop if that save fails. Saving validates input, then checks for an
' existing row with the same company, year-month, kind and employee number to choose update or
' insert. It repeats this for the deduction table and clears the change flag only after both
' succeed.
Imports GrapeCity.Win.Input
Imports GrapeCity.Win.Editors
Imports GrapeCity.Win.Input.Interop


Partial Public Class frmSLY0100_給与入力
    Inherits System.Windows.Forms.Form


    Private Sub FunctionBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                                            Handles btn_印刷.Click _
                                                  , btn_登録.Click _
                                                  , btn_削除.Click _
                                                  , btn_閉じる.Click
        ' 不都合回避のため値を変数に代入（不具合対策）
        Dim buf As Object = sender.name

        ' Select Case matches the copied name against each button's Name, so a button whose Name
        ' no longer matches any case does nothing here.
        Select Case buf

            Case btn_印刷.Name      '印刷

                Dim dialogRESULT As DialogResult
                '変更が行われていた場合の確認
                If m_Local.blnChangeFlg = True And m_Local.enm起動 = cls_SLY会社.EN_起動PARAM.通常版 Then
                    dialogRESULT = MessageBox.Show( _
                                    "入力内容が変更されています。登録しますか？", _
                                    "確認 - 給与君", _
                                    MessageBoxButtons.YesNo, _
                                    MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
                    ' Only a Yes answer saves; on No, printing continues with the unsaved edits,
                    ' and a failed save returns before the print program starts.
                    If dialogRESULT = Windows.Forms.DialogResult.Yes Then
                        If Save_給与() = False Then Exit Sub
                    Else
                    End If
                End If

                Dim int_CODE As Integer
                int_CODE = txt_社員番号.Value
                ' The employee number is read into an Integer, and zero is treated as no employee
                ' chosen.
                If int_CODE = 0 Then
                    MsgBox("社員を選択してください", vbInformation, "確認")
                    txt_社員番号.Focus()
                    Exit Sub
                End If

                Dim p As New Process
                With p
                    ' The argument is one unseparated string: kind, year, two-digit month,
                    ' employee number; for example kind 1, year 30, month 4, employee 25 gives "1"
                    ' & "30" & "04" & "25" = "1300425".
                    .StartInfo.Arguments = _
                          m_Local.int給与種別 & m_Local.int給与年 & Format(m_Local.int給与月, "00") & int_CODE
                    .StartInfo.FileName = "SLY0500_kyuyoInsatu.exe"  ' 実行ファイル名
                    .EnableRaisingEvents = True
                    .Start()    'プロセス実行
                End With
                ' Dispose frees only this Process object; it does not stop the program just
                ' started.
                p.Dispose()

            Case btn_登録.Name      '保存
                ' In the expired-edition launch mode, register returns without saving or any
                ' message.
                If m_Local.enm起動 = cls_SLY会社.EN_起動PARAM.期限切版 Then Exit Sub

                If Save_給与() = False Then Exit Sub
                ' The grid's first visible row is captured before Set_List reloads the list and is
                ' restored after it, so the view keeps its scroll position.
                Chk_data()
                'データ表示の固定スクロールバー対応
                Dim 行頭index As Integer = dgv_従業員.FirstDisplayedScrollingRowIndex

                Set_List()
                '配列インデックス保存スクロールバーセット
                dgv_従業員.FirstDisplayedScrollingRowIndex = 行頭index

                MessageBox.Show("登録しました。", _
                                "確認 - 給与君", _
                                MessageBoxButtons.OK, _
                                MessageBoxIcon.Information, _
                                MessageBoxDefaultButton.Button1)

                'フォームクリア
                Clear_Form()

                '入力値設定完了後フォーカス
                txt_社員番号.Focus()

                ' The change flag is reset after clearing and focusing, so the emptied form counts
                ' as unchanged until the next edit.
                m_Local.blnChangeFlg = False
                dgv_従業員.ClearSelection()

            Case btn_削除.Name      '削除
                ' Delete is likewise blocked in the expired-edition mode.
                If m_Local.enm起動 = cls_SLY会社.EN_起動PARAM.期限切版 Then Exit Sub

                Dim int_CODE As Integer
                int_CODE = txt_社員番号.Value
                If int_CODE = 0 Then
                    MsgBox("社員を選択してください", vbInformation, "確認")
                    txt_社員番号.Focus()
                    Exit Sub
                End If

                ' The confirmation defaults to No (second button), and its text shows the number,
                ' name and the input-kind button's caption.
                If MsgBox(int_CODE & ":" & lbl_氏名.Text & "さんの" & _
                          btn_入力種別.Text & _
                          "データを削除します。" & vbCrLf & "一度削除すると元に戻せません。よろしいですか？", _
                          vbQuestion + vbYesNo + vbDefaultButton2, "削除確認") = vbNo Then
                    Exit Sub
                Else
                End If

                ' The form is cleared only when the delete reports success; otherwise the entered
                ' values stay.
                If Delete_給与賞与() = True Then
                    'フォームクリア
                    Clear_Form()
                    dgv_従業員.ClearSelection()
                End If

            Case btn_閉じる.Name        '終了
                Dim dialogRESULT As DialogResult

                '変更が行われていた場合の確認
                If m_Local.blnChangeFlg = True And m_Local.enm起動 = cls_SLY会社.EN_起動PARAM.通常版 Then
                    ' If the user chooses Yes and saving fails, the form stays open; after a
                    ' successful save or a No answer, the form closes.
                    dialogRESULT = MessageBox.Show( _
                                    "入力内容が変更されています。登録しますか？", _
                                    "確認 - 給与君", _
                                    MessageBoxButtons.YesNo, _
                                    MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
                    If dialogRESULT = Windows.Forms.DialogResult.Yes Then
                        If Save_給与() = False Then Exit Sub
                    Else
                    End If
                End If

                '終了
                Me.Close()

        End Select
    End Sub


#Region "データ設定"

    ' 内容：登録処理  給与データのINSERT UPDATE処理振り分け
    ' 引数：
    ' 戻値：true：成功、false：失敗
    ' 備考：
    Private Function Save_給与() As Boolean
        ' idxPoint records the running step for the error log: 1 validation and salary lookup, 2
        ' salary update, 3 salary insert, 4 deduction update, 5 deduction insert; the deduction
        ' lookup runs while it still holds 2 or 3.
        Dim idxPoint As Integer = 1
        Try
            ' The result starts False, so every early Exit Function, including failed validation,
            ' reports failure to the caller.
            Save_給与 = False

            'データチェック
            If Check_Input() = False Then Exit Function

            Dim bln_UP As Boolean
            idxPoint = 1
            bln_UP = IsData_給与()
            If bln_UP = True Then
                idxPoint = 2
                If Update_給与() = False Then Exit Function
            Else
                idxPoint = 3
                If Insert_給与() = False Then Exit Function
            End If

            ' The deduction row is written only after the salary row succeeded; the salary write
            ' is not undone here if this step fails.
            bln_UP = IsData_控除()
            If bln_UP = True Then
                idxPoint = 4
                If Update_控除() = False Then Exit Function
            Else
                idxPoint = 5
                If Insert_控除() = False Then Exit Function
            End If
            ' The flag is cleared only once both tables are written.
            m_Local.blnChangeFlg = False

            lbl_所属.Focus()

            Save_給与 = True
        Catch ex As Exception
            ' Any exception is logged with the step index and returns False.
            m_clsLog.Write_Err(ex.Message, _
                               idxPoint, My.Application.Info.AssemblyName, "Save_給与", True)
        End Try
    End Function

    ''' <summary>
    ''' Existence test for the salary row: any row matching company, year-month, kind and employee
    ''' number returns True, which selects the update path.
    ''' </summary>
    Private Function IsData_給与() As Boolean
        IsData_給与 = False
        Dim strSQL As String
        Dim ds As DataSet

        strSQL = " SELECT 社員No FROM D_10_給与 WHERE "
        strSQL = strSQL & "     会社CD=" & m_Local.int会社CD
        ' Year-month is the year text followed by the two-digit month, e.g. year 30, month 4 gives
        ' 3004 as a numeric literal.
        strSQL = strSQL & " AND 年月=" & m_Local.int給与年 & Format(m_Local.int給与月, "00")
        strSQL = strSQL & " AND 種別=" & m_Local.int給与種別
        strSQL = strSQL & " AND 社員No=" & txt_社員番号.Value

        ds = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")

        ' Only the first table's row count decides the result.
        If ds.Tables(0).Rows.Count > 0 Then
            IsData_給与 = True
        Else
        End If

        ds.Dispose()
        ds = Nothing
    End Function

    ' 内容：DBへのデータ登録処理
    ' 引数：
    ' 戻値：true：成功、false：失敗
    ' 備考：
    Private Function Insert_給与() As Boolean
        ' Returns True only when ExecQuery completes without throwing.
        Insert_給与 = False

        Dim strSQL As String
        strSQL = " INSERT INTO D_10_給与 ("
        strSQL = strSQL & " 会社CD ,年月,種別,社員No,"
        strSQL = strSQL & " 部署CD,氏名,"
        strSQL = strSQL & " 出勤日数,休出日数,特休日数,有休日数,欠勤日数,有休残日数,"
        strSQL = strSQL & " 出勤時間,遅早時間,時間外時間,休日出勤時間,深夜出勤時間,"
        strSQL = strSQL & " 時間1, 時間2, 時間3, 時間4, "
        strSQL = strSQL & " 基本給,支給2,支給3,支給4,支給5,支給6,支給7,支給8,支給9,支給10,"
        strSQL = strSQL & " 支給11,支給12,支給13,支給14,支給15,支給16,支給17,支給18,支給19,支給20,"
        strSQL = strSQL & " 総支給金額,控除合計額,差引支給額,銀行1振込額,銀行2振込額,現金支給額,翌月繰越額,前月繰越額,"
        strSQL = strSQL & " 削除済FLG,"
        strSQL = strSQL & " 登録日 , 更新日 , 更新時間)"
        strSQL = strSQL & " VALUES("
        strSQL = strSQL & m_Local.int会社CD & "," _
                        & m_Local.int給与年 & Format(m_Local.int給与月, "00") & "," _
                        & m_Local.int給与種別 & "," _
                        & txt_社員番号.Value & ","

        ' The department code comes from the label's Tag through Val, so an empty or non-numeric
        ' Tag gives 0; single quotes in the name are doubled to keep the SQL string literal
        ' intact.
        strSQL = strSQL & Val(lbl_所属.Tag) & ",'" & Replace(lbl_氏名.Text, "'", "''") & "',"
        strSQL = strSQL & txt_出勤.Value & "," & txt_休出.Value & "," & txt_特休.Value & ","
        strSQL = strSQL & txt_有休.Value & "," & txt_欠勤.Value & "," & txt_有休残.Value & ","
        ' Each time column joins the hour value with the minutes text returned for format "mm",
        ' e.g. 8 and "05" give 805.
        strSQL = strSQL & num_出勤時.Value & m_clsINP.DateGetvalue(dte_出勤分, "mm") & ","
        strSQL = strSQL & num_遅早時.Value & m_clsINP.DateGetvalue(dte_遅早分, "mm") & ","
        strSQL = strSQL & txt_時間外時.Value & m_clsINP.DateGetvalue(dte_時間外分, "mm") & ","
        strSQL = strSQL & txt_休日出勤時.Value & m_clsINP.DateGetvalue(dte_休日出勤分, "mm") & ","
        strSQL = strSQL & txt_深夜出勤時.Value & m_clsINP.DateGetvalue(dte_深夜出勤分, "mm") & ","
        ' The four generic time columns are always inserted as zero.
        strSQL = strSQL & "0,0,0,0,"

        strSQL = strSQL & txt_支給1.Value & "," & txt_支給2.Value & "," & txt_支給3.Value & ","
        strSQL = strSQL & txt_支給4.Value & "," & txt_支給5.Value & ","

        strSQL = strSQL & txt_支給6.Value & "," & txt_支給7.Value & "," & txt_支給8.Value & ","
        strSQL = strSQL & txt_支給9.Value & "," & txt_支給10.Value & ","

        strSQL = strSQL & txt_支給11.Value & "," & txt_支給12.Value & "," & txt_支給13.Value & ","
        strSQL = strSQL & txt_支給14.Value & "," & txt_支給15.Value & ","

        strSQL = strSQL & txt_支給16.Value & "," & txt_支給17.Value & "," & txt_支給18.Value & ","
        strSQL = strSQL & txt_支給19.Value & "," & txt_支給20.Value & ","

        ' The eight total fields map in order onto total pay, deduction total, net pay, bank 1,
        ' bank 2, cash, next-month carry and previous-month carry.
        strSQL = strSQL & txt_合計1.Value & "," & txt_合計2.Value & "," & txt_合計3.Value & ","
        strSQL = strSQL & txt_合計4.Value & "," & txt_合計5.Value & ","
        strSQL = strSQL & txt_合計6.Value & "," & txt_合計7.Value & "," & txt_合計8.Value & ","

        ' The deleted flag starts at 0 for a new row.
        strSQL = strSQL & "0,"

        ' Registration and update dates both get today's yyyyMMdd, and the update time gets
        ' HHmmss.
        strSQL = strSQL & Now.ToString("yyyyMMdd") & "," _
                        & Now.ToString("yyyyMMdd") & "," _
                        & Now.ToString("HHmmss")
        strSQL = strSQL & " );"

        'ExecQueryの実行
        Try
            m_clsICF.ExecQuery(strSQL)
            Insert_給与 = True
        Catch ex As Exception
            ' The full statement text is logged in place of a step index.
            m_clsLog.Write_Err(ex.Message, strSQL, _
                                My.Application.Info.AssemblyName, "Insert_給与", True)
        End Try
    End Function

#End Region

End Class
