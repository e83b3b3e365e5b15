Partial Public Class rptSLY0600_年末調整印刷2018
    Inherits GrapeCity.ActiveReports.SectionReport

    Private Sub InitializeComponentPart11()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptSLY0600_年末調整印刷2018))
        Me.txt_扶養MYN2_8.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN2_8.Height = 0.125!
        Me.txt_扶養MYN2_8.Left = 1.872835!
        Me.txt_扶養MYN2_8.Name = "txt_扶養MYN2_8"
        Me.txt_扶養MYN2_8.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.txt_扶養MYN2_8.Text = "9"
        Me.txt_扶養MYN2_8.Top = 5.094488!
        Me.txt_扶養MYN2_8.Width = 0.1338583!
        '
        'txt_扶養MYN2_9
        '
        Me.txt_扶養MYN2_9.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN2_9.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN2_9.Height = 0.125!
        Me.txt_扶養MYN2_9.Left = 2.006693!
        Me.txt_扶養MYN2_9.Name = "txt_扶養MYN2_9"
        Me.txt_扶養MYN2_9.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.txt_扶養MYN2_9.Text = "9"
        Me.txt_扶養MYN2_9.Top = 5.094488!
        Me.txt_扶養MYN2_9.Width = 0.1338583!
        '
        'txt_扶養MYN2_10
        '
        Me.txt_扶養MYN2_10.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN2_10.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN2_10.Height = 0.125!
        Me.txt_扶養MYN2_10.Left = 2.140551!
        Me.txt_扶養MYN2_10.Name = "txt_扶養MYN2_10"
        Me.txt_扶養MYN2_10.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.txt_扶養MYN2_10.Text = "9"
        Me.txt_扶養MYN2_10.Top = 5.094488!
        Me.txt_扶養MYN2_10.Width = 0.1338583!
        '
        'txt_扶養MYN2_2
        '
        Me.txt_扶養MYN2_2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN2_2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN2_2.Height = 0.125!
        Me.txt_扶養MYN2_2.Left = 1.069685!
        Me.txt_扶養MYN2_2.Name = "txt_扶養MYN2_2"
        Me.txt_扶養MYN2_2.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.txt_扶養MYN2_2.Text = "9"
        Me.txt_扶養MYN2_2.Top = 5.094488!
        Me.txt_扶養MYN2_2.Width = 0.1338583!
        '
        'txt_扶養MYN2_11
        '
        Me.txt_扶養MYN2_11.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN2_11.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN2_11.Height = 0.125!
        Me.txt_扶養MYN2_11.Left = 2.27441!
        Me.txt_扶養MYN2_11.Name = "txt_扶養MYN2_11"
        Me.txt_扶養MYN2_11.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.txt_扶養MYN2_11.Text = "9"
        Me.txt_扶養MYN2_11.Top = 5.094488!
        Me.txt_扶養MYN2_11.Width = 0.1338583!
        '
        'txt_扶養MYN2_12
        '
        Me.txt_扶養MYN2_12.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN2_12.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN2_12.Height = 0.125!
        Me.txt_扶養MYN2_12.Left = 2.408269!
        Me.txt_扶養MYN2_12.Name = "txt_扶養MYN2_12"
        Me.txt_扶養MYN2_12.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.txt_扶養MYN2_12.Text = "9"
        Me.txt_扶養MYN2_12.Top = 5.094488!
        Me.txt_扶養MYN2_12.Width = 0.1338583!
        '
        'txt_扶養区分2
        '
        Me.txt_扶養区分2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養区分2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養区分2.Height = 0.3149607!
        Me.txt_扶養区分2.Left = 2.273229!
        Me.txt_扶養区分2.Name = "txt_扶養区分2"
        Me.txt_扶養区分2.OutputFormat = resources.GetString("txt_扶養区分2.OutputFormat")
        Me.txt_扶養区分2.Style = "font-family: ＭＳ 明朝; font-size: 8pt; text-align: center; vertical-align: middle;" &
    " ddo-char-set: 1"
        Me.txt_扶養区分2.Text = Nothing
        Me.txt_扶養区分2.Top = 4.779528!
        Me.txt_扶養区分2.Width = 0.2688978!
        '
        'txt_扶養ふりがな3
        '
        Me.txt_扶養ふりがな3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Dot
        Me.txt_扶養ふりがな3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養ふりがな3.Height = 0.1181104!
        Me.txt_扶養ふりがな3.Left = 0.9358269!
        Me.txt_扶養ふりがな3.Name = "txt_扶養ふりがな3"
        Me.txt_扶養ふりがな3.OutputFormat = resources.GetString("txt_扶養ふりがな3.OutputFormat")
        Me.txt_扶養ふりがな3.Style = "font-family: ＭＳ 明朝; font-size: 6.75pt; text-align: center; vertical-align: bott" &
    "om; ddo-char-set: 128"
        Me.txt_扶養ふりがな3.Text = Nothing
        Me.txt_扶養ふりがな3.Top = 5.219686!
        Me.txt_扶養ふりがな3.Width = 1.204724!
        '
        'txt_扶養氏名3
        '
        Me.txt_扶養氏名3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養氏名3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養氏名3.Height = 0.1968506!
        Me.txt_扶養氏名3.Left = 0.9358269!
        Me.txt_扶養氏名3.Name = "txt_扶養氏名3"
        Me.txt_扶養氏名3.OutputFormat = resources.GetString("txt_扶養氏名3.OutputFormat")
        Me.txt_扶養氏名3.Style = "font-family: ＭＳ 明朝; font-size: 6.75pt; text-align: center; vertical-align: bott" &
    "om; ddo-char-set: 128"
        Me.txt_扶養氏名3.Text = Nothing
        Me.txt_扶養氏名3.Top = 5.337795!
        Me.txt_扶養氏名3.Width = 1.204724!
        '
        'Label111
        '
        Me.Label111.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label111.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label111.Height = 0.1251969!
        Me.Label111.HyperLink = Nothing
        Me.Label111.Left = 0.6051182!
        Me.Label111.Name = "Label111"
        Me.Label111.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5pt; text-align: center; vertica" &
    "l-align: middle; ddo-char-set: 1"
        Me.Label111.Text = "個人番号"
        Me.Label111.Top = 5.534645!
        Me.Label111.Width = 0.3307089!
        '
        'txt_扶養MYN3_1
        '
        Me.txt_扶養MYN3_1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN3_1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN3_1.Height = 0.125!
        Me.txt_扶養MYN3_1.Left = 0.9358264!
        Me.txt_扶養MYN3_1.Name = "txt_扶養MYN3_1"
        Me.txt_扶養MYN3_1.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.txt_扶養MYN3_1.Text = "9"
        Me.txt_扶養MYN3_1.Top = 5.534645!
        Me.txt_扶養MYN3_1.Width = 0.1338583!
        '
        'txt_扶養MYN3_3
        '
        Me.txt_扶養MYN3_3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN3_3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN3_3.Height = 0.125!
        Me.txt_扶養MYN3_3.Left = 1.203542!
        Me.txt_扶養MYN3_3.Name = "txt_扶養MYN3_3"
        Me.txt_扶養MYN3_3.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.txt_扶養MYN3_3.Text = "9"
        Me.txt_扶養MYN3_3.Top = 5.534645!
        Me.txt_扶養MYN3_3.Width = 0.1338583!
        '
        'txt_扶養MYN3_4
        '
        Me.txt_扶養MYN3_4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN3_4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN3_4.Height = 0.125!
        Me.txt_扶養MYN3_4.Left = 1.337401!
        Me.txt_扶養MYN3_4.Name = "txt_扶養MYN3_4"
        Me.txt_扶養MYN3_4.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.txt_扶養MYN3_4.Text = "9"
        Me.txt_扶養MYN3_4.Top = 5.534645!
        Me.txt_扶養MYN3_4.Width = 0.1338583!
        '
        'txt_扶養MYN3_5
        '
        Me.txt_扶養MYN3_5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN3_5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN3_5.Height = 0.125!
        Me.txt_扶養MYN3_5.Left = 1.47126!
        Me.txt_扶養MYN3_5.Name = "txt_扶養MYN3_5"
        Me.txt_扶養MYN3_5.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.txt_扶養MYN3_5.Text = "9"
        Me.txt_扶養MYN3_5.Top = 5.534645!
        Me.txt_扶養MYN3_5.Width = 0.1338583!
        '
        'txt_扶養MYN3_6
        '
        Me.txt_扶養MYN3_6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN3_6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN3_6.Height = 0.125!
        Me.txt_扶養MYN3_6.Left = 1.605118!
        Me.txt_扶養MYN3_6.Name = "txt_扶養MYN3_6"
        Me.txt_扶養MYN3_6.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.txt_扶養MYN3_6.Text = "9"
        Me.txt_扶養MYN3_6.Top = 5.534645!
        Me.txt_扶養MYN3_6.Width = 0.1338583!
        '
        'txt_扶養MYN3_7
        '
        Me.txt_扶養MYN3_7.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN3_7.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN3_7.Height = 0.125!
        Me.txt_扶養MYN3_7.Left = 1.738976!
        Me.txt_扶養MYN3_7.Name = "txt_扶養MYN3_7"
        Me.txt_扶養MYN3_7.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.txt_扶養MYN3_7.Text = "9"
        Me.txt_扶養MYN3_7.Top = 5.534645!
        Me.txt_扶養MYN3_7.Width = 0.1338583!
        '
        'txt_扶養MYN3_8
        '
        Me.txt_扶養MYN3_8.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN3_8.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN3_8.Height = 0.125!
        Me.txt_扶養MYN3_8.Left = 1.872835!
        Me.txt_扶養MYN3_8.Name = "txt_扶養MYN3_8"
        Me.txt_扶養MYN3_8.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.txt_扶養MYN3_8.Text = "9"
        Me.txt_扶養MYN3_8.Top = 5.534645!
        Me.txt_扶養MYN3_8.Width = 0.1338583!
        '
        'txt_扶養MYN3_9
        '
        Me.txt_扶養MYN3_9.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN3_9.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN3_9.Height = 0.125!
        Me.txt_扶養MYN3_9.Left = 2.006693!
        Me.txt_扶養MYN3_9.Name = "txt_扶養MYN3_9"
        Me.txt_扶養MYN3_9.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.txt_扶養MYN3_9.Text = "9"
        Me.txt_扶養MYN3_9.Top = 5.534645!
        Me.txt_扶養MYN3_9.Width = 0.1338583!
        '
        'txt_扶養MYN3_10
        '
        Me.txt_扶養MYN3_10.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN3_10.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN3_10.Height = 0.125!
        Me.txt_扶養MYN3_10.Left = 2.140551!
        Me.txt_扶養MYN3_10.Name = "txt_扶養MYN3_10"
        Me.txt_扶養MYN3_10.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.txt_扶養MYN3_10.Text = "9"
        Me.txt_扶養MYN3_10.Top = 5.534645!
        Me.txt_扶養MYN3_10.Width = 0.1338583!
        '
        'txt_扶養MYN3_2
        '
        Me.txt_扶養MYN3_2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN3_2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN3_2.Height = 0.125!
        Me.txt_扶養MYN3_2.Left = 1.069685!
        Me.txt_扶養MYN3_2.Name = "txt_扶養MYN3_2"
        Me.txt_扶養MYN3_2.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.txt_扶養MYN3_2.Text = "9"
        Me.txt_扶養MYN3_2.Top = 5.534645!
        Me.txt_扶養MYN3_2.Width = 0.1338583!
        '
        'txt_扶養MYN3_11
        '
        Me.txt_扶養MYN3_11.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN3_11.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN3_11.Height = 0.125!
        Me.txt_扶養MYN3_11.Left = 2.27441!
        Me.txt_扶養MYN3_11.Name = "txt_扶養MYN3_11"
        Me.txt_扶養MYN3_11.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.txt_扶養MYN3_11.Text = "9"
        Me.txt_扶養MYN3_11.Top = 5.534645!
        Me.txt_扶養MYN3_11.Width = 0.1338583!
        '
        'txt_扶養MYN3_12
        '
        Me.txt_扶養MYN3_12.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN3_12.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN3_12.Height = 0.125!
        Me.txt_扶養MYN3_12.Left = 2.408269!
        Me.txt_扶養MYN3_12.Name = "txt_扶養MYN3_12"
        Me.txt_扶養MYN3_12.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.txt_扶養MYN3_12.Text = "9"
        Me.txt_扶養MYN3_12.Top = 5.534645!
        Me.txt_扶養MYN3_12.Width = 0.1338583!
        '
        'txt_扶養区分3
        '
        Me.txt_扶養区分3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養区分3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養区分3.Height = 0.3149607!
        Me.txt_扶養区分3.Left = 2.27323!
        Me.txt_扶養区分3.Name = "txt_扶養区分3"
        Me.txt_扶養区分3.OutputFormat = resources.GetString("txt_扶養区分3.OutputFormat")
        Me.txt_扶養区分3.Style = "font-family: ＭＳ 明朝; font-size: 8pt; text-align: center; vertical-align: middle;" &
    " ddo-char-set: 1"
        Me.txt_扶養区分3.Text = Nothing
        Me.txt_扶養区分3.Top = 5.219686!
        Me.txt_扶養区分3.Width = 0.2688978!
        '
        'txt_扶養ふりがな4
        '
        Me.txt_扶養ふりがな4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Dot
        Me.txt_扶養ふりがな4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養ふりがな4.Height = 0.1181104!
        Me.txt_扶養ふりがな4.Left = 0.9358267!
        Me.txt_扶養ふりがな4.Name = "txt_扶養ふりがな4"
        Me.txt_扶養ふりがな4.OutputFormat = resources.GetString("txt_扶養ふりがな4.OutputFormat")
        Me.txt_扶養ふりがな4.Style = "font-family: ＭＳ 明朝; font-size: 6.75pt; text-align: center; vertical-align: bott" &
    "om; ddo-char-set: 128"
        Me.txt_扶養ふりがな4.Text = Nothing
        Me.txt_扶養ふりがな4.Top = 5.662205!
        Me.txt_扶養ふりがな4.Width = 1.204724!
        '
        'txt_扶養氏名4
        '
        Me.txt_扶養氏名4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養氏名4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養氏名4.Height = 0.1968506!
        Me.txt_扶養氏名4.Left = 0.9358267!
        Me.txt_扶養氏名4.Name = "txt_扶養氏名4"
        Me.txt_扶養氏名4.OutputFormat = resources.GetString("txt_扶養氏名4.OutputFormat")
        Me.txt_扶養氏名4.Style = "font-family: ＭＳ 明朝; font-size: 6.75pt; text-align: center; vertical-align: bott" &
    "om; ddo-char-set: 128"
        Me.txt_扶養氏名4.Text = Nothing
        Me.txt_扶養氏名4.Top = 5.780315!
        Me.txt_扶養氏名4.Width = 1.204724!
        '
        'Label112
        '
        Me.Label112.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label112.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label112.Height = 0.1251969!
        Me.Label112.HyperLink = Nothing
        Me.Label112.Left = 0.6051182!
        Me.Label112.Name = "Label112"
        Me.Label112.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5pt; text-align: center; vertica" &
    "l-align: middle; ddo-char-set: 1"
        Me.Label112.Text = "個人番号"
        Me.Label112.Top = 5.984252!
        Me.Label112.Width = 0.3307089!
        '
        'txt_扶養MYN4_1
        '
        Me.txt_扶養MYN4_1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN4_1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN4_1.Height = 0.125!
        Me.txt_扶養MYN4_1.Left = 0.9358267!
        Me.txt_扶養MYN4_1.Name = "txt_扶養MYN4_1"
        Me.txt_扶養MYN4_1.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.txt_扶養MYN4_1.Text = "9"
        Me.txt_扶養MYN4_1.Top = 5.984252!
        Me.txt_扶養MYN4_1.Width = 0.1338583!
        '
        'txt_扶養MYN4_3
        '
        Me.txt_扶養MYN4_3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN4_3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN4_3.Height = 0.125!
        Me.txt_扶養MYN4_3.Left = 1.203543!
        Me.txt_扶養MYN4_3.Name = "txt_扶養MYN4_3"
        Me.txt_扶養MYN4_3.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.txt_扶養MYN4_3.Text = "9"
        Me.txt_扶養MYN4_3.Top = 5.984252!
        Me.txt_扶養MYN4_3.Width = 0.1338583!
        '
        'txt_扶養MYN4_4
        '
        Me.txt_扶養MYN4_4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN4_4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN4_4.Height = 0.125!
        Me.txt_扶養MYN4_4.Left = 1.3374!
        Me.txt_扶養MYN4_4.Name = "txt_扶養MYN4_4"
        Me.txt_扶養MYN4_4.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.txt_扶養MYN4_4.Text = "9"
        Me.txt_扶養MYN4_4.Top = 5.984252!
        Me.txt_扶養MYN4_4.Width = 0.1338583!
        '
        'txt_扶養MYN4_5
        '
        Me.txt_扶養MYN4_5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN4_5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN4_5.Height = 0.125!
        Me.txt_扶養MYN4_5.Left = 1.47126!
        Me.txt_扶養MYN4_5.Name = "txt_扶養MYN4_5"
        Me.txt_扶養MYN4_5.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.txt_扶養MYN4_5.Text = "9"
        Me.txt_扶養MYN4_5.Top = 5.984252!
        Me.txt_扶養MYN4_5.Width = 0.1338583!
        '
        'txt_扶養MYN4_6
        '
        Me.txt_扶養MYN4_6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN4_6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN4_6.Height = 0.125!
        Me.txt_扶養MYN4_6.Left = 1.605118!
        Me.txt_扶養MYN4_6.Name = "txt_扶養MYN4_6"
        Me.txt_扶養MYN4_6.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.txt_扶養MYN4_6.Text = "9"
        Me.txt_扶養MYN4_6.Top = 5.984252!
        Me.txt_扶養MYN4_6.Width = 0.1338583!
        '
        'txt_扶養MYN4_7
        '
        Me.txt_扶養MYN4_7.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN4_7.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN4_7.Height = 0.125!
        Me.txt_扶養MYN4_7.Left = 1.738976!
        Me.txt_扶養MYN4_7.Name = "txt_扶養MYN4_7"
        Me.txt_扶養MYN4_7.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.txt_扶養MYN4_7.Text = "9"
        Me.txt_扶養MYN4_7.Top = 5.984252!
        Me.txt_扶養MYN4_7.Width = 0.1338583!
        '
        'txt_扶養MYN4_8
        '
        Me.txt_扶養MYN4_8.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN4_8.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN4_8.Height = 0.125!
        Me.txt_扶養MYN4_8.Left = 1.872835!
        Me.txt_扶養MYN4_8.Name = "txt_扶養MYN4_8"
        Me.txt_扶養MYN4_8.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.txt_扶養MYN4_8.Text = "9"
        Me.txt_扶養MYN4_8.Top = 5.984252!
        Me.txt_扶養MYN4_8.Width = 0.1338583!
        '
        'txt_扶養MYN4_9
        '
        Me.txt_扶養MYN4_9.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN4_9.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN4_9.Height = 0.125!
        Me.txt_扶養MYN4_9.Left = 2.006693!
        Me.txt_扶養MYN4_9.Name = "txt_扶養MYN4_9"
        Me.txt_扶養MYN4_9.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.txt_扶養MYN4_9.Text = "9"
        Me.txt_扶養MYN4_9.Top = 5.984252!
        Me.txt_扶養MYN4_9.Width = 0.1338583!
        '
        'txt_扶養MYN4_10
        '
        Me.txt_扶養MYN4_10.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN4_10.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN4_10.Height = 0.125!
        Me.txt_扶養MYN4_10.Left = 2.140551!
        Me.txt_扶養MYN4_10.Name = "txt_扶養MYN4_10"
        Me.txt_扶養MYN4_10.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.txt_扶養MYN4_10.Text = "9"
        Me.txt_扶養MYN4_10.Top = 5.984252!
        Me.txt_扶養MYN4_10.Width = 0.1338583!
        '
        'txt_扶養MYN4_2
        '
        Me.txt_扶養MYN4_2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN4_2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN4_2.Height = 0.125!
        Me.txt_扶養MYN4_2.Left = 1.069685!
        Me.txt_扶養MYN4_2.Name = "txt_扶養MYN4_2"
        Me.txt_扶養MYN4_2.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.txt_扶養MYN4_2.Text = "9"
        Me.txt_扶養MYN4_2.Top = 5.984252!
        Me.txt_扶養MYN4_2.Width = 0.1338583!
        '
        'txt_扶養MYN4_11
        '
        Me.txt_扶養MYN4_11.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN4_11.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN4_11.Height = 0.125!
        Me.txt_扶養MYN4_11.Left = 2.274411!
        Me.txt_扶養MYN4_11.Name = "txt_扶養MYN4_11"
        Me.txt_扶養MYN4_11.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.txt_扶養MYN4_11.Text = "9"
        Me.txt_扶養MYN4_11.Top = 5.984252!
        Me.txt_扶養MYN4_11.Width = 0.1338583!
        '
        'txt_扶養MYN4_12
        '
        Me.txt_扶養MYN4_12.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN4_12.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養MYN4_12.Height = 0.125!
        Me.txt_扶養MYN4_12.Left = 2.408269!
        Me.txt_扶養MYN4_12.Name = "txt_扶養MYN4_12"
        Me.txt_扶養MYN4_12.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.txt_扶養MYN4_12.Text = "9"
        Me.txt_扶養MYN4_12.Top = 5.984252!
        Me.txt_扶養MYN4_12.Width = 0.1338583!
        '
        'txt_扶養区分4
        '
        Me.txt_扶養区分4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養区分4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養区分4.Height = 0.3149607!
        Me.txt_扶養区分4.Left = 2.27323!
        Me.txt_扶養区分4.Name = "txt_扶養区分4"
        Me.txt_扶養区分4.OutputFormat = resources.GetString("txt_扶養区分4.OutputFormat")
        Me.txt_扶養区分4.Style = "font-family: ＭＳ 明朝; font-size: 8pt; text-align: center; vertical-align: middle;" &
    " ddo-char-set: 1"
        Me.txt_扶養区分4.Text = Nothing
        Me.txt_扶養区分4.Top = 5.662205!
        Me.txt_扶養区分4.Width = 0.2688978!
        '
        'txt_扶養16ふりがな1
        '
        Me.txt_扶養16ふりがな1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Dot
        Me.txt_扶養16ふりがな1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養16ふりがな1.Height = 0.1181104!
        Me.txt_扶養16ふりがな1.Left = 3.263779!
        Me.txt_扶養16ふりがな1.Name = "txt_扶養16ふりがな1"
        Me.txt_扶養16ふりがな1.OutputFormat = resources.GetString("txt_扶養16ふりがな1.OutputFormat")
        Me.txt_扶養16ふりがな1.Style = "font-family: ＭＳ 明朝; font-size: 6.75pt; text-align: center; vertical-align: bott" &
    "om; ddo-char-set: 128"
        Me.txt_扶養16ふりがな1.Text = Nothing
        Me.txt_扶養16ふりがな1.Top = 4.337796!
        Me.txt_扶養16ふりがな1.Width = 1.204724!
        '
        'txt_扶養16氏名1
        '
        Me.txt_扶養16氏名1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養16氏名1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養16氏名1.Height = 0.1968506!
        Me.txt_扶養16氏名1.Left = 3.263779!
        Me.txt_扶養16氏名1.Name = "txt_扶養16氏名1"
        Me.txt_扶養16氏名1.OutputFormat = resources.GetString("txt_扶養16氏名1.OutputFormat")
        Me.txt_扶養16氏名1.Style = "font-family: ＭＳ 明朝; font-size: 6.75pt; text-align: center; vertical-align: bott" &
    "om; ddo-char-set: 128"
        Me.txt_扶養16氏名1.Text = Nothing
        Me.txt_扶養16氏名1.Top = 4.457872!
        Me.txt_扶養16氏名1.Width = 1.204724!
        '
        'Label113
        '
        Me.Label113.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label113.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label113.Height = 0.1251969!
        Me.Label113.HyperLink = Nothing
        Me.Label113.Left = 2.889371!
        Me.Label113.Name = "Label113"
        Me.Label113.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5pt; text-align: center; vertica" &
    "l-align: middle; ddo-char-set: 1"
        Me.Label113.Text = "生年月日"
        Me.Label113.Top = 4.654722!
        Me.Label113.Width = 1.980709!
        '
        'txt_扶養16区分1
        '
        Me.txt_扶養16区分1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養16区分1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養16区分1.Height = 0.3149607!
        Me.txt_扶養16区分1.Left = 4.601182!
        Me.txt_扶養16区分1.Name = "txt_扶養16区分1"
        Me.txt_扶養16区分1.OutputFormat = resources.GetString("txt_扶養16区分1.OutputFormat")
        Me.txt_扶養16区分1.Style = "font-family: ＭＳ 明朝; font-size: 8pt; text-align: center; vertical-align: middle;" &
    " ddo-char-set: 1"
        Me.txt_扶養16区分1.Text = Nothing
        Me.txt_扶養16区分1.Top = 4.337796!
        Me.txt_扶養16区分1.Width = 0.2688978!
        '
        'txt_扶養16ふりがな2
        '
        Me.txt_扶養16ふりがな2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Dot
        Me.txt_扶養16ふりがな2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養16ふりがな2.Height = 0.1181104!
        Me.txt_扶養16ふりがな2.Left = 3.263779!
        Me.txt_扶養16ふりがな2.Name = "txt_扶養16ふりがな2"
        Me.txt_扶養16ふりがな2.OutputFormat = resources.GetString("txt_扶養16ふりがな2.OutputFormat")
        Me.txt_扶養16ふりがな2.Style = "font-family: ＭＳ 明朝; font-size: 6.75pt; text-align: center; vertical-align: bott" &
    "om; ddo-char-set: 128"
        Me.txt_扶養16ふりがな2.Text = Nothing
        Me.txt_扶養16ふりがな2.Top = 4.779921!
        Me.txt_扶養16ふりがな2.Width = 1.204724!
        '
        'txt_扶養16氏名2
        '
        Me.txt_扶養16氏名2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養16氏名2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養16氏名2.Height = 0.1968506!
        Me.txt_扶養16氏名2.Left = 3.263779!
        Me.txt_扶養16氏名2.Name = "txt_扶養16氏名2"
        Me.txt_扶養16氏名2.OutputFormat = resources.GetString("txt_扶養16氏名2.OutputFormat")
        Me.txt_扶養16氏名2.Style = "font-family: ＭＳ 明朝; font-size: 6.75pt; text-align: center; vertical-align: bott" &
    "om; ddo-char-set: 128"
        Me.txt_扶養16氏名2.Text = Nothing
        Me.txt_扶養16氏名2.Top = 4.89803!
        Me.txt_扶養16氏名2.Width = 1.204724!
        '
        'Label114
        '
        Me.Label114.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label114.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label114.Height = 0.1251969!
        Me.Label114.HyperLink = Nothing
        Me.Label114.Left = 2.889371!
        Me.Label114.Name = "Label114"
        Me.Label114.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5pt; text-align: center; vertica" &
    "l-align: middle; ddo-char-set: 1"
        Me.Label114.Text = "生年月日"
        Me.Label114.Top = 5.09488!
        Me.Label114.Width = 1.980709!
        '
        'txt_扶養16区分2
        '
        Me.txt_扶養16区分2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養16区分2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養16区分2.Height = 0.3149607!
        Me.txt_扶養16区分2.Left = 4.601182!
        Me.txt_扶養16区分2.Name = "txt_扶養16区分2"
        Me.txt_扶養16区分2.OutputFormat = resources.GetString("txt_扶養16区分2.OutputFormat")
        Me.txt_扶養16区分2.Style = "font-family: ＭＳ 明朝; font-size: 8pt; text-align: center; vertical-align: middle;" &
    " ddo-char-set: 1"
        Me.txt_扶養16区分2.Text = Nothing
        Me.txt_扶養16区分2.Top = 4.779921!
        Me.txt_扶養16区分2.Width = 0.2688978!
        '
        'txt_扶養16ふりがな3
        '
        Me.txt_扶養16ふりがな3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Dot
        Me.txt_扶養16ふりがな3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養16ふりがな3.Height = 0.1181104!
        Me.txt_扶養16ふりがな3.Left = 3.263779!
        Me.txt_扶養16ふりがな3.Name = "txt_扶養16ふりがな3"
        Me.txt_扶養16ふりがな3.OutputFormat = resources.GetString("txt_扶養16ふりがな3.OutputFormat")
        Me.txt_扶養16ふりがな3.Style = "font-family: ＭＳ 明朝; font-size: 6.75pt; text-align: center; vertical-align: bott" &
    "om; ddo-char-set: 128"
        Me.txt_扶養16ふりがな3.Text = Nothing
        Me.txt_扶養16ふりがな3.Top = 5.220078!
        Me.txt_扶養16ふりがな3.Width = 1.204724!
        '
        'txt_扶養16氏名3
        '
        Me.txt_扶養16氏名3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養16氏名3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養16氏名3.Height = 0.1968506!
        Me.txt_扶養16氏名3.Left = 3.263779!
        Me.txt_扶養16氏名3.Name = "txt_扶養16氏名3"
        Me.txt_扶養16氏名3.OutputFormat = resources.GetString("txt_扶養16氏名3.OutputFormat")
        Me.txt_扶養16氏名3.Style = "font-family: ＭＳ 明朝; font-size: 6.75pt; text-align: center; vertical-align: bott" &
    "om; ddo-char-set: 128"
        Me.txt_扶養16氏名3.Text = Nothing
        Me.txt_扶養16氏名3.Top = 5.338186!
        Me.txt_扶養16氏名3.Width = 1.204724!
        '
        'Label115
        '
        Me.Label115.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label115.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label115.Height = 0.1251969!
        Me.Label115.HyperLink = Nothing
        Me.Label115.Left = 2.889371!
        Me.Label115.Name = "Label115"
        Me.Label115.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5pt; text-align: center; vertica" &
    "l-align: middle; ddo-char-set: 1"
        Me.Label115.Text = "生年月日"
        Me.Label115.Top = 5.535037!
        Me.Label115.Width = 1.980709!
        '
        'txt_扶養16区分3
        '
        Me.txt_扶養16区分3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養16区分3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養16区分3.Height = 0.3149607!
        Me.txt_扶養16区分3.Left = 4.601182!
        Me.txt_扶養16区分3.Name = "txt_扶養16区分3"
        Me.txt_扶養16区分3.OutputFormat = resources.GetString("txt_扶養16区分3.OutputFormat")
        Me.txt_扶養16区分3.Style = "font-family: ＭＳ 明朝; font-size: 8pt; text-align: center; vertical-align: middle;" &
    " ddo-char-set: 1"
        Me.txt_扶養16区分3.Text = Nothing
        Me.txt_扶養16区分3.Top = 5.220078!
        Me.txt_扶養16区分3.Width = 0.2688978!
        '
        'txt_扶養16ふりがな4
        '
        Me.txt_扶養16ふりがな4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Dot
        Me.txt_扶養16ふりがな4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養16ふりがな4.Height = 0.1181104!
        Me.txt_扶養16ふりがな4.Left = 3.263779!
        Me.txt_扶養16ふりがな4.Name = "txt_扶養16ふりがな4"
        Me.txt_扶養16ふりがな4.OutputFormat = resources.GetString("txt_扶養16ふりがな4.OutputFormat")
        Me.txt_扶養16ふりがな4.Style = "font-family: ＭＳ 明朝; font-size: 6.75pt; text-align: center; vertical-align: bott" &
    "om; ddo-char-set: 128"
        Me.txt_扶養16ふりがな4.Text = Nothing
        Me.txt_扶養16ふりがな4.Top = 5.669685!
        Me.txt_扶養16ふりがな4.Width = 1.204724!
        '
        'txt_扶養16氏名4
        '
        Me.txt_扶養16氏名4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養16氏名4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養16氏名4.Height = 0.1968506!
        Me.txt_扶養16氏名4.Left = 3.263779!
        Me.txt_扶養16氏名4.Name = "txt_扶養16氏名4"
        Me.txt_扶養16氏名4.OutputFormat = resources.GetString("txt_扶養16氏名4.OutputFormat")
        Me.txt_扶養16氏名4.Style = "font-family: ＭＳ 明朝; font-size: 6.75pt; text-align: center; vertical-align: bott" &
    "om; ddo-char-set: 128"
        Me.txt_扶養16氏名4.Text = Nothing
        Me.txt_扶養16氏名4.Top = 5.787794!
        Me.txt_扶養16氏名4.Width = 1.204724!
        '
        'Label116
        '
        Me.Label116.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label116.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label116.Height = 0.1251969!
        Me.Label116.HyperLink = Nothing
        Me.Label116.Left = 2.889371!
        Me.Label116.Name = "Label116"
        Me.Label116.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5pt; text-align: center; vertica" &
    "l-align: middle; ddo-char-set: 1"
        Me.Label116.Text = "生年月日"
        Me.Label116.Top = 5.984644!
        Me.Label116.Width = 1.980709!
        '
        'txt_扶養16区分4
        '
        Me.txt_扶養16区分4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養16区分4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養16区分4.Height = 0.3149607!
        Me.txt_扶養16区分4.Left = 4.601182!
        Me.txt_扶養16区分4.Name = "txt_扶養16区分4"
        Me.txt_扶養16区分4.OutputFormat = resources.GetString("txt_扶養16区分4.OutputFormat")
        Me.txt_扶養16区分4.Style = "font-family: ＭＳ 明朝; font-size: 8pt; text-align: center; vertical-align: middle;" &
    " ddo-char-set: 1"
        Me.txt_扶養16区分4.Text = Nothing
        Me.txt_扶養16区分4.Top = 5.669685!
        Me.txt_扶養16区分4.Width = 0.2688978!
        '
        'txt_備考2
        '
        Me.txt_備考2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_備考2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_備考2.Height = 0.8909448!
    End Sub

End Class
