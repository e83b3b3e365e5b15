Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class rptSLY0600_年末調整印刷2018
    Inherits GrapeCity.ActiveReports.SectionReport

    Private Sub InitializeComponentPart3()
        ' 注意: 以下のプロシージャは ActiveReports デザイナで必要です。
        ' ActiveReports デザイナを使用して変更できます。
        ' コード エディタを使って変更しないでください。
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptSLY0600_年末調整印刷2018))
        '
        'txt_備考
        '
        Me.txt_備考.Left = 4.87008!
        Me.txt_備考.Name = "txt_備考"
        Me.txt_備考.OutputFormat = resources.GetString("txt_備考.OutputFormat")
        Me.txt_備考.Style = "font-family: ＭＳ Ｐ明朝; font-size: 3.75pt; text-align: left; vertical-align: top; dd" &
    "o-char-set: 128"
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
        Me.txt_l_新個人年金保険料.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.75pt; text-align: right; vertical-align: b" &
    "ottom; white-space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap" &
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
        Me.lbl_個人年金保険料円.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertical" &
    "-align: top; ddo-char-set: 128"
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
        Me.txt_配偶者所得.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.75pt; text-align: right; vertical-align: b" &
    "ottom; white-space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap" &
    "-mode: nowrap"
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
        Me.txt_l_旧個人年金保険料.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.75pt; text-align: right; vertical-align: b" &
    "ottom; white-space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap" &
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
        Me.txt_非居住者親族数.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: b" &
    "ottom; ddo-char-set: 128"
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
        Me.lbl_支給2.Style = "color: Blue; font-size: 8.25pt; text-align: center; vertical-align: middle; ddo-ch" &
    "ar-set: 128"
        Me.lbl_支給2.Text = ""
        Me.lbl_支給2.Top = 6.732284!
        Me.lbl_支給2.Width = 0.1875!
        '
        'txt_l_旧長期損害保険料
        '
        Me.txt_l_旧長期損害保険料.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_旧長期損害保険料.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_旧長期損害保険料.DataField = "旧長期損害保険料"
        Me.txt_l_旧長期損害保険料.Height = 0.4417325!
        Me.txt_l_旧長期損害保険料.Left = 4.931497!
        Me.txt_l_旧長期損害保険料.Name = "txt_l_旧長期損害保険料"
        Me.txt_l_旧長期損害保険料.OutputFormat = resources.GetString("txt_l_旧長期損害保険料.OutputFormat")
        Me.txt_l_旧長期損害保険料.ShrinkToFit = True
        Me.txt_l_旧長期損害保険料.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.75pt; text-align: right; vertical-align: b" &
    "ottom; white-space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap" &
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
        Me.txt_l_旧生命保険料金額.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.75pt; text-align: right; vertical-align: b" &
    "ottom; white-space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap" &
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
        Me.Label49.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertical" &
    "-align: top; ddo-char-set: 128"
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
        Me.Label29.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5pt; text-align: left; vertical-a" &
    "lign: middle; ddo-char-set: 1"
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
        Me.TextBox2.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: center; vertical-align: middle" &
    "; ddo-char-set: 128"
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
        Me.lbl_r217.Style = "color: Black; font-size: 5pt; text-align: center; vertical-align: middle; ddo-char" &
    "-set: 1"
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
        Me.txt_l_摘要.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: left; vertical-align: top; ddo" &
    "-char-set: 1"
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
        Me.Label8.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertical" &
    "-align: middle; ddo-char-set: 128"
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
        Me.txt_r_電話.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: right; vertical-align: bottom;" &
    " ddo-char-set: 1"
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
        Me.txt_r_氏名又は名称.Style = "font-family: ＭＳ Ｐ明朝; font-size: 9pt; text-align: left; vertical-align: middl" &
    "e; ddo-char-set: 1"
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
        Me.lbl_備考給与1.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 3pt; text-align: left; vertical" &
    "-align: middle; ddo-char-set: 1"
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
        Me.lbl_控除1.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5pt; text-align: center; vertical" &
    "-align: middle; ddo-char-set: 1"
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
        Me.Label90.Style = "color: Black; font-family: ＭＳ 明朝; font-size: 5pt; text-align: center; text-justi" &
    "fy: auto; vertical-align: middle; ddo-char-set: 1"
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
        Me.Label88.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 8pt; text-align: center; vertical" &
    "-align: middle; ddo-char-set: 1"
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
        Me.Label89.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 8pt; text-align: center; vertical" &
    "-align: middle; ddo-char-set: 1"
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
        Me.Label87.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 8pt; text-align: center; ddo-char" &
    "-set: 1"
        Me.Label87.Text = "者"
        Me.Label87.Top = 7.267766!
        Me.Label87.Width = 0.1875!
        '
        'lbl_r162
        '
        Me.lbl_r162.Height = 0.125!
        Me.lbl_r162.HyperLink = Nothing
        Me.lbl_r162.Left = 5.917717!
        Me.lbl_r162.Name = "lbl_r162"
        Me.lbl_r162.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 8pt; text-align: center; vertical" &
    "-align: middle; ddo-char-set: 1"
        Me.lbl_r162.Text = "支"
        Me.lbl_r162.Top = 3.125!
        Me.lbl_r162.Width = 0.1875!
        '
        'lbl_166
        '
        Me.lbl_166.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_166.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_166.Height = 0.1968506!
        Me.lbl_166.HyperLink = Nothing
        Me.lbl_166.Left = 0.6051182!
        Me.lbl_166.Name = "lbl_166"
        Me.lbl_166.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 4pt; text-align: center; vertical" &
    "-align: middle; ddo-char-set: 1"
        Me.lbl_166.Text = "氏名"
        Me.lbl_166.Top = 4.457481!
        Me.lbl_166.Width = 0.3307089!
        '
        'lbl_164
        '
        Me.lbl_164.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_164.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_164.Height = 1.771653!
        Me.lbl_164.HyperLink = Nothing
        Me.lbl_164.Left = 2.529922!
        Me.lbl_164.Name = "lbl_164"
        Me.lbl_164.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 7pt; text-align: center; vertical" &
    "-align: middle; ddo-char-set: 1"
        Me.lbl_164.Text = "１　６　歳　未　満　の　扶　養　親　族"
        Me.lbl_164.Top = 4.337599!
        Me.lbl_164.Width = 0.1874016!
        '
        'lbl_給与支払い報告書
        '
        Me.lbl_給与支払い報告書.Height = 1.3125!
        Me.lbl_給与支払い報告書.HyperLink = Nothing
        Me.lbl_給与支払い報告書.Left = 0!
        Me.lbl_給与支払い報告書.Name = "lbl_給与支払い報告書"
        Me.lbl_給与支払い報告書.Style = "font-family: ＭＳ 明朝; font-weight: bold; ddo-char-set: 1"
        Me.lbl_給与支払い報告書.Text = "給与支払報告書"
        Me.lbl_給与支払い報告書.Top = 0.5000001!
        Me.lbl_給与支払い報告書.Width = 0.1875!
        '
        'lbl_r183
        '
        Me.lbl_r183.Angle = 900
        Me.lbl_r183.Height = 0.4925196!
        Me.lbl_r183.HyperLink = Nothing
        Me.lbl_r183.Left = 8.855119!
        Me.lbl_r183.Name = "lbl_r183"
        Me.lbl_r183.Style = "font-family: ＭＳ 明朝; font-weight: bold; ddo-char-set: 1"
        Me.lbl_r183.Text = "　　（　　　　　　　　）"
        Me.lbl_r183.Top = 3.838189!
        Me.lbl_r183.Width = 1.010237!
        '
        'lbl_個人別明細書
        '
        Me.lbl_個人別明細書.Height = 1.125!
        Me.lbl_個人別明細書.HyperLink = Nothing
        Me.lbl_個人別明細書.Left = 0!
        Me.lbl_個人別明細書.Name = "lbl_個人別明細書"
        Me.lbl_個人別明細書.Style = "font-family: ＭＳ 明朝; font-size: 10pt; font-weight: bold; ddo-char-set: 1"
        Me.lbl_個人別明細書.Text = "個人別明細書"
        Me.lbl_個人別明細書.Top = 2.0!
        Me.lbl_個人別明細書.Width = 0.1875!
        '
        'lbl_r034
        '
        Me.lbl_r034.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r034.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r034.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r034.Height = 0.5625!
        Me.lbl_r034.HyperLink = Nothing
        Me.lbl_r034.Left = 8.730215!
        Me.lbl_r034.Name = "lbl_r034"
        Me.lbl_r034.Style = "color: Blue; font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 1"
        Me.lbl_r034.Text = ""
        Me.lbl_r034.Top = 0.375!
        Me.lbl_r034.Width = 0.1875!
        '
        'lbl_支給6
        '
        Me.lbl_支給6.Height = 0.125!
        Me.lbl_支給6.HyperLink = Nothing
        Me.lbl_支給6.Left = 5.167717!
        Me.lbl_支給6.Name = "lbl_支給6"
        Me.lbl_支給6.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: right; vertical-" &
    "align: top; ddo-char-set: 128"
        Me.lbl_支給6.Text = "円"
        Me.lbl_支給6.Top = 3.897638!
        Me.lbl_支給6.Width = 0.125!
        '
        'lbl_支給3
        '
        Me.lbl_支給3.Height = 0.125!
        Me.lbl_支給3.HyperLink = Nothing
        Me.lbl_支給3.Left = 3.38819!
        Me.lbl_支給3.Name = "lbl_支給3"
        Me.lbl_支給3.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertical" &
    "-align: top; ddo-char-set: 128"
        Me.lbl_支給3.Text = "円"
        Me.lbl_支給3.Top = 3.897638!
        Me.lbl_支給3.Width = 0.125!
        '
        'lbl_r_19
        '
        Me.lbl_r_19.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r_19.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r_19.Height = 0.125!
        Me.lbl_r_19.HyperLink = Nothing
        Me.lbl_r_19.Left = 10.73022!
        Me.lbl_r_19.Name = "lbl_r_19"
        Me.lbl_r_19.Style = "color: Blue; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: right; vertical-a" &
    "lign: top; ddo-char-set: 128"
        Me.lbl_r_19.Text = "円"
        Me.lbl_r_19.Top = 2.4375!
        Me.lbl_r_19.Width = 0.125!
        '
        'lbl_r_20
        '
        Me.lbl_r_20.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r_20.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r_20.Height = 0.125!
        Me.lbl_r_20.HyperLink = Nothing
        Me.lbl_r_20.Left = 10.73022!
        Me.lbl_r_20.Name = "lbl_r_20"
        Me.lbl_r_20.Style = "color: Blue; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertical-" &
    "align: top; ddo-char-set: 128"
        Me.lbl_r_20.Text = "円"
        Me.lbl_r_20.Top = 2.1875!
        Me.lbl_r_20.Width = 0.125!
        '
        'lbl_r_18
        '
        Me.lbl_r_18.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r_18.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r_18.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r_18.Height = 0.125!
        Me.lbl_r_18.HyperLink = Nothing
        Me.lbl_r_18.Left = 9.230215!
        Me.lbl_r_18.Name = "lbl_r_18"
        Me.lbl_r_18.Style = "color: Blue; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertical-" &
    "align: top; ddo-char-set: 128"
        Me.lbl_r_18.Text = "円"
        Me.lbl_r_18.Top = 2.1875!
        Me.lbl_r_18.Width = 0.125!
        '
        'txt_r_旧長期損害保険料
        '
        Me.txt_r_旧長期損害保険料.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_旧長期損害保険料.DataField = "旧長期損害保険料"
        Me.txt_r_旧長期損害保険料.Height = 0.125!
        Me.txt_r_旧長期損害保険料.Left = 10.23022!
        Me.txt_r_旧長期損害保険料.Name = "txt_r_旧長期損害保険料"
        Me.txt_r_旧長期損害保険料.OutputFormat = resources.GetString("txt_r_旧長期損害保険料.OutputFormat")
        Me.txt_r_旧長期損害保険料.Style = "font-family: ＭＳ 明朝; font-size: 6.75pt; text-align: right; vertical-align: bot" &
    "tom; ddo-char-set: 128"
        Me.txt_r_旧長期損害保険料.Text = "99999"
        Me.txt_r_旧長期損害保険料.Top = 2.4375!
        Me.txt_r_旧長期損害保険料.Width = 0.5!
        '
        'txt_r_新個人年金保険料
        '
        Me.txt_r_新個人年金保険料.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_新個人年金保険料.DataField = "年金保険料"
        Me.txt_r_新個人年金保険料.Height = 0.125!
        Me.txt_r_新個人年金保険料.Left = 10.23022!
        Me.txt_r_新個人年金保険料.Name = "txt_r_新個人年金保険料"
        Me.txt_r_新個人年金保険料.OutputFormat = resources.GetString("txt_r_新個人年金保険料.OutputFormat")
        Me.txt_r_新個人年金保険料.Style = "font-family: ＭＳ 明朝; font-size: 6.75pt; text-align: right; vertical-align: bo" &
    "ttom; ddo-char-set: 128"
        Me.txt_r_新個人年金保険料.Text = Nothing
        Me.txt_r_新個人年金保険料.Top = 2.1875!
        Me.txt_r_新個人年金保険料.Width = 0.5!
        '
        'txt_r_配偶者所得
        '
        Me.txt_r_配偶者所得.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_配偶者所得.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_配偶者所得.Height = 0.125!
        Me.txt_r_配偶者所得.Left = 8.730215!
        Me.txt_r_配偶者所得.Name = "txt_r_配偶者所得"
        Me.txt_r_配偶者所得.OutputFormat = resources.GetString("txt_r_配偶者所得.OutputFormat")
        Me.txt_r_配偶者所得.Style = "font-family: ＭＳ 明朝; font-size: 6.75pt; text-align: right; vertical-align: bot" &
    "tom; ddo-char-set: 128"
        Me.txt_r_配偶者所得.Text = "99999"
        Me.txt_r_配偶者所得.Top = 2.1875!
        Me.txt_r_配偶者所得.Width = 0.5!
        '
        'txt_r_源泉徴収税額
        '
        Me.txt_r_源泉徴収税額.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_源泉徴収税額.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_源泉徴収税額.DataField = "年調年税額"
        Me.txt_r_源泉徴収税額.Height = 0.25!
        Me.txt_r_源泉徴収税額.Left = 9.792715!
        Me.txt_r_源泉徴収税額.Name = "txt_r_源泉徴収税額"
        Me.txt_r_源泉徴収税額.OutputFormat = resources.GetString("txt_r_源泉徴収税額.OutputFormat")
        Me.txt_r_源泉徴収税額.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: right; vertical-align: bot" &
    "tom"
        Me.txt_r_源泉徴収税額.Text = Nothing
        Me.txt_r_源泉徴収税額.Top = 1.0625!
        Me.txt_r_源泉徴収税額.Width = 1.0625!
        '
        'txt_r_所得控除合計額
        '
        Me.txt_r_所得控除合計額.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_所得控除合計額.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_所得控除合計額.DataField = "所得控除額の合計"
        Me.txt_r_所得控除合計額.Height = 0.25!
        Me.txt_r_所得控除合計額.Left = 8.792715!
        Me.txt_r_所得控除合計額.Name = "txt_r_所得控除合計額"
        Me.txt_r_所得控除合計額.OutputFormat = resources.GetString("txt_r_所得控除合計額.OutputFormat")
        Me.txt_r_所得控除合計額.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: right; vertical-align: bott" &
    "om; ddo-char-set: 1"
        Me.txt_r_所得控除合計額.Text = Nothing
        Me.txt_r_所得控除合計額.Top = 1.0625!
        Me.txt_r_所得控除合計額.Width = 1.0!
        '
        'txt_r_給与所得控除後の金額
        '
        Me.txt_r_給与所得控除後の金額.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_給与所得控除後の金額.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_給与所得控除後の金額.DataField = "給与所得控除後の金額"
        Me.txt_r_給与所得控除後の金額.Height = 0.25!
        Me.txt_r_給与所得控除後の金額.Left = 7.792715!
        Me.txt_r_給与所得控除後の金額.Name = "txt_r_給与所得控除後の金額"
        Me.txt_r_給与所得控除後の金額.OutputFormat = resources.GetString("txt_r_給与所得控除後の金額.OutputFormat")
        Me.txt_r_給与所得控除後の金額.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: right; vertical-align: bott" &
    "om; ddo-char-set: 1"
        Me.txt_r_給与所得控除後の金額.Text = Nothing
        Me.txt_r_給与所得控除後の金額.Top = 1.0625!
        Me.txt_r_給与所得控除後の金額.Width = 1.0!
        '
        'txt_r_支払金額
        '
        Me.txt_r_支払金額.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_支払金額.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_支払金額.DataField = "小計金額"
        Me.txt_r_支払金額.Height = 0.25!
        Me.txt_r_支払金額.Left = 6.792717!
        Me.txt_r_支払金額.Name = "txt_r_支払金額"
        Me.txt_r_支払金額.OutputFormat = resources.GetString("txt_r_支払金額.OutputFormat")
        Me.txt_r_支払金額.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: right; vertical-align: botto" &
    "m; ddo-char-set: 1"
        Me.txt_r_支払金額.Text = Nothing
        Me.txt_r_支払金額.Top = 1.0625!
        Me.txt_r_支払金額.Width = 1.0!
        '
        'txt_r_種別
        '
        Me.txt_r_種別.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_種別.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_種別.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_種別.Height = 0.25!
        Me.txt_r_種別.Left = 5.917717!
        Me.txt_r_種別.Name = "txt_r_種別"
        Me.txt_r_種別.OutputFormat = resources.GetString("txt_r_種別.OutputFormat")
        Me.txt_r_種別.Style = "font-family: ＭＳ Ｐ明朝; font-size: 10pt; text-align: center; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.txt_r_種別.Text = "給与・賞与"
        Me.txt_r_種別.Top = 1.0625!
        Me.txt_r_種別.Width = 0.875!
        '
        'txt_l_源泉徴収税額
        '
        Me.txt_l_源泉徴収税額.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_源泉徴収税額.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_源泉徴収税額.DataField = "年調年税額"
        Me.txt_l_源泉徴収税額.Height = 0.3125!
        Me.txt_l_源泉徴収税額.Left = 4.254823!
    End Sub

End Class
