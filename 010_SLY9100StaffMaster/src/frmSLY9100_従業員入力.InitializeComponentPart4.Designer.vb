Partial Class frmSLY9100_従業員入力
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSLY9100_従業員入力))
        Dim Spin7 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin8 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin9 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin10 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin11 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin12 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin13 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin14 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin15 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin16 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        '
        'cmb_部署
        '
        Me.cmb_部署.Name = "cmb_部署"
        Me.cmb_部署.Value = ""
        '
        'opt_給与支払方法2
        '
        resources.ApplyResources(Me.opt_給与支払方法2, "opt_給与支払方法2")
        Me.opt_給与支払方法2.ForeColor = System.Drawing.Color.Black
        Me.opt_給与支払方法2.Name = "opt_給与支払方法2"
        Me.opt_給与支払方法2.UseVisualStyleBackColor = True
        '
        'opt_給与支払方法1
        '
        resources.ApplyResources(Me.opt_給与支払方法1, "opt_給与支払方法1")
        Me.opt_給与支払方法1.Checked = True
        Me.opt_給与支払方法1.Name = "opt_給与支払方法1"
        Me.opt_給与支払方法1.TabStop = True
        Me.opt_給与支払方法1.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label15.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.Name = "Label15"
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label14.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.Name = "Label14"
        '
        'txt_休日出勤単価
        '
        Me.con.SetCaptionFormat(Me.txt_休日出勤単価, New GrapeCity.Win.Containers.CaptionFormat(86, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Right, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.TopToBottom, GrapeCity.Win.Common.TextWrapMode.None))
        Me.con.SetCaptionText(Me.txt_休日出勤単価, resources.GetString("txt_休日出勤単価.CaptionText"))
        Me.txt_休日出勤単価.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("###,##0.00", "", "", "-", "", "", "Null")
        Me.txt_休日出勤単価.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Inside, True, GrapeCity.Win.Input.Interop.Visibility.Auto)
        Me.txt_休日出勤単価.Format = New GrapeCity.Win.Input.Interop.NumberFormat("#####0.00", "", "", "-", "", "", "")
        Me.txt_休日出勤単価.HighlightText = True
        resources.ApplyResources(Me.txt_休日出勤単価, "txt_休日出勤単価")
        Me.txt_休日出勤単価.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 131072})
        Me.txt_休日出勤単価.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_休日出勤単価.Name = "txt_休日出勤単価"
        Me.txt_休日出勤単価.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_休日出勤単価.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'txt_時間外単価
        '
        Me.con.SetCaptionFormat(Me.txt_時間外単価, New GrapeCity.Win.Containers.CaptionFormat(86, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Right, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.TopToBottom, GrapeCity.Win.Common.TextWrapMode.None))
        Me.con.SetCaptionText(Me.txt_時間外単価, resources.GetString("txt_時間外単価.CaptionText"))
        Me.txt_時間外単価.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("###,##0.00", "", "", "-", "", "", "Null")
        Me.txt_時間外単価.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Inside, True, GrapeCity.Win.Input.Interop.Visibility.Auto)
        Me.txt_時間外単価.Format = New GrapeCity.Win.Input.Interop.NumberFormat("#####0.00", "", "", "-", "", "", "")
        Me.txt_時間外単価.HighlightText = True
        resources.ApplyResources(Me.txt_時間外単価, "txt_時間外単価")
        Me.txt_時間外単価.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 131072})
        Me.txt_時間外単価.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_時間外単価.Name = "txt_時間外単価"
        Me.txt_時間外単価.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_時間外単価.Value = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label13.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.Name = "Label13"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Container3)
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.ForeColor = System.Drawing.Color.RoyalBlue
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        '
        'Container3
        '
        Me.Container3.Controls.Add(Me.Chk_住民税)
        Me.Container3.Controls.Add(Me.txt_住民税7月)
        Me.Container3.Controls.Add(Me.txt_住民税6月)
        resources.ApplyResources(Me.Container3, "Container3")
        Me.Container3.Name = "Container3"
        '
        'Chk_住民税
        '
        resources.ApplyResources(Me.Chk_住民税, "Chk_住民税")
        Me.Chk_住民税.ForeColor = System.Drawing.Color.Black
        Me.Chk_住民税.Name = "Chk_住民税"
        Me.Chk_住民税.UseVisualStyleBackColor = True
        '
        'txt_住民税7月
        '
        Me.Container3.SetCaptionFormat(Me.txt_住民税7月, New GrapeCity.Win.Containers.CaptionFormat(80, 0, System.Drawing.Color.RoyalBlue, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Right, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.TopToBottom, GrapeCity.Win.Common.TextWrapMode.None))
        Me.Container3.SetCaptionText(Me.txt_住民税7月, resources.GetString("txt_住民税7月.CaptionText"))
        Me.txt_住民税7月.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("##,###,##0", "", "", "-", "", "", "Null")
        Me.txt_住民税7月.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Inside, True, GrapeCity.Win.Input.Interop.Visibility.Auto)
        resources.ApplyResources(Me.txt_住民税7月, "txt_住民税7月")
        Me.txt_住民税7月.Format = New GrapeCity.Win.Input.Interop.NumberFormat("#######0", "", "", "-", "", "", "")
        Me.txt_住民税7月.HighlightText = True
        Me.txt_住民税7月.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt_住民税7月.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_住民税7月.Name = "txt_住民税7月"
        Me.txt_住民税7月.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_住民税7月.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_住民税6月
        '
        Me.Container3.SetCaptionFormat(Me.txt_住民税6月, New GrapeCity.Win.Containers.CaptionFormat(80, 0, System.Drawing.Color.RoyalBlue, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Right, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.TopToBottom, GrapeCity.Win.Common.TextWrapMode.None))
        Me.Container3.SetCaptionText(Me.txt_住民税6月, resources.GetString("txt_住民税6月.CaptionText"))
        Me.txt_住民税6月.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("##,###,##0", "", "", "-", "", "", "Null")
        Me.txt_住民税6月.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Inside, True, GrapeCity.Win.Input.Interop.Visibility.Auto)
        resources.ApplyResources(Me.txt_住民税6月, "txt_住民税6月")
        Me.txt_住民税6月.Format = New GrapeCity.Win.Input.Interop.NumberFormat("#######0", "", "", "-", "", "", "")
        Me.txt_住民税6月.HighlightText = True
        Me.txt_住民税6月.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt_住民税6月.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_住民税6月.Name = "txt_住民税6月"
        Me.txt_住民税6月.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_住民税6月.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Container2)
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.ForeColor = System.Drawing.Color.RoyalBlue
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'Container2
        '
        Me.Container2.Controls.Add(Me.cmb_年末調整有無)
        Me.Container2.Controls.Add(Me.Chk_所得税)
        Me.Container2.Controls.Add(Me.cmb_配偶者障害区分)
        Me.Container2.Controls.Add(Me.cmb_配偶者区分)
        Me.Container2.Controls.Add(Me.Label1)
        Me.Container2.Controls.Add(Me.Label12)
        Me.Container2.Controls.Add(Me.Label11)
        Me.Container2.Controls.Add(Me.Label10)
        Me.Container2.Controls.Add(Me.Label9)
        Me.Container2.Controls.Add(Me.Label8)
        Me.Container2.Controls.Add(Me.Label7)
        Me.Container2.Controls.Add(Me.Label6)
        Me.Container2.Controls.Add(Me.Label4)
        Me.Container2.Controls.Add(Me.Label3)
        Me.Container2.Controls.Add(Me.Label2)
        Me.Container2.Controls.Add(Me.txt_扶養等の数)
        Me.Container2.Controls.Add(Me.txt_特別障害者)
        Me.Container2.Controls.Add(Me.txt_同居特別障害老親)
        Me.Container2.Controls.Add(Me.txt_同居特別障害老人)
        Me.Container2.Controls.Add(Me.txt_同居特別障害特定)
        Me.Container2.Controls.Add(Me.txt_同居特別障害一般)
        Me.Container2.Controls.Add(Me.txt_一般障害者)
        Me.Container2.Controls.Add(Me.txt_特定扶養親族)
        Me.Container2.Controls.Add(Me.txt_老人扶養親族)
        Me.Container2.Controls.Add(Me.txt_同居老親等)
        Me.Container2.Controls.Add(Me.txt_一般扶養親族)
        Me.Container2.Controls.Add(Me.cmb_勤労学生区分)
        Me.Container2.Controls.Add(Me.cmb_寡婦区分)
        Me.Container2.Controls.Add(Me.cmb_老年者)
        Me.Container2.Controls.Add(Me.cmb_障害者区分)
        Me.Container2.Controls.Add(Me.cmb_源泉所得税)
        resources.ApplyResources(Me.Container2, "Container2")
        Me.Container2.Name = "Container2"
        '
        'cmb_年末調整有無
        '
        Me.Container2.SetCaptionFormat(Me.cmb_年末調整有無, New GrapeCity.Win.Containers.CaptionFormat(90, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!), GrapeCity.Win.Common.TextHAlign.Right, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.TopToBottom, GrapeCity.Win.Common.TextWrapMode.None))
        Me.Container2.SetCaptionText(Me.cmb_年末調整有無, resources.GetString("cmb_年末調整有無.CaptionText"))
        Me.cmb_年末調整有無.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmb_年末調整有無, "cmb_年末調整有無")
        Me.cmb_年末調整有無.Items.AddRange(New GrapeCity.Win.Input.Interop.ClassicComboItem() {New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "する", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "する", True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "しない", Nothing, "99", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "しない", True)})
        Me.cmb_年末調整有無.Name = "cmb_年末調整有無"
        Me.cmb_年末調整有無.Value = ""
        '
        'Chk_所得税
        '
        resources.ApplyResources(Me.Chk_所得税, "Chk_所得税")
        Me.Chk_所得税.ForeColor = System.Drawing.Color.Black
        Me.Chk_所得税.Name = "Chk_所得税"
        Me.Chk_所得税.UseVisualStyleBackColor = True
        '
        'cmb_配偶者障害区分
        '
        Me.Container2.SetCaptionFormat(Me.cmb_配偶者障害区分, New GrapeCity.Win.Containers.CaptionFormat(90, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Right, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.TopToBottom, GrapeCity.Win.Common.TextWrapMode.None))
        Me.Container2.SetCaptionText(Me.cmb_配偶者障害区分, resources.GetString("cmb_配偶者障害区分.CaptionText"))
        Me.cmb_配偶者障害区分.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmb_配偶者障害区分, "cmb_配偶者障害区分")
        Me.cmb_配偶者障害区分.Items.AddRange(New GrapeCity.Win.Input.Interop.ClassicComboItem() {New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "該当しない", Nothing, "99", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "該当しない", True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "一般", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "一般", True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "特別", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "特別", True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "同居特別", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "同居特別", True)})
        Me.cmb_配偶者障害区分.Name = "cmb_配偶者障害区分"
        Me.cmb_配偶者障害区分.Value = ""
        '
        'cmb_配偶者区分
        '
        Me.Container2.SetCaptionFormat(Me.cmb_配偶者区分, New GrapeCity.Win.Containers.CaptionFormat(90, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!), GrapeCity.Win.Common.TextHAlign.Right, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.TopToBottom, GrapeCity.Win.Common.TextWrapMode.None))
        Me.Container2.SetCaptionText(Me.cmb_配偶者区分, resources.GetString("cmb_配偶者区分.CaptionText"))
        Me.cmb_配偶者区分.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmb_配偶者区分, "cmb_配偶者区分")
        Me.cmb_配偶者区分.Items.AddRange(New GrapeCity.Win.Input.Interop.ClassicComboItem() {New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "いない", Nothing, "99", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "該当しない", True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "一般控除対象", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "一般控除対象", True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "老人控除対象", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "老人控除対象", True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "控除対象外", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "控除対象外", True)})
        Me.cmb_配偶者区分.Name = "cmb_配偶者区分"
        Me.cmb_配偶者区分.Value = ""
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.Name = "Label12"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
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
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'txt_扶養等の数
        '
        Me.Container2.SetCaptionFormat(Me.txt_扶養等の数, New GrapeCity.Win.Containers.CaptionFormat(80, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Right, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.TopToBottom, GrapeCity.Win.Common.TextWrapMode.None))
        Me.Container2.SetCaptionText(Me.txt_扶養等の数, resources.GetString("txt_扶養等の数.CaptionText"))
        Me.txt_扶養等の数.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Inside, True, GrapeCity.Win.Input.Interop.Visibility.Auto)
        resources.ApplyResources(Me.txt_扶養等の数, "txt_扶養等の数")
        Me.txt_扶養等の数.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txt_扶養等の数.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_扶養等の数.Name = "txt_扶養等の数"
        Me.txt_扶養等の数.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_扶養等の数.ReadOnly = True
        Me.txt_扶養等の数.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.txt_扶養等の数.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.txt_扶養等の数.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_特別障害者
        '
        Me.Container2.SetCaptionFormat(Me.txt_特別障害者, New GrapeCity.Win.Containers.CaptionFormat(110, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Right, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.TopToBottom, GrapeCity.Win.Common.TextWrapMode.None))
        Me.Container2.SetCaptionText(Me.txt_特別障害者, resources.GetString("txt_特別障害者.CaptionText"))
        Me.txt_特別障害者.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Inside, True, GrapeCity.Win.Input.Interop.Visibility.Auto)
        Me.txt_特別障害者.HighlightText = True
        resources.ApplyResources(Me.txt_特別障害者, "txt_特別障害者")
        Me.txt_特別障害者.MaxValue = New Decimal(New Integer() {10, 0, 0, 0})
        Me.txt_特別障害者.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_特別障害者.Name = "txt_特別障害者"
        Me.txt_特別障害者.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Spin7.Visible = GrapeCity.Win.Input.Interop.Visibility.Visible
        Me.txt_特別障害者.Spin = Spin7
        Me.txt_特別障害者.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_同居特別障害老親
        '
        Me.Container2.SetCaptionFormat(Me.txt_同居特別障害老親, New GrapeCity.Win.Containers.CaptionFormat(110, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Right, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.TopToBottom, GrapeCity.Win.Common.TextWrapMode.None))
        Me.Container2.SetCaptionText(Me.txt_同居特別障害老親, resources.GetString("txt_同居特別障害老親.CaptionText"))
        Me.txt_同居特別障害老親.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Inside, True, GrapeCity.Win.Input.Interop.Visibility.Auto)
        Me.txt_同居特別障害老親.HighlightText = True
        resources.ApplyResources(Me.txt_同居特別障害老親, "txt_同居特別障害老親")
        Me.txt_同居特別障害老親.MaxValue = New Decimal(New Integer() {10, 0, 0, 0})
        Me.txt_同居特別障害老親.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_同居特別障害老親.Name = "txt_同居特別障害老親"
        Me.txt_同居特別障害老親.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Spin8.Visible = GrapeCity.Win.Input.Interop.Visibility.Visible
        Me.txt_同居特別障害老親.Spin = Spin8
        Me.txt_同居特別障害老親.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_同居特別障害老人
        '
        Me.Container2.SetCaptionFormat(Me.txt_同居特別障害老人, New GrapeCity.Win.Containers.CaptionFormat(110, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Right, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.TopToBottom, GrapeCity.Win.Common.TextWrapMode.None))
        Me.Container2.SetCaptionText(Me.txt_同居特別障害老人, resources.GetString("txt_同居特別障害老人.CaptionText"))
        Me.txt_同居特別障害老人.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Inside, True, GrapeCity.Win.Input.Interop.Visibility.Auto)
        Me.txt_同居特別障害老人.HighlightText = True
        resources.ApplyResources(Me.txt_同居特別障害老人, "txt_同居特別障害老人")
        Me.txt_同居特別障害老人.MaxValue = New Decimal(New Integer() {10, 0, 0, 0})
        Me.txt_同居特別障害老人.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_同居特別障害老人.Name = "txt_同居特別障害老人"
        Me.txt_同居特別障害老人.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Spin9.Visible = GrapeCity.Win.Input.Interop.Visibility.Visible
        Me.txt_同居特別障害老人.Spin = Spin9
        Me.txt_同居特別障害老人.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_同居特別障害特定
        '
        Me.Container2.SetCaptionFormat(Me.txt_同居特別障害特定, New GrapeCity.Win.Containers.CaptionFormat(110, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Right, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.TopToBottom, GrapeCity.Win.Common.TextWrapMode.None))
        Me.Container2.SetCaptionText(Me.txt_同居特別障害特定, resources.GetString("txt_同居特別障害特定.CaptionText"))
        Me.txt_同居特別障害特定.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Inside, True, GrapeCity.Win.Input.Interop.Visibility.Auto)
        Me.txt_同居特別障害特定.HighlightText = True
        resources.ApplyResources(Me.txt_同居特別障害特定, "txt_同居特別障害特定")
        Me.txt_同居特別障害特定.MaxValue = New Decimal(New Integer() {10, 0, 0, 0})
        Me.txt_同居特別障害特定.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_同居特別障害特定.Name = "txt_同居特別障害特定"
        Me.txt_同居特別障害特定.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Spin10.Visible = GrapeCity.Win.Input.Interop.Visibility.Visible
        Me.txt_同居特別障害特定.Spin = Spin10
        Me.txt_同居特別障害特定.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_同居特別障害一般
        '
        Me.Container2.SetCaptionFormat(Me.txt_同居特別障害一般, New GrapeCity.Win.Containers.CaptionFormat(110, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Right, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.TopToBottom, GrapeCity.Win.Common.TextWrapMode.None))
        Me.Container2.SetCaptionText(Me.txt_同居特別障害一般, resources.GetString("txt_同居特別障害一般.CaptionText"))
        Me.txt_同居特別障害一般.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Inside, True, GrapeCity.Win.Input.Interop.Visibility.Auto)
        Me.txt_同居特別障害一般.HighlightText = True
        resources.ApplyResources(Me.txt_同居特別障害一般, "txt_同居特別障害一般")
        Me.txt_同居特別障害一般.MaxValue = New Decimal(New Integer() {10, 0, 0, 0})
        Me.txt_同居特別障害一般.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_同居特別障害一般.Name = "txt_同居特別障害一般"
        Me.txt_同居特別障害一般.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Spin11.Visible = GrapeCity.Win.Input.Interop.Visibility.Visible
        Me.txt_同居特別障害一般.Spin = Spin11
        Me.txt_同居特別障害一般.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_一般障害者
        '
        Me.Container2.SetCaptionFormat(Me.txt_一般障害者, New GrapeCity.Win.Containers.CaptionFormat(110, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Right, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.TopToBottom, GrapeCity.Win.Common.TextWrapMode.None))
        Me.Container2.SetCaptionText(Me.txt_一般障害者, resources.GetString("txt_一般障害者.CaptionText"))
        Me.txt_一般障害者.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Inside, True, GrapeCity.Win.Input.Interop.Visibility.Auto)
        Me.txt_一般障害者.HighlightText = True
        resources.ApplyResources(Me.txt_一般障害者, "txt_一般障害者")
        Me.txt_一般障害者.MaxValue = New Decimal(New Integer() {10, 0, 0, 0})
        Me.txt_一般障害者.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_一般障害者.Name = "txt_一般障害者"
        Me.txt_一般障害者.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Spin12.Visible = GrapeCity.Win.Input.Interop.Visibility.Visible
        Me.txt_一般障害者.Spin = Spin12
        Me.txt_一般障害者.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_特定扶養親族
        '
        Me.Container2.SetCaptionFormat(Me.txt_特定扶養親族, New GrapeCity.Win.Containers.CaptionFormat(110, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Right, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.TopToBottom, GrapeCity.Win.Common.TextWrapMode.None))
        Me.Container2.SetCaptionText(Me.txt_特定扶養親族, resources.GetString("txt_特定扶養親族.CaptionText"))
        Me.txt_特定扶養親族.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Inside, True, GrapeCity.Win.Input.Interop.Visibility.Auto)
        Me.txt_特定扶養親族.HighlightText = True
        resources.ApplyResources(Me.txt_特定扶養親族, "txt_特定扶養親族")
        Me.txt_特定扶養親族.MaxValue = New Decimal(New Integer() {10, 0, 0, 0})
        Me.txt_特定扶養親族.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_特定扶養親族.Name = "txt_特定扶養親族"
        Me.txt_特定扶養親族.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Spin13.Visible = GrapeCity.Win.Input.Interop.Visibility.Visible
        Me.txt_特定扶養親族.Spin = Spin13
        Me.txt_特定扶養親族.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_老人扶養親族
        '
        Me.Container2.SetCaptionFormat(Me.txt_老人扶養親族, New GrapeCity.Win.Containers.CaptionFormat(110, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Right, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.TopToBottom, GrapeCity.Win.Common.TextWrapMode.None))
        Me.Container2.SetCaptionText(Me.txt_老人扶養親族, resources.GetString("txt_老人扶養親族.CaptionText"))
        Me.txt_老人扶養親族.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Inside, True, GrapeCity.Win.Input.Interop.Visibility.Auto)
        Me.txt_老人扶養親族.HighlightText = True
        resources.ApplyResources(Me.txt_老人扶養親族, "txt_老人扶養親族")
        Me.txt_老人扶養親族.MaxValue = New Decimal(New Integer() {10, 0, 0, 0})
        Me.txt_老人扶養親族.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_老人扶養親族.Name = "txt_老人扶養親族"
        Me.txt_老人扶養親族.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Spin14.Visible = GrapeCity.Win.Input.Interop.Visibility.Visible
        Me.txt_老人扶養親族.Spin = Spin14
        Me.txt_老人扶養親族.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_同居老親等
        '
        Me.Container2.SetCaptionFormat(Me.txt_同居老親等, New GrapeCity.Win.Containers.CaptionFormat(110, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Right, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.TopToBottom, GrapeCity.Win.Common.TextWrapMode.None))
        Me.Container2.SetCaptionText(Me.txt_同居老親等, resources.GetString("txt_同居老親等.CaptionText"))
        Me.txt_同居老親等.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Inside, True, GrapeCity.Win.Input.Interop.Visibility.Auto)
        Me.txt_同居老親等.HighlightText = True
        resources.ApplyResources(Me.txt_同居老親等, "txt_同居老親等")
        Me.txt_同居老親等.MaxValue = New Decimal(New Integer() {10, 0, 0, 0})
        Me.txt_同居老親等.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_同居老親等.Name = "txt_同居老親等"
        Me.txt_同居老親等.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Spin15.Visible = GrapeCity.Win.Input.Interop.Visibility.Visible
        Me.txt_同居老親等.Spin = Spin15
        Me.txt_同居老親等.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_一般扶養親族
        '
        Me.Container2.SetCaptionFormat(Me.txt_一般扶養親族, New GrapeCity.Win.Containers.CaptionFormat(110, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Right, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.TopToBottom, GrapeCity.Win.Common.TextWrapMode.None))
        Me.Container2.SetCaptionText(Me.txt_一般扶養親族, resources.GetString("txt_一般扶養親族.CaptionText"))
        Me.txt_一般扶養親族.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Inside, True, GrapeCity.Win.Input.Interop.Visibility.Auto)
        Me.txt_一般扶養親族.Format = New GrapeCity.Win.Input.Interop.NumberFormat("#0.##", "", "", "-", "", "", "")
        Me.txt_一般扶養親族.HighlightText = True
        resources.ApplyResources(Me.txt_一般扶養親族, "txt_一般扶養親族")
        Me.txt_一般扶養親族.MaxValue = New Decimal(New Integer() {10, 0, 0, 0})
        Me.txt_一般扶養親族.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_一般扶養親族.Name = "txt_一般扶養親族"
        Me.txt_一般扶養親族.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Spin16.Visible = GrapeCity.Win.Input.Interop.Visibility.Visible
        Me.txt_一般扶養親族.Spin = Spin16
        Me.txt_一般扶養親族.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'cmb_勤労学生区分
        '
        Me.Container2.SetCaptionFormat(Me.cmb_勤労学生区分, New GrapeCity.Win.Containers.CaptionFormat(90, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!), GrapeCity.Win.Common.TextHAlign.Right, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.TopToBottom, GrapeCity.Win.Common.TextWrapMode.None))
        Me.Container2.SetCaptionText(Me.cmb_勤労学生区分, resources.GetString("cmb_勤労学生区分.CaptionText"))
        Me.cmb_勤労学生区分.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmb_勤労学生区分, "cmb_勤労学生区分")
        Me.cmb_勤労学生区分.Items.AddRange(New GrapeCity.Win.Input.Interop.ClassicComboItem() {New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "該当しない", Nothing, "99", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "該当しない", True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "該当する", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "該当する", True)})
        Me.cmb_勤労学生区分.Name = "cmb_勤労学生区分"
        Me.cmb_勤労学生区分.Value = ""
        '
        'cmb_寡婦区分
        '
        Me.Container2.SetCaptionFormat(Me.cmb_寡婦区分, New GrapeCity.Win.Containers.CaptionFormat(90, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!), GrapeCity.Win.Common.TextHAlign.Right, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.TopToBottom, GrapeCity.Win.Common.TextWrapMode.None))
        Me.Container2.SetCaptionText(Me.cmb_寡婦区分, resources.GetString("cmb_寡婦区分.CaptionText"))
        Me.cmb_寡婦区分.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmb_寡婦区分, "cmb_寡婦区分")
        Me.cmb_寡婦区分.Items.AddRange(New GrapeCity.Win.Input.Interop.ClassicComboItem() {New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "該当しない", Nothing, "99", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "該当しない", True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "寡婦", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "寡婦", True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "特別の寡婦", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "特別の寡婦", True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "寡夫", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "寡夫", True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "ひとり親", Nothing, "4", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "ひとり親", True)})
        Me.cmb_寡婦区分.Name = "cmb_寡婦区分"
        Me.cmb_寡婦区分.Value = ""
        '
        'cmb_老年者
        '
        Me.Container2.SetCaptionFormat(Me.cmb_老年者, New GrapeCity.Win.Containers.CaptionFormat(90, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!), GrapeCity.Win.Common.TextHAlign.Right, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.TopToBottom, GrapeCity.Win.Common.TextWrapMode.None))
        Me.Container2.SetCaptionText(Me.cmb_老年者, resources.GetString("cmb_老年者.CaptionText"))
        Me.cmb_老年者.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmb_老年者, "cmb_老年者")
        Me.cmb_老年者.Items.AddRange(New GrapeCity.Win.Input.Interop.ClassicComboItem() {New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "該当しない", Nothing, "99", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "該当しない", True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "該当する", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "該当する", True)})
        Me.cmb_老年者.Name = "cmb_老年者"
        Me.cmb_老年者.Value = ""
        '
        'cmb_障害者区分
        '
        Me.Container2.SetCaptionFormat(Me.cmb_障害者区分, New GrapeCity.Win.Containers.CaptionFormat(90, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!), GrapeCity.Win.Common.TextHAlign.Right, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.TopToBottom, GrapeCity.Win.Common.TextWrapMode.None))
        Me.Container2.SetCaptionText(Me.cmb_障害者区分, resources.GetString("cmb_障害者区分.CaptionText"))
        Me.cmb_障害者区分.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmb_障害者区分, "cmb_障害者区分")
        Me.cmb_障害者区分.Items.AddRange(New GrapeCity.Win.Input.Interop.ClassicComboItem() {New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "該当しない", Nothing, "99", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "該当しない", True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "一般", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "一般", True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "特別", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "特別", True)})
        Me.cmb_障害者区分.Name = "cmb_障害者区分"
        Me.cmb_障害者区分.Value = ""
        '
        'cmb_源泉所得税
        '
        Me.Container2.SetCaptionFormat(Me.cmb_源泉所得税, New GrapeCity.Win.Containers.CaptionFormat(90, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!), GrapeCity.Win.Common.TextHAlign.Right, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.TopToBottom, GrapeCity.Win.Common.TextWrapMode.None))
        Me.Container2.SetCaptionText(Me.cmb_源泉所得税, resources.GetString("cmb_源泉所得税.CaptionText"))
        Me.cmb_源泉所得税.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmb_源泉所得税, "cmb_源泉所得税")
        Me.cmb_源泉所得税.Items.AddRange(New GrapeCity.Win.Input.Interop.ClassicComboItem() {New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "甲欄", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "甲欄", True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "乙欄", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "乙欄", True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "計算しない", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "計算しない", True)})
        Me.cmb_源泉所得税.Name = "cmb_源泉所得税"
        Me.cmb_源泉所得税.Value = ""
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Container1)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.ForeColor = System.Drawing.Color.RoyalBlue
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'Container1
        '
        Me.Container1.Controls.Add(Me.Label25)
        Me.Container1.Controls.Add(Me.cmb_介護保険)
        Me.Container1.Controls.Add(Me.btn_厚生年金_等級)
        Me.Container1.Controls.Add(Me.txt_厚生年金_等級)
        Me.Container1.Controls.Add(Me.txt_健康保険_等級)
        Me.Container1.Controls.Add(Me.btn_健康保険_等級)
        Me.Container1.Controls.Add(Me.cmb_雇用保険)
        Me.Container1.Controls.Add(Me.cmb_厚生年金)
        Me.Container1.Controls.Add(Me.cmb_健康保険)
        resources.ApplyResources(Me.Container1, "Container1")
        Me.Container1.Name = "Container1"
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label25.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.Label25, "Label25")
        Me.Label25.Name = "Label25"
        '
        'cmb_介護保険
        '
        Me.Container1.SetCaptionFormat(Me.cmb_介護保険, New GrapeCity.Win.Containers.CaptionFormat(60, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Right, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.TopToBottom, GrapeCity.Win.Common.TextWrapMode.None))
        Me.Container1.SetCaptionText(Me.cmb_介護保険, resources.GetString("cmb_介護保険.CaptionText"))
        Me.cmb_介護保険.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_介護保険.Items.AddRange(New GrapeCity.Win.Input.Interop.ClassicComboItem() {New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "有り", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "有り", True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "無", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "無", True)})
        resources.ApplyResources(Me.cmb_介護保険, "cmb_介護保険")
        Me.cmb_介護保険.Name = "cmb_介護保険"
        Me.cmb_介護保険.Value = ""
        '
        'btn_厚生年金_等級
        '
        resources.ApplyResources(Me.btn_厚生年金_等級, "btn_厚生年金_等級")
        Me.btn_厚生年金_等級.Name = "btn_厚生年金_等級"
        Me.btn_厚生年金_等級.UseVisualStyleBackColor = True
        '
        'txt_厚生年金_等級
        '
        Me.txt_厚生年金_等級.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("#0", "", "", "-", "", "", "Null")
        Me.txt_厚生年金_等級.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Inside, True, GrapeCity.Win.Input.Interop.Visibility.Auto)
        Me.txt_厚生年金_等級.Format = New GrapeCity.Win.Input.Interop.NumberFormat("#0", "", "", "-", "", "", "")
        Me.txt_厚生年金_等級.HighlightText = True
        resources.ApplyResources(Me.txt_厚生年金_等級, "txt_厚生年金_等級")
        Me.txt_厚生年金_等級.MaxValue = New Decimal(New Integer() {30, 0, 0, 0})
        Me.txt_厚生年金_等級.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_厚生年金_等級.Name = "txt_厚生年金_等級"
        Me.txt_厚生年金_等級.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_厚生年金_等級.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txt_健康保険_等級
        '
        Me.txt_健康保険_等級.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("#0", "", "", "-", "", "", "Null")
        Me.txt_健康保険_等級.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Inside, True, GrapeCity.Win.Input.Interop.Visibility.Auto)
        Me.txt_健康保険_等級.Format = New GrapeCity.Win.Input.Interop.NumberFormat("#0", "", "", "-", "", "", "")
        Me.txt_健康保険_等級.HighlightText = True
        resources.ApplyResources(Me.txt_健康保険_等級, "txt_健康保険_等級")
        Me.txt_健康保険_等級.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txt_健康保険_等級.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_健康保険_等級.Name = "txt_健康保険_等級"
        Me.txt_健康保険_等級.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_健康保険_等級.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'btn_健康保険_等級
        '
        resources.ApplyResources(Me.btn_健康保険_等級, "btn_健康保険_等級")
        Me.btn_健康保険_等級.Name = "btn_健康保険_等級"
        Me.btn_健康保険_等級.UseVisualStyleBackColor = True
        '
        'cmb_雇用保険
        '
        Me.Container1.SetCaptionFormat(Me.cmb_雇用保険, New GrapeCity.Win.Containers.CaptionFormat(60, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Right, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.TopToBottom, GrapeCity.Win.Common.TextWrapMode.None))
        Me.Container1.SetCaptionText(Me.cmb_雇用保険, resources.GetString("cmb_雇用保険.CaptionText"))
        Me.cmb_雇用保険.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_雇用保険.Items.AddRange(New GrapeCity.Win.Input.Interop.ClassicComboItem() {New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "有り", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "有り", True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "無", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "無", True)})
        resources.ApplyResources(Me.cmb_雇用保険, "cmb_雇用保険")
        Me.cmb_雇用保険.Name = "cmb_雇用保険"
        Me.cmb_雇用保険.Value = ""
        '
        'cmb_厚生年金
        '
        Me.Container1.SetCaptionFormat(Me.cmb_厚生年金, New GrapeCity.Win.Containers.CaptionFormat(60, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Right, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.TopToBottom, GrapeCity.Win.Common.TextWrapMode.None))
        Me.Container1.SetCaptionText(Me.cmb_厚生年金, resources.GetString("cmb_厚生年金.CaptionText"))
        Me.cmb_厚生年金.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_厚生年金.Items.AddRange(New GrapeCity.Win.Input.Interop.ClassicComboItem() {New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "有り", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "有り", True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "無", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "無", True)})
        resources.ApplyResources(Me.cmb_厚生年金, "cmb_厚生年金")
        Me.cmb_厚生年金.Name = "cmb_厚生年金"
        Me.cmb_厚生年金.Value = ""
        '
        'cmb_健康保険
        '
        Me.Container1.SetCaptionFormat(Me.cmb_健康保険, New GrapeCity.Win.Containers.CaptionFormat(60, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Right, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.TopToBottom, GrapeCity.Win.Common.TextWrapMode.None))
        Me.Container1.SetCaptionText(Me.cmb_健康保険, resources.GetString("cmb_健康保険.CaptionText"))
        Me.cmb_健康保険.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_健康保険.Items.AddRange(New GrapeCity.Win.Input.Interop.ClassicComboItem() {New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "有り", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "有り", True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "無", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "無", True)})
        resources.ApplyResources(Me.cmb_健康保険, "cmb_健康保険")
        Me.cmb_健康保険.Name = "cmb_健康保険"
        Me.cmb_健康保険.Value = ""
        '
        'txt_住所2
        '
        Me.txt_住所2.HighlightText = True
        resources.ApplyResources(Me.txt_住所2, "txt_住所2")
        Me.txt_住所2.MaxLength = 50
        Me.txt_住所2.Name = "txt_住所2"
        '
        'txt_住所1
        '
        Me.txt_住所1.HighlightText = True
        resources.ApplyResources(Me.txt_住所1, "txt_住所1")
        Me.txt_住所1.MaxLength = 50
        Me.txt_住所1.Name = "txt_住所1"
        '
        'btn_住所更新
        '
        resources.ApplyResources(Me.btn_住所更新, "btn_住所更新")
        Me.btn_住所更新.Name = "btn_住所更新"
        Me.btn_住所更新.UseVisualStyleBackColor = True
        '
        'msk_郵便番号
        '
        Me.con.SetCaptionFormat(Me.msk_郵便番号, New GrapeCity.Win.Containers.CaptionFormat(20, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Right, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.TopToBottom, GrapeCity.Win.Common.TextWrapMode.None))
        Me.con.SetCaptionText(Me.msk_郵便番号, resources.GetString("msk_郵便番号.CaptionText"))
        Me.msk_郵便番号.Format = New GrapeCity.Win.Input.Interop.MaskFormat("\D{3}-\D{4}", "", "")
        Me.msk_郵便番号.HighlightText = GrapeCity.Win.Input.Interop.HighlightText.Whole
        resources.ApplyResources(Me.msk_郵便番号, "msk_郵便番号")
        Me.msk_郵便番号.Name = "msk_郵便番号"
        Me.msk_郵便番号.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Far
        Me.msk_郵便番号.Value = ""
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Name = "Label5"

    End Sub

End Class
