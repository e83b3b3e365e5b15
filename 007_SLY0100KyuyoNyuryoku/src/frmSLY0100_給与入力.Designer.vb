Partial Class frmSLY0100_給与入力
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。  
    'Windows フォーム デザイナーでの変更はこのプロシージャを使ってください。
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSLY0100_給与入力))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.lbl_Message = New System.Windows.Forms.Label()
        Me.btn_印刷 = New System.Windows.Forms.Button()
        Me.btn_登録 = New System.Windows.Forms.Button()
        Me.btn_閉じる = New System.Windows.Forms.Button()
        Me.btn_控除計算 = New System.Windows.Forms.Button()
        Me.btn_入力種別 = New System.Windows.Forms.Button()
        Me.con = New GrapeCity.Win.Containers.GcContainer()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txt_扶養人数 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_深夜出勤時 = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.txt_休日出勤時 = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.txt_時間外時 = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.num_遅早時 = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.num_出勤時 = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.txt_年末調整徴収金 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_年末調整還付金 = New GrapeCity.Win.Input.Interop.Number()
        Me.lbl_雇用保険免除 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.dte_深夜出勤分 = New GrapeCity.Win.Input.Interop.Date()
        Me.lbl_氏名 = New System.Windows.Forms.Label()
        Me.lbl_所属 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.dte_休日出勤分 = New GrapeCity.Win.Input.Interop.Date()
        Me.dte_時間外分 = New GrapeCity.Win.Input.Interop.Date()
        Me.dte_遅早分 = New GrapeCity.Win.Input.Interop.Date()
        Me.txt_有休残 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_欠勤 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_有休 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_特休 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_休出 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_出勤 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_合計8 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_合計7 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_合計6 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_合計5 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_合計4 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_合計3 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_合計2 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_合計1 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_控除20 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_控除19 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_控除18 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_控除17 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_控除16 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_控除15 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_控除14 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_控除13 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_控除12 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_控除11 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_控除10 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_控除9 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_控除8 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_控除7 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_控除6 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_控除5 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_控除4 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_控除3 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_控除2 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_控除1 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_支給18 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_支給20 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_支給19 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_支給17 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_支給16 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_支給15 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_支給14 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_支給13 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_支給12 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_支給11 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_支給10 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_支給9 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_支給8 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_支給7 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_支給6 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_支給5 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_支給4 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_支給3 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_支給2 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_支給1 = New GrapeCity.Win.Input.Interop.Number()
        Me.txt_社員番号 = New GrapeCity.Win.Input.Interop.Number()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.dte_出勤分 = New GrapeCity.Win.Input.Interop.Date()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Ime1 = New GrapeCity.Win.Input.Interop.Ime()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.btn_Copy = New System.Windows.Forms.Button()
        Me.btn_取消 = New System.Windows.Forms.Button()
        Me.btn_従業員 = New System.Windows.Forms.Button()
        Me.lbl_従業員入力Msg = New System.Windows.Forms.Label()
        Me.dgv_従業員 = New System.Windows.Forms.DataGridView()
        Me.No = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.氏名 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.状態 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btn_削除 = New System.Windows.Forms.Button()
        Me.GcShortcut1 = New GrapeCity.Win.Editors.GcShortcut(Me.components)
        Me.con.SuspendLayout()
        CType(Me.txt_扶養人数, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_深夜出勤時, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_休日出勤時, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_時間外時, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_遅早時, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_出勤時, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_年末調整徴収金, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_年末調整還付金, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dte_深夜出勤分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dte_休日出勤分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dte_時間外分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dte_遅早分, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_有休残, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_欠勤, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_有休, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_特休, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_休出, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_出勤, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_合計8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_合計7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_合計6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_合計5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_合計4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_合計3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_合計2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_合計1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_控除20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_控除19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_控除18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_控除17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_控除16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_控除15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_控除14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_控除13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_控除12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_控除11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_控除10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_控除9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_控除8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_控除7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_控除6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_控除5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_控除4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_控除3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_控除2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_控除1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_支給18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_支給20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_支給19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_支給17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_支給16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_支給15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_支給14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_支給13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_支給12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_支給11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_支給10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_支給9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_支給8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_支給7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_支給6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_支給5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_支給4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_支給3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_支給2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_支給1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_社員番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dte_出勤分, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'btn_控除計算
        '
        resources.ApplyResources(Me.btn_控除計算, "btn_控除計算")
        Me.btn_控除計算.Name = "btn_控除計算"
        Me.btn_控除計算.UseVisualStyleBackColor = True
        '
        'btn_入力種別
        '
        resources.ApplyResources(Me.btn_入力種別, "btn_入力種別")
        Me.btn_入力種別.Name = "btn_入力種別"
        Me.btn_入力種別.UseVisualStyleBackColor = True
        '
        'con
        '
        resources.ApplyResources(Me.con, "con")
        Me.con.Controls.Add(Me.Label15)
        Me.con.Controls.Add(Me.txt_扶養人数)
        Me.con.Controls.Add(Me.txt_深夜出勤時)
        Me.con.Controls.Add(Me.txt_休日出勤時)
        Me.con.Controls.Add(Me.txt_時間外時)
        Me.con.Controls.Add(Me.num_遅早時)
        Me.con.Controls.Add(Me.num_出勤時)
        Me.con.Controls.Add(Me.txt_年末調整徴収金)
        Me.con.Controls.Add(Me.txt_年末調整還付金)
        Me.con.Controls.Add(Me.lbl_雇用保険免除)
        Me.con.Controls.Add(Me.Label13)
        Me.con.Controls.Add(Me.Label12)
        Me.con.Controls.Add(Me.dte_深夜出勤分)
        Me.con.Controls.Add(Me.lbl_氏名)
        Me.con.Controls.Add(Me.lbl_所属)
        Me.con.Controls.Add(Me.Label11)
        Me.con.Controls.Add(Me.Label10)
        Me.con.Controls.Add(Me.Label9)
        Me.con.Controls.Add(Me.Label8)
        Me.con.Controls.Add(Me.Label7)
        Me.con.Controls.Add(Me.Label6)
        Me.con.Controls.Add(Me.Label5)
        Me.con.Controls.Add(Me.Label4)
        Me.con.Controls.Add(Me.dte_休日出勤分)
        Me.con.Controls.Add(Me.dte_時間外分)
        Me.con.Controls.Add(Me.dte_遅早分)
        Me.con.Controls.Add(Me.txt_有休残)
        Me.con.Controls.Add(Me.txt_欠勤)
        Me.con.Controls.Add(Me.txt_有休)
        Me.con.Controls.Add(Me.txt_特休)
        Me.con.Controls.Add(Me.txt_休出)
        Me.con.Controls.Add(Me.txt_出勤)
        Me.con.Controls.Add(Me.txt_合計8)
        Me.con.Controls.Add(Me.txt_合計7)
        Me.con.Controls.Add(Me.txt_合計6)
        Me.con.Controls.Add(Me.txt_合計5)
        Me.con.Controls.Add(Me.txt_合計4)
        Me.con.Controls.Add(Me.txt_合計3)
        Me.con.Controls.Add(Me.txt_合計2)
        Me.con.Controls.Add(Me.txt_合計1)
        Me.con.Controls.Add(Me.txt_控除20)
        Me.con.Controls.Add(Me.txt_控除19)
        Me.con.Controls.Add(Me.txt_控除18)
        Me.con.Controls.Add(Me.txt_控除17)
        Me.con.Controls.Add(Me.txt_控除16)
        Me.con.Controls.Add(Me.txt_控除15)
        Me.con.Controls.Add(Me.txt_控除14)
        Me.con.Controls.Add(Me.txt_控除13)
        Me.con.Controls.Add(Me.txt_控除12)
        Me.con.Controls.Add(Me.txt_控除11)
        Me.con.Controls.Add(Me.txt_控除10)
        Me.con.Controls.Add(Me.txt_控除9)
        Me.con.Controls.Add(Me.txt_控除8)
        Me.con.Controls.Add(Me.txt_控除7)
        Me.con.Controls.Add(Me.txt_控除6)
        Me.con.Controls.Add(Me.txt_控除5)
        Me.con.Controls.Add(Me.txt_控除4)
        Me.con.Controls.Add(Me.txt_控除3)
        Me.con.Controls.Add(Me.txt_控除2)
        Me.con.Controls.Add(Me.txt_控除1)
        Me.con.Controls.Add(Me.txt_支給18)
        Me.con.Controls.Add(Me.txt_支給20)
        Me.con.Controls.Add(Me.txt_支給19)
        Me.con.Controls.Add(Me.txt_支給17)
        Me.con.Controls.Add(Me.txt_支給16)
        Me.con.Controls.Add(Me.txt_支給15)
        Me.con.Controls.Add(Me.txt_支給14)
        Me.con.Controls.Add(Me.txt_支給13)
        Me.con.Controls.Add(Me.txt_支給12)
        Me.con.Controls.Add(Me.txt_支給11)
        Me.con.Controls.Add(Me.txt_支給10)
        Me.con.Controls.Add(Me.txt_支給9)
        Me.con.Controls.Add(Me.txt_支給8)
        Me.con.Controls.Add(Me.txt_支給7)
        Me.con.Controls.Add(Me.txt_支給6)
        Me.con.Controls.Add(Me.txt_支給5)
        Me.con.Controls.Add(Me.txt_支給4)
        Me.con.Controls.Add(Me.txt_支給3)
        Me.con.Controls.Add(Me.txt_支給2)
        Me.con.Controls.Add(Me.txt_支給1)
        Me.con.Controls.Add(Me.txt_社員番号)
        Me.con.Controls.Add(Me.Label3)
        Me.con.Controls.Add(Me.Label2)
        Me.con.Controls.Add(Me.Label1)
        Me.con.Controls.Add(Me.Button1)
        Me.con.Controls.Add(Me.dte_出勤分)
        Me.con.Name = "con"
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.Name = "Label15"
        '
        'txt_扶養人数
        '
        Me.txt_扶養人数.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.con.SetCaptionFormat(Me.txt_扶養人数, New GrapeCity.Win.Containers.CaptionFormat(25, 0, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.Blue, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Bottom, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Vertical, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con.SetCaptionText(Me.txt_扶養人数, resources.GetString("txt_扶養人数.CaptionText"))
        Me.txt_扶養人数.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("#,###,##0", "", "", "-", "", "", "")
        Me.txt_扶養人数.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txt_扶養人数.Format = New GrapeCity.Win.Input.Interop.NumberFormat("#,###,##0", "", "", "-", "", "", "")
        Me.txt_扶養人数.HighlightText = True
        resources.ApplyResources(Me.txt_扶養人数, "txt_扶養人数")
        Me.txt_扶養人数.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txt_扶養人数.MinValue = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.txt_扶養人数.Name = "txt_扶養人数"
        Me.txt_扶養人数.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_扶養人数.ReadOnly = True
        Me.txt_扶養人数.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.txt_扶養人数.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        Me.txt_扶養人数.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_深夜出勤時
        '
        Me.txt_深夜出勤時.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_深夜出勤時.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.txt_深夜出勤時.Fields.IntegerPart.MinDigits = 1
        Me.txt_深夜出勤時.HighlightText = True
        resources.ApplyResources(Me.txt_深夜出勤時, "txt_深夜出勤時")
        Me.txt_深夜出勤時.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txt_深夜出勤時.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_深夜出勤時.Name = "txt_深夜出勤時"
        Me.GcShortcut1.SetShortcuts(Me.txt_深夜出勤時, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2, System.Windows.Forms.Keys.Subtract, System.Windows.Forms.Keys.OemMinus, System.Windows.Forms.Keys.Enter Or System.Windows.Forms.Keys.Control}, New Object() {Me.txt_深夜出勤時, Me.txt_深夜出勤時, Me.txt_深夜出勤時, Me.txt_深夜出勤時}, New String() {"SetZero", "SwitchSign", "SwitchSign", "ApplyRecommendedValue"}))
        '
        'txt_休日出勤時
        '
        Me.txt_休日出勤時.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_休日出勤時.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.txt_休日出勤時.Fields.IntegerPart.MinDigits = 1
        Me.txt_休日出勤時.HighlightText = True
        resources.ApplyResources(Me.txt_休日出勤時, "txt_休日出勤時")
        Me.txt_休日出勤時.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txt_休日出勤時.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_休日出勤時.Name = "txt_休日出勤時"
        Me.GcShortcut1.SetShortcuts(Me.txt_休日出勤時, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2, System.Windows.Forms.Keys.Subtract, System.Windows.Forms.Keys.OemMinus, System.Windows.Forms.Keys.Enter Or System.Windows.Forms.Keys.Control}, New Object() {Me.txt_休日出勤時, Me.txt_休日出勤時, Me.txt_休日出勤時, Me.txt_休日出勤時}, New String() {"SetZero", "SwitchSign", "SwitchSign", "ApplyRecommendedValue"}))
        '
        'txt_時間外時
        '
        Me.txt_時間外時.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_時間外時.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.txt_時間外時.Fields.IntegerPart.MinDigits = 1
        Me.txt_時間外時.HighlightText = True
        resources.ApplyResources(Me.txt_時間外時, "txt_時間外時")
        Me.txt_時間外時.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txt_時間外時.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_時間外時.Name = "txt_時間外時"
        Me.GcShortcut1.SetShortcuts(Me.txt_時間外時, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2, System.Windows.Forms.Keys.Subtract, System.Windows.Forms.Keys.OemMinus, System.Windows.Forms.Keys.Enter Or System.Windows.Forms.Keys.Control}, New Object() {Me.txt_時間外時, Me.txt_時間外時, Me.txt_時間外時, Me.txt_時間外時}, New String() {"SetZero", "SwitchSign", "SwitchSign", "ApplyRecommendedValue"}))
        '
        'num_遅早時
        '
        Me.num_遅早時.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.num_遅早時.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.num_遅早時.Fields.IntegerPart.MinDigits = 1
        Me.num_遅早時.HighlightText = True
        resources.ApplyResources(Me.num_遅早時, "num_遅早時")
        Me.num_遅早時.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.num_遅早時.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.num_遅早時.Name = "num_遅早時"
        Me.GcShortcut1.SetShortcuts(Me.num_遅早時, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2, System.Windows.Forms.Keys.Subtract, System.Windows.Forms.Keys.OemMinus, System.Windows.Forms.Keys.Enter Or System.Windows.Forms.Keys.Control}, New Object() {Me.num_遅早時, Me.num_遅早時, Me.num_遅早時, Me.num_遅早時}, New String() {"SetZero", "SwitchSign", "SwitchSign", "ApplyRecommendedValue"}))
        '
        'num_出勤時
        '
        Me.num_出勤時.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.num_出勤時.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.num_出勤時.Fields.IntegerPart.MinDigits = 1
        Me.num_出勤時.HighlightText = True
        resources.ApplyResources(Me.num_出勤時, "num_出勤時")
        Me.num_出勤時.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.num_出勤時.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.num_出勤時.Name = "num_出勤時"
        Me.GcShortcut1.SetShortcuts(Me.num_出勤時, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2, System.Windows.Forms.Keys.Subtract, System.Windows.Forms.Keys.OemMinus, System.Windows.Forms.Keys.Enter Or System.Windows.Forms.Keys.Control}, New Object() {Me.num_出勤時, Me.num_出勤時, Me.num_出勤時, Me.num_出勤時}, New String() {"SetZero", "SwitchSign", "SwitchSign", "ApplyRecommendedValue"}))
        '
        'txt_年末調整徴収金
        '
        Me.con.SetCaptionFormat(Me.txt_年末調整徴収金, New GrapeCity.Win.Containers.CaptionFormat(25, 0, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.Blue, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Bottom, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Vertical, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con.SetCaptionText(Me.txt_年末調整徴収金, resources.GetString("txt_年末調整徴収金.CaptionText"))
        Me.txt_年末調整徴収金.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("#,###,##0", "", "", "-", "", "", "")
        Me.txt_年末調整徴収金.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txt_年末調整徴収金.Format = New GrapeCity.Win.Input.Interop.NumberFormat("#,###,##0", "", "", "-", "", "", "")
        Me.txt_年末調整徴収金.HighlightText = True
        resources.ApplyResources(Me.txt_年末調整徴収金, "txt_年末調整徴収金")
        Me.txt_年末調整徴収金.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txt_年末調整徴収金.MinValue = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.txt_年末調整徴収金.Name = "txt_年末調整徴収金"
        Me.txt_年末調整徴収金.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_年末調整徴収金.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.txt_年末調整徴収金.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        Me.txt_年末調整徴収金.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_年末調整還付金
        '
        Me.con.SetCaptionFormat(Me.txt_年末調整還付金, New GrapeCity.Win.Containers.CaptionFormat(25, 0, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.Blue, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Bottom, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Vertical, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con.SetCaptionText(Me.txt_年末調整還付金, resources.GetString("txt_年末調整還付金.CaptionText"))
        Me.txt_年末調整還付金.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("#,###,##0", "", "", "-", "", "", "")
        Me.txt_年末調整還付金.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txt_年末調整還付金.Format = New GrapeCity.Win.Input.Interop.NumberFormat("#,###,##0", "", "", "-", "", "", "")
        Me.txt_年末調整還付金.HighlightText = True
        resources.ApplyResources(Me.txt_年末調整還付金, "txt_年末調整還付金")
        Me.txt_年末調整還付金.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txt_年末調整還付金.MinValue = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.txt_年末調整還付金.Name = "txt_年末調整還付金"
        Me.txt_年末調整還付金.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_年末調整還付金.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.txt_年末調整還付金.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        Me.txt_年末調整還付金.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lbl_雇用保険免除
        '
        resources.ApplyResources(Me.lbl_雇用保険免除, "lbl_雇用保険免除")
        Me.lbl_雇用保険免除.ForeColor = System.Drawing.Color.Red
        Me.lbl_雇用保険免除.Name = "lbl_雇用保険免除"
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label13.ForeColor = System.Drawing.Color.Blue
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.Name = "Label13"
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.BackColor = System.Drawing.Color.White
        Me.Label12.Name = "Label12"
        '
        'dte_深夜出勤分
        '
        Me.dte_深夜出勤分.DisplayFormat = New GrapeCity.Win.Input.Interop.DateDisplayFormat("mm分", "", "")
        Me.dte_深夜出勤分.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.dte_深夜出勤分.DropDownCalendar.FocusDate = New GrapeCity.Win.Input.Interop.DateTimeEx(New Date(2008, 4, 23, 0, 0, 0, 0))
        Me.dte_深夜出勤分.DropDownCalendar.SelectedDate = New GrapeCity.Win.Input.Interop.DateTimeEx(New Date(2008, 4, 23, 0, 0, 0, 0))
        Me.dte_深夜出勤分.DropDownCalendar.Size = New System.Drawing.Size(158, 165)
        resources.ApplyResources(Me.dte_深夜出勤分, "dte_深夜出勤分")
        Me.dte_深夜出勤分.Format = New GrapeCity.Win.Input.Interop.DateFormat("mm分", "", "")
        Me.dte_深夜出勤分.HighlightText = GrapeCity.Win.Input.Interop.HighlightText.Field
        Me.dte_深夜出勤分.Name = "dte_深夜出勤分"
        Me.dte_深夜出勤分.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.dte_深夜出勤分.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        Me.dte_深夜出勤分.Value = Nothing
        '
        'lbl_氏名
        '
        Me.lbl_氏名.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_氏名.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.con.SetCaptionFormat(Me.lbl_氏名, New GrapeCity.Win.Containers.CaptionFormat(25, 0, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.Blue, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Bottom, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Vertical, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con.SetCaptionText(Me.lbl_氏名, resources.GetString("lbl_氏名.CaptionText"))
        Me.lbl_氏名.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl_氏名.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.lbl_氏名, "lbl_氏名")
        Me.lbl_氏名.Name = "lbl_氏名"
        '
        'lbl_所属
        '
        Me.lbl_所属.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_所属.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.con.SetCaptionFormat(Me.lbl_所属, New GrapeCity.Win.Containers.CaptionFormat(25, 0, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.Blue, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Bottom, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Vertical, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con.SetCaptionText(Me.lbl_所属, resources.GetString("lbl_所属.CaptionText"))
        Me.lbl_所属.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl_所属.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.lbl_所属, "lbl_所属")
        Me.lbl_所属.Name = "lbl_所属"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.BackColor = System.Drawing.Color.White
        Me.Label11.Name = "Label11"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.BackColor = System.Drawing.Color.White
        Me.Label10.Name = "Label10"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label9.ForeColor = System.Drawing.Color.Blue
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label8.ForeColor = System.Drawing.Color.Blue
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.BackColor = System.Drawing.Color.White
        Me.Label7.Name = "Label7"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label6.ForeColor = System.Drawing.Color.Blue
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.Name = "Label5"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label4.ForeColor = System.Drawing.Color.Blue
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'dte_休日出勤分
        '
        Me.dte_休日出勤分.DisplayFormat = New GrapeCity.Win.Input.Interop.DateDisplayFormat("mm分", "", "")
        Me.dte_休日出勤分.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.dte_休日出勤分.DropDownCalendar.FocusDate = New GrapeCity.Win.Input.Interop.DateTimeEx(New Date(2008, 4, 23, 0, 0, 0, 0))
        Me.dte_休日出勤分.DropDownCalendar.SelectedDate = New GrapeCity.Win.Input.Interop.DateTimeEx(New Date(2008, 4, 23, 0, 0, 0, 0))
        Me.dte_休日出勤分.DropDownCalendar.Size = New System.Drawing.Size(158, 165)
        resources.ApplyResources(Me.dte_休日出勤分, "dte_休日出勤分")
        Me.dte_休日出勤分.Format = New GrapeCity.Win.Input.Interop.DateFormat("mm分", "", "")
        Me.dte_休日出勤分.HighlightText = GrapeCity.Win.Input.Interop.HighlightText.Field
        Me.dte_休日出勤分.Name = "dte_休日出勤分"
        Me.dte_休日出勤分.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.dte_休日出勤分.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        Me.dte_休日出勤分.Value = Nothing
        '
        'dte_時間外分
        '
        Me.dte_時間外分.DisplayFormat = New GrapeCity.Win.Input.Interop.DateDisplayFormat("mm分", "", "")
        Me.dte_時間外分.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.dte_時間外分.DropDownCalendar.FocusDate = New GrapeCity.Win.Input.Interop.DateTimeEx(New Date(2008, 4, 23, 0, 0, 0, 0))
        Me.dte_時間外分.DropDownCalendar.SelectedDate = New GrapeCity.Win.Input.Interop.DateTimeEx(New Date(2008, 4, 23, 0, 0, 0, 0))
        Me.dte_時間外分.DropDownCalendar.Size = New System.Drawing.Size(158, 165)
        resources.ApplyResources(Me.dte_時間外分, "dte_時間外分")
        Me.dte_時間外分.Format = New GrapeCity.Win.Input.Interop.DateFormat("mm分", "", "")
        Me.dte_時間外分.HighlightText = GrapeCity.Win.Input.Interop.HighlightText.Field
        Me.dte_時間外分.Name = "dte_時間外分"
        Me.dte_時間外分.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.dte_時間外分.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        Me.dte_時間外分.Value = Nothing
        '
        'dte_遅早分
        '
        Me.dte_遅早分.DisplayFormat = New GrapeCity.Win.Input.Interop.DateDisplayFormat("mm分", "", "")
        Me.dte_遅早分.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.dte_遅早分.DropDownCalendar.FocusDate = New GrapeCity.Win.Input.Interop.DateTimeEx(New Date(2008, 4, 23, 0, 0, 0, 0))
        Me.dte_遅早分.DropDownCalendar.SelectedDate = New GrapeCity.Win.Input.Interop.DateTimeEx(New Date(2008, 4, 23, 0, 0, 0, 0))
        Me.dte_遅早分.DropDownCalendar.Size = New System.Drawing.Size(158, 165)
        resources.ApplyResources(Me.dte_遅早分, "dte_遅早分")
        Me.dte_遅早分.Format = New GrapeCity.Win.Input.Interop.DateFormat("mm分", "", "")
        Me.dte_遅早分.HighlightText = GrapeCity.Win.Input.Interop.HighlightText.Field
        Me.dte_遅早分.Name = "dte_遅早分"
        Me.dte_遅早分.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.dte_遅早分.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        Me.dte_遅早分.Value = Nothing
        '
        'txt_有休残
        '
        Me.con.SetCaptionFormat(Me.txt_有休残, New GrapeCity.Win.Containers.CaptionFormat(25, 0, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.Blue, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Bottom, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Vertical, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con.SetCaptionText(Me.txt_有休残, resources.GetString("txt_有休残.CaptionText"))
        Me.txt_有休残.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("###,###,##0.###", "", "", "-", "", "", "")
        Me.txt_有休残.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txt_有休残.Format = New GrapeCity.Win.Input.Interop.NumberFormat("#0.###", "", "", "-", "", "", "")
        Me.txt_有休残.HighlightText = True
        resources.ApplyResources(Me.txt_有休残, "txt_有休残")
        Me.txt_有休残.MaxValue = New Decimal(New Integer() {40, 0, 0, 0})
        Me.txt_有休残.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_有休残.Name = "txt_有休残"
        Me.txt_有休残.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_有休残.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.txt_有休残.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        Me.txt_有休残.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_欠勤
        '
        Me.con.SetCaptionFormat(Me.txt_欠勤, New GrapeCity.Win.Containers.CaptionFormat(25, 0, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.Blue, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Bottom, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Vertical, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con.SetCaptionText(Me.txt_欠勤, resources.GetString("txt_欠勤.CaptionText"))
        Me.txt_欠勤.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("###,###,##0.#", "", "", "-", "", "", "")
        Me.txt_欠勤.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txt_欠勤.Format = New GrapeCity.Win.Input.Interop.NumberFormat("#0.#", "", "", "-", "", "", "")
        Me.txt_欠勤.HighlightText = True
        resources.ApplyResources(Me.txt_欠勤, "txt_欠勤")
        Me.txt_欠勤.MaxValue = New Decimal(New Integer() {31, 0, 0, 0})
        Me.txt_欠勤.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_欠勤.Name = "txt_欠勤"
        Me.txt_欠勤.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_欠勤.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.txt_欠勤.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        Me.txt_欠勤.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_有休
        '
        Me.con.SetCaptionFormat(Me.txt_有休, New GrapeCity.Win.Containers.CaptionFormat(25, 0, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.Blue, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Bottom, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Vertical, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con.SetCaptionText(Me.txt_有休, resources.GetString("txt_有休.CaptionText"))
        Me.txt_有休.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("###,###,##0.###", "", "", "-", "", "", "")
        Me.txt_有休.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txt_有休.Format = New GrapeCity.Win.Input.Interop.NumberFormat("#0.###", "", "", "-", "", "", "")
        Me.txt_有休.HighlightText = True
        resources.ApplyResources(Me.txt_有休, "txt_有休")
        Me.txt_有休.MaxValue = New Decimal(New Integer() {40, 0, 0, 0})
        Me.txt_有休.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_有休.Name = "txt_有休"
        Me.txt_有休.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_有休.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.txt_有休.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        Me.txt_有休.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_特休
        '
        Me.con.SetCaptionFormat(Me.txt_特休, New GrapeCity.Win.Containers.CaptionFormat(25, 0, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.Blue, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Bottom, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Vertical, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con.SetCaptionText(Me.txt_特休, resources.GetString("txt_特休.CaptionText"))
        Me.txt_特休.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("###,###,##0.#", "", "", "-", "", "", "")
        Me.txt_特休.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txt_特休.Format = New GrapeCity.Win.Input.Interop.NumberFormat("#0.#", "", "", "-", "", "", "")
        Me.txt_特休.HighlightText = True
        resources.ApplyResources(Me.txt_特休, "txt_特休")
        Me.txt_特休.MaxValue = New Decimal(New Integer() {31, 0, 0, 0})
        Me.txt_特休.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_特休.Name = "txt_特休"
        Me.txt_特休.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_特休.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.txt_特休.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        Me.txt_特休.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_休出
        '
        Me.con.SetCaptionFormat(Me.txt_休出, New GrapeCity.Win.Containers.CaptionFormat(25, 0, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.Blue, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Bottom, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Vertical, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con.SetCaptionText(Me.txt_休出, resources.GetString("txt_休出.CaptionText"))
        Me.txt_休出.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("###,###,##0.#", "", "", "-", "", "", "")
        Me.txt_休出.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txt_休出.Format = New GrapeCity.Win.Input.Interop.NumberFormat("#0.#", "", "", "-", "", "", "")
        Me.txt_休出.HighlightText = True
        resources.ApplyResources(Me.txt_休出, "txt_休出")
        Me.txt_休出.MaxValue = New Decimal(New Integer() {31, 0, 0, 0})
        Me.txt_休出.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_休出.Name = "txt_休出"
        Me.txt_休出.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_休出.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.txt_休出.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        Me.txt_休出.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_出勤
        '
        Me.con.SetCaptionFormat(Me.txt_出勤, New GrapeCity.Win.Containers.CaptionFormat(25, 0, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.Blue, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Bottom, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Vertical, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con.SetCaptionText(Me.txt_出勤, resources.GetString("txt_出勤.CaptionText"))
        Me.txt_出勤.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("###,###,##0.#", "", "", "-", "", "", "")
        Me.txt_出勤.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txt_出勤.Format = New GrapeCity.Win.Input.Interop.NumberFormat("#0.#", "", "", "-", "", "", "")
        Me.txt_出勤.HighlightText = True
        resources.ApplyResources(Me.txt_出勤, "txt_出勤")
        Me.txt_出勤.MaxValue = New Decimal(New Integer() {31, 0, 0, 0})
        Me.txt_出勤.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_出勤.Name = "txt_出勤"
        Me.txt_出勤.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_出勤.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.txt_出勤.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        Me.txt_出勤.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_合計8
        '
        Me.txt_合計8.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("###,###,##0", "", "", "-", "", "", "")
        Me.txt_合計8.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txt_合計8.Format = New GrapeCity.Win.Input.Interop.NumberFormat("###,###,##0", "", "", "-", "", "", "")
        Me.txt_合計8.HighlightText = True
        resources.ApplyResources(Me.txt_合計8, "txt_合計8")
        Me.txt_合計8.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt_合計8.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_合計8.Name = "txt_合計8"
        Me.txt_合計8.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_合計8.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.txt_合計8.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        Me.txt_合計8.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_合計7
        '
        Me.txt_合計7.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("###,###,##0", "", "", "-", "", "", "")
        Me.txt_合計7.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txt_合計7.Format = New GrapeCity.Win.Input.Interop.NumberFormat("###,###,##0", "", "", "-", "", "", "")
        Me.txt_合計7.HighlightText = True
        resources.ApplyResources(Me.txt_合計7, "txt_合計7")
        Me.txt_合計7.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt_合計7.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_合計7.Name = "txt_合計7"
        Me.txt_合計7.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_合計7.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.txt_合計7.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        Me.txt_合計7.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_合計6
        '
        Me.txt_合計6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.con.SetCaptionFormat(Me.txt_合計6, New GrapeCity.Win.Containers.CaptionFormat(25, 0, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.Blue, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Bottom, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Vertical, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con.SetCaptionText(Me.txt_合計6, resources.GetString("txt_合計6.CaptionText"))
        Me.txt_合計6.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("###,###,##0", "", "", "-", "", "", "")
        Me.txt_合計6.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txt_合計6.Format = New GrapeCity.Win.Input.Interop.NumberFormat("###,###,##0", "", "", "-", "", "", "")
        Me.txt_合計6.HighlightText = True
        resources.ApplyResources(Me.txt_合計6, "txt_合計6")
        Me.txt_合計6.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txt_合計6.MinValue = New Decimal(New Integer() {99999999, 0, 0, -2147483648})
        Me.txt_合計6.Name = "txt_合計6"
        Me.txt_合計6.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_合計6.TabStop = False
        Me.txt_合計6.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.txt_合計6.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        Me.txt_合計6.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_合計5
        '
        Me.txt_合計5.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("###,###,##0", "", "", "-", "", "", "")
        Me.txt_合計5.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txt_合計5.Format = New GrapeCity.Win.Input.Interop.NumberFormat("###,###,##0", "", "", "-", "", "", "")
        Me.txt_合計5.HighlightText = True
        resources.ApplyResources(Me.txt_合計5, "txt_合計5")
        Me.txt_合計5.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt_合計5.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_合計5.Name = "txt_合計5"
        Me.txt_合計5.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_合計5.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.txt_合計5.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        Me.txt_合計5.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_合計4
        '
        Me.txt_合計4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.con.SetCaptionFormat(Me.txt_合計4, New GrapeCity.Win.Containers.CaptionFormat(25, 0, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.Blue, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Bottom, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Vertical, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con.SetCaptionText(Me.txt_合計4, resources.GetString("txt_合計4.CaptionText"))
        Me.txt_合計4.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("###,###,##0", "", "", "-", "", "", "")
        Me.txt_合計4.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txt_合計4.Format = New GrapeCity.Win.Input.Interop.NumberFormat("###,###,##0", "", "", "-", "", "", "")
        Me.txt_合計4.HighlightText = True
        resources.ApplyResources(Me.txt_合計4, "txt_合計4")
        Me.txt_合計4.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txt_合計4.MinValue = New Decimal(New Integer() {99999999, 0, 0, -2147483648})
        Me.txt_合計4.Name = "txt_合計4"
        Me.txt_合計4.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_合計4.TabStop = False
        Me.txt_合計4.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.txt_合計4.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        Me.txt_合計4.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_合計3
        '
        Me.txt_合計3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.con.SetCaptionFormat(Me.txt_合計3, New GrapeCity.Win.Containers.CaptionFormat(25, 0, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.Blue, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Bottom, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Vertical, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con.SetCaptionText(Me.txt_合計3, resources.GetString("txt_合計3.CaptionText"))
        Me.txt_合計3.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("###,###,##0", "", "", "-", "", "", "")
        Me.txt_合計3.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txt_合計3.Format = New GrapeCity.Win.Input.Interop.NumberFormat("###,###,##0", "", "", "-", "", "", "")
        Me.txt_合計3.HighlightText = True
        resources.ApplyResources(Me.txt_合計3, "txt_合計3")
        Me.txt_合計3.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txt_合計3.MinValue = New Decimal(New Integer() {99999999, 0, 0, -2147483648})
        Me.txt_合計3.Name = "txt_合計3"
        Me.txt_合計3.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_合計3.ReadOnly = True
        Me.txt_合計3.TabStop = False
        Me.txt_合計3.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.txt_合計3.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        Me.txt_合計3.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_合計2
        '
        Me.txt_合計2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.con.SetCaptionFormat(Me.txt_合計2, New GrapeCity.Win.Containers.CaptionFormat(25, 0, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.Blue, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Bottom, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Vertical, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con.SetCaptionText(Me.txt_合計2, resources.GetString("txt_合計2.CaptionText"))
        Me.txt_合計2.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("###,###,##0", "", "", "-", "", "", "")
        Me.txt_合計2.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txt_合計2.Format = New GrapeCity.Win.Input.Interop.NumberFormat("###,###,##0", "", "", "-", "", "", "")
        Me.txt_合計2.HighlightText = True
        resources.ApplyResources(Me.txt_合計2, "txt_合計2")
        Me.txt_合計2.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txt_合計2.MinValue = New Decimal(New Integer() {99999999, 0, 0, -2147483648})
        Me.txt_合計2.Name = "txt_合計2"
        Me.txt_合計2.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_合計2.ReadOnly = True
        Me.txt_合計2.TabStop = False
        Me.txt_合計2.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.txt_合計2.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        Me.txt_合計2.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_合計1
        '
        Me.txt_合計1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.con.SetCaptionFormat(Me.txt_合計1, New GrapeCity.Win.Containers.CaptionFormat(25, 0, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.Blue, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Bottom, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Vertical, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con.SetCaptionText(Me.txt_合計1, resources.GetString("txt_合計1.CaptionText"))
        Me.txt_合計1.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("###,###,##0", "", "", "-", "", "", "")
        Me.txt_合計1.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txt_合計1.Format = New GrapeCity.Win.Input.Interop.NumberFormat("###,###,##0", "", "", "-", "", "", "")
        Me.txt_合計1.HighlightText = True
        resources.ApplyResources(Me.txt_合計1, "txt_合計1")
        Me.txt_合計1.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txt_合計1.MinValue = New Decimal(New Integer() {99999999, 0, 0, -2147483648})
        Me.txt_合計1.Name = "txt_合計1"
        Me.txt_合計1.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_合計1.ReadOnly = True
        Me.txt_合計1.TabStop = False
        Me.txt_合計1.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.txt_合計1.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        Me.txt_合計1.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_控除20
        '
        Me.con.SetCaptionFormat(Me.txt_控除20, New GrapeCity.Win.Containers.CaptionFormat(25, 0, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.Blue, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Bottom, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Vertical, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con.SetCaptionText(Me.txt_控除20, resources.GetString("txt_控除20.CaptionText"))
        Me.txt_控除20.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("###,##0", "", "", "-", "", "", "")
        Me.txt_控除20.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txt_控除20.Format = New GrapeCity.Win.Input.Interop.NumberFormat("###,##0", "", "", "-", "", "", "")
        Me.txt_控除20.HighlightText = True
        resources.ApplyResources(Me.txt_控除20, "txt_控除20")
        Me.txt_控除20.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txt_控除20.MinValue = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.txt_控除20.Name = "txt_控除20"
        Me.txt_控除20.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_控除20.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.txt_控除20.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        Me.txt_控除20.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_控除19
        '
        Me.con.SetCaptionFormat(Me.txt_控除19, New GrapeCity.Win.Containers.CaptionFormat(25, 0, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.Blue, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Bottom, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Vertical, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con.SetCaptionText(Me.txt_控除19, resources.GetString("txt_控除19.CaptionText"))
        Me.txt_控除19.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("###,##0", "", "", "-", "", "", "")
        Me.txt_控除19.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txt_控除19.Format = New GrapeCity.Win.Input.Interop.NumberFormat("###,##0", "", "", "-", "", "", "")
        Me.txt_控除19.HighlightText = True
        resources.ApplyResources(Me.txt_控除19, "txt_控除19")
        Me.txt_控除19.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txt_控除19.MinValue = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.txt_控除19.Name = "txt_控除19"
        Me.txt_控除19.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_控除19.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.txt_控除19.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        Me.txt_控除19.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_控除18
        '
        Me.con.SetCaptionFormat(Me.txt_控除18, New GrapeCity.Win.Containers.CaptionFormat(25, 0, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.Blue, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Bottom, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Vertical, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con.SetCaptionText(Me.txt_控除18, resources.GetString("txt_控除18.CaptionText"))
        Me.txt_控除18.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("###,##0", "", "", "-", "", "", "")
        Me.txt_控除18.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txt_控除18.Format = New GrapeCity.Win.Input.Interop.NumberFormat("###,##0", "", "", "-", "", "", "")
        Me.txt_控除18.HighlightText = True
        resources.ApplyResources(Me.txt_控除18, "txt_控除18")
        Me.txt_控除18.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txt_控除18.MinValue = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.txt_控除18.Name = "txt_控除18"
        Me.txt_控除18.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_控除18.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.txt_控除18.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        Me.txt_控除18.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_控除17
        '
        Me.con.SetCaptionFormat(Me.txt_控除17, New GrapeCity.Win.Containers.CaptionFormat(25, 0, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.Blue, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Bottom, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Vertical, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con.SetCaptionText(Me.txt_控除17, resources.GetString("txt_控除17.CaptionText"))
        Me.txt_控除17.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("###,##0", "", "", "-", "", "", "")
        Me.txt_控除17.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txt_控除17.Format = New GrapeCity.Win.Input.Interop.NumberFormat("###,##0", "", "", "-", "", "", "")
        Me.txt_控除17.HighlightText = True
        resources.ApplyResources(Me.txt_控除17, "txt_控除17")
        Me.txt_控除17.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txt_控除17.MinValue = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.txt_控除17.Name = "txt_控除17"
        Me.txt_控除17.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_控除17.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.txt_控除17.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        Me.txt_控除17.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_控除16
        '
        Me.con.SetCaptionFormat(Me.txt_控除16, New GrapeCity.Win.Containers.CaptionFormat(25, 0, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.Blue, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Bottom, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Vertical, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con.SetCaptionText(Me.txt_控除16, resources.GetString("txt_控除16.CaptionText"))
        Me.txt_控除16.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("###,##0", "", "", "-", "", "", "")
        Me.txt_控除16.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txt_控除16.Format = New GrapeCity.Win.Input.Interop.NumberFormat("###,##0", "", "", "-", "", "", "")
        Me.txt_控除16.HighlightText = True
        resources.ApplyResources(Me.txt_控除16, "txt_控除16")
        Me.txt_控除16.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txt_控除16.MinValue = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.txt_控除16.Name = "txt_控除16"
        Me.txt_控除16.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_控除16.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.txt_控除16.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        Me.txt_控除16.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_控除15
        '
        Me.con.SetCaptionFormat(Me.txt_控除15, New GrapeCity.Win.Containers.CaptionFormat(25, 0, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.Blue, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Bottom, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Vertical, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con.SetCaptionText(Me.txt_控除15, resources.GetString("txt_控除15.CaptionText"))
        Me.txt_控除15.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("###,##0", "", "", "-", "", "", "")
        Me.txt_控除15.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txt_控除15.Format = New GrapeCity.Win.Input.Interop.NumberFormat("###,##0", "", "", "-", "", "", "")
        Me.txt_控除15.HighlightText = True
        resources.ApplyResources(Me.txt_控除15, "txt_控除15")
        Me.txt_控除15.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txt_控除15.MinValue = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.txt_控除15.Name = "txt_控除15"
        Me.txt_控除15.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_控除15.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.txt_控除15.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        Me.txt_控除15.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_控除14
        '
        Me.con.SetCaptionFormat(Me.txt_控除14, New GrapeCity.Win.Containers.CaptionFormat(25, 0, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.Blue, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Bottom, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Vertical, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con.SetCaptionText(Me.txt_控除14, resources.GetString("txt_控除14.CaptionText"))
        Me.txt_控除14.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("###,##0", "", "", "-", "", "", "")
        Me.txt_控除14.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txt_控除14.Format = New GrapeCity.Win.Input.Interop.NumberFormat("###,##0", "", "", "-", "", "", "")
        Me.txt_控除14.HighlightText = True
        resources.ApplyResources(Me.txt_控除14, "txt_控除14")
        Me.txt_控除14.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txt_控除14.MinValue = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.txt_控除14.Name = "txt_控除14"
        Me.txt_控除14.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_控除14.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.txt_控除14.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        Me.txt_控除14.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_控除13
        '
        Me.con.SetCaptionFormat(Me.txt_控除13, New GrapeCity.Win.Containers.CaptionFormat(25, 0, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.Blue, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Bottom, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Vertical, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con.SetCaptionText(Me.txt_控除13, resources.GetString("txt_控除13.CaptionText"))
        Me.txt_控除13.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("###,##0", "", "", "-", "", "", "")
        Me.txt_控除13.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txt_控除13.Format = New GrapeCity.Win.Input.Interop.NumberFormat("###,##0", "", "", "-", "", "", "")
        Me.txt_控除13.HighlightText = True
        resources.ApplyResources(Me.txt_控除13, "txt_控除13")
        Me.txt_控除13.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txt_控除13.MinValue = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.txt_控除13.Name = "txt_控除13"
        Me.txt_控除13.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_控除13.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.txt_控除13.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        Me.txt_控除13.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_控除12
        '
        Me.con.SetCaptionFormat(Me.txt_控除12, New GrapeCity.Win.Containers.CaptionFormat(25, 0, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.Blue, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Bottom, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Vertical, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con.SetCaptionText(Me.txt_控除12, resources.GetString("txt_控除12.CaptionText"))
        Me.txt_控除12.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("###,##0", "", "", "-", "", "", "")
        Me.txt_控除12.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txt_控除12.Format = New GrapeCity.Win.Input.Interop.NumberFormat("###,##0", "", "", "-", "", "", "")
        Me.txt_控除12.HighlightText = True
        resources.ApplyResources(Me.txt_控除12, "txt_控除12")
        Me.txt_控除12.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txt_控除12.MinValue = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.txt_控除12.Name = "txt_控除12"
        Me.txt_控除12.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_控除12.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.txt_控除12.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        Me.txt_控除12.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_控除11
        '
        Me.con.SetCaptionFormat(Me.txt_控除11, New GrapeCity.Win.Containers.CaptionFormat(25, 0, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.Blue, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Bottom, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Vertical, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con.SetCaptionText(Me.txt_控除11, resources.GetString("txt_控除11.CaptionText"))
        Me.txt_控除11.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("###,##0", "", "", "-", "", "", "")
        Me.txt_控除11.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txt_控除11.Format = New GrapeCity.Win.Input.Interop.NumberFormat("###,##0", "", "", "-", "", "", "")
        Me.txt_控除11.HighlightText = True
        resources.ApplyResources(Me.txt_控除11, "txt_控除11")
        Me.txt_控除11.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txt_控除11.MinValue = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.txt_控除11.Name = "txt_控除11"
        Me.txt_控除11.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_控除11.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.txt_控除11.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        Me.txt_控除11.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_控除10
        '
        Me.con.SetCaptionFormat(Me.txt_控除10, New GrapeCity.Win.Containers.CaptionFormat(25, 0, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.Blue, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Bottom, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Vertical, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con.SetCaptionText(Me.txt_控除10, resources.GetString("txt_控除10.CaptionText"))
        Me.txt_控除10.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("###,##0", "", "", "-", "", "", "")
        Me.txt_控除10.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txt_控除10.Format = New GrapeCity.Win.Input.Interop.NumberFormat("###,##0", "", "", "-", "", "", "")
        Me.txt_控除10.HighlightText = True
        resources.ApplyResources(Me.txt_控除10, "txt_控除10")
        Me.txt_控除10.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txt_控除10.MinValue = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.txt_控除10.Name = "txt_控除10"
        Me.txt_控除10.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_控除10.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.txt_控除10.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        Me.txt_控除10.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_控除9
        '
        Me.con.SetCaptionFormat(Me.txt_控除9, New GrapeCity.Win.Containers.CaptionFormat(25, 0, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.Blue, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Bottom, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Vertical, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con.SetCaptionText(Me.txt_控除9, resources.GetString("txt_控除9.CaptionText"))
        Me.txt_控除9.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("###,##0", "", "", "-", "", "", "")
        Me.txt_控除9.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txt_控除9.Format = New GrapeCity.Win.Input.Interop.NumberFormat("###,##0", "", "", "-", "", "", "")
        Me.txt_控除9.HighlightText = True
        resources.ApplyResources(Me.txt_控除9, "txt_控除9")
        Me.txt_控除9.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txt_控除9.MinValue = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.txt_控除9.Name = "txt_控除9"
        Me.txt_控除9.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_控除9.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.txt_控除9.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        Me.txt_控除9.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_控除8
        '
        Me.con.SetCaptionFormat(Me.txt_控除8, New GrapeCity.Win.Containers.CaptionFormat(25, 0, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.Blue, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Bottom, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Vertical, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con.SetCaptionText(Me.txt_控除8, resources.GetString("txt_控除8.CaptionText"))
        Me.txt_控除8.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("###,##0", "", "", "-", "", "", "")
        Me.txt_控除8.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txt_控除8.Format = New GrapeCity.Win.Input.Interop.NumberFormat("###,##0", "", "", "-", "", "", "")
        Me.txt_控除8.HighlightText = True
        resources.ApplyResources(Me.txt_控除8, "txt_控除8")
        Me.txt_控除8.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txt_控除8.MinValue = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.txt_控除8.Name = "txt_控除8"
        Me.txt_控除8.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_控除8.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.txt_控除8.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        Me.txt_控除8.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_控除7
        '
        Me.con.SetCaptionFormat(Me.txt_控除7, New GrapeCity.Win.Containers.CaptionFormat(25, 0, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.Blue, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Bottom, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Vertical, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con.SetCaptionText(Me.txt_控除7, resources.GetString("txt_控除7.CaptionText"))
        Me.txt_控除7.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("#,###,##0", "", "", "-", "", "", "")
        Me.txt_控除7.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txt_控除7.Format = New GrapeCity.Win.Input.Interop.NumberFormat("#,###,##0", "", "", "-", "", "", "")
        Me.txt_控除7.HighlightText = True
        resources.ApplyResources(Me.txt_控除7, "txt_控除7")
        Me.txt_控除7.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txt_控除7.MinValue = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.txt_控除7.Name = "txt_控除7"
        Me.txt_控除7.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_控除7.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.txt_控除7.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        Me.txt_控除7.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_控除6
        '
        Me.txt_控除6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.con.SetCaptionFormat(Me.txt_控除6, New GrapeCity.Win.Containers.CaptionFormat(25, 0, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.Blue, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Bottom, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Vertical, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con.SetCaptionText(Me.txt_控除6, resources.GetString("txt_控除6.CaptionText"))
        Me.txt_控除6.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("###,###,##0", "", "", "-", "", "", "")
        Me.txt_控除6.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txt_控除6.Format = New GrapeCity.Win.Input.Interop.NumberFormat("###,###,##0", "", "", "-", "", "", "")
        Me.txt_控除6.HighlightText = True
        resources.ApplyResources(Me.txt_控除6, "txt_控除6")
        Me.txt_控除6.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt_控除6.MinValue = New Decimal(New Integer() {99999999, 0, 0, -2147483648})
        Me.txt_控除6.Name = "txt_控除6"
        Me.txt_控除6.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_控除6.ReadOnly = True
        Me.txt_控除6.TabStop = False
        Me.txt_控除6.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.txt_控除6.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        Me.txt_控除6.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_控除5
        '
        Me.txt_控除5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.con.SetCaptionFormat(Me.txt_控除5, New GrapeCity.Win.Containers.CaptionFormat(25, 0, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.Blue, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Bottom, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Vertical, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con.SetCaptionText(Me.txt_控除5, resources.GetString("txt_控除5.CaptionText"))
        Me.txt_控除5.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("###,###,##0", "", "", "-", "", "", "")
        Me.txt_控除5.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txt_控除5.Format = New GrapeCity.Win.Input.Interop.NumberFormat("###,###,##0", "", "", "-", "", "", "")
        Me.txt_控除5.HighlightText = True
        resources.ApplyResources(Me.txt_控除5, "txt_控除5")
        Me.txt_控除5.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt_控除5.MinValue = New Decimal(New Integer() {99999999, 0, 0, -2147483648})
        Me.txt_控除5.Name = "txt_控除5"
        Me.txt_控除5.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_控除5.ReadOnly = True
        Me.txt_控除5.TabStop = False
        Me.txt_控除5.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.txt_控除5.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        Me.txt_控除5.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_控除4
        '
        Me.con.SetCaptionFormat(Me.txt_控除4, New GrapeCity.Win.Containers.CaptionFormat(25, 0, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.Blue, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Bottom, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Vertical, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con.SetCaptionText(Me.txt_控除4, resources.GetString("txt_控除4.CaptionText"))
        Me.txt_控除4.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("###,##0", "", "", "-", "", "", "")
        Me.txt_控除4.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txt_控除4.Format = New GrapeCity.Win.Input.Interop.NumberFormat("###,##0", "", "", "-", "", "", "")
        Me.txt_控除4.HighlightText = True
        resources.ApplyResources(Me.txt_控除4, "txt_控除4")
        Me.txt_控除4.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txt_控除4.MinValue = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.txt_控除4.Name = "txt_控除4"
        Me.txt_控除4.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_控除4.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.txt_控除4.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        Me.txt_控除4.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_控除3
        '
        Me.con.SetCaptionFormat(Me.txt_控除3, New GrapeCity.Win.Containers.CaptionFormat(25, 0, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.Blue, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Bottom, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Vertical, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con.SetCaptionText(Me.txt_控除3, resources.GetString("txt_控除3.CaptionText"))
        Me.txt_控除3.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("###,##0", "", "", "-", "", "", "")
        Me.txt_控除3.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txt_控除3.Format = New GrapeCity.Win.Input.Interop.NumberFormat("###,##0", "", "", "-", "", "", "")
        Me.txt_控除3.HighlightText = True
        resources.ApplyResources(Me.txt_控除3, "txt_控除3")
        Me.txt_控除3.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txt_控除3.MinValue = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.txt_控除3.Name = "txt_控除3"
        Me.txt_控除3.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_控除3.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.txt_控除3.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        Me.txt_控除3.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_控除2
        '
        Me.con.SetCaptionFormat(Me.txt_控除2, New GrapeCity.Win.Containers.CaptionFormat(25, 0, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.Blue, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Bottom, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Vertical, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con.SetCaptionText(Me.txt_控除2, resources.GetString("txt_控除2.CaptionText"))
        Me.txt_控除2.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("###,##0", "", "", "-", "", "", "")
        Me.txt_控除2.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txt_控除2.Format = New GrapeCity.Win.Input.Interop.NumberFormat("###,##0", "", "", "-", "", "", "")
        Me.txt_控除2.HighlightText = True
        resources.ApplyResources(Me.txt_控除2, "txt_控除2")
        Me.txt_控除2.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txt_控除2.MinValue = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.txt_控除2.Name = "txt_控除2"
        Me.txt_控除2.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_控除2.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.txt_控除2.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        Me.txt_控除2.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_控除1
        '
        Me.con.SetCaptionFormat(Me.txt_控除1, New GrapeCity.Win.Containers.CaptionFormat(25, 0, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.Blue, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Bottom, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Vertical, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con.SetCaptionText(Me.txt_控除1, resources.GetString("txt_控除1.CaptionText"))
        Me.txt_控除1.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("###,##0", "", "", "-", "", "", "")
        Me.txt_控除1.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txt_控除1.Format = New GrapeCity.Win.Input.Interop.NumberFormat("###,##0", "", "", "-", "", "", "")
        Me.txt_控除1.HighlightText = True
        resources.ApplyResources(Me.txt_控除1, "txt_控除1")
        Me.txt_控除1.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txt_控除1.MinValue = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.txt_控除1.Name = "txt_控除1"
        Me.txt_控除1.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_控除1.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.txt_控除1.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        Me.txt_控除1.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_支給18
        '
        Me.con.SetCaptionFormat(Me.txt_支給18, New GrapeCity.Win.Containers.CaptionFormat(25, 0, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.Blue, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Bottom, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Vertical, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con.SetCaptionText(Me.txt_支給18, resources.GetString("txt_支給18.CaptionText"))
        Me.txt_支給18.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("###,##0", "", "", "-", "", "", "")
        Me.txt_支給18.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txt_支給18.Format = New GrapeCity.Win.Input.Interop.NumberFormat("###,##0", "", "", "-", "", "", "")
        Me.txt_支給18.HighlightText = True
        resources.ApplyResources(Me.txt_支給18, "txt_支給18")
        Me.txt_支給18.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txt_支給18.MinValue = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.txt_支給18.Name = "txt_支給18"
        Me.txt_支給18.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_支給18.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.txt_支給18.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        Me.txt_支給18.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_支給20
        '
        Me.con.SetCaptionFormat(Me.txt_支給20, New GrapeCity.Win.Containers.CaptionFormat(25, 0, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.Blue, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Bottom, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Vertical, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con.SetCaptionText(Me.txt_支給20, resources.GetString("txt_支給20.CaptionText"))
        Me.txt_支給20.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("###,##0", "", "", "-", "", "", "")
        Me.txt_支給20.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txt_支給20.Format = New GrapeCity.Win.Input.Interop.NumberFormat("###,##0", "", "", "-", "", "", "")
        Me.txt_支給20.HighlightText = True
        resources.ApplyResources(Me.txt_支給20, "txt_支給20")
        Me.txt_支給20.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txt_支給20.MinValue = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.txt_支給20.Name = "txt_支給20"
        Me.txt_支給20.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_支給20.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.txt_支給20.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        Me.txt_支給20.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_支給19
        '
        Me.con.SetCaptionFormat(Me.txt_支給19, New GrapeCity.Win.Containers.CaptionFormat(25, 0, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.Blue, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Bottom, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Vertical, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con.SetCaptionText(Me.txt_支給19, resources.GetString("txt_支給19.CaptionText"))
        Me.txt_支給19.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("###,##0", "", "", "-", "", "", "")
        Me.txt_支給19.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txt_支給19.Format = New GrapeCity.Win.Input.Interop.NumberFormat("###,##0", "", "", "-", "", "", "")
        Me.txt_支給19.HighlightText = True
        resources.ApplyResources(Me.txt_支給19, "txt_支給19")
        Me.txt_支給19.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txt_支給19.MinValue = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.txt_支給19.Name = "txt_支給19"
        Me.txt_支給19.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_支給19.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.txt_支給19.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        Me.txt_支給19.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_支給17
        '
        Me.con.SetCaptionFormat(Me.txt_支給17, New GrapeCity.Win.Containers.CaptionFormat(25, 0, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.Blue, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Bottom, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Vertical, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con.SetCaptionText(Me.txt_支給17, resources.GetString("txt_支給17.CaptionText"))
        Me.txt_支給17.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("###,##0", "", "", "-", "", "", "")
        Me.txt_支給17.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txt_支給17.Format = New GrapeCity.Win.Input.Interop.NumberFormat("###,##0", "", "", "-", "", "", "")
        Me.txt_支給17.HighlightText = True
        resources.ApplyResources(Me.txt_支給17, "txt_支給17")
        Me.txt_支給17.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txt_支給17.MinValue = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.txt_支給17.Name = "txt_支給17"
        Me.txt_支給17.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_支給17.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.txt_支給17.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        Me.txt_支給17.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_支給16
        '
        Me.con.SetCaptionFormat(Me.txt_支給16, New GrapeCity.Win.Containers.CaptionFormat(25, 0, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.Blue, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Bottom, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Vertical, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con.SetCaptionText(Me.txt_支給16, resources.GetString("txt_支給16.CaptionText"))
        Me.txt_支給16.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("###,##0", "", "", "-", "", "", "")
        Me.txt_支給16.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txt_支給16.Format = New GrapeCity.Win.Input.Interop.NumberFormat("###,##0", "", "", "-", "", "", "")
        Me.txt_支給16.HighlightText = True
        resources.ApplyResources(Me.txt_支給16, "txt_支給16")
        Me.txt_支給16.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txt_支給16.MinValue = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.txt_支給16.Name = "txt_支給16"
        Me.txt_支給16.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_支給16.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.txt_支給16.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        Me.txt_支給16.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_支給15
        '
        Me.con.SetCaptionFormat(Me.txt_支給15, New GrapeCity.Win.Containers.CaptionFormat(25, 0, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.Blue, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Bottom, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Vertical, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con.SetCaptionText(Me.txt_支給15, resources.GetString("txt_支給15.CaptionText"))
        Me.txt_支給15.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("###,##0", "", "", "-", "", "", "")
        Me.txt_支給15.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txt_支給15.Format = New GrapeCity.Win.Input.Interop.NumberFormat("###,##0", "", "", "-", "", "", "")
        Me.txt_支給15.HighlightText = True
        resources.ApplyResources(Me.txt_支給15, "txt_支給15")
        Me.txt_支給15.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txt_支給15.MinValue = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.txt_支給15.Name = "txt_支給15"
        Me.txt_支給15.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_支給15.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.txt_支給15.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        Me.txt_支給15.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_支給14
        '
        Me.con.SetCaptionFormat(Me.txt_支給14, New GrapeCity.Win.Containers.CaptionFormat(25, 0, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.Blue, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Bottom, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Vertical, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con.SetCaptionText(Me.txt_支給14, resources.GetString("txt_支給14.CaptionText"))
        Me.txt_支給14.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("###,##0", "", "", "-", "", "", "")
        Me.txt_支給14.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txt_支給14.Format = New GrapeCity.Win.Input.Interop.NumberFormat("###,##0", "", "", "-", "", "", "")
        Me.txt_支給14.HighlightText = True
        resources.ApplyResources(Me.txt_支給14, "txt_支給14")
        Me.txt_支給14.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txt_支給14.MinValue = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.txt_支給14.Name = "txt_支給14"
        Me.txt_支給14.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_支給14.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.txt_支給14.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        Me.txt_支給14.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_支給13
        '
        Me.con.SetCaptionFormat(Me.txt_支給13, New GrapeCity.Win.Containers.CaptionFormat(25, 0, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.Blue, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Bottom, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Vertical, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con.SetCaptionText(Me.txt_支給13, resources.GetString("txt_支給13.CaptionText"))
        Me.txt_支給13.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("###,##0", "", "", "-", "", "", "")
        Me.txt_支給13.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txt_支給13.Format = New GrapeCity.Win.Input.Interop.NumberFormat("###,##0", "", "", "-", "", "", "")
        Me.txt_支給13.HighlightText = True
        resources.ApplyResources(Me.txt_支給13, "txt_支給13")
        Me.txt_支給13.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txt_支給13.MinValue = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.txt_支給13.Name = "txt_支給13"
        Me.txt_支給13.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_支給13.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.txt_支給13.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        Me.txt_支給13.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_支給12
        '
        Me.con.SetCaptionFormat(Me.txt_支給12, New GrapeCity.Win.Containers.CaptionFormat(25, 0, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.Blue, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Bottom, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Vertical, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con.SetCaptionText(Me.txt_支給12, resources.GetString("txt_支給12.CaptionText"))
        Me.txt_支給12.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("###,##0", "", "", "-", "", "", "")
        Me.txt_支給12.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txt_支給12.Format = New GrapeCity.Win.Input.Interop.NumberFormat("###,##0", "", "", "-", "", "", "")
        Me.txt_支給12.HighlightText = True
        resources.ApplyResources(Me.txt_支給12, "txt_支給12")
        Me.txt_支給12.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txt_支給12.MinValue = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.txt_支給12.Name = "txt_支給12"
        Me.txt_支給12.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_支給12.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.txt_支給12.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        Me.txt_支給12.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_支給11
        '
        Me.con.SetCaptionFormat(Me.txt_支給11, New GrapeCity.Win.Containers.CaptionFormat(25, 0, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.Blue, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Bottom, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Vertical, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con.SetCaptionText(Me.txt_支給11, resources.GetString("txt_支給11.CaptionText"))
        Me.txt_支給11.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("###,##0", "", "", "-", "", "", "")
        Me.txt_支給11.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txt_支給11.Format = New GrapeCity.Win.Input.Interop.NumberFormat("###,##0", "", "", "-", "", "", "")
        Me.txt_支給11.HighlightText = True
        resources.ApplyResources(Me.txt_支給11, "txt_支給11")
        Me.txt_支給11.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txt_支給11.MinValue = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.txt_支給11.Name = "txt_支給11"
        Me.txt_支給11.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_支給11.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.txt_支給11.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        Me.txt_支給11.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_支給10
        '
        Me.con.SetCaptionFormat(Me.txt_支給10, New GrapeCity.Win.Containers.CaptionFormat(25, 0, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.Blue, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Bottom, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Vertical, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con.SetCaptionText(Me.txt_支給10, resources.GetString("txt_支給10.CaptionText"))
        Me.txt_支給10.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("###,##0", "", "", "-", "", "", "")
        Me.txt_支給10.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txt_支給10.Format = New GrapeCity.Win.Input.Interop.NumberFormat("###,##0", "", "", "-", "", "", "")
        Me.txt_支給10.HighlightText = True
        resources.ApplyResources(Me.txt_支給10, "txt_支給10")
        Me.txt_支給10.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txt_支給10.MinValue = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.txt_支給10.Name = "txt_支給10"
        Me.txt_支給10.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_支給10.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.txt_支給10.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        Me.txt_支給10.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_支給9
        '
        Me.con.SetCaptionFormat(Me.txt_支給9, New GrapeCity.Win.Containers.CaptionFormat(25, 0, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.Blue, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Bottom, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Vertical, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con.SetCaptionText(Me.txt_支給9, resources.GetString("txt_支給9.CaptionText"))
        Me.txt_支給9.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("###,##0", "", "", "-", "", "", "")
        Me.txt_支給9.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txt_支給9.Format = New GrapeCity.Win.Input.Interop.NumberFormat("###,##0", "", "", "-", "", "", "")
        Me.txt_支給9.HighlightText = True
        resources.ApplyResources(Me.txt_支給9, "txt_支給9")
        Me.txt_支給9.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txt_支給9.MinValue = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.txt_支給9.Name = "txt_支給9"
        Me.txt_支給9.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_支給9.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.txt_支給9.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        Me.txt_支給9.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_支給8
        '
        Me.con.SetCaptionFormat(Me.txt_支給8, New GrapeCity.Win.Containers.CaptionFormat(25, 0, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.Blue, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Bottom, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Vertical, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con.SetCaptionText(Me.txt_支給8, resources.GetString("txt_支給8.CaptionText"))
        Me.txt_支給8.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("###,##0", "", "", "-", "", "", "")
        Me.txt_支給8.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txt_支給8.Format = New GrapeCity.Win.Input.Interop.NumberFormat("###,##0", "", "", "-", "", "", "")
        Me.txt_支給8.HighlightText = True
        resources.ApplyResources(Me.txt_支給8, "txt_支給8")
        Me.txt_支給8.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txt_支給8.MinValue = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.txt_支給8.Name = "txt_支給8"
        Me.txt_支給8.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_支給8.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.txt_支給8.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        Me.txt_支給8.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_支給7
        '
        Me.con.SetCaptionFormat(Me.txt_支給7, New GrapeCity.Win.Containers.CaptionFormat(25, 0, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.Blue, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Bottom, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Vertical, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con.SetCaptionText(Me.txt_支給7, resources.GetString("txt_支給7.CaptionText"))
        Me.txt_支給7.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("###,##0", "", "", "-", "", "", "")
        Me.txt_支給7.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txt_支給7.Format = New GrapeCity.Win.Input.Interop.NumberFormat("###,##0", "", "", "-", "", "", "")
        Me.txt_支給7.HighlightText = True
        resources.ApplyResources(Me.txt_支給7, "txt_支給7")
        Me.txt_支給7.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txt_支給7.MinValue = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.txt_支給7.Name = "txt_支給7"
        Me.txt_支給7.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_支給7.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.txt_支給7.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        Me.txt_支給7.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_支給6
        '
        Me.con.SetCaptionFormat(Me.txt_支給6, New GrapeCity.Win.Containers.CaptionFormat(25, 0, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.Blue, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Bottom, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Vertical, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con.SetCaptionText(Me.txt_支給6, resources.GetString("txt_支給6.CaptionText"))
        Me.txt_支給6.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("###,##0", "", "", "-", "", "", "")
        Me.txt_支給6.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txt_支給6.Format = New GrapeCity.Win.Input.Interop.NumberFormat("###,##0", "", "", "-", "", "", "")
        Me.txt_支給6.HighlightText = True
        resources.ApplyResources(Me.txt_支給6, "txt_支給6")
        Me.txt_支給6.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txt_支給6.MinValue = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.txt_支給6.Name = "txt_支給6"
        Me.txt_支給6.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_支給6.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.txt_支給6.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        Me.txt_支給6.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_支給5
        '
        Me.con.SetCaptionFormat(Me.txt_支給5, New GrapeCity.Win.Containers.CaptionFormat(25, 0, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.Blue, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Bottom, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Vertical, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con.SetCaptionText(Me.txt_支給5, resources.GetString("txt_支給5.CaptionText"))
        Me.txt_支給5.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("###,##0", "", "", "-", "", "", "")
        Me.txt_支給5.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txt_支給5.Format = New GrapeCity.Win.Input.Interop.NumberFormat("###,##0", "", "", "-", "", "", "")
        Me.txt_支給5.HighlightText = True
        resources.ApplyResources(Me.txt_支給5, "txt_支給5")
        Me.txt_支給5.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txt_支給5.MinValue = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.txt_支給5.Name = "txt_支給5"
        Me.txt_支給5.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_支給5.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.txt_支給5.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        Me.txt_支給5.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_支給4
        '
        Me.con.SetCaptionFormat(Me.txt_支給4, New GrapeCity.Win.Containers.CaptionFormat(25, 0, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.Blue, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Bottom, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Vertical, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con.SetCaptionText(Me.txt_支給4, resources.GetString("txt_支給4.CaptionText"))
        Me.txt_支給4.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("###,##0", "", "", "-", "", "", "")
        Me.txt_支給4.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txt_支給4.Format = New GrapeCity.Win.Input.Interop.NumberFormat("###,##0", "", "", "-", "", "", "")
        Me.txt_支給4.HighlightText = True
        resources.ApplyResources(Me.txt_支給4, "txt_支給4")
        Me.txt_支給4.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txt_支給4.MinValue = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.txt_支給4.Name = "txt_支給4"
        Me.txt_支給4.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_支給4.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.txt_支給4.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        Me.txt_支給4.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_支給3
        '
        Me.con.SetCaptionFormat(Me.txt_支給3, New GrapeCity.Win.Containers.CaptionFormat(25, 0, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.Blue, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Bottom, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Vertical, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con.SetCaptionText(Me.txt_支給3, resources.GetString("txt_支給3.CaptionText"))
        Me.txt_支給3.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("###,##0", "", "", "-", "", "", "")
        Me.txt_支給3.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txt_支給3.Format = New GrapeCity.Win.Input.Interop.NumberFormat("###,##0", "", "", "-", "", "", "")
        Me.txt_支給3.HighlightText = True
        resources.ApplyResources(Me.txt_支給3, "txt_支給3")
        Me.txt_支給3.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txt_支給3.MinValue = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.txt_支給3.Name = "txt_支給3"
        Me.txt_支給3.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_支給3.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.txt_支給3.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        Me.txt_支給3.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_支給2
        '
        Me.con.SetCaptionFormat(Me.txt_支給2, New GrapeCity.Win.Containers.CaptionFormat(25, 0, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.Blue, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Bottom, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Vertical, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con.SetCaptionText(Me.txt_支給2, resources.GetString("txt_支給2.CaptionText"))
        Me.txt_支給2.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("###,##0", "", "", "-", "", "", "")
        Me.txt_支給2.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txt_支給2.Format = New GrapeCity.Win.Input.Interop.NumberFormat("###,##0", "", "", "-", "", "", "")
        Me.txt_支給2.HighlightText = True
        resources.ApplyResources(Me.txt_支給2, "txt_支給2")
        Me.txt_支給2.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txt_支給2.MinValue = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.txt_支給2.Name = "txt_支給2"
        Me.txt_支給2.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_支給2.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.txt_支給2.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        Me.txt_支給2.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_支給1
        '
        Me.con.SetCaptionFormat(Me.txt_支給1, New GrapeCity.Win.Containers.CaptionFormat(25, 0, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.Blue, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Bottom, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Vertical, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con.SetCaptionText(Me.txt_支給1, resources.GetString("txt_支給1.CaptionText"))
        Me.txt_支給1.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("#,###,##0", "", "", "-", "", "", "")
        Me.txt_支給1.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txt_支給1.Format = New GrapeCity.Win.Input.Interop.NumberFormat("#,###,##0", "", "", "-", "", "", "")
        Me.txt_支給1.HighlightText = True
        resources.ApplyResources(Me.txt_支給1, "txt_支給1")
        Me.txt_支給1.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txt_支給1.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_支給1.Name = "txt_支給1"
        Me.txt_支給1.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_支給1.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.txt_支給1.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        Me.txt_支給1.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_社員番号
        '
        Me.con.SetCaptionFormat(Me.txt_社員番号, New GrapeCity.Win.Containers.CaptionFormat(25, 0, System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer)), System.Drawing.Color.Blue, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Bottom, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Vertical, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con.SetCaptionText(Me.txt_社員番号, resources.GetString("txt_社員番号.CaptionText"))
        Me.txt_社員番号.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("###", "", "", "-", "", "", "Null")
        Me.txt_社員番号.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txt_社員番号.Format = New GrapeCity.Win.Input.Interop.NumberFormat("###", "", "", "-", "", "", "")
        Me.txt_社員番号.HighlightText = True
        resources.ApplyResources(Me.txt_社員番号, "txt_社員番号")
        Me.txt_社員番号.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txt_社員番号.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_社員番号.Name = "txt_社員番号"
        Me.txt_社員番号.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_社員番号.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_社員番号.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        Me.txt_社員番号.Value = Nothing
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Blue
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Name = "Label3"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Blue
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Name = "Label2"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Blue
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Name = "Label1"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Blue
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'dte_出勤分
        '
        Me.dte_出勤分.DisplayFormat = New GrapeCity.Win.Input.Interop.DateDisplayFormat("mm分", "", "")
        Me.dte_出勤分.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.dte_出勤分.DropDownCalendar.FocusDate = New GrapeCity.Win.Input.Interop.DateTimeEx(New Date(2008, 4, 23, 0, 0, 0, 0))
        Me.dte_出勤分.DropDownCalendar.SelectedDate = New GrapeCity.Win.Input.Interop.DateTimeEx(New Date(2008, 4, 23, 0, 0, 0, 0))
        Me.dte_出勤分.DropDownCalendar.Size = New System.Drawing.Size(158, 165)
        resources.ApplyResources(Me.dte_出勤分, "dte_出勤分")
        Me.dte_出勤分.Format = New GrapeCity.Win.Input.Interop.DateFormat("mm分", "", "")
        Me.dte_出勤分.HighlightText = GrapeCity.Win.Input.Interop.HighlightText.Field
        Me.dte_出勤分.Name = "dte_出勤分"
        Me.dte_出勤分.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.dte_出勤分.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Bottom
        Me.dte_出勤分.Value = Nothing
        '
        'Label14
        '
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.Name = "Label14"
        '
        'StatusStrip1
        '
        resources.ApplyResources(Me.StatusStrip1, "StatusStrip1")
        Me.StatusStrip1.Name = "StatusStrip1"
        '
        'btn_Copy
        '
        resources.ApplyResources(Me.btn_Copy, "btn_Copy")
        Me.btn_Copy.Name = "btn_Copy"
        Me.btn_Copy.UseVisualStyleBackColor = True
        '
        'btn_取消
        '
        resources.ApplyResources(Me.btn_取消, "btn_取消")
        Me.btn_取消.Name = "btn_取消"
        Me.btn_取消.UseVisualStyleBackColor = True
        '
        'btn_従業員
        '
        resources.ApplyResources(Me.btn_従業員, "btn_従業員")
        Me.btn_従業員.Name = "btn_従業員"
        Me.btn_従業員.UseVisualStyleBackColor = True
        '
        'lbl_従業員入力Msg
        '
        resources.ApplyResources(Me.lbl_従業員入力Msg, "lbl_従業員入力Msg")
        Me.lbl_従業員入力Msg.ForeColor = System.Drawing.Color.Red
        Me.lbl_従業員入力Msg.Name = "lbl_従業員入力Msg"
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
        Me.dgv_従業員.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.No, Me.氏名, Me.状態})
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
        '状態
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.状態.DefaultCellStyle = DataGridViewCellStyle5
        resources.ApplyResources(Me.状態, "状態")
        Me.状態.Name = "状態"
        Me.状態.ReadOnly = True
        '
        'btn_削除
        '
        resources.ApplyResources(Me.btn_削除, "btn_削除")
        Me.btn_削除.Name = "btn_削除"
        Me.btn_削除.UseVisualStyleBackColor = True
        '
        'GcShortcut1
        '
        '
        'frmSLY0100_給与入力
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.Controls.Add(Me.btn_削除)
        Me.Controls.Add(Me.dgv_従業員)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.lbl_従業員入力Msg)
        Me.Controls.Add(Me.btn_従業員)
        Me.Controls.Add(Me.btn_取消)
        Me.Controls.Add(Me.btn_Copy)
        Me.Controls.Add(Me.lbl_Message)
        Me.Controls.Add(Me.btn_入力種別)
        Me.Controls.Add(Me.btn_控除計算)
        Me.Controls.Add(Me.con)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.btn_印刷)
        Me.Controls.Add(Me.btn_登録)
        Me.Controls.Add(Me.btn_閉じる)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "frmSLY0100_給与入力"
        Me.con.ResumeLayout(False)
        Me.con.PerformLayout()
        CType(Me.txt_扶養人数, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_深夜出勤時, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_休日出勤時, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_時間外時, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_遅早時, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_出勤時, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_年末調整徴収金, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_年末調整還付金, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dte_深夜出勤分, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dte_休日出勤分, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dte_時間外分, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dte_遅早分, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_有休残, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_欠勤, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_有休, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_特休, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_休出, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_出勤, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_合計8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_合計7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_合計6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_合計5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_合計4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_合計3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_合計2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_合計1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_控除20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_控除19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_控除18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_控除17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_控除16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_控除15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_控除14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_控除13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_控除12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_控除11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_控除10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_控除9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_控除8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_控除7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_控除6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_控除5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_控除4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_控除3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_控除2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_控除1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_支給18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_支給20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_支給19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_支給17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_支給16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_支給15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_支給14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_支給13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_支給12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_支給11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_支給10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_支給9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_支給8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_支給7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_支給6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_支給5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_支給4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_支給3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_支給2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_支給1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_社員番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dte_出勤分, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_従業員, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
