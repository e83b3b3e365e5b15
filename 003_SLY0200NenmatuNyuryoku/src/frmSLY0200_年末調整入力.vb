' Runs the year-end tax adjustment entry window of the salary program. On load it builds the
' database connection string, refuses to run as a second copy, checks the company record, and
' fixes the adjustment year from the command line or a selection dialog. It then reads the
' deduction rates in force on 31 December of that year and readies the employee class before
' Init_Form runs. The structure m_Local carries this state (connection string, year, pay date,
' company code and launch mode) to the event handlers. The year button repeats the year choice and
' reloads the form for the employee number currently shown.
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmSLY0200_年末調整入力
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' When no "Salary" connection string is configured, the load handler replaces the %PATH% token
    ''' with the database file path.
    ''' </summary>
    Private Const CN_CONNECTION As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=%PATH%;Persist Security Info=False;User ID=Admin;Jet OLEDB:Database Password="
    Private Const CN_MDB As String = "Salary.mdb"
    Private Const CN_APPNAME As String = "給与君"
    ''' <summary>
    ''' Holds the state shared by the load handler and the year button: connection string,
    ''' adjustment year, pay date, company code and launch mode.
    ''' </summary>
    Private m_Local As STRUCT_LOCAL

    ''' <summary>
    ''' m_clsICF, m_cls会社, m_cls控除 and m_cls社員 get m_Local's connection string in the load handler
    ''' before they are used there.
    ''' </summary>
    Private m_clsICF As New cls_PelnotraCommonFunction
    Private m_clsINP As New cls_InputMAN
    Private m_cls控除 As New cls_控除

    Private m_cls社員 As New cls_従業員
    Private m_cls会社 As New cls_SLY会社
    Private m_clsSLY As New cls_SLY

    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses attach event handlers to these controls; btn_年末調整年.Click is
    ''' handled in this file.
    ''' </summary>
    Friend WithEvents lbl_Message As System.Windows.Forms.Label
    Friend WithEvents btn_印刷 As System.Windows.Forms.Button
    Friend WithEvents btn_登録 As System.Windows.Forms.Button
    Friend WithEvents btn_閉じる As System.Windows.Forms.Button
    Friend WithEvents con As GrapeCity.Win.Containers.GcContainer
    Friend WithEvents Ime1 As GrapeCity.Win.Input.Interop.Ime
    Friend WithEvents btn_年末調整年 As System.Windows.Forms.Button
    Friend WithEvents txt_氏名 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txt_社員番号 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_小規模企業控除 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_住宅控除 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_前職所得 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_社会保険料 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_損害保険 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_年金保険料1 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_地震保険料 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_国民年金 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_生命保険料1 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents grp_前職情報 As System.Windows.Forms.GroupBox
    Friend WithEvents Chk_前職情報 As System.Windows.Forms.CheckBox
    Friend WithEvents txt_前職会社名 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents Container1 As GrapeCity.Win.Containers.GcContainer
    Friend WithEvents txt_前職所得税 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_前職社会保険 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents opt_寡婦05 As System.Windows.Forms.RadioButton
    Friend WithEvents opt_寡婦03 As System.Windows.Forms.RadioButton
    Friend WithEvents opt_寡婦02 As System.Windows.Forms.RadioButton
    Friend WithEvents opt_寡婦01 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents opt_障害者03 As System.Windows.Forms.RadioButton
    Friend WithEvents opt_障害者02 As System.Windows.Forms.RadioButton
    Friend WithEvents opt_障害者01 As System.Windows.Forms.RadioButton
    Friend WithEvents Chk_職業01 As System.Windows.Forms.CheckBox
    Friend WithEvents lbl_所属 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dte_居住開始年月日1 As GrapeCity.Win.Input.Interop.Date
    Friend WithEvents btn_印刷_源泉徴収簿 As System.Windows.Forms.Button
    Friend WithEvents lbl_年末調整しない As System.Windows.Forms.Label
    Friend WithEvents txt_生命保険料2 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_年金保険料2 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_介護医療保険料 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents dgv_従業員 As System.Windows.Forms.DataGridView
    Friend WithEvents No As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 氏名 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_年末調整 As System.Windows.Forms.DataGridView
    Friend WithEvents btn_削除 As System.Windows.Forms.Button
    Friend WithEvents dte_居住開始年月日2 As GrapeCity.Win.Input.Interop.Date
    Friend WithEvents txt_住宅借入金_特別控除可能額 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_住宅借入金_特別控除適用数 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents cmb住宅借入特別控除区分1 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents cmb住宅借入特別控除区分2 As System.Windows.Forms.ComboBox
    Friend WithEvents txt_住宅借入金_年末残高2 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_住宅借入金_年末残高1 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents cmb_前職退職日付_日 As GrapeCity.Win.Input.Interop.ClassicComboBox
    Friend WithEvents cmb_前職退職日付_月 As GrapeCity.Win.Input.Interop.ClassicComboBox
    Friend WithEvents cmb_前職退職日付_年 As GrapeCity.Win.Input.Interop.ClassicComboBox
    Friend WithEvents txt_前職会社所在地 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents opt_寡婦04 As System.Windows.Forms.RadioButton
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 税額 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grp_定額減税 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Chk_定額減税配偶者 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_本人定額減税対象者 As System.Windows.Forms.CheckBox
    Friend WithEvents txt_扶養親族定額減税対象人数 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents chk_年末定額減税実行 As System.Windows.Forms.CheckBox
    Friend WithEvents txt_非課税通勤手当 As GrapeCity.Win.Input.Interop.Number

