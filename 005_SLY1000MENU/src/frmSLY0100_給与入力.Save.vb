' Holds the constants, enums and m_Local state shared with the load code, together with the
' screen's actions: switching period, copying last month, calculating insurance, tax and resident
' tax, printing through an external program, saving and deleting. Saving runs Check_Input, updates
' or inserts the D_10_給与 row depending on IsData_給与, does the same for the deduction row, and then
' handles the flat-rate tax reduction when the employee qualifies. A False from any step stops the
' steps after it. Calc_合計 runs after each calculation or copy so the total fields show the new
' figures.
Partial Public Class frmSLY0100_給与入力
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' %PATH% is replaced with the full path of the Jet file when no configured connection string
    ''' exists.
    ''' </summary>
    Private Const CN_CONNECTION As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=%PATH%;Persist Security Info=False;User ID=Admin;Jet OLEDB:Database Password="
    Private Const CN_MDB As String = "Salary.mdb"

#Region "変数"


#End Region

#Region "列挙(定数)"
    ''' <summary>
    ''' These values are compared with int給与種別, written to D_10_給与.種別 and passed first in the print
    ''' program's argument.
    ''' </summary>
    Friend Enum EN_給与種別
        en給与 = 0
        en賞与 = 1
    End Enum

    Private Enum EN_年末調整方法
        e何もしない = 0
        e給与で調整 = 1
        e給与賞与とは別 = 2
        e賞与で調整 = 3
    End Enum

    Private Enum EN_従業員Col
        e社員No = 0
        e社員名 = 1
        e状態 = 2
    End Enum

    ''' <summary>
    ''' These values are compared with the employee's 区分CD columns; in Get_扶養人数, 99 means none for
    ''' every one of them.
    ''' </summary>
    Private Enum EN_配偶者控除
        e一般控除対象 = 1
        e老人控除対象 = 2
        e控除対象外 = 3
        eいない = 99
    End Enum
