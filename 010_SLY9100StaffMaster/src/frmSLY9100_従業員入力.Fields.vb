' Declares the fields of a Windows Forms entry form for employee records: database constants,
' per-form state, three helper objects, and controls for personal, pay, insurance, tax and
' dependent data. The connection constant is a Jet OLE DB template whose data source is the
' literal token %PATH%, so that token has to be replaced before the string can open a database.
' m_Local and the helper fields are instance fields, so their values last as long as the form and
' are shared by every method of the class. Every control field is Friend WithEvents, which lets
' any method of the class bind to that control's events with a Handles clause. Dependent details
' repeat as numbered sets; slots 1 to 4 each have a relationship box, a group box of three radio
' buttons, a birth-date control and a name box.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmSLY9100_従業員入力
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A Const with no access modifier inside a class is Private, so these three constants are
    ''' visible only within this form class, across all of its partial declarations. The Data Source
    ''' value here is the placeholder %PATH%, not a usable path, so code that opens a connection has
    ''' to substitute the real location first.
    ''' </summary>
    Const CN_CONNECTION As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=%PATH%;Persist Security Info=False;User ID=Admin;Jet OLEDB:Database Password="
    ''' <summary>
    ''' Database file name kept apart from the connection template, which carries only the %PATH%
    ''' token where a location belongs.
    ''' </summary>
    Const CN_MDB As String = "Salary.mdb"
    Const CN_APPNAME As String = "給与君"

    ''' <summary>
    ''' A class-level Dim declares a Private field, so this value lasts for the form's lifetime
    ''' instead of being rebuilt in each event handler.
    ''' </summary>
    Dim m_Local As STRUCT_LOCAL

    ''' <summary>
    ''' The three helper fields are declared without New, so each holds its type's default value
    ''' (Nothing for a class) until some code assigns an instance; calling members before that fails
    ''' for a reference type.
    ''' </summary>
    Private m_clsICF As cls_PelnotraCommonFunction
    Private m_clsINPUT As cls_InputMAN
    Private m_cls_SLY As cls_SLY

    ''' <summary>
    ''' Container field used by the designer pattern for components the form owns; it stays Nothing
    ''' until something creates it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' For a WithEvents field, assigning a new object detaches Handles-bound handlers from the old
    ''' control and attaches them to the new one, so reassigning these fields also moves their event
    ''' wiring.
    ''' </summary>
    Friend WithEvents lbl_Mode As System.Windows.Forms.Label
    Friend WithEvents lbl_Msg As System.Windows.Forms.Label
    Friend WithEvents btn_印刷 As System.Windows.Forms.Button
    Friend WithEvents btn_登録 As System.Windows.Forms.Button
    Friend WithEvents btn_閉じる As System.Windows.Forms.Button
    Friend WithEvents lbl_登録件数 As System.Windows.Forms.Label
    Friend WithEvents btn_削除 As System.Windows.Forms.Button
    ''' <summary>
    ''' GrapeCity container control; the controls placed inside it are not distinguishable from
    ''' these declarations alone.
    ''' </summary>
    Friend WithEvents con As GrapeCity.Win.Containers.GcContainer
    Friend WithEvents txt_KANA As GrapeCity.Win.Input.Interop.Edit
    ''' <summary>
    ''' IME component from the GrapeCity input library, declared alongside the kana and name edit
    ''' boxes it can be linked to.
    ''' </summary>
    Friend WithEvents Ime1 As GrapeCity.Win.Input.Interop.Ime
    Friend WithEvents txt_氏名 As GrapeCity.Win.Input.Interop.Edit
    ''' <summary>
    ''' The employee number uses a numeric input control, not a text box, so its value is read as a
    ''' number.
    ''' </summary>
    Friend WithEvents txt_社員番号 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents cmb_性別 As GrapeCity.Win.Input.Interop.ClassicComboBox
    Friend WithEvents txt_住所2 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_住所1 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents btn_住所更新 As System.Windows.Forms.Button
    ''' <summary>
    ''' The postal code uses a mask control, so its input follows a fixed pattern; btn_住所更新 sits
    ''' beside it among the address fields.
    ''' </summary>
    Friend WithEvents msk_郵便番号 As GrapeCity.Win.Input.Interop.Mask
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Container1 As GrapeCity.Win.Containers.GcContainer
    Friend WithEvents cmb_健康保険 As GrapeCity.Win.Input.Interop.ClassicComboBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Container2 As GrapeCity.Win.Containers.GcContainer
    Friend WithEvents cmb_源泉所得税 As GrapeCity.Win.Input.Interop.ClassicComboBox
    Friend WithEvents cmb_雇用保険 As GrapeCity.Win.Input.Interop.ClassicComboBox
    Friend WithEvents cmb_厚生年金 As GrapeCity.Win.Input.Interop.ClassicComboBox
    Friend WithEvents cmb_老年者 As GrapeCity.Win.Input.Interop.ClassicComboBox
    Friend WithEvents cmb_障害者区分 As GrapeCity.Win.Input.Interop.ClassicComboBox
    Friend WithEvents cmb_寡婦区分 As GrapeCity.Win.Input.Interop.ClassicComboBox
    Friend WithEvents cmb_勤労学生区分 As GrapeCity.Win.Input.Interop.ClassicComboBox
    ''' <summary>
    ''' Dependent-count fields, one numeric control per category, ending with txt_扶養等の数 for the
    ''' total number of dependents and similar persons.
    ''' </summary>
    Friend WithEvents txt_一般扶養親族 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_特定扶養親族 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_老人扶養親族 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_同居老親等 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_同居特別障害一般 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_一般障害者 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_同居特別障害老親 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_同居特別障害老人 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_同居特別障害特定 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_特別障害者 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_扶養等の数 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Resident-tax amounts for June and July have separate numeric controls.
    ''' </summary>
    Friend WithEvents txt_住民税6月 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents Container3 As GrapeCity.Win.Containers.GcContainer
    Friend WithEvents txt_住民税7月 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents btn_入力取消 As System.Windows.Forms.Button
    Friend WithEvents txt_口座番号 As GrapeCity.Win.Input.Interop.Edit
    ''' <summary>
    ''' txtx_住民税7月 is a separate field from txt_住民税7月; the names differ by one letter and refer to
    ''' two different controls, so check which one a handler uses before editing it.
    ''' </summary>
    Friend WithEvents txtx_住民税7月 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents cmb_配偶者障害区分 As GrapeCity.Win.Input.Interop.ClassicComboBox
    Friend WithEvents cmb_配偶者区分 As GrapeCity.Win.Input.Interop.ClassicComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txt_休日出勤単価 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_時間外単価 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents con_振込先 As GrapeCity.Win.Containers.GcContainer
    ''' <summary>
    ''' WinForms radio buttons clear each other only within the same parent control, so these two
    ''' pay-method options work as one choice only while they share a parent.
    ''' </summary>
    Friend WithEvents opt_給与支払方法1 As System.Windows.Forms.RadioButton
    Friend WithEvents opt_給与支払方法2 As System.Windows.Forms.RadioButton
    Friend WithEvents cmb_部署 As GrapeCity.Win.Input.Interop.ClassicComboBox
    Friend WithEvents BalloonTip1 As GrapeCity.Win.Components.GcBalloonTip
    ''' <summary>
    ''' The employee's birth date is split across three combo boxes for year, month and day, so a
    ''' full date exists only after all three selections are read together; the hire and retirement
    ''' dates below follow the same three-part pattern.
    ''' </summary>
    Friend WithEvents cmb_生年月日_年 As GrapeCity.Win.Input.Interop.ClassicComboBox
    Friend WithEvents cmb_生年月日_月 As GrapeCity.Win.Input.Interop.ClassicComboBox
    Friend WithEvents cmb_生年月日_日 As GrapeCity.Win.Input.Interop.ClassicComboBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents cmb_入社日付_日 As GrapeCity.Win.Input.Interop.ClassicComboBox
    Friend WithEvents cmb_退職日付_日 As GrapeCity.Win.Input.Interop.ClassicComboBox
    Friend WithEvents cmb_入社日付_月 As GrapeCity.Win.Input.Interop.ClassicComboBox
    Friend WithEvents cmb_退職日付_月 As GrapeCity.Win.Input.Interop.ClassicComboBox
    Friend WithEvents cmb_退職日付_年 As GrapeCity.Win.Input.Interop.ClassicComboBox
    Friend WithEvents cmb_入社日付_年 As GrapeCity.Win.Input.Interop.ClassicComboBox
    Friend WithEvents txt_銀行名 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_支店名 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents con_扶養家族 As GrapeCity.Win.Containers.GcContainer
    Friend WithEvents txt_配偶者氏名 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents cmb_配偶者所得区分 As GrapeCity.Win.Input.Interop.ClassicComboBox
    ''' <summary>
    ''' The spouse's income amount is numeric input next to a combo box for the spouse's income
    ''' category, so both values are held separately.
    ''' </summary>
    Friend WithEvents txt_配偶者所得金額 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The spouse's birth date uses a single date control, unlike the three-combo layout used for
    ''' the employee's own dates.
    ''' </summary>
    Friend WithEvents dte_配偶者生年月日 As GrapeCity.Win.Input.Interop.Date
    Friend WithEvents txt_扶養続柄1 As GrapeCity.Win.Input.Interop.Edit
    ''' <summary>
    ''' Each dependent slot has a group box containing three radio buttons, suffixed A, B and C,
    ''' which makes the three mutually exclusive within that slot; the spouse uses the same A/B/C
    ''' set.
    ''' </summary>
    Friend WithEvents grp_扶養家族1 As System.Windows.Forms.GroupBox
    Friend WithEvents rb_扶養障害者1_C As System.Windows.Forms.RadioButton
    Friend WithEvents rb_扶養障害者1_B As System.Windows.Forms.RadioButton
    Friend WithEvents rb_扶養障害者1_A As System.Windows.Forms.RadioButton
    Friend WithEvents dte_扶養生年月日1 As GrapeCity.Win.Input.Interop.Date
    Friend WithEvents txt_扶養家族氏名1 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents rb_配偶者障害者_C As System.Windows.Forms.RadioButton
    Friend WithEvents rb_配偶者障害者_B As System.Windows.Forms.RadioButton
    Friend WithEvents rb_配偶者障害者_A As System.Windows.Forms.RadioButton
    Friend WithEvents txt_扶養続柄2 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents grp_扶養家族2 As System.Windows.Forms.GroupBox
    Friend WithEvents rb_扶養障害者2_C As System.Windows.Forms.RadioButton
    Friend WithEvents rb_扶養障害者2_B As System.Windows.Forms.RadioButton
    Friend WithEvents rb_扶養障害者2_A As System.Windows.Forms.RadioButton
    Friend WithEvents dte_扶養生年月日2 As GrapeCity.Win.Input.Interop.Date
    Friend WithEvents txt_扶養家族氏名2 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txt_扶養続柄3 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents grp_扶養家族3 As System.Windows.Forms.GroupBox
    Friend WithEvents rb_扶養障害者3_C As System.Windows.Forms.RadioButton
    Friend WithEvents rb_扶養障害者3_B As System.Windows.Forms.RadioButton
    Friend WithEvents rb_扶養障害者3_A As System.Windows.Forms.RadioButton
    Friend WithEvents dte_扶養生年月日3 As GrapeCity.Win.Input.Interop.Date
    Friend WithEvents txt_扶養家族氏名3 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txt_扶養続柄4 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents grp_扶養家族4 As System.Windows.Forms.GroupBox
    Friend WithEvents rb_扶養障害者4_C As System.Windows.Forms.RadioButton
    Friend WithEvents rb_扶養障害者4_B As System.Windows.Forms.RadioButton
    Friend WithEvents rb_扶養障害者4_A As System.Windows.Forms.RadioButton
    Friend WithEvents dte_扶養生年月日4 As GrapeCity.Win.Input.Interop.Date
    Friend WithEvents txt_扶養家族氏名4 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txt_役職 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents Label24 As System.Windows.Forms.Label
    ''' <summary>
    ''' Unit rates for overtime, holiday work and late-night work each have their own numeric
    ''' control.
    ''' </summary>
    Friend WithEvents txt_深夜単価 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents Label25 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each insurance section pairs a numeric grade box and a button with its own DataGridView; the
    ''' typed column fields below belong to these grids.
    ''' </summary>
    Friend WithEvents dgv_健康保険 As System.Windows.Forms.DataGridView
    Friend WithEvents txt_健康保険_等級 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents btn_健康保険_等級 As System.Windows.Forms.Button
    Friend WithEvents txt_厚生年金_等級 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents btn_厚生年金_等級 As System.Windows.Forms.Button
    Friend WithEvents dgv_厚生年金 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Column fields named 健康保険, 月額, 以上 and 未満 are DataGridViewTextBoxColumn instances, so their
    ''' cells hold text.
    ''' </summary>
    Friend WithEvents 健康保険 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 月額 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 以上 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 未満 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Resident tax and income tax each have a check box, separate from the withholding-tax combo
    ''' box above.
    ''' </summary>
    Friend WithEvents Chk_住民税 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_所得税 As System.Windows.Forms.CheckBox
    Friend WithEvents cmb_介護保険 As GrapeCity.Win.Input.Interop.ClassicComboBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents cmb_年末調整有無 As GrapeCity.Win.Input.Interop.ClassicComboBox
    ''' <summary>
    ''' The employee grid is a separate DataGridView from the two insurance grids.
    ''' </summary>
    Friend WithEvents dgv_従業員 As System.Windows.Forms.DataGridView
    Friend WithEvents btn_社員番号変更 As System.Windows.Forms.Button
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    ''' <summary>
    ''' Fields for dependent slots 5 to 10 are declared out of numeric order, so find a slot's
    ''' controls by name and not by position in this list.
    ''' </summary>
    Friend WithEvents dte_扶養生年月日5 As GrapeCity.Win.Input.Interop.Date
    Friend WithEvents dte_扶養生年月日7 As GrapeCity.Win.Input.Interop.Date
    Friend WithEvents dte_扶養生年月日10 As GrapeCity.Win.Input.Interop.Date
    Friend WithEvents dte_扶養生年月日8 As GrapeCity.Win.Input.Interop.Date
    Friend WithEvents dte_扶養生年月日9 As GrapeCity.Win.Input.Interop.Date
    Friend WithEvents dte_扶養生年月日6 As GrapeCity.Win.Input.Interop.Date
    Friend WithEvents txt_扶養続柄5 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_扶養続柄7 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_扶養続柄9 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_扶養続柄10 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_扶養続柄6 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_扶養続柄8 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_扶養家族氏名5 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_扶養家族氏名6 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_扶養家族氏名7 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_扶養家族氏名8 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_扶養家族氏名9 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_扶養家族氏名10 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    ''' <summary>
    ''' Group boxes for the later slots hold their own A/B/C radio buttons, keeping each slot's
    ''' choice independent of the others.
    ''' </summary>
    Friend WithEvents grp_扶養家族10 As System.Windows.Forms.GroupBox
    Friend WithEvents rb_扶養障害者10_C As System.Windows.Forms.RadioButton
    Friend WithEvents rb_扶養障害者10_B As System.Windows.Forms.RadioButton
    Friend WithEvents rb_扶養障害者10_A As System.Windows.Forms.RadioButton
    Friend WithEvents grp_扶養家族9 As System.Windows.Forms.GroupBox
    Friend WithEvents rb_扶養障害者9_C As System.Windows.Forms.RadioButton
    Friend WithEvents rb_扶養障害者9_B As System.Windows.Forms.RadioButton
    Friend WithEvents rb_扶養障害者9_A As System.Windows.Forms.RadioButton
    Friend WithEvents grp_扶養家族7 As System.Windows.Forms.GroupBox
    Friend WithEvents rb_扶養障害者7_C As System.Windows.Forms.RadioButton
    Friend WithEvents rb_扶養障害者7_B As System.Windows.Forms.RadioButton
    Friend WithEvents rb_扶養障害者7_A As System.Windows.Forms.RadioButton
    Friend WithEvents grp_扶養家族5 As System.Windows.Forms.GroupBox
    Friend WithEvents rb_扶養障害者5_C As System.Windows.Forms.RadioButton
    Friend WithEvents rb_扶養障害者5_B As System.Windows.Forms.RadioButton
    Friend WithEvents rb_扶養障害者5_A As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Group box for dependent slot 6, following the grp_扶養家族 naming used for the other numbered
    ''' slots.
    ''' </summary>
    Friend WithEvents grp_扶養家族6 As System.Windows.Forms.GroupBox

End Class
