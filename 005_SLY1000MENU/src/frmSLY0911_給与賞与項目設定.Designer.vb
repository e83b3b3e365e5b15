Partial Class frmSLY0911_給与賞与項目設定
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSLY0911_給与賞与項目設定))
        Me.btn_閉じる = New System.Windows.Forms.Button()
        Me.btn_登録 = New System.Windows.Forms.Button()
        Me.con_給与 = New GrapeCity.Win.Containers.GcContainer()
        Me.cmb_給与課税20 = New System.Windows.Forms.ComboBox()
        Me.cmb_給与課税19 = New System.Windows.Forms.ComboBox()
        Me.cmb_給与課税18 = New System.Windows.Forms.ComboBox()
        Me.cmb_給与課税17 = New System.Windows.Forms.ComboBox()
        Me.cmb_給与課税16 = New System.Windows.Forms.ComboBox()
        Me.cmb_給与課税15 = New System.Windows.Forms.ComboBox()
        Me.cmb_給与課税14 = New System.Windows.Forms.ComboBox()
        Me.cmb_給与課税13 = New System.Windows.Forms.ComboBox()
        Me.cmb_給与課税12 = New System.Windows.Forms.ComboBox()
        Me.cmb_給与課税11 = New System.Windows.Forms.ComboBox()
        Me.cmb_給与課税10 = New System.Windows.Forms.ComboBox()
        Me.cmb_給与課税9 = New System.Windows.Forms.ComboBox()
        Me.cmb_給与課税8 = New System.Windows.Forms.ComboBox()
        Me.cmb_給与課税7 = New System.Windows.Forms.ComboBox()
        Me.cmb_給与課税6 = New System.Windows.Forms.ComboBox()
        Me.cmb_給与課税5 = New System.Windows.Forms.ComboBox()
        Me.cmb_給与課税4 = New System.Windows.Forms.ComboBox()
        Me.cmb_給与課税3 = New System.Windows.Forms.ComboBox()
        Me.cmb_給与課税2 = New System.Windows.Forms.ComboBox()
        Me.cmb_給与課税1 = New System.Windows.Forms.ComboBox()
        Me.txt_給与支給4 = New System.Windows.Forms.Label()
        Me.txt_給与支給20 = New System.Windows.Forms.Label()
        Me.txt_給与支給19 = New System.Windows.Forms.Label()
        Me.txt_給与支給18 = New System.Windows.Forms.Label()
        Me.txt_給与支給17 = New System.Windows.Forms.Label()
        Me.txt_給与支給3 = New System.Windows.Forms.Label()
        Me.txt_給与支給2 = New System.Windows.Forms.Label()
        Me.txt_給与控除20 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_給与控除19 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_給与控除8 = New System.Windows.Forms.Label()
        Me.txt_給与控除7 = New System.Windows.Forms.Label()
        Me.txt_給与控除6 = New System.Windows.Forms.Label()
        Me.txt_給与控除4 = New System.Windows.Forms.Label()
        Me.txt_給与控除3 = New System.Windows.Forms.Label()
        Me.txt_給与控除5 = New System.Windows.Forms.Label()
        Me.txt_給与控除2 = New System.Windows.Forms.Label()
        Me.txt_給与控除1 = New System.Windows.Forms.Label()
        Me.txt_給与控除10 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_給与控除14 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_給与控除15 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_給与控除16 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_給与控除17 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_給与控除18 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_給与控除9 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_給与控除11 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_給与控除12 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_給与控除13 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_給与支給14 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_給与支給15 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_給与支給16 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_給与支給5 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_給与支給6 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_給与支給7 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_給与支給8 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_給与支給9 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_給与支給10 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_給与支給11 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_給与支給12 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_給与支給13 = New GrapeCity.Win.Input.Interop.Edit()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.con_賞与 = New GrapeCity.Win.Containers.GcContainer()
        Me.cmb_賞与課税20 = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmb_賞与課税19 = New System.Windows.Forms.ComboBox()
        Me.txt_賞与控除20 = New GrapeCity.Win.Input.Interop.Edit()
        Me.cmb_賞与課税18 = New System.Windows.Forms.ComboBox()
        Me.txt_賞与控除19 = New GrapeCity.Win.Input.Interop.Edit()
        Me.cmb_賞与課税17 = New System.Windows.Forms.ComboBox()
        Me.txt_賞与控除8 = New System.Windows.Forms.Label()
        Me.cmb_賞与課税16 = New System.Windows.Forms.ComboBox()
        Me.txt_賞与控除7 = New System.Windows.Forms.Label()
        Me.cmb_賞与課税15 = New System.Windows.Forms.ComboBox()
        Me.txt_賞与控除6 = New System.Windows.Forms.Label()
        Me.cmb_賞与課税14 = New System.Windows.Forms.ComboBox()
        Me.txt_賞与控除4 = New System.Windows.Forms.Label()
        Me.cmb_賞与課税13 = New System.Windows.Forms.ComboBox()
        Me.txt_賞与控除3 = New System.Windows.Forms.Label()
        Me.cmb_賞与課税12 = New System.Windows.Forms.ComboBox()
        Me.txt_賞与控除5 = New System.Windows.Forms.Label()
        Me.cmb_賞与課税11 = New System.Windows.Forms.ComboBox()
        Me.txt_賞与控除2 = New System.Windows.Forms.Label()
        Me.cmb_賞与課税10 = New System.Windows.Forms.ComboBox()
        Me.txt_賞与控除1 = New System.Windows.Forms.Label()
        Me.cmb_賞与課税9 = New System.Windows.Forms.ComboBox()
        Me.txt_賞与控除10 = New GrapeCity.Win.Input.Interop.Edit()
        Me.cmb_賞与課税8 = New System.Windows.Forms.ComboBox()
        Me.txt_賞与控除14 = New GrapeCity.Win.Input.Interop.Edit()
        Me.cmb_賞与課税7 = New System.Windows.Forms.ComboBox()
        Me.txt_賞与控除15 = New GrapeCity.Win.Input.Interop.Edit()
        Me.cmb_賞与課税6 = New System.Windows.Forms.ComboBox()
        Me.txt_賞与控除16 = New GrapeCity.Win.Input.Interop.Edit()
        Me.cmb_賞与課税5 = New System.Windows.Forms.ComboBox()
        Me.txt_賞与控除17 = New GrapeCity.Win.Input.Interop.Edit()
        Me.cmb_賞与課税4 = New System.Windows.Forms.ComboBox()
        Me.txt_賞与控除18 = New GrapeCity.Win.Input.Interop.Edit()
        Me.cmb_賞与課税3 = New System.Windows.Forms.ComboBox()
        Me.txt_賞与控除9 = New GrapeCity.Win.Input.Interop.Edit()
        Me.cmb_賞与課税2 = New System.Windows.Forms.ComboBox()
        Me.cmb_賞与課税1 = New System.Windows.Forms.ComboBox()
        Me.txt_賞与控除11 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_賞与控除12 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_賞与控除13 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_賞与支給20 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_賞与支給14 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_賞与支給15 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_賞与支給16 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_賞与支給17 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_賞与支給18 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_賞与支給19 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_賞与支給5 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_賞与支給6 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_賞与支給7 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_賞与支給8 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_賞与支給9 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_賞与支給10 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_賞与支給11 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_賞与支給12 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_賞与支給13 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_賞与支給4 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_賞与支給3 = New GrapeCity.Win.Input.Interop.Edit()
        Me.txt_賞与支給2 = New GrapeCity.Win.Input.Interop.Edit()
        Me.con_給与.SuspendLayout()
        CType(Me.txt_給与控除20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_給与控除19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_給与控除10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_給与控除14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_給与控除15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_給与控除16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_給与控除17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_給与控除18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_給与控除9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_給与控除11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_給与控除12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_給与控除13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_給与支給14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_給与支給15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_給与支給16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_給与支給5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_給与支給6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_給与支給7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_給与支給8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_給与支給9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_給与支給10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_給与支給11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_給与支給12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_給与支給13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.con_賞与.SuspendLayout()
        CType(Me.txt_賞与控除20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_賞与控除19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_賞与控除10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_賞与控除14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_賞与控除15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_賞与控除16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_賞与控除17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_賞与控除18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_賞与控除9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_賞与控除11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_賞与控除12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_賞与控除13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_賞与支給20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_賞与支給14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_賞与支給15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_賞与支給16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_賞与支給17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_賞与支給18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_賞与支給19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_賞与支給5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_賞与支給6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_賞与支給7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_賞与支給8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_賞与支給9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_賞与支給10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_賞与支給11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_賞与支給12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_賞与支給13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_賞与支給4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_賞与支給3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_賞与支給2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btn_閉じる
        '
        Me.btn_閉じる.Font = New System.Drawing.Font("HGP創英ﾌﾟﾚｾﾞﾝｽEB", 26.25!)
        Me.btn_閉じる.Image = CType(resources.GetObject("btn_閉じる.Image"), System.Drawing.Image)
        Me.btn_閉じる.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_閉じる.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btn_閉じる.Location = New System.Drawing.Point(710, 624)
        Me.btn_閉じる.Name = "btn_閉じる"
        Me.btn_閉じる.Size = New System.Drawing.Size(150, 40)
        Me.btn_閉じる.TabIndex = 3
        Me.btn_閉じる.UseVisualStyleBackColor = True
        '
        'btn_登録
        '
        Me.btn_登録.Font = New System.Drawing.Font("HGP創英ﾌﾟﾚｾﾞﾝｽEB", 26.25!)
        Me.btn_登録.Image = CType(resources.GetObject("btn_登録.Image"), System.Drawing.Image)
        Me.btn_登録.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_登録.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btn_登録.Location = New System.Drawing.Point(554, 624)
        Me.btn_登録.Name = "btn_登録"
        Me.btn_登録.Size = New System.Drawing.Size(150, 40)
        Me.btn_登録.TabIndex = 2
        Me.btn_登録.UseVisualStyleBackColor = True
        '
        'con_給与
        '
        Me.con_給与.BackgroundImage = CType(resources.GetObject("con_給与.BackgroundImage"), System.Drawing.Image)
        Me.con_給与.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.con_給与.Controls.Add(Me.cmb_給与課税20)
        Me.con_給与.Controls.Add(Me.cmb_給与課税19)
        Me.con_給与.Controls.Add(Me.cmb_給与課税18)
        Me.con_給与.Controls.Add(Me.cmb_給与課税17)
        Me.con_給与.Controls.Add(Me.cmb_給与課税16)
        Me.con_給与.Controls.Add(Me.cmb_給与課税15)
        Me.con_給与.Controls.Add(Me.cmb_給与課税14)
        Me.con_給与.Controls.Add(Me.cmb_給与課税13)
        Me.con_給与.Controls.Add(Me.cmb_給与課税12)
        Me.con_給与.Controls.Add(Me.cmb_給与課税11)
        Me.con_給与.Controls.Add(Me.cmb_給与課税10)
        Me.con_給与.Controls.Add(Me.cmb_給与課税9)
        Me.con_給与.Controls.Add(Me.cmb_給与課税8)
        Me.con_給与.Controls.Add(Me.cmb_給与課税7)
        Me.con_給与.Controls.Add(Me.cmb_給与課税6)
        Me.con_給与.Controls.Add(Me.cmb_給与課税5)
        Me.con_給与.Controls.Add(Me.cmb_給与課税4)
        Me.con_給与.Controls.Add(Me.cmb_給与課税3)
        Me.con_給与.Controls.Add(Me.cmb_給与課税2)
        Me.con_給与.Controls.Add(Me.cmb_給与課税1)
        Me.con_給与.Controls.Add(Me.txt_給与支給4)
        Me.con_給与.Controls.Add(Me.txt_給与支給20)
        Me.con_給与.Controls.Add(Me.txt_給与支給19)
        Me.con_給与.Controls.Add(Me.txt_給与支給18)
        Me.con_給与.Controls.Add(Me.txt_給与支給17)
        Me.con_給与.Controls.Add(Me.txt_給与支給3)
        Me.con_給与.Controls.Add(Me.txt_給与支給2)
        Me.con_給与.Controls.Add(Me.txt_給与控除20)
        Me.con_給与.Controls.Add(Me.txt_給与控除19)
        Me.con_給与.Controls.Add(Me.txt_給与控除8)
        Me.con_給与.Controls.Add(Me.txt_給与控除7)
        Me.con_給与.Controls.Add(Me.txt_給与控除6)
        Me.con_給与.Controls.Add(Me.txt_給与控除4)
        Me.con_給与.Controls.Add(Me.txt_給与控除3)
        Me.con_給与.Controls.Add(Me.txt_給与控除5)
        Me.con_給与.Controls.Add(Me.txt_給与控除2)
        Me.con_給与.Controls.Add(Me.txt_給与控除1)
        Me.con_給与.Controls.Add(Me.txt_給与控除10)
        Me.con_給与.Controls.Add(Me.txt_給与控除14)
        Me.con_給与.Controls.Add(Me.txt_給与控除15)
        Me.con_給与.Controls.Add(Me.txt_給与控除16)
        Me.con_給与.Controls.Add(Me.txt_給与控除17)
        Me.con_給与.Controls.Add(Me.txt_給与控除18)
        Me.con_給与.Controls.Add(Me.txt_給与控除9)
        Me.con_給与.Controls.Add(Me.txt_給与控除11)
        Me.con_給与.Controls.Add(Me.txt_給与控除12)
        Me.con_給与.Controls.Add(Me.txt_給与控除13)
        Me.con_給与.Controls.Add(Me.txt_給与支給14)
        Me.con_給与.Controls.Add(Me.txt_給与支給15)
        Me.con_給与.Controls.Add(Me.txt_給与支給16)
        Me.con_給与.Controls.Add(Me.txt_給与支給5)
        Me.con_給与.Controls.Add(Me.txt_給与支給6)
        Me.con_給与.Controls.Add(Me.txt_給与支給7)
        Me.con_給与.Controls.Add(Me.txt_給与支給8)
        Me.con_給与.Controls.Add(Me.txt_給与支給9)
        Me.con_給与.Controls.Add(Me.txt_給与支給10)
        Me.con_給与.Controls.Add(Me.txt_給与支給11)
        Me.con_給与.Controls.Add(Me.txt_給与支給12)
        Me.con_給与.Controls.Add(Me.txt_給与支給13)
        Me.con_給与.Location = New System.Drawing.Point(12, 39)
        Me.con_給与.Name = "con_給与"
        Me.con_給与.Size = New System.Drawing.Size(844, 264)
        Me.con_給与.TabIndex = 0
        '
        'cmb_給与課税20
        '
        Me.cmb_給与課税20.FormattingEnabled = True
        Me.cmb_給与課税20.Items.AddRange(New Object() {"課税", "非課税"})
        Me.cmb_給与課税20.Location = New System.Drawing.Point(752, 94)
        Me.cmb_給与課税20.Name = "cmb_給与課税20"
        Me.cmb_給与課税20.Size = New System.Drawing.Size(72, 20)
        Me.cmb_給与課税20.TabIndex = 62
        Me.cmb_給与課税20.Visible = False
        '
        'cmb_給与課税19
        '
        Me.cmb_給与課税19.FormattingEnabled = True
        Me.cmb_給与課税19.Items.AddRange(New Object() {"課税", "非課税"})
        Me.cmb_給与課税19.Location = New System.Drawing.Point(672, 94)
        Me.cmb_給与課税19.Name = "cmb_給与課税19"
        Me.cmb_給与課税19.Size = New System.Drawing.Size(72, 20)
        Me.cmb_給与課税19.TabIndex = 61
        Me.cmb_給与課税19.Visible = False
        '
        'cmb_給与課税18
        '
        Me.cmb_給与課税18.FormattingEnabled = True
        Me.cmb_給与課税18.Items.AddRange(New Object() {"課税", "非課税"})
        Me.cmb_給与課税18.Location = New System.Drawing.Point(592, 94)
        Me.cmb_給与課税18.Name = "cmb_給与課税18"
        Me.cmb_給与課税18.Size = New System.Drawing.Size(72, 20)
        Me.cmb_給与課税18.TabIndex = 60
        Me.cmb_給与課税18.Visible = False
        '
        'cmb_給与課税17
        '
        Me.cmb_給与課税17.FormattingEnabled = True
        Me.cmb_給与課税17.Items.AddRange(New Object() {"課税", "非課税"})
        Me.cmb_給与課税17.Location = New System.Drawing.Point(512, 94)
        Me.cmb_給与課税17.Name = "cmb_給与課税17"
        Me.cmb_給与課税17.Size = New System.Drawing.Size(72, 20)
        Me.cmb_給与課税17.TabIndex = 59
        Me.cmb_給与課税17.Visible = False
        '
        'cmb_給与課税16
        '
        Me.cmb_給与課税16.FormattingEnabled = True
        Me.cmb_給与課税16.Items.AddRange(New Object() {"課税", "非課税"})
        Me.cmb_給与課税16.Location = New System.Drawing.Point(432, 94)
        Me.cmb_給与課税16.Name = "cmb_給与課税16"
        Me.cmb_給与課税16.Size = New System.Drawing.Size(72, 20)
        Me.cmb_給与課税16.TabIndex = 58
        '
        'cmb_給与課税15
        '
        Me.cmb_給与課税15.FormattingEnabled = True
        Me.cmb_給与課税15.Items.AddRange(New Object() {"課税", "非課税"})
        Me.cmb_給与課税15.Location = New System.Drawing.Point(352, 94)
        Me.cmb_給与課税15.Name = "cmb_給与課税15"
        Me.cmb_給与課税15.Size = New System.Drawing.Size(72, 20)
        Me.cmb_給与課税15.TabIndex = 57
        '
        'cmb_給与課税14
        '
        Me.cmb_給与課税14.FormattingEnabled = True
        Me.cmb_給与課税14.Items.AddRange(New Object() {"課税", "非課税"})
        Me.cmb_給与課税14.Location = New System.Drawing.Point(272, 94)
        Me.cmb_給与課税14.Name = "cmb_給与課税14"
        Me.cmb_給与課税14.Size = New System.Drawing.Size(72, 20)
        Me.cmb_給与課税14.TabIndex = 56
        '
        'cmb_給与課税13
        '
        Me.cmb_給与課税13.FormattingEnabled = True
        Me.cmb_給与課税13.Items.AddRange(New Object() {"課税", "非課税"})
        Me.cmb_給与課税13.Location = New System.Drawing.Point(192, 94)
        Me.cmb_給与課税13.Name = "cmb_給与課税13"
        Me.cmb_給与課税13.Size = New System.Drawing.Size(72, 20)
        Me.cmb_給与課税13.TabIndex = 55
        '
        'cmb_給与課税12
        '
        Me.cmb_給与課税12.FormattingEnabled = True
        Me.cmb_給与課税12.Items.AddRange(New Object() {"課税", "非課税"})
        Me.cmb_給与課税12.Location = New System.Drawing.Point(112, 94)
        Me.cmb_給与課税12.Name = "cmb_給与課税12"
        Me.cmb_給与課税12.Size = New System.Drawing.Size(72, 20)
        Me.cmb_給与課税12.TabIndex = 54
        '
        'cmb_給与課税11
        '
        Me.cmb_給与課税11.FormattingEnabled = True
        Me.cmb_給与課税11.Items.AddRange(New Object() {"課税", "非課税"})
        Me.cmb_給与課税11.Location = New System.Drawing.Point(32, 94)
        Me.cmb_給与課税11.Name = "cmb_給与課税11"
        Me.cmb_給与課税11.Size = New System.Drawing.Size(72, 20)
        Me.cmb_給与課税11.TabIndex = 53
        '
        'cmb_給与課税10
        '
        Me.cmb_給与課税10.FormattingEnabled = True
        Me.cmb_給与課税10.Items.AddRange(New Object() {"課税", "非課税"})
        Me.cmb_給与課税10.Location = New System.Drawing.Point(752, 30)
        Me.cmb_給与課税10.Name = "cmb_給与課税10"
        Me.cmb_給与課税10.Size = New System.Drawing.Size(72, 20)
        Me.cmb_給与課税10.TabIndex = 52
        '
        'cmb_給与課税9
        '
        Me.cmb_給与課税9.FormattingEnabled = True
        Me.cmb_給与課税9.Items.AddRange(New Object() {"課税", "非課税"})
        Me.cmb_給与課税9.Location = New System.Drawing.Point(672, 30)
        Me.cmb_給与課税9.Name = "cmb_給与課税9"
        Me.cmb_給与課税9.Size = New System.Drawing.Size(72, 20)
        Me.cmb_給与課税9.TabIndex = 51
        '
        'cmb_給与課税8
        '
        Me.cmb_給与課税8.FormattingEnabled = True
        Me.cmb_給与課税8.Items.AddRange(New Object() {"課税", "非課税"})
        Me.cmb_給与課税8.Location = New System.Drawing.Point(592, 30)
        Me.cmb_給与課税8.Name = "cmb_給与課税8"
        Me.cmb_給与課税8.Size = New System.Drawing.Size(72, 20)
        Me.cmb_給与課税8.TabIndex = 50
        '
        'cmb_給与課税7
        '
        Me.cmb_給与課税7.FormattingEnabled = True
        Me.cmb_給与課税7.Items.AddRange(New Object() {"課税", "非課税"})
        Me.cmb_給与課税7.Location = New System.Drawing.Point(512, 30)
        Me.cmb_給与課税7.Name = "cmb_給与課税7"
        Me.cmb_給与課税7.Size = New System.Drawing.Size(72, 20)
        Me.cmb_給与課税7.TabIndex = 49
        '
        'cmb_給与課税6
        '
        Me.cmb_給与課税6.FormattingEnabled = True
        Me.cmb_給与課税6.Items.AddRange(New Object() {"課税", "非課税"})
        Me.cmb_給与課税6.Location = New System.Drawing.Point(432, 30)
        Me.cmb_給与課税6.Name = "cmb_給与課税6"
        Me.cmb_給与課税6.Size = New System.Drawing.Size(72, 20)
        Me.cmb_給与課税6.TabIndex = 48
        '
        'cmb_給与課税5
        '
        Me.cmb_給与課税5.FormattingEnabled = True
        Me.cmb_給与課税5.Items.AddRange(New Object() {"課税", "非課税"})
        Me.cmb_給与課税5.Location = New System.Drawing.Point(352, 30)
        Me.cmb_給与課税5.Name = "cmb_給与課税5"
        Me.cmb_給与課税5.Size = New System.Drawing.Size(72, 20)
        Me.cmb_給与課税5.TabIndex = 47
        '
        'cmb_給与課税4
        '
        Me.cmb_給与課税4.FormattingEnabled = True
        Me.cmb_給与課税4.Items.AddRange(New Object() {"課税", "非課税"})
        Me.cmb_給与課税4.Location = New System.Drawing.Point(272, 30)
        Me.cmb_給与課税4.Name = "cmb_給与課税4"
        Me.cmb_給与課税4.Size = New System.Drawing.Size(72, 20)
        Me.cmb_給与課税4.TabIndex = 46
        Me.cmb_給与課税4.Visible = False
        '
        'cmb_給与課税3
        '
        Me.cmb_給与課税3.FormattingEnabled = True
        Me.cmb_給与課税3.Items.AddRange(New Object() {"課税", "非課税"})
        Me.cmb_給与課税3.Location = New System.Drawing.Point(192, 30)
        Me.cmb_給与課税3.Name = "cmb_給与課税3"
        Me.cmb_給与課税3.Size = New System.Drawing.Size(72, 20)
        Me.cmb_給与課税3.TabIndex = 45
        Me.cmb_給与課税3.Visible = False
        '
        'cmb_給与課税2
        '
        Me.cmb_給与課税2.FormattingEnabled = True
        Me.cmb_給与課税2.Items.AddRange(New Object() {"課税", "非課税"})
        Me.cmb_給与課税2.Location = New System.Drawing.Point(112, 30)
        Me.cmb_給与課税2.Name = "cmb_給与課税2"
        Me.cmb_給与課税2.Size = New System.Drawing.Size(72, 20)
        Me.cmb_給与課税2.TabIndex = 44
        Me.cmb_給与課税2.Visible = False
        '
        'cmb_給与課税1
        '
        Me.cmb_給与課税1.FormattingEnabled = True
        Me.cmb_給与課税1.Items.AddRange(New Object() {"課税", "非課税"})
        Me.cmb_給与課税1.Location = New System.Drawing.Point(32, 30)
        Me.cmb_給与課税1.Name = "cmb_給与課税1"
        Me.cmb_給与課税1.Size = New System.Drawing.Size(72, 20)
        Me.cmb_給与課税1.TabIndex = 43
        Me.cmb_給与課税1.Visible = False
        '
        'txt_給与支給4
        '
        Me.txt_給与支給4.BackColor = System.Drawing.Color.Transparent
        Me.txt_給与支給4.ForeColor = System.Drawing.Color.Blue
        Me.txt_給与支給4.Location = New System.Drawing.Point(271, 8)
        Me.txt_給与支給4.Name = "txt_給与支給4"
        Me.txt_給与支給4.Size = New System.Drawing.Size(70, 14)
        Me.txt_給与支給4.TabIndex = 42
        Me.txt_給与支給4.Text = "Label3"
        Me.txt_給与支給4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_給与支給20
        '
        Me.txt_給与支給20.BackColor = System.Drawing.Color.Transparent
        Me.txt_給与支給20.ForeColor = System.Drawing.Color.Blue
        Me.txt_給与支給20.Location = New System.Drawing.Point(750, 72)
        Me.txt_給与支給20.Name = "txt_給与支給20"
        Me.txt_給与支給20.Size = New System.Drawing.Size(78, 14)
        Me.txt_給与支給20.TabIndex = 41
        Me.txt_給与支給20.Text = "非課税通勤費"
        Me.txt_給与支給20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_給与支給19
        '
        Me.txt_給与支給19.BackColor = System.Drawing.Color.Transparent
        Me.txt_給与支給19.ForeColor = System.Drawing.Color.Blue
        Me.txt_給与支給19.Location = New System.Drawing.Point(675, 72)
        Me.txt_給与支給19.Name = "txt_給与支給19"
        Me.txt_給与支給19.Size = New System.Drawing.Size(70, 14)
        Me.txt_給与支給19.TabIndex = 40
        Me.txt_給与支給19.Text = "課税通勤費"
        Me.txt_給与支給19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_給与支給18
        '
        Me.txt_給与支給18.BackColor = System.Drawing.Color.Transparent
        Me.txt_給与支給18.ForeColor = System.Drawing.Color.Blue
        Me.txt_給与支給18.Location = New System.Drawing.Point(595, 72)
        Me.txt_給与支給18.Name = "txt_給与支給18"
        Me.txt_給与支給18.Size = New System.Drawing.Size(70, 14)
        Me.txt_給与支給18.TabIndex = 39
        Me.txt_給与支給18.Text = "勤怠控除"
        Me.txt_給与支給18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_給与支給17
        '
        Me.txt_給与支給17.BackColor = System.Drawing.Color.Transparent
        Me.txt_給与支給17.ForeColor = System.Drawing.Color.Blue
        Me.txt_給与支給17.Location = New System.Drawing.Point(511, 72)
        Me.txt_給与支給17.Name = "txt_給与支給17"
        Me.txt_給与支給17.Size = New System.Drawing.Size(78, 14)
        Me.txt_給与支給17.TabIndex = 38
        Me.txt_給与支給17.Text = "出張時交通費"
        Me.txt_給与支給17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_給与支給3
        '
        Me.txt_給与支給3.BackColor = System.Drawing.Color.Transparent
        Me.txt_給与支給3.ForeColor = System.Drawing.Color.Blue
        Me.txt_給与支給3.Location = New System.Drawing.Point(195, 8)
        Me.txt_給与支給3.Name = "txt_給与支給3"
        Me.txt_給与支給3.Size = New System.Drawing.Size(70, 14)
        Me.txt_給与支給3.TabIndex = 37
        Me.txt_給与支給3.Text = "Label3"
        Me.txt_給与支給3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_給与支給2
        '
        Me.txt_給与支給2.BackColor = System.Drawing.Color.Transparent
        Me.txt_給与支給2.ForeColor = System.Drawing.Color.Blue
        Me.txt_給与支給2.Location = New System.Drawing.Point(115, 8)
        Me.txt_給与支給2.Name = "txt_給与支給2"
        Me.txt_給与支給2.Size = New System.Drawing.Size(70, 14)
        Me.txt_給与支給2.TabIndex = 36
        Me.txt_給与支給2.Text = "Label3"
        Me.txt_給与支給2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_給与控除20
        '
        Me.con_給与.SetBevelEffect(Me.txt_給与控除20, New GrapeCity.Win.Containers.BevelEffect(System.Drawing.Color.Blue, New GrapeCity.Win.Common.Margins(1, 1, 1, 1), New GrapeCity.Win.Common.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), New GrapeCity.Win.Common.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), 0, System.Windows.Forms.BorderStyle.Fixed3D, System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer)), 0, 35, System.Drawing.SystemColors.ControlDark))
        Me.txt_給与控除20.ExitOnLastChar = True
        Me.txt_給与控除20.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.txt_給与控除20.HighlightText = True
        Me.txt_給与控除20.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_給与控除20.Location = New System.Drawing.Point(751, 196)
        Me.txt_給与控除20.MaxLength = 7
        Me.txt_給与控除20.Name = "txt_給与控除20"
        Me.txt_給与控除20.Size = New System.Drawing.Size(73, 21)
        Me.txt_給与控除20.TabIndex = 30
        Me.txt_給与控除20.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_給与控除20.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        '
        'txt_給与控除19
        '
        Me.con_給与.SetBevelEffect(Me.txt_給与控除19, New GrapeCity.Win.Containers.BevelEffect(System.Drawing.Color.Blue, New GrapeCity.Win.Common.Margins(1, 1, 1, 1), New GrapeCity.Win.Common.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), New GrapeCity.Win.Common.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), 0, System.Windows.Forms.BorderStyle.Fixed3D, System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer)), 0, 35, System.Drawing.SystemColors.ControlDark))
        Me.txt_給与控除19.ExitOnLastChar = True
        Me.txt_給与控除19.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.txt_給与控除19.HighlightText = True
        Me.txt_給与控除19.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_給与控除19.Location = New System.Drawing.Point(672, 196)
        Me.txt_給与控除19.MaxLength = 7
        Me.txt_給与控除19.Name = "txt_給与控除19"
        Me.txt_給与控除19.Size = New System.Drawing.Size(73, 21)
        Me.txt_給与控除19.TabIndex = 29
        Me.txt_給与控除19.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_給与控除19.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        '
        'txt_給与控除8
        '
        Me.txt_給与控除8.BackColor = System.Drawing.Color.Transparent
        Me.txt_給与控除8.ForeColor = System.Drawing.Color.Blue
        Me.txt_給与控除8.Location = New System.Drawing.Point(595, 136)
        Me.txt_給与控除8.Name = "txt_給与控除8"
        Me.txt_給与控除8.Size = New System.Drawing.Size(70, 14)
        Me.txt_給与控除8.TabIndex = 35
        Me.txt_給与控除8.Text = "Label3"
        Me.txt_給与控除8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_給与控除7
        '
        Me.txt_給与控除7.BackColor = System.Drawing.Color.Transparent
        Me.txt_給与控除7.ForeColor = System.Drawing.Color.Blue
        Me.txt_給与控除7.Location = New System.Drawing.Point(515, 136)
        Me.txt_給与控除7.Name = "txt_給与控除7"
        Me.txt_給与控除7.Size = New System.Drawing.Size(70, 14)
        Me.txt_給与控除7.TabIndex = 34
        Me.txt_給与控除7.Text = "Label3"
        Me.txt_給与控除7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_給与控除6
        '
        Me.txt_給与控除6.BackColor = System.Drawing.Color.Transparent
        Me.txt_給与控除6.ForeColor = System.Drawing.Color.Blue
        Me.txt_給与控除6.Location = New System.Drawing.Point(436, 136)
        Me.txt_給与控除6.Name = "txt_給与控除6"
        Me.txt_給与控除6.Size = New System.Drawing.Size(70, 14)
        Me.txt_給与控除6.TabIndex = 33
        Me.txt_給与控除6.Text = "Label3"
        Me.txt_給与控除6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_給与控除4
        '
        Me.txt_給与控除4.BackColor = System.Drawing.Color.Transparent
        Me.txt_給与控除4.ForeColor = System.Drawing.Color.Blue
        Me.txt_給与控除4.Location = New System.Drawing.Point(275, 134)
        Me.txt_給与控除4.Name = "txt_給与控除4"
        Me.txt_給与控除4.Size = New System.Drawing.Size(70, 14)
        Me.txt_給与控除4.TabIndex = 32
        Me.txt_給与控除4.Text = "Label3"
        Me.txt_給与控除4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_給与控除3
        '
        Me.txt_給与控除3.BackColor = System.Drawing.Color.Transparent
        Me.txt_給与控除3.ForeColor = System.Drawing.Color.Blue
        Me.txt_給与控除3.Location = New System.Drawing.Point(195, 134)
        Me.txt_給与控除3.Name = "txt_給与控除3"
        Me.txt_給与控除3.Size = New System.Drawing.Size(70, 14)
        Me.txt_給与控除3.TabIndex = 31
        Me.txt_給与控除3.Text = "Label3"
        Me.txt_給与控除3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_給与控除5
        '
        Me.txt_給与控除5.BackColor = System.Drawing.Color.Transparent
        Me.txt_給与控除5.ForeColor = System.Drawing.Color.Blue
        Me.txt_給与控除5.Location = New System.Drawing.Point(355, 136)
        Me.txt_給与控除5.Name = "txt_給与控除5"
        Me.txt_給与控除5.Size = New System.Drawing.Size(70, 14)
        Me.txt_給与控除5.TabIndex = 30
        Me.txt_給与控除5.Text = "Label3"
        Me.txt_給与控除5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_給与控除2
        '
        Me.txt_給与控除2.BackColor = System.Drawing.Color.Transparent
        Me.txt_給与控除2.ForeColor = System.Drawing.Color.Blue
        Me.txt_給与控除2.Location = New System.Drawing.Point(115, 136)
        Me.txt_給与控除2.Name = "txt_給与控除2"
        Me.txt_給与控除2.Size = New System.Drawing.Size(70, 14)
        Me.txt_給与控除2.TabIndex = 29
        Me.txt_給与控除2.Text = "Label3"
        Me.txt_給与控除2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_給与控除1
        '
        Me.txt_給与控除1.BackColor = System.Drawing.Color.Transparent
        Me.txt_給与控除1.ForeColor = System.Drawing.Color.Blue
        Me.txt_給与控除1.Location = New System.Drawing.Point(34, 136)
        Me.txt_給与控除1.Name = "txt_給与控除1"
        Me.txt_給与控除1.Size = New System.Drawing.Size(70, 14)
        Me.txt_給与控除1.TabIndex = 23
        Me.txt_給与控除1.Text = "Label3"
        Me.txt_給与控除1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_給与控除10
        '
        Me.con_給与.SetBevelEffect(Me.txt_給与控除10, New GrapeCity.Win.Containers.BevelEffect(System.Drawing.Color.Blue, New GrapeCity.Win.Common.Margins(1, 1, 1, 1), New GrapeCity.Win.Common.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), New GrapeCity.Win.Common.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), 0, System.Windows.Forms.BorderStyle.Fixed3D, System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer)), 0, 35, System.Drawing.SystemColors.ControlDark))
        Me.txt_給与控除10.ExitOnLastChar = True
        Me.txt_給与控除10.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.txt_給与控除10.HighlightText = True
        Me.txt_給与控除10.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_給与控除10.Location = New System.Drawing.Point(752, 132)
        Me.txt_給与控除10.MaxLength = 7
        Me.txt_給与控除10.Name = "txt_給与控除10"
        Me.txt_給与控除10.Size = New System.Drawing.Size(73, 21)
        Me.txt_給与控除10.TabIndex = 20
        Me.txt_給与控除10.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_給与控除10.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        '
        'txt_給与控除14
        '
        Me.con_給与.SetBevelEffect(Me.txt_給与控除14, New GrapeCity.Win.Containers.BevelEffect(System.Drawing.Color.Blue, New GrapeCity.Win.Common.Margins(1, 1, 1, 1), New GrapeCity.Win.Common.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), New GrapeCity.Win.Common.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), 0, System.Windows.Forms.BorderStyle.Fixed3D, System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer)), 0, 35, System.Drawing.SystemColors.ControlDark))
        Me.txt_給与控除14.ExitOnLastChar = True
        Me.txt_給与控除14.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.txt_給与控除14.HighlightText = True
        Me.txt_給与控除14.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_給与控除14.Location = New System.Drawing.Point(272, 196)
        Me.txt_給与控除14.MaxLength = 7
        Me.txt_給与控除14.Name = "txt_給与控除14"
        Me.txt_給与控除14.Size = New System.Drawing.Size(73, 21)
        Me.txt_給与控除14.TabIndex = 24
        Me.txt_給与控除14.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_給与控除14.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        '
        'txt_給与控除15
        '
        Me.con_給与.SetBevelEffect(Me.txt_給与控除15, New GrapeCity.Win.Containers.BevelEffect(System.Drawing.Color.Blue, New GrapeCity.Win.Common.Margins(1, 1, 1, 1), New GrapeCity.Win.Common.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), New GrapeCity.Win.Common.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), 0, System.Windows.Forms.BorderStyle.Fixed3D, System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer)), 0, 35, System.Drawing.SystemColors.ControlDark))
        Me.txt_給与控除15.ExitOnLastChar = True
        Me.txt_給与控除15.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.txt_給与控除15.HighlightText = True
        Me.txt_給与控除15.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_給与控除15.Location = New System.Drawing.Point(352, 196)
        Me.txt_給与控除15.MaxLength = 7
        Me.txt_給与控除15.Name = "txt_給与控除15"
        Me.txt_給与控除15.Size = New System.Drawing.Size(73, 21)
        Me.txt_給与控除15.TabIndex = 25
        Me.txt_給与控除15.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_給与控除15.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        '
        'txt_給与控除16
        '
        Me.con_給与.SetBevelEffect(Me.txt_給与控除16, New GrapeCity.Win.Containers.BevelEffect(System.Drawing.Color.Blue, New GrapeCity.Win.Common.Margins(1, 1, 1, 1), New GrapeCity.Win.Common.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), New GrapeCity.Win.Common.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), 0, System.Windows.Forms.BorderStyle.Fixed3D, System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer)), 0, 35, System.Drawing.SystemColors.ControlDark))
        Me.txt_給与控除16.ExitOnLastChar = True
        Me.txt_給与控除16.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.txt_給与控除16.HighlightText = True
        Me.txt_給与控除16.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_給与控除16.Location = New System.Drawing.Point(432, 196)
        Me.txt_給与控除16.MaxLength = 7
        Me.txt_給与控除16.Name = "txt_給与控除16"
        Me.txt_給与控除16.Size = New System.Drawing.Size(73, 21)
        Me.txt_給与控除16.TabIndex = 26
        Me.txt_給与控除16.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_給与控除16.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        '
        'txt_給与控除17
        '
        Me.con_給与.SetBevelEffect(Me.txt_給与控除17, New GrapeCity.Win.Containers.BevelEffect(System.Drawing.Color.Blue, New GrapeCity.Win.Common.Margins(1, 1, 1, 1), New GrapeCity.Win.Common.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), New GrapeCity.Win.Common.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), 0, System.Windows.Forms.BorderStyle.Fixed3D, System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer)), 0, 35, System.Drawing.SystemColors.ControlDark))
        Me.txt_給与控除17.ExitOnLastChar = True
        Me.txt_給与控除17.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.txt_給与控除17.HighlightText = True
        Me.txt_給与控除17.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_給与控除17.Location = New System.Drawing.Point(512, 196)
        Me.txt_給与控除17.MaxLength = 7
        Me.txt_給与控除17.Name = "txt_給与控除17"
        Me.txt_給与控除17.Size = New System.Drawing.Size(73, 21)
        Me.txt_給与控除17.TabIndex = 27
        Me.txt_給与控除17.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_給与控除17.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        '
        'txt_給与控除18
        '
        Me.con_給与.SetBevelEffect(Me.txt_給与控除18, New GrapeCity.Win.Containers.BevelEffect(System.Drawing.Color.Blue, New GrapeCity.Win.Common.Margins(1, 1, 1, 1), New GrapeCity.Win.Common.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), New GrapeCity.Win.Common.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), 0, System.Windows.Forms.BorderStyle.Fixed3D, System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer)), 0, 35, System.Drawing.SystemColors.ControlDark))
        Me.txt_給与控除18.ExitOnLastChar = True
        Me.txt_給与控除18.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.txt_給与控除18.HighlightText = True
        Me.txt_給与控除18.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_給与控除18.Location = New System.Drawing.Point(592, 196)
        Me.txt_給与控除18.MaxLength = 7
        Me.txt_給与控除18.Name = "txt_給与控除18"
        Me.txt_給与控除18.Size = New System.Drawing.Size(73, 21)
        Me.txt_給与控除18.TabIndex = 28
        Me.txt_給与控除18.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_給与控除18.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        '
        'txt_給与控除9
        '
        Me.con_給与.SetBevelEffect(Me.txt_給与控除9, New GrapeCity.Win.Containers.BevelEffect(System.Drawing.Color.Blue, New GrapeCity.Win.Common.Margins(1, 1, 1, 1), New GrapeCity.Win.Common.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), New GrapeCity.Win.Common.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), 0, System.Windows.Forms.BorderStyle.Fixed3D, System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer)), 0, 35, System.Drawing.SystemColors.ControlDark))
        Me.txt_給与控除9.ExitOnLastChar = True
        Me.txt_給与控除9.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.txt_給与控除9.HighlightText = True
        Me.txt_給与控除9.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_給与控除9.Location = New System.Drawing.Point(673, 132)
        Me.txt_給与控除9.MaxLength = 7
        Me.txt_給与控除9.Name = "txt_給与控除9"
        Me.txt_給与控除9.Size = New System.Drawing.Size(73, 21)
        Me.txt_給与控除9.TabIndex = 19
        Me.txt_給与控除9.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_給与控除9.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        '
        'txt_給与控除11
        '
        Me.con_給与.SetBevelEffect(Me.txt_給与控除11, New GrapeCity.Win.Containers.BevelEffect(System.Drawing.Color.Blue, New GrapeCity.Win.Common.Margins(1, 1, 1, 1), New GrapeCity.Win.Common.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), New GrapeCity.Win.Common.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), 0, System.Windows.Forms.BorderStyle.Fixed3D, System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer)), 0, 35, System.Drawing.SystemColors.ControlDark))
        Me.txt_給与控除11.ExitOnLastChar = True
        Me.txt_給与控除11.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.txt_給与控除11.HighlightText = True
        Me.txt_給与控除11.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_給与控除11.Location = New System.Drawing.Point(32, 196)
        Me.txt_給与控除11.MaxLength = 7
        Me.txt_給与控除11.Name = "txt_給与控除11"
        Me.txt_給与控除11.Size = New System.Drawing.Size(73, 21)
        Me.txt_給与控除11.TabIndex = 21
        Me.txt_給与控除11.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_給与控除11.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        '
        'txt_給与控除12
        '
        Me.con_給与.SetBevelEffect(Me.txt_給与控除12, New GrapeCity.Win.Containers.BevelEffect(System.Drawing.Color.Blue, New GrapeCity.Win.Common.Margins(1, 1, 1, 1), New GrapeCity.Win.Common.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), New GrapeCity.Win.Common.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), 0, System.Windows.Forms.BorderStyle.Fixed3D, System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer)), 0, 35, System.Drawing.SystemColors.ControlDark))
        Me.txt_給与控除12.ExitOnLastChar = True
        Me.txt_給与控除12.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.txt_給与控除12.HighlightText = True
        Me.txt_給与控除12.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_給与控除12.Location = New System.Drawing.Point(112, 196)
        Me.txt_給与控除12.MaxLength = 7
        Me.txt_給与控除12.Name = "txt_給与控除12"
        Me.txt_給与控除12.Size = New System.Drawing.Size(73, 21)
        Me.txt_給与控除12.TabIndex = 22
        Me.txt_給与控除12.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_給与控除12.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        '
        'txt_給与控除13
        '
        Me.con_給与.SetBevelEffect(Me.txt_給与控除13, New GrapeCity.Win.Containers.BevelEffect(System.Drawing.Color.Blue, New GrapeCity.Win.Common.Margins(1, 1, 1, 1), New GrapeCity.Win.Common.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), New GrapeCity.Win.Common.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), 0, System.Windows.Forms.BorderStyle.Fixed3D, System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer)), 0, 35, System.Drawing.SystemColors.ControlDark))
        Me.txt_給与控除13.ExitOnLastChar = True
        Me.txt_給与控除13.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.txt_給与控除13.HighlightText = True
        Me.txt_給与控除13.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_給与控除13.Location = New System.Drawing.Point(192, 196)
        Me.txt_給与控除13.MaxLength = 7
        Me.txt_給与控除13.Name = "txt_給与控除13"
        Me.txt_給与控除13.Size = New System.Drawing.Size(73, 21)
        Me.txt_給与控除13.TabIndex = 23
        Me.txt_給与控除13.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_給与控除13.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        '
        'txt_給与支給14
        '
        Me.con_給与.SetBevelEffect(Me.txt_給与支給14, New GrapeCity.Win.Containers.BevelEffect(System.Drawing.Color.Blue, New GrapeCity.Win.Common.Margins(1, 1, 1, 1), New GrapeCity.Win.Common.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), New GrapeCity.Win.Common.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), 0, System.Windows.Forms.BorderStyle.Fixed3D, System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer)), 0, 35, System.Drawing.SystemColors.ControlDark))
        Me.txt_給与支給14.ExitOnLastChar = True
        Me.txt_給与支給14.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.txt_給与支給14.HighlightText = True
        Me.txt_給与支給14.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_給与支給14.Location = New System.Drawing.Point(272, 69)
        Me.txt_給与支給14.MaxLength = 7
        Me.txt_給与支給14.Name = "txt_給与支給14"
        Me.txt_給与支給14.Size = New System.Drawing.Size(73, 21)
        Me.txt_給与支給14.TabIndex = 12
        Me.txt_給与支給14.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_給与支給14.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        '
        'txt_給与支給15
        '
        Me.con_給与.SetBevelEffect(Me.txt_給与支給15, New GrapeCity.Win.Containers.BevelEffect(System.Drawing.Color.Blue, New GrapeCity.Win.Common.Margins(1, 1, 1, 1), New GrapeCity.Win.Common.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), New GrapeCity.Win.Common.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), 0, System.Windows.Forms.BorderStyle.Fixed3D, System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer)), 0, 35, System.Drawing.SystemColors.ControlDark))
        Me.txt_給与支給15.ExitOnLastChar = True
        Me.txt_給与支給15.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.txt_給与支給15.HighlightText = True
        Me.txt_給与支給15.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_給与支給15.Location = New System.Drawing.Point(352, 69)
        Me.txt_給与支給15.MaxLength = 7
        Me.txt_給与支給15.Name = "txt_給与支給15"
        Me.txt_給与支給15.Size = New System.Drawing.Size(73, 21)
        Me.txt_給与支給15.TabIndex = 13
        Me.txt_給与支給15.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_給与支給15.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        '
        'txt_給与支給16
        '
        Me.con_給与.SetBevelEffect(Me.txt_給与支給16, New GrapeCity.Win.Containers.BevelEffect(System.Drawing.Color.Blue, New GrapeCity.Win.Common.Margins(1, 1, 1, 1), New GrapeCity.Win.Common.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), New GrapeCity.Win.Common.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), 0, System.Windows.Forms.BorderStyle.Fixed3D, System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer)), 0, 35, System.Drawing.SystemColors.ControlDark))
        Me.txt_給与支給16.ExitOnLastChar = True
        Me.txt_給与支給16.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.txt_給与支給16.HighlightText = True
        Me.txt_給与支給16.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_給与支給16.Location = New System.Drawing.Point(432, 69)
        Me.txt_給与支給16.MaxLength = 7
        Me.txt_給与支給16.Name = "txt_給与支給16"
        Me.txt_給与支給16.Size = New System.Drawing.Size(73, 21)
        Me.txt_給与支給16.TabIndex = 14
        Me.txt_給与支給16.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_給与支給16.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        '
        'txt_給与支給5
        '
        Me.con_給与.SetBevelEffect(Me.txt_給与支給5, New GrapeCity.Win.Containers.BevelEffect(System.Drawing.Color.Blue, New GrapeCity.Win.Common.Margins(1, 1, 1, 1), New GrapeCity.Win.Common.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), New GrapeCity.Win.Common.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), 0, System.Windows.Forms.BorderStyle.Fixed3D, System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer)), 0, 35, System.Drawing.SystemColors.ControlDark))
        Me.txt_給与支給5.ExitOnLastChar = True
        Me.txt_給与支給5.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.txt_給与支給5.HighlightText = True
        Me.txt_給与支給5.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_給与支給5.Location = New System.Drawing.Point(352, 5)
        Me.txt_給与支給5.MaxLength = 7
        Me.txt_給与支給5.Name = "txt_給与支給5"
        Me.txt_給与支給5.Size = New System.Drawing.Size(73, 21)
        Me.txt_給与支給5.TabIndex = 3
        Me.txt_給与支給5.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_給与支給5.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        '
        'txt_給与支給6
        '
        Me.con_給与.SetBevelEffect(Me.txt_給与支給6, New GrapeCity.Win.Containers.BevelEffect(System.Drawing.Color.Blue, New GrapeCity.Win.Common.Margins(1, 1, 1, 1), New GrapeCity.Win.Common.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), New GrapeCity.Win.Common.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), 0, System.Windows.Forms.BorderStyle.Fixed3D, System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer)), 0, 35, System.Drawing.SystemColors.ControlDark))
        Me.txt_給与支給6.ExitOnLastChar = True
        Me.txt_給与支給6.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.txt_給与支給6.HighlightText = True
        Me.txt_給与支給6.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_給与支給6.Location = New System.Drawing.Point(433, 5)
        Me.txt_給与支給6.MaxLength = 7
        Me.txt_給与支給6.Name = "txt_給与支給6"
        Me.txt_給与支給6.Size = New System.Drawing.Size(73, 21)
        Me.txt_給与支給6.TabIndex = 4
        Me.txt_給与支給6.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_給与支給6.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        '
        'txt_給与支給7
        '
        Me.con_給与.SetBevelEffect(Me.txt_給与支給7, New GrapeCity.Win.Containers.BevelEffect(System.Drawing.Color.Blue, New GrapeCity.Win.Common.Margins(1, 1, 1, 1), New GrapeCity.Win.Common.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), New GrapeCity.Win.Common.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), 0, System.Windows.Forms.BorderStyle.Fixed3D, System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer)), 0, 35, System.Drawing.SystemColors.ControlDark))
        Me.txt_給与支給7.ExitOnLastChar = True
        Me.txt_給与支給7.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.txt_給与支給7.HighlightText = True
        Me.txt_給与支給7.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_給与支給7.Location = New System.Drawing.Point(512, 5)
        Me.txt_給与支給7.MaxLength = 7
        Me.txt_給与支給7.Name = "txt_給与支給7"
        Me.txt_給与支給7.Size = New System.Drawing.Size(73, 21)
        Me.txt_給与支給7.TabIndex = 5
        Me.txt_給与支給7.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_給与支給7.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        '
        'txt_給与支給8
        '
        Me.con_給与.SetBevelEffect(Me.txt_給与支給8, New GrapeCity.Win.Containers.BevelEffect(System.Drawing.Color.Blue, New GrapeCity.Win.Common.Margins(1, 1, 1, 1), New GrapeCity.Win.Common.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), New GrapeCity.Win.Common.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), 0, System.Windows.Forms.BorderStyle.Fixed3D, System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer)), 0, 35, System.Drawing.SystemColors.ControlDark))
        Me.txt_給与支給8.ExitOnLastChar = True
        Me.txt_給与支給8.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.txt_給与支給8.HighlightText = True
        Me.txt_給与支給8.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_給与支給8.Location = New System.Drawing.Point(592, 5)
        Me.txt_給与支給8.MaxLength = 7
        Me.txt_給与支給8.Name = "txt_給与支給8"
        Me.txt_給与支給8.Size = New System.Drawing.Size(73, 21)
        Me.txt_給与支給8.TabIndex = 6
        Me.txt_給与支給8.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_給与支給8.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        '
        'txt_給与支給9
        '
        Me.con_給与.SetBevelEffect(Me.txt_給与支給9, New GrapeCity.Win.Containers.BevelEffect(System.Drawing.Color.Blue, New GrapeCity.Win.Common.Margins(1, 1, 1, 1), New GrapeCity.Win.Common.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), New GrapeCity.Win.Common.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), 0, System.Windows.Forms.BorderStyle.Fixed3D, System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer)), 0, 35, System.Drawing.SystemColors.ControlDark))
        Me.txt_給与支給9.ExitOnLastChar = True
        Me.txt_給与支給9.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.txt_給与支給9.HighlightText = True
        Me.txt_給与支給9.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_給与支給9.Location = New System.Drawing.Point(672, 5)
        Me.txt_給与支給9.MaxLength = 7
        Me.txt_給与支給9.Name = "txt_給与支給9"
        Me.txt_給与支給9.Size = New System.Drawing.Size(73, 21)
        Me.txt_給与支給9.TabIndex = 7
        Me.txt_給与支給9.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_給与支給9.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        '
        'txt_給与支給10
        '
        Me.con_給与.SetBevelEffect(Me.txt_給与支給10, New GrapeCity.Win.Containers.BevelEffect(System.Drawing.Color.Blue, New GrapeCity.Win.Common.Margins(1, 1, 1, 1), New GrapeCity.Win.Common.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), New GrapeCity.Win.Common.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), 0, System.Windows.Forms.BorderStyle.Fixed3D, System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer)), 0, 35, System.Drawing.SystemColors.ControlDark))
        Me.txt_給与支給10.ExitOnLastChar = True
        Me.txt_給与支給10.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.txt_給与支給10.HighlightText = True
        Me.txt_給与支給10.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_給与支給10.Location = New System.Drawing.Point(751, 5)
        Me.txt_給与支給10.MaxLength = 7
        Me.txt_給与支給10.Name = "txt_給与支給10"
        Me.txt_給与支給10.Size = New System.Drawing.Size(73, 21)
        Me.txt_給与支給10.TabIndex = 8
        Me.txt_給与支給10.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_給与支給10.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        '
        'txt_給与支給11
        '
        Me.con_給与.SetBevelEffect(Me.txt_給与支給11, New GrapeCity.Win.Containers.BevelEffect(System.Drawing.Color.Blue, New GrapeCity.Win.Common.Margins(1, 1, 1, 1), New GrapeCity.Win.Common.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), New GrapeCity.Win.Common.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), 0, System.Windows.Forms.BorderStyle.Fixed3D, System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer)), 0, 35, System.Drawing.SystemColors.ControlDark))
        Me.txt_給与支給11.ExitOnLastChar = True
        Me.txt_給与支給11.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.txt_給与支給11.HighlightText = True
        Me.txt_給与支給11.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_給与支給11.Location = New System.Drawing.Point(32, 69)
        Me.txt_給与支給11.MaxLength = 7
        Me.txt_給与支給11.Name = "txt_給与支給11"
        Me.txt_給与支給11.Size = New System.Drawing.Size(73, 21)
        Me.txt_給与支給11.TabIndex = 9
        Me.txt_給与支給11.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_給与支給11.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        '
        'txt_給与支給12
        '
        Me.con_給与.SetBevelEffect(Me.txt_給与支給12, New GrapeCity.Win.Containers.BevelEffect(System.Drawing.Color.Blue, New GrapeCity.Win.Common.Margins(1, 1, 1, 1), New GrapeCity.Win.Common.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), New GrapeCity.Win.Common.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), 0, System.Windows.Forms.BorderStyle.Fixed3D, System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer)), 0, 35, System.Drawing.SystemColors.ControlDark))
        Me.txt_給与支給12.ExitOnLastChar = True
        Me.txt_給与支給12.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.txt_給与支給12.HighlightText = True
        Me.txt_給与支給12.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_給与支給12.Location = New System.Drawing.Point(112, 69)
        Me.txt_給与支給12.MaxLength = 7
        Me.txt_給与支給12.Name = "txt_給与支給12"
        Me.txt_給与支給12.Size = New System.Drawing.Size(73, 21)
        Me.txt_給与支給12.TabIndex = 10
        Me.txt_給与支給12.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_給与支給12.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        '
        'txt_給与支給13
        '
        Me.con_給与.SetBevelEffect(Me.txt_給与支給13, New GrapeCity.Win.Containers.BevelEffect(System.Drawing.Color.Blue, New GrapeCity.Win.Common.Margins(1, 1, 1, 1), New GrapeCity.Win.Common.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), New GrapeCity.Win.Common.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), 0, System.Windows.Forms.BorderStyle.Fixed3D, System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer)), 0, 35, System.Drawing.SystemColors.ControlDark))
        Me.txt_給与支給13.ExitOnLastChar = True
        Me.txt_給与支給13.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.txt_給与支給13.HighlightText = True
        Me.txt_給与支給13.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_給与支給13.Location = New System.Drawing.Point(192, 69)
        Me.txt_給与支給13.MaxLength = 7
        Me.txt_給与支給13.Name = "txt_給与支給13"
        Me.txt_給与支給13.Size = New System.Drawing.Size(73, 21)
        Me.txt_給与支給13.TabIndex = 11
        Me.txt_給与支給13.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_給与支給13.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(9, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(83, 26)
        Me.Label1.TabIndex = 20
        Me.Label1.Text = "給　与"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(9, 315)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(83, 26)
        Me.Label2.TabIndex = 21
        Me.Label2.Text = "賞　与"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'con_賞与
        '
        Me.con_賞与.BackgroundImage = CType(resources.GetObject("con_賞与.BackgroundImage"), System.Drawing.Image)
        Me.con_賞与.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.con_賞与.BevelEffect = New GrapeCity.Win.Containers.BevelEffect(System.Drawing.SystemColors.Control, New GrapeCity.Win.Common.Margins(1, 1, 1, 1), New GrapeCity.Win.Common.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), New GrapeCity.Win.Common.Bevel(System.Drawing.SystemColors.Control, 0, 25, -25), 0, System.Windows.Forms.BorderStyle.Fixed3D, System.Drawing.SystemColors.WindowFrame, 0, 35, System.Drawing.SystemColors.ControlDark)
        Me.con_賞与.Controls.Add(Me.cmb_賞与課税20)
        Me.con_賞与.Controls.Add(Me.Label3)
        Me.con_賞与.Controls.Add(Me.cmb_賞与課税19)
        Me.con_賞与.Controls.Add(Me.txt_賞与控除20)
        Me.con_賞与.Controls.Add(Me.cmb_賞与課税18)
        Me.con_賞与.Controls.Add(Me.txt_賞与控除19)
        Me.con_賞与.Controls.Add(Me.cmb_賞与課税17)
        Me.con_賞与.Controls.Add(Me.txt_賞与控除8)
        Me.con_賞与.Controls.Add(Me.cmb_賞与課税16)
        Me.con_賞与.Controls.Add(Me.txt_賞与控除7)
        Me.con_賞与.Controls.Add(Me.cmb_賞与課税15)
        Me.con_賞与.Controls.Add(Me.txt_賞与控除6)
        Me.con_賞与.Controls.Add(Me.cmb_賞与課税14)
        Me.con_賞与.Controls.Add(Me.txt_賞与控除4)
        Me.con_賞与.Controls.Add(Me.cmb_賞与課税13)
        Me.con_賞与.Controls.Add(Me.txt_賞与控除3)
        Me.con_賞与.Controls.Add(Me.cmb_賞与課税12)
        Me.con_賞与.Controls.Add(Me.txt_賞与控除5)
        Me.con_賞与.Controls.Add(Me.cmb_賞与課税11)
        Me.con_賞与.Controls.Add(Me.txt_賞与控除2)
        Me.con_賞与.Controls.Add(Me.cmb_賞与課税10)
        Me.con_賞与.Controls.Add(Me.txt_賞与控除1)
        Me.con_賞与.Controls.Add(Me.cmb_賞与課税9)
        Me.con_賞与.Controls.Add(Me.txt_賞与控除10)
        Me.con_賞与.Controls.Add(Me.cmb_賞与課税8)
        Me.con_賞与.Controls.Add(Me.txt_賞与控除14)
        Me.con_賞与.Controls.Add(Me.cmb_賞与課税7)
        Me.con_賞与.Controls.Add(Me.txt_賞与控除15)
        Me.con_賞与.Controls.Add(Me.cmb_賞与課税6)
        Me.con_賞与.Controls.Add(Me.txt_賞与控除16)
        Me.con_賞与.Controls.Add(Me.cmb_賞与課税5)
        Me.con_賞与.Controls.Add(Me.txt_賞与控除17)
        Me.con_賞与.Controls.Add(Me.cmb_賞与課税4)
        Me.con_賞与.Controls.Add(Me.txt_賞与控除18)
        Me.con_賞与.Controls.Add(Me.cmb_賞与課税3)
        Me.con_賞与.Controls.Add(Me.txt_賞与控除9)
        Me.con_賞与.Controls.Add(Me.cmb_賞与課税2)
        Me.con_賞与.Controls.Add(Me.cmb_賞与課税1)
        Me.con_賞与.Controls.Add(Me.txt_賞与控除11)
        Me.con_賞与.Controls.Add(Me.txt_賞与控除12)
        Me.con_賞与.Controls.Add(Me.txt_賞与控除13)
        Me.con_賞与.Controls.Add(Me.txt_賞与支給20)
        Me.con_賞与.Controls.Add(Me.txt_賞与支給14)
        Me.con_賞与.Controls.Add(Me.txt_賞与支給15)
        Me.con_賞与.Controls.Add(Me.txt_賞与支給16)
        Me.con_賞与.Controls.Add(Me.txt_賞与支給17)
        Me.con_賞与.Controls.Add(Me.txt_賞与支給18)
        Me.con_賞与.Controls.Add(Me.txt_賞与支給19)
        Me.con_賞与.Controls.Add(Me.txt_賞与支給5)
        Me.con_賞与.Controls.Add(Me.txt_賞与支給6)
        Me.con_賞与.Controls.Add(Me.txt_賞与支給7)
        Me.con_賞与.Controls.Add(Me.txt_賞与支給8)
        Me.con_賞与.Controls.Add(Me.txt_賞与支給9)
        Me.con_賞与.Controls.Add(Me.txt_賞与支給10)
        Me.con_賞与.Controls.Add(Me.txt_賞与支給11)
        Me.con_賞与.Controls.Add(Me.txt_賞与支給12)
        Me.con_賞与.Controls.Add(Me.txt_賞与支給13)
        Me.con_賞与.Controls.Add(Me.txt_賞与支給4)
        Me.con_賞与.Controls.Add(Me.txt_賞与支給3)
        Me.con_賞与.Controls.Add(Me.txt_賞与支給2)
        Me.con_賞与.Location = New System.Drawing.Point(12, 345)
        Me.con_賞与.Name = "con_賞与"
        Me.con_賞与.Size = New System.Drawing.Size(844, 264)
        Me.con_賞与.TabIndex = 1
        '
        'cmb_賞与課税20
        '
        Me.cmb_賞与課税20.FormattingEnabled = True
        Me.cmb_賞与課税20.Items.AddRange(New Object() {"課税", "非課税"})
        Me.cmb_賞与課税20.Location = New System.Drawing.Point(752, 95)
        Me.cmb_賞与課税20.Name = "cmb_賞与課税20"
        Me.cmb_賞与課税20.Size = New System.Drawing.Size(72, 20)
        Me.cmb_賞与課税20.TabIndex = 82
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(34, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(70, 14)
        Me.Label3.TabIndex = 43
        Me.Label3.Text = "賞与"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmb_賞与課税19
        '
        Me.cmb_賞与課税19.FormattingEnabled = True
        Me.cmb_賞与課税19.Items.AddRange(New Object() {"課税", "非課税"})
        Me.cmb_賞与課税19.Location = New System.Drawing.Point(672, 95)
        Me.cmb_賞与課税19.Name = "cmb_賞与課税19"
        Me.cmb_賞与課税19.Size = New System.Drawing.Size(72, 20)
        Me.cmb_賞与課税19.TabIndex = 81
        '
        'txt_賞与控除20
        '
        Me.txt_賞与控除20.ExitOnLastChar = True
        Me.txt_賞与控除20.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.txt_賞与控除20.HighlightText = True
        Me.txt_賞与控除20.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_賞与控除20.Location = New System.Drawing.Point(751, 196)
        Me.txt_賞与控除20.MaxLength = 7
        Me.txt_賞与控除20.Name = "txt_賞与控除20"
        Me.txt_賞与控除20.Size = New System.Drawing.Size(73, 21)
        Me.txt_賞与控除20.TabIndex = 30
        Me.txt_賞与控除20.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_賞与控除20.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        '
        'cmb_賞与課税18
        '
        Me.cmb_賞与課税18.FormattingEnabled = True
        Me.cmb_賞与課税18.Items.AddRange(New Object() {"課税", "非課税"})
        Me.cmb_賞与課税18.Location = New System.Drawing.Point(592, 95)
        Me.cmb_賞与課税18.Name = "cmb_賞与課税18"
        Me.cmb_賞与課税18.Size = New System.Drawing.Size(72, 20)
        Me.cmb_賞与課税18.TabIndex = 80
        '
        'txt_賞与控除19
        '
        Me.txt_賞与控除19.ExitOnLastChar = True
        Me.txt_賞与控除19.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.txt_賞与控除19.HighlightText = True
        Me.txt_賞与控除19.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_賞与控除19.Location = New System.Drawing.Point(672, 196)
        Me.txt_賞与控除19.MaxLength = 7
        Me.txt_賞与控除19.Name = "txt_賞与控除19"
        Me.txt_賞与控除19.Size = New System.Drawing.Size(73, 21)
        Me.txt_賞与控除19.TabIndex = 29
        Me.txt_賞与控除19.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_賞与控除19.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        '
        'cmb_賞与課税17
        '
        Me.cmb_賞与課税17.FormattingEnabled = True
        Me.cmb_賞与課税17.Items.AddRange(New Object() {"課税", "非課税"})
        Me.cmb_賞与課税17.Location = New System.Drawing.Point(512, 95)
        Me.cmb_賞与課税17.Name = "cmb_賞与課税17"
        Me.cmb_賞与課税17.Size = New System.Drawing.Size(72, 20)
        Me.cmb_賞与課税17.TabIndex = 79
        '
        'txt_賞与控除8
        '
        Me.txt_賞与控除8.BackColor = System.Drawing.Color.Transparent
        Me.txt_賞与控除8.ForeColor = System.Drawing.Color.Blue
        Me.txt_賞与控除8.Location = New System.Drawing.Point(595, 136)
        Me.txt_賞与控除8.Name = "txt_賞与控除8"
        Me.txt_賞与控除8.Size = New System.Drawing.Size(70, 14)
        Me.txt_賞与控除8.TabIndex = 55
        Me.txt_賞与控除8.Text = "Label3"
        Me.txt_賞与控除8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmb_賞与課税16
        '
        Me.cmb_賞与課税16.FormattingEnabled = True
        Me.cmb_賞与課税16.Items.AddRange(New Object() {"課税", "非課税"})
        Me.cmb_賞与課税16.Location = New System.Drawing.Point(432, 95)
        Me.cmb_賞与課税16.Name = "cmb_賞与課税16"
        Me.cmb_賞与課税16.Size = New System.Drawing.Size(72, 20)
        Me.cmb_賞与課税16.TabIndex = 78
        '
        'txt_賞与控除7
        '
        Me.txt_賞与控除7.BackColor = System.Drawing.Color.Transparent
        Me.txt_賞与控除7.ForeColor = System.Drawing.Color.Blue
        Me.txt_賞与控除7.Location = New System.Drawing.Point(515, 136)
        Me.txt_賞与控除7.Name = "txt_賞与控除7"
        Me.txt_賞与控除7.Size = New System.Drawing.Size(70, 14)
        Me.txt_賞与控除7.TabIndex = 54
        Me.txt_賞与控除7.Text = "Label3"
        Me.txt_賞与控除7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmb_賞与課税15
        '
        Me.cmb_賞与課税15.FormattingEnabled = True
        Me.cmb_賞与課税15.Items.AddRange(New Object() {"課税", "非課税"})
        Me.cmb_賞与課税15.Location = New System.Drawing.Point(352, 95)
        Me.cmb_賞与課税15.Name = "cmb_賞与課税15"
        Me.cmb_賞与課税15.Size = New System.Drawing.Size(72, 20)
        Me.cmb_賞与課税15.TabIndex = 77
        '
        'txt_賞与控除6
        '
        Me.txt_賞与控除6.BackColor = System.Drawing.Color.Transparent
        Me.txt_賞与控除6.ForeColor = System.Drawing.Color.Blue
        Me.txt_賞与控除6.Location = New System.Drawing.Point(436, 136)
        Me.txt_賞与控除6.Name = "txt_賞与控除6"
        Me.txt_賞与控除6.Size = New System.Drawing.Size(70, 14)
        Me.txt_賞与控除6.TabIndex = 53
        Me.txt_賞与控除6.Text = "Label3"
        Me.txt_賞与控除6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmb_賞与課税14
        '
        Me.cmb_賞与課税14.FormattingEnabled = True
        Me.cmb_賞与課税14.Items.AddRange(New Object() {"課税", "非課税"})
        Me.cmb_賞与課税14.Location = New System.Drawing.Point(272, 95)
        Me.cmb_賞与課税14.Name = "cmb_賞与課税14"
        Me.cmb_賞与課税14.Size = New System.Drawing.Size(72, 20)
        Me.cmb_賞与課税14.TabIndex = 76
        '
        'txt_賞与控除4
        '
        Me.txt_賞与控除4.BackColor = System.Drawing.Color.Transparent
        Me.txt_賞与控除4.ForeColor = System.Drawing.Color.Blue
        Me.txt_賞与控除4.Location = New System.Drawing.Point(275, 134)
        Me.txt_賞与控除4.Name = "txt_賞与控除4"
        Me.txt_賞与控除4.Size = New System.Drawing.Size(70, 14)
        Me.txt_賞与控除4.TabIndex = 52
        Me.txt_賞与控除4.Text = "Label3"
        Me.txt_賞与控除4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmb_賞与課税13
        '
        Me.cmb_賞与課税13.FormattingEnabled = True
        Me.cmb_賞与課税13.Items.AddRange(New Object() {"課税", "非課税"})
        Me.cmb_賞与課税13.Location = New System.Drawing.Point(192, 95)
        Me.cmb_賞与課税13.Name = "cmb_賞与課税13"
        Me.cmb_賞与課税13.Size = New System.Drawing.Size(72, 20)
        Me.cmb_賞与課税13.TabIndex = 75
        '
        'txt_賞与控除3
        '
        Me.txt_賞与控除3.BackColor = System.Drawing.Color.Transparent
        Me.txt_賞与控除3.ForeColor = System.Drawing.Color.Blue
        Me.txt_賞与控除3.Location = New System.Drawing.Point(195, 134)
        Me.txt_賞与控除3.Name = "txt_賞与控除3"
        Me.txt_賞与控除3.Size = New System.Drawing.Size(70, 14)
        Me.txt_賞与控除3.TabIndex = 51
        Me.txt_賞与控除3.Text = "Label3"
        Me.txt_賞与控除3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmb_賞与課税12
        '
        Me.cmb_賞与課税12.FormattingEnabled = True
        Me.cmb_賞与課税12.Items.AddRange(New Object() {"課税", "非課税"})
        Me.cmb_賞与課税12.Location = New System.Drawing.Point(112, 95)
        Me.cmb_賞与課税12.Name = "cmb_賞与課税12"
        Me.cmb_賞与課税12.Size = New System.Drawing.Size(72, 20)
        Me.cmb_賞与課税12.TabIndex = 74
        '
        'txt_賞与控除5
        '
        Me.txt_賞与控除5.BackColor = System.Drawing.Color.Transparent
        Me.txt_賞与控除5.ForeColor = System.Drawing.Color.Blue
        Me.txt_賞与控除5.Location = New System.Drawing.Point(355, 136)
        Me.txt_賞与控除5.Name = "txt_賞与控除5"
        Me.txt_賞与控除5.Size = New System.Drawing.Size(70, 14)
        Me.txt_賞与控除5.TabIndex = 50
        Me.txt_賞与控除5.Text = "Label3"
        Me.txt_賞与控除5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmb_賞与課税11
        '
        Me.cmb_賞与課税11.FormattingEnabled = True
        Me.cmb_賞与課税11.Items.AddRange(New Object() {"課税", "非課税"})
        Me.cmb_賞与課税11.Location = New System.Drawing.Point(32, 95)
        Me.cmb_賞与課税11.Name = "cmb_賞与課税11"
        Me.cmb_賞与課税11.Size = New System.Drawing.Size(72, 20)
        Me.cmb_賞与課税11.TabIndex = 73
        '
        'txt_賞与控除2
        '
        Me.txt_賞与控除2.BackColor = System.Drawing.Color.Transparent
        Me.txt_賞与控除2.ForeColor = System.Drawing.Color.Blue
        Me.txt_賞与控除2.Location = New System.Drawing.Point(115, 136)
        Me.txt_賞与控除2.Name = "txt_賞与控除2"
        Me.txt_賞与控除2.Size = New System.Drawing.Size(70, 14)
        Me.txt_賞与控除2.TabIndex = 49
        Me.txt_賞与控除2.Text = "Label3"
        Me.txt_賞与控除2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmb_賞与課税10
        '
        Me.cmb_賞与課税10.FormattingEnabled = True
        Me.cmb_賞与課税10.Items.AddRange(New Object() {"課税", "非課税"})
        Me.cmb_賞与課税10.Location = New System.Drawing.Point(752, 31)
        Me.cmb_賞与課税10.Name = "cmb_賞与課税10"
        Me.cmb_賞与課税10.Size = New System.Drawing.Size(72, 20)
        Me.cmb_賞与課税10.TabIndex = 72
        '
        'txt_賞与控除1
        '
        Me.txt_賞与控除1.BackColor = System.Drawing.Color.Transparent
        Me.txt_賞与控除1.ForeColor = System.Drawing.Color.Blue
        Me.txt_賞与控除1.Location = New System.Drawing.Point(34, 136)
        Me.txt_賞与控除1.Name = "txt_賞与控除1"
        Me.txt_賞与控除1.Size = New System.Drawing.Size(70, 14)
        Me.txt_賞与控除1.TabIndex = 42
        Me.txt_賞与控除1.Text = "Label3"
        Me.txt_賞与控除1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmb_賞与課税9
        '
        Me.cmb_賞与課税9.FormattingEnabled = True
        Me.cmb_賞与課税9.Items.AddRange(New Object() {"課税", "非課税"})
        Me.cmb_賞与課税9.Location = New System.Drawing.Point(672, 31)
        Me.cmb_賞与課税9.Name = "cmb_賞与課税9"
        Me.cmb_賞与課税9.Size = New System.Drawing.Size(72, 20)
        Me.cmb_賞与課税9.TabIndex = 71
        '
        'txt_賞与控除10
        '
        Me.txt_賞与控除10.ExitOnLastChar = True
        Me.txt_賞与控除10.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.txt_賞与控除10.HighlightText = True
        Me.txt_賞与控除10.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_賞与控除10.Location = New System.Drawing.Point(752, 132)
        Me.txt_賞与控除10.MaxLength = 7
        Me.txt_賞与控除10.Name = "txt_賞与控除10"
        Me.txt_賞与控除10.Size = New System.Drawing.Size(73, 21)
        Me.txt_賞与控除10.TabIndex = 20
        Me.txt_賞与控除10.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_賞与控除10.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        '
        'cmb_賞与課税8
        '
        Me.cmb_賞与課税8.FormattingEnabled = True
        Me.cmb_賞与課税8.Items.AddRange(New Object() {"課税", "非課税"})
        Me.cmb_賞与課税8.Location = New System.Drawing.Point(592, 31)
        Me.cmb_賞与課税8.Name = "cmb_賞与課税8"
        Me.cmb_賞与課税8.Size = New System.Drawing.Size(72, 20)
        Me.cmb_賞与課税8.TabIndex = 70
        '
        'txt_賞与控除14
        '
        Me.txt_賞与控除14.ExitOnLastChar = True
        Me.txt_賞与控除14.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.txt_賞与控除14.HighlightText = True
        Me.txt_賞与控除14.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_賞与控除14.Location = New System.Drawing.Point(272, 196)
        Me.txt_賞与控除14.MaxLength = 7
        Me.txt_賞与控除14.Name = "txt_賞与控除14"
        Me.txt_賞与控除14.Size = New System.Drawing.Size(73, 21)
        Me.txt_賞与控除14.TabIndex = 24
        Me.txt_賞与控除14.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_賞与控除14.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        '
        'cmb_賞与課税7
        '
        Me.cmb_賞与課税7.FormattingEnabled = True
        Me.cmb_賞与課税7.Items.AddRange(New Object() {"課税", "非課税"})
        Me.cmb_賞与課税7.Location = New System.Drawing.Point(512, 31)
        Me.cmb_賞与課税7.Name = "cmb_賞与課税7"
        Me.cmb_賞与課税7.Size = New System.Drawing.Size(72, 20)
        Me.cmb_賞与課税7.TabIndex = 69
        '
        'txt_賞与控除15
        '
        Me.txt_賞与控除15.ExitOnLastChar = True
        Me.txt_賞与控除15.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.txt_賞与控除15.HighlightText = True
        Me.txt_賞与控除15.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_賞与控除15.Location = New System.Drawing.Point(352, 196)
        Me.txt_賞与控除15.MaxLength = 7
        Me.txt_賞与控除15.Name = "txt_賞与控除15"
        Me.txt_賞与控除15.Size = New System.Drawing.Size(73, 21)
        Me.txt_賞与控除15.TabIndex = 25
        Me.txt_賞与控除15.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_賞与控除15.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        '
        'cmb_賞与課税6
        '
        Me.cmb_賞与課税6.FormattingEnabled = True
        Me.cmb_賞与課税6.Items.AddRange(New Object() {"課税", "非課税"})
        Me.cmb_賞与課税6.Location = New System.Drawing.Point(432, 31)
        Me.cmb_賞与課税6.Name = "cmb_賞与課税6"
        Me.cmb_賞与課税6.Size = New System.Drawing.Size(72, 20)
        Me.cmb_賞与課税6.TabIndex = 68
        '
        'txt_賞与控除16
        '
        Me.txt_賞与控除16.ExitOnLastChar = True
        Me.txt_賞与控除16.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.txt_賞与控除16.HighlightText = True
        Me.txt_賞与控除16.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_賞与控除16.Location = New System.Drawing.Point(432, 196)
        Me.txt_賞与控除16.MaxLength = 7
        Me.txt_賞与控除16.Name = "txt_賞与控除16"
        Me.txt_賞与控除16.Size = New System.Drawing.Size(73, 21)
        Me.txt_賞与控除16.TabIndex = 26
        Me.txt_賞与控除16.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_賞与控除16.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        '
        'cmb_賞与課税5
        '
        Me.cmb_賞与課税5.FormattingEnabled = True
        Me.cmb_賞与課税5.Items.AddRange(New Object() {"課税", "非課税"})
        Me.cmb_賞与課税5.Location = New System.Drawing.Point(352, 31)
        Me.cmb_賞与課税5.Name = "cmb_賞与課税5"
        Me.cmb_賞与課税5.Size = New System.Drawing.Size(72, 20)
        Me.cmb_賞与課税5.TabIndex = 67
        '
        'txt_賞与控除17
        '
        Me.txt_賞与控除17.ExitOnLastChar = True
        Me.txt_賞与控除17.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.txt_賞与控除17.HighlightText = True
        Me.txt_賞与控除17.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_賞与控除17.Location = New System.Drawing.Point(512, 196)
        Me.txt_賞与控除17.MaxLength = 7
        Me.txt_賞与控除17.Name = "txt_賞与控除17"
        Me.txt_賞与控除17.Size = New System.Drawing.Size(73, 21)
        Me.txt_賞与控除17.TabIndex = 27
        Me.txt_賞与控除17.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_賞与控除17.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        '
        'cmb_賞与課税4
        '
        Me.cmb_賞与課税4.FormattingEnabled = True
        Me.cmb_賞与課税4.Items.AddRange(New Object() {"課税", "非課税"})
        Me.cmb_賞与課税4.Location = New System.Drawing.Point(272, 31)
        Me.cmb_賞与課税4.Name = "cmb_賞与課税4"
        Me.cmb_賞与課税4.Size = New System.Drawing.Size(72, 20)
        Me.cmb_賞与課税4.TabIndex = 66
        '
        'txt_賞与控除18
        '
        Me.txt_賞与控除18.ExitOnLastChar = True
        Me.txt_賞与控除18.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.txt_賞与控除18.HighlightText = True
        Me.txt_賞与控除18.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_賞与控除18.Location = New System.Drawing.Point(592, 196)
        Me.txt_賞与控除18.MaxLength = 7
        Me.txt_賞与控除18.Name = "txt_賞与控除18"
        Me.txt_賞与控除18.Size = New System.Drawing.Size(73, 21)
        Me.txt_賞与控除18.TabIndex = 28
        Me.txt_賞与控除18.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_賞与控除18.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        '
        'cmb_賞与課税3
        '
        Me.cmb_賞与課税3.FormattingEnabled = True
        Me.cmb_賞与課税3.Items.AddRange(New Object() {"課税", "非課税"})
        Me.cmb_賞与課税3.Location = New System.Drawing.Point(192, 31)
        Me.cmb_賞与課税3.Name = "cmb_賞与課税3"
        Me.cmb_賞与課税3.Size = New System.Drawing.Size(72, 20)
        Me.cmb_賞与課税3.TabIndex = 65
        '
        'txt_賞与控除9
        '
        Me.txt_賞与控除9.ExitOnLastChar = True
        Me.txt_賞与控除9.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.txt_賞与控除9.HighlightText = True
        Me.txt_賞与控除9.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_賞与控除9.Location = New System.Drawing.Point(673, 132)
        Me.txt_賞与控除9.MaxLength = 7
        Me.txt_賞与控除9.Name = "txt_賞与控除9"
        Me.txt_賞与控除9.Size = New System.Drawing.Size(73, 21)
        Me.txt_賞与控除9.TabIndex = 19
        Me.txt_賞与控除9.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_賞与控除9.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        '
        'cmb_賞与課税2
        '
        Me.cmb_賞与課税2.FormattingEnabled = True
        Me.cmb_賞与課税2.Items.AddRange(New Object() {"課税", "非課税"})
        Me.cmb_賞与課税2.Location = New System.Drawing.Point(112, 31)
        Me.cmb_賞与課税2.Name = "cmb_賞与課税2"
        Me.cmb_賞与課税2.Size = New System.Drawing.Size(72, 20)
        Me.cmb_賞与課税2.TabIndex = 64
        '
        'cmb_賞与課税1
        '
        Me.cmb_賞与課税1.FormattingEnabled = True
        Me.cmb_賞与課税1.Items.AddRange(New Object() {"課税", "非課税"})
        Me.cmb_賞与課税1.Location = New System.Drawing.Point(32, 31)
        Me.cmb_賞与課税1.Name = "cmb_賞与課税1"
        Me.cmb_賞与課税1.Size = New System.Drawing.Size(72, 20)
        Me.cmb_賞与課税1.TabIndex = 63
        Me.cmb_賞与課税1.Visible = False
        '
        'txt_賞与控除11
        '
        Me.txt_賞与控除11.ExitOnLastChar = True
        Me.txt_賞与控除11.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.txt_賞与控除11.HighlightText = True
        Me.txt_賞与控除11.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_賞与控除11.Location = New System.Drawing.Point(32, 196)
        Me.txt_賞与控除11.MaxLength = 7
        Me.txt_賞与控除11.Name = "txt_賞与控除11"
        Me.txt_賞与控除11.Size = New System.Drawing.Size(73, 21)
        Me.txt_賞与控除11.TabIndex = 21
        Me.txt_賞与控除11.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_賞与控除11.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        '
        'txt_賞与控除12
        '
        Me.txt_賞与控除12.ExitOnLastChar = True
        Me.txt_賞与控除12.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.txt_賞与控除12.HighlightText = True
        Me.txt_賞与控除12.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_賞与控除12.Location = New System.Drawing.Point(112, 196)
        Me.txt_賞与控除12.MaxLength = 7
        Me.txt_賞与控除12.Name = "txt_賞与控除12"
        Me.txt_賞与控除12.Size = New System.Drawing.Size(73, 21)
        Me.txt_賞与控除12.TabIndex = 22
        Me.txt_賞与控除12.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_賞与控除12.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        '
        'txt_賞与控除13
        '
        Me.txt_賞与控除13.ExitOnLastChar = True
        Me.txt_賞与控除13.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.txt_賞与控除13.HighlightText = True
        Me.txt_賞与控除13.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_賞与控除13.Location = New System.Drawing.Point(192, 196)
        Me.txt_賞与控除13.MaxLength = 7
        Me.txt_賞与控除13.Name = "txt_賞与控除13"
        Me.txt_賞与控除13.Size = New System.Drawing.Size(73, 21)
        Me.txt_賞与控除13.TabIndex = 23
        Me.txt_賞与控除13.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_賞与控除13.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        '
        'txt_賞与支給20
        '
        Me.txt_賞与支給20.ExitOnLastChar = True
        Me.txt_賞与支給20.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.txt_賞与支給20.HighlightText = True
        Me.txt_賞与支給20.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_賞与支給20.Location = New System.Drawing.Point(752, 69)
        Me.txt_賞与支給20.MaxLength = 7
        Me.txt_賞与支給20.Name = "txt_賞与支給20"
        Me.txt_賞与支給20.Size = New System.Drawing.Size(73, 21)
        Me.txt_賞与支給20.TabIndex = 18
        Me.txt_賞与支給20.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_賞与支給20.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        '
        'txt_賞与支給14
        '
        Me.txt_賞与支給14.ExitOnLastChar = True
        Me.txt_賞与支給14.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.txt_賞与支給14.HighlightText = True
        Me.txt_賞与支給14.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_賞与支給14.Location = New System.Drawing.Point(273, 69)
        Me.txt_賞与支給14.MaxLength = 7
        Me.txt_賞与支給14.Name = "txt_賞与支給14"
        Me.txt_賞与支給14.Size = New System.Drawing.Size(73, 21)
        Me.txt_賞与支給14.TabIndex = 12
        Me.txt_賞与支給14.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_賞与支給14.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        '
        'txt_賞与支給15
        '
        Me.txt_賞与支給15.ExitOnLastChar = True
        Me.txt_賞与支給15.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.txt_賞与支給15.HighlightText = True
        Me.txt_賞与支給15.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_賞与支給15.Location = New System.Drawing.Point(353, 69)
        Me.txt_賞与支給15.MaxLength = 7
        Me.txt_賞与支給15.Name = "txt_賞与支給15"
        Me.txt_賞与支給15.Size = New System.Drawing.Size(73, 21)
        Me.txt_賞与支給15.TabIndex = 13
        Me.txt_賞与支給15.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_賞与支給15.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        '
        'txt_賞与支給16
        '
        Me.txt_賞与支給16.ExitOnLastChar = True
        Me.txt_賞与支給16.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.txt_賞与支給16.HighlightText = True
        Me.txt_賞与支給16.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_賞与支給16.Location = New System.Drawing.Point(433, 69)
        Me.txt_賞与支給16.MaxLength = 7
        Me.txt_賞与支給16.Name = "txt_賞与支給16"
        Me.txt_賞与支給16.Size = New System.Drawing.Size(73, 21)
        Me.txt_賞与支給16.TabIndex = 14
        Me.txt_賞与支給16.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_賞与支給16.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        '
        'txt_賞与支給17
        '
        Me.txt_賞与支給17.ExitOnLastChar = True
        Me.txt_賞与支給17.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.txt_賞与支給17.HighlightText = True
        Me.txt_賞与支給17.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_賞与支給17.Location = New System.Drawing.Point(513, 69)
        Me.txt_賞与支給17.MaxLength = 7
        Me.txt_賞与支給17.Name = "txt_賞与支給17"
        Me.txt_賞与支給17.Size = New System.Drawing.Size(73, 21)
        Me.txt_賞与支給17.TabIndex = 15
        Me.txt_賞与支給17.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_賞与支給17.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        '
        'txt_賞与支給18
        '
        Me.txt_賞与支給18.ExitOnLastChar = True
        Me.txt_賞与支給18.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.txt_賞与支給18.HighlightText = True
        Me.txt_賞与支給18.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_賞与支給18.Location = New System.Drawing.Point(593, 69)
        Me.txt_賞与支給18.MaxLength = 7
        Me.txt_賞与支給18.Name = "txt_賞与支給18"
        Me.txt_賞与支給18.Size = New System.Drawing.Size(73, 21)
        Me.txt_賞与支給18.TabIndex = 16
        Me.txt_賞与支給18.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_賞与支給18.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        '
        'txt_賞与支給19
        '
        Me.txt_賞与支給19.ExitOnLastChar = True
        Me.txt_賞与支給19.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.txt_賞与支給19.HighlightText = True
        Me.txt_賞与支給19.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_賞与支給19.Location = New System.Drawing.Point(673, 69)
        Me.txt_賞与支給19.MaxLength = 7
        Me.txt_賞与支給19.Name = "txt_賞与支給19"
        Me.txt_賞与支給19.Size = New System.Drawing.Size(73, 21)
        Me.txt_賞与支給19.TabIndex = 17
        Me.txt_賞与支給19.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_賞与支給19.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        '
        'txt_賞与支給5
        '
        Me.txt_賞与支給5.ExitOnLastChar = True
        Me.txt_賞与支給5.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.txt_賞与支給5.HighlightText = True
        Me.txt_賞与支給5.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_賞与支給5.Location = New System.Drawing.Point(353, 5)
        Me.txt_賞与支給5.MaxLength = 7
        Me.txt_賞与支給5.Name = "txt_賞与支給5"
        Me.txt_賞与支給5.Size = New System.Drawing.Size(73, 21)
        Me.txt_賞与支給5.TabIndex = 3
        Me.txt_賞与支給5.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_賞与支給5.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        '
        'txt_賞与支給6
        '
        Me.txt_賞与支給6.ExitOnLastChar = True
        Me.txt_賞与支給6.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.txt_賞与支給6.HighlightText = True
        Me.txt_賞与支給6.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_賞与支給6.Location = New System.Drawing.Point(434, 5)
        Me.txt_賞与支給6.MaxLength = 7
        Me.txt_賞与支給6.Name = "txt_賞与支給6"
        Me.txt_賞与支給6.Size = New System.Drawing.Size(73, 21)
        Me.txt_賞与支給6.TabIndex = 4
        Me.txt_賞与支給6.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_賞与支給6.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        '
        'txt_賞与支給7
        '
        Me.txt_賞与支給7.ExitOnLastChar = True
        Me.txt_賞与支給7.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.txt_賞与支給7.HighlightText = True
        Me.txt_賞与支給7.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_賞与支給7.Location = New System.Drawing.Point(513, 5)
        Me.txt_賞与支給7.MaxLength = 7
        Me.txt_賞与支給7.Name = "txt_賞与支給7"
        Me.txt_賞与支給7.Size = New System.Drawing.Size(73, 21)
        Me.txt_賞与支給7.TabIndex = 5
        Me.txt_賞与支給7.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_賞与支給7.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        '
        'txt_賞与支給8
        '
        Me.txt_賞与支給8.ExitOnLastChar = True
        Me.txt_賞与支給8.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.txt_賞与支給8.HighlightText = True
        Me.txt_賞与支給8.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_賞与支給8.Location = New System.Drawing.Point(593, 5)
        Me.txt_賞与支給8.MaxLength = 7
        Me.txt_賞与支給8.Name = "txt_賞与支給8"
        Me.txt_賞与支給8.Size = New System.Drawing.Size(73, 21)
        Me.txt_賞与支給8.TabIndex = 6
        Me.txt_賞与支給8.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_賞与支給8.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        '
        'txt_賞与支給9
        '
        Me.txt_賞与支給9.ExitOnLastChar = True
        Me.txt_賞与支給9.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.txt_賞与支給9.HighlightText = True
        Me.txt_賞与支給9.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_賞与支給9.Location = New System.Drawing.Point(673, 5)
        Me.txt_賞与支給9.MaxLength = 7
        Me.txt_賞与支給9.Name = "txt_賞与支給9"
        Me.txt_賞与支給9.Size = New System.Drawing.Size(73, 21)
        Me.txt_賞与支給9.TabIndex = 7
        Me.txt_賞与支給9.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_賞与支給9.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        '
        'txt_賞与支給10
        '
        Me.txt_賞与支給10.ExitOnLastChar = True
        Me.txt_賞与支給10.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.txt_賞与支給10.HighlightText = True
        Me.txt_賞与支給10.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_賞与支給10.Location = New System.Drawing.Point(752, 5)
        Me.txt_賞与支給10.MaxLength = 7
        Me.txt_賞与支給10.Name = "txt_賞与支給10"
        Me.txt_賞与支給10.Size = New System.Drawing.Size(73, 21)
        Me.txt_賞与支給10.TabIndex = 8
        Me.txt_賞与支給10.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_賞与支給10.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        '
        'txt_賞与支給11
        '
        Me.txt_賞与支給11.ExitOnLastChar = True
        Me.txt_賞与支給11.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.txt_賞与支給11.HighlightText = True
        Me.txt_賞与支給11.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_賞与支給11.Location = New System.Drawing.Point(33, 69)
        Me.txt_賞与支給11.MaxLength = 7
        Me.txt_賞与支給11.Name = "txt_賞与支給11"
        Me.txt_賞与支給11.Size = New System.Drawing.Size(73, 21)
        Me.txt_賞与支給11.TabIndex = 9
        Me.txt_賞与支給11.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_賞与支給11.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        '
        'txt_賞与支給12
        '
        Me.txt_賞与支給12.ExitOnLastChar = True
        Me.txt_賞与支給12.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.txt_賞与支給12.HighlightText = True
        Me.txt_賞与支給12.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_賞与支給12.Location = New System.Drawing.Point(113, 69)
        Me.txt_賞与支給12.MaxLength = 7
        Me.txt_賞与支給12.Name = "txt_賞与支給12"
        Me.txt_賞与支給12.Size = New System.Drawing.Size(73, 21)
        Me.txt_賞与支給12.TabIndex = 10
        Me.txt_賞与支給12.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_賞与支給12.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        '
        'txt_賞与支給13
        '
        Me.txt_賞与支給13.ExitOnLastChar = True
        Me.txt_賞与支給13.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.txt_賞与支給13.HighlightText = True
        Me.txt_賞与支給13.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_賞与支給13.Location = New System.Drawing.Point(193, 69)
        Me.txt_賞与支給13.MaxLength = 7
        Me.txt_賞与支給13.Name = "txt_賞与支給13"
        Me.txt_賞与支給13.Size = New System.Drawing.Size(73, 21)
        Me.txt_賞与支給13.TabIndex = 11
        Me.txt_賞与支給13.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_賞与支給13.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        '
        'txt_賞与支給4
        '
        Me.txt_賞与支給4.ExitOnLastChar = True
        Me.txt_賞与支給4.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.txt_賞与支給4.HighlightText = True
        Me.txt_賞与支給4.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_賞与支給4.Location = New System.Drawing.Point(273, 5)
        Me.txt_賞与支給4.MaxLength = 7
        Me.txt_賞与支給4.Name = "txt_賞与支給4"
        Me.txt_賞与支給4.Size = New System.Drawing.Size(73, 21)
        Me.txt_賞与支給4.TabIndex = 2
        Me.txt_賞与支給4.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_賞与支給4.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        '
        'txt_賞与支給3
        '
        Me.txt_賞与支給3.ExitOnLastChar = True
        Me.txt_賞与支給3.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.txt_賞与支給3.HighlightText = True
        Me.txt_賞与支給3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_賞与支給3.Location = New System.Drawing.Point(193, 5)
        Me.txt_賞与支給3.MaxLength = 7
        Me.txt_賞与支給3.Name = "txt_賞与支給3"
        Me.txt_賞与支給3.Size = New System.Drawing.Size(73, 21)
        Me.txt_賞与支給3.TabIndex = 1
        Me.txt_賞与支給3.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_賞与支給3.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        '
        'txt_賞与支給2
        '
        Me.txt_賞与支給2.ExitOnLastChar = True
        Me.txt_賞与支給2.ExitOnLeftRightKey = GrapeCity.Win.Input.Interop.ExitOnLeftRightKey.Both
        Me.txt_賞与支給2.HighlightText = True
        Me.txt_賞与支給2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_賞与支給2.Location = New System.Drawing.Point(113, 5)
        Me.txt_賞与支給2.MaxLength = 7
        Me.txt_賞与支給2.Name = "txt_賞与支給2"
        Me.txt_賞与支給2.Size = New System.Drawing.Size(73, 21)
        Me.txt_賞与支給2.TabIndex = 0
        Me.txt_賞与支給2.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_賞与支給2.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        '
        'frmSLY0911_給与賞与項目設定
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.ClientSize = New System.Drawing.Size(867, 667)
        Me.Controls.Add(Me.con_賞与)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.con_給与)
        Me.Controls.Add(Me.btn_閉じる)
        Me.Controls.Add(Me.btn_登録)
        Me.KeyPreview = True
        Me.Name = "frmSLY0911_給与賞与項目設定"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "給与賞与項目設定"
        Me.con_給与.ResumeLayout(False)
        CType(Me.txt_給与控除20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_給与控除19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_給与控除10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_給与控除14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_給与控除15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_給与控除16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_給与控除17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_給与控除18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_給与控除9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_給与控除11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_給与控除12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_給与控除13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_給与支給14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_給与支給15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_給与支給16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_給与支給5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_給与支給6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_給与支給7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_給与支給8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_給与支給9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_給与支給10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_給与支給11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_給与支給12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_給与支給13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.con_賞与.ResumeLayout(False)
        CType(Me.txt_賞与控除20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_賞与控除19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_賞与控除10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_賞与控除14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_賞与控除15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_賞与控除16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_賞与控除17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_賞与控除18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_賞与控除9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_賞与控除11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_賞与控除12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_賞与控除13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_賞与支給20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_賞与支給14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_賞与支給15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_賞与支給16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_賞与支給17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_賞与支給18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_賞与支給19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_賞与支給5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_賞与支給6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_賞与支給7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_賞与支給8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_賞与支給9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_賞与支給10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_賞与支給11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_賞与支給12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_賞与支給13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_賞与支給4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_賞与支給3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_賞与支給2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
