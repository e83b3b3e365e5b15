Partial Public Class rptSLY0600_年末調整印刷2016
    Inherits GrapeCity.ActiveReports.SectionReport

    Private Sub InitializeComponentPart10()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptSLY0600_年末調整印刷2016))
        '
        'Label98
        '
        Me.Label98.Left = 0.2301183!
        Me.Label98.Name = "Label98"
        Me.Label98.Style = "color: Black; font-family: ＭＳ 明朝; font-size: 5.25pt; text-align: center; vertical-align: top; ddo-char-set: 1"
        Me.Label98.Text = "(摘要)"
        Me.Label98.Top = 2.637795!
        Me.Label98.Width = 0.3312994!
        '
        'Label99
        '
        Me.Label99.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label99.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label99.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label99.Height = 0.2527559!
        Me.Label99.HyperLink = Nothing
        Me.Label99.Left = 0.2299216!
        Me.Label99.Name = "Label99"
        Me.Label99.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label99.Text = "生命保険料の金額の　　内訳"
        Me.Label99.Top = 3.137795!
        Me.Label99.Width = 0.4031496!
        '
        'Label100
        '
        Me.Label100.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label100.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label100.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label100.Height = 0.5070868!
        Me.Label100.HyperLink = Nothing
        Me.Label100.Left = 0.2299216!
        Me.Label100.Name = "Label100"
        Me.Label100.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label100.Text = "住宅借入金等特別控除の額の内訳"
        Me.Label100.Top = 3.390551!
        Me.Label100.Width = 0.4031497!
        '
        'txt_l_住宅借入金等_特別控除適用数
        '
        Me.txt_l_住宅借入金等_特別控除適用数.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_住宅借入金等_特別控除適用数.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_住宅借入金等_特別控除適用数.Height = 0.2527559!
        Me.txt_l_住宅借入金等_特別控除適用数.Left = 1.073229!
        Me.txt_l_住宅借入金等_特別控除適用数.Name = "txt_l_住宅借入金等_特別控除適用数"
        Me.txt_l_住宅借入金等_特別控除適用数.OutputFormat = resources.GetString("txt_l_住宅借入金等_特別控除適用数.OutputFormat")
        Me.txt_l_住宅借入金等_特別控除適用数.ShrinkToFit = True
        Me.txt_l_住宅借入金等_特別控除適用数.Style = "font-family: ＭＳ 明朝; font-size: 6.75pt; text-align: center; vertical-align: bottom; ddo-char-set: 128; ddo-shrink-to-fit: true"
        Me.txt_l_住宅借入金等_特別控除適用数.Text = Nothing
        Me.txt_l_住宅借入金等_特別控除適用数.Top = 3.390551!
        Me.txt_l_住宅借入金等_特別控除適用数.Width = 0.5751964!
        '
        'txt_l_住宅借入金等_特別控除可能額
        '
        Me.txt_l_住宅借入金等_特別控除可能額.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_住宅借入金等_特別控除可能額.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_住宅借入金等_特別控除可能額.Height = 0.2527559!
        Me.txt_l_住宅借入金等_特別控除可能額.Left = 1.073229!
        Me.txt_l_住宅借入金等_特別控除可能額.Name = "txt_l_住宅借入金等_特別控除可能額"
        Me.txt_l_住宅借入金等_特別控除可能額.OutputFormat = resources.GetString("txt_l_住宅借入金等_特別控除可能額.OutputFormat")
        Me.txt_l_住宅借入金等_特別控除可能額.ShrinkToFit = True
        Me.txt_l_住宅借入金等_特別控除可能額.Style = "font-family: ＭＳ 明朝; font-size: 6.75pt; text-align: center; vertical-align: bottom; white-space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_l_住宅借入金等_特別控除可能額.Text = Nothing
        Me.txt_l_住宅借入金等_特別控除可能額.Top = 3.643307!
        Me.txt_l_住宅借入金等_特別控除可能額.Width = 0.5751964!
        '
        'txt_l_居住開始年月1
        '
        Me.txt_l_居住開始年月1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_居住開始年月1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_居住開始年月1.Height = 0.2527559!
        Me.txt_l_居住開始年月1.Left = 2.05!
        Me.txt_l_居住開始年月1.Name = "txt_l_居住開始年月1"
        Me.txt_l_居住開始年月1.OutputFormat = resources.GetString("txt_l_居住開始年月1.OutputFormat")
        Me.txt_l_居住開始年月1.Style = "font-family: ＭＳ 明朝; font-size: 6.75pt; text-align: right; vertical-align: bottom; ddo-char-set: 128"
        Me.txt_l_居住開始年月1.Text = Nothing
        Me.txt_l_居住開始年月1.Top = 3.390551!
        Me.txt_l_居住開始年月1.Width = 0.9523628!
        '
        'txt_l_居住開始年月2
        '
        Me.txt_l_居住開始年月2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_居住開始年月2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_居住開始年月2.Height = 0.2527559!
        Me.txt_l_居住開始年月2.Left = 2.05!
        Me.txt_l_居住開始年月2.Name = "txt_l_居住開始年月2"
        Me.txt_l_居住開始年月2.OutputFormat = resources.GetString("txt_l_居住開始年月2.OutputFormat")
        Me.txt_l_居住開始年月2.Style = "font-family: ＭＳ 明朝; font-size: 6.75pt; text-align: right; vertical-align: bottom; ddo-char-set: 128"
        Me.txt_l_居住開始年月2.Text = Nothing
        Me.txt_l_居住開始年月2.Top = 3.643307!
        Me.txt_l_居住開始年月2.Width = 0.9523628!
        '
        'txt_l_住宅借入金等_特別控除区分1
        '
        Me.txt_l_住宅借入金等_特別控除区分1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_住宅借入金等_特別控除区分1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_住宅借入金等_特別控除区分1.Height = 0.2527559!
        Me.txt_l_住宅借入金等_特別控除区分1.Left = 3.553544!
        Me.txt_l_住宅借入金等_特別控除区分1.Name = "txt_l_住宅借入金等_特別控除区分1"
        Me.txt_l_住宅借入金等_特別控除区分1.OutputFormat = resources.GetString("txt_l_住宅借入金等_特別控除区分1.OutputFormat")
        Me.txt_l_住宅借入金等_特別控除区分1.Style = "font-family: ＭＳ 明朝; font-size: 6.75pt; text-align: center; vertical-align: bottom; ddo-char-set: 128"
        Me.txt_l_住宅借入金等_特別控除区分1.Text = Nothing
        Me.txt_l_住宅借入金等_特別控除区分1.Top = 3.385827!
        Me.txt_l_住宅借入金等_特別控除区分1.Width = 0.4401575!
        '
        'txt_l_住宅借入金等_特別控除区分2
        '
        Me.txt_l_住宅借入金等_特別控除区分2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_住宅借入金等_特別控除区分2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_住宅借入金等_特別控除区分2.Height = 0.2527559!
        Me.txt_l_住宅借入金等_特別控除区分2.Left = 3.553544!
        Me.txt_l_住宅借入金等_特別控除区分2.Name = "txt_l_住宅借入金等_特別控除区分2"
        Me.txt_l_住宅借入金等_特別控除区分2.OutputFormat = resources.GetString("txt_l_住宅借入金等_特別控除区分2.OutputFormat")
        Me.txt_l_住宅借入金等_特別控除区分2.Style = "font-family: ＭＳ 明朝; font-size: 6.75pt; text-align: center; vertical-align: bottom; ddo-char-set: 128"
        Me.txt_l_住宅借入金等_特別控除区分2.Text = Nothing
        Me.txt_l_住宅借入金等_特別控除区分2.Top = 3.643307!
        Me.txt_l_住宅借入金等_特別控除区分2.Width = 0.4401575!
        '
        'txt_l_住宅借入金等_年末残高1
        '
        Me.txt_l_住宅借入金等_年末残高1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_住宅借入金等_年末残高1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_住宅借入金等_年末残高1.Height = 0.2527559!
        Me.txt_l_住宅借入金等_年末残高1.Left = 4.474017!
        Me.txt_l_住宅借入金等_年末残高1.Name = "txt_l_住宅借入金等_年末残高1"
        Me.txt_l_住宅借入金等_年末残高1.OutputFormat = resources.GetString("txt_l_住宅借入金等_年末残高1.OutputFormat")
        Me.txt_l_住宅借入金等_年末残高1.ShrinkToFit = True
        Me.txt_l_住宅借入金等_年末残高1.Style = "font-family: ＭＳ 明朝; font-size: 6.75pt; text-align: right; vertical-align: bottom; ddo-char-set: 128; ddo-shrink-to-fit: true"
        Me.txt_l_住宅借入金等_年末残高1.Text = Nothing
        Me.txt_l_住宅借入金等_年末残高1.Top = 3.385827!
        Me.txt_l_住宅借入金等_年末残高1.Width = 0.843308!
        '
        'txt_l_住宅借入金等_年末残高2
        '
        Me.txt_l_住宅借入金等_年末残高2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_住宅借入金等_年末残高2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_住宅借入金等_年末残高2.Height = 0.2527559!
        Me.txt_l_住宅借入金等_年末残高2.Left = 4.474017!
        Me.txt_l_住宅借入金等_年末残高2.Name = "txt_l_住宅借入金等_年末残高2"
        Me.txt_l_住宅借入金等_年末残高2.OutputFormat = resources.GetString("txt_l_住宅借入金等_年末残高2.OutputFormat")
        Me.txt_l_住宅借入金等_年末残高2.ShrinkToFit = True
        Me.txt_l_住宅借入金等_年末残高2.Style = "font-family: ＭＳ 明朝; font-size: 6.75pt; text-align: right; vertical-align: bottom; ddo-char-set: 128; ddo-shrink-to-fit: true"
        Me.txt_l_住宅借入金等_年末残高2.Text = Nothing
        Me.txt_l_住宅借入金等_年末残高2.Top = 3.643307!
        Me.txt_l_住宅借入金等_年末残高2.Width = 0.843307!
        '
        'Label101
        '
        Me.Label101.Height = 0.125!
        Me.Label101.HyperLink = Nothing
        Me.Label101.Left = 5.167717!
        Me.Label101.Name = "Label101"
        Me.Label101.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertical-align: top; ddo-char-set: 128"
        Me.Label101.Text = "円"
        Me.Label101.Top = 3.390551!
        Me.Label101.Width = 0.125!
        '
        'Label102
        '
        Me.Label102.Height = 0.125!
        Me.Label102.HyperLink = Nothing
        Me.Label102.Left = 5.167717!
        Me.Label102.Name = "Label102"
        Me.Label102.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertical-align: top; ddo-char-set: 128"
        Me.Label102.Text = "円"
        Me.Label102.Top = 3.643307!
        Me.Label102.Width = 0.125!
        '
        'Label103
        '
        Me.Label103.Height = 0.125!
        Me.Label103.HyperLink = Nothing
        Me.Label103.Left = 1.513386!
        Me.Label103.Name = "Label103"
        Me.Label103.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertical-align: top; ddo-char-set: 128"
        Me.Label103.Text = "円"
        Me.Label103.Top = 3.643307!
        Me.Label103.Width = 0.125!
        '
        'Label104
        '
        Me.Label104.Height = 0.125!
        Me.Label104.HyperLink = Nothing
        Me.Label104.Left = 1.513386!
        Me.Label104.Name = "Label104"
        Me.Label104.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertical-align: top; ddo-char-set: 128"
        Me.Label104.Text = "円"
        Me.Label104.Top = 3.385827!
        Me.Label104.Visible = False
        Me.Label104.Width = 0.125!
        '
        'Label105
        '
        Me.Label105.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label105.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label105.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label105.Height = 0.4401575!
        Me.Label105.HyperLink = Nothing
        Me.Label105.Left = 0.2299216!
        Me.Label105.Name = "Label105"
        Me.Label105.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label105.Text = "控除対象　配偶者"
        Me.Label105.Top = 3.897638!
        Me.Label105.Width = 0.3314961!
        '
        'Label106
        '
        Me.Label106.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label106.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label106.Height = 0.4417325!
        Me.Label106.HyperLink = Nothing
        Me.Label106.Left = 3.553544!
        Me.Label106.Name = "Label106"
        Me.Label106.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 4.8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label106.Text = "国民年金保険　　料等の金額"
        Me.Label106.Top = 3.896063!
        Me.Label106.Width = 0.4401575!
        '
        'TextBox41
        '
        Me.TextBox41.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox41.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox41.DataField = "国民年金料"
        Me.TextBox41.Height = 0.4417325!
        Me.TextBox41.Left = 4.002362!
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.OutputFormat = resources.GetString("TextBox41.OutputFormat")
        Me.TextBox41.Style = "font-family: ＭＳ 明朝; font-size: 7pt; text-align: right; vertical-align: bottom; ddo-char-set: 1"
        Me.TextBox41.Text = "99999"
        Me.TextBox41.Top = 3.896063!
        Me.TextBox41.Width = 0.4874016!
        '
        'Label107
        '
        Me.Label107.Height = 0.125!
        Me.Label107.HyperLink = Nothing
        Me.Label107.Left = 4.334646!
        Me.Label107.Name = "Label107"
        Me.Label107.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: right; vertical-align: top; ddo-char-set: 128"
        Me.Label107.Text = "円"
        Me.Label107.Top = 3.897638!
        Me.Label107.Width = 0.125!
        '
        'txt_配偶者ふりがな
        '
        Me.txt_配偶者ふりがな.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Dot
        Me.txt_配偶者ふりがな.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_配偶者ふりがな.Height = 0.1181104!
        Me.txt_配偶者ふりがな.Left = 0.9358271!
        Me.txt_配偶者ふりがな.Name = "txt_配偶者ふりがな"
        Me.txt_配偶者ふりがな.OutputFormat = resources.GetString("txt_配偶者ふりがな.OutputFormat")
        Me.txt_配偶者ふりがな.Style = "font-family: ＭＳ 明朝; font-size: 6.75pt; text-align: center; vertical-align: bottom; ddo-char-set: 128"
        Me.txt_配偶者ふりがな.Text = Nothing
        Me.txt_配偶者ふりがな.Top = 3.897638!
        Me.txt_配偶者ふりがな.Width = 1.204725!
        '
        'txt_配偶者氏名
        '
        Me.txt_配偶者氏名.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_配偶者氏名.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_配偶者氏名.Height = 0.1968505!
        Me.txt_配偶者氏名.Left = 0.9358271!
        Me.txt_配偶者氏名.Name = "txt_配偶者氏名"
        Me.txt_配偶者氏名.OutputFormat = resources.GetString("txt_配偶者氏名.OutputFormat")
        Me.txt_配偶者氏名.Style = "font-family: ＭＳ 明朝; font-size: 6.75pt; text-align: center; vertical-align: bottom; ddo-char-set: 128"
        Me.txt_配偶者氏名.Text = Nothing
        Me.txt_配偶者氏名.Top = 4.015749!
        Me.txt_配偶者氏名.Width = 1.204725!
        '
        'Label108
        '
        Me.Label108.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label108.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label108.Height = 0.1251969!
        Me.Label108.HyperLink = Nothing
        Me.Label108.Left = 0.5614177!
        Me.Label108.Name = "Label108"
        Me.Label108.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label108.Text = "個人番号"
        Me.Label108.Top = 4.212599!
        Me.Label108.Width = 0.3744095!
        '
        'txt_配偶者MYN1
        '
        Me.txt_配偶者MYN1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_配偶者MYN1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_配偶者MYN1.Height = 0.125!
        Me.txt_配偶者MYN1.Left = 0.9358269!
        Me.txt_配偶者MYN1.Name = "txt_配偶者MYN1"
        Me.txt_配偶者MYN1.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txt_配偶者MYN1.Text = "9"
        Me.txt_配偶者MYN1.Top = 4.212599!
        Me.txt_配偶者MYN1.Width = 0.1338583!
        '
        'txt_配偶者MYN3
        '
        Me.txt_配偶者MYN3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_配偶者MYN3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_配偶者MYN3.Height = 0.125!
        Me.txt_配偶者MYN3.Left = 1.203544!
        Me.txt_配偶者MYN3.Name = "txt_配偶者MYN3"
        Me.txt_配偶者MYN3.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txt_配偶者MYN3.Text = "9"
        Me.txt_配偶者MYN3.Top = 4.212599!
        Me.txt_配偶者MYN3.Width = 0.1338583!
        '
        'txt_配偶者MYN4
        '
        Me.txt_配偶者MYN4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_配偶者MYN4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_配偶者MYN4.Height = 0.125!
        Me.txt_配偶者MYN4.Left = 1.337402!
        Me.txt_配偶者MYN4.Name = "txt_配偶者MYN4"
        Me.txt_配偶者MYN4.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txt_配偶者MYN4.Text = "9"
        Me.txt_配偶者MYN4.Top = 4.212599!
        Me.txt_配偶者MYN4.Width = 0.1338583!
        '
        'txt_配偶者MYN5
        '
        Me.txt_配偶者MYN5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_配偶者MYN5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_配偶者MYN5.Height = 0.125!
        Me.txt_配偶者MYN5.Left = 1.47126!
        Me.txt_配偶者MYN5.Name = "txt_配偶者MYN5"
        Me.txt_配偶者MYN5.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txt_配偶者MYN5.Text = "9"
        Me.txt_配偶者MYN5.Top = 4.212599!
        Me.txt_配偶者MYN5.Width = 0.1338583!
        '
        'txt_配偶者MYN6
        '
        Me.txt_配偶者MYN6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_配偶者MYN6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_配偶者MYN6.Height = 0.125!
        Me.txt_配偶者MYN6.Left = 1.605119!
        Me.txt_配偶者MYN6.Name = "txt_配偶者MYN6"
        Me.txt_配偶者MYN6.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txt_配偶者MYN6.Text = "9"
        Me.txt_配偶者MYN6.Top = 4.212599!
        Me.txt_配偶者MYN6.Width = 0.1338583!
        '
        'txt_配偶者MYN7
        '
        Me.txt_配偶者MYN7.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_配偶者MYN7.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_配偶者MYN7.Height = 0.125!
        Me.txt_配偶者MYN7.Left = 1.738977!
        Me.txt_配偶者MYN7.Name = "txt_配偶者MYN7"
        Me.txt_配偶者MYN7.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txt_配偶者MYN7.Text = "9"
        Me.txt_配偶者MYN7.Top = 4.212599!
        Me.txt_配偶者MYN7.Width = 0.1338583!
        '
        'txt_配偶者MYN8
        '
        Me.txt_配偶者MYN8.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_配偶者MYN8.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_配偶者MYN8.Height = 0.125!
        Me.txt_配偶者MYN8.Left = 1.872835!
        Me.txt_配偶者MYN8.Name = "txt_配偶者MYN8"
        Me.txt_配偶者MYN8.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txt_配偶者MYN8.Text = "9"
        Me.txt_配偶者MYN8.Top = 4.212599!
        Me.txt_配偶者MYN8.Width = 0.1338583!
        '
        'txt_配偶者MYN9
        '
        Me.txt_配偶者MYN9.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_配偶者MYN9.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_配偶者MYN9.Height = 0.125!
        Me.txt_配偶者MYN9.Left = 2.006694!
        Me.txt_配偶者MYN9.Name = "txt_配偶者MYN9"
        Me.txt_配偶者MYN9.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txt_配偶者MYN9.Text = "9"
        Me.txt_配偶者MYN9.Top = 4.212599!
        Me.txt_配偶者MYN9.Width = 0.1338583!
        '
        'txt_配偶者MYN10
        '
        Me.txt_配偶者MYN10.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_配偶者MYN10.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_配偶者MYN10.Height = 0.125!
        Me.txt_配偶者MYN10.Left = 2.140552!
        Me.txt_配偶者MYN10.Name = "txt_配偶者MYN10"
        Me.txt_配偶者MYN10.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txt_配偶者MYN10.Text = "9"
        Me.txt_配偶者MYN10.Top = 4.212599!
        Me.txt_配偶者MYN10.Width = 0.1338583!
        '
        'txt_配偶者MYN2
        '
        Me.txt_配偶者MYN2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_配偶者MYN2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_配偶者MYN2.Height = 0.125!
        Me.txt_配偶者MYN2.Left = 1.069685!
        Me.txt_配偶者MYN2.Name = "txt_配偶者MYN2"
        Me.txt_配偶者MYN2.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txt_配偶者MYN2.Text = "9"
        Me.txt_配偶者MYN2.Top = 4.212599!
        Me.txt_配偶者MYN2.Width = 0.1338583!
        '
        'txt_配偶者MYN11
        '
        Me.txt_配偶者MYN11.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_配偶者MYN11.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_配偶者MYN11.Height = 0.125!
        Me.txt_配偶者MYN11.Left = 2.27441!
        Me.txt_配偶者MYN11.Name = "txt_配偶者MYN11"
        Me.txt_配偶者MYN11.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txt_配偶者MYN11.Text = "9"
        Me.txt_配偶者MYN11.Top = 4.212599!
        Me.txt_配偶者MYN11.Width = 0.1338583!
        '
        'txt_配偶者MYN12
        '
        Me.txt_配偶者MYN12.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_配偶者MYN12.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_配偶者MYN12.Height = 0.125!
        Me.txt_配偶者MYN12.Left = 2.408268!
        Me.txt_配偶者MYN12.Name = "txt_配偶者MYN12"
        Me.txt_配偶者MYN12.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txt_配偶者MYN12.Text = "9"
        Me.txt_配偶者MYN12.Top = 4.212599!
        Me.txt_配偶者MYN12.Width = 0.1338583!
        '
        'txt_配偶者区分
        '
        Me.txt_配偶者区分.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_配偶者区分.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_配偶者区分.Height = 0.3149607!
        Me.txt_配偶者区分.Left = 2.273229!
        Me.txt_配偶者区分.Name = "txt_配偶者区分"
        Me.txt_配偶者区分.OutputFormat = resources.GetString("txt_配偶者区分.OutputFormat")
        Me.txt_配偶者区分.Style = "font-family: ＭＳ 明朝; font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txt_配偶者区分.Text = "○"
        Me.txt_配偶者区分.Top = 3.897638!
        Me.txt_配偶者区分.Width = 0.2688978!
        '
        'txt_扶養ふりがな1
        '
        Me.txt_扶養ふりがな1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Dot
        Me.txt_扶養ふりがな1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養ふりがな1.Height = 0.1181104!
        Me.txt_扶養ふりがな1.Left = 0.9358271!
        Me.txt_扶養ふりがな1.Name = "txt_扶養ふりがな1"
        Me.txt_扶養ふりがな1.OutputFormat = resources.GetString("txt_扶養ふりがな1.OutputFormat")
        Me.txt_扶養ふりがな1.Style = "font-family: ＭＳ 明朝; font-size: 6.75pt; text-align: center; vertical-align: bottom; ddo-char-set: 128"
        Me.txt_扶養ふりがな1.Text = Nothing
        Me.txt_扶養ふりがな1.Top = 4.33937!
        Me.txt_扶養ふりがな1.Width = 1.204724!
        '
        'txt_扶養氏名1
        '
        Me.txt_扶養氏名1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養氏名1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養氏名1.Height = 0.1968506!
        Me.txt_扶養氏名1.Left = 0.9358271!
        Me.txt_扶養氏名1.Name = "txt_扶養氏名1"
        Me.txt_扶養氏名1.OutputFormat = resources.GetString("txt_扶養氏名1.OutputFormat")
        Me.txt_扶養氏名1.Style = "font-family: ＭＳ 明朝; font-size: 6.75pt; text-align: center; vertical-align: bottom; ddo-char-set: 128"
        Me.txt_扶養氏名1.Text = Nothing
        Me.txt_扶養氏名1.Top = 4.457481!
        Me.txt_扶養氏名1.Width = 1.204724!
        '
        'Label109
        '
        Me.Label109.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label109.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label109.Height = 0.1251969!
        Me.Label109.HyperLink = Nothing
        Me.Label109.Left = 0.5614177!
        Me.Label109.Name = "Label109"
        Me.Label109.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label109.Text = "個人番号"
        Me.Label109.Top = 4.654134!
        Me.Label109.Width = 0.3744095!
        '
        'txt_扶養MYN1_1
        '
        Me.txt_扶養MYN1_1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN1_1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN1_1.Height = 0.125!
        Me.txt_扶養MYN1_1.Left = 0.9358267!
        Me.txt_扶養MYN1_1.Name = "txt_扶養MYN1_1"
        Me.txt_扶養MYN1_1.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txt_扶養MYN1_1.Text = "9"
        Me.txt_扶養MYN1_1.Top = 4.654331!
        Me.txt_扶養MYN1_1.Width = 0.1338583!
        '
        'txt_扶養MYN1_3
        '
        Me.txt_扶養MYN1_3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN1_3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN1_3.Height = 0.125!
        Me.txt_扶養MYN1_3.Left = 1.203543!
        Me.txt_扶養MYN1_3.Name = "txt_扶養MYN1_3"
        Me.txt_扶養MYN1_3.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txt_扶養MYN1_3.Text = "9"
        Me.txt_扶養MYN1_3.Top = 4.654331!
        Me.txt_扶養MYN1_3.Width = 0.1338583!
        '
        'txt_扶養MYN1_4
        '
        Me.txt_扶養MYN1_4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN1_4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN1_4.Height = 0.125!
        Me.txt_扶養MYN1_4.Left = 1.337401!
        Me.txt_扶養MYN1_4.Name = "txt_扶養MYN1_4"
        Me.txt_扶養MYN1_4.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txt_扶養MYN1_4.Text = "9"
        Me.txt_扶養MYN1_4.Top = 4.654331!
        Me.txt_扶養MYN1_4.Width = 0.1338583!
        '
        'txt_扶養MYN1_5
        '
        Me.txt_扶養MYN1_5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN1_5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN1_5.Height = 0.125!
        Me.txt_扶養MYN1_5.Left = 1.47126!
        Me.txt_扶養MYN1_5.Name = "txt_扶養MYN1_5"
        Me.txt_扶養MYN1_5.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txt_扶養MYN1_5.Text = "9"
        Me.txt_扶養MYN1_5.Top = 4.654331!
        Me.txt_扶養MYN1_5.Width = 0.1338583!
        '
        'txt_扶養MYN1_6
        '
        Me.txt_扶養MYN1_6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN1_6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN1_6.Height = 0.125!
        Me.txt_扶養MYN1_6.Left = 1.605118!
        Me.txt_扶養MYN1_6.Name = "txt_扶養MYN1_6"
        Me.txt_扶養MYN1_6.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txt_扶養MYN1_6.Text = "9"
        Me.txt_扶養MYN1_6.Top = 4.654331!
        Me.txt_扶養MYN1_6.Width = 0.1338583!
        '
        'txt_扶養MYN1_7
        '
        Me.txt_扶養MYN1_7.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN1_7.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN1_7.Height = 0.125!
        Me.txt_扶養MYN1_7.Left = 1.738976!
        Me.txt_扶養MYN1_7.Name = "txt_扶養MYN1_7"
        Me.txt_扶養MYN1_7.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txt_扶養MYN1_7.Text = "9"
        Me.txt_扶養MYN1_7.Top = 4.654331!
        Me.txt_扶養MYN1_7.Width = 0.1338583!
        '
        'txt_扶養MYN1_8
        '
        Me.txt_扶養MYN1_8.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN1_8.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN1_8.Height = 0.125!
        Me.txt_扶養MYN1_8.Left = 1.872835!
        Me.txt_扶養MYN1_8.Name = "txt_扶養MYN1_8"
        Me.txt_扶養MYN1_8.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txt_扶養MYN1_8.Text = "9"
        Me.txt_扶養MYN1_8.Top = 4.654331!
        Me.txt_扶養MYN1_8.Width = 0.1338583!
        '
        'txt_扶養MYN1_9
        '
        Me.txt_扶養MYN1_9.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN1_9.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN1_9.Height = 0.125!
        Me.txt_扶養MYN1_9.Left = 2.006693!
        Me.txt_扶養MYN1_9.Name = "txt_扶養MYN1_9"
        Me.txt_扶養MYN1_9.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txt_扶養MYN1_9.Text = "9"
        Me.txt_扶養MYN1_9.Top = 4.654331!
        Me.txt_扶養MYN1_9.Width = 0.1338583!
        '
        'txt_扶養MYN1_10
        '
        Me.txt_扶養MYN1_10.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN1_10.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN1_10.Height = 0.125!
        Me.txt_扶養MYN1_10.Left = 2.140551!
        Me.txt_扶養MYN1_10.Name = "txt_扶養MYN1_10"
        Me.txt_扶養MYN1_10.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txt_扶養MYN1_10.Text = "9"
        Me.txt_扶養MYN1_10.Top = 4.654331!
        Me.txt_扶養MYN1_10.Width = 0.1338583!
        '
        'txt_扶養MYN1_2
        '
        Me.txt_扶養MYN1_2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN1_2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN1_2.Height = 0.125!
        Me.txt_扶養MYN1_2.Left = 1.069685!
        Me.txt_扶養MYN1_2.Name = "txt_扶養MYN1_2"
        Me.txt_扶養MYN1_2.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txt_扶養MYN1_2.Text = "9"
        Me.txt_扶養MYN1_2.Top = 4.654331!
        Me.txt_扶養MYN1_2.Width = 0.1338583!
        '
        'txt_扶養MYN1_11
        '
        Me.txt_扶養MYN1_11.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN1_11.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN1_11.Height = 0.125!
        Me.txt_扶養MYN1_11.Left = 2.27441!
        Me.txt_扶養MYN1_11.Name = "txt_扶養MYN1_11"
        Me.txt_扶養MYN1_11.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txt_扶養MYN1_11.Text = "9"
        Me.txt_扶養MYN1_11.Top = 4.654331!
        Me.txt_扶養MYN1_11.Width = 0.1338583!
        '
        'txt_扶養MYN1_12
        '
        Me.txt_扶養MYN1_12.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN1_12.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN1_12.Height = 0.125!
        Me.txt_扶養MYN1_12.Left = 2.408268!
        Me.txt_扶養MYN1_12.Name = "txt_扶養MYN1_12"
        Me.txt_扶養MYN1_12.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txt_扶養MYN1_12.Text = "9"
        Me.txt_扶養MYN1_12.Top = 4.654331!
        Me.txt_扶養MYN1_12.Width = 0.1338583!
        '
        'txt_扶養区分1
        '
        Me.txt_扶養区分1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養区分1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養区分1.Height = 0.3149607!
        Me.txt_扶養区分1.Left = 2.273228!
        Me.txt_扶養区分1.Name = "txt_扶養区分1"
        Me.txt_扶養区分1.OutputFormat = resources.GetString("txt_扶養区分1.OutputFormat")
        Me.txt_扶養区分1.Style = "font-family: ＭＳ 明朝; font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txt_扶養区分1.Text = Nothing
        Me.txt_扶養区分1.Top = 4.33937!
        Me.txt_扶養区分1.Width = 0.2688978!
        '
        'txt_扶養ふりがな2
        '
        Me.txt_扶養ふりがな2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Dot
        Me.txt_扶養ふりがな2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養ふりがな2.Height = 0.1181104!
        Me.txt_扶養ふりがな2.Left = 0.9358271!
        Me.txt_扶養ふりがな2.Name = "txt_扶養ふりがな2"
        Me.txt_扶養ふりがな2.OutputFormat = resources.GetString("txt_扶養ふりがな2.OutputFormat")
        Me.txt_扶養ふりがな2.Style = "font-family: ＭＳ 明朝; font-size: 6.75pt; text-align: center; vertical-align: bottom; ddo-char-set: 128"
        Me.txt_扶養ふりがな2.Text = Nothing
        Me.txt_扶養ふりがな2.Top = 4.779528!
        Me.txt_扶養ふりがな2.Width = 1.204724!
        '
        'txt_扶養氏名2
        '
        Me.txt_扶養氏名2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養氏名2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養氏名2.Height = 0.1968506!
        Me.txt_扶養氏名2.Left = 0.9358271!
        Me.txt_扶養氏名2.Name = "txt_扶養氏名2"
        Me.txt_扶養氏名2.OutputFormat = resources.GetString("txt_扶養氏名2.OutputFormat")
        Me.txt_扶養氏名2.Style = "font-family: ＭＳ 明朝; font-size: 6.75pt; text-align: center; vertical-align: bottom; ddo-char-set: 128"
        Me.txt_扶養氏名2.Text = Nothing
        Me.txt_扶養氏名2.Top = 4.897638!
        Me.txt_扶養氏名2.Width = 1.204724!
        '
        'Label110
        '
        Me.Label110.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label110.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label110.Height = 0.1251969!
        Me.Label110.HyperLink = Nothing
        Me.Label110.Left = 0.5614177!
        Me.Label110.Name = "Label110"
        Me.Label110.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label110.Text = "個人番号"
        Me.Label110.Top = 5.094488!
        Me.Label110.Width = 0.3744095!
        '
        'txt_扶養MYN2_1
        '
        Me.txt_扶養MYN2_1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN2_1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN2_1.Height = 0.125!
        Me.txt_扶養MYN2_1.Left = 0.9358267!
        Me.txt_扶養MYN2_1.Name = "txt_扶養MYN2_1"
        Me.txt_扶養MYN2_1.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txt_扶養MYN2_1.Text = "9"
        Me.txt_扶養MYN2_1.Top = 5.094488!
        Me.txt_扶養MYN2_1.Width = 0.1338583!
        '
        'txt_扶養MYN2_3
        '
        Me.txt_扶養MYN2_3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN2_3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN2_3.Height = 0.125!
        Me.txt_扶養MYN2_3.Left = 1.203543!
        Me.txt_扶養MYN2_3.Name = "txt_扶養MYN2_3"
        Me.txt_扶養MYN2_3.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txt_扶養MYN2_3.Text = "9"
    End Sub

End Class
