''' <summary>
''' メニュー：帳票（賃金台帳 0550、社員一覧賃金台帳 0551、現金支給金種一覧表 0560、銀行振込一覧表 0561）のボタン
''' </summary>
Partial Class frmSLY0000_MENU

    Private WithEvents btn_賃金台帳 As New Button With {.Name = "btn_賃金台帳", .Text = "賃金台帳", .Size = New Size(200, 40)}
    Private WithEvents btn_社員一覧賃金台帳 As New Button With {.Name = "btn_社員一覧賃金台帳", .Text = "社員一覧賃金台帳", .Size = New Size(200, 40)}
    Private WithEvents btn_現金支給金種一覧表 As New Button With {.Name = "btn_現金支給金種一覧表", .Text = "現金支給金種一覧表", .Size = New Size(200, 40)}
    Friend WithEvents btn_銀行振込一覧表 As New Button With {.Name = "btn_銀行振込一覧表", .Text = "銀行振込一覧表", .Size = New Size(200, 40)}

    Private Sub frmSLY0000_MENU_Reports_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        pnl_ボタン.Controls.AddRange(New Control() {btn_賃金台帳, btn_社員一覧賃金台帳, btn_現金支給金種一覧表, btn_銀行振込一覧表})
        ' Moves the close button to the last index of the panel's control collection, so it
        ' follows the four report buttons added just above.
        pnl_ボタン.Controls.SetChildIndex(btn_閉じる, pnl_ボタン.Controls.Count - 1)
        ' The panel and the form's client area grow by the same 92, so the space around the panel
        ' stays the same.
        pnl_ボタン.Height += 92
        Me.ClientSize = New Size(Me.ClientSize.Width, Me.ClientSize.Height + 92)
    End Sub

    '賃金台帳（印刷年・社員番号）
    Private Sub btn_賃金台帳_Click(sender As Object, e As EventArgs) Handles btn_賃金台帳.Click
        ' Commits the typed employee number before it is tested, so a number typed but not yet
        ' applied still counts.
        Set_入力値()
        ' An employee number of 0 stops here with a message, before any printing.
        If num_社員No.Value = 0 Then
            MsgBox("社員を選択してください", vbInformation, "確認")
            num_社員No.Focus()
            Exit Sub
        End If
        ' Only the year and the employee number are passed; the month is not used for this report.
        Print_賃金台帳(m_Local.strConnectionString, m_Local.int会社CD, num_年.Value, num_社員No.Value)
    End Sub

    ''' <summary>
    ''' One handler serves three buttons, and sender picks the report.
    ''' </summary>
    Private Sub btn_月別帳票_Click(sender As Object, e As EventArgs) Handles btn_社員一覧賃金台帳.Click, btn_現金支給金種一覧表.Click, btn_銀行振込一覧表.Click
        Set_入力値()
        '給与・賞与の選択（frmSLY0101）
        Dim frm As New frmSLY0101_給与種別選択
        With frm
            .ConectionString = m_Local.strConnectionString
            .会社CD = m_Local.int会社CD
            .給与年 = num_年.Value
            .給与月 = num_月.Value
            .給与種別 = 給与種別
            ' The report then uses the year, month and kind read back from frm after it closes, so
            ' changes made in the dialog replace the menu values.
            .ShowDialog()
        End With
        If sender Is btn_社員一覧賃金台帳 Then
            Print_社員一覧賃金台帳(m_Local.strConnectionString, m_Local.int会社CD, frm.給与年, frm.給与月, frm.給与種別, 0)
        ElseIf sender Is btn_現金支給金種一覧表 Then
            Print_現金支給金種一覧表(m_Local.strConnectionString, m_Local.int会社CD, frm.給与年, frm.給与月, frm.給与種別)
        Else
            Print_銀行振込一覧表(m_Local.strConnectionString, m_Local.int会社CD, frm.給与年, frm.給与月, frm.給与種別)
        End If
    End Sub

End Class
