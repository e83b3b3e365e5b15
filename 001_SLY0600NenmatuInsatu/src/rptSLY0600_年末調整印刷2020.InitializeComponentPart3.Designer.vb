Partial Public Class rptSLY0600_年末調整印刷2020
    Inherits GrapeCity.ActiveReports.SectionReport

    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptSLY0600_年末調整印刷2020))
        Me.Label113.HyperLink = Nothing
        Me.Label113.Left = 2.889371!
        Me.Label113.Name = "Label113"
        Me.Label113.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5pt; text-align: center; verti" &
    "cal-align: middle; ddo-char-set: 1"
        Me.Label113.Text = ""
        Me.Label113.Top = 4.654722!
        Me.Label113.Width = 1.980709!
        '
        'txt_16未満MYN1_12
        '
        Me.txt_16未満MYN1_12.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN1_12.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN1_12.Height = 0.1251969!
        Me.txt_16未満MYN1_12.Left = 4.732285!
        Me.txt_16未満MYN1_12.Name = "txt_16未満MYN1_12"
        Me.txt_16未満MYN1_12.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: mi" &
    "ddle; ddo-char-set: 1"
        Me.txt_16未満MYN1_12.Text = "9"
        Me.txt_16未満MYN1_12.Top = 4.654134!
        Me.txt_16未満MYN1_12.Width = 0.1338583!
        '
        'txt_16未満MYN1_11
        '
        Me.txt_16未満MYN1_11.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN1_11.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN1_11.Height = 0.1251969!
        Me.txt_16未満MYN1_11.Left = 4.598428!
        Me.txt_16未満MYN1_11.Name = "txt_16未満MYN1_11"
        Me.txt_16未満MYN1_11.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: mi" &
    "ddle; ddo-char-set: 1"
        Me.txt_16未満MYN1_11.Text = "9"
        Me.txt_16未満MYN1_11.Top = 4.654134!
        Me.txt_16未満MYN1_11.Width = 0.1338583!
        '
        'txt_16未満MYN1_10
        '
        Me.txt_16未満MYN1_10.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN1_10.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN1_10.Height = 0.1251969!
        Me.txt_16未満MYN1_10.Left = 4.474017!
        Me.txt_16未満MYN1_10.Name = "txt_16未満MYN1_10"
        Me.txt_16未満MYN1_10.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: mi" &
    "ddle; ddo-char-set: 1"
        Me.txt_16未満MYN1_10.Text = "9"
        Me.txt_16未満MYN1_10.Top = 4.654134!
        Me.txt_16未満MYN1_10.Width = 0.1338583!
        '
        'txt_16未満MYN1_9
        '
        Me.txt_16未満MYN1_9.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN1_9.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN1_9.Height = 0.1251969!
        Me.txt_16未満MYN1_9.Left = 4.330709!
        Me.txt_16未満MYN1_9.Name = "txt_16未満MYN1_9"
        Me.txt_16未満MYN1_9.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: mi" &
    "ddle; ddo-char-set: 1"
        Me.txt_16未満MYN1_9.Text = "9"
        Me.txt_16未満MYN1_9.Top = 4.654134!
        Me.txt_16未満MYN1_9.Width = 0.1338583!
        '
        'txt_16未満MYN1_8
        '
        Me.txt_16未満MYN1_8.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN1_8.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN1_8.Height = 0.1251969!
        Me.txt_16未満MYN1_8.Left = 4.196852!
        Me.txt_16未満MYN1_8.Name = "txt_16未満MYN1_8"
        Me.txt_16未満MYN1_8.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: mi" &
    "ddle; ddo-char-set: 1"
        Me.txt_16未満MYN1_8.Text = "9"
        Me.txt_16未満MYN1_8.Top = 4.654134!
        Me.txt_16未満MYN1_8.Width = 0.1338583!
        '
        'txt_16未満MYN1_7
        '
        Me.txt_16未満MYN1_7.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN1_7.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN1_7.Height = 0.1251969!
        Me.txt_16未満MYN1_7.Left = 4.062992!
        Me.txt_16未満MYN1_7.Name = "txt_16未満MYN1_7"
        Me.txt_16未満MYN1_7.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: mi" &
    "ddle; ddo-char-set: 1"
        Me.txt_16未満MYN1_7.Text = "9"
        Me.txt_16未満MYN1_7.Top = 4.654134!
        Me.txt_16未満MYN1_7.Width = 0.1338583!
        '
        'txt_16未満MYN1_6
        '
        Me.txt_16未満MYN1_6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN1_6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN1_6.Height = 0.1251969!
        Me.txt_16未満MYN1_6.Left = 3.929134!
        Me.txt_16未満MYN1_6.Name = "txt_16未満MYN1_6"
        Me.txt_16未満MYN1_6.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: mi" &
    "ddle; ddo-char-set: 1"
        Me.txt_16未満MYN1_6.Text = "9"
        Me.txt_16未満MYN1_6.Top = 4.654134!
        Me.txt_16未満MYN1_6.Width = 0.1338583!
        '
        'txt_16未満MYN1_5
        '
        Me.txt_16未満MYN1_5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN1_5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN1_5.Height = 0.1251969!
        Me.txt_16未満MYN1_5.Left = 3.795276!
        Me.txt_16未満MYN1_5.Name = "txt_16未満MYN1_5"
        Me.txt_16未満MYN1_5.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: mi" &
    "ddle; ddo-char-set: 1"
        Me.txt_16未満MYN1_5.Text = "9"
        Me.txt_16未満MYN1_5.Top = 4.654134!
        Me.txt_16未満MYN1_5.Width = 0.1338583!
        '
        'txt_16未満MYN1_4
        '
        Me.txt_16未満MYN1_4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN1_4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN1_4.Height = 0.1251969!
        Me.txt_16未満MYN1_4.Left = 3.661416!
        Me.txt_16未満MYN1_4.Name = "txt_16未満MYN1_4"
        Me.txt_16未満MYN1_4.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: mi" &
    "ddle; ddo-char-set: 1"
        Me.txt_16未満MYN1_4.Text = "9"
        Me.txt_16未満MYN1_4.Top = 4.654134!
        Me.txt_16未満MYN1_4.Width = 0.1338583!
        '
        'txt_16未満MYN1_3
        '
        Me.txt_16未満MYN1_3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN1_3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN1_3.Height = 0.1251969!
        Me.txt_16未満MYN1_3.Left = 3.527559!
        Me.txt_16未満MYN1_3.Name = "txt_16未満MYN1_3"
        Me.txt_16未満MYN1_3.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: mi" &
    "ddle; ddo-char-set: 1"
        Me.txt_16未満MYN1_3.Text = "9"
        Me.txt_16未満MYN1_3.Top = 4.654134!
        Me.txt_16未満MYN1_3.Width = 0.1338583!
        '
        'txt_16未満MYN1_2
        '
        Me.txt_16未満MYN1_2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN1_2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN1_2.Height = 0.1251969!
        Me.txt_16未満MYN1_2.Left = 3.393701!
        Me.txt_16未満MYN1_2.Name = "txt_16未満MYN1_2"
        Me.txt_16未満MYN1_2.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: mi" &
    "ddle; ddo-char-set: 1"
        Me.txt_16未満MYN1_2.Text = "9"
        Me.txt_16未満MYN1_2.Top = 4.654134!
        Me.txt_16未満MYN1_2.Width = 0.1338583!
        '
        'txt_16未満MYN1_1
        '
        Me.txt_16未満MYN1_1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN1_1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN1_1.Height = 0.1251969!
        Me.txt_16未満MYN1_1.Left = 3.259843!
        Me.txt_16未満MYN1_1.Name = "txt_16未満MYN1_1"
        Me.txt_16未満MYN1_1.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: mi" &
    "ddle; ddo-char-set: 1"
        Me.txt_16未満MYN1_1.Text = "9"
        Me.txt_16未満MYN1_1.Top = 4.654134!
        Me.txt_16未満MYN1_1.Width = 0.1338583!
        '
        'lbl_個人番号_16未満1
        '
        Me.lbl_個人番号_16未満1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_個人番号_16未満1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_個人番号_16未満1.Height = 0.1251969!
        Me.lbl_個人番号_16未満1.HyperLink = Nothing
        Me.lbl_個人番号_16未満1.Left = 2.885434!
        Me.lbl_個人番号_16未満1.Name = "lbl_個人番号_16未満1"
        Me.lbl_個人番号_16未満1.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5pt; text-align: center; vertica" &
    "l-align: middle; ddo-char-set: 1"
        Me.lbl_個人番号_16未満1.Text = "個人番号"
        Me.lbl_個人番号_16未満1.Top = 4.654134!
        Me.lbl_個人番号_16未満1.Width = 0.3744095!
        '
        'lbl_個人番号_16未満4
        '
        Me.lbl_個人番号_16未満4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_個人番号_16未満4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_個人番号_16未満4.Height = 0.1251969!
        Me.lbl_個人番号_16未満4.HyperLink = Nothing
        Me.lbl_個人番号_16未満4.Left = 2.885434!
        Me.lbl_個人番号_16未満4.Name = "lbl_個人番号_16未満4"
        Me.lbl_個人番号_16未満4.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5pt; text-align: center; vertica" &
    "l-align: middle; ddo-char-set: 1"
        Me.lbl_個人番号_16未満4.Text = "個人番号"
        Me.lbl_個人番号_16未満4.Top = 5.984252!
        Me.lbl_個人番号_16未満4.Width = 0.3744095!
        '
        'txt_16未満MYN3_1
        '
        Me.txt_16未満MYN3_1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN3_1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN3_1.Height = 0.125!
        Me.txt_16未満MYN3_1.Left = 3.259843!
        Me.txt_16未満MYN3_1.Name = "txt_16未満MYN3_1"
        Me.txt_16未満MYN3_1.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: mi" &
    "ddle; ddo-char-set: 1"
        Me.txt_16未満MYN3_1.Text = "9"
        Me.txt_16未満MYN3_1.Top = 5.534252!
        Me.txt_16未満MYN3_1.Width = 0.1338583!
        '
        'lbl_個人番号_16未満3
        '
        Me.lbl_個人番号_16未満3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_個人番号_16未満3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_個人番号_16未満3.Height = 0.1251969!
        Me.lbl_個人番号_16未満3.HyperLink = Nothing
        Me.lbl_個人番号_16未満3.Left = 2.885433!
        Me.lbl_個人番号_16未満3.Name = "lbl_個人番号_16未満3"
        Me.lbl_個人番号_16未満3.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5pt; text-align: center; vertica" &
    "l-align: middle; ddo-char-set: 1"
        Me.lbl_個人番号_16未満3.Text = "個人番号"
        Me.lbl_個人番号_16未満3.Top = 5.534055!
        Me.lbl_個人番号_16未満3.Width = 0.3744095!
        '
        'txt_16未満MYN2_1
        '
        Me.txt_16未満MYN2_1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN2_1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN2_1.Height = 0.125!
        Me.txt_16未満MYN2_1.Left = 3.259843!
        Me.txt_16未満MYN2_1.Name = "txt_16未満MYN2_1"
        Me.txt_16未満MYN2_1.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: mi" &
    "ddle; ddo-char-set: 1"
        Me.txt_16未満MYN2_1.Text = "9"
        Me.txt_16未満MYN2_1.Top = 5.095079!
        Me.txt_16未満MYN2_1.Width = 0.1338583!
        '
        'lbl_個人番号_16未満2
        '
        Me.lbl_個人番号_16未満2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_個人番号_16未満2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_個人番号_16未満2.Height = 0.1251969!
        Me.lbl_個人番号_16未満2.HyperLink = Nothing
        Me.lbl_個人番号_16未満2.Left = 2.885434!
        Me.lbl_個人番号_16未満2.Name = "lbl_個人番号_16未満2"
        Me.lbl_個人番号_16未満2.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5pt; text-align: center; vertica" &
    "l-align: middle; ddo-char-set: 1"
        Me.lbl_個人番号_16未満2.Text = "個人番号"
        Me.lbl_個人番号_16未満2.Top = 5.094882!
        Me.lbl_個人番号_16未満2.Width = 0.3744095!
        '
        'shp_給与支払年度
        '
        Me.shp_給与支払年度.Height = 0.1968504!
        Me.shp_給与支払年度.Left = 0!
        Me.shp_給与支払年度.Name = "shp_給与支払年度"
        Me.shp_給与支払年度.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.shp_給与支払年度.Style = GrapeCity.ActiveReports.SectionReportModel.ShapeType.Ellipse
        Me.shp_給与支払年度.Top = 0.2082677!
        Me.shp_給与支払年度.Width = 0.1968504!
        '
        'txt_備考
        '
        Me.txt_備考.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_備考.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_備考.Height = 0.8803148!
        Me.txt_備考.Left = 4.87008!
        Me.txt_備考.Name = "txt_備考"
        Me.txt_備考.OutputFormat = resources.GetString("txt_備考.OutputFormat")
        Me.txt_備考.Style = "font-family: ＭＳ Ｐ明朝; font-size: 3.75pt; text-align: left; vertical-align: top; " &
    "ddo-char-set: 128"
        Me.txt_備考.Text = "99999"
        Me.txt_備考.Top = 4.339764!
        Me.txt_備考.Width = 0.4472448!
        '
        'Label1
        '
        Me.Label1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Height = 0.1437008!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 3.191339!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 7pt; text-align: left; vertical-a" &
    "lign: top; ddo-char-set: 1"
        Me.Label1.Text = "(受給者番号)"
        Me.Label1.Top = 0.25!
        Me.Label1.Width = 2.125984!
        '
        'txt_l_新個人年金保険料
        '
        Me.txt_l_新個人年金保険料.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_新個人年金保険料.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_新個人年金保険料.DataField = "年金保険料"
        Me.txt_l_新個人年金保険料.Height = 0.2527559!
        Me.txt_l_新個人年金保険料.Left = 4.002362!
        Me.txt_l_新個人年金保険料.Name = "txt_l_新個人年金保険料"
        Me.txt_l_新個人年金保険料.OutputFormat = resources.GetString("txt_l_新個人年金保険料.OutputFormat")
        Me.txt_l_新個人年金保険料.ShrinkToFit = True
        Me.txt_l_新個人年金保険料.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.75pt; text-align: right; vertical-align: bo" &
    "ttom; white-space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap" &
    "-mode: nowrap"
        Me.txt_l_新個人年金保険料.Text = Nothing
        Me.txt_l_新個人年金保険料.Top = 3.137795!
        Me.txt_l_新個人年金保険料.Width = 0.4874016!
        '
        'lbl_個人年金保険料円
        '
        Me.lbl_個人年金保険料円.Height = 0.125!
        Me.lbl_個人年金保険料円.HyperLink = Nothing
        Me.lbl_個人年金保険料円.Left = 4.334646!
        Me.lbl_個人年金保険料円.Name = "lbl_個人年金保険料円"
        Me.lbl_個人年金保険料円.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; verti" &
    "cal-align: top; ddo-char-set: 128"
        Me.lbl_個人年金保険料円.Text = "円"
        Me.lbl_個人年金保険料円.Top = 3.149606!
        Me.lbl_個人年金保険料円.Width = 0.125!
        '
        'txt_配偶者所得
        '
        Me.txt_配偶者所得.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_配偶者所得.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_配偶者所得.Height = 0.4417325!
        Me.txt_配偶者所得.Left = 3.002363!
        Me.txt_配偶者所得.Name = "txt_配偶者所得"
        Me.txt_配偶者所得.OutputFormat = resources.GetString("txt_配偶者所得.OutputFormat")
        Me.txt_配偶者所得.ShrinkToFit = True
        Me.txt_配偶者所得.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.75pt; text-align: right; vertical-align: bot" &
    "tom; white-space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-m" &
    "ode: nowrap"
        Me.txt_配偶者所得.Text = "99999"
        Me.txt_配偶者所得.Top = 3.896063!
        Me.txt_配偶者所得.Width = 0.5527558!
        '
        'txt_l_旧個人年金保険料
        '
        Me.txt_l_旧個人年金保険料.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_旧個人年金保険料.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_旧個人年金保険料.DataField = "年金保険料2"
        Me.txt_l_旧個人年金保険料.Height = 0.2527559!
        Me.txt_l_旧個人年金保険料.Left = 4.931497!
        Me.txt_l_旧個人年金保険料.Name = "txt_l_旧個人年金保険料"
        Me.txt_l_旧個人年金保険料.OutputFormat = resources.GetString("txt_l_旧個人年金保険料.OutputFormat")
        Me.txt_l_旧個人年金保険料.ShrinkToFit = True
        Me.txt_l_旧個人年金保険料.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.75pt; text-align: right; vertical-align: bo" &
    "ttom; white-space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap" &
    "-mode: nowrap"
        Me.txt_l_旧個人年金保険料.Text = Nothing
        Me.txt_l_旧個人年金保険料.Top = 3.137795!
        Me.txt_l_旧個人年金保険料.Width = 0.3858275!
        '
        'txt_非居住者親族数
        '
        Me.txt_非居住者親族数.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_非居住者親族数.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_非居住者親族数.Height = 0.375!
        Me.txt_非居住者親族数.Left = 4.884252!
        Me.txt_非居住者親族数.Name = "txt_非居住者親族数"
        Me.txt_非居住者親族数.OutputFormat = resources.GetString("txt_非居住者親族数.OutputFormat")
        Me.txt_非居住者親族数.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: bot" &
    "tom; ddo-char-set: 128"
        Me.txt_非居住者親族数.Text = Nothing
        Me.txt_非居住者親族数.Top = 1.833858!
        Me.txt_非居住者親族数.Width = 0.4330711!
        '
        'lbl_支給2
        '
        Me.lbl_支給2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_支給2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_支給2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_支給2.Height = 0.6917315!
        Me.lbl_支給2.HyperLink = Nothing
        Me.lbl_支給2.Left = 0.2299216!
        Me.lbl_支給2.Name = "lbl_支給2"
        Me.lbl_支給2.Style = "color: Blue; font-size: 8.25pt; text-align: center; vertical-align: middle; ddo-c" &
    "har-set: 128"
        Me.lbl_支給2.Text = ""
        Me.lbl_支給2.Top = 6.732284!
        Me.lbl_支給2.Width = 0.1875!
        '
        'txt_l_旧長期損害保険料
        '
        Me.txt_l_旧長期損害保険料.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_旧長期損害保険料.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_旧長期損害保険料.DataField = "旧長期損害保険料"
        Me.txt_l_旧長期損害保険料.Height = 0.2440945!
        Me.txt_l_旧長期損害保険料.Left = 4.931497!
        Me.txt_l_旧長期損害保険料.Name = "txt_l_旧長期損害保険料"
        Me.txt_l_旧長期損害保険料.OutputFormat = resources.GetString("txt_l_旧長期損害保険料.OutputFormat")
        Me.txt_l_旧長期損害保険料.ShrinkToFit = True
        Me.txt_l_旧長期損害保険料.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.75pt; text-align: right; vertical-align: bo" &
    "ttom; white-space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap" &
    "-mode: nowrap"
        Me.txt_l_旧長期損害保険料.Text = "99999"
        Me.txt_l_旧長期損害保険料.Top = 3.896063!
        Me.txt_l_旧長期損害保険料.Width = 0.3858275!
        '
        'txt_l_旧生命保険料金額
        '
        Me.txt_l_旧生命保険料金額.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_旧生命保険料金額.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_旧生命保険料金額.DataField = "生命保険料2"
        Me.txt_l_旧生命保険料金額.Height = 0.2527559!
        Me.txt_l_旧生命保険料金額.Left = 2.098425!
        Me.txt_l_旧生命保険料金額.Name = "txt_l_旧生命保険料金額"
        Me.txt_l_旧生命保険料金額.OutputFormat = resources.GetString("txt_l_旧生命保険料金額.OutputFormat")
        Me.txt_l_旧生命保険料金額.ShrinkToFit = True
        Me.txt_l_旧生命保険料金額.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.75pt; text-align: right; vertical-align: bo" &
    "ttom; white-space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap" &
    "-mode: nowrap"
        Me.txt_l_旧生命保険料金額.Text = Nothing
        Me.txt_l_旧生命保険料金額.Top = 3.137795!
        Me.txt_l_旧生命保険料金額.Width = 0.492126!
        '
        'Label49
        '
        Me.Label49.Height = 0.125!
        Me.Label49.HyperLink = Nothing
        Me.Label49.Left = 5.167717!
        Me.Label49.Name = "Label49"
        Me.Label49.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertica" &
    "l-align: top; ddo-char-set: 128"
        Me.Label49.Text = "円"
        Me.Label49.Top = 3.140945!
        Me.Label49.Width = 0.125!
        '
        'Label29
        '
        Me.Label29.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label29.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label29.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label29.Height = 0.375!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 0.2301183!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5pt; text-align: left; vertical-" &
    "align: middle; ddo-char-set: 1"
        Me.Label29.Text = "(源泉)控除対象配偶者" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " の 有 無 等"
        Me.Label29.Top = 1.458957!
        Me.Label29.Width = 0.7250002!
        '
        'TextBox5
        '
        Me.TextBox5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox5.DataField = "氏名"
        Me.TextBox5.Height = 0.1875!
        Me.TextBox5.Left = 3.388189!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "font-family: ＭＳ Ｐ明朝; vertical-align: bottom; ddo-char-set: 1"
        Me.TextBox5.Text = "TextBox1"
        Me.TextBox5.Top = 0.8338584!
        Me.TextBox5.Width = 1.929134!
        '
        'TextBox2
        '
        Me.TextBox2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.CanGrow = False
        Me.TextBox2.DataField = "住所"
        Me.TextBox2.Height = 0.7712599!
        Me.TextBox2.Left = 0.7302169!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.OutputFormat = resources.GetString("TextBox2.OutputFormat")
        Me.TextBox2.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: center; vertical-align: middle;" &
    " ddo-char-set: 128"
        Me.TextBox2.Text = Nothing
        Me.TextBox2.Top = 0.25!
        Me.TextBox2.Width = 2.463485!
        '
        'lbl_r217
        '
        Me.lbl_r217.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r217.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r217.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r217.Height = 0.3125!
        Me.lbl_r217.HyperLink = Nothing
        Me.lbl_r217.Left = 5.917717!
        Me.lbl_r217.Name = "lbl_r217"
        Me.lbl_r217.Style = "color: Black; font-size: 5pt; text-align: center; vertical-align: middle; ddo-cha" &
    "r-set: 1"
        Me.lbl_r217.Text = ""
        Me.lbl_r217.Top = 2.5625!
        Me.lbl_r217.Width = 0.25!
        '
        'txt_l_電話
        '
        Me.txt_l_電話.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_電話.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_電話.Height = 0.25!
        Me.txt_l_電話.Left = 3.854922!
        Me.txt_l_電話.Name = "txt_l_電話"
        Me.txt_l_電話.OutputFormat = resources.GetString("txt_l_電話.OutputFormat")
        Me.txt_l_電話.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: right; vertical-align: bottom; " &
    "ddo-char-set: 1"
        Me.txt_l_電話.Text = Nothing
        Me.txt_l_電話.Top = 7.174016!
        Me.txt_l_電話.Width = 1.462402!
        '
        'txt_l_摘要
        '
        Me.txt_l_摘要.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_摘要.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_摘要.Height = 0.5!
        Me.txt_l_摘要.Left = 0.5614177!
        Me.txt_l_摘要.Name = "txt_l_摘要"
        Me.txt_l_摘要.OutputFormat = resources.GetString("txt_l_摘要.OutputFormat")
        Me.txt_l_摘要.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: left; vertical-align: top; dd" &
    "o-char-set: 1"
        Me.txt_l_摘要.Text = Nothing
        Me.txt_l_摘要.Top = 2.637795!
        Me.txt_l_摘要.Width = 4.755906!
        '
        'txt_r_摘要
        '
        Me.txt_r_摘要.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_摘要.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_摘要.Height = 0.5!
        Me.txt_r_摘要.Left = 5.917717!
        Me.txt_r_摘要.Name = "txt_r_摘要"
        Me.txt_r_摘要.OutputFormat = resources.GetString("txt_r_摘要.OutputFormat")
        Me.txt_r_摘要.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: left; vertical-align: bottom; " &
    "ddo-char-set: 1"
        Me.txt_r_摘要.Text = Nothing
        Me.txt_r_摘要.Top = 2.0625!
        Me.txt_r_摘要.Width = 1.9375!
        '
        'txt_l_住宅借入
        '
        Me.txt_l_住宅借入.Height = 0.125!
        Me.txt_l_住宅借入.Left = 1.46693!
        Me.txt_l_住宅借入.Name = "txt_l_住宅借入"
        Me.txt_l_住宅借入.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6pt; ddo-char-set: 1"
        Me.txt_l_住宅借入.Text = Nothing
        Me.txt_l_住宅借入.Top = 2.834646!
        Me.txt_l_住宅借入.Width = 1.8125!
        '
        'txt_l_国民年金
        '
        Me.txt_l_国民年金.Height = 0.125!
        Me.txt_l_国民年金.Left = 5.667717!
        Me.txt_l_国民年金.Name = "txt_l_国民年金"
        Me.txt_l_国民年金.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6pt; ddo-char-set: 1"
        Me.txt_l_国民年金.Text = Nothing
        Me.txt_l_国民年金.Top = 4.638977!
        Me.txt_l_国民年金.Width = 1.6875!
        '
        'txt_r_居住開始年月日
        '
        Me.txt_r_居住開始年月日.Height = 0.125!
        Me.txt_r_居住開始年月日.Left = 5.980217!
        Me.txt_r_居住開始年月日.Name = "txt_r_居住開始年月日"
        Me.txt_r_居住開始年月日.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6pt; ddo-char-set: 128"
        Me.txt_r_居住開始年月日.Text = Nothing
        Me.txt_r_居住開始年月日.Top = 2.1875!
        Me.txt_r_居住開始年月日.Width = 1.8125!
        '
        'txt_r_国民年金
        '
        Me.txt_r_国民年金.Height = 0.125!
        Me.txt_r_国民年金.Left = 7.667715!
        Me.txt_r_国民年金.Name = "txt_r_国民年金"
        Me.txt_r_国民年金.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6pt; ddo-char-set: 128"
        Me.txt_r_国民年金.Text = Nothing
        Me.txt_r_国民年金.Top = 2.0625!
        Me.txt_r_国民年金.Width = 1.6875!
        '
        'txt_r_住宅借入
        '
        Me.txt_r_住宅借入.Height = 0.125!
        Me.txt_r_住宅借入.Left = 5.980217!
        Me.txt_r_住宅借入.Name = "txt_r_住宅借入"
        Me.txt_r_住宅借入.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6pt; ddo-char-set: 128"
        Me.txt_r_住宅借入.Text = Nothing
        Me.txt_r_住宅借入.Top = 2.0625!
        Me.txt_r_住宅借入.Width = 1.8125!
        '
        'txt_r_受給者番号
        '
        Me.txt_r_受給者番号.DataField = "社員No"
        Me.txt_r_受給者番号.Height = 0.125!
        Me.txt_r_受給者番号.Left = 9.855215!
        Me.txt_r_受給者番号.Name = "txt_r_受給者番号"
        Me.txt_r_受給者番号.Style = "font-family: ＭＳ 明朝; font-size: 6.75pt; vertical-align: middle; ddo-char-set: " &
    "128"
        Me.txt_r_受給者番号.Text = "123"
        Me.txt_r_受給者番号.Top = 0.375!
        Me.txt_r_受給者番号.Width = 0.5!
        '
        'lbl_171
        '
        Me.lbl_171.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_171.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_171.Height = 0.4417325!
        Me.lbl_171.HyperLink = Nothing
        Me.lbl_171.Left = 2.547245!
        Me.lbl_171.Name = "lbl_171"
        Me.lbl_171.Style = "font-family: ＭＳ Ｐ明朝; font-size: 5pt; text-align: center; vertical-align: middle" &
    "; ddo-char-set: 1"
        Me.lbl_171.Text = "配偶者の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "合計所得"
        Me.lbl_171.Top = 3.895669!
        Me.lbl_171.Width = 0.449606!
        '
        'Label8
        '
        Me.Label8.Height = 0.125!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 9.542715!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertica" &
    "l-align: middle; ddo-char-set: 128"
        Me.Label8.Text = "(電話)"
        Me.Label8.Top = 3.4375!
        Me.Label8.Width = 0.3125!
        '
        'txt_r_電話
        '
        Me.txt_r_電話.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_電話.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_電話.Height = 0.25!
        Me.txt_r_電話.Left = 9.480215!
        Me.txt_r_電話.Name = "txt_r_電話"
        Me.txt_r_電話.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: right; vertical-align: bottom; " &
    "ddo-char-set: 1"
        Me.txt_r_電話.Text = Nothing
        Me.txt_r_電話.Top = 3.3125!
        Me.txt_r_電話.Width = 1.375!
        '
        'txt_r_氏名又は名称
        '
        Me.txt_r_氏名又は名称.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_氏名又は名称.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_氏名又は名称.CanGrow = False
        Me.txt_r_氏名又は名称.Height = 0.25!
        Me.txt_r_氏名又は名称.Left = 7.042717!
        Me.txt_r_氏名又は名称.Name = "txt_r_氏名又は名称"
        Me.txt_r_氏名又は名称.OutputFormat = resources.GetString("txt_r_氏名又は名称.OutputFormat")
        Me.txt_r_氏名又は名称.Style = "font-family: ＭＳ Ｐ明朝; font-size: 9pt; text-align: left; vertical-align: middle" &
    "; ddo-char-set: 1"
        Me.txt_r_氏名又は名称.Text = "TextBox97"
        Me.txt_r_氏名又は名称.Top = 3.3125!
        Me.txt_r_氏名又は名称.Width = 2.4375!
        '
        'txt_r_住所又は所在地
        '
        Me.txt_r_住所又は所在地.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_住所又は所在地.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_住所又は所在地.CanGrow = False
        Me.txt_r_住所又は所在地.Height = 0.25!
        Me.txt_r_住所又は所在地.Left = 7.042717!
        Me.txt_r_住所又は所在地.Name = "txt_r_住所又は所在地"
        Me.txt_r_住所又は所在地.OutputFormat = resources.GetString("txt_r_住所又は所在地.OutputFormat")
        Me.txt_r_住所又は所在地.Style = "font-family: ＭＳ Ｐ明朝; font-size: 9pt; text-align: left; vertical-align: middl" &
    "e; ddo-char-set: 1"
        Me.txt_r_住所又は所在地.Text = "TextBox96"
        Me.txt_r_住所又は所在地.Top = 3.0625!
        Me.txt_r_住所又は所在地.Width = 3.8125!
        '
        'txt_r_102
        '
        Me.txt_r_102.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_102.Height = 0.25!
        Me.txt_r_102.Left = 6.730217!
        Me.txt_r_102.Name = "txt_r_102"
        Me.txt_r_102.Style = "font-size: 5pt; text-align: right; vertical-align: top; ddo-char-set: 1"
        Me.txt_r_102.Text = Nothing
        Me.txt_r_102.Top = 3.3125!
        Me.txt_r_102.Width = 0.3125!
        '
        'txt_r_101
        '
        Me.txt_r_101.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_101.Height = 0.25!
        Me.txt_r_101.Left = 6.730217!
        Me.txt_r_101.Name = "txt_r_101"
        Me.txt_r_101.Style = "font-size: 5pt; text-align: right; vertical-align: top; ddo-char-set: 1"
        Me.txt_r_101.Text = Nothing
        Me.txt_r_101.Top = 3.0625!
        Me.txt_r_101.Width = 0.3125!
        '
        'lbl_134
        '
        Me.lbl_134.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_134.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_134.Height = 0.2527559!
        Me.lbl_134.HyperLink = Nothing
        Me.lbl_134.Left = 1.648425!
        Me.lbl_134.Name = "lbl_134"
        Me.lbl_134.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 4pt; text-align: center; vertical" &
    "-align: middle; ddo-char-set: 1"
        Me.lbl_134.Text = "居住開始年月日" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（2回目）"
        Me.lbl_134.Top = 3.643307!
        Me.lbl_134.Width = 0.4500004!
        '
        'lbl_備考給与1
        '
        Me.lbl_備考給与1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_備考給与1.Height = 0.1062992!
        Me.lbl_備考給与1.HyperLink = Nothing
        Me.lbl_備考給与1.Left = 4.87008!
        Me.lbl_備考給与1.Name = "lbl_備考給与1"
        Me.lbl_備考給与1.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 3pt; text-align: left; vertical-" &
    "align: middle; ddo-char-set: 1"
        Me.lbl_備考給与1.Text = "5人目以降の控除対象扶養家族の個人番号"
        Me.lbl_備考給与1.Top = 4.337796!
        Me.lbl_備考給与1.Width = 0.4472448!
        '
        'lbl_控除1
        '
        Me.lbl_控除1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_控除1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_控除1.Height = 0.25!
        Me.lbl_控除1.HyperLink = Nothing
        Me.lbl_控除1.Left = 0.4174217!
        Me.lbl_控除1.Name = "lbl_控除1"
        Me.lbl_控除1.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5pt; text-align: center; vertica" &
    "l-align: middle; ddo-char-set: 1"
        Me.lbl_控除1.Text = "住 所 ( 居 所 )          又 は 所 在 地"
        Me.lbl_控除1.Top = 6.924016!
        Me.lbl_控除1.Width = 0.7026575!
        '
        'Label90
        '
        Me.Label90.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label90.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label90.Height = 0.25!
        Me.Label90.HyperLink = Nothing
        Me.Label90.Left = 0.4174217!
        Me.Label90.Name = "Label90"
        Me.Label90.Style = "color: Black; font-family: ＭＳ 明朝; font-size: 5pt; text-align: center; text-jus" &
    "tify: auto; vertical-align: middle; ddo-char-set: 1"
        Me.Label90.Text = "氏  名 又 は名 .称"
        Me.Label90.Top = 7.174016!
        Me.Label90.Width = 0.7026575!
        '
        'Label88
        '
        Me.Label88.Height = 0.125!
        Me.Label88.HyperLink = Nothing
        Me.Label88.Left = 0.2299216!
        Me.Label88.Name = "Label88"
        Me.Label88.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 8pt; text-align: center; vertica" &
    "l-align: middle; ddo-char-set: 1"
        Me.Label88.Text = "支"
        Me.Label88.Top = 6.771654!
        Me.Label88.Width = 0.1875!
        '
        'Label89
        '
        Me.Label89.Height = 0.125!
        Me.Label89.HyperLink = Nothing
        Me.Label89.Left = 0.2299216!
        Me.Label89.Name = "Label89"
        Me.Label89.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 8pt; text-align: center; vertica" &
    "l-align: middle; ddo-char-set: 1"
        Me.Label89.Text = "払"
        Me.Label89.Top = 7.01971!
        Me.Label89.Width = 0.1875!
        '
        'Label87
        '
        Me.Label87.Height = 0.125!
        Me.Label87.HyperLink = Nothing
        Me.Label87.Left = 0.2299216!
        Me.Label87.Name = "Label87"
        Me.Label87.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 8pt; text-align: center; ddo-cha" &
    "r-set: 1"
        Me.Label87.Text = "者"
        Me.Label87.Top = 7.267766!
    End Sub

End Class
