Partial Public Class rptSLY0600_年末調整印刷2018
    Inherits GrapeCity.ActiveReports.SectionReport

    Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptSLY0600_年末調整印刷2018))
        Me.Label23.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; text-align: right; vert" & _
    "ical-align: top; ddo-char-set: 128"
        Me.Label23.Text = "従人"
        CType(Me.Label23, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.833957!
        CType(Me.Label23, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1875!
        CType(Me.lbl_r033, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.lbl_r033.HyperLink = Nothing
        CType(Me.lbl_r033, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.230215!
        CType(Me.lbl_r033, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_r033"
        Me.lbl_r033.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; text-align: right; vert" & _
    "ical-align: top; ddo-char-set: 128"
        Me.lbl_r033.Text = "従人"
        CType(Me.lbl_r033, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.6875!
        CType(Me.lbl_r033, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1875!
        CType(Me.lbl_r350, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.lbl_r350.HyperLink = Nothing
        CType(Me.lbl_r350, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.730215!
        CType(Me.lbl_r350, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_r350"
        Me.lbl_r350.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; text-align: right; vert" & _
    "ical-align: top; ddo-char-set: 128"
        Me.lbl_r350.Text = "従人"
        CType(Me.lbl_r350, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.6875!
        CType(Me.lbl_r350, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1875!
        CType(Me.lbl_r46, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.lbl_r46.HyperLink = Nothing
        CType(Me.lbl_r46, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 8.105217!
        CType(Me.lbl_r46, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_r46"
        Me.lbl_r46.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; text-align: right; vert" & _
    "ical-align: top; ddo-char-set: 128"
        Me.lbl_r46.Text = "従人"
        CType(Me.lbl_r46, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.6875!
        CType(Me.lbl_r46, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1875!
        CType(Me.Label24, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label24, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label24, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label24, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label24, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.7712599!
        Me.Label24.HyperLink = Nothing
        CType(Me.Label24, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.6052169!
        CType(Me.Label24, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label24"
        Me.Label24.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 7pt; text-align: center; ddo-cha" & _
    "r-set: 1"
        Me.Label24.Text = "住所又は居所"
        CType(Me.Label24, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.25!
        CType(Me.Label24, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.Label17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.7712599!
        Me.Label17.HyperLink = Nothing
        CType(Me.Label17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.2302169!
        CType(Me.Label17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label17"
        Me.Label17.Style = "color: Black; font-family: ＭＳ 明朝; font-size: 8.25pt; text-align: left; vertica" & _
    "l-align: middle; white-space: inherit; ddo-char-set: 128"
        Me.Label17.Text = "支  払を受ける  者"
        CType(Me.Label17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.25!
        CType(Me.Label17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.4375!
        CType(Me.txt_l_住所又は所在地, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_l_住所又は所在地, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_住所又は所在地.CanGrow = False
        CType(Me.txt_l_住所又は所在地, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.25!
        CType(Me.txt_l_住所又は所在地, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.120079!
        CType(Me.txt_l_住所又は所在地, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_l_住所又は所在地"
        Me.txt_l_住所又は所在地.OutputFormat = resources.GetString("txt_l_住所又は所在地.OutputFormat")
        Me.txt_l_住所又は所在地.Style = "font-family: ＭＳ Ｐ明朝; font-size: 9pt; text-align: left; vertical-align: middl" & _
    "e; ddo-char-set: 1"
        Me.txt_l_住所又は所在地.Text = Nothing
        CType(Me.txt_l_住所又は所在地, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.924016!
        CType(Me.txt_l_住所又は所在地, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 4.197245!
        CType(Me.txt_l_扶養家族数年少, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_l_扶養家族数年少, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_l_扶養家族数年少, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "有休残日数"
        CType(Me.txt_l_扶養家族数年少, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.375!
        CType(Me.txt_l_扶養家族数年少, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.52323!
        CType(Me.txt_l_扶養家族数年少, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_l_扶養家族数年少"
        Me.txt_l_扶養家族数年少.OutputFormat = resources.GetString("txt_l_扶養家族数年少.OutputFormat")
        Me.txt_l_扶養家族数年少.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: bo" & _
    "ttom"
        Me.txt_l_扶養家族数年少.Text = Nothing
        CType(Me.txt_l_扶養家族数年少, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.831496!
        CType(Me.txt_l_扶養家族数年少, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.4330711!
        CType(Me.Label33, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.Label33.HyperLink = Nothing
        CType(Me.Label33, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.703149!
        CType(Me.Label33, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label33"
        Me.Label33.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; vertical-align: top; dd" & _
    "o-char-set: 128"
        Me.Label33.Text = "人"
        CType(Me.Label33, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.338583!
        CType(Me.Label33, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.Label35, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label35, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label35, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.Label35.HyperLink = Nothing
        CType(Me.Label35, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.370079!
        CType(Me.Label35, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label35"
        Me.Label35.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 4pt; text-align: center; vertica" & _
    "l-align: middle; ddo-char-set: 1"
        Me.Label35.Text = "本人が障害者"
        CType(Me.Label35, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.109449!
        CType(Me.Label35, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.4267716!
        CType(Me.Label46, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label46, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label46, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2527559!
        Me.Label46.HyperLink = Nothing
        CType(Me.Label46, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.6933072!
        CType(Me.Label46, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label46"
        Me.Label46.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 4.5pt; text-align: center; vert" & _
    "ical-align: middle; ddo-char-set: 1"
        Me.Label46.Text = "新生命保険料の金額"
        CType(Me.Label46, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.137795!
        CType(Me.Label46, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.4401575!
        CType(Me.Label47, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label47, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label47, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label47, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 1.780315!
        Me.Label47.HyperLink = Nothing
        CType(Me.Label47, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.2303151!
        CType(Me.Label47, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label47"
        Me.Label47.Style = "color: Black; font-family: ＭＳ 明朝; font-size: 7pt; text-align: center; vertical" & _
    "-align: middle; ddo-char-set: 1"
        Me.Label47.Text = "控" & Global.Microsoft.VisualBasic.ChrW(12288) & "除" & Global.Microsoft.VisualBasic.ChrW(12288) & "対" & Global.Microsoft.VisualBasic.ChrW(12288) & "象" & Global.Microsoft.VisualBasic.ChrW(12288) & "扶" & Global.Microsoft.VisualBasic.ChrW(12288) & "養" & Global.Microsoft.VisualBasic.ChrW(12288) & "親" & Global.Microsoft.VisualBasic.ChrW(12288) & "族"
        CType(Me.Label47, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.330709!
        CType(Me.Label47, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.2311023!
        CType(Me.lbl_法人番号2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_法人番号2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_法人番号2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1917324!
        Me.lbl_法人番号2.HyperLink = Nothing
        CType(Me.lbl_法人番号2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.655512!
        CType(Me.lbl_法人番号2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_法人番号2"
        Me.lbl_法人番号2.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; vertical-align: middle; dd" & _
    "o-char-set: 128"
        Me.lbl_法人番号2.Text = "　（右詰で記載してください）"
        CType(Me.lbl_法人番号2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.732284!
        CType(Me.lbl_法人番号2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.661811!
        CType(Me.lbl_r215, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.lbl_r215.HyperLink = Nothing
        CType(Me.lbl_r215, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.042717!
        CType(Me.lbl_r215, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_r215"
        Me.lbl_r215.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; vertical-align: top; dd" & _
    "o-char-set: 128"
        Me.lbl_r215.Text = "人"
        CType(Me.lbl_r215, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.875!
        CType(Me.lbl_r215, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.lbl_r212, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.3125!
        Me.lbl_r212.HyperLink = Nothing
        CType(Me.lbl_r212, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.917717!
        CType(Me.lbl_r212, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_r212"
        Me.lbl_r212.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; text-align: center; ver" & _
    "tical-align: middle; ddo-char-set: 128"
        Me.lbl_r212.Text = "扶養親族"
        CType(Me.lbl_r212, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.5625!
        CType(Me.lbl_r212, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1!
        CType(Me.lbl_r213, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.3125!
        Me.lbl_r213.HyperLink = Nothing
        CType(Me.lbl_r213, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.042717!
        CType(Me.lbl_r213, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_r213"
        Me.lbl_r213.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; text-align: center; ver" & _
    "tical-align: middle; ddo-char-set: 128"
        Me.lbl_r213.Text = "　歳未満"
        CType(Me.lbl_r213, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.5625!
        CType(Me.lbl_r213, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1!
        CType(Me.lbl_r214, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.lbl_r214.HyperLink = Nothing
        CType(Me.lbl_r214, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.042717!
        CType(Me.lbl_r214, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_r214"
        Me.lbl_r214.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; vertical-align: top; dd" & _
    "o-char-set: 128"
        Me.lbl_r214.Text = "16"
        CType(Me.lbl_r214, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.5625!
        CType(Me.lbl_r214, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.txt_l_新生命保険料金額, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_l_新生命保険料金額, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_l_新生命保険料金額, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "生命保険料"
        CType(Me.txt_l_新生命保険料金額, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2527559!
        CType(Me.txt_l_新生命保険料金額, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.120079!
        CType(Me.txt_l_新生命保険料金額, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_l_新生命保険料金額"
        Me.txt_l_新生命保険料金額.OutputFormat = resources.GetString("txt_l_新生命保険料金額.OutputFormat")
        Me.txt_l_新生命保険料金額.Style = "font-family: ＭＳ 明朝; font-size: 6.75pt; text-align: center; vertical-align: bo" & _
    "ttom; ddo-char-set: 128"
        Me.txt_l_新生命保険料金額.Text = Nothing
        CType(Me.txt_l_新生命保険料金額, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.137795!
        CType(Me.txt_l_新生命保険料金額, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5283465!
        CType(Me.Label50, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.Label50.HyperLink = Nothing
        CType(Me.Label50, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.412205!
        CType(Me.Label50, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label50"
        Me.Label50.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertical" & _
    "-align: top; ddo-char-set: 128"
        Me.Label50.Text = "円"
        CType(Me.Label50, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.149606!
        CType(Me.Label50, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.Label51, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.Label51.HyperLink = Nothing
        CType(Me.Label51, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.513386!
        CType(Me.Label51, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label51"
        Me.Label51.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertical" & _
    "-align: top; ddo-char-set: 128"
        Me.Label51.Text = "円"
        CType(Me.Label51, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.140945!
        CType(Me.Label51, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.TextBox12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.TextBox12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.TextBox12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.TextBox12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.TextBox12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.TextBox12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.TextBox12, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "支給6"
        CType(Me.TextBox12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.TextBox12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.855215!
        CType(Me.TextBox12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "TextBox12"
        Me.TextBox12.OutputFormat = resources.GetString("TextBox12.OutputFormat")
        Me.TextBox12.Style = "color: Blue; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; text-align: center; vert" & _
    "ical-align: middle; ddo-char-set: 128"
        Me.TextBox12.Text = "新生命保険料の金額"
        CType(Me.TextBox12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.3125!
        CType(Me.TextBox12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.875!
        CType(Me.TextBox13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.TextBox13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.TextBox13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.TextBox13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.TextBox13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.TextBox13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.TextBox13, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "支給6"
        CType(Me.TextBox13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.TextBox13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.855215!
        CType(Me.TextBox13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "TextBox13"
        Me.TextBox13.OutputFormat = resources.GetString("TextBox13.OutputFormat")
        Me.TextBox13.Style = "color: Blue; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; text-align: center; vert" & _
    "ical-align: middle; ddo-char-set: 128"
        Me.TextBox13.Text = "旧生命保険料の金額"
        CType(Me.TextBox13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.4375!
        CType(Me.TextBox13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.875!
        CType(Me.txt_r_新生命保険料金額, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_r_新生命保険料金額, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "生命保険料"
        CType(Me.txt_r_新生命保険料金額, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_r_新生命保険料金額, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 8.730215!
        CType(Me.txt_r_新生命保険料金額, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_r_新生命保険料金額"
        Me.txt_r_新生命保険料金額.OutputFormat = resources.GetString("txt_r_新生命保険料金額.OutputFormat")
        Me.txt_r_新生命保険料金額.Style = "font-family: ＭＳ 明朝; font-size: 6.75pt; text-align: right; vertical-align: bo" & _
    "ttom; ddo-char-set: 128"
        Me.txt_r_新生命保険料金額.Text = Nothing
        CType(Me.txt_r_新生命保険料金額, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.3125!
        CType(Me.txt_r_新生命保険料金額, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5!
        CType(Me.txt_r_旧生命保険料金額, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_r_旧生命保険料金額, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "生命保険料2"
        CType(Me.txt_r_旧生命保険料金額, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_r_旧生命保険料金額, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 8.730215!
        CType(Me.txt_r_旧生命保険料金額, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_r_旧生命保険料金額"
        Me.txt_r_旧生命保険料金額.OutputFormat = resources.GetString("txt_r_旧生命保険料金額.OutputFormat")
        Me.txt_r_旧生命保険料金額.Style = "font-family: ＭＳ 明朝; font-size: 6.75pt; text-align: right; vertical-align: bo" & _
    "ttom; ddo-char-set: 128"
        Me.txt_r_旧生命保険料金額.Text = Nothing
        CType(Me.txt_r_旧生命保険料金額, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.4375!
        CType(Me.txt_r_旧生命保険料金額, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5!
        CType(Me.Label52, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.Label52, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label52, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.Label52, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label52, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.Label52.HyperLink = Nothing
        CType(Me.Label52, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 9.230215!
        CType(Me.Label52, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label52"
        Me.Label52.Style = "color: Blue; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertical" & _
    "-align: top; ddo-char-set: 128"
        Me.Label52.Text = "円"
        CType(Me.Label52, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.3125!
        CType(Me.Label52, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.Label63, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.Label63, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label63, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.Label63, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label63, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.Label63.HyperLink = Nothing
        CType(Me.Label63, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 9.230215!
        CType(Me.Label63, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label63"
        Me.Label63.Style = "color: Blue; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertical" & _
    "-align: top; ddo-char-set: 128"
        Me.Label63.Text = "円"
        CType(Me.Label63, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.4375!
        CType(Me.Label63, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.TextBox17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.TextBox17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.TextBox17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.TextBox17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.TextBox17, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "支給6"
        CType(Me.TextBox17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.TextBox17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 9.355215!
        CType(Me.TextBox17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "TextBox17"
        Me.TextBox17.OutputFormat = resources.GetString("TextBox17.OutputFormat")
        Me.TextBox17.Style = "color: Blue; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; text-align: center; vert" & _
    "ical-align: middle; ddo-char-set: 128"
        Me.TextBox17.Text = "旧個人年金保険料の金額"
        CType(Me.TextBox17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.3125!
        CType(Me.TextBox17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.875!
        CType(Me.txt_r_旧個人年金保険料, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_r_旧個人年金保険料, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "年金保険料2"
        CType(Me.txt_r_旧個人年金保険料, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_r_旧個人年金保険料, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 10.23022!
        CType(Me.txt_r_旧個人年金保険料, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_r_旧個人年金保険料"
        Me.txt_r_旧個人年金保険料.OutputFormat = resources.GetString("txt_r_旧個人年金保険料.OutputFormat")
        Me.txt_r_旧個人年金保険料.Style = "font-family: ＭＳ 明朝; font-size: 6.75pt; text-align: right; vertical-align: bo" & _
    "ttom; ddo-char-set: 128"
        Me.txt_r_旧個人年金保険料.Text = Nothing
        CType(Me.txt_r_旧個人年金保険料, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.3125!
        CType(Me.txt_r_旧個人年金保険料, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5!
        CType(Me.Label65, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.Label65, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label65, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.Label65, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label65, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.Label65.HyperLink = Nothing
        CType(Me.Label65, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 10.73022!
        CType(Me.Label65, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label65"
        Me.Label65.Style = "color: Blue; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertical" & _
    "-align: top; ddo-char-set: 128"
        Me.Label65.Text = "円"
        CType(Me.Label65, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.3125!
        CType(Me.Label65, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.txt_l_介護医療保険料, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_l_介護医療保険料, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_l_介護医療保険料, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "介護医療保険料"
        CType(Me.txt_l_介護医療保険料, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2527559!
        CType(Me.txt_l_介護医療保険料, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.002363!
        CType(Me.txt_l_介護医療保険料, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_l_介護医療保険料"
        Me.txt_l_介護医療保険料.OutputFormat = resources.GetString("txt_l_介護医療保険料.OutputFormat")
        Me.txt_l_介護医療保険料.ShrinkToFit = True
        Me.txt_l_介護医療保険料.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.75pt; text-align: right; vertical-align: bo" & _
    "ttom; white-space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-" & _
    "mode: nowrap"
        Me.txt_l_介護医療保険料.Text = Nothing
        CType(Me.txt_l_介護医療保険料, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.137795!
        CType(Me.txt_l_介護医療保険料, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5527558!
        CType(Me.Label92, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.Label92.HyperLink = Nothing
        CType(Me.Label92, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.393701!
        CType(Me.Label92, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label92"
        Me.Label92.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertic" & _
    "al-align: top; ddo-char-set: 128"
        Me.Label92.Text = "円"
        CType(Me.Label92, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.149606!
        CType(Me.Label92, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.TextBox24, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.TextBox24, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.TextBox24, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.TextBox24, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.TextBox24, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.TextBox24, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.TextBox24, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "支給6"
        CType(Me.TextBox24, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.TextBox24, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 9.355215!
        CType(Me.TextBox24, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "TextBox24"
        Me.TextBox24.OutputFormat = resources.GetString("TextBox24.OutputFormat")
        Me.TextBox24.Style = "color: Blue; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; text-align: center; vert" & _
    "ical-align: middle; ddo-char-set: 128"
        Me.TextBox24.Text = "介護医療保険料の金額"
        CType(Me.TextBox24, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.0625!
        CType(Me.TextBox24, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.875!
        CType(Me.txt_r_介護医療保険料, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_r_介護医療保険料, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "介護医療保険料"
        CType(Me.txt_r_介護医療保険料, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_r_介護医療保険料, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 10.23022!
        CType(Me.txt_r_介護医療保険料, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_r_介護医療保険料"
        Me.txt_r_介護医療保険料.OutputFormat = resources.GetString("txt_r_介護医療保険料.OutputFormat")
        Me.txt_r_介護医療保険料.Style = "font-family: ＭＳ 明朝; font-size: 6.75pt; text-align: right; vertical-align: bo" & _
    "ttom; ddo-char-set: 128"
        Me.txt_r_介護医療保険料.Text = Nothing
        CType(Me.txt_r_介護医療保険料, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.0625!
        CType(Me.txt_r_介護医療保険料, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5!
        CType(Me.Label93, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.Label93, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label93, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.Label93, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label93, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.Label93.HyperLink = Nothing
        CType(Me.Label93, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 10.73022!
        CType(Me.Label93, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label93"
        Me.Label93.Style = "color: Blue; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertical" & _
    "-align: top; ddo-char-set: 128"
        Me.Label93.Text = "円"
        CType(Me.Label93, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.0625!
        CType(Me.Label93, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.lbl_個人番号, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1643701!
        Me.lbl_個人番号.HyperLink = Nothing
        CType(Me.lbl_個人番号, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.198426!
        CType(Me.lbl_個人番号, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_個人番号"
        Me.lbl_個人番号.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: left; vertica" & _
    "l-align: middle; ddo-char-set: 1"
        Me.lbl_個人番号.Text = "(個人番号)"
        CType(Me.lbl_個人番号, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.3937008!
        CType(Me.lbl_個人番号, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.6307087!
        CType(Me.txt_個人番号1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_個人番号1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_個人番号1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1643701!
        CType(Me.txt_個人番号1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.829134!
        CType(Me.txt_個人番号1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_個人番号1"
        Me.txt_個人番号1.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: mid" & _
    "dle; ddo-char-set: 1"
        Me.txt_個人番号1.Text = "9"
        CType(Me.txt_個人番号1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.3937008!
        CType(Me.txt_個人番号1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1240157!
        CType(Me.txt_個人番号3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_個人番号3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1643701!
        CType(Me.txt_個人番号3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.077166!
        CType(Me.txt_個人番号3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_個人番号3"
        Me.txt_個人番号3.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: mid" & _
    "dle; ddo-char-set: 1"
        Me.txt_個人番号3.Text = "9"
        CType(Me.txt_個人番号3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.3937008!
        CType(Me.txt_個人番号3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1240157!
        CType(Me.txt_個人番号4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_個人番号4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1643701!
        CType(Me.txt_個人番号4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.201182!
        CType(Me.txt_個人番号4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_個人番号4"
        Me.txt_個人番号4.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: mid" & _
    "dle; ddo-char-set: 1"
        Me.txt_個人番号4.Text = "9"
        CType(Me.txt_個人番号4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.3937008!
        CType(Me.txt_個人番号4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1240157!
        CType(Me.txt_個人番号5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_個人番号5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1643701!
        CType(Me.txt_個人番号5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.325198!
        CType(Me.txt_個人番号5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_個人番号5"
        Me.txt_個人番号5.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: mid" & _
    "dle; ddo-char-set: 1"
        Me.txt_個人番号5.Text = "9"
        CType(Me.txt_個人番号5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.3937008!
        CType(Me.txt_個人番号5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1240157!
        CType(Me.txt_個人番号6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_個人番号6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1643701!
        CType(Me.txt_個人番号6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.449214!
        CType(Me.txt_個人番号6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_個人番号6"
        Me.txt_個人番号6.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: mid" & _
    "dle; ddo-char-set: 1"
        Me.txt_個人番号6.Text = "9"
        CType(Me.txt_個人番号6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.3937008!
        CType(Me.txt_個人番号6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1240157!
        CType(Me.txt_個人番号7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_個人番号7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1643701!
        CType(Me.txt_個人番号7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.573228!
        CType(Me.txt_個人番号7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_個人番号7"
        Me.txt_個人番号7.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: mid" & _
    "dle; ddo-char-set: 1"
        Me.txt_個人番号7.Text = "9"
        CType(Me.txt_個人番号7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.3937008!
        CType(Me.txt_個人番号7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1240157!
        CType(Me.txt_個人番号8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_個人番号8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1643701!
        CType(Me.txt_個人番号8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.697245!
        CType(Me.txt_個人番号8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_個人番号8"
        Me.txt_個人番号8.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: mid" & _
    "dle; ddo-char-set: 1"
        Me.txt_個人番号8.Text = "9"
        CType(Me.txt_個人番号8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.3937008!
        CType(Me.txt_個人番号8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1240157!
        CType(Me.txt_個人番号9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_個人番号9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1643701!
        CType(Me.txt_個人番号9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.821261!
        CType(Me.txt_個人番号9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_個人番号9"
        Me.txt_個人番号9.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: mid" & _
    "dle; ddo-char-set: 1"
        Me.txt_個人番号9.Text = "9"
        CType(Me.txt_個人番号9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.3937008!
        CType(Me.txt_個人番号9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1240157!
        CType(Me.txt_個人番号10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_個人番号10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1643701!
        CType(Me.txt_個人番号10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.945277!
        CType(Me.txt_個人番号10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_個人番号10"
        Me.txt_個人番号10.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: mid" & _
    "dle; ddo-char-set: 1"
        Me.txt_個人番号10.Text = "9"
        CType(Me.txt_個人番号10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.3937008!
        CType(Me.txt_個人番号10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1240157!
        CType(Me.txt_個人番号2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_個人番号2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1643701!
        CType(Me.txt_個人番号2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.95315!
        CType(Me.txt_個人番号2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_個人番号2"
        Me.txt_個人番号2.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: mid" & _
    "dle; ddo-char-set: 1"
        Me.txt_個人番号2.Text = "9"
        CType(Me.txt_個人番号2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.3937008!
        CType(Me.txt_個人番号2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1240157!
        CType(Me.txt_個人番号11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_個人番号11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1643701!
        CType(Me.txt_個人番号11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.069293!
        CType(Me.txt_個人番号11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_個人番号11"
        Me.txt_個人番号11.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: mid" & _
    "dle; ddo-char-set: 1"
        Me.txt_個人番号11.Text = "9"
        CType(Me.txt_個人番号11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.3937008!
        CType(Me.txt_個人番号11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1240157!
        CType(Me.txt_個人番号12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_個人番号12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1643701!
        CType(Me.txt_個人番号12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.193306!
        CType(Me.txt_個人番号12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_個人番号12"
        Me.txt_個人番号12.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: mid" & _
    "dle; ddo-char-set: 1"
        Me.txt_個人番号12.Text = "9"
        CType(Me.txt_個人番号12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.3937008!
        CType(Me.txt_個人番号12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1240157!
        CType(Me.Label31, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label31, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label31, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.375!
        Me.Label31.HyperLink = Nothing
        CType(Me.Label31, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.884252!
        CType(Me.Label31, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label31"
        Me.Label31.Style = "color: Black; font-family: ＭＳ 明朝; font-size: 6pt; text-align: center; vertical-" & _
    "align: middle; ddo-char-set: 1"
        Me.Label31.Text = "非居住者" & Global.Microsoft.VisualBasic.ChrW(12288) & "である" & Global.Microsoft.VisualBasic.ChrW(12288) & "親族の数"
        CType(Me.Label31, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.458858!
        CType(Me.Label31, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.4330711!
        CType(Me.Label59, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.Label59.HyperLink = Nothing
        CType(Me.Label59, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.175592!
        CType(Me.Label59, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label59"
        Me.Label59.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; vertical-align: top; dd" & _
    "o-char-set: 128"
        Me.Label59.Text = "人"
        CType(Me.Label59, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.833662!
        CType(Me.Label59, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.Label60, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.Label60.HyperLink = Nothing
        CType(Me.Label60, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.001772!
        CType(Me.Label60, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label60"
        Me.Label60.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 7pt; text-align: center; vertica" & _
    "l-align: middle; ddo-char-set: 1"
        Me.Label60.Text = "( 本 人 を 除 く 。 )"
        CType(Me.Label60, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.57441!
        CType(Me.Label60, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.8267715!
        CType(Me.Label95, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label95, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label95, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.375!
        Me.Label95.HyperLink = Nothing
        CType(Me.Label95, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.52323!
        CType(Me.Label95, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label95"
        Me.Label95.Style = "color: Black; font-family: ＭＳ 明朝; font-size: 6pt; text-align: center; vertical-" & _
    "align: middle; ddo-char-set: 1"
        Me.Label95.Text = "16歳未満扶養親族の数"
        CType(Me.Label95, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.456496!
        CType(Me.Label95, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.4330711!
        CType(Me.Label96, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.Label96.HyperLink = Nothing
        CType(Me.Label96, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.831301!
        CType(Me.Label96, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label96"
        Me.Label96.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; vertical-align: top; dd" & _
    "o-char-set: 128"
        Me.Label96.Text = "人"
        CType(Me.Label96, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.83189!
        CType(Me.Label96, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.Label97, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label97, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label97, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1945865!
        Me.Label97.HyperLink = Nothing
        CType(Me.Label97, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.9602364!
        CType(Me.Label97, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label97"
        Me.Label97.Style = "color: Black; font-family: ＭＳ 明朝; font-size: 6pt; text-align: center; vertical-" & _
    "align: middle; ddo-char-set: 1"
        Me.Label97.Text = "控" & Global.Microsoft.VisualBasic.ChrW(12288) & "除" & Global.Microsoft.VisualBasic.ChrW(12288) & "の" & Global.Microsoft.VisualBasic.ChrW(12288) & "額"
        CType(Me.Label97, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.63937!
        CType(Me.Label97, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.9307086!
        CType(Me.Label98, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label98, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label98, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.5!
        Me.Label98.HyperLink = Nothing
        CType(Me.Label98, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.2301183!
        CType(Me.Label98, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label98"
        Me.Label98.Style = "color: Black; font-family: ＭＳ 明朝; font-size: 5.25pt; text-align: center; vertica" & _
    "l-align: top; ddo-char-set: 1"
        Me.Label98.Text = "(摘要)"
        CType(Me.Label98, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.637795!
        CType(Me.Label98, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.3312994!
        CType(Me.Label99, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label99, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label99, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label99, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2527559!
        Me.Label99.HyperLink = Nothing
        CType(Me.Label99, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.2299216!
        CType(Me.Label99, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label99"
        Me.Label99.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5pt; text-align: center; vertica" & _
    "l-align: middle; ddo-char-set: 1"
        Me.Label99.Text = "生命保険料の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "金額の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "内訳"
        CType(Me.Label99, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.137795!
        CType(Me.Label99, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.4633856!
        CType(Me.Label100, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label100, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label100, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label100, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.5070868!
        Me.Label100.HyperLink = Nothing
        CType(Me.Label100, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.2299216!
        CType(Me.Label100, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label100"
        Me.Label100.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5pt; text-align: center; vertica" & _
    "l-align: middle; ddo-char-set: 1"
        Me.Label100.Text = "住宅借入金等特別控除の額の内訳"
        CType(Me.Label100, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.390551!
        CType(Me.Label100, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.4633856!
        CType(Me.txt_l_住宅借入金等_特別控除適用数, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_l_住宅借入金等_特別控除適用数, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_l_住宅借入金等_特別控除適用数, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2527559!
        CType(Me.txt_l_住宅借入金等_特別控除適用数, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.120079!
        CType(Me.txt_l_住宅借入金等_特別控除適用数, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_l_住宅借入金等_特別控除適用数"
        Me.txt_l_住宅借入金等_特別控除適用数.OutputFormat = resources.GetString("txt_l_住宅借入金等_特別控除適用数.OutputFormat")
        Me.txt_l_住宅借入金等_特別控除適用数.ShrinkToFit = True
        Me.txt_l_住宅借入金等_特別控除適用数.Style = "font-family: ＭＳ 明朝; font-size: 6.75pt; text-align: center; vertical-align: bo" & _
    "ttom; ddo-char-set: 128; ddo-shrink-to-fit: true"
        Me.txt_l_住宅借入金等_特別控除適用数.Text = Nothing
        CType(Me.txt_l_住宅借入金等_特別控除適用数, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.390551!
        CType(Me.txt_l_住宅借入金等_特別控除適用数, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5283465!
        CType(Me.txt_l_住宅借入金等_特別控除可能額, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_l_住宅借入金等_特別控除可能額, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_l_住宅借入金等_特別控除可能額, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2527559!
    End Sub

End Class