#Region " 都道府県 "
    ''' <summary>
    ''' Lets the user pick a different adjustment year; if the dialog closes without confirming, the
    ''' year and the form stay as they were.
    ''' </summary>
    Private Sub btn_年末調整年_Click(sender As Object, e As EventArgs) Handles btn_年末調整年.Click
        Dim objSEL As New Dlg_SelectBox
        With objSEL
            .ConnectionString = Me.m_Local.strConnectionString
            .検索TYPE = Dlg_SelectBox.en選択TYPE.年末調整年
            .ShowDialog()
            If .確定 Then
                m_Local.int調整年 = .選択CD
                ' These steps run only after the new year is stored. Init_Form and Clear_Form run
                ' first, then Set_年末調整 gets the employee number from txt_社員番号 (through ValEx)
                ' together with that year.
                Init_Form()
                Clear_Form()
                Set_年末調整(m_clsICF.ValEx(Me.txt_社員番号.Text), m_Local.int調整年)
            End If
        End With
    End Sub

#End Region

    Private Sub frmSLY0200_年末調整入力_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim MDBFILE As String
        Dim drive As String
        drive = Environment.SystemDirectory
        ' The database folder is built under the system drive root, e.g. "C:\".
        MDBFILE = Environ("SystemDrive") & "\" & "pellalin\" & "給与"
        ' For example, with SystemDrive "C:" the file path becomes "C:\pellalin\給与\Salary.mdb".
        MDBFILE = MDBFILE & "\" & CN_MDB
        ' The "Salary" connection setting is used when present; otherwise %PATH% in the connection
        ' template is replaced with the full database file path. Every class below uses this string.
        m_Local.strConnectionString = If(Configuration.ConfigurationManager.ConnectionStrings("Salary")?.ConnectionString, CN_CONNECTION.Replace("%PATH%", MDBFILE))

        ' GetProcessesByName includes this process, so an upper bound above 0 means at least two
        ' processes share the name. In that case the newer one shows a warning and End stops it at
        ' once.
        If UBound(Process.GetProcessesByName(Process.GetCurrentProcess.ProcessName)) > 0 Then
            MessageBox.Show("年末調整入力は既に起動されています", "確認 - 給与君", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Me.Close()
            End
        End If

        Me.Text = Me.Text & " - 給与君"

        m_Local.blnDataLoad = True

        With m_clsICF
            .SetRegionToLabel(lbl_Message)
            .ConectionString = Me.m_Local.strConnectionString
        End With

        With m_cls会社
            .ConnectionString = Me.m_Local.strConnectionString
            ' If the company record for m_Local.int会社CD cannot be read, a message is shown and End
            ' stops the whole program.
            If .Read(m_Local.int会社CD) = False Then
                MsgBox("会社情報が設定されていません。", MsgBoxStyle.Information, "起動できません")
                End
            End If
        End With

        If My.Application.CommandLineArgs.Count >= 1 Then
            ' The first argument is a launch-mode digit followed by yyyymm. For "1202412",
            ' characters 1 to 6 give 202412, which formats as "2024/12"; that is a valid date, so
            ' the year becomes 2024.
            If IsDate(Format(CInt(My.Application.CommandLineArgs.Item(0).Substring(1, 6)), "0000/00")) = True Then
                Me.m_Local.int調整年 = CInt(My.Application.CommandLineArgs.Item(0).Substring(1, 4))
            End If
            ' The first character sets the launch mode even when the year part is not a valid
            ' date; in that case the year is left unchanged.
            m_Local.enm起動 = CInt(My.Application.CommandLineArgs.Item(0).Substring(0, 1))
        Else
            ' The default year is the year of last month, so a run in January 2025 proposes 2024.
            ' If the dialog is not confirmed, this default is kept.
            Me.m_Local.int調整年 = Now.AddMonths(-1).ToString("yyyy")
            Dim objSEL As New Dlg_SelectBox
            With objSEL
                .ConnectionString = Me.m_Local.strConnectionString
                .検索TYPE = Dlg_SelectBox.en選択TYPE.年末調整年
                .ShowDialog()
                If .確定 Then
                    m_Local.int調整年 = .選択CD
                End If
            End With
            ' A launch without arguments is always treated as the normal edition.
            m_Local.enm起動 = cls_SLY会社.EN_起動PARAM.通常版
        End If

        ' The rates of the adjustment year's last day are read.
        m_Local.int支払日付 = m_Local.int調整年 * 10000 + 1231
        With m_cls控除
            .ConectionString = Me.m_Local.strConnectionString
            ' If the rates for that date cannot be read, End stops the program without showing a
            ' message here.
            If .READ(m_Local.int支払日付) = False Then
                End
            End If
        End With

        ' Only the connection and the company code are set here; no employee is read at this
        ' point.
        With m_cls社員
            .ConnectionString = Me.m_Local.strConnectionString
            .会社CD = m_Local.int会社CD
        End With
        Init_Form()

        ' In the expired edition the form still opens, but the register button is disabled.
        If m_Local.enm起動 = cls_SLY会社.EN_起動PARAM.期限切版 Then
            btn_登録.Enabled = False
        End If

        Me.Text = Me.Text & String.Format(" Version {0}.{1:00}", My.Application.Info.Version.Major, My.Application.Info.Version.MinorRevision)
    End Sub


End Class
