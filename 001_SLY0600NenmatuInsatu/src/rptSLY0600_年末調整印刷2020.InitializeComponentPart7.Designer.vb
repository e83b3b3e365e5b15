Partial Public Class rptSLY0600_年末調整印刷2020
    Inherits GrapeCity.ActiveReports.SectionReport

    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptSLY0600_年末調整印刷2020))
        Me.lbl_r065.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r065.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r065.Height = 0.125!
        Me.lbl_r065.HyperLink = Nothing
        Me.lbl_r065.Left = 7.042717!
        Me.lbl_r065.Name = "lbl_r065"
        Me.lbl_r065.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6.75pt; text-align: center; vertical-a" &
    "lign: middle; ddo-char-set: 128"
        Me.lbl_r065.Text = "特　定"
        Me.lbl_r065.Top = 1.5625!
        Me.lbl_r065.Width = 0.375!
        '
        'lbl_r073
        '
        Me.lbl_r073.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r073.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r073.Height = 0.375!
        Me.lbl_r073.HyperLink = Nothing
        Me.lbl_r073.Left = 9.792715!
        Me.lbl_r073.Name = "lbl_r073"
        Me.lbl_r073.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertical-a" &
    "lign: middle; ddo-char-set: 128"
        Me.lbl_r073.Text = "地震保険料の控除額"
        Me.lbl_r073.Top = 1.3125!
        Me.lbl_r073.Width = 0.5!
        '
        'lbl_r074
        '
        Me.lbl_r074.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r074.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r074.Height = 0.375!
        Me.lbl_r074.HyperLink = Nothing
        Me.lbl_r074.Left = 10.29272!
        Me.lbl_r074.Name = "lbl_r074"
        Me.lbl_r074.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertical-a" &
    "lign: middle; ddo-char-set: 128"
        Me.lbl_r074.Text = "住宅借入金等特別控除の額"
        Me.lbl_r074.Top = 1.3125!
        Me.lbl_r074.Width = 0.5625!
        '
        'lbl_r145
        '
        Me.lbl_r145.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r145.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r145.Height = 0.1875!
        Me.lbl_r145.HyperLink = Nothing
        Me.lbl_r145.Left = 8.230215!
        Me.lbl_r145.Name = "lbl_r145"
        Me.lbl_r145.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; text-align: center; vertical-" &
    "align: middle; ddo-char-set: 128"
        Me.lbl_r145.Text = "就職"
        Me.lbl_r145.Top = 2.6875!
        Me.lbl_r145.Width = 0.1875!
        '
        'lbl_r146
        '
        Me.lbl_r146.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r146.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r146.Height = 0.1875!
        Me.lbl_r146.HyperLink = Nothing
        Me.lbl_r146.Left = 8.417715!
        Me.lbl_r146.Name = "lbl_r146"
        Me.lbl_r146.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; text-align: center; vertical-" &
    "align: middle; ddo-char-set: 128"
        Me.lbl_r146.Text = "退職"
        Me.lbl_r146.Top = 2.6875!
        Me.lbl_r146.Width = 0.1875!
        '
        'lbl_r143
        '
        Me.lbl_r143.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r143.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r143.Height = 0.125!
        Me.lbl_r143.HyperLink = Nothing
        Me.lbl_r143.Left = 8.230215!
        Me.lbl_r143.Name = "lbl_r143"
        Me.lbl_r143.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical" &
    "-align: middle; ddo-char-set: 1"
        Me.lbl_r143.Text = "中 途 就 ・ 退 職"
        Me.lbl_r143.Top = 2.5625!
        Me.lbl_r143.Width = 1.0625!
        '
        'lbl_r070
        '
        Me.lbl_r070.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r070.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r070.Height = 0.25!
        Me.lbl_r070.HyperLink = Nothing
        Me.lbl_r070.Left = 8.292715!
        Me.lbl_r070.Name = "lbl_r070"
        Me.lbl_r070.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertical-a" &
    "lign: middle; ddo-char-set: 128"
        Me.lbl_r070.Text = "障害者の数（本人を除く）"
        Me.lbl_r070.Top = 1.3125!
        Me.lbl_r070.Width = 0.5!
        '
        'lbl_r071
        '
        Me.lbl_r071.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r071.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r071.Height = 0.375!
        Me.lbl_r071.HyperLink = Nothing
        Me.lbl_r071.Left = 8.792715!
        Me.lbl_r071.Name = "lbl_r071"
        Me.lbl_r071.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertical-a" &
    "lign: middle; ddo-char-set: 128"
        Me.lbl_r071.Text = "社会保険料等の金額"
        Me.lbl_r071.Top = 1.3125!
        Me.lbl_r071.Width = 0.5!
        '
        'lbl_r072
        '
        Me.lbl_r072.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r072.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r072.Height = 0.375!
        Me.lbl_r072.HyperLink = Nothing
        Me.lbl_r072.Left = 9.292715!
        Me.lbl_r072.Name = "lbl_r072"
        Me.lbl_r072.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertical-a" &
    "lign: middle; ddo-char-set: 128"
        Me.lbl_r072.Text = "生命保険料の控除額"
        Me.lbl_r072.Top = 1.3125!
        Me.lbl_r072.Width = 0.5!
        '
        'lbl_r103
        '
        Me.lbl_r103.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r103.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r103.Height = 0.125!
        Me.lbl_r103.HyperLink = Nothing
        Me.lbl_r103.Left = 9.355215!
        Me.lbl_r103.Name = "lbl_r103"
        Me.lbl_r103.Style = "color: Blue; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; text-align: center; vertical" &
    "-align: middle; ddo-char-set: 128"
        Me.lbl_r103.Text = "旧長期損害保険料の金額"
        Me.lbl_r103.Top = 2.4375!
        Me.lbl_r103.Width = 0.875!
        '
        'txt_r_住宅借入金等特別控除額
        '
        Me.txt_r_住宅借入金等特別控除額.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_住宅借入金等特別控除額.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_住宅借入金等特別控除額.Height = 0.375!
        Me.txt_r_住宅借入金等特別控除額.Left = 10.29272!
        Me.txt_r_住宅借入金等特別控除額.Name = "txt_r_住宅借入金等特別控除額"
        Me.txt_r_住宅借入金等特別控除額.OutputFormat = resources.GetString("txt_r_住宅借入金等特別控除額.OutputFormat")
        Me.txt_r_住宅借入金等特別控除額.Style = "font-family: ＭＳ 明朝; font-size: 8.25pt; text-align: right; vertical-align: bottom"
        Me.txt_r_住宅借入金等特別控除額.Text = Nothing
        Me.txt_r_住宅借入金等特別控除額.Top = 1.6875!
        Me.txt_r_住宅借入金等特別控除額.Width = 0.5625!
        '
        'lbl_r101
        '
        Me.lbl_r101.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r101.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r101.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r101.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r101.Height = 0.125!
        Me.lbl_r101.HyperLink = Nothing
        Me.lbl_r101.Left = 7.855215!
        Me.lbl_r101.Name = "lbl_r101"
        Me.lbl_r101.Style = "color: Blue; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; text-align: center; vertical" &
    "-align: middle; ddo-char-set: 128"
        Me.lbl_r101.Text = "配偶者の合計所得"
        Me.lbl_r101.Top = 2.1875!
        Me.lbl_r101.Width = 0.875!
        '
        'lbl_r102
        '
        Me.lbl_r102.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r102.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r102.Height = 0.125!
        Me.lbl_r102.HyperLink = Nothing
        Me.lbl_r102.Left = 9.355215!
        Me.lbl_r102.Name = "lbl_r102"
        Me.lbl_r102.Style = "color: Blue; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; text-align: center; vertical" &
    "-align: middle; ddo-char-set: 128"
        Me.lbl_r102.Text = "新個人年金保険料の金額"
        Me.lbl_r102.Top = 2.1875!
        Me.lbl_r102.Width = 0.875!
        '
        'lbl_123
        '
        Me.lbl_123.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_123.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_123.Height = 0.2527559!
        Me.lbl_123.HyperLink = Nothing
        Me.lbl_123.Left = 1.648425!
        Me.lbl_123.Name = "lbl_123"
        Me.lbl_123.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 4pt; text-align: center; vertical-a" &
    "lign: middle; ddo-char-set: 1"
        Me.lbl_123.Text = "居住開始年月日" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（１回目）"
        Me.lbl_123.Top = 3.390551!
        Me.lbl_123.Width = 0.4500004!
        '
        'txt_r_乙欄
        '
        Me.txt_r_乙欄.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_乙欄.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_乙欄.DataField = "乙欄"
        Me.txt_r_乙欄.Height = 0.1875!
        Me.txt_r_乙欄.Left = 6.355217!
        Me.txt_r_乙欄.Name = "txt_r_乙欄"
        Me.txt_r_乙欄.OutputFormat = resources.GetString("txt_r_乙欄.OutputFormat")
        Me.txt_r_乙欄.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.txt_r_乙欄.Text = Nothing
        Me.txt_r_乙欄.Top = 2.875!
        Me.txt_r_乙欄.Width = 0.1875!
        '
        'txt_r_地震保険料控除額
        '
        Me.txt_r_地震保険料控除額.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_地震保険料控除額.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_地震保険料控除額.DataField = "地震保険料控除"
        Me.txt_r_地震保険料控除額.Height = 0.375!
        Me.txt_r_地震保険料控除額.Left = 9.792715!
        Me.txt_r_地震保険料控除額.Name = "txt_r_地震保険料控除額"
        Me.txt_r_地震保険料控除額.OutputFormat = resources.GetString("txt_r_地震保険料控除額.OutputFormat")
        Me.txt_r_地震保険料控除額.Style = "font-family: ＭＳ 明朝; font-size: 8.25pt; text-align: right; vertical-align: bottom"
        Me.txt_r_地震保険料控除額.Text = Nothing
        Me.txt_r_地震保険料控除額.Top = 1.6875!
        Me.txt_r_地震保険料控除額.Width = 0.5!
        '
        'txt_r_生命保険料控除額
        '
        Me.txt_r_生命保険料控除額.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_生命保険料控除額.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_生命保険料控除額.DataField = "生命保険料控除"
        Me.txt_r_生命保険料控除額.Height = 0.375!
        Me.txt_r_生命保険料控除額.Left = 9.292715!
        Me.txt_r_生命保険料控除額.Name = "txt_r_生命保険料控除額"
        Me.txt_r_生命保険料控除額.OutputFormat = resources.GetString("txt_r_生命保険料控除額.OutputFormat")
        Me.txt_r_生命保険料控除額.Style = "font-family: ＭＳ 明朝; font-size: 8.25pt; text-align: right; vertical-align: bottom"
        Me.txt_r_生命保険料控除額.Text = Nothing
        Me.txt_r_生命保険料控除額.Top = 1.6875!
        Me.txt_r_生命保険料控除額.Width = 0.5!
        '
        'txt_r_社会保険料等金額
        '
        Me.txt_r_社会保険料等金額.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_社会保険料等金額.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_社会保険料等金額.DataField = "社会保険料等金額"
        Me.txt_r_社会保険料等金額.Height = 0.375!
        Me.txt_r_社会保険料等金額.Left = 8.792715!
        Me.txt_r_社会保険料等金額.Name = "txt_r_社会保険料等金額"
        Me.txt_r_社会保険料等金額.OutputFormat = resources.GetString("txt_r_社会保険料等金額.OutputFormat")
        Me.txt_r_社会保険料等金額.Style = "font-family: ＭＳ 明朝; font-size: 8.25pt; text-align: right; vertical-align: bottom"
        Me.txt_r_社会保険料等金額.Text = Nothing
        Me.txt_r_社会保険料等金額.Top = 1.6875!
        Me.txt_r_社会保険料等金額.Width = 0.5!
        '
        'txt_r_未成年者
        '
        Me.txt_r_未成年者.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_未成年者.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_未成年者.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_未成年者.Height = 0.1875!
        Me.txt_r_未成年者.Left = 6.167717!
        Me.txt_r_未成年者.Name = "txt_r_未成年者"
        Me.txt_r_未成年者.OutputFormat = resources.GetString("txt_r_未成年者.OutputFormat")
        Me.txt_r_未成年者.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.txt_r_未成年者.Text = Nothing
        Me.txt_r_未成年者.Top = 2.875!
        Me.txt_r_未成年者.Width = 0.1875!
        '
        'txt_r_配偶者特別控除額
        '
        Me.txt_r_配偶者特別控除額.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_配偶者特別控除額.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_配偶者特別控除額.DataField = "配偶者特別控除"
        Me.txt_r_配偶者特別控除額.Height = 0.375!
        Me.txt_r_配偶者特別控除額.Left = 6.542717!
        Me.txt_r_配偶者特別控除額.Name = "txt_r_配偶者特別控除額"
        Me.txt_r_配偶者特別控除額.OutputFormat = resources.GetString("txt_r_配偶者特別控除額.OutputFormat")
        Me.txt_r_配偶者特別控除額.Style = "font-family: ＭＳ 明朝; font-size: 6.75pt; text-align: center; vertical-align: bottom"
        Me.txt_r_配偶者特別控除額.Text = Nothing
        Me.txt_r_配偶者特別控除額.Top = 1.6875!
        Me.txt_r_配偶者特別控除額.Width = 0.5!
        '
        'lbl_r060
        '
        Me.lbl_r060.Height = 0.09375!
        Me.lbl_r060.HyperLink = Nothing
        Me.lbl_r060.Left = 6.417717!
        Me.lbl_r060.Name = "lbl_r060"
        Me.lbl_r060.Style = "color: Black; font-size: 3.75pt; ddo-char-set: 128"
        Me.lbl_r060.Text = "老人"
        Me.lbl_r060.Top = 1.625!
        Me.lbl_r060.Width = 0.1875!
        '
        'lbl_r081
        '
        Me.lbl_r081.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r081.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r081.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r081.Height = 0.1875!
        Me.lbl_r081.HyperLink = Nothing
        Me.lbl_r081.Left = 5.917717!
        Me.lbl_r081.Name = "lbl_r081"
        Me.lbl_r081.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; vertical-align: bottom; ddo-" &
    "char-set: 128"
        Me.lbl_r081.Text = "有"
        Me.lbl_r081.Top = 1.6875!
        Me.lbl_r081.Width = 0.125!
        '
        'lbl_r080
        '
        Me.lbl_r080.Height = 0.1875!
        Me.lbl_r080.HyperLink = Nothing
        Me.lbl_r080.Left = 6.917717!
        Me.lbl_r080.Name = "lbl_r080"
        Me.lbl_r080.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; vertical-align: top; ddo-char-" &
    "set: 128"
        Me.lbl_r080.Text = "円"
        Me.lbl_r080.Top = 1.6875!
        Me.lbl_r080.Width = 0.25!
        '
        'lbl_r082
        '
        Me.lbl_r082.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r082.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r082.Height = 0.1875!
        Me.lbl_r082.HyperLink = Nothing
        Me.lbl_r082.Left = 6.042717!
        Me.lbl_r082.Name = "lbl_r082"
        Me.lbl_r082.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; text-align: center; vertical" &
    "-align: bottom; ddo-char-set: 128"
        Me.lbl_r082.Text = "無"
        Me.lbl_r082.Top = 1.6875!
        Me.lbl_r082.Width = 0.125!
        '
        'lbl_r066
        '
        Me.lbl_r066.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r066.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r066.Height = 0.125!
        Me.lbl_r066.HyperLink = Nothing
        Me.lbl_r066.Left = 7.417715!
        Me.lbl_r066.Name = "lbl_r066"
        Me.lbl_r066.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6.75pt; text-align: center; vertical" &
    "-align: middle; ddo-char-set: 128"
        Me.lbl_r066.Text = "老　人"
        Me.lbl_r066.Top = 1.5625!
        Me.lbl_r066.Width = 0.5!
        '
        'lbl_r067
        '
        Me.lbl_r067.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r067.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r067.Height = 0.125!
        Me.lbl_r067.HyperLink = Nothing
        Me.lbl_r067.Left = 7.917715!
        Me.lbl_r067.Name = "lbl_r067"
        Me.lbl_r067.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertical-a" &
    "lign: middle; ddo-char-set: 128"
        Me.lbl_r067.Text = "その他"
        Me.lbl_r067.Top = 1.5625!
        Me.lbl_r067.Width = 0.375!
        '
        'lbl_r068
        '
        Me.lbl_r068.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r068.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r068.Height = 0.125!
        Me.lbl_r068.HyperLink = Nothing
        Me.lbl_r068.Left = 8.292715!
        Me.lbl_r068.Name = "lbl_r068"
        Me.lbl_r068.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6.75pt; text-align: center; vertical" &
    "-align: middle; ddo-char-set: 128"
        Me.lbl_r068.Text = "特別"
        Me.lbl_r068.Top = 1.5625!
        Me.lbl_r068.Width = 0.3125!
        '
        'lbl_r069
        '
        Me.lbl_r069.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r069.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r069.Height = 0.125!
        Me.lbl_r069.HyperLink = Nothing
        Me.lbl_r069.Left = 8.605215!
        Me.lbl_r069.Name = "lbl_r069"
        Me.lbl_r069.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 3.75pt; text-align: center; vertical" &
    "-align: middle; ddo-char-set: 128"
        Me.lbl_r069.Text = "その他"
        Me.lbl_r069.Top = 1.5625!
        Me.lbl_r069.Width = 0.1875!
        '
        'lbl_r083
        '
        Me.lbl_r083.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r083.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r083.Height = 0.1875!
        Me.lbl_r083.HyperLink = Nothing
        Me.lbl_r083.Left = 6.167717!
        Me.lbl_r083.Name = "lbl_r083"
        Me.lbl_r083.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; text-align: center; vertical" &
    "-align: bottom; ddo-char-set: 128"
        Me.lbl_r083.Text = "従 有 "
        Me.lbl_r083.Top = 1.6875!
        Me.lbl_r083.Width = 0.125!
        '
        'lbl_r087
        '
        Me.lbl_r087.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r087.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r087.Height = 0.1875!
        Me.lbl_r087.HyperLink = Nothing
        Me.lbl_r087.Left = 6.167717!
        Me.lbl_r087.Name = "lbl_r087"
        Me.lbl_r087.Style = "color: Black; font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical" &
    "-align: middle; ddo-char-set: 128"
        Me.lbl_r087.Text = ""
        Me.lbl_r087.Top = 1.875!
        Me.lbl_r087.Width = 0.125!
        '
        'lbl_r084
        '
        Me.lbl_r084.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r084.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r084.Height = 0.1875!
        Me.lbl_r084.HyperLink = Nothing
        Me.lbl_r084.Left = 6.292717!
        Me.lbl_r084.Name = "lbl_r084"
        Me.lbl_r084.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; text-align: center; vertical" &
    "-align: bottom; ddo-char-set: 128"
        Me.lbl_r084.Text = "従 無 "
        Me.lbl_r084.Top = 1.6875!
        Me.lbl_r084.Width = 0.125!
        '
        'lbl_r088
        '
        Me.lbl_r088.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r088.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r088.Height = 0.1875!
        Me.lbl_r088.HyperLink = Nothing
        Me.lbl_r088.Left = 6.292717!
        Me.lbl_r088.Name = "lbl_r088"
        Me.lbl_r088.Style = "color: Black; font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical" &
    "-align: middle; ddo-char-set: 128"
        Me.lbl_r088.Text = ""
        Me.lbl_r088.Top = 1.875!
        Me.lbl_r088.Width = 0.125!
        '
        'lbl_r091
        '
        Me.lbl_r091.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r091.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r091.Height = 0.375!
        Me.lbl_r091.HyperLink = Nothing
        Me.lbl_r091.Left = 7.230215!
        Me.lbl_r091.Name = "lbl_r091"
        Me.lbl_r091.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; text-align: right; vertical" &
    "-align: top; ddo-char-set: 128"
        Me.lbl_r091.Text = ""
        Me.lbl_r091.Top = 1.6875!
        Me.lbl_r091.Width = 0.1875!
        '
        'lbl_r092
        '
        Me.lbl_r092.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r092.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r092.Height = 0.375!
        Me.lbl_r092.HyperLink = Nothing
        Me.lbl_r092.Left = 7.730215!
        Me.lbl_r092.Name = "lbl_r092"
        Me.lbl_r092.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; text-align: right; vertical" &
    "-align: top; ddo-char-set: 128"
        Me.lbl_r092.Text = ""
        Me.lbl_r092.Top = 1.6875!
        Me.lbl_r092.Width = 0.1875!
        '
        'lbl_r094
        '
        Me.lbl_r094.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r094.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r094.Height = 0.375!
        Me.lbl_r094.HyperLink = Nothing
        Me.lbl_r094.Left = 8.105217!
        Me.lbl_r094.Name = "lbl_r094"
        Me.lbl_r094.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; text-align: right; vertical" &
    "-align: top; ddo-char-set: 128"
        Me.lbl_r094.Text = ""
        Me.lbl_r094.Top = 1.6875!
        Me.lbl_r094.Width = 0.1875!
        '
        'txt_r_障害者数特別_同居
        '
        Me.txt_r_障害者数特別_同居.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_障害者数特別_同居.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_障害者数特別_同居.Height = 0.375!
        Me.txt_r_障害者数特別_同居.Left = 8.292715!
        Me.txt_r_障害者数特別_同居.Name = "txt_r_障害者数特別_同居"
        Me.txt_r_障害者数特別_同居.OutputFormat = resources.GetString("txt_r_障害者数特別_同居.OutputFormat")
        Me.txt_r_障害者数特別_同居.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: bottom;" &
    " ddo-char-set: 128"
        Me.txt_r_障害者数特別_同居.Text = Nothing
        Me.txt_r_障害者数特別_同居.Top = 1.6875!
        Me.txt_r_障害者数特別_同居.Width = 0.125!
        '
        'lbl_r112
        '
        Me.lbl_r112.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r112.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r112.Height = 0.3125!
        Me.lbl_r112.HyperLink = Nothing
        Me.lbl_r112.Left = 6.355217!
        Me.lbl_r112.Name = "lbl_r112"
        Me.lbl_r112.Style = "color: Black; font-size: 6pt; text-align: center; vertical-align: middle; ddo-char-s" &
    "et: 1"
        Me.lbl_r112.Text = ""
        Me.lbl_r112.Top = 2.5625!
        Me.lbl_r112.Width = 0.1875!
        '
        'lbl_r114
        '
        Me.lbl_r114.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r114.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r114.Height = 0.1875!
        Me.lbl_r114.HyperLink = Nothing
        Me.lbl_r114.Left = 6.542717!
        Me.lbl_r114.Name = "lbl_r114"
        Me.lbl_r114.Style = "color: Black; font-size: 6pt; text-align: center; vertical-align: middle; ddo-char-s" &
    "et: 1"
        Me.lbl_r114.Text = ""
        Me.lbl_r114.Top = 2.6875!
        Me.lbl_r114.Width = 0.1875!
        '
        'lbl_r116
        '
        Me.lbl_r116.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r116.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r116.Height = 0.1875!
        Me.lbl_r116.HyperLink = Nothing
        Me.lbl_r116.Left = 6.917717!
        Me.lbl_r116.Name = "lbl_r116"
        Me.lbl_r116.Style = "color: Black; font-size: 6pt; text-align: center; vertical-align: middle; ddo-char-s" &
    "et: 1"
        Me.lbl_r116.Text = ""
        Me.lbl_r116.Top = 2.6875!
        Me.lbl_r116.Width = 0.1875!
        '
        'lbl_r117
        '
        Me.lbl_r117.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r117.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r117.Height = 0.1875!
        Me.lbl_r117.HyperLink = Nothing
        Me.lbl_r117.Left = 7.105217!
        Me.lbl_r117.Name = "lbl_r117"
        Me.lbl_r117.Style = "color: Black; font-size: 6pt; text-align: center; vertical-align: middle; ddo-char-s" &
    "et: 1"
        Me.lbl_r117.Text = ""
        Me.lbl_r117.Top = 2.6875!
        Me.lbl_r117.Width = 0.1875!
        '
        'lbl_r115
        '
        Me.lbl_r115.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r115.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r115.Height = 0.1875!
        Me.lbl_r115.HyperLink = Nothing
        Me.lbl_r115.Left = 6.730217!
        Me.lbl_r115.Name = "lbl_r115"
        Me.lbl_r115.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; text-align: center; vertical" &
    "-align: middle; ddo-char-set: 128"
        Me.lbl_r115.Text = "その他"
        Me.lbl_r115.Top = 2.6875!
        Me.lbl_r115.Width = 0.1875!
        '
        'lbl_r118
        '
        Me.lbl_r118.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r118.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r118.Height = 0.3125!
        Me.lbl_r118.HyperLink = Nothing
        Me.lbl_r118.Left = 7.292715!
        Me.lbl_r118.Name = "lbl_r118"
        Me.lbl_r118.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertical-a" &
    "lign: middle; ddo-char-set: 1"
        Me.lbl_r118.Text = ""
        Me.lbl_r118.Top = 2.5625!
        Me.lbl_r118.Width = 0.1875!
        '
        'lbl_r119
        '
        Me.lbl_r119.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r119.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r119.Height = 0.3125!
        Me.lbl_r119.HyperLink = Nothing
        Me.lbl_r119.Left = 7.480215!
        Me.lbl_r119.Name = "lbl_r119"
        Me.lbl_r119.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertical-a" &
    "lign: middle; ddo-char-set: 1"
        Me.lbl_r119.Text = ""
        Me.lbl_r119.Top = 2.5625!
        Me.lbl_r119.Width = 0.1875!
        '
        'lbl_r140
        '
        Me.lbl_r140.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r140.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r140.Height = 0.3125!
        Me.lbl_r140.HyperLink = Nothing
        Me.lbl_r140.Left = 7.667715!
        Me.lbl_r140.Name = "lbl_r140"
        Me.lbl_r140.Style = "color: Black; font-size: 6pt; text-align: center; vertical-align: middle; ddo-char-s" &
    "et: 1"
        Me.lbl_r140.Text = ""
        Me.lbl_r140.Top = 2.5625!
        Me.lbl_r140.Width = 0.1875!
        '
        'lbl_r141
        '
        Me.lbl_r141.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r141.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r141.Height = 0.3125!
        Me.lbl_r141.HyperLink = Nothing
        Me.lbl_r141.Left = 7.855215!
        Me.lbl_r141.Name = "lbl_r141"
        Me.lbl_r141.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertical-a" &
    "lign: middle; ddo-char-set: 1"
        Me.lbl_r141.Text = ""
        Me.lbl_r141.Top = 2.5625!
        Me.lbl_r141.Width = 0.1875!
        '
        'lbl_r142
        '
        Me.lbl_r142.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r142.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r142.Height = 0.3125!
        Me.lbl_r142.HyperLink = Nothing
        Me.lbl_r142.Left = 8.042717!
        Me.lbl_r142.Name = "lbl_r142"
        Me.lbl_r142.Style = "color: Black; font-size: 6pt; text-align: center; vertical-align: middle; ddo-char-s" &
    "et: 1"
        Me.lbl_r142.Text = ""
        Me.lbl_r142.Top = 2.5625!
        Me.lbl_r142.Width = 0.1875!
        '
        'txt_r_本人障害者特別
        '
        Me.txt_r_本人障害者特別.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_本人障害者特別.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_本人障害者特別.DataField = "障害者特別"
        Me.txt_r_本人障害者特別.Height = 0.1875!
        Me.txt_r_本人障害者特別.Left = 6.542717!
        Me.txt_r_本人障害者特別.Name = "txt_r_本人障害者特別"
        Me.txt_r_本人障害者特別.OutputFormat = resources.GetString("txt_r_本人障害者特別.OutputFormat")
        Me.txt_r_本人障害者特別.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.txt_r_本人障害者特別.Text = Nothing
        Me.txt_r_本人障害者特別.Top = 2.875!
        Me.txt_r_本人障害者特別.Width = 0.1875!
        '
        'txt_r_本人障害者その他
        '
        Me.txt_r_本人障害者その他.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_本人障害者その他.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_本人障害者その他.DataField = "障害者一般"
        Me.txt_r_本人障害者その他.Height = 0.1875!
        Me.txt_r_本人障害者その他.Left = 6.730217!
        Me.txt_r_本人障害者その他.Name = "txt_r_本人障害者その他"
        Me.txt_r_本人障害者その他.OutputFormat = resources.GetString("txt_r_本人障害者その他.OutputFormat")
        Me.txt_r_本人障害者その他.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.txt_r_本人障害者その他.Text = Nothing
        Me.txt_r_本人障害者その他.Top = 2.875!
        Me.txt_r_本人障害者その他.Width = 0.1875!
        '
        'txt_r_寡婦一般
        '
        Me.txt_r_寡婦一般.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_寡婦一般.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_寡婦一般.DataField = "寡婦"
        Me.txt_r_寡婦一般.Height = 0.1875!
        Me.txt_r_寡婦一般.Left = 6.917717!
        Me.txt_r_寡婦一般.Name = "txt_r_寡婦一般"
        Me.txt_r_寡婦一般.OutputFormat = resources.GetString("txt_r_寡婦一般.OutputFormat")
        Me.txt_r_寡婦一般.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.txt_r_寡婦一般.Text = Nothing
        Me.txt_r_寡婦一般.Top = 2.875!
        Me.txt_r_寡婦一般.Width = 0.1875!
        '
        'txt_r_寡婦特別
        '
        Me.txt_r_寡婦特別.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_寡婦特別.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_寡婦特別.DataField = "寡婦特別"
        Me.txt_r_寡婦特別.Height = 0.1875!
        Me.txt_r_寡婦特別.Left = 7.105217!
        Me.txt_r_寡婦特別.Name = "txt_r_寡婦特別"
        Me.txt_r_寡婦特別.OutputFormat = resources.GetString("txt_r_寡婦特別.OutputFormat")
        Me.txt_r_寡婦特別.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.txt_r_寡婦特別.Text = Nothing
        Me.txt_r_寡婦特別.Top = 2.875!
        Me.txt_r_寡婦特別.Width = 0.1875!
        '
        'txt_r_寡夫
        '
        Me.txt_r_寡夫.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_寡夫.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_寡夫.DataField = "寡夫"
        Me.txt_r_寡夫.Height = 0.1875!
        Me.txt_r_寡夫.Left = 7.292715!
        Me.txt_r_寡夫.Name = "txt_r_寡夫"
        Me.txt_r_寡夫.OutputFormat = resources.GetString("txt_r_寡夫.OutputFormat")
        Me.txt_r_寡夫.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.txt_r_寡夫.Text = Nothing
        Me.txt_r_寡夫.Top = 2.875!
        Me.txt_r_寡夫.Width = 0.1875!
        '
        'txt_r_勤労学生
        '
        Me.txt_r_勤労学生.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_勤労学生.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_勤労学生.DataField = "勤労学生"
        Me.txt_r_勤労学生.Height = 0.1875!
        Me.txt_r_勤労学生.Left = 7.480215!
        Me.txt_r_勤労学生.Name = "txt_r_勤労学生"
        Me.txt_r_勤労学生.OutputFormat = resources.GetString("txt_r_勤労学生.OutputFormat")
        Me.txt_r_勤労学生.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.txt_r_勤労学生.Text = Nothing
        Me.txt_r_勤労学生.Top = 2.875!
        Me.txt_r_勤労学生.Width = 0.1875!
        '
        'txt_r_死亡退職
        '
        Me.txt_r_死亡退職.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_死亡退職.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_死亡退職.Height = 0.1875!
        Me.txt_r_死亡退職.Left = 7.667715!
        Me.txt_r_死亡退職.Name = "txt_r_死亡退職"
        Me.txt_r_死亡退職.OutputFormat = resources.GetString("txt_r_死亡退職.OutputFormat")
        Me.txt_r_死亡退職.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.txt_r_死亡退職.Text = "TextBox119"
        Me.txt_r_死亡退職.Top = 2.875!
        Me.txt_r_死亡退職.Width = 0.1875!
        '
        'txt_r_災害者
        '
        Me.txt_r_災害者.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_災害者.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_災害者.DataField = "支給2"
        Me.txt_r_災害者.Height = 0.1875!
        Me.txt_r_災害者.Left = 7.855215!
        Me.txt_r_災害者.Name = "txt_r_災害者"
        Me.txt_r_災害者.OutputFormat = resources.GetString("txt_r_災害者.OutputFormat")
        Me.txt_r_災害者.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.txt_r_災害者.Text = "TextBox120"
        Me.txt_r_災害者.Top = 2.875!
        Me.txt_r_災害者.Width = 0.1875!
        '
        'txt_r_外国人
        '
        Me.txt_r_外国人.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    End Sub
End Class
