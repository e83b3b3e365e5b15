Partial Public Class frmSLY0200_年末調整入力
    Inherits System.Windows.Forms.Form

    '-----------------------------------------------------------------------------
    ' その年の給与・賞与の集計（Set_年末調整で読み、Calc_合計で使う）
    Private m_dec給与金額 As Decimal
    Private m_dec給与税額 As Decimal
    Private m_dec賞与金額 As Decimal
    Private m_dec賞与税額 As Decimal
    Private m_dec社会保険 As Decimal
    ''' <summary>
    ''' Dependant rows read by Set_年末調整 and walked by Calc_合計. When it is Nothing, as Clear_Form
    ''' leaves it, Calc_合計 counts no dependants and no spouse.
    ''' </summary>
    Private m_dt扶養 As DataTable

#Region "画面初期化"

    '///////////////////////////////////////////////////////////////////////////////////////////////////////////
    '機能      : 調整年で画面を作る（従業員一覧・年末調整表の25行・前職退職年）
    '///////////////////////////////////////////////////////////////////////////////////////////////////////////
    Private Sub Init_Form()
        ' Turning the load flag on keeps the ValueChanged and Click handlers from marking edits or
        ' recalculating while the screen is built. It is set back to False at the end whatever it
        ' was before, unlike Clear_Form, which restores the earlier state.
        m_Local.blnDataLoad = True
        ' Dates are kept as yyyyMMdd integers. For 2024 the period is 20240101 to 20241231.
        m_Local.int支払期間開始 = m_Local.int調整年 * 10000 + 101
        m_Local.int支払期間終了 = m_Local.int調整年 * 10000 + 1231
        m_Local.strタイトル = m_Local.int調整年 & "年分 年末調整"
        Me.btn_年末調整年.Text = m_Local.int調整年 & "年"

        '従業員一覧
        Dim dt As DataTable = Get_表("SELECT 社員No,氏名 FROM M_09_社員 WHERE 会社CD=@p0 AND 有効FLG=0 AND 削除済FLG=0 ORDER BY 社員No", m_Local.int会社CD)
        ' Lists only this company's employees with 有効FLG=0 and 削除済FLG=0. The CellClick handler
        ' reads the employee number back from the column at EN_従業員Col.e社員No.
        With dgv_従業員
            .Rows.Clear()
            For Each row As DataRow In dt.Rows
                .Rows.Add(row("社員No"), row("氏名").ToString)
            Next
            .ClearSelection()
        End With

        '年末調整表（EN_SPD_ROW の25行）
        Dim str区分() As String = {"給与・手当等", "賞与等", "計", "給与所得控除後の給与等の金額", "所得金額調整控除額",
            "給与所得控除後の金額(調整控除後)", "社会保険料等(給与から控除分)", "社会保険料等(申告分)", "小規模企業共済等掛金",
            "生命保険料控除額", "地震保険料控除額", "配偶者(特別)控除額", "特定親族特別控除額", "扶養控除額及び障害者等の控除額",
            "基礎控除額", "所得控除額の合計額", "(内)国民年金保険料等", "差引課税給与所得金額・算出所得税額", "住宅借入金等特別控除額",
            "年調所得税額", "年調減税額", "年調減税額控除後の年調所得税額", "控除外額", "年調年税額", "差引超過額又は不足額"}
        ' Row enum values index str区分, so the 25 labels must keep the enum order. Calc_合計 later
        ' writes rows 0 to 24 by plain index.
        With dgv_年末調整
            .Rows.Clear()
            For i As Integer = EN_SPD_ROW.e給与手当 To EN_SPD_ROW.e24_差引超過不足額
                .Rows.Add(str区分(i), 0D, 0D)
            Next
        End With

        '前職の退職年
        Dim dt年 As New DataTable
        dt年.Columns.Add("名称", GetType(String))
        dt年.Columns.Add("値", GetType(Integer))
        ' Value 0 stands for no year. Besides it, only the adjustment year can be chosen.
        dt年.Rows.Add("（未設定）", 0)
        dt年.Rows.Add(m_Local.int調整年 & "年", m_Local.int調整年)
        Me.cmb_前職退職日付_年.DataSource = dt年
        Me.cmb_前職退職日付_年.DisplayMember = "名称"
        Me.cmb_前職退職日付_年.ValueMember = "値"

        ' 定額減税（年末調整での減税）は2024年分だけ
        Me.chk_年末定額減税実行.Visible = (m_Local.int調整年 = 2024)
        Me.grp_定額減税.Visible = (m_Local.int調整年 = 2024)

        m_Local.blnDataLoad = False
    End Sub

    '///////////////////////////////////////////////////////////////////////////////////////////////////////////
    '機能      : 入力と計算結果を消す（社員番号はそのまま）
    '///////////////////////////////////////////////////////////////////////////////////////////////////////////
    Private Sub Clear_Form()
        ' The caller's load flag is saved and restored at the end. Zeroing the boxes then raises
        ' no edit marking or recalculation, and a call made during a load leaves the flag on.
        Dim blnLoad As Boolean = m_Local.blnDataLoad
        m_Local.blnDataLoad = True
        Me.txt_氏名.Text = ""
        Me.lbl_所属.Text = ""
        Me.lbl_所属.Tag = Nothing
        Me.lbl_年末調整しない.Visible = False
        For Each txt As GrapeCity.Win.Input.Interop.Number In {txt_生命保険料1, txt_生命保険料2, txt_年金保険料1, txt_年金保険料2, txt_介護医療保険料,
                txt_社会保険料, txt_国民年金, txt_地震保険料, txt_損害保険, txt_小規模企業控除, txt_住宅控除, txt_非課税通勤手当,
                txt_前職所得, txt_前職社会保険, txt_前職所得税, txt_住宅借入金_特別控除適用数, txt_住宅借入金_特別控除可能額,
                txt_住宅借入金_年末残高1, txt_住宅借入金_年末残高2, txt_扶養親族定額減税対象人数}
            ' Every numeric input goes back to 0.
            txt.Value = 0
        Next
        Me.txt_前職会社名.Text = ""
        Me.txt_前職会社所在地.Text = ""
        ' The index is only set when the list has items, because SelectedIndex 0 on an empty list
        ' would throw.
        Me.cmb_前職退職日付_年.SelectedIndex = If(Me.cmb_前職退職日付_年.Items.Count > 0, 0, -1)
        Me.cmb_前職退職日付_月.SelectedIndex = If(Me.cmb_前職退職日付_月.Items.Count > 0, 0, -1)
        Me.dte_居住開始年月日1.Value = Nothing
        Me.dte_居住開始年月日2.Value = Nothing
        Me.cmb住宅借入特別控除区分1.SelectedIndex = 0
        Me.cmb住宅借入特別控除区分2.SelectedIndex = 0
        ' These two are the options for which Calc_合計 adds no widow or disability deduction.
        Me.opt_寡婦05.Checked = True
        Me.opt_障害者03.Checked = True
        Me.Chk_職業01.Checked = False
        Me.Chk_前職情報.Checked = False
        Me.grp_前職情報.Enabled = False
        Me.chk_年末定額減税実行.Checked = False
        Me.chk_本人定額減税対象者.Checked = False
        Me.Chk_定額減税配偶者.Checked = False
        Me.grp_定額減税.Enabled = False
        For Each row As DataGridViewRow In Me.dgv_年末調整.Rows
            row.Cells(EN_SPD_COL.金額).Value = 0D
            row.Cells(EN_SPD_COL.税額).Value = 0D
        Next
        ' Set_年末調整 adds to these totals with +=. Without this reset, switching employee would add
        ' the new employee's pay onto the previous one's.
        m_dec給与金額 = 0 : m_dec給与税額 = 0 : m_dec賞与金額 = 0 : m_dec賞与税額 = 0 : m_dec社会保険 = 0
        m_dt扶養 = Nothing
        ' Calc_合計 sets the spouse code again on each run. This reset covers the period before the
        ' next calculation.
        m_Local.int配偶者控除区分Cd = cls_控除.EN_配偶者控除区分.e無し
        m_Local.blnChangeFlg = False
        m_Local.blnDataLoad = blnLoad
    End Sub

