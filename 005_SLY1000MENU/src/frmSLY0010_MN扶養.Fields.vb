<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSLY0010_MN扶養
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Get_項目 finds each of these labels by the name "lbl_扶養家族" plus the item and the number, so
    ''' after a rename the lookup returns Nothing, and the Load handler then fails when it sets that
    ''' label's text for a loaded row.
    ''' </summary>
    Friend WithEvents lbl_扶養家族続柄6 As System.Windows.Forms.Label
    Friend WithEvents lbl_扶養家族続柄1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Shows the row's 生年月日 after conversion by LongToDate; for a number with no loaded row the
    ''' label stays empty, because Load clears it first.
    ''' </summary>
    Friend WithEvents lbl_扶養家族生年月日5 As System.Windows.Forms.Label
    Friend WithEvents lbl_扶養家族生年月日10 As System.Windows.Forms.Label
    Friend WithEvents lbl_扶養家族生年月日9 As System.Windows.Forms.Label
    Friend WithEvents lbl_扶養家族生年月日4 As System.Windows.Forms.Label
    Friend WithEvents lbl_扶養家族生年月日8 As System.Windows.Forms.Label
    Friend WithEvents lbl_扶養家族生年月日3 As System.Windows.Forms.Label
    Friend WithEvents lbl_扶養家族生年月日7 As System.Windows.Forms.Label
    Friend WithEvents lbl_扶養家族生年月日2 As System.Windows.Forms.Label
    Friend WithEvents lbl_扶養家族生年月日6 As System.Windows.Forms.Label
    Friend WithEvents lbl_扶養家族生年月日1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Shows 一般, 特別 or 同居特別 according to the row's 障害者区分 code; any other code leaves the label
    ''' empty.
    ''' </summary>
    Friend WithEvents lbl_扶養家族障害5 As System.Windows.Forms.Label
    Friend WithEvents lbl_扶養家族障害10 As System.Windows.Forms.Label
    Friend WithEvents lbl_扶養家族障害9 As System.Windows.Forms.Label
    Friend WithEvents lbl_扶養家族障害4 As System.Windows.Forms.Label
    Friend WithEvents lbl_扶養家族障害8 As System.Windows.Forms.Label
    Friend WithEvents lbl_扶養家族障害3 As System.Windows.Forms.Label
    Friend WithEvents lbl_扶養家族障害7 As System.Windows.Forms.Label
    Friend WithEvents lbl_扶養家族障害2 As System.Windows.Forms.Label
    Friend WithEvents lbl_扶養家族障害6 As System.Windows.Forms.Label
    Friend WithEvents lbl_扶養家族障害1 As System.Windows.Forms.Label
    ''' <summary>
    ''' The suffixes run 1 to 10 like the containers; keep the same number on a dependant's labels
    ''' and input field when adding or moving them, so each number stays with one person.
    ''' </summary>
    Friend WithEvents txt_扶養家族MYN5 As GrapeCity.Win.Editors.GcCharMask
    ''' <summary>
    ''' Get_項目 finds these editors by the name "txt_扶養家族MYN" plus the number. Load disables them all
    ''' and enables only the numbers that have a row. On register, each enabled editor's text goes
    ''' through Move_String and is written to STAFF_CMNT of its row.
    ''' </summary>
    Friend WithEvents txt_扶養家族MYN10 As GrapeCity.Win.Editors.GcCharMask
    Friend WithEvents txt_扶養家族MYN9 As GrapeCity.Win.Editors.GcCharMask
    Friend WithEvents txt_扶養家族MYN4 As GrapeCity.Win.Editors.GcCharMask
    Friend WithEvents txt_扶養家族MYN8 As GrapeCity.Win.Editors.GcCharMask
    Friend WithEvents txt_扶養家族MYN3 As GrapeCity.Win.Editors.GcCharMask
    Friend WithEvents txt_扶養家族MYN7 As GrapeCity.Win.Editors.GcCharMask
    Friend WithEvents txt_扶養家族MYN2 As GrapeCity.Win.Editors.GcCharMask
    Friend WithEvents txt_扶養家族MYN6 As GrapeCity.Win.Editors.GcCharMask
    Friend WithEvents txt_扶養家族MYN1 As GrapeCity.Win.Editors.GcCharMask

    '-- ローカル構造体 --'
    Private m_Local As STRUCT_LOCAL
    '【ICTクラス】
    Private m_clsICF As cls_PelnotraCommonFunction    '内部クラス
    '【SLYクラス】
    Private m_clsSLY As cls_SLY
End Class
