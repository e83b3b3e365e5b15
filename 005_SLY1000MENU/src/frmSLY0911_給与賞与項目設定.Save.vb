' Saves the salary and bonus item settings entered on this form into the M_02_ITEM table when the
' register button is clicked. The click handler calls Save_給与賞与項目, which walks the Edit boxes of
' the salary and bonus containers and derives an item category and code from each box name. It
' then stores the 20 taxable/non-taxable combo choices for each side. Every row is written as an
' upsert: IsData_給与賞与項目 looks up the key (category, 見出区分 0, SUB区分 0, ITEMCD), and Update_給与賞与項目 or
' Insert_給与賞与項目 builds and runs the SQL through m_clsICF. After a save the change flag in m_Local
' is cleared.
Option Strict Off
Option Explicit On

Imports GrapeCity.Win.Input.Interop

Partial Public Class frmSLY0911_給与賞与項目設定
    Inherits System.Windows.Forms.Form

    '給与種別
    Private Enum EN_給与種別
        en給与 = 0
        en賞与 = 1
    End Enum
    '
    '　項目名　：　構造体　LOCAL定義
    '
    Private Structure STRUCT_LOCAL
        '
        Dim strConnectionString As String
        '
        Dim strAppName As String
        '会社CD
        Dim int会社CD As Integer
        '給与年
        Dim dte給与年 As Date
        '
        Dim blnChangeFlg As Boolean
        ''起動MODE
        Dim int起動MODE As cls_SLY会社.EN_起動MODE
    End Structure

    '
    '　項目名　：　LOCAL定数宣言
    '
    '
    '　項目名　：　モジュールプライベートオブジェクト定義
    '

    '

