Partial Class frmSLY0010_MN扶養
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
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
        Me.txt_扶養家族MYN8.Location = New System.Drawing.Point(70, 47)
        Me.txt_扶養家族MYN8.Name = "txt_扶養家族MYN8"
        Me.txt_扶養家族MYN8.Size = New System.Drawing.Size(361, 40)
        Me.txt_扶養家族MYN8.TabIndex = 0
        Me.lbl_扶養家族障害8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.con_扶養8.SetCaptionFormat(Me.lbl_扶養家族障害8, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Off, GrapeCity.Win.Containers.CaptionOrientation.Top, GrapeCity.Win.Common.TextWrapMode.Single))
        Me.con_扶養8.SetCaptionText(Me.lbl_扶養家族障害8, "障害")
        Me.lbl_扶養家族障害8.Location = New System.Drawing.Point(242, 24)
        Me.lbl_扶養家族障害8.Name = "lbl_扶養家族障害8"
        Me.lbl_扶養家族障害8.Size = New System.Drawing.Size(50, 22)
        Me.lbl_扶養家族障害8.TabIndex = 9
        Me.lbl_扶養家族障害8.Text = "Label1"
        Me.lbl_扶養家族障害8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_扶養家族生年月日8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.con_扶養8.SetCaptionFormat(Me.lbl_扶養家族生年月日8, New GrapeCity.Win.Containers.CaptionFormat(55, 0, System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Off, GrapeCity.Win.Containers.CaptionOrientation.Top, GrapeCity.Win.Common.TextWrapMode.Single))
        Me.con_扶養8.SetCaptionText(Me.lbl_扶養家族生年月日8, "生年月日")
        Me.lbl_扶養家族生年月日8.Location = New System.Drawing.Point(60, 24)
        Me.lbl_扶養家族生年月日8.Name = "lbl_扶養家族生年月日8"
        Me.lbl_扶養家族生年月日8.Size = New System.Drawing.Size(140, 22)
        Me.lbl_扶養家族生年月日8.TabIndex = 8
        Me.lbl_扶養家族生年月日8.Text = "Label1"
        Me.lbl_扶養家族生年月日8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_扶養家族続柄8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.con_扶養8.SetCaptionFormat(Me.lbl_扶養家族続柄8, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Off, GrapeCity.Win.Containers.CaptionOrientation.Top, GrapeCity.Win.Common.TextWrapMode.Single))
        Me.lbl_扶養家族続柄8.Location = New System.Drawing.Point(83, 0)
        Me.lbl_扶養家族続柄8.Name = "lbl_扶養家族続柄8"
        Me.lbl_扶養家族続柄8.Size = New System.Drawing.Size(64, 22)
        Me.lbl_扶養家族続柄8.TabIndex = 7
        Me.lbl_扶養家族続柄8.Text = "Label1"
        Me.lbl_扶養家族続柄8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_扶養家族同居8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.con_扶養8.SetCaptionFormat(Me.lbl_扶養家族同居8, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Off, GrapeCity.Win.Containers.CaptionOrientation.Top, GrapeCity.Win.Common.TextWrapMode.Single))
        Me.con_扶養8.SetCaptionText(Me.lbl_扶養家族同居8, "同居")
        Me.lbl_扶養家族同居8.Location = New System.Drawing.Point(412, 0)
        Me.lbl_扶養家族同居8.Name = "lbl_扶養家族同居8"
        Me.lbl_扶養家族同居8.Size = New System.Drawing.Size(27, 22)
        Me.lbl_扶養家族同居8.TabIndex = 6
        Me.lbl_扶養家族同居8.Text = "Label1"
        Me.lbl_扶養家族同居8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_扶養家族カナ8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.con_扶養8.SetCaptionFormat(Me.lbl_扶養家族カナ8, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Off, GrapeCity.Win.Containers.CaptionOrientation.Top, GrapeCity.Win.Common.TextWrapMode.Single))
        Me.con_扶養8.SetCaptionText(Me.lbl_扶養家族カナ8, "カナ")
        Me.lbl_扶養家族カナ8.Location = New System.Drawing.Point(302, 0)
        Me.lbl_扶養家族カナ8.Name = "lbl_扶養家族カナ8"
        Me.lbl_扶養家族カナ8.Size = New System.Drawing.Size(68, 22)
        Me.lbl_扶養家族カナ8.TabIndex = 5
        Me.lbl_扶養家族カナ8.Text = "Label1"
        Me.lbl_扶養家族カナ8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_扶養家族氏名8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.con_扶養8.SetCaptionFormat(Me.lbl_扶養家族氏名8, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Off, GrapeCity.Win.Containers.CaptionOrientation.Top, GrapeCity.Win.Common.TextWrapMode.Single))
        Me.con_扶養8.SetCaptionText(Me.lbl_扶養家族氏名8, "氏名")
        Me.lbl_扶養家族氏名8.Location = New System.Drawing.Point(189, 0)
        Me.lbl_扶養家族氏名8.Name = "lbl_扶養家族氏名8"
        Me.lbl_扶養家族氏名8.Size = New System.Drawing.Size(68, 22)
        Me.lbl_扶養家族氏名8.TabIndex = 4
        Me.lbl_扶養家族氏名8.Text = "Label1"
        Me.lbl_扶養家族氏名8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(0, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(80, 22)
        Me.Label9.TabIndex = 3
        Me.Label9.Text = "扶養家族⑧"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.con_扶養3.Controls.Add(Me.txt_扶養家族MYN3)
        Me.con_扶養3.Controls.Add(Me.lbl_扶養家族障害3)
        Me.con_扶養3.Controls.Add(Me.lbl_扶養家族生年月日3)
        Me.con_扶養3.Controls.Add(Me.lbl_扶養家族続柄3)
        Me.con_扶養3.Controls.Add(Me.lbl_扶養家族同居3)
        Me.con_扶養3.Controls.Add(Me.lbl_扶養家族カナ3)
        Me.con_扶養3.Controls.Add(Me.lbl_扶養家族氏名3)
        Me.con_扶養3.Controls.Add(Me.Label5)
        Me.con_扶養3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.con_扶養3.Location = New System.Drawing.Point(3, 282)
        Me.con_扶養3.Name = "con_扶養3"
        Me.con_扶養3.Size = New System.Drawing.Size(482, 87)
        Me.con_扶養3.TabIndex = 3
        Me.txt_扶養家族MYN3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.con_扶養3.SetCaptionFormat(Me.txt_扶養家族MYN3, New GrapeCity.Win.Containers.CaptionFormat(65, 0, System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.75!), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Off, GrapeCity.Win.Containers.CaptionOrientation.Top, GrapeCity.Win.Common.TextWrapMode.Single))
        Me.con_扶養3.SetCaptionText(Me.txt_扶養家族MYN3, "マイナンバー")
        CharBoxBorder1.Bottom = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder1.Left = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder1.Right = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder1.Top = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder2.Bottom = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder2.Left = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder2.Right = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder2.Top = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder3.Bottom = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder3.Left = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder3.Right = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder3.Top = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder4.Bottom = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder4.Left = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder4.Right = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder4.Top = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder5.Bottom = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder5.Left = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder5.Right = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder5.Top = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder6.Bottom = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder6.Left = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder6.Right = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder6.Top = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder7.Bottom = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder7.Left = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder7.Right = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder7.Top = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder8.Bottom = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder8.Left = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder8.Right = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder8.Top = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder9.Bottom = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder9.Left = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder9.Right = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder9.Top = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder10.Bottom = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder10.Left = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder10.Right = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder10.Top = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder11.Bottom = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder11.Left = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder11.Right = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder11.Top = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder12.Bottom = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder12.Left = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder12.Right = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder12.Top = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        Me.txt_扶養家族MYN3.CharBoxes.AddRange(New GrapeCity.Win.Editors.CharBox() {New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Default, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder1, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Default, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder2, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Default, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder3, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Default, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder4, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Default, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder5, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Default, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder6, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Default, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder7, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Default, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder8, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Default, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder9, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Default, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder10, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Default, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder11, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Default, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder12, Nothing, System.Drawing.ContentAlignment.MiddleCenter)})
        Me.txt_扶養家族MYN3.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.txt_扶養家族MYN3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.txt_扶養家族MYN3.Location = New System.Drawing.Point(70, 47)
        Me.txt_扶養家族MYN3.Name = "txt_扶養家族MYN3"
        Me.txt_扶養家族MYN3.Size = New System.Drawing.Size(361, 40)
        Me.txt_扶養家族MYN3.TabIndex = 0
        Me.lbl_扶養家族障害3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.con_扶養3.SetCaptionFormat(Me.lbl_扶養家族障害3, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Off, GrapeCity.Win.Containers.CaptionOrientation.Top, GrapeCity.Win.Common.TextWrapMode.Single))
        Me.con_扶養3.SetCaptionText(Me.lbl_扶養家族障害3, "障害")
        Me.lbl_扶養家族障害3.Location = New System.Drawing.Point(242, 24)
        Me.lbl_扶養家族障害3.Name = "lbl_扶養家族障害3"
        Me.lbl_扶養家族障害3.Size = New System.Drawing.Size(50, 22)
        Me.lbl_扶養家族障害3.TabIndex = 9
        Me.lbl_扶養家族障害3.Text = "Label1"
        Me.lbl_扶養家族障害3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_扶養家族生年月日3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.con_扶養3.SetCaptionFormat(Me.lbl_扶養家族生年月日3, New GrapeCity.Win.Containers.CaptionFormat(55, 0, System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Off, GrapeCity.Win.Containers.CaptionOrientation.Top, GrapeCity.Win.Common.TextWrapMode.Single))
        Me.con_扶養3.SetCaptionText(Me.lbl_扶養家族生年月日3, "生年月日")
        Me.lbl_扶養家族生年月日3.Location = New System.Drawing.Point(60, 24)
        Me.lbl_扶養家族生年月日3.Name = "lbl_扶養家族生年月日3"
        Me.lbl_扶養家族生年月日3.Size = New System.Drawing.Size(140, 22)
        Me.lbl_扶養家族生年月日3.TabIndex = 8
        Me.lbl_扶養家族生年月日3.Text = "Label1"
        Me.lbl_扶養家族生年月日3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_扶養家族続柄3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.con_扶養3.SetCaptionFormat(Me.lbl_扶養家族続柄3, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Off, GrapeCity.Win.Containers.CaptionOrientation.Top, GrapeCity.Win.Common.TextWrapMode.Single))
        Me.lbl_扶養家族続柄3.Location = New System.Drawing.Point(83, 0)
        Me.lbl_扶養家族続柄3.Name = "lbl_扶養家族続柄3"
        Me.lbl_扶養家族続柄3.Size = New System.Drawing.Size(64, 22)
        Me.lbl_扶養家族続柄3.TabIndex = 7
        Me.lbl_扶養家族続柄3.Text = "Label1"
        Me.lbl_扶養家族続柄3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_扶養家族同居3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.con_扶養3.SetCaptionFormat(Me.lbl_扶養家族同居3, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Off, GrapeCity.Win.Containers.CaptionOrientation.Top, GrapeCity.Win.Common.TextWrapMode.Single))
        Me.con_扶養3.SetCaptionText(Me.lbl_扶養家族同居3, "同居")
        Me.lbl_扶養家族同居3.Location = New System.Drawing.Point(412, 0)
        Me.lbl_扶養家族同居3.Name = "lbl_扶養家族同居3"
        Me.lbl_扶養家族同居3.Size = New System.Drawing.Size(27, 22)
        Me.lbl_扶養家族同居3.TabIndex = 6
        Me.lbl_扶養家族同居3.Text = "Label1"
        Me.lbl_扶養家族同居3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_扶養家族カナ3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.con_扶養3.SetCaptionFormat(Me.lbl_扶養家族カナ3, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Off, GrapeCity.Win.Containers.CaptionOrientation.Top, GrapeCity.Win.Common.TextWrapMode.Single))
        Me.con_扶養3.SetCaptionText(Me.lbl_扶養家族カナ3, "カナ")
        Me.lbl_扶養家族カナ3.Location = New System.Drawing.Point(302, 0)
        Me.lbl_扶養家族カナ3.Name = "lbl_扶養家族カナ3"
        Me.lbl_扶養家族カナ3.Size = New System.Drawing.Size(68, 22)
        Me.lbl_扶養家族カナ3.TabIndex = 5
        Me.lbl_扶養家族カナ3.Text = "Label1"
        Me.lbl_扶養家族カナ3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_扶養家族氏名3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.con_扶養3.SetCaptionFormat(Me.lbl_扶養家族氏名3, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Off, GrapeCity.Win.Containers.CaptionOrientation.Top, GrapeCity.Win.Common.TextWrapMode.Single))
        Me.con_扶養3.SetCaptionText(Me.lbl_扶養家族氏名3, "氏名")
        Me.lbl_扶養家族氏名3.Location = New System.Drawing.Point(189, 0)
        Me.lbl_扶養家族氏名3.Name = "lbl_扶養家族氏名3"
        Me.lbl_扶養家族氏名3.Size = New System.Drawing.Size(68, 22)
        Me.lbl_扶養家族氏名3.TabIndex = 4
        Me.lbl_扶養家族氏名3.Text = "Label1"
        Me.lbl_扶養家族氏名3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(0, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 22)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "扶養家族③"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.con_扶養7.Controls.Add(Me.txt_扶養家族MYN7)
        Me.con_扶養7.Controls.Add(Me.lbl_扶養家族障害7)
        Me.con_扶養7.Controls.Add(Me.lbl_扶養家族生年月日7)
        Me.con_扶養7.Controls.Add(Me.lbl_扶養家族続柄7)
        Me.con_扶養7.Controls.Add(Me.lbl_扶養家族同居7)
        Me.con_扶養7.Controls.Add(Me.lbl_扶養家族カナ7)
        Me.con_扶養7.Controls.Add(Me.lbl_扶養家族氏名7)
        Me.con_扶養7.Controls.Add(Me.Label8)
        Me.con_扶養7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.con_扶養7.Location = New System.Drawing.Point(491, 189)
        Me.con_扶養7.Name = "con_扶養7"
        Me.con_扶養7.Size = New System.Drawing.Size(483, 87)
        Me.con_扶養7.TabIndex = 7
        Me.txt_扶養家族MYN7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.con_扶養7.SetCaptionFormat(Me.txt_扶養家族MYN7, New GrapeCity.Win.Containers.CaptionFormat(65, 0, System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.75!), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Off, GrapeCity.Win.Containers.CaptionOrientation.Top, GrapeCity.Win.Common.TextWrapMode.Single))
        Me.con_扶養7.SetCaptionText(Me.txt_扶養家族MYN7, "マイナンバー")
        CharBoxBorder13.Bottom = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder13.Left = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder13.Right = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder13.Top = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder14.Bottom = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder14.Left = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder14.Right = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder14.Top = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder15.Bottom = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder15.Left = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder15.Right = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder15.Top = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder16.Bottom = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder16.Left = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder16.Right = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder16.Top = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder17.Bottom = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder17.Left = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder17.Right = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder17.Top = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder18.Bottom = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder18.Left = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder18.Right = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder18.Top = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder19.Bottom = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder19.Left = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder19.Right = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder19.Top = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder20.Bottom = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder20.Left = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder20.Right = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder20.Top = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder21.Bottom = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder21.Left = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder21.Right = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder21.Top = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder22.Bottom = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder22.Left = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder22.Right = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder22.Top = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder23.Bottom = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder23.Left = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder23.Right = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder23.Top = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder24.Bottom = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder24.Left = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder24.Right = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        CharBoxBorder24.Top = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Single, System.Drawing.Color.Black)
        Me.txt_扶養家族MYN7.CharBoxes.AddRange(New GrapeCity.Win.Editors.CharBox() {New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Default, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder13, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Default, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder14, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Default, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder15, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Default, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder16, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Default, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder17, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Default, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder18, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Default, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder19, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Default, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder20, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Default, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder21, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Default, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder22, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Default, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder23, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Default, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder24, Nothing, System.Drawing.ContentAlignment.MiddleCenter)})
        Me.txt_扶養家族MYN7.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.txt_扶養家族MYN7.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.txt_扶養家族MYN7.Location = New System.Drawing.Point(70, 47)
        Me.txt_扶養家族MYN7.Name = "txt_扶養家族MYN7"
        Me.txt_扶養家族MYN7.Size = New System.Drawing.Size(361, 40)
        Me.txt_扶養家族MYN7.TabIndex = 0
        Me.lbl_扶養家族障害7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.con_扶養7.SetCaptionFormat(Me.lbl_扶養家族障害7, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Off, GrapeCity.Win.Containers.CaptionOrientation.Top, GrapeCity.Win.Common.TextWrapMode.Single))
        Me.con_扶養7.SetCaptionText(Me.lbl_扶養家族障害7, "障害")
        Me.lbl_扶養家族障害7.Location = New System.Drawing.Point(242, 24)
        Me.lbl_扶養家族障害7.Name = "lbl_扶養家族障害7"
        Me.lbl_扶養家族障害7.Size = New System.Drawing.Size(50, 22)
        Me.lbl_扶養家族障害7.TabIndex = 9
        Me.lbl_扶養家族障害7.Text = "Label1"
        Me.lbl_扶養家族障害7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_扶養家族生年月日7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.con_扶養7.SetCaptionFormat(Me.lbl_扶養家族生年月日7, New GrapeCity.Win.Containers.CaptionFormat(55, 0, System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Off, GrapeCity.Win.Containers.CaptionOrientation.Top, GrapeCity.Win.Common.TextWrapMode.Single))
        Me.con_扶養7.SetCaptionText(Me.lbl_扶養家族生年月日7, "生年月日")
        Me.lbl_扶養家族生年月日7.Location = New System.Drawing.Point(60, 24)
        Me.lbl_扶養家族生年月日7.Name = "lbl_扶養家族生年月日7"
        Me.lbl_扶養家族生年月日7.Size = New System.Drawing.Size(140, 22)
        Me.lbl_扶養家族生年月日7.TabIndex = 8
        Me.lbl_扶養家族生年月日7.Text = "Label1"
        Me.lbl_扶養家族生年月日7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_扶養家族続柄7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.con_扶養7.SetCaptionFormat(Me.lbl_扶養家族続柄7, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Off, GrapeCity.Win.Containers.CaptionOrientation.Top, GrapeCity.Win.Common.TextWrapMode.Single))
        Me.lbl_扶養家族続柄7.Location = New System.Drawing.Point(83, 0)
        Me.lbl_扶養家族続柄7.Name = "lbl_扶養家族続柄7"
        Me.lbl_扶養家族続柄7.Size = New System.Drawing.Size(64, 22)
        Me.lbl_扶養家族続柄7.TabIndex = 7
        Me.lbl_扶養家族続柄7.Text = "Label1"
        Me.lbl_扶養家族続柄7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_扶養家族同居7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.con_扶養7.SetCaptionFormat(Me.lbl_扶養家族同居7, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Off, GrapeCity.Win.Containers.CaptionOrientation.Top, GrapeCity.Win.Common.TextWrapMode.Single))
        Me.con_扶養7.SetCaptionText(Me.lbl_扶養家族同居7, "同居")
        Me.lbl_扶養家族同居7.Location = New System.Drawing.Point(412, 0)
        Me.lbl_扶養家族同居7.Name = "lbl_扶養家族同居7"
        Me.lbl_扶養家族同居7.Size = New System.Drawing.Size(27, 22)
        Me.lbl_扶養家族同居7.TabIndex = 6
        Me.lbl_扶養家族同居7.Text = "Label1"
        Me.lbl_扶養家族同居7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_扶養家族カナ7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.con_扶養7.SetCaptionFormat(Me.lbl_扶養家族カナ7, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Off, GrapeCity.Win.Containers.CaptionOrientation.Top, GrapeCity.Win.Common.TextWrapMode.Single))
        Me.con_扶養7.SetCaptionText(Me.lbl_扶養家族カナ7, "カナ")
        Me.lbl_扶養家族カナ7.Location = New System.Drawing.Point(302, 0)
        Me.lbl_扶養家族カナ7.Name = "lbl_扶養家族カナ7"
        Me.lbl_扶養家族カナ7.Size = New System.Drawing.Size(68, 22)
        Me.lbl_扶養家族カナ7.TabIndex = 5
        Me.lbl_扶養家族カナ7.Text = "Label1"
        Me.lbl_扶養家族カナ7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_扶養家族氏名7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.con_扶養7.SetCaptionFormat(Me.lbl_扶養家族氏名7, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Off, GrapeCity.Win.Containers.CaptionOrientation.Top, GrapeCity.Win.Common.TextWrapMode.Single))
        Me.con_扶養7.SetCaptionText(Me.lbl_扶養家族氏名7, "氏名")
        Me.lbl_扶養家族氏名7.Location = New System.Drawing.Point(189, 0)
        Me.lbl_扶養家族氏名7.Name = "lbl_扶養家族氏名7"
        Me.lbl_扶養家族氏名7.Size = New System.Drawing.Size(68, 22)
        Me.lbl_扶養家族氏名7.TabIndex = 4
        Me.lbl_扶養家族氏名7.Text = "Label1"
        Me.lbl_扶養家族氏名7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(0, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(80, 22)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "扶養家族⑦"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.con_扶養2.Controls.Add(Me.txt_扶養家族MYN2)
        Me.con_扶養2.Controls.Add(Me.lbl_扶養家族障害2)
        Me.con_扶養2.Controls.Add(Me.lbl_扶養家族生年月日2)
        Me.con_扶養2.Controls.Add(Me.lbl_扶養家族続柄2)
        Me.con_扶養2.Controls.Add(Me.lbl_扶養家族同居2)
        Me.con_扶養2.Controls.Add(Me.lbl_扶養家族カナ2)
        Me.con_扶養2.Controls.Add(Me.lbl_扶養家族氏名2)
        Me.con_扶養2.Controls.Add(Me.Label4)
        Me.con_扶養2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.con_扶養2.Location = New System.Drawing.Point(3, 189)
        Me.con_扶養2.Name = "con_扶養2"
        Me.con_扶養2.Size = New System.Drawing.Size(482, 87)
        Me.con_扶養2.TabIndex = 2
        Me.txt_扶養家族MYN2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.con_扶養2.SetCaptionFormat(Me.txt_扶養家族MYN2, New GrapeCity.Win.Containers.CaptionFormat(65, 0, System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.75!), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Off, GrapeCity.Win.Containers.CaptionOrientation.Top, GrapeCity.Win.Common.TextWrapMode.Single))
        Me.con_扶養2.SetCaptionText(Me.txt_扶養家族MYN2, "マイナンバー")
    End Sub

End Class
