' Loads one employee from M_09_社員, chosen by company code and employee number, into the entry
' form, then loads that employee's dependants from M_10_扶養, then calls the 2024 and 2025 fixed tax
' reduction routines. The form is cleared first, and each column is then copied into its control
' inside its own Try block, so one bad value shows a message and the remaining fields still load.
' The shared m_Local flags frame the work: blnDataLoad is on while the employee row is applied,
' and blnChangeFlg is reset afterwards. When a row exists, intMode becomes 1 and the label reads
' 修正. When no row exists, only the employee number is filled in and locked.
Imports GrapeCity.Win.Editors
Imports GrapeCity.Win.Input
Imports GrapeCity.Win.Input.CellType
Imports GrapeCity.Win.Editors.Fields


Partial Public Class frmSLY9100_従業員入力
    Inherits System.Windows.Forms.Form

    '''******************************************************************************
    ''' <summary>
    '''     従業員データ読込処理
    ''' </summary>
    '''
    '''<remarks>
    '''
    '''</remarks>
    '''
    '''<history>
    ''' ***********************************************************************<br/>
    '''     変更年月日  2021/05/07      :       <br/>
    '''     変更内容    コメント作成<br/>
    ''' ***********************************************************************<br/>
    '''</history>
    '''******************************************************************************
    Private Sub Set_従業員(ByVal int社員No As Integer)

        ' The query text is built by plain concatenation of the company code and the employee
        ' number, so both go into the SQL as numeric literals.
        Dim strSQL As String = String.Empty

        strSQL = strSQL & " SELECT * FROM M_09_社員"
        strSQL = strSQL & " WHERE 会社CD = " & m_Local.int会社CD     '会社CD
        strSQL = strSQL & " AND 社員No=" & int社員No & ";"  '社員NO

        ' Only the first table of the returned DataSet is used, and only its first row if there is
        ' one.
        Dim ds As DataSet = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")

        ' The loading flag is set before Clear_Form and the field assignments, and it stays on
        ' until the employee section is done. It is cleared before the dependant rows are read,
        ' then cleared once more at the very end.
        m_Local.blnDataLoad = True ' ロード中フラグをON

        ' Clear_Form runs in both branches, so controls left without a match by a Select Case
        ' below keep whatever Clear_Form put there.
        Call Clear_Form()

        ' An empty result means a new employee: the else branch only fills the number box and
        ' skips the edit-mode setup.
        If ds.Tables(0).Rows.Count > 0 Then
            Dim dr As DataRow = ds.Tables(0).Rows(0)
            Dim strStr As String

            ' The number is read as text so that both its length and its sign can widen the number
            ' box before the value is assigned.
            strStr = dr("社員No").ToString()
            ' Widens the box for numbers longer than three characters. For example, "1234" has
            ' length 4, so MaxValue becomes "9999" and Digit becomes "###0", and the value then
            ' fits when it is assigned below. VB's And evaluates both sides.
            If (Val(strStr) > 0 And strStr.Length > 3) Then
                txt_社員番号.MaxValue = New String("9"c, strStr.Length)
                txt_社員番号.Format.Digit = New String("#"c, strStr.Length - 1) & "0"
                MsgBox("社員番号が3桁を越えています。設定できる番号は９９９番までです。" & vbCrLf & "お手数ですが【社員番号変更】画面より3桁への変更をお願いします。", vbInformation, "確認")
            ElseIf (Val(strStr) < 0) Then
                ' For a negative number the minus sign counts in the length. For example, "-5" has
                ' length 2, which gives MinValue "-99" and Digit "#0".
                txt_社員番号.MinValue = "-" & New String("9"c, strStr.Length)
                txt_社員番号.Format.Digit = New String("#"c, strStr.Length - 1) & "0"
                MsgBox("社員番号がマイナス値になっています。設定できる番号は１～９９９番の" & vbCrLf & "範囲になります。" & vbCrLf & "お手数ですが【社員番号変更】画面より整数への変更をお願いします。", vbInformation, "確認")
            End If
            Try
                ' The box is locked once filled, so the key of a loaded record cannot be edited on
                ' this screen.
                txt_社員番号.Value = dr("社員No").ToString()
                txt_社員番号.Enabled = False
            Catch ex As Exception
                ' The message echoes the raw column value, so the user can see exactly what failed
                ' to load.
                MsgBox("社員Noが不正です" & vbCrLf & "値[" & dr("社員No").ToString() & "]" & vbCrLf & "正しい値を設定してください", vbInformation, "従業員データ読込処理")
            End Try

            Try
                txt_KANA.Text = dr("カナ氏名").ToString()
            Catch ex As Exception
                MsgBox("カナ氏名が不正です" & vbCrLf & "値[" & dr("カナ氏名").ToString() & "]" & vbCrLf & "正しい値を設定してください", vbInformation, "従業員データ読込処理")
            End Try

            Try
                txt_氏名.Text = dr("氏名").ToString()
            Catch ex As Exception
                MsgBox("氏名が不正です" & vbCrLf & "値[" & dr("氏名").ToString() & "]" & vbCrLf & "正しい値を設定してください", vbInformation, "従業員データ読込処理")
            End Try

            Try
                ' Val turns the code text into a number. Code 1 selects index 0 and code 2 selects
                ' index 1. Any other value leaves the combo as Clear_Form left it.
                Select Case Val(dr("性別CD").ToString())
                    Case 1
                        cmb_性別.SelectedIndex = 0
                    Case 2
                        cmb_性別.SelectedIndex = 1
                    Case Else
                End Select
            Catch ex As Exception
                MsgBox("性別CDが不正です" & vbCrLf & "値[" & dr("性別CD").ToString() & "]" & vbCrLf & "正しい値を設定してください", vbInformation, "従業員データ読込処理")
            End Try

            Try

                ' The stored date is an eight-digit yyyyMMdd number. Format with "0000/00/00"
                ' inserts slashes to give yyyy/MM/dd, and IsDate rejects anything that is not a
                ' real calendar date, such as a zero or a month 13. Year and day are selected by
                ' value, while the month is selected by position.
                If IsDate(Format(dr("生年月日"), "0000/00/00")) Then
                    Dim wkDate As Date = Format(dr("生年月日"), "0000/00/00")
                    cmb_生年月日_年.SelectedValue = wkDate.Year
                    cmb_生年月日_月.SelectedIndex = wkDate.Month
                    cmb_生年月日_日.SelectedValue = wkDate.Day
                End If
            Catch ex As Exception
                MsgBox("生年月日が不正です" & vbCrLf & "値[" & dr("生年月日").ToString() & "]" & vbCrLf & "正しい値を設定してください", vbInformation, "従業員データ読込処理")
            End Try

            Try
                ' Uses the same yyyyMMdd-to-date conversion as the birth date, applied to the hire
                ' date combos.
                If IsDate(Format(dr("入社日付"), "0000/00/00")) Then
                    Dim wkDate As Date = Format(dr("入社日付"), "0000/00/00")
                    cmb_入社日付_年.SelectedValue = wkDate.Year
                    cmb_入社日付_月.SelectedIndex = wkDate.Month
                    cmb_入社日付_日.SelectedValue = wkDate.Day
                End If
            Catch ex As Exception
                MsgBox("入社日付が不正です" & vbCrLf & "値[" & dr("入社日付").ToString() & "]" & vbCrLf & "正しい値を設定してください", vbInformation, "従業員データ読込処理")
            End Try
            Try
                ' Uses the same conversion for the leaving date. When IsDate fails, for example on
                ' an empty value, the combos keep their cleared state.
                If IsDate(Format(dr("退職日付"), "0000/00/00")) Then
                    Dim wkDate As Date = Format(dr("退職日付"), "0000/00/00")
                    cmb_退職日付_年.SelectedValue = wkDate.Year
                    cmb_退職日付_月.SelectedIndex = wkDate.Month
                    cmb_退職日付_日.SelectedIndex = wkDate.Day
                End If
            Catch ex As Exception
                MsgBox("退職日付が不正です" & vbCrLf & "値[" & dr("退職日付").ToString() & "]" & vbCrLf & "正しい値を設定してください", vbInformation, "従業員データ読込処理")
            End Try

            Try
                ' The postal code goes into a masked box as its raw text.
                msk_郵便番号.Value = dr("郵便番号").ToString()
            Catch ex As Exception
                MsgBox("郵便番号が不正です" & vbCrLf & "値[" & dr("郵便番号").ToString() & "]" & vbCrLf & "正しい値を設定してください", vbInformation, "従業員データ読込処理")
            End Try

            Try
                txt_住所1.Text = dr("住所1").ToString()
            Catch ex As Exception
                MsgBox("住所①が不正です" & vbCrLf & "値[" & dr("住所1").ToString() & "]" & vbCrLf & "正しい値を設定してください", vbInformation, "従業員データ読込処理")
            End Try

            Try
                txt_住所2.Text = dr("住所2").ToString()
            Catch ex As Exception
                MsgBox("住所②が不正です" & vbCrLf & "値[" & dr("住所2").ToString() & "]" & vbCrLf & "正しい値を設定してください", vbInformation, "従業員データ読込処理")
            End Try

            Try
                ' Uses the same 1→0, 2→1 mapping as the gender combo. Other codes leave the health
                ' insurance combo unchanged.
                Select Case Val(dr("健康保険有無CD").ToString())
                    Case 1
                        cmb_健康保険.SelectedIndex = 0
                    Case 2
                        cmb_健康保険.SelectedIndex = 1
                End Select
            Catch ex As Exception
                MsgBox("健康保険有無CDが不正です" & vbCrLf & "値[" & dr("健康保険有無CD").ToString() & "]" & vbCrLf & "正しい値を設定してください", vbInformation, "従業員データ読込処理")
            End Try

            Try
                ' This mapping is inverted. A flag of 0 selects index 1 and a flag of 1 selects
                ' index 0. ValEx receives the raw column object here, not its text.
                Select Case m_clsICF.ValEx(dr("介護保険控除FLG"))
                    Case 0
                        cmb_介護保険.SelectedIndex = 1
                    Case 1
                        cmb_介護保険.SelectedIndex = 0
                End Select
            Catch ex As Exception
                MsgBox("介護保険控除FLGが不正です" & vbCrLf & "値[" & dr("介護保険控除FLG").ToString() & _
                                   "]" & vbCrLf & "正しい値を設定してください", _
                       vbInformation, _
                       "従業員データ読込処理")
            End Try

            Try
                ' Here the raw column value is compared against the case values without Val or
                ' ValEx. A value that cannot be compared raises an exception, which lands in the
                ' Catch.
                Select Case dr("厚生年金有無CD")
                    Case 1
                        cmb_厚生年金.SelectedIndex = 0
                    Case 2
                        cmb_厚生年金.SelectedIndex = 1
                End Select
            Catch ex As Exception
                MsgBox("厚生年金有無CDが不正です" & vbCrLf & "値[" & dr("厚生年金有無CD").ToString() & "]" & vbCrLf & "正しい値を設定してください", vbInformation, "従業員データ読込処理")
            End Try

            Try
                ' Uses the same raw comparison and 1→0, 2→1 mapping as the pension combo.
                Select Case dr("雇用保険有無CD")
                    Case 1
                        cmb_雇用保険.SelectedIndex = 0
                    Case 2
                        cmb_雇用保険.SelectedIndex = 1
                End Select
            Catch ex As Exception
                MsgBox("雇用保険有無CDが不正です" & vbCrLf & "値[" & dr("雇用保険有無CD").ToString() & "]" & vbCrLf & "正しい値を設定してください", vbInformation, "従業員データ読込処理")
            End Try
            Try
                ' Only a flag of 0 unchecks the box. Every other number, such as 1 or 2, checks
                ' it.
                Select Case m_clsICF.ValEx(dr("住民税控除FLG").ToString())

                    Case 0
                        Chk_住民税.Checked = False
                    Case Else
                        Chk_住民税.Checked = True

                End Select
            Catch ex As Exception
                MsgBox("住民税控除FLGが不正です" & vbCrLf & "値[" & dr("住民税控除FLG").ToString() & "]" & vbCrLf & "正しい値を設定してください", vbInformation, "従業員データ読込処理")
            End Try

            Try
                ' The first (June) amount field gets 住民税初回金額, and the July field gets the regular
                ' 住民税金額.
                txt_住民税6月.Value = dr("住民税初回金額")
            Catch ex As Exception
                MsgBox("住民税初回金額が不正です" & vbCrLf & "値[" & dr("住民税初回金額").ToString() & "]" & vbCrLf & "正しい値を設定してください", vbInformation, "従業員データ読込処理")
            End Try

            Try
                txt_住民税7月.Value = dr("住民税金額")
            Catch ex As Exception
                MsgBox("住民税金額が不正です" & vbCrLf & "値[" & dr("住民税金額").ToString() & "]" & vbCrLf & "正しい値を設定してください", vbInformation, "従業員データ読込処理")
            End Try

            Try
                ' Uses the same rule as the residence tax flag: 0 unchecks the box and any other
                ' number checks it.
                Select Case m_clsICF.ValEx(dr("所得税控除FLG").ToString())

                    Case 0
                        Chk_所得税.Checked = False
                    Case Else
                        Chk_所得税.Checked = True

                End Select
            Catch ex As Exception
                MsgBox("所得税控除FLGが不正です" & vbCrLf & "値[" & dr("所得税控除FLG").ToString() & "]" & vbCrLf & "正しい値を設定してください", vbInformation, "従業員データ読込処理")
            End Try

            Try
                ' Unlike most combos here, every unmatched code is mapped: 1→0, 2→1, and anything
                ' else goes to index 2.
                Select Case dr("源泉所得税CD")
                    Case 1
                        cmb_源泉所得税.SelectedIndex = 0
                    Case 2
                        cmb_源泉所得税.SelectedIndex = 1
                    Case Else
                        cmb_源泉所得税.SelectedIndex = 2
                End Select
            Catch ex As Exception
                MsgBox("源泉所得税CDが不正です" & vbCrLf & "値[" & dr("源泉所得税CD").ToString() & "]" & vbCrLf & "正しい値を設定してください", vbInformation, "従業員データ読込処理")
            End Try

            Try
                ' Index equals the code for 1 and 2. Every other code, including 0, falls back to
                ' index 0.
                Select Case dr("障害者区分CD")
                    Case 1
                        cmb_障害者区分.SelectedIndex = 1
                    Case 2
                        cmb_障害者区分.SelectedIndex = 2
                    Case Else
                        cmb_障害者区分.SelectedIndex = 0
                End Select
            Catch ex As Exception
                MsgBox("障害者区分CDが不正です" & vbCrLf & "値[" & dr("障害者区分CD").ToString() & "]" & vbCrLf & "正しい値を設定してください", vbInformation, "従業員データ読込処理")
            End Try

            Try
                ' Only code 1 selects index 1. Every other code selects index 0.
                Select Case dr("老年者CD")
                    Case 1
                        cmb_老年者.SelectedIndex = 1
                    Case Else
                        cmb_老年者.SelectedIndex = 0
                End Select
            Catch ex As Exception
                MsgBox("老年者CDが不正です" & vbCrLf & "値[" & dr("老年者CD").ToString() & "]" & vbCrLf & "正しい値を設定してください", vbInformation, "従業員データ読込処理")
            End Try

            Try
                ' Codes 1 to 4 map to the same index number, and any other code maps to index 0.
                ' For example, code 3 selects index 3 and code 7 selects index 0.
                Select Case dr("寡婦区分CD")
                    Case 1
                        cmb_寡婦区分.SelectedIndex = 1
                    Case 2
                        cmb_寡婦区分.SelectedIndex = 2
                    Case 3
                        cmb_寡婦区分.SelectedIndex = 3
                    Case 4
                        cmb_寡婦区分.SelectedIndex = 4
                    Case Else
                        cmb_寡婦区分.SelectedIndex = 0
                End Select
            Catch ex As Exception
                MsgBox("寡婦区分CDが不正です" & vbCrLf & "値[" & dr("寡婦区分CD").ToString() & "]" & vbCrLf & "正しい値を設定してください", vbInformation, "従業員データ読込処理")
            End Try

            Try
                Select Case dr("勤労学生区分CD")
                    Case 1
                        cmb_勤労学生区分.SelectedIndex = 1
                    Case Else
                        cmb_勤労学生区分.SelectedIndex = 0
                End Select
            Catch ex As Exception
                MsgBox("勤労学生区分CDが不正です" & vbCrLf & "値[" & dr("勤労学生区分CD").ToString() & "]" & vbCrLf & "正しい値を設定してください", vbInformation, "従業員データ読込処理")
            End Try

            Try
                ' Val is used, so a text code such as "2" selects index 2. Anything outside 1 to 3
                ' selects index 0.
                Select Case Val(dr("配偶者区分CD").ToString())
                    Case 1
                        cmb_配偶者区分.SelectedIndex = 1
                    Case 2
                        cmb_配偶者区分.SelectedIndex = 2
                    Case 3
                        cmb_配偶者区分.SelectedIndex = 3
                    Case Else
                        cmb_配偶者区分.SelectedIndex = 0
                End Select
            Catch ex As Exception
                MsgBox("配偶者区分CDが不正です" & vbCrLf & "値[" & dr("配偶者区分CD").ToString() & "]" & vbCrLf & "正しい値を設定してください", vbInformation, "従業員データ読込処理")
            End Try

            Try
                ' Uses the same 1 to 3 identity mapping, with a fallback to 0, for the spouse
                ' disability class.
                Select Case Val(dr("配偶者障害区分CD").ToString())
                    Case 1
                        cmb_配偶者障害区分.SelectedIndex = 1
                    Case 2
                        cmb_配偶者障害区分.SelectedIndex = 2
                    Case 3
                        cmb_配偶者障害区分.SelectedIndex = 3
                    Case Else
                        cmb_配偶者障害区分.SelectedIndex = 0
                End Select
            Catch ex As Exception
                MsgBox("配偶者障害区分CDが不正です" & vbCrLf & "値[" & dr("配偶者障害区分CD").ToString() & "]" & vbCrLf & "正しい値を設定してください", vbInformation, "従業員データ読込処理")
            End Try

            Try
                ' The dependant and disabled-person counts are assigned as raw column values, so a
                ' value the number control refuses lands in that field's Catch.
                txt_一般扶養親族.Value = dr("一般扶養親族数")
            Catch ex As Exception
                MsgBox("一般扶養親族数が不正です" & vbCrLf & "値[" & dr("一般扶養親族数").ToString() & "]" & vbCrLf & "正しい値を設定してください", vbInformation, "従業員データ読込処理")
            End Try

            Try
                txt_特定扶養親族.Value = dr("特定扶養親族数")
            Catch ex As Exception
                MsgBox("特定扶養親族数が不正です" & vbCrLf & "値[" & dr("特定扶養親族数").ToString() & "]" & vbCrLf & "正しい値を設定してください", vbInformation, "従業員データ読込処理")
            End Try

            Try
                txt_老人扶養親族.Value = dr("老人扶養親族数")
            Catch ex As Exception
                MsgBox("老人扶養親族数が不正です" & vbCrLf & "値[" & dr("老人扶養親族数").ToString() & "]" & vbCrLf & "正しい値を設定してください", vbInformation, "従業員データ読込処理")
            End Try

            Try
                txt_同居老親等.Value = dr("同居老親等数")
            Catch ex As Exception
                MsgBox("同居老親等数が不正です" & vbCrLf & "値[" & dr("同居老親等数").ToString() & "]" & vbCrLf & "正しい値を設定してください", vbInformation, "従業員データ読込処理")
            End Try

            Try
                txt_一般障害者.Value = dr("一般障害者数")
            Catch ex As Exception
                MsgBox("一般障害者数が不正です" & vbCrLf & "値[" & dr("一般障害者数").ToString() & "]" & vbCrLf & "正しい値を設定してください", vbInformation, "従業員データ読込処理")
            End Try

            Try
                txt_同居特別障害一般.Value = dr("同居特別障害一般数")
            Catch ex As Exception
                MsgBox("同居特別障害一般数が不正です" & vbCrLf & "値[" & dr("同居特別障害一般数").ToString() & "]" & vbCrLf & "正しい値を設定してください", vbInformation, "従業員データ読込処理")
            End Try

            Try
                txt_同居特別障害特定.Value = dr("同居特別障害特定数")
            Catch ex As Exception
                MsgBox("同居特別障害特定数が不正です" & vbCrLf & "値[" & dr("同居特別障害特定数").ToString() & "]" & vbCrLf & "正しい値を設定してください", vbInformation, "従業員データ読込処理")
            End Try

            Try
                txt_同居特別障害老人.Value = dr("同居特別障害老人数")
            Catch ex As Exception
                MsgBox("同居特別障害老人数が不正です" & vbCrLf & "値[" & dr("同居特別障害老人数").ToString() & "]" & vbCrLf & "正しい値を設定してください", vbInformation, "従業員データ読込処理")
            End Try

            Try
                txt_同居特別障害老親.Value = dr("同居特別障害老親数")
            Catch ex As Exception
                MsgBox("同居特別障害老親数が不正です" & vbCrLf & "値[" & dr("同居特別障害老親数").ToString() & "]" & vbCrLf & "正しい値を設定してください", vbInformation, "従業員データ読込処理")
            End Try

            Try
                txt_特別障害者.Value = dr("特別障害者数")
            Catch ex As Exception
                MsgBox("特別障害者数が不正です" & vbCrLf & "値[" & dr("特別障害者数").ToString() & "]" & vbCrLf & "正しい値を設定してください", vbInformation, "従業員データ読込処理")
            End Try

            Try

                ' One of the two payment option buttons is always checked: value 1 picks the
                ' first, and anything else, including an empty value, picks the second.
                If m_clsICF.ValEx(dr("給与支払方法CD").ToString()) = 1 Then
                    opt_給与支払方法1.Checked = True
                Else
                    opt_給与支払方法2.Checked = True
                End If
            Catch ex As Exception
                MsgBox("給与支払方法CDが不正です" & vbCrLf & "値[" & dr("給与支払方法CD").ToString() & "]" & vbCrLf & "正しい値を設定してください", vbInformation, "従業員データ読込処理")
            End Try

            Try
                txt_銀行名.Text = dr("銀行名").ToString()
            Catch ex As Exception
                MsgBox("銀行名が不正です" & vbCrLf & "値[" & dr("銀行名").ToString() & "]" & vbCrLf & "正しい値を設定してください", vbInformation, "従業員データ読込処理")
            End Try

            Try
                txt_支店名.Text = dr("支店名").ToString()
            Catch ex As Exception
                MsgBox("支店名が不正です" & vbCrLf & "値[" & dr("支店名").ToString() & "]" & vbCrLf & "正しい値を設定してください", vbInformation, "従業員データ読込処理")
            End Try

            Try
                txt_口座番号.Text = dr("口座番号").ToString()
            Catch ex As Exception
                MsgBox("口座番号が不正です" & vbCrLf & "値[" & dr("口座番号").ToString() & "]" & vbCrLf & "正しい値を設定してください", vbInformation, "従業員データ読込処理")
            End Try

            Try
                ' Both overtime and holiday rates are assigned raw, whereas the night rate below
                ' goes through ConvertDBNull with a fallback of 0.
                txt_時間外単価.Value = dr("時間外単価")
            Catch ex As Exception
                MsgBox("時間外単価が不正です" & vbCrLf & "値[" & dr("時間外単価").ToString() & "]" & vbCrLf & "正しい値を設定してください", vbInformation, "従業員データ読込処理")
            End Try

            Try
                txt_休日出勤単価.Value = dr("休日出勤単価")
            Catch ex As Exception
                MsgBox("休日出勤単価が不正です" & vbCrLf & "値[" & dr("休日出勤単価").ToString() & "]" & vbCrLf & "正しい値を設定してください", vbInformation, "従業員データ読込処理")
            End Try

            Try

                ' ConvertDBNull is given 0 as the fallback for the night rate.
                txt_深夜単価.Value = m_clsICF.ConvertDBNull(dr("深夜単価"), 0)

            Catch ex As Exception
                MsgBox("深夜単価が不正です" & vbCrLf & "値[" & dr("深夜単価").ToString() & "]" & vbCrLf & "正しい値を設定してください", vbInformation, "従業員データ読込処理")
            End Try

            Try
                ' The department is matched by SelectedValue against the combo's value member, so
                ' the stored 部署CD must equal one of the list values to be selected.
                cmb_部署.SelectedValue = dr("部署CD")
            Catch ex As Exception
                MsgBox("部署CDが不正です" & vbCrLf & "値[" & dr("部署CD").ToString() & "]" & vbCrLf & "正しい値を設定してください", vbInformation, "従業員データ読込処理")
            End Try

            Try
                txt_役職.Text = dr("役職").ToString()
            Catch ex As Exception
                MsgBox("役職が不正です" & vbCrLf & "値[" & dr("役職").ToString() & "]" & vbCrLf & "正しい値を設定してください", vbInformation, "従業員データ読込処理")
            End Try

            Try

                ' The health insurance and pension grades both go through ConvertDBNull with a
                ' fallback of 0, like the night rate.
                txt_健康保険_等級.Value = m_clsICF.ConvertDBNull(dr("健康保険等級"), 0)

            Catch ex As Exception
                MsgBox("健康保険等級が不正です" & vbCrLf & "値[" & dr("健康保険等級").ToString() & "]" & vbCrLf & "正しい値を設定してください", vbInformation, "従業員データ読込処理")
            End Try

            Try

                txt_厚生年金_等級.Value = m_clsICF.ConvertDBNull(dr("厚生年金等級"), 0)

            Catch ex As Exception
                MsgBox("厚生年金等級が不正です" & vbCrLf & "値[" & dr("厚生年金等級").ToString() & "]" & vbCrLf & "正しい値を設定してください", vbInformation, "従業員データ読込処理")
            End Try
            ' Edit mode is set only when the record was found, together with the red-on-pink 修正
            ' label.
            m_Local.intMode = 1
            lbl_Mode.Text = "修正"
            lbl_Mode.ForeColor = Color.Red
            lbl_Mode.BackColor = Color.Pink

            Try
                ' Only a flag of 1 selects index 0. Any other value selects index 1.
                If m_clsICF.ValEx(dr("年末調整有無FLG").ToString()) = 1 Then
                    cmb_年末調整有無.SelectedIndex = 0
                Else
                    cmb_年末調整有無.SelectedIndex = 1
                End If
            Catch ex As Exception
                MsgBox("年末調整有無FLGが不正です" & vbCrLf & "値[" & dr("年末調整有無FLG").ToString() & "]" & vbCrLf & "正しい値を設定してください", vbInformation, "従業員データ読込処理")
            End Try

            ' This flag has no Try around it. Only a value of 1 checks the box.
            If m_clsICF.ValEx(dr("定額減税しないFLG").ToString()) = 1 Then
                Chk_定額減税しない.Checked = True
            Else
                Chk_定額減税しない.Checked = False
            End If

            ' A deleted record disables registration and shows a notice. A live record enables
            ' delete, except when the launch parameter is the 期限切版 edition.
            If (dr("削除済FLG") = 1) Then
                btn_登録.Enabled = False
                MsgBox("削除済のデータです。新規データの場合,別の従業員コードをご使用下さい", vbInformation)
            Else
                btn_削除.Enabled = True
                If (m_Local.enm起動 = cls_SLY会社.EN_起動PARAM.期限切版) Then
                    btn_削除.Enabled = False
                End If
            End If
            ' Totals are recalculated only when a record was found, after every employee field has
            ' been set.
            Calc_合計()
        Else
            ' For a new employee the requested number is shown and locked, so it cannot change
            ' before saving.
            txt_社員番号.Value = int社員No
            txt_社員番号.Enabled = False
        End If
        txt_氏名.Focus()
        ' The change flag is reset after the employee fields are filled, so the loaded values
        ' start out as unchanged.
        m_Local.blnChangeFlg = False
        btn_入力取消.Enabled = True
        m_Local.blnDataLoad = False
        ' The first DataSet is released before the variable is reused for the dependant query.
        ds.Dispose()
        ds = Nothing

        ' Dependants are read with the same company code and employee number, and every returned
        ' row is applied.
        strSQL = "SELECT * FROM M_10_扶養 WHERE"
        strSQL = strSQL & " 会社CD=" & m_Local.int会社CD
        strSQL = strSQL & " AND 社員No=" & int社員No
        ds = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")

        For Each dr As DataRow In ds.Tables(0).Rows
            Dim iKbn As Object

            ' 扶養区分 0 marks the spouse row. Any other value is used as the slot number in the names
            ' of the dependant controls.
            iKbn = dr("扶養区分")
            If iKbn = 0 Then
                '区分が０（配偶者）用
                txt_配偶者氏名.Text = dr.Item("氏名").ToString()
                txt_配偶者カナ.Text = dr.Item("カナ氏名").ToString()
                ' Get_同居FLG is given the cohabitation flag, the birth date as a yyyyMMdd integer,
                ' and today as a yyyyMMdd integer. It returns a cohabitation category, so the
                ' result depends on the current date as well as the stored data.
                Select Case m_cls_SLY.Get_同居FLG(CInt(Val(dr.Item("同居FLG").ToString)), CInt(Val(dr.Item("生年月日").ToString)), CInt(Now.ToString("yyyyMMdd")))
                    Case cls_SLY.EN_同居FLGCD.e同居_老親等
                        ' Both cohabiting categories check the same spouse radio button, and every
                        ' other category checks the third button.
                        rdo_配偶者同居2.Checked = True
                    Case cls_SLY.EN_同居FLGCD.e同居_老親以外
                        rdo_配偶者同居2.Checked = True
                    Case Else
                        rdo_配偶者同居3.Checked = True
                End Select
                ' Income class 1 to 3 selects index 0 to 2. Any other value leaves the combo
                ' unchanged.
                Select Case Val(dr.Item("所得区分").ToString())
                    Case 1
                        cmb_配偶者所得区分.SelectedIndex = 0
                    Case 2
                        cmb_配偶者所得区分.SelectedIndex = 1
                    Case 3
                        cmb_配偶者所得区分.SelectedIndex = 2
                End Select
                txt_配偶者所得金額.Value = Val(dr.Item("所得金額").ToString())
                ' The date is converted only when the yyyyMMdd number forms a real date. Otherwise
                ' the spouse birth date control keeps its cleared value.
                If IsDate(Format(Val(dr.Item("生年月日").ToString()), "0000/00/00")) Then dte_配偶者生年月日.Value = CDate(Format(Val(dr.Item("生年月日").ToString()), "0000/00/00"))
                ' Disability class 1, 2 or 3 checks the matching A, B or C button. Other values
                ' check none.
                Select Case Val(dr.Item("障害者区分").ToString())
                    Case 1
                        rb_配偶者障害者_A.Checked = True
                    Case 2
                        rb_配偶者障害者_B.Checked = True
                    Case 3
                        rb_配偶者障害者_C.Checked = True
                    Case Else
                End Select
            Else
                ' The slot number builds each control name. For example, 扶養区分 3 targets
                ' txt_扶養家族氏名3, txt_扶養家族カナ3 and so on, so a slot with no such control fails the
                ' cast or lookup.
                Dim lBefCnt As Integer = dr("扶養区分")
                CType(Me.con_扶養家族.Controls("txt_扶養家族氏名" & lBefCnt), GrapeCity.Win.Input.Interop.Edit).Text = dr.Item("氏名").ToString()
                CType(Me.con_扶養家族.Controls("txt_扶養家族カナ" & lBefCnt), GrapeCity.Win.Input.Interop.Edit).Text = dr.Item("カナ氏名").ToString()
                Select Case m_cls_SLY.Get_同居FLG(CInt(Val(dr.Item("同居FLG").ToString)), CInt(Val(dr.Item("生年月日").ToString)), CInt(Now.ToString("yyyyMMdd")))
                    Case cls_SLY.EN_同居FLGCD.e同居_老親等
                        ' For dependants, the two cohabiting categories map to combo index 0 and
                        ' 1, and every other category maps to index 2.
                        CType(Me.con_扶養家族.Controls("cmb_扶養同居区分" & lBefCnt), GrapeCity.Win.Input.Interop.ClassicComboBox).SelectedIndex = 0
                    Case cls_SLY.EN_同居FLGCD.e同居_老親以外
                        CType(Me.con_扶養家族.Controls("cmb_扶養同居区分" & lBefCnt), GrapeCity.Win.Input.Interop.ClassicComboBox).SelectedIndex = 1
                    Case Else
                        CType(Me.con_扶養家族.Controls("cmb_扶養同居区分" & lBefCnt), GrapeCity.Win.Input.Interop.ClassicComboBox).SelectedIndex = 2
                End Select
                CType(Me.con_扶養家族.Controls("txt_扶養続柄" & lBefCnt), GrapeCity.Win.Input.Interop.Edit).Text = dr.Item("続柄").ToString()
                If IsDate(Format(Val(dr.Item("生年月日").ToString()), "0000/00/00")) Then CType(Me.con_扶養家族.Controls("dte_扶養生年月日" & lBefCnt), GrapeCity.Win.Input.Interop.Date).Value = CDate(Format(Val(dr.Item("生年月日").ToString()), "0000/00/00"))
                ' Income is written only when that slot's income field is enabled. A disabled
                ' field keeps its current value.
                If CType(Me.con_扶養家族.Controls("txt_扶養者所得金額" & lBefCnt), GrapeCity.Win.Input.Interop.Number).Enabled = True Then
                    CType(Me.con_扶養家族.Controls("txt_扶養者所得金額" & lBefCnt), GrapeCity.Win.Input.Interop.Number).Value = Val(dr.Item("所得金額").ToString())
                End If
                ' The disability radio buttons sit inside a per-slot group box, so they are looked
                ' up in that box's Controls. For example, slot 2 with class 2 checks rb_扶養障害者2_B.
                Dim grpTmp As GroupBox = Me.con_扶養家族.Controls("grp_扶養家族" & lBefCnt)
                Select Case Val(dr.Item("障害者区分").ToString())
                    Case 1
                        CType(grpTmp.Controls("rb_扶養障害者" & lBefCnt & "_A"), RadioButton).Checked = True
                    Case 2
                        CType(grpTmp.Controls("rb_扶養障害者" & lBefCnt & "_B"), RadioButton).Checked = True
                    Case 3
                        CType(grpTmp.Controls("rb_扶養障害者" & lBefCnt & "_C"), RadioButton).Checked = True
                    Case Else
                End Select
            End If
        Next
        ' The dependant DataSet is released before the tax reduction routines run.
        ds.Dispose()
        ds = Nothing

        ' The 2024 fixed reduction data for this employee is loaded and then calculated, and the
        ' 2025 routine follows. All three run after the employee and dependant fields are set, in
        ' both the found and the not-found cases.
        Set_定額減税2024(int社員No)
        Calc_定額減税2024()

        Set_2025定減税()
        ' The change and loading flags are reset again after the reduction routines. Values they
        ' set therefore also start out as unchanged.
        m_Local.blnChangeFlg = False
        btn_入力取消.Enabled = True
        m_Local.blnDataLoad = False

    End Sub
End Class
