Partial Class frmSLY0010_MN扶養
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()

        Dim CharBoxBorder1 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder2 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder3 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder4 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder49 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder50 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder51 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder52 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder53 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder54 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder55 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder56 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder97 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder98 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder99 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder100 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder101 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder102 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder103 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder104 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder105 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder106 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder107 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder108 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder157 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder158 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder159 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder160 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder161 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder162 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder163 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder164 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder165 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder166 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder167 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder168 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        CharBoxBorder1.Bottom = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder1.Left = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder1.Right = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder1.Top = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder2.Bottom = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder2.Left = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder2.Right = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder2.Top = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder3.Bottom = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder3.Left = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder3.Right = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder3.Top = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder4.Bottom = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder4.Left = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder4.Right = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder4.Top = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder49.Bottom = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder49.Left = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder49.Right = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder49.Top = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder50.Bottom = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder50.Left = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder50.Right = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder50.Top = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder51.Bottom = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder51.Left = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder51.Right = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder51.Top = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder52.Bottom = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder52.Left = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder52.Right = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder52.Top = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder53.Bottom = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder53.Left = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder53.Right = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder53.Top = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder54.Bottom = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder54.Left = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder54.Right = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder54.Top = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder55.Bottom = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder55.Left = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder55.Right = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder55.Top = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder56.Bottom = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder56.Left = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder56.Right = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder56.Top = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        '
        'txt_扶養家族MYN2
        '
        Me.txt_扶養家族MYN2.CharBoxes.AddRange(New GrapeCity.Win.Editors.CharBox() {New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Default, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder1, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Default, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder2, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Default, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder3, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Default, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder4, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Default, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder49, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Default, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder50, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Default, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder51, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Default, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder52, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Default, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder53, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Default, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder54, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Default, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder55, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Default, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder56, Nothing, System.Drawing.ContentAlignment.MiddleCenter)})
        Me.txt_扶養家族MYN2.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.txt_扶養家族MYN2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.txt_扶養家族MYN2.Location = New System.Drawing.Point(70, 47)
        Me.txt_扶養家族MYN2.Name = "txt_扶養家族MYN2"
        Me.txt_扶養家族MYN2.Size = New System.Drawing.Size(361, 40)
        Me.txt_扶養家族MYN2.TabIndex = 0
        '
        'lbl_扶養家族障害2
        '
        Me.lbl_扶養家族障害2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.con_扶養2.SetCaptionFormat(Me.lbl_扶養家族障害2, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Default, GrapeCity.Win.Containers.CaptionOrientation.Default, GrapeCity.Win.Common.TextWrapMode.Default))
        Me.con_扶養2.SetCaptionText(Me.lbl_扶養家族障害2, "障害")
        Me.lbl_扶養家族障害2.Location = New System.Drawing.Point(242, 24)
        Me.lbl_扶養家族障害2.Name = "lbl_扶養家族障害2"
        Me.lbl_扶養家族障害2.Size = New System.Drawing.Size(50, 22)
        Me.lbl_扶養家族障害2.TabIndex = 9
        Me.lbl_扶養家族障害2.Text = "Label1"
        Me.lbl_扶養家族障害2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_扶養家族生年月日2
        '
        Me.lbl_扶養家族生年月日2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.con_扶養2.SetCaptionFormat(Me.lbl_扶養家族生年月日2, New GrapeCity.Win.Containers.CaptionFormat(55, 0, System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Default, GrapeCity.Win.Containers.CaptionOrientation.Default, GrapeCity.Win.Common.TextWrapMode.Default))
        Me.con_扶養2.SetCaptionText(Me.lbl_扶養家族生年月日2, "生年月日")
        Me.lbl_扶養家族生年月日2.Location = New System.Drawing.Point(60, 24)
        Me.lbl_扶養家族生年月日2.Name = "lbl_扶養家族生年月日2"
        Me.lbl_扶養家族生年月日2.Size = New System.Drawing.Size(140, 22)
        Me.lbl_扶養家族生年月日2.TabIndex = 8
        Me.lbl_扶養家族生年月日2.Text = "Label1"
        Me.lbl_扶養家族生年月日2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_扶養家族続柄2
        '
        Me.lbl_扶養家族続柄2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.con_扶養2.SetCaptionFormat(Me.lbl_扶養家族続柄2, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Default, GrapeCity.Win.Containers.CaptionOrientation.Default, GrapeCity.Win.Common.TextWrapMode.Default))
        Me.lbl_扶養家族続柄2.Location = New System.Drawing.Point(83, 0)
        Me.lbl_扶養家族続柄2.Name = "lbl_扶養家族続柄2"
        Me.lbl_扶養家族続柄2.Size = New System.Drawing.Size(64, 22)
        Me.lbl_扶養家族続柄2.TabIndex = 7
        Me.lbl_扶養家族続柄2.Text = "Label1"
        Me.lbl_扶養家族続柄2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_扶養家族同居2
        '
        Me.lbl_扶養家族同居2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.con_扶養2.SetCaptionFormat(Me.lbl_扶養家族同居2, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Default, GrapeCity.Win.Containers.CaptionOrientation.Default, GrapeCity.Win.Common.TextWrapMode.Default))
        Me.con_扶養2.SetCaptionText(Me.lbl_扶養家族同居2, "同居")
        Me.lbl_扶養家族同居2.Location = New System.Drawing.Point(412, 0)
        Me.lbl_扶養家族同居2.Name = "lbl_扶養家族同居2"
        Me.lbl_扶養家族同居2.Size = New System.Drawing.Size(27, 22)
        Me.lbl_扶養家族同居2.TabIndex = 6
        Me.lbl_扶養家族同居2.Text = "Label1"
        Me.lbl_扶養家族同居2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_扶養家族カナ2
        '
        Me.lbl_扶養家族カナ2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.con_扶養2.SetCaptionFormat(Me.lbl_扶養家族カナ2, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Default, GrapeCity.Win.Containers.CaptionOrientation.Default, GrapeCity.Win.Common.TextWrapMode.Default))
        Me.con_扶養2.SetCaptionText(Me.lbl_扶養家族カナ2, "カナ")
        Me.lbl_扶養家族カナ2.Location = New System.Drawing.Point(302, 0)
        Me.lbl_扶養家族カナ2.Name = "lbl_扶養家族カナ2"
        Me.lbl_扶養家族カナ2.Size = New System.Drawing.Size(68, 22)
        Me.lbl_扶養家族カナ2.TabIndex = 5
        Me.lbl_扶養家族カナ2.Text = "Label1"
        Me.lbl_扶養家族カナ2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_扶養家族氏名2
        '
        Me.lbl_扶養家族氏名2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.con_扶養2.SetCaptionFormat(Me.lbl_扶養家族氏名2, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Default, GrapeCity.Win.Containers.CaptionOrientation.Default, GrapeCity.Win.Common.TextWrapMode.Default))
        Me.con_扶養2.SetCaptionText(Me.lbl_扶養家族氏名2, "氏名")
        Me.lbl_扶養家族氏名2.Location = New System.Drawing.Point(189, 0)
        Me.lbl_扶養家族氏名2.Name = "lbl_扶養家族氏名2"
        Me.lbl_扶養家族氏名2.Size = New System.Drawing.Size(68, 22)
        Me.lbl_扶養家族氏名2.TabIndex = 4
        Me.lbl_扶養家族氏名2.Text = "Label1"
        Me.lbl_扶養家族氏名2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(0, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 22)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "扶養家族②"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'con_扶養6
        '
        Me.con_扶養6.Controls.Add(Me.txt_扶養家族MYN6)
        Me.con_扶養6.Controls.Add(Me.lbl_扶養家族障害6)
        Me.con_扶養6.Controls.Add(Me.lbl_扶養家族生年月日6)
        Me.con_扶養6.Controls.Add(Me.lbl_扶養家族続柄6)
        Me.con_扶養6.Controls.Add(Me.lbl_扶養家族同居6)
        Me.con_扶養6.Controls.Add(Me.lbl_扶養家族カナ6)
        Me.con_扶養6.Controls.Add(Me.lbl_扶養家族氏名6)
        Me.con_扶養6.Controls.Add(Me.Label7)
        Me.con_扶養6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.con_扶養6.Location = New System.Drawing.Point(491, 96)
        Me.con_扶養6.Name = "con_扶養6"
        Me.con_扶養6.Size = New System.Drawing.Size(483, 87)
        Me.con_扶養6.TabIndex = 6
        '
        'txt_扶養家族MYN6
        '
        Me.txt_扶養家族MYN6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.con_扶養6.SetCaptionFormat(Me.txt_扶養家族MYN6, New GrapeCity.Win.Containers.CaptionFormat(65, 0, System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.75!), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Default, GrapeCity.Win.Containers.CaptionOrientation.Default, GrapeCity.Win.Common.TextWrapMode.Default))
        Me.con_扶養6.SetCaptionText(Me.txt_扶養家族MYN6, "マイナンバー")
        CharBoxBorder97.Bottom = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder97.Left = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder97.Right = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder97.Top = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder98.Bottom = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder98.Left = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder98.Right = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder98.Top = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder99.Bottom = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder99.Left = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder99.Right = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder99.Top = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder100.Bottom = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder100.Left = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder100.Right = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder100.Top = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder101.Bottom = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder101.Left = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder101.Right = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder101.Top = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder102.Bottom = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder102.Left = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder102.Right = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder102.Top = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder103.Bottom = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder103.Left = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder103.Right = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder103.Top = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder104.Bottom = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder104.Left = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder104.Right = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder104.Top = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder105.Bottom = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder105.Left = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder105.Right = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder105.Top = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder106.Bottom = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder106.Left = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder106.Right = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder106.Top = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder107.Bottom = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder107.Left = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder107.Right = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder107.Top = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder108.Bottom = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder108.Left = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder108.Right = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder108.Top = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        '
        'txt_扶養家族MYN6
        '
        Me.txt_扶養家族MYN6.CharBoxes.AddRange(New GrapeCity.Win.Editors.CharBox() {New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Default, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder97, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Default, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder98, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Default, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder99, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Default, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder100, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Default, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder101, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Default, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder102, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Default, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder103, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Default, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder104, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Default, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder105, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Default, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder106, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Default, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder107, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Default, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder108, Nothing, System.Drawing.ContentAlignment.MiddleCenter)})
        Me.txt_扶養家族MYN6.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.txt_扶養家族MYN6.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.txt_扶養家族MYN6.Location = New System.Drawing.Point(70, 47)
        Me.txt_扶養家族MYN6.Name = "txt_扶養家族MYN6"
        Me.txt_扶養家族MYN6.Size = New System.Drawing.Size(361, 40)
        Me.txt_扶養家族MYN6.TabIndex = 0
        '
        'lbl_扶養家族障害6
        '
        Me.lbl_扶養家族障害6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.con_扶養6.SetCaptionFormat(Me.lbl_扶養家族障害6, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Default, GrapeCity.Win.Containers.CaptionOrientation.Default, GrapeCity.Win.Common.TextWrapMode.Default))
        Me.con_扶養6.SetCaptionText(Me.lbl_扶養家族障害6, "障害")
        Me.lbl_扶養家族障害6.Location = New System.Drawing.Point(242, 24)
        Me.lbl_扶養家族障害6.Name = "lbl_扶養家族障害6"
        Me.lbl_扶養家族障害6.Size = New System.Drawing.Size(50, 22)
        Me.lbl_扶養家族障害6.TabIndex = 9
        Me.lbl_扶養家族障害6.Text = "Label1"
        Me.lbl_扶養家族障害6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_扶養家族生年月日6
        '
        Me.lbl_扶養家族生年月日6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.con_扶養6.SetCaptionFormat(Me.lbl_扶養家族生年月日6, New GrapeCity.Win.Containers.CaptionFormat(55, 0, System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Default, GrapeCity.Win.Containers.CaptionOrientation.Default, GrapeCity.Win.Common.TextWrapMode.Default))
        Me.con_扶養6.SetCaptionText(Me.lbl_扶養家族生年月日6, "生年月日")
        Me.lbl_扶養家族生年月日6.Location = New System.Drawing.Point(60, 24)
        Me.lbl_扶養家族生年月日6.Name = "lbl_扶養家族生年月日6"
        Me.lbl_扶養家族生年月日6.Size = New System.Drawing.Size(140, 22)
        Me.lbl_扶養家族生年月日6.TabIndex = 8
        Me.lbl_扶養家族生年月日6.Text = "Label1"
        Me.lbl_扶養家族生年月日6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_扶養家族続柄6
        '
        Me.lbl_扶養家族続柄6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.con_扶養6.SetCaptionFormat(Me.lbl_扶養家族続柄6, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Default, GrapeCity.Win.Containers.CaptionOrientation.Default, GrapeCity.Win.Common.TextWrapMode.Default))
        Me.lbl_扶養家族続柄6.Location = New System.Drawing.Point(83, 0)
        Me.lbl_扶養家族続柄6.Name = "lbl_扶養家族続柄6"
        Me.lbl_扶養家族続柄6.Size = New System.Drawing.Size(64, 22)
        Me.lbl_扶養家族続柄6.TabIndex = 7
        Me.lbl_扶養家族続柄6.Text = "Label1"
        Me.lbl_扶養家族続柄6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_扶養家族同居6
        '
        Me.lbl_扶養家族同居6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.con_扶養6.SetCaptionFormat(Me.lbl_扶養家族同居6, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Default, GrapeCity.Win.Containers.CaptionOrientation.Default, GrapeCity.Win.Common.TextWrapMode.Default))
        Me.con_扶養6.SetCaptionText(Me.lbl_扶養家族同居6, "同居")
        Me.lbl_扶養家族同居6.Location = New System.Drawing.Point(412, 0)
        Me.lbl_扶養家族同居6.Name = "lbl_扶養家族同居6"
        Me.lbl_扶養家族同居6.Size = New System.Drawing.Size(27, 22)
        Me.lbl_扶養家族同居6.TabIndex = 6
        Me.lbl_扶養家族同居6.Text = "Label1"
        Me.lbl_扶養家族同居6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_扶養家族カナ6
        '
        Me.lbl_扶養家族カナ6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.con_扶養6.SetCaptionFormat(Me.lbl_扶養家族カナ6, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Default, GrapeCity.Win.Containers.CaptionOrientation.Default, GrapeCity.Win.Common.TextWrapMode.Default))
        Me.con_扶養6.SetCaptionText(Me.lbl_扶養家族カナ6, "カナ")
        Me.lbl_扶養家族カナ6.Location = New System.Drawing.Point(302, 0)
        Me.lbl_扶養家族カナ6.Name = "lbl_扶養家族カナ6"
        Me.lbl_扶養家族カナ6.Size = New System.Drawing.Size(68, 22)
        Me.lbl_扶養家族カナ6.TabIndex = 5
        Me.lbl_扶養家族カナ6.Text = "Label1"
        Me.lbl_扶養家族カナ6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_扶養家族氏名6
        '
        Me.lbl_扶養家族氏名6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.con_扶養6.SetCaptionFormat(Me.lbl_扶養家族氏名6, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Default, GrapeCity.Win.Containers.CaptionOrientation.Default, GrapeCity.Win.Common.TextWrapMode.Default))
        Me.con_扶養6.SetCaptionText(Me.lbl_扶養家族氏名6, "氏名")
        Me.lbl_扶養家族氏名6.Location = New System.Drawing.Point(189, 0)
        Me.lbl_扶養家族氏名6.Name = "lbl_扶養家族氏名6"
        Me.lbl_扶養家族氏名6.Size = New System.Drawing.Size(68, 22)
        Me.lbl_扶養家族氏名6.TabIndex = 4
        Me.lbl_扶養家族氏名6.Text = "Label1"
        Me.lbl_扶養家族氏名6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(0, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(80, 22)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "扶養家族⑥"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'con_扶養1
        '
        Me.con_扶養1.Controls.Add(Me.txt_扶養家族MYN1)
        Me.con_扶養1.Controls.Add(Me.lbl_扶養家族障害1)
        Me.con_扶養1.Controls.Add(Me.lbl_扶養家族生年月日1)
        Me.con_扶養1.Controls.Add(Me.lbl_扶養家族続柄1)
        Me.con_扶養1.Controls.Add(Me.lbl_扶養家族同居1)
        Me.con_扶養1.Controls.Add(Me.lbl_扶養家族カナ1)
        Me.con_扶養1.Controls.Add(Me.lbl_扶養家族氏名1)
        Me.con_扶養1.Controls.Add(Me.Label1)
        Me.con_扶養1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.con_扶養1.Location = New System.Drawing.Point(3, 96)
        Me.con_扶養1.Name = "con_扶養1"
        Me.con_扶養1.Size = New System.Drawing.Size(482, 87)
        Me.con_扶養1.TabIndex = 1
        '
        'txt_扶養家族MYN1
        '
        Me.txt_扶養家族MYN1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.con_扶養1.SetCaptionFormat(Me.txt_扶養家族MYN1, New GrapeCity.Win.Containers.CaptionFormat(65, 0, System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.75!), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Default, GrapeCity.Win.Containers.CaptionOrientation.Default, GrapeCity.Win.Common.TextWrapMode.Default))
        Me.con_扶養1.SetCaptionText(Me.txt_扶養家族MYN1, "マイナンバー")
        CharBoxBorder157.Bottom = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder157.Left = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder157.Right = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder157.Top = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder158.Bottom = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder158.Left = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder158.Right = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder158.Top = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder159.Bottom = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder159.Left = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder159.Right = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder159.Top = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder160.Bottom = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder160.Left = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder160.Right = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder160.Top = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder161.Bottom = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder161.Left = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder161.Right = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder161.Top = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder162.Bottom = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder162.Left = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder162.Right = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder162.Top = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder163.Bottom = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder163.Left = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder163.Right = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder163.Top = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder164.Bottom = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder164.Left = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder164.Right = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder164.Top = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder165.Bottom = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder165.Left = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder165.Right = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder165.Top = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder166.Bottom = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder166.Left = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder166.Right = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder166.Top = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder167.Bottom = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder167.Left = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder167.Right = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder167.Top = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder168.Bottom = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder168.Left = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder168.Right = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        CharBoxBorder168.Top = New GrapeCity.Win.Editors.Line(CType(6, GrapeCity.Win.Editors.LineStyle), System.Drawing.Color.Black)
        '
        'txt_扶養家族MYN1
        '
        Me.txt_扶養家族MYN1.CharBoxes.AddRange(New GrapeCity.Win.Editors.CharBox() {New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Default, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder157, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Default, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder158, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Default, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder159, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Default, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder160, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Default, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder161, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Default, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder162, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Default, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder163, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Default, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder164, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Default, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder165, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Default, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder166, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Default, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder167, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Default, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder168, Nothing, System.Drawing.ContentAlignment.MiddleCenter)})
        Me.txt_扶養家族MYN1.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.txt_扶養家族MYN1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.txt_扶養家族MYN1.Location = New System.Drawing.Point(70, 47)
        Me.txt_扶養家族MYN1.Name = "txt_扶養家族MYN1"
        Me.txt_扶養家族MYN1.Size = New System.Drawing.Size(361, 40)
        Me.txt_扶養家族MYN1.TabIndex = 0
        '
        'lbl_扶養家族障害1
        '
        Me.lbl_扶養家族障害1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.con_扶養1.SetCaptionFormat(Me.lbl_扶養家族障害1, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Default, GrapeCity.Win.Containers.CaptionOrientation.Default, GrapeCity.Win.Common.TextWrapMode.Default))
        Me.con_扶養1.SetCaptionText(Me.lbl_扶養家族障害1, "障害")
        Me.lbl_扶養家族障害1.Location = New System.Drawing.Point(242, 24)
        Me.lbl_扶養家族障害1.Name = "lbl_扶養家族障害1"
        Me.lbl_扶養家族障害1.Size = New System.Drawing.Size(50, 22)
        Me.lbl_扶養家族障害1.TabIndex = 8
        Me.lbl_扶養家族障害1.Text = "Label1"
        Me.lbl_扶養家族障害1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_扶養家族生年月日1
        '
        Me.lbl_扶養家族生年月日1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.con_扶養1.SetCaptionFormat(Me.lbl_扶養家族生年月日1, New GrapeCity.Win.Containers.CaptionFormat(55, 0, System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.Default, GrapeCity.Win.Containers.CaptionOrientation.Default, GrapeCity.Win.Common.TextWrapMode.Default))
    End Sub

End Class
