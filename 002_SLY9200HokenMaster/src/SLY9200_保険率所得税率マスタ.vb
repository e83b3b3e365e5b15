' Sets up the salary rate master form when it loads. It builds the connection string for the
' salary Access database and gives it to the log and the common-function helpers, then fills and
' formats the form. The first command-line argument picks the mode: with no argument the program
' shows a license error and ends, "健康保険" saves every applicable month without showing the form and
' then ends, "SYSTEM" keeps full editing, and any other value makes the grids read-only and hides
' the editing buttons. Holding modifier keys during load reveals the reload buttons and the delete
' button.
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.Model
Imports FarPoint.Win.Spread.CellType
Imports System.Data.OleDb
Imports Microsoft.VisualBasic

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class SLY9200_保険率所得税率マスタ
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The %PATH% placeholder is replaced at load with the database path, and only when the config
    ''' file has no "Salary" connection string.
    ''' </summary>
    Const CN_CONNECTION As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=%PATH%;Persist Security Info=False;User ID=Admin;Jet OLEDB:Database Password="
    Const CN_MDB As String = "Salary.mdb"
    Const CN_APPNAME As String = "給与君"

    ''' <summary>
    ''' Holds state shared by the form's methods: the connection string and the blnDataLoad,
    ''' blnChangeFlg and blnVisibleMode flags.
    ''' </summary>
    Dim m_Local As STRUCT_LOCAL

    Dim m_clsICF As New cls_PelnotraCommonFunction
    Dim m_clsLog As New cls_Log

    Private components As System.ComponentModel.IContainer

    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents btn_所得税_再取 As System.Windows.Forms.Button
    Friend WithEvents lbl_Msg1 As System.Windows.Forms.Label
    Friend WithEvents lbl_Msg2 As System.Windows.Forms.Label
    Friend WithEvents btn_健康保険_再取 As System.Windows.Forms.Button
    Friend WithEvents lbl_Msg3 As System.Windows.Forms.Label
    Friend WithEvents btn_都道府県_再取 As System.Windows.Forms.Button
    Friend WithEvents lbl_Msg4 As System.Windows.Forms.Label
    Friend WithEvents btn_雇用保険_再取 As System.Windows.Forms.Button
    Friend WithEvents lbl_Msg5 As System.Windows.Forms.Label
    Friend WithEvents lbl_Msg6 As System.Windows.Forms.Label
    Friend WithEvents btn_厚生年金_再取 As System.Windows.Forms.Button
    Friend WithEvents spd_保険1 As FarPoint.Win.Spread.FpSpread
    Friend WithEvents spd_保険1_Sheet1 As FarPoint.Win.Spread.SheetView

    Public Sub New()
        InitializeComponent()
    End Sub

    ''*******************************************************************
    ''/**
    ''* 見出し   : Form Load
    ''* 機能説明  : Form_LoadTime処理
    ''* 戻り値   : なし
    ''* 機能能詳細 : 
    ''* 変更履歴  :
    ''**/
    ''*******************************************************************
    Private Sub frmSLY9200_保険率所得税率マスタ_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' The form stays hidden for the whole load, so the headless health-insurance run never
        ' appears on screen. It is shown again near the end, and only when the load runs to
        ' completion.
        Me.Visible = False

        ' The system drive gives the drive root:
        ' "C:\Windows\system32" gives "C:\", so the database is "C:\pellalin\給与\Salary.mdb".
        Dim DRV As String = Environ("SystemDrive") & "\" ' DRV Driveを取得 
        Dim PH As String = DRV & "pellalin" + "\" + "給与"
        Dim vLIB As String = PH + "\" + CN_MDB
        ' The Salary connection string of the .config when present, else %PATH% filled in. The log object uses the same database connection.
        m_Local.strConnectionString = If(Configuration.ConfigurationManager.ConnectionStrings("Salary")?.ConnectionString, CN_CONNECTION.Replace("%PATH%", vLIB))
        m_clsLog.ConnectionString = m_Local.strConnectionString

        Text = Text & " - " & CN_APPNAME


        'データロード中
        m_Local.blnDataLoad = True

        'DBへのコネクションを設定
        With m_clsICF
            'ラベルへリージョンを設定
            .SetRegionToLabel(lbl_Message)

            '// 接続文字列を設定
            .ConectionString = m_Local.strConnectionString
        End With

        '画面項目の初期化
        Call Init_Form()

        '// 画面に書式設定を適用
        Call Clear_Form()

        ' A missing argument counts as a license error. End then stops the whole process, so
        ' nothing after it runs.
        If My.Application.CommandLineArgs.Count < 1 Then
            MsgBox("ライセンスエラーです。終了します。", MsgBoxStyle.Critical, "エラー")
            Me.Close()
            End
            Exit Sub
        Else
            m_Local.blnVisibleMode = True

            ' The first call saves whichever month is selected after Clear_Form. The loop then
            ' selects and saves indices 1 to Count-1. For example, with three entries the loop
            ' saves indices 1 and 2. blnDataLoad is still True during this loop.
            If My.Application.CommandLineArgs(0).ToString = "健康保険" Then
                Me.Visible = False

                Call Save_健康保険()

                For i As Integer = 1 To cmb_適用年月_健康保険.Items.Count - 1
                    cmb_適用年月_健康保険.SelectedIndex = i
                    Call Save_健康保険()
                Next

                ' Records that the batch recalculation finished, then the process ends without
                ' showing the form.
                Dim vLogCls As New cls_Log
                vLogCls.LogFileWrite("SLY9000", "健康保険税率計算", "1", "SLY9000")
                vLogCls = Nothing

                Me.Close()
                End

                Exit Sub

            ElseIf My.Application.CommandLineArgs(0).ToString = "SYSTEM" Then

            Else
                ' Any other argument gives view-only mode: edits are blocked in all six grids and
                ' the editing buttons are hidden.
                m_Local.blnVisibleMode = False

                spd_所得税_表2.ActiveSheet.OperationMode = OperationMode.ReadOnly
                spd_所得税_表4.ActiveSheet.OperationMode = OperationMode.ReadOnly
                spd_所得税_表5.ActiveSheet.OperationMode = OperationMode.ReadOnly
                spd_保険1.ActiveSheet.OperationMode = OperationMode.ReadOnly
                spd_雇用保険.ActiveSheet.OperationMode = OperationMode.ReadOnly
                spd_厚生年金.ActiveSheet.OperationMode = OperationMode.ReadOnly

                btn_削除.Visible = False
                btn_登録.Visible = False
                btn_前回COPY.Visible = False
                btn_新規作成_健康保険.Visible = False
                btn_新規作成_雇用保険.Visible = False
                btn_新規作成_厚生年金.Visible = False
                btn_新規作成_所得税.Visible = False
                btn_エクセル取込.Visible = False
                btn_エクスポート.Visible = False
            End If
        End If

        ' This runs after the hiding above, so Shift still exposes the reload buttons in view-only
        ' mode. Shift+Ctrl also brings back the delete button.
        If (Control.ModifierKeys And Keys.Shift) = Keys.Shift Then
            Console.WriteLine("Shiftキーが押されています。")

            btn_健康保険_再取.Visible = True
            btn_所得税_再取.Visible = True
            btn_都道府県_再取.Visible = True
            btn_雇用保険_再取.Visible = True
            btn_厚生年金_再取.Visible = True
        End If
        If (Control.ModifierKeys And Keys.Shift) = Keys.Shift AndAlso (Control.ModifierKeys And Keys.Control) = Keys.Control Then
            btn_削除.Visible = True
        End If
        If (Control.ModifierKeys And Keys.Control) = Keys.Control Then
            Console.WriteLine("Ctrlキーが押されています。")
        End If
        If (Control.ModifierKeys And Keys.Alt) = Keys.Alt Then
            Console.WriteLine("Altキーが押されています。")
        End If

        'データロード終了
        m_Local.blnDataLoad = False
        ' The form starts with no pending changes, whatever the load steps did to the flag.
        m_Local.blnChangeFlg = False

        Me.Visible = True

        ' Adds Major and a two-digit MinorRevision to the title. For example, Major 2 and
        ' MinorRevision 5 give " Version 2.05".
        Text = Text & String.Format(" Version {0}.{1:00}", My.Application.Info.Version.Major, My.Application.Info.Version.MinorRevision)

    End Sub

End Class
