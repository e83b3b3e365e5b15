Partial Class frmSLY9100_従業員入力
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSLY9100_従業員入力))
        Dim Spin17 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin18 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin19 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin20 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin21 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin22 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin23 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin24 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin25 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Me.con.SetCaptionFormat(Me.cmb_性別, New GrapeCity.Win.Containers.CaptionFormat(70, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Center, GrapeCity.Win.Common.TextEffect.Flat, GrapeCity.Win.Containers.CaptionOrientation.Horizontal, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con.SetCaptionText(Me.cmb_性別, resources.GetString("cmb_性別.CaptionText"))
        Me.cmb_性別.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmb_性別, "cmb_性別")
        Me.cmb_性別.Items.AddRange(New GrapeCity.Win.Input.Interop.ClassicComboItem() {New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "男性", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "男性", True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "女性", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "女性", True)})
        Me.cmb_性別.ItemTip = True
        Me.cmb_性別.Name = "cmb_性別"
        Me.cmb_性別.Value = ""
        Me.con.SetCaptionFormat(Me.txt_社員番号, New GrapeCity.Win.Containers.CaptionFormat(100, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Center, GrapeCity.Win.Common.TextEffect.Flat, GrapeCity.Win.Containers.CaptionOrientation.Horizontal, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con.SetCaptionText(Me.txt_社員番号, resources.GetString("txt_社員番号.CaptionText"))
        Me.txt_社員番号.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Inside, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txt_社員番号.Format = New GrapeCity.Win.Input.Interop.NumberFormat("##0", "", "", "-", "", "", "")
        Me.txt_社員番号.HighlightText = True
        resources.ApplyResources(Me.txt_社員番号, "txt_社員番号")
        Me.txt_社員番号.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txt_社員番号.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_社員番号.Name = "txt_社員番号"
        Me.txt_社員番号.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_社員番号.Value = CType(0, Decimal)
        Me.con.SetCaptionFormat(Me.txt_氏名, New GrapeCity.Win.Containers.CaptionFormat(100, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Center, GrapeCity.Win.Common.TextEffect.Flat, GrapeCity.Win.Containers.CaptionOrientation.Horizontal, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con.SetCaptionText(Me.txt_氏名, resources.GetString("txt_氏名.CaptionText"))
        Me.txt_氏名.HighlightText = True
        resources.ApplyResources(Me.txt_氏名, "txt_氏名")
        Me.txt_氏名.MaxLength = 14
        Me.txt_氏名.Name = "txt_氏名"
        Me.Ime1.SetReadingStringOutput(Me.txt_氏名, New GrapeCity.Win.Input.Interop.ReadingStringOutput(Me.txt_KANA, GrapeCity.Win.Input.Interop.ReadingStringOutputMode.Full))
        Me.con.SetCaptionFormat(Me.txt_KANA, New GrapeCity.Win.Containers.CaptionFormat(100, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Center, GrapeCity.Win.Common.TextEffect.Flat, GrapeCity.Win.Containers.CaptionOrientation.Horizontal, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con.SetCaptionText(Me.txt_KANA, resources.GetString("txt_KANA.CaptionText"))
        Me.txt_KANA.HighlightText = True
        resources.ApplyResources(Me.txt_KANA, "txt_KANA")
        Me.txt_KANA.MaxLength = 14
        Me.txt_KANA.Name = "txt_KANA"
        Me.txtx_住民税7月.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Inside, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        resources.ApplyResources(Me.txtx_住民税7月, "txtx_住民税7月")
        Me.txtx_住民税7月.Format = New GrapeCity.Win.Input.Interop.NumberFormat("#0.##", "", "", "-", "", "", "")
        Me.txtx_住民税7月.HighlightText = True
        Me.txtx_住民税7月.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtx_住民税7月.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtx_住民税7月.Name = "txtx_住民税7月"
        Me.txtx_住民税7月.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtx_住民税7月.Value = CType(0, Decimal)
        Me.con_扶養家族.SetCaptionFormat(Me.cmb_扶養同居区分2, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Center, GrapeCity.Win.Common.TextEffect.Flat, GrapeCity.Win.Containers.CaptionOrientation.Horizontal, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con_扶養家族.SetCaptionText(Me.cmb_扶養同居区分2, resources.GetString("cmb_扶養同居区分2.CaptionText"))
        Me.cmb_扶養同居区分2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmb_扶養同居区分2, "cmb_扶養同居区分2")
        Me.cmb_扶養同居区分2.Items.AddRange(New GrapeCity.Win.Input.Interop.ClassicComboItem() {New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "同居(老親等)", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "同居(老親等)", True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "同居(老親以外)", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "同居(老親以外)", True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "同居ではない", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "同居ではない", True)})
        Me.cmb_扶養同居区分2.ItemTip = True
        Me.cmb_扶養同居区分2.Name = "cmb_扶養同居区分2"
        Me.cmb_扶養同居区分2.Value = ""
        Me.con_扶養家族.SetCaptionFormat(Me.cmb_扶養同居区分3, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Center, GrapeCity.Win.Common.TextEffect.Flat, GrapeCity.Win.Containers.CaptionOrientation.Horizontal, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con_扶養家族.SetCaptionText(Me.cmb_扶養同居区分3, resources.GetString("cmb_扶養同居区分3.CaptionText"))
        Me.cmb_扶養同居区分3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmb_扶養同居区分3, "cmb_扶養同居区分3")
        Me.cmb_扶養同居区分3.Items.AddRange(New GrapeCity.Win.Input.Interop.ClassicComboItem() {New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "同居(老親等)", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "同居(老親等)", True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "同居(老親以外)", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "同居(老親以外)", True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "同居ではない", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "同居ではない", True)})
        Me.cmb_扶養同居区分3.ItemTip = True
        Me.cmb_扶養同居区分3.Name = "cmb_扶養同居区分3"
        Me.cmb_扶養同居区分3.Value = ""
        Me.con_扶養家族.SetCaptionFormat(Me.cmb_扶養同居区分4, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Center, GrapeCity.Win.Common.TextEffect.Flat, GrapeCity.Win.Containers.CaptionOrientation.Horizontal, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con_扶養家族.SetCaptionText(Me.cmb_扶養同居区分4, resources.GetString("cmb_扶養同居区分4.CaptionText"))
        Me.cmb_扶養同居区分4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmb_扶養同居区分4, "cmb_扶養同居区分4")
        Me.cmb_扶養同居区分4.Items.AddRange(New GrapeCity.Win.Input.Interop.ClassicComboItem() {New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "同居(老親等)", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "同居(老親等)", True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "同居(老親以外)", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "同居(老親以外)", True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "同居ではない", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "同居ではない", True)})
        Me.cmb_扶養同居区分4.ItemTip = True
        Me.cmb_扶養同居区分4.Name = "cmb_扶養同居区分4"
        Me.cmb_扶養同居区分4.Value = ""
        Me.con_扶養家族.SetCaptionFormat(Me.cmb_扶養同居区分5, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Center, GrapeCity.Win.Common.TextEffect.Flat, GrapeCity.Win.Containers.CaptionOrientation.Horizontal, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con_扶養家族.SetCaptionText(Me.cmb_扶養同居区分5, resources.GetString("cmb_扶養同居区分5.CaptionText"))
        Me.cmb_扶養同居区分5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmb_扶養同居区分5, "cmb_扶養同居区分5")
        Me.cmb_扶養同居区分5.Items.AddRange(New GrapeCity.Win.Input.Interop.ClassicComboItem() {New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "同居(老親等)", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "同居(老親等)", True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "同居(老親以外)", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "同居(老親以外)", True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "同居ではない", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "同居ではない", True)})
        Me.cmb_扶養同居区分5.ItemTip = True
        Me.cmb_扶養同居区分5.Name = "cmb_扶養同居区分5"
        Me.cmb_扶養同居区分5.Value = ""
        Me.con_扶養家族.SetCaptionFormat(Me.cmb_扶養同居区分6, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Center, GrapeCity.Win.Common.TextEffect.Flat, GrapeCity.Win.Containers.CaptionOrientation.Horizontal, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con_扶養家族.SetCaptionText(Me.cmb_扶養同居区分6, resources.GetString("cmb_扶養同居区分6.CaptionText"))
        Me.cmb_扶養同居区分6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmb_扶養同居区分6, "cmb_扶養同居区分6")
        Me.cmb_扶養同居区分6.Items.AddRange(New GrapeCity.Win.Input.Interop.ClassicComboItem() {New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "同居(老親等)", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "同居(老親等)", True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "同居(老親以外)", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "同居(老親以外)", True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "同居ではない", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "同居ではない", True)})
        Me.cmb_扶養同居区分6.ItemTip = True
        Me.cmb_扶養同居区分6.Name = "cmb_扶養同居区分6"
        Me.cmb_扶養同居区分6.Value = ""
        Me.con_扶養家族.SetCaptionFormat(Me.cmb_扶養同居区分7, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Center, GrapeCity.Win.Common.TextEffect.Flat, GrapeCity.Win.Containers.CaptionOrientation.Horizontal, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con_扶養家族.SetCaptionText(Me.cmb_扶養同居区分7, resources.GetString("cmb_扶養同居区分7.CaptionText"))
        Me.cmb_扶養同居区分7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmb_扶養同居区分7, "cmb_扶養同居区分7")
        Me.cmb_扶養同居区分7.Items.AddRange(New GrapeCity.Win.Input.Interop.ClassicComboItem() {New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "同居(老親等)", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "同居(老親等)", True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "同居(老親以外)", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "同居(老親以外)", True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "同居ではない", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "同居ではない", True)})
        Me.cmb_扶養同居区分7.ItemTip = True
        Me.cmb_扶養同居区分7.Name = "cmb_扶養同居区分7"
        Me.cmb_扶養同居区分7.Value = ""
        Me.con_扶養家族.SetCaptionFormat(Me.cmb_扶養同居区分8, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Center, GrapeCity.Win.Common.TextEffect.Flat, GrapeCity.Win.Containers.CaptionOrientation.Horizontal, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con_扶養家族.SetCaptionText(Me.cmb_扶養同居区分8, resources.GetString("cmb_扶養同居区分8.CaptionText"))
        Me.cmb_扶養同居区分8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmb_扶養同居区分8, "cmb_扶養同居区分8")
        Me.cmb_扶養同居区分8.Items.AddRange(New GrapeCity.Win.Input.Interop.ClassicComboItem() {New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "同居(老親等)", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "同居(老親等)", True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "同居(老親以外)", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "同居(老親以外)", True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "同居ではない", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "同居ではない", True)})
        Me.cmb_扶養同居区分8.ItemTip = True
        Me.cmb_扶養同居区分8.Name = "cmb_扶養同居区分8"
        Me.cmb_扶養同居区分8.Value = ""
        Me.con_扶養家族.SetCaptionFormat(Me.cmb_扶養同居区分9, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Center, GrapeCity.Win.Common.TextEffect.Flat, GrapeCity.Win.Containers.CaptionOrientation.Horizontal, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con_扶養家族.SetCaptionText(Me.cmb_扶養同居区分9, resources.GetString("cmb_扶養同居区分9.CaptionText"))
        Me.cmb_扶養同居区分9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmb_扶養同居区分9, "cmb_扶養同居区分9")
        Me.cmb_扶養同居区分9.Items.AddRange(New GrapeCity.Win.Input.Interop.ClassicComboItem() {New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "同居(老親等)", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "同居(老親等)", True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "同居(老親以外)", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "同居(老親以外)", True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "同居ではない", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "同居ではない", True)})
        Me.cmb_扶養同居区分9.ItemTip = True
        Me.cmb_扶養同居区分9.Name = "cmb_扶養同居区分9"
        Me.cmb_扶養同居区分9.Value = ""
        Me.con_扶養家族.SetCaptionFormat(Me.cmb_扶養同居区分10, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Center, GrapeCity.Win.Common.TextEffect.Flat, GrapeCity.Win.Containers.CaptionOrientation.Horizontal, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con_扶養家族.SetCaptionText(Me.cmb_扶養同居区分10, resources.GetString("cmb_扶養同居区分10.CaptionText"))
        Me.cmb_扶養同居区分10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmb_扶養同居区分10, "cmb_扶養同居区分10")
        Me.cmb_扶養同居区分10.Items.AddRange(New GrapeCity.Win.Input.Interop.ClassicComboItem() {New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "同居(老親等)", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "同居(老親等)", True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "同居(老親以外)", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "同居(老親以外)", True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "同居ではない", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "同居ではない", True)})
        Me.cmb_扶養同居区分10.ItemTip = True
        Me.cmb_扶養同居区分10.Name = "cmb_扶養同居区分10"
        Me.cmb_扶養同居区分10.Value = ""
        Me.con_扶養家族.SetCaptionFormat(Me.txt_扶養者所得金額2, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Center, GrapeCity.Win.Common.TextEffect.Flat, GrapeCity.Win.Containers.CaptionOrientation.Horizontal, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con_扶養家族.SetCaptionText(Me.txt_扶養者所得金額2, resources.GetString("txt_扶養者所得金額2.CaptionText"))
        Me.txt_扶養者所得金額2.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("#,###,###,##0", "", "", "-", "", "", "Null")
        Me.txt_扶養者所得金額2.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Inside, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        resources.ApplyResources(Me.txt_扶養者所得金額2, "txt_扶養者所得金額2")
        Me.txt_扶養者所得金額2.Format = New GrapeCity.Win.Input.Interop.NumberFormat("#,###,###,##0", "", "", "-", "", "", "")
        Me.txt_扶養者所得金額2.HighlightText = True
        Me.txt_扶養者所得金額2.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txt_扶養者所得金額2.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_扶養者所得金額2.Name = "txt_扶養者所得金額2"
        Me.txt_扶養者所得金額2.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Spin17.Visible = GrapeCity.Win.Input.Interop.Visibility.Showing
        Me.txt_扶養者所得金額2.Spin = Spin17
        Me.txt_扶養者所得金額2.Value = CType(0, Decimal)
        Me.con_扶養家族.SetCaptionFormat(Me.txt_扶養者所得金額3, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Center, GrapeCity.Win.Common.TextEffect.Flat, GrapeCity.Win.Containers.CaptionOrientation.Horizontal, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con_扶養家族.SetCaptionText(Me.txt_扶養者所得金額3, resources.GetString("txt_扶養者所得金額3.CaptionText"))
        Me.txt_扶養者所得金額3.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("#,###,###,##0", "", "", "-", "", "", "Null")
        Me.txt_扶養者所得金額3.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Inside, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        resources.ApplyResources(Me.txt_扶養者所得金額3, "txt_扶養者所得金額3")
        Me.txt_扶養者所得金額3.Format = New GrapeCity.Win.Input.Interop.NumberFormat("#,###,###,##0", "", "", "-", "", "", "")
        Me.txt_扶養者所得金額3.HighlightText = True
        Me.txt_扶養者所得金額3.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txt_扶養者所得金額3.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_扶養者所得金額3.Name = "txt_扶養者所得金額3"
        Me.txt_扶養者所得金額3.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Spin18.Visible = GrapeCity.Win.Input.Interop.Visibility.Showing
        Me.txt_扶養者所得金額3.Spin = Spin18
        Me.txt_扶養者所得金額3.Value = CType(0, Decimal)
        Me.con_扶養家族.SetCaptionFormat(Me.txt_扶養者所得金額4, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Center, GrapeCity.Win.Common.TextEffect.Flat, GrapeCity.Win.Containers.CaptionOrientation.Horizontal, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con_扶養家族.SetCaptionText(Me.txt_扶養者所得金額4, resources.GetString("txt_扶養者所得金額4.CaptionText"))
        Me.txt_扶養者所得金額4.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("#,###,###,##0", "", "", "-", "", "", "Null")
        Me.txt_扶養者所得金額4.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Inside, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        resources.ApplyResources(Me.txt_扶養者所得金額4, "txt_扶養者所得金額4")
        Me.txt_扶養者所得金額4.Format = New GrapeCity.Win.Input.Interop.NumberFormat("#,###,###,##0", "", "", "-", "", "", "")
        Me.txt_扶養者所得金額4.HighlightText = True
        Me.txt_扶養者所得金額4.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txt_扶養者所得金額4.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_扶養者所得金額4.Name = "txt_扶養者所得金額4"
        Me.txt_扶養者所得金額4.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Spin19.Visible = GrapeCity.Win.Input.Interop.Visibility.Showing
        Me.txt_扶養者所得金額4.Spin = Spin19
        Me.txt_扶養者所得金額4.Value = CType(0, Decimal)
        Me.con_扶養家族.SetCaptionFormat(Me.txt_扶養者所得金額5, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Center, GrapeCity.Win.Common.TextEffect.Flat, GrapeCity.Win.Containers.CaptionOrientation.Horizontal, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con_扶養家族.SetCaptionText(Me.txt_扶養者所得金額5, resources.GetString("txt_扶養者所得金額5.CaptionText"))
        Me.txt_扶養者所得金額5.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("#,###,###,##0", "", "", "-", "", "", "Null")
        Me.txt_扶養者所得金額5.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Inside, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        resources.ApplyResources(Me.txt_扶養者所得金額5, "txt_扶養者所得金額5")
        Me.txt_扶養者所得金額5.Format = New GrapeCity.Win.Input.Interop.NumberFormat("#,###,###,##0", "", "", "-", "", "", "")
        Me.txt_扶養者所得金額5.HighlightText = True
        Me.txt_扶養者所得金額5.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txt_扶養者所得金額5.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_扶養者所得金額5.Name = "txt_扶養者所得金額5"
        Me.txt_扶養者所得金額5.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Spin20.Visible = GrapeCity.Win.Input.Interop.Visibility.Showing
        Me.txt_扶養者所得金額5.Spin = Spin20
        Me.txt_扶養者所得金額5.Value = CType(0, Decimal)
        Me.con_扶養家族.SetCaptionFormat(Me.txt_扶養者所得金額6, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Center, GrapeCity.Win.Common.TextEffect.Flat, GrapeCity.Win.Containers.CaptionOrientation.Horizontal, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con_扶養家族.SetCaptionText(Me.txt_扶養者所得金額6, resources.GetString("txt_扶養者所得金額6.CaptionText"))
        Me.txt_扶養者所得金額6.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("#,###,###,##0", "", "", "-", "", "", "Null")
        Me.txt_扶養者所得金額6.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Inside, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        resources.ApplyResources(Me.txt_扶養者所得金額6, "txt_扶養者所得金額6")
        Me.txt_扶養者所得金額6.Format = New GrapeCity.Win.Input.Interop.NumberFormat("#,###,###,##0", "", "", "-", "", "", "")
        Me.txt_扶養者所得金額6.HighlightText = True
        Me.txt_扶養者所得金額6.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txt_扶養者所得金額6.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_扶養者所得金額6.Name = "txt_扶養者所得金額6"
        Me.txt_扶養者所得金額6.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Spin21.Visible = GrapeCity.Win.Input.Interop.Visibility.Showing
        Me.txt_扶養者所得金額6.Spin = Spin21
        Me.txt_扶養者所得金額6.Value = CType(0, Decimal)
        Me.con_扶養家族.SetCaptionFormat(Me.txt_扶養者所得金額7, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Center, GrapeCity.Win.Common.TextEffect.Flat, GrapeCity.Win.Containers.CaptionOrientation.Horizontal, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con_扶養家族.SetCaptionText(Me.txt_扶養者所得金額7, resources.GetString("txt_扶養者所得金額7.CaptionText"))
        Me.txt_扶養者所得金額7.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("#,###,###,##0", "", "", "-", "", "", "Null")
        Me.txt_扶養者所得金額7.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Inside, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        resources.ApplyResources(Me.txt_扶養者所得金額7, "txt_扶養者所得金額7")
        Me.txt_扶養者所得金額7.Format = New GrapeCity.Win.Input.Interop.NumberFormat("#,###,###,##0", "", "", "-", "", "", "")
        Me.txt_扶養者所得金額7.HighlightText = True
        Me.txt_扶養者所得金額7.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txt_扶養者所得金額7.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_扶養者所得金額7.Name = "txt_扶養者所得金額7"
        Me.txt_扶養者所得金額7.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Spin22.Visible = GrapeCity.Win.Input.Interop.Visibility.Showing
        Me.txt_扶養者所得金額7.Spin = Spin22
        Me.txt_扶養者所得金額7.Value = CType(0, Decimal)
        Me.con_扶養家族.SetCaptionFormat(Me.txt_扶養者所得金額8, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Center, GrapeCity.Win.Common.TextEffect.Flat, GrapeCity.Win.Containers.CaptionOrientation.Horizontal, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con_扶養家族.SetCaptionText(Me.txt_扶養者所得金額8, resources.GetString("txt_扶養者所得金額8.CaptionText"))
        Me.txt_扶養者所得金額8.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("#,###,###,##0", "", "", "-", "", "", "Null")
        Me.txt_扶養者所得金額8.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Inside, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        resources.ApplyResources(Me.txt_扶養者所得金額8, "txt_扶養者所得金額8")
        Me.txt_扶養者所得金額8.Format = New GrapeCity.Win.Input.Interop.NumberFormat("#,###,###,##0", "", "", "-", "", "", "")
        Me.txt_扶養者所得金額8.HighlightText = True
        Me.txt_扶養者所得金額8.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txt_扶養者所得金額8.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_扶養者所得金額8.Name = "txt_扶養者所得金額8"
        Me.txt_扶養者所得金額8.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Spin23.Visible = GrapeCity.Win.Input.Interop.Visibility.Showing
        Me.txt_扶養者所得金額8.Spin = Spin23
        Me.txt_扶養者所得金額8.Value = CType(0, Decimal)
        Me.con_扶養家族.SetCaptionFormat(Me.txt_扶養者所得金額9, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Center, GrapeCity.Win.Common.TextEffect.Flat, GrapeCity.Win.Containers.CaptionOrientation.Horizontal, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con_扶養家族.SetCaptionText(Me.txt_扶養者所得金額9, resources.GetString("txt_扶養者所得金額9.CaptionText"))
        Me.txt_扶養者所得金額9.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("#,###,###,##0", "", "", "-", "", "", "Null")
        Me.txt_扶養者所得金額9.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Inside, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        resources.ApplyResources(Me.txt_扶養者所得金額9, "txt_扶養者所得金額9")
        Me.txt_扶養者所得金額9.Format = New GrapeCity.Win.Input.Interop.NumberFormat("#,###,###,##0", "", "", "-", "", "", "")
        Me.txt_扶養者所得金額9.HighlightText = True
        Me.txt_扶養者所得金額9.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txt_扶養者所得金額9.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_扶養者所得金額9.Name = "txt_扶養者所得金額9"
        Me.txt_扶養者所得金額9.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Spin24.Visible = GrapeCity.Win.Input.Interop.Visibility.Showing
        Me.txt_扶養者所得金額9.Spin = Spin24
        Me.txt_扶養者所得金額9.Value = CType(0, Decimal)
        Me.con_扶養家族.SetCaptionFormat(Me.txt_扶養者所得金額10, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Center, GrapeCity.Win.Common.TextEffect.Flat, GrapeCity.Win.Containers.CaptionOrientation.Horizontal, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.con_扶養家族.SetCaptionText(Me.txt_扶養者所得金額10, resources.GetString("txt_扶養者所得金額10.CaptionText"))
        Me.txt_扶養者所得金額10.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("#,###,###,##0", "", "", "-", "", "", "Null")
        Me.txt_扶養者所得金額10.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Inside, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        resources.ApplyResources(Me.txt_扶養者所得金額10, "txt_扶養者所得金額10")
        Me.txt_扶養者所得金額10.Format = New GrapeCity.Win.Input.Interop.NumberFormat("#,###,###,##0", "", "", "-", "", "", "")
        Me.txt_扶養者所得金額10.HighlightText = True
        Me.txt_扶養者所得金額10.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txt_扶養者所得金額10.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_扶養者所得金額10.Name = "txt_扶養者所得金額10"
        Me.txt_扶養者所得金額10.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Spin25.Visible = GrapeCity.Win.Input.Interop.Visibility.Showing
        Me.txt_扶養者所得金額10.Spin = Spin25
        Me.txt_扶養者所得金額10.Value = CType(0, Decimal)
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.Controls.Add(Me.con)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Name = "frmSLY9100_従業員入力"
        Me.con.ResumeLayout(False)
        Me.con.PerformLayout()
        Me.con_振込先.ResumeLayout(False)
        CType(Me.txt_支店名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_銀行名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_口座番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_従業員, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_厚生年金, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_健康保険, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_深夜単価, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_役職, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.con_扶養家族.ResumeLayout(False)
        CType(Me.txt_扶養者所得金額1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_扶養同居区分1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_定額減税.ResumeLayout(False)
        Me.pnl_定額減税.PerformLayout()
        CType(Me.txt_定額減税_額, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_定額減税_対象者人数, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_定額減税_残額, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_配偶者同居.ResumeLayout(False)
        Me.pnl_配偶者同居.PerformLayout()
        CType(Me.txt_扶養家族カナ1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_扶養家族カナ2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_扶養家族カナ5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_扶養家族カナ10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_扶養家族カナ9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_扶養家族カナ4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_扶養家族カナ8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_扶養家族カナ7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_扶養家族カナ6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_扶養家族カナ3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_配偶者カナ, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp_扶養家族10.ResumeLayout(False)
        Me.grp_扶養家族10.PerformLayout()
        Me.grp_扶養家族9.ResumeLayout(False)
        Me.grp_扶養家族9.PerformLayout()
        Me.grp_扶養家族7.ResumeLayout(False)
        Me.grp_扶養家族7.PerformLayout()
        Me.grp_扶養家族5.ResumeLayout(False)
        Me.grp_扶養家族5.PerformLayout()
        Me.grp_扶養家族6.ResumeLayout(False)
        Me.grp_扶養家族6.PerformLayout()
        Me.grp_扶養家族8.ResumeLayout(False)
        Me.grp_扶養家族8.PerformLayout()
        CType(Me.dte_扶養生年月日5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dte_扶養生年月日7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dte_扶養生年月日10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dte_扶養生年月日8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dte_扶養生年月日9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dte_扶養生年月日6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_扶養続柄5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_扶養続柄7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_扶養続柄9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_扶養続柄10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_扶養続柄6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_扶養続柄8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_扶養家族氏名5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_扶養家族氏名6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_扶養家族氏名7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_扶養家族氏名8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_扶養家族氏名9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_扶養家族氏名10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_扶養続柄4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp_扶養家族4.ResumeLayout(False)
        Me.grp_扶養家族4.PerformLayout()
        CType(Me.dte_扶養生年月日4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_扶養家族氏名4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_扶養続柄3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp_扶養家族3.ResumeLayout(False)
        Me.grp_扶養家族3.PerformLayout()
        CType(Me.dte_扶養生年月日3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_扶養家族氏名3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_扶養続柄2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp_扶養家族2.ResumeLayout(False)
        Me.grp_扶養家族2.PerformLayout()
        CType(Me.dte_扶養生年月日2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_扶養家族氏名2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_扶養続柄1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp_扶養家族1.ResumeLayout(False)
        Me.grp_扶養家族1.PerformLayout()
        CType(Me.dte_扶養生年月日1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_扶養家族氏名1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.dte_配偶者生年月日, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_配偶者所得金額, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_配偶者所得区分, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_配偶者氏名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_入社日付_日, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_退職日付_日, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_入社日付_月, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_退職日付_月, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_退職日付_年, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_入社日付_年, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_生年月日_日, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_生年月日_月, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_生年月日_年, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_部署, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_休日出勤単価, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_時間外単価, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.Container3.ResumeLayout(False)
        Me.Container3.PerformLayout()
        CType(Me.txt_住民税7月, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_住民税6月, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.Container2.ResumeLayout(False)
        Me.Container2.PerformLayout()
        CType(Me.cmb_年末調整有無, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_配偶者障害区分, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_配偶者区分, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_扶養等の数, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_特別障害者, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_同居特別障害老親, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_同居特別障害老人, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_同居特別障害特定, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_同居特別障害一般, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_一般障害者, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_特定扶養親族, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_老人扶養親族, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_同居老親等, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_一般扶養親族, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_勤労学生区分, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_寡婦区分, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_老年者, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_障害者区分, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_源泉所得税, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.Container1.ResumeLayout(False)
        CType(Me.cmb_介護保険, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_厚生年金_等級, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_健康保険_等級, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_雇用保険, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_厚生年金, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_健康保険, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_住所2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_住所1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.msk_郵便番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_性別, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_社員番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_氏名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_KANA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtx_住民税7月, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_扶養同居区分2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_扶養同居区分3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_扶養同居区分4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_扶養同居区分5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_扶養同居区分6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_扶養同居区分7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_扶養同居区分8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_扶養同居区分9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_扶養同居区分10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_扶養者所得金額2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_扶養者所得金額3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_扶養者所得金額4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_扶養者所得金額5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_扶養者所得金額6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_扶養者所得金額7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_扶養者所得金額8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_扶養者所得金額9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_扶養者所得金額10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
