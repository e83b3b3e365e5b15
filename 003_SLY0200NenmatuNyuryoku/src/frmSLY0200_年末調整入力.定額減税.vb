' Manages the prior-job retirement date day list and the 定額減税 inputs on the year-end adjustment
' form. Changing the retirement month rebuilds the day combo for that year and month. The enabling
' checkbox and each of the three 定額減税 inputs call Set_定額減税2024 and then Calc_合計. Those calls are
' skipped while m_Local.blnDataLoad is True, so values loaded from storage are kept as they are.
Partial Public Class frmSLY0200_年末調整入力
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナで必要です。

#Region "イベント"

    Private Sub cmb_前職退職日付_月_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmb_前職退職日付_月.SelectedIndexChanged

        ' Nothing is selected while the combo is being cleared or rebound, so there is no month to
        ' read.
        If Me.cmb_前職退職日付_月.SelectedItem Is Nothing Then Exit Sub


        Dim iMonth As Integer = CInt(CType(Me.cmb_前職退職日付_月.SelectedItem, GrapeCity.Win.Input.Interop.ClassicListItemBase).Value)
        Dim iYear As Integer = CType(Me.cmb_前職退職日付_年.SelectedValue, Integer)
        ' The day list is rebuilt only when both year and month are above zero; otherwise the
        ' current day list stays as it is.
        If iYear > 0 And iMonth > 0 Then

            Me.cmb_前職退職日付_日.Clear()

            Dim ds As New DataSet
            ds.Tables.Add()
            ds.Tables(0).Columns.Add("名称", Type.GetType("System.String"))
            ds.Tables(0).Columns.Add("値", Type.GetType("System.Int32"))
            ' Row 0 is the unset entry, so each day's value equals its day number.
            ds.Tables(0).Rows.Add(New Object() {"（未設定）", 0})
            '選択されている年月の日数を求める
            Dim SelectDayCount As Integer = DateTime.DaysInMonth(iYear, iMonth)

            '選択された月の日をコンボボックスに登録
            For i As Integer = 1 To SelectDayCount
                ' Converts to full-width digits, so 5 is shown as "５日".
                ds.Tables(0).Rows.Add(New Object() {StrConv(i.ToString, VbStrConv.Wide, 0) & "日", i})
            Next

            '日を設定するコンボボックス
            Me.cmb_前職退職日付_日.DataSource = ds.Tables(0)
            Me.cmb_前職退職日付_日.DisplayMember = "名称"
            Me.cmb_前職退職日付_日.ValueMember = "値"

            ds.Dispose()
            ds = Nothing

        End If
    End Sub
#End Region

#Region "関数"

    Private Sub chk_年末定額減税実行_CheckedChanged(sender As Object, e As EventArgs) Handles chk_年末定額減税実行.CheckedChanged
        ' The group's Enabled state follows the checkbox even during data load, before the load
        ' check.
        If chk_年末定額減税実行.Checked = True Then
            grp_定額減税.Enabled = True
        Else
            grp_定額減税.Enabled = False
        End If

        '処理中はスルー
        If m_Local.blnDataLoad = True Then
            Exit Sub
        End If

        If chk_年末定額減税実行.Checked = True Then
            grp_定額減税.Enabled = True
            ' Setting the three inputs here fires their own handlers, so the recalculation can run
            ' several times before the final calls below.
            Call Set_定額減税2024_初期値()

        Else
            grp_定額減税.Enabled = False
            chk_本人定額減税対象者.Checked = False
            Chk_定額減税配偶者.Checked = False
            txt_扶養親族定額減税対象人数.Value = 0

        End If

        Call Set_定額減税2024()
        Call Calc_合計()
    End Sub

    Private Sub chk_本人定額減税対象者_CheckedChanged(sender As Object, e As EventArgs) Handles chk_本人定額減税対象者.CheckedChanged
        '処理中はスルー
        If m_Local.blnDataLoad = True Then Exit Sub

        Call Set_定額減税2024()
        Call Calc_合計()
    End Sub

    Private Sub Chk_定額減税配偶者_CheckedChanged(sender As Object, e As EventArgs) Handles Chk_定額減税配偶者.CheckedChanged
        '処理中はスルー
        If m_Local.blnDataLoad = True Then Exit Sub

        Call Set_定額減税2024()
        Call Calc_合計()
    End Sub

    Private Sub txt_扶養親族定額減税対象人数_ValueChanged(sender As Object, e As EventArgs) Handles txt_扶養親族定額減税対象人数.ValueChanged
        '処理中はスルー
        If m_Local.blnDataLoad = True Then Exit Sub

        Call Set_定額減税2024()
        Call Calc_合計()

    End Sub

    Private Sub Set_定額減税2024_初期値()
        Dim iNum As Integer = 0
        Dim cls_As As New cls_従業員

        With cls_As
            .ConnectionString = m_Local.strConnectionString
            .会社CD = m_Local.int会社CD
            ' If the employee cannot be read, no input is changed.
            If cls_As.Read(CInt(Me.txt_社員番号.Value)) = False Then Exit Sub
        End With

        chk_本人定額減税対象者.Checked = True
        If cls_As.is配偶者(Now()) = True Then
            Chk_定額減税配偶者.Checked = True
            ' With a spouse, one is subtracted from the dependent count, so 3 becomes 2. Without a
            ' spouse, the spouse checkbox is left as it is.
            iNum = cls_As.Get_扶養人数(Now()) - 1
        Else
            iNum = cls_As.Get_扶養人数(Now())
        End If
        txt_扶養親族定額減税対象人数.Value = iNum

    End Sub

    Private Sub txt_小規模企業控除_ValueChanged(sender As Object, e As EventArgs)

    End Sub
#End Region

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes sure the base Dispose runs even if disposing the components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
