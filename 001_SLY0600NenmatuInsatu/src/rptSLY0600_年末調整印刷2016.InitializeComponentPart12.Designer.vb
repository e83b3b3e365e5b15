Partial Public Class rptSLY0600_年末調整印刷2016
    Inherits GrapeCity.ActiveReports.SectionReport

    Private Sub InitializeComponentPart12()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptSLY0600_年末調整印刷2016))
        '
        'txt_扶養16ふりがな4
        '
        Me.txt_扶養16ふりがな4.Height = 0.1181104!
        Me.txt_扶養16ふりがな4.Left = 3.263779!
        Me.txt_扶養16ふりがな4.Name = "txt_扶養16ふりがな4"
        Me.txt_扶養16ふりがな4.OutputFormat = resources.GetString("txt_扶養16ふりがな4.OutputFormat")
        Me.txt_扶養16ふりがな4.Style = "font-family: ＭＳ 明朝; font-size: 6.75pt; text-align: center; vertical-align: bottom; ddo-char-set: 128"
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
        Me.txt_扶養16氏名4.Style = "font-family: ＭＳ 明朝; font-size: 6.75pt; text-align: center; vertical-align: bottom; ddo-char-set: 128"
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
        Me.Label116.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label116.Text = ""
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
        Me.txt_扶養16区分4.Style = "font-family: ＭＳ 明朝; font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txt_扶養16区分4.Text = Nothing
        Me.txt_扶養16区分4.Top = 5.669685!
        Me.txt_扶養16区分4.Width = 0.2688978!
        '
        'txt_備考2
        '
        Me.txt_備考2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_備考2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_備考2.Height = 0.8909448!
        Me.txt_備考2.Left = 4.87008!
        Me.txt_備考2.LineSpacing = 2.0!
        Me.txt_備考2.Name = "txt_備考2"
        Me.txt_備考2.OutputFormat = resources.GetString("txt_備考2.OutputFormat")
        Me.txt_備考2.Style = "font-family: ＭＳ Ｐ明朝; font-size: 3.75pt; text-align: left; vertical-align: top; ddo-char-set: 1"
        Me.txt_備考2.Text = Nothing
        Me.txt_備考2.Top = 5.220079!
        Me.txt_備考2.Width = 0.4472448!
        '
        'line_備考2
        '
        Me.line_備考2.Height = 0.8824153!
        Me.line_備考2.Left = 4.892127!
        Me.line_備考2.LineWeight = 1.0!
        Me.line_備考2.Name = "line_備考2"
        Me.line_備考2.Top = 5.219948!
        Me.line_備考2.Width = 0.4250331!
        Me.line_備考2.X1 = 4.892127!
        Me.line_備考2.X2 = 5.31716!
        Me.line_備考2.Y1 = 6.102363!
        Me.line_備考2.Y2 = 5.219948!
        '
        'lbl_法人番号1
        '
        Me.lbl_法人番号1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_法人番号1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_法人番号1.Height = 0.1917324!
        Me.lbl_法人番号1.HyperLink = Nothing
        Me.lbl_法人番号1.Left = 0.4176184!
        Me.lbl_法人番号1.Name = "lbl_法人番号1"
        Me.lbl_法人番号1.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.lbl_法人番号1.Text = "個人番号又は　　　　法人番号"
        Me.lbl_法人番号1.Top = 6.732284!
        Me.lbl_法人番号1.Width = 0.7024607!
        '
        'txt_法人番号1
        '
        Me.txt_法人番号1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_法人番号1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_法人番号1.Height = 0.1917324!
        Me.txt_法人番号1.Left = 1.120079!
        Me.txt_法人番号1.Name = "txt_法人番号1"
        Me.txt_法人番号1.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txt_法人番号1.Text = "9"
        Me.txt_法人番号1.Top = 6.732284!
        Me.txt_法人番号1.Width = 0.1181102!
        '
        'txt_法人番号3
        '
        Me.txt_法人番号3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_法人番号3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_法人番号3.Height = 0.1917324!
        Me.txt_法人番号3.Left = 1.3563!
        Me.txt_法人番号3.Name = "txt_法人番号3"
        Me.txt_法人番号3.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txt_法人番号3.Text = "9"
        Me.txt_法人番号3.Top = 6.732284!
        Me.txt_法人番号3.Width = 0.1181102!
        '
        'txt_法人番号4
        '
        Me.txt_法人番号4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_法人番号4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_法人番号4.Height = 0.1917324!
        Me.txt_法人番号4.Left = 1.47441!
        Me.txt_法人番号4.Name = "txt_法人番号4"
        Me.txt_法人番号4.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txt_法人番号4.Text = "9"
        Me.txt_法人番号4.Top = 6.732284!
        Me.txt_法人番号4.Width = 0.1181102!
        '
        'txt_法人番号5
        '
        Me.txt_法人番号5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_法人番号5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_法人番号5.Height = 0.1917324!
        Me.txt_法人番号5.Left = 1.59252!
        Me.txt_法人番号5.Name = "txt_法人番号5"
        Me.txt_法人番号5.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txt_法人番号5.Text = "9"
        Me.txt_法人番号5.Top = 6.732284!
        Me.txt_法人番号5.Width = 0.1181102!
        '
        'txt_法人番号6
        '
        Me.txt_法人番号6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_法人番号6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_法人番号6.Height = 0.1917324!
        Me.txt_法人番号6.Left = 1.71063!
        Me.txt_法人番号6.Name = "txt_法人番号6"
        Me.txt_法人番号6.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txt_法人番号6.Text = "9"
        Me.txt_法人番号6.Top = 6.732284!
        Me.txt_法人番号6.Width = 0.1181102!
        '
        'txt_法人番号7
        '
        Me.txt_法人番号7.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_法人番号7.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_法人番号7.Height = 0.1917324!
        Me.txt_法人番号7.Left = 1.82874!
        Me.txt_法人番号7.Name = "txt_法人番号7"
        Me.txt_法人番号7.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txt_法人番号7.Text = "9"
        Me.txt_法人番号7.Top = 6.732284!
        Me.txt_法人番号7.Width = 0.1181102!
        '
        'txt_法人番号8
        '
        Me.txt_法人番号8.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_法人番号8.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_法人番号8.Height = 0.1917324!
        Me.txt_法人番号8.Left = 1.946851!
        Me.txt_法人番号8.Name = "txt_法人番号8"
        Me.txt_法人番号8.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txt_法人番号8.Text = "9"
        Me.txt_法人番号8.Top = 6.732284!
        Me.txt_法人番号8.Width = 0.1181102!
        '
        'txt_法人番号9
        '
        Me.txt_法人番号9.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_法人番号9.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_法人番号9.Height = 0.1917324!
        Me.txt_法人番号9.Left = 2.064961!
        Me.txt_法人番号9.Name = "txt_法人番号9"
        Me.txt_法人番号9.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txt_法人番号9.Text = "9"
        Me.txt_法人番号9.Top = 6.732284!
        Me.txt_法人番号9.Width = 0.1181102!
        '
        'txt_法人番号10
        '
        Me.txt_法人番号10.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_法人番号10.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_法人番号10.Height = 0.1917324!
        Me.txt_法人番号10.Left = 2.183071!
        Me.txt_法人番号10.Name = "txt_法人番号10"
        Me.txt_法人番号10.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txt_法人番号10.Text = "9"
        Me.txt_法人番号10.Top = 6.732284!
        Me.txt_法人番号10.Width = 0.1181102!
        '
        'txt_法人番号2
        '
        Me.txt_法人番号2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_法人番号2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_法人番号2.Height = 0.1917324!
        Me.txt_法人番号2.Left = 1.238189!
        Me.txt_法人番号2.Name = "txt_法人番号2"
        Me.txt_法人番号2.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txt_法人番号2.Text = "9"
        Me.txt_法人番号2.Top = 6.732284!
        Me.txt_法人番号2.Width = 0.1181102!
        '
        'txt_法人番号11
        '
        Me.txt_法人番号11.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_法人番号11.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_法人番号11.Height = 0.1917324!
        Me.txt_法人番号11.Left = 2.301181!
        Me.txt_法人番号11.Name = "txt_法人番号11"
        Me.txt_法人番号11.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txt_法人番号11.Text = "9"
        Me.txt_法人番号11.Top = 6.732284!
        Me.txt_法人番号11.Width = 0.1181102!
        '
        'txt_法人番号12
        '
        Me.txt_法人番号12.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_法人番号12.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_法人番号12.Height = 0.1917324!
        Me.txt_法人番号12.Left = 2.419291!
        Me.txt_法人番号12.Name = "txt_法人番号12"
        Me.txt_法人番号12.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txt_法人番号12.Text = "9"
        Me.txt_法人番号12.Top = 6.732284!
        Me.txt_法人番号12.Width = 0.1181102!
        '
        'txt_法人番号13
        '
        Me.txt_法人番号13.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_法人番号13.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_法人番号13.Height = 0.1917324!
        Me.txt_法人番号13.Left = 2.537401!
        Me.txt_法人番号13.Name = "txt_法人番号13"
        Me.txt_法人番号13.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txt_法人番号13.Text = "9"
        Me.txt_法人番号13.Top = 6.732284!
        Me.txt_法人番号13.Width = 0.1181102!
        '
        'lbl_備考
        '
        Me.lbl_備考.Height = 0.125!
        Me.lbl_備考.HyperLink = Nothing
        Me.lbl_備考.Left = 4.892127!
        Me.lbl_備考.Name = "lbl_備考"
        Me.lbl_備考.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5pt; text-align: left; vertical-align: top; ddo-char-set: 1"
        Me.lbl_備考.Text = "(備考)"
        Me.lbl_備考.Top = 4.369685!
        Me.lbl_備考.Width = 0.2755909!
        '
        'Line_16未満1
        '
        Me.Line_16未満1.Height = 0.109055!
        Me.Line_16未満1.Left = 2.884253!
        Me.Line_16未満1.LineWeight = 1.0!
        Me.Line_16未満1.Name = "Line_16未満1"
        Me.Line_16未満1.Top = 4.654725!
        Me.Line_16未満1.Width = 1.944094!
        Me.Line_16未満1.X1 = 4.828347!
        Me.Line_16未満1.X2 = 2.884253!
        Me.Line_16未満1.Y1 = 4.654725!
        Me.Line_16未満1.Y2 = 4.76378!
        '
        'Line_16未満2
        '
        Me.Line_16未満2.Height = 0.1019678!
        Me.Line_16未満2.Left = 2.870473!
        Me.Line_16未満2.LineWeight = 1.0!
        Me.Line_16未満2.Name = "Line_16未満2"
        Me.Line_16未満2.Top = 5.118111!
        Me.Line_16未満2.Width = 1.957874!
        Me.Line_16未満2.X1 = 4.828347!
        Me.Line_16未満2.X2 = 2.870473!
        Me.Line_16未満2.Y1 = 5.118111!
        Me.Line_16未満2.Y2 = 5.220079!
        '
        'Line_16未満3
        '
        Me.Line_16未満3.Height = 0.1181111!
        Me.Line_16未満3.Left = 2.884253!
        Me.Line_16未満3.LineWeight = 1.0!
        Me.Line_16未満3.Name = "Line_16未満3"
        Me.Line_16未満3.Top = 5.551181!
        Me.Line_16未満3.Width = 1.968504!
        Me.Line_16未満3.X1 = 4.852757!
        Me.Line_16未満3.X2 = 2.884253!
        Me.Line_16未満3.Y1 = 5.551181!
        Me.Line_16未満3.Y2 = 5.669292!
        '
        'Line_16未満4
        '
        Me.Line_16未満4.Height = 0.1177173!
        Me.Line_16未満4.Left = 2.889371!
        Me.Line_16未満4.LineWeight = 1.0!
        Me.Line_16未満4.Name = "Line_16未満4"
        Me.Line_16未満4.Top = 5.984646!
        Me.Line_16未満4.Width = 1.963386!
        Me.Line_16未満4.X1 = 4.852757!
        Me.Line_16未満4.X2 = 2.889371!
        Me.Line_16未満4.Y1 = 5.984646!
        Me.Line_16未満4.Y2 = 6.102363!
        '
        'line_個人番号
        '
        Me.line_個人番号.Height = 0.1574803!
        Me.line_個人番号.Left = 3.198426!
        Me.line_個人番号.LineWeight = 1.0!
        Me.line_個人番号.Name = "line_個人番号"
        Me.line_個人番号.Top = 0.3937008!
        Me.line_個人番号.Visible = False
        Me.line_個人番号.Width = 2.126772!
        Me.line_個人番号.X1 = 5.325198!
        Me.line_個人番号.X2 = 3.198426!
        Me.line_個人番号.Y1 = 0.3937008!
        Me.line_個人番号.Y2 = 0.5511811!
        '
        'Label91
        '
        Me.Label91.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label91.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label91.Height = 0.125!
        Me.Label91.HyperLink = Nothing
        Me.Label91.Left = 1.796851!
        Me.Label91.Name = "Label91"
        Me.Label91.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label91.Text = "寡婦"
        Me.Label91.Top = 6.109449!
        Me.Label91.Width = 0.4267716!
        '
        'Label94
        '
        Me.Label94.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label94.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label94.Height = 0.4401572!
        Me.Label94.HyperLink = Nothing
        Me.Label94.Left = 0.4177169!
        Me.Label94.Name = "Label94"
        Me.Label94.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label94.Text = "1"
        Me.Label94.Top = 4.339174!
        Me.Label94.Width = 0.1437008!
        '
        'Label119
        '
        Me.Label119.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label119.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label119.Height = 0.4401572!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 0.4177169!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label119.Text = "3"
        Me.Label119.Top = 5.219685!
        Me.Label119.Width = 0.1437008!
        '
        'Label120
        '
        Me.Label120.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label120.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label120.Height = 0.4401572!
        Me.Label120.HyperLink = Nothing
        Me.Label120.Left = 0.4177169!
        Me.Label120.Name = "Label120"
        Me.Label120.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label120.Text = "2"
        Me.Label120.Top = 4.779528!
        Me.Label120.Width = 0.1437008!
        '
        'line_備考1
        '
        Me.line_備考1.Height = 1.762731!
        Me.line_備考1.Left = 4.892127!
        Me.line_備考1.LineWeight = 1.0!
        Me.line_備考1.Name = "line_備考1"
        Me.line_備考1.Top = 4.339632!
        Me.line_備考1.Visible = False
        Me.line_備考1.Width = 0.4171591!
        Me.line_備考1.X1 = 4.892127!
        Me.line_備考1.X2 = 5.309286!
        Me.line_備考1.Y1 = 6.102363!
        Me.line_備考1.Y2 = 4.339632!
        '
        'Label118
        '
        Me.Label118.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label118.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label118.Height = 0.4401572!
        Me.Label118.HyperLink = Nothing
        Me.Label118.Left = 0.4177169!
        Me.Label118.Name = "Label118"
        Me.Label118.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label118.Text = "4"
        Me.Label118.Top = 5.669292!
        Me.Label118.Width = 0.1437008!
        '
        'Label125
        '
        Me.Label125.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Dot
        Me.Label125.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label125.Height = 0.1181104!
        Me.Label125.HyperLink = Nothing
        Me.Label125.Left = 0.5614177!
        Me.Label125.Name = "Label125"
        Me.Label125.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 4pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label125.Text = "（フリガナ）"
        Me.Label125.Top = 4.330709!
        Me.Label125.Width = 0.3744095!
        '
        'Label126
        '
        Me.Label126.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label126.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label126.Height = 0.2527559!
        Me.Label126.HyperLink = Nothing
        Me.Label126.Left = 0.6330713!
        Me.Label126.Name = "Label126"
        Me.Label126.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 4pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label126.Text = "住宅借入金等 特別控除適用数"
        Me.Label126.Top = 3.390551!
        Me.Label126.Width = 0.4401575!
        '
        'Label127
        '
        Me.Label127.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label127.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label127.Height = 0.4401572!
        Me.Label127.HyperLink = Nothing
        Me.Label127.Left = 2.726772!
        Me.Label127.Name = "Label127"
        Me.Label127.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label127.Text = "1"
        Me.Label127.Top = 4.330709!
        Me.Label127.Width = 0.1437008!
        '
        'Label128
        '
        Me.Label128.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label128.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label128.Height = 0.4401572!
        Me.Label128.HyperLink = Nothing
        Me.Label128.Left = 2.726772!
        Me.Label128.Name = "Label128"
        Me.Label128.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label128.Text = "3"
        Me.Label128.Top = 5.229528!
        Me.Label128.Width = 0.1437008!
        '
        'Label129
        '
        Me.Label129.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label129.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label129.Height = 0.4401572!
        Me.Label129.HyperLink = Nothing
        Me.Label129.Left = 2.726772!
        Me.Label129.Name = "Label129"
        Me.Label129.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label129.Text = "2"
        Me.Label129.Top = 4.779922!
        Me.Label129.Width = 0.1437008!
        '
        'Label130
        '
        Me.Label130.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label130.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label130.Height = 0.4401572!
        Me.Label130.HyperLink = Nothing
        Me.Label130.Left = 2.726772!
        Me.Label130.Name = "Label130"
        Me.Label130.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label130.Text = "4"
        Me.Label130.Top = 5.669292!
        Me.Label130.Width = 0.1437008!
        '
        'Label5
        '
        Me.Label5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Height = 0.4417325!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 4.468504!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label5.Text = "旧長期損害       保険料の金額"
        Me.Label5.Top = 3.896063!
        Me.Label5.Width = 0.484252!
        '
        'Label121
        '
        Me.Label121.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label121.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label121.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label121.Height = 0.3149607!
        Me.Label121.HyperLink = Nothing
        Me.Label121.Left = 2.140551!
        Me.Label121.Name = "Label121"
        Me.Label121.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 4pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label121.Text = "区　分"
        Me.Label121.Top = 3.897638!
        Me.Label121.Width = 0.1338582!
        '
        'Label122
        '
        Me.Label122.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label122.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label122.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label122.Height = 0.2527559!
        Me.Label122.HyperLink = Nothing
        Me.Label122.Left = 3.000787!
        Me.Label122.Name = "Label122"
        Me.Label122.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 4pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label122.Text = "住宅借入金等特別 　控除区分(2回目)"
        Me.Label122.Top = 3.643307!
        Me.Label122.Width = 0.5527558!
        '
        'Label123
        '
        Me.Label123.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label123.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label123.Height = 0.2527559!
        Me.Label123.HyperLink = Nothing
        Me.Label123.Left = 3.002363!
        Me.Label123.Name = "Label123"
        Me.Label123.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 4pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label123.Text = "住宅借入金等特別 　控除区分(1回目)"
        Me.Label123.Top = 3.385827!
        Me.Label123.Width = 0.5527558!
        '
        'Label124
        '
        Me.Label124.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label124.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label124.Height = 0.2527559!
        Me.Label124.HyperLink = Nothing
        Me.Label124.Left = 2.529922!
        Me.Label124.Name = "Label124"
        Me.Label124.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label124.Text = "介護医療保 険料の金額"
        Me.Label124.Top = 3.137795!
        Me.Label124.Width = 0.4669288!
        '
        'Label131
        '
        Me.Label131.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label131.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label131.Height = 0.2527559!
        Me.Label131.HyperLink = Nothing
        Me.Label131.Left = 1.648425!
        Me.Label131.Name = "Label131"
        Me.Label131.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 4.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label131.Text = "旧生命保険料の金額"
        Me.Label131.Top = 3.137795!
        Me.Label131.Width = 0.401575!
        '
        'Label132
        '
        Me.Label132.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label132.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label132.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label132.Height = 0.2527559!
        Me.Label132.HyperLink = Nothing
        Me.Label132.Left = 0.6330713!
        Me.Label132.Name = "Label132"
        Me.Label132.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 4pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label132.Text = "住宅借入金等 特別控除可能額"
        Me.Label132.Top = 3.644882!
        Me.Label132.Width = 0.4401575!
        '
        'Label133
        '
        Me.Label133.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label133.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label133.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label133.Height = 0.5748028!
        Me.Label133.HyperLink = Nothing
        Me.Label133.Left = 6.827953!
        Me.Label133.Name = "Label133"
        Me.Label133.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 14.25pt; text-align: center; vertical-align: middle; ddo-char-set: 128"
        Me.Label133.Text = "27.255→27.26"
        Me.Label133.Top = 4.543307!
        Me.Label133.Width = 2.510631!
        '
        'Label134
        '
        Me.Label134.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label134.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label134.Height = 0.2527559!
        Me.Label134.HyperLink = Nothing
        Me.Label134.Left = 4.002362!
        Me.Label134.Name = "Label134"
        Me.Label134.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 4pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label134.Text = "住宅借入金等　　年末残高(１回目)"
        Me.Label134.Top = 3.385827!
        Me.Label134.Width = 0.4874017!
        '
        'Label135
        '
        Me.Label135.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label135.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label135.Height = 0.2527559!
        Me.Label135.HyperLink = Nothing
        Me.Label135.Left = 4.002362!
        Me.Label135.Name = "Label135"
        Me.Label135.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 4pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label135.Text = "住宅借入金等　年末残高(２回目)"
        Me.Label135.Top = 3.643307!
        Me.Label135.Width = 0.4874017!
        '
        'Label136
        '
        Me.Label136.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Dot
        Me.Label136.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label136.Height = 0.1181104!
        Me.Label136.HyperLink = Nothing
        Me.Label136.Left = 0.5614177!
        Me.Label136.Name = "Label136"
        Me.Label136.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 4pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label136.Text = "（フリガナ）"
        Me.Label136.Top = 4.779528!
        Me.Label136.Width = 0.3744095!
        '
        'Label137
        '
        Me.Label137.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Dot
        Me.Label137.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label137.Height = 0.1181104!
        Me.Label137.HyperLink = Nothing
        Me.Label137.Left = 0.5614175!
        Me.Label137.Name = "Label137"
        Me.Label137.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 4pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label137.Text = "（フリガナ）"
        Me.Label137.Top = 5.219685!
        Me.Label137.Width = 0.3744095!
        '
        'Label138
        '
        Me.Label138.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Dot
        Me.Label138.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label138.Height = 0.1181104!
        Me.Label138.HyperLink = Nothing
        Me.Label138.Left = 0.5614175!
        Me.Label138.Name = "Label138"
        Me.Label138.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 4pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label138.Text = "（フリガナ）"
        Me.Label138.Top = 5.662205!
        Me.Label138.Width = 0.3744095!
        '
        'Label139
        '
        Me.Label139.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Dot
        Me.Label139.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label139.Height = 0.1181104!
        Me.Label139.HyperLink = Nothing
        Me.Label139.Left = 2.884253!
        Me.Label139.Name = "Label139"
        Me.Label139.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 4pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label139.Text = "（フリガナ）"
        Me.Label139.Top = 4.337796!
        Me.Label139.Width = 0.3744095!
        '
        'Label140
        '
        Me.Label140.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Dot
        Me.Label140.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label140.Height = 0.1181104!
        Me.Label140.HyperLink = Nothing
        Me.Label140.Left = 2.884253!
        Me.Label140.Name = "Label140"
        Me.Label140.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 4pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label140.Text = "（フリガナ）"
        Me.Label140.Top = 4.779921!
        Me.Label140.Width = 0.3744095!
        '
        'Label141
        '
        Me.Label141.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Dot
        Me.Label141.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label141.Height = 0.1181104!
        Me.Label141.HyperLink = Nothing
        Me.Label141.Left = 2.884253!
        Me.Label141.Name = "Label141"
        Me.Label141.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 4pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label141.Text = "（フリガナ）"
        Me.Label141.Top = 5.220078!
        Me.Label141.Width = 0.3744095!
        '
        'Label142
        '
        Me.Label142.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Dot
        Me.Label142.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label142.Height = 0.1181104!
        Me.Label142.HyperLink = Nothing
        Me.Label142.Left = 2.884253!
        Me.Label142.Name = "Label142"
        Me.Label142.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 4pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label142.Text = "（フリガナ）"
        Me.Label142.Top = 5.669685!
        Me.Label142.Width = 0.3744095!
        '
        'Label143
        '
        Me.Label143.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label143.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label143.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label143.Height = 0.3149607!
        Me.Label143.HyperLink = Nothing
        Me.Label143.Left = 4.474017!
        Me.Label143.Name = "Label143"
        Me.Label143.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 4pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label143.Text = "区　分"
        Me.Label143.Top = 4.779921!
        Me.Label143.Width = 0.1338582!
        '
        'Label144
        '
        Me.Label144.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label144.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label144.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label144.Height = 0.3149607!
        Me.Label144.HyperLink = Nothing
        Me.Label144.Left = 4.474017!
        Me.Label144.Name = "Label144"
        Me.Label144.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 4pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label144.Text = "区　分"
        Me.Label144.Top = 4.337796!
        Me.Label144.Width = 0.1338582!
        '
        'Label145
        '
        Me.Label145.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label145.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label145.Height = 0.3149607!
        Me.Label145.HyperLink = Nothing
        Me.Label145.Left = 2.140551!
    End Sub
End Class
