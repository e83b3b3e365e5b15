Partial Class frmSLY9000_会社情報入力
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSLY9000_会社情報入力))
        Me.lbl_Message = New System.Windows.Forms.Label()
        Me.btn_登録 = New System.Windows.Forms.Button()
        Me.btn_閉じる = New System.Windows.Forms.Button()
        Me.con = New GrapeCity.Win.Containers.GcContainer()
        Me.pnl_WAIT = New System.Windows.Forms.Panel()
        Me.GcProgressBar1 = New GrapeCity.Win.Bars.GcProgressBar()
        Me.lbl_Msg = New System.Windows.Forms.Label()
        Me.GcContainer3 = New GrapeCity.Win.Containers.GcContainer()
        Me.cmb_支払者 = New GrapeCity.Win.Input.Interop.ClassicComboBox()
        Me.txt_法人番号 = New System.Windows.Forms.TextBox()
        Me.opt_支払者_法人 = New System.Windows.Forms.RadioButton()
        Me.opt_支払者_個人 = New System.Windows.Forms.RadioButton()
        Me.GcContainer2 = New GrapeCity.Win.Containers.GcContainer()
        Me.opt_PASS管理しない = New System.Windows.Forms.RadioButton()
        Me.txt_PassWord = New System.Windows.Forms.TextBox()
        Me.btn_設定 = New System.Windows.Forms.Button()
        Me.opt_PASS管理する = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GcContainer1 = New GrapeCity.Win.Containers.GcContainer()
        Me.btn_保存場所3 = New System.Windows.Forms.Button()
        Me.btn_保存場所2 = New System.Windows.Forms.Button()
        Me.btn_保存場所1 = New System.Windows.Forms.Button()
        Me.Chk_保存場所3 = New System.Windows.Forms.CheckBox()
        Me.lbl_保存場所3 = New System.Windows.Forms.Label()
        Me.lbl_保存場所2 = New System.Windows.Forms.Label()
        Me.Chk_保存場所2 = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lbl_保存場所1 = New System.Windows.Forms.Label()
        Me.Chk_自動BKUP = New System.Windows.Forms.CheckBox()
        Me.cmb_保険料徴収方法 = New GrapeCity.Win.Input.Interop.ClassicComboBox()
        Me.cmb_保険率都道府県 = New GrapeCity.Win.Input.Interop.ClassicComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmb_支払日 = New GrapeCity.Win.Input.Interop.ClassicComboBox()
        Me.cmb_支払月 = New GrapeCity.Win.Input.Interop.ClassicComboBox()
        Me.cmb_締日 = New GrapeCity.Win.Input.Interop.ClassicComboBox()
        Me.txt_住所 = New System.Windows.Forms.TextBox()
        Me.cmb_年末調整 = New GrapeCity.Win.Input.Interop.ClassicComboBox()
        Me.cmb_労働保険 = New GrapeCity.Win.Input.Interop.ClassicComboBox()
        Me.txt_郵便番号 = New GrapeCity.Win.Input.Interop.CharMask()
        Me.txt_会社名 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_会社名カナ = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_住所カナ = New System.Windows.Forms.TextBox()
        Me.txt_代表者名 = New System.Windows.Forms.TextBox()
        Me.txt_連絡者名 = New System.Windows.Forms.TextBox()
        Me.txt_TEL = New System.Windows.Forms.TextBox()
        Me.Ime1 = New GrapeCity.Win.Input.Interop.Ime()
        Me.BalloonTip1 = New GrapeCity.Win.Components.GcBalloonTip()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.con.SuspendLayout()
        Me.pnl_WAIT.SuspendLayout()
        Me.GcContainer3.SuspendLayout()
        CType(Me.cmb_支払者, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GcContainer2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GcContainer1.SuspendLayout()
        CType(Me.cmb_保険料徴収方法, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_保険率都道府県, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_支払日, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_支払月, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_締日, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_年末調整, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_労働保険, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_郵便番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_会社名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_会社名カナ, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbl_Message
        '
        Me.lbl_Message.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        resources.ApplyResources(Me.lbl_Message, "lbl_Message")
        Me.lbl_Message.ForeColor = System.Drawing.Color.Black
        Me.lbl_Message.Name = "lbl_Message"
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
        'con
        '
        Me.con.Controls.Add(Me.pnl_WAIT)
        Me.con.Controls.Add(Me.GcContainer3)
        Me.con.Controls.Add(Me.GcContainer2)
        Me.con.Controls.Add(Me.GroupBox1)
        Me.con.Controls.Add(Me.cmb_保険料徴収方法)
        Me.con.Controls.Add(Me.cmb_保険率都道府県)
        Me.con.Controls.Add(Me.Label1)
        Me.con.Controls.Add(Me.cmb_支払日)
        Me.con.Controls.Add(Me.cmb_支払月)
        Me.con.Controls.Add(Me.cmb_締日)
        Me.con.Controls.Add(Me.btn_閉じる)
        Me.con.Controls.Add(Me.txt_住所)
        Me.con.Controls.Add(Me.cmb_年末調整)
        Me.con.Controls.Add(Me.btn_登録)
        Me.con.Controls.Add(Me.cmb_労働保険)
        Me.con.Controls.Add(Me.txt_郵便番号)
        Me.con.Controls.Add(Me.txt_会社名)
        Me.con.Controls.Add(Me.txt_会社名カナ)
        Me.con.Controls.Add(Me.txt_住所カナ)
        Me.con.Controls.Add(Me.txt_代表者名)
        Me.con.Controls.Add(Me.txt_連絡者名)
        Me.con.Controls.Add(Me.txt_TEL)
        resources.ApplyResources(Me.con, "con")
        Me.con.Name = "con"
        '
        'pnl_WAIT
        '
        Me.pnl_WAIT.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pnl_WAIT.Controls.Add(Me.GcProgressBar1)
        Me.pnl_WAIT.Controls.Add(Me.lbl_Msg)
        resources.ApplyResources(Me.pnl_WAIT, "pnl_WAIT")
        Me.pnl_WAIT.Name = "pnl_WAIT"
        '
        'GcProgressBar1
        '
        Me.GcProgressBar1.DisplayTextFormat = ""
        resources.ApplyResources(Me.GcProgressBar1, "GcProgressBar1")
        Me.GcProgressBar1.Name = "GcProgressBar1"
        '
        'lbl_Msg
        '
        resources.ApplyResources(Me.lbl_Msg, "lbl_Msg")
        Me.lbl_Msg.Name = "lbl_Msg"
        '
        'GcContainer3
        '
        Me.GcContainer3.Controls.Add(Me.cmb_支払者)
        Me.GcContainer3.Controls.Add(Me.txt_法人番号)
        Me.GcContainer3.Controls.Add(Me.opt_支払者_法人)
        Me.GcContainer3.Controls.Add(Me.opt_支払者_個人)
        resources.ApplyResources(Me.GcContainer3, "GcContainer3")
        Me.GcContainer3.Name = "GcContainer3"
        Me.BalloonTip1.SetBalloonTipInformation(Me.cmb_支払者, New GrapeCity.Win.Components.BalloonTipInformation("", "給与の支払い日を入力してください", GrapeCity.Win.Components.BalloonShape.Rectangle, GrapeCity.Win.Components.IconType.Information, 2000, New System.Drawing.Font("MS UI Gothic", 9.0!), System.Drawing.SystemColors.InfoText, New System.Drawing.Font("MS UI Gothic", 9.0!), System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, Nothing, False, True, True, Nothing, 600, 0))
        Me.GcContainer3.SetCaptionFormat(Me.cmb_支払者, New GrapeCity.Win.Containers.CaptionFormat(80, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Horizontal, GrapeCity.Win.Common.TextWrapMode.Default))
        Me.GcContainer3.SetCaptionText(Me.cmb_支払者, resources.GetString("cmb_支払者.CaptionText"))
        Me.cmb_支払者.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmb_支払者, "cmb_支払者")
        Me.cmb_支払者.Items.AddRange(New GrapeCity.Win.Input.Interop.ClassicComboItem() {New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "１日", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "２日", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "３日", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "４日", Nothing, "4", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "５日", Nothing, "5", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "６日", Nothing, "6", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "７日", Nothing, "7", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "８日", Nothing, "8", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "９日", Nothing, "9", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "１０日", Nothing, "10", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "１１日", Nothing, "11", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "１２日", Nothing, "12", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "１３日", Nothing, "13", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "１４日", Nothing, "14", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "１５日", Nothing, "15", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "１６日", Nothing, "16", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "１７日", Nothing, "17", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "１８日", Nothing, "18", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "１９日", Nothing, "19", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "２０日", Nothing, "20", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "２１日", Nothing, "21", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "２２日", Nothing, "22", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "２３日", Nothing, "23", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "２４日", Nothing, "24", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "２５日", Nothing, "25", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "２６日", Nothing, "26", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "２７日", Nothing, "27", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "２８日", Nothing, "28", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "２９日", Nothing, "29", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "３０日", Nothing, "30", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "月末", Nothing, "31", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cmb_支払者.Name = "cmb_支払者"
        Me.cmb_支払者.Value = ""
        '
        'txt_法人番号
        '
        Me.BalloonTip1.SetBalloonTipInformation(Me.txt_法人番号, New GrapeCity.Win.Components.BalloonTipInformation("", "連絡者名を入力してください", GrapeCity.Win.Components.BalloonShape.Rectangle, GrapeCity.Win.Components.IconType.Information, 5000, New System.Drawing.Font("MS UI Gothic", 9.0!), System.Drawing.SystemColors.InfoText, New System.Drawing.Font("MS UI Gothic", 9.0!), System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, Nothing, False, True, True, Nothing, 600, 0))
        Me.GcContainer3.SetCaptionFormat(Me.txt_法人番号, New GrapeCity.Win.Containers.CaptionFormat(80, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 10.0!), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Horizontal, GrapeCity.Win.Common.TextWrapMode.Default))
        Me.GcContainer3.SetCaptionText(Me.txt_法人番号, resources.GetString("txt_法人番号.CaptionText"))
        resources.ApplyResources(Me.txt_法人番号, "txt_法人番号")
        Me.txt_法人番号.Name = "txt_法人番号"
        '
        'opt_支払者_法人
        '
        Me.GcContainer3.SetCaptionFormat(Me.opt_支払者_法人, New GrapeCity.Win.Containers.CaptionFormat(110, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.75!), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Horizontal, GrapeCity.Win.Common.TextWrapMode.Default))
        Me.GcContainer3.SetCaptionText(Me.opt_支払者_法人, resources.GetString("opt_支払者_法人.CaptionText"))
        resources.ApplyResources(Me.opt_支払者_法人, "opt_支払者_法人")
        Me.opt_支払者_法人.Name = "opt_支払者_法人"
        Me.opt_支払者_法人.UseVisualStyleBackColor = True
        '
        'opt_支払者_個人
        '
        Me.GcContainer3.SetCaptionFormat(Me.opt_支払者_個人, New GrapeCity.Win.Containers.CaptionFormat(110, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.SystemColors.ControlText, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.75!), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Top, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Horizontal, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.GcContainer3.SetCaptionText(Me.opt_支払者_個人, resources.GetString("opt_支払者_個人.CaptionText"))
        resources.ApplyResources(Me.opt_支払者_個人, "opt_支払者_個人")
        Me.opt_支払者_個人.Name = "opt_支払者_個人"
        Me.opt_支払者_個人.UseVisualStyleBackColor = True
        '
        'GcContainer2
        '
        Me.GcContainer2.Controls.Add(Me.opt_PASS管理しない)
        Me.GcContainer2.Controls.Add(Me.txt_PassWord)
        Me.GcContainer2.Controls.Add(Me.btn_設定)
        Me.GcContainer2.Controls.Add(Me.opt_PASS管理する)
        resources.ApplyResources(Me.GcContainer2, "GcContainer2")
        Me.GcContainer2.Name = "GcContainer2"
        '
        'opt_PASS管理しない
        '
        Me.GcContainer2.SetCaptionFormat(Me.opt_PASS管理しない, New GrapeCity.Win.Containers.CaptionFormat(110, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.75!), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Horizontal, GrapeCity.Win.Common.TextWrapMode.Default))
        Me.GcContainer2.SetCaptionText(Me.opt_PASS管理しない, resources.GetString("opt_PASS管理しない.CaptionText"))
        Me.opt_PASS管理しない.Checked = True
        resources.ApplyResources(Me.opt_PASS管理しない, "opt_PASS管理しない")
        Me.opt_PASS管理しない.Name = "opt_PASS管理しない"
        Me.opt_PASS管理しない.TabStop = True
        Me.opt_PASS管理しない.UseVisualStyleBackColor = True
        '
        'txt_PassWord
        '
        Me.txt_PassWord.BackColor = System.Drawing.Color.White
        Me.GcContainer2.SetCaptionFormat(Me.txt_PassWord, New GrapeCity.Win.Containers.CaptionFormat(100, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 10.0!), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Horizontal, GrapeCity.Win.Common.TextWrapMode.Default))
        resources.ApplyResources(Me.txt_PassWord, "txt_PassWord")
        Me.txt_PassWord.Name = "txt_PassWord"
        Me.txt_PassWord.ReadOnly = True
        '
        'btn_設定
        '
        Me.BalloonTip1.SetBalloonTipInformation(Me.btn_設定, New GrapeCity.Win.Components.BalloonTipInformation("", "パスワードを設定します", GrapeCity.Win.Components.BalloonShape.Rectangle, GrapeCity.Win.Components.IconType.Information, 5000, New System.Drawing.Font("MS UI Gothic", 9.0!), System.Drawing.SystemColors.InfoText, New System.Drawing.Font("MS UI Gothic", 9.0!), System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, Nothing, False, True, False, Nothing, 600, 0))
        resources.ApplyResources(Me.btn_設定, "btn_設定")
        Me.btn_設定.Name = "btn_設定"
        Me.btn_設定.UseVisualStyleBackColor = True
        '
        'opt_PASS管理する
        '
        resources.ApplyResources(Me.opt_PASS管理する, "opt_PASS管理する")
        Me.opt_PASS管理する.Name = "opt_PASS管理する"
        Me.opt_PASS管理する.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GcContainer1)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'GcContainer1
        '
        Me.GcContainer1.Controls.Add(Me.btn_保存場所3)
        Me.GcContainer1.Controls.Add(Me.btn_保存場所2)
        Me.GcContainer1.Controls.Add(Me.btn_保存場所1)
        Me.GcContainer1.Controls.Add(Me.Chk_保存場所3)
        Me.GcContainer1.Controls.Add(Me.lbl_保存場所3)
        Me.GcContainer1.Controls.Add(Me.lbl_保存場所2)
        Me.GcContainer1.Controls.Add(Me.Chk_保存場所2)
        Me.GcContainer1.Controls.Add(Me.Label3)
        Me.GcContainer1.Controls.Add(Me.lbl_保存場所1)
        Me.GcContainer1.Controls.Add(Me.Chk_自動BKUP)
        resources.ApplyResources(Me.GcContainer1, "GcContainer1")
        Me.GcContainer1.Name = "GcContainer1"
        '
        'btn_保存場所3
        '
        Me.BalloonTip1.SetBalloonTipInformation(Me.btn_保存場所3, New GrapeCity.Win.Components.BalloonTipInformation("", "パスワードを設定します", GrapeCity.Win.Components.BalloonShape.Rectangle, GrapeCity.Win.Components.IconType.Information, 5000, New System.Drawing.Font("MS UI Gothic", 9.0!), System.Drawing.SystemColors.InfoText, New System.Drawing.Font("MS UI Gothic", 9.0!), System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, Nothing, False, True, False, Nothing, 600, 0))
        resources.ApplyResources(Me.btn_保存場所3, "btn_保存場所3")
        Me.btn_保存場所3.Name = "btn_保存場所3"
        Me.btn_保存場所3.UseVisualStyleBackColor = True
        '
        'btn_保存場所2
        '
        Me.BalloonTip1.SetBalloonTipInformation(Me.btn_保存場所2, New GrapeCity.Win.Components.BalloonTipInformation("", "パスワードを設定します", GrapeCity.Win.Components.BalloonShape.Rectangle, GrapeCity.Win.Components.IconType.Information, 5000, New System.Drawing.Font("MS UI Gothic", 9.0!), System.Drawing.SystemColors.InfoText, New System.Drawing.Font("MS UI Gothic", 9.0!), System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, Nothing, False, True, False, Nothing, 600, 0))
        resources.ApplyResources(Me.btn_保存場所2, "btn_保存場所2")
        Me.btn_保存場所2.Name = "btn_保存場所2"
        Me.btn_保存場所2.UseVisualStyleBackColor = True
        '
        'btn_保存場所1
        '
        Me.BalloonTip1.SetBalloonTipInformation(Me.btn_保存場所1, New GrapeCity.Win.Components.BalloonTipInformation("", "パスワードを設定します", GrapeCity.Win.Components.BalloonShape.Rectangle, GrapeCity.Win.Components.IconType.Information, 5000, New System.Drawing.Font("MS UI Gothic", 9.0!), System.Drawing.SystemColors.InfoText, New System.Drawing.Font("MS UI Gothic", 9.0!), System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, Nothing, False, True, False, Nothing, 600, 0))
        resources.ApplyResources(Me.btn_保存場所1, "btn_保存場所1")
        Me.btn_保存場所1.Name = "btn_保存場所1"
        Me.btn_保存場所1.UseVisualStyleBackColor = True
        '
        'Chk_保存場所3
        '
        resources.ApplyResources(Me.Chk_保存場所3, "Chk_保存場所3")
        Me.Chk_保存場所3.Name = "Chk_保存場所3"
        Me.Chk_保存場所3.UseVisualStyleBackColor = True
        '
        'lbl_保存場所3
        '
        Me.lbl_保存場所3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcContainer1.SetCaptionFormat(Me.lbl_保存場所3, New GrapeCity.Win.Containers.CaptionFormat(100, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, (System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Horizontal, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.GcContainer1.SetCaptionText(Me.lbl_保存場所3, resources.GetString("lbl_保存場所3.CaptionText"))
        resources.ApplyResources(Me.lbl_保存場所3, "lbl_保存場所3")
        Me.lbl_保存場所3.Name = "lbl_保存場所3"
        '
        'lbl_保存場所2
        '
        Me.lbl_保存場所2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcContainer1.SetCaptionFormat(Me.lbl_保存場所2, New GrapeCity.Win.Containers.CaptionFormat(100, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, (System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Horizontal, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.GcContainer1.SetCaptionText(Me.lbl_保存場所2, resources.GetString("lbl_保存場所2.CaptionText"))
        resources.ApplyResources(Me.lbl_保存場所2, "lbl_保存場所2")
        Me.lbl_保存場所2.Name = "lbl_保存場所2"
        '
        'Chk_保存場所2
        '
        resources.ApplyResources(Me.Chk_保存場所2, "Chk_保存場所2")
        Me.Chk_保存場所2.Name = "Chk_保存場所2"
        Me.Chk_保存場所2.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.Color.Tomato
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'lbl_保存場所1
        '
        Me.lbl_保存場所1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcContainer1.SetCaptionFormat(Me.lbl_保存場所1, New GrapeCity.Win.Containers.CaptionFormat(100, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, (System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Horizontal, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.GcContainer1.SetCaptionText(Me.lbl_保存場所1, resources.GetString("lbl_保存場所1.CaptionText"))
        resources.ApplyResources(Me.lbl_保存場所1, "lbl_保存場所1")
        Me.lbl_保存場所1.Name = "lbl_保存場所1"
        '
        'Chk_自動BKUP
        '
        resources.ApplyResources(Me.Chk_自動BKUP, "Chk_自動BKUP")
        Me.Chk_自動BKUP.Name = "Chk_自動BKUP"
        Me.Chk_自動BKUP.UseVisualStyleBackColor = True
        '
        'cmb_保険料徴収方法
        '
        Me.BalloonTip1.SetBalloonTipInformation(Me.cmb_保険料徴収方法, New GrapeCity.Win.Components.BalloonTipInformation("", "保険料徴収方法を選択してください", GrapeCity.Win.Components.BalloonShape.Rectangle, GrapeCity.Win.Components.IconType.Information, 2000, New System.Drawing.Font("MS UI Gothic", 9.0!), System.Drawing.SystemColors.InfoText, New System.Drawing.Font("MS UI Gothic", 9.0!), System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, Nothing, False, True, True, Nothing, 600, 0))
        Me.con.SetCaptionFormat(Me.cmb_保険料徴収方法, New GrapeCity.Win.Containers.CaptionFormat(110, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Horizontal, GrapeCity.Win.Common.TextWrapMode.Default))
        Me.con.SetCaptionText(Me.cmb_保険料徴収方法, resources.GetString("cmb_保険料徴収方法.CaptionText"))
        Me.cmb_保険料徴収方法.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_保険料徴収方法.Items.AddRange(New GrapeCity.Win.Input.Interop.ClassicComboItem() {New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "前月分徴収", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "当月分徴収", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        resources.ApplyResources(Me.cmb_保険料徴収方法, "cmb_保険料徴収方法")
        Me.cmb_保険料徴収方法.Name = "cmb_保険料徴収方法"
        Me.cmb_保険料徴収方法.Value = ""
        '
        'cmb_保険率都道府県
        '
        Me.BalloonTip1.SetBalloonTipInformation(Me.cmb_保険率都道府県, New GrapeCity.Win.Components.BalloonTipInformation("", "保険率都道府県を選択してください", GrapeCity.Win.Components.BalloonShape.Rectangle, GrapeCity.Win.Components.IconType.Information, 2000, New System.Drawing.Font("MS UI Gothic", 9.0!), System.Drawing.SystemColors.InfoText, New System.Drawing.Font("MS UI Gothic", 9.0!), System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, Nothing, False, True, True, Nothing, 600, 0))
        Me.con.SetCaptionFormat(Me.cmb_保険率都道府県, New GrapeCity.Win.Containers.CaptionFormat(110, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Horizontal, GrapeCity.Win.Common.TextWrapMode.Default))
        Me.con.SetCaptionText(Me.cmb_保険率都道府県, resources.GetString("cmb_保険率都道府県.CaptionText"))
        Me.cmb_保険率都道府県.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_保険率都道府県.Items.AddRange(New GrapeCity.Win.Input.Interop.ClassicComboItem() {New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "北海道", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "青森県", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "岩手県", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "宮城県", Nothing, "4", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "秋田県", Nothing, "5", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "山形県", Nothing, "6", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "福島県", Nothing, "7", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "茨城県", Nothing, "8", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "栃木県", Nothing, "9", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "群馬県", Nothing, "10", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "埼玉県", Nothing, "11", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "千葉県", Nothing, "12", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "東京都", Nothing, "13", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "神奈川県", Nothing, "14", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "新潟県", Nothing, "15", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "富山県", Nothing, "16", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "石川県", Nothing, "17", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "福井県", Nothing, "18", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "山梨県", Nothing, "19", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "長野県", Nothing, "20", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "岐阜県", Nothing, "21", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "静岡県", Nothing, "22", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "愛知県", Nothing, "23", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "三重県", Nothing, "24", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "滋賀県", Nothing, "25", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "京都府", Nothing, "26", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "大阪府", Nothing, "27", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "兵庫県", Nothing, "28", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "奈良県", Nothing, "29", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "和歌山県", Nothing, "30", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "鳥取県", Nothing, "31", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "島根県", Nothing, "32", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "岡山県", Nothing, "33", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "広島県", Nothing, "34", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "山口県", Nothing, "35", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "徳島県", Nothing, "36", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "香川県", Nothing, "37", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "愛媛県", Nothing, "38", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "高知県", Nothing, "39", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "福岡県", Nothing, "40", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "佐賀県", Nothing, "41", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "長崎県", Nothing, "42", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "熊本県", Nothing, "43", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "大分県", Nothing, "44", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "宮崎県", Nothing, "45", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "鹿児島県", Nothing, "46", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "沖縄県", Nothing, "47", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        resources.ApplyResources(Me.cmb_保険率都道府県, "cmb_保険率都道府県")
        Me.cmb_保険率都道府県.Name = "cmb_保険率都道府県"
        Me.cmb_保険率都道府県.Value = ""
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'cmb_支払日
        '
        Me.BalloonTip1.SetBalloonTipInformation(Me.cmb_支払日, New GrapeCity.Win.Components.BalloonTipInformation("", "給与の支払い日を入力してください", GrapeCity.Win.Components.BalloonShape.Rectangle, GrapeCity.Win.Components.IconType.Information, 2000, New System.Drawing.Font("MS UI Gothic", 9.0!), System.Drawing.SystemColors.InfoText, New System.Drawing.Font("MS UI Gothic", 9.0!), System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, Nothing, False, True, True, Nothing, 600, 0))
        Me.con.SetCaptionFormat(Me.cmb_支払日, New GrapeCity.Win.Containers.CaptionFormat(20, 0, System.Drawing.Color.Transparent, System.Drawing.Color.Black, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Horizontal, GrapeCity.Win.Common.TextWrapMode.Default))
        Me.con.SetCaptionText(Me.cmb_支払日, resources.GetString("cmb_支払日.CaptionText"))
        Me.cmb_支払日.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_支払日.Items.AddRange(New GrapeCity.Win.Input.Interop.ClassicComboItem() {New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "１日", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "２日", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "３日", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "４日", Nothing, "4", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "５日", Nothing, "5", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "６日", Nothing, "6", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "７日", Nothing, "7", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "８日", Nothing, "8", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "９日", Nothing, "9", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "１０日", Nothing, "10", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "１１日", Nothing, "11", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "１２日", Nothing, "12", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "１３日", Nothing, "13", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "１４日", Nothing, "14", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "１５日", Nothing, "15", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "１６日", Nothing, "16", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "１７日", Nothing, "17", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "１８日", Nothing, "18", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "１９日", Nothing, "19", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "２０日", Nothing, "20", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "２１日", Nothing, "21", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "２２日", Nothing, "22", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "２３日", Nothing, "23", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "２４日", Nothing, "24", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "２５日", Nothing, "25", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "２６日", Nothing, "26", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "２７日", Nothing, "27", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "２８日", Nothing, "28", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "２９日", Nothing, "29", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "３０日", Nothing, "30", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "月末", Nothing, "31", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        resources.ApplyResources(Me.cmb_支払日, "cmb_支払日")
        Me.cmb_支払日.Name = "cmb_支払日"
        Me.cmb_支払日.Value = ""
        '
        'cmb_支払月
        '
        Me.BalloonTip1.SetBalloonTipInformation(Me.cmb_支払月, New GrapeCity.Win.Components.BalloonTipInformation("", "給与の支払い月を選択してください", GrapeCity.Win.Components.BalloonShape.Rectangle, GrapeCity.Win.Components.IconType.Information, 2000, New System.Drawing.Font("MS UI Gothic", 9.0!), System.Drawing.SystemColors.InfoText, New System.Drawing.Font("MS UI Gothic", 9.0!), System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, Nothing, False, True, True, Nothing, 600, 0))
        Me.con.SetCaptionFormat(Me.cmb_支払月, New GrapeCity.Win.Containers.CaptionFormat(20, 0, System.Drawing.Color.Transparent, System.Drawing.Color.Black, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Horizontal, GrapeCity.Win.Common.TextWrapMode.Default))
        Me.con.SetCaptionText(Me.cmb_支払月, resources.GetString("cmb_支払月.CaptionText"))
        Me.cmb_支払月.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_支払月.Items.AddRange(New GrapeCity.Win.Input.Interop.ClassicComboItem() {New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "当月", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "翌月", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        resources.ApplyResources(Me.cmb_支払月, "cmb_支払月")
        Me.cmb_支払月.Name = "cmb_支払月"
        Me.cmb_支払月.Value = ""
        '
        'cmb_締日
        '
        Me.BalloonTip1.SetBalloonTipInformation(Me.cmb_締日, New GrapeCity.Win.Components.BalloonTipInformation("", "給与の締日を選択してください", GrapeCity.Win.Components.BalloonShape.Rectangle, GrapeCity.Win.Components.IconType.Information, 2000, New System.Drawing.Font("MS UI Gothic", 9.0!), System.Drawing.SystemColors.InfoText, New System.Drawing.Font("MS UI Gothic", 9.0!), System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, Nothing, False, True, True, Nothing, 600, 0))
        Me.con.SetCaptionFormat(Me.cmb_締日, New GrapeCity.Win.Containers.CaptionFormat(110, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Horizontal, GrapeCity.Win.Common.TextWrapMode.Default))
        Me.con.SetCaptionText(Me.cmb_締日, resources.GetString("cmb_締日.CaptionText"))
        Me.cmb_締日.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_締日.Items.AddRange(New GrapeCity.Win.Input.Interop.ClassicComboItem() {New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "１日締", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "２日締", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "３日締", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "４日締", Nothing, "4", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "５日締", Nothing, "5", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "６日締", Nothing, "6", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "７日締", Nothing, "7", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "８日締", Nothing, "8", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "９日締", Nothing, "9", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "１０日締", Nothing, "10", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "１１日締", Nothing, "11", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "１２日締", Nothing, "12", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "１３日締", Nothing, "13", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "１４日締", Nothing, "14", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "１５日締", Nothing, "15", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "１６日締", Nothing, "16", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "１７日締", Nothing, "17", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "１８日締", Nothing, "18", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "１９日締", Nothing, "19", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "２０日締", Nothing, "20", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "２１日締", Nothing, "21", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "２２日締", Nothing, "22", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "２３日締", Nothing, "23", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "２４日締", Nothing, "24", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "２５日締", Nothing, "25", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "２６日締", Nothing, "26", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "２７日締", Nothing, "27", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "２８日締", Nothing, "28", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "２９日締", Nothing, "29", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "３０日締", Nothing, "30", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "月末締", Nothing, "31", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        resources.ApplyResources(Me.cmb_締日, "cmb_締日")
        Me.cmb_締日.Name = "cmb_締日"
        Me.cmb_締日.Value = ""
        '
        'txt_住所
        '
        Me.BalloonTip1.SetBalloonTipInformation(Me.txt_住所, New GrapeCity.Win.Components.BalloonTipInformation("", "住所を入力してください", GrapeCity.Win.Components.BalloonShape.Rectangle, GrapeCity.Win.Components.IconType.Information, 5000, New System.Drawing.Font("MS UI Gothic", 9.0!), System.Drawing.SystemColors.InfoText, New System.Drawing.Font("MS UI Gothic", 9.0!), System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, Nothing, False, True, True, Nothing, 600, 0))
        Me.con.SetCaptionFormat(Me.txt_住所, New GrapeCity.Win.Containers.CaptionFormat(110, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 10.0!), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Horizontal, GrapeCity.Win.Common.TextWrapMode.Default))
        Me.con.SetCaptionText(Me.txt_住所, resources.GetString("txt_住所.CaptionText"))
        resources.ApplyResources(Me.txt_住所, "txt_住所")
        Me.txt_住所.Name = "txt_住所"
        '
        'cmb_年末調整
        '
        Me.BalloonTip1.SetBalloonTipInformation(Me.cmb_年末調整, New GrapeCity.Win.Components.BalloonTipInformation("", "年末調整の方法を選択してください", GrapeCity.Win.Components.BalloonShape.Rectangle, GrapeCity.Win.Components.IconType.Information, 2000, New System.Drawing.Font("MS UI Gothic", 9.0!), System.Drawing.SystemColors.InfoText, New System.Drawing.Font("MS UI Gothic", 9.0!), System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, Nothing, False, True, True, Nothing, 600, 0))
        Me.con.SetCaptionFormat(Me.cmb_年末調整, New GrapeCity.Win.Containers.CaptionFormat(110, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Horizontal, GrapeCity.Win.Common.TextWrapMode.Default))
        Me.con.SetCaptionText(Me.cmb_年末調整, resources.GetString("cmb_年末調整.CaptionText"))
        Me.cmb_年末調整.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_年末調整.Items.AddRange(New GrapeCity.Win.Input.Interop.ClassicComboItem() {New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "12月分給与で調整する", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "給与・賞与とは別に行う", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "賞与で調整する", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        resources.ApplyResources(Me.cmb_年末調整, "cmb_年末調整")
        Me.cmb_年末調整.Name = "cmb_年末調整"
        Me.cmb_年末調整.Value = ""
        '
        'cmb_労働保険
        '
        Me.BalloonTip1.SetBalloonTipInformation(Me.cmb_労働保険, New GrapeCity.Win.Components.BalloonTipInformation("", "労働保険適用事業所を選択してください", GrapeCity.Win.Components.BalloonShape.Rectangle, GrapeCity.Win.Components.IconType.Information, 5000, New System.Drawing.Font("MS UI Gothic", 9.0!), System.Drawing.SystemColors.InfoText, New System.Drawing.Font("MS UI Gothic", 9.0!), System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, Nothing, False, True, True, Nothing, 600, 0))
        Me.con.SetCaptionFormat(Me.cmb_労働保険, New GrapeCity.Win.Containers.CaptionFormat(110, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Horizontal, GrapeCity.Win.Common.TextWrapMode.Default))
        Me.con.SetCaptionText(Me.cmb_労働保険, resources.GetString("cmb_労働保険.CaptionText"))
        Me.cmb_労働保険.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_労働保険.Items.AddRange(New GrapeCity.Win.Input.Interop.ClassicComboItem() {New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "（A)一般事業所", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "（B)農林・水産・清酒製造業", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "（C)建設業", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        resources.ApplyResources(Me.cmb_労働保険, "cmb_労働保険")
        Me.cmb_労働保険.Name = "cmb_労働保険"
        Me.cmb_労働保険.Value = ""
        '
        'txt_郵便番号
        '
        Me.BalloonTip1.SetBalloonTipInformation(Me.txt_郵便番号, New GrapeCity.Win.Components.BalloonTipInformation("", "郵便番号を入力してください", GrapeCity.Win.Components.BalloonShape.Rectangle, GrapeCity.Win.Components.IconType.Information, 5000, New System.Drawing.Font("MS UI Gothic", 9.0!), System.Drawing.SystemColors.InfoText, New System.Drawing.Font("MS UI Gothic", 9.0!), System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, Nothing, False, True, True, Nothing, 600, 0))
        Me.con.SetCaptionFormat(Me.txt_郵便番号, New GrapeCity.Win.Containers.CaptionFormat(110, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Horizontal, GrapeCity.Win.Common.TextWrapMode.Default))
        Me.con.SetCaptionText(Me.txt_郵便番号, resources.GetString("txt_郵便番号.CaptionText"))
        Me.txt_郵便番号.CharBoxes = New GrapeCity.Win.Input.Interop.CharBoxCollection(New GrapeCity.Win.Input.Interop.CharBox() {New GrapeCity.Win.Input.Interop.LiteralBox(False, New System.Drawing.Size(12, 20), System.Drawing.Color.Transparent, System.Drawing.SystemColors.WindowText, GrapeCity.Win.Input.Interop.CharBoxStyle.Alphanumeric, New System.Windows.Forms.Padding(0, 2, 0, 2), New System.Windows.Forms.Padding(1), New GrapeCity.Win.Input.Interop.CharBoxBorder(New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty), New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty), New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty), New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty)), New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), CType(((GrapeCity.Win.Input.Interop.AlignHorizontal.Far Or GrapeCity.Win.Input.Interop.AlignHorizontal.Near) _
                Or GrapeCity.Win.Input.Interop.AlignHorizontal.Left), GrapeCity.Win.Input.Interop.AlignHorizontal), GrapeCity.Win.Input.Interop.AlignVertical.Top, "〒"), New GrapeCity.Win.Input.Interop.InputBox(False, New System.Drawing.Size(17, 20), System.Drawing.Color.Transparent, System.Drawing.SystemColors.WindowText, GrapeCity.Win.Input.Interop.CharBoxStyle.Alphanumeric, New System.Windows.Forms.Padding(2), New System.Windows.Forms.Padding(1), New GrapeCity.Win.Input.Interop.CharBoxBorder(New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.UserDrawn, System.Drawing.Color.Black), New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.UserDrawn, System.Drawing.Color.Black), New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.UserDrawn, System.Drawing.Color.Black), New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.UserDrawn, System.Drawing.Color.Black)), New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), CType(((GrapeCity.Win.Input.Interop.AlignHorizontal.Far Or GrapeCity.Win.Input.Interop.AlignHorizontal.Near) _
                Or GrapeCity.Win.Input.Interop.AlignHorizontal.Left), GrapeCity.Win.Input.Interop.AlignHorizontal), CType((((GrapeCity.Win.Input.Interop.AlignVertical.Top Or GrapeCity.Win.Input.Interop.AlignVertical.Bottom) _
                Or GrapeCity.Win.Input.Interop.AlignVertical.Center) _
                Or GrapeCity.Win.Input.Interop.AlignVertical.Baseline), GrapeCity.Win.Input.Interop.AlignVertical)), New GrapeCity.Win.Input.Interop.InputBox(False, New System.Drawing.Size(17, 20), System.Drawing.Color.Transparent, System.Drawing.SystemColors.WindowText, GrapeCity.Win.Input.Interop.CharBoxStyle.Alphanumeric, New System.Windows.Forms.Padding(2), New System.Windows.Forms.Padding(1), New GrapeCity.Win.Input.Interop.CharBoxBorder(New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.UserDrawn, System.Drawing.Color.Black), New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.UserDrawn, System.Drawing.Color.Black), New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.UserDrawn, System.Drawing.Color.Black), New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.UserDrawn, System.Drawing.Color.Black)), New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), CType(((GrapeCity.Win.Input.Interop.AlignHorizontal.Far Or GrapeCity.Win.Input.Interop.AlignHorizontal.Near) _
                Or GrapeCity.Win.Input.Interop.AlignHorizontal.Left), GrapeCity.Win.Input.Interop.AlignHorizontal), CType((((GrapeCity.Win.Input.Interop.AlignVertical.Top Or GrapeCity.Win.Input.Interop.AlignVertical.Bottom) _
                Or GrapeCity.Win.Input.Interop.AlignVertical.Center) _
                Or GrapeCity.Win.Input.Interop.AlignVertical.Baseline), GrapeCity.Win.Input.Interop.AlignVertical)), New GrapeCity.Win.Input.Interop.InputBox(False, New System.Drawing.Size(17, 20), System.Drawing.Color.Transparent, System.Drawing.SystemColors.WindowText, GrapeCity.Win.Input.Interop.CharBoxStyle.Alphanumeric, New System.Windows.Forms.Padding(2), New System.Windows.Forms.Padding(1), New GrapeCity.Win.Input.Interop.CharBoxBorder(New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.UserDrawn, System.Drawing.Color.Black), New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.UserDrawn, System.Drawing.Color.Black), New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.UserDrawn, System.Drawing.Color.Black), New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.UserDrawn, System.Drawing.Color.Black)), New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), CType(((GrapeCity.Win.Input.Interop.AlignHorizontal.Far Or GrapeCity.Win.Input.Interop.AlignHorizontal.Near) _
                Or GrapeCity.Win.Input.Interop.AlignHorizontal.Left), GrapeCity.Win.Input.Interop.AlignHorizontal), CType((((GrapeCity.Win.Input.Interop.AlignVertical.Top Or GrapeCity.Win.Input.Interop.AlignVertical.Bottom) _
                Or GrapeCity.Win.Input.Interop.AlignVertical.Center) _
                Or GrapeCity.Win.Input.Interop.AlignVertical.Baseline), GrapeCity.Win.Input.Interop.AlignVertical)), New GrapeCity.Win.Input.Interop.LiteralBox(False, New System.Drawing.Size(8, 20), System.Drawing.Color.Transparent, System.Drawing.SystemColors.WindowText, GrapeCity.Win.Input.Interop.CharBoxStyle.Alphanumeric, New System.Windows.Forms.Padding(0, 2, 0, 2), New System.Windows.Forms.Padding(1), New GrapeCity.Win.Input.Interop.CharBoxBorder(New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty), New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty), New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty), New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty)), New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), CType(((GrapeCity.Win.Input.Interop.AlignHorizontal.Far Or GrapeCity.Win.Input.Interop.AlignHorizontal.Near) _
                Or GrapeCity.Win.Input.Interop.AlignHorizontal.Left), GrapeCity.Win.Input.Interop.AlignHorizontal), CType((((GrapeCity.Win.Input.Interop.AlignVertical.Top Or GrapeCity.Win.Input.Interop.AlignVertical.Bottom) _
                Or GrapeCity.Win.Input.Interop.AlignVertical.Center) _
                Or GrapeCity.Win.Input.Interop.AlignVertical.Baseline), GrapeCity.Win.Input.Interop.AlignVertical), "-"), New GrapeCity.Win.Input.Interop.InputBox(False, New System.Drawing.Size(17, 20), System.Drawing.Color.Transparent, System.Drawing.SystemColors.WindowText, GrapeCity.Win.Input.Interop.CharBoxStyle.Alphanumeric, New System.Windows.Forms.Padding(2), New System.Windows.Forms.Padding(1), New GrapeCity.Win.Input.Interop.CharBoxBorder(New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.UserDrawn, System.Drawing.Color.Black), New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.UserDrawn, System.Drawing.Color.Black), New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.UserDrawn, System.Drawing.Color.Black), New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.UserDrawn, System.Drawing.Color.Black)), New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), CType(((GrapeCity.Win.Input.Interop.AlignHorizontal.Far Or GrapeCity.Win.Input.Interop.AlignHorizontal.Near) _
                Or GrapeCity.Win.Input.Interop.AlignHorizontal.Left), GrapeCity.Win.Input.Interop.AlignHorizontal), CType((((GrapeCity.Win.Input.Interop.AlignVertical.Top Or GrapeCity.Win.Input.Interop.AlignVertical.Bottom) _
                Or GrapeCity.Win.Input.Interop.AlignVertical.Center) _
                Or GrapeCity.Win.Input.Interop.AlignVertical.Baseline), GrapeCity.Win.Input.Interop.AlignVertical)), New GrapeCity.Win.Input.Interop.InputBox(False, New System.Drawing.Size(17, 20), System.Drawing.Color.Transparent, System.Drawing.SystemColors.WindowText, GrapeCity.Win.Input.Interop.CharBoxStyle.Alphanumeric, New System.Windows.Forms.Padding(2), New System.Windows.Forms.Padding(1), New GrapeCity.Win.Input.Interop.CharBoxBorder(New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.UserDrawn, System.Drawing.Color.Black), New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.UserDrawn, System.Drawing.Color.Black), New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.UserDrawn, System.Drawing.Color.Black), New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.UserDrawn, System.Drawing.Color.Black)), New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), CType(((GrapeCity.Win.Input.Interop.AlignHorizontal.Far Or GrapeCity.Win.Input.Interop.AlignHorizontal.Near) _
                Or GrapeCity.Win.Input.Interop.AlignHorizontal.Left), GrapeCity.Win.Input.Interop.AlignHorizontal), CType((((GrapeCity.Win.Input.Interop.AlignVertical.Top Or GrapeCity.Win.Input.Interop.AlignVertical.Bottom) _
                Or GrapeCity.Win.Input.Interop.AlignVertical.Center) _
                Or GrapeCity.Win.Input.Interop.AlignVertical.Baseline), GrapeCity.Win.Input.Interop.AlignVertical)), New GrapeCity.Win.Input.Interop.InputBox(False, New System.Drawing.Size(17, 20), System.Drawing.Color.Transparent, System.Drawing.SystemColors.WindowText, GrapeCity.Win.Input.Interop.CharBoxStyle.Alphanumeric, New System.Windows.Forms.Padding(2), New System.Windows.Forms.Padding(1), New GrapeCity.Win.Input.Interop.CharBoxBorder(New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.UserDrawn, System.Drawing.Color.Black), New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.UserDrawn, System.Drawing.Color.Black), New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.UserDrawn, System.Drawing.Color.Black), New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.UserDrawn, System.Drawing.Color.Black)), New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), CType(((GrapeCity.Win.Input.Interop.AlignHorizontal.Far Or GrapeCity.Win.Input.Interop.AlignHorizontal.Near) _
                Or GrapeCity.Win.Input.Interop.AlignHorizontal.Left), GrapeCity.Win.Input.Interop.AlignHorizontal), CType((((GrapeCity.Win.Input.Interop.AlignVertical.Top Or GrapeCity.Win.Input.Interop.AlignVertical.Bottom) _
                Or GrapeCity.Win.Input.Interop.AlignVertical.Center) _
                Or GrapeCity.Win.Input.Interop.AlignVertical.Baseline), GrapeCity.Win.Input.Interop.AlignVertical)), New GrapeCity.Win.Input.Interop.InputBox(False, New System.Drawing.Size(17, 20), System.Drawing.Color.Transparent, System.Drawing.SystemColors.WindowText, GrapeCity.Win.Input.Interop.CharBoxStyle.Alphanumeric, New System.Windows.Forms.Padding(2), New System.Windows.Forms.Padding(1), New GrapeCity.Win.Input.Interop.CharBoxBorder(New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.UserDrawn, System.Drawing.Color.Black), New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.UserDrawn, System.Drawing.Color.Black), New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.UserDrawn, System.Drawing.Color.Black), New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.UserDrawn, System.Drawing.Color.Black)), New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), CType(((GrapeCity.Win.Input.Interop.AlignHorizontal.Far Or GrapeCity.Win.Input.Interop.AlignHorizontal.Near) _
                Or GrapeCity.Win.Input.Interop.AlignHorizontal.Left), GrapeCity.Win.Input.Interop.AlignHorizontal), CType((((GrapeCity.Win.Input.Interop.AlignVertical.Top Or GrapeCity.Win.Input.Interop.AlignVertical.Bottom) _
                Or GrapeCity.Win.Input.Interop.AlignVertical.Center) _
                Or GrapeCity.Win.Input.Interop.AlignVertical.Baseline), GrapeCity.Win.Input.Interop.AlignVertical))})
        Me.txt_郵便番号.HighlightText = True
        resources.ApplyResources(Me.txt_郵便番号, "txt_郵便番号")
        Me.txt_郵便番号.Name = "txt_郵便番号"
        Me.txt_郵便番号.Value = ""
        '
        'txt_会社名
        '
        Me.BalloonTip1.SetBalloonTipInformation(Me.txt_会社名, New GrapeCity.Win.Components.BalloonTipInformation("", "会社名称を入力してください", GrapeCity.Win.Components.BalloonShape.Rectangle, GrapeCity.Win.Components.IconType.Information, 5000, New System.Drawing.Font("MS UI Gothic", 9.0!), System.Drawing.SystemColors.InfoText, New System.Drawing.Font("MS UI Gothic", 9.0!), System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, Nothing, False, True, True, Nothing, 600, 0))
        Me.con.SetCaptionFormat(Me.txt_会社名, New GrapeCity.Win.Containers.CaptionFormat(110, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.75!), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Horizontal, GrapeCity.Win.Common.TextWrapMode.Default))
        Me.con.SetCaptionText(Me.txt_会社名, resources.GetString("txt_会社名.CaptionText"))
        resources.ApplyResources(Me.txt_会社名, "txt_会社名")
        Me.txt_会社名.HighlightText = True
        Me.txt_会社名.Name = "txt_会社名"
        Me.Ime1.SetReadingStringOutput(Me.txt_会社名, New GrapeCity.Win.Input.Interop.ReadingStringOutput(Me.txt_会社名カナ, GrapeCity.Win.Input.Interop.ReadingStringOutputMode.Full))
        '
        'txt_会社名カナ
        '
        Me.BalloonTip1.SetBalloonTipInformation(Me.txt_会社名カナ, New GrapeCity.Win.Components.BalloonTipInformation("", "会社カナ名称を入力してください", GrapeCity.Win.Components.BalloonShape.Rectangle, GrapeCity.Win.Components.IconType.Information, 5000, New System.Drawing.Font("MS UI Gothic", 9.0!), System.Drawing.SystemColors.InfoText, New System.Drawing.Font("MS UI Gothic", 9.0!), System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, Nothing, False, True, True, Nothing, 600, 0))
        Me.con.SetCaptionFormat(Me.txt_会社名カナ, New GrapeCity.Win.Containers.CaptionFormat(110, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.75!), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Horizontal, GrapeCity.Win.Common.TextWrapMode.Default))
        Me.con.SetCaptionText(Me.txt_会社名カナ, resources.GetString("txt_会社名カナ.CaptionText"))
        resources.ApplyResources(Me.txt_会社名カナ, "txt_会社名カナ")
        Me.txt_会社名カナ.HighlightText = True
        Me.txt_会社名カナ.Name = "txt_会社名カナ"
        '
        'txt_住所カナ
        '
        Me.BalloonTip1.SetBalloonTipInformation(Me.txt_住所カナ, New GrapeCity.Win.Components.BalloonTipInformation("", "住所カナを入力してください", GrapeCity.Win.Components.BalloonShape.Rectangle, GrapeCity.Win.Components.IconType.Information, 5000, New System.Drawing.Font("MS UI Gothic", 9.0!), System.Drawing.SystemColors.InfoText, New System.Drawing.Font("MS UI Gothic", 9.0!), System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, Nothing, False, True, True, Nothing, 600, 0))
        Me.con.SetCaptionFormat(Me.txt_住所カナ, New GrapeCity.Win.Containers.CaptionFormat(110, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 10.0!), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Horizontal, GrapeCity.Win.Common.TextWrapMode.Default))
        Me.con.SetCaptionText(Me.txt_住所カナ, resources.GetString("txt_住所カナ.CaptionText"))
        resources.ApplyResources(Me.txt_住所カナ, "txt_住所カナ")
        Me.txt_住所カナ.Name = "txt_住所カナ"
        '
        'txt_代表者名
        '
        Me.BalloonTip1.SetBalloonTipInformation(Me.txt_代表者名, New GrapeCity.Win.Components.BalloonTipInformation("", "代表者を入力してください", GrapeCity.Win.Components.BalloonShape.Rectangle, GrapeCity.Win.Components.IconType.Information, 5000, New System.Drawing.Font("MS UI Gothic", 9.0!), System.Drawing.SystemColors.InfoText, New System.Drawing.Font("MS UI Gothic", 9.0!), System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, Nothing, False, True, True, Nothing, 600, 0))
        Me.con.SetCaptionFormat(Me.txt_代表者名, New GrapeCity.Win.Containers.CaptionFormat(110, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 10.0!), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Horizontal, GrapeCity.Win.Common.TextWrapMode.Default))
        Me.con.SetCaptionText(Me.txt_代表者名, resources.GetString("txt_代表者名.CaptionText"))
        resources.ApplyResources(Me.txt_代表者名, "txt_代表者名")
        Me.txt_代表者名.Name = "txt_代表者名"
        '
        'txt_連絡者名
        '
        Me.BalloonTip1.SetBalloonTipInformation(Me.txt_連絡者名, New GrapeCity.Win.Components.BalloonTipInformation("", "連絡者名を入力してください", GrapeCity.Win.Components.BalloonShape.Rectangle, GrapeCity.Win.Components.IconType.Information, 5000, New System.Drawing.Font("MS UI Gothic", 9.0!), System.Drawing.SystemColors.InfoText, New System.Drawing.Font("MS UI Gothic", 9.0!), System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, Nothing, False, True, True, Nothing, 600, 0))
        Me.con.SetCaptionFormat(Me.txt_連絡者名, New GrapeCity.Win.Containers.CaptionFormat(110, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 10.0!), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Horizontal, GrapeCity.Win.Common.TextWrapMode.Default))
        Me.con.SetCaptionText(Me.txt_連絡者名, resources.GetString("txt_連絡者名.CaptionText"))
        resources.ApplyResources(Me.txt_連絡者名, "txt_連絡者名")
        Me.txt_連絡者名.Name = "txt_連絡者名"
        '
        'txt_TEL
        '
        Me.BalloonTip1.SetBalloonTipInformation(Me.txt_TEL, New GrapeCity.Win.Components.BalloonTipInformation("", "電話番号を入力してください", GrapeCity.Win.Components.BalloonShape.Rectangle, GrapeCity.Win.Components.IconType.Information, 5000, New System.Drawing.Font("MS UI Gothic", 9.0!), System.Drawing.SystemColors.InfoText, New System.Drawing.Font("MS UI Gothic", 9.0!), System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, Nothing, False, True, True, Nothing, 600, 0))
        Me.con.SetCaptionFormat(Me.txt_TEL, New GrapeCity.Win.Containers.CaptionFormat(110, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 10.0!), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Horizontal, GrapeCity.Win.Common.TextWrapMode.Default))
        Me.con.SetCaptionText(Me.txt_TEL, resources.GetString("txt_TEL.CaptionText"))
        resources.ApplyResources(Me.txt_TEL, "txt_TEL")
        Me.txt_TEL.Name = "txt_TEL"
        '
        'Timer1
        '
        Me.Timer1.Interval = 5000
        '
        'frmSLY9000_会社情報入力
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.Controls.Add(Me.lbl_Message)
        Me.Controls.Add(Me.con)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "frmSLY9000_会社情報入力"
        Me.con.ResumeLayout(False)
        Me.con.PerformLayout()
        Me.pnl_WAIT.ResumeLayout(False)
        Me.GcContainer3.ResumeLayout(False)
        Me.GcContainer3.PerformLayout()
        CType(Me.cmb_支払者, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GcContainer2.ResumeLayout(False)
        Me.GcContainer2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GcContainer1.ResumeLayout(False)
        Me.GcContainer1.PerformLayout()
        CType(Me.cmb_保険料徴収方法, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_保険率都道府県, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_支払日, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_支払月, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_締日, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_年末調整, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_労働保険, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_郵便番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_会社名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_会社名カナ, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
