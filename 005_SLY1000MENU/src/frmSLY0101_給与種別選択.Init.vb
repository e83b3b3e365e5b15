' Lets the user pick a salary month or a bonus for one company and year, and hands the choice back
' through m_Local and DialogResult. Slots 1–12 sit in Grp_給与 and 13–16 in Grp_賞与; each slot has a
' radio button, a pay date, a title and, for salary only, a collection start and end. The select
' button first writes every visible slot back to M_05_給与 through m_clsICF. Only then does it read
' the checked radio button's slot into m_Local, so edits are saved even when no choice is made.
Partial Public Class frmSLY0101_給与種別選択
    Inherits System.Windows.Forms.Form

#Region "列挙体"
    ''' <summary>
    ''' The numeric values are what m_Local.int給与種別 holds: 0 for a salary month and 1 for a bonus.
    ''' </summary>
    Public Enum EN_給与種別
        en給与 = 0
        en賞与 = 1
    End Enum
#End Region
#Region "メンバー変数"
    ''' <summary>
    ''' Holds the connection, company, year and the selected slot's dates. The dates are kept as
    ''' yyyyMMdd integers, with 0 meaning none.
    ''' </summary>
    Private Structure STRUCT_LOCAL
        Public strConnectionString As String
        Public int会社CD As Integer
        Public int給与年 As Integer
        Public int給与月 As Integer
        Public int支払日付 As Integer
        Public int支払期間開始 As Integer
        Public int支払期間終了 As Integer
        Public strタイトル As String
        Public int給与種別 As EN_給与種別
        Public strMSG() As String
        Public Sub Init()
            ' ReDim makes eleven entries, indexes 0 to 10; only the first two get a prompt here.
            ReDim strMSG(10)
            strMSG(0) = "入力する給与月を選択して、選択ボタンをクリックして下さい"
            strMSG(1) = "入力する賞与を選択して、選択ボタンをクリックして下さい"
        End Sub
    End Structure
    ''' <summary>
    ''' The constructor fills this through Init; the select button overwrites the selection fields
    ''' only when a radio button is checked.
    ''' </summary>
    Private m_Local As STRUCT_LOCAL
    Private m_clsICF As New cls_PelnotraCommonFunction
    Private m_clsCMP As New cls_SLY会社
    Private m_clsLog As New cls_Log
#End Region

#Region "選択ボタン処理"
    Private Sub btn_選択_Click(sender As Object, e As EventArgs) Handles btn_選択.Click
        Dim intSelect As Integer = -1
        Dim ctl As Object
        Dim intIndex As Integer = 0
        Dim grp As New GroupBox
        Dim intNo As Integer
        Dim strSQL As String

        ' Numbers 1 to 16 match the control-name suffixes; 13 and up are looked up in the bonus
        ' group.
        For intNo = 1 To 16
            If intNo <= 12 Then
                grp = Grp_給与
            Else
                grp = Grp_賞与
            End If
            ' Only visible slots are saved; the radio button's visibility stands for the whole
            ' slot.
            If grp.Controls("opt_種別" & CStr(intNo)).Visible Then
                strSQL = " UPDATE M_05_給与 SET "
                ' An empty or invalid date is stored as 0 rather than skipping the column.
                If IsDate(CType(grp.Controls("dte_支払日" & CStr(intNo)), GrapeCity.Win.Input.Interop.Date).Text) Then
                    strSQL = strSQL & "支払日=" & CType(grp.Controls("dte_支払日" & CStr(intNo)), GrapeCity.Win.Input.Interop.Date).Value.ToString("yyyyMMdd") & ","
                Else
                    strSQL &= "支払日=0,"
                End If
                If intNo <= 12 Then
                    If IsDate(CType(grp.Controls("dte_集計開始" & CStr(intNo)), GrapeCity.Win.Input.Interop.Date).Text) Then
                        strSQL = strSQL & "給与集計期間開始=" & CType(grp.Controls("dte_集計開始" & CStr(intNo)), GrapeCity.Win.Input.Interop.Date).Value.ToString("yyyyMMdd") & ","
                    Else
                        strSQL &= "給与集計期間開始=0,"
                    End If
                    If IsDate(CType(grp.Controls("dte_集計終了" & CStr(intNo)), GrapeCity.Win.Input.Interop.Date).Text) Then
                        strSQL = strSQL & "給与集計期間終了=" & CType(grp.Controls("dte_集計終了" & CStr(intNo)), GrapeCity.Win.Input.Interop.Date).Value.ToString("yyyyMMdd") & ","
                    Else
                        strSQL &= "給与集計期間終了=0,"
                    End If
                Else
                    ' Bonus rows have no collection period, so both columns are reset to 0 on
                    ' every save.
                    strSQL &= "給与集計期間開始=0,"
                    strSQL &= "給与集計期間終了=0,"
                End If
                ' Doubling single quotes keeps a title such as O'Neil inside the SQL string
                ' literal.
                strSQL = strSQL & "支払タイトル='" & CType(grp.Controls("txt_タイトル" & CStr(intNo)), GrapeCity.Win.Input.Interop.Edit).Text.Replace("'", "''") & "'"
                strSQL &= " WHERE "
                strSQL = strSQL & "     会社CD=" & CStr(m_Local.int会社CD)
                strSQL = strSQL & " AND 給与年=" & CStr(m_Local.int給与年)
                ' The row key for the month is the radio button's Tag, appended unquoted, not the
                ' loop number.
                strSQL &= " AND 給与月=" & grp.Controls("opt_種別" & CStr(intNo)).Tag
                m_clsICF.ExecQuery(strSQL)
            End If
        Next

        ' The salary group is searched first, and the bonus group only if no salary button is
        ' checked.
        For Each ctl In Grp_給与.Controls
            If ctl.GetType Is GetType(RadioButton) Then
                If ctl.Visible Then
                    If ctl.Checked Then
                        intSelect = CInt(Val(ctl.Tag))
                        ' For opt_種別7 the prefix is removed and Val gives 7, which then selects
                        ' dte_支払日7 and the other slot 7 controls.
                        If ctl.name.ToString().LastIndexOf("opt_種別") > -1 Then intIndex = CInt(Val(ctl.name.ToString().Replace("opt_種別", "")))
                        If intIndex = 0 Then intIndex = intSelect
                        Exit For
                    End If
                End If
            End If
        Next

        If intSelect = -1 Then
            For Each ctl In Grp_賞与.Controls
                If ctl.GetType Is GetType(RadioButton) Then
                    If ctl.Visible Then
                        If ctl.Checked Then
                            intSelect = CInt(Val(ctl.Tag))
                            ' Bonus names carry two-digit suffixes, so opt_種別13 gives 13.
                            intIndex = CInt(Val(Strings.Right(CStr(ctl.name), 2)))
                            Exit For
                        End If
                    End If
                End If
            Next
        End If

        ' If nothing is checked, m_Local is left unchanged and the dialog still closes, reporting
        ' Cancel as a close without a choice does; a choice taken reports OK.
        If intSelect > -1 Then
            ' The Tag value, not the control number, decides between salary and bonus: 12 or less
            ' means salary.
            If intSelect <= 12 Then
                m_Local.int給与種別 = EN_給与種別.en給与
                m_Local.int給与月 = intSelect
                ' Salary dates need only a non-Nothing Value; they are not checked with IsDate the
                ' way bonus dates are.
                m_Local.int支払日付 = If(CType(Grp_給与.Controls("dte_支払日" & CStr(intIndex)), GrapeCity.Win.Input.Interop.Date).Value IsNot Nothing, CInt(CType(Grp_給与.Controls("dte_支払日" & CStr(intIndex)), GrapeCity.Win.Input.Interop.Date).Value.ToString("yyyyMMdd")), 0)
                m_Local.int支払期間開始 = If(CType(Grp_給与.Controls("dte_集計開始" & CStr(intIndex)), GrapeCity.Win.Input.Interop.Date).Value IsNot Nothing, CInt(CType(Grp_給与.Controls("dte_集計開始" & CStr(intIndex)), GrapeCity.Win.Input.Interop.Date).Value.ToString("yyyyMMdd")), 0)
                m_Local.int支払期間終了 = If(CType(Grp_給与.Controls("dte_集計終了" & CStr(intIndex)), GrapeCity.Win.Input.Interop.Date).Value IsNot Nothing, CInt(CType(Grp_給与.Controls("dte_集計終了" & CStr(intIndex)), GrapeCity.Win.Input.Interop.Date).Value.ToString("yyyyMMdd")), 0)
                m_Local.strタイトル = CType(Grp_給与.Controls("txt_タイトル" & CStr(intIndex)), GrapeCity.Win.Input.Interop.Edit).Text
            Else
                m_Local.int給与種別 = EN_給与種別.en賞与
                m_Local.int給与月 = intSelect
                ' A bonus needs a pay date; the date is formatted with slashes so IsDate can check
                ' it.
                If CType(Grp_賞与.Controls("dte_支払日" & CStr(intIndex)), GrapeCity.Win.Input.Interop.Date).Value IsNot Nothing AndAlso IsDate(CType(Grp_賞与.Controls("dte_支払日" & CStr(intIndex)), GrapeCity.Win.Input.Interop.Date).Value.ToString("yyyy/MM/dd")) Then
                    m_Local.int支払日付 = CInt(CType(Grp_賞与.Controls("dte_支払日" & CStr(intIndex)), GrapeCity.Win.Input.Interop.Date).Value.ToString("yyyyMMdd"))
                Else
                    MsgBox("支払日付を入力してください" & vbCrLf & vbCrLf & "入力値：" & CType(Grp_賞与.Controls("dte_支払日" & CStr(intIndex)), GrapeCity.Win.Input.Interop.Date).Text & "[" & CStr(intIndex) & "]", MsgBoxStyle.Information, "確認")
                    ' Leaving here keeps the dialog open, but the UPDATEs above have already run.
                    Exit Sub
                End If
                m_Local.int支払期間開始 = 0
                m_Local.int支払期間終了 = 0
                m_Local.strタイトル = CType(Grp_賞与.Controls("txt_タイトル" & CStr(intIndex)), GrapeCity.Win.Input.Interop.Edit).Text
            End If
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        End If
        Close()
    End Sub
#End Region

    ''' <summary>
    ''' m_Local.Init has to run after InitializeComponent so the prompt messages exist before the
    ''' form is used.
    ''' </summary>
    Sub New()

        ' デザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        m_Local.Init()

    End Sub

    Private Sub dte_支払日12_ValueChanged(sender As Object, e As EventArgs)

    End Sub
End Class
