' Partial form class that loads one employee for salary or bonus entry, checks whether entry is
' allowed, and fills the form's header. Set_従業員 sets the pay period on m_cls社員, loads the
' employee, and runs checks on retirement date, the fixed tax reduction and the widow category. It
' then decides the employment insurance exemption and the dependants count, keeping the results in
' m_Local. Is年調Data表示 uses m_Local and m_cls会社 to decide whether the current salary or bonus
' carries year-end adjustment data.
Partial Public Class frmSLY0100_給与入力
    Inherits System.Windows.Forms.Form

#Region " 定数・変数定義 "
#End Region

    ''' <summary>
    ''' Numeric box that receives the dependants total at the end of Set_従業員.
    ''' </summary>
    Friend WithEvents txt_扶養人数 As GrapeCity.Win.Input.Interop.Number

    ''' <summary>
    ''' Returns True only after every check passes and the form is filled; each failure shows a
    ''' message and exits with the result still False.
    ''' </summary>
    Private Function Set_従業員(ByVal int社員No As Integer) As Boolean
        Dim strMsg As String = String.Empty
        Set_従業員 = False
        If m_Local.int給与種別 = EN_給与種別.en給与 Then
            Dim 日付 As Date = CDate(m_Local.int給与年 & "/" & m_Local.int給与月 & "/1")
            ' The age reference date is the last day of the pay month: the first of the month plus
            ' one month minus one day, so year 2023 and month 2 give "20230228".
            m_cls社員.年齢算出日 = DateAdd(DateInterval.Month, 1, 日付).AddDays(-1).ToString("yyyyMMdd")
            m_cls社員.給与年 = m_Local.int給与年
            m_cls社員.給与月 = m_Local.int給与月
            m_cls社員.給与種別 = m_Local.int給与種別
            ' The period values are yyyyMMdd integers; Format with "0000/00/00" inserts slashes so
            ' CDate can parse them.
            m_cls社員.勤務期間_開始 = CDate(Format(m_Local.int支払期間開始, "0000/00/00"))
            m_cls社員.勤務期間_終了 = CDate(Format(m_Local.int支払期間終了, "0000/00/00"))
        Else
            m_cls社員.給与年 = m_Local.int給与年
            m_cls社員.給与月 = m_Local.int給与月
            m_cls社員.給与種別 = m_Local.int給与種別
            ' For a bonus, both ends of the working period are the payment date.
            m_cls社員.勤務期間_開始 = CDate(Format(m_Local.int支払日付, "0000/00/00"))
            m_cls社員.勤務期間_終了 = CDate(Format(m_Local.int支払日付, "0000/00/00"))
        End If

        If m_cls社員.Read(int社員No) = False Then
            MsgBox("従業員情報の読込に失敗しました。", MsgBoxStyle.Information, "確認")
            Exit Function
        End If

        If m_Local.int給与種別 = EN_給与種別.en給与 Then
            ' A nonzero retirement date counts as set and is compared as a yyyyMMdd integer with
            ' the start of the pay period.
            If m_cls社員.退職日付 Then
                If m_cls社員.退職日付 < m_Local.int支払期間開始 Then
                    MsgBox("退職日付以降の給与は入力できません。" & vbCrLf & "退職日付、給与支払期間を確認して下さい", MsgBoxStyle.Information, "確認 - 給与君")
                    Exit Function
                End If
            End If
        Else
            If m_cls社員.退職日付 Then
                If m_cls社員.退職日付 < m_Local.int支払日付 Then
                    MsgBox("退職日付以降の賞与は入力できません。" & vbCrLf & "退職日付、賞与支払日付を確認して下さい", MsgBoxStyle.Information, "確認 - 給与君")
                    Exit Function
                End If
            End If
        End If

        'R6.1.1定額減税：対象フラグ
        m_Local.bln定額減税対象者 = False
        ' The flag is cleared first so it does not carry over from an earlier employee; only
        ' payment dates inside the literal yyyyMMdd range go on.
        If 20240601 <= m_Local.int支払日付 AndAlso m_Local.int支払日付 <= 20241299 Then
            If m_cls社員.所得税控除 = True AndAlso m_cls社員.定額減税しない = False Then
                ' Only employees with income tax deduction who have not opted out and who joined
                ' on or before the start of the range are checked.
                If m_cls社員.入社日付 <= 20240601 Then
                    ' The Then branch is empty, so only 定額減税開始 goes on; any other category stops
                    ' loading.
                    If m_cls社員.定額減税区分 = cls_SLY.EN_定額減税区分CD.e定額減税開始 Then
                    Else
                        MsgBox("定額減税の設定が行われていません。" & vbCrLf &
                               "従業員登録画面を確認してください", vbInformation, "確認 - 給与君")
                        Exit Function
                    End If

                    Dim int定額減税月 As Integer = 0
                    If m_Local.int給与種別 = EN_給与種別.en賞与 Then
                        ' A bonus in this range first needs the salary check; the message names
                        ' the month held in int定額減税月.
                        If Is給与Check(m_Local.int支払日付, int社員No, int定額減税月) = False Then
                            MsgBox("定額減税処理のため、" & int定額減税月 & "月分の給与計算を先に行ってください。", vbInformation, "確認")
                            Exit Function
                        End If
                    End If
                    txt_所得税減税額.Visible = True
                    txt_定額減税残額.Visible = True

                    Set_定額減税(int社員No)
                    m_Local.bln定額減税対象者 = True        '対象者
                End If
            End If
        End If

        ' Notice only; loading continues.
        If m_cls社員.退職日付 Then
            Call MessageBox.Show("退職日付が入力されています。" & vbCrLf & "社会保険料控除額をご確認ください。",
                                 "確認 - 給与君", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

        '2021年以降はひとり親を指定しない場合は特別の寡婦チェックのみ
        If m_Local.int給与年 >= 2021 Then
            ' Warning only; loading continues with the stored category.
            If m_cls社員.寡婦区分 = cls_従業員.EN_寡婦区分.e特別の寡婦 Then
                MsgBox("寡婦区分が「特別の寡婦」に設定されています。「寡婦」または「ひとり親」に変更してください",
                       MsgBoxStyle.Information, "寡婦区分の設定をお願いします")
            End If
        End If

        With m_cls社員
            txt_社員番号.Value = .社員番号
            lbl_氏名.Text = .社員氏名
            lbl_所属.Text = m_cls社員.Item("部署名").ToString
            lbl_所属.Tag = m_cls社員.Item("部署CD").ToString
        End With
        ' The employee number is locked once an employee is loaded.
        txt_社員番号.Enabled = False
        lbl_雇用保険免除.Visible = False
        ' The exemption is reset before it is worked out again below.
        m_Local.bln雇用保険料免除 = False

        If m_cls会社.保険料徴収方法 = cls_SLY会社.EN_保険料徴収方法.e当月徴収 Then
            Dim dt徴収月 As Date
            ' When premiums are collected in the same month, pay months 1 to 3 belong to the
            ' previous year's April, e.g. 2020/3 gives 2019/4/1. A bonus (給与月 21 and up) goes by the
            ' month of its payment date.
            If m_Local.int給与月 < 4 OrElse (m_Local.int給与種別 = EN_給与種別.en賞与 AndAlso (m_Local.int支払日付 \ 100) Mod 100 < 4) Then
                dt徴収月 = CDate(m_Local.int給与年 - 1 & "/4/1")
            Else
                dt徴収月 = CDate(m_Local.int給与年 & "/4/1")
            End If

            '2020.4以降は後締のみ
            If Val(m_Local.int給与年 & m_Local.int給与月.ToString("00")) <= 202003 Then
                If m_clsICF.ValEx(m_cls社員.Item("生年月日").ToString) > 0 Then
                    Dim dt生年月日 As Date = CDate(Format(m_clsICF.ValEx(m_cls社員.Item("生年月日").ToString), "0000/00/00"))
                    ' Age is counted in whole years at dt徴収月; an age of 64 or more sets both the
                    ' label and the flag.
                    If m_clsICF.Get_年齢(dt生年月日, cls_PelnotraCommonFunction.EN_年齢.年齢_歳のみ, dt徴収月) >= 64 Then
                        lbl_雇用保険免除.Visible = True
                        m_Local.bln雇用保険料免除 = True
                    End If
                End If
            End If
        Else
            Dim dt徴収月 As Date
            ' With later collection, pay month 4 also counts toward the previous year's April; a bonus,
            ' whose premiums come from itself, goes by its payment date as above.
            If m_Local.int給与月 < 5 OrElse (m_Local.int給与種別 = EN_給与種別.en賞与 AndAlso (m_Local.int支払日付 \ 100) Mod 100 < 4) Then
                dt徴収月 = CDate(m_Local.int給与年 - 1 & "/4/1")
            Else
                dt徴収月 = CDate(m_Local.int給与年 & "/4/1")
            End If

            '2020.5以降は後締未対応
            If Val(m_Local.int給与年 & m_Local.int給与月.ToString("00")) <= 202004 Then
                If m_clsICF.ValEx(m_cls社員.Item("生年月日").ToString) > 0 Then
                    Dim dt生年月日 As Date = CDate(Format(m_clsICF.ValEx(m_cls社員.Item("生年月日").ToString), "0000/00/00"))
                    If m_clsICF.Get_年齢(dt生年月日, cls_PelnotraCommonFunction.EN_年齢.年齢_歳のみ, dt徴収月) >= 64 Then
                        lbl_雇用保険免除.Visible = True
                        m_Local.bln雇用保険料免除 = True
                    End If
                End If
            End If
        End If

        If m_Local.int給与種別 = EN_給与種別.en給与 Then
            ' The string is converted implicitly to a Date for the Japanese era format.
            Dim DTM As Date = m_Local.int給与年 & "/" & m_Local.int給与月 & "/1"
            btn_入力種別.Text = m_clsICF.WarekiFormat(DTM, "gggyy年M月") & "：給与"
        Else
            Dim DTM As Date = m_Local.int給与年 & "/1/1"
            ' Bonus months start at 21, so subtracting 20 gives the bonus number, with 21 shown as
            ' 1.
            btn_入力種別.Text = m_clsICF.WarekiFormat(DTM, "gggyy年") & "：賞与(" & m_Local.int給与月 - 20 & ")"
        End If

        Dim bln事業所按分 As Boolean = False
        ' The total is the stored count plus the result of Get_扶養人数, which is called with bln事業所按分
        ' set to False.
        m_Local.int扶養人数 = CInt(Val(m_cls社員.Item("扶養等人数").ToString) + Get_扶養人数(bln事業所按分))
        txt_扶養人数.Value = m_Local.int扶養人数

        Set_従業員 = True

    End Function

    ''' <summary>
    ''' True for a December salary when 年末調整方法CD is 1, or for a bonus when the code is 3 and the
    ''' bonus is the latest valid one (給与区分 2) of the year.
    ''' </summary>
    Private Function Is年調Data表示() As Boolean
        Is年調Data表示 = False
        If m_Local.int給与種別 = EN_給与種別.en給与 Then
            If m_cls会社.Item("年末調整方法CD") = 1 AndAlso m_Local.int給与月 = 12 Then
                Is年調Data表示 = True
            End If
        Else
            If m_cls会社.Item("年末調整方法CD") = 3 Then
                Dim strSQL As String
                strSQL = " SELECT MAX(給与月) AS 給与月 FROM M_05_給与 "
                strSQL = strSQL & " WHERE "
                strSQL = strSQL & " 会社CD=" & m_Local.int会社CD
                strSQL = strSQL & " AND 給与年=" & m_Local.int給与年
                strSQL = strSQL & " AND 有効FLG=0"
                strSQL = strSQL & " AND 給与区分=2"
                Dim ds As DataSet = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")
                If ds.Tables(0).Rows.Count > 0 Then
                    ' True only when the highest bonus month stored for the year equals the
                    ' current one.
                    If ds.Tables(0).Rows(0).Item("給与月") = m_Local.int給与月 Then
                        Is年調Data表示 = True
                    End If
                End If
                ds.Dispose()
                ds = Nothing
            End If
        End If
    End Function

End Class
