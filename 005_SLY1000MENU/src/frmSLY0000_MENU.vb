''' <summary>
''' メニュー：各業務の画面・プログラムを起動する
''' </summary>
Public Class frmSLY0000_MENU

    ''' <summary>
    ''' Passed as AppName to the item settings screen.
    ''' </summary>
    Private Const CN_APPNAME As String = "給与君"

    ''' <summary>
    ''' Session values set in Load and handed to every screen and program the menu opens.
    ''' </summary>
    Private Structure STRUCT_LOCAL
        Dim strConnectionString As String
        Dim int会社CD As Integer
        Dim int起動MODE As cls_SLY会社.EN_起動MODE
    End Structure

    Private m_Local As STRUCT_LOCAL
    Private m_clsICF As New cls_PelnotraCommonFunction
    Private m_cls会社 As New cls_SLY会社

    Private Sub frmSLY0000_MENU_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' If the config has no "Salary" entry, the indexer returns Nothing and this line throws.
        m_Local.strConnectionString = Configuration.ConfigurationManager.ConnectionStrings("Salary").ConnectionString
        ' The company code is fixed at 0, and every screen opened here gets that value.
        m_Local.int会社CD = 0
        m_Local.int起動MODE = cls_SLY会社.EN_起動MODE.通常版
        m_clsICF.ConectionString = m_Local.strConnectionString
        m_cls会社.ConnectionString = m_Local.strConnectionString

        '会社情報が無い（初回起動）時はデータベースを構築する
        If Is会社() = False AndAlso Make_DB() = False Then
            ' Reached only when the company row cannot be read and Make_DB also returns False;
            ' because of AndAlso, Make_DB runs only after Is会社 fails.
            Me.Close()
            Exit Sub
        End If

        ' Both values come from the previous month, so in January the year also steps back, for
        ' example to December of the prior year.
        num_年.Value = Now.AddMonths(-1).Year
        num_月.Value = Now.AddMonths(-1).Month
    End Sub

    Private Function Is会社() As Boolean
        Try
            ' Any exception, such as a missing database, gives False and is treated like a first
            ' launch.
            Return m_cls会社.Read(m_Local.int会社CD)
        Catch ex As Exception
            Return False
        End Try
    End Function

    'データベース確認 → 新規作成（bin\Salary.sql）→ ようこそ
    Private Function Make_DB() As Boolean
        Dim frmDB As New frmSLY0007_DB確認
        ' A cancel, or any mode other than 新規作成, ends setup with False.
        If frmDB.ShowDialog() <> DialogResult.OK OrElse frmDB.MODE <> frmSLY0007_DB確認.EN_DBMODE.e新規作成 Then Return False

        Dim frmStart As New frmStartUP
        frmStart.ProgressBar1.Visible = True
        frmStart.Timer1.Enabled = True
        frmStart.Show()
        frmStart.Refresh()
        ' The file is read before the Try, so an error reading it does not reach the 起動エラー message
        ' below.
        Dim strDDL As String = IO.File.ReadAllText(IO.Path.Combine(m_clsICF.AppPath, "Salary.sql"))
        Try
            ' Splits on lines that hold only GO, in any case; Multiline lets ^ and $ match each
            ' line. Example: "CREATE A", then a line "GO", then "CREATE B" gives two batches.
            For Each strSQL As String In System.Text.RegularExpressions.Regex.Split(strDDL, "^\s*GO\s*$", System.Text.RegularExpressions.RegexOptions.Multiline Or System.Text.RegularExpressions.RegexOptions.IgnoreCase)
                ' Blank pieces, such as the one after a final GO, are skipped.
                If strSQL.Trim <> "" Then m_clsICF.ExecQuery(strSQL)
                ' Lets the start-up form repaint between batches.
                Application.DoEvents()
            Next
        Catch ex As Exception
            frmStart.Close()
            ' The first failing batch stops the loop, and the batches before it stay executed.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "起動エラー")
            Return False
        End Try
        frmStart.Close()

        Dim frmWelcome As New frmSC_COPY9003_ようこそ
        frmWelcome.MODE = frmSC_COPY9003_ようこそ.EN_MODE.e新規または更新
        frmWelcome.ShowDialog()
        Return True
    End Function

    '起動パラメータ（起動MODE → 起動PARAM の数字）
    Private ReadOnly Property 起動PARAM() As String
        Get
            ' The mode's parameter is converted to Integer and then to text; 年末調整入力 appends a date
            ' to it.
            Return CInt(m_cls会社.Get_起動PARAM(m_Local.int起動MODE)).ToString
        End Get
    End Property

    '給与種別（給与・賞与の選択。給与入力と月別の帳票が frmSLY0101 に渡す）
    Private ReadOnly Property 給与種別() As frmSLY0101_給与種別選択.EN_給与種別
        Get
            ' Only a checked 賞与 option gives the bonus kind; every other state gives 給与.
            If opt_賞与.Checked Then Return frmSLY0101_給与種別選択.EN_給与種別.en賞与
            Return frmSLY0101_給与種別選択.EN_給与種別.en給与
        End Get
    End Property

    '入力中の年・月・社員No を Value にする（Mono の NumericUpDown は入力した文字を遅れて Value にする）
    Private Sub Set_入力値()
        For Each num As NumericUpDown In New NumericUpDown() {num_年, num_月, num_社員No}
            ' Typed numbers are clamped to Minimum..Maximum, so 15 typed into a box with Maximum
            ' 12 becomes 12; text that is not numeric leaves Value unchanged.
            If IsNumeric(num.Text) Then num.Value = Math.Min(Math.Max(CDec(num.Text), num.Minimum), num.Maximum)
        Next
    End Sub

    ''' <summary>
    ''' No Set_入力値 call here, and no year or month is passed; the kind is the only menu value used.
    ''' </summary>
    Private Sub btn_給与入力_Click(sender As Object, e As EventArgs) Handles btn_給与入力.Click
        '給与種別選択（frmSLY0101）は給与入力のLoadで開く
        Dim frm As New frmSLY0100_給与入力
        With frm
            .ConectionString = m_Local.strConnectionString
            .会社CD = m_Local.int会社CD
            .給与種別 = 給与種別
            .ShowDialog()
        End With
    End Sub

    Private Sub btn_給与基本設定_Click(sender As Object, e As EventArgs) Handles btn_給与基本設定.Click
        Set_入力値()
        Dim frm As New frmSLY0910_給与基本設定
        With frm
            .ConectionString = m_Local.strConnectionString
            .会社CD = m_Local.int会社CD
            ' Passed as January 1 of the selected year.
            .給与年 = New DateTime(num_年.Value, 1, 1)
            .ShowDialog()
        End With
    End Sub

    Private Sub btn_給与賞与項目設定_Click(sender As Object, e As EventArgs) Handles btn_給与賞与項目設定.Click
        Dim frm As New frmSLY0911_給与賞与項目設定
        With frm
            .ConectionString = m_Local.strConnectionString
            .会社CD = m_Local.int会社CD
            .AppName = CN_APPNAME
            .起動MODE = m_Local.int起動MODE
            .ShowDialog()
        End With
    End Sub

    Private Sub btn_給与入力確認_Click(sender As Object, e As EventArgs) Handles btn_給与入力確認.Click
        Set_入力値()
        Dim frm As New frmSLY0011_給与入力確認
        With frm
            .ConnectionString = m_Local.strConnectionString
            .会社CD = m_Local.int会社CD
            ' Year times 100 plus month, so 2024 and 6 give 202406.
            .年月 = num_年.Value * 100 + num_月.Value
            .給与名 = num_年.Value & "年" & num_月.Value & "月 給与"
            .ShowDialog()
        End With
    End Sub

    Private Sub btn_DATA出力_Click(sender As Object, e As EventArgs) Handles btn_DATA出力.Click
        Set_入力値()
        Dim frm As New frmSLY0700_DATA出力
        With frm
            .ConectionString = m_Local.strConnectionString
            .会社CD = m_Local.int会社CD
            .調整年度 = num_年.Value
            .ShowDialog()
        End With
    End Sub

    Private Sub btn_MN扶養_Click(sender As Object, e As EventArgs) Handles btn_MN扶養.Click
        Set_入力値()
        Dim frm As New frmSLY0010_MN扶養
        With frm
            .ConnectionString = m_Local.strConnectionString
            .会社CD = m_Local.int会社CD
            .社員No = num_社員No.Value
            .ShowDialog()
        End With
    End Sub

    Private Sub btn_従業員_Click(sender As Object, e As EventArgs) Handles btn_従業員.Click
        ' Starts a separate program with the 起動PARAM text as its argument.
        m_clsICF.Exec_pg(IO.Path.Combine(m_clsICF.AppPath, "SLY9100_StaffMaster.exe"), 起動PARAM)
    End Sub

    Private Sub btn_会社情報_Click(sender As Object, e As EventArgs) Handles btn_会社情報.Click
        ' Starts its program without an argument.
        m_clsICF.Exec_pg(IO.Path.Combine(m_clsICF.AppPath, "SLY9000_CompanyMaster.exe"))
    End Sub

    Private Sub btn_保険率_Click(sender As Object, e As EventArgs) Handles btn_保険率.Click
        m_clsICF.Exec_pg(IO.Path.Combine(m_clsICF.AppPath, "SLY9200_HokenMaster.exe"), 起動PARAM)
    End Sub

    Private Sub btn_年末調整入力_Click(sender As Object, e As EventArgs) Handles btn_年末調整入力.Click
        Set_入力値()
        ' Text concatenation: with 起動PARAM "1" and June 2024 the argument is "1202406".
        m_clsICF.Exec_pg(IO.Path.Combine(m_clsICF.AppPath, "SLY0200_NenmatuNyuryoku.exe"), 起動PARAM & (num_年.Value * 100 + num_月.Value))
    End Sub

    Private Sub btn_年末調整印刷_Click(sender As Object, e As EventArgs) Handles btn_年末調整印刷.Click
        Set_入力値()
        ' Only the year is passed.
        m_clsICF.Exec_pg(IO.Path.Combine(m_clsICF.AppPath, "SLY0600_NenmatuInsatu.exe"), num_年.Value.ToString)
    End Sub

    Private Sub btn_閉じる_Click(sender As Object, e As EventArgs) Handles btn_閉じる.Click
        Me.Close()
    End Sub

End Class
