Partial Class SLY9200_保険率所得税率マスタ
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SLY9200_保険率所得税率マスタ))
        Dim CurrencyCellType1 As FarPoint.Win.Spread.CellType.CurrencyCellType = New FarPoint.Win.Spread.CellType.CurrencyCellType()
        Dim CurrencyCellType2 As FarPoint.Win.Spread.CellType.CurrencyCellType = New FarPoint.Win.Spread.CellType.CurrencyCellType()
        Dim CurrencyCellType3 As FarPoint.Win.Spread.CellType.CurrencyCellType = New FarPoint.Win.Spread.CellType.CurrencyCellType()
        Dim CurrencyCellType4 As FarPoint.Win.Spread.CellType.CurrencyCellType = New FarPoint.Win.Spread.CellType.CurrencyCellType()
        Dim CurrencyCellType5 As FarPoint.Win.Spread.CellType.CurrencyCellType = New FarPoint.Win.Spread.CellType.CurrencyCellType()
        Dim CurrencyCellType6 As FarPoint.Win.Spread.CellType.CurrencyCellType = New FarPoint.Win.Spread.CellType.CurrencyCellType()
        Dim CurrencyCellType7 As FarPoint.Win.Spread.CellType.CurrencyCellType = New FarPoint.Win.Spread.CellType.CurrencyCellType()
        Dim CurrencyCellType8 As FarPoint.Win.Spread.CellType.CurrencyCellType = New FarPoint.Win.Spread.CellType.CurrencyCellType()
        Dim CurrencyCellType9 As FarPoint.Win.Spread.CellType.CurrencyCellType = New FarPoint.Win.Spread.CellType.CurrencyCellType()
        Dim CurrencyCellType10 As FarPoint.Win.Spread.CellType.CurrencyCellType = New FarPoint.Win.Spread.CellType.CurrencyCellType()
        Dim CurrencyCellType11 As FarPoint.Win.Spread.CellType.CurrencyCellType = New FarPoint.Win.Spread.CellType.CurrencyCellType()
        Dim CurrencyCellType12 As FarPoint.Win.Spread.CellType.CurrencyCellType = New FarPoint.Win.Spread.CellType.CurrencyCellType()
        Dim CurrencyCellType13 As FarPoint.Win.Spread.CellType.CurrencyCellType = New FarPoint.Win.Spread.CellType.CurrencyCellType()
        Dim CurrencyCellType14 As FarPoint.Win.Spread.CellType.CurrencyCellType = New FarPoint.Win.Spread.CellType.CurrencyCellType()
        Dim CurrencyCellType15 As FarPoint.Win.Spread.CellType.CurrencyCellType = New FarPoint.Win.Spread.CellType.CurrencyCellType()
        Dim CurrencyCellType16 As FarPoint.Win.Spread.CellType.CurrencyCellType = New FarPoint.Win.Spread.CellType.CurrencyCellType()
        Dim CurrencyCellType17 As FarPoint.Win.Spread.CellType.CurrencyCellType = New FarPoint.Win.Spread.CellType.CurrencyCellType()
        Dim CurrencyCellType18 As FarPoint.Win.Spread.CellType.CurrencyCellType = New FarPoint.Win.Spread.CellType.CurrencyCellType()
        Dim CurrencyCellType19 As FarPoint.Win.Spread.CellType.CurrencyCellType = New FarPoint.Win.Spread.CellType.CurrencyCellType()
        Dim CurrencyCellType20 As FarPoint.Win.Spread.CellType.CurrencyCellType = New FarPoint.Win.Spread.CellType.CurrencyCellType()
        Dim CurrencyCellType21 As FarPoint.Win.Spread.CellType.CurrencyCellType = New FarPoint.Win.Spread.CellType.CurrencyCellType()
        Dim CurrencyCellType22 As FarPoint.Win.Spread.CellType.CurrencyCellType = New FarPoint.Win.Spread.CellType.CurrencyCellType()
        Dim CurrencyCellType23 As FarPoint.Win.Spread.CellType.CurrencyCellType = New FarPoint.Win.Spread.CellType.CurrencyCellType()
        Dim CurrencyCellType24 As FarPoint.Win.Spread.CellType.CurrencyCellType = New FarPoint.Win.Spread.CellType.CurrencyCellType()
        Dim CurrencyCellType25 As FarPoint.Win.Spread.CellType.CurrencyCellType = New FarPoint.Win.Spread.CellType.CurrencyCellType()
        Dim CurrencyCellType26 As FarPoint.Win.Spread.CellType.CurrencyCellType = New FarPoint.Win.Spread.CellType.CurrencyCellType()
        Dim CurrencyCellType27 As FarPoint.Win.Spread.CellType.CurrencyCellType = New FarPoint.Win.Spread.CellType.CurrencyCellType()
        Dim CurrencyCellType28 As FarPoint.Win.Spread.CellType.CurrencyCellType = New FarPoint.Win.Spread.CellType.CurrencyCellType()
        Dim CurrencyCellType29 As FarPoint.Win.Spread.CellType.CurrencyCellType = New FarPoint.Win.Spread.CellType.CurrencyCellType()
        Dim CurrencyCellType30 As FarPoint.Win.Spread.CellType.CurrencyCellType = New FarPoint.Win.Spread.CellType.CurrencyCellType()
        Dim CurrencyCellType31 As FarPoint.Win.Spread.CellType.CurrencyCellType = New FarPoint.Win.Spread.CellType.CurrencyCellType()
        Dim CurrencyCellType32 As FarPoint.Win.Spread.CellType.CurrencyCellType = New FarPoint.Win.Spread.CellType.CurrencyCellType()
        Dim CurrencyCellType33 As FarPoint.Win.Spread.CellType.CurrencyCellType = New FarPoint.Win.Spread.CellType.CurrencyCellType()
        Dim CurrencyCellType34 As FarPoint.Win.Spread.CellType.CurrencyCellType = New FarPoint.Win.Spread.CellType.CurrencyCellType()
        Dim CurrencyCellType35 As FarPoint.Win.Spread.CellType.CurrencyCellType = New FarPoint.Win.Spread.CellType.CurrencyCellType()
        Dim CurrencyCellType36 As FarPoint.Win.Spread.CellType.CurrencyCellType = New FarPoint.Win.Spread.CellType.CurrencyCellType()
        Dim CurrencyCellType37 As FarPoint.Win.Spread.CellType.CurrencyCellType = New FarPoint.Win.Spread.CellType.CurrencyCellType()
        Dim CurrencyCellType38 As FarPoint.Win.Spread.CellType.CurrencyCellType = New FarPoint.Win.Spread.CellType.CurrencyCellType()
        Dim CurrencyCellType39 As FarPoint.Win.Spread.CellType.CurrencyCellType = New FarPoint.Win.Spread.CellType.CurrencyCellType()
        Me.lbl_Message = New System.Windows.Forms.Label()
        Me.btn_登録 = New System.Windows.Forms.Button()
        Me.btn_閉じる = New System.Windows.Forms.Button()
        Me.lbl_適用終了_健康保険 = New System.Windows.Forms.Label()
        Me.lbl_適用開始_健康保険 = New System.Windows.Forms.Label()
        Me.btn_新規作成_健康保険 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lbl_適用終了_所得税 = New System.Windows.Forms.Label()
        Me.lbl_適用開始_所得税 = New System.Windows.Forms.Label()
        Me.btn_新規作成_所得税 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lbl_適用終了_雇用保険 = New System.Windows.Forms.Label()
        Me.lbl_適用開始_雇用保険 = New System.Windows.Forms.Label()
        Me.btn_新規作成_雇用保険 = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.spd_雇用保険 = New FarPoint.Win.Spread.FpSpread()
        Me.spd_雇用保険_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.lbl_適用終了_厚生年金 = New System.Windows.Forms.Label()
        Me.lbl_適用開始_厚生年金 = New System.Windows.Forms.Label()
        Me.btn_新規作成_厚生年金 = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.spd_厚生年金 = New FarPoint.Win.Spread.FpSpread()
        Me.spd_厚生年金_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.pBar = New System.Windows.Forms.ProgressBar()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.健康保険料率 = New System.Windows.Forms.TabPage()
        Me.lbl_Msg3 = New System.Windows.Forms.Label()
        Me.btn_健康保険_再取 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cmb_保険率都道府県 = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmb_適用年月_健康保険 = New System.Windows.Forms.ComboBox()
        Me.所得税率 = New System.Windows.Forms.TabPage()
        Me.btn_所得税_再取 = New System.Windows.Forms.Button()
        Me.Tab_所得税 = New System.Windows.Forms.TabControl()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.lbl_Msg1 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.spd_所得税_表2 = New FarPoint.Win.Spread.FpSpread()
        Me.spd_所得税_表2_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.lbl_Msg2 = New System.Windows.Forms.Label()
        Me.spd_所得税_表5 = New FarPoint.Win.Spread.FpSpread()
        Me.spd_所得税_表5_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.spd_所得税_表4 = New FarPoint.Win.Spread.FpSpread()
        Me.spd_所得税_表4_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.cmb_適用年月_所得税 = New System.Windows.Forms.ComboBox()
        Me.都道府県別_健康保険率 = New System.Windows.Forms.TabPage()
        Me.lbl_Msg4 = New System.Windows.Forms.Label()
        Me.btn_都道府県_再取 = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lbl_適用年月_健康保険 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.spd_都道府県別保険率 = New FarPoint.Win.Spread.FpSpread()
        Me.spd_都道府県別保険率_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.雇用保険率 = New System.Windows.Forms.TabPage()
        Me.lbl_Msg5 = New System.Windows.Forms.Label()
        Me.btn_雇用保険_再取 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmb_適用年月_雇用保険 = New System.Windows.Forms.ComboBox()
        Me.厚生年金 = New System.Windows.Forms.TabPage()
        Me.lbl_Msg6 = New System.Windows.Forms.Label()
        Me.btn_厚生年金_再取 = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.cmb_適用年月_厚生年金 = New System.Windows.Forms.ComboBox()
        Me.btn_前回COPY = New System.Windows.Forms.Button()
        Me.btn_削除 = New System.Windows.Forms.Button()
        Me.btn_エクセル取込 = New System.Windows.Forms.Button()
        Me.btn_エクスポート = New System.Windows.Forms.Button()
        Me.spd_保険1_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.spd_保険1 = New FarPoint.Win.Spread.FpSpread()
        CType(Me.spd_雇用保険, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spd_雇用保険_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spd_厚生年金, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spd_厚生年金_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.健康保険料率.SuspendLayout()
        Me.所得税率.SuspendLayout()
        Me.Tab_所得税.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        CType(Me.spd_所得税_表2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spd_所得税_表2_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage8.SuspendLayout()
        CType(Me.spd_所得税_表5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spd_所得税_表5_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spd_所得税_表4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spd_所得税_表4_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.都道府県別_健康保険率.SuspendLayout()
        CType(Me.spd_都道府県別保険率, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spd_都道府県別保険率_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.雇用保険率.SuspendLayout()
        Me.厚生年金.SuspendLayout()
        CType(Me.spd_保険1_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spd_保険1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbl_Message
        '
        Me.lbl_Message.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        resources.ApplyResources(Me.lbl_Message, "lbl_Message")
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
        'lbl_適用終了_健康保険
        '
        resources.ApplyResources(Me.lbl_適用終了_健康保険, "lbl_適用終了_健康保険")
        Me.lbl_適用終了_健康保険.Name = "lbl_適用終了_健康保険"
        '
        'lbl_適用開始_健康保険
        '
        resources.ApplyResources(Me.lbl_適用開始_健康保険, "lbl_適用開始_健康保険")
        Me.lbl_適用開始_健康保険.Name = "lbl_適用開始_健康保険"
        '
        'btn_新規作成_健康保険
        '
        resources.ApplyResources(Me.btn_新規作成_健康保険, "btn_新規作成_健康保険")
        Me.btn_新規作成_健康保険.Name = "btn_新規作成_健康保険"
        Me.btn_新規作成_健康保険.UseVisualStyleBackColor = True
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'lbl_適用終了_所得税
        '
        resources.ApplyResources(Me.lbl_適用終了_所得税, "lbl_適用終了_所得税")
        Me.lbl_適用終了_所得税.Name = "lbl_適用終了_所得税"
        '
        'lbl_適用開始_所得税
        '
        resources.ApplyResources(Me.lbl_適用開始_所得税, "lbl_適用開始_所得税")
        Me.lbl_適用開始_所得税.Name = "lbl_適用開始_所得税"
        '
        'btn_新規作成_所得税
        '
        resources.ApplyResources(Me.btn_新規作成_所得税, "btn_新規作成_所得税")
        Me.btn_新規作成_所得税.Name = "btn_新規作成_所得税"
        Me.btn_新規作成_所得税.UseVisualStyleBackColor = True
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'lbl_適用終了_雇用保険
        '
        resources.ApplyResources(Me.lbl_適用終了_雇用保険, "lbl_適用終了_雇用保険")
        Me.lbl_適用終了_雇用保険.Name = "lbl_適用終了_雇用保険"
        '
        'lbl_適用開始_雇用保険
        '
        resources.ApplyResources(Me.lbl_適用開始_雇用保険, "lbl_適用開始_雇用保険")
        Me.lbl_適用開始_雇用保険.Name = "lbl_適用開始_雇用保険"
        '
        'btn_新規作成_雇用保険
        '
        resources.ApplyResources(Me.btn_新規作成_雇用保険, "btn_新規作成_雇用保険")
        Me.btn_新規作成_雇用保険.Name = "btn_新規作成_雇用保険"
        Me.btn_新規作成_雇用保険.UseVisualStyleBackColor = True
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        '
        'spd_雇用保険
        '
        resources.ApplyResources(Me.spd_雇用保険, "spd_雇用保険")
        Me.spd_雇用保険.BackColor = System.Drawing.SystemColors.Control
        Me.spd_雇用保険.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.spd_雇用保険.EditModeReplace = True
        Me.spd_雇用保険.FocusRenderer = New FarPoint.Win.Spread.CustomFocusIndicatorRenderer(CType(resources.GetObject("spd_雇用保険.FocusRenderer"), System.Drawing.Bitmap), 1)
        Me.spd_雇用保険.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.spd_雇用保険.Name = "spd_雇用保険"
        Me.spd_雇用保険.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.spd_雇用保険_Sheet1})
        Me.spd_雇用保険.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.spd_雇用保険.SetViewportTopRow(0, 0, 1)
        Me.spd_雇用保険.SetActiveViewport(0, -1, 0)
        '
        'spd_雇用保険_Sheet1
        '
        Me.spd_雇用保険_Sheet1.Reset()
        Me.spd_雇用保険_Sheet1.SheetName = "Sheet1"
        Me.spd_雇用保険_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.spd_雇用保険_Sheet1.ColumnCount = 4
        Me.spd_雇用保険_Sheet1.RowCount = 1
        Me.spd_雇用保険_Sheet1.FrozenRowCount = 5
        Me.spd_雇用保険_Sheet1.Models = CType(resources.GetObject("spd_雇用保険_Sheet1.Models"), FarPoint.Win.Spread.SheetView.DocumentModels)
        Me.spd_雇用保険_Sheet1.RowHeader.Visible = False
        Me.spd_雇用保険_Sheet1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.spd_雇用保険_Sheet1.SelectionStyle = FarPoint.Win.Spread.SelectionStyles.SelectionColors
        '
        'lbl_適用終了_厚生年金
        '
        resources.ApplyResources(Me.lbl_適用終了_厚生年金, "lbl_適用終了_厚生年金")
        Me.lbl_適用終了_厚生年金.Name = "lbl_適用終了_厚生年金"
        '
        'lbl_適用開始_厚生年金
        '
        resources.ApplyResources(Me.lbl_適用開始_厚生年金, "lbl_適用開始_厚生年金")
        Me.lbl_適用開始_厚生年金.Name = "lbl_適用開始_厚生年金"
        '
        'btn_新規作成_厚生年金
        '
        resources.ApplyResources(Me.btn_新規作成_厚生年金, "btn_新規作成_厚生年金")
        Me.btn_新規作成_厚生年金.Name = "btn_新規作成_厚生年金"
        Me.btn_新規作成_厚生年金.UseVisualStyleBackColor = True
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'spd_厚生年金
        '
        resources.ApplyResources(Me.spd_厚生年金, "spd_厚生年金")
        Me.spd_厚生年金.BackColor = System.Drawing.SystemColors.Control
        Me.spd_厚生年金.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.spd_厚生年金.EditModeReplace = True
        Me.spd_厚生年金.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.spd_厚生年金.Name = "spd_厚生年金"
        Me.spd_厚生年金.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.spd_厚生年金_Sheet1})
        Me.spd_厚生年金.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.spd_厚生年金.SetViewportTopRow(0, 0, 5)
        Me.spd_厚生年金.SetActiveViewport(0, -1, 0)
        '
        'spd_厚生年金_Sheet1
        '
        Me.spd_厚生年金_Sheet1.Reset()
        Me.spd_厚生年金_Sheet1.SheetName = "Sheet1"
        Me.spd_厚生年金_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.spd_厚生年金_Sheet1.ColumnCount = 6
        Me.spd_厚生年金_Sheet1.RowCount = 37
        Me.spd_厚生年金_Sheet1.FrozenRowCount = 5
        Me.spd_厚生年金_Sheet1.Models = CType(resources.GetObject("spd_厚生年金_Sheet1.Models"), FarPoint.Win.Spread.SheetView.DocumentModels)
        Me.spd_厚生年金_Sheet1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.spd_厚生年金_Sheet1.SelectionStyle = FarPoint.Win.Spread.SelectionStyles.SelectionColors
        '
        'pBar
        '
        resources.ApplyResources(Me.pBar, "pBar")
        Me.pBar.Maximum = 1000
        Me.pBar.Name = "pBar"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.健康保険料率)
        Me.TabControl1.Controls.Add(Me.所得税率)
        Me.TabControl1.Controls.Add(Me.都道府県別_健康保険率)
        Me.TabControl1.Controls.Add(Me.雇用保険率)
        Me.TabControl1.Controls.Add(Me.厚生年金)
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        '
        '健康保険料率
        '
        Me.健康保険料率.Controls.Add(Me.lbl_Msg3)
        Me.健康保険料率.Controls.Add(Me.btn_健康保険_再取)
        Me.健康保険料率.Controls.Add(Me.Label4)
        Me.健康保険料率.Controls.Add(Me.cmb_保険率都道府県)
        Me.健康保険料率.Controls.Add(Me.lbl_適用終了_健康保険)
        Me.健康保険料率.Controls.Add(Me.spd_保険1)
        Me.健康保険料率.Controls.Add(Me.Label1)
        Me.健康保険料率.Controls.Add(Me.lbl_適用開始_健康保険)
        Me.健康保険料率.Controls.Add(Me.Label5)
        Me.健康保険料率.Controls.Add(Me.cmb_適用年月_健康保険)
        Me.健康保険料率.Controls.Add(Me.btn_新規作成_健康保険)
        resources.ApplyResources(Me.健康保険料率, "健康保険料率")
        Me.健康保険料率.Name = "健康保険料率"
        Me.健康保険料率.UseVisualStyleBackColor = True
        '
        'lbl_Msg3
        '
        Me.lbl_Msg3.BackColor = System.Drawing.Color.LightGreen
        resources.ApplyResources(Me.lbl_Msg3, "lbl_Msg3")
        Me.lbl_Msg3.Name = "lbl_Msg3"
        '
        'btn_健康保険_再取
        '
        resources.ApplyResources(Me.btn_健康保険_再取, "btn_健康保険_再取")
        Me.btn_健康保険_再取.Name = "btn_健康保険_再取"
        Me.btn_健康保険_再取.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.RoyalBlue
        Me.Label4.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'cmb_保険率都道府県
        '
        Me.cmb_保険率都道府県.FormattingEnabled = True
        Me.cmb_保険率都道府県.Items.AddRange(New Object() {resources.GetString("cmb_保険率都道府県.Items"), resources.GetString("cmb_保険率都道府県.Items1"), resources.GetString("cmb_保険率都道府県.Items2"), resources.GetString("cmb_保険率都道府県.Items3"), resources.GetString("cmb_保険率都道府県.Items4"), resources.GetString("cmb_保険率都道府県.Items5"), resources.GetString("cmb_保険率都道府県.Items6"), resources.GetString("cmb_保険率都道府県.Items7"), resources.GetString("cmb_保険率都道府県.Items8"), resources.GetString("cmb_保険率都道府県.Items9"), resources.GetString("cmb_保険率都道府県.Items10"), resources.GetString("cmb_保険率都道府県.Items11"), resources.GetString("cmb_保険率都道府県.Items12"), resources.GetString("cmb_保険率都道府県.Items13"), resources.GetString("cmb_保険率都道府県.Items14"), resources.GetString("cmb_保険率都道府県.Items15"), resources.GetString("cmb_保険率都道府県.Items16"), resources.GetString("cmb_保険率都道府県.Items17"), resources.GetString("cmb_保険率都道府県.Items18"), resources.GetString("cmb_保険率都道府県.Items19"), resources.GetString("cmb_保険率都道府県.Items20"), resources.GetString("cmb_保険率都道府県.Items21"), resources.GetString("cmb_保険率都道府県.Items22"), resources.GetString("cmb_保険率都道府県.Items23"), resources.GetString("cmb_保険率都道府県.Items24"), resources.GetString("cmb_保険率都道府県.Items25"), resources.GetString("cmb_保険率都道府県.Items26"), resources.GetString("cmb_保険率都道府県.Items27"), resources.GetString("cmb_保険率都道府県.Items28"), resources.GetString("cmb_保険率都道府県.Items29"), resources.GetString("cmb_保険率都道府県.Items30"), resources.GetString("cmb_保険率都道府県.Items31"), resources.GetString("cmb_保険率都道府県.Items32"), resources.GetString("cmb_保険率都道府県.Items33"), resources.GetString("cmb_保険率都道府県.Items34"), resources.GetString("cmb_保険率都道府県.Items35"), resources.GetString("cmb_保険率都道府県.Items36"), resources.GetString("cmb_保険率都道府県.Items37"), resources.GetString("cmb_保険率都道府県.Items38"), resources.GetString("cmb_保険率都道府県.Items39"), resources.GetString("cmb_保険率都道府県.Items40"), resources.GetString("cmb_保険率都道府県.Items41"), resources.GetString("cmb_保険率都道府県.Items42"), resources.GetString("cmb_保険率都道府県.Items43"), resources.GetString("cmb_保険率都道府県.Items44"), resources.GetString("cmb_保険率都道府県.Items45"), resources.GetString("cmb_保険率都道府県.Items46")})
        resources.ApplyResources(Me.cmb_保険率都道府県, "cmb_保険率都道府県")
        Me.cmb_保険率都道府県.Name = "cmb_保険率都道府県"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'cmb_適用年月_健康保険
        '
        resources.ApplyResources(Me.cmb_適用年月_健康保険, "cmb_適用年月_健康保険")
        Me.cmb_適用年月_健康保険.FormattingEnabled = True
        Me.cmb_適用年月_健康保険.Name = "cmb_適用年月_健康保険"
        '
        '所得税率
        '
        Me.所得税率.BackColor = System.Drawing.Color.Thistle
        Me.所得税率.Controls.Add(Me.btn_所得税_再取)
        Me.所得税率.Controls.Add(Me.Tab_所得税)
        Me.所得税率.Controls.Add(Me.Label12)
        Me.所得税率.Controls.Add(Me.cmb_適用年月_所得税)
        Me.所得税率.Controls.Add(Me.lbl_適用終了_所得税)
        Me.所得税率.Controls.Add(Me.Label3)
        Me.所得税率.Controls.Add(Me.lbl_適用開始_所得税)
        Me.所得税率.Controls.Add(Me.btn_新規作成_所得税)
        resources.ApplyResources(Me.所得税率, "所得税率")
        Me.所得税率.Name = "所得税率"
        Me.所得税率.UseVisualStyleBackColor = True
        '
        'btn_所得税_再取
        '
        resources.ApplyResources(Me.btn_所得税_再取, "btn_所得税_再取")
        Me.btn_所得税_再取.Name = "btn_所得税_再取"
        Me.btn_所得税_再取.UseVisualStyleBackColor = True
        '
        'Tab_所得税
        '
        Me.Tab_所得税.Controls.Add(Me.TabPage7)
        Me.Tab_所得税.Controls.Add(Me.TabPage8)
        resources.ApplyResources(Me.Tab_所得税, "Tab_所得税")
        Me.Tab_所得税.Name = "Tab_所得税"
        Me.Tab_所得税.SelectedIndex = 0
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.lbl_Msg1)
        Me.TabPage7.Controls.Add(Me.Label6)
        Me.TabPage7.Controls.Add(Me.spd_所得税_表2)
        resources.ApplyResources(Me.TabPage7, "TabPage7")
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'lbl_Msg1
        '
        Me.lbl_Msg1.BackColor = System.Drawing.Color.LightGreen
        resources.ApplyResources(Me.lbl_Msg1, "lbl_Msg1")
        Me.lbl_Msg1.Name = "lbl_Msg1"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'spd_所得税_表2
        '
        resources.ApplyResources(Me.spd_所得税_表2, "spd_所得税_表2")
        Me.spd_所得税_表2.BackColor = System.Drawing.SystemColors.Control
        Me.spd_所得税_表2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.spd_所得税_表2.EditModeReplace = True
        Me.spd_所得税_表2.FocusRenderer = New FarPoint.Win.Spread.CustomFocusIndicatorRenderer(CType(resources.GetObject("spd_所得税_表2.FocusRenderer"), System.Drawing.Bitmap), 1)
        Me.spd_所得税_表2.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.spd_所得税_表2.Name = "spd_所得税_表2"
        Me.spd_所得税_表2.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.spd_所得税_表2_Sheet1})
        Me.spd_所得税_表2.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        '
        'spd_所得税_表2_Sheet1
        '
        Me.spd_所得税_表2_Sheet1.Reset()
        Me.spd_所得税_表2_Sheet1.SheetName = "Sheet1"
        Me.spd_所得税_表2_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.spd_所得税_表2_Sheet1.ColumnCount = 11
        Me.spd_所得税_表2_Sheet1.ColumnHeader.RowCount = 5
        Me.spd_所得税_表2_Sheet1.RowHeader.ColumnCount = 0
        Me.spd_所得税_表2_Sheet1.Cells.Get(0, 2).BackColor = System.Drawing.Color.White
        CurrencyCellType1.DecimalPlaces = 0
        CurrencyCellType1.MaximumValue = New Decimal(New Integer() {10000000, 0, 0, 0})
        CurrencyCellType1.MinimumValue = New Decimal(New Integer() {10000000, 0, 0, -2147483648})
        CurrencyCellType1.ShowCurrencySymbol = False
        CurrencyCellType1.ShowSeparator = True
        Me.spd_所得税_表2_Sheet1.Cells.Get(0, 2).CellType = CurrencyCellType1
        Me.spd_所得税_表2_Sheet1.Cells.Get(0, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spd_所得税_表2_Sheet1.Cells.Get(0, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_所得税_表2_Sheet1.Cells.Get(0, 3).BackColor = System.Drawing.Color.White
        CurrencyCellType2.DecimalPlaces = 0
        CurrencyCellType2.MaximumValue = New Decimal(New Integer() {10000000, 0, 0, 0})
        CurrencyCellType2.MinimumValue = New Decimal(New Integer() {10000000, 0, 0, -2147483648})
        CurrencyCellType2.ShowCurrencySymbol = False
        CurrencyCellType2.ShowSeparator = True
        Me.spd_所得税_表2_Sheet1.Cells.Get(0, 3).CellType = CurrencyCellType2
        Me.spd_所得税_表2_Sheet1.Cells.Get(0, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spd_所得税_表2_Sheet1.Cells.Get(0, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_所得税_表2_Sheet1.Cells.Get(0, 4).BackColor = System.Drawing.Color.White
        CurrencyCellType3.DecimalPlaces = 0
        CurrencyCellType3.MaximumValue = New Decimal(New Integer() {10000000, 0, 0, 0})
        CurrencyCellType3.MinimumValue = New Decimal(New Integer() {10000000, 0, 0, -2147483648})
        CurrencyCellType3.ShowCurrencySymbol = False
        CurrencyCellType3.ShowSeparator = True
        Me.spd_所得税_表2_Sheet1.Cells.Get(0, 4).CellType = CurrencyCellType3
        Me.spd_所得税_表2_Sheet1.Cells.Get(0, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spd_所得税_表2_Sheet1.Cells.Get(0, 4).Locked = False
        Me.spd_所得税_表2_Sheet1.Cells.Get(0, 4).Value = ""
        Me.spd_所得税_表2_Sheet1.Cells.Get(0, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_所得税_表2_Sheet1.Cells.Get(0, 5).BackColor = System.Drawing.Color.White
        CurrencyCellType4.DecimalPlaces = 0
        CurrencyCellType4.MaximumValue = New Decimal(New Integer() {10000000, 0, 0, 0})
        CurrencyCellType4.MinimumValue = New Decimal(New Integer() {10000000, 0, 0, -2147483648})
        CurrencyCellType4.ShowCurrencySymbol = False
        CurrencyCellType4.ShowSeparator = True
        Me.spd_所得税_表2_Sheet1.Cells.Get(0, 5).CellType = CurrencyCellType4
        Me.spd_所得税_表2_Sheet1.Cells.Get(0, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spd_所得税_表2_Sheet1.Cells.Get(0, 5).Locked = True
        Me.spd_所得税_表2_Sheet1.Cells.Get(0, 5).Value = ""
        Me.spd_所得税_表2_Sheet1.Cells.Get(0, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_所得税_表2_Sheet1.Cells.Get(0, 6).BackColor = System.Drawing.Color.White
        CurrencyCellType5.DecimalPlaces = 0
        CurrencyCellType5.MaximumValue = New Decimal(New Integer() {10000000, 0, 0, 0})
        CurrencyCellType5.MinimumValue = New Decimal(New Integer() {10000000, 0, 0, -2147483648})
        CurrencyCellType5.ShowCurrencySymbol = False
        CurrencyCellType5.ShowSeparator = True
        Me.spd_所得税_表2_Sheet1.Cells.Get(0, 6).CellType = CurrencyCellType5
        Me.spd_所得税_表2_Sheet1.Cells.Get(0, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spd_所得税_表2_Sheet1.Cells.Get(0, 6).Locked = False
        Me.spd_所得税_表2_Sheet1.Cells.Get(0, 6).Value = ""
        Me.spd_所得税_表2_Sheet1.Cells.Get(0, 6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_所得税_表2_Sheet1.Cells.Get(0, 7).BackColor = System.Drawing.Color.White
        CurrencyCellType6.DecimalPlaces = 0
        CurrencyCellType6.MaximumValue = New Decimal(New Integer() {10000000, 0, 0, 0})
        CurrencyCellType6.MinimumValue = New Decimal(New Integer() {10000000, 0, 0, -2147483648})
        CurrencyCellType6.ShowCurrencySymbol = False
        CurrencyCellType6.ShowSeparator = True
        Me.spd_所得税_表2_Sheet1.Cells.Get(0, 7).CellType = CurrencyCellType6
        Me.spd_所得税_表2_Sheet1.Cells.Get(0, 7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spd_所得税_表2_Sheet1.Cells.Get(0, 7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_所得税_表2_Sheet1.Cells.Get(0, 8).BackColor = System.Drawing.Color.White
        CurrencyCellType7.DecimalPlaces = 0
        CurrencyCellType7.MaximumValue = New Decimal(New Integer() {10000000, 0, 0, 0})
        CurrencyCellType7.MinimumValue = New Decimal(New Integer() {10000000, 0, 0, -2147483648})
        CurrencyCellType7.ShowCurrencySymbol = False
        CurrencyCellType7.ShowSeparator = True
        Me.spd_所得税_表2_Sheet1.Cells.Get(0, 8).CellType = CurrencyCellType7
        Me.spd_所得税_表2_Sheet1.Cells.Get(0, 8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spd_所得税_表2_Sheet1.Cells.Get(0, 8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_所得税_表2_Sheet1.Cells.Get(0, 9).BackColor = System.Drawing.Color.White
        CurrencyCellType8.DecimalPlaces = 0
        CurrencyCellType8.MaximumValue = New Decimal(New Integer() {10000000, 0, 0, 0})
        CurrencyCellType8.MinimumValue = New Decimal(New Integer() {10000000, 0, 0, -2147483648})
        CurrencyCellType8.ShowCurrencySymbol = False
        CurrencyCellType8.ShowSeparator = True
        Me.spd_所得税_表2_Sheet1.Cells.Get(0, 9).CellType = CurrencyCellType8
        Me.spd_所得税_表2_Sheet1.Cells.Get(0, 9).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spd_所得税_表2_Sheet1.Cells.Get(0, 9).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_所得税_表2_Sheet1.Cells.Get(0, 10).BackColor = System.Drawing.Color.White
        CurrencyCellType9.DecimalPlaces = 0
        CurrencyCellType9.MaximumValue = New Decimal(New Integer() {10000000, 0, 0, 0})
        CurrencyCellType9.MinimumValue = New Decimal(New Integer() {10000000, 0, 0, -2147483648})
        CurrencyCellType9.ShowCurrencySymbol = False
        CurrencyCellType9.ShowSeparator = True
        Me.spd_所得税_表2_Sheet1.Cells.Get(0, 10).CellType = CurrencyCellType9
        Me.spd_所得税_表2_Sheet1.Cells.Get(0, 10).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spd_所得税_表2_Sheet1.Cells.Get(0, 10).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_所得税_表2_Sheet1.Cells.Get(1, 2).BackColor = System.Drawing.Color.White
        CurrencyCellType10.DecimalPlaces = 0
        CurrencyCellType10.MaximumValue = New Decimal(New Integer() {10000000, 0, 0, 0})
        CurrencyCellType10.MinimumValue = New Decimal(New Integer() {10000000, 0, 0, -2147483648})
        CurrencyCellType10.ShowCurrencySymbol = False
        CurrencyCellType10.ShowSeparator = True
        Me.spd_所得税_表2_Sheet1.Cells.Get(1, 2).CellType = CurrencyCellType10
        Me.spd_所得税_表2_Sheet1.Cells.Get(1, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spd_所得税_表2_Sheet1.Cells.Get(1, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_所得税_表2_Sheet1.Cells.Get(1, 3).BackColor = System.Drawing.Color.White
        CurrencyCellType11.DecimalPlaces = 0
        CurrencyCellType11.MaximumValue = New Decimal(New Integer() {10000000, 0, 0, 0})
        CurrencyCellType11.MinimumValue = New Decimal(New Integer() {10000000, 0, 0, -2147483648})
        CurrencyCellType11.ShowCurrencySymbol = False
        CurrencyCellType11.ShowSeparator = True
        Me.spd_所得税_表2_Sheet1.Cells.Get(1, 3).CellType = CurrencyCellType11
        Me.spd_所得税_表2_Sheet1.Cells.Get(1, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spd_所得税_表2_Sheet1.Cells.Get(1, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_所得税_表2_Sheet1.Cells.Get(1, 4).BackColor = System.Drawing.Color.White
        CurrencyCellType12.DecimalPlaces = 0
        CurrencyCellType12.MaximumValue = New Decimal(New Integer() {10000000, 0, 0, 0})
        CurrencyCellType12.MinimumValue = New Decimal(New Integer() {10000000, 0, 0, -2147483648})
        CurrencyCellType12.ShowCurrencySymbol = False
        CurrencyCellType12.ShowSeparator = True
        Me.spd_所得税_表2_Sheet1.Cells.Get(1, 4).CellType = CurrencyCellType12
        Me.spd_所得税_表2_Sheet1.Cells.Get(1, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spd_所得税_表2_Sheet1.Cells.Get(1, 4).Locked = False
        Me.spd_所得税_表2_Sheet1.Cells.Get(1, 4).Value = "（A）　×"
        Me.spd_所得税_表2_Sheet1.Cells.Get(1, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_所得税_表2_Sheet1.Cells.Get(1, 5).BackColor = System.Drawing.Color.White
        CurrencyCellType13.DecimalPlaces = 0
        CurrencyCellType13.MaximumValue = New Decimal(New Integer() {10000000, 0, 0, 0})
        CurrencyCellType13.MinimumValue = New Decimal(New Integer() {10000000, 0, 0, -2147483648})
        CurrencyCellType13.ShowCurrencySymbol = False
        CurrencyCellType13.ShowSeparator = True
        Me.spd_所得税_表2_Sheet1.Cells.Get(1, 5).CellType = CurrencyCellType13
        Me.spd_所得税_表2_Sheet1.Cells.Get(1, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spd_所得税_表2_Sheet1.Cells.Get(1, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_所得税_表2_Sheet1.Cells.Get(1, 6).BackColor = System.Drawing.Color.White
        CurrencyCellType14.DecimalPlaces = 0
        CurrencyCellType14.MaximumValue = New Decimal(New Integer() {10000000, 0, 0, 0})
        CurrencyCellType14.MinimumValue = New Decimal(New Integer() {10000000, 0, 0, -2147483648})
        CurrencyCellType14.ShowCurrencySymbol = False
        CurrencyCellType14.ShowSeparator = True
        Me.spd_所得税_表2_Sheet1.Cells.Get(1, 6).CellType = CurrencyCellType14
        Me.spd_所得税_表2_Sheet1.Cells.Get(1, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spd_所得税_表2_Sheet1.Cells.Get(1, 6).Locked = False
        Me.spd_所得税_表2_Sheet1.Cells.Get(1, 6).Value = "%  +"
        Me.spd_所得税_表2_Sheet1.Cells.Get(1, 6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_所得税_表2_Sheet1.Cells.Get(1, 7).BackColor = System.Drawing.Color.White
        CurrencyCellType15.DecimalPlaces = 0
        CurrencyCellType15.MaximumValue = New Decimal(New Integer() {10000000, 0, 0, 0})
        CurrencyCellType15.MinimumValue = New Decimal(New Integer() {10000000, 0, 0, -2147483648})
        CurrencyCellType15.ShowCurrencySymbol = False
        CurrencyCellType15.ShowSeparator = True
        Me.spd_所得税_表2_Sheet1.Cells.Get(1, 7).CellType = CurrencyCellType15
        Me.spd_所得税_表2_Sheet1.Cells.Get(1, 7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spd_所得税_表2_Sheet1.Cells.Get(1, 7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_所得税_表2_Sheet1.Cells.Get(1, 8).BackColor = System.Drawing.Color.White
        CurrencyCellType16.DecimalPlaces = 0
        CurrencyCellType16.MaximumValue = New Decimal(New Integer() {10000000, 0, 0, 0})
        CurrencyCellType16.MinimumValue = New Decimal(New Integer() {10000000, 0, 0, -2147483648})
        CurrencyCellType16.ShowCurrencySymbol = False
        CurrencyCellType16.ShowSeparator = True
        Me.spd_所得税_表2_Sheet1.Cells.Get(1, 8).CellType = CurrencyCellType16
        Me.spd_所得税_表2_Sheet1.Cells.Get(1, 8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spd_所得税_表2_Sheet1.Cells.Get(1, 8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_所得税_表2_Sheet1.Cells.Get(1, 9).BackColor = System.Drawing.Color.White
        CurrencyCellType17.DecimalPlaces = 0
        CurrencyCellType17.MaximumValue = New Decimal(New Integer() {10000000, 0, 0, 0})
        CurrencyCellType17.MinimumValue = New Decimal(New Integer() {10000000, 0, 0, -2147483648})
        CurrencyCellType17.ShowCurrencySymbol = False
        CurrencyCellType17.ShowSeparator = True
        Me.spd_所得税_表2_Sheet1.Cells.Get(1, 9).CellType = CurrencyCellType17
        Me.spd_所得税_表2_Sheet1.Cells.Get(1, 9).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spd_所得税_表2_Sheet1.Cells.Get(1, 9).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_所得税_表2_Sheet1.Cells.Get(1, 10).BackColor = System.Drawing.Color.White
        CurrencyCellType18.DecimalPlaces = 0
        CurrencyCellType18.MaximumValue = New Decimal(New Integer() {10000000, 0, 0, 0})
        CurrencyCellType18.MinimumValue = New Decimal(New Integer() {10000000, 0, 0, -2147483648})
        CurrencyCellType18.ShowCurrencySymbol = False
        CurrencyCellType18.ShowSeparator = True
        Me.spd_所得税_表2_Sheet1.Cells.Get(1, 10).CellType = CurrencyCellType18
        Me.spd_所得税_表2_Sheet1.Cells.Get(1, 10).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spd_所得税_表2_Sheet1.Cells.Get(1, 10).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_所得税_表2_Sheet1.Cells.Get(2, 2).BackColor = System.Drawing.Color.White
        CurrencyCellType19.DecimalPlaces = 0
        CurrencyCellType19.MaximumValue = New Decimal(New Integer() {10000000, 0, 0, 0})
        CurrencyCellType19.MinimumValue = New Decimal(New Integer() {10000000, 0, 0, -2147483648})
        CurrencyCellType19.ShowCurrencySymbol = False
        CurrencyCellType19.ShowSeparator = True
        Me.spd_所得税_表2_Sheet1.Cells.Get(2, 2).CellType = CurrencyCellType19
        Me.spd_所得税_表2_Sheet1.Cells.Get(2, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spd_所得税_表2_Sheet1.Cells.Get(2, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_所得税_表2_Sheet1.Cells.Get(2, 3).BackColor = System.Drawing.Color.White
        CurrencyCellType20.DecimalPlaces = 0
        CurrencyCellType20.MaximumValue = New Decimal(New Integer() {10000000, 0, 0, 0})
        CurrencyCellType20.MinimumValue = New Decimal(New Integer() {10000000, 0, 0, -2147483648})
        CurrencyCellType20.ShowCurrencySymbol = False
        CurrencyCellType20.ShowSeparator = True
        Me.spd_所得税_表2_Sheet1.Cells.Get(2, 3).CellType = CurrencyCellType20
        Me.spd_所得税_表2_Sheet1.Cells.Get(2, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spd_所得税_表2_Sheet1.Cells.Get(2, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_所得税_表2_Sheet1.Cells.Get(2, 4).BackColor = System.Drawing.Color.White
        CurrencyCellType21.DecimalPlaces = 0
        CurrencyCellType21.MaximumValue = New Decimal(New Integer() {10000000, 0, 0, 0})
        CurrencyCellType21.MinimumValue = New Decimal(New Integer() {10000000, 0, 0, -2147483648})
        CurrencyCellType21.ShowCurrencySymbol = False
        CurrencyCellType21.ShowSeparator = True
        Me.spd_所得税_表2_Sheet1.Cells.Get(2, 4).CellType = CurrencyCellType21
        Me.spd_所得税_表2_Sheet1.Cells.Get(2, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spd_所得税_表2_Sheet1.Cells.Get(2, 4).Locked = False
        Me.spd_所得税_表2_Sheet1.Cells.Get(2, 4).Value = "（A）　×"
        Me.spd_所得税_表2_Sheet1.Cells.Get(2, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_所得税_表2_Sheet1.Cells.Get(2, 5).BackColor = System.Drawing.Color.White
        CurrencyCellType22.DecimalPlaces = 0
        CurrencyCellType22.MaximumValue = New Decimal(New Integer() {10000000, 0, 0, 0})
        CurrencyCellType22.MinimumValue = New Decimal(New Integer() {10000000, 0, 0, -2147483648})
        CurrencyCellType22.ShowCurrencySymbol = False
        CurrencyCellType22.ShowSeparator = True
        Me.spd_所得税_表2_Sheet1.Cells.Get(2, 5).CellType = CurrencyCellType22
        Me.spd_所得税_表2_Sheet1.Cells.Get(2, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spd_所得税_表2_Sheet1.Cells.Get(2, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_所得税_表2_Sheet1.Cells.Get(2, 6).BackColor = System.Drawing.Color.White
        CurrencyCellType23.DecimalPlaces = 0
        CurrencyCellType23.MaximumValue = New Decimal(New Integer() {10000000, 0, 0, 0})
        CurrencyCellType23.MinimumValue = New Decimal(New Integer() {10000000, 0, 0, -2147483648})
        CurrencyCellType23.ShowCurrencySymbol = False
        CurrencyCellType23.ShowSeparator = True
        Me.spd_所得税_表2_Sheet1.Cells.Get(2, 6).CellType = CurrencyCellType23
        Me.spd_所得税_表2_Sheet1.Cells.Get(2, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spd_所得税_表2_Sheet1.Cells.Get(2, 6).Locked = False
        Me.spd_所得税_表2_Sheet1.Cells.Get(2, 6).Value = "%  +"
        Me.spd_所得税_表2_Sheet1.Cells.Get(2, 6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_所得税_表2_Sheet1.Cells.Get(2, 7).BackColor = System.Drawing.Color.White
        CurrencyCellType24.DecimalPlaces = 0
        CurrencyCellType24.MaximumValue = New Decimal(New Integer() {10000000, 0, 0, 0})
        CurrencyCellType24.MinimumValue = New Decimal(New Integer() {10000000, 0, 0, -2147483648})
        CurrencyCellType24.ShowCurrencySymbol = False
        CurrencyCellType24.ShowSeparator = True
        Me.spd_所得税_表2_Sheet1.Cells.Get(2, 7).CellType = CurrencyCellType24
        Me.spd_所得税_表2_Sheet1.Cells.Get(2, 7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spd_所得税_表2_Sheet1.Cells.Get(2, 7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_所得税_表2_Sheet1.Cells.Get(2, 8).BackColor = System.Drawing.Color.White
        CurrencyCellType25.DecimalPlaces = 0
        CurrencyCellType25.MaximumValue = New Decimal(New Integer() {10000000, 0, 0, 0})
        CurrencyCellType25.MinimumValue = New Decimal(New Integer() {10000000, 0, 0, -2147483648})
        CurrencyCellType25.ShowCurrencySymbol = False
        CurrencyCellType25.ShowSeparator = True
        Me.spd_所得税_表2_Sheet1.Cells.Get(2, 8).CellType = CurrencyCellType25
        Me.spd_所得税_表2_Sheet1.Cells.Get(2, 8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spd_所得税_表2_Sheet1.Cells.Get(2, 8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_所得税_表2_Sheet1.Cells.Get(2, 9).BackColor = System.Drawing.Color.White
        CurrencyCellType26.DecimalPlaces = 0
        CurrencyCellType26.MaximumValue = New Decimal(New Integer() {10000000, 0, 0, 0})
        CurrencyCellType26.MinimumValue = New Decimal(New Integer() {10000000, 0, 0, -2147483648})
        CurrencyCellType26.ShowCurrencySymbol = False
        CurrencyCellType26.ShowSeparator = True
        Me.spd_所得税_表2_Sheet1.Cells.Get(2, 9).CellType = CurrencyCellType26
        Me.spd_所得税_表2_Sheet1.Cells.Get(2, 9).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spd_所得税_表2_Sheet1.Cells.Get(2, 9).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_所得税_表2_Sheet1.Cells.Get(2, 10).BackColor = System.Drawing.Color.White
        CurrencyCellType27.DecimalPlaces = 0
        CurrencyCellType27.MaximumValue = New Decimal(New Integer() {10000000, 0, 0, 0})
        CurrencyCellType27.MinimumValue = New Decimal(New Integer() {10000000, 0, 0, -2147483648})
        CurrencyCellType27.ShowCurrencySymbol = False
        CurrencyCellType27.ShowSeparator = True
        Me.spd_所得税_表2_Sheet1.Cells.Get(2, 10).CellType = CurrencyCellType27
        Me.spd_所得税_表2_Sheet1.Cells.Get(2, 10).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spd_所得税_表2_Sheet1.Cells.Get(2, 10).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_所得税_表2_Sheet1.Cells.Get(3, 2).BackColor = System.Drawing.Color.White
        CurrencyCellType28.DecimalPlaces = 0
        CurrencyCellType28.MaximumValue = New Decimal(New Integer() {10000000, 0, 0, 0})
        CurrencyCellType28.MinimumValue = New Decimal(New Integer() {10000000, 0, 0, -2147483648})
        CurrencyCellType28.ShowCurrencySymbol = False
        CurrencyCellType28.ShowSeparator = True
        Me.spd_所得税_表2_Sheet1.Cells.Get(3, 2).CellType = CurrencyCellType28
        Me.spd_所得税_表2_Sheet1.Cells.Get(3, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spd_所得税_表2_Sheet1.Cells.Get(3, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_所得税_表2_Sheet1.Cells.Get(3, 3).BackColor = System.Drawing.Color.White
        CurrencyCellType29.DecimalPlaces = 0
        CurrencyCellType29.MaximumValue = New Decimal(New Integer() {10000000, 0, 0, 0})
        CurrencyCellType29.MinimumValue = New Decimal(New Integer() {10000000, 0, 0, -2147483648})
        CurrencyCellType29.ShowCurrencySymbol = False
        CurrencyCellType29.ShowSeparator = True
        Me.spd_所得税_表2_Sheet1.Cells.Get(3, 3).CellType = CurrencyCellType29
        Me.spd_所得税_表2_Sheet1.Cells.Get(3, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spd_所得税_表2_Sheet1.Cells.Get(3, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_所得税_表2_Sheet1.Cells.Get(3, 4).BackColor = System.Drawing.Color.White
        CurrencyCellType30.DecimalPlaces = 0
        CurrencyCellType30.MaximumValue = New Decimal(New Integer() {10000000, 0, 0, 0})
        CurrencyCellType30.MinimumValue = New Decimal(New Integer() {10000000, 0, 0, -2147483648})
        CurrencyCellType30.ShowCurrencySymbol = False
        CurrencyCellType30.ShowSeparator = True
        Me.spd_所得税_表2_Sheet1.Cells.Get(3, 4).CellType = CurrencyCellType30
        Me.spd_所得税_表2_Sheet1.Cells.Get(3, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spd_所得税_表2_Sheet1.Cells.Get(3, 4).Locked = False
        Me.spd_所得税_表2_Sheet1.Cells.Get(3, 4).Value = "（A）　×"
        Me.spd_所得税_表2_Sheet1.Cells.Get(3, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_所得税_表2_Sheet1.Cells.Get(3, 5).BackColor = System.Drawing.Color.White
        CurrencyCellType31.DecimalPlaces = 0
        CurrencyCellType31.MaximumValue = New Decimal(New Integer() {10000000, 0, 0, 0})
        CurrencyCellType31.MinimumValue = New Decimal(New Integer() {10000000, 0, 0, -2147483648})
        CurrencyCellType31.ShowCurrencySymbol = False
        CurrencyCellType31.ShowSeparator = True
        Me.spd_所得税_表2_Sheet1.Cells.Get(3, 5).CellType = CurrencyCellType31
        Me.spd_所得税_表2_Sheet1.Cells.Get(3, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spd_所得税_表2_Sheet1.Cells.Get(3, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_所得税_表2_Sheet1.Cells.Get(3, 6).BackColor = System.Drawing.Color.White
        CurrencyCellType32.DecimalPlaces = 0
        CurrencyCellType32.MaximumValue = New Decimal(New Integer() {10000000, 0, 0, 0})
        CurrencyCellType32.MinimumValue = New Decimal(New Integer() {10000000, 0, 0, -2147483648})
        CurrencyCellType32.ShowCurrencySymbol = False
        CurrencyCellType32.ShowSeparator = True
        Me.spd_所得税_表2_Sheet1.Cells.Get(3, 6).CellType = CurrencyCellType32
        Me.spd_所得税_表2_Sheet1.Cells.Get(3, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spd_所得税_表2_Sheet1.Cells.Get(3, 6).Locked = False
        Me.spd_所得税_表2_Sheet1.Cells.Get(3, 6).Value = "%  +"
        Me.spd_所得税_表2_Sheet1.Cells.Get(3, 6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_所得税_表2_Sheet1.Cells.Get(3, 7).BackColor = System.Drawing.Color.White
        CurrencyCellType33.DecimalPlaces = 0
        CurrencyCellType33.MaximumValue = New Decimal(New Integer() {10000000, 0, 0, 0})
        CurrencyCellType33.MinimumValue = New Decimal(New Integer() {10000000, 0, 0, -2147483648})
        CurrencyCellType33.ShowCurrencySymbol = False
        CurrencyCellType33.ShowSeparator = True
        Me.spd_所得税_表2_Sheet1.Cells.Get(3, 7).CellType = CurrencyCellType33
        Me.spd_所得税_表2_Sheet1.Cells.Get(3, 7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spd_所得税_表2_Sheet1.Cells.Get(3, 7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_所得税_表2_Sheet1.Cells.Get(3, 8).BackColor = System.Drawing.Color.White
        CurrencyCellType34.DecimalPlaces = 0
        CurrencyCellType34.MaximumValue = New Decimal(New Integer() {10000000, 0, 0, 0})
        CurrencyCellType34.MinimumValue = New Decimal(New Integer() {10000000, 0, 0, -2147483648})
        CurrencyCellType34.ShowCurrencySymbol = False
        CurrencyCellType34.ShowSeparator = True
        Me.spd_所得税_表2_Sheet1.Cells.Get(3, 8).CellType = CurrencyCellType34
        Me.spd_所得税_表2_Sheet1.Cells.Get(3, 8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spd_所得税_表2_Sheet1.Cells.Get(3, 8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_所得税_表2_Sheet1.Cells.Get(3, 9).BackColor = System.Drawing.Color.White
        CurrencyCellType35.DecimalPlaces = 0
        CurrencyCellType35.MaximumValue = New Decimal(New Integer() {10000000, 0, 0, 0})
        CurrencyCellType35.MinimumValue = New Decimal(New Integer() {10000000, 0, 0, -2147483648})
        CurrencyCellType35.ShowCurrencySymbol = False
        CurrencyCellType35.ShowSeparator = True
        Me.spd_所得税_表2_Sheet1.Cells.Get(3, 9).CellType = CurrencyCellType35
        Me.spd_所得税_表2_Sheet1.Cells.Get(3, 9).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spd_所得税_表2_Sheet1.Cells.Get(3, 9).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_所得税_表2_Sheet1.Cells.Get(3, 10).BackColor = System.Drawing.Color.White
        CurrencyCellType36.DecimalPlaces = 0
        CurrencyCellType36.MaximumValue = New Decimal(New Integer() {10000000, 0, 0, 0})
        CurrencyCellType36.MinimumValue = New Decimal(New Integer() {10000000, 0, 0, -2147483648})
        CurrencyCellType36.ShowCurrencySymbol = False
        CurrencyCellType36.ShowSeparator = True
        Me.spd_所得税_表2_Sheet1.Cells.Get(3, 10).CellType = CurrencyCellType36
        Me.spd_所得税_表2_Sheet1.Cells.Get(3, 10).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spd_所得税_表2_Sheet1.Cells.Get(3, 10).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_所得税_表2_Sheet1.Cells.Get(4, 2).BackColor = System.Drawing.Color.White
        CurrencyCellType37.DecimalPlaces = 0
        CurrencyCellType37.MaximumValue = New Decimal(New Integer() {10000000, 0, 0, 0})
        CurrencyCellType37.MinimumValue = New Decimal(New Integer() {10000000, 0, 0, -2147483648})
        CurrencyCellType37.ShowCurrencySymbol = False
        CurrencyCellType37.ShowSeparator = True
        Me.spd_所得税_表2_Sheet1.Cells.Get(4, 2).CellType = CurrencyCellType37
        Me.spd_所得税_表2_Sheet1.Cells.Get(4, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spd_所得税_表2_Sheet1.Cells.Get(4, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_所得税_表2_Sheet1.Cells.Get(4, 3).BackColor = System.Drawing.Color.White
        CurrencyCellType38.DecimalPlaces = 0
        CurrencyCellType38.MaximumValue = New Decimal(New Integer() {10000000, 0, 0, 0})
        CurrencyCellType38.MinimumValue = New Decimal(New Integer() {10000000, 0, 0, -2147483648})
        CurrencyCellType38.ShowCurrencySymbol = False
        CurrencyCellType38.ShowSeparator = True
        Me.spd_所得税_表2_Sheet1.Cells.Get(4, 3).CellType = CurrencyCellType38
        Me.spd_所得税_表2_Sheet1.Cells.Get(4, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spd_所得税_表2_Sheet1.Cells.Get(4, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_所得税_表2_Sheet1.Cells.Get(4, 4).BackColor = System.Drawing.Color.White
        CurrencyCellType39.DecimalPlaces = 0
        CurrencyCellType39.MaximumValue = New Decimal(New Integer() {10000000, 0, 0, 0})
        CurrencyCellType39.MinimumValue = New Decimal(New Integer() {10000000, 0, 0, -2147483648})
        CurrencyCellType39.ShowCurrencySymbol = False
        CurrencyCellType39.ShowSeparator = True
        Me.spd_所得税_表2_Sheet1.Cells.Get(4, 4).CellType = CurrencyCellType39
        Me.spd_所得税_表2_Sheet1.Cells.Get(4, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spd_所得税_表2_Sheet1.Cells.Get(4, 4).Locked = False
        Me.spd_所得税_表2_Sheet1.Cells.Get(4, 4).Value = "（A）　×"
        Me.spd_所得税_表2_Sheet1.Cells.Get(4, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_所得税_表2_Sheet1.Cells.Get(4, 5).BackColor = System.Drawing.Color.White
        Call Me.InitializeComponentPart2()
        Call Me.InitializeComponentPart3()
        Call Me.InitializeComponentPart4()
        Call Me.InitializeComponentPart5()
        Call Me.InitializeComponentPart6()
    End Sub

End Class
