' Declares the controls and fields of a Windows Forms form that is a designer-generated partial
' class. Each control is a WithEvents field, so handlers that use Handles bind to it. The class
' also holds an application-name constant and the m_Local screen-control structure.
Imports System.Runtime.InteropServices
Imports GrapeCity.ActiveReports.Toolbar.Win

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmSLY0100_給与入力
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer


    ''' <summary>
    ''' These three are GcNumber editors, and with WithEvents any Handles clause on them reattaches
    ''' when the field is reassigned.
    ''' </summary>
    Friend WithEvents txt_休日出勤時 As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents txt_時間外時 As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents num_遅早時 As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents No As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 氏名 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 状態 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label15 As System.Windows.Forms.Label
    ''' <summary>
    ''' This field uses the Interop Number type, not GcNumber like the numeric fields above.
    ''' </summary>
    Friend WithEvents txt_扶養人数 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents stsLabel_1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents btn_税率計算 As System.Windows.Forms.Button


    '---グローバル定数定義
    Private Const CN_APPNAME As String = "給与君"

    '---------------------------------------------
    'グローバル（ローカルで定義）構造体変数定義
    '---------------------------------------------
    '画面制御
    Private m_Local As STRUCT_LOCAL

    '---------------------------------------------
    'グローバルクラス変数定義
    '---------------------------------------------

End Class
