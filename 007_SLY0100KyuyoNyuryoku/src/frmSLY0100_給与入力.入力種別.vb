Imports SLY0100_KyuyoNyuryoku.frmSLY0100_給与入力.EN_給与種別

Partial Public Class frmSLY0100_給与入力
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' 給与種別選択処理
    ''' </summary>
    Private Sub btn_入力種別_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_入力種別.Click

        ' The dialog is seeded with the current selection so it opens on the period already in
        ' use.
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
                .Dispose()
                Exit Sub
            End If
            ' The chosen values are read back and become the current selection.
            m_Local.int給与種別 = .給与種別
            m_Local.int給与年 = .給与年
            m_Local.int給与月 = .給与月
            m_Local.int支払日付 = .支払日付
            m_Local.int支払期間開始 = .支払期間開始
            m_Local.int支払期間終了 = .支払期間終了
            .Dispose()

            'ボタン名の書き換え
            If m_Local.int給与種別 = EN_給与種別.en給与 Then
                ' For salary, the period is a calendar month, so the date is built on the 1st of
                ' that month. The month must be 1 to 12 or the conversion throws.
                Dim wk_給与日 As Date = CType(m_Local.int給与年 & "/" & m_Local.int給与月 & "/" & "1", Date)
                btn_入力種別.Text = m_clsICF.WarekiFormat(wk_給与日, "gggyy年M月") & "：給与"
            Else
                ' For bonus, only the year is shown, so the date is fixed at 1 January of that
                ' year.
                Dim wk_給与日 As Date = CType(m_Local.int給与年 & "/" & "1" & "/" & "1", Date)
                ' The bonus number is the month value minus 20. For example, a month value of 21
                ' shows "賞与(1)".
                btn_入力種別.Text = m_clsICF.WarekiFormat(wk_給与日, "gggyy") & "年：賞与(" & m_Local.int給与月 - 20 & ")"
            End If
            ' The form is cleared before the deduction settings and list are reloaded for the new
            ' period.
            Clear_Form()

            With m_cls控除
                .給与種別 = m_Local.int給与種別
                ' If the deduction settings cannot be read for the payment date, End stops the
                ' whole application at once.
                If .READ(m_Local.int支払日付) = False Then
                    End
                End If
            End With


            Set_List()

        End With
    End Sub


End Class
