' A selection form for choosing a salary month or a bonus. Clicking the select button first writes
' each visible row's payment date, aggregation period and title back to M_05_給与 for the company
' and year held in m_Local. It then finds the checked radio button and copies that row's kind,
' month, dates and title into m_Local before closing. Rows 1–12 sit in Grp_給与 and rows 13–16 in
' Grp_賞与. Dates are kept as yyyyMMdd integers, with 0 for a blank or invalid date.
Option Explicit On

Imports GrapeCity.ActiveReports

Partial Class frmSLY0501_給与種別選択
    Inherits System.Windows.Forms.Form

    Friend WithEvents Grp_賞与 As System.Windows.Forms.GroupBox

    ''' <summary>
    ''' Per-form state filled by the select button; Init must run first, because strMSG is Nothing
    ''' until it does.
    ''' </summary>
    Private Structure STRUCT_LOCAL
        Dim strConnectionString As String
        Dim int会社CD As Integer
        Dim int給与年 As Integer
        Dim int給与月 As Integer
        Dim int支払日付 As Integer
        Dim int支払期間開始 As Integer
        Dim int支払期間終了 As Integer
        Dim strタイトル As String
        Dim int給与種別 As EN_給与種別
        Dim strMSG() As String

        Public Sub Init()
            ' Gives eleven slots (0 to 10); only index 0 (salary prompt) and index 1 (bonus
            ' prompt) are filled.
            ReDim strMSG(10)
            strMSG(0) = "入力する給与月を選択して、選択ボタンをクリックして下さい"
            strMSG(1) = "入力する賞与を選択して、選択ボタンをクリックして下さい"

        End Sub

    End Structure

    ''' <summary>
    ''' en給与 is 0 and en賞与 is 1.
    ''' </summary>
    Public Enum EN_給与種別
        en給与 = 0
        en賞与
    End Enum

    Private m_Local As STRUCT_LOCAL

    Private m_clsICF As New cls_PelnotraCommonFunction
    Private m_clsCMP As New cls_SLY会社

    Public Sub New()
        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' Runs after the designer setup so the prompt messages exist before any handler uses them.
        m_Local.Init()
    End Sub

    Private Sub btn_選択_Click(sender As Object, e As EventArgs) Handles btn_選択.Click
        Dim int選択種別 As Integer = -1
        Dim obj As Object

        Dim int表示順位 As Integer = 0
        Dim grp As New GroupBox

        ' Every control in a row shares the suffix i, so opt_種別14 and dte_支払日14 belong to the same
        ' bonus row.
        For i As Integer = 1 To 16 Step 1
            If i < 13 Then
                grp = Me.Grp_給与
            Else
                grp = Me.Grp_賞与
            End If

            ' Hidden rows are skipped, so only months shown on screen are written back.
            If grp.Controls("opt_種別" & i).Visible Then
                Dim strSQL As String
                strSQL = " UPDATE M_05_給与 SET "
                If IsDate(DirectCast(grp.Controls("dte_支払日" & i), GrapeCity.Win.Input.Interop.Date).Text) Then
                    strSQL += "支払日=" & DirectCast(grp.Controls("dte_支払日" & i), GrapeCity.Win.Input.Interop.Date).Value.ToString("yyyyMMdd") & ","
                Else
                    strSQL += "支払日=0,"
                End If
                If i < 13 Then
                    If IsDate(DirectCast(grp.Controls("dte_集計開始" & i), GrapeCity.Win.Input.Interop.Date).Text) Then
                        strSQL += "給与集計期間開始=" & DirectCast(grp.Controls("dte_集計開始" & i), GrapeCity.Win.Input.Interop.Date).Value.ToString("yyyyMMdd") & ","
                    Else
                        strSQL += "給与集計期間開始=0,"
                    End If

                    If IsDate(DirectCast(Me.Grp_給与.Controls("dte_集計終了" & i), GrapeCity.Win.Input.Interop.Date).Text) Then
                        strSQL += "給与集計期間終了=" & DirectCast(grp.Controls("dte_集計終了" & i), GrapeCity.Win.Input.Interop.Date).Value.ToString("yyyyMMdd") & ","
                    Else
                        strSQL += "給与集計期間終了=0,"
                    End If
                Else

                    ' Bonus rows have no aggregation period, so both columns are stored as 0.
                    strSQL += "給与集計期間開始=0,"
                    strSQL += "給与集計期間終了=0,"
                End If

                ' Doubling single quotes keeps a title that contains an apostrophe inside the SQL
                ' string literal.
                strSQL += "支払タイトル='" & Replace(DirectCast(grp.Controls("txt_タイトル" & i), GrapeCity.Win.Input.Interop.Edit).Text, "'", "''") & "'"


                strSQL += " WHERE "
                strSQL += "     会社CD=" & m_Local.int会社CD
                strSQL += " AND 給与年=" & m_Local.int給与年
                ' The row is matched by the radio button's Tag, not by i, so each Tag must hold
                ' the month value stored in the table.
                strSQL &= " AND 給与月=" & grp.Controls("opt_種別" & i).Tag

                Call m_clsICF.ExecQuery(strSQL)
            End If
        Next

        ' The salary group is scanned first, and the first visible checked radio button wins.
        For Each obj In Me.Grp_給与.Controls
            If obj.GetType Is GetType(System.Windows.Forms.RadioButton) Then
                If obj.Visible Then
                    If obj.Checked Then
                        int選択種別 = Val(obj.Tag)

                        ' The row number comes from the name suffix, so opt_種別3 gives 3.
                        If obj.name.ToString.LastIndexOf("opt_種別") > -1 Then
                            '表示順位を使う
                            int表示順位 = Val(obj.name.ToString.Replace("opt_種別", ""))
                        End If
                        ' If no suffix was found, the Tag value is used as the row number.
                        If int表示順位 = 0 Then int表示順位 = int選択種別
                        Exit For
                    End If
                End If
            End If
        Next

        If int選択種別 = -1 Then
            For Each obj In Me.Grp_賞与.Controls
                If obj.GetType Is GetType(System.Windows.Forms.RadioButton) Then
                    If obj.Visible Then
                        If obj.Checked Then
                            int選択種別 = Val(obj.Tag)
                            ' The row number is the last two characters of the name, so opt_種別13
                            ' gives 13; this relies on bonus rows having two-digit numbers.
                            int表示順位 = Val(Strings.Right(obj.name, 2))
                            Exit For
                        End If
                    End If
                End If
            Next
        End If

        If int選択種別 > -1 Then
            ' Tag values below 13 are treated as a salary month; larger values are treated as a
            ' bonus.
            If int選択種別 < 13 Then
                m_Local.int給与種別 = EN_給与種別.en給与
                m_Local.int給与月 = int選択種別
                ' The yyyyMMdd string, or "0", is converted implicitly to Integer on assignment.
                m_Local.int支払日付 = If(IsDate(DirectCast(Me.Grp_給与.Controls("dte_支払日" & int表示順位), GrapeCity.Win.Input.Interop.Date).Text), DirectCast(Me.Grp_給与.Controls("dte_支払日" & int表示順位), GrapeCity.Win.Input.Interop.Date).Value.ToString("yyyyMMdd"), "0")
                m_Local.int支払期間開始 = If(IsDate(DirectCast(Me.Grp_給与.Controls("dte_集計開始" & int表示順位), GrapeCity.Win.Input.Interop.Date).Text), DirectCast(Me.Grp_給与.Controls("dte_集計開始" & int表示順位), GrapeCity.Win.Input.Interop.Date).Value.ToString("yyyyMMdd"), "0")
                m_Local.int支払期間終了 = If(IsDate(DirectCast(Me.Grp_給与.Controls("dte_集計終了" & int表示順位), GrapeCity.Win.Input.Interop.Date).Text), DirectCast(Me.Grp_給与.Controls("dte_集計終了" & int表示順位), GrapeCity.Win.Input.Interop.Date).Value.ToString("yyyyMMdd"), "0")
                m_Local.strタイトル = DirectCast(Me.Grp_給与.Controls("txt_タイトル" & int表示順位), GrapeCity.Win.Input.Interop.Edit).Text
            Else
                m_Local.int給与種別 = EN_給与種別.en賞与
                m_Local.int給与月 = int選択種別
                If IsDate(DirectCast(Me.Grp_賞与.Controls("dte_支払日" & int表示順位), GrapeCity.Win.Input.Interop.Date).Text) Then
                    m_Local.int支払日付 = DirectCast(Me.Grp_賞与.Controls("dte_支払日" & int表示順位), GrapeCity.Win.Input.Interop.Date).Value.ToString("yyyyMMdd")
                Else
                    ' Only a message is shown here, so int支払日付 keeps its earlier value and the
                    ' form still closes.
                    MsgBox("支払日付が入力されていません。賞与入力画面で入力してください", MsgBoxStyle.Information, "確認")
                End If
                m_Local.int支払期間開始 = 0
                m_Local.int支払期間終了 = 0
                m_Local.strタイトル = DirectCast(Me.Grp_賞与.Controls("txt_タイトル" & int表示順位), GrapeCity.Win.Input.Interop.Edit).Text
            End If
        End If
        ' The form closes even when nothing is checked, and m_Local's selection fields are then
        ' left unchanged.
        Me.Close()
    End Sub
End Class