#End Region
#Region "構造体"
    ''' <summary>
    ''' Because this is a Structure, it is copied on assignment, so every change must be written
    ''' through m_Local itself and not through a local copy.
    ''' </summary>
    Private Structure STRUCT_LOCAL
        Public strConnectionString As String

        Public int会社CD As Integer

        Public blnChangeFlg As Boolean
        Public blnDataLoad As Boolean

        Public int給与年 As Integer
        ''' <summary>
        ''' For bonuses this holds 21 and up; the display subtracts 20 to get the bonus number.
        ''' </summary>
        Public int給与月 As Integer
        ''' <summary>
        ''' Held as a yyyyMMdd number: the income tax code takes its first four and next two digits
        ''' as year and month.
        ''' </summary>
        Public int支払日付 As Integer
        Public int支払期間開始 As Integer
        Public int支払期間終了 As Integer
        Public strタイトル As String
        Public int給与種別 As EN_給与種別

        Public enm起動 As cls_SLY会社.EN_起動PARAM

        Public int扶養人数 As Integer
        Public bln雇用保険料免除 As Boolean

        Public bln銀行元気手入力FLG As Boolean
        Public bln定額減税対象者 As Boolean
        Public int定額減税額 As Integer
        Public ds定額減税 As DataSet
    End Structure

#End Region

#Region "関数"
    ''' <summary>
    ''' Returns the 課税対象額 of the employee's 給与-kind deduction row for the given yyyyMM, or 0 when
    ''' there is none. Val gives a Double, which is rounded to an Integer on assignment before CDec.
    ''' </summary>
    Private Function Get_課税対象額(int社員No As Integer, int年月 As Integer) As Decimal
        Dim strSQL As String
        Dim dsDAT As DataSet
        Dim intRETU As Integer
        strSQL = String.Empty
        intRETU = 0
        strSQL = strSQL & " SELECT "
        strSQL = strSQL & " D_10_給与_控除.課税対象額"
        strSQL = strSQL & " FROM D_10_給与_控除"
        strSQL = strSQL & " WHERE"
        strSQL = strSQL & "     D_10_給与_控除.会社CD=" & m_Local.int会社CD
        strSQL = strSQL & " AND D_10_給与_控除.年月=" & int年月
        strSQL = strSQL & " AND D_10_給与_控除.種別=" & EN_給与種別.en給与
        strSQL = strSQL & " AND D_10_給与_控除.社員No=" & int社員No
        dsDAT = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")
        If dsDAT.Tables(0).Rows.Count > 0 Then
            intRETU = Val(dsDAT.Tables(0).Rows(0).Item("課税対象額"))
        End If
        dsDAT.Dispose()
        dsDAT = Nothing
        Return CDec(intRETU)
    End Function
#End Region

#Region "イベント"
    Private Sub btn_Copy_Click(sender As Object, e As System.EventArgs) Handles btn_Copy.Click
        Dim dtsho As Date
        Dim dtpre As Date
        Dim intSYA As Integer
        Dim int前月控除反映日 As Integer

        ' Unsaved input is discarded only after the user agrees, because Set_給与 overwrites the
        ' fields.
        If m_Local.blnChangeFlg Then '変更フラグがたっている場合
            If MsgBox("データが変更されています。破棄してよろしいですか？", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "前月データコピーの確認") = MsgBoxResult.No Then
                Exit Sub
            End If
        End If

        dtsho = CDate(m_Local.int給与年 & "/" & m_Local.int給与月 & "/1")

        intSYA = txt_社員番号.Value
        If intSYA = 0 Then
            MsgBox("社員を選択してください", MsgBoxStyle.Information, "確認")
            txt_社員番号.Focus()
            Exit Sub
        Else
            ' The rate date is looked up for the first day of the current period with kind -1.
            int前月控除反映日 = m_cls控除.Get_適用年月日(Integer.Parse(dtsho.ToString("yyyyMMdd")), CType(-1, cls_ConstData.EN_計算率種別))
        End If

        ' For period 2024/5 the copy source is 202404. If the rate date found above is later than
        ' 20240401, say 20240415, the rates changed after the copied month and a recalculation
        ' warning follows.
        dtpre = dtsho.AddMonths(-1)
        If Set_給与(intSYA, dtpre.ToString("yyyyMM"), False, True) Then
            ' Totals are recalculated from the copied fields only when Set_給与 reports that data
            ' was found.
            Calc_合計()
            If int前月控除反映日 > Integer.Parse(dtpre.ToString("yyyyMMdd")) Then
                MessageBox.Show("保険率・所得税率が変わっています。" & vbNewLine & "控除計算ボタンを押して再計算をしてください。", "確認", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        Else
            MsgBox("前月データがありません", MsgBoxStyle.Information, "確認")
        End If
    End Sub

    Private Sub btn_取消_Click(sender As Object, e As System.EventArgs) Handles btn_取消.Click
        Call Clear_Form()
    End Sub

    ''' <summary>
    ''' Current input is cleared only after the user agrees. The staff program then gets the start
    ''' mode as its argument, and WaitForExit keeps this screen blocked until it closes; a failure
    ''' to start is shown in a message box.
    ''' </summary>
    Private Sub btn_従業員_Click(sender As Object, e As System.EventArgs) Handles btn_従業員.Click
        If txt_社員番号.TextLength > 0 Then
            If MsgBox("入力中の入力値はクリアされます。よろしいですか?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "確認 - 給与君") = MsgBoxResult.No Then
                Exit Sub
            End If
        End If

        Call Clear_Form()

        Dim pr As Process
        Try
            pr = New Process
            With pr
                .StartInfo.Arguments = m_Local.enm起動
                .StartInfo.FileName = "SLY9100_StaffMaster.exe"
                .EnableRaisingEvents = True
                .Start()
                .WaitForExit()
            End With
            pr.Dispose()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        txt_社員番号.Focus()
    End Sub

    ''' <summary>
    ''' Counts extra dependants from the employee record. Disability, widow and working-student
    ''' codes each add 1 for any value except 99, 0 included, and spouse disability counts only when
    ''' the spouse code is 1 or 2. For example, disability 1, widow 99, student 99, spouse 1 and
    ''' spouse disability 1 give 2.
    ''' </summary>
    Private Function Get_扶養人数(bln事業所按分 As Boolean) As Integer
        Get_扶養人数 = 0

        If m_clsICF.ValEx(m_cls社員("障害者区分CD")) <> EN_配偶者控除.eいない Then
            Get_扶養人数 = Get_扶養人数 + 1
        End If

        If m_clsICF.ValEx(m_cls社員("寡婦区分CD")) <> EN_配偶者控除.eいない Then
            Get_扶養人数 = Get_扶養人数 + 1
        End If

        If m_clsICF.ValEx(m_cls社員("勤労学生区分CD")) <> EN_配偶者控除.eいない Then
            Get_扶養人数 = Get_扶養人数 + 1
        End If

        Select Case m_clsICF.ValEx(m_cls社員("配偶者区分CD"))
            Case EN_配偶者控除.e一般控除対象, EN_配偶者控除.e老人控除対象
                If m_clsICF.ValEx(m_cls社員("配偶者障害区分CD")) <> EN_配偶者控除.eいない Then
                    Get_扶養人数 = Get_扶養人数 + 1
                End If
        End Select

    End Function

#End Region

    ''' <summary>
    ''' 給与種別選択処理
    ''' </summary>
    Private Sub btn_入力種別_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_入力種別.Click

        ' The dialog gets the current period and pay date so it opens on the selection in use.
        Dim bf As New frmSLY0101_給与種別選択

        With bf
            .ConectionString = m_Local.strConnectionString
            .会社CD = m_Local.int会社CD
            .給与年 = m_Local.int給与年
            .給与月 = m_Local.int給与月
            .給与種別 = m_Local.int給与種別
            ' With the pay date in use given, the close box takes no choice: the dialog reports Cancel
            ' and the screen keeps its period and its input.
            .支払日付 = m_Local.int支払日付
            If .ShowDialog() <> DialogResult.OK Then
                bf.Dispose()
                Exit Sub
            End If
            ' The chosen values are read back and become the current selection.
            m_Local.int給与種別 = .給与種別
            m_Local.int給与年 = .給与年
            m_Local.int給与月 = .給与月
            m_Local.int支払日付 = .支払日付
            m_Local.int支払期間開始 = .支払期間開始
            m_Local.int支払期間終了 = .支払期間終了

            'ボタン名の書き換え
            If m_Local.int給与種別 = EN_給与種別.en給与 Then
                ' The button text is rebuilt the same way as in Init_Form; the bonus number is
                ' again the month minus 20.
                Dim wk_給与日 As Date = CType(m_Local.int給与年 & "/" & m_Local.int給与月 & "/" & "1", Date)
                btn_入力種別.Text = m_clsICF.WarekiFormat(wk_給与日, "gggyy年M月") & "：給与"
            Else
                Dim wk_給与日 As Date = CType(m_Local.int給与年 & "/" & "1" & "/" & "1", Date)
                btn_入力種別.Text = m_clsICF.WarekiFormat(wk_給与日, "gggyy") & "年：賞与(" & m_Local.int給与月 - 20 & ")"
            End If
            ' Input is cleared and rates are read again for the new pay date; a failed read ends
            ' the application.
            Clear_Form()

            With m_cls控除
                .給与種別 = m_Local.int給与種別
                If .READ(m_Local.int支払日付) = False Then
                    End
                End If
            End With


            ' Set_List refreshes the ○ marks for the new period.
            Set_List()

        End With
        bf.Dispose()
    End Sub



#Region "保険料計算"
    ''' <summary>
    ''' 保険料の計算を行う
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btn_保険料計算_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_控除計算.Click
        ' Fills the deduction fields in order: health 控除1, nursing care 控除2, pension 控除3,
        ' employment 控除4 and child support 控除21, then their sum in 控除5, the taxable amount in 控除6,
        ' income tax in 控除7 and resident tax in 控除8, and finally Calc_合計.
        Dim int金額計 As Integer
        Dim bln配偶者所得有 As Boolean
        Dim intSngo As Integer
        Dim dtm前月 As Date
        Dim dec前月支給額 As Decimal

        If txt_社員番号.Value = 0 Then
            MsgBox("社員を選択してください", MsgBoxStyle.Information, "確認")
            txt_社員番号.Focus()
            Exit Sub
        End If

        ' In 給与 mode, health, nursing care, pension and child support are set only when the result
        ' is e有り; otherwise those fields keep the values they already had.
        intSngo = m_cls控除.退職控除有無(m_cls社員.退職日付, m_Local.int支払日付, m_Local.int支払期間開始, m_Local.int支払期間終了)

        If Val(m_cls社員("健康保険有無CD")) = 1 Then
            If m_Local.int給与種別 = EN_給与種別.en給与 Then
                If intSngo = cls_控除.EN_退職控除.e有り Then
                    txt_控除1.Value = m_cls控除.Get_健康保険(m_cls社員.健康保険等級)
                End If
            Else
                ' Bonus premiums take the total payment 合計1 with the pay date, employee, year and
                ' month, while the bonus pension takes only 合計1.
                txt_控除1.Value = m_cls控除.Get_賞与健康保険(txt_合計1.Value,
                                                             m_Local.int支払日付,
                                                             CInt(txt_社員番号.Value),
                                                             m_Local.int給与年,
                                                             m_Local.int給与月)
            End If
            '子供支援金
            If m_Local.int給与種別 = EN_給与種別.en給与 Then
                If intSngo = cls_控除.EN_退職控除.e有り Then
                    txt_控除21.Value = m_cls控除.Get_子供支援金(m_cls社員.健康保険等級)
                End If
            Else
                txt_控除21.Value = m_cls控除.Get_賞与子供支援金(txt_合計1.Value, m_Local.int支払日付, CInt(txt_社員番号.Value), m_Local.int給与年, m_Local.int給与月)
            End If
        Else
            txt_控除1.Value = 0
            txt_控除21.Value = 0
        End If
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
        If Val(m_cls社員("雇用保険有無CD")) = 1 Then
            ' Employment insurance uses 合計1 for both kinds and is zeroed when the exemption flag
            ' is set, whatever the insured code says.
            txt_控除4.Value = m_cls控除.Get_雇用保険(txt_合計1.Value)
        Else
            txt_控除4.Value = 0
        End If
        '2014/04/22
        If m_Local.bln雇用保険料免除 Then
            txt_控除4.Value = 0
        End If
        txt_控除5.Value = txt_控除1.Value + txt_控除2.Value + txt_控除3.Value + txt_控除4.Value + txt_控除21.Value

        '支給20と支給５～１６の合計
        int金額計 = txt_支給20.Value
        For intTmp As Integer = 5 To 16 Step 1
            If CType(Me.con.Controls("txt_支給" & intTmp), GrapeCity.Win.Input.Interop.Number).Tag = 1 Then
                int金額計 += CType(Me.con.Controls("txt_支給" & intTmp), GrapeCity.Win.Input.Interop.Number).Value
            End If
        Next

        If m_Local.int給与種別 = EN_給与種別.en給与 Then
            txt_控除6.Value = txt_合計1.Value - txt_控除5.Value - int金額計
        Else
            txt_控除6.Value = txt_合計1.Value - txt_控除5.Value
        End If

        '所得税
        If m_cls社員.所得税控除 Then
            bln配偶者所得有 = False
            ' A pay date of 20240625 gives 2024/06/01 and then 2024/05/01. Only bonuses use that
            ' month's 課税対象額 (row 202405); a missing or zero amount shows a warning, but the
            ' calculation still runs with 0.
            dtm前月 = CDate(m_Local.int支払日付.ToString.Substring(0, 4) & "/" & m_Local.int支払日付.ToString.Substring(4, 2) & "/01")
            dtm前月 = dtm前月.AddMonths(-1)

            dec前月支給額 = 0
            If m_Local.int給与種別 = EN_給与種別.en賞与 Then
                dec前月支給額 = Get_課税対象額(txt_社員番号.Value, dtm前月.ToString("yyyyMM"))
                If dec前月支給額 <= 0 Then
                    MessageBox.Show("前月の給与明細書が作成されていないため所得税額の計算が正しく行われない可能性があります", "確認", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End If
            End If

            ' Dependants are 扶養等人数 plus Get_扶養人数, plus 1 when the spouse code is 1 or 2, which
            ' also sets bln配偶者所得有. For example, 2 + 1 with spouse code 1 gives 4.
            m_Local.int扶養人数 = Val(m_cls社員("扶養等人数").ToString) + Get_扶養人数(False)
            bln配偶者所得有 = False
            If Val(m_cls社員("配偶者区分CD").ToString) = 1 Or Val(m_cls社員("配偶者区分CD").ToString) = 2 Then
                bln配偶者所得有 = True
                m_Local.int扶養人数 += 1
            End If

            ' The first matching case wins: 2026 on, 2020 to 2025, 2017 to 2019, 2016, 2015, 2013
            ' to 2014, and 2010 for earlier years; a pay year of 2024 uses the 2020 table.
            Select Case m_Local.int給与年
                Case Is >= 2026
                    txt_控除7.Value = m_cls控除.Get_源泉徴収税額2026(txt_控除6.Value, bln配偶者所得有, m_Local.int扶養人数, CType(Val(m_cls社員("源泉所得税CD").ToString), cls_控除.EN_源泉所得税種別), dec前月支給額)
                Case Is >= 2020
                    txt_控除7.Value = m_cls控除.Get_源泉徴収税額2020(txt_控除6.Value, bln配偶者所得有, m_Local.int扶養人数, CType(Val(m_cls社員("源泉所得税CD").ToString), cls_控除.EN_源泉所得税種別), dec前月支給額)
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

            ' Resident tax applies only to 給与 and only when the employee has it. June takes
            ' 住民税初回金額 and other months 住民税金額; otherwise the field is not touched.
            If m_cls社員.住民税控除 Then
                If m_Local.int給与月 = 6 Then
                    txt_控除8.Value = Val(m_cls社員("住民税初回金額").ToString)
                Else
                    txt_控除8.Value = Val(m_cls社員("住民税金額").ToString)
                End If
            End If
        End If

        Calc_合計()

    End Sub

#End Region


    Private Sub FunctionBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                                            Handles btn_印刷.Click _
                                                  , btn_登録.Click _
                                                  , btn_削除.Click _
                                                  , btn_閉じる.Click
        ' 不都合回避のため値を変数に代入（不具合対策）
        Dim buf As Object = sender.name

        ' The sender's name is compared with each button's Name to pick the action.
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
                    If dialogRESULT = Windows.Forms.DialogResult.Yes Then
                        If Save_給与() = False Then Exit Sub
                    Else
                    End If
                End If

                Dim int_CODE As Integer
                int_CODE = txt_社員番号.Value
                If int_CODE = 0 Then
                    MsgBox("社員を選択してください", vbInformation, "確認")
                    txt_社員番号.Focus()
                    Exit Sub
                End If

                Dim p As New Process
                With p
                    ' The argument joins kind, year, two-digit month and employee: kind 0, 2024, 5
                    ' and employee 12 give "020240512".
                    .StartInfo.Arguments = _
                          m_Local.int給与種別 & m_Local.int給与年 & Format(m_Local.int給与月, "00") & int_CODE
                    .StartInfo.FileName = "SLY0500_kyuyoInsatu.exe"  ' 実行ファイル名
                    .EnableRaisingEvents = True
                    .Start()    'プロセス実行
                End With
                ' The print program runs on its own; no wait is made, and Dispose only releases
                ' this Process object.
                p.Dispose()

            Case btn_登録.Name      '保存
                If m_Local.enm起動 = cls_SLY会社.EN_起動PARAM.期限切版 Then Exit Sub

                ' A failed save leaves the form and the grid as they are.
                If Save_給与() = False Then Exit Sub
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

                m_Local.blnChangeFlg = False
                dgv_従業員.ClearSelection()

            Case btn_削除.Name      '削除
                ' Deletion is refused in 期限切版 mode even though Load leaves the delete button
                ' enabled.
                If m_Local.enm起動 = cls_SLY会社.EN_起動PARAM.期限切版 Then Exit Sub

                Dim int_CODE As Integer
                int_CODE = txt_社員番号.Value
                If int_CODE = 0 Then
                    MsgBox("社員を選択してください", vbInformation, "確認")
                    txt_社員番号.Focus()
                    Exit Sub
                End If

                ' vbDefaultButton2 makes No the default, so pressing Enter does not delete.
                If MsgBox(int_CODE & ":" & lbl_氏名.Text & "さんの" & _
                          btn_入力種別.Text & _
                          "データを削除します。" & vbCrLf & "一度削除すると元に戻せません。よろしいですか？", _
                          vbQuestion + vbYesNo + vbDefaultButton2, "削除確認") = vbNo Then
                    Exit Sub
                Else
                End If

                ' The form is cleared only when the delete reports success.
                If Delete_給与賞与() = True Then
                    'フォームクリア
                    Clear_Form()
                    dgv_従業員.ClearSelection()
                End If

            Case btn_閉じる.Name        '終了
                Dim dialogRESULT As DialogResult

                '変更が行われていた場合の確認
                If m_Local.blnChangeFlg = True And m_Local.enm起動 = cls_SLY会社.EN_起動PARAM.通常版 Then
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
                m_Local.blnChangeFlg = False
                Me.Close()

        End Select
    End Sub


#Region "データ設定"

    ' 内容：登録処理  給与データのINSERT UPDATE処理振り分け
    ' 引数：
    ' 戻値：true：成功、false：失敗
    ' 備考：
    Private Function Save_給与() As Boolean
        ' idxPoint records the stage reached: 1 for the check and lookup, 2 and 3 for updating or
        ' inserting the pay row, 4 and 5 for the deduction row. It is logged with any exception,
        ' and the result stays False. A step that catches its own error and returns False, as
        ' Insert_給与 does, is not logged here.
        Dim idxPoint As Integer = 1
        Try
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

            bln_UP = IsData_控除()
            If bln_UP = True Then
                idxPoint = 4
                If Update_控除() = False Then Exit Function
            Else
                idxPoint = 5
                If Insert_控除() = False Then Exit Function
            End If
            If m_Local.bln定額減税対象者 = True Then
                ' AndAlso runs Check_定額減税 only after the update succeeds; the dialog shows ds定額減税,
                ' and a False here does not fail the save.
                If Update_定額減税(False) = True AndAlso Check_定額減税() = True Then
                    Dim frm定額減税確認 As New frmSLY0102_定額減税確認
                    frm定額減税確認.定額減税情報 = m_Local.ds定額減税
                    frm定額減税確認.ShowDialog()
                    frm定額減税確認.Dispose()
                End If
            End If
            ' The change flag is cleared only after every write has passed.
            m_Local.blnChangeFlg = False

            lbl_所属.Focus()

            Save_給与 = True
        Catch ex As Exception
            m_clsLog.Write_Err(ex.Message, _
                               idxPoint, My.Application.Info.AssemblyName, "Save_給与", True)
        End Try
    End Function

    ''' <summary>
    ''' Uses the same key as Get_入力状態, but takes the employee from the number box.
    ''' </summary>
    Private Function IsData_給与() As Boolean
        IsData_給与 = False
        Dim strSQL As String
        Dim ds As DataSet

        strSQL = " SELECT 社員No FROM D_10_給与 WHERE "
        strSQL = strSQL & "     会社CD=" & m_Local.int会社CD
        strSQL = strSQL & " AND 年月=" & m_Local.int給与年 & Format(m_Local.int給与月, "00")
        strSQL = strSQL & " AND 種別=" & m_Local.int給与種別
        strSQL = strSQL & " AND 社員No=" & txt_社員番号.Value

        ds = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")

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
        ' Builds one INSERT whose values follow the column list. Quotes in 氏名 are doubled so a
        ' name containing ' stays inside the literal, and 部署CD is Val of the 所属 label's Tag, 0
        ' when it is empty.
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

        strSQL = strSQL & Val(lbl_所属.Tag) & ",'" & Replace(lbl_氏名.Text, "'", "''") & "',"
        strSQL = strSQL & txt_出勤.Value & "," & txt_休出.Value & "," & txt_特休.Value & ","
        strSQL = strSQL & txt_有休.Value & "," & txt_欠勤.Value & "," & txt_有休残.Value & ","
        ' Hours and the minute text are joined as strings, not added, so 8 hours with "30" become
        ' 830.
        strSQL = strSQL & num_出勤時.Value & m_clsINP.DateGetvalue(dte_出勤分, "mm") & ","
        strSQL = strSQL & num_遅早時.Value & m_clsINP.DateGetvalue(dte_遅早分, "mm") & ","
        strSQL = strSQL & txt_時間外時.Value & m_clsINP.DateGetvalue(dte_時間外分, "mm") & ","
        strSQL = strSQL & txt_休日出勤時.Value & m_clsINP.DateGetvalue(dte_休日出勤分, "mm") & ","
        strSQL = strSQL & txt_深夜出勤時.Value & m_clsINP.DateGetvalue(dte_深夜出勤分, "mm") & ","
        ' 時間1 to 時間4 are always written as 0.
        strSQL = strSQL & "0,0,0,0,"

        ' 支給1 goes into the 基本給 column.
        strSQL = strSQL & txt_支給1.Value & "," & txt_支給2.Value & "," & txt_支給3.Value & ","
        strSQL = strSQL & txt_支給4.Value & "," & txt_支給5.Value & ","

        strSQL = strSQL & txt_支給6.Value & "," & txt_支給7.Value & "," & txt_支給8.Value & ","
        strSQL = strSQL & txt_支給9.Value & "," & txt_支給10.Value & ","

        strSQL = strSQL & txt_支給11.Value & "," & txt_支給12.Value & "," & txt_支給13.Value & ","
        strSQL = strSQL & txt_支給14.Value & "," & txt_支給15.Value & ","

        strSQL = strSQL & txt_支給16.Value & "," & txt_支給17.Value & "," & txt_支給18.Value & ","
        strSQL = strSQL & txt_支給19.Value & "," & txt_支給20.Value & ","

        ' 合計1 to 合計8 fill the eight columns from 総支給金額 to 前月繰越額 in order.
        strSQL = strSQL & txt_合計1.Value & "," & txt_合計2.Value & "," & txt_合計3.Value & ","
        strSQL = strSQL & txt_合計4.Value & "," & txt_合計5.Value & ","
        strSQL = strSQL & txt_合計6.Value & "," & txt_合計7.Value & "," & txt_合計8.Value & ","

        strSQL = strSQL & "0,"

        ' Registration and update date are both today as yyyyMMdd, and the time is HHmmss; Now is
        ' read three times.
        strSQL = strSQL & Now.ToString("yyyyMMdd") & "," _
                        & Now.ToString("yyyyMMdd") & "," _
                        & Now.ToString("HHmmss")
        strSQL = strSQL & " );"

        'ExecQueryの実行
        Try
            m_clsICF.ExecQuery(strSQL)
            Insert_給与 = True
        Catch ex As Exception
            ' On failure the SQL text is logged together with the message, and the function
            ' returns False.
            m_clsLog.Write_Err(ex.Message, strSQL, _
                                My.Application.Info.AssemblyName, "Insert_給与", True)
        End Try
    End Function

#End Region

End Class
