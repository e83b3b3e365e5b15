Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class rptSLY0600_年末調整印刷2018
    Inherits GrapeCity.ActiveReports.SectionReport

    Private Sub InitializeComponentPart5()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptSLY0600_年末調整印刷2018))
        '
        'lbl_控除13
        '
        Me.lbl_控除13.Left = 2.837894!
        Me.lbl_控除13.Name = "lbl_控除13"
        Me.lbl_控除13.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; text-align: right; vertical-ali" &
    "gn: middle; ddo-char-set: 128"
        Me.lbl_控除13.Text = "退職"
        Me.lbl_控除13.Top = 6.308563!
        Me.lbl_控除13.Width = 0.1875!
        '
        'txt_r予備01
        '
        Me.txt_r予備01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt_r予備01.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r予備01.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt_r予備01.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r予備01.DataField = "控除17"
        Me.txt_r予備01.Height = 0.1875!
        Me.txt_r予備01.Left = 10.04272!
        Me.txt_r予備01.Name = "txt_r予備01"
        Me.txt_r予備01.OutputFormat = resources.GetString("txt_r予備01.OutputFormat")
        Me.txt_r予備01.Style = "font-size: 10pt; text-align: center; vertical-align: middle"
        Me.txt_r予備01.Text = Nothing
        Me.txt_r予備01.Top = 0.1875!
        Me.txt_r予備01.Width = 0.8125!
        '
        'lbl_控除2
        '
        Me.lbl_控除2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_控除2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_控除2.Height = 0.1968503!
        Me.lbl_控除2.HyperLink = Nothing
        Me.lbl_控除2.Left = 2.650394!
        Me.lbl_控除2.Name = "lbl_控除2"
        Me.lbl_控除2.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-alig" &
    "n: middle; ddo-char-set: 1"
        Me.lbl_控除2.Text = "中途就・退職"
        Me.lbl_控除2.Top = 6.109449!
        Me.lbl_控除2.Width = 1.125!
        '
        'lbl_控除6
        '
        Me.lbl_控除6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_控除6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_控除6.Height = 0.25!
        Me.lbl_控除6.HyperLink = Nothing
        Me.lbl_控除6.Left = 3.962402!
        Me.lbl_控除6.Name = "lbl_控除6"
        Me.lbl_控除6.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertical-alig" &
    "n: top; ddo-char-set: 128"
        Me.lbl_控除6.Text = "障 害 者 の 数"
        Me.lbl_控除6.Top = 1.458662!
        Me.lbl_控除6.Width = 0.903937!
        '
        'lbl_控除7
        '
        Me.lbl_控除7.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_控除7.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_控除7.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_控除7.Height = 0.1968505!
        Me.lbl_控除7.HyperLink = Nothing
        Me.lbl_控除7.Left = 0.2301183!
        Me.lbl_控除7.Name = "lbl_控除7"
        Me.lbl_控除7.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertical-alig" &
    "n: middle; ddo-char-set: 128"
        Me.lbl_控除7.Text = "社会保険料等の金額"
        Me.lbl_控除7.Top = 2.209055!
        Me.lbl_控除7.Width = 1.312402!
        '
        'lbl_控除8
        '
        Me.lbl_控除8.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_控除8.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_控除8.Height = 0.1968505!
        Me.lbl_控除8.HyperLink = Nothing
        Me.lbl_控除8.Left = 1.54252!
        Me.lbl_控除8.Name = "lbl_控除8"
        Me.lbl_控除8.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertical-alig" &
    "n: middle; ddo-char-set: 128"
        Me.lbl_控除8.Text = "生命保険料の控除額"
        Me.lbl_控除8.Top = 2.209055!
        Me.lbl_控除8.Width = 1.312402!
        '
        'lbl_r004
        '
        Me.lbl_r004.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r004.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r004.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r004.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r004.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r004.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r004.Height = 0.125!
        Me.lbl_r004.HyperLink = Nothing
        Me.lbl_r004.Left = 10.04272!
        Me.lbl_r004.Name = "lbl_r004"
        Me.lbl_r004.Style = "color: Blue; font-size: 8.25pt; text-align: center; vertical-align: middle; ddo-char-s" &
    "et: 128"
        Me.lbl_r004.Text = ""
        Me.lbl_r004.Top = 0.06250003!
        Me.lbl_r004.Width = 0.8125!
        '
        'txt_l_住宅借入金等特別控除額
        '
        Me.txt_l_住宅借入金等特別控除額.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_住宅借入金等特別控除額.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_住宅借入金等特別控除額.Height = 0.2318897!
        Me.txt_l_住宅借入金等特別控除額.Left = 4.096064!
        Me.txt_l_住宅借入金等特別控除額.Name = "txt_l_住宅借入金等特別控除額"
        Me.txt_l_住宅借入金等特別控除額.OutputFormat = resources.GetString("txt_l_住宅借入金等特別控除額.OutputFormat")
        Me.txt_l_住宅借入金等特別控除額.Style = "font-family: ＭＳ 明朝; font-size: 8.25pt; text-align: right; vertical-align: bottom"
        Me.txt_l_住宅借入金等特別控除額.Text = Nothing
        Me.txt_l_住宅借入金等特別控除額.Top = 2.405906!
        Me.txt_l_住宅借入金等特別控除額.Width = 1.221259!
        '
        'TextBox19
        '
        Me.TextBox19.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox19.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox19.DataField = "支給4"
        Me.TextBox19.Height = 0.4417325!
        Me.TextBox19.Left = 5.600788!
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.OutputFormat = resources.GetString("TextBox19.OutputFormat")
        Me.TextBox19.Style = "font-family: ＭＳ Ｐ明朝; font-size: 5pt; text-align: center; vertical-align: middle; dd" &
    "o-char-set: 1"
        Me.TextBox19.Text = "配偶者の合計所得"
        Me.TextBox19.Top = 3.937008!
        Me.TextBox19.Width = 0.449606!
        '
        'txt_l_乙欄
        '
        Me.txt_l_乙欄.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_乙欄.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_乙欄.DataField = "乙欄"
        Me.txt_l_乙欄.Height = 0.2287402!
        Me.txt_l_乙欄.Left = 1.120079!
        Me.txt_l_乙欄.Name = "txt_l_乙欄"
        Me.txt_l_乙欄.OutputFormat = resources.GetString("txt_l_乙欄.OutputFormat")
        Me.txt_l_乙欄.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.txt_l_乙欄.Text = Nothing
        Me.txt_l_乙欄.Top = 6.503544!
        Me.txt_l_乙欄.Width = 0.25!
        '
        'txt_l_地震保険料控除額
        '
        Me.txt_l_地震保険料控除額.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_地震保険料控除額.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_地震保険料控除額.DataField = "地震保険料控除"
        Me.txt_l_地震保険料控除額.Height = 0.2318897!
        Me.txt_l_地震保険料控除額.Left = 2.854922!
        Me.txt_l_地震保険料控除額.Name = "txt_l_地震保険料控除額"
        Me.txt_l_地震保険料控除額.OutputFormat = resources.GetString("txt_l_地震保険料控除額.OutputFormat")
        Me.txt_l_地震保険料控除額.Style = "font-family: ＭＳ 明朝; font-size: 8.25pt; text-align: right; vertical-align: bottom"
        Me.txt_l_地震保険料控除額.Text = Nothing
        Me.txt_l_地震保険料控除額.Top = 2.405906!
        Me.txt_l_地震保険料控除額.Width = 1.241142!
        '
        'lbl_r001
        '
        Me.lbl_r001.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r001.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r001.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r001.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r001.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r001.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r001.Height = 0.125!
        Me.lbl_r001.HyperLink = Nothing
        Me.lbl_r001.Left = 5.917717!
        Me.lbl_r001.Name = "lbl_r001"
        Me.lbl_r001.Style = "color: Black; font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set" &
    ": 1"
        Me.lbl_r001.Text = ""
        Me.lbl_r001.Top = 0.06250003!
        Me.lbl_r001.Width = 2.427084!
        '
        'lbl_r002
        '
        Me.lbl_r002.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r002.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r002.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r002.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r002.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r002.Height = 0.125!
        Me.lbl_r002.HyperLink = Nothing
        Me.lbl_r002.Left = 8.355215!
        Me.lbl_r002.Name = "lbl_r002"
        Me.lbl_r002.Style = "color: Blue; font-family: ＭＳ 明朝; font-size: 6pt; text-align: center; vertical-align:" &
    " middle; ddo-char-set: 128"
        Me.lbl_r002.Text = "種　　　別"
        Me.lbl_r002.Top = 0.06250003!
        Me.lbl_r002.Width = 0.75!
        '
        'txt_l_生命保険料控除額
        '
        Me.txt_l_生命保険料控除額.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_生命保険料控除額.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_生命保険料控除額.DataField = "生命保険料控除"
        Me.txt_l_生命保険料控除額.Height = 0.2318897!
        Me.txt_l_生命保険料控除額.Left = 1.54252!
        Me.txt_l_生命保険料控除額.Name = "txt_l_生命保険料控除額"
        Me.txt_l_生命保険料控除額.OutputFormat = resources.GetString("txt_l_生命保険料控除額.OutputFormat")
        Me.txt_l_生命保険料控除額.Style = "font-family: ＭＳ 明朝; font-size: 8.25pt; text-align: right; vertical-align: bottom"
        Me.txt_l_生命保険料控除額.Text = Nothing
        Me.txt_l_生命保険料控除額.Top = 2.405906!
        Me.txt_l_生命保険料控除額.Width = 1.312402!
        '
        'lbl_r003
        '
        Me.lbl_r003.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r003.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r003.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r003.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r003.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r003.Height = 0.125!
        Me.lbl_r003.HyperLink = Nothing
        Me.lbl_r003.Left = 9.105215!
        Me.lbl_r003.Name = "lbl_r003"
        Me.lbl_r003.Style = "color: Blue; font-family: ＭＳ 明朝; font-size: 6pt; text-align: center; vertical-align:" &
    " middle; ddo-char-set: 128"
        Me.lbl_r003.Text = "整理番号"
        Me.lbl_r003.Top = 0.06250003!
        Me.lbl_r003.Width = 0.9375!
        '
        'txt_l_社会保険料等金額
        '
        Me.txt_l_社会保険料等金額.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_社会保険料等金額.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_社会保険料等金額.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_社会保険料等金額.DataField = "社会保険料等金額"
        Me.txt_l_社会保険料等金額.Height = 0.2318897!
        Me.txt_l_社会保険料等金額.Left = 0.2301183!
        Me.txt_l_社会保険料等金額.Name = "txt_l_社会保険料等金額"
        Me.txt_l_社会保険料等金額.OutputFormat = resources.GetString("txt_l_社会保険料等金額.OutputFormat")
        Me.txt_l_社会保険料等金額.Style = "font-family: ＭＳ 明朝; font-size: 8.25pt; text-align: right; vertical-align: bottom"
        Me.txt_l_社会保険料等金額.Text = Nothing
        Me.txt_l_社会保険料等金額.Top = 2.405906!
        Me.txt_l_社会保険料等金額.Width = 1.312402!
        '
        'txt_未成年者
        '
        Me.txt_未成年者.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_未成年者.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_未成年者.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_未成年者.Height = 0.2287402!
        Me.txt_未成年者.Left = 0.2299216!
        Me.txt_未成年者.Name = "txt_未成年者"
        Me.txt_未成年者.OutputFormat = resources.GetString("txt_未成年者.OutputFormat")
        Me.txt_未成年者.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.txt_未成年者.Text = Nothing
        Me.txt_未成年者.Top = 6.503544!
        Me.txt_未成年者.Width = 0.25!
        '
        'txt_配偶者特別控除額
        '
        Me.txt_配偶者特別控除額.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_配偶者特別控除額.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_配偶者特別控除額.DataField = "配偶者特別控除"
        Me.txt_配偶者特別控除額.Height = 0.375!
        Me.txt_配偶者特別控除額.Left = 0.9602364!
        Me.txt_配偶者特別控除額.Name = "txt_配偶者特別控除額"
        Me.txt_配偶者特別控除額.OutputFormat = resources.GetString("txt_配偶者特別控除額.OutputFormat")
        Me.txt_配偶者特別控除額.Style = "font-family: ＭＳ 明朝; font-size: 6.75pt; text-align: center; vertical-align: bottom"
        Me.txt_配偶者特別控除額.Text = Nothing
        Me.txt_配偶者特別控除額.Top = 1.833957!
        Me.txt_配偶者特別控除額.Width = 0.9307087!
        '
        'Label12
        '
        Me.Label12.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Height = 0.125!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 2.127954!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6.75pt; text-align: center; vertical-alig" &
    "n: middle; ddo-char-set: 128"
        Me.Label12.Text = "給与所得控除後の金額"
        Me.Label12.Top = 1.021654!
        Me.Label12.Width = 1.054725!
        '
        'Label9
        '
        Me.Label9.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Height = 0.125!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 1.073229!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 7pt; text-align: center; vertical-alig" &
    "n: middle; ddo-char-set: 1"
        Me.Label9.Text = "支 払 金 額"
        Me.Label9.Top = 1.021457!
        Me.Label9.Width = 1.054725!
        '
        'Label10
        '
        Me.Label10.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Height = 0.125!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 0.2301186!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 7pt; text-align: center; vertical-alig" &
    "n: middle; ddo-char-set: 1"
        Me.Label10.Text = "種　　別"
        Me.Label10.Top = 1.021457!
        Me.Label10.Width = 0.8431101!
        '
        'txt_l_扶養家族数老人_同居
        '
        Me.txt_l_扶養家族数老人_同居.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_扶養家族数老人_同居.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_扶養家族数老人_同居.Height = 0.375!
        Me.txt_l_扶養家族数老人_同居.Left = 2.372442!
        Me.txt_l_扶養家族数老人_同居.Name = "txt_l_扶養家族数老人_同居"
        Me.txt_l_扶養家族数老人_同居.OutputFormat = resources.GetString("txt_l_扶養家族数老人_同居.OutputFormat")
        Me.txt_l_扶養家族数老人_同居.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: bottom;" &
    " ddo-char-set: 1"
        Me.txt_l_扶養家族数老人_同居.Text = Nothing
        Me.txt_l_扶養家族数老人_同居.Top = 1.83189!
        Me.txt_l_扶養家族数老人_同居.Width = 0.1875!
        '
        'Label26
        '
        Me.Label26.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label26.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label26.Height = 0.1574802!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 0.7417327!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "color: Black; font-size: 3.75pt; text-align: center; vertical-align: middle; ddo-char-" &
    "set: 128"
        Me.Label26.Text = "老人"
        Me.Label26.Top = 1.692914!
        Me.Label26.Width = 0.2133858!
        '
        'Label27
        '
        Me.Label27.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label27.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label27.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label27.Height = 0.1875!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 0.2301183!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "color: Black; font-family: ＭＳ 明朝; font-size: 5pt; text-align: center; vertical-align" &
    ": bottom; ddo-char-set: 1"
        Me.Label27.Text = "有"
        Me.Label27.Top = 1.833957!
        Me.Label27.Width = 0.2498033!
        '
        'Label28
        '
        Me.Label28.Height = 0.1875!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 1.765945!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; vertical-align: top; ddo-char-set:" &
    " 1"
        Me.Label28.Text = "円"
        Me.Label28.Top = 1.850394!
        Me.Label28.Width = 0.125!
        '
        'lbl_r013
        '
        Me.lbl_r013.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r013.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r013.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r013.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r013.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r013.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r013.Height = 0.1875!
        Me.lbl_r013.HyperLink = Nothing
        Me.lbl_r013.Left = 6.2823!
        Me.lbl_r013.Name = "lbl_r013"
        Me.lbl_r013.Style = "color: Blue; font-size: 8.25pt; text-align: center; vertical-align: middle; ddo-char-s" &
    "et: 128"
        Me.lbl_r013.Text = ""
        Me.lbl_r013.Top = 0.1875!
        Me.lbl_r013.Width = 0.1875!
        '
        'lbl_r014
        '
        Me.lbl_r014.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r014.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r014.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r014.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r014.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r014.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r014.Height = 0.1875!
        Me.lbl_r014.HyperLink = Nothing
        Me.lbl_r014.Left = 6.4698!
        Me.lbl_r014.Name = "lbl_r014"
        Me.lbl_r014.Style = "color: Blue; font-size: 8.25pt; text-align: center; vertical-align: middle; ddo-char-s" &
    "et: 128"
        Me.lbl_r014.Text = ""
        Me.lbl_r014.Top = 0.1875!
        Me.lbl_r014.Width = 0.1875!
        '
        'lbl_r015
        '
        Me.lbl_r015.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r015.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r015.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r015.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r015.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r015.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r015.Height = 0.1875!
        Me.lbl_r015.HyperLink = Nothing
        Me.lbl_r015.Left = 6.6573!
        Me.lbl_r015.Name = "lbl_r015"
        Me.lbl_r015.Style = "color: Blue; font-size: 8.25pt; text-align: center; vertical-align: middle; ddo-char-s" &
    "et: 128"
        Me.lbl_r015.Text = ""
        Me.lbl_r015.Top = 0.1875!
        Me.lbl_r015.Width = 0.1875!
        '
        'lbl_r016
        '
        Me.lbl_r016.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r016.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r016.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r016.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r016.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r016.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r016.Height = 0.1875!
        Me.lbl_r016.HyperLink = Nothing
        Me.lbl_r016.Left = 6.844799!
        Me.lbl_r016.Name = "lbl_r016"
        Me.lbl_r016.Style = "color: Blue; font-size: 8.25pt; text-align: center; vertical-align: middle; ddo-char-s" &
    "et: 128"
        Me.lbl_r016.Text = ""
        Me.lbl_r016.Top = 0.1875!
        Me.lbl_r016.Width = 0.1875!
        '
        'lbl_r017
        '
        Me.lbl_r017.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r017.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r017.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r017.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r017.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r017.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r017.Height = 0.1875!
        Me.lbl_r017.HyperLink = Nothing
        Me.lbl_r017.Left = 7.0323!
        Me.lbl_r017.Name = "lbl_r017"
        Me.lbl_r017.Style = "color: Blue; font-size: 8.25pt; text-align: center; vertical-align: middle; ddo-char-s" &
    "et: 128"
        Me.lbl_r017.Text = ""
        Me.lbl_r017.Top = 0.1875!
        Me.lbl_r017.Width = 0.1875!
        '
        'lbl_r018
        '
        Me.lbl_r018.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r018.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r018.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r018.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r018.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r018.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r018.Height = 0.1875!
        Me.lbl_r018.HyperLink = Nothing
        Me.lbl_r018.Left = 7.219799!
        Me.lbl_r018.Name = "lbl_r018"
        Me.lbl_r018.Style = "color: Blue; font-size: 8.25pt; text-align: center; vertical-align: middle; ddo-char-s" &
    "et: 128"
        Me.lbl_r018.Text = ""
        Me.lbl_r018.Top = 0.1875!
        Me.lbl_r018.Width = 0.1875!
        '
        'lbl_r019
        '
        Me.lbl_r019.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r019.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r019.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r019.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r019.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r019.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r019.Height = 0.1875!
        Me.lbl_r019.HyperLink = Nothing
        Me.lbl_r019.Left = 7.407299!
        Me.lbl_r019.Name = "lbl_r019"
        Me.lbl_r019.Style = "color: Blue; font-size: 8.25pt; text-align: center; vertical-align: middle; ddo-char-s" &
    "et: 128"
        Me.lbl_r019.Text = ""
        Me.lbl_r019.Top = 0.1875!
        Me.lbl_r019.Width = 0.1875!
        '
        'lbl_r020
        '
        Me.lbl_r020.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r020.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r020.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r020.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r020.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r020.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r020.Height = 0.1875!
        Me.lbl_r020.HyperLink = Nothing
        Me.lbl_r020.Left = 7.594799!
        Me.lbl_r020.Name = "lbl_r020"
        Me.lbl_r020.Style = "color: Blue; font-size: 8.25pt; text-align: center; vertical-align: middle; ddo-char-s" &
    "et: 128"
        Me.lbl_r020.Text = ""
        Me.lbl_r020.Top = 0.1875!
        Me.lbl_r020.Width = 0.1875!
        '
        'lbl_r021
        '
        Me.lbl_r021.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r021.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r021.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r021.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r021.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r021.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r021.Height = 0.1875!
        Me.lbl_r021.HyperLink = Nothing
        Me.lbl_r021.Left = 7.782299!
        Me.lbl_r021.Name = "lbl_r021"
        Me.lbl_r021.Style = "color: Blue; font-size: 8.25pt; text-align: center; vertical-align: middle; ddo-char-s" &
    "et: 128"
        Me.lbl_r021.Text = ""
        Me.lbl_r021.Top = 0.1875!
        Me.lbl_r021.Width = 0.1875!
        '
        'lbl_r022
        '
        Me.lbl_r022.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r022.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r022.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r022.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r022.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r022.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r022.Height = 0.1875!
        Me.lbl_r022.HyperLink = Nothing
        Me.lbl_r022.Left = 7.969799!
        Me.lbl_r022.Name = "lbl_r022"
        Me.lbl_r022.Style = "color: Blue; font-size: 8.25pt; text-align: center; vertical-align: middle; ddo-char-s" &
    "et: 128"
        Me.lbl_r022.Text = ""
        Me.lbl_r022.Top = 0.1875!
        Me.lbl_r022.Width = 0.1875!
        '
        'lbl_r023
        '
        Me.lbl_r023.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r023.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r023.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r023.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r023.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r023.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r023.Height = 0.1875!
        Me.lbl_r023.HyperLink = Nothing
        Me.lbl_r023.Left = 8.157297!
        Me.lbl_r023.Name = "lbl_r023"
        Me.lbl_r023.Style = "color: Blue; font-size: 8.25pt; text-align: center; vertical-align: middle; ddo-char-s" &
    "et: 128"
        Me.lbl_r023.Text = ""
        Me.lbl_r023.Top = 0.1875!
        Me.lbl_r023.Width = 0.1875!
        '
        'lbl_r051
        '
        Me.lbl_r051.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r051.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r051.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r051.Height = 0.125!
        Me.lbl_r051.HyperLink = Nothing
        Me.lbl_r051.Left = 5.917717!
        Me.lbl_r051.Name = "lbl_r051"
        Me.lbl_r051.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 7pt; text-align: center; vertical-alig" &
    "n: middle; ddo-char-set: 1"
        Me.lbl_r051.Text = "種　　別"
        Me.lbl_r051.Top = 0.9375!
        Me.lbl_r051.Width = 0.875!
        '
        'lbl_r052
        '
        Me.lbl_r052.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r052.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r052.Height = 0.125!
        Me.lbl_r052.HyperLink = Nothing
        Me.lbl_r052.Left = 6.792717!
        Me.lbl_r052.Name = "lbl_r052"
        Me.lbl_r052.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6.75pt; text-align: center; vertical-a" &
    "lign: middle; ddo-char-set: 128"
        Me.lbl_r052.Text = "支 払 金 額"
        Me.lbl_r052.Top = 0.9375!
        Me.lbl_r052.Width = 1.0!
        '
        'lbl_r053
        '
        Me.lbl_r053.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r053.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r053.Height = 0.125!
        Me.lbl_r053.HyperLink = Nothing
        Me.lbl_r053.Left = 7.792715!
        Me.lbl_r053.Name = "lbl_r053"
        Me.lbl_r053.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6.75pt; text-align: center; vertical-a" &
    "lign: middle; ddo-char-set: 128"
        Me.lbl_r053.Text = "給与所得控除後の金額"
        Me.lbl_r053.Top = 0.9375!
        Me.lbl_r053.Width = 1.0!
        '
        'lbl_r054
        '
        Me.lbl_r054.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r054.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r054.Height = 0.125!
        Me.lbl_r054.HyperLink = Nothing
        Me.lbl_r054.Left = 8.792715!
        Me.lbl_r054.Name = "lbl_r054"
        Me.lbl_r054.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6.75pt; text-align: center; vertical-a" &
    "lign: middle; ddo-char-set: 128"
        Me.lbl_r054.Text = "所得控除の額の合計額"
        Me.lbl_r054.Top = 0.9375!
        Me.lbl_r054.Width = 1.0!
        '
        'lbl_r055
        '
        Me.lbl_r055.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r055.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r055.Height = 0.125!
        Me.lbl_r055.HyperLink = Nothing
        Me.lbl_r055.Left = 9.792715!
        Me.lbl_r055.Name = "lbl_r055"
        Me.lbl_r055.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6.75pt; text-align: center; vertical-a" &
    "lign: middle; ddo-char-set: 128"
        Me.lbl_r055.Text = "源 泉 徴 収 税 額"
        Me.lbl_r055.Top = 0.9375!
        Me.lbl_r055.Width = 1.0625!
        '
        'lbl_r011
        '
        Me.lbl_r011.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r011.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r011.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r011.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r011.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r011.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r011.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r011.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r011.Height = 0.1875!
        Me.lbl_r011.HyperLink = Nothing
        Me.lbl_r011.Left = 5.917717!
        Me.lbl_r011.Name = "lbl_r011"
        Me.lbl_r011.Style = "color: Blue; font-size: 8.25pt; text-align: center; vertical-align: middle; ddo-char-s" &
    "et: 128"
        Me.lbl_r011.Text = ""
        Me.lbl_r011.Top = 0.1875!
        Me.lbl_r011.Width = 0.1770835!
        '
        'lbl_r012
        '
        Me.lbl_r012.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r012.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r012.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r012.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r012.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r012.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r012.Height = 0.1875!
        Me.lbl_r012.HyperLink = Nothing
        Me.lbl_r012.Left = 6.0948!
        Me.lbl_r012.Name = "lbl_r012"
        Me.lbl_r012.Style = "color: Blue; font-size: 8.25pt; text-align: center; vertical-align: middle; ddo-char-s" &
    "et: 128"
        Me.lbl_r012.Text = ""
        Me.lbl_r012.Top = 0.1875!
        Me.lbl_r012.Width = 0.1875!
        '
        'Label53
        '
        Me.Label53.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label53.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label53.Height = 0.125!
        Me.Label53.HyperLink = Nothing
        Me.Label53.Left = 2.372442!
        Me.Label53.Name = "Label53"
        Me.Label53.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 7pt; text-align: center; vertical-ali" &
    "gn: middle; ddo-char-set: 1"
        Me.Label53.Text = "老　人"
        Me.Label53.Top = 1.708957!
        Me.Label53.Width = 0.6574802!
        '
        'Label54
        '
        Me.Label54.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label54.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label54.Height = 0.125!
        Me.Label54.HyperLink = Nothing
        Me.Label54.Left = 3.04252!
        Me.Label54.Name = "Label54"
        Me.Label54.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertical-alig" &
    "n: middle; ddo-char-set: 1"
        Me.Label54.Text = "その他"
        Me.Label54.Top = 1.708957!
        Me.Label54.Width = 0.4889767!

    End Sub

End Class
