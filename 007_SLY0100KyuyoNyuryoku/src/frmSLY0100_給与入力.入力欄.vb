' Handles the salary entry form's input fields and keeps its computed totals up to date as the
' user leaves each field. Leaving the employee number field clears the form, loads the employee
' and that month's salary, and recalculates. Leaving an overtime, holiday or late-night time field
' turns hours and minutes into an allowance amount from the employee's unit rate. Calc_合計 derives
' the deduction subtotal, the totals and the net pay. Any text change outside a data load marks
' the record as modified, so the load path must clear that flag afterwards.
Imports cls_PelnotraCommonFunction
Partial Public Class frmSLY0100_給与入力
    Inherits System.Windows.Forms.Form

#Region "共通_イベント"
    '==============================================================================
    '　機能：入力欄LEAVEイベント
    '　引数：sender　：対象オブジェクト
    '        e       ：イベント
    '  戻値：
    '==============================================================================
    Private Sub 入力欄_Leave(sender As Object, e As EventArgs) Handles _
        txt_社員番号.Leave _
            , txt_支給1.Leave _
            , txt_支給10.Leave _
            , txt_支給9.Leave _
            , txt_支給8.Leave _
            , txt_支給7.Leave _
            , txt_支給6.Leave _
            , txt_支給5.Leave _
            , txt_支給4.Leave _
            , txt_支給3.Leave _
            , txt_支給2.Leave _
            , txt_支給18.Leave _
            , txt_支給20.Leave _
            , txt_支給19.Leave _
            , txt_支給17.Leave _
            , txt_支給16.Leave _
            , txt_支給15.Leave _
            , txt_支給14.Leave _
            , txt_支給13.Leave _
            , txt_支給12.Leave _
            , txt_支給11.Leave _
            , txt_控除20.Leave _
            , txt_控除19.Leave _
            , txt_控除18.Leave _
            , txt_控除17.Leave _
            , txt_控除16.Leave _
            , txt_控除15.Leave _
            , txt_控除14.Leave _
            , txt_控除13.Leave _
            , txt_控除12.Leave _
            , txt_控除11.Leave _
            , txt_控除10.Leave _
            , txt_控除9.Leave _
            , txt_控除8.Leave _
            , txt_控除7.Leave _
            , txt_控除6.Leave _
            , txt_控除5.Leave _
            , txt_控除4.Leave _
            , txt_控除3.Leave _
            , txt_控除2.Leave _
            , txt_控除1.Leave _
            , txt_合計8.Leave _
            , txt_合計7.Leave _
            , txt_合計6.Leave _
            , txt_合計5.Leave _
            , txt_合計4.Leave _
            , txt_合計3.Leave _
            , txt_合計2.Leave _
            , txt_合計1.Leave _
            , txt_有休残.Leave _
            , txt_欠勤.Leave _
            , txt_有休.Leave _
            , txt_特休.Leave _
            , txt_休出.Leave _
            , txt_出勤.Leave _
            , dte_遅早分.Leave _
            , dte_休日出勤分.Leave _
            , dte_時間外分.Leave _
            , dte_出勤分.Leave _
            , dte_深夜出勤分.Leave _
            , txt_年末調整還付金.Leave _
            , txt_年末調整徴収金.Leave _
            , txt_深夜出勤時.Leave _
            , txt_休日出勤時.Leave _
            , txt_時間外時.Leave
        ' Runs for every handled control, including the totals and attendance fields that have no
        ' branch below, so leaving any of them only updates the help label.
        Show_FocusMessage(ENUM_IN_HELP._NULL)

        Dim _lngWork As Integer
        Dim _curWork1 As Decimal
        Dim _curWork2 As Decimal

        ' The sender is late-bound, so its Name is matched against each control's Name to choose a
        ' branch.
        Select Case sender.name
            Case txt_社員番号.Name
                ' Val reads the leading digits, so blank or non-numeric text gives 0 and skips the
                ' reload, leaving the current form as it is.
                _lngWork = Val(sender.text)
                If 0 < _lngWork Then
                    ' The form is cleared before loading, so if Set_従業員 fails the fields stay
                    ' empty and Calc_合計 then works on empty values.
                    Call Clear_Form()
                    If Set_従業員(_lngWork) = True Then
                        ' The period key is the year followed by the month padded to two digits,
                        ' so month 3 becomes "03".
                        Call Set_給与(_lngWork _
                            , m_Local.int給与年 & Format(m_Local.int給与月, "00"), True)
                    End If
                    ' Totals are recomputed after loading because Calc_合計 writes into handled
                    ' fields. Those writes can raise TextChanged, which sets the change flag, so
                    ' the flag is reset on the next line to show the loaded record as unmodified.
                    Call Calc_合計()
                    m_Local.blnChangeFlg = False
                End If

            Case txt_支給1.Name _
                , txt_支給2.Name _
                , txt_支給3.Name _
                , txt_支給4.Name _
                , txt_支給5.Name _
                , txt_支給6.Name _
                , txt_支給7.Name _
                , txt_支給8.Name _
                , txt_支給9.Name _
                , txt_支給10.Name _
                , txt_支給11.Name _
                , txt_支給12.Name _
                , txt_支給13.Name _
                , txt_支給14.Name _
                , txt_支給15.Name _
                , txt_支給16.Name _
                , txt_支給17.Name _
                , txt_支給18.Name _
                , txt_支給19.Name _
                , txt_支給20.Name
                ' Changing any payment amount can move the taxable subtotal, the totals and the
                ' net pay, so everything is recomputed.
                Call Calc_合計()

            Case txt_控除1.Name _
                , txt_控除2.Name _
                , txt_控除3.Name _
                , txt_控除4.Name _
                , txt_控除5.Name _
                , txt_控除6.Name _
                , txt_控除7.Name _
                , txt_控除8.Name _
                , txt_控除9.Name _
                , txt_控除10.Name _
                , txt_控除11.Name _
                , txt_控除12.Name _
                , txt_控除13.Name _
                , txt_控除14.Name _
                , txt_控除15.Name _
                , txt_控除16.Name _
                , txt_控除17.Name _
                , txt_控除18.Name _
                , txt_控除19.Name _
                , txt_控除20.Name
                ' Deduction items 1 to 4 feed 控除5 and the others feed the deduction total, so
                ' every deduction change needs a full recalculation.
                Call Calc_合計()

            Case txt_年末調整還付金.Name _
                , txt_年末調整徴収金.Name
                ' These two amounts change net pay only while both fields are visible. See the
                ' check in Calc_合計.
                Call Calc_合計()

            Case txt_時間外時.Name _
                , dte_時間外分.Name

                ' A rate that is zero, negative or not numeric skips the calculation and leaves
                ' 支給2 unchanged.
                If m_clsICF.ValEx(m_cls社員.Item("時間外単価").ToString) > 0 Then
                    _curWork1 = Me.txt_時間外時.Value
                    If Not dte_時間外分.Value Is Nothing Then
                        ' Only the Minute part of the time control is used. For example, 2 hours
                        ' and 30 minutes gives 2 + 30/60 = 2.5 hours.
                        _curWork1 = _curWork1 + dte_時間外分.Value.Minute / 60
                    End If
                    ' The hours are multiplied by the rate and rounded half up. For example, 2.5 ×
                    ' 1,200 = 3,000 goes into 支給2.
                    Me.txt_支給2.Value = m_clsICF.Calc_端数処理( _
                        _curWork1 * m_cls社員.Item("時間外単価"), 端数処理.四捨五入)
                End If

            Case txt_休日出勤時.Name _
                , dte_休日出勤分.Name
                ' Unlike the overtime and late-night branches, any exception here is caught and
                ' shown in a message box instead of leaving the handler.
                Try
                    If m_clsICF.ValEx(m_cls社員.Item("休日出勤単価").ToString) > 0 Then
                        _curWork2 = Me.txt_休日出勤時.Value
                        If Not dte_休日出勤分.Value Is Nothing Then
                            _curWork2 = _curWork2 + dte_休日出勤分.Value.Minute / 60
                        End If
                        ' The holiday allowance goes into 支給3, using the same hours-times-rate
                        ' rounding as overtime.
                        Me.txt_支給3.Value = m_clsICF.Calc_端数処理( _
                            _curWork2 * m_cls社員.Item("休日出勤単価"), 端数処理.四捨五入)
                    End If
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Information, "エラー：入力欄_Leave(txt_休日出勤時、dte_休日出勤分)")
                End Try

            Case txt_深夜出勤時.Name _
                , dte_深夜出勤分.Name
                ' The late-night allowance goes into 支給4. It reuses _curWork2, which is safe
                ' because only one branch runs per event.
                If m_clsICF.ValEx(m_cls社員.Item("深夜単価").ToString) > 0 Then
                    _curWork2 = Me.txt_深夜出勤時.Value
                    If Not dte_深夜出勤分.Value Is Nothing Then
                        _curWork2 = _curWork2 + dte_深夜出勤分.Value.Minute / 60
                    End If
                    Me.txt_支給4.Value = m_clsICF.Calc_端数処理( _
                        _curWork2 * m_cls社員.Item("深夜単価"), 端数処理.四捨五入)
                End If
        End Select
    End Sub

    '==============================================================================
    '　機能：入力欄CHANGEDイベント
    '　引数：sender　：対象オブジェクト
    '        e       ：イベント
    '  戻値：
    '==============================================================================
    Private Sub 入力欄_Changed(sender As Object, e As EventArgs) Handles _
        txt_社員番号.TextChanged _
            , txt_支給1.TextChanged _
            , txt_支給10.TextChanged _
            , txt_支給9.TextChanged _
            , txt_支給8.TextChanged _
            , txt_支給7.TextChanged _
            , txt_支給6.TextChanged _
            , txt_支給5.TextChanged _
            , txt_支給4.TextChanged _
            , txt_支給3.TextChanged _
            , txt_支給2.TextChanged _
            , txt_支給18.TextChanged _
            , txt_支給20.TextChanged _
            , txt_支給19.TextChanged _
            , txt_支給17.TextChanged _
            , txt_支給16.TextChanged _
            , txt_支給15.TextChanged _
            , txt_支給14.TextChanged _
            , txt_支給13.TextChanged _
            , txt_支給12.TextChanged _
            , txt_支給11.TextChanged _
            , txt_控除20.TextChanged _
            , txt_控除19.TextChanged _
            , txt_控除18.TextChanged _
            , txt_控除17.TextChanged _
            , txt_控除16.TextChanged _
            , txt_控除15.TextChanged _
            , txt_控除14.TextChanged _
            , txt_控除13.TextChanged _
            , txt_控除12.TextChanged _
            , txt_控除11.TextChanged _
            , txt_控除10.TextChanged _
            , txt_控除9.TextChanged _
            , txt_控除8.TextChanged _
            , txt_控除7.TextChanged _
            , txt_控除6.TextChanged _
            , txt_控除5.TextChanged _
            , txt_控除4.TextChanged _
            , txt_控除3.TextChanged _
            , txt_控除2.TextChanged _
            , txt_控除1.TextChanged _
            , txt_合計8.TextChanged _
            , txt_合計7.TextChanged _
            , txt_合計6.TextChanged _
            , txt_合計5.TextChanged _
            , txt_合計4.TextChanged _
            , txt_合計3.TextChanged _
            , txt_合計2.TextChanged _
            , txt_合計1.TextChanged _
            , txt_有休残.TextChanged _
            , txt_欠勤.TextChanged _
            , txt_有休.TextChanged _
            , txt_特休.TextChanged _
            , txt_休出.TextChanged _
            , txt_出勤.TextChanged _
            , dte_遅早分.TextChanged _
            , dte_休日出勤分.TextChanged _
            , dte_時間外分.TextChanged _
            , dte_出勤分.TextChanged

        ' Changes made while data is loading are not treated as user edits.
        If m_Local.blnDataLoad Then Exit Sub
        m_Local.blnChangeFlg = True     '変更有りに設定

        ' No control needs its own handling yet, so every sender only sets the flag above.
        Select Case sender.name
            Case Else
        End Select

    End Sub

    '==============================================================================
    '　機能：入力欄GOTFOCUSイベント
    '　引数：sender　：対象オブジェクト
    '        e       ：イベント
    '  戻値：
    '==============================================================================
    Private Sub 入力欄_GotFocus(sender As Object, e As EventArgs) Handles _
            txt_社員番号.GotFocus
        ' Focus changes during a load are ignored. No control has a branch yet.
        If m_Local.blnDataLoad Then Exit Sub

        Select Case sender.name
            Case Else
        End Select

    End Sub

