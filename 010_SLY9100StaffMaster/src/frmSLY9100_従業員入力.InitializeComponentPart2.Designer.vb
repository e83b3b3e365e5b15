Partial Class frmSLY9100_従業員入力
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSLY9100_従業員入力))
        Dim Spin2 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        '
        'con_扶養家族
        '
        Me.con_扶養家族.Controls.Add(Me.cmb_扶養同居区分9)
        Me.con_扶養家族.Controls.Add(Me.cmb_扶養同居区分8)
        Me.con_扶養家族.Controls.Add(Me.cmb_扶養同居区分7)
        Me.con_扶養家族.Controls.Add(Me.cmb_扶養同居区分6)
        Me.con_扶養家族.Controls.Add(Me.cmb_扶養同居区分5)
        Me.con_扶養家族.Controls.Add(Me.cmb_扶養同居区分4)
        Me.con_扶養家族.Controls.Add(Me.cmb_扶養同居区分3)
        Me.con_扶養家族.Controls.Add(Me.cmb_扶養同居区分2)
        Me.con_扶養家族.Controls.Add(Me.txt_扶養者所得金額1)
        Me.con_扶養家族.Controls.Add(Me.cmb_扶養同居区分1)
        Me.con_扶養家族.Controls.Add(Me.pnl_定額減税)
        Me.con_扶養家族.Controls.Add(Me.pnl_配偶者同居)
        Me.con_扶養家族.Controls.Add(Me.txt_扶養家族カナ1)
        Me.con_扶養家族.Controls.Add(Me.txt_扶養家族カナ2)
        Me.con_扶養家族.Controls.Add(Me.txt_扶養家族カナ5)
        Me.con_扶養家族.Controls.Add(Me.txt_扶養家族カナ10)
        Me.con_扶養家族.Controls.Add(Me.txt_扶養家族カナ9)
        Me.con_扶養家族.Controls.Add(Me.txt_扶養家族カナ4)
        Me.con_扶養家族.Controls.Add(Me.txt_扶養家族カナ8)
        Me.con_扶養家族.Controls.Add(Me.txt_扶養家族カナ7)
        Me.con_扶養家族.Controls.Add(Me.txt_扶養家族カナ6)
        Me.con_扶養家族.Controls.Add(Me.txt_扶養家族カナ3)
        Me.con_扶養家族.Controls.Add(Me.txt_配偶者カナ)
        Me.con_扶養家族.Controls.Add(Me.grp_扶養家族10)
        Me.con_扶養家族.Controls.Add(Me.grp_扶養家族9)
        Me.con_扶養家族.Controls.Add(Me.grp_扶養家族7)
        Me.con_扶養家族.Controls.Add(Me.grp_扶養家族5)
        Me.con_扶養家族.Controls.Add(Me.grp_扶養家族6)
        Me.con_扶養家族.Controls.Add(Me.grp_扶養家族8)
        Me.con_扶養家族.Controls.Add(Me.dte_扶養生年月日5)
        Me.con_扶養家族.Controls.Add(Me.dte_扶養生年月日7)
        Me.con_扶養家族.Controls.Add(Me.dte_扶養生年月日10)
        Me.con_扶養家族.Controls.Add(Me.dte_扶養生年月日8)
        Me.con_扶養家族.Controls.Add(Me.dte_扶養生年月日9)
        Me.con_扶養家族.Controls.Add(Me.dte_扶養生年月日6)
        Me.con_扶養家族.Controls.Add(Me.txt_扶養続柄5)
        Me.con_扶養家族.Controls.Add(Me.txt_扶養続柄7)
        Me.con_扶養家族.Controls.Add(Me.txt_扶養続柄9)
        Me.con_扶養家族.Controls.Add(Me.txt_扶養続柄10)
        Me.con_扶養家族.Controls.Add(Me.txt_扶養続柄6)
        Me.con_扶養家族.Controls.Add(Me.txt_扶養続柄8)
        Me.con_扶養家族.Controls.Add(Me.txt_扶養家族氏名5)
        Me.con_扶養家族.Controls.Add(Me.txt_扶養家族氏名6)
        Me.con_扶養家族.Controls.Add(Me.txt_扶養家族氏名7)
        Me.con_扶養家族.Controls.Add(Me.txt_扶養家族氏名8)
        Me.con_扶養家族.Controls.Add(Me.txt_扶養家族氏名9)
        Me.con_扶養家族.Controls.Add(Me.txt_扶養家族氏名10)
        Me.con_扶養家族.Controls.Add(Me.Label32)
        Me.con_扶養家族.Controls.Add(Me.Label31)
        Me.con_扶養家族.Controls.Add(Me.Label30)
        Me.con_扶養家族.Controls.Add(Me.Label29)
        Me.con_扶養家族.Controls.Add(Me.Label28)
        Me.con_扶養家族.Controls.Add(Me.Label27)
        Me.con_扶養家族.Controls.Add(Me.txt_扶養続柄4)
        Me.con_扶養家族.Controls.Add(Me.grp_扶養家族4)
        Me.con_扶養家族.Controls.Add(Me.dte_扶養生年月日4)
        Me.con_扶養家族.Controls.Add(Me.txt_扶養家族氏名4)
        Me.con_扶養家族.Controls.Add(Me.Label23)
        Me.con_扶養家族.Controls.Add(Me.txt_扶養続柄3)
        Me.con_扶養家族.Controls.Add(Me.grp_扶養家族3)
        Me.con_扶養家族.Controls.Add(Me.dte_扶養生年月日3)
        Me.con_扶養家族.Controls.Add(Me.txt_扶養家族氏名3)
        Me.con_扶養家族.Controls.Add(Me.Label22)
        Me.con_扶養家族.Controls.Add(Me.txt_扶養続柄2)
        Me.con_扶養家族.Controls.Add(Me.grp_扶養家族2)
        Me.con_扶養家族.Controls.Add(Me.dte_扶養生年月日2)
        Me.con_扶養家族.Controls.Add(Me.txt_扶養家族氏名2)
        Me.con_扶養家族.Controls.Add(Me.Label21)
        Me.con_扶養家族.Controls.Add(Me.txt_扶養続柄1)
        Me.con_扶養家族.Controls.Add(Me.grp_扶養家族1)
        Me.con_扶養家族.Controls.Add(Me.dte_扶養生年月日1)
        Me.con_扶養家族.Controls.Add(Me.txt_扶養家族氏名1)
        Me.con_扶養家族.Controls.Add(Me.Label20)
        Me.con_扶養家族.Controls.Add(Me.GroupBox5)
        Me.con_扶養家族.Controls.Add(Me.dte_配偶者生年月日)
        Me.con_扶養家族.Controls.Add(Me.Label19)
        Me.con_扶養家族.Controls.Add(Me.txt_配偶者所得金額)
        Me.con_扶養家族.Controls.Add(Me.cmb_配偶者所得区分)
        Me.con_扶養家族.Controls.Add(Me.txt_配偶者氏名)
        resources.ApplyResources(Me.con_扶養家族, "con_扶養家族")
        Me.con_扶養家族.Name = "con_扶養家族"
        '
        'txt_扶養者所得金額1
        '
        Me.con_扶養家族.SetCaptionFormat(Me.txt_扶養者所得金額1, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Default, GrapeCity.Win.Common.TextWrapMode.None))
        Me.con_扶養家族.SetCaptionText(Me.txt_扶養者所得金額1, resources.GetString("txt_扶養者所得金額1.CaptionText"))
        Me.txt_扶養者所得金額1.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("#,###,###,##0", "", "", "-", "", "", "Null")
        Me.txt_扶養者所得金額1.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Default, True, GrapeCity.Win.Input.Interop.Visibility.Default)
        resources.ApplyResources(Me.txt_扶養者所得金額1, "txt_扶養者所得金額1")
        Me.txt_扶養者所得金額1.Format = New GrapeCity.Win.Input.Interop.NumberFormat("#,###,###,##0", "", "", "-", "", "", "")
        Me.txt_扶養者所得金額1.HighlightText = True
        Me.txt_扶養者所得金額1.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txt_扶養者所得金額1.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_扶養者所得金額1.Name = "txt_扶養者所得金額1"
        Me.txt_扶養者所得金額1.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Spin2.Visible = CType(1, GrapeCity.Win.Input.Interop.Visibility)
        Me.txt_扶養者所得金額1.Spin = Spin2
        Me.txt_扶養者所得金額1.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'cmb_扶養同居区分1
        '
        Me.con_扶養家族.SetCaptionFormat(Me.cmb_扶養同居区分1, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Default, GrapeCity.Win.Common.TextWrapMode.None))
        Me.con_扶養家族.SetCaptionText(Me.cmb_扶養同居区分1, resources.GetString("cmb_扶養同居区分1.CaptionText"))
        Me.cmb_扶養同居区分1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmb_扶養同居区分1, "cmb_扶養同居区分1")
        Me.cmb_扶養同居区分1.Items.AddRange(New GrapeCity.Win.Input.Interop.ClassicComboItem() {New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "同居(老親等)", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "同居(老親等)", True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "同居(老親以外)", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "同居(老親以外)", True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "同居ではない", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "同居ではない", True)})
        Me.cmb_扶養同居区分1.ItemTip = True
        Me.cmb_扶養同居区分1.Name = "cmb_扶養同居区分1"
        Me.cmb_扶養同居区分1.Value = ""
        '
        'pnl_定額減税
        '
        Me.pnl_定額減税.Controls.Add(Me.Label42)
        Me.pnl_定額減税.Controls.Add(Me.Label41)
        Me.pnl_定額減税.Controls.Add(Me.Label40)
        Me.pnl_定額減税.Controls.Add(Me.Label39)
        Me.pnl_定額減税.Controls.Add(Me.Label38)
        Me.pnl_定額減税.Controls.Add(Me.Label37)
        Me.pnl_定額減税.Controls.Add(Me.txt_定額減税_額)
        Me.pnl_定額減税.Controls.Add(Me.txt_定額減税_対象者人数)
        Me.pnl_定額減税.Controls.Add(Me.Label35)
        Me.pnl_定額減税.Controls.Add(Me.Label33)
        Me.pnl_定額減税.Controls.Add(Me.Label36)
        Me.pnl_定額減税.Controls.Add(Me.Label34)
        Me.pnl_定額減税.Controls.Add(Me.txt_定額減税_残額)
        Me.pnl_定額減税.Controls.Add(Me.lbl_定額減税額)
        resources.ApplyResources(Me.pnl_定額減税, "pnl_定額減税")
        Me.pnl_定額減税.Name = "pnl_定額減税"
        '
        'Label42
        '
        resources.ApplyResources(Me.Label42, "Label42")
        Me.Label42.Name = "Label42"
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.Red
        resources.ApplyResources(Me.Label41, "Label41")
        Me.Label41.Name = "Label41"
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.Red
        resources.ApplyResources(Me.Label40, "Label40")
        Me.Label40.Name = "Label40"
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.Red
        resources.ApplyResources(Me.Label39, "Label39")
        Me.Label39.Name = "Label39"
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.Red
        resources.ApplyResources(Me.Label38, "Label38")
        Me.Label38.Name = "Label38"
        '
        'Label37
        '
        resources.ApplyResources(Me.Label37, "Label37")
        Me.Label37.Name = "Label37"
        '
        'txt_定額減税_額
        '
        Me.txt_定額減税_額.BackColor = System.Drawing.Color.White
        Me.txt_定額減税_額.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("###,##0", "", "", "-", "", "", "Null")
        Me.txt_定額減税_額.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Default, True, GrapeCity.Win.Input.Interop.Visibility.Default)
        resources.ApplyResources(Me.txt_定額減税_額, "txt_定額減税_額")
        Me.txt_定額減税_額.Format = New GrapeCity.Win.Input.Interop.NumberFormat("###,##0", "", "", "-", "", "", "")
        Me.txt_定額減税_額.HighlightText = True
        Me.txt_定額減税_額.MaxValue = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.txt_定額減税_額.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_定額減税_額.Name = "txt_定額減税_額"
        Me.txt_定額減税_額.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_定額減税_額.ReadOnly = True
        Me.txt_定額減税_額.TextHAlign = CType(1, GrapeCity.Win.Input.Interop.AlignHorizontal)
        Me.txt_定額減税_額.TextVAlign = CType(2, GrapeCity.Win.Input.Interop.AlignVertical)
        Me.txt_定額減税_額.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_定額減税_対象者人数
        '
        Me.txt_定額減税_対象者人数.BackColor = System.Drawing.Color.White
        Me.txt_定額減税_対象者人数.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Default, True, GrapeCity.Win.Input.Interop.Visibility.Default)
        resources.ApplyResources(Me.txt_定額減税_対象者人数, "txt_定額減税_対象者人数")
        Me.txt_定額減税_対象者人数.Format = New GrapeCity.Win.Input.Interop.NumberFormat("#0.##", "", "", "-", "", "", "")
        Me.txt_定額減税_対象者人数.HighlightText = True
        Me.txt_定額減税_対象者人数.MaxValue = New Decimal(New Integer() {20, 0, 0, 0})
        Me.txt_定額減税_対象者人数.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_定額減税_対象者人数.Name = "txt_定額減税_対象者人数"
        Me.txt_定額減税_対象者人数.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_定額減税_対象者人数.ReadOnly = True
        Me.txt_定額減税_対象者人数.TextHAlign = CType(1, GrapeCity.Win.Input.Interop.AlignHorizontal)
        Me.txt_定額減税_対象者人数.TextVAlign = CType(2, GrapeCity.Win.Input.Interop.AlignVertical)
        Me.txt_定額減税_対象者人数.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label35.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.Label35, "Label35")
        Me.Label35.Name = "Label35"
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label33.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.Label33, "Label33")
        Me.Label33.Name = "Label33"
        '
        'Label36
        '
        resources.ApplyResources(Me.Label36, "Label36")
        Me.Label36.Name = "Label36"
        '
        'Label34
        '
        resources.ApplyResources(Me.Label34, "Label34")
        Me.Label34.Name = "Label34"
        '
        'txt_定額減税_残額
        '
        Me.txt_定額減税_残額.BackColor = System.Drawing.Color.White
        Me.txt_定額減税_残額.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("###,##0", "", "", "-", "", "", "Null")
        Me.txt_定額減税_残額.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Default, True, GrapeCity.Win.Input.Interop.Visibility.Default)
        resources.ApplyResources(Me.txt_定額減税_残額, "txt_定額減税_残額")
        Me.txt_定額減税_残額.Format = New GrapeCity.Win.Input.Interop.NumberFormat("###,##0", "", "", "-", "", "", "")
        Me.txt_定額減税_残額.HighlightText = True
        Me.txt_定額減税_残額.MaxValue = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.txt_定額減税_残額.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_定額減税_残額.Name = "txt_定額減税_残額"
        Me.txt_定額減税_残額.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_定額減税_残額.ReadOnly = True
        Me.txt_定額減税_残額.TextHAlign = CType(1, GrapeCity.Win.Input.Interop.AlignHorizontal)
        Me.txt_定額減税_残額.TextVAlign = CType(2, GrapeCity.Win.Input.Interop.AlignVertical)
        Me.txt_定額減税_残額.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lbl_定額減税額
        '
        Me.lbl_定額減税額.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl_定額減税額.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.lbl_定額減税額, "lbl_定額減税額")
        Me.lbl_定額減税額.Name = "lbl_定額減税額"
        '
        'pnl_配偶者同居
        '
        Me.pnl_配偶者同居.Controls.Add(Me.rdo_配偶者同居3)
        Me.pnl_配偶者同居.Controls.Add(Me.rdo_配偶者同居2)
        resources.ApplyResources(Me.pnl_配偶者同居, "pnl_配偶者同居")
        Me.pnl_配偶者同居.Name = "pnl_配偶者同居"
        '
        'rdo_配偶者同居3
        '
        resources.ApplyResources(Me.rdo_配偶者同居3, "rdo_配偶者同居3")
        Me.rdo_配偶者同居3.Checked = True
        Me.rdo_配偶者同居3.Name = "rdo_配偶者同居3"
        Me.rdo_配偶者同居3.TabStop = True
        Me.rdo_配偶者同居3.UseVisualStyleBackColor = True
        '
        'rdo_配偶者同居2
        '
        resources.ApplyResources(Me.rdo_配偶者同居2, "rdo_配偶者同居2")
        Me.rdo_配偶者同居2.Name = "rdo_配偶者同居2"
        Me.rdo_配偶者同居2.UseVisualStyleBackColor = True
        '
        'txt_扶養家族カナ1
        '
        Me.con_扶養家族.SetCaptionFormat(Me.txt_扶養家族カナ1, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Default, GrapeCity.Win.Common.TextWrapMode.None))
        Me.con_扶養家族.SetCaptionText(Me.txt_扶養家族カナ1, resources.GetString("txt_扶養家族カナ1.CaptionText"))
        resources.ApplyResources(Me.txt_扶養家族カナ1, "txt_扶養家族カナ1")
        Me.txt_扶養家族カナ1.HighlightText = True
        Me.txt_扶養家族カナ1.MaxLength = 10
        Me.txt_扶養家族カナ1.Name = "txt_扶養家族カナ1"
        '
        'txt_扶養家族カナ2
        '
        Me.con_扶養家族.SetCaptionFormat(Me.txt_扶養家族カナ2, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Default, GrapeCity.Win.Common.TextWrapMode.None))
        Me.con_扶養家族.SetCaptionText(Me.txt_扶養家族カナ2, resources.GetString("txt_扶養家族カナ2.CaptionText"))
        resources.ApplyResources(Me.txt_扶養家族カナ2, "txt_扶養家族カナ2")
        Me.txt_扶養家族カナ2.HighlightText = True
        Me.txt_扶養家族カナ2.MaxLength = 10
        Me.txt_扶養家族カナ2.Name = "txt_扶養家族カナ2"
        '
        'txt_扶養家族カナ5
        '
        Me.con_扶養家族.SetCaptionFormat(Me.txt_扶養家族カナ5, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Default, GrapeCity.Win.Common.TextWrapMode.None))
        Me.con_扶養家族.SetCaptionText(Me.txt_扶養家族カナ5, resources.GetString("txt_扶養家族カナ5.CaptionText"))
        resources.ApplyResources(Me.txt_扶養家族カナ5, "txt_扶養家族カナ5")
        Me.txt_扶養家族カナ5.HighlightText = True
        Me.txt_扶養家族カナ5.MaxLength = 10
        Me.txt_扶養家族カナ5.Name = "txt_扶養家族カナ5"
        '
        'txt_扶養家族カナ10
        '
        Me.con_扶養家族.SetCaptionFormat(Me.txt_扶養家族カナ10, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Default, GrapeCity.Win.Common.TextWrapMode.None))
        Me.con_扶養家族.SetCaptionText(Me.txt_扶養家族カナ10, resources.GetString("txt_扶養家族カナ10.CaptionText"))
        resources.ApplyResources(Me.txt_扶養家族カナ10, "txt_扶養家族カナ10")
        Me.txt_扶養家族カナ10.HighlightText = True
        Me.txt_扶養家族カナ10.MaxLength = 10
        Me.txt_扶養家族カナ10.Name = "txt_扶養家族カナ10"
        '
        'txt_扶養家族カナ9
        '
        Me.con_扶養家族.SetCaptionFormat(Me.txt_扶養家族カナ9, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Default, GrapeCity.Win.Common.TextWrapMode.None))
        Me.con_扶養家族.SetCaptionText(Me.txt_扶養家族カナ9, resources.GetString("txt_扶養家族カナ9.CaptionText"))
        resources.ApplyResources(Me.txt_扶養家族カナ9, "txt_扶養家族カナ9")
        Me.txt_扶養家族カナ9.HighlightText = True
        Me.txt_扶養家族カナ9.MaxLength = 10
        Me.txt_扶養家族カナ9.Name = "txt_扶養家族カナ9"
        '
        'txt_扶養家族カナ4
        '
        Me.con_扶養家族.SetCaptionFormat(Me.txt_扶養家族カナ4, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Default, GrapeCity.Win.Common.TextWrapMode.None))
        Me.con_扶養家族.SetCaptionText(Me.txt_扶養家族カナ4, resources.GetString("txt_扶養家族カナ4.CaptionText"))
        resources.ApplyResources(Me.txt_扶養家族カナ4, "txt_扶養家族カナ4")
        Me.txt_扶養家族カナ4.HighlightText = True
        Me.txt_扶養家族カナ4.MaxLength = 10
        Me.txt_扶養家族カナ4.Name = "txt_扶養家族カナ4"
        '
        'txt_扶養家族カナ8
        '
        Me.con_扶養家族.SetCaptionFormat(Me.txt_扶養家族カナ8, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Default, GrapeCity.Win.Common.TextWrapMode.None))
        Me.con_扶養家族.SetCaptionText(Me.txt_扶養家族カナ8, resources.GetString("txt_扶養家族カナ8.CaptionText"))
        resources.ApplyResources(Me.txt_扶養家族カナ8, "txt_扶養家族カナ8")
        Me.txt_扶養家族カナ8.HighlightText = True
        Me.txt_扶養家族カナ8.MaxLength = 10
        Me.txt_扶養家族カナ8.Name = "txt_扶養家族カナ8"
        '
        'txt_扶養家族カナ7
        '
        Me.con_扶養家族.SetCaptionFormat(Me.txt_扶養家族カナ7, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Default, GrapeCity.Win.Common.TextWrapMode.None))
        Me.con_扶養家族.SetCaptionText(Me.txt_扶養家族カナ7, resources.GetString("txt_扶養家族カナ7.CaptionText"))
        resources.ApplyResources(Me.txt_扶養家族カナ7, "txt_扶養家族カナ7")
        Me.txt_扶養家族カナ7.HighlightText = True
        Me.txt_扶養家族カナ7.MaxLength = 10
        Me.txt_扶養家族カナ7.Name = "txt_扶養家族カナ7"
        '
        'txt_扶養家族カナ6
        '
        Me.con_扶養家族.SetCaptionFormat(Me.txt_扶養家族カナ6, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Default, GrapeCity.Win.Common.TextWrapMode.None))
        Me.con_扶養家族.SetCaptionText(Me.txt_扶養家族カナ6, resources.GetString("txt_扶養家族カナ6.CaptionText"))
        resources.ApplyResources(Me.txt_扶養家族カナ6, "txt_扶養家族カナ6")
        Me.txt_扶養家族カナ6.HighlightText = True
        Me.txt_扶養家族カナ6.MaxLength = 10
        Me.txt_扶養家族カナ6.Name = "txt_扶養家族カナ6"
        '
        'txt_扶養家族カナ3
        '
        Me.con_扶養家族.SetCaptionFormat(Me.txt_扶養家族カナ3, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Default, GrapeCity.Win.Common.TextWrapMode.None))
        Me.con_扶養家族.SetCaptionText(Me.txt_扶養家族カナ3, resources.GetString("txt_扶養家族カナ3.CaptionText"))
        resources.ApplyResources(Me.txt_扶養家族カナ3, "txt_扶養家族カナ3")
        Me.txt_扶養家族カナ3.HighlightText = True
        Me.txt_扶養家族カナ3.MaxLength = 10
        Me.txt_扶養家族カナ3.Name = "txt_扶養家族カナ3"
        '
        'txt_配偶者カナ
        '
        Me.con_扶養家族.SetCaptionFormat(Me.txt_配偶者カナ, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Default, GrapeCity.Win.Common.TextWrapMode.None))
        Me.con_扶養家族.SetCaptionText(Me.txt_配偶者カナ, resources.GetString("txt_配偶者カナ.CaptionText"))
        resources.ApplyResources(Me.txt_配偶者カナ, "txt_配偶者カナ")
        Me.txt_配偶者カナ.HighlightText = True
        Me.txt_配偶者カナ.MaxLength = 10
        Me.txt_配偶者カナ.Name = "txt_配偶者カナ"
        '
        'grp_扶養家族10
        '
        Me.grp_扶養家族10.Controls.Add(Me.rb_扶養障害者10_C)
        Me.grp_扶養家族10.Controls.Add(Me.rb_扶養障害者10_B)
        Me.grp_扶養家族10.Controls.Add(Me.rb_扶養障害者10_A)
        resources.ApplyResources(Me.grp_扶養家族10, "grp_扶養家族10")
        Me.grp_扶養家族10.Name = "grp_扶養家族10"
        Me.grp_扶養家族10.TabStop = False
        '
        'rb_扶養障害者10_C
        '
        resources.ApplyResources(Me.rb_扶養障害者10_C, "rb_扶養障害者10_C")
        Me.rb_扶養障害者10_C.Name = "rb_扶養障害者10_C"
        Me.rb_扶養障害者10_C.TabStop = True
        Me.rb_扶養障害者10_C.UseVisualStyleBackColor = True
        '
        'rb_扶養障害者10_B
        '
        resources.ApplyResources(Me.rb_扶養障害者10_B, "rb_扶養障害者10_B")
        Me.rb_扶養障害者10_B.Name = "rb_扶養障害者10_B"
        Me.rb_扶養障害者10_B.TabStop = True
        Me.rb_扶養障害者10_B.UseVisualStyleBackColor = True
        '
        'rb_扶養障害者10_A
        '
        resources.ApplyResources(Me.rb_扶養障害者10_A, "rb_扶養障害者10_A")
        Me.rb_扶養障害者10_A.Name = "rb_扶養障害者10_A"
        Me.rb_扶養障害者10_A.TabStop = True
        Me.rb_扶養障害者10_A.UseVisualStyleBackColor = True
        '
        'grp_扶養家族9
        '
        Me.grp_扶養家族9.Controls.Add(Me.rb_扶養障害者9_C)
        Me.grp_扶養家族9.Controls.Add(Me.rb_扶養障害者9_B)
        Me.grp_扶養家族9.Controls.Add(Me.rb_扶養障害者9_A)
        resources.ApplyResources(Me.grp_扶養家族9, "grp_扶養家族9")
        Me.grp_扶養家族9.Name = "grp_扶養家族9"
        Me.grp_扶養家族9.TabStop = False
        '
        'rb_扶養障害者9_C
        '
        resources.ApplyResources(Me.rb_扶養障害者9_C, "rb_扶養障害者9_C")
        Me.rb_扶養障害者9_C.Name = "rb_扶養障害者9_C"
        Me.rb_扶養障害者9_C.TabStop = True
        Me.rb_扶養障害者9_C.UseVisualStyleBackColor = True
        '
        'rb_扶養障害者9_B
        '
        resources.ApplyResources(Me.rb_扶養障害者9_B, "rb_扶養障害者9_B")
        Me.rb_扶養障害者9_B.Name = "rb_扶養障害者9_B"
        Me.rb_扶養障害者9_B.TabStop = True
        Me.rb_扶養障害者9_B.UseVisualStyleBackColor = True
        '
        'rb_扶養障害者9_A
        '
        resources.ApplyResources(Me.rb_扶養障害者9_A, "rb_扶養障害者9_A")
        Me.rb_扶養障害者9_A.Name = "rb_扶養障害者9_A"
        Me.rb_扶養障害者9_A.TabStop = True
        Me.rb_扶養障害者9_A.UseVisualStyleBackColor = True
        '
        'grp_扶養家族7
        '
        Me.grp_扶養家族7.Controls.Add(Me.rb_扶養障害者7_C)
        Me.grp_扶養家族7.Controls.Add(Me.rb_扶養障害者7_B)
        Me.grp_扶養家族7.Controls.Add(Me.rb_扶養障害者7_A)
        resources.ApplyResources(Me.grp_扶養家族7, "grp_扶養家族7")
        Me.grp_扶養家族7.Name = "grp_扶養家族7"
        Me.grp_扶養家族7.TabStop = False
        '
        'rb_扶養障害者7_C
        '
        resources.ApplyResources(Me.rb_扶養障害者7_C, "rb_扶養障害者7_C")
        Me.rb_扶養障害者7_C.Name = "rb_扶養障害者7_C"
        Me.rb_扶養障害者7_C.TabStop = True
        Me.rb_扶養障害者7_C.UseVisualStyleBackColor = True
        '
        'rb_扶養障害者7_B
        '
        resources.ApplyResources(Me.rb_扶養障害者7_B, "rb_扶養障害者7_B")
        Me.rb_扶養障害者7_B.Name = "rb_扶養障害者7_B"
        Me.rb_扶養障害者7_B.TabStop = True
        Me.rb_扶養障害者7_B.UseVisualStyleBackColor = True
        '
        'rb_扶養障害者7_A
        '
        resources.ApplyResources(Me.rb_扶養障害者7_A, "rb_扶養障害者7_A")
        Me.rb_扶養障害者7_A.Name = "rb_扶養障害者7_A"
        Me.rb_扶養障害者7_A.TabStop = True
        Me.rb_扶養障害者7_A.UseVisualStyleBackColor = True
        '
        'grp_扶養家族5
        '
        Me.grp_扶養家族5.Controls.Add(Me.rb_扶養障害者5_C)
        Me.grp_扶養家族5.Controls.Add(Me.rb_扶養障害者5_B)
        Me.grp_扶養家族5.Controls.Add(Me.rb_扶養障害者5_A)
        resources.ApplyResources(Me.grp_扶養家族5, "grp_扶養家族5")
        Me.grp_扶養家族5.Name = "grp_扶養家族5"
        Me.grp_扶養家族5.TabStop = False
        '
        'rb_扶養障害者5_C
        '
        resources.ApplyResources(Me.rb_扶養障害者5_C, "rb_扶養障害者5_C")
        Me.rb_扶養障害者5_C.Name = "rb_扶養障害者5_C"
        Me.rb_扶養障害者5_C.TabStop = True
        Me.rb_扶養障害者5_C.UseVisualStyleBackColor = True
        '
        'rb_扶養障害者5_B
        '
        resources.ApplyResources(Me.rb_扶養障害者5_B, "rb_扶養障害者5_B")
        Me.rb_扶養障害者5_B.Name = "rb_扶養障害者5_B"
        Me.rb_扶養障害者5_B.TabStop = True
        Me.rb_扶養障害者5_B.UseVisualStyleBackColor = True
        '
        'rb_扶養障害者5_A
        '
        resources.ApplyResources(Me.rb_扶養障害者5_A, "rb_扶養障害者5_A")
        Me.rb_扶養障害者5_A.Name = "rb_扶養障害者5_A"
        Me.rb_扶養障害者5_A.TabStop = True
        Me.rb_扶養障害者5_A.UseVisualStyleBackColor = True
        '
        'grp_扶養家族6
        '
        Me.grp_扶養家族6.Controls.Add(Me.rb_扶養障害者6_C)
        Me.grp_扶養家族6.Controls.Add(Me.rb_扶養障害者6_B)
        Me.grp_扶養家族6.Controls.Add(Me.rb_扶養障害者6_A)
        resources.ApplyResources(Me.grp_扶養家族6, "grp_扶養家族6")
        Me.grp_扶養家族6.Name = "grp_扶養家族6"
        Me.grp_扶養家族6.TabStop = False
        '
        'rb_扶養障害者6_C
        '
        resources.ApplyResources(Me.rb_扶養障害者6_C, "rb_扶養障害者6_C")
        Me.rb_扶養障害者6_C.Name = "rb_扶養障害者6_C"
        Me.rb_扶養障害者6_C.TabStop = True
        Me.rb_扶養障害者6_C.UseVisualStyleBackColor = True
        '
        'rb_扶養障害者6_B
        '
        resources.ApplyResources(Me.rb_扶養障害者6_B, "rb_扶養障害者6_B")
        Me.rb_扶養障害者6_B.Name = "rb_扶養障害者6_B"
        Me.rb_扶養障害者6_B.TabStop = True
        Me.rb_扶養障害者6_B.UseVisualStyleBackColor = True
        '
        'rb_扶養障害者6_A
        '
        resources.ApplyResources(Me.rb_扶養障害者6_A, "rb_扶養障害者6_A")
        Me.rb_扶養障害者6_A.Name = "rb_扶養障害者6_A"
        Me.rb_扶養障害者6_A.TabStop = True
        Me.rb_扶養障害者6_A.UseVisualStyleBackColor = True
        '
        'grp_扶養家族8
        '
        Me.grp_扶養家族8.Controls.Add(Me.rb_扶養障害者8_C)
        Me.grp_扶養家族8.Controls.Add(Me.rb_扶養障害者8_B)
        Me.grp_扶養家族8.Controls.Add(Me.rb_扶養障害者8_A)
        resources.ApplyResources(Me.grp_扶養家族8, "grp_扶養家族8")
        Me.grp_扶養家族8.Name = "grp_扶養家族8"
        Me.grp_扶養家族8.TabStop = False
        '
        'rb_扶養障害者8_C
        '
        resources.ApplyResources(Me.rb_扶養障害者8_C, "rb_扶養障害者8_C")
        Me.rb_扶養障害者8_C.Name = "rb_扶養障害者8_C"
        Me.rb_扶養障害者8_C.TabStop = True
        Me.rb_扶養障害者8_C.UseVisualStyleBackColor = True
        '
        'rb_扶養障害者8_B
        '
        resources.ApplyResources(Me.rb_扶養障害者8_B, "rb_扶養障害者8_B")
        Me.rb_扶養障害者8_B.Name = "rb_扶養障害者8_B"
        Me.rb_扶養障害者8_B.TabStop = True
        Me.rb_扶養障害者8_B.UseVisualStyleBackColor = True
        '
        'rb_扶養障害者8_A
        '
        resources.ApplyResources(Me.rb_扶養障害者8_A, "rb_扶養障害者8_A")
        Me.rb_扶養障害者8_A.Name = "rb_扶養障害者8_A"
        Me.rb_扶養障害者8_A.TabStop = True
        Me.rb_扶養障害者8_A.UseVisualStyleBackColor = True
        '
        'dte_扶養生年月日5
        '
        Me.con_扶養家族.SetCaptionFormat(Me.dte_扶養生年月日5, New GrapeCity.Win.Containers.CaptionFormat(60, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Default, GrapeCity.Win.Common.TextWrapMode.None))
        Me.con_扶養家族.SetCaptionText(Me.dte_扶養生年月日5, resources.GetString("dte_扶養生年月日5.CaptionText"))
        Me.dte_扶養生年月日5.DisplayFormat = New GrapeCity.Win.Input.Interop.DateDisplayFormat("gggE年M月d日", "", "")
        Me.dte_扶養生年月日5.DropDownCalendar.FocusDate = New GrapeCity.Win.Input.Interop.DateTimeEx(New Date(2009, 10, 1, 0, 0, 0, 0))
        Me.dte_扶養生年月日5.DropDownCalendar.SelectedDate = New GrapeCity.Win.Input.Interop.DateTimeEx(New Date(2009, 10, 1, 0, 0, 0, 0))
        Me.dte_扶養生年月日5.DropDownCalendar.Size = New System.Drawing.Size(158, 165)
        resources.ApplyResources(Me.dte_扶養生年月日5, "dte_扶養生年月日5")
        Me.dte_扶養生年月日5.Format = New GrapeCity.Win.Input.Interop.DateFormat("ggg ee年MM月dd日", "", "")
        Me.dte_扶養生年月日5.Name = "dte_扶養生年月日5"
        Me.dte_扶養生年月日5.Value = Nothing
        '
        'dte_扶養生年月日7
        '
        Me.con_扶養家族.SetCaptionFormat(Me.dte_扶養生年月日7, New GrapeCity.Win.Containers.CaptionFormat(60, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Default, GrapeCity.Win.Common.TextWrapMode.None))
        Me.con_扶養家族.SetCaptionText(Me.dte_扶養生年月日7, resources.GetString("dte_扶養生年月日7.CaptionText"))
        Me.dte_扶養生年月日7.DisplayFormat = New GrapeCity.Win.Input.Interop.DateDisplayFormat("gggE年M月d日", "", "")
        Me.dte_扶養生年月日7.DropDownCalendar.FocusDate = New GrapeCity.Win.Input.Interop.DateTimeEx(New Date(2009, 10, 1, 0, 0, 0, 0))
        Me.dte_扶養生年月日7.DropDownCalendar.SelectedDate = New GrapeCity.Win.Input.Interop.DateTimeEx(New Date(2009, 10, 1, 0, 0, 0, 0))
        Me.dte_扶養生年月日7.DropDownCalendar.Size = New System.Drawing.Size(158, 165)
        resources.ApplyResources(Me.dte_扶養生年月日7, "dte_扶養生年月日7")
        Me.dte_扶養生年月日7.Format = New GrapeCity.Win.Input.Interop.DateFormat("ggg ee年MM月dd日", "", "")
        Me.dte_扶養生年月日7.Name = "dte_扶養生年月日7"
        Me.dte_扶養生年月日7.Value = Nothing
        '
        'dte_扶養生年月日10
        '
        Me.con_扶養家族.SetCaptionFormat(Me.dte_扶養生年月日10, New GrapeCity.Win.Containers.CaptionFormat(60, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Default, GrapeCity.Win.Common.TextWrapMode.None))
        Me.con_扶養家族.SetCaptionText(Me.dte_扶養生年月日10, resources.GetString("dte_扶養生年月日10.CaptionText"))
        Me.dte_扶養生年月日10.DisplayFormat = New GrapeCity.Win.Input.Interop.DateDisplayFormat("gggE年M月d日", "", "")
        Me.dte_扶養生年月日10.DropDownCalendar.FocusDate = New GrapeCity.Win.Input.Interop.DateTimeEx(New Date(2009, 10, 1, 0, 0, 0, 0))
        Me.dte_扶養生年月日10.DropDownCalendar.SelectedDate = New GrapeCity.Win.Input.Interop.DateTimeEx(New Date(2009, 10, 1, 0, 0, 0, 0))
        Me.dte_扶養生年月日10.DropDownCalendar.Size = New System.Drawing.Size(158, 165)
        resources.ApplyResources(Me.dte_扶養生年月日10, "dte_扶養生年月日10")
        Me.dte_扶養生年月日10.Format = New GrapeCity.Win.Input.Interop.DateFormat("ggg ee年MM月dd日", "", "")
        Me.dte_扶養生年月日10.Name = "dte_扶養生年月日10"
        Me.dte_扶養生年月日10.Value = Nothing
        '
        'dte_扶養生年月日8
        '
        Me.con_扶養家族.SetCaptionFormat(Me.dte_扶養生年月日8, New GrapeCity.Win.Containers.CaptionFormat(60, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Default, GrapeCity.Win.Common.TextWrapMode.None))
        Me.con_扶養家族.SetCaptionText(Me.dte_扶養生年月日8, resources.GetString("dte_扶養生年月日8.CaptionText"))
        Me.dte_扶養生年月日8.DisplayFormat = New GrapeCity.Win.Input.Interop.DateDisplayFormat("gggE年M月d日", "", "")
        Me.dte_扶養生年月日8.DropDownCalendar.FocusDate = New GrapeCity.Win.Input.Interop.DateTimeEx(New Date(2009, 10, 1, 0, 0, 0, 0))
        Me.dte_扶養生年月日8.DropDownCalendar.SelectedDate = New GrapeCity.Win.Input.Interop.DateTimeEx(New Date(2009, 10, 1, 0, 0, 0, 0))
        Me.dte_扶養生年月日8.DropDownCalendar.Size = New System.Drawing.Size(158, 165)
        resources.ApplyResources(Me.dte_扶養生年月日8, "dte_扶養生年月日8")
        Me.dte_扶養生年月日8.Format = New GrapeCity.Win.Input.Interop.DateFormat("ggg ee年MM月dd日", "", "")
        Me.dte_扶養生年月日8.Name = "dte_扶養生年月日8"
        Me.dte_扶養生年月日8.Value = Nothing
        '
        'dte_扶養生年月日9
        '
        Me.con_扶養家族.SetCaptionFormat(Me.dte_扶養生年月日9, New GrapeCity.Win.Containers.CaptionFormat(60, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Default, GrapeCity.Win.Common.TextWrapMode.None))
        Me.con_扶養家族.SetCaptionText(Me.dte_扶養生年月日9, resources.GetString("dte_扶養生年月日9.CaptionText"))
        Me.dte_扶養生年月日9.DisplayFormat = New GrapeCity.Win.Input.Interop.DateDisplayFormat("gggE年M月d日", "", "")
        Me.dte_扶養生年月日9.DropDownCalendar.FocusDate = New GrapeCity.Win.Input.Interop.DateTimeEx(New Date(2009, 10, 1, 0, 0, 0, 0))
        Me.dte_扶養生年月日9.DropDownCalendar.SelectedDate = New GrapeCity.Win.Input.Interop.DateTimeEx(New Date(2009, 10, 1, 0, 0, 0, 0))
        Me.dte_扶養生年月日9.DropDownCalendar.Size = New System.Drawing.Size(158, 165)
        resources.ApplyResources(Me.dte_扶養生年月日9, "dte_扶養生年月日9")
        Me.dte_扶養生年月日9.Format = New GrapeCity.Win.Input.Interop.DateFormat("ggg ee年MM月dd日", "", "")
        Me.dte_扶養生年月日9.Name = "dte_扶養生年月日9"
        Me.dte_扶養生年月日9.Value = Nothing
        '
        'dte_扶養生年月日6
        '
        Me.con_扶養家族.SetCaptionFormat(Me.dte_扶養生年月日6, New GrapeCity.Win.Containers.CaptionFormat(60, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Default, GrapeCity.Win.Common.TextWrapMode.None))
        Me.con_扶養家族.SetCaptionText(Me.dte_扶養生年月日6, resources.GetString("dte_扶養生年月日6.CaptionText"))
        Me.dte_扶養生年月日6.DisplayFormat = New GrapeCity.Win.Input.Interop.DateDisplayFormat("gggE年M月d日", "", "")
        Me.dte_扶養生年月日6.DropDownCalendar.FocusDate = New GrapeCity.Win.Input.Interop.DateTimeEx(New Date(2009, 10, 1, 0, 0, 0, 0))
        Me.dte_扶養生年月日6.DropDownCalendar.SelectedDate = New GrapeCity.Win.Input.Interop.DateTimeEx(New Date(2009, 10, 1, 0, 0, 0, 0))
        Me.dte_扶養生年月日6.DropDownCalendar.Size = New System.Drawing.Size(158, 165)
        resources.ApplyResources(Me.dte_扶養生年月日6, "dte_扶養生年月日6")
        Me.dte_扶養生年月日6.Format = New GrapeCity.Win.Input.Interop.DateFormat("ggg ee年MM月dd日", "", "")
        Me.dte_扶養生年月日6.Name = "dte_扶養生年月日6"
        Me.dte_扶養生年月日6.Value = Nothing
        '
        'txt_扶養続柄5
        '
        Me.con_扶養家族.SetCaptionFormat(Me.txt_扶養続柄5, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Default, GrapeCity.Win.Common.TextWrapMode.None))
        Me.con_扶養家族.SetCaptionText(Me.txt_扶養続柄5, resources.GetString("txt_扶養続柄5.CaptionText"))
        resources.ApplyResources(Me.txt_扶養続柄5, "txt_扶養続柄5")
        Me.txt_扶養続柄5.HighlightText = True
        Me.txt_扶養続柄5.MaxLength = 10
        Me.txt_扶養続柄5.Name = "txt_扶養続柄5"
        '
        'txt_扶養続柄7
        '
        Me.con_扶養家族.SetCaptionFormat(Me.txt_扶養続柄7, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Default, GrapeCity.Win.Common.TextWrapMode.None))
        Me.con_扶養家族.SetCaptionText(Me.txt_扶養続柄7, resources.GetString("txt_扶養続柄7.CaptionText"))
        resources.ApplyResources(Me.txt_扶養続柄7, "txt_扶養続柄7")
        Me.txt_扶養続柄7.HighlightText = True
        Me.txt_扶養続柄7.MaxLength = 10
        Me.txt_扶養続柄7.Name = "txt_扶養続柄7"
        '
        'txt_扶養続柄9
        '
        Me.con_扶養家族.SetCaptionFormat(Me.txt_扶養続柄9, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Default, GrapeCity.Win.Common.TextWrapMode.None))
        Me.con_扶養家族.SetCaptionText(Me.txt_扶養続柄9, resources.GetString("txt_扶養続柄9.CaptionText"))
        resources.ApplyResources(Me.txt_扶養続柄9, "txt_扶養続柄9")
        Me.txt_扶養続柄9.HighlightText = True
        Me.txt_扶養続柄9.MaxLength = 10
        Me.txt_扶養続柄9.Name = "txt_扶養続柄9"
        '
        'txt_扶養続柄10
        '
        Me.con_扶養家族.SetCaptionFormat(Me.txt_扶養続柄10, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Default, GrapeCity.Win.Common.TextWrapMode.None))
        Me.con_扶養家族.SetCaptionText(Me.txt_扶養続柄10, resources.GetString("txt_扶養続柄10.CaptionText"))
        resources.ApplyResources(Me.txt_扶養続柄10, "txt_扶養続柄10")
        Me.txt_扶養続柄10.HighlightText = True
        Me.txt_扶養続柄10.MaxLength = 10
        Me.txt_扶養続柄10.Name = "txt_扶養続柄10"
        '
        'txt_扶養続柄6
        '
        Me.con_扶養家族.SetCaptionFormat(Me.txt_扶養続柄6, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Default, GrapeCity.Win.Common.TextWrapMode.None))
        Me.con_扶養家族.SetCaptionText(Me.txt_扶養続柄6, resources.GetString("txt_扶養続柄6.CaptionText"))
        resources.ApplyResources(Me.txt_扶養続柄6, "txt_扶養続柄6")
        Me.txt_扶養続柄6.HighlightText = True
        Me.txt_扶養続柄6.MaxLength = 10
        Me.txt_扶養続柄6.Name = "txt_扶養続柄6"
        '
        'txt_扶養続柄8
        '
        Me.con_扶養家族.SetCaptionFormat(Me.txt_扶養続柄8, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Default, GrapeCity.Win.Common.TextWrapMode.None))
        Me.con_扶養家族.SetCaptionText(Me.txt_扶養続柄8, resources.GetString("txt_扶養続柄8.CaptionText"))
        resources.ApplyResources(Me.txt_扶養続柄8, "txt_扶養続柄8")
        Me.txt_扶養続柄8.HighlightText = True
        Me.txt_扶養続柄8.MaxLength = 10
        Me.txt_扶養続柄8.Name = "txt_扶養続柄8"
        '
        'txt_扶養家族氏名5
        '
        Me.con_扶養家族.SetCaptionFormat(Me.txt_扶養家族氏名5, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Default, GrapeCity.Win.Common.TextWrapMode.None))
        Me.con_扶養家族.SetCaptionText(Me.txt_扶養家族氏名5, resources.GetString("txt_扶養家族氏名5.CaptionText"))
        resources.ApplyResources(Me.txt_扶養家族氏名5, "txt_扶養家族氏名5")
        Me.txt_扶養家族氏名5.HighlightText = True
        Me.txt_扶養家族氏名5.MaxLength = 10
        Me.txt_扶養家族氏名5.Name = "txt_扶養家族氏名5"
        Me.Ime1.SetReadingStringOutput(Me.txt_扶養家族氏名5, New GrapeCity.Win.Input.Interop.ReadingStringOutput(Me.txt_扶養家族カナ5, GrapeCity.Win.Input.Interop.ReadingStringOutputMode.Default))
        '
        'txt_扶養家族氏名6
        '
        Me.con_扶養家族.SetCaptionFormat(Me.txt_扶養家族氏名6, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Default, GrapeCity.Win.Common.TextWrapMode.None))
        Me.con_扶養家族.SetCaptionText(Me.txt_扶養家族氏名6, resources.GetString("txt_扶養家族氏名6.CaptionText"))
        resources.ApplyResources(Me.txt_扶養家族氏名6, "txt_扶養家族氏名6")
        Me.txt_扶養家族氏名6.HighlightText = True
        Me.txt_扶養家族氏名6.MaxLength = 10
        Me.txt_扶養家族氏名6.Name = "txt_扶養家族氏名6"
        Me.Ime1.SetReadingStringOutput(Me.txt_扶養家族氏名6, New GrapeCity.Win.Input.Interop.ReadingStringOutput(Me.txt_扶養家族カナ6, GrapeCity.Win.Input.Interop.ReadingStringOutputMode.Default))
        '
        'txt_扶養家族氏名7
        '
        Me.con_扶養家族.SetCaptionFormat(Me.txt_扶養家族氏名7, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Default, GrapeCity.Win.Common.TextWrapMode.None))
        Me.con_扶養家族.SetCaptionText(Me.txt_扶養家族氏名7, resources.GetString("txt_扶養家族氏名7.CaptionText"))
        resources.ApplyResources(Me.txt_扶養家族氏名7, "txt_扶養家族氏名7")
        Me.txt_扶養家族氏名7.HighlightText = True
        Me.txt_扶養家族氏名7.MaxLength = 10
        Me.txt_扶養家族氏名7.Name = "txt_扶養家族氏名7"
        Me.Ime1.SetReadingStringOutput(Me.txt_扶養家族氏名7, New GrapeCity.Win.Input.Interop.ReadingStringOutput(Me.txt_扶養家族カナ7, GrapeCity.Win.Input.Interop.ReadingStringOutputMode.Default))
        '
        'txt_扶養家族氏名8
        '
        Me.con_扶養家族.SetCaptionFormat(Me.txt_扶養家族氏名8, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Default, GrapeCity.Win.Common.TextWrapMode.None))
        Me.con_扶養家族.SetCaptionText(Me.txt_扶養家族氏名8, resources.GetString("txt_扶養家族氏名8.CaptionText"))
        resources.ApplyResources(Me.txt_扶養家族氏名8, "txt_扶養家族氏名8")
        Me.txt_扶養家族氏名8.HighlightText = True
    End Sub

End Class
