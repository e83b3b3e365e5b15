Partial Class frmSLY9100_従業員入力
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSLY9100_従業員入力))
        Dim Spin6 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin
        '
        'txt_扶養家族氏名8
        '
        Me.txt_扶養家族氏名8.MaxLength = 10
        Me.txt_扶養家族氏名8.Name = "txt_扶養家族氏名8"
        Me.Ime1.SetReadingStringOutput(Me.txt_扶養家族氏名8, New GrapeCity.Win.Input.Interop.ReadingStringOutput(Me.txt_扶養家族カナ8, GrapeCity.Win.Input.Interop.ReadingStringOutputMode.Zenkaku))
        '
        'txt_扶養家族氏名9
        '
        Me.con_扶養家族.SetCaptionFormat(Me.txt_扶養家族氏名9, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Normal, GrapeCity.Win.Common.TextWrapMode.WrapWord))
        Me.con_扶養家族.SetCaptionText(Me.txt_扶養家族氏名9, resources.GetString("txt_扶養家族氏名9.CaptionText"))
        resources.ApplyResources(Me.txt_扶養家族氏名9, "txt_扶養家族氏名9")
        Me.txt_扶養家族氏名9.HighlightText = True
        Me.txt_扶養家族氏名9.MaxLength = 10
        Me.txt_扶養家族氏名9.Name = "txt_扶養家族氏名9"
        Me.Ime1.SetReadingStringOutput(Me.txt_扶養家族氏名9, New GrapeCity.Win.Input.Interop.ReadingStringOutput(Me.txt_扶養家族カナ9, GrapeCity.Win.Input.Interop.ReadingStringOutputMode.Zenkaku))
        '
        'txt_扶養家族氏名10
        '
        Me.con_扶養家族.SetCaptionFormat(Me.txt_扶養家族氏名10, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Normal, GrapeCity.Win.Common.TextWrapMode.WrapWord))
        Me.con_扶養家族.SetCaptionText(Me.txt_扶養家族氏名10, resources.GetString("txt_扶養家族氏名10.CaptionText"))
        resources.ApplyResources(Me.txt_扶養家族氏名10, "txt_扶養家族氏名10")
        Me.txt_扶養家族氏名10.HighlightText = True
        Me.txt_扶養家族氏名10.MaxLength = 10
        Me.txt_扶養家族氏名10.Name = "txt_扶養家族氏名10"
        Me.Ime1.SetReadingStringOutput(Me.txt_扶養家族氏名10, New GrapeCity.Win.Input.Interop.ReadingStringOutput(Me.txt_扶養家族カナ10, GrapeCity.Win.Input.Interop.ReadingStringOutputMode.Zenkaku))
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.Honeydew
        resources.ApplyResources(Me.Label32, "Label32")
        Me.Label32.Name = "Label32"
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.Honeydew
        resources.ApplyResources(Me.Label31, "Label31")
        Me.Label31.Name = "Label31"
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.Honeydew
        resources.ApplyResources(Me.Label30, "Label30")
        Me.Label30.Name = "Label30"
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.Honeydew
        resources.ApplyResources(Me.Label29, "Label29")
        Me.Label29.Name = "Label29"
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.Honeydew
        resources.ApplyResources(Me.Label28, "Label28")
        Me.Label28.Name = "Label28"
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Honeydew
        resources.ApplyResources(Me.Label27, "Label27")
        Me.Label27.Name = "Label27"
        '
        'txt_扶養続柄4
        '
        Me.con_扶養家族.SetCaptionFormat(Me.txt_扶養続柄4, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Normal, GrapeCity.Win.Common.TextWrapMode.WrapWord))
        Me.con_扶養家族.SetCaptionText(Me.txt_扶養続柄4, resources.GetString("txt_扶養続柄4.CaptionText"))
        resources.ApplyResources(Me.txt_扶養続柄4, "txt_扶養続柄4")
        Me.txt_扶養続柄4.HighlightText = True
        Me.txt_扶養続柄4.MaxLength = 10
        Me.txt_扶養続柄4.Name = "txt_扶養続柄4"
        '
        'grp_扶養家族4
        '
        Me.grp_扶養家族4.Controls.Add(Me.rb_扶養障害者4_C)
        Me.grp_扶養家族4.Controls.Add(Me.rb_扶養障害者4_B)
        Me.grp_扶養家族4.Controls.Add(Me.rb_扶養障害者4_A)
        resources.ApplyResources(Me.grp_扶養家族4, "grp_扶養家族4")
        Me.grp_扶養家族4.Name = "grp_扶養家族4"
        Me.grp_扶養家族4.TabStop = False
        '
        'rb_扶養障害者4_C
        '
        resources.ApplyResources(Me.rb_扶養障害者4_C, "rb_扶養障害者4_C")
        Me.rb_扶養障害者4_C.Name = "rb_扶養障害者4_C"
        Me.rb_扶養障害者4_C.TabStop = True
        Me.rb_扶養障害者4_C.UseVisualStyleBackColor = True
        '
        'rb_扶養障害者4_B
        '
        resources.ApplyResources(Me.rb_扶養障害者4_B, "rb_扶養障害者4_B")
        Me.rb_扶養障害者4_B.Name = "rb_扶養障害者4_B"
        Me.rb_扶養障害者4_B.TabStop = True
        Me.rb_扶養障害者4_B.UseVisualStyleBackColor = True
        '
        'rb_扶養障害者4_A
        '
        resources.ApplyResources(Me.rb_扶養障害者4_A, "rb_扶養障害者4_A")
        Me.rb_扶養障害者4_A.Name = "rb_扶養障害者4_A"
        Me.rb_扶養障害者4_A.TabStop = True
        Me.rb_扶養障害者4_A.UseVisualStyleBackColor = True
        '
        'dte_扶養生年月日4
        '
        Me.con_扶養家族.SetCaptionFormat(Me.dte_扶養生年月日4, New GrapeCity.Win.Containers.CaptionFormat(60, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Normal, GrapeCity.Win.Common.TextWrapMode.WrapWord))
        Me.con_扶養家族.SetCaptionText(Me.dte_扶養生年月日4, resources.GetString("dte_扶養生年月日4.CaptionText"))
        Me.dte_扶養生年月日4.DisplayFormat = New GrapeCity.Win.Input.Interop.DateDisplayFormat("gggE年M月d日", "", "")
        Me.dte_扶養生年月日4.DropDownCalendar.FocusDate = New GrapeCity.Win.Input.Interop.DateTimeEx(New Date(2009, 10, 1, 0, 0, 0, 0))
        Me.dte_扶養生年月日4.DropDownCalendar.SelectedDate = New GrapeCity.Win.Input.Interop.DateTimeEx(New Date(2009, 10, 1, 0, 0, 0, 0))
        Me.dte_扶養生年月日4.DropDownCalendar.Size = New System.Drawing.Size(158, 165)
        resources.ApplyResources(Me.dte_扶養生年月日4, "dte_扶養生年月日4")
        Me.dte_扶養生年月日4.Format = New GrapeCity.Win.Input.Interop.DateFormat("ggg ee年MM月dd日", "", "")
        Me.dte_扶養生年月日4.Name = "dte_扶養生年月日4"
        Me.dte_扶養生年月日4.Value = Nothing
        '
        'txt_扶養家族氏名4
        '
        Me.con_扶養家族.SetCaptionFormat(Me.txt_扶養家族氏名4, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Normal, GrapeCity.Win.Common.TextWrapMode.WrapWord))
        Me.con_扶養家族.SetCaptionText(Me.txt_扶養家族氏名4, resources.GetString("txt_扶養家族氏名4.CaptionText"))
        resources.ApplyResources(Me.txt_扶養家族氏名4, "txt_扶養家族氏名4")
        Me.txt_扶養家族氏名4.HighlightText = True
        Me.txt_扶養家族氏名4.MaxLength = 10
        Me.txt_扶養家族氏名4.Name = "txt_扶養家族氏名4"
        Me.Ime1.SetReadingStringOutput(Me.txt_扶養家族氏名4, New GrapeCity.Win.Input.Interop.ReadingStringOutput(Me.txt_扶養家族カナ4, GrapeCity.Win.Input.Interop.ReadingStringOutputMode.Zenkaku))
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Honeydew
        resources.ApplyResources(Me.Label23, "Label23")
        Me.Label23.Name = "Label23"
        '
        'txt_扶養続柄3
        '
        Me.con_扶養家族.SetCaptionFormat(Me.txt_扶養続柄3, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Normal, GrapeCity.Win.Common.TextWrapMode.WrapWord))
        Me.con_扶養家族.SetCaptionText(Me.txt_扶養続柄3, resources.GetString("txt_扶養続柄3.CaptionText"))
        resources.ApplyResources(Me.txt_扶養続柄3, "txt_扶養続柄3")
        Me.txt_扶養続柄3.HighlightText = True
        Me.txt_扶養続柄3.MaxLength = 10
        Me.txt_扶養続柄3.Name = "txt_扶養続柄3"
        '
        'grp_扶養家族3
        '
        Me.grp_扶養家族3.Controls.Add(Me.rb_扶養障害者3_C)
        Me.grp_扶養家族3.Controls.Add(Me.rb_扶養障害者3_B)
        Me.grp_扶養家族3.Controls.Add(Me.rb_扶養障害者3_A)
        resources.ApplyResources(Me.grp_扶養家族3, "grp_扶養家族3")
        Me.grp_扶養家族3.Name = "grp_扶養家族3"
        Me.grp_扶養家族3.TabStop = False
        '
        'rb_扶養障害者3_C
        '
        resources.ApplyResources(Me.rb_扶養障害者3_C, "rb_扶養障害者3_C")
        Me.rb_扶養障害者3_C.Name = "rb_扶養障害者3_C"
        Me.rb_扶養障害者3_C.TabStop = True
        Me.rb_扶養障害者3_C.UseVisualStyleBackColor = True
        '
        'rb_扶養障害者3_B
        '
        resources.ApplyResources(Me.rb_扶養障害者3_B, "rb_扶養障害者3_B")
        Me.rb_扶養障害者3_B.Name = "rb_扶養障害者3_B"
        Me.rb_扶養障害者3_B.TabStop = True
        Me.rb_扶養障害者3_B.UseVisualStyleBackColor = True
        '
        'rb_扶養障害者3_A
        '
        resources.ApplyResources(Me.rb_扶養障害者3_A, "rb_扶養障害者3_A")
        Me.rb_扶養障害者3_A.Name = "rb_扶養障害者3_A"
        Me.rb_扶養障害者3_A.TabStop = True
        Me.rb_扶養障害者3_A.UseVisualStyleBackColor = True
        '
        'dte_扶養生年月日3
        '
        Me.con_扶養家族.SetCaptionFormat(Me.dte_扶養生年月日3, New GrapeCity.Win.Containers.CaptionFormat(60, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Normal, GrapeCity.Win.Common.TextWrapMode.WrapWord))
        Me.con_扶養家族.SetCaptionText(Me.dte_扶養生年月日3, resources.GetString("dte_扶養生年月日3.CaptionText"))
        Me.dte_扶養生年月日3.DisplayFormat = New GrapeCity.Win.Input.Interop.DateDisplayFormat("gggE年M月d日", "", "")
        Me.dte_扶養生年月日3.DropDownCalendar.FocusDate = New GrapeCity.Win.Input.Interop.DateTimeEx(New Date(2009, 10, 1, 0, 0, 0, 0))
        Me.dte_扶養生年月日3.DropDownCalendar.SelectedDate = New GrapeCity.Win.Input.Interop.DateTimeEx(New Date(2009, 10, 1, 0, 0, 0, 0))
        Me.dte_扶養生年月日3.DropDownCalendar.Size = New System.Drawing.Size(158, 165)
        resources.ApplyResources(Me.dte_扶養生年月日3, "dte_扶養生年月日3")
        Me.dte_扶養生年月日3.Format = New GrapeCity.Win.Input.Interop.DateFormat("ggg ee年MM月dd日", "", "")
        Me.dte_扶養生年月日3.Name = "dte_扶養生年月日3"
        Me.dte_扶養生年月日3.Value = Nothing
        '
        'txt_扶養家族氏名3
        '
        Me.con_扶養家族.SetCaptionFormat(Me.txt_扶養家族氏名3, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Normal, GrapeCity.Win.Common.TextWrapMode.WrapWord))
        Me.con_扶養家族.SetCaptionText(Me.txt_扶養家族氏名3, resources.GetString("txt_扶養家族氏名3.CaptionText"))
        resources.ApplyResources(Me.txt_扶養家族氏名3, "txt_扶養家族氏名3")
        Me.txt_扶養家族氏名3.HighlightText = True
        Me.txt_扶養家族氏名3.MaxLength = 10
        Me.txt_扶養家族氏名3.Name = "txt_扶養家族氏名3"
        Me.Ime1.SetReadingStringOutput(Me.txt_扶養家族氏名3, New GrapeCity.Win.Input.Interop.ReadingStringOutput(Me.txt_扶養家族カナ3, GrapeCity.Win.Input.Interop.ReadingStringOutputMode.Zenkaku))
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Honeydew
        resources.ApplyResources(Me.Label22, "Label22")
        Me.Label22.Name = "Label22"
        '
        'txt_扶養続柄2
        '
        Me.con_扶養家族.SetCaptionFormat(Me.txt_扶養続柄2, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Normal, GrapeCity.Win.Common.TextWrapMode.WrapWord))
        Me.con_扶養家族.SetCaptionText(Me.txt_扶養続柄2, resources.GetString("txt_扶養続柄2.CaptionText"))
        resources.ApplyResources(Me.txt_扶養続柄2, "txt_扶養続柄2")
        Me.txt_扶養続柄2.HighlightText = True
        Me.txt_扶養続柄2.MaxLength = 10
        Me.txt_扶養続柄2.Name = "txt_扶養続柄2"
        '
        'grp_扶養家族2
        '
        Me.grp_扶養家族2.Controls.Add(Me.rb_扶養障害者2_C)
        Me.grp_扶養家族2.Controls.Add(Me.rb_扶養障害者2_B)
        Me.grp_扶養家族2.Controls.Add(Me.rb_扶養障害者2_A)
        resources.ApplyResources(Me.grp_扶養家族2, "grp_扶養家族2")
        Me.grp_扶養家族2.Name = "grp_扶養家族2"
        Me.grp_扶養家族2.TabStop = False
        '
        'rb_扶養障害者2_C
        '
        resources.ApplyResources(Me.rb_扶養障害者2_C, "rb_扶養障害者2_C")
        Me.rb_扶養障害者2_C.Name = "rb_扶養障害者2_C"
        Me.rb_扶養障害者2_C.TabStop = True
        Me.rb_扶養障害者2_C.UseVisualStyleBackColor = True
        '
        'rb_扶養障害者2_B
        '
        resources.ApplyResources(Me.rb_扶養障害者2_B, "rb_扶養障害者2_B")
        Me.rb_扶養障害者2_B.Name = "rb_扶養障害者2_B"
        Me.rb_扶養障害者2_B.TabStop = True
        Me.rb_扶養障害者2_B.UseVisualStyleBackColor = True
        '
        'rb_扶養障害者2_A
        '
        resources.ApplyResources(Me.rb_扶養障害者2_A, "rb_扶養障害者2_A")
        Me.rb_扶養障害者2_A.Name = "rb_扶養障害者2_A"
        Me.rb_扶養障害者2_A.TabStop = True
        Me.rb_扶養障害者2_A.UseVisualStyleBackColor = True
        '
        'dte_扶養生年月日2
        '
        Me.con_扶養家族.SetCaptionFormat(Me.dte_扶養生年月日2, New GrapeCity.Win.Containers.CaptionFormat(60, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Normal, GrapeCity.Win.Common.TextWrapMode.WrapWord))
        Me.con_扶養家族.SetCaptionText(Me.dte_扶養生年月日2, resources.GetString("dte_扶養生年月日2.CaptionText"))
        Me.dte_扶養生年月日2.DisplayFormat = New GrapeCity.Win.Input.Interop.DateDisplayFormat("gggE年M月d日", "", "")
        Me.dte_扶養生年月日2.DropDownCalendar.FocusDate = New GrapeCity.Win.Input.Interop.DateTimeEx(New Date(2009, 10, 1, 0, 0, 0, 0))
        Me.dte_扶養生年月日2.DropDownCalendar.SelectedDate = New GrapeCity.Win.Input.Interop.DateTimeEx(New Date(2009, 10, 1, 0, 0, 0, 0))
        Me.dte_扶養生年月日2.DropDownCalendar.Size = New System.Drawing.Size(158, 165)
        resources.ApplyResources(Me.dte_扶養生年月日2, "dte_扶養生年月日2")
        Me.dte_扶養生年月日2.Format = New GrapeCity.Win.Input.Interop.DateFormat("ggg ee年MM月dd日", "", "")
        Me.dte_扶養生年月日2.Name = "dte_扶養生年月日2"
        Me.dte_扶養生年月日2.Value = Nothing
        '
        'txt_扶養家族氏名2
        '
        Me.con_扶養家族.SetCaptionFormat(Me.txt_扶養家族氏名2, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Normal, GrapeCity.Win.Common.TextWrapMode.WrapWord))
        Me.con_扶養家族.SetCaptionText(Me.txt_扶養家族氏名2, resources.GetString("txt_扶養家族氏名2.CaptionText"))
        resources.ApplyResources(Me.txt_扶養家族氏名2, "txt_扶養家族氏名2")
        Me.txt_扶養家族氏名2.HighlightText = True
        Me.txt_扶養家族氏名2.MaxLength = 10
        Me.txt_扶養家族氏名2.Name = "txt_扶養家族氏名2"
        Me.Ime1.SetReadingStringOutput(Me.txt_扶養家族氏名2, New GrapeCity.Win.Input.Interop.ReadingStringOutput(Me.txt_扶養家族カナ2, GrapeCity.Win.Input.Interop.ReadingStringOutputMode.Zenkaku))
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Honeydew
        resources.ApplyResources(Me.Label21, "Label21")
        Me.Label21.Name = "Label21"
        '
        'txt_扶養続柄1
        '
        Me.con_扶養家族.SetCaptionFormat(Me.txt_扶養続柄1, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Normal, GrapeCity.Win.Common.TextWrapMode.WrapWord))
        Me.con_扶養家族.SetCaptionText(Me.txt_扶養続柄1, resources.GetString("txt_扶養続柄1.CaptionText"))
        resources.ApplyResources(Me.txt_扶養続柄1, "txt_扶養続柄1")
        Me.txt_扶養続柄1.HighlightText = True
        Me.txt_扶養続柄1.MaxLength = 10
        Me.txt_扶養続柄1.Name = "txt_扶養続柄1"
        '
        'grp_扶養家族1
        '
        Me.grp_扶養家族1.Controls.Add(Me.rb_扶養障害者1_C)
        Me.grp_扶養家族1.Controls.Add(Me.rb_扶養障害者1_B)
        Me.grp_扶養家族1.Controls.Add(Me.rb_扶養障害者1_A)
        resources.ApplyResources(Me.grp_扶養家族1, "grp_扶養家族1")
        Me.grp_扶養家族1.Name = "grp_扶養家族1"
        Me.grp_扶養家族1.TabStop = False
        '
        'rb_扶養障害者1_C
        '
        resources.ApplyResources(Me.rb_扶養障害者1_C, "rb_扶養障害者1_C")
        Me.rb_扶養障害者1_C.Name = "rb_扶養障害者1_C"
        Me.rb_扶養障害者1_C.TabStop = True
        Me.rb_扶養障害者1_C.UseVisualStyleBackColor = True
        '
        'rb_扶養障害者1_B
        '
        resources.ApplyResources(Me.rb_扶養障害者1_B, "rb_扶養障害者1_B")
        Me.rb_扶養障害者1_B.Name = "rb_扶養障害者1_B"
        Me.rb_扶養障害者1_B.TabStop = True
        Me.rb_扶養障害者1_B.UseVisualStyleBackColor = True
        '
        'rb_扶養障害者1_A
        '
        resources.ApplyResources(Me.rb_扶養障害者1_A, "rb_扶養障害者1_A")
        Me.rb_扶養障害者1_A.Name = "rb_扶養障害者1_A"
        Me.rb_扶養障害者1_A.TabStop = True
        Me.rb_扶養障害者1_A.UseVisualStyleBackColor = True
        '
        'dte_扶養生年月日1
        '
        Me.con_扶養家族.SetCaptionFormat(Me.dte_扶養生年月日1, New GrapeCity.Win.Containers.CaptionFormat(60, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Normal, GrapeCity.Win.Common.TextWrapMode.WrapWord))
        Me.con_扶養家族.SetCaptionText(Me.dte_扶養生年月日1, resources.GetString("dte_扶養生年月日1.CaptionText"))
        Me.dte_扶養生年月日1.DisplayFormat = New GrapeCity.Win.Input.Interop.DateDisplayFormat("gggE年M月d日", "", "")
        Me.dte_扶養生年月日1.DropDownCalendar.FocusDate = New GrapeCity.Win.Input.Interop.DateTimeEx(New Date(2009, 10, 1, 0, 0, 0, 0))
        Me.dte_扶養生年月日1.DropDownCalendar.SelectedDate = New GrapeCity.Win.Input.Interop.DateTimeEx(New Date(2009, 10, 1, 0, 0, 0, 0))
        Me.dte_扶養生年月日1.DropDownCalendar.Size = New System.Drawing.Size(158, 165)
        resources.ApplyResources(Me.dte_扶養生年月日1, "dte_扶養生年月日1")
        Me.dte_扶養生年月日1.Format = New GrapeCity.Win.Input.Interop.DateFormat("ggg ee年MM月dd日", "", "")
        Me.dte_扶養生年月日1.Name = "dte_扶養生年月日1"
        Me.dte_扶養生年月日1.Value = Nothing
        '
        'txt_扶養家族氏名1
        '
        Me.con_扶養家族.SetCaptionFormat(Me.txt_扶養家族氏名1, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Normal, GrapeCity.Win.Common.TextWrapMode.WrapWord))
        Me.con_扶養家族.SetCaptionText(Me.txt_扶養家族氏名1, resources.GetString("txt_扶養家族氏名1.CaptionText"))
        resources.ApplyResources(Me.txt_扶養家族氏名1, "txt_扶養家族氏名1")
        Me.txt_扶養家族氏名1.HighlightText = True
        Me.txt_扶養家族氏名1.MaxLength = 10
        Me.txt_扶養家族氏名1.Name = "txt_扶養家族氏名1"
        Me.Ime1.SetReadingStringOutput(Me.txt_扶養家族氏名1, New GrapeCity.Win.Input.Interop.ReadingStringOutput(Me.txt_扶養家族カナ1, GrapeCity.Win.Input.Interop.ReadingStringOutputMode.Zenkaku))
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Honeydew
        resources.ApplyResources(Me.Label20, "Label20")
        Me.Label20.Name = "Label20"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.rb_配偶者障害者_C)
        Me.GroupBox5.Controls.Add(Me.rb_配偶者障害者_B)
        Me.GroupBox5.Controls.Add(Me.rb_配偶者障害者_A)
        resources.ApplyResources(Me.GroupBox5, "GroupBox5")
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.TabStop = False
        '
        'rb_配偶者障害者_C
        '
        resources.ApplyResources(Me.rb_配偶者障害者_C, "rb_配偶者障害者_C")
        Me.rb_配偶者障害者_C.Name = "rb_配偶者障害者_C"
        Me.rb_配偶者障害者_C.TabStop = True
        Me.rb_配偶者障害者_C.UseVisualStyleBackColor = True
        '
        'rb_配偶者障害者_B
        '
        resources.ApplyResources(Me.rb_配偶者障害者_B, "rb_配偶者障害者_B")
        Me.rb_配偶者障害者_B.Name = "rb_配偶者障害者_B"
        Me.rb_配偶者障害者_B.TabStop = True
        Me.rb_配偶者障害者_B.UseVisualStyleBackColor = True
        '
        'rb_配偶者障害者_A
        '
        resources.ApplyResources(Me.rb_配偶者障害者_A, "rb_配偶者障害者_A")
        Me.rb_配偶者障害者_A.Name = "rb_配偶者障害者_A"
        Me.rb_配偶者障害者_A.TabStop = True
        Me.rb_配偶者障害者_A.UseVisualStyleBackColor = True
        '
        'dte_配偶者生年月日
        '
        Me.con_扶養家族.SetCaptionFormat(Me.dte_配偶者生年月日, New GrapeCity.Win.Containers.CaptionFormat(60, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Normal, GrapeCity.Win.Common.TextWrapMode.WrapWord))
        Me.con_扶養家族.SetCaptionText(Me.dte_配偶者生年月日, resources.GetString("dte_配偶者生年月日.CaptionText"))
        Me.dte_配偶者生年月日.DisplayFormat = New GrapeCity.Win.Input.Interop.DateDisplayFormat("gggE年M月d日", "", "")
        Me.dte_配偶者生年月日.DropDownCalendar.FocusDate = New GrapeCity.Win.Input.Interop.DateTimeEx(New Date(2009, 10, 1, 0, 0, 0, 0))
        Me.dte_配偶者生年月日.DropDownCalendar.SelectedDate = New GrapeCity.Win.Input.Interop.DateTimeEx(New Date(2009, 10, 1, 0, 0, 0, 0))
        Me.dte_配偶者生年月日.DropDownCalendar.Size = New System.Drawing.Size(158, 165)
        resources.ApplyResources(Me.dte_配偶者生年月日, "dte_配偶者生年月日")
        Me.dte_配偶者生年月日.Format = New GrapeCity.Win.Input.Interop.DateFormat("gggee年MM月dd日", "", "")
        Me.dte_配偶者生年月日.Name = "dte_配偶者生年月日"
        Me.dte_配偶者生年月日.Value = Nothing
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.OldLace
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.Name = "Label19"
        '
        'txt_配偶者所得金額
        '
        Me.con_扶養家族.SetCaptionFormat(Me.txt_配偶者所得金額, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Normal, GrapeCity.Win.Common.TextWrapMode.WrapWord))
        Me.con_扶養家族.SetCaptionText(Me.txt_配偶者所得金額, resources.GetString("txt_配偶者所得金額.CaptionText"))
        Me.txt_配偶者所得金額.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("#,###,###,##0", "", "", "-", "", "", "Null")
        Me.txt_配偶者所得金額.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.None, True, GrapeCity.Win.Input.Interop.Visibility.Allowed)
        resources.ApplyResources(Me.txt_配偶者所得金額, "txt_配偶者所得金額")
        Me.txt_配偶者所得金額.Format = New GrapeCity.Win.Input.Interop.NumberFormat("#,###,###,##0", "", "", "-", "", "", "")
        Me.txt_配偶者所得金額.HighlightText = True
        Me.txt_配偶者所得金額.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txt_配偶者所得金額.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_配偶者所得金額.Name = "txt_配偶者所得金額"
        Me.txt_配偶者所得金額.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Spin6.Visible = GrapeCity.Win.Input.Interop.Visibility.Hidden
        Me.txt_配偶者所得金額.Spin = Spin6
        Me.txt_配偶者所得金額.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'cmb_配偶者所得区分
        '
        Me.con_扶養家族.SetCaptionFormat(Me.cmb_配偶者所得区分, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Normal, GrapeCity.Win.Common.TextWrapMode.WrapWord))
        Me.con_扶養家族.SetCaptionText(Me.cmb_配偶者所得区分, resources.GetString("cmb_配偶者所得区分.CaptionText"))
        Me.cmb_配偶者所得区分.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmb_配偶者所得区分, "cmb_配偶者所得区分")
        Me.cmb_配偶者所得区分.Items.AddRange(New GrapeCity.Win.Input.Interop.ClassicComboItem() {New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "給与", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "給与", True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "年金", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "年金", True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "所得", "", "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "所得", True)})
        Me.cmb_配偶者所得区分.Name = "cmb_配偶者所得区分"
        Me.cmb_配偶者所得区分.Value = ""
        '
        'txt_配偶者氏名
        '
        Me.con_扶養家族.SetCaptionFormat(Me.txt_配偶者氏名, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Normal, GrapeCity.Win.Common.TextWrapMode.WrapWord))
        Me.con_扶養家族.SetCaptionText(Me.txt_配偶者氏名, resources.GetString("txt_配偶者氏名.CaptionText"))
        resources.ApplyResources(Me.txt_配偶者氏名, "txt_配偶者氏名")
        Me.txt_配偶者氏名.HighlightText = True
        Me.txt_配偶者氏名.MaxLength = 10
        Me.txt_配偶者氏名.Name = "txt_配偶者氏名"
        Me.Ime1.SetReadingStringOutput(Me.txt_配偶者氏名, New GrapeCity.Win.Input.Interop.ReadingStringOutput(Me.txt_配偶者カナ, GrapeCity.Win.Input.Interop.ReadingStringOutputMode.Zenkaku))
        '
        'Label18
        '
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.Name = "Label18"
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.Name = "Label17"
        '
        'cmb_入社日付_日
        '
        Me.con.SetCaptionFormat(Me.cmb_入社日付_日, New GrapeCity.Win.Containers.CaptionFormat(20, 0, System.Drawing.Color.Transparent, System.Drawing.Color.Black, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Normal, GrapeCity.Win.Common.TextWrapMode.WrapWord))
        Me.con.SetCaptionText(Me.cmb_入社日付_日, resources.GetString("cmb_入社日付_日.CaptionText"))
        Me.cmb_入社日付_日.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmb_入社日付_日, "cmb_入社日付_日")
        Me.cmb_入社日付_日.Items.AddRange(New GrapeCity.Win.Input.Interop.ClassicComboItem() {New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "(未設定)", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cmb_入社日付_日.ItemTip = True
        Me.cmb_入社日付_日.Name = "cmb_入社日付_日"
        Me.cmb_入社日付_日.Value = ""
        '
        'cmb_退職日付_日
        '
        Me.con.SetCaptionFormat(Me.cmb_退職日付_日, New GrapeCity.Win.Containers.CaptionFormat(20, 0, System.Drawing.Color.Transparent, System.Drawing.Color.Black, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Normal, GrapeCity.Win.Common.TextWrapMode.WrapWord))
        Me.con.SetCaptionText(Me.cmb_退職日付_日, resources.GetString("cmb_退職日付_日.CaptionText"))
        Me.cmb_退職日付_日.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmb_退職日付_日, "cmb_退職日付_日")
        Me.cmb_退職日付_日.Items.AddRange(New GrapeCity.Win.Input.Interop.ClassicComboItem() {New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "(未設定)", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "１日", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "２日", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "３日", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "４日", Nothing, "4", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "５日", Nothing, "5", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "６日", Nothing, "6", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "７日", Nothing, "7", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "８日", Nothing, "8", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "９日", Nothing, "9", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "１０日", Nothing, "10", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "１１日", Nothing, "11", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "１２日", Nothing, "12", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "１３日", Nothing, "13", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "１４日", Nothing, "14", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "１５日", Nothing, "15", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "１６日", Nothing, "16", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "１７日", Nothing, "17", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "１８日", Nothing, "18", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "１９日", Nothing, "19", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "２０日", Nothing, "20", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "２１日", Nothing, "21", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "２２日", Nothing, "22", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "２３日", Nothing, "23", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "２４日", Nothing, "24", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "２５日", Nothing, "25", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "２６日", Nothing, "26", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "２７日", Nothing, "27", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "２８日", Nothing, "28", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "２９日", Nothing, "29", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "３０日", Nothing, "30", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "３１日", Nothing, "31", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cmb_退職日付_日.ItemTip = True
        Me.cmb_退職日付_日.Name = "cmb_退職日付_日"
        Me.cmb_退職日付_日.Value = ""
        '
        'cmb_入社日付_月
        '
        Me.con.SetCaptionFormat(Me.cmb_入社日付_月, New GrapeCity.Win.Containers.CaptionFormat(20, 0, System.Drawing.Color.Transparent, System.Drawing.Color.Black, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Normal, GrapeCity.Win.Common.TextWrapMode.WrapWord))
        Me.con.SetCaptionText(Me.cmb_入社日付_月, resources.GetString("cmb_入社日付_月.CaptionText"))
        Me.cmb_入社日付_月.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmb_入社日付_月, "cmb_入社日付_月")
        Me.cmb_入社日付_月.Items.AddRange(New GrapeCity.Win.Input.Interop.ClassicComboItem() {New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "(未設定)", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "1月", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "", True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "２月", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "", True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "３月", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "４月", Nothing, "4", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "５月", Nothing, "5", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "６月", Nothing, "6", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "７月", Nothing, "7", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "８月", Nothing, "8", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "９月", Nothing, "9", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "１０月", Nothing, "10", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "１１月", Nothing, "11", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "１２月", Nothing, "12", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cmb_入社日付_月.ItemTip = True
        Me.cmb_入社日付_月.Name = "cmb_入社日付_月"
        Me.cmb_入社日付_月.Value = ""
        '
        'cmb_退職日付_月
        '
        Me.con.SetCaptionFormat(Me.cmb_退職日付_月, New GrapeCity.Win.Containers.CaptionFormat(20, 0, System.Drawing.Color.Transparent, System.Drawing.Color.Black, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Normal, GrapeCity.Win.Common.TextWrapMode.WrapWord))
        Me.con.SetCaptionText(Me.cmb_退職日付_月, resources.GetString("cmb_退職日付_月.CaptionText"))
        Me.cmb_退職日付_月.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmb_退職日付_月, "cmb_退職日付_月")
        Me.cmb_退職日付_月.Items.AddRange(New GrapeCity.Win.Input.Interop.ClassicComboItem() {New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "(未設定)", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "1月", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "", True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "２月", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "", True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "３月", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "４月", Nothing, "4", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "５月", Nothing, "5", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "６月", Nothing, "6", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "７月", Nothing, "7", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "８月", Nothing, "8", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "９月", Nothing, "9", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "１０月", Nothing, "10", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "１１月", Nothing, "11", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "１２月", Nothing, "12", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cmb_退職日付_月.ItemTip = True
        Me.cmb_退職日付_月.Name = "cmb_退職日付_月"
        Me.cmb_退職日付_月.Value = ""
        '
        'cmb_退職日付_年
        '
        Me.con.SetCaptionFormat(Me.cmb_退職日付_年, New GrapeCity.Win.Containers.CaptionFormat(100, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Normal, GrapeCity.Win.Common.TextWrapMode.WrapWord))
        Me.con.SetCaptionText(Me.cmb_退職日付_年, resources.GetString("cmb_退職日付_年.CaptionText"))
        Me.cmb_退職日付_年.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmb_退職日付_年, "cmb_退職日付_年")
        Me.cmb_退職日付_年.ItemTip = True
        Me.cmb_退職日付_年.Name = "cmb_退職日付_年"
        Me.cmb_退職日付_年.Value = ""
        '
        'cmb_入社日付_年
        '
        Me.con.SetCaptionFormat(Me.cmb_入社日付_年, New GrapeCity.Win.Containers.CaptionFormat(100, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Normal, GrapeCity.Win.Common.TextWrapMode.WrapWord))
        Me.con.SetCaptionText(Me.cmb_入社日付_年, resources.GetString("cmb_入社日付_年.CaptionText"))
        Me.cmb_入社日付_年.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmb_入社日付_年, "cmb_入社日付_年")
        Me.cmb_入社日付_年.ItemTip = True
        Me.cmb_入社日付_年.Name = "cmb_入社日付_年"
        Me.cmb_入社日付_年.Value = ""
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.Name = "Label16"
        '
        'cmb_生年月日_日
        '
        Me.con.SetCaptionFormat(Me.cmb_生年月日_日, New GrapeCity.Win.Containers.CaptionFormat(20, 0, System.Drawing.Color.Transparent, System.Drawing.Color.Black, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Normal, GrapeCity.Win.Common.TextWrapMode.WrapWord))
        Me.con.SetCaptionText(Me.cmb_生年月日_日, resources.GetString("cmb_生年月日_日.CaptionText"))
        Me.cmb_生年月日_日.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmb_生年月日_日, "cmb_生年月日_日")
        Me.cmb_生年月日_日.Items.AddRange(New GrapeCity.Win.Input.Interop.ClassicComboItem() {New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "(未設定)", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cmb_生年月日_日.ItemTip = True
        Me.cmb_生年月日_日.Name = "cmb_生年月日_日"
        Me.cmb_生年月日_日.Value = ""
        '
        'cmb_生年月日_月
        '
        Me.con.SetCaptionFormat(Me.cmb_生年月日_月, New GrapeCity.Win.Containers.CaptionFormat(20, 0, System.Drawing.Color.Transparent, System.Drawing.Color.Black, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Normal, GrapeCity.Win.Common.TextWrapMode.WrapWord))
        Me.con.SetCaptionText(Me.cmb_生年月日_月, resources.GetString("cmb_生年月日_月.CaptionText"))
        Me.cmb_生年月日_月.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmb_生年月日_月, "cmb_生年月日_月")
        Me.cmb_生年月日_月.Items.AddRange(New GrapeCity.Win.Input.Interop.ClassicComboItem() {New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "(未設定)", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "1月", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "", True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "２月", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "", True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "３月", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "４月", Nothing, "4", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "５月", Nothing, "5", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "６月", Nothing, "6", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "７月", Nothing, "7", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "８月", Nothing, "8", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "９月", Nothing, "9", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "１０月", Nothing, "10", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "１１月", Nothing, "11", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.Interop.ClassicComboItem(0, Nothing, "１２月", Nothing, "12", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cmb_生年月日_月.ItemTip = True
        Me.cmb_生年月日_月.Name = "cmb_生年月日_月"
        Me.cmb_生年月日_月.Value = ""
        '
        'cmb_生年月日_年
        '
        Me.con.SetCaptionFormat(Me.cmb_生年月日_年, New GrapeCity.Win.Containers.CaptionFormat(100, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Normal, GrapeCity.Win.Common.TextWrapMode.WrapWord))
        Me.con.SetCaptionText(Me.cmb_生年月日_年, resources.GetString("cmb_生年月日_年.CaptionText"))
        Me.cmb_生年月日_年.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmb_生年月日_年, "cmb_生年月日_年")
        Me.cmb_生年月日_年.ItemTip = True
        Me.cmb_生年月日_年.Name = "cmb_生年月日_年"
        Me.cmb_生年月日_年.Value = ""
        '
        'cmb_部署
        '
        Me.con.SetCaptionFormat(Me.cmb_部署, New GrapeCity.Win.Containers.CaptionFormat(70, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Normal, GrapeCity.Win.Common.TextWrapMode.WrapWord))
        Me.con.SetCaptionText(Me.cmb_部署, resources.GetString("cmb_部署.CaptionText"))
        Me.cmb_部署.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmb_部署, "cmb_部署")
        Me.cmb_部署.ItemTip = True
    End Sub
End Class
