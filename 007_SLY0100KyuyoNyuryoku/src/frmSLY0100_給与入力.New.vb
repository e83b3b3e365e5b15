' Partial form class that declares the form's constants, helper objects and controls, and handles
' disposal of its designer components. The helper objects are created by field initializers before
' the constructor body runs InitializeComponent, so they already exist when the controls are
' built. Every control is declared WithEvents, so other parts of the class can attach handlers
' with Handles clauses. The grid's three columns are also held as fields, so they can be reached
' by name rather than by index.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmSLY0100_給与入力
    Inherits System.Windows.Forms.Form

#Region " 定数宣言 "
    ''' <summary>
    ''' OLE DB connection template for the Jet 4.0 provider. Data Source is the literal token
    ''' %PATH%, so the string cannot be opened as it stands; the token has to be replaced with a
    ''' real database path first.
    ''' </summary>
    Private Const CN_CONNECTION As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=%PATH%;Persist Security Info=False;User ID=Admin;Jet OLEDB:Database Password="
    ''' <summary>
    ''' Database file name on its own, with no folder part, kept beside the connection template.
    ''' </summary>
    Private Const CN_MDB As String = "Salary.mdb"
    Private Const CN_APPNAME As String = "給与君"
#End Region
#Region " 変数宣言 "
    Private m_Local As STRUCT_LOCAL                 'ローカル構造体
    ''' <summary>
    ''' Field initializers like this one run when the form is constructed, ahead of the controls, so
    ''' handlers fired during InitializeComponent can already use these objects.
    ''' </summary>
    Private m_clsICF As New cls_PelnotraCommonFunction '共通処理クラス
    Private m_clsINP As New cls_InputMAN            '入力集合クラス
    Private m_cls控除 As New cls_控除               '控除自動計算クラス
    Private m_cls社員 As New cls_従業員             '入力社員クラス
    Private m_cls会社 As New cls_SLY会社            '会社クラス
    Private m_clsLog As New cls_Log                 'ログ出力クラス
#End Region

    ''' <summary>
    ''' Only builds the controls; all member objects were set up by their initializers before this
    ''' body runs.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base Form disposal runs even if disposing the
        ' components throws.
        Try
            ' Components are released only on an explicit Dispose (disposing is True) and only
            ' when the designer created a container; during finalization they are left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txt_欠勤 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_有休 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_特休 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_休出 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_出勤 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents dte_遅早分 As GrapeCity.Win.Input.Interop.Date
    Friend WithEvents dte_休日出勤分 As GrapeCity.Win.Input.Interop.Date
    Friend WithEvents dte_時間外分 As GrapeCity.Win.Input.Interop.Date
    Friend WithEvents dte_出勤分 As GrapeCity.Win.Input.Interop.Date
    Friend WithEvents btn_控除計算 As System.Windows.Forms.Button
    Friend WithEvents btn_Copy As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lbl_所属 As System.Windows.Forms.Label
    Friend WithEvents lbl_氏名 As System.Windows.Forms.Label
    Friend WithEvents btn_取消 As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents dte_深夜出勤分 As GrapeCity.Win.Input.Interop.Date
    Friend WithEvents btn_従業員 As System.Windows.Forms.Button
    Friend WithEvents lbl_従業員入力Msg As System.Windows.Forms.Label
    Friend WithEvents lbl_雇用保険免除 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txt_年末調整還付金 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_年末調整徴収金 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents dgv_従業員 As System.Windows.Forms.DataGridView
    Friend WithEvents btn_削除 As System.Windows.Forms.Button
    Friend WithEvents num_出勤時 As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents GcShortcut1 As GrapeCity.Win.Editors.GcShortcut
    Friend WithEvents txt_深夜出勤時 As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents txt_休日出勤時 As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents txt_時間外時 As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents num_遅早時 As GrapeCity.Win.Editors.GcNumber
    ''' <summary>
    ''' Grid columns kept as fields, so code can refer to them by name instead of by column index.
    ''' </summary>
    Friend WithEvents No As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 氏名 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 状態 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txt_扶養人数 As GrapeCity.Win.Input.Interop.Number
End Class
