' Builds a pay-run selection screen. The caller first sets the connection string, company code,
' year, month and salary/bonus mode through the properties. Load then reads the company record,
' and Set_給与賞与一覧 fills numbered slot controls from that year's M_05_給与 rows: salary rows take
' slots from 1 in Grp_給与, and bonus rows start at slot 13 in Grp_賞与. Dates missing from a salary
' row are derived from the company's pay-day, pay-month and closing-day codes. The year button
' picks another year and rebuilds the slots. Values live in m_Local and are shared with the
' helpers m_clsICF, m_clsCMP and m_clsLog.
Imports SLY1000_MENU.cls_Log

'****************************************************
'　処理概要：給与・賞与処理 選択画面 フォーム
'****************************************************
Partial Public Class frmSLY0101_給与種別選択
    Inherits System.Windows.Forms.Form

    Friend WithEvents txt_タイトル12 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents dte_集計終了12 As GrapeCity.Win.Input.Interop.Date
    Friend WithEvents dte_集計終了11 As GrapeCity.Win.Input.Interop.Date
    Friend WithEvents dte_集計開始12 As GrapeCity.Win.Input.Interop.Date
    Friend WithEvents lbl_間12 As System.Windows.Forms.Label
    Friend WithEvents lbl_間11 As System.Windows.Forms.Label
    Friend WithEvents lbl_間8 As System.Windows.Forms.Label
    Friend WithEvents lbl_間10 As System.Windows.Forms.Label
    Friend WithEvents lbl_間5 As System.Windows.Forms.Label
    Friend WithEvents lbl_間7 As System.Windows.Forms.Label
    Friend WithEvents lbl_間4 As System.Windows.Forms.Label
    Friend WithEvents lbl_間9 As System.Windows.Forms.Label
    Friend WithEvents lbl_間3 As System.Windows.Forms.Label
    Friend WithEvents lbl_間2 As System.Windows.Forms.Label
    Friend WithEvents lbl_間6 As System.Windows.Forms.Label
    Friend WithEvents lbl_間1 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Grp_賞与 As System.Windows.Forms.GroupBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents GcShortcut1 As GrapeCity.Win.Editors.GcShortcut

    ''' <summary>
    ''' Also given to m_clsLog so log entries carry the company. Set it before the form loads,
    ''' because Load reads the company and filters rows by m_Local.int会社CD.
    ''' </summary>
    Public WriteOnly Property 会社CD As Integer
        Set(ByVal value As Integer)
            m_Local.int会社CD = value
            m_clsLog.会社CD = value
        End Set
    End Property

    ''' <summary>
    ''' Hands one connection string to the data helper, the company reader and the logger. All three
    ''' are used during Load, so set it before the form is shown.
    ''' </summary>
    Public WriteOnly Property ConectionString As String
        Set(ByVal value As String)
            m_Local.strConnectionString = value
            m_clsICF.ConectionString = value
            m_clsCMP.ConnectionString = value
            m_clsLog.ConnectionString = value
        End Set
    End Property

    ''' <summary>
    ''' Year whose rows Load lists. Set_給与賞与一覧 overwrites it with the year actually shown, including
    ''' one picked with the year button.
    ''' </summary>
    Public Property 給与年 As Integer
        Set(ByVal value As Integer)
            m_Local.int給与年 = value
        End Set
        Get
            Return m_Local.int給与年
        End Get
    End Property
    ''' <summary>
    ''' Compared with each row's 給与月 to pre-check the matching slot's option button, for salary or
    ''' bonus rows depending on the mode.
    ''' </summary>
    Public Property 給与月 As Integer
        Set(ByVal value As Integer)
            m_Local.int給与月 = value
        End Set
        Get
            Return m_Local.int給与月
        End Get
    End Property

    ''' <summary>
    ''' Only hides the unused group and never shows one again. In bonus mode Grp_賞与 is moved up and
    ''' resized to take the salary group's place. It touches controls and m_Local.strMSG, so set it
    ''' after the controls exist; it also decides which rows Set_給与賞与一覧 may pre-check.
    ''' </summary>
    Public Property 給与種別 As EN_給与種別
        Set(ByVal value As EN_給与種別)
            m_Local.int給与種別 = value
            If value = EN_給与種別.en給与 Then
                Grp_賞与.Visible = False
                lbl_Message.Text = m_Local.strMSG(0)
            Else
                Grp_給与.Visible = False
                Grp_賞与.Top = Grp_給与.Top
                Grp_賞与.Height = Grp_給与.Height
                lbl_Message.Text = m_Local.strMSG(1)
            End If
        End Set
        Get
            Return m_Local.int給与種別
        End Get
    End Property

    ''' <summary>
    ''' Zero means no payment date has been chosen yet; the FormClosing handler tests this value.
    ''' </summary>
    Public Property 支払日付 As Integer
        Set(ByVal value As Integer)
            m_Local.int支払日付 = value
        End Set
        Get
            Return m_Local.int支払日付
        End Get
    End Property

    Public Property 支払期間開始 As Integer
        Set(ByVal value As Integer)
            m_Local.int支払期間開始 = value
        End Set
        Get
            Return m_Local.int支払期間開始
        End Get
    End Property

    Public Property 支払期間終了 As Integer
        Set(ByVal value As Integer)
            m_Local.int支払期間終了 = value
        End Set
        Get
            Return m_Local.int支払期間終了
        End Get
    End Property

    '終了処理
    Private Sub frmSLY0101_給与種別選択_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        m_clsICF = Nothing
    End Sub

    Private Sub frmSLY0101_給与種別選択_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' When the form closes with 支払日付 still 0, the select button's Click handler is raised
        ' first, so it runs before the form finishes closing.
        If m_Local.int支払日付 = 0 Then btn_選択.PerformClick()
    End Sub

    Private Sub frmSLY0101_給与種別選択_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '会社
        With m_clsCMP
            ' Loads the company record whose codes (給与締日CD, 給与支払日CD, 給与支払月CD) Set_給与賞与一覧 reads, so
            ' this must run before the list is built.
            .Read(m_Local.int会社CD)
        End With
        '項目名称の取得
        Set_給与賞与一覧(m_Local.int給与年)
    End Sub


    'デフォルト給与年で表示
    Private Sub Set_給与賞与一覧(int給与年 As Integer)

        'SQL開始
        Dim strSQL As String = String.Empty
        ' Fetches only active, undeleted rows for the company and year. The ORDER BY puts 給与区分 1
        ' rows before 給与区分 2 rows, which the slot numbering below depends on.
        strSQL &= " SELECT * FROM M_05_給与"
        strSQL &= " WHERE "
        strSQL &= "     会社CD=" & m_Local.int会社CD
        strSQL &= " AND 給与年=" & int給与年
        strSQL &= " AND 有効FLG=0"
        strSQL &= " AND 削除済FLG=0"
        strSQL &= " ORDER BY 給与区分,給与月"
        '給与月、賞与回数一覧を取得
        Dim ds As DataSet = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")
        ' Slot number shared by both groups: it starts at 1 for salary rows and jumps to 13 at the
        ' first bonus row.
        Dim int通し番号 As Integer = 1
        Dim strボタン名 As String = String.Empty
        Dim grpWork As New System.Windows.Forms.GroupBox
        'Grup設定
        Dim dte設定 As Date
        Dim int給与月 As Integer
        Dim strSetting As String

        ' With no rows, or no closing-day code, the message is shown and End terminates the whole
        ' application, not just this form.
        If ds.Tables(0).Rows.Count = 0 Then
            MsgBox("給与月情報が設定されていません。メニューより給与年ボタンをクリックして登録をお願いします。", MsgBoxStyle.Information, "設定確認")
            End
        End If

        If Val(m_clsCMP.Value("給与締日CD").ToString) = 0 Then
            MsgBox("給与締日情報が設定されていません。メニューより会社情報の入力ボタンをクリックして登録をお願いします。", MsgBoxStyle.Information, "設定確認")
            End
        End If

        ' Recorded only after both checks pass, so a year chosen from the dialog becomes current
        ' here.
        m_Local.int給与年 = int給与年
        ' The string converts to 1 January of the year; it is used only to print the year in
        ' Japanese era form on the year button.
        dte設定 = int給与年 & "/1/1"
        btn_年.Text = m_clsICF.WarekiFormat(dte設定, "gggyy年")
        int給与月 = 0
        ' strSetting collects a text trace of the year, the pay-day code and each payment date
        ' applied, and is written to the log after the loop.
        strSetting = "給与年=" & int給与年 & vbNewLine
        strSetting &= "給与支払日CD=" & Val(m_clsCMP.Value("給与支払日CD")) & vbNewLine
        For Each rowDat As DataRow In ds.Tables(0).Rows
            If rowDat("給与区分") = 1 Then
                strボタン名 = "給与：" & rowDat("給与月") & "月"
                grpWork = Grp_給与
            Else
                ' The last character of 給与月 is shown as the bonus ordinal on the button.
                strボタン名 = "賞与：" & Strings.Right(rowDat("給与月"), 1) & "回目"
                grpWork = Grp_賞与
                ' int給与月 here counts bonus rows seen. On the first one the slot jumps to 13, so
                ' with three salary rows the bonus rows take slots 13, 14 and so on, and slots 4
                ' to 12 stay hidden.
                If int給与月 = 0 Then
                    int通し番号 = 13
                End If
                int給与月 += 1
            End If
            ' Controls are found by name plus slot number, so each slot used needs opt_種別N,
            ' dte_支払日N and txt_タイトルN in that group. Each control's Tag holds the row's 給与月.
            grpWork.Controls("opt_種別" & int通し番号).Text = strボタン名
            grpWork.Controls("opt_種別" & int通し番号).Tag = rowDat("給与月")
            grpWork.Controls("opt_種別" & int通し番号).Visible = True
            ' Slot 13, the first bonus slot, is checked by default. Checking another option button
            ' in the same group later clears it.
            If int通し番号 = 13 Then
                CType(grpWork.Controls("opt_種別" & int通し番号), System.Windows.Forms.RadioButton).Checked = True
            End If
            CType(grpWork.Controls("dte_支払日" & int通し番号), GrapeCity.Win.Input.Interop.Date).DisplayFormat.Pattern = "gggE年M月d日"
            ' Only salary slots have collection-period date boxes formatted here.
            If int通し番号 < 13 Then
                CType(grpWork.Controls("dte_集計終了" & int通し番号), GrapeCity.Win.Input.Interop.Date).DisplayFormat.Pattern = "gggE年M月d日"
                CType(grpWork.Controls("dte_集計開始" & int通し番号), GrapeCity.Win.Input.Interop.Date).DisplayFormat.Pattern = "gggE年M月d日"
            End If
            ' The stored value, read as a number, is formatted as 0000/00/00, so 20240125 becomes
            ' 2024/01/25. If that is a valid date it is used as-is and logged with prefix 1.
            If IsDate(Format(m_clsICF.ValEx(rowDat("支払日").ToString), "0000/00/00")) Then
                CType(grpWork.Controls("dte_支払日" & int通し番号), GrapeCity.Win.Input.Interop.Date).Value = Format(m_clsICF.ValEx(rowDat("支払日").ToString), "0000/00/00")
                strSetting &= "1:" & Format(m_clsICF.ValEx(rowDat("支払日").ToString), "0000/00/00") & vbNewLine
            Else
                ' Salary rows without a stored date derive it from 給与支払日CD and log it with prefix
                ' 2. Bonus rows without one get no value here.
                If rowDat("給与区分") = 1 Then
                    dte設定 = rowDat("給与年").ToString & "/" & rowDat("給与月").ToString & "/1"
                    ' Code 0 leaves the date on the 1st, and code 31 means the month's last day.
                    ' In February, codes 29 and 30 are clamped, so year 2024, month 2, code 30
                    ' gives 2024/2/29; other codes are used as the day.
                    If Val(m_clsCMP.Value("給与支払日CD")) > 0 Then
                        '会社の設定日付が31日の時
                        If Val(m_clsCMP.Value("給与支払日CD")) = 31 Then
                            dte設定 = dte設定.Year & "/" & dte設定.Month & "/" & Date.DaysInMonth(dte設定.Year, dte設定.Month)
                        Else
                            If dte設定.Month = 2 AndAlso (m_clsCMP.Value("給与支払日CD") = 29 OrElse m_clsCMP.Value("給与支払日CD") = 30) Then
                                dte設定 = dte設定.Year & "/" & dte設定.Month & "/" & Date.DaysInMonth(dte設定.Year, dte設定.Month)
                            Else
                                dte設定 = dte設定.Year & "/" & dte設定.Month & "/" & m_clsCMP.Value("給与支払日CD")
                            End If
                        End If
                    End If
                    CType(grpWork.Controls("dte_支払日" & int通し番号), GrapeCity.Win.Input.Interop.Date).Value = dte設定
                    strSetting &= "2:" & dte設定 & vbNewLine
                End If
            End If
            grpWork.Controls("dte_支払日" & int通し番号).Visible = True
            grpWork.Controls("dte_支払日" & int通し番号).Tag = rowDat("給与月")

            If IsDate(Format(m_clsICF.ValEx(rowDat("給与集計期間終了").ToString), "0000/00/00")) Then
                CType(grpWork.Controls("dte_集計終了" & int通し番号), GrapeCity.Win.Input.Interop.Date).Value = Format(m_clsICF.ValEx(rowDat("給与集計期間終了").ToString), "0000/00/00")
                grpWork.Controls("dte_集計終了" & int通し番号).Visible = True
                grpWork.Controls("dte_集計終了" & int通し番号).Tag = rowDat("給与月")
            Else
                ' Derived closing date: start from the payment date, go back a month when 給与支払月CD
                ' is 2, then set the day from 給与締日CD with the same last-day rules. For example,
                ' paid 2024/3/25 with code 2 and closing code 20 gives 2024/2/20.
                If rowDat("給与区分") = 1 Then
                    dte設定 = CType(grpWork.Controls("dte_支払日" & int通し番号), GrapeCity.Win.Input.Interop.Date).Value
                    If Val(m_clsCMP.Value("給与支払月CD").ToString) = 2 Then     '当月 "1"　翌月 "2"
                        dte設定 = dte設定.AddMonths(-1)
                    End If
                    If Val(m_clsCMP.Value("給与締日CD").ToString) > 0 Then
                        '会社の設定日付が31日の時
                        If m_clsCMP.Value("給与締日CD") = 31 Then
                            dte設定 = dte設定.Year & "/" & dte設定.Month & "/" & Date.DaysInMonth(dte設定.Year, dte設定.Month).ToString
                        Else
                            If dte設定.Month = 2 AndAlso (m_clsCMP.Value("給与締日CD") = 29 OrElse m_clsCMP.Value("給与締日CD") = 30) Then
                                dte設定 = dte設定.Year & "/" & dte設定.Month & "/" & Date.DaysInMonth(dte設定.Year, dte設定.Month).ToString
                            Else
                                dte設定 = dte設定.Year & "/" & dte設定.Month & "/" & m_clsCMP.Value("給与締日CD")
                            End If
                        End If
                    End If
                    CType(grpWork.Controls("dte_集計終了" & int通し番号), GrapeCity.Win.Input.Interop.Date).Value = dte設定
                    grpWork.Controls("dte_集計終了" & int通し番号).Visible = True
                    grpWork.Controls("dte_集計終了" & int通し番号).Tag = rowDat("給与月")
                End If
            End If
            If IsDate(Format(m_clsICF.ValEx(rowDat("給与集計期間開始").ToString), "0000/00/00")) Then    '取得結果が日付であればOK
                CType(grpWork.Controls("dte_集計開始" & int通し番号), GrapeCity.Win.Input.Interop.Date).Value = Format(m_clsICF.ValEx(rowDat("給与集計期間開始").ToString), "0000/00/00")
                grpWork.Controls("dte_集計開始" & int通し番号).Visible = True
                grpWork.Controls("lbl_間" & int通し番号).Visible = True
                grpWork.Controls("dte_集計開始" & int通し番号).Tag = rowDat("給与月")
            Else
                If rowDat("給与区分") = 1 Then
                    ' Start is the day after the previous month's closing day: closing 2024/2/20
                    ' gives 2024/1/20 and start 2024/1/21. Code 31 forces the last day, so closing
                    ' 2024/3/31 gives 2024/2/29 and start 2024/3/1.
                    dte設定 = CType(grpWork.Controls("dte_集計終了" & int通し番号), GrapeCity.Win.Input.Interop.Date).Value.AddMonths(-1)
                    If Val(m_clsCMP.Value("給与締日CD").ToString) = 31 Then
                        dte設定 = dte設定.Year & "/" & dte設定.Month & "/" & Date.DaysInMonth(dte設定.Year, dte設定.Month).ToString
                    ElseIf dte設定.Month = 1 AndAlso dte設定.Day = Date.DaysInMonth(dte設定.Year, 2) AndAlso (m_clsCMP.Value("給与締日CD") = 29 OrElse m_clsCMP.Value("給与締日CD") = 30) Then
                        dte設定 = dte設定.Year & "/" & dte設定.Month & "/" & m_clsCMP.Value("給与締日CD")
                    End If
                    CType(grpWork.Controls("dte_集計開始" & int通し番号), GrapeCity.Win.Input.Interop.Date).Value = dte設定.AddDays(1)
                    grpWork.Controls("dte_集計開始" & int通し番号).Visible = True
                    grpWork.Controls("lbl_間" & int通し番号).Visible = True
                    grpWork.Controls("dte_集計開始" & int通し番号).Tag = rowDat("給与月")
                End If
            End If
            ' With no stored title, salary rows get an era-format work-month title (the payment
            ' month, one month back when paid next month) and bonus rows get a year title. The
            ' Replace writes the first Reiwa year as 元 instead of 01.
            If rowDat("支払タイトル").ToString.Length > 0 Then
                CType(grpWork.Controls("txt_タイトル" & int通し番号), GrapeCity.Win.Input.Interop.Edit).Text = rowDat("支払タイトル").ToString
            Else
                dte設定 = CType(grpWork.Controls("dte_支払日" & int通し番号), GrapeCity.Win.Input.Interop.Date).Value
                If rowDat("給与区分") = 1 Then          '給与
                    If Val(m_clsCMP.Value("給与支払月CD").ToString) = 2 Then     '当月 "1"　翌月 "2"
                        dte設定 = dte設定.AddMonths(-1)
                    End If
                    CType(grpWork.Controls("txt_タイトル" & int通し番号), GrapeCity.Win.Input.Interop.Edit).Text = m_clsICF.WarekiFormat(dte設定, "gggyy年M月勤務分給与").Replace("令和01", "令和元")
                Else
                    dte設定 = rowDat("給与年") & "/1/1"
                    CType(grpWork.Controls("txt_タイトル" & int通し番号), GrapeCity.Win.Input.Interop.Edit).Text = m_clsICF.WarekiFormat(dte設定, "gggyy年分賞与").Replace("令和01", "令和元")
                End If
            End If
            grpWork.Controls("txt_タイトル" & int通し番号).Visible = True
            grpWork.Controls("txt_タイトル" & int通し番号).Tag = rowDat("給与月")
            ' Checks and focuses the slot whose 給与月 equals the month passed in, looking only at
            ' rows of the current mode's kind. With no match, salary slots stay unchecked and the
            ' bonus group keeps slot 13.
            If (m_Local.int給与種別 = EN_給与種別.en給与) Then
                If rowDat("給与区分") = 1 Then
                    If m_Local.int給与月 = rowDat("給与月") Then
                        CType(grpWork.Controls("opt_種別" & int通し番号), System.Windows.Forms.RadioButton).Checked = True
                        grpWork.Controls("opt_種別" & int通し番号).Focus()
                    End If
                End If
            Else
                If rowDat("給与区分") = 2 Then
                    If m_Local.int給与月 = rowDat("給与月") Then
                        CType(grpWork.Controls("opt_種別" & int通し番号), System.Windows.Forms.RadioButton).Checked = True
                        grpWork.Controls("opt_種別" & int通し番号).Focus()
                    End If
                End If
            End If
            int通し番号 += 1
        Next
        ' Writes the collected settings trace to the log under the payment-date selection process
        ' ID.
        m_clsLog.LogWrite(0, "", EN_処理ID.e給与賞与_支払日選択, "Set_給与賞与一覧", "", strSetting)
    End Sub

    Private Sub btn_年_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_年.Click
        Dim frmSelect As New Dlg_SelectBox

        With frmSelect
            .ConnectionString = m_Local.strConnectionString
            ' The dialog lists salary years or bonus years according to the current mode.
            If (m_Local.int給与種別 = EN_給与種別.en給与) Then
                .検索TYPE = Dlg_SelectBox.en選択TYPE.給与年
            Else
                .検索TYPE = Dlg_SelectBox.en選択TYPE.賞与年
            End If
            .ShowDialog()
            ' Only a confirmed choice rebuilds the list; otherwise the current year and slots stay
            ' as they are.
            If .確定 Then
                ' 選択CD is used as the year, and the whole list is rebuilt. Slots shown for the
                ' previous year are hidden and unchecked first.
                For Each grp As System.Windows.Forms.GroupBox In New System.Windows.Forms.GroupBox() {Grp_給与, Grp_賞与}
                    For Each ctl As System.Windows.Forms.Control In grp.Controls
                        If ctl.Name.StartsWith("opt_種別") OrElse ctl.Name.StartsWith("dte_") OrElse ctl.Name.StartsWith("lbl_間") OrElse ctl.Name.StartsWith("txt_タイトル") Then
                            ctl.Visible = False
                            If TypeOf ctl Is System.Windows.Forms.RadioButton Then CType(ctl, System.Windows.Forms.RadioButton).Checked = False
                        End If
                    Next
                Next
                Set_給与賞与一覧(.選択CD)
            End If
        End With
        ' Disposed here because a form shown with ShowDialog is not disposed when it closes.
        frmSelect.Dispose()

    End Sub

End Class
