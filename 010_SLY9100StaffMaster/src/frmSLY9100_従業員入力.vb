Partial Public Class frmSLY9100_従業員入力

    '定額減税（令和6年）：本人・同一生計配偶者・扶養親族１人につき所得税３万円（合計所得48万円以下が対象）
    Const CN_定額減税_対象年 As Integer = 2024
    ''' <summary>
    ''' Multiplied by the person count in Calc_定額減税2024. For example, the employee plus a spouse
    ''' plus one dependent gives 3 × 30000 = 90000.
    ''' </summary>
    Const CN_定額減税_額 As Integer = 30000
    ''' <summary>
    ''' The limit is inclusive: Calc_定額減税2024 compares with &lt;=, so an income of exactly 480000
    ''' still counts the person and 480001 does not.
    ''' </summary>
    Const CN_定額減税_所得上限 As Integer = 480000

    ''' <summary>
    ''' Set_定額減税2024 loads this from M_09_社員. Set_2025定減税 reads it to choose between the start and
    ''' cancel buttons, so it must be reloaded before the buttons are recomputed.
    ''' </summary>
    Private m_定額減税区分CD As cls_SLY.EN_定額減税区分CD

    Private Sub frmSLY9100_従業員入力_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The configured "Salary" connection string is used when present. When it is absent, ?.
        ' yields Nothing and If() falls back to CN_CONNECTION, with %PATH% replaced by a path on
        ' the system drive.
        m_Local.strConnectionString = If(Configuration.ConfigurationManager.ConnectionStrings("Salary")?.ConnectionString, CN_CONNECTION.Replace("%PATH%", Environ("SystemDrive") & "\pellalin\給与\" & CN_MDB))
        ' Every query and update in this form filters on this company code, which is fixed at 0
        ' here.
        m_Local.int会社CD = 0
        '起動パラメータ：cls_SLY会社.EN_起動PARAM の数字
        If My.Application.CommandLineArgs.Count > 0 Then m_Local.enm起動 = CType(Val(My.Application.CommandLineArgs(0)), cls_SLY会社.EN_起動PARAM)

        ' The helpers are created after the connection string is settled, because both are given
        ' that string right below.
        m_clsICF = New cls_PelnotraCommonFunction
        m_clsINPUT = New cls_InputMAN
        m_cls_SLY = New cls_SLY
        m_clsICF.ConectionString = m_Local.strConnectionString
        m_cls_SLY.ConectionString = m_Local.strConnectionString
        m_cls_SLY.会社CD = m_Local.int会社CD

        ' Birth years end at the current year, while hire and retirement years go one year ahead
        ' so a future date can be chosen.
        Set_年(cmb_生年月日_年, 1920, Now.Year)
        Set_年(cmb_入社日付_年, 1950, Now.Year + 1)
        Set_年(cmb_退職日付_年, 1950, Now.Year + 1)
        ' Every month offers days 1 to 31. An impossible date such as 30 February is rejected only
        ' at save time, by the IsDate check in btn_登録_Click.
        For i As Integer = 1 To 31
            cmb_生年月日_日.Items.Add(New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, i & "日", Nothing, i.ToString))
            cmb_入社日付_日.Items.Add(New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, i & "日", Nothing, i.ToString))
        Next

        ' Only undeleted department items are listed. The bound ITEMCD value is what btn_登録_Click
        ' saves as 部署CD.
        Dim strSQL As String = "SELECT ITEMCD, 名称 FROM M_02_ITEM WHERE ITEM区分='" & cls_SLY.CN_ITEM区分_部署 & "' AND 削除済FLG=0 ORDER BY ITEMCD"
        cmb_部署.DataSource = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp").Tables(0)
        cmb_部署.DisplayMember = "名称"
        cmb_部署.ValueMember = "ITEMCD"

        ' The list is filled first, and Clear_Form then puts the form into new-entry mode with
        ' nothing selected.
        Set_従業員一覧()
        Clear_Form()
    End Sub

    Private Sub Set_年(ByVal cmb As GrapeCity.Win.Input.Interop.ClassicComboBox, ByVal int開始 As Integer, ByVal int終了 As Integer)
        ' The "(未設定)" entry has value "0". Get_日付 treats a 0 part as missing, so the whole date
        ' saves as 0.
        cmb.Items.Add(New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "(未設定)", Nothing, "0"))
        ' Years are added newest first, so the most recent year sits just below the unset entry.
        For i As Integer = int終了 To int開始 Step -1
            cmb.Items.Add(New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, i & "年", Nothing, i.ToString))
        Next
    End Sub

    Private Sub Set_従業員一覧()
        ' Soft-deleted employees (削除済FLG=1, set by btn_削除_Click) are left out of the list but stay
        ' in the table.
        Dim ds As DataSet = Get_DataSet("SELECT 社員No, 氏名 FROM M_09_社員 WHERE 会社CD=@会社CD AND 削除済FLG=0 ORDER BY 社員No", "@会社CD", m_Local.int会社CD)
        dgv_従業員.Rows.Clear()
        For Each dr As DataRow In ds.Tables(0).Rows
            ' The first cell holds the raw 社員No, which the row click converts with CInt to load
            ' that employee.
            dgv_従業員.Rows.Add(dr("社員No"), dr("氏名").ToString)
        Next
        lbl_登録件数.Text = ds.Tables(0).Rows.Count & "件"
        ds.Dispose()
    End Sub

    Private Sub Clear_Form()
        ' The flag is saved and set so that value-change handlers fired by the reset neither
        ' recompute the dependent total nor mark the form as changed. The saved value is restored
        ' at the end, so a caller that is already loading keeps its state.
        Dim blnLoad As Boolean = m_Local.blnDataLoad
        m_Local.blnDataLoad = True
        ' AllControls recurses, so controls inside containers such as the dependent panel are
        ' reset as well.
        For Each ctl As Control In AllControls(Me)
            If TypeOf ctl Is GrapeCity.Win.Input.Interop.Number Then
                With CType(ctl, GrapeCity.Win.Input.Interop.Number)
                    ' A numeric box resets to 0, or to its MinValue when that is above 0, so the
                    ' value stays in range. For example, MinValue 1 gives 1.
                    .Value = If(.MinValue <= 0, 0, .MinValue)
                End With
            ElseIf TypeOf ctl Is GrapeCity.Win.Input.Interop.Date Then
                CType(ctl, GrapeCity.Win.Input.Interop.Date).Value = Nothing
            ElseIf TypeOf ctl Is GrapeCity.Win.Input.Interop.ClassicComboBox Then
                ' A combo goes to its first item, which for the year combos is "(未設定)". An empty
                ' combo gets -1.
                CType(ctl, GrapeCity.Win.Input.Interop.ClassicComboBox).SelectedIndex = If(CType(ctl, GrapeCity.Win.Input.Interop.ClassicComboBox).Items.Count > 0, 0, -1)
            ElseIf TypeOf ctl Is GrapeCity.Win.Input.Interop.Edit OrElse TypeOf ctl Is GrapeCity.Win.Input.Interop.Mask Then
                ctl.Text = ""
            ElseIf TypeOf ctl Is RadioButton Then
                CType(ctl, RadioButton).Checked = False
            End If
        Next
        '扶養親族の同居区分は「同居ではない」から
        For i As Integer = 1 To 10
            ' Index 2 is the third item, which Save_扶養 maps to e同居しない through the order of its
            ' array.
            CType(con_扶養家族.Controls("cmb_扶養同居区分" & i), GrapeCity.Win.Input.Interop.ClassicComboBox).SelectedIndex = 2
        Next
        ' Gender and department are cleared to no selection rather than to their first item. An
        ' empty SelectedValue then saves as 0 through Val.
        cmb_性別.SelectedIndex = -1
        cmb_部署.SelectedIndex = -1
        ' Save_扶養 tests only rdo_配偶者同居2, so this default saves the spouse as e同居しない.
        rdo_配偶者同居3.Checked = True
        opt_給与支払方法1.Checked = True
        Chk_住民税.Checked = True
        Chk_所得税.Checked = True
        Chk_定額減税しない.Checked = False
        ' The number box is enabled only in new mode. txt_社員番号_Validated checks Enabled before it
        ' looks up a number.
        txt_社員番号.Enabled = True
        ' intMode 0 makes btn_登録_Click issue an INSERT. Mode 1, an existing employee, makes it
        ' UPDATE and enables delete, renumber and the tax-reduction buttons.
        m_Local.intMode = 0
        lbl_Mode.Text = "新規"
        lbl_Mode.ForeColor = Color.Blue
        lbl_Mode.BackColor = Color.LightCyan
        btn_登録.Enabled = True
        btn_削除.Enabled = False
        btn_入力取消.Enabled = False
        btn_定額減税開始.Enabled = False
        btn_定額減税解除.Enabled = False
        lbl_定額減税額.Text = ""
        ' With the flag cleared, the next list click or cancel does not ask to discard input.
        m_Local.blnChangeFlg = False
        m_Local.blnDataLoad = blnLoad
    End Sub

    'コンテナの中も含めたすべてのコントロール
    Private Function AllControls(ByVal objParent As Control) As ArrayList
        ' The walk is depth first: each control is added before its own children, and hidden or
        ' disabled controls are included.
        Dim arryCtl As New ArrayList
        For Each ctl As Control In objParent.Controls
            arryCtl.Add(ctl)
            arryCtl.AddRange(AllControls(ctl))
        Next
        Return arryCtl
    End Function

    '扶養等の数（一般・特定・老人・同居老親等）
    Private Sub Calc_合計()
        ' & "" turns an empty Value into "", and Val("") is 0, so a blank box counts as zero. For
        ' example, 2, 1, blank and 1 give 4.
        txt_扶養等の数.Value = Val(txt_一般扶養親族.Value & "") + Val(txt_特定扶養親族.Value & "") + Val(txt_老人扶養親族.Value & "") + Val(txt_同居老親等.Value & "")
    End Sub

    Private Sub txt_扶養親族_ValueChanged(sender As Object, e As EventArgs) Handles txt_一般扶養親族.ValueChanged, txt_特定扶養親族.ValueChanged, txt_老人扶養親族.ValueChanged, txt_同居老親等.ValueChanged
        ' The total is not recalculated while data is being loaded or cleared, so values set
        ' during loading are not overwritten.
        If Not m_Local.blnDataLoad Then Calc_合計()
    End Sub

    '定額減税（令和6年）の設定と残額
    Private Sub Set_定額減税2024(ByVal int社員No As Integer)
        ' The defaults are set first, so an employee with no master row or no 2024 row shows 未設定
        ' and a remaining amount of 0.
        m_定額減税区分CD = cls_SLY.EN_定額減税区分CD.e未設定
        txt_定額減税_残額.Value = 0
        Dim ds As DataSet = Get_DataSet("SELECT 定額減税区分CD FROM M_09_社員 WHERE 会社CD=@会社CD AND 社員No=@社員No", "@会社CD", m_Local.int会社CD, "@社員No", int社員No)
        ' Val(ToString) turns a DBNull code into 0, and that number is then converted to the enum.
        If ds.Tables(0).Rows.Count > 0 Then m_定額減税区分CD = Val(ds.Tables(0).Rows(0)("定額減税区分CD").ToString)
        ' Only the non-deleted row for the fixed target year is read. Rows for other years are
        ' ignored.
        ds = Get_DataSet("SELECT 定額減税残額 FROM D_20_定額減税 WHERE 会社CD=@会社CD AND 対象年=@対象年 AND 社員No=@社員No AND 削除済FLG=0", "@会社CD", m_Local.int会社CD, "@対象年", CN_定額減税_対象年, "@社員No", int社員No)
        If ds.Tables(0).Rows.Count > 0 Then txt_定額減税_残額.Value = Val(ds.Tables(0).Rows(0)("定額減税残額").ToString)
        ds.Dispose()
        Select Case m_定額減税区分CD
            Case cls_SLY.EN_定額減税区分CD.e定額減税開始
                lbl_定額減税額.Text = "定額減税：開始"
            Case cls_SLY.EN_定額減税区分CD.e定額減税解除
                lbl_定額減税額.Text = "定額減税：解除"
            Case Else
                lbl_定額減税額.Text = "定額減税：未設定"
        End Select
    End Sub

    '対象者人数（本人＋所得48万円以下の配偶者・扶養親族）と減税額
    Private Sub Calc_定額減税2024()
        ' The count starts at 1 for the employee, who is always eligible.
        Dim int人数 As Integer = 1
        ' The spouse counts only when a name is entered. A blank income reads as 0, which is
        ' within the limit.
        If txt_配偶者氏名.Text.Trim <> "" AndAlso Val(txt_配偶者所得金額.Value & "") <= CN_定額減税_所得上限 Then int人数 += 1
        For i As Integer = 1 To 10
            ' The ten dependent rows are found by name suffix. For example, a spouse earning
            ' 300000, a dependent with 0 and one with 500000 give 1 + 1 + 1 = 3 people, so 90000.
            If con_扶養家族.Controls("txt_扶養家族氏名" & i).Text.Trim <> "" AndAlso Val(CType(con_扶養家族.Controls("txt_扶養者所得金額" & i), GrapeCity.Win.Input.Interop.Number).Value & "") <= CN_定額減税_所得上限 Then int人数 += 1
        Next
        txt_定額減税_対象者人数.Value = int人数
        txt_定額減税_額.Value = int人数 * CN_定額減税_額
    End Sub

    '定額減税の開始・解除ボタン（登録済の従業員のみ、定額減税しない従業員は不可）
    Private Sub Set_2025定減税()
        ' Both buttons stay disabled for a new entry or when the "do not apply" box is checked.
        Dim bln可 As Boolean = m_Local.intMode = 1 AndAlso Not Chk_定額減税しない.Checked
        ' When both conditions hold, exactly one button is enabled: start when the status is unset
        ' or cancelled, cancel when it has started.
        btn_定額減税開始.Enabled = bln可 AndAlso m_定額減税区分CD <> cls_SLY.EN_定額減税区分CD.e定額減税開始
        btn_定額減税解除.Enabled = bln可 AndAlso m_定額減税区分CD = cls_SLY.EN_定額減税区分CD.e定額減税開始
    End Sub

    Private Sub dgv_従業員_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgv_従業員.CellClick
        ' A click on the header row has RowIndex -1 and is ignored.
        If e.RowIndex < 0 Then Exit Sub
        ' The question is asked only with unsaved changes, and answering No keeps the current
        ' input.
        If m_Local.blnChangeFlg AndAlso MsgBox("入力中の内容は破棄されます。よろしいですか?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo, "確認 - " & CN_APPNAME) = MsgBoxResult.No Then Exit Sub
        Set_従業員(CInt(dgv_従業員.Rows(e.RowIndex).Cells(EN_従業員Col.e社員No).Value))
    End Sub

    '新しい社員番号を入力したとき
    Private Sub txt_社員番号_Validated(sender As Object, e As EventArgs) Handles txt_社員番号.Validated
        ' This loads only when the box is enabled (new mode) and holds a positive number. A blank
        ' or zero entry is ignored.
        If txt_社員番号.Enabled AndAlso Val(txt_社員番号.Value & "") > 0 Then Set_従業員(CInt(txt_社員番号.Value))
    End Sub

    Private Sub 入力_Changed(sender As Object, e As EventArgs) Handles txt_氏名.TextChanged, txt_KANA.TextChanged, txt_住所1.TextChanged, txt_住所2.TextChanged, txt_配偶者氏名.TextChanged
        ' Typing in these fields outside a load marks unsaved changes and enables 入力取消.
        If Not m_Local.blnDataLoad Then m_Local.blnChangeFlg = True : btn_入力取消.Enabled = True
    End Sub

    ''' <summary>
    ''' The three combo values become one yyyyMMdd integer. For example, 1985, 4 and 7 give
    ''' 1985×10000 + 4×100 + 7 = 19850407.
    ''' </summary>
    Private Function Get_日付(ByVal cmb年 As GrapeCity.Win.Input.Interop.ClassicComboBox, ByVal cmb月 As GrapeCity.Win.Input.Interop.ClassicComboBox, ByVal cmb日 As GrapeCity.Win.Input.Interop.ClassicComboBox) As Integer
        Dim int年 As Integer = Val(cmb年.SelectedValue & "")
        Dim int月 As Integer = Val(cmb月.SelectedValue & "")
        Dim int日 As Integer = Val(cmb日.SelectedValue & "")
        ' If any part is unset (value 0), the whole date becomes 0, meaning no date is stored.
        If int年 = 0 OrElse int月 = 0 OrElse int日 = 0 Then Return 0
        Return int年 * 10000 + int月 * 100 + int日
    End Function

    ''' <summary>
    ''' This overload for a date control returns 0 for an empty control.
    ''' </summary>
    Private Function Get_日付(ByVal dte As GrapeCity.Win.Input.Interop.Date) As Integer
        If dte.Value Is Nothing Then Return 0
        ' The value is formatted as yyyyMMdd and parsed back. For example, 5 December 2001 gives
        ' 20011205.
        Return CInt(dte.Value.ToString("yyyyMMdd"))
    End Function

    Private Sub btn_登録_Click(sender As Object, e As EventArgs) Handles btn_登録.Click
        ' A blank number reads as 0 through Val and is rejected below.
        Dim int社員No As Integer = Val(txt_社員番号.Value & "")
        If int社員No <= 0 Then
            MsgBox("社員番号を入力してください", MsgBoxStyle.Information, "確認 - " & CN_APPNAME)
            Exit Sub
        End If
        If txt_氏名.Text.Trim = "" Then
            MsgBox("氏名を入力してください", MsgBoxStyle.Information, "確認 - " & CN_APPNAME)
            txt_氏名.Focus()
            Exit Sub
        End If
        For Each int日付 As Integer In {Get_日付(cmb_生年月日_年, cmb_生年月日_月, cmb_生年月日_日), Get_日付(cmb_入社日付_年, cmb_入社日付_月, cmb_入社日付_日), Get_日付(cmb_退職日付_年, cmb_退職日付_月, cmb_退職日付_日)}
            ' 0 dates are skipped. For example, 19850230 formats to "1985/02/30", IsDate is False,
            ' and the save stops before anything is written.
            If int日付 > 0 AndAlso Not IsDate(Format(int日付, "0000/00/00")) Then
                MsgBox("日付が正しくありません [" & Format(int日付, "0000/00/00") & "]", MsgBoxStyle.Information, "確認 - " & CN_APPNAME)
                Exit Sub
            End If
        Next

        '（STAFF_CMNT・扶養等人数・定額減税区分CD は登録済の値のまま）
        Dim obj項目() As Object = {
            "氏名", txt_氏名.Text,
            "カナ氏名", txt_KANA.Text,
            "性別CD", CInt(Val(cmb_性別.SelectedValue & "")),
            "生年月日", Get_日付(cmb_生年月日_年, cmb_生年月日_月, cmb_生年月日_日),
            "入社日付", Get_日付(cmb_入社日付_年, cmb_入社日付_月, cmb_入社日付_日),
            "退職日付", Get_日付(cmb_退職日付_年, cmb_退職日付_月, cmb_退職日付_日),
            "郵便番号", msk_郵便番号.Value,
            "住所1", txt_住所1.Text,
            "住所2", txt_住所2.Text,
            "健康保険有無CD", CInt(Val(cmb_健康保険.SelectedValue & "")),
            "介護保険控除FLG", If(cmb_介護保険.SelectedIndex = 0, 1, 0),
            "厚生年金有無CD", CInt(Val(cmb_厚生年金.SelectedValue & "")),
            "雇用保険有無CD", CInt(Val(cmb_雇用保険.SelectedValue & "")),
            "住民税控除FLG", If(Chk_住民税.Checked, 1, 0),
            "住民税初回金額", Val(txt_住民税6月.Value & ""),
            "住民税金額", Val(txt_住民税7月.Value & ""),
            "所得税控除FLG", If(Chk_所得税.Checked, 1, 0),
            "源泉所得税CD", CInt(Val(cmb_源泉所得税.SelectedValue & "")),
            "障害者区分CD", CInt(Val(cmb_障害者区分.SelectedValue & "")),
            "老年者CD", CInt(Val(cmb_老年者.SelectedValue & "")),
            "寡婦区分CD", CInt(Val(cmb_寡婦区分.SelectedValue & "")),
            "勤労学生区分CD", CInt(Val(cmb_勤労学生区分.SelectedValue & "")),
            "配偶者区分CD", CInt(Val(cmb_配偶者区分.SelectedValue & "")),
            "配偶者障害区分CD", CInt(Val(cmb_配偶者障害区分.SelectedValue & "")),
            "一般扶養親族数", CInt(Val(txt_一般扶養親族.Value & "")),
            "特定扶養親族数", CInt(Val(txt_特定扶養親族.Value & "")),
            "老人扶養親族数", CInt(Val(txt_老人扶養親族.Value & "")),
            "同居老親等数", CInt(Val(txt_同居老親等.Value & "")),
            "一般障害者数", CInt(Val(txt_一般障害者.Value & "")),
            "同居特別障害一般数", CInt(Val(txt_同居特別障害一般.Value & "")),
            "同居特別障害特定数", CInt(Val(txt_同居特別障害特定.Value & "")),
            "同居特別障害老人数", CInt(Val(txt_同居特別障害老人.Value & "")),
            "同居特別障害老親数", CInt(Val(txt_同居特別障害老親.Value & "")),
            "特別障害者数", CInt(Val(txt_特別障害者.Value & "")),
            "給与支払方法CD", If(opt_給与支払方法1.Checked, 1, 2),
            "銀行名", txt_銀行名.Text,
            "支店名", txt_支店名.Text,
            "口座番号", txt_口座番号.Text,
            "時間外単価", Val(txt_時間外単価.Value & ""),
            "休日出勤単価", Val(txt_休日出勤単価.Value & ""),
            "深夜単価", Val(txt_深夜単価.Value & ""),
            "部署CD", CInt(Val(cmb_部署.SelectedValue & "")),
            "役職", txt_役職.Text,
            "健康保険等級", CInt(Val(txt_健康保険_等級.Value & "")),
            "厚生年金等級", CInt(Val(txt_厚生年金_等級.Value & "")),
            "年末調整有無FLG", If(cmb_年末調整有無.SelectedIndex = 0, 1, 0),
            "定額減税しないFLG", If(Chk_定額減税しない.Checked, 1, 0),
            "更新日", CInt(Now.ToString("yyyyMMdd")),
            "更新時間", CInt(Now.ToString("HHmmss"))}

        ' The names at even indexes of obj項目 build three strings: "名=@名" pairs for UPDATE, a
        ' column list and a parameter list. Each piece starts with ", ", which Substring(2)
        ' removes for the SET clause.
        Dim strSQL As String
        Dim strSET As String = ""
        Dim str項目 As String = ""
        Dim str値 As String = ""
        For i As Integer = 0 To obj項目.Length - 1 Step 2
            strSET = strSET & ", " & obj項目(i) & "=@" & obj項目(i)
            str項目 = str項目 & ", " & obj項目(i)
            str値 = str値 & ", @" & obj項目(i)
        Next
        ' The INSERT adds 会社CD and 社員No itself, fills 登録日 from the same @更新日 value and starts with
        ' 削除済FLG 0.
        If m_Local.intMode = 1 Then
            strSQL = "UPDATE M_09_社員 SET " & strSET.Substring(2) & " WHERE 会社CD=@会社CD AND 社員No=@社員No"
        Else
            strSQL = "INSERT INTO M_09_社員 (会社CD, 社員No" & str項目 & ", 登録日, 削除済FLG) VALUES (@会社CD, @社員No" & str値 & ", @更新日, 0)"
        End If

        Try
            Using cn As New SqlClient.SqlConnection
                ' If no connection is obtained, the method returns with no message from this code
                ' and nothing is written.
                If m_clsICF.Get_SqlConnecttion(cn) = False Then Exit Sub
                ' One transaction covers the employee row and all 11 family slots. If an exception
                ' occurs before Commit, the disposed transaction is rolled back, so nothing is
                ' kept.
                Using trn As SqlClient.SqlTransaction = cn.BeginTransaction
                    Using cmd As New SqlClient.SqlCommand(strSQL, cn, trn)
                        cmd.Parameters.AddWithValue("@会社CD", m_Local.int会社CD)
                        cmd.Parameters.AddWithValue("@社員No", int社員No)
                        ' The value at i+1 is bound to the name at i, so obj項目 must keep a strict
                        ' name, value alternation.
                        For i As Integer = 0 To obj項目.Length - 1 Step 2
                            cmd.Parameters.AddWithValue("@" & obj項目(i), obj項目(i + 1))
                        Next
                        cmd.ExecuteNonQuery()
                    End Using
                    ' Slot 0 is the spouse and slots 1 to 10 are the dependents, giving 11 calls
                    ' on the same transaction.
                    For i As Integer = 0 To 10
                        Save_扶養(cn, trn, int社員No, i)
                    Next
                    trn.Commit()
                End Using
            End Using
        Catch ex As Exception
            ' On failure the input and mode are kept, so the user can correct the data and save
            ' again.
            MsgBox("登録に失敗しました" & vbCrLf & ex.Message, MsgBoxStyle.Exclamation, "エラー - " & CN_APPNAME)
            Exit Sub
        End Try

        MsgBox("登録しました", MsgBoxStyle.Information, "確認 - " & CN_APPNAME)
        ' The list is refreshed to include a new name, and the form returns to new mode.
        Set_従業員一覧()
        Clear_Form()
    End Sub

    '扶養区分 0：配偶者、1～10：扶養親族。氏名が空の区分は削除する
    Private Sub Save_扶養(ByVal cn As SqlClient.SqlConnection, ByVal trn As SqlClient.SqlTransaction, ByVal int社員No As Integer, ByVal int区分 As Integer)
        Dim str氏名, strカナ, str続柄 As String
        Dim int同居FLG, int所得区分, int生年月日, int障害者区分 As Integer
        Dim dec所得金額 As Decimal
        ' Slot 0 reads the spouse controls. Other slots find their controls by appending the slot
        ' number to the name.
        If int区分 = 0 Then
            str氏名 = txt_配偶者氏名.Text.Trim
            strカナ = txt_配偶者カナ.Text
            str続柄 = "配偶者"
            ' Only rdo_配偶者同居2 means living together; any other choice saves as e同居しない.
            int同居FLG = If(rdo_配偶者同居2.Checked, cls_SLY.EN_同居FLGCD.e同居する, cls_SLY.EN_同居FLGCD.e同居しない)
            int所得区分 = Val(cmb_配偶者所得区分.SelectedValue & "")
            dec所得金額 = Val(txt_配偶者所得金額.Value & "")
            int生年月日 = Get_日付(dte_配偶者生年月日)
            ' The nested Ifs map A→1, B→2 and C→3, and give 0 when nothing is checked.
            int障害者区分 = If(rb_配偶者障害者_A.Checked, 1, If(rb_配偶者障害者_B.Checked, 2, If(rb_配偶者障害者_C.Checked, 3, 0)))
        Else
            str氏名 = con_扶養家族.Controls("txt_扶養家族氏名" & int区分).Text.Trim
            strカナ = con_扶養家族.Controls("txt_扶養家族カナ" & int区分).Text
            str続柄 = con_扶養家族.Controls("txt_扶養続柄" & int区分).Text
            '同居区分：同居(老親等)・同居(老親以外)・同居ではない
            int同居FLG = {cls_SLY.EN_同居FLGCD.e同居_老親等, cls_SLY.EN_同居FLGCD.e同居_老親以外, cls_SLY.EN_同居FLGCD.e同居しない}(Math.Max(0, CType(con_扶養家族.Controls("cmb_扶養同居区分" & int区分), GrapeCity.Win.Input.Interop.ClassicComboBox).SelectedIndex))
            ' Dependents have no income category, so 0 is stored for them.
            int所得区分 = 0
            dec所得金額 = Val(CType(con_扶養家族.Controls("txt_扶養者所得金額" & int区分), GrapeCity.Win.Input.Interop.Number).Value & "")
            int生年月日 = Get_日付(CType(con_扶養家族.Controls("dte_扶養生年月日" & int区分), GrapeCity.Win.Input.Interop.Date))
            Dim grp As Control = con_扶養家族.Controls("grp_扶養家族" & int区分)
            int障害者区分 = 0
            For Each s As String In {"A", "B", "C"}
                ' Asc(s) - Asc("A") + 1 maps A→1, B→2 and C→3. If none is checked, the value stays
                ' 0.
                If CType(grp.Controls("rb_扶養障害者" & int区分 & "_" & s), RadioButton).Checked Then int障害者区分 = Asc(s) - Asc("A") + 1
            Next
        End If

        ' All parameters are added once and the same command is reused. The DELETE uses only the
        ' key parameters, and the UPDATE or INSERT uses the rest.
        Using cmd As New SqlClient.SqlCommand("", cn, trn)
            With cmd.Parameters
                .AddWithValue("@会社CD", m_Local.int会社CD)
                .AddWithValue("@社員No", int社員No)
                .AddWithValue("@扶養区分", int区分)
                .AddWithValue("@氏名", str氏名)
                .AddWithValue("@カナ氏名", strカナ)
                .AddWithValue("@続柄", str続柄)
                .AddWithValue("@生年月日", int生年月日)
                .AddWithValue("@同居FLG", int同居FLG)
                .AddWithValue("@所得区分", int所得区分)
                .AddWithValue("@障害者区分", int障害者区分)
                .AddWithValue("@所得金額", dec所得金額)
                .AddWithValue("@更新日", CInt(Now.ToString("yyyyMMdd")))
                .AddWithValue("@更新時間", CInt(Now.ToString("HHmmss")))
            End With
            ' A blank name removes the slot's row outright rather than flagging it, so clearing a
            ' name deletes that family member.
            If str氏名 = "" Then
                cmd.CommandText = "DELETE FROM M_10_扶養 WHERE 会社CD=@会社CD AND 社員No=@社員No AND 扶養区分=@扶養区分"
                cmd.ExecuteNonQuery()
                Exit Sub
            End If
            cmd.CommandText = "UPDATE M_10_扶養 SET 氏名=@氏名, カナ氏名=@カナ氏名, 続柄=@続柄, 生年月日=@生年月日, 同居FLG=@同居FLG, 所得区分=@所得区分," &
                              " 障害者区分=@障害者区分, 所得金額=@所得金額, 削除済FLG=0, 更新日=@更新日, 更新時間=@更新時間" &
                              " WHERE 会社CD=@会社CD AND 社員No=@社員No AND 扶養区分=@扶養区分"
            ' This is an update-then-insert: zero affected rows means the slot has no row yet, so
            ' it is inserted. An existing row also has its 削除済FLG reset to 0.
            If cmd.ExecuteNonQuery() = 0 Then
                cmd.CommandText = "INSERT INTO M_10_扶養 (会社CD, 社員No, 扶養区分, 氏名, カナ氏名, 続柄, 生年月日, 同居FLG, 所得区分, 障害者区分, 所得金額, 削除済FLG, 登録日, 更新日, 更新時間)" &
                                  " VALUES (@会社CD, @社員No, @扶養区分, @氏名, @カナ氏名, @続柄, @生年月日, @同居FLG, @所得区分, @障害者区分, @所得金額, 0, @更新日, @更新日, @更新時間)"
                cmd.ExecuteNonQuery()
            End If
        End Using
    End Sub

    ''' <summary>
    ''' The arguments are name, value pairs with no transaction, so each call commits alone. An
    ''' error shows its message and returns False, and a failed connection returns False without a
    ''' message from this method.
    ''' </summary>
    Private Function Exec_SQL(ByVal strSQL As String, ParamArray prm() As Object) As Boolean
        Try
            Using cn As New SqlClient.SqlConnection
                If m_clsICF.Get_SqlConnecttion(cn) = False Then Return False
                Using cmd As New SqlClient.SqlCommand(strSQL, cn)
                    For i As Integer = 0 To prm.Length - 1 Step 2
                        cmd.Parameters.AddWithValue(CStr(prm(i)), prm(i + 1))
                    Next
                    cmd.ExecuteNonQuery()
                End Using
            End Using
            Return True
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "エラー - " & CN_APPNAME)
            Return False
        End Try
    End Function

    '値を名前・値の組で渡して読む（Exec_SQL と同じ）
    Private Function Get_DataSet(ByVal strSQL As String, ParamArray prm() As Object) As DataSet
        ' This opens its own connection from the stored string and does not catch errors, so a
        ' failure reaches the caller. The caller reads Tables(0) and disposes the set.
        Dim ds As New DataSet
        Using da As New SqlClient.SqlDataAdapter(strSQL, m_Local.strConnectionString)
            For i As Integer = 0 To prm.Length - 1 Step 2
                da.SelectCommand.Parameters.AddWithValue(CStr(prm(i)), prm(i + 1))
            Next
            da.Fill(ds, "t_Tmp")
        End Using
        Return ds
    End Function

    Private Sub btn_削除_Click(sender As Object, e As EventArgs) Handles btn_削除.Click
        ' Only a loaded, existing employee can be deleted.
        If m_Local.intMode <> 1 Then Exit Sub
        If MsgBox(txt_氏名.Text & " を削除します。よろしいですか?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo, "確認 - " & CN_APPNAME) = MsgBoxResult.No Then Exit Sub
        ' This is a soft delete: the employee disappears from the list, while the M_10_扶養 rows and
        ' other data stay as they are.
        If Exec_SQL("UPDATE M_09_社員 SET 削除済FLG=1, 更新日=@更新日, 更新時間=@更新時間 WHERE 会社CD=@会社CD AND 社員No=@社員No",
                    "@更新日", CInt(Now.ToString("yyyyMMdd")), "@更新時間", CInt(Now.ToString("HHmmss")), "@会社CD", m_Local.int会社CD, "@社員No", CInt(txt_社員番号.Value)) Then
            Set_従業員一覧()
            Clear_Form()
        End If
    End Sub

    Private Sub btn_入力取消_Click(sender As Object, e As EventArgs) Handles btn_入力取消.Click
        ' The question is asked only with unsaved changes, and No keeps the input.
        If m_Local.blnChangeFlg AndAlso MsgBox("入力中の内容は破棄されます。よろしいですか?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo, "確認 - " & CN_APPNAME) = MsgBoxResult.No Then Exit Sub
        Clear_Form()
        txt_社員番号.Focus()
    End Sub

    Private Sub btn_閉じる_Click(sender As Object, e As EventArgs) Handles btn_閉じる.Click
        Me.Close()
    End Sub

    Private Sub btn_定額減税開始_Click(sender As Object, e As EventArgs) Handles btn_定額減税開始.Click
        ' Calc_定額減税2024 writes the count and amount into this form, and they are copied into the
        ' dialog. The dialog's remaining amount starts at the full amount.
        Dim int社員No As Integer = CInt(txt_社員番号.Value)
        Calc_定額減税2024()
        Dim frm As New frmSLY9102_定額減税開始
        frm.txt_定額減税_対象者人数.Value = txt_定額減税_対象者人数.Value
        frm.txt_定額減税_残額.Value = txt_定額減税_額.Value
        ' If the dialog is not confirmed, nothing is written.
        If frm.ShowDialog(Me) <> DialogResult.OK Then Exit Sub

        ' One timestamp is shared by both tables so their update dates match.
        Dim int日 As Integer = CInt(Now.ToString("yyyyMMdd")), int時間 As Integer = CInt(Now.ToString("HHmmss"))
        ' This single parameter array is reused for all three statements below, and each statement
        ' refers only to the names it needs.
        Dim prm() As Object = {"@会社CD", m_Local.int会社CD, "@対象年", CN_定額減税_対象年, "@社員No", int社員No, "@残額", CDec(txt_定額減税_額.Value), "@区分", CInt(cls_SLY.EN_定額減税区分CD.e定額減税開始), "@日", int日, "@時間", int時間}
        ' The status is updated first. If that fails, D_20_定額減税 is left untouched.
        If Exec_SQL("UPDATE M_09_社員 SET 定額減税区分CD=@区分, 更新日=@日, 更新時間=@時間 WHERE 会社CD=@会社CD AND 社員No=@社員No", prm) = False Then Exit Sub
        'その年の定額減税（005 の給与入力が月ごとに減税額・残額を更新する行）
        Dim ds As DataSet = Get_DataSet("SELECT 社員No FROM D_20_定額減税 WHERE 会社CD=@会社CD AND 対象年=@対象年 AND 社員No=@社員No", prm)
        If ds.Tables(0).Rows.Count = 0 Then
            Exec_SQL("INSERT INTO D_20_定額減税 (会社CD, 対象年, 社員No, 定額減税残額, 削除済FLG, 登録日, 更新日, 更新時間) VALUES (@会社CD, @対象年, @社員No, @残額, 0, @日, @日, @時間)", prm)
        Else
            Exec_SQL("UPDATE D_20_定額減税 SET 定額減税残額=@残額, 削除済FLG=0, 更新日=@日, 更新時間=@時間 WHERE 会社CD=@会社CD AND 対象年=@対象年 AND 社員No=@社員No", prm)
        End If
        ds.Dispose()
        ' The status and remaining amount are reloaded before the buttons are recomputed, because
        ' Set_2025定減税 reads m_定額減税区分CD.
        Set_定額減税2024(int社員No)
        Set_2025定減税()
    End Sub

    Private Sub btn_定額減税解除_Click(sender As Object, e As EventArgs) Handles btn_定額減税解除.Click
        Dim int社員No As Integer = CInt(txt_社員番号.Value)
        If MsgBox("定額減税を解除します。よろしいですか?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo, "確認 - " & CN_APPNAME) = MsgBoxResult.No Then Exit Sub
        ' Cancelling changes only the status in M_09_社員. The D_20_定額減税 row and its remaining
        ' amount stay as they are.
        If Exec_SQL("UPDATE M_09_社員 SET 定額減税区分CD=@区分, 更新日=@日, 更新時間=@時間 WHERE 会社CD=@会社CD AND 社員No=@社員No",
                    "@区分", CInt(cls_SLY.EN_定額減税区分CD.e定額減税解除), "@日", CInt(Now.ToString("yyyyMMdd")), "@時間", CInt(Now.ToString("HHmmss")), "@会社CD", m_Local.int会社CD, "@社員No", int社員No) Then
            Set_定額減税2024(int社員No)
            Set_2025定減税()
        End If
    End Sub

    '標準報酬の等級表（M_92_計算率：健康保険 種別0・厚生年金 種別2、列No 0 等級・1 月額・2 以上・3 未満）
    Private Sub btn_等級_Click(sender As Object, e As EventArgs) Handles btn_健康保険_等級.Click, btn_厚生年金_等級.Click
        ' One handler serves both buttons, and the sender selects the target grid and the rate
        ' kind.
        Dim dgv As DataGridView = If(sender Is btn_健康保険_等級, dgv_健康保険, dgv_厚生年金)
        Dim int種別 As Integer = If(sender Is btn_健康保険_等級, cls_ConstData.EN_計算率種別.健康保険率, cls_ConstData.EN_計算率種別.厚生年金)
        Dim dt As New DataTable
        Using cn As New SqlClient.SqlConnection
            If m_clsICF.Get_SqlConnecttion(cn) = False Then Exit Sub
            ' The rate set chosen has the latest 適用年月日 on or before today, and only columns 0 to 3
            ' are read.
            Using da As New SqlClient.SqlDataAdapter("SELECT 行No, 列No, 数値 FROM M_92_計算率 WHERE 種別=@種別 AND 列No<=3 AND 適用年月日=" &
                                                     "(SELECT MAX(適用年月日) FROM M_92_計算率 WHERE 種別=@種別 AND 適用年月日<=@日) ORDER BY 行No, 列No", cn)
                da.SelectCommand.Parameters.AddWithValue("@種別", int種別)
                da.SelectCommand.Parameters.AddWithValue("@日", CInt(Now.ToString("yyyyMMdd")))
                da.Fill(dt)
            End Using
        End Using
        dgv.Rows.Clear()
        ' The row buffer has four elements, indexed directly by 列No.
        Dim obj行(3) As Object
        For i As Integer = 0 To dt.Rows.Count - 1
            ' Rows come sorted by 行No and then 列No, so the cells of one grade are consecutive. For
            ' example, (1,0) to (1,3) fill the buffer, and the grid row is added at (1,3) because
            ' the next row has 行No 2.
            obj行(CInt(dt.Rows(i)("列No"))) = dt.Rows(i)("数値")
            '行Noの最後の列で1行
            If i = dt.Rows.Count - 1 OrElse CInt(dt.Rows(i + 1)("行No")) <> CInt(dt.Rows(i)("行No")) Then
                ' A row whose grade is missing or 0 is skipped. ReDim starts a fresh buffer, so a
                ' column that is missing for the next 行No stays empty instead of carrying the
                ' previous value.
                If Val(obj行(EN_VSGCOL.等級) & "") > 0 Then dgv.Rows.Add(obj行)
                ReDim obj行(3)
            End If
        Next
    End Sub

    Private Sub dgv_等級_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgv_健康保険.CellDoubleClick, dgv_厚生年金.CellDoubleClick
        If e.RowIndex < 0 Then Exit Sub
        ' The grade from the double-clicked row goes into the matching text box and counts as an
        ' unsaved change.
        Dim int等級 As Integer = Val(CType(sender, DataGridView).Rows(e.RowIndex).Cells(EN_VSGCOL.等級).Value & "")
        If sender Is dgv_健康保険 Then txt_健康保険_等級.Value = int等級 Else txt_厚生年金_等級.Value = int等級
        m_Local.blnChangeFlg = True
    End Sub

    '社員番号の変更（従業員・扶養・給与・年末調整・定額減税の社員No）
    Private Sub btn_社員番号変更_Click(sender As Object, e As EventArgs) Handles btn_社員番号変更.Click
        ' Only a loaded, existing employee can be renumbered.
        If m_Local.intMode <> 1 Then Exit Sub
        Dim int旧 As Integer = CInt(txt_社員番号.Value)
        Dim int新 As Integer = Val(InputBox("新しい社員番号（1～999）を入力してください", "社員番号変更 - " & CN_APPNAME, ""))
        ' Non-numeric input reads as 0 through Val and is ignored, as are numbers outside 1 to 999
        ' and the current number.
        If int新 < 1 OrElse int新 > 999 OrElse int新 = int旧 Then Exit Sub
        ' The check does not filter on 削除済FLG, so a soft-deleted employee's number also counts as
        ' used.
        If Get_DataSet("SELECT 社員No FROM M_09_社員 WHERE 会社CD=@会社CD AND 社員No=@社員No", "@会社CD", m_Local.int会社CD, "@社員No", int新).Tables(0).Rows.Count > 0 Then
            MsgBox("社員番号 " & int新 & " は使用されています", MsgBoxStyle.Information, "確認 - " & CN_APPNAME)
            Exit Sub
        End If
        Try
            Using cn As New SqlClient.SqlConnection
                If m_clsICF.Get_SqlConnecttion(cn) = False Then Exit Sub
                Using trn As SqlClient.SqlTransaction = cn.BeginTransaction
                    ' The six tables are renumbered in one transaction, so either all of them
                    ' change or none do.
                    For Each strTable As String In {"M_09_社員", "M_10_扶養", "D_10_給与", "D_10_給与_控除", "D_11_年末調整", "D_20_定額減税"}
                        Using cmd As New SqlClient.SqlCommand("UPDATE " & strTable & " SET 社員No=@新 WHERE 会社CD=@会社CD AND 社員No=@旧", cn, trn)
                            cmd.Parameters.AddWithValue("@新", int新)
                            cmd.Parameters.AddWithValue("@旧", int旧)
                            cmd.Parameters.AddWithValue("@会社CD", m_Local.int会社CD)
                            cmd.ExecuteNonQuery()
                        End Using
                    Next
                    trn.Commit()
                End Using
            End Using
        Catch ex As Exception
            MsgBox("社員番号を変更できませんでした" & vbCrLf & ex.Message, MsgBoxStyle.Exclamation, "エラー - " & CN_APPNAME)
            Exit Sub
        End Try
        ' The list is refreshed and the employee is reloaded under the new number.
        Set_従業員一覧()
        Set_従業員(int新)
    End Sub
End Class
