' Prepares and opens the pay entry screen. It builds the database connection string, stops if
' another process with the same name is already running, and loads the company record. It then
' takes the pay year, month and type from the first command-line argument or from defaults, and
' has a modal selection dialog confirm them. Next it loads deduction settings, captions and resets
' the input fields, and fills the employee grid with a per-employee entry mark. m_Local carries
' these working values and the loading and change flags between the methods.
Option Explicit On

Partial Public Class frmSLY0100_給与入力
    Inherits System.Windows.Forms.Form


    Private Sub frmSLY0100_給与入力_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The first three characters of the system directory are its drive root, so the database
        ' folder becomes that root plus pellalin\給与.
        Dim cls As String = System.Environment.SystemDirectory.Substring(0, 3)
        Dim str_path = cls + "pellalin\給与"
        Dim str_name = "\Salary.mdb"
        ' The %PATH% token in CN_CONNECTION is replaced by the full file path, so every later
        ' reader built from m_Local.strConnectionString opens the same Salary.mdb.
        m_Local.strConnectionString = CN_CONNECTION.Replace("%PATH%", str_path + str_name)

        ' すでに起動されている給与入力の数を取得
        Dim i As Integer
        ' The returned array includes the current process, so UBound is 0 when this is the only
        ' copy and 1 or more when another copy is running.
        Dim myProcesses() As Process = Process.GetProcessesByName(Process.GetCurrentProcess().ProcessName)
        i = UBound(myProcesses)

        If i > 0 Then
            MessageBox.Show("給与入力は既に起動されています", "確認 - 給与君", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ' Close alone would only close the form, so End follows to stop the application before
            ' anything else loads.
            Me.Close()
            End
        End If

        ' The loading flag stays True until Set_List has filled the grid, where it is reset
        ' together with the change flag.
        m_Local.blnDataLoad = True

        ' Log files go to the same folder as the database.
        m_clsLog.FilePath = str_path

        With m_clsICF
            .SetRegionToLabel(lbl_Message)
            .ConectionString = m_Local.strConnectionString
        End With

        ' 会社情報取得
        With m_cls会社
            .ConnectionString = m_Local.strConnectionString
            ' If no company record can be read for int会社CD, the application ends without showing
            ' the form.
            If .Read(m_Local.int会社CD) = False Then
                MsgBox("会社情報が設定されていません。", MsgBoxStyle.Information, "起動できません")
                End
            End If
        End With


        Dim frmSelectDialog As frmSLY0101_給与種別選択

        ' The first argument is positional: characters 1-4 are the year, 5-6 the month, 7 the pay
        ' type, and an optional 8th is the start mode. With fewer than 7 characters the values are
        ' left as they were, and non-numeric characters make CInt throw.
        If My.Application.CommandLineArgs.Count >= 1 Then
            'パラメータあり
            If My.Application.CommandLineArgs(0).Length >= 7 Then
                m_Local.int給与年 = CInt(My.Application.CommandLineArgs(0).Substring(0, 4))
                m_Local.int給与月 = CInt(My.Application.CommandLineArgs(0).Substring(4, 2))
                m_Local.int給与種別 = CInt(My.Application.CommandLineArgs(0).Substring(6, 1))
            End If
            If My.Application.CommandLineArgs(0).Length >= 8 Then
                '起動パラメータ追加
                m_Local.enm起動 = CInt(My.Application.CommandLineArgs(0).Substring(7, 1))
            End If
        Else
            'パラメータなし
            m_Local.int給与年 = System.DateTime.Now.AddMonths(-1).ToString("yyyy")
            m_Local.int給与月 = System.DateTime.Now.AddMonths(-1).ToString("MM")
            m_Local.int給与種別 = EN_給与種別.en給与
            '起動パラメータ追加
            m_Local.enm起動 = cls_SLY会社.EN_起動PARAM.通常版
        End If

        ' The dialog is shown modally, and afterwards all its properties are copied back. The
        ' payment date and payment period are obtained only here, and the deduction read below
        ' depends on them.
        frmSelectDialog = New frmSLY0101_給与種別選択
        With frmSelectDialog
            .ConectionString = m_Local.strConnectionString
            .会社CD = m_Local.int会社CD
            .給与年 = m_Local.int給与年
            .給与月 = m_Local.int給与月
            .給与種別 = m_Local.int給与種別
            .ShowDialog()
            m_Local.int給与種別 = .給与種別
            m_Local.int給与年 = .給与年
            m_Local.int給与月 = .給与月
            m_Local.int支払日付 = .支払日付
            m_Local.int支払期間開始 = .支払期間開始
            m_Local.int支払期間終了 = .支払期間終了
        End With


        With m_cls控除
            .ConectionString = m_Local.strConnectionString
            .給与種別 = m_Local.int給与種別
            ' Deduction settings are read for the chosen type and payment date; if the read fails,
            ' the application ends.
            If .READ(m_Local.int支払日付) = False Then
                End
            End If
        End With

        With m_cls社員
            .ConnectionString = m_Local.strConnectionString
            .会社CD = m_Local.int会社CD
        End With

        ' Init_Form and Set_List both use the year, month and type fixed above, so they must run
        ' after the dialog.
        Init_Form()

        Clear_Form()

        Set_List()

        m_Local.blnDataLoad = False
        m_Local.blnChangeFlg = False

        '起動区分追加
        If m_Local.enm起動 = cls_SLY会社.EN_起動PARAM.期限切版 Then
            btn_登録.Enabled = False
            btn_Copy.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Sets captions and the title for salary or bonus mode. In bonus mode it hides the copy and
    ''' employee buttons and the employee-entry message.
    ''' </summary>
    Private Sub Init_Form()
        Set_項目()

        If m_Local.int給与種別 = EN_給与種別.en給与 Then
            Me.Text = "給与入力 - 給与君"
        Else
            Me.Text = "賞与入力 - 給与君"
            btn_Copy.Visible = False
            btn_従業員.Visible = False
            lbl_従業員入力Msg.Visible = False
        End If

        If m_Local.int給与種別 = EN_給与種別.en給与 Then
            Dim wk_date As Date
            ' The year/month/1 string is implicitly converted to a Date so WarekiFormat can render
            ' it in Japanese era notation.
            wk_date = CStr(m_Local.int給与年) + "/" + CStr(m_Local.int給与月) + "/1"
            btn_入力種別.Text = m_clsICF.WarekiFormat(wk_date, "gggyy年M月") + "：給与"
        Else
            Dim wk_date As Date
            wk_date = CStr(m_Local.int給与年) + "/1/1"
            ' For bonuses the stored month minus 20 is shown as the bonus number; for example, a
            ' month value of 21 displays as 賞与(1).
            btn_入力種別.Text = m_clsICF.WarekiFormat(wk_date, "gggyy") + "年：賞与(" + CStr(m_Local.int給与月 - 20) + ")"
        End If

        ' MinorRevision is padded to two digits; for example, Major 3 and MinorRevision 5 append
        ' -給与入力Version 3.05.
        Me.Text = Me.Text + String.Format("-給与入力Version {0}.{1:00}", My.Application.Info.Version.Major, My.Application.Info.Version.MinorRevision)


    End Sub


    ''' <summary>
    ''' Only active rows with SUB区分 and 見出区分 at 0 are read. Each row's ITEMCD picks the control, so
    ''' an ITEMCD with no matching txt_支給, txt_控除 or txt_合計 control has nothing to caption.
    ''' </summary>
    Private Sub Set_項目()
        '***************************************************************************************************
        ' 処理概要： 出勤簿項目を設定する
        '***************************************************************************************************
        Dim query As String = String.Empty
        Dim oDs As DataSet
        Dim i As Integer
        Dim ctlname As String
        Dim strMSG As String        '文字用

        query = String.Empty
        query = query & " SELECT * FROM M_02_ITEM WHERE "
        If m_Local.int給与種別 = EN_給与種別.en給与 Then
            query = query & "     ITEM区分 IN('SLY_K_SIKYU','SLY_K_KOUJYO','SLY_K_KEI')"
        Else
            query = query & "     ITEM区分 IN('SLY_S_SIKYU','SLY_S_KOUJYO','SLY_S_KEI')"
        End If
        query = query & " AND SUB区分=0 AND 見出区分=0 AND 有効FLG=0 AND 削除済FLG=0"
        oDs = m_clsICF.GetQueryDataSet(query, "t_Tmp")
        For i = 0 To oDs.Tables(0).Rows.Count - 1
            With oDs.Tables(0).Rows(i)
                ' An empty name becomes a full-width space so the caption is never blank.
                strMSG = CStr(IIf(.Item("名称").ToString.Length = 0, "　", .Item("名称").ToString))
                ' For example, a SIKYU row with ITEMCD 3 captions txt_支給3; any ITEM区分 other than
                ' the SIKYU and KOUJYO kinds falls through to the 合計 controls.
                If .Item("ITEM区分").ToString = "SLY_K_SIKYU" Or .Item("ITEM区分").ToString = "SLY_S_SIKYU" Then
                    ctlname = "txt_支給" & .Item("ITEMCD").ToString
                    con.SetCaptionText(con.Controls(ctlname), strMSG)
                ElseIf .Item("ITEM区分").ToString = "SLY_K_KOUJYO" Or .Item("ITEM区分").ToString = "SLY_S_KOUJYO" Then
                    ctlname = "txt_控除" & .Item("ITEMCD").ToString
                    con.SetCaptionText(con.Controls(ctlname), strMSG)
                Else
                    ctlname = "txt_合計" & .Item("ITEMCD").ToString
                    con.SetCaptionText(con.Controls(ctlname), strMSG)
                End If

            End With
        Next

        ' A second pass stores each payment item's 処理区分1 in the Tag of its 支給 control, which must
        ' be a GrapeCity Number control for the cast to succeed.
        query = " SELECT ITEMCD,処理区分1 FROM M_02_ITEM WHERE "
        If m_Local.int給与種別 = EN_給与種別.en給与 Then
            query = query & "     ITEM区分 ='SLY_K_TAXFLG_SIKYU'"
        Else
            query = query & "     ITEM区分 ='SLY_S_TAXFLG_SIKYU'"
        End If
        query = query & " AND SUB区分=0 AND 見出区分=0 AND 有効FLG=0 AND 削除済FLG=0"
        oDs = m_clsICF.GetQueryDataSet(query, "t_Tmp")
        For i = 0 To oDs.Tables(0).Rows.Count - 1
            With oDs.Tables(0).Rows(i)
                ctlname = "txt_支給" & .Item("ITEMCD").ToString
                CType(con.Controls(ctlname), GrapeCity.Win.Input.Interop.Number).Tag = .Item("処理区分1").ToString
            End With
        Next
    End Sub

    ''' <summary>
    ''' Resets every input to its empty state and clears the change flag, so a freshly cleared
    ''' screen counts as unchanged.
    ''' </summary>
    Private Sub Clear_Form()
        Call Show_FocusMessage("")

        lbl_Message.Text = ""

        lbl_所属.Text = ""
        txt_社員番号.Clear()
        lbl_氏名.Text = ""
        txt_社員番号.Enabled = True

        txt_出勤.Value = 0
        txt_休出.Value = 0
        txt_特休.Value = 0
        txt_有休.Value = 0
        txt_欠勤.Value = 0
        txt_有休残.Value = 0
        num_出勤時.Value = 0
        ' The minute fields are cleared first and then given the text 00分, so they show zero
        ' minutes rather than blank.
        dte_出勤分.Clear()
        dte_出勤分.Text = "00分"
        num_遅早時.Value = 0
        dte_遅早分.Clear()
        dte_遅早分.Text = "00分"
        txt_時間外時.Value = 0
        dte_時間外分.Clear()
        dte_時間外分.Text = "00分"
        txt_休日出勤時.Value = 0
        dte_休日出勤分.Clear()
        dte_休日出勤分.Text = "00分"
        txt_深夜出勤時.Value = 0
        dte_深夜出勤分.Clear()
        dte_深夜出勤分.Text = "00分"

        txt_支給1.Clear()
        txt_支給2.Clear()
        txt_支給3.Clear()
        txt_支給4.Clear()
        txt_支給5.Clear()
        txt_支給6.Clear()
        txt_支給7.Clear()
        txt_支給8.Clear()
        txt_支給9.Clear()
        txt_支給10.Clear()
        txt_支給11.Clear()
        txt_支給12.Clear()
        txt_支給13.Clear()
        txt_支給14.Clear()
        txt_支給15.Clear()
        txt_支給16.Clear()
        txt_支給17.Clear()
        txt_支給18.Clear()
        txt_支給19.Clear()
        txt_支給20.Clear()

        txt_控除1.Clear()
        txt_控除2.Clear()
        txt_控除3.Clear()
        txt_控除4.Clear()
        txt_控除5.Clear()
        txt_控除6.Clear()
        txt_控除7.Clear()
        txt_控除8.Clear()
        txt_控除9.Clear()
        txt_控除10.Clear()
        txt_控除11.Clear()
        txt_控除12.Clear()
        txt_控除13.Clear()
        txt_控除14.Clear()
        txt_控除15.Clear()
        txt_控除16.Clear()
        txt_控除17.Clear()
        txt_控除18.Clear()
        txt_控除19.Clear()
        txt_控除20.Clear()

        txt_合計1.Clear()
        txt_合計2.Clear()
        txt_合計3.Clear()
        txt_合計4.Clear()
        txt_合計5.Clear()
        txt_合計6.Clear()
        txt_合計7.Clear()
        txt_合計8.Clear()

        txt_年末調整還付金.Clear()
        txt_年末調整徴収金.Clear()
        lbl_雇用保険免除.Visible = False

        txt_扶養人数.Clear()

        m_Local.int扶養人数 = 0


        m_Local.blnChangeFlg = False

    End Sub

    ''' <summary>
    ''' Fills the employee grid with active employees of the company in 社員No order. Column 2
    ''' receives the entry mark from Get_入力状態, which runs one query per employee.
    ''' </summary>
    Private Sub Set_List()
        Dim Col_Num As Integer = 0
        Dim row As DataRow
        Dim ds As DataSet
        Dim query As String = ""

        query = "SELECT 社員No,氏名 FROM M_09_社員 WHERE"
        query = query + " 会社CD=" & m_Local.int会社CD
        query = query & " AND 有効FLG=0 AND 削除済FLG=0"
        query = query + " ORDER BY 社員No"
        ds = m_clsICF.GetQueryDataSet(query, "t_Tmp")

        With dgv_従業員
            .Rows.Clear()

            For Each row In ds.Tables(0).Rows
                Col_Num = .Rows.Add()
                .Rows(Col_Num).Cells(0).Value = row("社員No").ToString
                .Rows(Col_Num).Cells(1).Value = row("氏名").ToString
                .Rows(Col_Num).Cells(2).Value = Get_入力状態(CInt(row("社員No")))
            Next

            ' No row starts selected after filling.
            .ClearSelection()
        End With
    End Sub

    ''' <summary>
    ''' Returns ○ when D_10_給与 already holds a row for this employee, company, period and type, and
    ''' an empty string otherwise.
    ''' </summary>
    Private Function Get_入力状態(ByVal int社員No As Integer) As String
        Dim ret_str As String = ""
        Dim query As String = ""
        Dim ds As DataSet

        query = "SELECT 社員No FROM D_10_給与 WHERE " & vbCrLf
        query = query + " 会社Cd=" & m_Local.int会社CD & vbCrLf
        ' 年月 is the year digits followed by the month padded to two digits, so month 5 contributes
        ' 05.
        query = query + " AND 年月=" & m_Local.int給与年 & Format(m_Local.int給与月, "00") & vbCrLf
        query = query + " AND 種別=" & CStr(m_Local.int給与種別) & vbCrLf
        query = query + " AND 社員No=" & int社員No & vbCrLf
        query = query & " " & vbCrLf
        query = query & " " & vbCrLf

        ds = m_clsICF.GetQueryDataSet(query, "t_Tmp")

        If ds.Tables(0).Rows.Count > 0 Then
            ret_str = "○"
        End If

        ds.Dispose()
        ds = Nothing


        Return ret_str
    End Function

    ''' <summary>
    ''' Enter, Return and Down move focus forward, Shift held with them moves backward, and Up
    ''' always moves backward. F8, F9 and F12 click print, register and close.
    ''' </summary>
    Private Sub frmSLY0100_給与入力_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim shift_shift As Boolean

        Select Case e.KeyCode
            Case Keys.Enter, Keys.Return, Keys.Down, Keys.Up
                If e.KeyCode = Keys.Up Then
                    shift_shift = False
                Else
                    ' The value is the forward argument of SelectNextControl, so it is True unless
                    ' Shift is held.
                    shift_shift = (e.Modifiers <> Keys.Shift)
                End If
                Me.SelectNextControl(Me.ActiveControl, shift_shift, True, True, True)
                ' Marking the key handled keeps Enter from also reaching the focused control.
                e.Handled = True
            Case Keys.F8
                btn_印刷.PerformClick()
            Case Keys.F9
                btn_登録.PerformClick()
            Case Keys.F12
                btn_閉じる.PerformClick()

        End Select
    End Sub

    ''' <summary>
    ''' One shared Enter handler for the employee number, attendance, amount and year-end adjustment
    ''' fields.
    ''' </summary>
    Private Sub 入力欄_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_社員番号.Enter, txt_支給1.Enter, txt_支給10.Enter, txt_支給9.Enter, txt_支給8.Enter, txt_支給7.Enter, txt_支給6.Enter, txt_支給5.Enter, txt_支給4.Enter, txt_支給3.Enter, txt_支給2.Enter, txt_支給18.Enter, txt_支給20.Enter, txt_支給19.Enter, txt_支給17.Enter, txt_支給16.Enter, txt_支給15.Enter, txt_支給14.Enter, txt_支給13.Enter, txt_支給12.Enter, txt_支給11.Enter, txt_控除20.Enter, txt_控除19.Enter, txt_控除18.Enter, txt_控除17.Enter, txt_控除16.Enter, txt_控除15.Enter, txt_控除14.Enter, txt_控除13.Enter, txt_控除12.Enter, txt_控除11.Enter, txt_控除10.Enter, txt_控除9.Enter, txt_控除8.Enter, txt_控除7.Enter, txt_控除6.Enter, txt_控除5.Enter, txt_控除4.Enter, txt_控除3.Enter, txt_控除2.Enter, txt_控除1.Enter, txt_合計8.Enter, txt_合計7.Enter, txt_合計6.Enter, txt_合計5.Enter, txt_合計4.Enter, txt_合計3.Enter, txt_合計2.Enter, txt_合計1.Enter, txt_有休残.Enter, txt_欠勤.Enter, txt_有休.Enter, txt_特休.Enter, txt_休出.Enter, txt_出勤.Enter, dte_遅早分.Enter, dte_休日出勤分.Enter, dte_時間外分.Enter, dte_出勤分.Enter, dte_深夜出勤分.Enter, txt_年末調整還付金.Enter, txt_年末調整徴収金.Enter

        Dim int_List As Integer = -1                'EN_会社テキスト列挙を示すパラメータ
        Dim blnReadOnlyFlg As Boolean = False       '編集可能フラグ

        '------選択入力欄のフォーカス表示は固定とする
        Select Case sender.name
            Case "txt_会社名"
                int_List = EN_会社情報.en会社名
            Case "txt_会社名カナ"
                int_List = EN_会社情報.en会社名カナ
            Case "txt_郵便番号"
                int_List = EN_会社情報.en郵便番号
            Case "txt_住所1"
                int_List = EN_会社情報.en住所1
            Case "txt_住所2"
                int_List = EN_会社情報.en住所2
            Case "txt_住所3"
                int_List = EN_会社情報.en住所3
            Case "txt_TEL"
                int_List = EN_会社情報.enTEL
            Case "txt_FAX"
                int_List = EN_会社情報.enFAX
            Case "txt_MAIL"
                int_List = EN_会社情報.enMAIL
            Case "txt_代表者名"
                int_List = EN_会社情報.en代表者名
            Case "txt_SMTP"
                int_List = EN_会社情報.enSMTP
            Case "txt_SMTP_ID"
                int_List = EN_会社情報.enSMTP_ID
            Case "txt_SMTP_PW"
                int_List = EN_会社情報.enSMTP_PW
            Case "txt_POP"
                int_List = EN_会社情報.enPOP
            Case "txt_POP_ID"
                int_List = EN_会社情報.enPOP_ID
            Case "txt_POP_PW"
                int_List = EN_会社情報.enPOP_PW
            Case Else

        End Select

        ' The entered control's name is passed on for the focus message, and Clear_Form passes an
        ' empty name to clear it.
        Call Show_FocusMessage(sender.name)
    End Sub

End Class
