Partial Class frmSLY0101_給与種別選択
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。  
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSLY0101_給与種別選択))
        Me.btn_年 = New System.Windows.Forms.Button()
        Me.Container1 = New GrapeCity.Win.Containers.GcContainer()
        Me.Grp_賞与 = New System.Windows.Forms.GroupBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.dte_支払日14 = New GrapeCity.Win.Input.Interop.Date()
        Me.opt_種別14 = New System.Windows.Forms.RadioButton()
        Me.opt_種別15 = New System.Windows.Forms.RadioButton()
        Me.opt_種別16 = New System.Windows.Forms.RadioButton()
        Me.opt_種別13 = New System.Windows.Forms.RadioButton()
        Me.dte_支払日13 = New GrapeCity.Win.Input.Interop.Date()
        Me.dte_支払日15 = New GrapeCity.Win.Input.Interop.Date()
        Me.dte_支払日16 = New GrapeCity.Win.Input.Interop.Date()
        Me.txt_タイトル13 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_タイトル14 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_タイトル16 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_タイトル15 = New GrapeCity.Win.Input.Interop.Edit()
        Me.lbl_Message = New System.Windows.Forms.Label()
        Me.btn_選択 = New System.Windows.Forms.Button()
        Me.Grp_給与 = New System.Windows.Forms.GroupBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.lbl_間12 = New System.Windows.Forms.Label()
        Me.lbl_間11 = New System.Windows.Forms.Label()
        Me.lbl_間8 = New System.Windows.Forms.Label()
        Me.lbl_間10 = New System.Windows.Forms.Label()
        Me.lbl_間5 = New System.Windows.Forms.Label()
        Me.lbl_間7 = New System.Windows.Forms.Label()
        Me.lbl_間4 = New System.Windows.Forms.Label()
        Me.lbl_間9 = New System.Windows.Forms.Label()
        Me.lbl_間3 = New System.Windows.Forms.Label()
        Me.lbl_間2 = New System.Windows.Forms.Label()
        Me.lbl_間6 = New System.Windows.Forms.Label()
        Me.lbl_間1 = New System.Windows.Forms.Label()
        Me.txt_タイトル12 = New GrapeCity.Win.Input.Interop.Edit()
        Me.dte_集計終了12 = New GrapeCity.Win.Input.Interop.Date()
        Me.dte_集計終了11 = New GrapeCity.Win.Input.Interop.Date()
        Me.dte_集計開始12 = New GrapeCity.Win.Input.Interop.Date()
        Me.txt_タイトル2 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_タイトル3 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_タイトル4 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_タイトル5 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_タイトル7 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_タイトル8 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_タイトル9 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_タイトル10 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_タイトル11 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_タイトル6 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_タイトル1 = New GrapeCity.Win.Input.Interop.Edit()
        Me.dte_集計開始8 = New GrapeCity.Win.Input.Interop.Date()
        Me.dte_集計開始11 = New GrapeCity.Win.Input.Interop.Date()
        Me.dte_集計終了8 = New GrapeCity.Win.Input.Interop.Date()
        Me.dte_集計開始10 = New GrapeCity.Win.Input.Interop.Date()
        Me.dte_集計終了9 = New GrapeCity.Win.Input.Interop.Date()
        Me.dte_集計開始9 = New GrapeCity.Win.Input.Interop.Date()
        Me.dte_集計終了10 = New GrapeCity.Win.Input.Interop.Date()
        Me.dte_集計開始2 = New GrapeCity.Win.Input.Interop.Date()
        Me.dte_集計開始3 = New GrapeCity.Win.Input.Interop.Date()
        Me.dte_集計開始4 = New GrapeCity.Win.Input.Interop.Date()
        Me.dte_集計開始5 = New GrapeCity.Win.Input.Interop.Date()
        Me.dte_集計終了2 = New GrapeCity.Win.Input.Interop.Date()
        Me.dte_集計終了3 = New GrapeCity.Win.Input.Interop.Date()
        Me.dte_集計終了4 = New GrapeCity.Win.Input.Interop.Date()
        Me.dte_集計終了5 = New GrapeCity.Win.Input.Interop.Date()
        Me.dte_集計終了6 = New GrapeCity.Win.Input.Interop.Date()
        Me.dte_集計終了7 = New GrapeCity.Win.Input.Interop.Date()
        Me.dte_集計開始6 = New GrapeCity.Win.Input.Interop.Date()
        Me.dte_集計開始7 = New GrapeCity.Win.Input.Interop.Date()
        Me.dte_集計終了1 = New GrapeCity.Win.Input.Interop.Date()
        Me.dte_集計開始1 = New GrapeCity.Win.Input.Interop.Date()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.dte_支払日6 = New GrapeCity.Win.Input.Interop.Date()
        Me.dte_支払日12 = New GrapeCity.Win.Input.Interop.Date()
        Me.dte_支払日11 = New GrapeCity.Win.Input.Interop.Date()
        Me.dte_支払日10 = New GrapeCity.Win.Input.Interop.Date()
        Me.dte_支払日8 = New GrapeCity.Win.Input.Interop.Date()
        Me.dte_支払日9 = New GrapeCity.Win.Input.Interop.Date()
        Me.dte_支払日7 = New GrapeCity.Win.Input.Interop.Date()
        Me.dte_支払日5 = New GrapeCity.Win.Input.Interop.Date()
        Me.dte_支払日4 = New GrapeCity.Win.Input.Interop.Date()
        Me.dte_支払日3 = New GrapeCity.Win.Input.Interop.Date()
        Me.dte_支払日2 = New GrapeCity.Win.Input.Interop.Date()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.dte_支払日1 = New GrapeCity.Win.Input.Interop.Date()
        Me.opt_種別7 = New System.Windows.Forms.RadioButton()
        Me.opt_種別1 = New System.Windows.Forms.RadioButton()
        Me.opt_種別11 = New System.Windows.Forms.RadioButton()
        Me.opt_種別6 = New System.Windows.Forms.RadioButton()
        Me.opt_種別9 = New System.Windows.Forms.RadioButton()
        Me.opt_種別12 = New System.Windows.Forms.RadioButton()
        Me.opt_種別10 = New System.Windows.Forms.RadioButton()
        Me.opt_種別5 = New System.Windows.Forms.RadioButton()
        Me.opt_種別8 = New System.Windows.Forms.RadioButton()
        Me.opt_種別4 = New System.Windows.Forms.RadioButton()
        Me.opt_種別3 = New System.Windows.Forms.RadioButton()
        Me.opt_種別2 = New System.Windows.Forms.RadioButton()
        Me.Container1.SuspendLayout()
        Me.Grp_賞与.SuspendLayout()
        CType(Me.dte_支払日14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dte_支払日13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dte_支払日15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dte_支払日16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_タイトル13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_タイトル14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_タイトル16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_タイトル15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Grp_給与.SuspendLayout()
        CType(Me.txt_タイトル12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dte_集計終了12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dte_集計終了11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dte_集計開始12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_タイトル2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_タイトル3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_タイトル4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_タイトル5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_タイトル7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_タイトル8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_タイトル9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_タイトル10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_タイトル11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_タイトル6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_タイトル1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dte_集計開始8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dte_集計開始11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dte_集計終了8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dte_集計開始10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dte_集計終了9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dte_集計開始9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dte_集計終了10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dte_集計開始2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dte_集計開始3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dte_集計開始4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dte_集計開始5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dte_集計終了2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dte_集計終了3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dte_集計終了4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dte_集計終了5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dte_集計終了6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dte_集計終了7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dte_集計開始6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dte_集計開始7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dte_集計終了1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dte_集計開始1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dte_支払日6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dte_支払日12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dte_支払日11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dte_支払日10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dte_支払日8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dte_支払日9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dte_支払日7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dte_支払日5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dte_支払日4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dte_支払日3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dte_支払日2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dte_支払日1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btn_年
        '
        Me.Container1.SetCaptionFormat(Me.btn_年, New GrapeCity.Win.Containers.CaptionFormat(100, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Far, GrapeCity.Win.Common.TextVAlign.Far, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Horizontal, GrapeCity.Win.Common.TextWrapMode.AutoWrapWidthFitting))
        Me.Container1.SetCaptionText(Me.btn_年, "給与・賞与年")
        Me.btn_年.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn_年.Location = New System.Drawing.Point(104, 50)
        Me.btn_年.Name = "btn_年"
        Me.btn_年.Size = New System.Drawing.Size(233, 44)
        Me.btn_年.TabIndex = 2
        Me.btn_年.Text = "平成99年"
        Me.btn_年.UseVisualStyleBackColor = True
        '
        'Container1
        '
        Me.Container1.Controls.Add(Me.Grp_賞与)
        Me.Container1.Controls.Add(Me.lbl_Message)
        Me.Container1.Controls.Add(Me.btn_選択)
        Me.Container1.Controls.Add(Me.Grp_給与)
        Me.Container1.Controls.Add(Me.btn_年)
        Me.Container1.Location = New System.Drawing.Point(0, 0)
        Me.Container1.Name = "Container1"
        Me.Container1.Size = New System.Drawing.Size(870, 798)
        Me.Container1.TabIndex = 2
        '
        'Grp_賞与
        '
        Me.Grp_賞与.Controls.Add(Me.Label16)
        Me.Grp_賞与.Controls.Add(Me.Label17)
        Me.Grp_賞与.Controls.Add(Me.Label18)
        Me.Grp_賞与.Controls.Add(Me.dte_支払日14)
        Me.Grp_賞与.Controls.Add(Me.opt_種別14)
        Me.Grp_賞与.Controls.Add(Me.opt_種別15)
        Me.Grp_賞与.Controls.Add(Me.opt_種別16)
        Me.Grp_賞与.Controls.Add(Me.opt_種別13)
        Me.Grp_賞与.Controls.Add(Me.dte_支払日13)
        Me.Grp_賞与.Controls.Add(Me.dte_支払日15)
        Me.Grp_賞与.Controls.Add(Me.dte_支払日16)
        Me.Grp_賞与.Controls.Add(Me.txt_タイトル13)
        Me.Grp_賞与.Controls.Add(Me.txt_タイトル14)
        Me.Grp_賞与.Controls.Add(Me.txt_タイトル16)
        Me.Grp_賞与.Controls.Add(Me.txt_タイトル15)
        Me.Grp_賞与.Location = New System.Drawing.Point(12, 605)
        Me.Grp_賞与.Name = "Grp_賞与"
        Me.Grp_賞与.Size = New System.Drawing.Size(771, 184)
        Me.Grp_賞与.TabIndex = 5
        Me.Grp_賞与.TabStop = False
        Me.Grp_賞与.Text = "入力種別（賞与）"
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.Label16.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Blue
        Me.Label16.Location = New System.Drawing.Point(625, 15)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(143, 24)
        Me.Label16.TabIndex = 89
        Me.Label16.Text = "印字項目名称"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.Label17.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Blue
        Me.Label17.Location = New System.Drawing.Point(301, 15)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(318, 24)
        Me.Label17.TabIndex = 88
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.Label18.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Blue
        Me.Label18.Location = New System.Drawing.Point(148, 15)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(147, 24)
        Me.Label18.TabIndex = 87
        Me.Label18.Text = "賞与支払い日付"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dte_支払日14
        '
        Me.dte_支払日14.DisplayFormat = New GrapeCity.Win.Input.Interop.DateDisplayFormat("gggee年MM月dd日", "", "")
        Me.dte_支払日14.ExitOnLastChar = True
        Me.dte_支払日14.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.dte_支払日14.Format = New GrapeCity.Win.Input.Interop.DateFormat("gggee年MM月dd日", "", "")
        Me.dte_支払日14.HighlightText = GrapeCity.Win.Input.Interop.HighlightText.All
        Me.dte_支払日14.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.dte_支払日14.Location = New System.Drawing.Point(148, 69)
        Me.dte_支払日14.Name = "dte_支払日14"
        Me.dte_支払日14.Size = New System.Drawing.Size(147, 22)
        Me.dte_支払日14.TabIndex = 30
        Me.dte_支払日14.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.dte_支払日14.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.dte_支払日14.Value = Nothing
        Me.dte_支払日14.Visible = False
        '
        'opt_種別14
        '
        Me.opt_種別14.AutoSize = True
        Me.opt_種別14.Location = New System.Drawing.Point(33, 69)
        Me.opt_種別14.Name = "opt_種別14"
        Me.opt_種別14.Size = New System.Drawing.Size(92, 16)
        Me.opt_種別14.TabIndex = 12
        Me.opt_種別14.Text = "RadioButton1"
        Me.opt_種別14.UseVisualStyleBackColor = True
        Me.opt_種別14.Visible = False
        '
        'opt_種別15
        '
        Me.opt_種別15.AutoSize = True
        Me.opt_種別15.Location = New System.Drawing.Point(33, 94)
        Me.opt_種別15.Name = "opt_種別15"
        Me.opt_種別15.Size = New System.Drawing.Size(92, 16)
        Me.opt_種別15.TabIndex = 13
        Me.opt_種別15.Text = "RadioButton1"
        Me.opt_種別15.UseVisualStyleBackColor = True
        Me.opt_種別15.Visible = False
        '
        'opt_種別16
        '
        Me.opt_種別16.AutoSize = True
        Me.opt_種別16.Location = New System.Drawing.Point(33, 119)
        Me.opt_種別16.Name = "opt_種別16"
        Me.opt_種別16.Size = New System.Drawing.Size(92, 16)
        Me.opt_種別16.TabIndex = 14
        Me.opt_種別16.Text = "RadioButton1"
        Me.opt_種別16.UseVisualStyleBackColor = True
        Me.opt_種別16.Visible = False
        '
        'opt_種別13
        '
        Me.opt_種別13.AutoSize = True
        Me.opt_種別13.Location = New System.Drawing.Point(33, 44)
        Me.opt_種別13.Name = "opt_種別13"
        Me.opt_種別13.Size = New System.Drawing.Size(92, 16)
        Me.opt_種別13.TabIndex = 15
        Me.opt_種別13.Text = "RadioButton1"
        Me.opt_種別13.UseVisualStyleBackColor = True
        Me.opt_種別13.Visible = False
        '
        'dte_支払日13
        '
        Me.dte_支払日13.DisplayFormat = New GrapeCity.Win.Input.Interop.DateDisplayFormat("gggee年MM月dd日", "", "")
        Me.dte_支払日13.ExitOnLastChar = True
        Me.dte_支払日13.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.dte_支払日13.Format = New GrapeCity.Win.Input.Interop.DateFormat("gggee年MM月dd日", "", "")
        Me.dte_支払日13.HighlightText = GrapeCity.Win.Input.Interop.HighlightText.All
        Me.dte_支払日13.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.dte_支払日13.Location = New System.Drawing.Point(148, 44)
        Me.dte_支払日13.Name = "dte_支払日13"
        Me.dte_支払日13.Size = New System.Drawing.Size(147, 22)
        Me.dte_支払日13.TabIndex = 29
        Me.dte_支払日13.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.dte_支払日13.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.dte_支払日13.Value = Nothing
        Me.dte_支払日13.Visible = False
        '
        'dte_支払日15
        '
        Me.dte_支払日15.DisplayFormat = New GrapeCity.Win.Input.Interop.DateDisplayFormat("gggee年MM月dd日", "", "")
        Me.dte_支払日15.ExitOnLastChar = True
        Me.dte_支払日15.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.dte_支払日15.Format = New GrapeCity.Win.Input.Interop.DateFormat("gggee年MM月dd日", "", "")
        Me.dte_支払日15.HighlightText = GrapeCity.Win.Input.Interop.HighlightText.All
        Me.dte_支払日15.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.dte_支払日15.Location = New System.Drawing.Point(148, 94)
        Me.dte_支払日15.Name = "dte_支払日15"
        Me.dte_支払日15.Size = New System.Drawing.Size(147, 22)
        Me.dte_支払日15.TabIndex = 31
        Me.dte_支払日15.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.dte_支払日15.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.dte_支払日15.Value = Nothing
        Me.dte_支払日15.Visible = False
        '
        'dte_支払日16
        '
        Me.dte_支払日16.DisplayFormat = New GrapeCity.Win.Input.Interop.DateDisplayFormat("gggee年MM月dd日", "", "")
        Me.dte_支払日16.ExitOnLastChar = True
        Me.dte_支払日16.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.dte_支払日16.Format = New GrapeCity.Win.Input.Interop.DateFormat("gggee年MM月dd日", "", "")
        Me.dte_支払日16.HighlightText = GrapeCity.Win.Input.Interop.HighlightText.All
        Me.dte_支払日16.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.dte_支払日16.Location = New System.Drawing.Point(148, 119)
        Me.dte_支払日16.Name = "dte_支払日16"
        Me.dte_支払日16.Size = New System.Drawing.Size(147, 22)
        Me.dte_支払日16.TabIndex = 32
        Me.dte_支払日16.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.dte_支払日16.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.dte_支払日16.Value = Nothing
        Me.dte_支払日16.Visible = False
        '
        'txt_タイトル13
        '
        Me.txt_タイトル13.HighlightText = True
        Me.txt_タイトル13.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_タイトル13.Location = New System.Drawing.Point(625, 44)
        Me.txt_タイトル13.Name = "txt_タイトル13"
        Me.txt_タイトル13.Size = New System.Drawing.Size(143, 22)
        Me.txt_タイトル13.TabIndex = 70
        Me.txt_タイトル13.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.txt_タイトル13.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.txt_タイトル13.Visible = False
        '
        'txt_タイトル14
        '
        Me.txt_タイトル14.HighlightText = True
        Me.txt_タイトル14.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_タイトル14.Location = New System.Drawing.Point(625, 69)
        Me.txt_タイトル14.Name = "txt_タイトル14"
        Me.txt_タイトル14.Size = New System.Drawing.Size(143, 22)
        Me.txt_タイトル14.TabIndex = 71
        Me.txt_タイトル14.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.txt_タイトル14.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.txt_タイトル14.Visible = False
        '
        'txt_タイトル16
        '
        Me.txt_タイトル16.HighlightText = True
        Me.txt_タイトル16.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_タイトル16.Location = New System.Drawing.Point(625, 119)
        Me.txt_タイトル16.Name = "txt_タイトル16"
        Me.txt_タイトル16.Size = New System.Drawing.Size(143, 22)
        Me.txt_タイトル16.TabIndex = 73
        Me.txt_タイトル16.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.txt_タイトル16.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.txt_タイトル16.Visible = False
        '
        'txt_タイトル15
        '
        Me.txt_タイトル15.HighlightText = True
        Me.txt_タイトル15.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_タイトル15.Location = New System.Drawing.Point(625, 94)
        Me.txt_タイトル15.Name = "txt_タイトル15"
        Me.txt_タイトル15.Size = New System.Drawing.Size(143, 22)
        Me.txt_タイトル15.TabIndex = 72
        Me.txt_タイトル15.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.txt_タイトル15.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.txt_タイトル15.Visible = False
        '
        'lbl_Message
        '
        Me.lbl_Message.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_Message.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.lbl_Message.ForeColor = System.Drawing.Color.Green
        Me.lbl_Message.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lbl_Message.Location = New System.Drawing.Point(3, 4)
        Me.lbl_Message.Name = "lbl_Message"
        Me.lbl_Message.Size = New System.Drawing.Size(860, 43)
        Me.lbl_Message.TabIndex = 4
        Me.lbl_Message.Text = "メッセージを表示"
        '
        'btn_選択
        '
        Me.btn_選択.Font = New System.Drawing.Font("HGP創英ﾌﾟﾚｾﾞﾝｽEB", 26.25!)
        Me.btn_選択.Image = CType(resources.GetObject("btn_選択.Image"), System.Drawing.Image)
        Me.btn_選択.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_選択.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btn_選択.Location = New System.Drawing.Point(713, 551)
        Me.btn_選択.Name = "btn_選択"
        Me.btn_選択.Size = New System.Drawing.Size(150, 50)
        Me.btn_選択.TabIndex = 0
        Me.btn_選択.UseVisualStyleBackColor = True
        '
        'Grp_給与
        '
        Me.Grp_給与.Controls.Add(Me.Label15)
        Me.Grp_給与.Controls.Add(Me.lbl_間12)
        Me.Grp_給与.Controls.Add(Me.lbl_間11)
        Me.Grp_給与.Controls.Add(Me.lbl_間8)
        Me.Grp_給与.Controls.Add(Me.lbl_間10)
        Me.Grp_給与.Controls.Add(Me.lbl_間5)
        Me.Grp_給与.Controls.Add(Me.lbl_間7)
        Me.Grp_給与.Controls.Add(Me.lbl_間4)
        Me.Grp_給与.Controls.Add(Me.lbl_間9)
        Me.Grp_給与.Controls.Add(Me.lbl_間3)
        Me.Grp_給与.Controls.Add(Me.lbl_間2)
        Me.Grp_給与.Controls.Add(Me.lbl_間6)
        Me.Grp_給与.Controls.Add(Me.lbl_間1)
        Me.Grp_給与.Controls.Add(Me.txt_タイトル12)
        Me.Grp_給与.Controls.Add(Me.dte_集計終了12)
        Me.Grp_給与.Controls.Add(Me.dte_集計終了11)
        Me.Grp_給与.Controls.Add(Me.dte_集計開始12)
        Me.Grp_給与.Controls.Add(Me.txt_タイトル2)
        Me.Grp_給与.Controls.Add(Me.txt_タイトル3)
        Me.Grp_給与.Controls.Add(Me.txt_タイトル4)
        Me.Grp_給与.Controls.Add(Me.txt_タイトル5)
        Me.Grp_給与.Controls.Add(Me.txt_タイトル7)
        Me.Grp_給与.Controls.Add(Me.txt_タイトル8)
        Me.Grp_給与.Controls.Add(Me.txt_タイトル9)
        Me.Grp_給与.Controls.Add(Me.txt_タイトル10)
        Me.Grp_給与.Controls.Add(Me.txt_タイトル11)
        Me.Grp_給与.Controls.Add(Me.txt_タイトル6)
        Me.Grp_給与.Controls.Add(Me.txt_タイトル1)
        Me.Grp_給与.Controls.Add(Me.dte_集計開始8)
        Me.Grp_給与.Controls.Add(Me.dte_集計開始11)
        Me.Grp_給与.Controls.Add(Me.dte_集計終了8)
        Me.Grp_給与.Controls.Add(Me.dte_集計開始10)
        Me.Grp_給与.Controls.Add(Me.dte_集計終了9)
        Me.Grp_給与.Controls.Add(Me.dte_集計開始9)
        Me.Grp_給与.Controls.Add(Me.dte_集計終了10)
        Me.Grp_給与.Controls.Add(Me.dte_集計開始2)
        Me.Grp_給与.Controls.Add(Me.dte_集計開始3)
        Me.Grp_給与.Controls.Add(Me.dte_集計開始4)
        Me.Grp_給与.Controls.Add(Me.dte_集計開始5)
        Me.Grp_給与.Controls.Add(Me.dte_集計終了2)
        Me.Grp_給与.Controls.Add(Me.dte_集計終了3)
        Me.Grp_給与.Controls.Add(Me.dte_集計終了4)
        Me.Grp_給与.Controls.Add(Me.dte_集計終了5)
        Me.Grp_給与.Controls.Add(Me.dte_集計終了6)
        Me.Grp_給与.Controls.Add(Me.dte_集計終了7)
        Me.Grp_給与.Controls.Add(Me.dte_集計開始6)
        Me.Grp_給与.Controls.Add(Me.dte_集計開始7)
        Me.Grp_給与.Controls.Add(Me.dte_集計終了1)
        Me.Grp_給与.Controls.Add(Me.dte_集計開始1)
        Me.Grp_給与.Controls.Add(Me.Label2)
        Me.Grp_給与.Controls.Add(Me.dte_支払日6)
        Me.Grp_給与.Controls.Add(Me.dte_支払日12)
        Me.Grp_給与.Controls.Add(Me.dte_支払日11)
        Me.Grp_給与.Controls.Add(Me.dte_支払日10)
        Me.Grp_給与.Controls.Add(Me.dte_支払日8)
        Me.Grp_給与.Controls.Add(Me.dte_支払日9)
        Me.Grp_給与.Controls.Add(Me.dte_支払日7)
        Me.Grp_給与.Controls.Add(Me.dte_支払日5)
        Me.Grp_給与.Controls.Add(Me.dte_支払日4)
        Me.Grp_給与.Controls.Add(Me.dte_支払日3)
        Me.Grp_給与.Controls.Add(Me.dte_支払日2)
        Me.Grp_給与.Controls.Add(Me.Label1)
        Me.Grp_給与.Controls.Add(Me.dte_支払日1)
        Me.Grp_給与.Controls.Add(Me.opt_種別7)
        Me.Grp_給与.Controls.Add(Me.opt_種別1)
        Me.Grp_給与.Controls.Add(Me.opt_種別11)
        Me.Grp_給与.Controls.Add(Me.opt_種別6)
        Me.Grp_給与.Controls.Add(Me.opt_種別9)
        Me.Grp_給与.Controls.Add(Me.opt_種別12)
        Me.Grp_給与.Controls.Add(Me.opt_種別10)
        Me.Grp_給与.Controls.Add(Me.opt_種別5)
        Me.Grp_給与.Controls.Add(Me.opt_種別8)
        Me.Grp_給与.Controls.Add(Me.opt_種別4)
        Me.Grp_給与.Controls.Add(Me.opt_種別3)
        Me.Grp_給与.Controls.Add(Me.opt_種別2)
        Me.Grp_給与.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Grp_給与.Location = New System.Drawing.Point(11, 100)
        Me.Grp_給与.Name = "Grp_給与"
        Me.Grp_給与.Size = New System.Drawing.Size(852, 450)
        Me.Grp_給与.TabIndex = 1
        Me.Grp_給与.TabStop = False
        Me.Grp_給与.Text = "入力種別（給与）"
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.Label15.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Blue
        Me.Label15.Location = New System.Drawing.Point(628, 18)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(201, 24)
        Me.Label15.TabIndex = 86
        Me.Label15.Text = "給与月"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_間12
        '
        Me.lbl_間12.AutoSize = True
        Me.lbl_間12.Location = New System.Drawing.Point(456, 321)
        Me.lbl_間12.Name = "lbl_間12"
        Me.lbl_間12.Size = New System.Drawing.Size(22, 15)
        Me.lbl_間12.TabIndex = 85
        Me.lbl_間12.Text = "～"
        Me.lbl_間12.Visible = False
        '
        'lbl_間11
        '
        Me.lbl_間11.AutoSize = True
        Me.lbl_間11.Location = New System.Drawing.Point(456, 296)
        Me.lbl_間11.Name = "lbl_間11"
        Me.lbl_間11.Size = New System.Drawing.Size(22, 15)
        Me.lbl_間11.TabIndex = 84
        Me.lbl_間11.Text = "～"
        Me.lbl_間11.Visible = False
        '
        'lbl_間8
        '
        Me.lbl_間8.AutoSize = True
        Me.lbl_間8.Location = New System.Drawing.Point(456, 225)
        Me.lbl_間8.Name = "lbl_間8"
        Me.lbl_間8.Size = New System.Drawing.Size(22, 15)
        Me.lbl_間8.TabIndex = 83
        Me.lbl_間8.Text = "～"
        Me.lbl_間8.Visible = False
        '
        'lbl_間10
        '
        Me.lbl_間10.AutoSize = True
        Me.lbl_間10.Location = New System.Drawing.Point(456, 273)
        Me.lbl_間10.Name = "lbl_間10"
        Me.lbl_間10.Size = New System.Drawing.Size(22, 15)
        Me.lbl_間10.TabIndex = 82
        Me.lbl_間10.Text = "～"
        Me.lbl_間10.Visible = False
        '
        'lbl_間5
        '
        Me.lbl_間5.AutoSize = True
        Me.lbl_間5.Location = New System.Drawing.Point(456, 150)
        Me.lbl_間5.Name = "lbl_間5"
        Me.lbl_間5.Size = New System.Drawing.Size(22, 15)
        Me.lbl_間5.TabIndex = 81
        Me.lbl_間5.Text = "～"
        Me.lbl_間5.Visible = False
        '
        'lbl_間7
        '
        Me.lbl_間7.AutoSize = True
        Me.lbl_間7.Location = New System.Drawing.Point(456, 199)
        Me.lbl_間7.Name = "lbl_間7"
        Me.lbl_間7.Size = New System.Drawing.Size(22, 15)
        Me.lbl_間7.TabIndex = 80
        Me.lbl_間7.Text = "～"
        Me.lbl_間7.Visible = False
        '
        'lbl_間4
        '
        Me.lbl_間4.AutoSize = True
        Me.lbl_間4.Location = New System.Drawing.Point(456, 124)
        Me.lbl_間4.Name = "lbl_間4"
        Me.lbl_間4.Size = New System.Drawing.Size(22, 15)
        Me.lbl_間4.TabIndex = 79
        Me.lbl_間4.Text = "～"
        Me.lbl_間4.Visible = False
        '
        'lbl_間9
        '
        Me.lbl_間9.AutoSize = True
        Me.lbl_間9.Location = New System.Drawing.Point(456, 249)
        Me.lbl_間9.Name = "lbl_間9"
        Me.lbl_間9.Size = New System.Drawing.Size(22, 15)
        Me.lbl_間9.TabIndex = 78
        Me.lbl_間9.Text = "～"
        Me.lbl_間9.Visible = False
        '
        'lbl_間3
        '
        Me.lbl_間3.AutoSize = True
        Me.lbl_間3.Location = New System.Drawing.Point(456, 99)
        Me.lbl_間3.Name = "lbl_間3"
        Me.lbl_間3.Size = New System.Drawing.Size(22, 15)
        Me.lbl_間3.TabIndex = 77
        Me.lbl_間3.Text = "～"
        Me.lbl_間3.Visible = False
        '
        'lbl_間2
        '
        Me.lbl_間2.AutoSize = True
        Me.lbl_間2.Location = New System.Drawing.Point(456, 75)
        Me.lbl_間2.Name = "lbl_間2"
        Me.lbl_間2.Size = New System.Drawing.Size(22, 15)
        Me.lbl_間2.TabIndex = 76
        Me.lbl_間2.Text = "～"
        Me.lbl_間2.Visible = False
        '
        'lbl_間6
        '
        Me.lbl_間6.AutoSize = True
        Me.lbl_間6.Location = New System.Drawing.Point(456, 174)
        Me.lbl_間6.Name = "lbl_間6"
        Me.lbl_間6.Size = New System.Drawing.Size(22, 15)
        Me.lbl_間6.TabIndex = 75
        Me.lbl_間6.Text = "～"
        Me.lbl_間6.Visible = False
        '
        'lbl_間1
        '
        Me.lbl_間1.AutoSize = True
        Me.lbl_間1.Location = New System.Drawing.Point(456, 52)
        Me.lbl_間1.Name = "lbl_間1"
        Me.lbl_間1.Size = New System.Drawing.Size(22, 15)
        Me.lbl_間1.TabIndex = 74
        Me.lbl_間1.Text = "～"
        Me.lbl_間1.Visible = False
        '
        'txt_タイトル12
        '
        Me.txt_タイトル12.HighlightText = True
        Me.txt_タイトル12.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_タイトル12.Location = New System.Drawing.Point(628, 319)
        Me.txt_タイトル12.Name = "txt_タイトル12"
        Me.txt_タイトル12.Size = New System.Drawing.Size(201, 22)
        Me.txt_タイトル12.TabIndex = 59
        Me.txt_タイトル12.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.txt_タイトル12.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.txt_タイトル12.Visible = False
        '
        'dte_集計終了12
        '
        Me.dte_集計終了12.DisplayFormat = New GrapeCity.Win.Input.Interop.DateDisplayFormat("gggee年MM月dd日", "", "")
        Me.dte_集計終了12.ExitOnLastChar = True
        Me.dte_集計終了12.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.dte_集計終了12.Format = New GrapeCity.Win.Input.Interop.DateFormat("gggee年MM月dd日", "", "")
        Me.dte_集計終了12.HighlightText = GrapeCity.Win.Input.Interop.HighlightText.All
        Me.dte_集計終了12.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.dte_集計終了12.Location = New System.Drawing.Point(478, 319)
        Me.dte_集計終了12.Name = "dte_集計終了12"
        Me.dte_集計終了12.Size = New System.Drawing.Size(147, 22)
        Me.dte_集計終了12.TabIndex = 58
        Me.dte_集計終了12.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.dte_集計終了12.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.dte_集計終了12.Value = Nothing
        Me.dte_集計終了12.Visible = False
        '
        'dte_集計終了11
        '
        Me.dte_集計終了11.DisplayFormat = New GrapeCity.Win.Input.Interop.DateDisplayFormat("gggee年MM月dd日", "", "")
        Me.dte_集計終了11.ExitOnLastChar = True
        Me.dte_集計終了11.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.dte_集計終了11.Format = New GrapeCity.Win.Input.Interop.DateFormat("gggee年MM月dd日", "", "")
        Me.dte_集計終了11.HighlightText = GrapeCity.Win.Input.Interop.HighlightText.All
        Me.dte_集計終了11.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.dte_集計終了11.Location = New System.Drawing.Point(478, 294)
        Me.dte_集計終了11.Name = "dte_集計終了11"
        Me.dte_集計終了11.Size = New System.Drawing.Size(147, 22)
        Me.dte_集計終了11.TabIndex = 53
        Me.dte_集計終了11.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.dte_集計終了11.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.dte_集計終了11.Value = Nothing
        Me.dte_集計終了11.Visible = False
        '
        'dte_集計開始12
        '
        Me.dte_集計開始12.DisplayFormat = New GrapeCity.Win.Input.Interop.DateDisplayFormat("gggee年MM月dd日", "", "")
        Me.dte_集計開始12.ExitOnLastChar = True
        Me.dte_集計開始12.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.dte_集計開始12.Format = New GrapeCity.Win.Input.Interop.DateFormat("gggee年MM月dd日", "", "")
        Me.dte_集計開始12.HighlightText = GrapeCity.Win.Input.Interop.HighlightText.All
        Me.dte_集計開始12.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.dte_集計開始12.Location = New System.Drawing.Point(304, 319)
        Me.dte_集計開始12.Name = "dte_集計開始12"
        Me.dte_集計開始12.Size = New System.Drawing.Size(147, 22)
        Me.dte_集計開始12.TabIndex = 57
        Me.dte_集計開始12.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.dte_集計開始12.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.dte_集計開始12.Value = Nothing
        Me.dte_集計開始12.Visible = False
        '
        'txt_タイトル2
        '
        Me.txt_タイトル2.HighlightText = True
        Me.txt_タイトル2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_タイトル2.Location = New System.Drawing.Point(628, 72)
        Me.txt_タイトル2.Name = "txt_タイトル2"
        Me.txt_タイトル2.Size = New System.Drawing.Size(201, 22)
        Me.txt_タイトル2.TabIndex = 9
        Me.txt_タイトル2.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.txt_タイトル2.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.txt_タイトル2.Visible = False
        '
        'txt_タイトル3
        '
        Me.txt_タイトル3.HighlightText = True
        Me.txt_タイトル3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_タイトル3.Location = New System.Drawing.Point(628, 97)
        Me.txt_タイトル3.Name = "txt_タイトル3"
        Me.txt_タイトル3.Size = New System.Drawing.Size(201, 22)
        Me.txt_タイトル3.TabIndex = 14
        Me.txt_タイトル3.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.txt_タイトル3.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.txt_タイトル3.Visible = False
        '
        'txt_タイトル4
        '
        Me.txt_タイトル4.HighlightText = True
        Me.txt_タイトル4.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_タイトル4.Location = New System.Drawing.Point(628, 122)
        Me.txt_タイトル4.Name = "txt_タイトル4"
        Me.txt_タイトル4.Size = New System.Drawing.Size(201, 22)
        Me.txt_タイトル4.TabIndex = 19
        Me.txt_タイトル4.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.txt_タイトル4.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.txt_タイトル4.Visible = False
        '
        'txt_タイトル5
        '
        Me.txt_タイトル5.HighlightText = True
        Me.txt_タイトル5.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_タイトル5.Location = New System.Drawing.Point(628, 147)
        Me.txt_タイトル5.Name = "txt_タイトル5"
        Me.txt_タイトル5.Size = New System.Drawing.Size(201, 22)
        Me.txt_タイトル5.TabIndex = 24
        Me.txt_タイトル5.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.txt_タイトル5.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.txt_タイトル5.Visible = False
        '
        'txt_タイトル7
        '
        Me.txt_タイトル7.HighlightText = True
        Me.txt_タイトル7.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_タイトル7.Location = New System.Drawing.Point(628, 197)
        Me.txt_タイトル7.Name = "txt_タイトル7"
        Me.txt_タイトル7.Size = New System.Drawing.Size(201, 22)
        Me.txt_タイトル7.TabIndex = 34
        Me.txt_タイトル7.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.txt_タイトル7.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.txt_タイトル7.Visible = False
        '
        'txt_タイトル8
        '
        Me.txt_タイトル8.HighlightText = True
        Me.txt_タイトル8.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_タイトル8.Location = New System.Drawing.Point(628, 222)
        Me.txt_タイトル8.Name = "txt_タイトル8"
        Me.txt_タイトル8.Size = New System.Drawing.Size(201, 22)
        Me.txt_タイトル8.TabIndex = 39
        Me.txt_タイトル8.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.txt_タイトル8.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.txt_タイトル8.Visible = False
        '
        'txt_タイトル9
        '
        Me.txt_タイトル9.HighlightText = True
        Me.txt_タイトル9.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_タイトル9.Location = New System.Drawing.Point(628, 247)
        Me.txt_タイトル9.Name = "txt_タイトル9"
        Me.txt_タイトル9.Size = New System.Drawing.Size(201, 22)
        Me.txt_タイトル9.TabIndex = 44
        Me.txt_タイトル9.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.txt_タイトル9.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.txt_タイトル9.Visible = False
        '
        'txt_タイトル10
        '
        Me.txt_タイトル10.HighlightText = True
        Me.txt_タイトル10.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_タイトル10.Location = New System.Drawing.Point(628, 270)
        Me.txt_タイトル10.Name = "txt_タイトル10"
        Me.txt_タイトル10.Size = New System.Drawing.Size(201, 22)
        Me.txt_タイトル10.TabIndex = 49
        Me.txt_タイトル10.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.txt_タイトル10.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.txt_タイトル10.Visible = False
        '
        'txt_タイトル11
        '
        Me.txt_タイトル11.HighlightText = True
        Me.txt_タイトル11.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_タイトル11.Location = New System.Drawing.Point(628, 294)
        Me.txt_タイトル11.Name = "txt_タイトル11"
        Me.txt_タイトル11.Size = New System.Drawing.Size(201, 22)
        Me.txt_タイトル11.TabIndex = 54
        Me.txt_タイトル11.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.txt_タイトル11.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.txt_タイトル11.Visible = False
        '
        'txt_タイトル6
        '
        Me.txt_タイトル6.HighlightText = True
        Me.txt_タイトル6.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_タイトル6.Location = New System.Drawing.Point(628, 171)
        Me.txt_タイトル6.Name = "txt_タイトル6"
        Me.txt_タイトル6.Size = New System.Drawing.Size(201, 22)
        Me.txt_タイトル6.TabIndex = 29
        Me.txt_タイトル6.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.txt_タイトル6.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.txt_タイトル6.Visible = False
        '
        'txt_タイトル1
        '
        Me.txt_タイトル1.HighlightText = True
        Me.txt_タイトル1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_タイトル1.Location = New System.Drawing.Point(628, 47)
        Me.txt_タイトル1.Name = "txt_タイトル1"
        Me.txt_タイトル1.Size = New System.Drawing.Size(201, 22)
        Me.txt_タイトル1.TabIndex = 4
        Me.txt_タイトル1.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.txt_タイトル1.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.txt_タイトル1.Visible = False
        '
        'dte_集計開始8
        '
        Me.dte_集計開始8.DisplayFormat = New GrapeCity.Win.Input.Interop.DateDisplayFormat("gggee年MM月dd日", "", "")
        Me.dte_集計開始8.ExitOnLastChar = True
        Me.dte_集計開始8.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.dte_集計開始8.Format = New GrapeCity.Win.Input.Interop.DateFormat("gggee年MM月dd日", "", "")
        Me.dte_集計開始8.HighlightText = GrapeCity.Win.Input.Interop.HighlightText.All
        Me.dte_集計開始8.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.dte_集計開始8.Location = New System.Drawing.Point(304, 222)
        Me.dte_集計開始8.Name = "dte_集計開始8"
        Me.dte_集計開始8.Size = New System.Drawing.Size(147, 22)
        Me.dte_集計開始8.TabIndex = 37
        Me.dte_集計開始8.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.dte_集計開始8.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.dte_集計開始8.Value = Nothing
        Me.dte_集計開始8.Visible = False
        '
        'dte_集計開始11
        '
        Me.dte_集計開始11.DisplayFormat = New GrapeCity.Win.Input.Interop.DateDisplayFormat("gggee年MM月dd日", "", "")
        Me.dte_集計開始11.ExitOnLastChar = True
        Me.dte_集計開始11.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.dte_集計開始11.Format = New GrapeCity.Win.Input.Interop.DateFormat("gggee年MM月dd日", "", "")
        Me.dte_集計開始11.HighlightText = GrapeCity.Win.Input.Interop.HighlightText.All
        Me.dte_集計開始11.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.dte_集計開始11.Location = New System.Drawing.Point(304, 294)
        Me.dte_集計開始11.Name = "dte_集計開始11"
        Me.dte_集計開始11.Size = New System.Drawing.Size(147, 22)
        Me.dte_集計開始11.TabIndex = 52
        Me.dte_集計開始11.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.dte_集計開始11.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.dte_集計開始11.Value = Nothing
        Me.dte_集計開始11.Visible = False
        '
        'dte_集計終了8
        '
        Me.dte_集計終了8.DisplayFormat = New GrapeCity.Win.Input.Interop.DateDisplayFormat("gggee年MM月dd日", "", "")
        Me.dte_集計終了8.ExitOnLastChar = True
        Me.dte_集計終了8.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.dte_集計終了8.Format = New GrapeCity.Win.Input.Interop.DateFormat("gggee年MM月dd日", "", "")
        Me.dte_集計終了8.HighlightText = GrapeCity.Win.Input.Interop.HighlightText.All
        Me.dte_集計終了8.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.dte_集計終了8.Location = New System.Drawing.Point(478, 222)
        Me.dte_集計終了8.Name = "dte_集計終了8"
        Me.dte_集計終了8.Size = New System.Drawing.Size(147, 22)
        Me.dte_集計終了8.TabIndex = 38
        Me.dte_集計終了8.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.dte_集計終了8.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.dte_集計終了8.Value = Nothing
        Me.dte_集計終了8.Visible = False
        '
        'dte_集計開始10
        '
        Me.dte_集計開始10.DisplayFormat = New GrapeCity.Win.Input.Interop.DateDisplayFormat("gggee年MM月dd日", "", "")
        Me.dte_集計開始10.ExitOnLastChar = True
        Me.dte_集計開始10.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.dte_集計開始10.Format = New GrapeCity.Win.Input.Interop.DateFormat("gggee年MM月dd日", "", "")
        Me.dte_集計開始10.HighlightText = GrapeCity.Win.Input.Interop.HighlightText.All
        Me.dte_集計開始10.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.dte_集計開始10.Location = New System.Drawing.Point(304, 270)
        Me.dte_集計開始10.Name = "dte_集計開始10"
        Me.dte_集計開始10.Size = New System.Drawing.Size(147, 22)
        Me.dte_集計開始10.TabIndex = 47
        Me.dte_集計開始10.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.dte_集計開始10.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.dte_集計開始10.Value = Nothing
        Me.dte_集計開始10.Visible = False
        '
        'dte_集計終了9
        '
        Me.dte_集計終了9.DisplayFormat = New GrapeCity.Win.Input.Interop.DateDisplayFormat("gggee年MM月dd日", "", "")
        Me.dte_集計終了9.ExitOnLastChar = True
        Me.dte_集計終了9.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.dte_集計終了9.Format = New GrapeCity.Win.Input.Interop.DateFormat("gggee年MM月dd日", "", "")
        Me.dte_集計終了9.HighlightText = GrapeCity.Win.Input.Interop.HighlightText.All
        Me.dte_集計終了9.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.dte_集計終了9.Location = New System.Drawing.Point(478, 247)
        Me.dte_集計終了9.Name = "dte_集計終了9"
        Me.dte_集計終了9.Size = New System.Drawing.Size(147, 22)
        Me.dte_集計終了9.TabIndex = 43
        Me.dte_集計終了9.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.dte_集計終了9.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.dte_集計終了9.Value = Nothing
        Me.dte_集計終了9.Visible = False
        '
        'dte_集計開始9
        '
        Me.dte_集計開始9.DisplayFormat = New GrapeCity.Win.Input.Interop.DateDisplayFormat("gggee年MM月dd日", "", "")
        Me.dte_集計開始9.ExitOnLastChar = True
        Me.dte_集計開始9.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.dte_集計開始9.Format = New GrapeCity.Win.Input.Interop.DateFormat("gggee年MM月dd日", "", "")
        Me.dte_集計開始9.HighlightText = GrapeCity.Win.Input.Interop.HighlightText.All
        Me.dte_集計開始9.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.dte_集計開始9.Location = New System.Drawing.Point(304, 247)
        Me.dte_集計開始9.Name = "dte_集計開始9"
        Me.dte_集計開始9.Size = New System.Drawing.Size(147, 22)
        Me.dte_集計開始9.TabIndex = 42
        Me.dte_集計開始9.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.dte_集計開始9.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.dte_集計開始9.Value = Nothing
        Me.dte_集計開始9.Visible = False
        '
        'dte_集計終了10
        '
        Me.dte_集計終了10.DisplayFormat = New GrapeCity.Win.Input.Interop.DateDisplayFormat("gggee年MM月dd日", "", "")
        Me.dte_集計終了10.ExitOnLastChar = True
        Me.dte_集計終了10.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.dte_集計終了10.Format = New GrapeCity.Win.Input.Interop.DateFormat("gggee年MM月dd日", "", "")
        Me.dte_集計終了10.HighlightText = GrapeCity.Win.Input.Interop.HighlightText.All
        Me.dte_集計終了10.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.dte_集計終了10.Location = New System.Drawing.Point(478, 270)
        Me.dte_集計終了10.Name = "dte_集計終了10"
        Me.dte_集計終了10.Size = New System.Drawing.Size(147, 22)
        Me.dte_集計終了10.TabIndex = 48
        Me.dte_集計終了10.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.dte_集計終了10.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.dte_集計終了10.Value = Nothing
        Me.dte_集計終了10.Visible = False
        '
        'dte_集計開始2
        '
        Me.dte_集計開始2.DisplayFormat = New GrapeCity.Win.Input.Interop.DateDisplayFormat("gggee年MM月dd日", "", "")
        Me.dte_集計開始2.ExitOnLastChar = True
        Me.dte_集計開始2.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.dte_集計開始2.Format = New GrapeCity.Win.Input.Interop.DateFormat("gggee年MM月dd日", "", "")
        Me.dte_集計開始2.HighlightText = GrapeCity.Win.Input.Interop.HighlightText.All
        Me.dte_集計開始2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.dte_集計開始2.Location = New System.Drawing.Point(304, 72)
        Me.dte_集計開始2.Name = "dte_集計開始2"
        Me.dte_集計開始2.Size = New System.Drawing.Size(147, 22)
        Me.dte_集計開始2.TabIndex = 7
        Me.dte_集計開始2.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.dte_集計開始2.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.dte_集計開始2.Value = Nothing
        Me.dte_集計開始2.Visible = False
        '
        'dte_集計開始3
        '
        Me.dte_集計開始3.DisplayFormat = New GrapeCity.Win.Input.Interop.DateDisplayFormat("gggee年MM月dd日", "", "")
        Me.dte_集計開始3.ExitOnLastChar = True
        Me.dte_集計開始3.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.dte_集計開始3.Format = New GrapeCity.Win.Input.Interop.DateFormat("gggee年MM月dd日", "", "")
        Me.dte_集計開始3.HighlightText = GrapeCity.Win.Input.Interop.HighlightText.All
        Me.dte_集計開始3.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.dte_集計開始3.Location = New System.Drawing.Point(304, 97)
        Me.dte_集計開始3.Name = "dte_集計開始3"
        Me.dte_集計開始3.Size = New System.Drawing.Size(147, 22)
        Me.dte_集計開始3.TabIndex = 12
        Me.dte_集計開始3.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.dte_集計開始3.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.dte_集計開始3.Value = Nothing
        Me.dte_集計開始3.Visible = False
        '
        'dte_集計開始4
        '
        Me.dte_集計開始4.DisplayFormat = New GrapeCity.Win.Input.Interop.DateDisplayFormat("gggee年MM月dd日", "", "")
        Me.dte_集計開始4.ExitOnLastChar = True
        Me.dte_集計開始4.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.dte_集計開始4.Format = New GrapeCity.Win.Input.Interop.DateFormat("gggee年MM月dd日", "", "")
        Me.dte_集計開始4.HighlightText = GrapeCity.Win.Input.Interop.HighlightText.All
        Me.dte_集計開始4.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.dte_集計開始4.Location = New System.Drawing.Point(304, 122)
        Me.dte_集計開始4.Name = "dte_集計開始4"
        Me.dte_集計開始4.Size = New System.Drawing.Size(147, 22)
        Me.dte_集計開始4.TabIndex = 17
        Me.dte_集計開始4.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.dte_集計開始4.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.dte_集計開始4.Value = Nothing
        Me.dte_集計開始4.Visible = False
        '
        'dte_集計開始5
        '
        Me.dte_集計開始5.DisplayFormat = New GrapeCity.Win.Input.Interop.DateDisplayFormat("gggee年MM月dd日", "", "")
        Me.dte_集計開始5.ExitOnLastChar = True
        Me.dte_集計開始5.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.dte_集計開始5.Format = New GrapeCity.Win.Input.Interop.DateFormat("gggee年MM月dd日", "", "")
        Me.dte_集計開始5.HighlightText = GrapeCity.Win.Input.Interop.HighlightText.All
        Me.dte_集計開始5.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.dte_集計開始5.Location = New System.Drawing.Point(304, 147)
        Me.dte_集計開始5.Name = "dte_集計開始5"
        Me.dte_集計開始5.Size = New System.Drawing.Size(147, 22)
        Me.dte_集計開始5.TabIndex = 22
        Me.dte_集計開始5.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.dte_集計開始5.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.dte_集計開始5.Value = Nothing
        Me.dte_集計開始5.Visible = False
        '
        'dte_集計終了2
        '
        Me.dte_集計終了2.DisplayFormat = New GrapeCity.Win.Input.Interop.DateDisplayFormat("gggee年MM月dd日", "", "")
        Me.dte_集計終了2.ExitOnLastChar = True
        Me.dte_集計終了2.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.dte_集計終了2.Format = New GrapeCity.Win.Input.Interop.DateFormat("gggee年MM月dd日", "", "")
        Me.dte_集計終了2.HighlightText = GrapeCity.Win.Input.Interop.HighlightText.All
        Me.dte_集計終了2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.dte_集計終了2.Location = New System.Drawing.Point(478, 72)
        Me.dte_集計終了2.Name = "dte_集計終了2"
        Me.dte_集計終了2.Size = New System.Drawing.Size(147, 22)
        Me.dte_集計終了2.TabIndex = 8
        Me.dte_集計終了2.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.dte_集計終了2.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.dte_集計終了2.Value = Nothing
        Me.dte_集計終了2.Visible = False
        '
        'dte_集計終了3
        '
        Me.dte_集計終了3.DisplayFormat = New GrapeCity.Win.Input.Interop.DateDisplayFormat("gggee年MM月dd日", "", "")
        Me.dte_集計終了3.ExitOnLastChar = True
        Me.dte_集計終了3.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.dte_集計終了3.Format = New GrapeCity.Win.Input.Interop.DateFormat("gggee年MM月dd日", "", "")
        Me.dte_集計終了3.HighlightText = GrapeCity.Win.Input.Interop.HighlightText.All
        Me.dte_集計終了3.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.dte_集計終了3.Location = New System.Drawing.Point(478, 97)
        Me.dte_集計終了3.Name = "dte_集計終了3"
        Me.dte_集計終了3.Size = New System.Drawing.Size(147, 22)
        Me.dte_集計終了3.TabIndex = 13
        Me.dte_集計終了3.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.dte_集計終了3.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.dte_集計終了3.Value = Nothing
        Me.dte_集計終了3.Visible = False
        '
        'dte_集計終了4
        '
        Me.dte_集計終了4.DisplayFormat = New GrapeCity.Win.Input.Interop.DateDisplayFormat("gggee年MM月dd日", "", "")
        Me.dte_集計終了4.ExitOnLastChar = True
        Me.dte_集計終了4.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.dte_集計終了4.Format = New GrapeCity.Win.Input.Interop.DateFormat("gggee年MM月dd日", "", "")
        Me.dte_集計終了4.HighlightText = GrapeCity.Win.Input.Interop.HighlightText.All
        Me.dte_集計終了4.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.dte_集計終了4.Location = New System.Drawing.Point(478, 122)
        Me.dte_集計終了4.Name = "dte_集計終了4"
        Me.dte_集計終了4.Size = New System.Drawing.Size(147, 22)
        Me.dte_集計終了4.TabIndex = 18
        Me.dte_集計終了4.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.dte_集計終了4.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.dte_集計終了4.Value = Nothing
        Me.dte_集計終了4.Visible = False
        '
        'dte_集計終了5
        '
        Me.dte_集計終了5.DisplayFormat = New GrapeCity.Win.Input.Interop.DateDisplayFormat("gggee年MM月dd日", "", "")
        Me.dte_集計終了5.ExitOnLastChar = True
        Me.dte_集計終了5.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.dte_集計終了5.Format = New GrapeCity.Win.Input.Interop.DateFormat("gggee年MM月dd日", "", "")
        Me.dte_集計終了5.HighlightText = GrapeCity.Win.Input.Interop.HighlightText.All
        Me.dte_集計終了5.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.dte_集計終了5.Location = New System.Drawing.Point(478, 147)
        Me.dte_集計終了5.Name = "dte_集計終了5"
        Me.dte_集計終了5.Size = New System.Drawing.Size(147, 22)
        Me.dte_集計終了5.TabIndex = 23
        Me.dte_集計終了5.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.dte_集計終了5.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.dte_集計終了5.Value = Nothing
        Me.dte_集計終了5.Visible = False
        '
        'dte_集計終了6
        '
        Me.dte_集計終了6.DisplayFormat = New GrapeCity.Win.Input.Interop.DateDisplayFormat("gggee年MM月dd日", "", "")
        Me.dte_集計終了6.ExitOnLastChar = True
        Me.dte_集計終了6.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.dte_集計終了6.Format = New GrapeCity.Win.Input.Interop.DateFormat("gggee年MM月dd日", "", "")
        Me.dte_集計終了6.HighlightText = GrapeCity.Win.Input.Interop.HighlightText.All
        Me.dte_集計終了6.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.dte_集計終了6.Location = New System.Drawing.Point(478, 171)
        Me.dte_集計終了6.Name = "dte_集計終了6"
        Me.dte_集計終了6.Size = New System.Drawing.Size(147, 22)
        Me.dte_集計終了6.TabIndex = 28
        Me.dte_集計終了6.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.dte_集計終了6.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.dte_集計終了6.Value = Nothing
        Me.dte_集計終了6.Visible = False
        '
        'dte_集計終了7
        '
        Me.dte_集計終了7.DisplayFormat = New GrapeCity.Win.Input.Interop.DateDisplayFormat("gggee年MM月dd日", "", "")
        Me.dte_集計終了7.ExitOnLastChar = True
        Me.dte_集計終了7.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.dte_集計終了7.Format = New GrapeCity.Win.Input.Interop.DateFormat("gggee年MM月dd日", "", "")
        Me.dte_集計終了7.HighlightText = GrapeCity.Win.Input.Interop.HighlightText.All
        Me.dte_集計終了7.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.dte_集計終了7.Location = New System.Drawing.Point(478, 197)
        Me.dte_集計終了7.Name = "dte_集計終了7"
        Me.dte_集計終了7.Size = New System.Drawing.Size(147, 22)
        Me.dte_集計終了7.TabIndex = 33
        Me.dte_集計終了7.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.dte_集計終了7.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.dte_集計終了7.Value = Nothing
        Me.dte_集計終了7.Visible = False
        '
        'dte_集計開始6
        '
        Me.dte_集計開始6.DisplayFormat = New GrapeCity.Win.Input.Interop.DateDisplayFormat("gggee年MM月dd日", "", "")
        Me.dte_集計開始6.ExitOnLastChar = True
        Me.dte_集計開始6.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.dte_集計開始6.Format = New GrapeCity.Win.Input.Interop.DateFormat("gggee年MM月dd日", "", "")
        Me.dte_集計開始6.HighlightText = GrapeCity.Win.Input.Interop.HighlightText.All
        Me.dte_集計開始6.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.dte_集計開始6.Location = New System.Drawing.Point(304, 171)
        Me.dte_集計開始6.Name = "dte_集計開始6"
        Me.dte_集計開始6.Size = New System.Drawing.Size(147, 22)
        Me.dte_集計開始6.TabIndex = 27
        Me.dte_集計開始6.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.dte_集計開始6.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.dte_集計開始6.Value = Nothing
        Me.dte_集計開始6.Visible = False
        '
        'dte_集計開始7
        '
        Me.dte_集計開始7.DisplayFormat = New GrapeCity.Win.Input.Interop.DateDisplayFormat("gggee年MM月dd日", "", "")
        Me.dte_集計開始7.ExitOnLastChar = True
        Me.dte_集計開始7.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.dte_集計開始7.Format = New GrapeCity.Win.Input.Interop.DateFormat("gggee年MM月dd日", "", "")
        Me.dte_集計開始7.HighlightText = GrapeCity.Win.Input.Interop.HighlightText.All
        Me.dte_集計開始7.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.dte_集計開始7.Location = New System.Drawing.Point(304, 197)
        Me.dte_集計開始7.Name = "dte_集計開始7"
        Me.dte_集計開始7.Size = New System.Drawing.Size(147, 22)
        Me.dte_集計開始7.TabIndex = 32
        Me.dte_集計開始7.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.dte_集計開始7.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.dte_集計開始7.Value = Nothing
        Me.dte_集計開始7.Visible = False
        '
        'dte_集計終了1
        '
        Me.dte_集計終了1.DisplayFormat = New GrapeCity.Win.Input.Interop.DateDisplayFormat("gggee年MM月dd日", "", "")
        Me.dte_集計終了1.ExitOnLastChar = True
        Me.dte_集計終了1.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.dte_集計終了1.Format = New GrapeCity.Win.Input.Interop.DateFormat("gggee年MM月dd日", "", "")
        Me.dte_集計終了1.HighlightText = GrapeCity.Win.Input.Interop.HighlightText.All
        Me.dte_集計終了1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.dte_集計終了1.Location = New System.Drawing.Point(478, 47)
        Me.dte_集計終了1.Name = "dte_集計終了1"
        Me.dte_集計終了1.Size = New System.Drawing.Size(147, 22)
        Me.dte_集計終了1.TabIndex = 3
        Me.dte_集計終了1.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.dte_集計終了1.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.dte_集計終了1.Value = Nothing
        Me.dte_集計終了1.Visible = False
        '
        'dte_集計開始1
        '
        Me.dte_集計開始1.DisplayFormat = New GrapeCity.Win.Input.Interop.DateDisplayFormat("gggee年MM月dd日", "", "")
        Me.dte_集計開始1.ExitOnLastChar = True
        Me.dte_集計開始1.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.dte_集計開始1.Format = New GrapeCity.Win.Input.Interop.DateFormat("gggee年MM月dd日", "", "")
        Me.dte_集計開始1.HighlightText = GrapeCity.Win.Input.Interop.HighlightText.All
        Me.dte_集計開始1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.dte_集計開始1.Location = New System.Drawing.Point(304, 47)
        Me.dte_集計開始1.Name = "dte_集計開始1"
        Me.dte_集計開始1.Size = New System.Drawing.Size(147, 22)
        Me.dte_集計開始1.TabIndex = 2
        Me.dte_集計開始1.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.dte_集計開始1.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.dte_集計開始1.Value = Nothing
        Me.dte_集計開始1.Visible = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(304, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(318, 24)
        Me.Label2.TabIndex = 33
        Me.Label2.Text = "勤　務　期　間"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dte_支払日6
        '
        Me.dte_支払日6.DisplayFormat = New GrapeCity.Win.Input.Interop.DateDisplayFormat("gggee年MM月dd日", "", "")
        Me.dte_支払日6.ExitOnLastChar = True
        Me.dte_支払日6.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.dte_支払日6.Format = New GrapeCity.Win.Input.Interop.DateFormat("gggee年MM月dd日", "", "")
        Me.dte_支払日6.HighlightText = GrapeCity.Win.Input.Interop.HighlightText.All
        Me.dte_支払日6.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.dte_支払日6.Location = New System.Drawing.Point(151, 171)
        Me.dte_支払日6.Name = "dte_支払日6"
        Me.dte_支払日6.Size = New System.Drawing.Size(147, 22)
        Me.dte_支払日6.TabIndex = 26
        Me.dte_支払日6.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.dte_支払日6.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.dte_支払日6.Value = Nothing
        Me.dte_支払日6.Visible = False
        '
        'dte_支払日12
        '
        Me.dte_支払日12.DisplayFormat = New GrapeCity.Win.Input.Interop.DateDisplayFormat("gggee年MM月dd日", "", "")
        Me.dte_支払日12.ExitOnLastChar = True
        Me.dte_支払日12.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.dte_支払日12.Format = New GrapeCity.Win.Input.Interop.DateFormat("gggee年MM月dd日", "", "")
        Me.dte_支払日12.HighlightText = GrapeCity.Win.Input.Interop.HighlightText.All
        Me.dte_支払日12.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.dte_支払日12.Location = New System.Drawing.Point(151, 319)
        Me.dte_支払日12.Name = "dte_支払日12"
        Me.dte_支払日12.Size = New System.Drawing.Size(147, 22)
        Me.dte_支払日12.TabIndex = 56
        Me.dte_支払日12.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.dte_支払日12.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.dte_支払日12.Value = Nothing
        Me.dte_支払日12.Visible = False
        '
        'dte_支払日11
        '
        Me.dte_支払日11.DisplayFormat = New GrapeCity.Win.Input.Interop.DateDisplayFormat("gggee年MM月dd日", "", "")
        Me.dte_支払日11.ExitOnLastChar = True
        Me.dte_支払日11.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.dte_支払日11.Format = New GrapeCity.Win.Input.Interop.DateFormat("gggee年MM月dd日", "", "")
        Me.dte_支払日11.HighlightText = GrapeCity.Win.Input.Interop.HighlightText.All
        Me.dte_支払日11.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.dte_支払日11.Location = New System.Drawing.Point(152, 294)
        Me.dte_支払日11.Name = "dte_支払日11"
        Me.dte_支払日11.Size = New System.Drawing.Size(147, 22)
        Me.dte_支払日11.TabIndex = 51
        Me.dte_支払日11.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.dte_支払日11.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.dte_支払日11.Value = Nothing
        Me.dte_支払日11.Visible = False
        '
        'dte_支払日10
        '
        Me.dte_支払日10.DisplayFormat = New GrapeCity.Win.Input.Interop.DateDisplayFormat("gggee年MM月dd日", "", "")
        Me.dte_支払日10.ExitOnLastChar = True
        Me.dte_支払日10.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.dte_支払日10.Format = New GrapeCity.Win.Input.Interop.DateFormat("gggee年MM月dd日", "", "")
        Me.dte_支払日10.HighlightText = GrapeCity.Win.Input.Interop.HighlightText.All
        Me.dte_支払日10.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.dte_支払日10.Location = New System.Drawing.Point(151, 270)
        Me.dte_支払日10.Name = "dte_支払日10"
        Me.dte_支払日10.Size = New System.Drawing.Size(147, 22)
        Me.dte_支払日10.TabIndex = 46
        Me.dte_支払日10.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.dte_支払日10.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.dte_支払日10.Value = Nothing
        Me.dte_支払日10.Visible = False
        '
        'dte_支払日8
        '
        Me.dte_支払日8.DisplayFormat = New GrapeCity.Win.Input.Interop.DateDisplayFormat("gggee年MM月dd日", "", "")
        Me.dte_支払日8.ExitOnLastChar = True
        Me.dte_支払日8.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.dte_支払日8.Format = New GrapeCity.Win.Input.Interop.DateFormat("gggee年MM月dd日", "", "")
        Me.dte_支払日8.HighlightText = GrapeCity.Win.Input.Interop.HighlightText.All
        Me.dte_支払日8.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.dte_支払日8.Location = New System.Drawing.Point(151, 222)
        Me.dte_支払日8.Name = "dte_支払日8"
        Me.dte_支払日8.Size = New System.Drawing.Size(147, 22)
        Me.dte_支払日8.TabIndex = 36
        Me.dte_支払日8.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.dte_支払日8.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.dte_支払日8.Value = Nothing
        Me.dte_支払日8.Visible = False
        '
        'dte_支払日9
        '
        Me.dte_支払日9.DisplayFormat = New GrapeCity.Win.Input.Interop.DateDisplayFormat("gggee年MM月dd日", "", "")
        Me.dte_支払日9.ExitOnLastChar = True
        Me.dte_支払日9.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.dte_支払日9.Format = New GrapeCity.Win.Input.Interop.DateFormat("gggee年MM月dd日", "", "")
        Me.dte_支払日9.HighlightText = GrapeCity.Win.Input.Interop.HighlightText.All
        Me.dte_支払日9.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.dte_支払日9.Location = New System.Drawing.Point(151, 247)
        Me.dte_支払日9.Name = "dte_支払日9"
        Me.dte_支払日9.Size = New System.Drawing.Size(147, 22)
        Me.dte_支払日9.TabIndex = 41
        Me.dte_支払日9.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.dte_支払日9.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.dte_支払日9.Value = Nothing
        Me.dte_支払日9.Visible = False
        '
        'dte_支払日7
        '
        Me.dte_支払日7.DisplayFormat = New GrapeCity.Win.Input.Interop.DateDisplayFormat("gggee年MM月dd日", "", "")
        Me.dte_支払日7.ExitOnLastChar = True
        Me.dte_支払日7.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.dte_支払日7.Format = New GrapeCity.Win.Input.Interop.DateFormat("gggee年MM月dd日", "", "")
        Me.dte_支払日7.HighlightText = GrapeCity.Win.Input.Interop.HighlightText.All
        Me.dte_支払日7.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.dte_支払日7.Location = New System.Drawing.Point(151, 197)
        Me.dte_支払日7.Name = "dte_支払日7"
        Me.dte_支払日7.Size = New System.Drawing.Size(147, 22)
        Me.dte_支払日7.TabIndex = 31
        Me.dte_支払日7.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.dte_支払日7.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.dte_支払日7.Value = Nothing
        Me.dte_支払日7.Visible = False
        '
        'dte_支払日5
        '
        Me.dte_支払日5.DisplayFormat = New GrapeCity.Win.Input.Interop.DateDisplayFormat("gggee年MM月dd日", "", "")
        Me.dte_支払日5.ExitOnLastChar = True
        Me.dte_支払日5.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.dte_支払日5.Format = New GrapeCity.Win.Input.Interop.DateFormat("gggee年MM月dd日", "", "")
        Me.dte_支払日5.HighlightText = GrapeCity.Win.Input.Interop.HighlightText.All
        Me.dte_支払日5.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.dte_支払日5.Location = New System.Drawing.Point(152, 147)
        Me.dte_支払日5.Name = "dte_支払日5"
        Me.dte_支払日5.Size = New System.Drawing.Size(147, 22)
        Me.dte_支払日5.TabIndex = 21
        Me.dte_支払日5.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.dte_支払日5.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.dte_支払日5.Value = Nothing
        Me.dte_支払日5.Visible = False
        '
        'dte_支払日4
        '
        Me.dte_支払日4.DisplayFormat = New GrapeCity.Win.Input.Interop.DateDisplayFormat("gggee年MM月dd日", "", "")
        Me.dte_支払日4.ExitOnLastChar = True
        Me.dte_支払日4.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.dte_支払日4.Format = New GrapeCity.Win.Input.Interop.DateFormat("gggee年MM月dd日", "", "")
        Me.dte_支払日4.HighlightText = GrapeCity.Win.Input.Interop.HighlightText.All
        Me.dte_支払日4.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.dte_支払日4.Location = New System.Drawing.Point(152, 122)
        Me.dte_支払日4.Name = "dte_支払日4"
        Me.dte_支払日4.Size = New System.Drawing.Size(147, 22)
        Me.dte_支払日4.TabIndex = 16
        Me.dte_支払日4.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.dte_支払日4.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.dte_支払日4.Value = Nothing
        Me.dte_支払日4.Visible = False
        '
        'dte_支払日3
        '
        Me.dte_支払日3.DisplayFormat = New GrapeCity.Win.Input.Interop.DateDisplayFormat("gggee年MM月dd日", "", "")
        Me.dte_支払日3.ExitOnLastChar = True
        Me.dte_支払日3.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.dte_支払日3.Format = New GrapeCity.Win.Input.Interop.DateFormat("gggee年MM月dd日", "", "")
        Me.dte_支払日3.HighlightText = GrapeCity.Win.Input.Interop.HighlightText.All
        Me.dte_支払日3.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.dte_支払日3.Location = New System.Drawing.Point(151, 97)
        Me.dte_支払日3.Name = "dte_支払日3"
        Me.dte_支払日3.Size = New System.Drawing.Size(147, 22)
        Me.dte_支払日3.TabIndex = 11
        Me.dte_支払日3.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.dte_支払日3.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.dte_支払日3.Value = Nothing
        Me.dte_支払日3.Visible = False
        '
        'dte_支払日2
        '
        Me.dte_支払日2.DisplayFormat = New GrapeCity.Win.Input.Interop.DateDisplayFormat("gggee年MM月dd日", "", "")
        Me.dte_支払日2.ExitOnLastChar = True
        Me.dte_支払日2.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.dte_支払日2.Format = New GrapeCity.Win.Input.Interop.DateFormat("gggee年MM月dd日", "", "")
        Me.dte_支払日2.HighlightText = GrapeCity.Win.Input.Interop.HighlightText.All
        Me.dte_支払日2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.dte_支払日2.Location = New System.Drawing.Point(151, 72)
        Me.dte_支払日2.Name = "dte_支払日2"
        Me.dte_支払日2.Size = New System.Drawing.Size(147, 22)
        Me.dte_支払日2.TabIndex = 6
        Me.dte_支払日2.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.dte_支払日2.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.dte_支払日2.Value = Nothing
        Me.dte_支払日2.Visible = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(151, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(147, 24)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "給与支払い日付"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dte_支払日1
        '
        Me.dte_支払日1.DisplayFormat = New GrapeCity.Win.Input.Interop.DateDisplayFormat("gggee年M月d日", "", "")
        Me.dte_支払日1.ExitOnLastChar = True
        Me.dte_支払日1.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.dte_支払日1.Format = New GrapeCity.Win.Input.Interop.DateFormat("gggee年M月d日", "", "")
        Me.dte_支払日1.HighlightText = GrapeCity.Win.Input.Interop.HighlightText.All
        Me.dte_支払日1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.dte_支払日1.Location = New System.Drawing.Point(151, 47)
        Me.dte_支払日1.Name = "dte_支払日1"
        Me.dte_支払日1.Size = New System.Drawing.Size(147, 22)
        Me.dte_支払日1.TabIndex = 1
        Me.dte_支払日1.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.dte_支払日1.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.dte_支払日1.Value = Nothing
        Me.dte_支払日1.Visible = False
        '
        'opt_種別7
        '
        Me.opt_種別7.AutoSize = True
        Me.opt_種別7.Location = New System.Drawing.Point(36, 197)
        Me.opt_種別7.Name = "opt_種別7"
        Me.opt_種別7.Size = New System.Drawing.Size(111, 19)
        Me.opt_種別7.TabIndex = 30
        Me.opt_種別7.TabStop = True
        Me.opt_種別7.Text = "RadioButton1"
        Me.opt_種別7.UseVisualStyleBackColor = True
        Me.opt_種別7.Visible = False
        '
        'opt_種別1
        '
        Me.opt_種別1.AutoSize = True
        Me.opt_種別1.Checked = True
        Me.opt_種別1.Location = New System.Drawing.Point(36, 47)
        Me.opt_種別1.Name = "opt_種別1"
        Me.opt_種別1.Size = New System.Drawing.Size(111, 19)
        Me.opt_種別1.TabIndex = 0
        Me.opt_種別1.TabStop = True
        Me.opt_種別1.Text = "RadioButton1"
        Me.opt_種別1.UseVisualStyleBackColor = True
        Me.opt_種別1.Visible = False
        '
        'opt_種別11
        '
        Me.opt_種別11.AutoSize = True
        Me.opt_種別11.Location = New System.Drawing.Point(36, 294)
        Me.opt_種別11.Name = "opt_種別11"
        Me.opt_種別11.Size = New System.Drawing.Size(111, 19)
        Me.opt_種別11.TabIndex = 50
        Me.opt_種別11.TabStop = True
        Me.opt_種別11.Text = "RadioButton1"
        Me.opt_種別11.UseVisualStyleBackColor = True
        Me.opt_種別11.Visible = False
        '
        'opt_種別6
        '
        Me.opt_種別6.AutoSize = True
        Me.opt_種別6.Location = New System.Drawing.Point(36, 172)
        Me.opt_種別6.Name = "opt_種別6"
        Me.opt_種別6.Size = New System.Drawing.Size(111, 19)
        Me.opt_種別6.TabIndex = 25
        Me.opt_種別6.TabStop = True
        Me.opt_種別6.Text = "RadioButton1"
        Me.opt_種別6.UseVisualStyleBackColor = True
        Me.opt_種別6.Visible = False
        '
        'opt_種別9
        '
        Me.opt_種別9.AutoSize = True
        Me.opt_種別9.Location = New System.Drawing.Point(36, 247)
        Me.opt_種別9.Name = "opt_種別9"
        Me.opt_種別9.Size = New System.Drawing.Size(111, 19)
        Me.opt_種別9.TabIndex = 40
        Me.opt_種別9.TabStop = True
        Me.opt_種別9.Text = "RadioButton1"
        Me.opt_種別9.UseVisualStyleBackColor = True
        Me.opt_種別9.Visible = False
        '
        'opt_種別12
        '
        Me.opt_種別12.AutoSize = True
        Me.opt_種別12.Location = New System.Drawing.Point(36, 319)
        Me.opt_種別12.Name = "opt_種別12"
        Me.opt_種別12.Size = New System.Drawing.Size(111, 19)
        Me.opt_種別12.TabIndex = 55
        Me.opt_種別12.TabStop = True
        Me.opt_種別12.Text = "RadioButton1"
        Me.opt_種別12.UseVisualStyleBackColor = True
        Me.opt_種別12.Visible = False
        '
        'opt_種別10
        '
        Me.opt_種別10.AutoSize = True
        Me.opt_種別10.Location = New System.Drawing.Point(36, 272)
        Me.opt_種別10.Name = "opt_種別10"
        Me.opt_種別10.Size = New System.Drawing.Size(111, 19)
        Me.opt_種別10.TabIndex = 45
        Me.opt_種別10.TabStop = True
        Me.opt_種別10.Text = "RadioButton1"
        Me.opt_種別10.UseVisualStyleBackColor = True
        Me.opt_種別10.Visible = False
        '
        'opt_種別5
        '
        Me.opt_種別5.AutoSize = True
        Me.opt_種別5.Location = New System.Drawing.Point(36, 147)
        Me.opt_種別5.Name = "opt_種別5"
        Me.opt_種別5.Size = New System.Drawing.Size(111, 19)
        Me.opt_種別5.TabIndex = 20
        Me.opt_種別5.TabStop = True
        Me.opt_種別5.Text = "RadioButton1"
        Me.opt_種別5.UseVisualStyleBackColor = True
        Me.opt_種別5.Visible = False
        '
        'opt_種別8
        '
        Me.opt_種別8.AutoSize = True
        Me.opt_種別8.Location = New System.Drawing.Point(36, 222)
        Me.opt_種別8.Name = "opt_種別8"
        Me.opt_種別8.Size = New System.Drawing.Size(111, 19)
        Me.opt_種別8.TabIndex = 35
        Me.opt_種別8.TabStop = True
        Me.opt_種別8.Text = "RadioButton1"
        Me.opt_種別8.UseVisualStyleBackColor = True
        Me.opt_種別8.Visible = False
        '
        'opt_種別4
        '
        Me.opt_種別4.AutoSize = True
        Me.opt_種別4.Location = New System.Drawing.Point(36, 122)
        Me.opt_種別4.Name = "opt_種別4"
        Me.opt_種別4.Size = New System.Drawing.Size(111, 19)
        Me.opt_種別4.TabIndex = 15
        Me.opt_種別4.TabStop = True
        Me.opt_種別4.Text = "RadioButton1"
        Me.opt_種別4.UseVisualStyleBackColor = True
        Me.opt_種別4.Visible = False
        '
        'opt_種別3
        '
        Me.opt_種別3.AutoSize = True
        Me.opt_種別3.Location = New System.Drawing.Point(36, 97)
        Me.opt_種別3.Name = "opt_種別3"
        Me.opt_種別3.Size = New System.Drawing.Size(111, 19)
        Me.opt_種別3.TabIndex = 10
        Me.opt_種別3.TabStop = True
        Me.opt_種別3.Text = "RadioButton1"
        Me.opt_種別3.UseVisualStyleBackColor = True
        Me.opt_種別3.Visible = False
        '
        'opt_種別2
        '
        Me.opt_種別2.AutoSize = True
        Me.opt_種別2.Location = New System.Drawing.Point(36, 72)
        Me.opt_種別2.Name = "opt_種別2"
        Me.opt_種別2.Size = New System.Drawing.Size(111, 19)
        Me.opt_種別2.TabIndex = 5
        Me.opt_種別2.TabStop = True
        Me.opt_種別2.Text = "RadioButton1"
        Me.opt_種別2.UseVisualStyleBackColor = True
        Me.opt_種別2.Visible = False
        '
        'frmSLY0101_給与種別選択
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(875, 601)
        Me.Controls.Add(Me.Container1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSLY0101_給与種別選択"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "給与・賞与　選択画面"
        Me.Container1.ResumeLayout(False)
        Me.Grp_賞与.ResumeLayout(False)
        Me.Grp_賞与.PerformLayout()
        CType(Me.dte_支払日14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dte_支払日13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dte_支払日15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dte_支払日16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_タイトル13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_タイトル14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_タイトル16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_タイトル15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Grp_給与.ResumeLayout(False)
        Me.Grp_給与.PerformLayout()
        CType(Me.txt_タイトル12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dte_集計終了12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dte_集計終了11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dte_集計開始12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_タイトル2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_タイトル3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_タイトル4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_タイトル5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_タイトル7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_タイトル8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_タイトル9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_タイトル10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_タイトル11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_タイトル6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_タイトル1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dte_集計開始8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dte_集計開始11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dte_集計終了8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dte_集計開始10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dte_集計終了9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dte_集計開始9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dte_集計終了10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dte_集計開始2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dte_集計開始3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dte_集計開始4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dte_集計開始5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dte_集計終了2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dte_集計終了3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dte_集計終了4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dte_集計終了5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dte_集計終了6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dte_集計終了7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dte_集計開始6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dte_集計開始7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dte_集計終了1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dte_集計開始1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dte_支払日6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dte_支払日12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dte_支払日11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dte_支払日10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dte_支払日8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dte_支払日9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dte_支払日7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dte_支払日5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dte_支払日4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dte_支払日3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dte_支払日2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dte_支払日1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
