' Declares part of the Windows Forms employee-entry form: WithEvents fields for radio buttons,
' group boxes, panels, grid columns, buttons and GrapeCity Edit, Number and ClassicComboBox
' inputs, plus private enums and one structure for form-local state. Because the fields are
' WithEvents, any procedure in the class that names them in a Handles clause is attached to
' whatever control object the field holds at the moment. The enums give fixed integer values and
' the structure groups per-form settings into one value.
Partial Class frmSLY9100_従業員入力
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Windows Forms treats radio buttons with the same parent container as mutually exclusive, so
    ''' the _A, _B and _C buttons behave as one choice only if they share a parent.
    ''' </summary>
    Friend WithEvents rb_扶養障害者6_C As System.Windows.Forms.RadioButton
    Friend WithEvents rb_扶養障害者6_B As System.Windows.Forms.RadioButton
    Friend WithEvents rb_扶養障害者6_A As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' A GroupBox is a container, so the 扶養障害者8 radio buttons placed inside it are exclusive with
    ''' each other and independent of buttons in other containers.
    ''' </summary>
    Friend WithEvents grp_扶養家族8 As System.Windows.Forms.GroupBox
    Friend WithEvents rb_扶養障害者8_C As System.Windows.Forms.RadioButton
    Friend WithEvents rb_扶養障害者8_B As System.Windows.Forms.RadioButton
    Friend WithEvents rb_扶養障害者8_A As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Grid column fields; the numeric values in EN_従業員Col are not tied to these objects by
    ''' anything declared here.
    ''' </summary>
    Friend WithEvents No As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 氏名 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Kana text inputs are numbered per dependent, and their declaration order here has no effect
    ''' on tab order or layout.
    ''' </summary>
    Friend WithEvents txt_配偶者カナ As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_扶養家族カナ1 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_扶養家族カナ2 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_扶養家族カナ5 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_扶養家族カナ10 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_扶養家族カナ9 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_扶養家族カナ4 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_扶養家族カナ8 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_扶養家族カナ7 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_扶養家族カナ6 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_扶養家族カナ3 As GrapeCity.Win.Input.Interop.Edit
    ''' <summary>
    ''' Like a GroupBox, a Panel scopes the exclusivity of the rdo_配偶者同居 radio buttons it contains.
    ''' </summary>
    Friend WithEvents pnl_配偶者同居 As System.Windows.Forms.Panel
    Friend WithEvents rdo_配偶者同居3 As System.Windows.Forms.RadioButton
    Friend WithEvents rdo_配偶者同居2 As System.Windows.Forms.RadioButton
    Friend WithEvents Chk_定額減税しない As System.Windows.Forms.CheckBox
    Friend WithEvents btn_定額減税解除 As System.Windows.Forms.Button
    Friend WithEvents btn_定額減税開始 As System.Windows.Forms.Button
    Friend WithEvents Label33 As System.Windows.Forms.Label
    ''' <summary>
    ''' GrapeCity Number inputs hold the count, amount and remainder values for the 定額減税 fields.
    ''' </summary>
    Friend WithEvents txt_定額減税_対象者人数 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents txt_定額減税_残額 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents lbl_定額減税額 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents txt_定額減税_額 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents pnl_定額減税 As System.Windows.Forms.Panel
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each dependent slot from 1 to 10 pairs a 扶養同居区分 combo box with a 扶養者所得金額 number input.
    ''' </summary>
    Friend WithEvents cmb_扶養同居区分1 As GrapeCity.Win.Input.Interop.ClassicComboBox
    Friend WithEvents txt_扶養者所得金額1 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents cmb_扶養同居区分10 As GrapeCity.Win.Input.Interop.ClassicComboBox
    Friend WithEvents cmb_扶養同居区分9 As GrapeCity.Win.Input.Interop.ClassicComboBox
    Friend WithEvents cmb_扶養同居区分8 As GrapeCity.Win.Input.Interop.ClassicComboBox
    Friend WithEvents cmb_扶養同居区分7 As GrapeCity.Win.Input.Interop.ClassicComboBox
    Friend WithEvents cmb_扶養同居区分6 As GrapeCity.Win.Input.Interop.ClassicComboBox
    Friend WithEvents cmb_扶養同居区分5 As GrapeCity.Win.Input.Interop.ClassicComboBox
    Friend WithEvents cmb_扶養同居区分4 As GrapeCity.Win.Input.Interop.ClassicComboBox
    Friend WithEvents cmb_扶養同居区分3 As GrapeCity.Win.Input.Interop.ClassicComboBox
    Friend WithEvents cmb_扶養同居区分2 As GrapeCity.Win.Input.Interop.ClassicComboBox
    Friend WithEvents txt_扶養者所得金額10 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_扶養者所得金額9 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_扶養者所得金額8 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_扶養者所得金額7 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_扶養者所得金額6 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_扶養者所得金額5 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_扶養者所得金額4 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_扶養者所得金額3 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_扶養者所得金額2 As GrapeCity.Win.Input.Interop.Number

    ''' <summary>
    ''' Every member has an explicit value, so reordering the members does not change any of them.
    ''' </summary>
    Private Enum EN_VSGCOL As Integer
        等級 = 0
        月額 = 1
        以上 = 2
        未満 = 3
    End Enum

    Private Enum EN_従業員Col As Integer
        e社員No = 0
        e社員名 = 1
    End Enum

    ''' <summary>
    ''' Because this is a Structure, assigning it to another variable copies every field, and
    ''' changes made through the copy leave the original unchanged.
    ''' </summary>
    Private Structure STRUCT_LOCAL
        Public int会社CD As Integer
        Public strConnectionString As String
        Public blnChangeFlg As Boolean
        Public blnDataLoad As Boolean
        Public intMode As Integer
        ''' <summary>
        ''' The type is the private eControlIndex enum declared further down in this class.
        ''' </summary>
        Public ControlIndex As eControlIndex
        Public enm起動 As cls_SLY会社.EN_起動PARAM
    End Structure

    ''' <summary>
    ''' Values run 0 to 7 with no gaps, so each member maps to exactly one integer.
    ''' </summary>
    Private Enum eControlIndex As Integer
        eコード = 0
        e名称 = 1
        e略称 = 2
        eKANA = 3
        e担当者区分 = 4
        e月間目標額 = 5
        e有効区分 = 6
        eその他 = 7
    End Enum
End Class
