Partial Class frmSLY0010_MN扶養
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim CharBoxBorder41 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder42 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder43 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder44 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder45 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder46 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder47 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder48 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder49 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder50 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder51 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Dim CharBoxBorder52 As GrapeCity.Win.Editors.CharBoxBorder = New GrapeCity.Win.Editors.CharBoxBorder()
        Me.con_扶養1.SetCaptionText(Me.lbl_扶養家族生年月日1, "生年月日")
        Me.lbl_扶養家族生年月日1.Location = New System.Drawing.Point(60, 24)
        Me.lbl_扶養家族生年月日1.Name = "lbl_扶養家族生年月日1"
        Me.lbl_扶養家族生年月日1.Size = New System.Drawing.Size(140, 22)
        Me.lbl_扶養家族生年月日1.TabIndex = 7
        Me.lbl_扶養家族生年月日1.Text = "Label1"
        Me.lbl_扶養家族生年月日1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_扶養家族続柄1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.con_扶養1.SetCaptionFormat(Me.lbl_扶養家族続柄1, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Default, GrapeCity.Win.Common.TextWrapMode.Default))
        Me.lbl_扶養家族続柄1.Location = New System.Drawing.Point(83, 0)
        Me.lbl_扶養家族続柄1.Name = "lbl_扶養家族続柄1"
        Me.lbl_扶養家族続柄1.Size = New System.Drawing.Size(64, 22)
        Me.lbl_扶養家族続柄1.TabIndex = 6
        Me.lbl_扶養家族続柄1.Text = "Label1"
        Me.lbl_扶養家族続柄1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_扶養家族同居1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.con_扶養1.SetCaptionFormat(Me.lbl_扶養家族同居1, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Default, GrapeCity.Win.Common.TextWrapMode.Default))
        Me.con_扶養1.SetCaptionText(Me.lbl_扶養家族同居1, "同居")
        Me.lbl_扶養家族同居1.Location = New System.Drawing.Point(412, 0)
        Me.lbl_扶養家族同居1.Name = "lbl_扶養家族同居1"
        Me.lbl_扶養家族同居1.Size = New System.Drawing.Size(27, 22)
        Me.lbl_扶養家族同居1.TabIndex = 5
        Me.lbl_扶養家族同居1.Text = "Label1"
        Me.lbl_扶養家族同居1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_扶養家族カナ1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.con_扶養1.SetCaptionFormat(Me.lbl_扶養家族カナ1, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Default, GrapeCity.Win.Common.TextWrapMode.Default))
        Me.con_扶養1.SetCaptionText(Me.lbl_扶養家族カナ1, "カナ")
        Me.lbl_扶養家族カナ1.Location = New System.Drawing.Point(302, 0)
        Me.lbl_扶養家族カナ1.Name = "lbl_扶養家族カナ1"
        Me.lbl_扶養家族カナ1.Size = New System.Drawing.Size(68, 22)
        Me.lbl_扶養家族カナ1.TabIndex = 4
        Me.lbl_扶養家族カナ1.Text = "Label1"
        Me.lbl_扶養家族カナ1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_扶養家族氏名1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.con_扶養1.SetCaptionFormat(Me.lbl_扶養家族氏名1, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Default, GrapeCity.Win.Common.TextWrapMode.Default))
        Me.con_扶養1.SetCaptionText(Me.lbl_扶養家族氏名1, "氏名")
        Me.lbl_扶養家族氏名1.Location = New System.Drawing.Point(189, 0)
        Me.lbl_扶養家族氏名1.Name = "lbl_扶養家族氏名1"
        Me.lbl_扶養家族氏名1.Size = New System.Drawing.Size(68, 22)
        Me.lbl_扶養家族氏名1.TabIndex = 3
        Me.lbl_扶養家族氏名1.Text = "Label1"
        Me.lbl_扶養家族氏名1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 22)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "扶養家族①"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.GcContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GcContainer3.Location = New System.Drawing.Point(491, 3)
        Me.GcContainer3.Name = "GcContainer3"
        Me.GcContainer3.Size = New System.Drawing.Size(483, 87)
        Me.GcContainer3.TabIndex = 1
        Me.con_配偶者.Controls.Add(Me.txt_配偶者MYN)
        Me.con_配偶者.Controls.Add(Me.lbl_配偶者障害)
        Me.con_配偶者.Controls.Add(Me.lbl_配偶者生年月日)
        Me.con_配偶者.Controls.Add(Me.lbl_配偶者金額)
        Me.con_配偶者.Controls.Add(Me.lbl_配偶者年間)
        Me.con_配偶者.Controls.Add(Me.lbl_配偶者同居)
        Me.con_配偶者.Controls.Add(Me.lbl_配偶者カナ)
        Me.con_配偶者.Controls.Add(Me.Label2)
        Me.con_配偶者.Controls.Add(Me.lbl_配偶者氏名)
        Me.con_配偶者.Dock = System.Windows.Forms.DockStyle.Fill
        Me.con_配偶者.Location = New System.Drawing.Point(3, 3)
        Me.con_配偶者.Name = "con_配偶者"
        Me.con_配偶者.Size = New System.Drawing.Size(482, 87)
        Me.con_配偶者.TabIndex = 0
        Me.txt_配偶者MYN.BackColor = System.Drawing.Color.WhiteSmoke
        Me.con_配偶者.SetCaptionFormat(Me.txt_配偶者MYN, New GrapeCity.Win.Containers.CaptionFormat(65, 0, System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.75!), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Default, GrapeCity.Win.Common.TextWrapMode.Default))
        Me.con_配偶者.SetCaptionText(Me.txt_配偶者MYN, "マイナンバー")
        CharBoxBorder41.Bottom = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder41.Left = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder41.Right = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder41.Top = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder42.Bottom = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder42.Left = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder42.Right = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder42.Top = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder43.Bottom = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder43.Left = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder43.Right = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder43.Top = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder44.Bottom = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder44.Left = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder44.Right = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder44.Top = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder45.Bottom = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder45.Left = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder45.Right = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder45.Top = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder46.Bottom = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder46.Left = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder46.Right = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder46.Top = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder47.Bottom = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder47.Left = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder47.Right = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder47.Top = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder48.Bottom = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder48.Left = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder48.Right = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder48.Top = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder49.Bottom = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder49.Left = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder49.Right = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder49.Top = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder50.Bottom = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder50.Left = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder50.Right = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder50.Top = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder51.Bottom = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder51.Left = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder51.Right = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder51.Top = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder52.Bottom = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder52.Left = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder52.Right = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        CharBoxBorder52.Top = New GrapeCity.Win.Editors.Line(GrapeCity.Win.Editors.LineStyle.Thin, System.Drawing.Color.Black)
        Me.txt_配偶者MYN.CharBoxes.AddRange(New GrapeCity.Win.Editors.CharBox() {New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Default, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder41, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Default, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder42, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Default, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder43, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Default, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder44, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Default, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder45, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Default, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder46, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Default, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder47, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Default, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder48, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Default, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder49, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Default, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder50, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Default, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder51, Nothing, System.Drawing.ContentAlignment.MiddleCenter), New GrapeCity.Win.Editors.InputBox(False, New System.Drawing.Size(30, 30), System.Drawing.Color.White, System.Drawing.Color.Empty, GrapeCity.Win.Editors.CharBoxStyle.Default, New System.Windows.Forms.Padding(0), New System.Windows.Forms.Padding(1), CharBoxBorder52, Nothing, System.Drawing.ContentAlignment.MiddleCenter)})
        Me.txt_配偶者MYN.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.txt_配偶者MYN.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.txt_配偶者MYN.Location = New System.Drawing.Point(70, 47)
        Me.txt_配偶者MYN.Name = "txt_配偶者MYN"
        Me.txt_配偶者MYN.Size = New System.Drawing.Size(361, 40)
        Me.txt_配偶者MYN.TabIndex = 0
        Me.lbl_配偶者障害.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.con_配偶者.SetCaptionFormat(Me.lbl_配偶者障害, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Default, GrapeCity.Win.Common.TextWrapMode.Default))
        Me.con_配偶者.SetCaptionText(Me.lbl_配偶者障害, "障害")
        Me.lbl_配偶者障害.Location = New System.Drawing.Point(416, 24)
        Me.lbl_配偶者障害.Name = "lbl_配偶者障害"
        Me.lbl_配偶者障害.Size = New System.Drawing.Size(50, 22)
        Me.lbl_配偶者障害.TabIndex = 7
        Me.lbl_配偶者障害.Text = "Label1"
        Me.lbl_配偶者障害.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_配偶者生年月日.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.con_配偶者.SetCaptionFormat(Me.lbl_配偶者生年月日, New GrapeCity.Win.Containers.CaptionFormat(55, 0, System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Default, GrapeCity.Win.Common.TextWrapMode.Default))
        Me.con_配偶者.SetCaptionText(Me.lbl_配偶者生年月日, "生年月日")
        Me.lbl_配偶者生年月日.Location = New System.Drawing.Point(60, 24)
        Me.lbl_配偶者生年月日.Name = "lbl_配偶者生年月日"
        Me.lbl_配偶者生年月日.Size = New System.Drawing.Size(140, 22)
        Me.lbl_配偶者生年月日.TabIndex = 6
        Me.lbl_配偶者生年月日.Text = "Label1"
        Me.lbl_配偶者生年月日.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_配偶者金額.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.con_配偶者.SetCaptionFormat(Me.lbl_配偶者金額, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Default, GrapeCity.Win.Common.TextWrapMode.Default))
        Me.con_配偶者.SetCaptionText(Me.lbl_配偶者金額, "金額")
        Me.lbl_配偶者金額.Location = New System.Drawing.Point(324, 24)
        Me.lbl_配偶者金額.Name = "lbl_配偶者金額"
        Me.lbl_配偶者金額.Size = New System.Drawing.Size(50, 22)
        Me.lbl_配偶者金額.TabIndex = 5
        Me.lbl_配偶者金額.Text = "Label1"
        Me.lbl_配偶者金額.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl_配偶者年間.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.con_配偶者.SetCaptionFormat(Me.lbl_配偶者年間, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Default, GrapeCity.Win.Common.TextWrapMode.Default))
        Me.con_配偶者.SetCaptionText(Me.lbl_配偶者年間, "年間")
        Me.lbl_配偶者年間.Location = New System.Drawing.Point(242, 24)
        Me.lbl_配偶者年間.Name = "lbl_配偶者年間"
        Me.lbl_配偶者年間.Size = New System.Drawing.Size(40, 22)
        Me.lbl_配偶者年間.TabIndex = 4
        Me.lbl_配偶者年間.Text = "ああ"
        Me.lbl_配偶者年間.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_配偶者同居.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.con_配偶者.SetCaptionFormat(Me.lbl_配偶者同居, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Default, GrapeCity.Win.Common.TextWrapMode.Default))
        Me.con_配偶者.SetCaptionText(Me.lbl_配偶者同居, "同居")
        Me.lbl_配偶者同居.Location = New System.Drawing.Point(379, 0)
        Me.lbl_配偶者同居.Name = "lbl_配偶者同居"
        Me.lbl_配偶者同居.Size = New System.Drawing.Size(27, 22)
        Me.lbl_配偶者同居.TabIndex = 3
        Me.lbl_配偶者同居.Text = "Label1"
        Me.lbl_配偶者同居.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_配偶者カナ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.con_配偶者.SetCaptionFormat(Me.lbl_配偶者カナ, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Default, GrapeCity.Win.Common.TextWrapMode.Default))
        Me.con_配偶者.SetCaptionText(Me.lbl_配偶者カナ, "カナ")
        Me.lbl_配偶者カナ.Location = New System.Drawing.Point(269, 0)
        Me.lbl_配偶者カナ.Name = "lbl_配偶者カナ"
        Me.lbl_配偶者カナ.Size = New System.Drawing.Size(68, 22)
        Me.lbl_配偶者カナ.TabIndex = 2
        Me.lbl_配偶者カナ.Text = "Label1"
        Me.lbl_配偶者カナ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.BackColor = System.Drawing.Color.Cornsilk
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(111, 22)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "控除対象配偶者"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_配偶者氏名.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.con_配偶者.SetCaptionFormat(Me.lbl_配偶者氏名, New GrapeCity.Win.Containers.CaptionFormat(40, 0, System.Drawing.Color.DarkOrange, System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Center, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Default, GrapeCity.Win.Common.TextWrapMode.Default))
        Me.con_配偶者.SetCaptionText(Me.lbl_配偶者氏名, "氏名")
        Me.lbl_配偶者氏名.Location = New System.Drawing.Point(156, 0)
        Me.lbl_配偶者氏名.Name = "lbl_配偶者氏名"
        Me.lbl_配偶者氏名.Size = New System.Drawing.Size(68, 22)
        Me.lbl_配偶者氏名.TabIndex = 0
        Me.lbl_配偶者氏名.Text = "Label1"
        Me.lbl_配偶者氏名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.BackColor = System.Drawing.Color.RoyalBlue
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(0, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(250, 37)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = " 扶養家族のマイナンバー入力"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 661)
        Me.Controls.Add(Me.GcContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSLY0010_MN扶養"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "扶養家族のマイナンバー入力"
        Me.GcContainer1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.con_扶養5.ResumeLayout(False)
        CType(Me.txt_扶養家族MYN5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.con_扶養10.ResumeLayout(False)
        CType(Me.txt_扶養家族MYN10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.con_扶養9.ResumeLayout(False)
        CType(Me.txt_扶養家族MYN9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.con_扶養4.ResumeLayout(False)
        CType(Me.txt_扶養家族MYN4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.con_扶養8.ResumeLayout(False)
        CType(Me.txt_扶養家族MYN8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.con_扶養3.ResumeLayout(False)
        CType(Me.txt_扶養家族MYN3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.con_扶養7.ResumeLayout(False)
        CType(Me.txt_扶養家族MYN7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.con_扶養2.ResumeLayout(False)
        CType(Me.txt_扶養家族MYN2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.con_扶養6.ResumeLayout(False)
        CType(Me.txt_扶養家族MYN6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.con_扶養1.ResumeLayout(False)
        CType(Me.txt_扶養家族MYN1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.con_配偶者.ResumeLayout(False)
        CType(Me.txt_配偶者MYN, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
