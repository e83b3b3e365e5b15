' Provides the salary-entry form's lookup of an employee's taxable amount, copying of the previous
' month's salary, launching of the staff master program and counting of extra deduction items from
' the current employee record. State comes from m_Local (company code, pay year and month,
' unsaved-change flag) and the shared m_cls社員, m_cls控除 and m_clsICF objects. The copy handler uses
' Set_給与 to load data, then Calc_合計 to refresh totals.
Imports GrapeCity.Win.Editors
Imports GrapeCity.Win.Input
Imports System.Data
Imports System.Diagnostics
Imports GrapeCity.Win.Editors.Fields

Partial Public Class frmSLY0100_給与入力
    Inherits System.Windows.Forms.Form

#Region "変数"


#End Region

#Region "列挙(定数)"
    ''' <summary>
    ''' Matches the 種別 column; the taxable-amount query reads en給与 (0) rows only.
    ''' </summary>
    Private Enum EN_給与種別
        en給与 = 0
        en賞与 = 1
    End Enum

    Private Enum EN_年末調整方法
        e何もしない = 0
        e給与で調整 = 1
        e給与賞与とは別 = 2
        e賞与で調整 = 3
    End Enum

    Private Enum EN_従業員Col
        e社員No = 0
        e社員名 = 1
        e状態 = 2
    End Enum

    ''' <summary>
    ''' Employee status codes; Get_扶養人数 treats every value other than 99 (eいない) as present.
    ''' </summary>
    Private Enum EN_配偶者控除
        e一般控除対象 = 1
        e老人控除対象 = 2
        e控除対象外 = 3
        eいない = 99
    End Enum
#End Region
#Region "構造体"
    Private Structure STRUCT_LOCAL
        Public strConnectionString As String

        Public int会社CD As Integer

        Public blnChangeFlg As Boolean
        Public blnDataLoad As Boolean

        Public int給与年 As Integer
        Public int給与月 As Integer
        Public int支払日付 As Integer
        Public int支払期間開始 As Integer
        Public int支払期間終了 As Integer
        Public strタイトル As String
        Public int給与種別 As EN_給与種別

        Public enm起動 As cls_SLY会社.EN_起動PARAM

        Public int扶養人数 As Integer
        Public bln雇用保険料免除 As Boolean
    End Structure

#End Region

#Region "関数"
    ''' <summary>
    ''' Returns 0 when no salary row matches the company, month and employee. Val's result is stored
    ''' in an Integer, so a fractional amount is rounded before the Decimal conversion.
    ''' </summary>
    Private Function Get_課税対象額(int社員No As Integer, int年月 As Integer) As Decimal
        Dim strSQL As String
        Dim dsDAT As DataSet
        Dim intRETU As Integer
        strSQL = String.Empty
        intRETU = 0
        strSQL = strSQL & " SELECT "
        strSQL = strSQL & " D_10_給与_控除.課税対象額"
        strSQL = strSQL & " FROM D_10_給与_控除"
        strSQL = strSQL & " WHERE"
        strSQL = strSQL & "     D_10_給与_控除.会社CD=" & m_Local.int会社CD
        strSQL = strSQL & " AND D_10_給与_控除.年月=" & int年月
        strSQL = strSQL & " AND D_10_給与_控除.種別=" & EN_給与種別.en給与
        strSQL = strSQL & " AND D_10_給与_控除.社員No=" & int社員No
        dsDAT = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")
        If dsDAT.Tables(0).Rows.Count > 0 Then
            intRETU = Val(dsDAT.Tables(0).Rows(0).Item("課税対象額"))
        End If
        dsDAT.Dispose()
        dsDAT = Nothing
        Return CDec(intRETU)
    End Function
#End Region