#End Region

#Region "キー操作_イベント"
#End Region


#Region "住宅用_イベント"
#End Region

#Region "共通_ロジック"
    '==============================================================================
    '　機能：ヘルプメッセージ
    '　引数：CtrlName　：コントロール名
    '　戻値：
    '==============================================================================
    Private Sub Show_FocusMessage(CtrlName As String)

        ' If no case matches, the message stays empty and the label is cleared.
        Dim _strMSG As String = ""
        Select Case CtrlName
            ' The employee number is matched by control name, while the other cases are matched
            ' against ENUM_IN_HELP members, so callers may pass either kind of key.
            Case txt_社員番号.Name
                _strMSG = "社員番号を入力もしくは左一覧より選択してください。"
            Case ENUM_IN_HELP._会社カナ名称
                _strMSG = "会社カナ名称を入力してください"
            Case ENUM_IN_HELP._会社郵便番号
                _strMSG = "郵便番号を入力してください"
            Case ENUM_IN_HELP._会社住所1
                _strMSG = "住所1を入力してください"
            Case ENUM_IN_HELP._会社住所2
                _strMSG = "住所2を入力してください"
            Case ENUM_IN_HELP._会社住所3
                _strMSG = "住所3を入力してください"
            Case ENUM_IN_HELP._会社電話番号
                _strMSG = "電話番号を入力してください"
            Case ENUM_IN_HELP._会社FAX番号
                _strMSG = "FAXを入力してください"
            Case ENUM_IN_HELP._会社メールアドレス
                _strMSG = "メールアドレスを入力してください"
            Case ENUM_IN_HELP._代表者名
                _strMSG = "代表者名を入力してください"
            Case ENUM_IN_HELP._ＳＭＴＰサーバー
                _strMSG = "SMTPサーバーを入力してください"
            Case ENUM_IN_HELP._ＳＭＴＰユーザーID
                _strMSG = "SMTPユーザーIDを入力してください"
            Case ENUM_IN_HELP._ＳＭＴＰパスワード
                _strMSG = "SMTPパスワードを入力してください"
            Case ENUM_IN_HELP._POPサーバーアドレス
                _strMSG = "POPサーバーを入力してください"
            Case ENUM_IN_HELP._POPユーザーID
                _strMSG = "POPユーザーIDを入力してください"
            Case ENUM_IN_HELP._POPパスワード
                _strMSG = "POPパスワードを入力してください"
        End Select
        ' The label is written even when nothing matched, so each call replaces the previous help
        ' text.
        Me.lbl_Message.Text = _strMSG

    End Sub

    '==============================================================================
    '　機能：合計項目などを再計算
    '　引数：
    '　戻値：
    '==============================================================================
    Private Sub Calc_合計()

        ' 控除5 is the subtotal of deduction items 1 to 4. Both later totals depend on it, so it is
        ' computed first.
        Me.txt_控除5.Value = Me.txt_控除1.Value _
            + Me.txt_控除2.Value + Me.txt_控除3.Value _
            + Me.txt_控除4.Value

        Dim _lng支給合計 As Integer = 0
        ' 合計1, the gross pay, is the sum of all 20 payment items whatever their Tag. For example,
        ' 250,000 + 30,000 + 20,000 = 300,000.
        _lng支給合計 = Me.txt_支給1.Value + Me.txt_支給2.Value _
         + Me.txt_支給3.Value + Me.txt_支給4.Value + Me.txt_支給5.Value _
         + Me.txt_支給6.Value + Me.txt_支給7.Value + Me.txt_支給8.Value _
         + Me.txt_支給9.Value + Me.txt_支給10.Value + Me.txt_支給11.Value _
         + Me.txt_支給12.Value + Me.txt_支給13.Value + Me.txt_支給14.Value _
         + Me.txt_支給15.Value + Me.txt_支給16.Value + Me.txt_支給17.Value _
         + Me.txt_支給18.Value + Me.txt_支給19.Value + Me.txt_支給20.Value
        txt_合計1.Value = _lng支給合計

        Dim _int支給合計 As Integer = 0
        For i As Integer = 1 To 20
            ' Each control is looked up by name ("txt_支給1" to "txt_支給20") inside con. Only items
            ' whose Tag is 0 count toward this subtotal, so items with another Tag add to gross
            ' pay but not here.
            If CType(con.Controls("txt_支給" & i), GrapeCity.Win.Input.Interop.Number).Tag = 0 Then
                _int支給合計 = _int支給合計 + CType(con.Controls("txt_支給" & i), GrapeCity.Win.Input.Interop.Number).Value
            End If
        Next
        ' 控除6 is the Tag-0 payment subtotal minus 控除5. For example, 280,000 − 40,000 = 240,000.
        Me.txt_控除6.Value = _int支給合計 - Me.txt_控除5.Value

        Dim _int控除合計 As Integer = 0
        ' The deduction total counts 控除5 in place of items 1 to 4, so they are not counted twice.
        ' It also leaves out 控除6, which is a derived base and not a deduction.
        _int控除合計 = Me.txt_控除5.Value + Me.txt_控除7.Value _
            + Me.txt_控除8.Value + Me.txt_控除9.Value _
            + Me.txt_控除10.Value + Me.txt_控除11.Value _
            + Me.txt_控除12.Value + Me.txt_控除13.Value _
            + Me.txt_控除14.Value + Me.txt_控除15.Value _
            + Me.txt_控除16.Value + Me.txt_控除17.Value _
            + Me.txt_控除18.Value + Me.txt_控除19.Value _
            + Me.txt_控除20.Value
        txt_合計2.Value = _int控除合計
        ' Net pay is gross pay minus total deductions. For example, 300,000 − 50,000 = 250,000.
        txt_合計3.Value = _lng支給合計 - _int控除合計

        '２０１５．１１．１２
        '年調還付金と年末調整徴収金を合計に加算する処理を追記
        If Me.txt_年末調整還付金.Visible = True And Me.txt_年末調整徴収金.Visible = True Then
            ' The refund is added and the collection subtracted only when both fields are visible.
            ' For example, 250,000 + 8,000 − 0 gives 258,000.
            txt_合計3.Value = Me.txt_合計3.Value + Me.txt_年末調整還付金.Value - Me.txt_年末調整徴収金.Value
        End If

        ' The payment method code decides which field gets the net pay. Code 1 fills 合計6 and any
        ' other code fills 合計4. The field not chosen is not cleared here.
        If m_clsICF.ValEx(m_cls社員("給与支払方法CD")) = 1 Then
            txt_合計6.Value = Me.txt_合計3.Value
        Else
            txt_合計4.Value = Me.txt_合計3.Value
        End If


    End Sub

#End Region

#Region "住宅用_ロジック"
#End Region

End Class