#End Region

#Region "データ読込"

    '///////////////////////////////////////////////////////////////////////////////////////////////////////////
    '機能      : 社員のその年の給与・賞与を集計し、登録済みの年末調整があれば読んで計算する
    '///////////////////////////////////////////////////////////////////////////////////////////////////////////
    Private Function Set_年末調整(ByVal int社員No As Integer, ByVal int年 As Integer) As Boolean
        ' Numbers of zero or below return False before any database read.
        If int社員No <= 0 Then Return False

        If m_cls社員.Read(int社員No) = False Then
            MsgBox("社員番号 " & int社員No & " は登録されていません", MsgBoxStyle.Information, "確認 - " & CN_APPNAME)
            Return False
        End If

        ' Filling the inputs raises their change events. The flag makes those handlers skip, so
        ' the recalculation happens once, at the end.
        m_Local.blnDataLoad = True
        Me.txt_社員番号.Value = int社員No
        Me.txt_氏名.Text = m_cls社員.社員氏名
        Me.lbl_所属.Text = m_cls社員("部署名")
        Me.lbl_所属.Tag = m_cls社員("部署CD")
        ' The label appears only when the employee's 年末調整有無FLG reads as 0.
        Me.lbl_年末調整しない.Visible = (Val(m_cls社員("年末調整有無FLG")) = 0)

        ' 給与（種別0）と賞与（種別1）：年月の月の部分 01～99 がその年
        Dim dt As DataTable = Get_表("SELECT D_10_給与.種別, D_10_給与.総支給金額, D_10_給与_控除.社会保険合計, D_10_給与_控除.所得税" &
            " FROM D_10_給与 LEFT JOIN D_10_給与_控除 ON D_10_給与.会社CD=D_10_給与_控除.会社CD AND D_10_給与.年月=D_10_給与_控除.年月" &
            " AND D_10_給与.種別=D_10_給与_控除.種別 AND D_10_給与.社員No=D_10_給与_控除.社員No" &
            " WHERE D_10_給与.会社CD=@p0 AND D_10_給与.社員No=@p1 AND D_10_給与.年月>=@p2 AND D_10_給与.年月<=@p3 AND D_10_給与.削除済FLG=0",
            m_Local.int会社CD, int社員No, int年 * 100 + 1, int年 * 100 + 99)
        ' The month range covers the whole year: for 2024 it is 202401 to 202499. Because of the
        ' LEFT JOIN, a pay row without a deduction row has empty tax and insurance fields, which
        ' Val reads as 0.
        For Each R As DataRow In dt.Rows
            ' Only the bonus type counts as bonus. Every other type is added to salary.
            If Val(R("種別").ToString) = cls_控除.EN_給与種別.en賞与 Then
                m_dec賞与金額 += Val(R("総支給金額").ToString)
                m_dec賞与税額 += Val(R("所得税").ToString)
            Else
                m_dec給与金額 += Val(R("総支給金額").ToString)
                m_dec給与税額 += Val(R("所得税").ToString)
            End If
            ' Social insurance is summed from both salary and bonus rows.
            m_dec社会保険 += Val(R("社会保険合計").ToString)
        Next
        ' Dependants come ordered by 扶養区分, so the spouse row with 区分 0 comes first.
        m_dt扶養 = Get_表("SELECT * FROM M_10_扶養 WHERE 会社CD=@p0 AND 社員No=@p1 ORDER BY 扶養区分", m_Local.int会社CD, int社員No)

        ' 登録済みの入力
        dt = Get_表("SELECT * FROM D_11_年末調整 WHERE 会社CD=@p0 AND 年=@p1 AND 社員No=@p2", m_Local.int会社CD, int年, int社員No)
        ' Only the first saved row is used. With none, the cleared inputs stay and only pay totals
        ' and dependants feed the calculation.
        If dt.Rows.Count > 0 Then
            Dim R As DataRow = dt.Rows(0)
            txt_生命保険料1.Value = Val(R("生命保険料").ToString)
            txt_生命保険料2.Value = Val(R("生命保険料2").ToString)
            txt_年金保険料1.Value = Val(R("年金保険料").ToString)
            txt_年金保険料2.Value = Val(R("年金保険料2").ToString)
            txt_介護医療保険料.Value = Val(R("介護医療保険料").ToString)
            txt_社会保険料.Value = Val(R("社会保険料").ToString)
            txt_国民年金.Value = Val(R("国民年金料").ToString)
            txt_地震保険料.Value = Val(R("地震保険料").ToString)
            txt_損害保険.Value = Val(R("旧長期損害保険料").ToString)
            txt_小規模企業控除.Value = Val(R("小規模企業共済等掛金控除").ToString)
            txt_住宅控除.Value = Val(R("住宅控除").ToString)
            txt_非課税通勤手当.Value = Val(R("非課税通勤手当").ToString)
            ' Codes other than 1 to 4 leave opt_寡婦05 checked, as set by Clear_Form.
            Select Case Val(R("寡婦等CD").ToString)
                Case 1 : opt_寡婦01.Checked = True
                Case 2 : opt_寡婦02.Checked = True
                Case 3 : opt_寡婦03.Checked = True
                Case 4 : opt_寡婦04.Checked = True
            End Select
            ' Codes other than 1 and 2 leave opt_障害者03 checked.
            Select Case Val(R("障害者CD").ToString)
                Case 1 : opt_障害者01.Checked = True
                Case 2 : opt_障害者02.Checked = True
            End Select
            Chk_職業01.Checked = (Val(R("勤労学生CD").ToString) = 1)
            Chk_前職情報.Checked = (Val(R("前職情報CD").ToString) = 1)
            grp_前職情報.Enabled = Chk_前職情報.Checked
            txt_前職会社名.Text = R("前職会社名").ToString
            txt_前職会社所在地.Text = R("前職会社所在地").ToString
            txt_前職所得.Value = Val(R("前職受給額").ToString)
            txt_前職社会保険.Value = Val(R("前職社会保険控除").ToString)
            txt_前職所得税.Value = Val(R("前職所得額").ToString)
            ' The stored date is split with integer division: 20240615 gives year 2024, month 6
            ' and day 15. A value of 0 leaves the combos at their cleared entries.
            Dim int退職日 As Integer = Val(R("前職退職年月日").ToString)
            If int退職日 > 0 Then
                cmb_前職退職日付_年.SelectedValue = int退職日 \ 10000
                cmb_前職退職日付_月.SelectedValue = (int退職日 \ 100) Mod 100
                cmb_前職退職日付_日.SelectedValue = int退職日 Mod 100
            End If
            ' A stored 0 means no date, so the picker keeps the Nothing that Clear_Form set.
            If Val(R("居住開始年月日").ToString) > 0 Then dte_居住開始年月日1.Value = m_clsICF.ConvertLongDate(Val(R("居住開始年月日").ToString))
            If Val(R("居住開始年月日2").ToString) > 0 Then dte_居住開始年月日2.Value = m_clsICF.ConvertLongDate(Val(R("居住開始年月日2").ToString))
            txt_住宅借入金_特別控除適用数.Value = Val(R("住宅借入_特別控除適用数").ToString)
            txt_住宅借入金_特別控除可能額.Value = Val(R("住宅借入_特別控除可能額").ToString)
            ' The combo item is matched by the trimmed stored text.
            cmb住宅借入特別控除区分1.SelectedItem = R("住宅借入_特別控除区分1").ToString.Trim
            cmb住宅借入特別控除区分2.SelectedItem = R("住宅借入_特別控除区分2").ToString.Trim
            txt_住宅借入金_年末残高1.Value = Val(R("住宅借入_年末残高1").ToString)
            txt_住宅借入金_年末残高2.Value = Val(R("住宅借入_年末残高2").ToString)
            chk_年末定額減税実行.Checked = (Val(R("定額減税FLG").ToString) = 1)
            chk_本人定額減税対象者.Checked = (Val(R("定額減税本人FLG").ToString) = 1)
            Chk_定額減税配偶者.Checked = (Val(R("定額減税配偶者FLG").ToString) = 1)
            txt_扶養親族定額減税対象人数.Value = Val(R("定額減税扶養人数").ToString)
        End If

        ' This order matters. Set_定額減税2024 writes the reduction into the grid, and Calc_合計 reads
        ' it back from that cell.
        Call Set_定額減税2024()
        Call Calc_合計()
        m_Local.blnDataLoad = False
        ' Loading counts as no edit, so switching employee right after does not ask to save.
        m_Local.blnChangeFlg = False
        Return True
    End Function

    '///////////////////////////////////////////////////////////////////////////////////////////////////////////
    '機能      : 年・月・日（0は未設定）から yyyyMMdd を作る。日付にならなければ False
    '///////////////////////////////////////////////////////////////////////////////////////////////////////////
    Private Function Get_日付(ByVal obj年 As Object, ByVal obj月 As Object, ByVal obj日 As Object, ByRef int日付 As Integer) As Boolean
        ' Concatenating with "" turns Nothing into an empty string, which Val reads as 0.
        Dim int年 As Integer = Val(obj年 & "")
        Dim int月 As Integer = Val(obj月 & "")
        Dim int日 As Integer = Val(obj日 & "")
        ' Any part that is zero or negative returns False and leaves int日付 unchanged.
        If int年 <= 0 OrElse int月 <= 0 OrElse int日 <= 0 Then Return False
        ' IsDate rejects dates that do not exist, such as 2023/2/30.
        If IsDate(int年 & "/" & int月 & "/" & int日) = False Then Return False
        ' For example, 2024, 6 and 15 give 20240615.
        int日付 = int年 * 10000 + int月 * 100 + int日
        Return True
    End Function