#Region "イベント"
    Private Sub btn_Copy_Click(sender As Object, e As System.EventArgs) Handles btn_Copy.Click
        Dim dtsho As Date
        Dim dtpre As Date
        Dim intSYA As Integer
        Dim int前月控除反映日 As Integer

        If m_Local.blnChangeFlg Then '変更フラグがたっている場合
            If MsgBox("データが変更されています。破棄してよろしいですか？", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "前月データコピーの確認") = MsgBoxResult.No Then
                Exit Sub
            End If
        End If

        ' First day of the pay month; for month 5 this is the 1st of month 5, and dtpre becomes
        ' the 1st of month 4.
        dtsho = CDate(m_Local.int給与年 & "/" & m_Local.int給与月 & "/1")

        intSYA = txt_社員番号.Value
        If intSYA = 0 Then
            MsgBox("社員を選択してください", MsgBoxStyle.Information, "確認")
            txt_社員番号.Focus()
            Exit Sub
        Else
            ' Yields an yyyyMMdd integer that is later compared with the previous month's first
            ' day.
            int前月控除反映日 = m_cls控除.Get_適用年月日(Integer.Parse(dtsho.ToString("yyyyMMdd")), CType(-1, cls_ConstData.EN_計算率種別))
        End If

        dtpre = dtsho.AddMonths(-1)
        If Set_給与(intSYA, dtpre.ToString("yyyyMM"), False) Then
            Calc_合計()
            ' A rate date in month 5 is later than the 1st of month 4, so the copied deductions
            ' were computed at older rates and must be recalculated.
            If int前月控除反映日 > Integer.Parse(dtpre.ToString("yyyyMMdd")) Then
                MessageBox.Show("保険率・所得税率が変わっています。" & vbNewLine & "控除計算ボタンを押して再計算をしてください。", "確認", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        Else
            MsgBox("前月データがありません", MsgBoxStyle.Information, "確認")
        End If
    End Sub

    Private Sub btn_取消_Click(sender As Object, e As System.EventArgs) Handles btn_取消.Click
        Call Clear_Form()
    End Sub

    Private Sub btn_従業員_Click(sender As Object, e As System.EventArgs) Handles btn_従業員.Click
        If txt_社員番号.TextLength > 0 Then
            If MsgBox("入力中の入力値はクリアされます。よろしいですか?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "確認 - 給与君") = MsgBoxResult.No Then
                Exit Sub
            End If
        End If

        Call Clear_Form()

        Dim pr As Process = Nothing
        Try
            pr = New Process
            With pr
                .StartInfo.Arguments = m_Local.enm起動
                .StartInfo.FileName = "SLY9100_StaffMaster.exe"
                .EnableRaisingEvents = True
                .Start()
                ' Blocks this form until the staff master exits, so focus returns only after any
                ' edits made there.
                .WaitForExit()
            End With

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If pr IsNot Nothing Then pr.Dispose()
        End Try

        txt_社員番号.Focus()
    End Sub

    ''' <summary>
    ''' Adds one each for disability, widow and working-student codes other than 99, plus one for
    ''' spouse disability only when the spouse code is 1 or 2. Example: disability 1, widow 99,
    ''' student 99, spouse 2 with spouse disability 1 gives 2; spouse 3 gives 1.
    ''' </summary>
    Private Function Get_扶養人数() As Integer
        Get_扶養人数 = 0

        If m_clsICF.ValEx(m_cls社員("障害者区分CD")) <> EN_配偶者控除.eいない Then
            Get_扶養人数 = Get_扶養人数 + 1
        End If

        If m_clsICF.ValEx(m_cls社員("寡婦区分CD")) <> EN_配偶者控除.eいない Then
            Get_扶養人数 = Get_扶養人数 + 1
        End If

        If m_clsICF.ValEx(m_cls社員("勤労学生区分CD")) <> EN_配偶者控除.eいない Then
            Get_扶養人数 = Get_扶養人数 + 1
        End If

        Select Case m_clsICF.ValEx(m_cls社員("配偶者区分CD"))
            Case EN_配偶者控除.e一般控除対象, EN_配偶者控除.e老人控除対象
                If m_clsICF.ValEx(m_cls社員("配偶者障害区分CD")) <> EN_配偶者控除.eいない Then
                    Get_扶養人数 = Get_扶養人数 + 1
                End If
        End Select

    End Function

#End Region

    Private Sub dte_時間外分_ValueChanged(sender As Object, e As System.EventArgs) Handles dte_時間外分.ValueChanged

    End Sub
End Class
