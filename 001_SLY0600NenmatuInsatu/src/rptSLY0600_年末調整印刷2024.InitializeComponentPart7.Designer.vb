Partial Public Class rptSLY0600_年末調整印刷2024
    Inherits GrapeCity.ActiveReports.SectionReport

    '注意: 以下のプロシージャは ActiveReports デザイナで必要です。
    'ActiveReports デザイナを使用して変更することができます。
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptSLY0600_年末調整印刷2024))
        CType(Me.lbl_r065, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r065, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r065, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.lbl_r065.HyperLink = Nothing
        CType(Me.lbl_r065, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.042717!
        CType(Me.lbl_r065, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_r065"
        Me.lbl_r065.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6.75pt; text-align: center; vert" &
    "ical-align: middle; ddo-char-set: 128"
        Me.lbl_r065.Text = "特　定"
        CType(Me.lbl_r065, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.5625!
        CType(Me.lbl_r065, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.lbl_r073, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r073, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r073, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.375!
        Me.lbl_r073.HyperLink = Nothing
        CType(Me.lbl_r073, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 9.792715!
        CType(Me.lbl_r073, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_r073"
        Me.lbl_r073.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertical" &
    "-align: middle; ddo-char-set: 128"
        Me.lbl_r073.Text = "地震保険料の控除額"
        CType(Me.lbl_r073, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.3125!
        CType(Me.lbl_r073, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5!
        CType(Me.lbl_r074, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r074, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r074, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.375!
        Me.lbl_r074.HyperLink = Nothing
        CType(Me.lbl_r074, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 10.29272!
        CType(Me.lbl_r074, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_r074"
        Me.lbl_r074.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertical" &
    "-align: middle; ddo-char-set: 128"
        Me.lbl_r074.Text = "住宅借入金等特別控除の額"
        CType(Me.lbl_r074, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.3125!
        CType(Me.lbl_r074, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5625!
        CType(Me.lbl_r145, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r145, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r145, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1875!
        Me.lbl_r145.HyperLink = Nothing
        CType(Me.lbl_r145, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 8.230215!
        CType(Me.lbl_r145, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_r145"
        Me.lbl_r145.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; text-align: center; vert" &
    "ical-align: middle; ddo-char-set: 128"
        Me.lbl_r145.Text = "就職"
        CType(Me.lbl_r145, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.6875!
        CType(Me.lbl_r145, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1875!
        CType(Me.lbl_r146, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r146, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r146, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1875!
        Me.lbl_r146.HyperLink = Nothing
        CType(Me.lbl_r146, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 8.417715!
        CType(Me.lbl_r146, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_r146"
        Me.lbl_r146.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; text-align: center; vert" &
    "ical-align: middle; ddo-char-set: 128"
        Me.lbl_r146.Text = "退職"
        CType(Me.lbl_r146, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.6875!
        CType(Me.lbl_r146, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1875!
        CType(Me.lbl_r143, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r143, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r143, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.lbl_r143.HyperLink = Nothing
        CType(Me.lbl_r143, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 8.230215!
        CType(Me.lbl_r143, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_r143"
        Me.lbl_r143.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; verti" &
    "cal-align: middle; ddo-char-set: 1"
        Me.lbl_r143.Text = "中 途 就 ・ 退 職"
        CType(Me.lbl_r143, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.5625!
        CType(Me.lbl_r143, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.0625!
        CType(Me.lbl_r070, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r070, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r070, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.25!
        Me.lbl_r070.HyperLink = Nothing
        CType(Me.lbl_r070, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 8.292715!
        CType(Me.lbl_r070, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_r070"
        Me.lbl_r070.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertical" &
    "-align: middle; ddo-char-set: 128"
        Me.lbl_r070.Text = "障害者の数（本人を除く）"
        CType(Me.lbl_r070, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.3125!
        CType(Me.lbl_r070, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5!
        CType(Me.lbl_r071, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r071, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r071, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.375!
        Me.lbl_r071.HyperLink = Nothing
        CType(Me.lbl_r071, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 8.792715!
        CType(Me.lbl_r071, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_r071"
        Me.lbl_r071.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertical" &
    "-align: middle; ddo-char-set: 128"
        Me.lbl_r071.Text = "社会保険料等の金額"
        CType(Me.lbl_r071, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.3125!
        CType(Me.lbl_r071, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5!
        CType(Me.lbl_r072, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r072, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r072, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.375!
        Me.lbl_r072.HyperLink = Nothing
        CType(Me.lbl_r072, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 9.292715!
        CType(Me.lbl_r072, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_r072"
        Me.lbl_r072.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertical" &
    "-align: middle; ddo-char-set: 128"
        Me.lbl_r072.Text = "生命保険料の控除額"
        CType(Me.lbl_r072, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.3125!
        CType(Me.lbl_r072, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5!
        CType(Me.lbl_r103, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r103, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r103, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.lbl_r103.HyperLink = Nothing
        CType(Me.lbl_r103, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 9.355215!
        CType(Me.lbl_r103, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_r103"
        Me.lbl_r103.Style = "color: Blue; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; text-align: center; vert" &
    "ical-align: middle; ddo-char-set: 128"
        Me.lbl_r103.Text = "旧長期損害保険料の金額"
        CType(Me.lbl_r103, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.4375!
        CType(Me.lbl_r103, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.875!
        CType(Me.txt_r_住宅借入金等特別控除額, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_r_住宅借入金等特別控除額, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_r_住宅借入金等特別控除額, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.375!
        CType(Me.txt_r_住宅借入金等特別控除額, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 10.29272!
        CType(Me.txt_r_住宅借入金等特別控除額, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_r_住宅借入金等特別控除額"
        Me.txt_r_住宅借入金等特別控除額.OutputFormat = resources.GetString("txt_r_住宅借入金等特別控除額.OutputFormat")
        Me.txt_r_住宅借入金等特別控除額.Style = "font-family: ＭＳ 明朝; font-size: 8.25pt; text-align: right; vertical-align: bott" &
    "om"
        Me.txt_r_住宅借入金等特別控除額.Text = Nothing
        CType(Me.txt_r_住宅借入金等特別控除額, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.6875!
        CType(Me.txt_r_住宅借入金等特別控除額, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5625!
        CType(Me.lbl_r101, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r101, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r101, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r101, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r101, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.lbl_r101.HyperLink = Nothing
        CType(Me.lbl_r101, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.855215!
        CType(Me.lbl_r101, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_r101"
        Me.lbl_r101.Style = "color: Blue; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; text-align: center; vert" &
    "ical-align: middle; ddo-char-set: 128"
        Me.lbl_r101.Text = "配偶者の合計所得"
        CType(Me.lbl_r101, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.1875!
        CType(Me.lbl_r101, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.875!
        CType(Me.lbl_r102, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r102, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r102, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.lbl_r102.HyperLink = Nothing
        CType(Me.lbl_r102, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 9.355215!
        CType(Me.lbl_r102, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_r102"
        Me.lbl_r102.Style = "color: Blue; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; text-align: center; vert" &
    "ical-align: middle; ddo-char-set: 128"
        Me.lbl_r102.Text = "新個人年金保険料の金額"
        CType(Me.lbl_r102, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.1875!
        CType(Me.lbl_r102, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.875!
        CType(Me.lbl_123, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_123, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_123, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2527559!
        Me.lbl_123.HyperLink = Nothing
        CType(Me.lbl_123, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.648425!
        CType(Me.lbl_123, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_123"
        Me.lbl_123.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 4pt; text-align: center; vertical" &
    "-align: middle; ddo-char-set: 1"
        Me.lbl_123.Text = "居住開始年月日" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（１回目）"
        CType(Me.lbl_123, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.390551!
        CType(Me.lbl_123, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.4500004!
        CType(Me.txt_r_乙欄, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_r_乙欄, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_r_乙欄, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "乙欄"
        CType(Me.txt_r_乙欄, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1875!
        CType(Me.txt_r_乙欄, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.355217!
        CType(Me.txt_r_乙欄, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_r_乙欄"
        Me.txt_r_乙欄.OutputFormat = resources.GetString("txt_r_乙欄.OutputFormat")
        Me.txt_r_乙欄.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: midd" &
    "le"
        Me.txt_r_乙欄.Text = Nothing
        CType(Me.txt_r_乙欄, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.875!
        CType(Me.txt_r_乙欄, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1875!
        CType(Me.txt_r_地震保険料控除額, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_r_地震保険料控除額, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_r_地震保険料控除額, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "地震保険料控除"
        CType(Me.txt_r_地震保険料控除額, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.375!
        CType(Me.txt_r_地震保険料控除額, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 9.792715!
        CType(Me.txt_r_地震保険料控除額, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_r_地震保険料控除額"
        Me.txt_r_地震保険料控除額.OutputFormat = resources.GetString("txt_r_地震保険料控除額.OutputFormat")
        Me.txt_r_地震保険料控除額.Style = "font-family: ＭＳ 明朝; font-size: 8.25pt; text-align: right; vertical-align: bott" &
    "om"
        Me.txt_r_地震保険料控除額.Text = Nothing
        CType(Me.txt_r_地震保険料控除額, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.6875!
        CType(Me.txt_r_地震保険料控除額, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5!
        CType(Me.txt_r_生命保険料控除額, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_r_生命保険料控除額, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_r_生命保険料控除額, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "生命保険料控除"
        CType(Me.txt_r_生命保険料控除額, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.375!
        CType(Me.txt_r_生命保険料控除額, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 9.292715!
        CType(Me.txt_r_生命保険料控除額, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_r_生命保険料控除額"
        Me.txt_r_生命保険料控除額.OutputFormat = resources.GetString("txt_r_生命保険料控除額.OutputFormat")
        Me.txt_r_生命保険料控除額.Style = "font-family: ＭＳ 明朝; font-size: 8.25pt; text-align: right; vertical-align: bott" &
    "om"
        Me.txt_r_生命保険料控除額.Text = Nothing
        CType(Me.txt_r_生命保険料控除額, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.6875!
        CType(Me.txt_r_生命保険料控除額, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5!
        CType(Me.txt_r_社会保険料等金額, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_r_社会保険料等金額, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_r_社会保険料等金額, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "社会保険料等金額"
        CType(Me.txt_r_社会保険料等金額, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.375!
        CType(Me.txt_r_社会保険料等金額, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 8.792715!
        CType(Me.txt_r_社会保険料等金額, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_r_社会保険料等金額"
        Me.txt_r_社会保険料等金額.OutputFormat = resources.GetString("txt_r_社会保険料等金額.OutputFormat")
        Me.txt_r_社会保険料等金額.Style = "font-family: ＭＳ 明朝; font-size: 8.25pt; text-align: right; vertical-align: bott" &
    "om"
        Me.txt_r_社会保険料等金額.Text = Nothing
        CType(Me.txt_r_社会保険料等金額, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.6875!
        CType(Me.txt_r_社会保険料等金額, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5!
        CType(Me.txt_r_未成年者, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_r_未成年者, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_r_未成年者, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_r_未成年者, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1875!
        CType(Me.txt_r_未成年者, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.167717!
        CType(Me.txt_r_未成年者, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_r_未成年者"
        Me.txt_r_未成年者.OutputFormat = resources.GetString("txt_r_未成年者.OutputFormat")
        Me.txt_r_未成年者.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: midd" &
    "le"
        Me.txt_r_未成年者.Text = Nothing
        CType(Me.txt_r_未成年者, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.875!
        CType(Me.txt_r_未成年者, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1875!
        CType(Me.txt_r_配偶者特別控除額, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_r_配偶者特別控除額, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_r_配偶者特別控除額, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "配偶者特別控除"
        CType(Me.txt_r_配偶者特別控除額, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.375!
        CType(Me.txt_r_配偶者特別控除額, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.542717!
        CType(Me.txt_r_配偶者特別控除額, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_r_配偶者特別控除額"
        Me.txt_r_配偶者特別控除額.OutputFormat = resources.GetString("txt_r_配偶者特別控除額.OutputFormat")
        Me.txt_r_配偶者特別控除額.Style = "font-family: ＭＳ 明朝; font-size: 6.75pt; text-align: center; vertical-align: bott" &
    "om"
        Me.txt_r_配偶者特別控除額.Text = Nothing
        CType(Me.txt_r_配偶者特別控除額, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.6875!
        CType(Me.txt_r_配偶者特別控除額, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5!
        CType(Me.lbl_r060, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.09375!
        Me.lbl_r060.HyperLink = Nothing
        CType(Me.lbl_r060, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.417717!
        CType(Me.lbl_r060, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_r060"
        Me.lbl_r060.Style = "color: Black; font-size: 3.75pt; ddo-char-set: 128"
        Me.lbl_r060.Text = "老人"
        CType(Me.lbl_r060, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.625!
        CType(Me.lbl_r060, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1875!
        CType(Me.lbl_r081, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r081, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r081, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r081, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1875!
        Me.lbl_r081.HyperLink = Nothing
        CType(Me.lbl_r081, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.917717!
        CType(Me.lbl_r081, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_r081"
        Me.lbl_r081.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; vertical-align: bottom; d" &
    "do-char-set: 128"
        Me.lbl_r081.Text = "有"
        CType(Me.lbl_r081, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.6875!
        CType(Me.lbl_r081, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.lbl_r080, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1875!
        Me.lbl_r080.HyperLink = Nothing
        CType(Me.lbl_r080, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.917717!
        CType(Me.lbl_r080, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_r080"
        Me.lbl_r080.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; vertical-align: top; ddo-cha" &
    "r-set: 128"
        Me.lbl_r080.Text = "円"
        CType(Me.lbl_r080, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.6875!
        CType(Me.lbl_r080, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.25!
        CType(Me.lbl_r082, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r082, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r082, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1875!
        Me.lbl_r082.HyperLink = Nothing
        CType(Me.lbl_r082, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.042717!
        CType(Me.lbl_r082, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_r082"
        Me.lbl_r082.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; text-align: center; vert" &
    "ical-align: bottom; ddo-char-set: 128"
        Me.lbl_r082.Text = "無"
        CType(Me.lbl_r082, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.6875!
        CType(Me.lbl_r082, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.lbl_r066, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r066, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r066, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.lbl_r066.HyperLink = Nothing
        CType(Me.lbl_r066, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.417715!
        CType(Me.lbl_r066, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_r066"
        Me.lbl_r066.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6.75pt; text-align: center; vert" &
    "ical-align: middle; ddo-char-set: 128"
        Me.lbl_r066.Text = "老　人"
        CType(Me.lbl_r066, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.5625!
        CType(Me.lbl_r066, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5!
        CType(Me.lbl_r067, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r067, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r067, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.lbl_r067.HyperLink = Nothing
        CType(Me.lbl_r067, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.917715!
        CType(Me.lbl_r067, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_r067"
        Me.lbl_r067.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertical" &
    "-align: middle; ddo-char-set: 128"
        Me.lbl_r067.Text = "その他"
        CType(Me.lbl_r067, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.5625!
        CType(Me.lbl_r067, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.lbl_r068, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r068, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r068, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.lbl_r068.HyperLink = Nothing
        CType(Me.lbl_r068, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 8.292715!
        CType(Me.lbl_r068, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_r068"
        Me.lbl_r068.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6.75pt; text-align: center; vert" &
    "ical-align: middle; ddo-char-set: 128"
        Me.lbl_r068.Text = "特別"
        CType(Me.lbl_r068, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.5625!
        CType(Me.lbl_r068, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.3125!
        CType(Me.lbl_r069, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r069, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r069, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.lbl_r069.HyperLink = Nothing
        CType(Me.lbl_r069, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 8.605215!
        CType(Me.lbl_r069, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_r069"
        Me.lbl_r069.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 3.75pt; text-align: center; vert" &
    "ical-align: middle; ddo-char-set: 128"
        Me.lbl_r069.Text = "その他"
        CType(Me.lbl_r069, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.5625!
        CType(Me.lbl_r069, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1875!
        CType(Me.lbl_r083, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r083, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r083, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1875!
        Me.lbl_r083.HyperLink = Nothing
        CType(Me.lbl_r083, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.167717!
        CType(Me.lbl_r083, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_r083"
        Me.lbl_r083.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; text-align: center; vert" &
    "ical-align: bottom; ddo-char-set: 128"
        Me.lbl_r083.Text = "従 有 "
        CType(Me.lbl_r083, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.6875!
        CType(Me.lbl_r083, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.lbl_r087, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r087, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r087, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1875!
        Me.lbl_r087.HyperLink = Nothing
        CType(Me.lbl_r087, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.167717!
        CType(Me.lbl_r087, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_r087"
        Me.lbl_r087.Style = "color: Black; font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertic" &
    "al-align: middle; ddo-char-set: 128"
        Me.lbl_r087.Text = ""
        CType(Me.lbl_r087, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.875!
        CType(Me.lbl_r087, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.lbl_r084, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r084, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r084, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1875!
        Me.lbl_r084.HyperLink = Nothing
        CType(Me.lbl_r084, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.292717!
        CType(Me.lbl_r084, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_r084"
        Me.lbl_r084.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; text-align: center; vert" &
    "ical-align: bottom; ddo-char-set: 128"
        Me.lbl_r084.Text = "従 無 "
        CType(Me.lbl_r084, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.6875!
        CType(Me.lbl_r084, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.lbl_r088, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r088, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r088, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1875!
        Me.lbl_r088.HyperLink = Nothing
        CType(Me.lbl_r088, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.292717!
        CType(Me.lbl_r088, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_r088"
        Me.lbl_r088.Style = "color: Black; font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertic" &
    "al-align: middle; ddo-char-set: 128"
        Me.lbl_r088.Text = ""
        CType(Me.lbl_r088, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.875!
        CType(Me.lbl_r088, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.lbl_r091, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r091, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r091, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.375!
        Me.lbl_r091.HyperLink = Nothing
        CType(Me.lbl_r091, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.230215!
        CType(Me.lbl_r091, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_r091"
        Me.lbl_r091.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; text-align: right; vertic" &
    "al-align: top; ddo-char-set: 128"
        Me.lbl_r091.Text = ""
        CType(Me.lbl_r091, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.6875!
        CType(Me.lbl_r091, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1875!
        CType(Me.lbl_r092, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r092, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r092, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.375!
        Me.lbl_r092.HyperLink = Nothing
        CType(Me.lbl_r092, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.730215!
        CType(Me.lbl_r092, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_r092"
        Me.lbl_r092.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; text-align: right; vertic" &
    "al-align: top; ddo-char-set: 128"
        Me.lbl_r092.Text = ""
        CType(Me.lbl_r092, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.6875!
        CType(Me.lbl_r092, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1875!
        CType(Me.lbl_r094, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r094, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r094, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.375!
        Me.lbl_r094.HyperLink = Nothing
        CType(Me.lbl_r094, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 8.105217!
        CType(Me.lbl_r094, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_r094"
        Me.lbl_r094.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; text-align: right; vertic" &
    "al-align: top; ddo-char-set: 128"
        Me.lbl_r094.Text = ""
        CType(Me.lbl_r094, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.6875!
        CType(Me.lbl_r094, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1875!
        CType(Me.txt_r_障害者数特別_同居, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_r_障害者数特別_同居, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_r_障害者数特別_同居, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.375!
        CType(Me.txt_r_障害者数特別_同居, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 8.292715!
        CType(Me.txt_r_障害者数特別_同居, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_r_障害者数特別_同居"
        Me.txt_r_障害者数特別_同居.OutputFormat = resources.GetString("txt_r_障害者数特別_同居.OutputFormat")
        Me.txt_r_障害者数特別_同居.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: bott" &
    "om; ddo-char-set: 128"
        Me.txt_r_障害者数特別_同居.Text = Nothing
        CType(Me.txt_r_障害者数特別_同居, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.6875!
        CType(Me.txt_r_障害者数特別_同居, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.lbl_r112, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r112, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r112, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.3125!
        Me.lbl_r112.HyperLink = Nothing
        CType(Me.lbl_r112, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.355217!
        CType(Me.lbl_r112, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_r112"
        Me.lbl_r112.Style = "color: Black; font-size: 6pt; text-align: center; vertical-align: middle; ddo-char" &
    "-set: 1"
        Me.lbl_r112.Text = ""
        CType(Me.lbl_r112, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.5625!
        CType(Me.lbl_r112, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1875!
        CType(Me.lbl_r114, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r114, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r114, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1875!
        Me.lbl_r114.HyperLink = Nothing
        CType(Me.lbl_r114, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.542717!
        CType(Me.lbl_r114, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_r114"
        Me.lbl_r114.Style = "color: Black; font-size: 6pt; text-align: center; vertical-align: middle; ddo-char" &
    "-set: 1"
        Me.lbl_r114.Text = ""
        CType(Me.lbl_r114, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.6875!
        CType(Me.lbl_r114, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1875!
        CType(Me.lbl_r116, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r116, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r116, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1875!
        Me.lbl_r116.HyperLink = Nothing
        CType(Me.lbl_r116, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.917717!
        CType(Me.lbl_r116, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_r116"
        Me.lbl_r116.Style = "color: Black; font-size: 6pt; text-align: center; vertical-align: middle; ddo-char" &
    "-set: 1"
        Me.lbl_r116.Text = ""
        CType(Me.lbl_r116, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.6875!
        CType(Me.lbl_r116, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1875!
        CType(Me.lbl_r117, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r117, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r117, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1875!
        Me.lbl_r117.HyperLink = Nothing
        CType(Me.lbl_r117, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.105217!
        CType(Me.lbl_r117, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_r117"
        Me.lbl_r117.Style = "color: Black; font-size: 6pt; text-align: center; vertical-align: middle; ddo-char" &
    "-set: 1"
        Me.lbl_r117.Text = ""
        CType(Me.lbl_r117, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.6875!
        CType(Me.lbl_r117, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1875!
        CType(Me.lbl_r115, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r115, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r115, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1875!
        Me.lbl_r115.HyperLink = Nothing
        CType(Me.lbl_r115, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.730217!
        CType(Me.lbl_r115, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_r115"
        Me.lbl_r115.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; text-align: center; vert" &
    "ical-align: middle; ddo-char-set: 128"
        Me.lbl_r115.Text = "その他"
        CType(Me.lbl_r115, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.6875!
        CType(Me.lbl_r115, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1875!
        CType(Me.lbl_r118, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r118, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r118, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.3125!
        Me.lbl_r118.HyperLink = Nothing
        CType(Me.lbl_r118, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.292715!
        CType(Me.lbl_r118, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_r118"
        Me.lbl_r118.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertical" &
    "-align: middle; ddo-char-set: 1"
        Me.lbl_r118.Text = ""
        CType(Me.lbl_r118, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.5625!
        CType(Me.lbl_r118, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1875!
        CType(Me.lbl_r119, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r119, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r119, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.3125!
        Me.lbl_r119.HyperLink = Nothing
        CType(Me.lbl_r119, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.480215!
        CType(Me.lbl_r119, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_r119"
        Me.lbl_r119.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertical" &
    "-align: middle; ddo-char-set: 1"
        Me.lbl_r119.Text = ""
        CType(Me.lbl_r119, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.5625!
        CType(Me.lbl_r119, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1875!
        CType(Me.lbl_r140, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r140, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r140, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.3125!
        Me.lbl_r140.HyperLink = Nothing
        CType(Me.lbl_r140, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.667715!
        CType(Me.lbl_r140, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_r140"
        Me.lbl_r140.Style = "color: Black; font-size: 6pt; text-align: center; vertical-align: middle; ddo-char" &
    "-set: 1"
        Me.lbl_r140.Text = ""
        CType(Me.lbl_r140, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.5625!
        CType(Me.lbl_r140, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1875!
        CType(Me.lbl_r141, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r141, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r141, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.3125!
        Me.lbl_r141.HyperLink = Nothing
        CType(Me.lbl_r141, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.855215!
        CType(Me.lbl_r141, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_r141"
        Me.lbl_r141.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertical" &
    "-align: middle; ddo-char-set: 1"
        Me.lbl_r141.Text = ""
        CType(Me.lbl_r141, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.5625!
        CType(Me.lbl_r141, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1875!
        CType(Me.lbl_r142, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r142, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r142, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.3125!
        Me.lbl_r142.HyperLink = Nothing
        CType(Me.lbl_r142, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 8.042717!
        CType(Me.lbl_r142, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_r142"
        Me.lbl_r142.Style = "color: Black; font-size: 6pt; text-align: center; vertical-align: middle; ddo-char" &
    "-set: 1"
        Me.lbl_r142.Text = ""
        CType(Me.lbl_r142, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.5625!
        CType(Me.lbl_r142, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1875!
        CType(Me.txt_r_本人障害者特別, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_r_本人障害者特別, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_r_本人障害者特別, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "障害者特別"
        CType(Me.txt_r_本人障害者特別, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1875!
        CType(Me.txt_r_本人障害者特別, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.542717!
        CType(Me.txt_r_本人障害者特別, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_r_本人障害者特別"
        Me.txt_r_本人障害者特別.OutputFormat = resources.GetString("txt_r_本人障害者特別.OutputFormat")
        Me.txt_r_本人障害者特別.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: midd" &
    "le"
        Me.txt_r_本人障害者特別.Text = Nothing
        CType(Me.txt_r_本人障害者特別, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.875!
        CType(Me.txt_r_本人障害者特別, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1875!
        CType(Me.txt_r_本人障害者その他, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_r_本人障害者その他, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_r_本人障害者その他, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "障害者一般"
        CType(Me.txt_r_本人障害者その他, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1875!
        CType(Me.txt_r_本人障害者その他, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.730217!
        CType(Me.txt_r_本人障害者その他, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_r_本人障害者その他"
        Me.txt_r_本人障害者その他.OutputFormat = resources.GetString("txt_r_本人障害者その他.OutputFormat")
        Me.txt_r_本人障害者その他.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: midd" &
    "le"
        Me.txt_r_本人障害者その他.Text = Nothing
        CType(Me.txt_r_本人障害者その他, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.875!
        CType(Me.txt_r_本人障害者その他, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1875!
        CType(Me.txt_r_寡婦一般, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_r_寡婦一般, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_r_寡婦一般, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "寡婦"
        CType(Me.txt_r_寡婦一般, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1875!
        CType(Me.txt_r_寡婦一般, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.917717!
        CType(Me.txt_r_寡婦一般, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_r_寡婦一般"
        Me.txt_r_寡婦一般.OutputFormat = resources.GetString("txt_r_寡婦一般.OutputFormat")
        Me.txt_r_寡婦一般.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: midd" &
    "le"
        Me.txt_r_寡婦一般.Text = Nothing
        CType(Me.txt_r_寡婦一般, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.875!
        CType(Me.txt_r_寡婦一般, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1875!
        CType(Me.txt_r_寡婦特別, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_r_寡婦特別, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_r_寡婦特別, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "寡婦特別"
        CType(Me.txt_r_寡婦特別, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1875!
        CType(Me.txt_r_寡婦特別, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.105217!
        CType(Me.txt_r_寡婦特別, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_r_寡婦特別"
        Me.txt_r_寡婦特別.OutputFormat = resources.GetString("txt_r_寡婦特別.OutputFormat")
        Me.txt_r_寡婦特別.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: midd" &
    "le"
        Me.txt_r_寡婦特別.Text = Nothing
        CType(Me.txt_r_寡婦特別, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.875!
        CType(Me.txt_r_寡婦特別, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1875!
        CType(Me.txt_r_寡夫, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_r_寡夫, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_r_寡夫, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "寡夫"
        CType(Me.txt_r_寡夫, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1875!
        CType(Me.txt_r_寡夫, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.292715!
        CType(Me.txt_r_寡夫, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_r_寡夫"
        Me.txt_r_寡夫.OutputFormat = resources.GetString("txt_r_寡夫.OutputFormat")
        Me.txt_r_寡夫.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: midd" &
    "le"
        Me.txt_r_寡夫.Text = Nothing
        CType(Me.txt_r_寡夫, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.875!
        CType(Me.txt_r_寡夫, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1875!
        CType(Me.txt_r_勤労学生, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_r_勤労学生, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_r_勤労学生, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "勤労学生"
        CType(Me.txt_r_勤労学生, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1875!
        CType(Me.txt_r_勤労学生, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.480215!
        CType(Me.txt_r_勤労学生, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_r_勤労学生"
        Me.txt_r_勤労学生.OutputFormat = resources.GetString("txt_r_勤労学生.OutputFormat")
        Me.txt_r_勤労学生.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: midd" &
    "le"
        Me.txt_r_勤労学生.Text = Nothing
        CType(Me.txt_r_勤労学生, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.875!
        CType(Me.txt_r_勤労学生, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1875!
        CType(Me.txt_r_死亡退職, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_r_死亡退職, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_r_死亡退職, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1875!
        CType(Me.txt_r_死亡退職, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.667715!
        CType(Me.txt_r_死亡退職, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_r_死亡退職"
        Me.txt_r_死亡退職.OutputFormat = resources.GetString("txt_r_死亡退職.OutputFormat")
        Me.txt_r_死亡退職.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: midd" &
    "le"
        Me.txt_r_死亡退職.Text = "TextBox119"
        CType(Me.txt_r_死亡退職, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.875!
        CType(Me.txt_r_死亡退職, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1875!
        CType(Me.txt_r_災害者, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_r_災害者, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_r_災害者, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "支給2"
        CType(Me.txt_r_災害者, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1875!
        CType(Me.txt_r_災害者, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.855215!
        CType(Me.txt_r_災害者, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_r_災害者"
        Me.txt_r_災害者.OutputFormat = resources.GetString("txt_r_災害者.OutputFormat")
        Me.txt_r_災害者.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: midd" &
    "le"
        Me.txt_r_災害者.Text = "TextBox120"
        CType(Me.txt_r_災害者, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.875!
        CType(Me.txt_r_災害者, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1875!
        CType(Me.txt_r_外国人, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    End Sub
End Class
