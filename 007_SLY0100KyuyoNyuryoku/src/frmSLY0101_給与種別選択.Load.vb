' Lets the user pick one pay run, a monthly salary or a bonus, for a company and year from table
' M_05_給与, and shows its pay date, aggregation period and title. On load the company record is
' read into m_clsCMP, then Set_給与賞与一覧 fills the form. The year button opens a selection dialog and
' refills the same controls for the chosen year. Values missing from a row are computed from the
' company's pay-day, closing-day and pay-month codes. State is shared through m_Local, whose 給与種別
' and 給与月 decide which radio button is checked, and closing the form with 支払日付 still 0 triggers
' btn_選択.
Partial Public Class frmSLY0101_給与種別選択
    Inherits System.Windows.Forms.Form

#Region "ローカル変数,配列"

#End Region

#Region "プロパティー"

    ''' <summary>
    ''' Reads and writes go straight to m_Local.int支払期間終了; the form keeps no copy of its own.
    ''' </summary>
    Public Property 支払期間終了 As Integer
        Get
            支払期間終了 = m_Local.int支払期間終了
        End Get
        Set(value As Integer)
            m_Local.int支払期間終了 = value
        End Set
    End Property

#End Region

#Region "フォームクロース"

    ''' <summary>
    ''' Drops the m_clsICF reference when the form is disposed, so nothing in this form may call
    ''' through it afterwards.
    ''' </summary>
    Private Sub frmSLY0101_給与種別選択_Disposed(ByVal sender As Object, ByVal e As System.EventArgs)
        m_clsICF = Nothing
    End Sub

#End Region

#Region "終了処理"

    ''' <summary>
    ''' If m_Local holds no pay date at closing time, clicking btn_選択 runs its handling with
    ''' whichever radio button is currently checked.
    ''' </summary>
    Private Sub frmSLY0101_給与種別選択_FormClosing(sender As Object, e As FormClosingEventArgs)
        If m_Local.int支払日付 = 0 Then
            Call btn_選択.PerformClick()
        End If
    End Sub

#End Region

#Region "フォームロード"

    ''' <summary>
    ''' The company record must be read first, because Set_給与賞与一覧 reads 給与締日CD, 給与支払日CD and 給与支払月CD
    ''' from m_clsCMP.
    ''' </summary>
    Private Sub frmSLY0101_給与種別選択_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call m_clsCMP.Read(m_Local.int会社CD)
        Call Set_給与賞与一覧(m_Local.int給与年)
    End Sub

#End Region

#Region "給与賞与一覧セット"

    ''' <summary>
    ''' Fills both group boxes from the rows for int給与年 and stores that year in m_Local. Salary rows
    ''' (給与区分 1) use controls numbered from 1 upward in Grp_給与, and every other row uses controls
    ''' from 13 upward in Grp_賞与. Controls are looked up by name prefix plus number, so each number
    ''' a row can reach must exist on the form.
    ''' </summary>
    Private Sub Set_給与賞与一覧(ByVal int給与年 As Integer)
        Dim int_CNT As Integer
        Dim int_No As Integer
        Dim str_種別 As String = String.Empty
        Dim strSQL As String = String.Empty
        Dim utlTempDS As DataSet
        Dim dte基準日付 As Date
        Dim gbxWork As GroupBox

        strSQL = vbNullString
        ' Ordering by 給与区分 puts all salary rows before bonus rows, which the switch of the counter
        ' to 13 relies on.
        strSQL = strSQL & " SELECT * FROM M_05_給与"
        strSQL = strSQL & " WHERE "
        strSQL = strSQL & "     会社CD=" & m_Local.int会社CD
        strSQL = strSQL & " AND 給与年=" & int給与年
        strSQL = strSQL & " AND 有効FLG=0"
        strSQL = strSQL & " AND 削除済FLG=0"
        strSQL = strSQL & " ORDER BY 給与区分,給与月"
        utlTempDS = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")

        int_CNT = 1
        str_種別 = String.Empty
        gbxWork = New GroupBox

        ' End stops the whole application, not just this form, when the year has no rows or the
        ' company has no closing-day code.
        If utlTempDS.Tables(0).Rows.Count = 0 Then
            MsgBox("給与月情報が設定されていません。メニューより給与年ボタンをクリックして登録をお願いします。", MsgBoxStyle.Information, "設定確認")
            End
        End If
        If Val(m_clsCMP.Item("給与締日CD").ToString) = 0 Then
            MsgBox("給与月情報が設定されていません。メニューより給与年ボタンをクリックして登録をお願いします。", MsgBoxStyle.Information, "設定確認")
            End
        End If

        ' Hides every row control first, so reloading another year leaves no rows from the
        ' previous year visible.
        For Each gbxClear As GroupBox In New GroupBox() {Grp_給与, Grp_賞与}
            For Each ctlClear As Control In gbxClear.Controls
                If ctlClear.Name.StartsWith("opt_種別") OrElse ctlClear.Name.StartsWith("dte_支払日") OrElse ctlClear.Name.StartsWith("dte_集計終了") OrElse ctlClear.Name.StartsWith("dte_集計開始") OrElse ctlClear.Name.StartsWith("lbl_間") OrElse ctlClear.Name.StartsWith("txt_タイトル") Then
                    ctlClear.Visible = False
                End If
            Next
        Next

        m_Local.int給与年 = int給与年
        ' Implicit string-to-Date conversion; January 1 is used only so the year can be shown on
        ' the button with the era pattern.
        dte基準日付 = int給与年 & "/1/1"
        btn_年.Text = m_clsICF.WarekiFormat(dte基準日付, "gggyy年")
        int_No = 0
        For int_Row As Integer = 0 To utlTempDS.Tables(0).Rows.Count - 1
            If utlTempDS.Tables(0).Rows(int_Row).Item("給与区分") = 1 Then
                str_種別 = "給与：" & utlTempDS.Tables(0).Rows(int_Row).Item("給与月") & "月"
                gbxWork = Grp_給与
            Else
                ' Only the last character of 給与月 is used, so a 給与月 of 22 reads 賞与：2回目.
                str_種別 = "賞与：" & Strings.Right(utlTempDS.Tables(0).Rows(int_Row).Item("給与月"), 1) & "回目"
                gbxWork = Grp_賞与
                ' The first bonus row restarts numbering at 13, and later bonus rows continue with
                ' 14, 15 and so on.
                If int_No = 0 Then
                    int_CNT = 13
                End If
                int_No = int_No + 1
            End If
            gbxWork.Controls("opt_種別" & int_CNT).Text = str_種別
            gbxWork.Controls("opt_種別" & int_CNT).Tag = utlTempDS.Tables(0).Rows(int_Row).Item("給与月")
            gbxWork.Controls("opt_種別" & int_CNT).Visible = True
            ' The first bonus button is checked by default; the match against m_Local near the end
            ' of the loop may check a different one.
            If int_CNT = 13 Then
                CType(gbxWork.Controls("opt_種別" & int_CNT), System.Windows.Forms.RadioButton).Checked = True
            End If
            CType(gbxWork.Controls("dte_支払日" & int_CNT), GrapeCity.Win.Input.Interop.Date).DisplayFormat.Pattern = "gggee年M月d日"
            ' Only salary rows get display patterns on their period controls.
            If int_CNT < 13 Then
                CType(gbxWork.Controls("dte_集計終了" & int_CNT), GrapeCity.Win.Input.Interop.Date).DisplayFormat.Pattern = "gggee年M月d日"
                CType(gbxWork.Controls("dte_集計開始" & int_CNT), GrapeCity.Win.Input.Interop.Date).DisplayFormat.Pattern = "gggee年M月d日"
            End If
            ' 支払日 is stored as a number; formatting it as 0000/00/00 turns an eight-digit yyyyMMdd
            ' value into a slashed date, while zero or blank fails IsDate and falls to the
            ' computed branch. A bonus row without a stored date leaves the control's value
            ' unchanged.
            If IsDate(Format(m_clsICF.ValEx(utlTempDS.Tables(0).Rows(int_Row).Item("支払日").ToString), "0000/00/00")) Then
                CType(gbxWork.Controls("dte_支払日" & int_CNT), GrapeCity.Win.Input.Interop.Date).Value = Format(m_clsICF.ValEx(utlTempDS.Tables(0).Rows(int_Row).Item("支払日").ToString), "0000/00/00")
            ElseIf utlTempDS.Tables(0).Rows(int_Row).Item("給与区分") = 1 Then
                Dim dte支払日 As Date

                ' The computed pay date starts on day 1 of the row's month, and a 給与支払日CD of zero
                ' or less leaves it on day 1.
                dte支払日 = utlTempDS.Tables(0).Rows(int_Row).Item("給与年").ToString & "/" & utlTempDS.Tables(0).Rows(int_Row).Item("給与月").ToString & "/1"

                If Val(m_clsCMP.Item("給与支払日CD")) > 0 Then
                    ' Code 31 means month end, for example the 30th in a 30-day month. In
                    ' February, codes 29 and 30 also become month end (28 or 29), and the GoTo
                    ' skips the plain day assignment that would otherwise build a day February
                    ' lacks.
                    If Val(m_clsCMP.Item("給与支払日CD")) = 31 Then
                        dte支払日 = dte支払日.Year & "/" & dte支払日.Month & "/" & Date.DaysInMonth(dte支払日.Year, dte支払日.Month)
                    Else
                        If dte支払日.Month = 2 Then
                            If m_clsCMP.Item("給与支払日CD") = 29 OrElse m_clsCMP.Item("給与支払日CD") = 30 Then
                                dte支払日 = dte支払日.Year & "/" & dte支払日.Month & "/" & Date.DaysInMonth(dte支払日.Year, dte支払日.Month)
                                GoTo SKIP1
                            End If
                        End If

                        dte支払日 = dte支払日.Year & "/" & dte支払日.Month & "/" & m_clsCMP.Item("給与支払日CD")
                    End If
                End If
SKIP1:
                CType(gbxWork.Controls("dte_支払日" & int_CNT), GrapeCity.Win.Input.Interop.Date).Value = dte支払日
            End If
            gbxWork.Controls("dte_支払日" & int_CNT).Visible = True
            gbxWork.Controls("dte_支払日" & int_CNT).Tag = utlTempDS.Tables(0).Rows(int_Row).Item("給与月")
            If IsDate(Format(m_clsICF.ValEx(utlTempDS.Tables(0).Rows(int_Row).Item("給与集計期間終了").ToString), "0000/00/00")) Then
                CType(gbxWork.Controls("dte_集計終了" & int_CNT), GrapeCity.Win.Input.Interop.Date).Value = Format(m_clsICF.ValEx(utlTempDS.Tables(0).Rows(int_Row).Item("給与集計期間終了").ToString), "0000/00/00")
                gbxWork.Controls("dte_集計終了" & int_CNT).Visible = True
                gbxWork.Controls("dte_集計終了" & int_CNT).Tag = utlTempDS.Tables(0).Rows(int_Row).Item("給与月")
            ElseIf utlTempDS.Tables(0).Rows(int_Row).Item("給与区分") = 1 Then
                ' Derived from the pay date just set, so the pay-date block must run first.
                Dim dte集計終了 As Date = CType(gbxWork.Controls("dte_支払日" & int_CNT), GrapeCity.Win.Input.Interop.Date).Value

                ' Pay-month code 2 places the closing date in the month before payment, so the
                ' base moves back one month before the closing day is applied.
                If Val(m_clsCMP.Item("給与支払月CD").ToString) = 2 Then
                    dte集計終了 = dte集計終了.AddMonths(-1)
                End If
                ' Same day rules as the pay date: 31 is month end, 29 or 30 in February become
                ' February's last day, and any other code is that day of the month.
                If Val(m_clsCMP.Item("給与締日CD").ToString) > 0 Then
                    If m_clsCMP.Item("給与締日CD") = 31 Then
                        dte集計終了 = dte集計終了.Year & "/" & dte集計終了.Month & "/" & Date.DaysInMonth(dte集計終了.Year, dte集計終了.Month).ToString
                    Else
                        If dte集計終了.Month = 2 Then
                            If m_clsCMP.Item("給与締日CD") = 29 OrElse m_clsCMP.Item("給与締日CD") = 30 Then
                                dte集計終了 = dte集計終了.Year & "/" & dte集計終了.Month & "/" & Date.DaysInMonth(dte集計終了.Year, dte集計終了.Month).ToString
                                GoTo SKIP2
                            End If
                        End If
                        dte集計終了 = dte集計終了.Year & "/" & dte集計終了.Month & "/" & m_clsCMP.Item("給与締日CD")
                    End If
                End If
SKIP2:
                CType(gbxWork.Controls("dte_集計終了" & int_CNT), GrapeCity.Win.Input.Interop.Date).Value = dte集計終了
                gbxWork.Controls("dte_集計終了" & int_CNT).Visible = True
                gbxWork.Controls("dte_集計終了" & int_CNT).Tag = utlTempDS.Tables(0).Rows(int_Row).Item("給与月")
            End If
            If IsDate(Format(m_clsICF.ValEx(utlTempDS.Tables(0).Rows(int_Row).Item("給与集計期間開始").ToString), "0000/00/00")) Then
                CType(gbxWork.Controls("dte_集計開始" & int_CNT), GrapeCity.Win.Input.Interop.Date).Value = Format(m_clsICF.ValEx(utlTempDS.Tables(0).Rows(int_Row).Item("給与集計期間開始").ToString), "0000/00/00")
                gbxWork.Controls("dte_集計開始" & int_CNT).Visible = True
                gbxWork.Controls("lbl_間" & int_CNT).Visible = True
                gbxWork.Controls("dte_集計開始" & int_CNT).Tag = utlTempDS.Tables(0).Rows(int_Row).Item("給与月")
            ElseIf utlTempDS.Tables(0).Rows(int_Row).Item("給与区分") = 1 Then
                ' The start is the day after the previous closing date: the end goes back one
                ' month, is adjusted, then gets AddDays(1). With closing day 25, an end on the
                ' 25th gives a start on the 26th of the previous month; with 31, an end at month
                ' end gives the 1st of the same month.
                Dim dte集計開始 As Date = CType(gbxWork.Controls("dte_集計終了" & int_CNT), GrapeCity.Win.Input.Interop.Date).Value.AddMonths(-1)

                If Val(m_clsCMP.Item("給与締日CD").ToString) = 31 Then
                    dte集計開始 = dte集計開始.Year & "/" & dte集計開始.Month & "/" & Date.DaysInMonth(dte集計開始.Year, dte集計開始.Month).ToString
                ElseIf dte集計開始.Month = 1 AndAlso dte集計開始.Day = Date.DaysInMonth(dte集計開始.Year, 2) AndAlso (m_clsCMP.Item("給与締日CD") = 29 OrElse m_clsCMP.Item("給与締日CD") = 30) Then
                    dte集計開始 = dte集計開始.Year & "/" & dte集計開始.Month & "/" & m_clsCMP.Item("給与締日CD")
                End If

                CType(gbxWork.Controls("dte_集計開始" & int_CNT), GrapeCity.Win.Input.Interop.Date).Value = dte集計開始.AddDays(1)
                gbxWork.Controls("dte_集計開始" & int_CNT).Visible = True
                gbxWork.Controls("lbl_間" & int_CNT).Visible = True
                gbxWork.Controls("dte_集計開始" & int_CNT).Tag = utlTempDS.Tables(0).Rows(int_Row).Item("給与月")
            End If

            ' A stored title wins; otherwise one is built from the pay date for salary rows or
            ' from January 1 of the row's year for bonus rows.
            If utlTempDS.Tables(0).Rows(int_Row).Item("支払タイトル").ToString.Length > 0 Then
                CType(gbxWork.Controls("txt_タイトル" & int_CNT), GrapeCity.Win.Input.Interop.Edit).Text = utlTempDS.Tables(0).Rows(int_Row).Item("支払タイトル").ToString
            Else
                Dim dte日付 As Date = CType(gbxWork.Controls("dte_支払日" & int_CNT), GrapeCity.Win.Input.Interop.Date).Value
                If utlTempDS.Tables(0).Rows(int_Row).Item("給与区分") = 1 Then

                    ' The same one-month shift as the period end, so the title names the month
                    ' worked rather than the month paid.
                    If Val(m_clsCMP.Item("給与支払月CD").ToString) = 2 Then
                        dte日付 = dte日付.AddMonths(-1)
                    End If

                    CType(gbxWork.Controls("txt_タイトル" & int_CNT), GrapeCity.Win.Input.Interop.Edit).Text = m_clsICF.WarekiFormat(dte日付, "gggyy年M月勤務分給与")
                Else
                    dte日付 = utlTempDS.Tables(0).Rows(int_Row).Item("給与年") & "/1/1"
                    CType(gbxWork.Controls("txt_タイトル" & int_CNT), GrapeCity.Win.Input.Interop.Edit).Text = m_clsICF.WarekiFormat(dte日付, "gggyy年分賞与")
                End If
            End If
            gbxWork.Controls("txt_タイトル" & int_CNT).Visible = True
            gbxWork.Controls("txt_タイトル" & int_CNT).Tag = utlTempDS.Tables(0).Rows(int_Row).Item("給与月")

            ' Checks and focuses the button whose 給与月 matches m_Local's current type and month, so
            ' that selection survives a reload; if no row matches, the earlier default, if any,
            ' stays checked.
            If m_Local.int給与種別 = EN_給与種別.en給与 Then
                If utlTempDS.Tables(0).Rows(int_Row).Item("給与区分") = 1 Then
                    If m_Local.int給与月 = utlTempDS.Tables(0).Rows(int_Row).Item("給与月") Then
                        CType(gbxWork.Controls("opt_種別" & int_CNT), System.Windows.Forms.RadioButton).Checked = True
                        gbxWork.Controls("opt_種別" & int_CNT).Focus()
                    End If
                End If
            Else
                If utlTempDS.Tables(0).Rows(int_Row).Item("給与区分") = 2 Then
                    If m_Local.int給与月 = utlTempDS.Tables(0).Rows(int_Row).Item("給与月") Then
                        CType(gbxWork.Controls("opt_種別" & int_CNT), System.Windows.Forms.RadioButton).Checked = True
                        gbxWork.Controls("opt_種別" & int_CNT).Focus()
                    End If
                End If
            End If

            ' The counter advances for salary and bonus rows alike.
            int_CNT = int_CNT + 1
        Next
    End Sub

#End Region

#Region "給与年選択ボタン"

    ''' <summary>
    ''' Opens the year picker for salary or bonus years according to m_Local's type and, only when
    ''' the user confirms, rebuilds the list using the chosen code as the year.
    ''' </summary>
    Private Sub btn_年_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_年.Click

        Dim Dlg As New Dlg_SelectBox

        With Dlg
            .ConnectionString = m_Local.strConnectionString
            If m_Local.int給与種別 = EN_給与種別.en給与 Then
                .検索TYPE = Dlg_SelectBox.en選択TYPE.給与年
            Else
                .検索TYPE = Dlg_SelectBox.en選択TYPE.賞与年
            End If
            .ShowDialog()
            If .確定 Then
                Call Set_給与賞与一覧(.選択CD)
            End If
        End With
        ' The dialog is disposed explicitly once its results have been read, since a form shown
        ' with ShowDialog is not disposed on close.
        Dlg.Dispose()

    End Sub

#End Region

End Class
