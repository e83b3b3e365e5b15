' Declares part of a Windows Forms form class: grid columns, a label, a status label and two
' buttons held as WithEvents fields, plus a private application name constant.
Option Strict On
Option Explicit On

Imports JObCommonClass
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Export.Pdf.Section

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmSLY0100_給与入力
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents No As DataGridViewTextBoxColumn
    Friend WithEvents 状態 As DataGridViewTextBoxColumn
    Friend WithEvents Label15 As Label
    Friend WithEvents stsLabel_1 As ToolStripStatusLabel
    ''' <summary>
    ''' WithEvents lets handler methods elsewhere in this partial class bind to these buttons'
    ''' events through Handles clauses.
    ''' </summary>
    Friend WithEvents btn_税率計算 As Button
    Friend WithEvents btn_定額減税確認 As Button

    ''' <summary>
    ''' Private, so only this class's partial files share this fixed name.
    ''' </summary>
    Private Const CN_APPNAME As String = "給与君"
    '---------------------------------------------------------------------------------------
    '   効果；ローカル変数
    '---------------------------------------------------------------------------------------

End Class
