Partial Public Class frmSLY0100_給与入力
    Inherits System.Windows.Forms.Form

#Region "プロパティ"
    ''' <summary>接続文字列（呼び出し元から）</summary>
    Public WriteOnly Property ConectionString As String
        Set(value As String)
            m_Local.strConnectionString = value
        End Set
    End Property

    ''' <summary>会社CD（呼び出し元から）</summary>
    Public WriteOnly Property 会社CD As Integer
        Set(value As Integer)
            m_Local.int会社CD = value
        End Set
    End Property

    ''' <summary>給与種別（呼び出し元から。渡さない時は給与）</summary>
    Friend WriteOnly Property 給与種別 As EN_給与種別
        Set(value As EN_給与種別)
            m_Local.int給与種別 = value
        End Set
    End Property
#End Region

    ''' <summary>閉じる前に変更の登録を確認する</summary>
    Private Sub frmSLY0100_給与入力_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' The save prompt appears only when the change flag is set and the form was started in the
        ' 通常版 mode; any other mode closes without asking.
        If m_Local.blnChangeFlg = True And m_Local.enm起動 = cls_SLY会社.EN_起動PARAM.通常版 Then
            If MessageBox.Show("入力内容が変更されています。登録しますか？", "確認 - 給与君",
                               MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
                ' If saving fails, the close is cancelled so the unsaved entries stay on screen.
                If Save_給与() = False Then e.Cancel = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' 定額減税期間の賞与：支払日までに支払う給与（6月以降）の計算が済んでいるか。
    ''' 済んでいない月を int月 に返す。
    ''' </summary>
    Private Function Is給与Check(int支払日付 As Integer, int社員No As Integer, ByRef int月 As Integer) As Boolean
        ' The query takes only the latest salary run from June on that is paid on or before the
        ' given date, and counts this employee's undeleted type-0 records for that run, matched on
        ' 年月 as year*100+month (2024 and 7 give 202407).
        Dim strSQL As String = "SELECT TOP 1 M_05_給与.給与月, (SELECT COUNT(*) FROM D_10_給与 WHERE D_10_給与.会社CD=@会社CD"
        strSQL &= " AND D_10_給与.年月=@給与年*100+M_05_給与.給与月 AND D_10_給与.種別=0 AND D_10_給与.社員No=@社員No AND D_10_給与.削除済FLG=0) AS 件数"
        strSQL &= " FROM M_05_給与 WHERE 会社CD=@会社CD AND 給与年=@給与年 AND 給与区分=1 AND 給与月>=6 AND 有効FLG=0 AND 削除済FLG=0"
        strSQL &= " AND 支払日<=@支払日 ORDER BY 支払日 DESC"
        Dim dt As New DataTable
        Using cn As New System.Data.SqlClient.SqlConnection(m_Local.strConnectionString)
            Dim da As New System.Data.SqlClient.SqlDataAdapter(strSQL, cn)
            da.SelectCommand.Parameters.AddWithValue("@会社CD", m_Local.int会社CD)
            da.SelectCommand.Parameters.AddWithValue("@給与年", m_Local.int給与年)
            da.SelectCommand.Parameters.AddWithValue("@社員No", int社員No)
            da.SelectCommand.Parameters.AddWithValue("@支払日", int支払日付)
            da.Fill(dt)
        End Using
        ' When no such run exists, there is nothing to check, so the result is True and int月 is
        ' left unchanged.
        If dt.Rows.Count = 0 Then Return True
        int月 = CInt(dt.Rows(0)("給与月"))
        ' False means that run has no record yet, and int月 then names its month.
        Return CInt(dt.Rows(0)("件数")) > 0
    End Function

    ''' <summary>定額減税の年額と月ごとの減税額（D_20_定額減税）を m_Local に読む</summary>
    Private Sub Set_定額減税(int社員No As Integer)
        Dim dsMonth As New DataSet
        Dim dt20 As New DataTable
        Using cn As New System.Data.SqlClient.SqlConnection(m_Local.strConnectionString)
            ' This reads months 6–12 and the 21–23 rows in pay-date order, with zero placeholder
            ' columns that are filled from D_20 below.
            Dim da As New System.Data.SqlClient.SqlDataAdapter("SELECT 給与年 AS 年, 給与月 AS 月, 支払日, 0 AS 減税額, 0 AS 減税残額, '' AS 摘要 FROM M_05_給与" &
                " WHERE 会社CD=@会社CD AND 給与年=@給与年 AND 有効FLG=0 AND 削除済FLG=0 AND ((給与月 BETWEEN 6 AND 12) OR (給与月 BETWEEN 21 AND 23))" &
                " ORDER BY 支払日, 給与月", cn)
            da.SelectCommand.Parameters.AddWithValue("@会社CD", m_Local.int会社CD)
            da.SelectCommand.Parameters.AddWithValue("@給与年", m_Local.int給与年)
            da.Fill(dsMonth, "t_Tmp")
            da = New System.Data.SqlClient.SqlDataAdapter("SELECT * FROM D_20_定額減税 WHERE 対象年=@給与年 AND 会社CD=@会社CD AND 社員No=@社員No", cn)
            da.SelectCommand.Parameters.AddWithValue("@会社CD", m_Local.int会社CD)
            da.SelectCommand.Parameters.AddWithValue("@給与年", m_Local.int給与年)
            da.SelectCommand.Parameters.AddWithValue("@社員No", int社員No)
            da.Fill(dt20)
        End Using
        ' With no D_20 row, the yearly amount stays 0 and every month keeps zero amounts.
        m_Local.int定額減税額 = 0
        If dt20.Rows.Count > 0 Then
            ' The yearly amount is what is left plus what the months have used.
            m_Local.int定額減税額 = Val(dt20.Rows(0)("定額減税残額").ToString)
            For Each Row As DataRow In dsMonth.Tables(0).Rows
                ' Column names are built from the month, so month 7 reads 定額減税7 and 定額減税残7. D_20
                ' needs a column for every listed month, or the lookup throws.
                Row("減税額") = Val(dt20.Rows(0)("定額減税" & Row("月")).ToString)
                Row("減税残額") = Val(dt20.Rows(0)("定額減税残" & Row("月")).ToString)
                ' For example, a remainder of 10000 plus monthly amounts of 30000 and 0 gives a
                ' yearly amount of 40000.
                m_Local.int定額減税額 += Row("減税額")
            Next
        End If
        m_Local.ds定額減税 = dsMonth
    End Sub

    ''' <summary>所得税が変わったら、この月の定額減税額と残額を出す</summary>
    Private Sub txt_控除7_ValueChanged(sender As Object, e As EventArgs) Handles txt_控除7.ValueChanged
        If m_Local.bln定額減税対象者 = False OrElse m_Local.ds定額減税 Is Nothing Then Exit Sub
        Dim int残額 As Integer = m_Local.int定額減税額
        For Each Row As DataRow In m_Local.ds定額減税.Tables(0).Rows
            ' Months are walked in pay-date order, and each one before the current month is
            ' subtracted. If the current month is not in the table, every month is subtracted.
            If Row("月") = m_Local.int給与月 Then Exit For
            int残額 -= Row("減税額")
        Next
        ' Earlier months can use more than the yearly amount, so the remainder is held at 0 rather
        ' than going negative.
        If int残額 < 0 Then int残額 = 0
        ' The reduction is the smaller of the tax and the remainder. With a remainder of 40000 and
        ' a tax of 12000, it is 12000, which leaves 28000 shown.
        txt_所得税減税額.Value = Math.Min(Val(txt_控除7.Value & ""), int残額)
        txt_定額減税残額.Value = int残額 - txt_所得税減税額.Value
    End Sub

    ''' <summary>定額減税の月ごとの控除額を表示する</summary>
    Private Sub btn_定額減税確認_Click(sender As Object, e As EventArgs) Handles btn_定額減税確認.Click
        ' An employee number of 0 means no employee is selected, and the dialog needs one to look
        ' up the amounts.
        If txt_社員番号.Value = 0 Then
            MsgBox("社員を選択してください", MsgBoxStyle.Information, "確認")
            txt_社員番号.Focus()
            Exit Sub
        End If
        Dim frm定額減税確認 As New frmSLY0102_定額減税確認
        With frm定額減税確認
            .MODE = frmSLY0102_定額減税確認.EN_MODE.e金額確認
            .ConectionString = m_Local.strConnectionString
            .会社CD = m_Local.int会社CD
            .給与年 = m_Local.int給与年
            .社員No = txt_社員番号.Value
            .ShowDialog()
        End With
        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here.
        frm定額減税確認.Dispose()
    End Sub

End Class
