Partial Public Class rptSLY0600_年末調整印刷2018
    Inherits GrapeCity.ActiveReports.SectionReport

    Private Sub InitializeComponentPart13()
        Me.Label149.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label149.Text = "旧個人年金  保険料の金額"
        Me.Label149.Top = 3.137795!
        Me.Label149.Width = 0.484252!
        '
        'Label150
        '
        Me.Label150.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label150.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label150.Height = 0.2527559!
        Me.Label150.HyperLink = Nothing
        Me.Label150.Left = 3.553544!
        Me.Label150.Name = "Label150"
        Me.Label150.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 4.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label150.Text = "新個人年金    保険料の金額"
        Me.Label150.Top = 3.137795!
        Me.Label150.Width = 0.4401575!
        '
        'Label151
        '
        Me.Label151.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label151.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label151.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label151.Height = 0.3149607!
        Me.Label151.HyperLink = Nothing
        Me.Label151.Left = 4.474017!
        Me.Label151.Name = "Label151"
        Me.Label151.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 4pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label151.Text = "区　分"
        Me.Label151.Top = 5.669685!
        Me.Label151.Width = 0.1338582!
        '
        'Label152
        '
        Me.Label152.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label152.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label152.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label152.Height = 0.3149607!
        Me.Label152.HyperLink = Nothing
        Me.Label152.Left = 4.474017!
        Me.Label152.Name = "Label152"
        Me.Label152.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 4pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label152.Text = "区　分"
        Me.Label152.Top = 5.220078!
        Me.Label152.Width = 0.1338582!
        '
        'Label153
        '
        Me.Label153.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Dot
        Me.Label153.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label153.Height = 0.1181104!
        Me.Label153.HyperLink = Nothing
        Me.Label153.Left = 0.6051182!
        Me.Label153.Name = "Label153"
        Me.Label153.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 4pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label153.Text = "（フリガナ）"
        Me.Label153.Top = 3.897638!
        Me.Label153.Width = 0.3307089!
        '
        'Label154
        '
        Me.Label154.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label154.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label154.Height = 0.1968506!
        Me.Label154.HyperLink = Nothing
        Me.Label154.Left = 0.6051182!
        Me.Label154.Name = "Label154"
        Me.Label154.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 4pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label154.Text = "氏名"
        Me.Label154.Top = 5.337795!
        Me.Label154.Width = 0.3307089!
        '
        'Label155
        '
        Me.Label155.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label155.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label155.Height = 0.1968506!
        Me.Label155.HyperLink = Nothing
        Me.Label155.Left = 0.6051182!
        Me.Label155.Name = "Label155"
        Me.Label155.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 4pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label155.Text = "氏名"
        Me.Label155.Top = 4.897638!
        Me.Label155.Width = 0.3307089!
        '
        'Label156
        '
        Me.Label156.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label156.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label156.Height = 0.1968506!
        Me.Label156.HyperLink = Nothing
        Me.Label156.Left = 2.884253!
        Me.Label156.Name = "Label156"
        Me.Label156.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 4pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label156.Text = "氏名"
        Me.Label156.Top = 5.338189!
        Me.Label156.Width = 0.3744095!
        '
        'Label157
        '
        Me.Label157.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label157.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label157.Height = 0.1968506!
        Me.Label157.HyperLink = Nothing
        Me.Label157.Left = 2.884253!
        Me.Label157.Name = "Label157"
        Me.Label157.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 4pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label157.Text = "氏名"
        Me.Label157.Top = 4.89803!
        Me.Label157.Width = 0.3744095!
        '
        'Label158
        '
        Me.Label158.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label158.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label158.Height = 0.1968506!
        Me.Label158.HyperLink = Nothing
        Me.Label158.Left = 2.884253!
        Me.Label158.Name = "Label158"
        Me.Label158.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 4pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label158.Text = "氏名"
        Me.Label158.Top = 4.457872!
        Me.Label158.Width = 0.3744095!
        '
        'Label159
        '
        Me.Label159.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label159.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label159.Height = 0.1968506!
        Me.Label159.HyperLink = Nothing
        Me.Label159.Left = 2.884253!
        Me.Label159.Name = "Label159"
        Me.Label159.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 4pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label159.Text = "氏名"
        Me.Label159.Top = 5.787402!
        Me.Label159.Width = 0.3744095!
        '
        'Label160
        '
        Me.Label160.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label160.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label160.Height = 0.1968506!
        Me.Label160.HyperLink = Nothing
        Me.Label160.Left = 0.6051182!
        Me.Label160.Name = "Label160"
        Me.Label160.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 4pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label160.Text = "氏名"
        Me.Label160.Top = 5.780315!
        Me.Label160.Width = 0.3307089!
        '
        'Label161
        '
        Me.Label161.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label161.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label161.Height = 0.1968506!
        Me.Label161.HyperLink = Nothing
        Me.Label161.Left = 0.6051182!
        Me.Label161.Name = "Label161"
        Me.Label161.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 4pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label161.Text = "氏名"
        Me.Label161.Top = 4.015749!
        Me.Label161.Width = 0.3307089!
        '
        'line_法人番号
        '
        Me.line_法人番号.Height = 0.1917319!
        Me.line_法人番号.Left = 0.4299215!
        Me.line_法人番号.LineWeight = 1.0!
        Me.line_法人番号.Name = "line_法人番号"
        Me.line_法人番号.Top = 6.732284!
        Me.line_法人番号.Visible = False
        Me.line_法人番号.Width = 4.887403!
        Me.line_法人番号.X1 = 0.4299215!
        Me.line_法人番号.X2 = 5.317324!
        Me.line_法人番号.Y1 = 6.924016!
        Me.line_法人番号.Y2 = 6.732284!
        '
        'Line_配偶者番号
        '
        Me.Line_配偶者番号.Height = 0.1181102!
        Me.Line_配偶者番号.Left = 0.6051182!
        Me.Line_配偶者番号.LineWeight = 1.0!
        Me.Line_配偶者番号.Name = "Line_配偶者番号"
        Me.Line_配偶者番号.Top = 4.212599!
        Me.Line_配偶者番号.Visible = False
        Me.Line_配偶者番号.Width = 1.924804!
        Me.Line_配偶者番号.X1 = 0.6051182!
        Me.Line_配偶者番号.X2 = 2.529922!
        Me.Line_配偶者番号.Y1 = 4.330709!
        Me.Line_配偶者番号.Y2 = 4.212599!
        '
        'Line_家族番号1
        '
        Me.Line_家族番号1.Height = 0.1181111!
        Me.Line_家族番号1.Left = 0.6051182!
        Me.Line_家族番号1.LineWeight = 1.0!
        Me.Line_家族番号1.Name = "Line_家族番号1"
        Me.Line_家族番号1.Top = 4.645669!
        Me.Line_家族番号1.Visible = False
        Me.Line_家族番号1.Width = 1.924804!
        Me.Line_家族番号1.X1 = 0.6051182!
        Me.Line_家族番号1.X2 = 2.529922!
        Me.Line_家族番号1.Y1 = 4.76378!
        Me.Line_家族番号1.Y2 = 4.645669!
        '
        'Line_家族番号2
        '
        Me.Line_家族番号2.Height = 0.1181097!
        Me.Line_家族番号2.Left = 0.6051182!
        Me.Line_家族番号2.LineWeight = 1.0!
        Me.Line_家族番号2.Name = "Line_家族番号2"
        Me.Line_家族番号2.Top = 5.078741!
        Me.Line_家族番号2.Visible = False
        Me.Line_家族番号2.Width = 1.924804!
        Me.Line_家族番号2.X1 = 0.6051182!
        Me.Line_家族番号2.X2 = 2.529922!
        Me.Line_家族番号2.Y1 = 5.196851!
        Me.Line_家族番号2.Y2 = 5.078741!
        '
        'Line_家族番号3
        '
        Me.Line_家族番号3.Height = 0.1181102!
        Me.Line_家族番号3.Left = 0.6051182!
        Me.Line_家族番号3.LineWeight = 1.0!
        Me.Line_家族番号3.Name = "Line_家族番号3"
        Me.Line_家族番号3.Top = 5.534646!
        Me.Line_家族番号3.Visible = False
        Me.Line_家族番号3.Width = 1.924804!
        Me.Line_家族番号3.X1 = 0.6051182!
        Me.Line_家族番号3.X2 = 2.529922!
        Me.Line_家族番号3.Y1 = 5.652756!
        Me.Line_家族番号3.Y2 = 5.534646!
        '
        'Line_家族番号4
        '
        Me.Line_家族番号4.Height = 0.1181097!
        Me.Line_家族番号4.Left = 0.6051182!
        Me.Line_家族番号4.LineWeight = 1.0!
        Me.Line_家族番号4.Name = "Line_家族番号4"
        Me.Line_家族番号4.Top = 5.977166!
        Me.Line_家族番号4.Visible = False
        Me.Line_家族番号4.Width = 1.924804!
        Me.Line_家族番号4.X1 = 0.6051182!
        Me.Line_家族番号4.X2 = 2.529922!
        Me.Line_家族番号4.Y1 = 6.095276!
        Me.Line_家族番号4.Y2 = 5.977166!
        '
        'lbl_備考給与2
        '
        Me.lbl_備考給与2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_備考給与2.Height = 0.1062992!
        Me.lbl_備考給与2.HyperLink = Nothing
        Me.lbl_備考給与2.Left = 4.87008!
        Me.lbl_備考給与2.Name = "lbl_備考給与2"
        Me.lbl_備考給与2.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 3pt; text-align: left; vertical-align: middle; ddo-char-set: 1"
        Me.lbl_備考給与2.Text = "5人目以降の16歳未満の扶養親族の個人番号"
        Me.lbl_備考給与2.Top = 5.220078!
        Me.lbl_備考給与2.Width = 0.4472448!
        '
        'lbl_個人番号_16未満4
        '
        Me.lbl_個人番号_16未満4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_個人番号_16未満4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_個人番号_16未満4.Height = 0.1251969!
        Me.lbl_個人番号_16未満4.HyperLink = Nothing
        Me.lbl_個人番号_16未満4.Left = 2.885434!
        Me.lbl_個人番号_16未満4.Name = "lbl_個人番号_16未満4"
        Me.lbl_個人番号_16未満4.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.lbl_個人番号_16未満4.Text = "個人番号"
        Me.lbl_個人番号_16未満4.Top = 5.985827!
        Me.lbl_個人番号_16未満4.Width = 0.3744095!
        '
        'txt_16未満MYN4_1
        '
        Me.txt_16未満MYN4_1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN4_1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN4_1.Height = 0.125!
        Me.txt_16未満MYN4_1.Left = 3.259843!
        Me.txt_16未満MYN4_1.Name = "txt_16未満MYN4_1"
        Me.txt_16未満MYN4_1.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txt_16未満MYN4_1.Text = "9"
        Me.txt_16未満MYN4_1.Top = 5.986024!
        Me.txt_16未満MYN4_1.Width = 0.1338583!
        '
        'txt_16未満MYN4_3
        '
        Me.txt_16未満MYN4_3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN4_3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN4_3.Height = 0.125!
        Me.txt_16未満MYN4_3.Left = 3.527559!
        Me.txt_16未満MYN4_3.Name = "txt_16未満MYN4_3"
        Me.txt_16未満MYN4_3.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txt_16未満MYN4_3.Text = "9"
        Me.txt_16未満MYN4_3.Top = 5.986024!
        Me.txt_16未満MYN4_3.Width = 0.1338583!
        '
        'txt_16未満MYN4_4
        '
        Me.txt_16未満MYN4_4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN4_4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN4_4.Height = 0.125!
        Me.txt_16未満MYN4_4.Left = 3.661416!
        Me.txt_16未満MYN4_4.Name = "txt_16未満MYN4_4"
        Me.txt_16未満MYN4_4.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txt_16未満MYN4_4.Text = "9"
        Me.txt_16未満MYN4_4.Top = 5.986024!
        Me.txt_16未満MYN4_4.Width = 0.1338583!
        '
        'txt_16未満MYN4_5
        '
        Me.txt_16未満MYN4_5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN4_5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN4_5.Height = 0.125!
        Me.txt_16未満MYN4_5.Left = 3.795276!
        Me.txt_16未満MYN4_5.Name = "txt_16未満MYN4_5"
        Me.txt_16未満MYN4_5.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txt_16未満MYN4_5.Text = "9"
        Me.txt_16未満MYN4_5.Top = 5.986024!
        Me.txt_16未満MYN4_5.Width = 0.1338583!
        '
        'txt_16未満MYN4_6
        '
        Me.txt_16未満MYN4_6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN4_6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN4_6.Height = 0.125!
        Me.txt_16未満MYN4_6.Left = 3.929134!
        Me.txt_16未満MYN4_6.Name = "txt_16未満MYN4_6"
        Me.txt_16未満MYN4_6.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txt_16未満MYN4_6.Text = "9"
        Me.txt_16未満MYN4_6.Top = 5.986024!
        Me.txt_16未満MYN4_6.Width = 0.1338583!
        '
        'txt_16未満MYN4_7
        '
        Me.txt_16未満MYN4_7.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN4_7.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN4_7.Height = 0.125!
        Me.txt_16未満MYN4_7.Left = 4.062992!
        Me.txt_16未満MYN4_7.Name = "txt_16未満MYN4_7"
        Me.txt_16未満MYN4_7.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txt_16未満MYN4_7.Text = "9"
        Me.txt_16未満MYN4_7.Top = 5.986024!
        Me.txt_16未満MYN4_7.Width = 0.1338583!
        '
        'txt_16未満MYN4_8
        '
        Me.txt_16未満MYN4_8.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN4_8.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN4_8.Height = 0.125!
        Me.txt_16未満MYN4_8.Left = 4.196852!
        Me.txt_16未満MYN4_8.Name = "txt_16未満MYN4_8"
        Me.txt_16未満MYN4_8.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txt_16未満MYN4_8.Text = "9"
        Me.txt_16未満MYN4_8.Top = 5.986024!
        Me.txt_16未満MYN4_8.Width = 0.1338583!
        '
        'txt_16未満MYN4_9
        '
        Me.txt_16未満MYN4_9.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN4_9.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN4_9.Height = 0.125!
        Me.txt_16未満MYN4_9.Left = 4.330709!
        Me.txt_16未満MYN4_9.Name = "txt_16未満MYN4_9"
        Me.txt_16未満MYN4_9.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txt_16未満MYN4_9.Text = "9"
        Me.txt_16未満MYN4_9.Top = 5.986024!
        Me.txt_16未満MYN4_9.Width = 0.1338583!
        '
        'txt_16未満MYN4_10
        '
        Me.txt_16未満MYN4_10.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN4_10.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN4_10.Height = 0.125!
        Me.txt_16未満MYN4_10.Left = 4.464568!
        Me.txt_16未満MYN4_10.Name = "txt_16未満MYN4_10"
        Me.txt_16未満MYN4_10.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txt_16未満MYN4_10.Text = "9"
        Me.txt_16未満MYN4_10.Top = 5.986024!
        Me.txt_16未満MYN4_10.Width = 0.1338583!
        '
        'txt_16未満MYN4_2
        '
        Me.txt_16未満MYN4_2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN4_2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN4_2.Height = 0.125!
        Me.txt_16未満MYN4_2.Left = 3.393701!
        Me.txt_16未満MYN4_2.Name = "txt_16未満MYN4_2"
        Me.txt_16未満MYN4_2.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txt_16未満MYN4_2.Text = "9"
        Me.txt_16未満MYN4_2.Top = 5.986024!
        Me.txt_16未満MYN4_2.Width = 0.1338583!
        '
        'txt_16未満MYN4_11
        '
        Me.txt_16未満MYN4_11.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN4_11.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN4_11.Height = 0.125!
        Me.txt_16未満MYN4_11.Left = 4.598428!
        Me.txt_16未満MYN4_11.Name = "txt_16未満MYN4_11"
        Me.txt_16未満MYN4_11.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txt_16未満MYN4_11.Text = "9"
        Me.txt_16未満MYN4_11.Top = 5.986024!
        Me.txt_16未満MYN4_11.Width = 0.1338583!
        '
        'txt_16未満MYN4_12
        '
        Me.txt_16未満MYN4_12.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN4_12.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN4_12.Height = 0.125!
        Me.txt_16未満MYN4_12.Left = 4.732285!
        Me.txt_16未満MYN4_12.Name = "txt_16未満MYN4_12"
        Me.txt_16未満MYN4_12.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txt_16未満MYN4_12.Text = "9"
        Me.txt_16未満MYN4_12.Top = 5.986024!
        Me.txt_16未満MYN4_12.Width = 0.1338583!
        '
        'lbl_個人番号_16未満3
        '
        Me.lbl_個人番号_16未満3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_個人番号_16未満3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_個人番号_16未満3.Height = 0.1251969!
        Me.lbl_個人番号_16未満3.HyperLink = Nothing
        Me.lbl_個人番号_16未満3.Left = 2.885433!
        Me.lbl_個人番号_16未満3.Name = "lbl_個人番号_16未満3"
        Me.lbl_個人番号_16未満3.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.lbl_個人番号_16未満3.Text = "個人番号"
        Me.lbl_個人番号_16未満3.Top = 5.534055!
        Me.lbl_個人番号_16未満3.Width = 0.3744095!
        '
        'txt_16未満MYN3_1
        '
        Me.txt_16未満MYN3_1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN3_1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN3_1.Height = 0.125!
        Me.txt_16未満MYN3_1.Left = 3.259843!
        Me.txt_16未満MYN3_1.Name = "txt_16未満MYN3_1"
        Me.txt_16未満MYN3_1.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txt_16未満MYN3_1.Text = "9"
        Me.txt_16未満MYN3_1.Top = 5.534252!
        Me.txt_16未満MYN3_1.Width = 0.1338583!
        '
        'txt_16未満MYN3_3
        '
        Me.txt_16未満MYN3_3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN3_3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN3_3.Height = 0.125!
        Me.txt_16未満MYN3_3.Left = 3.527559!
        Me.txt_16未満MYN3_3.Name = "txt_16未満MYN3_3"
        Me.txt_16未満MYN3_3.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txt_16未満MYN3_3.Text = "9"
        Me.txt_16未満MYN3_3.Top = 5.534252!
        Me.txt_16未満MYN3_3.Width = 0.1338583!
        '
        'txt_16未満MYN3_4
        '
        Me.txt_16未満MYN3_4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN3_4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN3_4.Height = 0.125!
        Me.txt_16未満MYN3_4.Left = 3.661416!
        Me.txt_16未満MYN3_4.Name = "txt_16未満MYN3_4"
        Me.txt_16未満MYN3_4.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txt_16未満MYN3_4.Text = "9"
        Me.txt_16未満MYN3_4.Top = 5.534252!
        Me.txt_16未満MYN3_4.Width = 0.1338583!
        '
        'txt_16未満MYN3_5
        '
        Me.txt_16未満MYN3_5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN3_5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN3_5.Height = 0.125!
        Me.txt_16未満MYN3_5.Left = 3.795276!
        Me.txt_16未満MYN3_5.Name = "txt_16未満MYN3_5"
        Me.txt_16未満MYN3_5.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txt_16未満MYN3_5.Text = "9"
        Me.txt_16未満MYN3_5.Top = 5.534252!
        Me.txt_16未満MYN3_5.Width = 0.1338583!
        '
        'txt_16未満MYN3_6
        '
        Me.txt_16未満MYN3_6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN3_6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN3_6.Height = 0.125!
        Me.txt_16未満MYN3_6.Left = 3.929134!
        Me.txt_16未満MYN3_6.Name = "txt_16未満MYN3_6"
        Me.txt_16未満MYN3_6.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txt_16未満MYN3_6.Text = "9"
        Me.txt_16未満MYN3_6.Top = 5.534252!
        Me.txt_16未満MYN3_6.Width = 0.1338583!
        '
        'txt_16未満MYN3_7
        '
        Me.txt_16未満MYN3_7.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN3_7.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN3_7.Height = 0.125!
        Me.txt_16未満MYN3_7.Left = 4.062992!
        Me.txt_16未満MYN3_7.Name = "txt_16未満MYN3_7"
        Me.txt_16未満MYN3_7.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txt_16未満MYN3_7.Text = "9"
        Me.txt_16未満MYN3_7.Top = 5.534252!
        Me.txt_16未満MYN3_7.Width = 0.1338583!
        '
        'txt_16未満MYN3_8
        '
        Me.txt_16未満MYN3_8.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN3_8.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN3_8.Height = 0.125!
        Me.txt_16未満MYN3_8.Left = 4.196849!
        Me.txt_16未満MYN3_8.Name = "txt_16未満MYN3_8"
        Me.txt_16未満MYN3_8.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txt_16未満MYN3_8.Text = "9"
        Me.txt_16未満MYN3_8.Top = 5.534252!
        Me.txt_16未満MYN3_8.Width = 0.1338583!
        '
        'txt_16未満MYN3_9
        '
        Me.txt_16未満MYN3_9.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN3_9.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN3_9.Height = 0.125!
        Me.txt_16未満MYN3_9.Left = 4.330707!
        Me.txt_16未満MYN3_9.Name = "txt_16未満MYN3_9"
        Me.txt_16未満MYN3_9.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txt_16未満MYN3_9.Text = "9"
        Me.txt_16未満MYN3_9.Top = 5.534252!
        Me.txt_16未満MYN3_9.Width = 0.1338583!
        '
        'txt_16未満MYN3_10
        '
        Me.txt_16未満MYN3_10.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN3_10.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN3_10.Height = 0.125!
        Me.txt_16未満MYN3_10.Left = 4.464565!
        Me.txt_16未満MYN3_10.Name = "txt_16未満MYN3_10"
        Me.txt_16未満MYN3_10.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txt_16未満MYN3_10.Text = "9"
        Me.txt_16未満MYN3_10.Top = 5.534252!
        Me.txt_16未満MYN3_10.Width = 0.1338583!
        '
        'txt_16未満MYN3_2
        '
        Me.txt_16未満MYN3_2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN3_2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN3_2.Height = 0.125!
        Me.txt_16未満MYN3_2.Left = 3.393701!
        Me.txt_16未満MYN3_2.Name = "txt_16未満MYN3_2"
        Me.txt_16未満MYN3_2.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txt_16未満MYN3_2.Text = "9"
        Me.txt_16未満MYN3_2.Top = 5.534252!
        Me.txt_16未満MYN3_2.Width = 0.1338583!
        '
        'txt_16未満MYN3_11
        '
        Me.txt_16未満MYN3_11.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN3_11.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN3_11.Height = 0.125!
        Me.txt_16未満MYN3_11.Left = 4.598425!
        Me.txt_16未満MYN3_11.Name = "txt_16未満MYN3_11"
        Me.txt_16未満MYN3_11.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txt_16未満MYN3_11.Text = "9"
        Me.txt_16未満MYN3_11.Top = 5.534252!
        Me.txt_16未満MYN3_11.Width = 0.1338583!
        '
        'txt_16未満MYN3_12
        '
        Me.txt_16未満MYN3_12.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN3_12.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN3_12.Height = 0.125!
        Me.txt_16未満MYN3_12.Left = 4.732284!
        Me.txt_16未満MYN3_12.Name = "txt_16未満MYN3_12"
        Me.txt_16未満MYN3_12.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txt_16未満MYN3_12.Text = "9"
        Me.txt_16未満MYN3_12.Top = 5.534252!
        Me.txt_16未満MYN3_12.Width = 0.1338583!
        '
        'lbl_個人番号_16未満2
        '
        Me.lbl_個人番号_16未満2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_個人番号_16未満2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_個人番号_16未満2.Height = 0.1251969!
        Me.lbl_個人番号_16未満2.HyperLink = Nothing
        Me.lbl_個人番号_16未満2.Left = 2.885434!
        Me.lbl_個人番号_16未満2.Name = "lbl_個人番号_16未満2"
        Me.lbl_個人番号_16未満2.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.lbl_個人番号_16未満2.Text = "個人番号"
        Me.lbl_個人番号_16未満2.Top = 5.094882!
        Me.lbl_個人番号_16未満2.Width = 0.3744095!
        '
        'txt_16未満MYN2_1
        '
        Me.txt_16未満MYN2_1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN2_1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN2_1.Height = 0.125!
        Me.txt_16未満MYN2_1.Left = 3.259843!
        Me.txt_16未満MYN2_1.Name = "txt_16未満MYN2_1"
        Me.txt_16未満MYN2_1.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txt_16未満MYN2_1.Text = "9"
        Me.txt_16未満MYN2_1.Top = 5.095079!
        Me.txt_16未満MYN2_1.Width = 0.1338583!
        '
        'txt_16未満MYN2_3
        '
        Me.txt_16未満MYN2_3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN2_3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN2_3.Height = 0.125!
        Me.txt_16未満MYN2_3.Left = 3.527559!
        Me.txt_16未満MYN2_3.Name = "txt_16未満MYN2_3"
        Me.txt_16未満MYN2_3.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txt_16未満MYN2_3.Text = "9"
        Me.txt_16未満MYN2_3.Top = 5.095079!
        Me.txt_16未満MYN2_3.Width = 0.1338583!
        '
        'txt_16未満MYN2_4
        '
        Me.txt_16未満MYN2_4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN2_4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN2_4.Height = 0.125!
        Me.txt_16未満MYN2_4.Left = 3.661416!
        Me.txt_16未満MYN2_4.Name = "txt_16未満MYN2_4"
        Me.txt_16未満MYN2_4.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txt_16未満MYN2_4.Text = "9"
        Me.txt_16未満MYN2_4.Top = 5.095079!
        Me.txt_16未満MYN2_4.Width = 0.1338583!
        '
        'txt_16未満MYN2_5
        '
        Me.txt_16未満MYN2_5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN2_5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN2_5.Height = 0.125!
        Me.txt_16未満MYN2_5.Left = 3.795276!
        Me.txt_16未満MYN2_5.Name = "txt_16未満MYN2_5"
        Me.txt_16未満MYN2_5.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txt_16未満MYN2_5.Text = "9"
        Me.txt_16未満MYN2_5.Top = 5.095079!
        Me.txt_16未満MYN2_5.Width = 0.1338583!
        '
        'txt_16未満MYN2_6
        '
        Me.txt_16未満MYN2_6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN2_6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN2_6.Height = 0.125!
        Me.txt_16未満MYN2_6.Left = 3.929134!
        Me.txt_16未満MYN2_6.Name = "txt_16未満MYN2_6"
        Me.txt_16未満MYN2_6.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txt_16未満MYN2_6.Text = "9"
        Me.txt_16未満MYN2_6.Top = 5.095079!
        Me.txt_16未満MYN2_6.Width = 0.1338583!
        '
        'txt_16未満MYN2_7
        '
        Me.txt_16未満MYN2_7.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN2_7.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN2_7.Height = 0.125!
        Me.txt_16未満MYN2_7.Left = 4.062992!
        Me.txt_16未満MYN2_7.Name = "txt_16未満MYN2_7"
        Me.txt_16未満MYN2_7.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txt_16未満MYN2_7.Text = "9"
        Me.txt_16未満MYN2_7.Top = 5.095079!
        Me.txt_16未満MYN2_7.Width = 0.1338583!
        '
        'txt_16未満MYN2_8
        '
        Me.txt_16未満MYN2_8.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN2_8.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN2_8.Height = 0.125!
        Me.txt_16未満MYN2_8.Left = 4.196852!
        Me.txt_16未満MYN2_8.Name = "txt_16未満MYN2_8"
        Me.txt_16未満MYN2_8.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txt_16未満MYN2_8.Text = "9"
        Me.txt_16未満MYN2_8.Top = 5.095079!
        Me.txt_16未満MYN2_8.Width = 0.1338583!
        '
        'txt_16未満MYN2_9
        '
        Me.txt_16未満MYN2_9.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN2_9.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN2_9.Height = 0.125!
        Me.txt_16未満MYN2_9.Left = 4.330709!
        Me.txt_16未満MYN2_9.Name = "txt_16未満MYN2_9"
        Me.txt_16未満MYN2_9.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txt_16未満MYN2_9.Text = "9"
        Me.txt_16未満MYN2_9.Top = 5.095079!
        Me.txt_16未満MYN2_9.Width = 0.1338583!
        '
        'txt_16未満MYN2_10
        '
        Me.txt_16未満MYN2_10.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN2_10.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN2_10.Height = 0.125!
        Me.txt_16未満MYN2_10.Left = 4.464568!
        Me.txt_16未満MYN2_10.Name = "txt_16未満MYN2_10"
        Me.txt_16未満MYN2_10.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txt_16未満MYN2_10.Text = "9"
        Me.txt_16未満MYN2_10.Top = 5.095079!
        Me.txt_16未満MYN2_10.Width = 0.1338583!
        '
        'txt_16未満MYN2_2
        '
        Me.txt_16未満MYN2_2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN2_2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN2_2.Height = 0.125!
        Me.txt_16未満MYN2_2.Left = 3.393701!
        Me.txt_16未満MYN2_2.Name = "txt_16未満MYN2_2"
        Me.txt_16未満MYN2_2.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txt_16未満MYN2_2.Text = "9"
        Me.txt_16未満MYN2_2.Top = 5.095079!
        Me.txt_16未満MYN2_2.Width = 0.1338583!
        '
        'txt_16未満MYN2_11
        '
        Me.txt_16未満MYN2_11.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    End Sub

End Class