#End Region

#Region "計算"

    '///////////////////////////////////////////////////////////////////////////////////////////////////////////
    '機能      : 年調減税額（2024年分の定額減税：本人・同一生計配偶者・扶養親族 1人30,000円）
    '///////////////////////////////////////////////////////////////////////////////////////////////////////////
    Private Sub Set_定額減税2024()
        ' Exits until Init_Form has built all 25 grid rows.
        If dgv_年末調整.Rows.Count <= EN_SPD_ROW.e24_差引超過不足額 Then Exit Sub
        Dim dec減税額 As Decimal = 0
        If m_Local.int調整年 = 2024 AndAlso chk_年末定額減税実行.Checked Then
            Dim int人数 As Integer = m_clsICF.ValEx(txt_扶養親族定額減税対象人数.Value & "")
            If chk_本人定額減税対象者.Checked Then int人数 += 1
            If Chk_定額減税配偶者.Checked Then int人数 += 1
            ' For example, two dependants plus the employee and the spouse give 4 × 30,000 =
            ' 120,000.
            dec減税額 = int人数 * 30000
        End If
        ' The cell is written even when the reduction does not apply. The 0 then replaces any
        ' earlier amount.
        dgv_年末調整.Rows(EN_SPD_ROW.e20_年調減税額).Cells(EN_SPD_COL.税額).Value = dec減税額
    End Sub

    '///////////////////////////////////////////////////////////////////////////////////////////////////////////
    '機能      : 年末調整表の計算（給与所得控除後 → 所得控除 → 課税所得 → 年税額 → 過不足）
    '///////////////////////////////////////////////////////////////////////////////////////////////////////////
    Private Sub Calc_合計()
        ' Same guard as Set_定額減税2024: the grid needs all 25 rows.
        If dgv_年末調整.Rows.Count <= EN_SPD_ROW.e24_差引超過不足額 Then Exit Sub
        Dim int年 As Integer = m_Local.int調整年
        ' Ages and the living-together status are judged on December 31 of the adjustment year.
        Dim int計算日 As Integer = int年 * 10000 + 1231
        Dim dte計算日 As Date = New Date(int年, 12, 31)
        ' Indexes 0 to 24 give 25 slots, one per grid row. Amounts go to dec and tax amounts to
        ' decTax.
        Dim dec(24) As Decimal
        Dim decTax(24) As Decimal

        '給与・賞与（前職分を含む）
        dec(EN_SPD_ROW.e給与手当) = m_dec給与金額 - N(txt_非課税通勤手当)
        decTax(EN_SPD_ROW.e給与手当) = m_dec給与税額
        If Chk_前職情報.Checked Then
            dec(EN_SPD_ROW.e給与手当) += N(txt_前職所得)
            decTax(EN_SPD_ROW.e給与手当) += N(txt_前職所得税)
        End If
        dec(EN_SPD_ROW.e賞与手当) = m_dec賞与金額
        decTax(EN_SPD_ROW.e賞与手当) = m_dec賞与税額
        ' Indexes 0 and 1 are the salary and bonus rows.
        dec(EN_SPD_ROW.e給与賞与小計) = dec(0) + dec(1)
        decTax(EN_SPD_ROW.e給与賞与小計) = decTax(0) + decTax(1)

        dec(EN_SPD_ROW.e04_給与所得控除後) = Get_給与所得控除後(dec(EN_SPD_ROW.e給与賞与小計), int年)

        '扶養親族（配偶者は扶養区分0）
        Dim bln配偶者 As Boolean = False
        ' The employee being specially disabled alone makes the income adjustment deduction apply.
        Dim bln調整控除対象 As Boolean = opt_障害者02.Checked
        Dim dec扶養 As Decimal = 0
        Dim dec特定親族 As Decimal = 0
        ' The dependant income limit is 580,000 from 2025, 480,000 for 2020 to 2024, and 380,000
        ' before 2020.
        Dim dec扶養所得限度 As Decimal = If(int年 >= 2025, 580000, If(int年 >= 2020, 480000, 380000))
        Dim R配偶者 As DataRow = Nothing
        If m_dt扶養 IsNot Nothing Then
            For Each R As DataRow In m_dt扶養.Rows
                ' Rows without a name are ignored.
                If R("氏名").ToString.Length = 0 Then Continue For
                Dim int生年月日 As Integer = Val(R("生年月日").ToString)
                Dim int年齢 As Integer = 0
                ' Without a valid birth date the age stays 0. Such a dependant then counts as
                ' under 23 below.
                If int生年月日 > 0 AndAlso IsDate(m_clsICF.ConvertLongDate(int生年月日)) Then
                    int年齢 = Val(m_clsICF.Get_年齢(m_clsICF.ConvertLongDate(int生年月日), cls_PelnotraCommonFunction.EN_年齢.年齢_歳のみ, dte計算日))
                End If
                Dim e障害者 As cls_控除.EN_障害者 = cls_控除.EN_障害者.なし
                If Val(R("障害者区分").ToString) = 1 Then e障害者 = cls_控除.EN_障害者.一般障害者
                ' This runs before the spouse check, so a specially disabled spouse also turns the
                ' adjustment flag on.
                If Val(R("障害者区分").ToString) = 2 Then e障害者 = cls_控除.EN_障害者.特別障害者 : bln調整控除対象 = True
                ' The spouse row is kept for the spouse step further down. If several rows have 区分
                ' 0, the last one is used.
                If Val(R("扶養区分").ToString) = 0 Then
                    R配偶者 = R
                    Continue For
                End If
                If int年齢 < 23 Then bln調整控除対象 = True
                Dim dec所得 As Decimal = Val(R("所得金額").ToString)
                Dim e同居 As cls_SLY.EN_同居FLGCD = m_clsSLY.Get_同居FLG(Val(R("同居FLG").ToString), int生年月日, int計算日)
                ' Income within the limit gives the normal dependant deduction. In 2025 and later,
                ' a dependant aged 19 to 22 above the limit gets the special relative deduction,
                ' which depends on income.
                If dec所得 <= dec扶養所得限度 Then
                    dec扶養 += m_cls控除.Get_扶養控除額2011(cls_控除.EN_配偶者.以外, int生年月日, int計算日, e同居, e障害者)
                ElseIf int年 >= 2025 AndAlso int年齢 >= 19 AndAlso int年齢 <= 22 Then
                    dec特定親族 += m_cls控除.Get_特定扶養親族特別控除額2025(dec所得)
                End If
            Next
        End If

        '所得金額調整控除（給与収入850万円超で、本人・扶養親族が特別障害者か23歳未満の扶養親族がいる）
        If dec(EN_SPD_ROW.e給与賞与小計) > 8500000 AndAlso bln調整控除対象 Then
            ' The deduction is 10% of pay above 8,500,000, with pay capped at 10,000,000. For
            ' 9,000,000 this is 50,000; the most it can be is 150,000.
            dec(EN_SPD_ROW.e05_所得金額調整控除額) = Math.Ceiling((Math.Min(dec(EN_SPD_ROW.e給与賞与小計), 10000000) - 8500000) * 0.1D)
        End If
        dec(EN_SPD_ROW.e06_給与所得控除後の金額調整控除後) = Math.Max(0, dec(EN_SPD_ROW.e04_給与所得控除後) - dec(EN_SPD_ROW.e05_所得金額調整控除額))
        ' This adjusted income is the total income used for the spouse deduction and the basic
        ' deduction.
        Dim dec合計所得 As Decimal = dec(EN_SPD_ROW.e06_給与所得控除後の金額調整控除後)

        '社会保険料等
        dec(EN_SPD_ROW.e07_社会保険料給与分) = m_dec社会保険 + If(Chk_前職情報.Checked, N(txt_前職社会保険), 0)
        ' National pension is part of the declared amount here. Row e16 only shows it separately.
        dec(EN_SPD_ROW.e08_社会保険料申告分) = N(txt_社会保険料) + N(txt_国民年金)
        dec(EN_SPD_ROW.e16_国民年金保険料等) = N(txt_国民年金)
        dec(EN_SPD_ROW.e09_小規模企業共済売掛金) = N(txt_小規模企業控除)

        '生命保険料控除（一般・個人年金は新旧、介護医療は新のみ。合計120,000円まで）
        Dim dec生命 As Decimal = Get_生命保険料控除(N(txt_生命保険料1), N(txt_生命保険料2)) +
                                Get_生命保険料控除(N(txt_年金保険料1), N(txt_年金保険料2)) +
                                Get_生命保険料控除(N(txt_介護医療保険料), 0)
        dec(EN_SPD_ROW.生命保険料控除) = Math.Min(dec生命, 120000)

        '地震保険料控除（地震保険料50,000円まで＋旧長期損害保険料15,000円まで、合計50,000円まで）
        Dim dec損害 As Decimal = N(txt_損害保険)
        ' Old long-term damage insurance counts in full up to 10,000. Up to 20,000 it counts as
        ' half plus 5,000, so 16,000 gives 13,000. Above that it counts as 15,000.
        Select Case dec損害
            Case Is <= 10000
            Case Is <= 20000 : dec損害 = Math.Ceiling(dec損害 / 2 + 5000)
            Case Else : dec損害 = 15000
        End Select
        dec(EN_SPD_ROW.e11_地震保険料控除) = Math.Min(Math.Min(N(txt_地震保険料), 50000) + dec損害, 50000)

        '配偶者（特別）控除と配偶者の障害者控除（cls_控除）
        m_Local.int配偶者控除区分Cd = cls_控除.EN_配偶者控除区分.e無し
        If R配偶者 IsNot Nothing Then
            Dim int生年月日 As Integer = Val(R配偶者("生年月日").ToString)
            Dim int年齢 As Integer = 0
            If int生年月日 > 0 AndAlso IsDate(m_clsICF.ConvertLongDate(int生年月日)) Then
                int年齢 = Val(m_clsICF.Get_年齢(m_clsICF.ConvertLongDate(int生年月日), cls_PelnotraCommonFunction.EN_年齢.年齢_歳のみ, dte計算日))
            End If
            Dim e障害者 As cls_控除.EN_障害者 = cls_控除.EN_障害者.なし
            If Val(R配偶者("障害者区分").ToString) = 1 Then e障害者 = cls_控除.EN_障害者.一般障害者
            If Val(R配偶者("障害者区分").ToString) = 2 Then e障害者 = cls_控除.EN_障害者.特別障害者
            Dim e同居 As cls_SLY.EN_同居FLGCD = m_clsSLY.Get_同居FLG(Val(R配偶者("同居FLG").ToString), int生年月日, int計算日)
            ' This call sets the properties read on the next lines, so it must come first. The
            ' spouse's 扶養控除 result is added to the dependant and disability total.
            m_cls控除.Get_配偶者特別控除(int年, int年齢, dec合計所得, Val(R配偶者("所得金額").ToString), e同居, e障害者)
            dec(EN_SPD_ROW.e12_配偶者特別控除) = m_cls控除.配偶者特別控除額
            dec扶養 += m_cls控除.扶養控除
            m_Local.int配偶者控除区分Cd = m_cls控除.配偶者控除区分
        End If
        dec(EN_SPD_ROW.e13_特定親族特別控除) = dec特定親族

        '本人の障害者・寡婦／ひとり親・勤労学生
        If opt_障害者01.Checked Then dec扶養 += cls_控除.EN_受給者控除種類.一般障害者
        If opt_障害者02.Checked Then dec扶養 += cls_控除.EN_受給者控除種類.特別障害者
        If opt_寡婦01.Checked Then dec扶養 += cls_控除.EN_受給者控除種類.一般寡婦
        If opt_寡婦02.Checked Then dec扶養 += cls_控除.EN_受給者控除種類.特別寡婦
        If opt_寡婦03.Checked Then dec扶養 += cls_控除.EN_受給者控除種類.寡夫
        If opt_寡婦04.Checked Then dec扶養 += cls_控除.EN_受給者控除種類.ひとり親
        If Chk_職業01.Checked Then dec扶養 += cls_控除.EN_受給者控除種類.勤労学生
        dec(EN_SPD_ROW.e13_扶養控除及び障害者控除) = dec扶養

        dec(EN_SPD_ROW.e14_基礎控除額) = Get_基礎控除(dec合計所得, int年)

        ' Sums the rows from e07 to e14, in enum order, into the total deductions.
        For i As Integer = EN_SPD_ROW.e07_社会保険料給与分 To EN_SPD_ROW.e14_基礎控除額
            dec(EN_SPD_ROW.e15_所得控除額の合計額) += dec(i)
        Next

        '課税所得（1,000円未満切捨）と算出所得税額（速算表）
        dec(EN_SPD_ROW.e差引課税給与所得金額) = Math.Floor(Math.Max(0, dec合計所得 - dec(EN_SPD_ROW.e15_所得控除額の合計額)) / 1000) * 1000
        decTax(EN_SPD_ROW.e差引課税給与所得金額) = Get_算出所得税額(dec(EN_SPD_ROW.e差引課税給与所得金額))

        ' The housing loan credit cannot exceed the computed tax.
        decTax(EN_SPD_ROW.e18_住宅借入金等特別控除) = Math.Min(N(txt_住宅控除), decTax(EN_SPD_ROW.e差引課税給与所得金額))
        decTax(EN_SPD_ROW.e19_年調所得税額) = decTax(EN_SPD_ROW.e差引課税給与所得金額) - decTax(EN_SPD_ROW.e18_住宅借入金等特別控除)
        ' The reduction is read from the grid cell that Set_定額減税2024 last wrote, not worked out
        ' again here.
        decTax(EN_SPD_ROW.e20_年調減税額) = m_clsICF.ValEx(dgv_年末調整.Rows(EN_SPD_ROW.e20_年調減税額).Cells(EN_SPD_COL.税額).Value & "")
        ' For example, a tax of 50,000 with a reduction of 120,000 gives 0 here and 70,000 in the
        ' excluded row.
        decTax(EN_SPD_ROW.e21_年調減税額控除後の年調所得税額) = Math.Max(0, decTax(EN_SPD_ROW.e19_年調所得税額) - decTax(EN_SPD_ROW.e20_年調減税額))
        decTax(EN_SPD_ROW.e22_控除外額) = Math.Max(0, decTax(EN_SPD_ROW.e20_年調減税額) - decTax(EN_SPD_ROW.e19_年調所得税額))
        '復興特別所得税（102.1%）を含め100円未満切捨
        decTax(EN_SPD_ROW.e23_年調年税額) = Math.Floor(decTax(EN_SPD_ROW.e21_年調減税額控除後の年調所得税額) * 1.021D / 100) * 100
        '源泉徴収税額との差（プラスは還付、マイナスは徴収）
        decTax(EN_SPD_ROW.e24_差引超過不足額) = decTax(EN_SPD_ROW.e給与賞与小計) - decTax(EN_SPD_ROW.e23_年調年税額)

        ' All 25 rows are written back from the arrays.
        For i As Integer = 0 To 24
            dgv_年末調整.Rows(i).Cells(EN_SPD_COL.金額).Value = dec(i)
            dgv_年末調整.Rows(i).Cells(EN_SPD_COL.税額).Value = decTax(i)
        Next
    End Sub

    ''' <summary>
    ''' Reads a numeric box through ValEx. A Nothing value is passed in as an empty string.
    ''' </summary>
    Private Function N(ByVal txt As GrapeCity.Win.Input.Interop.Number) As Decimal
        Return m_clsICF.ValEx(txt.Value & "")
    End Function

    ''' <summary>給与所得控除後の給与等の金額（年末調整の表：660万円未満は4,000円単位）</summary>
    Private Function Get_給与所得控除後(ByVal dec収入 As Decimal, ByVal int年 As Integer) As Decimal
        ' decA is pay cut to a multiple of 4,000 and divided by 4. For 3,000,000 it is 750,000,
        ' and the 2020 branch gives 750,000 × 2.8 − 80,000 = 2,020,000.
        Dim decA As Decimal = Math.Floor(dec収入 / 4000) * 1000
        If int年 >= 2025 Then
            Select Case dec収入
                Case Is < 651000 : Return 0
                Case Is < 1900000 : Return dec収入 - 650000
                Case Is < 3600000 : Return decA * 2.8D - 80000
                Case Is < 6600000 : Return decA * 3.2D - 440000
                Case Is < 8500000 : Return Math.Floor(dec収入 * 0.9D) - 1100000
                Case Else : Return dec収入 - 1950000
            End Select
        ElseIf int年 >= 2020 Then
            Select Case dec収入
                Case Is < 551000 : Return 0
                Case Is < 1619000 : Return dec収入 - 550000
                ' From 1,619,000 to 1,627,999 the amount moves in fixed steps instead of following
                ' a formula.
                Case Is < 1620000 : Return 1069000
                Case Is < 1622000 : Return 1070000
                Case Is < 1624000 : Return 1072000
                Case Is < 1628000 : Return 1074000
                Case Is < 1800000 : Return decA * 2.4D + 100000
                Case Is < 3600000 : Return decA * 2.8D - 80000
                Case Is < 6600000 : Return decA * 3.2D - 440000
                Case Is < 8500000 : Return Math.Floor(dec収入 * 0.9D) - 1100000
                Case Else : Return dec収入 - 1950000
            End Select
        Else
            Select Case dec収入
                Case Is < 651000 : Return 0
                Case Is < 1619000 : Return dec収入 - 650000
                Case Is < 1620000 : Return 969000
                Case Is < 1622000 : Return 970000
                Case Is < 1624000 : Return 972000
                Case Is < 1628000 : Return 974000
                Case Is < 1800000 : Return decA * 2.4D
                Case Is < 3600000 : Return decA * 2.8D - 180000
                Case Is < 6600000 : Return decA * 3.2D - 540000
                Case Is < 10000000 : Return Math.Floor(dec収入 * 0.9D) - 1200000
                Case Else : Return dec収入 - 2200000
            End Select
        End If
    End Function

    ''' <summary>新（旧）制度の保険料から控除額（両方あるときは旧だけの額と合計4万円までの多い方）</summary>
    Private Function Get_生命保険料控除(ByVal dec新 As Decimal, ByVal dec旧 As Decimal) As Decimal
        ' New scheme: up to 20,000 counts in full, so 30,000 gives 30,000 / 2 + 10,000 = 25,000.
        ' The most it can be is 40,000.
        Dim dec新控除 As Decimal
        Select Case dec新
            Case Is <= 20000 : dec新控除 = dec新
            Case Is <= 40000 : dec新控除 = Math.Ceiling(dec新 / 2 + 10000)
            Case Is <= 80000 : dec新控除 = Math.Ceiling(dec新 / 4 + 20000)
            Case Else : dec新控除 = 40000
        End Select
        Dim dec旧控除 As Decimal
        ' Old scheme: up to 25,000 counts in full, so 60,000 gives 60,000 / 4 + 25,000 = 40,000.
        ' The most it can be is 50,000.
        Select Case dec旧
            Case Is <= 25000 : dec旧控除 = dec旧
            Case Is <= 50000 : dec旧控除 = Math.Ceiling(dec旧 / 2 + 12500)
            Case Is <= 100000 : dec旧控除 = Math.Ceiling(dec旧 / 4 + 25000)
            Case Else : dec旧控除 = 50000
        End Select
        If dec旧 = 0 Then Return dec新控除
        If dec新 = 0 Then Return dec旧控除
        ' With both schemes, the larger of the old amount alone and the combined amount capped at
        ' 40,000 wins. New 30,000 with old 60,000 gives max(40,000, 40,000) = 40,000.
        Return Math.Max(dec旧控除, Math.Min(dec新控除 + dec旧控除, 40000))
    End Function

    ''' <summary>基礎控除（合計所得金額による）</summary>
    Private Function Get_基礎控除(ByVal dec所得 As Decimal, ByVal int年 As Integer) As Decimal
        ' Before 2020 the basic deduction is a flat 380,000 whatever the income.
        If int年 < 2020 Then Return 380000
        Select Case dec所得
            ' For 2020 to 2024 the first five cases return nothing and fall through to 480,000.
            ' For example, income of 2,000,000 gives 880,000 in 2025 but 480,000 in 2024.
            Case Is <= 1320000 : If int年 >= 2025 Then Return 950000
            Case Is <= 3360000 : If int年 >= 2025 Then Return 880000
            Case Is <= 4890000 : If int年 >= 2025 Then Return 680000
            Case Is <= 6550000 : If int年 >= 2025 Then Return 630000
            Case Is <= 23500000 : If int年 >= 2025 Then Return 580000
            ' From 23,500,001 to 24,000,000 every year from 2020 gets the 480,000 below.
            Case Is <= 24000000
            Case Is <= 24500000 : Return 320000
            Case Is <= 25000000 : Return 160000
            Case Else : Return 0
        End Select
        Return 480000
    End Function

    ''' <summary>算出所得税額（所得税の速算表、1円未満切捨）</summary>
    Private Function Get_算出所得税額(ByVal dec課税所得 As Decimal) As Decimal
        ' Bracket rate minus a fixed amount. For example, 1,000,000 gives 50,000.
        Select Case dec課税所得
            Case Is <= 1950000 : Return Math.Floor(dec課税所得 * 0.05D)
            Case Is <= 3300000 : Return Math.Floor(dec課税所得 * 0.1D) - 97500
            Case Is <= 6950000 : Return Math.Floor(dec課税所得 * 0.2D) - 427500
            Case Is <= 9000000 : Return Math.Floor(dec課税所得 * 0.23D) - 636000
            Case Is <= 18000000 : Return Math.Floor(dec課税所得 * 0.33D) - 1536000
            Case Is <= 40000000 : Return Math.Floor(dec課税所得 * 0.4D) - 2796000
            Case Else : Return Math.Floor(dec課税所得 * 0.45D) - 4796000
        End Select
    End Function

    ''' <summary>値をパラメータで渡して表を読む（@p0, @p1 …）</summary>
    Private Function Get_表(ByVal strSQL As String, ByVal ParamArray values() As Object) As DataTable
        ' If no connection is made, the empty table is returned and callers see zero rows. The @p
        ' names follow the argument order, starting at @p0.
        Dim dt As New DataTable("t_Tmp")
        Using cn As New SqlClient.SqlConnection
            If m_clsICF.Get_SqlConnecttion(cn) = False Then Return dt
            Using cmd As New SqlClient.SqlCommand(strSQL, cn)
                For i As Integer = 0 To values.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i, values(i))
                Next
                Using da As New SqlClient.SqlDataAdapter(cmd)
                    da.Fill(dt)
                End Using
            End Using
        End Using
        Return dt
    End Function

    ''' <summary>その社員のその年の年末調整を消す</summary>
    Private Sub Delete_年末調整(ByVal int社員No As Integer)
        ' The company and year come from m_Local. Only the employee number is passed in. Without a
        ' connection, nothing is deleted and no error is raised.
        Using cn As New SqlClient.SqlConnection
            If m_clsICF.Get_SqlConnecttion(cn) = False Then Exit Sub
            Using cmd As New SqlClient.SqlCommand("DELETE FROM D_11_年末調整 WHERE 会社CD=@p0 AND 年=@p1 AND 社員No=@p2", cn)
                cmd.Parameters.AddWithValue("@p0", m_Local.int会社CD)
                cmd.Parameters.AddWithValue("@p1", m_Local.int調整年)
                cmd.Parameters.AddWithValue("@p2", int社員No)
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

#End Region

#Region "イベント"

    Private Sub dgv_従業員_CellClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles dgv_従業員.CellClick
        ' Clicks on the header row, index −1, are ignored.
        If e.RowIndex < 0 Then Exit Sub
        Call Change_社員(CInt(dgv_従業員.Rows(e.RowIndex).Cells(EN_従業員Col.e社員No).Value))
    End Sub

    Private Sub txt_社員番号_Validated(sender As Object, e As EventArgs) Handles txt_社員番号.Validated
        ' Skipped while loading, so field changes made by Set_年末調整 do not start another load.
        If m_Local.blnDataLoad Then Exit Sub
        Call Change_社員(m_clsICF.ValEx(txt_社員番号.Value & ""))
    End Sub

    ''' <summary>社員を切り替える（変更中なら登録を尋ねる）</summary>
    Private Sub Change_社員(ByVal int社員No As Integer)
        ' The loaded employee's number is kept in txt_氏名.Tag, so picking the same employee again
        ' does nothing.
        If int社員No <= 0 OrElse m_clsICF.ValEx(Me.txt_氏名.Tag & "") = int社員No Then Exit Sub
        ' Asks to save only when there are edits, registering is enabled and an employee is shown.
        ' If saving fails, the current employee stays.
        If m_Local.blnChangeFlg AndAlso btn_登録.Enabled AndAlso Me.txt_氏名.Text <> "" Then
            If MessageBox.Show("入力内容が変更されています。登録しますか？", "確認 - " & CN_APPNAME, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                If Save_年末調整() = False Then Exit Sub
            End If
        End If
        Call Clear_Form()
        ' The Tag is cleared before loading and set only when the load succeeds. After a failed
        ' read, no employee is current.
        Me.txt_氏名.Tag = Nothing
        If Set_年末調整(int社員No, m_Local.int調整年) Then Me.txt_氏名.Tag = int社員No
    End Sub

    Private Sub txt_入力_ValueChanged(sender As Object, e As EventArgs) Handles txt_生命保険料1.ValueChanged, txt_生命保険料2.ValueChanged,
            txt_年金保険料1.ValueChanged, txt_年金保険料2.ValueChanged, txt_介護医療保険料.ValueChanged, txt_社会保険料.ValueChanged,
            txt_国民年金.ValueChanged, txt_地震保険料.ValueChanged, txt_損害保険.ValueChanged, txt_小規模企業控除.ValueChanged,
            txt_住宅控除.ValueChanged, txt_非課税通勤手当.ValueChanged, txt_前職所得.ValueChanged, txt_前職社会保険.ValueChanged,
            txt_前職所得税.ValueChanged
        '処理中はスルー
        If m_Local.blnDataLoad = True Then Exit Sub
        ' Any amount change marks the form as edited and redoes the whole calculation.
        m_Local.blnChangeFlg = True
        Call Calc_合計()
    End Sub

    Private Sub opt_Click(sender As Object, e As EventArgs) Handles opt_寡婦01.Click, opt_寡婦02.Click, opt_寡婦03.Click, opt_寡婦04.Click,
            opt_寡婦05.Click, opt_障害者01.Click, opt_障害者02.Click, opt_障害者03.Click, Chk_職業01.CheckedChanged, Chk_前職情報.CheckedChanged
        ' The previous-job group is enabled even during loading, since this line runs before the
        ' guard.
        grp_前職情報.Enabled = Chk_前職情報.Checked
        '処理中はスルー
        If m_Local.blnDataLoad = True Then Exit Sub
        m_Local.blnChangeFlg = True
        Call Calc_合計()
    End Sub

    Private Sub btn_登録_Click(sender As Object, e As EventArgs) Handles btn_登録.Click
        If Save_年末調整() Then
            MsgBox("登録しました", MsgBoxStyle.Information, "確認 - " & CN_APPNAME)
        End If
    End Sub

    ''' <summary>その年・社員の行を入れ替える（Insert_年末調整）</summary>
    Private Function Save_年末調整() As Boolean
        ' An employee must be loaded: the number must be positive and the name filled in.
        If m_clsICF.ValEx(Me.txt_社員番号.Value & "") <= 0 OrElse Me.txt_氏名.Text = "" Then
            MsgBox("従業員を選択してください", MsgBoxStyle.Information, "確認 - " & CN_APPNAME)
            Return False
        End If
        Try
            ' The row is replaced: the employee's row for this year is deleted, then written
            ' again. On an exception the message is shown, False is returned and the change flag
            ' stays on.
            Call Delete_年末調整(CInt(Me.txt_社員番号.Value))
            Call Insert_年末調整()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "登録エラー - " & CN_APPNAME)
            Return False
        End Try
        m_Local.blnChangeFlg = False
        Return True
    End Function

    Private Sub btn_削除_Click(sender As Object, e As EventArgs) Handles btn_削除.Click
        If m_clsICF.ValEx(Me.txt_社員番号.Value & "") <= 0 Then Exit Sub
        ' The default button is No, so pressing Enter does not delete.
        If MessageBox.Show(m_Local.int調整年 & "年の " & Me.txt_氏名.Text & " の年末調整を削除しますか？", "確認 - " & CN_APPNAME,
                           MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) <> DialogResult.Yes Then Exit Sub
        Call Delete_年末調整(CInt(Me.txt_社員番号.Value))
        Call Clear_Form()
        ' Clearing the number and Tag means no employee is current, so the same employee can be
        ' loaded again.
        Me.txt_社員番号.Value = Nothing
        Me.txt_氏名.Tag = Nothing
    End Sub

    Private Sub btn_印刷_Click(sender As Object, e As EventArgs) Handles btn_印刷.Click, btn_印刷_源泉徴収簿.Click
        ' Both print buttons start the same program, passing the adjustment year as its argument.
        Process.Start("SLY0600_NenmatuInsatu.exe", CStr(m_Local.int調整年))
    End Sub

    Private Sub btn_閉じる_Click(sender As Object, e As EventArgs) Handles btn_閉じる.Click
        Me.Close()
    End Sub

#End Region

End Class
