Partial Class frmSLY9100_従業員入力
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSLY9100_従業員入力))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.lbl_Mode = New System.Windows.Forms.Label()
        Me.lbl_Msg = New System.Windows.Forms.Label()
        Me.btn_印刷 = New System.Windows.Forms.Button()
        Me.btn_登録 = New System.Windows.Forms.Button()
        Me.btn_閉じる = New System.Windows.Forms.Button()
        Me.lbl_登録件数 = New System.Windows.Forms.Label()
        Me.btn_入力取消 = New System.Windows.Forms.Button()
        Me.btn_削除 = New System.Windows.Forms.Button()
        Me.con = New GrapeCity.Win.Containers.GcContainer()
        Me.Chk_定額減税しない = New System.Windows.Forms.CheckBox()
        Me.con_振込先 = New GrapeCity.Win.Containers.GcContainer()
        Me.txt_支店名 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_銀行名 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_口座番号 = New GrapeCity.Win.Input.Interop.Edit()
        Me.btn_定額減税解除 = New System.Windows.Forms.Button()
        Me.btn_社員番号変更 = New System.Windows.Forms.Button()
        Me.btn_定額減税開始 = New System.Windows.Forms.Button()
        Me.dgv_従業員 = New System.Windows.Forms.DataGridView()
        Me.No = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.氏名 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.dgv_厚生年金 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_健康保険 = New System.Windows.Forms.DataGridView()
        Me.健康保険 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.月額 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.以上 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.未満 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txt_深夜単価 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_役職 = New GrapeCity.Win.Input.Interop.Edit()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.con_扶養家族 = New GrapeCity.Win.Containers.GcContainer()
        Me.txt_扶養者所得金額1 = New GrapeCity.Win.Input.Interop.Number()
        Me.cmb_扶養同居区分1 = New GrapeCity.Win.Input.Interop.ClassicComboBox()
        Me.pnl_定額減税 = New System.Windows.Forms.Panel()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.txt_定額減税_額 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_定額減税_対象者人数 = New GrapeCity.Win.Input.Interop.Number()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.txt_定額減税_残額 = New GrapeCity.Win.Input.Interop.Number()
        Me.lbl_定額減税額 = New System.Windows.Forms.Label()
        Me.pnl_配偶者同居 = New System.Windows.Forms.Panel()
        Me.rdo_配偶者同居3 = New System.Windows.Forms.RadioButton()
        Me.rdo_配偶者同居2 = New System.Windows.Forms.RadioButton()
        Me.txt_扶養家族カナ1 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_扶養家族カナ2 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_扶養家族カナ5 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_扶養家族カナ10 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_扶養家族カナ9 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_扶養家族カナ4 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_扶養家族カナ8 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_扶養家族カナ7 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_扶養家族カナ6 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_扶養家族カナ3 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_配偶者カナ = New GrapeCity.Win.Input.Interop.Edit()
        Me.grp_扶養家族10 = New System.Windows.Forms.GroupBox()
        Me.rb_扶養障害者10_C = New System.Windows.Forms.RadioButton()
        Me.rb_扶養障害者10_B = New System.Windows.Forms.RadioButton()
        Me.rb_扶養障害者10_A = New System.Windows.Forms.RadioButton()
        Me.grp_扶養家族9 = New System.Windows.Forms.GroupBox()
        Me.rb_扶養障害者9_C = New System.Windows.Forms.RadioButton()
        Me.rb_扶養障害者9_B = New System.Windows.Forms.RadioButton()
        Me.rb_扶養障害者9_A = New System.Windows.Forms.RadioButton()
        Me.grp_扶養家族7 = New System.Windows.Forms.GroupBox()
        Me.rb_扶養障害者7_C = New System.Windows.Forms.RadioButton()
        Me.rb_扶養障害者7_B = New System.Windows.Forms.RadioButton()
        Me.rb_扶養障害者7_A = New System.Windows.Forms.RadioButton()
        Me.grp_扶養家族5 = New System.Windows.Forms.GroupBox()
        Me.rb_扶養障害者5_C = New System.Windows.Forms.RadioButton()
        Me.rb_扶養障害者5_B = New System.Windows.Forms.RadioButton()
        Me.rb_扶養障害者5_A = New System.Windows.Forms.RadioButton()
        Me.grp_扶養家族6 = New System.Windows.Forms.GroupBox()
        Me.rb_扶養障害者6_C = New System.Windows.Forms.RadioButton()
        Me.rb_扶養障害者6_B = New System.Windows.Forms.RadioButton()
        Me.rb_扶養障害者6_A = New System.Windows.Forms.RadioButton()
        Me.grp_扶養家族8 = New System.Windows.Forms.GroupBox()
        Me.rb_扶養障害者8_C = New System.Windows.Forms.RadioButton()
        Me.rb_扶養障害者8_B = New System.Windows.Forms.RadioButton()
        Me.rb_扶養障害者8_A = New System.Windows.Forms.RadioButton()
        Me.dte_扶養生年月日5 = New GrapeCity.Win.Input.Interop.Date()
        Me.dte_扶養生年月日7 = New GrapeCity.Win.Input.Interop.Date()
        Me.dte_扶養生年月日10 = New GrapeCity.Win.Input.Interop.Date()
        Me.dte_扶養生年月日8 = New GrapeCity.Win.Input.Interop.Date()
        Me.dte_扶養生年月日9 = New GrapeCity.Win.Input.Interop.Date()
        Me.dte_扶養生年月日6 = New GrapeCity.Win.Input.Interop.Date()
        Me.txt_扶養続柄5 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_扶養続柄7 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_扶養続柄9 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_扶養続柄10 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_扶養続柄6 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_扶養続柄8 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_扶養家族氏名5 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_扶養家族氏名6 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_扶養家族氏名7 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_扶養家族氏名8 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_扶養家族氏名9 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_扶養家族氏名10 = New GrapeCity.Win.Input.Interop.Edit()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txt_扶養続柄4 = New GrapeCity.Win.Input.Interop.Edit()
        Me.grp_扶養家族4 = New System.Windows.Forms.GroupBox()
        Me.rb_扶養障害者4_C = New System.Windows.Forms.RadioButton()
        Me.rb_扶養障害者4_B = New System.Windows.Forms.RadioButton()
        Me.rb_扶養障害者4_A = New System.Windows.Forms.RadioButton()
        Me.dte_扶養生年月日4 = New GrapeCity.Win.Input.Interop.Date()
        Me.txt_扶養家族氏名4 = New GrapeCity.Win.Input.Interop.Edit()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txt_扶養続柄3 = New GrapeCity.Win.Input.Interop.Edit()
        Me.grp_扶養家族3 = New System.Windows.Forms.GroupBox()
        Me.rb_扶養障害者3_C = New System.Windows.Forms.RadioButton()
        Me.rb_扶養障害者3_B = New System.Windows.Forms.RadioButton()
        Me.rb_扶養障害者3_A = New System.Windows.Forms.RadioButton()
        Me.dte_扶養生年月日3 = New GrapeCity.Win.Input.Interop.Date()
        Me.txt_扶養家族氏名3 = New GrapeCity.Win.Input.Interop.Edit()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txt_扶養続柄2 = New GrapeCity.Win.Input.Interop.Edit()
        Me.grp_扶養家族2 = New System.Windows.Forms.GroupBox()
        Me.rb_扶養障害者2_C = New System.Windows.Forms.RadioButton()
        Me.rb_扶養障害者2_B = New System.Windows.Forms.RadioButton()
        Me.rb_扶養障害者2_A = New System.Windows.Forms.RadioButton()
        Me.dte_扶養生年月日2 = New GrapeCity.Win.Input.Interop.Date()
        Me.txt_扶養家族氏名2 = New GrapeCity.Win.Input.Interop.Edit()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txt_扶養続柄1 = New GrapeCity.Win.Input.Interop.Edit()
        Me.grp_扶養家族1 = New System.Windows.Forms.GroupBox()
        Me.rb_扶養障害者1_C = New System.Windows.Forms.RadioButton()
        Me.rb_扶養障害者1_B = New System.Windows.Forms.RadioButton()
        Me.rb_扶養障害者1_A = New System.Windows.Forms.RadioButton()
        Me.dte_扶養生年月日1 = New GrapeCity.Win.Input.Interop.Date()
        Me.txt_扶養家族氏名1 = New GrapeCity.Win.Input.Interop.Edit()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.rb_配偶者障害者_C = New System.Windows.Forms.RadioButton()
        Me.rb_配偶者障害者_B = New System.Windows.Forms.RadioButton()
        Me.rb_配偶者障害者_A = New System.Windows.Forms.RadioButton()
        Me.dte_配偶者生年月日 = New GrapeCity.Win.Input.Interop.Date()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txt_配偶者所得金額 = New GrapeCity.Win.Input.Interop.Number()
        Me.cmb_配偶者所得区分 = New GrapeCity.Win.Input.Interop.ClassicComboBox()
        Me.txt_配偶者氏名 = New GrapeCity.Win.Input.Interop.Edit()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.cmb_入社日付_日 = New GrapeCity.Win.Input.Interop.ClassicComboBox()
        Me.cmb_退職日付_日 = New GrapeCity.Win.Input.Interop.ClassicComboBox()
        Me.cmb_入社日付_月 = New GrapeCity.Win.Input.Interop.ClassicComboBox()
        Me.cmb_退職日付_月 = New GrapeCity.Win.Input.Interop.ClassicComboBox()
        Me.cmb_退職日付_年 = New GrapeCity.Win.Input.Interop.ClassicComboBox()
        Me.cmb_入社日付_年 = New GrapeCity.Win.Input.Interop.ClassicComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.cmb_生年月日_日 = New GrapeCity.Win.Input.Interop.ClassicComboBox()
        Me.cmb_生年月日_月 = New GrapeCity.Win.Input.Interop.ClassicComboBox()
        Me.cmb_生年月日_年 = New GrapeCity.Win.Input.Interop.ClassicComboBox()
        Me.cmb_部署 = New GrapeCity.Win.Input.Interop.ClassicComboBox()
        Me.opt_給与支払方法2 = New System.Windows.Forms.RadioButton()
        Me.opt_給与支払方法1 = New System.Windows.Forms.RadioButton()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txt_休日出勤単価 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_時間外単価 = New GrapeCity.Win.Input.Interop.Number()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Container3 = New GrapeCity.Win.Containers.GcContainer()
        Me.Chk_住民税 = New System.Windows.Forms.CheckBox()
        Me.txt_住民税7月 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_住民税6月 = New GrapeCity.Win.Input.Interop.Number()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Container2 = New GrapeCity.Win.Containers.GcContainer()
        Me.cmb_年末調整有無 = New GrapeCity.Win.Input.Interop.ClassicComboBox()
        Me.Chk_所得税 = New System.Windows.Forms.CheckBox()
        Me.cmb_配偶者障害区分 = New GrapeCity.Win.Input.Interop.ClassicComboBox()
        Me.cmb_配偶者区分 = New GrapeCity.Win.Input.Interop.ClassicComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txt_扶養等の数 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_特別障害者 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_同居特別障害老親 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_同居特別障害老人 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_同居特別障害特定 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_同居特別障害一般 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_一般障害者 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_特定扶養親族 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_老人扶養親族 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_同居老親等 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_一般扶養親族 = New GrapeCity.Win.Input.Interop.Number()
        Me.cmb_勤労学生区分 = New GrapeCity.Win.Input.Interop.ClassicComboBox()
        Me.cmb_寡婦区分 = New GrapeCity.Win.Input.Interop.ClassicComboBox()
        Me.cmb_老年者 = New GrapeCity.Win.Input.Interop.ClassicComboBox()
        Me.cmb_障害者区分 = New GrapeCity.Win.Input.Interop.ClassicComboBox()
        Me.cmb_源泉所得税 = New GrapeCity.Win.Input.Interop.ClassicComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Container1 = New GrapeCity.Win.Containers.GcContainer()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.cmb_介護保険 = New GrapeCity.Win.Input.Interop.ClassicComboBox()
        Me.btn_厚生年金_等級 = New System.Windows.Forms.Button()
        Me.txt_厚生年金_等級 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_健康保険_等級 = New GrapeCity.Win.Input.Interop.Number()
        Me.btn_健康保険_等級 = New System.Windows.Forms.Button()
        Me.cmb_雇用保険 = New GrapeCity.Win.Input.Interop.ClassicComboBox()
        Me.cmb_厚生年金 = New GrapeCity.Win.Input.Interop.ClassicComboBox()
        Me.cmb_健康保険 = New GrapeCity.Win.Input.Interop.ClassicComboBox()
        Me.txt_住所2 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_住所1 = New GrapeCity.Win.Input.Interop.Edit()
        Me.btn_住所更新 = New System.Windows.Forms.Button()
        Me.msk_郵便番号 = New GrapeCity.Win.Input.Interop.Mask()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cmb_性別 = New GrapeCity.Win.Input.Interop.ClassicComboBox()
        Me.txt_社員番号 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_氏名 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_KANA = New GrapeCity.Win.Input.Interop.Edit()
        Me.Ime1 = New GrapeCity.Win.Input.Interop.Ime()
        Me.txtx_住民税7月 = New GrapeCity.Win.Input.Interop.Number()
        Me.BalloonTip1 = New GrapeCity.Win.Components.GcBalloonTip()
        Me.cmb_扶養同居区分2 = New GrapeCity.Win.Input.Interop.ClassicComboBox()
        Me.cmb_扶養同居区分3 = New GrapeCity.Win.Input.Interop.ClassicComboBox()
        Me.cmb_扶養同居区分4 = New GrapeCity.Win.Input.Interop.ClassicComboBox()
        Me.cmb_扶養同居区分5 = New GrapeCity.Win.Input.Interop.ClassicComboBox()
        Me.cmb_扶養同居区分6 = New GrapeCity.Win.Input.Interop.ClassicComboBox()
        Me.cmb_扶養同居区分7 = New GrapeCity.Win.Input.Interop.ClassicComboBox()
        Me.cmb_扶養同居区分8 = New GrapeCity.Win.Input.Interop.ClassicComboBox()
        Me.cmb_扶養同居区分9 = New GrapeCity.Win.Input.Interop.ClassicComboBox()
        Me.cmb_扶養同居区分10 = New GrapeCity.Win.Input.Interop.ClassicComboBox()
        Me.txt_扶養者所得金額2 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_扶養者所得金額3 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_扶養者所得金額4 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_扶養者所得金額5 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_扶養者所得金額6 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_扶養者所得金額7 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_扶養者所得金額8 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_扶養者所得金額9 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_扶養者所得金額10 = New GrapeCity.Win.Input.Interop.Number()
        Me.con.SuspendLayout()
        Me.con_振込先.SuspendLayout()
        CType(Me.txt_支店名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_銀行名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_口座番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_従業員, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_厚生年金, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_健康保険, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_深夜単価, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_役職, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.con_扶養家族.SuspendLayout()
        CType(Me.txt_扶養者所得金額1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_扶養同居区分1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_定額減税.SuspendLayout()
        CType(Me.txt_定額減税_額, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_定額減税_対象者人数, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_定額減税_残額, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_配偶者同居.SuspendLayout()
        CType(Me.txt_扶養家族カナ1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_扶養家族カナ2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_扶養家族カナ5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_扶養家族カナ10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_扶養家族カナ9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_扶養家族カナ4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_扶養家族カナ8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_扶養家族カナ7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_扶養家族カナ6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_扶養家族カナ3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_配偶者カナ, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp_扶養家族10.SuspendLayout()
        Me.grp_扶養家族9.SuspendLayout()
        Me.grp_扶養家族7.SuspendLayout()
        Me.grp_扶養家族5.SuspendLayout()
        Me.grp_扶養家族6.SuspendLayout()
        Me.grp_扶養家族8.SuspendLayout()
        CType(Me.dte_扶養生年月日5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dte_扶養生年月日7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dte_扶養生年月日10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dte_扶養生年月日8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dte_扶養生年月日9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dte_扶養生年月日6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_扶養続柄5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_扶養続柄7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_扶養続柄9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_扶養続柄10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_扶養続柄6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_扶養続柄8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_扶養家族氏名5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_扶養家族氏名6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_扶養家族氏名7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_扶養家族氏名8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_扶養家族氏名9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_扶養家族氏名10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_扶養続柄4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp_扶養家族4.SuspendLayout()
        CType(Me.dte_扶養生年月日4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_扶養家族氏名4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_扶養続柄3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp_扶養家族3.SuspendLayout()
        CType(Me.dte_扶養生年月日3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_扶養家族氏名3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_扶養続柄2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp_扶養家族2.SuspendLayout()
        CType(Me.dte_扶養生年月日2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_扶養家族氏名2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_扶養続柄1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp_扶養家族1.SuspendLayout()
        CType(Me.dte_扶養生年月日1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_扶養家族氏名1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.dte_配偶者生年月日, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_配偶者所得金額, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_配偶者所得区分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_配偶者氏名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_入社日付_日, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_退職日付_日, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_入社日付_月, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_退職日付_月, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_退職日付_年, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_入社日付_年, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_生年月日_日, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_生年月日_月, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_生年月日_年, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_部署, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_休日出勤単価, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_時間外単価, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.Container3.SuspendLayout()
        CType(Me.txt_住民税7月, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_住民税6月, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.Container2.SuspendLayout()
        CType(Me.cmb_年末調整有無, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_配偶者障害区分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_配偶者区分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_扶養等の数, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_特別障害者, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_同居特別障害老親, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_同居特別障害老人, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_同居特別障害特定, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_同居特別障害一般, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_一般障害者, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_特定扶養親族, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_老人扶養親族, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_同居老親等, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_一般扶養親族, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_勤労学生区分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_寡婦区分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_老年者, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_障害者区分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_源泉所得税, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.Container1.SuspendLayout()
        CType(Me.cmb_介護保険, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_厚生年金_等級, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_健康保険_等級, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_雇用保険, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_厚生年金, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_健康保険, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_住所2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_住所1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.msk_郵便番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_性別, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_社員番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_氏名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_KANA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtx_住民税7月, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_扶養同居区分2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_扶養同居区分3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_扶養同居区分4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_扶養同居区分5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_扶養同居区分6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_扶養同居区分7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_扶養同居区分8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_扶養同居区分9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_扶養同居区分10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_扶養者所得金額2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_扶養者所得金額3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_扶養者所得金額4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_扶養者所得金額5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_扶養者所得金額6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_扶養者所得金額7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_扶養者所得金額8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_扶養者所得金額9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_扶養者所得金額10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbl_Mode
        '
        Me.lbl_Mode.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        resources.ApplyResources(Me.lbl_Mode, "lbl_Mode")
        Me.lbl_Mode.Name = "lbl_Mode"
        '
        'lbl_Msg
        '
        Me.lbl_Msg.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        resources.ApplyResources(Me.lbl_Msg, "lbl_Msg")
        Me.lbl_Msg.Name = "lbl_Msg"
        '
        'btn_印刷
        '
        resources.ApplyResources(Me.btn_印刷, "btn_印刷")
        Me.btn_印刷.Name = "btn_印刷"
        Me.btn_印刷.UseVisualStyleBackColor = True
        '
        'btn_登録
        '
        resources.ApplyResources(Me.btn_登録, "btn_登録")
        Me.btn_登録.Name = "btn_登録"
        Me.btn_登録.UseVisualStyleBackColor = True
        '
        'btn_閉じる
        '
        resources.ApplyResources(Me.btn_閉じる, "btn_閉じる")
        Me.btn_閉じる.Name = "btn_閉じる"
        Me.btn_閉じる.UseVisualStyleBackColor = True
        '
        'lbl_登録件数
        '
        Me.lbl_登録件数.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        resources.ApplyResources(Me.lbl_登録件数, "lbl_登録件数")
        Me.lbl_登録件数.ForeColor = System.Drawing.Color.White
        Me.lbl_登録件数.Name = "lbl_登録件数"
        '
        'btn_入力取消
        '
        resources.ApplyResources(Me.btn_入力取消, "btn_入力取消")
        Me.btn_入力取消.Name = "btn_入力取消"
        Me.btn_入力取消.UseVisualStyleBackColor = True
        '
        'btn_削除
        '
        resources.ApplyResources(Me.btn_削除, "btn_削除")
        Me.btn_削除.Name = "btn_削除"
        Me.btn_削除.UseVisualStyleBackColor = True
        '
        'con
        '
        Me.con.BackColor = System.Drawing.Color.Transparent
        Me.con.Controls.Add(Me.Chk_定額減税しない)
        Me.con.Controls.Add(Me.con_振込先)
        Me.con.Controls.Add(Me.btn_定額減税解除)
        Me.con.Controls.Add(Me.btn_社員番号変更)
        Me.con.Controls.Add(Me.btn_定額減税開始)
        Me.con.Controls.Add(Me.dgv_従業員)
        Me.con.Controls.Add(Me.Label26)
        Me.con.Controls.Add(Me.dgv_厚生年金)
        Me.con.Controls.Add(Me.dgv_健康保険)
        Me.con.Controls.Add(Me.Label24)
        Me.con.Controls.Add(Me.txt_深夜単価)
        Me.con.Controls.Add(Me.txt_役職)
        Me.con.Controls.Add(Me.GroupBox4)
        Me.con.Controls.Add(Me.Label18)
        Me.con.Controls.Add(Me.Label17)
        Me.con.Controls.Add(Me.cmb_入社日付_日)
        Me.con.Controls.Add(Me.cmb_退職日付_日)
        Me.con.Controls.Add(Me.cmb_入社日付_月)
        Me.con.Controls.Add(Me.cmb_退職日付_月)
        Me.con.Controls.Add(Me.cmb_退職日付_年)
        Me.con.Controls.Add(Me.cmb_入社日付_年)
        Me.con.Controls.Add(Me.Label16)
        Me.con.Controls.Add(Me.cmb_生年月日_日)
        Me.con.Controls.Add(Me.cmb_生年月日_月)
        Me.con.Controls.Add(Me.cmb_生年月日_年)
        Me.con.Controls.Add(Me.cmb_部署)
        Me.con.Controls.Add(Me.opt_給与支払方法2)
        Me.con.Controls.Add(Me.opt_給与支払方法1)
        Me.con.Controls.Add(Me.Label15)
        Me.con.Controls.Add(Me.Label14)
        Me.con.Controls.Add(Me.txt_休日出勤単価)
        Me.con.Controls.Add(Me.txt_時間外単価)
        Me.con.Controls.Add(Me.btn_閉じる)
        Me.con.Controls.Add(Me.btn_入力取消)
        Me.con.Controls.Add(Me.Label13)
        Me.con.Controls.Add(Me.btn_登録)
        Me.con.Controls.Add(Me.btn_削除)
        Me.con.Controls.Add(Me.btn_印刷)
        Me.con.Controls.Add(Me.GroupBox3)
        Me.con.Controls.Add(Me.GroupBox2)
        Me.con.Controls.Add(Me.GroupBox1)
        Me.con.Controls.Add(Me.txt_住所2)
        Me.con.Controls.Add(Me.txt_住所1)
        Me.con.Controls.Add(Me.btn_住所更新)
        Me.con.Controls.Add(Me.msk_郵便番号)
        Me.con.Controls.Add(Me.Label5)
        Me.con.Controls.Add(Me.cmb_性別)
        Me.con.Controls.Add(Me.txt_社員番号)
        Me.con.Controls.Add(Me.lbl_登録件数)
        Me.con.Controls.Add(Me.txt_氏名)
        Me.con.Controls.Add(Me.txt_KANA)
        Me.con.Controls.Add(Me.lbl_Msg)
        Me.con.Controls.Add(Me.lbl_Mode)
        resources.ApplyResources(Me.con, "con")
        Me.con.Name = "con"
        '
        'Chk_定額減税しない
        '
        resources.ApplyResources(Me.Chk_定額減税しない, "Chk_定額減税しない")
        Me.Chk_定額減税しない.ForeColor = System.Drawing.Color.Black
        Me.Chk_定額減税しない.Name = "Chk_定額減税しない"
        Me.Chk_定額減税しない.UseVisualStyleBackColor = True
        '
        'con_振込先
        '
        Me.con_振込先.Controls.Add(Me.txt_支店名)
        Me.con_振込先.Controls.Add(Me.txt_銀行名)
        Me.con_振込先.Controls.Add(Me.txt_口座番号)
        resources.ApplyResources(Me.con_振込先, "con_振込先")
        Me.con_振込先.Name = "con_振込先"
        Me.con_振込先.SetCaptionFormat(Me.txt_支店名, New GrapeCity.Win.Containers.CaptionFormat(80, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Horizontal, GrapeCity.Win.Common.TextWrapMode.WordWrap))
        Me.con_振込先.SetCaptionText(Me.txt_支店名, resources.GetString("txt_支店名.CaptionText"))
        resources.ApplyResources(Me.txt_支店名, "txt_支店名")
        Me.txt_支店名.HighlightText = True
        Me.txt_支店名.MaxLength = 10
        Me.txt_支店名.Name = "txt_支店名"
        Me.con_振込先.SetCaptionFormat(Me.txt_銀行名, New GrapeCity.Win.Containers.CaptionFormat(80, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Horizontal, GrapeCity.Win.Common.TextWrapMode.WordWrap))
        Me.con_振込先.SetCaptionText(Me.txt_銀行名, resources.GetString("txt_銀行名.CaptionText"))
        resources.ApplyResources(Me.txt_銀行名, "txt_銀行名")
        Me.txt_銀行名.HighlightText = True
        Me.txt_銀行名.MaxLength = 10
        Me.txt_銀行名.Name = "txt_銀行名"
        Me.con_振込先.SetCaptionFormat(Me.txt_口座番号, New GrapeCity.Win.Containers.CaptionFormat(80, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 11.25!), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Horizontal, GrapeCity.Win.Common.TextWrapMode.WordWrap))
        Me.con_振込先.SetCaptionText(Me.txt_口座番号, resources.GetString("txt_口座番号.CaptionText"))
        resources.ApplyResources(Me.txt_口座番号, "txt_口座番号")
        Me.txt_口座番号.HighlightText = True
        Me.txt_口座番号.MaxLength = 10
        Me.txt_口座番号.Name = "txt_口座番号"
        '
        'btn_定額減税解除
        '
        resources.ApplyResources(Me.btn_定額減税解除, "btn_定額減税解除")
        Me.btn_定額減税解除.Name = "btn_定額減税解除"
        Me.btn_定額減税解除.UseVisualStyleBackColor = True
        '
        'btn_社員番号変更
        '
        resources.ApplyResources(Me.btn_社員番号変更, "btn_社員番号変更")
        Me.btn_社員番号変更.Name = "btn_社員番号変更"
        Me.btn_社員番号変更.UseVisualStyleBackColor = True
        '
        'btn_定額減税開始
        '
        resources.ApplyResources(Me.btn_定額減税開始, "btn_定額減税開始")
        Me.btn_定額減税開始.Name = "btn_定額減税開始"
        Me.btn_定額減税開始.UseVisualStyleBackColor = True
        '
        'dgv_従業員
        '
        Me.dgv_従業員.AllowUserToAddRows = False
        Me.dgv_従業員.AllowUserToDeleteRows = False
        resources.ApplyResources(Me.dgv_従業員, "dgv_従業員")
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_従業員.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgv_従業員.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_従業員.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.No, Me.氏名})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv_従業員.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgv_従業員.EnableHeadersVisualStyles = False
        Me.dgv_従業員.Name = "dgv_従業員"
        Me.dgv_従業員.ReadOnly = True
        Me.dgv_従業員.RowHeadersVisible = False
        Me.dgv_従業員.RowTemplate.Height = 21
        Me.dgv_従業員.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'No
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N0"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.No.DefaultCellStyle = DataGridViewCellStyle3
        resources.ApplyResources(Me.No, "No")
        Me.No.Name = "No"
        Me.No.ReadOnly = True
        Me.No.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        '氏名
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.Format = "N0"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.氏名.DefaultCellStyle = DataGridViewCellStyle4
        resources.ApplyResources(Me.氏名, "氏名")
        Me.氏名.Name = "氏名"
        Me.氏名.ReadOnly = True
        Me.氏名.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Label26
        '
        resources.ApplyResources(Me.Label26, "Label26")
        Me.Label26.ForeColor = System.Drawing.Color.Red
        Me.Label26.Name = "Label26"
        '
        'dgv_厚生年金
        '
        Me.dgv_厚生年金.AllowUserToAddRows = False
        Me.dgv_厚生年金.AllowUserToDeleteRows = False
        Me.dgv_厚生年金.AllowUserToResizeColumns = False
        Me.dgv_厚生年金.AllowUserToResizeRows = False
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_厚生年金.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.dgv_厚生年金.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_厚生年金.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5})
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv_厚生年金.DefaultCellStyle = DataGridViewCellStyle6
        resources.ApplyResources(Me.dgv_厚生年金, "dgv_厚生年金")
        Me.dgv_厚生年金.Name = "dgv_厚生年金"
        Me.dgv_厚生年金.ReadOnly = True
        Me.dgv_厚生年金.RowHeadersVisible = False
        Me.dgv_厚生年金.RowTemplate.Height = 21
        Me.dgv_厚生年金.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'DataGridViewTextBoxColumn1
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle7
        resources.ApplyResources(Me.DataGridViewTextBoxColumn1, "DataGridViewTextBoxColumn1")
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N0"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle8
        resources.ApplyResources(Me.DataGridViewTextBoxColumn3, "DataGridViewTextBoxColumn3")
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N0"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle9
        resources.ApplyResources(Me.DataGridViewTextBoxColumn4, "DataGridViewTextBoxColumn4")
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N0"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle10
        resources.ApplyResources(Me.DataGridViewTextBoxColumn5, "DataGridViewTextBoxColumn5")
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'dgv_健康保険
        '
        Me.dgv_健康保険.AllowUserToAddRows = False
        Me.dgv_健康保険.AllowUserToDeleteRows = False
        Me.dgv_健康保険.AllowUserToResizeColumns = False
        Me.dgv_健康保険.AllowUserToResizeRows = False
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle11.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_健康保険.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.dgv_健康保険.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_健康保険.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.健康保険, Me.月額, Me.以上, Me.未満})
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle12.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv_健康保険.DefaultCellStyle = DataGridViewCellStyle12
        resources.ApplyResources(Me.dgv_健康保険, "dgv_健康保険")
        Me.dgv_健康保険.Name = "dgv_健康保険"
        Me.dgv_健康保険.ReadOnly = True
        Me.dgv_健康保険.RowHeadersVisible = False
        Me.dgv_健康保険.RowTemplate.Height = 21
        Me.dgv_健康保険.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        '健康保険
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.健康保険.DefaultCellStyle = DataGridViewCellStyle13
        resources.ApplyResources(Me.健康保険, "健康保険")
        Me.健康保険.Name = "健康保険"
        Me.健康保険.ReadOnly = True
        '
        '月額
        '
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "N0"
        DataGridViewCellStyle14.NullValue = Nothing
        Me.月額.DefaultCellStyle = DataGridViewCellStyle14
        resources.ApplyResources(Me.月額, "月額")
        Me.月額.Name = "月額"
        Me.月額.ReadOnly = True
        '
        '以上
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Format = "N0"
        DataGridViewCellStyle15.NullValue = Nothing
        Me.以上.DefaultCellStyle = DataGridViewCellStyle15
        resources.ApplyResources(Me.以上, "以上")
        Me.以上.Name = "以上"
        Me.以上.ReadOnly = True
        '
        '未満
        '
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Format = "N0"
        DataGridViewCellStyle16.NullValue = Nothing
        Me.未満.DefaultCellStyle = DataGridViewCellStyle16
        resources.ApplyResources(Me.未満, "未満")
        Me.未満.Name = "未満"
        Me.未満.ReadOnly = True
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label24.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.Label24, "Label24")
        Me.Label24.Name = "Label24"
        '
        'txt_深夜単価
        '
        Me.con.SetCaptionFormat(Me.txt_深夜単価, New GrapeCity.Win.Containers.CaptionFormat(86, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Horizontal, GrapeCity.Win.Common.TextWrapMode.WordWrap))
        Me.con.SetCaptionText(Me.txt_深夜単価, resources.GetString("txt_深夜単価.CaptionText"))
        Me.txt_深夜単価.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("###,##0.00", "", "", "-", "", "", "Null")
        Me.txt_深夜単価.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.RightOutside, True, GrapeCity.Win.Input.Interop.Visibility.Auto)
        Me.txt_深夜単価.Format = New GrapeCity.Win.Input.Interop.NumberFormat("#####0.00", "", "", "-", "", "", "")
        Me.txt_深夜単価.HighlightText = True
        resources.ApplyResources(Me.txt_深夜単価, "txt_深夜単価")
        Me.txt_深夜単価.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 131072})
        Me.txt_深夜単価.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_深夜単価.Name = "txt_深夜単価"
        Me.txt_深夜単価.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_深夜単価.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'txt_役職
        '
        Me.con.SetCaptionFormat(Me.txt_役職, New GrapeCity.Win.Containers.CaptionFormat(70, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Horizontal, GrapeCity.Win.Common.TextWrapMode.WordWrap))
        Me.con.SetCaptionText(Me.txt_役職, resources.GetString("txt_役職.CaptionText"))
        resources.ApplyResources(Me.txt_役職, "txt_役職")
        Me.txt_役職.HighlightText = True
        Me.txt_役職.MaxLength = 10
        Me.txt_役職.Name = "txt_役職"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.con_扶養家族)
        resources.ApplyResources(Me.GroupBox4, "GroupBox4")
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabStop = False
        '
        'con_扶養家族
        '
        Me.con_扶養家族.Controls.Add(Me.txt_扶養者所得金額10)
        Me.con_扶養家族.Controls.Add(Me.txt_扶養者所得金額9)
        Me.con_扶養家族.Controls.Add(Me.txt_扶養者所得金額8)
        Me.con_扶養家族.Controls.Add(Me.txt_扶養者所得金額7)
        Me.con_扶養家族.Controls.Add(Me.txt_扶養者所得金額6)
        Me.con_扶養家族.Controls.Add(Me.txt_扶養者所得金額5)
        Me.con_扶養家族.Controls.Add(Me.txt_扶養者所得金額4)
        Me.con_扶養家族.Controls.Add(Me.txt_扶養者所得金額3)
        Me.con_扶養家族.Controls.Add(Me.txt_扶養者所得金額2)
        Me.con_扶養家族.Controls.Add(Me.cmb_扶養同居区分10)
        Call Me.InitializeComponentPart2()
        Call Me.InitializeComponentPart3()
        Call Me.InitializeComponentPart4()
        Call Me.InitializeComponentPart5()
    End Sub
End Class