#Region "JOB登録"
    '
    '　機能　：　登録処理
    '

    '************************************************************************************************
    '　機能　：　登録
    '　返送値　：　なし
    '　備考　：　
    '************************************************************************************************
    Private Sub btn_登録_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_登録.Click
        '
        Me.Cursor = Cursors.WaitCursor
        '
        If (Save_給与賞与項目()) Then
            ' Shown only when the whole save returned True; the change flag below is cleared
            ' either way.
            MessageBox.Show("登録しました。", "確認 - " & m_Local.strAppName, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
        End If
        '
        'AR(13)-55 SP-201604-004 add 20160426 --E--

        m_Local.blnChangeFlg = False
        '
        Me.Cursor = Cursors.Default
        '
    End Sub
    '
    '機能  :  JOB情報を登録
    '返送値:  True  = 正常
    '         False = 異常
    '備考  :
    Private Function Save_給与賞与項目() As Boolean
        '
        Save_給与賞与項目 = False
        '"t_給与賞与項目" の更新
        If (Check_Input() = False) Then : Exit Function : End If
        '
        Dim ctl As Control
        Dim int入力列 As Integer
        Dim str対象項目 As String

        '給与
        For Each ctl In Me.con_給与.Controls
            ' Only Edit input boxes are saved here; other controls in the container, such as the
            ' tax combo boxes, are skipped and handled by the loops further down.
            If ctl.GetType Is GetType(Edit) Then
                int入力列 = 0
                str対象項目 = ""

                ' The category comes from the box name: a name containing 支給 maps to SLY_K_SIKYU,
                ' and every other Edit box maps to SLY_K_KOUJYO.
                If ctl.Name.IndexOf("支給") >= 0 Then
                    str対象項目 = "SLY_K_SIKYU"
                Else
                    str対象項目 = "SLY_K_KOUJYO"
                End If
                ' The item code is whatever follows the first eight characters of the name; for
                ' txt_給与支給2 the tail is "2", so Val gives 2. Val yields 0 for a non-numeric tail,
                ' so each box name must keep an eight-character prefix followed by its number.
                int入力列 = Val(ctl.Name.Substring(8))
                'Update_給与賞与項目
                If (IsData_給与賞与項目(str対象項目, int入力列)) Then
                    ' The box text becomes both 名称 and 略称 with 処理区分1 = 0; a False result abandons
                    ' the rest of the save and returns False, while rows written before it stay
                    ' written.
                    If (Update_給与賞与項目(str対象項目, int入力列, ctl.Text, 0) = False) Then : Exit Function : End If
                Else
                    If (Insert_給与賞与項目(str対象項目, int入力列, ctl.Text, 0) = False) Then : Exit Function : End If
                End If

            End If
        Next
        '賞与
        For Each ctl In Me.con_賞与.Controls
            ' Same upsert for the bonus container, using SLY_S_SIKYU and SLY_S_KOUJYO and the same
            ' eight-character name prefix rule.
            If ctl.GetType Is GetType(Edit) Then
                int入力列 = 0
                str対象項目 = ""

                If ctl.Name.IndexOf("支給") >= 0 Then
                    str対象項目 = "SLY_S_SIKYU"
                Else
                    str対象項目 = "SLY_S_KOUJYO"
                End If
                int入力列 = Val(ctl.Name.Substring(8))
                'Update_給与賞与項目
                If (IsData_給与賞与項目(str対象項目, int入力列)) Then
                    If (Update_給与賞与項目(str対象項目, int入力列, ctl.Text, 0) = False) Then : Exit Function : End If
                Else
                    If (Insert_給与賞与項目(str対象項目, int入力列, ctl.Text, 0) = False) Then : Exit Function : End If
                End If

            End If
        Next
        '課税・非課税(給与側)
        For iCnt As Integer = 1 To 20
            ' Combo boxes are found by name, cmb_給与課税1 through cmb_給与課税20, so each must exist in
            ' con_給与; a missing one yields Nothing and reading .Text throws.
            Dim strTMP As String = DirectCast(Me.con_給与.Controls("cmb_給与課税" & CType(iCnt, String)), ComboBox).Text
            ' Combo number iCnt is used as the ITEMCD, pairing this combo with the tax-flag row of
            ' the same number.
            Set_非課税情報(strTMP, iCnt, False)
        Next
        '課税・非課税(賞与側)
        For iCnt As Integer = 1 To 20
            ' Same lookup on the bonus side, cmb_賞与課税1 through cmb_賞与課税20 in con_賞与.
            Dim strTMP As String = DirectCast(Me.con_賞与.Controls("cmb_賞与課税" & CType(iCnt, String)), ComboBox).Text
            Set_非課税情報(strTMP, iCnt, True)
        Next
        '
        m_Local.blnChangeFlg = False
        'AR(13)-55 SP-201604-004 add 20160422 --E--
        txt_給与支給2.Focus()
        ' Reached after both Edit loops finished without a False and all 40 tax combos were handed
        ' to Set_非課税情報.
        Save_給与賞与項目 = True
        '

    End Function
    '
    '機能  :  課税・非課税を登録
    '返送値:  True  = 正常
    '         False = 異常
    '備考  :
    Private Function Set_非課税情報(ByVal str課税名 As String, _
                                            ByVal intITEMCD As Integer, ByVal bln賞与 As Boolean) As Boolean
        '
        Dim str_TBL As String = ""
        Dim int_VAL As Integer = 0
        ' Salary and bonus flags are kept under separate categories, SLY_K_TAXFLG_SIKYU and
        ' SLY_S_TAXFLG_SIKYU.
        If bln賞与 = False Then
            str_TBL = "SLY_K_TAXFLG_SIKYU"
        Else
            str_TBL = "SLY_S_TAXFLG_SIKYU"
        End If
        '
        If str課税名 = "非課税" Then
            ' Only the exact text 非課税 stores 1; any other combo text stores 0.
            int_VAL = 1
        Else
            int_VAL = 0
        End If
        '
        'Update_給与賞与項目
        If (IsData_給与賞与項目(str_TBL, intITEMCD)) Then
            ' The fixed name 課税・非課税 goes into 名称 and 略称 and the flag into 処理区分1; for example,
            ' bonus combo 3 set to 非課税 writes SLY_S_TAXFLG_SIKYU, ITEMCD 3, 処理区分1 = 1.
            If (Update_給与賞与項目(str_TBL, intITEMCD, "課税・非課税", int_VAL) = False) Then : Exit Function : End If
        Else
            If (Insert_給与賞与項目(str_TBL, intITEMCD, "課税・非課税", int_VAL) = False) Then : Exit Function : End If
        End If
        ' Reached only when the upsert succeeded; an early exit leaves the default False.
        Set_非課税情報 = True
        '
    End Function
    '
    '　機能　：　対象のデータが存在するかチェックする。
    '　返送値　：　True  = データ有り
    '　　　　　　：　False = データなし
    '　備考　：　True の場合、対象に該当する [給与賞与項目] テーブルレコードが存在する。
    Private Function IsData_給与賞与項目(ByVal strITEM区分 As String, ByVal intITEMCD As Integer) As Boolean
        '
        Dim strSQL As String = String.Empty
        '
        IsData_給与賞与項目 = False
        ' The key checked here (category, 見出区分 0, SUB区分 0, ITEMCD) is the same one Update_給与賞与項目
        ' uses in its WHERE clause, so True means the update will match an existing row.
        strSQL = strSQL & " SELECT ITEMCD "
        strSQL = strSQL & " FROM M_02_ITEM WHERE"
        strSQL = strSQL & "     ITEM区分='" & strITEM区分 & "'"
        strSQL = strSQL & " AND 見出区分=0"
        strSQL = strSQL & " AND SUB区分=0"
        strSQL = strSQL & " AND ITEMCD=" & intITEMCD
        '
        Dim ds As DataSet = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")
        ' Any row count above zero counts as present, so a key that matches several rows still
        ' reports True.
        If ds.Tables(0).Rows.Count > 0 Then IsData_給与賞与項目 = True
        '
        ds.Dispose()
        ds = Nothing
        '
    End Function
    '===================================================================================================
    '   入力チェック
    '===================================================================================================
    '機能  :  入力チェック
    '返送値:  True  = 正常
    '         False = 警告(ｴﾗｰ)有り
    '備考  :
    Private Function Check_Input() As Boolean
        '
        Check_Input = False
        '
        Check_Input = True
        '
    End Function
    '
    '　機能　：　[給与賞与項目] テーブルレコードを追加する
    '　返送値　：　True  = 正常
    '　　　　　　：　False = 異常
    '　備考　：　
    Private Function Insert_給与賞与項目(ByVal strITEM区分 As String, ByVal intITEMCD As Integer, _
                                           ByVal str名称 As String, ByVal int処理区分1 As Integer) As Boolean
        '
        Dim strSQL As String = String.Empty
        '
        Insert_給与賞与項目 = False
        '
        If str名称.Length = 0 Then str名称 = " "
        ' Quotes are doubled so the text stays inside its SQL string literal, for example A'B
        ' becomes A''B; an empty name has already been replaced by one space.
        str名称 = str名称.Replace("'", "''")
        '
        strSQL = strSQL & " INSERT INTO M_02_ITEM ("
        strSQL = strSQL & " ITEM区分,見出区分,SUB区分,ITEMCD,名称,略称,カナ名称,"
        strSQL = strSQL & " 処理区分1,処理区分2,処理区分3,処理区分4,処理区分5,処理区分6,処理区分7,処理区分8,"
        strSQL = strSQL & " 表示順,"
        strSQL = strSQL & " 処理名1,処理名2,処理名3,処理名4,処理名5,処理名6,処理名7,処理名8,"
        strSQL = strSQL & " 表示区分,ITEM_COLOR,割引率,"
        strSQL = strSQL & " 有効FLG,削除済FLG,"
        strSQL = strSQL & "  登録日 , 更新日 , 更新時間)"
        strSQL = strSQL & " VALUES("
        ' The name fills both 名称 and 略称, カナ名称 stays empty, and 見出区分 and SUB区分 are 0 to match the
        ' key IsData_給与賞与項目 looks up.
        strSQL = strSQL & "'" & strITEM区分 & "',0,0," & intITEMCD & ",'" & str名称 & "','" & str名称 & "','',"
        strSQL = strSQL & int処理区分1 & ",0,0,0,0,0,0,0,"
        ' 表示順 is set to the item code, so items sort by their number.
        strSQL = strSQL & intITEMCD & ","
        strSQL = strSQL & "'','','','','','','','',"
        strSQL = strSQL & "0,0,0,"
        strSQL = strSQL & "0,0,"
        ' 登録日 and 更新日 get an unquoted 8-digit yyyyMMdd value and 更新時間 an unquoted 6-digit HHmmss
        ' value.
        strSQL = strSQL & Now.ToString("yyyyMMdd") & "," & Now.ToString("yyyyMMdd") & "," & Now.ToString("HHmmss") & ");"
        '
        Try
            '
            '登録実行
            m_clsICF.ExecQuery(strSQL)
            '
            Insert_給与賞与項目 = True
            '
        Catch ex As Exception
            '
            Throw ex
            '
        Finally
            '
        End Try
        '
    End Function
    '
    '　機能　：　[給与賞与項目] テーブルレコードを更新する
    '　返送値　：　True  = 正常
    '　　　　　　：　False = 異常
    '　備考　：　
    Private Function Update_給与賞与項目(ByVal strITEM区分 As String, ByVal intITEMCD As Integer, _
                                           ByVal str名称 As String, ByVal int処理区分1 As Integer) As Boolean
        '
        Dim strSQL As String = String.Empty
        '
        Update_給与賞与項目 = False
        '
        If str名称.Length = 0 Then str名称 = " "
        str名称 = str名称.Replace("'", "''")
        '
        strSQL = strSQL & " UPDATE M_02_ITEM SET "
        ' Only the name, short name, 処理区分1 and the update stamp change; 登録日, 表示順 and the other
        ' columns keep the values set on insert.
        strSQL = strSQL & " 名称='" & str名称 & "', "
        strSQL = strSQL & " 略称='" & str名称 & "', "
        strSQL = strSQL & " 処理区分1=" & int処理区分1 & ","
        strSQL = strSQL & " 更新日=" & Now.ToString("yyyyMMdd") & ","
        strSQL = strSQL & " 更新時間= " & Now.ToString("HHmmss")
        strSQL = strSQL & " WHERE "
        strSQL = strSQL & "     ITEM区分='" & strITEM区分 & "'"
        strSQL = strSQL & " AND 見出区分=0"
        strSQL = strSQL & " AND SUB区分=0"
        strSQL = strSQL & " AND ITEMCD=" & intITEMCD
        '
        Try
            '
            '登録実行
            m_clsICF.ExecQuery(strSQL)
            '
            Update_給与賞与項目 = True
            '
        Catch ex As Exception
            ' As in Insert_給与賞与項目, an error from ExecQuery is passed up instead of being turned
            ' into False, so the save and the click handler end with that exception.
            Throw ex
        Finally
        End Try
        '
    End Function

#End Region
    Private Sub rdo_賞与支給課税9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RadioButton32_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RadioButton34_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Attached to cmb_給与課税12 but does nothing; combo values are read only at save time.
    ''' </summary>
    Private Sub ComboBox18_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_給与課税12.SelectedIndexChanged

    End Sub

End Class
