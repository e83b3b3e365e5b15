<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmSLY0911_給与賞与項目設定
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    '終了ボタン
    Friend WithEvents txt_賞与控除11 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_賞与控除12 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_賞与控除13 As GrapeCity.Win.Input.Interop.Edit
    ''' <summary>
    ''' 給与支給2, 3, 4 and 17 through 20 are Labels, while 5 through 16 are Edits. All of 賞与支給2 through
    ''' 20 are Edits, so the salary and bonus payment groups differ by number. Code shared between
    ''' the two groups cannot assume that the same number has the same control type in both.
    ''' </summary>
    Friend WithEvents txt_給与支給3 As System.Windows.Forms.Label
    Friend WithEvents txt_給与支給2 As System.Windows.Forms.Label
    Friend WithEvents txt_給与支給20 As System.Windows.Forms.Label
    Friend WithEvents txt_給与支給19 As System.Windows.Forms.Label
    Friend WithEvents txt_給与支給18 As System.Windows.Forms.Label
    Friend WithEvents txt_給与支給17 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txt_給与支給4 As System.Windows.Forms.Label
    ''' <summary>
    ''' Both taxable selectors, 給与課税 and 賞与課税, are numbered 1 through 20. Each payment number
    ''' therefore has its own selector whether its name is a Label or an Edit. Keep each selector's
    ''' number matched to its payment item when reading or saving.
    ''' </summary>
    Friend WithEvents cmb_給与課税1 As System.Windows.Forms.ComboBox
    Friend WithEvents cmb_給与課税20 As System.Windows.Forms.ComboBox
    Friend WithEvents cmb_給与課税19 As System.Windows.Forms.ComboBox
    Friend WithEvents cmb_給与課税18 As System.Windows.Forms.ComboBox
    Friend WithEvents cmb_給与課税17 As System.Windows.Forms.ComboBox
    Friend WithEvents cmb_給与課税16 As System.Windows.Forms.ComboBox
    Friend WithEvents cmb_給与課税15 As System.Windows.Forms.ComboBox
    Friend WithEvents cmb_給与課税14 As System.Windows.Forms.ComboBox
    Friend WithEvents cmb_給与課税13 As System.Windows.Forms.ComboBox
    Friend WithEvents cmb_給与課税12 As System.Windows.Forms.ComboBox
    Friend WithEvents cmb_給与課税11 As System.Windows.Forms.ComboBox
    Friend WithEvents cmb_給与課税10 As System.Windows.Forms.ComboBox
    Friend WithEvents cmb_給与課税9 As System.Windows.Forms.ComboBox
    Friend WithEvents cmb_給与課税8 As System.Windows.Forms.ComboBox
    Friend WithEvents cmb_給与課税7 As System.Windows.Forms.ComboBox
    Friend WithEvents cmb_給与課税6 As System.Windows.Forms.ComboBox
    Friend WithEvents cmb_給与課税5 As System.Windows.Forms.ComboBox
    Friend WithEvents cmb_給与課税4 As System.Windows.Forms.ComboBox
    Friend WithEvents cmb_給与課税3 As System.Windows.Forms.ComboBox
    Friend WithEvents cmb_給与課税2 As System.Windows.Forms.ComboBox
    Friend WithEvents cmb_賞与課税20 As System.Windows.Forms.ComboBox
    Friend WithEvents cmb_賞与課税19 As System.Windows.Forms.ComboBox
    Friend WithEvents cmb_賞与課税18 As System.Windows.Forms.ComboBox
    Friend WithEvents cmb_賞与課税17 As System.Windows.Forms.ComboBox
    Friend WithEvents cmb_賞与課税16 As System.Windows.Forms.ComboBox
    Friend WithEvents cmb_賞与課税15 As System.Windows.Forms.ComboBox
    Friend WithEvents cmb_賞与課税14 As System.Windows.Forms.ComboBox
    Friend WithEvents cmb_賞与課税13 As System.Windows.Forms.ComboBox
    Friend WithEvents cmb_賞与課税12 As System.Windows.Forms.ComboBox
    Friend WithEvents cmb_賞与課税11 As System.Windows.Forms.ComboBox
    Friend WithEvents cmb_賞与課税10 As System.Windows.Forms.ComboBox
    Friend WithEvents cmb_賞与課税9 As System.Windows.Forms.ComboBox
    Friend WithEvents cmb_賞与課税8 As System.Windows.Forms.ComboBox
    Friend WithEvents cmb_賞与課税7 As System.Windows.Forms.ComboBox
    Friend WithEvents cmb_賞与課税6 As System.Windows.Forms.ComboBox
    Friend WithEvents cmb_賞与課税5 As System.Windows.Forms.ComboBox
    Friend WithEvents cmb_賞与課税4 As System.Windows.Forms.ComboBox
    Friend WithEvents cmb_賞与課税3 As System.Windows.Forms.ComboBox
    Friend WithEvents cmb_賞与課税2 As System.Windows.Forms.ComboBox
    Friend WithEvents cmb_賞与課税1 As System.Windows.Forms.ComboBox

    Dim m_Local As STRUCT_LOCAL  'ローカル構造体

    Private m_clsICF As New cls_PelnotraCommonFunction
End Class
