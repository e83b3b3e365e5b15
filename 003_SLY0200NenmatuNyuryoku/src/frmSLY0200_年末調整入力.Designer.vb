Partial Class frmSLY0200_年末調整入力
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSLY0200_年末調整入力))
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.lbl_Message = New System.Windows.Forms.Label()
        Me.btn_印刷 = New System.Windows.Forms.Button()
        Me.btn_登録 = New System.Windows.Forms.Button()
        Me.btn_閉じる = New System.Windows.Forms.Button()
        Me.btn_年末調整年 = New System.Windows.Forms.Button()
        Me.con = New GrapeCity.Win.Containers.GcContainer()
        Me.txt_非課税通勤手当 = New GrapeCity.Win.Input.Interop.Number()
        Me.chk_年末定額減税実行 = New System.Windows.Forms.CheckBox()
        Me.grp_定額減税 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Chk_定額減税配偶者 = New System.Windows.Forms.CheckBox()
        Me.chk_本人定額減税対象者 = New System.Windows.Forms.CheckBox()
        Me.txt_扶養親族定額減税対象人数 = New GrapeCity.Win.Input.Interop.Number()
        Me.btn_削除 = New System.Windows.Forms.Button()
        Me.txt_住宅借入金_年末残高2 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_住宅借入金_年末残高1 = New GrapeCity.Win.Input.Interop.Number()
        Me.btn_印刷_源泉徴収簿 = New System.Windows.Forms.Button()
        Me.cmb住宅借入特別控除区分2 = New System.Windows.Forms.ComboBox()
        Me.cmb住宅借入特別控除区分1 = New System.Windows.Forms.ComboBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Chk_職業01 = New System.Windows.Forms.CheckBox()
        Me.dte_居住開始年月日2 = New GrapeCity.Win.Input.Interop.Date()
        Me.txt_住宅借入金_特別控除可能額 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_住宅借入金_特別控除適用数 = New GrapeCity.Win.Input.Interop.Number()
        Me.dgv_年末調整 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.税額 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txt_介護医療保険料 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_年金保険料2 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_生命保険料2 = New GrapeCity.Win.Input.Interop.Number()
        Me.lbl_年末調整しない = New System.Windows.Forms.Label()
        Me.dte_居住開始年月日1 = New GrapeCity.Win.Input.Interop.Date()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lbl_所属 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.opt_障害者03 = New System.Windows.Forms.RadioButton()
        Me.opt_障害者02 = New System.Windows.Forms.RadioButton()
        Me.opt_障害者01 = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.opt_寡婦04 = New System.Windows.Forms.RadioButton()
        Me.opt_寡婦05 = New System.Windows.Forms.RadioButton()
        Me.opt_寡婦03 = New System.Windows.Forms.RadioButton()
        Me.opt_寡婦02 = New System.Windows.Forms.RadioButton()
        Me.opt_寡婦01 = New System.Windows.Forms.RadioButton()
        Me.Chk_前職情報 = New System.Windows.Forms.CheckBox()
        Me.grp_前職情報 = New System.Windows.Forms.GroupBox()
        Me.Container1 = New GrapeCity.Win.Containers.GcContainer()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.cmb_前職退職日付_日 = New GrapeCity.Win.Input.Interop.ClassicComboBox()
        Me.cmb_前職退職日付_月 = New GrapeCity.Win.Input.Interop.ClassicComboBox()
        Me.cmb_前職退職日付_年 = New GrapeCity.Win.Input.Interop.ClassicComboBox()
        Me.txt_前職会社所在地 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_前職所得税 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_前職社会保険 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_前職会社名 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_前職所得 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_社会保険料 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_損害保険 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_年金保険料1 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_地震保険料 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_国民年金 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_生命保険料1 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_住宅控除 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_小規模企業控除 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_社員番号 = New GrapeCity.Win.Input.Interop.Number()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txt_氏名 = New GrapeCity.Win.Input.Interop.Edit()
        Me.Ime1 = New GrapeCity.Win.Input.Interop.Ime()
        Me.dgv_従業員 = New System.Windows.Forms.DataGridView()
        Me.No = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.氏名 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.con.SuspendLayout()
        CType(Me.txt_非課税通勤手当, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp_定額減税.SuspendLayout()
        CType(Me.txt_扶養親族定額減税対象人数, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_住宅借入金_年末残高2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_住宅借入金_年末残高1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.dte_居住開始年月日2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_住宅借入金_特別控除可能額, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_住宅借入金_特別控除適用数, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_年末調整, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_介護医療保険料, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_年金保険料2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_生命保険料2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dte_居住開始年月日1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.grp_前職情報.SuspendLayout()
        Me.Container1.SuspendLayout()
        CType(Me.cmb_前職退職日付_日, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_前職退職日付_月, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_前職退職日付_年, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_前職会社所在地, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_前職所得税, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_前職社会保険, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_前職会社名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_前職所得, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_社会保険料, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_損害保険, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_年金保険料1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_地震保険料, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_国民年金, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_生命保険料1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_住宅控除, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_小規模企業控除, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_社員番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_氏名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_従業員, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbl_Message
        '
        Me.lbl_Message.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        resources.ApplyResources(Me.lbl_Message, "lbl_Message")
        Me.lbl_Message.ForeColor = System.Drawing.Color.Green
        Me.lbl_Message.Name = "lbl_Message"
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
        'btn_年末調整年
        '
        resources.ApplyResources(Me.btn_年末調整年, "btn_年末調整年")
        Me.btn_年末調整年.Name = "btn_年末調整年"
        Me.btn_年末調整年.UseVisualStyleBackColor = True
        '
        'con
        '
        Me.con.Controls.Add(Me.txt_非課税通勤手当)
        Me.con.Controls.Add(Me.chk_年末定額減税実行)
        Me.con.Controls.Add(Me.grp_定額減税)
        Me.con.Controls.Add(Me.btn_削除)
        Me.con.Controls.Add(Me.txt_住宅借入金_年末残高2)
        Me.con.Controls.Add(Me.txt_住宅借入金_年末残高1)
        Me.con.Controls.Add(Me.btn_印刷_源泉徴収簿)
        Me.con.Controls.Add(Me.btn_閉じる)
        Me.con.Controls.Add(Me.cmb住宅借入特別控除区分2)
        Me.con.Controls.Add(Me.cmb住宅借入特別控除区分1)
        Me.con.Controls.Add(Me.btn_登録)
        Me.con.Controls.Add(Me.btn_印刷)
        Me.con.Controls.Add(Me.GroupBox3)
        Me.con.Controls.Add(Me.dte_居住開始年月日2)
        Me.con.Controls.Add(Me.txt_住宅借入金_特別控除可能額)
        Me.con.Controls.Add(Me.txt_住宅借入金_特別控除適用数)
        Me.con.Controls.Add(Me.dgv_年末調整)
        Me.con.Controls.Add(Me.txt_介護医療保険料)
        Me.con.Controls.Add(Me.txt_年金保険料2)
        Me.con.Controls.Add(Me.txt_生命保険料2)
        Me.con.Controls.Add(Me.lbl_年末調整しない)
        Me.con.Controls.Add(Me.lbl_Message)
        Me.con.Controls.Add(Me.dte_居住開始年月日1)
        Me.con.Controls.Add(Me.Label2)
        Me.con.Controls.Add(Me.lbl_所属)
        Me.con.Controls.Add(Me.GroupBox2)
        Me.con.Controls.Add(Me.GroupBox1)
        Me.con.Controls.Add(Me.Chk_前職情報)
        Me.con.Controls.Add(Me.grp_前職情報)
        Me.con.Controls.Add(Me.txt_社会保険料)
        Me.con.Controls.Add(Me.txt_損害保険)
        Me.con.Controls.Add(Me.txt_年金保険料1)
        Me.con.Controls.Add(Me.txt_地震保険料)
        Me.con.Controls.Add(Me.txt_国民年金)
        Me.con.Controls.Add(Me.txt_生命保険料1)
        Me.con.Controls.Add(Me.txt_住宅控除)
        Me.con.Controls.Add(Me.txt_小規模企業控除)
        Me.con.Controls.Add(Me.txt_社員番号)
        Me.con.Controls.Add(Me.Label1)
        Me.con.Controls.Add(Me.txt_氏名)
        resources.ApplyResources(Me.con, "con")
        Me.con.Name = "con"
        Me.con.SetCaptionFormat(Me.txt_非課税通勤手当, New GrapeCity.Win.Containers.CaptionFormat(30, 0, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.Blue, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Normal, GrapeCity.Win.Containers.CaptionOrientation.Auto, GrapeCity.Win.Common.TextWrapMode.Character))
        Me.con.SetCaptionText(Me.txt_非課税通勤手当, resources.GetString("txt_非課税通勤手当.CaptionText"))
        '
        'txt_非課税通勤手当
        '
        Me.txt_非課税通勤手当.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("###,###,##0", "", "", "-", "", "", "")
        Me.txt_非課税通勤手当.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Inside, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txt_非課税通勤手当.Format = New GrapeCity.Win.Input.Interop.NumberFormat("###,###,##0", "", "", "-", "", "", "")
        Me.txt_非課税通勤手当.HighlightText = True
        resources.ApplyResources(Me.txt_非課税通勤手当, "txt_非課税通勤手当")
        Me.txt_非課税通勤手当.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txt_非課税通勤手当.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_非課税通勤手当.Name = "txt_非課税通勤手当"
        Me.txt_非課税通勤手当.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_非課税通勤手当.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_非課税通勤手当.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.txt_非課税通勤手当.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'chk_年末定額減税実行
        '
        resources.ApplyResources(Me.chk_年末定額減税実行, "chk_年末定額減税実行")
        Me.chk_年末定額減税実行.Name = "chk_年末定額減税実行"
        Me.chk_年末定額減税実行.UseVisualStyleBackColor = True
        '
        'grp_定額減税
        '
        Me.con.SetCaptionFormat(Me.grp_定額減税, New GrapeCity.Win.Containers.CaptionFormat(20, 0, System.Drawing.Color.Blue, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.75!), CType(0, GrapeCity.Win.Common.TextHAlign), GrapeCity.Win.Common.TextVAlign.Top, GrapeCity.Win.Common.TextEffect.Normal, GrapeCity.Win.Containers.CaptionOrientation.Horizontal, CType(0, GrapeCity.Win.Common.TextWrapMode)))
        Me.grp_定額減税.Controls.Add(Me.Label4)
        Me.grp_定額減税.Controls.Add(Me.Label3)
        Me.grp_定額減税.Controls.Add(Me.Chk_定額減税配偶者)
        Me.grp_定額減税.Controls.Add(Me.chk_本人定額減税対象者)
        Me.grp_定額減税.Controls.Add(Me.txt_扶養親族定額減税対象人数)
        resources.ApplyResources(Me.grp_定額減税, "grp_定額減税")
        Me.grp_定額減税.Name = "grp_定額減税"
        Me.grp_定額減税.TabStop = False
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'Chk_定額減税配偶者
        '
        resources.ApplyResources(Me.Chk_定額減税配偶者, "Chk_定額減税配偶者")
        Me.Chk_定額減税配偶者.Name = "Chk_定額減税配偶者"
        Me.Chk_定額減税配偶者.UseVisualStyleBackColor = True
        '
        'chk_本人定額減税対象者
        '
        resources.ApplyResources(Me.chk_本人定額減税対象者, "chk_本人定額減税対象者")
        Me.chk_本人定額減税対象者.Name = "chk_本人定額減税対象者"
        Me.chk_本人定額減税対象者.UseVisualStyleBackColor = True
        '
        'txt_扶養親族定額減税対象人数
        '
        Me.txt_扶養親族定額減税対象人数.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("##,###,##0", "", "", "-", "", "", "")
        Me.txt_扶養親族定額減税対象人数.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Inside, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txt_扶養親族定額減税対象人数.Format = New GrapeCity.Win.Input.Interop.NumberFormat("##,###,##0", "", "", "-", "", "", "")
        Me.txt_扶養親族定額減税対象人数.HighlightText = True
        resources.ApplyResources(Me.txt_扶養親族定額減税対象人数, "txt_扶養親族定額減税対象人数")
        Me.txt_扶養親族定額減税対象人数.MaxValue = New Decimal(New Integer() {20, 0, 0, 0})
        Me.txt_扶養親族定額減税対象人数.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_扶養親族定額減税対象人数.Name = "txt_扶養親族定額減税対象人数"
        Me.txt_扶養親族定額減税対象人数.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_扶養親族定額減税対象人数.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_扶養親族定額減税対象人数.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.txt_扶養親族定額減税対象人数.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'btn_削除
        '
        resources.ApplyResources(Me.btn_削除, "btn_削除")
        Me.btn_削除.Name = "btn_削除"
        Me.btn_削除.UseVisualStyleBackColor = True
        '
        'txt_住宅借入金_年末残高2
        '
        Me.con.SetCaptionFormat(Me.txt_住宅借入金_年末残高2, New GrapeCity.Win.Containers.CaptionFormat(30, 0, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.Blue, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Normal, GrapeCity.Win.Containers.CaptionOrientation.Auto, GrapeCity.Win.Common.TextWrapMode.Character))
        Me.con.SetCaptionText(Me.txt_住宅借入金_年末残高2, resources.GetString("txt_住宅借入金_年末残高2.CaptionText"))
        Me.txt_住宅借入金_年末残高2.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("###,###,##0", "", "", "-", "", "", "")
        Me.txt_住宅借入金_年末残高2.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Inside, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txt_住宅借入金_年末残高2.Format = New GrapeCity.Win.Input.Interop.NumberFormat("###,###,##0", "", "", "-", "", "", "")
        Me.txt_住宅借入金_年末残高2.HighlightText = True
        resources.ApplyResources(Me.txt_住宅借入金_年末残高2, "txt_住宅借入金_年末残高2")
        Me.txt_住宅借入金_年末残高2.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txt_住宅借入金_年末残高2.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_住宅借入金_年末残高2.Name = "txt_住宅借入金_年末残高2"
        Me.txt_住宅借入金_年末残高2.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_住宅借入金_年末残高2.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_住宅借入金_年末残高2.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.txt_住宅借入金_年末残高2.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_住宅借入金_年末残高1
        '
        Me.con.SetCaptionFormat(Me.txt_住宅借入金_年末残高1, New GrapeCity.Win.Containers.CaptionFormat(30, 0, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.Blue, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Normal, GrapeCity.Win.Containers.CaptionOrientation.Auto, GrapeCity.Win.Common.TextWrapMode.Character))
        Me.con.SetCaptionText(Me.txt_住宅借入金_年末残高1, resources.GetString("txt_住宅借入金_年末残高1.CaptionText"))
        Me.txt_住宅借入金_年末残高1.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("###,###,##0", "", "", "-", "", "", "")
        Me.txt_住宅借入金_年末残高1.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Inside, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txt_住宅借入金_年末残高1.Format = New GrapeCity.Win.Input.Interop.NumberFormat("###,###,##0", "", "", "-", "", "", "")
        Me.txt_住宅借入金_年末残高1.HighlightText = True
        resources.ApplyResources(Me.txt_住宅借入金_年末残高1, "txt_住宅借入金_年末残高1")
        Me.txt_住宅借入金_年末残高1.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txt_住宅借入金_年末残高1.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_住宅借入金_年末残高1.Name = "txt_住宅借入金_年末残高1"
        Me.txt_住宅借入金_年末残高1.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_住宅借入金_年末残高1.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_住宅借入金_年末残高1.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.txt_住宅借入金_年末残高1.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'btn_印刷_源泉徴収簿
        '
        resources.ApplyResources(Me.btn_印刷_源泉徴収簿, "btn_印刷_源泉徴収簿")
        Me.btn_印刷_源泉徴収簿.Name = "btn_印刷_源泉徴収簿"
        Me.btn_印刷_源泉徴収簿.UseVisualStyleBackColor = True
        '
        'cmb住宅借入特別控除区分2
        '
        Me.con.SetCaptionFormat(Me.cmb住宅借入特別控除区分2, New GrapeCity.Win.Containers.CaptionFormat(30, 0, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.Blue, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Normal, GrapeCity.Win.Containers.CaptionOrientation.Auto, GrapeCity.Win.Common.TextWrapMode.Character))
        Me.con.SetCaptionText(Me.cmb住宅借入特別控除区分2, resources.GetString("cmb住宅借入特別控除区分2.CaptionText"))
        Me.cmb住宅借入特別控除区分2.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmb住宅借入特別控除区分2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmb住宅借入特別控除区分2, "cmb住宅借入特別控除区分2")
        Me.cmb住宅借入特別控除区分2.FormattingEnabled = True
        Me.cmb住宅借入特別控除区分2.Items.AddRange(New Object() {resources.GetString("cmb住宅借入特別控除区分2.Items"), resources.GetString("cmb住宅借入特別控除区分2.Items1"), resources.GetString("cmb住宅借入特別控除区分2.Items2"), resources.GetString("cmb住宅借入特別控除区分2.Items3"), resources.GetString("cmb住宅借入特別控除区分2.Items4"), resources.GetString("cmb住宅借入特別控除区分2.Items5"), resources.GetString("cmb住宅借入特別控除区分2.Items6"), resources.GetString("cmb住宅借入特別控除区分2.Items7"), resources.GetString("cmb住宅借入特別控除区分2.Items8"), resources.GetString("cmb住宅借入特別控除区分2.Items9"), resources.GetString("cmb住宅借入特別控除区分2.Items10")})
        Me.cmb住宅借入特別控除区分2.Name = "cmb住宅借入特別控除区分2"
        '
        'cmb住宅借入特別控除区分1
        '
        Me.con.SetCaptionFormat(Me.cmb住宅借入特別控除区分1, New GrapeCity.Win.Containers.CaptionFormat(30, 0, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.Blue, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Normal, GrapeCity.Win.Containers.CaptionOrientation.Auto, GrapeCity.Win.Common.TextWrapMode.Character))
        Me.con.SetCaptionText(Me.cmb住宅借入特別控除区分1, resources.GetString("cmb住宅借入特別控除区分1.CaptionText"))
        Me.cmb住宅借入特別控除区分1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmb住宅借入特別控除区分1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmb住宅借入特別控除区分1, "cmb住宅借入特別控除区分1")
        Me.cmb住宅借入特別控除区分1.FormattingEnabled = True
        Me.cmb住宅借入特別控除区分1.Items.AddRange(New Object() {resources.GetString("cmb住宅借入特別控除区分1.Items"), resources.GetString("cmb住宅借入特別控除区分1.Items1"), resources.GetString("cmb住宅借入特別控除区分1.Items2"), resources.GetString("cmb住宅借入特別控除区分1.Items3"), resources.GetString("cmb住宅借入特別控除区分1.Items4"), resources.GetString("cmb住宅借入特別控除区分1.Items5"), resources.GetString("cmb住宅借入特別控除区分1.Items6"), resources.GetString("cmb住宅借入特別控除区分1.Items7"), resources.GetString("cmb住宅借入特別控除区分1.Items8"), resources.GetString("cmb住宅借入特別控除区分1.Items9"), resources.GetString("cmb住宅借入特別控除区分1.Items10")})
        Me.cmb住宅借入特別控除区分1.Name = "cmb住宅借入特別控除区分1"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Chk_職業01)
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        '
        'Chk_職業01
        '
        resources.ApplyResources(Me.Chk_職業01, "Chk_職業01")
        Me.Chk_職業01.Name = "Chk_職業01"
        Me.Chk_職業01.UseVisualStyleBackColor = True
        '
        'dte_居住開始年月日2
        '
        Me.con.SetCaptionFormat(Me.dte_居住開始年月日2, New GrapeCity.Win.Containers.CaptionFormat(30, 0, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.Blue, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Normal, GrapeCity.Win.Containers.CaptionOrientation.Auto, GrapeCity.Win.Common.TextWrapMode.Character))
        Me.con.SetCaptionText(Me.dte_居住開始年月日2, resources.GetString("dte_居住開始年月日2.CaptionText"))
        Me.dte_居住開始年月日2.DisplayFormat = New GrapeCity.Win.Input.Interop.DateDisplayFormat("ggg E年M月d日", "", "")
        Me.dte_居住開始年月日2.DropDownCalendar.FocusDate = New GrapeCity.Win.Input.Interop.DateTimeEx(New Date(2014, 12, 3, 0, 0, 0, 0))
        Me.dte_居住開始年月日2.DropDownCalendar.SelectedDate = New GrapeCity.Win.Input.Interop.DateTimeEx(New Date(2014, 12, 3, 0, 0, 0, 0))
        Me.dte_居住開始年月日2.DropDownCalendar.Size = New System.Drawing.Size(158, 165)
        Me.dte_居住開始年月日2.Format = New GrapeCity.Win.Input.Interop.DateFormat("ggg ee年MM月dd日", "", "")
        resources.ApplyResources(Me.dte_居住開始年月日2, "dte_居住開始年月日2")
        Me.dte_居住開始年月日2.Name = "dte_居住開始年月日2"
        Me.dte_居住開始年月日2.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.dte_居住開始年月日2.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.dte_居住開始年月日2.Value = Nothing
        '
        'txt_住宅借入金_特別控除可能額
        '
        Me.con.SetCaptionFormat(Me.txt_住宅借入金_特別控除可能額, New GrapeCity.Win.Containers.CaptionFormat(30, 0, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.Blue, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Normal, GrapeCity.Win.Containers.CaptionOrientation.Auto, GrapeCity.Win.Common.TextWrapMode.Character))
        Me.con.SetCaptionText(Me.txt_住宅借入金_特別控除可能額, resources.GetString("txt_住宅借入金_特別控除可能額.CaptionText"))
        Me.txt_住宅借入金_特別控除可能額.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("###,###,##0", "", "", "-", "", "", "")
        Me.txt_住宅借入金_特別控除可能額.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Inside, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txt_住宅借入金_特別控除可能額.Format = New GrapeCity.Win.Input.Interop.NumberFormat("###,###,##0", "", "", "-", "", "", "")
        Me.txt_住宅借入金_特別控除可能額.HighlightText = True
        resources.ApplyResources(Me.txt_住宅借入金_特別控除可能額, "txt_住宅借入金_特別控除可能額")
        Me.txt_住宅借入金_特別控除可能額.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txt_住宅借入金_特別控除可能額.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_住宅借入金_特別控除可能額.Name = "txt_住宅借入金_特別控除可能額"
        Me.txt_住宅借入金_特別控除可能額.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_住宅借入金_特別控除可能額.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_住宅借入金_特別控除可能額.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.txt_住宅借入金_特別控除可能額.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_住宅借入金_特別控除適用数
        '
        Me.con.SetCaptionFormat(Me.txt_住宅借入金_特別控除適用数, New GrapeCity.Win.Containers.CaptionFormat(30, 0, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.Blue, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Normal, GrapeCity.Win.Containers.CaptionOrientation.Auto, GrapeCity.Win.Common.TextWrapMode.Character))
        Me.con.SetCaptionText(Me.txt_住宅借入金_特別控除適用数, resources.GetString("txt_住宅借入金_特別控除適用数.CaptionText"))
        Me.txt_住宅借入金_特別控除適用数.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("#,###,##0", "", "", "-", "", "", "")
        Me.txt_住宅借入金_特別控除適用数.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Inside, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txt_住宅借入金_特別控除適用数.Format = New GrapeCity.Win.Input.Interop.NumberFormat("#,###,##0", "", "", "-", "", "", "")
        Me.txt_住宅借入金_特別控除適用数.HighlightText = True
        resources.ApplyResources(Me.txt_住宅借入金_特別控除適用数, "txt_住宅借入金_特別控除適用数")
        Me.txt_住宅借入金_特別控除適用数.MaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txt_住宅借入金_特別控除適用数.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_住宅借入金_特別控除適用数.Name = "txt_住宅借入金_特別控除適用数"
        Me.txt_住宅借入金_特別控除適用数.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_住宅借入金_特別控除適用数.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_住宅借入金_特別控除適用数.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.txt_住宅借入金_特別控除適用数.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'dgv_年末調整
        '
        Me.dgv_年末調整.AllowUserToAddRows = False
        Me.dgv_年末調整.AllowUserToDeleteRows = False
        Me.dgv_年末調整.AllowUserToResizeColumns = False
        Me.dgv_年末調整.AllowUserToResizeRows = False
        resources.ApplyResources(Me.dgv_年末調整, "dgv_年末調整")
        Me.dgv_年末調整.BackgroundColor = System.Drawing.Color.Silver
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle36.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle36.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle36.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle36.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle36.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle36.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_年末調整.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle36
        Me.dgv_年末調整.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.税額})
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle37.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle37.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle37.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle37.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle37.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle37.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv_年末調整.DefaultCellStyle = DataGridViewCellStyle37
        Me.dgv_年末調整.EnableHeadersVisualStyles = False
        Me.dgv_年末調整.GridColor = System.Drawing.Color.LightSteelBlue
        Me.dgv_年末調整.Name = "dgv_年末調整"
        Me.dgv_年末調整.ReadOnly = True
        Me.dgv_年末調整.RowHeadersVisible = False
        Me.dgv_年末調整.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        '
        'DataGridViewTextBoxColumn1
        '
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle38.BackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle38.Format = "N0"
        DataGridViewCellStyle38.NullValue = Nothing
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle38
        resources.ApplyResources(Me.DataGridViewTextBoxColumn1, "DataGridViewTextBoxColumn1")
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn2
        '
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle39.Format = "C0"
        DataGridViewCellStyle39.NullValue = Nothing
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle39
        resources.ApplyResources(Me.DataGridViewTextBoxColumn2, "DataGridViewTextBoxColumn2")
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        '税額
        '
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle40.Format = "C0"
        DataGridViewCellStyle40.NullValue = Nothing
        Me.税額.DefaultCellStyle = DataGridViewCellStyle40
        resources.ApplyResources(Me.税額, "税額")
        Me.税額.Name = "税額"
        Me.税額.ReadOnly = True
        '
        'txt_介護医療保険料
        '
        Me.con.SetCaptionFormat(Me.txt_介護医療保険料, New GrapeCity.Win.Containers.CaptionFormat(30, 0, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.Blue, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Normal, GrapeCity.Win.Containers.CaptionOrientation.Auto, GrapeCity.Win.Common.TextWrapMode.Character))
        Me.con.SetCaptionText(Me.txt_介護医療保険料, resources.GetString("txt_介護医療保険料.CaptionText"))
        Me.txt_介護医療保険料.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("##,###,##0", "", "", "-", "", "", "")
        Me.txt_介護医療保険料.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Inside, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txt_介護医療保険料.Format = New GrapeCity.Win.Input.Interop.NumberFormat("##,###,##0", "", "", "-", "", "", "")
        Me.txt_介護医療保険料.HighlightText = True
        resources.ApplyResources(Me.txt_介護医療保険料, "txt_介護医療保険料")
        Me.txt_介護医療保険料.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt_介護医療保険料.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_介護医療保険料.Name = "txt_介護医療保険料"
        Me.txt_介護医療保険料.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_介護医療保険料.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_介護医療保険料.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.txt_介護医療保険料.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_年金保険料2
        '
        Me.con.SetCaptionFormat(Me.txt_年金保険料2, New GrapeCity.Win.Containers.CaptionFormat(30, 0, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.Blue, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Normal, GrapeCity.Win.Containers.CaptionOrientation.Auto, GrapeCity.Win.Common.TextWrapMode.Character))
        Me.con.SetCaptionText(Me.txt_年金保険料2, resources.GetString("txt_年金保険料2.CaptionText"))
        Me.txt_年金保険料2.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("##,###,##0", "", "", "-", "", "", "")
        Me.txt_年金保険料2.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Inside, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txt_年金保険料2.Format = New GrapeCity.Win.Input.Interop.NumberFormat("##,###,##0", "", "", "-", "", "", "")
        Me.txt_年金保険料2.HighlightText = True
        resources.ApplyResources(Me.txt_年金保険料2, "txt_年金保険料2")
        Me.txt_年金保険料2.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt_年金保険料2.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_年金保険料2.Name = "txt_年金保険料2"
        Me.txt_年金保険料2.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_年金保険料2.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_年金保険料2.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.txt_年金保険料2.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_生命保険料2
        '
        Me.con.SetCaptionFormat(Me.txt_生命保険料2, New GrapeCity.Win.Containers.CaptionFormat(30, 0, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.Blue, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Normal, GrapeCity.Win.Containers.CaptionOrientation.Auto, GrapeCity.Win.Common.TextWrapMode.Character))
        Me.con.SetCaptionText(Me.txt_生命保険料2, resources.GetString("txt_生命保険料2.CaptionText"))
        Me.txt_生命保険料2.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("##,###,##0", "", "", "-", "", "", "")
        Me.txt_生命保険料2.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Inside, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txt_生命保険料2.Format = New GrapeCity.Win.Input.Interop.NumberFormat("##,###,##0", "", "", "-", "", "", "")
        Me.txt_生命保険料2.HighlightText = True
        resources.ApplyResources(Me.txt_生命保険料2, "txt_生命保険料2")
        Me.txt_生命保険料2.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt_生命保険料2.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_生命保険料2.Name = "txt_生命保険料2"
        Me.txt_生命保険料2.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_生命保険料2.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_生命保険料2.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.txt_生命保険料2.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lbl_年末調整しない
        '
        resources.ApplyResources(Me.lbl_年末調整しない, "lbl_年末調整しない")
        Me.lbl_年末調整しない.ForeColor = System.Drawing.Color.Red
        Me.lbl_年末調整しない.Name = "lbl_年末調整しない"
        '
        'dte_居住開始年月日1
        '
        Me.con.SetCaptionFormat(Me.dte_居住開始年月日1, New GrapeCity.Win.Containers.CaptionFormat(30, 0, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.Blue, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Normal, GrapeCity.Win.Containers.CaptionOrientation.Auto, GrapeCity.Win.Common.TextWrapMode.Character))
        Me.con.SetCaptionText(Me.dte_居住開始年月日1, resources.GetString("dte_居住開始年月日1.CaptionText"))
        Me.dte_居住開始年月日1.DisplayFormat = New GrapeCity.Win.Input.Interop.DateDisplayFormat("ggg E年M月d日", "", "")
        Me.dte_居住開始年月日1.DropDownCalendar.FocusDate = New GrapeCity.Win.Input.Interop.DateTimeEx(New Date(2014, 12, 3, 0, 0, 0, 0))
        Me.dte_居住開始年月日1.DropDownCalendar.SelectedDate = New GrapeCity.Win.Input.Interop.DateTimeEx(New Date(2014, 12, 3, 0, 0, 0, 0))
        Me.dte_居住開始年月日1.DropDownCalendar.Size = New System.Drawing.Size(158, 165)
        Me.dte_居住開始年月日1.Format = New GrapeCity.Win.Input.Interop.DateFormat("ggg ee年MM月dd日", "", "")
        resources.ApplyResources(Me.dte_居住開始年月日1, "dte_居住開始年月日1")
        Me.dte_居住開始年月日1.Name = "dte_居住開始年月日1"
        Me.dte_居住開始年月日1.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.dte_居住開始年月日1.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.dte_居住開始年月日1.Value = Nothing
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Blue
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Name = "Label2"
        '
        'lbl_所属
        '
        Me.lbl_所属.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.con.SetCaptionFormat(Me.lbl_所属, New GrapeCity.Win.Containers.CaptionFormat(25, 0, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.Blue, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Normal, GrapeCity.Win.Containers.CaptionOrientation.Auto, GrapeCity.Win.Common.TextWrapMode.Character))
        Me.con.SetCaptionText(Me.lbl_所属, resources.GetString("lbl_所属.CaptionText"))
        resources.ApplyResources(Me.lbl_所属, "lbl_所属")
        Me.lbl_所属.Name = "lbl_所属"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.opt_障害者03)
        Me.GroupBox2.Controls.Add(Me.opt_障害者02)
        Me.GroupBox2.Controls.Add(Me.opt_障害者01)
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'opt_障害者03
        '
        resources.ApplyResources(Me.opt_障害者03, "opt_障害者03")
        Me.opt_障害者03.Checked = True
        Me.opt_障害者03.Name = "opt_障害者03"
        Me.opt_障害者03.TabStop = True
        Me.opt_障害者03.UseVisualStyleBackColor = True
        '
        'opt_障害者02
        '
        resources.ApplyResources(Me.opt_障害者02, "opt_障害者02")
        Me.opt_障害者02.Name = "opt_障害者02"
        Me.opt_障害者02.UseVisualStyleBackColor = True
        '
        'opt_障害者01
        '
        resources.ApplyResources(Me.opt_障害者01, "opt_障害者01")
        Me.opt_障害者01.Name = "opt_障害者01"
        Me.opt_障害者01.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.con.SetCaptionFormat(Me.GroupBox1, New GrapeCity.Win.Containers.CaptionFormat(20, 0, System.Drawing.Color.Blue, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.75!), CType(0, GrapeCity.Win.Common.TextHAlign), GrapeCity.Win.Common.TextVAlign.Top, GrapeCity.Win.Common.TextEffect.Normal, GrapeCity.Win.Containers.CaptionOrientation.Horizontal, CType(0, GrapeCity.Win.Common.TextWrapMode)))
        Me.GroupBox1.Controls.Add(Me.opt_寡婦04)
        Me.GroupBox1.Controls.Add(Me.opt_寡婦05)
        Me.GroupBox1.Controls.Add(Me.opt_寡婦03)
        Me.GroupBox1.Controls.Add(Me.opt_寡婦02)
        Me.GroupBox1.Controls.Add(Me.opt_寡婦01)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'opt_寡婦04
        '
        resources.ApplyResources(Me.opt_寡婦04, "opt_寡婦04")
        Me.opt_寡婦04.Name = "opt_寡婦04"
        Me.opt_寡婦04.UseVisualStyleBackColor = True
        '
        'opt_寡婦05
        '
        resources.ApplyResources(Me.opt_寡婦05, "opt_寡婦05")
        Me.opt_寡婦05.Checked = True
        Me.opt_寡婦05.Name = "opt_寡婦05"
        Me.opt_寡婦05.TabStop = True
        Me.opt_寡婦05.UseVisualStyleBackColor = True
        '
        'opt_寡婦03
        '
        resources.ApplyResources(Me.opt_寡婦03, "opt_寡婦03")
        Me.opt_寡婦03.Name = "opt_寡婦03"
        Me.opt_寡婦03.UseVisualStyleBackColor = True
        '
        'opt_寡婦02
        '
        resources.ApplyResources(Me.opt_寡婦02, "opt_寡婦02")
        Me.opt_寡婦02.Name = "opt_寡婦02"
        Me.opt_寡婦02.UseVisualStyleBackColor = True
        '
        'opt_寡婦01
        '
        resources.ApplyResources(Me.opt_寡婦01, "opt_寡婦01")
        Me.opt_寡婦01.Name = "opt_寡婦01"
        Me.opt_寡婦01.UseVisualStyleBackColor = True
        '
        'Chk_前職情報
        '
        resources.ApplyResources(Me.Chk_前職情報, "Chk_前職情報")
        Me.Chk_前職情報.Name = "Chk_前職情報"
        Me.Chk_前職情報.UseVisualStyleBackColor = True
        '
        'grp_前職情報
        '
        Me.grp_前職情報.Controls.Add(Me.Container1)
        resources.ApplyResources(Me.grp_前職情報, "grp_前職情報")
        Me.grp_前職情報.Name = "grp_前職情報"
        Me.grp_前職情報.TabStop = False
        '
        'Container1
        '
        Me.Container1.Controls.Add(Me.Label17)
        Me.Container1.Controls.Add(Me.cmb_前職退職日付_日)
        Me.Container1.Controls.Add(Me.cmb_前職退職日付_月)
        Me.Container1.Controls.Add(Me.cmb_前職退職日付_年)
        Me.Container1.Controls.Add(Me.txt_前職会社所在地)
        Me.Container1.Controls.Add(Me.txt_前職所得税)
        Me.Container1.Controls.Add(Me.txt_前職社会保険)
        Me.Container1.Controls.Add(Me.txt_前職会社名)
        Me.Container1.Controls.Add(Me.txt_前職所得)
        resources.ApplyResources(Me.Container1, "Container1")
        Me.Container1.Name = "Container1"
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.Name = "Label17"
        '
        'cmb_前職退職日付_日
        '
        Me.Container1.SetCaptionFormat(Me.cmb_前職退職日付_日, New GrapeCity.Win.Containers.CaptionFormat(20, 0, System.Drawing.Color.Transparent, System.Drawing.Color.Black, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Normal, GrapeCity.Win.Containers.CaptionOrientation.Horizontal, GrapeCity.Win.Common.TextWrapMode.Character))
        Me.Container1.SetCaptionText(Me.cmb_前職退職日付_日, resources.GetString("cmb_前職退職日付_日.CaptionText"))
        Me.cmb_前職退職日付_日.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmb_前職退職日付_日, "cmb_前職退職日付_日")
        Me.cmb_前職退職日付_日.Items.AddRange(New GrapeCity.Win.Input.Interop.ClassicComboItem() {New GrapeCity.Win.Input.Interop.ClassicComboItem(0, CType(Nothing, Object), "(未設定)", CType(Nothing, Object), "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cmb_前職退職日付_日.ItemTip = True
        Me.cmb_前職退職日付_日.Name = "cmb_前職退職日付_日"
        Me.cmb_前職退職日付_日.Value = ""
        '
        'cmb_前職退職日付_月
        '
        Me.Container1.SetCaptionFormat(Me.cmb_前職退職日付_月, New GrapeCity.Win.Containers.CaptionFormat(20, 0, System.Drawing.Color.Transparent, System.Drawing.Color.Black, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Normal, GrapeCity.Win.Containers.CaptionOrientation.Horizontal, GrapeCity.Win.Common.TextWrapMode.Character))
        Me.Container1.SetCaptionText(Me.cmb_前職退職日付_月, resources.GetString("cmb_前職退職日付_月.CaptionText"))
        Me.cmb_前職退職日付_月.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmb_前職退職日付_月, "cmb_前職退職日付_月")
        Me.cmb_前職退職日付_月.Items.AddRange(New GrapeCity.Win.Input.Interop.ClassicComboItem() {New GrapeCity.Win.Input.Interop.ClassicComboItem(0, CType(Nothing, Object), "(未設定)", CType(Nothing, Object), "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, CType(Nothing, Object), "1月", CType(Nothing, Object), "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "", True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, CType(Nothing, Object), "２月", CType(Nothing, Object), "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "", True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, CType(Nothing, Object), "３月", CType(Nothing, Object), "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, CType(Nothing, Object), "４月", CType(Nothing, Object), "4", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, CType(Nothing, Object), "５月", CType(Nothing, Object), "5", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, CType(Nothing, Object), "６月", CType(Nothing, Object), "6", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, CType(Nothing, Object), "７月", CType(Nothing, Object), "7", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, CType(Nothing, Object), "８月", CType(Nothing, Object), "8", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, CType(Nothing, Object), "９月", CType(Nothing, Object), "9", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, CType(Nothing, Object), "１０月", CType(Nothing, Object), "10", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, CType(Nothing, Object), "１１月", CType(Nothing, Object), "11", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, CType(Nothing, Object), "１２月", CType(Nothing, Object), "12", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cmb_前職退職日付_月.ItemTip = True
        Me.cmb_前職退職日付_月.Name = "cmb_前職退職日付_月"
        Me.cmb_前職退職日付_月.Value = ""
        '
        'cmb_前職退職日付_年
        '
        Me.Container1.SetCaptionFormat(Me.cmb_前職退職日付_年, New GrapeCity.Win.Containers.CaptionFormat(120, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Normal, GrapeCity.Win.Containers.CaptionOrientation.Horizontal, GrapeCity.Win.Common.TextWrapMode.Character))
        Me.Container1.SetCaptionText(Me.cmb_前職退職日付_年, resources.GetString("cmb_前職退職日付_年.CaptionText"))
        Me.cmb_前職退職日付_年.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmb_前職退職日付_年, "cmb_前職退職日付_年")
        Me.cmb_前職退職日付_年.ItemTip = True
        Me.cmb_前職退職日付_年.Name = "cmb_前職退職日付_年"
        Me.cmb_前職退職日付_年.Value = ""
        '
        'txt_前職会社所在地
        '
        Me.Container1.SetCaptionFormat(Me.txt_前職会社所在地, New GrapeCity.Win.Containers.CaptionFormat(120, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Normal, GrapeCity.Win.Containers.CaptionOrientation.Horizontal, GrapeCity.Win.Common.TextWrapMode.Character))
        Me.Container1.SetCaptionText(Me.txt_前職会社所在地, resources.GetString("txt_前職会社所在地.CaptionText"))
        resources.ApplyResources(Me.txt_前職会社所在地, "txt_前職会社所在地")
        Me.txt_前職会社所在地.MaxLength = 200
        Me.txt_前職会社所在地.Name = "txt_前職会社所在地"
        '
        'txt_前職所得税
        '
        Me.Container1.SetCaptionFormat(Me.txt_前職所得税, New GrapeCity.Win.Containers.CaptionFormat(120, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Normal, GrapeCity.Win.Containers.CaptionOrientation.Horizontal, GrapeCity.Win.Common.TextWrapMode.Character))
        Me.Container1.SetCaptionText(Me.txt_前職所得税, resources.GetString("txt_前職所得税.CaptionText"))
        Me.txt_前職所得税.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("##,###,##0", "", "", "-", "", "", "")
        Me.txt_前職所得税.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Inside, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txt_前職所得税.Format = New GrapeCity.Win.Input.Interop.NumberFormat("##,###,##0", "", "", "-", "", "", "")
        Me.txt_前職所得税.HighlightText = True
        resources.ApplyResources(Me.txt_前職所得税, "txt_前職所得税")
        Me.txt_前職所得税.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt_前職所得税.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_前職所得税.Name = "txt_前職所得税"
        Me.txt_前職所得税.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_前職所得税.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_前職所得税.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.txt_前職所得税.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_前職社会保険
        '
        Me.Container1.SetCaptionFormat(Me.txt_前職社会保険, New GrapeCity.Win.Containers.CaptionFormat(120, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Normal, GrapeCity.Win.Containers.CaptionOrientation.Horizontal, GrapeCity.Win.Common.TextWrapMode.Character))
        Me.Container1.SetCaptionText(Me.txt_前職社会保険, resources.GetString("txt_前職社会保険.CaptionText"))
        Me.txt_前職社会保険.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("##,###,##0", "", "", "-", "", "", "")
        Me.txt_前職社会保険.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Inside, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txt_前職社会保険.Format = New GrapeCity.Win.Input.Interop.NumberFormat("##,###,##0", "", "", "-", "", "", "")
        Me.txt_前職社会保険.HighlightText = True
        resources.ApplyResources(Me.txt_前職社会保険, "txt_前職社会保険")
        Me.txt_前職社会保険.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt_前職社会保険.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_前職社会保険.Name = "txt_前職社会保険"
        Me.txt_前職社会保険.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_前職社会保険.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_前職社会保険.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.txt_前職社会保険.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_前職会社名
        '
        Me.Container1.SetCaptionFormat(Me.txt_前職会社名, New GrapeCity.Win.Containers.CaptionFormat(120, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Normal, GrapeCity.Win.Containers.CaptionOrientation.Horizontal, GrapeCity.Win.Common.TextWrapMode.Character))
        Me.Container1.SetCaptionText(Me.txt_前職会社名, resources.GetString("txt_前職会社名.CaptionText"))
        resources.ApplyResources(Me.txt_前職会社名, "txt_前職会社名")
        Me.txt_前職会社名.MaxLength = 50
        Me.txt_前職会社名.Name = "txt_前職会社名"
        '
        'txt_前職所得
        '
        Me.Container1.SetCaptionFormat(Me.txt_前職所得, New GrapeCity.Win.Containers.CaptionFormat(120, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Normal, GrapeCity.Win.Containers.CaptionOrientation.Horizontal, GrapeCity.Win.Common.TextWrapMode.Character))
        Me.Container1.SetCaptionText(Me.txt_前職所得, resources.GetString("txt_前職所得.CaptionText"))
        Me.txt_前職所得.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("##,###,##0", "", "", "-", "", "", "")
        Me.txt_前職所得.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Inside, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txt_前職所得.Format = New GrapeCity.Win.Input.Interop.NumberFormat("##,###,##0", "", "", "-", "", "", "")
        Me.txt_前職所得.HighlightText = True
        resources.ApplyResources(Me.txt_前職所得, "txt_前職所得")
        Me.txt_前職所得.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt_前職所得.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_前職所得.Name = "txt_前職所得"
        Me.txt_前職所得.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_前職所得.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_前職所得.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.txt_前職所得.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_社会保険料
        '
        Me.con.SetCaptionFormat(Me.txt_社会保険料, New GrapeCity.Win.Containers.CaptionFormat(30, 0, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.Blue, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Normal, GrapeCity.Win.Containers.CaptionOrientation.Auto, GrapeCity.Win.Common.TextWrapMode.Character))
        Me.con.SetCaptionText(Me.txt_社会保険料, resources.GetString("txt_社会保険料.CaptionText"))
        Me.txt_社会保険料.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("##,###,##0", "", "", "-", "", "", "")
        Me.txt_社会保険料.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Inside, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txt_社会保険料.Format = New GrapeCity.Win.Input.Interop.NumberFormat("##,###,##0", "", "", "-", "", "", "")
        Me.txt_社会保険料.HighlightText = True
        resources.ApplyResources(Me.txt_社会保険料, "txt_社会保険料")
        Me.txt_社会保険料.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt_社会保険料.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_社会保険料.Name = "txt_社会保険料"
        Me.txt_社会保険料.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_社会保険料.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_社会保険料.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.txt_社会保険料.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_損害保険
        '
        Me.con.SetCaptionFormat(Me.txt_損害保険, New GrapeCity.Win.Containers.CaptionFormat(30, 0, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.Blue, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Normal, GrapeCity.Win.Containers.CaptionOrientation.Auto, GrapeCity.Win.Common.TextWrapMode.Character))
        Me.con.SetCaptionText(Me.txt_損害保険, resources.GetString("txt_損害保険.CaptionText"))
        Me.txt_損害保険.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("##,###,##0", "", "", "-", "", "", "")
        Me.txt_損害保険.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Inside, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txt_損害保険.Format = New GrapeCity.Win.Input.Interop.NumberFormat("##,###,##0", "", "", "-", "", "", "")
        Me.txt_損害保険.HighlightText = True
        resources.ApplyResources(Me.txt_損害保険, "txt_損害保険")
        Me.txt_損害保険.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt_損害保険.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_損害保険.Name = "txt_損害保険"
        Me.txt_損害保険.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_損害保険.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_損害保険.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.txt_損害保険.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_年金保険料1
        '
        Me.con.SetCaptionFormat(Me.txt_年金保険料1, New GrapeCity.Win.Containers.CaptionFormat(30, 0, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.Blue, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Normal, GrapeCity.Win.Containers.CaptionOrientation.Auto, GrapeCity.Win.Common.TextWrapMode.Character))
        Me.con.SetCaptionText(Me.txt_年金保険料1, resources.GetString("txt_年金保険料1.CaptionText"))
        Me.txt_年金保険料1.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("##,###,##0", "", "", "-", "", "", "")
        Me.txt_年金保険料1.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Inside, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txt_年金保険料1.Format = New GrapeCity.Win.Input.Interop.NumberFormat("##,###,##0", "", "", "-", "", "", "")
        Me.txt_年金保険料1.HighlightText = True
        resources.ApplyResources(Me.txt_年金保険料1, "txt_年金保険料1")
        Me.txt_年金保険料1.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt_年金保険料1.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_年金保険料1.Name = "txt_年金保険料1"
        Me.txt_年金保険料1.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_年金保険料1.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_年金保険料1.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.txt_年金保険料1.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_地震保険料
        '
        Me.con.SetCaptionFormat(Me.txt_地震保険料, New GrapeCity.Win.Containers.CaptionFormat(30, 0, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.Blue, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Normal, GrapeCity.Win.Containers.CaptionOrientation.Auto, GrapeCity.Win.Common.TextWrapMode.Character))
        Me.con.SetCaptionText(Me.txt_地震保険料, resources.GetString("txt_地震保険料.CaptionText"))
        Me.txt_地震保険料.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("##,###,##0", "", "", "-", "", "", "")
        Me.txt_地震保険料.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Inside, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txt_地震保険料.Format = New GrapeCity.Win.Input.Interop.NumberFormat("##,###,##0", "", "", "-", "", "", "")
        Me.txt_地震保険料.HighlightText = True
        resources.ApplyResources(Me.txt_地震保険料, "txt_地震保険料")
        Me.txt_地震保険料.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt_地震保険料.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_地震保険料.Name = "txt_地震保険料"
        Me.txt_地震保険料.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_地震保険料.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_地震保険料.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.txt_地震保険料.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_国民年金
        '
        Me.con.SetCaptionFormat(Me.txt_国民年金, New GrapeCity.Win.Containers.CaptionFormat(30, 0, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.Blue, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Normal, GrapeCity.Win.Containers.CaptionOrientation.Auto, GrapeCity.Win.Common.TextWrapMode.Character))
        Me.con.SetCaptionText(Me.txt_国民年金, resources.GetString("txt_国民年金.CaptionText"))
        Me.txt_国民年金.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("##,###,##0", "", "", "-", "", "", "")
        Me.txt_国民年金.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Inside, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txt_国民年金.Format = New GrapeCity.Win.Input.Interop.NumberFormat("##,###,##0", "", "", "-", "", "", "")
        Me.txt_国民年金.HighlightText = True
        resources.ApplyResources(Me.txt_国民年金, "txt_国民年金")
        Me.txt_国民年金.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt_国民年金.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_国民年金.Name = "txt_国民年金"
        Me.txt_国民年金.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_国民年金.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_国民年金.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.txt_国民年金.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_生命保険料1
        '
        Me.con.SetCaptionFormat(Me.txt_生命保険料1, New GrapeCity.Win.Containers.CaptionFormat(30, 0, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.Blue, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Normal, GrapeCity.Win.Containers.CaptionOrientation.Auto, GrapeCity.Win.Common.TextWrapMode.Character))
        Me.con.SetCaptionText(Me.txt_生命保険料1, resources.GetString("txt_生命保険料1.CaptionText"))
        Me.txt_生命保険料1.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("##,###,##0", "", "", "-", "", "", "")
        Me.txt_生命保険料1.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Inside, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txt_生命保険料1.Format = New GrapeCity.Win.Input.Interop.NumberFormat("##,###,##0", "", "", "-", "", "", "")
        Me.txt_生命保険料1.HighlightText = True
        resources.ApplyResources(Me.txt_生命保険料1, "txt_生命保険料1")
        Me.txt_生命保険料1.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt_生命保険料1.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_生命保険料1.Name = "txt_生命保険料1"
        Me.txt_生命保険料1.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_生命保険料1.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_生命保険料1.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.txt_生命保険料1.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_住宅控除
        '
        Me.con.SetCaptionFormat(Me.txt_住宅控除, New GrapeCity.Win.Containers.CaptionFormat(30, 0, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.Blue, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Normal, GrapeCity.Win.Containers.CaptionOrientation.Auto, GrapeCity.Win.Common.TextWrapMode.Character))
        Me.con.SetCaptionText(Me.txt_住宅控除, resources.GetString("txt_住宅控除.CaptionText"))
        Me.txt_住宅控除.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("#,###,##0", "", "", "-", "", "", "")
        Me.txt_住宅控除.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Inside, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txt_住宅控除.Format = New GrapeCity.Win.Input.Interop.NumberFormat("#,###,##0", "", "", "-", "", "", "")
        Me.txt_住宅控除.HighlightText = True
        resources.ApplyResources(Me.txt_住宅控除, "txt_住宅控除")
        Me.txt_住宅控除.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txt_住宅控除.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_住宅控除.Name = "txt_住宅控除"
        Me.txt_住宅控除.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_住宅控除.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_住宅控除.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.txt_住宅控除.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_小規模企業控除
        '
        Me.con.SetCaptionFormat(Me.txt_小規模企業控除, New GrapeCity.Win.Containers.CaptionFormat(30, 0, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.Blue, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Normal, GrapeCity.Win.Containers.CaptionOrientation.Auto, GrapeCity.Win.Common.TextWrapMode.Character))
        Me.con.SetCaptionText(Me.txt_小規模企業控除, resources.GetString("txt_小規模企業控除.CaptionText"))
        Me.txt_小規模企業控除.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("##,###,##0", "", "", "-", "", "", "")
        Me.txt_小規模企業控除.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Inside, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txt_小規模企業控除.Format = New GrapeCity.Win.Input.Interop.NumberFormat("##,###,##0", "", "", "-", "", "", "")
        Me.txt_小規模企業控除.HighlightText = True
        resources.ApplyResources(Me.txt_小規模企業控除, "txt_小規模企業控除")
        Me.txt_小規模企業控除.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt_小規模企業控除.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_小規模企業控除.Name = "txt_小規模企業控除"
        Me.txt_小規模企業控除.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_小規模企業控除.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_小規模企業控除.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.txt_小規模企業控除.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_社員番号
        '
        Me.con.SetCaptionFormat(Me.txt_社員番号, New GrapeCity.Win.Containers.CaptionFormat(25, 0, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.Blue, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Normal, GrapeCity.Win.Containers.CaptionOrientation.Auto, GrapeCity.Win.Common.TextWrapMode.Character))
        Me.con.SetCaptionText(Me.txt_社員番号, resources.GetString("txt_社員番号.CaptionText"))
        Me.txt_社員番号.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("###", "", "", "-", "", "", "Null")
        Me.txt_社員番号.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Inside, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txt_社員番号.Format = New GrapeCity.Win.Input.Interop.NumberFormat("###", "", "", "-", "", "", "")
        Me.txt_社員番号.HighlightText = True
        resources.ApplyResources(Me.txt_社員番号, "txt_社員番号")
        Me.txt_社員番号.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txt_社員番号.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_社員番号.Name = "txt_社員番号"
        Me.txt_社員番号.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_社員番号.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.txt_社員番号.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.txt_社員番号.Value = Nothing
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Blue
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Name = "Label1"
        '
        'txt_氏名
        '
        Me.txt_氏名.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.con.SetCaptionFormat(Me.txt_氏名, New GrapeCity.Win.Containers.CaptionFormat(25, 0, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.Blue, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.75!), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Normal, GrapeCity.Win.Containers.CaptionOrientation.Auto, GrapeCity.Win.Common.TextWrapMode.Character))
        Me.con.SetCaptionText(Me.txt_氏名, resources.GetString("txt_氏名.CaptionText"))
        resources.ApplyResources(Me.txt_氏名, "txt_氏名")
        Me.txt_氏名.Name = "txt_氏名"
        Me.txt_氏名.ReadOnly = True
        Me.txt_氏名.TabStop = False
        Me.txt_氏名.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        '
        'dgv_従業員
        '
        Me.dgv_従業員.AllowUserToAddRows = False
        Me.dgv_従業員.AllowUserToDeleteRows = False
        Me.dgv_従業員.AllowUserToResizeRows = False
        resources.ApplyResources(Me.dgv_従業員, "dgv_従業員")
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle41.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle41.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle41.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle41.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle41.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle41.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_従業員.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle41
        Me.dgv_従業員.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.No, Me.氏名})
        DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle42.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle42.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle42.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle42.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle42.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle42.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv_従業員.DefaultCellStyle = DataGridViewCellStyle42
        Me.dgv_従業員.EnableHeadersVisualStyles = False
        Me.dgv_従業員.Name = "dgv_従業員"
        Me.dgv_従業員.ReadOnly = True
        Me.dgv_従業員.RowHeadersVisible = False
        Me.dgv_従業員.RowTemplate.Height = 21
        Me.dgv_従業員.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'No
        '
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle43.Format = "N0"
        DataGridViewCellStyle43.NullValue = Nothing
        Me.No.DefaultCellStyle = DataGridViewCellStyle43
        resources.ApplyResources(Me.No, "No")
        Me.No.Name = "No"
        Me.No.ReadOnly = True
        Me.No.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        '氏名
        '
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle44.Format = "N0"
        DataGridViewCellStyle44.NullValue = Nothing
        Me.氏名.DefaultCellStyle = DataGridViewCellStyle44
        resources.ApplyResources(Me.氏名, "氏名")
        Me.氏名.Name = "氏名"
        Me.氏名.ReadOnly = True
        Me.氏名.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'frmSLY0200_年末調整入力
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.Controls.Add(Me.dgv_従業員)
        Me.Controls.Add(Me.btn_年末調整年)
        Me.Controls.Add(Me.con)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "frmSLY0200_年末調整入力"
        Me.con.ResumeLayout(False)
        Me.con.PerformLayout()
        CType(Me.txt_非課税通勤手当, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp_定額減税.ResumeLayout(False)
        Me.grp_定額減税.PerformLayout()
        CType(Me.txt_扶養親族定額減税対象人数, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_住宅借入金_年末残高2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_住宅借入金_年末残高1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.dte_居住開始年月日2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_住宅借入金_特別控除可能額, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_住宅借入金_特別控除適用数, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_年末調整, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_介護医療保険料, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_年金保険料2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_生命保険料2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dte_居住開始年月日1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.grp_前職情報.ResumeLayout(False)
        Me.Container1.ResumeLayout(False)
        Me.Container1.PerformLayout()
        CType(Me.cmb_前職退職日付_日, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_前職退職日付_月, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_前職退職日付_年, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_前職会社所在地, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_前職所得税, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_前職社会保険, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_前職会社名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_前職所得, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_社会保険料, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_損害保険, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_年金保険料1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_地震保険料, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_国民年金, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_生命保険料1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_住宅控除, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_小規模企業控除, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_社員番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_氏名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_従業員, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
