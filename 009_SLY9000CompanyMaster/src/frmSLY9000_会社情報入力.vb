''' <summary>
''' 会社情報入力：M_01_会社（会社CD 0）の表示と登録
''' </summary>
Partial Class frmSLY9000_会社情報入力

    Const CN_APPNAME As String = "給与君"

    Private Structure STRUCT_LOCAL
        Dim strConnectionString As String
        Dim int会社CD As Integer
        Dim bln登録済 As Boolean
        Dim str保険料都道府県 As String
        Dim proc健康保険 As Process
    End Structure

    Private m_Local As STRUCT_LOCAL
    Private m_clsICF As New cls_PelnotraCommonFunction
    Private m_cls会社 As New cls_SLY会社
    Private m_clsLog As New cls_Log

    Private Sub frmSLY9000_会社情報入力_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection string named "Salary" from the config file is handed to all three
        ' helpers, and company code 0 is fixed here. So this form only ever reads and writes the
        ' single company row with code 0.
        m_Local.strConnectionString = Configuration.ConfigurationManager.ConnectionStrings("Salary").ConnectionString
        m_Local.int会社CD = 0
        m_clsICF.ConectionString = m_Local.strConnectionString
        m_cls会社.ConnectionString = m_Local.strConnectionString
        m_cls会社.会社CD = m_Local.int会社CD
        m_clsLog.ConnectionString = m_Local.strConnectionString
        m_clsLog.会社CD = m_Local.int会社CD

        '支払者（個人）は従業員から選ぶ
        Dim dt社員 As New DataTable
        Using cn As New SqlClient.SqlConnection
            If m_clsICF.Get_SqlConnecttion(cn) Then
                Using cmd As New SqlClient.SqlCommand("SELECT 社員No, 氏名 FROM M_09_社員 WHERE 会社CD=@会社CD AND 削除済FLG=0 ORDER BY 社員No", cn)
                    cmd.Parameters.AddWithValue("@会社CD", m_Local.int会社CD)
                    Dim da As New SqlClient.SqlDataAdapter(cmd)
                    da.Fill(dt社員)
                End Using
            End If
        End Using
        ' Items are cleared before binding because a bound ComboBox refuses direct item edits.
        ' Setting SelectedIndex to -1 afterwards stops the first employee from being picked
        ' silently.
        cmb_支払者.Items.Clear()
        cmb_支払者.DataSource = dt社員
        cmb_支払者.DisplayMember = "氏名"
        cmb_支払者.ValueMember = "社員No"
        cmb_支払者.SelectedIndex = -1

        ' Read's result decides whether saving issues UPDATE or INSERT. On False the fields stay
        ' blank and the payer defaults to corporation.
        m_Local.bln登録済 = m_cls会社.Read(m_Local.int会社CD)
        If m_Local.bln登録済 Then
            txt_会社名.Text = m_cls会社.会社名
            txt_会社名カナ.Text = m_cls会社("会社名カナ")
            txt_代表者名.Text = m_cls会社.代表者名
            txt_連絡者名.Text = m_cls会社("連絡者名")
            txt_郵便番号.Value = m_cls会社("郵便番号")
            txt_住所.Text = m_cls会社.住所
            txt_住所カナ.Text = m_cls会社("住所カナ")
            txt_TEL.Text = m_cls会社.TEL
            If m_cls会社.支払者区分CD = cls_SLY会社.EN_支払者区分CD.e個人 Then
                opt_支払者_個人.Checked = True
            Else
                opt_支払者_法人.Checked = True
            End If
            txt_法人番号.Text = m_cls会社.法人番号
            ' A payer code of 0 means none was saved, so the combo keeps its empty selection.
            If m_cls会社.支払者社員CD > 0 Then cmb_支払者.SelectedValue = m_cls会社.支払者社員CD
            ' The enum is turned into its numeric text, for example 2 becomes "2", to match the
            ' combo's value type.
            cmb_保険料徴収方法.SelectedValue = CInt(m_cls会社.保険料徴収方法).ToString
            ' The loaded prefecture is kept so that saving can tell whether it changed.
            ' FindStringExact returns -1 for an empty or unknown name, which leaves the combo with
            ' no selection.
            m_Local.str保険料都道府県 = m_cls会社("保険料都道府県")
            cmb_保険率都道府県.SelectedIndex = cmb_保険率都道府県.FindStringExact(m_Local.str保険料都道府県)
            cmb_締日.SelectedValue = m_cls会社("給与締日CD")
            cmb_支払日.SelectedValue = m_cls会社("給与支払日CD")
            cmb_支払月.SelectedValue = m_cls会社("給与支払月CD")
            cmb_年末調整.SelectedValue = m_cls会社("年末調整方法CD")
            cmb_労働保険.SelectedValue = m_cls会社("労働保険適用事業所CD")
            If m_cls会社.Pass管理 Then opt_PASS管理する.Checked = True Else opt_PASS管理しない.Checked = True
            txt_PassWord.Text = m_cls会社.PassWord
            Chk_自動BKUP.Checked = m_cls会社.自動BKUP
            lbl_保存場所1.Text = m_cls会社.BKUP_Folder1
            lbl_保存場所2.Text = m_cls会社.BKUP_Folder2
            lbl_保存場所3.Text = m_cls会社.BKUP_Folder3
            ' The second and third backup folders count as in use only when a path was saved. The
            ' first folder has no checkbox and is always written.
            Chk_保存場所2.Checked = m_cls会社.BKUP_Folder2 <> ""
            Chk_保存場所3.Checked = m_cls会社.BKUP_Folder3 <> ""
        Else
            opt_支払者_法人.Checked = True
            lbl_保存場所1.Text = ""
            lbl_保存場所2.Text = ""
            lbl_保存場所3.Text = ""
        End If
        ' Both setters run once at the end so that the enabled states match the loaded options. A
        ' CheckedChanged event does not fire when a radio button was already checked.
        Set_支払者()
        Set_PASS()
    End Sub

    Private Sub opt_支払者_CheckedChanged(sender As Object, e As EventArgs) Handles opt_支払者_法人.CheckedChanged, opt_支払者_個人.CheckedChanged
        Set_支払者()
    End Sub

    '法人は法人番号、個人は支払者（従業員）を入力する
    Private Sub Set_支払者()
        txt_法人番号.Enabled = opt_支払者_法人.Checked
        cmb_支払者.Enabled = opt_支払者_個人.Checked
    End Sub

    Private Sub opt_PASS管理_CheckedChanged(sender As Object, e As EventArgs) Handles opt_PASS管理する.CheckedChanged, opt_PASS管理しない.CheckedChanged
        Set_PASS()
    End Sub

    ''' <summary>
    ''' Choosing not to manage a password wipes the text box. Switching back therefore needs a fresh
    ''' password before saving will pass the check in btn_登録_Click.
    ''' </summary>
    Private Sub Set_PASS()
        btn_設定.Enabled = opt_PASS管理する.Checked
        If opt_PASS管理しない.Checked Then txt_PassWord.Text = ""
    End Sub

    Private Sub btn_設定_Click(sender As Object, e As EventArgs) Handles btn_設定.Click
        ' InputBox returns an empty string on Cancel, so an empty result keeps the current
        ' password instead of erasing it.
        Dim strPass As String = InputBox("パスワードを入力してください", "パスワード設定 - " & CN_APPNAME, txt_PassWord.Text)
        If strPass <> "" Then txt_PassWord.Text = strPass
    End Sub

    Private Sub btn_保存場所_Click(sender As Object, e As EventArgs) Handles btn_保存場所1.Click, btn_保存場所2.Click, btn_保存場所3.Click
        ' The label is found by swapping the prefix of the clicked button's name, for example
        ' btn_保存場所2 becomes lbl_保存場所2. Each label must be a direct child of GcContainer1 under
        ' exactly that name.
        Dim lbl As Label = CType(GcContainer1.Controls(CType(sender, Button).Name.Replace("btn_", "lbl_")), Label)
        Using dlg As New FolderBrowserDialog
            dlg.SelectedPath = lbl.Text
            If dlg.ShowDialog(Me) = DialogResult.OK Then lbl.Text = dlg.SelectedPath
        End Using
    End Sub

    Private Sub btn_登録_Click(sender As Object, e As EventArgs) Handles btn_登録.Click
        ' The validation checks run before any SQL is built. A failure shows a message and ends
        ' the save without touching the database.
        If txt_会社名.Text.Trim = "" Then
            MsgBox("会社名称を入力してください", MsgBoxStyle.Information, "確認 - " & CN_APPNAME)
            txt_会社名.Focus()
            Exit Sub
        End If
        If opt_PASS管理する.Checked AndAlso txt_PassWord.Text = "" Then
            MsgBox("パスワードを設定してください", MsgBoxStyle.Information, "確認 - " & CN_APPNAME)
            Exit Sub
        End If

        Dim strSQL As String
        ' UPDATE and INSERT share the same parameter names, so the single parameter block below
        ' serves both. Both statements force 削除済FLG to 0.
        If m_Local.bln登録済 Then
            strSQL = "UPDATE M_01_会社 SET 会社名称=@会社名称, 会社名カナ=@会社名カナ, 代表者名=@代表者名, 連絡者名=@連絡者名, 郵便番号=@郵便番号, 住所=@住所, 住所カナ=@住所カナ, TEL=@TEL," &
                     " 法人番号=@法人番号, 支払者区分CD=@支払者区分CD, 支払者CD=@支払者CD, 保険料徴収方法=@保険料徴収方法," &
                     " 保険料都道府県=@保険料都道府県, 給与締日CD=@給与締日CD, 給与支払日CD=@給与支払日CD, 給与支払月CD=@給与支払月CD," &
                     " 年末調整方法CD=@年末調整方法CD, 労働保険適用事業所CD=@労働保険適用事業所CD, PASS管理FLG=@PASS管理FLG, PASS=@PASS," &
                     " 自動BKUP区分CD=@自動BKUP区分CD, BKUP_Folder1=@BKUP_Folder1, BKUP_Folder2=@BKUP_Folder2, BKUP_Folder3=@BKUP_Folder3," &
                     " 削除済FLG=0, 更新日=@更新日, 更新時間=@更新時間 WHERE 会社CD=@会社CD"
        Else
            ' The INSERT reuses @更新日 as the registration date, so a new row's 登録日 and 更新日 are
            ' equal.
            strSQL = "INSERT INTO M_01_会社 (会社CD, 会社名称, 会社名カナ, 代表者名, 連絡者名, 郵便番号, 住所, 住所カナ, TEL, 法人番号, 支払者区分CD, 支払者CD, 保険料徴収方法," &
                     " 保険料都道府県, 給与締日CD, 給与支払日CD, 給与支払月CD, 年末調整方法CD, 労働保険適用事業所CD, PASS管理FLG, PASS," &
                     " 自動BKUP区分CD, BKUP_Folder1, BKUP_Folder2, BKUP_Folder3, 削除済FLG, 登録日, 更新日, 更新時間) VALUES (" &
                     "@会社CD, @会社名称, @会社名カナ, @代表者名, @連絡者名, @郵便番号, @住所, @住所カナ, @TEL, @法人番号, @支払者区分CD, @支払者CD, @保険料徴収方法," &
                     " @保険料都道府県, @給与締日CD, @給与支払日CD, @給与支払月CD, @年末調整方法CD, @労働保険適用事業所CD, @PASS管理FLG, @PASS," &
                     " @自動BKUP区分CD, @BKUP_Folder1, @BKUP_Folder2, @BKUP_Folder3, 0, @更新日, @更新日, @更新時間)"
        End If

        Try
            Using cn As New SqlClient.SqlConnection
                ' If no connection can be opened, the save ends quietly with no message and no log
                ' entry.
                If m_clsICF.Get_SqlConnecttion(cn) = False Then Exit Sub
                Using cmd As New SqlClient.SqlCommand(strSQL, cn)
                    With cmd.Parameters
                        .AddWithValue("@会社CD", m_Local.int会社CD)
                        .AddWithValue("@会社名称", txt_会社名.Text)
                        .AddWithValue("@会社名カナ", txt_会社名カナ.Text)
                        .AddWithValue("@代表者名", txt_代表者名.Text)
                        .AddWithValue("@連絡者名", txt_連絡者名.Text)
                        .AddWithValue("@郵便番号", txt_郵便番号.Value)
                        .AddWithValue("@住所", txt_住所.Text)
                        .AddWithValue("@住所カナ", txt_住所カナ.Text)
                        .AddWithValue("@TEL", txt_TEL.Text)
                        .AddWithValue("@法人番号", txt_法人番号.Text)
                        .AddWithValue("@支払者区分CD", If(opt_支払者_個人.Checked, cls_SLY会社.EN_支払者区分CD.e個人, cls_SLY会社.EN_支払者区分CD.e法人))
                        ' Combo values go through Val on the value joined to an empty string, so
                        ' Nothing or empty text becomes 0 instead of throwing. For example, "3"
                        ' becomes 3. A corporate payer always stores 0 as the employee code.
                        .AddWithValue("@支払者CD", If(opt_支払者_個人.Checked, CInt(Val(cmb_支払者.SelectedValue & "")), 0))
                        .AddWithValue("@保険料徴収方法", CInt(Val(cmb_保険料徴収方法.SelectedValue & "")))
                        .AddWithValue("@保険料都道府県", cmb_保険率都道府県.Text)
                        .AddWithValue("@給与締日CD", CInt(Val(cmb_締日.SelectedValue & "")))
                        .AddWithValue("@給与支払日CD", CInt(Val(cmb_支払日.SelectedValue & "")))
                        .AddWithValue("@給与支払月CD", CInt(Val(cmb_支払月.SelectedValue & "")))
                        .AddWithValue("@年末調整方法CD", CInt(Val(cmb_年末調整.SelectedValue & "")))
                        .AddWithValue("@労働保険適用事業所CD", CInt(Val(cmb_労働保険.SelectedValue & "")))
                        .AddWithValue("@PASS管理FLG", If(opt_PASS管理する.Checked, 1, 0))
                        ' Under "no password" an empty password is saved, whatever the text box
                        ' holds.
                        .AddWithValue("@PASS", If(opt_PASS管理する.Checked, txt_PassWord.Text, ""))
                        .AddWithValue("@自動BKUP区分CD", If(Chk_自動BKUP.Checked, 1, 0))
                        .AddWithValue("@BKUP_Folder1", lbl_保存場所1.Text)
                        ' An unchecked folder is saved as empty even if its label still shows a
                        ' path. On the next load, that empty value leaves the checkbox cleared.
                        .AddWithValue("@BKUP_Folder2", If(Chk_保存場所2.Checked, lbl_保存場所2.Text, ""))
                        .AddWithValue("@BKUP_Folder3", If(Chk_保存場所3.Checked, lbl_保存場所3.Text, ""))
                        ' Date and time are stored as integers. For example, 9:30:15 on 15 April
                        ' 2024 gives 20240415 and 93015, because the leading zero of the time is
                        ' lost.
                        .AddWithValue("@更新日", CInt(Now.ToString("yyyyMMdd")))
                        .AddWithValue("@更新時間", CInt(Now.ToString("HHmmss")))
                    End With
                    cmd.ExecuteNonQuery()
                End Using
            End Using
        Catch ex As Exception
            ' On failure the error is logged with the SQL text and the save stops. bln登録済 stays
            ' unchanged, so a retry issues the same statement.
            m_clsLog.Write_Err(ex.Message, strSQL, My.Application.Info.AssemblyName, "btn_登録_Click", True)
            Exit Sub
        End Try

        ' The history entry records UPDATE or INSERT, decided from bln登録済 before the flag is set.
        m_clsLog.LogWrite(0, txt_会社名.Text, If(m_Local.bln登録済, cls_Log.EN_処理ID.e会社登録_UPDATE, cls_Log.EN_処理ID.e会社登録_INSERT), My.Application.Info.AssemblyName, "M_01_会社", "会社情報登録")
        ' From here on the row exists, so the next click on this form updates it instead of
        ' inserting a duplicate.
        m_Local.bln登録済 = True

        '保険率の都道府県が変わったときは健康保険料を計算し直す（SLY9200 健康保険）
        If cmb_保険率都道府県.Text <> "" AndAlso cmb_保険率都道府県.Text <> m_Local.str保険料都道府県 Then
            m_Local.str保険料都道府県 = cmb_保険率都道府県.Text
            Start_健康保険()
        Else
            MsgBox("登録しました", MsgBoxStyle.Information, "確認 - " & CN_APPNAME)
        End If
    End Sub

    Private Sub Start_健康保険()
        ' A "0" is written under the keys that Timer1_Tick later reads. A read of 1 under the same
        ' keys is what marks the calculation as finished.
        m_clsLog.LogFileWrite("SLY9000", "健康保険税率計算", "0", "SLY9000")
        lbl_Msg.Text = "健康保険料を計算しています。しばらくお待ちください"
        GcProgressBar1.Value = 0
        pnl_WAIT.Visible = True
        pnl_WAIT.BringToFront()
        ' Registering and closing are disabled while the external calculation runs, so the form
        ' cannot start a second run or close during the wait.
        btn_登録.Enabled = False
        btn_閉じる.Enabled = False
        Try
            ' The calculation program is started from the application folder with the argument
            ' "健康保険". If it fails to start, the UI is restored and the timer is never enabled.
            m_Local.proc健康保険 = Process.Start(IO.Path.Combine(m_clsICF.AppPath, "SLY9200_HokenMaster.exe"), "健康保険")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "エラー - " & CN_APPNAME)
            End_健康保険()
            Exit Sub
        End Try
        Timer1.Enabled = True
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' The bar only approximates progress. Each tick adds 10, capped at Maximum; for example,
        ' with Maximum 100 and Value 95 it adds 5 and then stays full.
        If GcProgressBar1.Value < GcProgressBar1.Maximum Then GcProgressBar1.Value += Math.Min(10, GcProgressBar1.Maximum - GcProgressBar1.Value)
        ' The completion flag is checked before HasExited. A program that sets the flag and exits
        ' within one interval is then reported as a success rather than as unfinished.
        If m_clsLog.LogFileRead("SLY9000", "健康保険税率計算", 0, "SLY9000") = 1 Then
            End_健康保険()
            MsgBox("登録しました" & vbCrLf & "健康保険料を計算しました", MsgBoxStyle.Information, "確認 - " & CN_APPNAME)
        ElseIf m_Local.proc健康保険.HasExited Then
            End_健康保険()
            MsgBox("登録しました" & vbCrLf & "健康保険料の計算が終わりませんでした", MsgBoxStyle.Exclamation, "確認 - " & CN_APPNAME)
        End If
    End Sub

    Private Sub End_健康保険()
        ' The timer is stopped first so that no further tick can show a second message.
        Timer1.Enabled = False
        pnl_WAIT.Visible = False
        btn_登録.Enabled = True
        btn_閉じる.Enabled = True
    End Sub

    Private Sub btn_閉じる_Click(sender As Object, e As EventArgs) Handles btn_閉じる.Click
        Me.Close()
    End Sub
End Class
