Partial Class frmSLY0010_MN扶養
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim CharBoxBorder1 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder2 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder3 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder4 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder5 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder6 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder7 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder8 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder9 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder10 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder11 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder12 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder13 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder14 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder15 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder16 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder17 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder18 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder19 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder20 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder21 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder22 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder23 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder24 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder25 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder26 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder27 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder28 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder29 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder30 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder31 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder32 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder33 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder34 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder35 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder36 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()

        Label12.Text = "扶養家族⑩"
        Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        con_扶養9.Controls.Add(txt_扶養家族MYN9)
        con_扶養9.Controls.Add(lbl_扶養家族障害9)
        con_扶養9.Controls.Add(lbl_扶養家族生年月日9)
        con_扶養9.Controls.Add(lbl_扶養家族続柄9)
        con_扶養9.Controls.Add(lbl_扶養家族同居9)
        con_扶養9.Controls.Add(lbl_扶養家族カナ9)
        con_扶養9.Controls.Add(lbl_扶養家族氏名9)
        con_扶養9.Controls.Add(Label10)
        con_扶養9.Dock = System.Windows.Forms.DockStyle.Fill
        con_扶養9.Location = New System.Drawing.Point(491, 375)
        con_扶養9.Name = "con_扶養9"
        con_扶養9.Size = New System.Drawing.Size(483, 87)
        con_扶養9.TabIndex = 9
        '
        'txt_扶養家族MYN9
        '
        Me.txt_扶養家族MYN9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.con_扶養9.SetCaptionFormat(Me.txt_扶養家族MYN9, New GrapeCity.Win.Containers.CaptionFormat(65, 0, System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.75!), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Horizontal, GrapeCity.Win.Common.TextWrapMode.None))
        Me.con_扶養9.SetCaptionText(Me.txt_扶養家族MYN9, "マイナンバー")
        CharBoxBorder1.Bottom = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder1.Left = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder1.Right = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder1.Top = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder2.Bottom = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder2.Left = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder2.Right = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder2.Top = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder3.Bottom = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder3.Left = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder3.Right = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder3.Top = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder4.Bottom = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder4.Left = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder4.Right = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder4.Top = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder5.Bottom = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder5.Left = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder5.Right = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder5.Top = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder6.Bottom = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder6.Left = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder6.Right = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder6.Top = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder7.Bottom = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder7.Left = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder7.Right = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder7.Top = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder8.Bottom = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder8.Left = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder8.Right = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder8.Top = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder9.Bottom = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder9.Left = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder9.Right = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder9.Top = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder10.Bottom = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder10.Left = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder10.Right = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder10.Top = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder11.Bottom = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder11.Left = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder11.Right = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder11.Top = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder12.Bottom = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder12.Left = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder12.Right = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder12.Top = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        Me.txt_扶養家族MYN9.CharBoxes.AddRange(New GrapeCity.Win.Editors.CharBox() {New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Normal, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder1, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Normal, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder2, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Normal, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder3, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Normal, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder4, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Normal, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder5, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Normal, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder6, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Normal, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder7, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Normal, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder8, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Normal, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder9, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Normal, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder10, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Normal, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder11, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Normal, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder12, Nothing, System.Drawing.ContentAlignment.MiddleCenter)})
        Me.txt_扶養家族MYN9.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.txt_扶養家族MYN9.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.txt_扶養家族MYN9.Location = New System.Drawing.Point(70, 47)
        Me.txt_扶養家族MYN9.Name = "txt_扶養家族MYN9"
        Me.txt_扶養家族MYN9.Size = New System.Drawing.Size(361, 40)
        Me.txt_扶養家族MYN9.TabIndex = 0
        '
        'lbl_扶養家族障害9
        '
        Me.lbl_扶養家族障害9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.con_扶養9.SetCaptionFormat(Me.lbl_扶養家族障害9, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Horizontal, GrapeCity.Win.Common.TextWrapMode.None))
        Me.con_扶養9.SetCaptionText(Me.lbl_扶養家族障害9, "障害")
        Me.lbl_扶養家族障害9.Location = New System.Drawing.Point(242, 24)
        Me.lbl_扶養家族障害9.Name = "lbl_扶養家族障害9"
        Me.lbl_扶養家族障害9.Size = New System.Drawing.Size(50, 22)
        Me.lbl_扶養家族障害9.TabIndex = 9
        Me.lbl_扶養家族障害9.Text = "Label1"
        Me.lbl_扶養家族障害9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_扶養家族生年月日9
        '
        Me.lbl_扶養家族生年月日9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.con_扶養9.SetCaptionFormat(Me.lbl_扶養家族生年月日9, New GrapeCity.Win.Containers.CaptionFormat(55, 0, System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Horizontal, GrapeCity.Win.Common.TextWrapMode.None))
        Me.con_扶養9.SetCaptionText(Me.lbl_扶養家族生年月日9, "生年月日")
        Me.lbl_扶養家族生年月日9.Location = New System.Drawing.Point(60, 24)
        Me.lbl_扶養家族生年月日9.Name = "lbl_扶養家族生年月日9"
        Me.lbl_扶養家族生年月日9.Size = New System.Drawing.Size(140, 22)
        Me.lbl_扶養家族生年月日9.TabIndex = 8
        Me.lbl_扶養家族生年月日9.Text = "Label1"
        Me.lbl_扶養家族生年月日9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_扶養家族続柄9
        '
        Me.lbl_扶養家族続柄9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.con_扶養9.SetCaptionFormat(Me.lbl_扶養家族続柄9, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Horizontal, GrapeCity.Win.Common.TextWrapMode.None))
        Me.lbl_扶養家族続柄9.Location = New System.Drawing.Point(83, 0)
        Me.lbl_扶養家族続柄9.Name = "lbl_扶養家族続柄9"
        Me.lbl_扶養家族続柄9.Size = New System.Drawing.Size(64, 22)
        Me.lbl_扶養家族続柄9.TabIndex = 7
        Me.lbl_扶養家族続柄9.Text = "Label1"
        Me.lbl_扶養家族続柄9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_扶養家族同居9
        '
        Me.lbl_扶養家族同居9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.con_扶養9.SetCaptionFormat(Me.lbl_扶養家族同居9, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Horizontal, GrapeCity.Win.Common.TextWrapMode.None))
        Me.con_扶養9.SetCaptionText(Me.lbl_扶養家族同居9, "同居")
        Me.lbl_扶養家族同居9.Location = New System.Drawing.Point(412, 0)
        Me.lbl_扶養家族同居9.Name = "lbl_扶養家族同居9"
        Me.lbl_扶養家族同居9.Size = New System.Drawing.Size(27, 22)
        Me.lbl_扶養家族同居9.TabIndex = 6
        Me.lbl_扶養家族同居9.Text = "Label1"
        Me.lbl_扶養家族同居9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_扶養家族カナ9
        '
        Me.lbl_扶養家族カナ9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.con_扶養9.SetCaptionFormat(Me.lbl_扶養家族カナ9, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Horizontal, GrapeCity.Win.Common.TextWrapMode.None))
        Me.con_扶養9.SetCaptionText(Me.lbl_扶養家族カナ9, "カナ")
        Me.lbl_扶養家族カナ9.Location = New System.Drawing.Point(302, 0)
        Me.lbl_扶養家族カナ9.Name = "lbl_扶養家族カナ9"
        Me.lbl_扶養家族カナ9.Size = New System.Drawing.Size(68, 22)
        Me.lbl_扶養家族カナ9.TabIndex = 5
        Me.lbl_扶養家族カナ9.Text = "Label1"
        Me.lbl_扶養家族カナ9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_扶養家族氏名9
        '
        Me.lbl_扶養家族氏名9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.con_扶養9.SetCaptionFormat(Me.lbl_扶養家族氏名9, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Horizontal, GrapeCity.Win.Common.TextWrapMode.None))
        Me.con_扶養9.SetCaptionText(Me.lbl_扶養家族氏名9, "氏名")
        Me.lbl_扶養家族氏名9.Location = New System.Drawing.Point(189, 0)
        Me.lbl_扶養家族氏名9.Name = "lbl_扶養家族氏名9"
        Me.lbl_扶養家族氏名9.Size = New System.Drawing.Size(68, 22)
        Me.lbl_扶養家族氏名9.TabIndex = 4
        Me.lbl_扶養家族氏名9.Text = "Label1"
        Me.lbl_扶養家族氏名9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(0, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(80, 22)
        Me.Label10.TabIndex = 3
        Me.Label10.Text = "扶養家族⑨"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'con_扶養4
        '
        Me.con_扶養4.Controls.Add(Me.txt_扶養家族MYN4)
        Me.con_扶養4.Controls.Add(Me.lbl_扶養家族障害4)
        Me.con_扶養4.Controls.Add(Me.lbl_扶養家族生年月日4)
        Me.con_扶養4.Controls.Add(Me.lbl_扶養家族続柄4)
        Me.con_扶養4.Controls.Add(Me.lbl_扶養家族同居4)
        Me.con_扶養4.Controls.Add(Me.lbl_扶養家族カナ4)
        Me.con_扶養4.Controls.Add(Me.lbl_扶養家族氏名4)
        Me.con_扶養4.Controls.Add(Me.Label6)
        Me.con_扶養4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.con_扶養4.Location = New System.Drawing.Point(3, 375)
        Me.con_扶養4.Name = "con_扶養4"
        Me.con_扶養4.Size = New System.Drawing.Size(482, 87)
        Me.con_扶養4.TabIndex = 4
        '
        'txt_扶養家族MYN4
        '
        Me.txt_扶養家族MYN4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.con_扶養4.SetCaptionFormat(Me.txt_扶養家族MYN4, New GrapeCity.Win.Containers.CaptionFormat(65, 0, System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.75!), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Horizontal, GrapeCity.Win.Common.TextWrapMode.None))
        Me.con_扶養4.SetCaptionText(Me.txt_扶養家族MYN4, "マイナンバー")
        CharBoxBorder13.Bottom = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder13.Left = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder13.Right = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder13.Top = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder14.Bottom = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder14.Left = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder14.Right = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder14.Top = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder15.Bottom = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder15.Left = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder15.Right = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder15.Top = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder16.Bottom = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder16.Left = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder16.Right = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder16.Top = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder17.Bottom = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder17.Left = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder17.Right = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder17.Top = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder18.Bottom = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder18.Left = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder18.Right = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder18.Top = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder19.Bottom = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder19.Left = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder19.Right = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder19.Top = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder20.Bottom = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder20.Left = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder20.Right = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder20.Top = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder21.Bottom = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder21.Left = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder21.Right = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder21.Top = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder22.Bottom = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder22.Left = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder22.Right = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder22.Top = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder23.Bottom = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder23.Left = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder23.Right = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder23.Top = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder24.Bottom = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder24.Left = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder24.Right = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder24.Top = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        Me.txt_扶養家族MYN4.CharBoxes.AddRange(New GrapeCity.Win.Editors.CharBox() {New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Normal, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder13, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Normal, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder14, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Normal, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder15, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Normal, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder16, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Normal, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder17, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Normal, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder18, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Normal, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder19, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Normal, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder20, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Normal, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder21, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Normal, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder22, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Normal, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder23, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Normal, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder24, Nothing, System.Drawing.ContentAlignment.MiddleCenter)})
        Me.txt_扶養家族MYN4.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.txt_扶養家族MYN4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.txt_扶養家族MYN4.Location = New System.Drawing.Point(70, 47)
        Me.txt_扶養家族MYN4.Name = "txt_扶養家族MYN4"
        Me.txt_扶養家族MYN4.Size = New System.Drawing.Size(361, 40)
        Me.txt_扶養家族MYN4.TabIndex = 0
        '
        'lbl_扶養家族障害4
        '
        Me.lbl_扶養家族障害4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.con_扶養4.SetCaptionFormat(Me.lbl_扶養家族障害4, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Horizontal, GrapeCity.Win.Common.TextWrapMode.None))
        Me.con_扶養4.SetCaptionText(Me.lbl_扶養家族障害4, "障害")
        Me.lbl_扶養家族障害4.Location = New System.Drawing.Point(242, 24)
        Me.lbl_扶養家族障害4.Name = "lbl_扶養家族障害4"
        Me.lbl_扶養家族障害4.Size = New System.Drawing.Size(50, 22)
        Me.lbl_扶養家族障害4.TabIndex = 9
        Me.lbl_扶養家族障害4.Text = "Label1"
        Me.lbl_扶養家族障害4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_扶養家族生年月日4
        '
        Me.lbl_扶養家族生年月日4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.con_扶養4.SetCaptionFormat(Me.lbl_扶養家族生年月日4, New GrapeCity.Win.Containers.CaptionFormat(55, 0, System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Horizontal, GrapeCity.Win.Common.TextWrapMode.None))
        Me.con_扶養4.SetCaptionText(Me.lbl_扶養家族生年月日4, "生年月日")
        Me.lbl_扶養家族生年月日4.Location = New System.Drawing.Point(60, 24)
        Me.lbl_扶養家族生年月日4.Name = "lbl_扶養家族生年月日4"
        Me.lbl_扶養家族生年月日4.Size = New System.Drawing.Size(140, 22)
        Me.lbl_扶養家族生年月日4.TabIndex = 8
        Me.lbl_扶養家族生年月日4.Text = "Label1"
        Me.lbl_扶養家族生年月日4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_扶養家族続柄4
        '
        Me.lbl_扶養家族続柄4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.con_扶養4.SetCaptionFormat(Me.lbl_扶養家族続柄4, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Horizontal, GrapeCity.Win.Common.TextWrapMode.None))
        Me.lbl_扶養家族続柄4.Location = New System.Drawing.Point(83, 0)
        Me.lbl_扶養家族続柄4.Name = "lbl_扶養家族続柄4"
        Me.lbl_扶養家族続柄4.Size = New System.Drawing.Size(64, 22)
        Me.lbl_扶養家族続柄4.TabIndex = 7
        Me.lbl_扶養家族続柄4.Text = "Label1"
        Me.lbl_扶養家族続柄4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_扶養家族同居4
        '
        Me.lbl_扶養家族同居4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.con_扶養4.SetCaptionFormat(Me.lbl_扶養家族同居4, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Horizontal, GrapeCity.Win.Common.TextWrapMode.None))
        Me.con_扶養4.SetCaptionText(Me.lbl_扶養家族同居4, "同居")
        Me.lbl_扶養家族同居4.Location = New System.Drawing.Point(412, 0)
        Me.lbl_扶養家族同居4.Name = "lbl_扶養家族同居4"
        Me.lbl_扶養家族同居4.Size = New System.Drawing.Size(27, 22)
        Me.lbl_扶養家族同居4.TabIndex = 6
        Me.lbl_扶養家族同居4.Text = "Label1"
        Me.lbl_扶養家族同居4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_扶養家族カナ4
        '
        Me.lbl_扶養家族カナ4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.con_扶養4.SetCaptionFormat(Me.lbl_扶養家族カナ4, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Horizontal, GrapeCity.Win.Common.TextWrapMode.None))
        Me.con_扶養4.SetCaptionText(Me.lbl_扶養家族カナ4, "カナ")
        Me.lbl_扶養家族カナ4.Location = New System.Drawing.Point(302, 0)
        Me.lbl_扶養家族カナ4.Name = "lbl_扶養家族カナ4"
        Me.lbl_扶養家族カナ4.Size = New System.Drawing.Size(68, 22)
        Me.lbl_扶養家族カナ4.TabIndex = 5
        Me.lbl_扶養家族カナ4.Text = "Label1"
        Me.lbl_扶養家族カナ4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_扶養家族氏名4
        '
        Me.lbl_扶養家族氏名4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.con_扶養4.SetCaptionFormat(Me.lbl_扶養家族氏名4, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Horizontal, GrapeCity.Win.Common.TextWrapMode.None))
        Me.con_扶養4.SetCaptionText(Me.lbl_扶養家族氏名4, "氏名")
        Me.lbl_扶養家族氏名4.Location = New System.Drawing.Point(189, 0)
        Me.lbl_扶養家族氏名4.Name = "lbl_扶養家族氏名4"
        Me.lbl_扶養家族氏名4.Size = New System.Drawing.Size(68, 22)
        Me.lbl_扶養家族氏名4.TabIndex = 4
        Me.lbl_扶養家族氏名4.Text = "Label1"
        Me.lbl_扶養家族氏名4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(0, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(80, 22)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "扶養家族④"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'con_扶養8
        '
        Me.con_扶養8.Controls.Add(Me.txt_扶養家族MYN8)
        Me.con_扶養8.Controls.Add(Me.lbl_扶養家族障害8)
        Me.con_扶養8.Controls.Add(Me.lbl_扶養家族生年月日8)
        Me.con_扶養8.Controls.Add(Me.lbl_扶養家族続柄8)
        Me.con_扶養8.Controls.Add(Me.lbl_扶養家族同居8)
        Me.con_扶養8.Controls.Add(Me.lbl_扶養家族カナ8)
        Me.con_扶養8.Controls.Add(Me.lbl_扶養家族氏名8)
        Me.con_扶養8.Controls.Add(Me.Label9)
        Me.con_扶養8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.con_扶養8.Location = New System.Drawing.Point(491, 282)
        Me.con_扶養8.Name = "con_扶養8"
        Me.con_扶養8.Size = New System.Drawing.Size(483, 87)
        Me.con_扶養8.TabIndex = 8
        '
        'txt_扶養家族MYN8
        '
        Me.txt_扶養家族MYN8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.con_扶養8.SetCaptionFormat(Me.txt_扶養家族MYN8, New GrapeCity.Win.Containers.CaptionFormat(65, 0, System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.75!), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Horizontal, GrapeCity.Win.Common.TextWrapMode.None))
        Me.con_扶養8.SetCaptionText(Me.txt_扶養家族MYN8, "マイナンバー")
        CharBoxBorder25.Bottom = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder25.Left = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder25.Right = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder25.Top = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder26.Bottom = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder26.Left = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder26.Right = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder26.Top = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder27.Bottom = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder27.Left = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder27.Right = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder27.Top = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder28.Bottom = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder28.Left = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder28.Right = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder28.Top = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder29.Bottom = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder29.Left = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder29.Right = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder29.Top = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder30.Bottom = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder30.Left = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder30.Right = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder30.Top = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder31.Bottom = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder31.Left = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder31.Right = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder31.Top = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder32.Bottom = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder32.Left = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder32.Right = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder32.Top = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder33.Bottom = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder33.Left = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder33.Right = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder33.Top = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder34.Bottom = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder34.Left = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder34.Right = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder34.Top = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder35.Bottom = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder35.Left = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder35.Right = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder35.Top = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder36.Bottom = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder36.Left = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder36.Right = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder36.Top = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        Me.txt_扶養家族MYN8.CharBoxes.AddRange(New GrapeCity.Win.Editors.CharBox() {New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Normal, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder25, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Normal, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder26, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Normal, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder27, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Normal, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder28, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Normal, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder29, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Normal, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder30, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Normal, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder31, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Normal, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder32, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Normal, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder33, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Normal, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder34, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Normal, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder35, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Normal, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder36, Nothing, System.Drawing.ContentAlignment.MiddleCenter)})
        Me.txt_扶養家族MYN8.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.txt_扶養家族MYN8.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
    End Sub

End Class
