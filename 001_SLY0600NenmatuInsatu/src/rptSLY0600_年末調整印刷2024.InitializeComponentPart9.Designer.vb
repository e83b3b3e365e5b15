Partial Public Class rptSLY0600_年末調整印刷2024
    Inherits GrapeCity.ActiveReports.SectionReport

    'メモ: 以下のプロシージャは ActiveReports デザイナで必要です。
    'ActiveReports デザイナを使用して変更できます。 
    'コード エディタを使って変更しないでください。
    Private Sub InitializeComponentPart9()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptSLY0600_年末調整印刷2024))
		Me.lbl_r20.Width = 0.125!
		Me.Label21.Height = 0.125!
		Me.Label21.HyperLink = Nothing
		Me.Label21.Left = 2.440847!
		Me.Label21.Name = "Label21"
		Me.Label21.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; vertical-align: top; ddo-c" &
			"har-set: 128"
		Me.Label21.Text = "内"
		Me.Label21.Top = 1.83189!
		Me.Label21.Width = 0.125!
		Me.txt_r_扶養家族数老人_同居.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.txt_r_扶養家族数老人_同居.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.txt_r_扶養家族数老人_同居.Height = 0.375!
		Me.txt_r_扶養家族数老人_同居.Left = 7.417715!
		Me.txt_r_扶養家族数老人_同居.Name = "txt_r_扶養家族数老人_同居"
		Me.txt_r_扶養家族数老人_同居.OutputFormat = resources.GetString("txt_r_扶養家族数老人_同居.OutputFormat")
		Me.txt_r_扶養家族数老人_同居.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: bottom;" &
			" ddo-char-set: 1"
		Me.txt_r_扶養家族数老人_同居.Text = Nothing
		Me.txt_r_扶養家族数老人_同居.Top = 1.6875!
		Me.txt_r_扶養家族数老人_同居.Width = 0.125!
		Me.lbl_r22.Height = 0.125!
		Me.lbl_r22.HyperLink = Nothing
		Me.lbl_r22.Left = 7.417715!
		Me.lbl_r22.Name = "lbl_r22"
		Me.lbl_r22.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; vertical-align: top; ddo-c" &
			"har-set: 128"
		Me.lbl_r22.Text = "内"
		Me.lbl_r22.Top = 1.6875!
		Me.lbl_r22.Width = 0.125!
		Me.lbl_r23.Height = 0.125!
		Me.lbl_r23.HyperLink = Nothing
		Me.lbl_r23.Left = 7.605215!
		Me.lbl_r23.Name = "lbl_r23"
		Me.lbl_r23.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; vertical-align: top; ddo-c" &
			"har-set: 128"
		Me.lbl_r23.Text = "人"
		Me.lbl_r23.Top = 1.6875!
		Me.lbl_r23.Width = 0.125!
		Me.txt_l_扶養家族数その他.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.txt_l_扶養家族数その他.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.txt_l_扶養家族数その他.Height = 0.375!
		Me.txt_l_扶養家族数その他.Left = 3.041733!
		Me.txt_l_扶養家族数その他.Name = "txt_l_扶養家族数その他"
		Me.txt_l_扶養家族数その他.OutputFormat = resources.GetString("txt_l_扶養家族数その他.OutputFormat")
		Me.txt_l_扶養家族数その他.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: bottom;" &
			" ddo-char-set: 1"
		Me.txt_l_扶養家族数その他.Text = Nothing
		Me.txt_l_扶養家族数その他.Top = 1.83189!
		Me.txt_l_扶養家族数その他.Width = 0.276968!
		Me.Label32.Height = 0.125!
		Me.Label32.HyperLink = Nothing
		Me.Label32.Left = 3.193702!
		Me.Label32.Name = "Label32"
		Me.Label32.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; vertical-align: top; ddo-c" &
			"har-set: 128"
		Me.Label32.Text = "人"
		Me.Label32.Top = 1.83189!
		Me.Label32.Width = 0.125!
		Me.lbl_r33.Height = 0.125!
		Me.lbl_r33.HyperLink = Nothing
		Me.lbl_r33.Left = 7.980215!
		Me.lbl_r33.Name = "lbl_r33"
		Me.lbl_r33.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; vertical-align: top; ddo-c" &
			"har-set: 128"
		Me.lbl_r33.Text = "人"
		Me.lbl_r33.Top = 1.6875!
		Me.lbl_r33.Width = 0.125!
		Me.txt_l_扶養家族数特定.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.txt_l_扶養家族数特定.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.txt_l_扶養家族数特定.Height = 0.375!
		Me.txt_l_扶養家族数特定.Left = 1.890945!
		Me.txt_l_扶養家族数特定.Name = "txt_l_扶養家族数特定"
		Me.txt_l_扶養家族数特定.OutputFormat = resources.GetString("txt_l_扶養家族数特定.OutputFormat")
		Me.txt_l_扶養家族数特定.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: bottom;" &
			" ddo-char-set: 1"
		Me.txt_l_扶養家族数特定.Text = Nothing
		Me.txt_l_扶養家族数特定.Top = 1.83189!
		Me.txt_l_扶養家族数特定.Width = 0.276968!
		Me.Label34.Height = 0.125!
		Me.Label34.HyperLink = Nothing
		Me.Label34.Left = 2.05!
		Me.Label34.Name = "Label34"
		Me.Label34.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; vertical-align: top; ddo-c" &
			"har-set: 128"
		Me.Label34.Text = "人"
		Me.Label34.Top = 1.83189!
		Me.Label34.Width = 0.1179132!
		Me.lbl_r35.Height = 0.125!
		Me.lbl_r35.HyperLink = Nothing
		Me.lbl_r35.Left = 7.105217!
		Me.lbl_r35.Name = "lbl_r35"
		Me.lbl_r35.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; vertical-align: top; ddo-c" &
			"har-set: 128"
		Me.lbl_r35.Text = "人"
		Me.lbl_r35.Top = 1.6875!
		Me.lbl_r35.Width = 0.125!
		Me.Label20.Height = 0.125!
		Me.Label20.HyperLink = Nothing
		Me.Label20.Left = 2.190847!
		Me.Label20.Name = "Label20"
		Me.Label20.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; text-align: right; vertic" &
			"al-align: top; ddo-char-set: 128"
		Me.Label20.Text = "従人"
		Me.Label20.Top = 1.83189!
		Me.Label20.Width = 0.1875!
		Me.Label22.Height = 0.125!
		Me.Label22.HyperLink = Nothing
		Me.Label22.Left = 2.844883!
		Me.Label22.Name = "Label22"
		Me.Label22.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; text-align: right; vertic" &
			"al-align: top; ddo-char-set: 128"
		Me.Label22.Text = "従人"
		Me.Label22.Top = 1.83189!
		Me.Label22.Width = 0.1875!
		Me.Label23.Height = 0.125!
		Me.Label23.HyperLink = Nothing
		Me.Label23.Left = 3.326674!
		Me.Label23.Name = "Label23"
		Me.Label23.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; text-align: right; vertic" &
			"al-align: top; ddo-char-set: 128"
		Me.Label23.Text = "従人"
		Me.Label23.Top = 1.833957!
		Me.Label23.Width = 0.1875!
		Me.lbl_r033.Height = 0.125!
		Me.lbl_r033.HyperLink = Nothing
		Me.lbl_r033.Left = 7.230215!
		Me.lbl_r033.Name = "lbl_r033"
		Me.lbl_r033.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; text-align: right; vertic" &
			"al-align: top; ddo-char-set: 128"
		Me.lbl_r033.Text = "従人"
		Me.lbl_r033.Top = 1.6875!
		Me.lbl_r033.Width = 0.1875!
		Me.lbl_r350.Height = 0.125!
		Me.lbl_r350.HyperLink = Nothing
		Me.lbl_r350.Left = 7.730215!
		Me.lbl_r350.Name = "lbl_r350"
		Me.lbl_r350.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; text-align: right; vertic" &
			"al-align: top; ddo-char-set: 128"
		Me.lbl_r350.Text = "従人"
		Me.lbl_r350.Top = 1.6875!
		Me.lbl_r350.Width = 0.1875!
		Me.lbl_r46.Height = 0.125!
		Me.lbl_r46.HyperLink = Nothing
		Me.lbl_r46.Left = 8.105217!
		Me.lbl_r46.Name = "lbl_r46"
		Me.lbl_r46.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; text-align: right; vertic" &
			"al-align: top; ddo-char-set: 128"
		Me.lbl_r46.Text = "従人"
		Me.lbl_r46.Top = 1.6875!
		Me.lbl_r46.Width = 0.1875!
		Me.Label24.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label24.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label24.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label24.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label24.Height = 0.7712599!
		Me.Label24.HyperLink = Nothing
		Me.Label24.Left = 0.6052169!
		Me.Label24.Name = "Label24"
		Me.Label24.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 7pt; text-align: center; ddo-char" &
			"-set: 1"
		Me.Label24.Text = "住所又は居所"
		Me.Label24.Top = 0.25!
		Me.Label24.Width = 0.125!
		Me.Label17.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label17.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label17.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label17.Height = 0.7712599!
		Me.Label17.HyperLink = Nothing
		Me.Label17.Left = 0.2302169!
		Me.Label17.Name = "Label17"
		Me.Label17.Style = "color: Black; font-family: ＭＳ 明朝; font-size: 8.25pt; text-align: left; vertical-" &
			"align: middle; white-space: inherit; ddo-char-set: 128"
		Me.Label17.Text = "支  払を受ける  者"
		Me.Label17.Top = 0.25!
		Me.Label17.Width = 0.4375!
		Me.txt_l_住所又は所在地.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.txt_l_住所又は所在地.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.txt_l_住所又は所在地.CanGrow = False
		Me.txt_l_住所又は所在地.Height = 0.25!
		Me.txt_l_住所又は所在地.Left = 1.120079!
		Me.txt_l_住所又は所在地.Name = "txt_l_住所又は所在地"
		Me.txt_l_住所又は所在地.OutputFormat = resources.GetString("txt_l_住所又は所在地.OutputFormat")
		Me.txt_l_住所又は所在地.Style = "font-family: ＭＳ Ｐ明朝; font-size: 9pt; text-align: left; vertical-align: middle; " &
			"ddo-char-set: 1"
		Me.txt_l_住所又は所在地.Text = Nothing
		Me.txt_l_住所又は所在地.Top = 6.924016!
		Me.txt_l_住所又は所在地.Width = 4.197245!
		Me.txt_l_扶養家族数年少.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.txt_l_扶養家族数年少.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.txt_l_扶養家族数年少.DataField = "有休残日数"
		Me.txt_l_扶養家族数年少.Height = 0.375!
		Me.txt_l_扶養家族数年少.Left = 3.52323!
		Me.txt_l_扶養家族数年少.Name = "txt_l_扶養家族数年少"
		Me.txt_l_扶養家族数年少.OutputFormat = resources.GetString("txt_l_扶養家族数年少.OutputFormat")
		Me.txt_l_扶養家族数年少.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: botto" &
			"m"
		Me.txt_l_扶養家族数年少.Text = Nothing
		Me.txt_l_扶養家族数年少.Top = 1.831496!
		Me.txt_l_扶養家族数年少.Width = 0.4330711!
		Me.Label33.Height = 0.125!
		Me.Label33.HyperLink = Nothing
		Me.Label33.Left = 6.703149!
		Me.Label33.Name = "Label33"
		Me.Label33.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; vertical-align: top; ddo-c" &
			"har-set: 128"
		Me.Label33.Text = "人"
		Me.Label33.Top = 6.338583!
		Me.Label33.Width = 0.125!
		Me.Label35.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label35.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label35.Height = 0.125!
		Me.Label35.HyperLink = Nothing
		Me.Label35.Left = 1.370079!
		Me.Label35.Name = "Label35"
		Me.Label35.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 4pt; text-align: center; vertical-" &
			"align: middle; ddo-char-set: 1"
		Me.Label35.Text = "本人が障害者"
		Me.Label35.Top = 6.109449!
		Me.Label35.Width = 0.4267716!
		Me.Label46.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label46.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label46.Height = 0.2527559!
		Me.Label46.HyperLink = Nothing
		Me.Label46.Left = 0.6933072!
		Me.Label46.Name = "Label46"
		Me.Label46.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 4.5pt; text-align: center; verti" &
			"cal-align: middle; ddo-char-set: 1"
		Me.Label46.Text = "新生命保険料の金額"
		Me.Label46.Top = 3.137795!
		Me.Label46.Width = 0.4401575!
		Me.Label47.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label47.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label47.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label47.Height = 1.780315!
		Me.Label47.HyperLink = Nothing
		Me.Label47.Left = 0.2303151!
		Me.Label47.Name = "Label47"
		Me.Label47.Style = "color: Black; font-family: ＭＳ 明朝; font-size: 7pt; text-align: center; vertical-a" &
			"lign: middle; ddo-char-set: 1"
		Me.Label47.Text = "控　除　対　象　扶　養　親　族"
		Me.Label47.Top = 4.330709!
		Me.Label47.Width = 0.2311023!
		Me.lbl_法人番号2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.lbl_法人番号2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.lbl_法人番号2.Height = 0.1917324!
		Me.lbl_法人番号2.HyperLink = Nothing
		Me.lbl_法人番号2.Left = 2.655512!
		Me.lbl_法人番号2.Name = "lbl_法人番号2"
		Me.lbl_法人番号2.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; vertical-align: middle; d" &
			"do-char-set: 128"
		Me.lbl_法人番号2.Text = "　（右詰で記載してください）"
		Me.lbl_法人番号2.Top = 6.732284!
		Me.lbl_法人番号2.Width = 2.661811!
		Me.lbl_r215.Height = 0.125!
		Me.lbl_r215.HyperLink = Nothing
		Me.lbl_r215.Left = 6.042717!
		Me.lbl_r215.Name = "lbl_r215"
		Me.lbl_r215.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; vertical-align: top; ddo-" &
			"char-set: 128"
		Me.lbl_r215.Text = "人"
		Me.lbl_r215.Top = 2.875!
		Me.lbl_r215.Width = 0.125!
		Me.lbl_r212.Height = 0.3125!
		Me.lbl_r212.HyperLink = Nothing
		Me.lbl_r212.Left = 5.917717!
		Me.lbl_r212.Name = "lbl_r212"
		Me.lbl_r212.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; text-align: center; verti" &
			"cal-align: middle; ddo-char-set: 128"
		Me.lbl_r212.Text = "扶養親族"
		Me.lbl_r212.Top = 2.5625!
		Me.lbl_r212.Width = 0.1!
		Me.lbl_r213.Height = 0.3125!
		Me.lbl_r213.HyperLink = Nothing
		Me.lbl_r213.Left = 6.042717!
		Me.lbl_r213.Name = "lbl_r213"
		Me.lbl_r213.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; text-align: center; verti" &
			"cal-align: middle; ddo-char-set: 128"
		Me.lbl_r213.Text = "　歳未満"
		Me.lbl_r213.Top = 2.5625!
		Me.lbl_r213.Width = 0.1!
		Me.lbl_r214.Height = 0.125!
		Me.lbl_r214.HyperLink = Nothing
		Me.lbl_r214.Left = 6.042717!
		Me.lbl_r214.Name = "lbl_r214"
		Me.lbl_r214.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; vertical-align: top; ddo-" &
			"char-set: 128"
		Me.lbl_r214.Text = "16"
		Me.lbl_r214.Top = 2.5625!
		Me.lbl_r214.Width = 0.125!
		Me.txt_l_新生命保険料金額.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.txt_l_新生命保険料金額.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.txt_l_新生命保険料金額.DataField = "生命保険料"
		Me.txt_l_新生命保険料金額.Height = 0.2527559!
		Me.txt_l_新生命保険料金額.Left = 1.120079!
		Me.txt_l_新生命保険料金額.Name = "txt_l_新生命保険料金額"
		Me.txt_l_新生命保険料金額.OutputFormat = resources.GetString("txt_l_新生命保険料金額.OutputFormat")
		Me.txt_l_新生命保険料金額.Style = "font-family: ＭＳ 明朝; font-size: 6.75pt; text-align: center; vertical-align: botto" &
			"m; ddo-char-set: 128"
		Me.txt_l_新生命保険料金額.Text = Nothing
		Me.txt_l_新生命保険料金額.Top = 3.137795!
		Me.txt_l_新生命保険料金額.Width = 0.5283465!
		Me.Label50.Height = 0.125!
		Me.Label50.HyperLink = Nothing
		Me.Label50.Left = 2.412205!
		Me.Label50.Name = "Label50"
		Me.Label50.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertical" &
			"-align: top; ddo-char-set: 128"
		Me.Label50.Text = "円"
		Me.Label50.Top = 3.149606!
		Me.Label50.Width = 0.125!
		Me.Label51.Height = 0.125!
		Me.Label51.HyperLink = Nothing
		Me.Label51.Left = 1.513386!
		Me.Label51.Name = "Label51"
		Me.Label51.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertical" &
			"-align: top; ddo-char-set: 128"
		Me.Label51.Text = "円"
		Me.Label51.Top = 3.140945!
		Me.Label51.Width = 0.125!
		Me.TextBox12.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.TextBox12.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.TextBox12.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.TextBox12.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.TextBox12.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.TextBox12.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.TextBox12.DataField = "支給6"
		Me.TextBox12.Height = 0.125!
		Me.TextBox12.Left = 7.855215!
		Me.TextBox12.Name = "TextBox12"
		Me.TextBox12.OutputFormat = resources.GetString("TextBox12.OutputFormat")
		Me.TextBox12.Style = "color: Blue; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; text-align: center; vertica" &
			"l-align: middle; ddo-char-set: 128"
		Me.TextBox12.Text = "新生命保険料の金額"
		Me.TextBox12.Top = 2.3125!
		Me.TextBox12.Width = 0.875!
		Me.TextBox13.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.TextBox13.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.TextBox13.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.TextBox13.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.TextBox13.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.TextBox13.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.TextBox13.DataField = "支給6"
		Me.TextBox13.Height = 0.125!
		Me.TextBox13.Left = 7.855215!
		Me.TextBox13.Name = "TextBox13"
		Me.TextBox13.OutputFormat = resources.GetString("TextBox13.OutputFormat")
		Me.TextBox13.Style = "color: Blue; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; text-align: center; vertica" &
			"l-align: middle; ddo-char-set: 128"
		Me.TextBox13.Text = "旧生命保険料の金額"
		Me.TextBox13.Top = 2.4375!
		Me.TextBox13.Width = 0.875!
		Me.txt_r_新生命保険料金額.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.txt_r_新生命保険料金額.DataField = "生命保険料"
		Me.txt_r_新生命保険料金額.Height = 0.125!
		Me.txt_r_新生命保険料金額.Left = 8.730215!
		Me.txt_r_新生命保険料金額.Name = "txt_r_新生命保険料金額"
		Me.txt_r_新生命保険料金額.OutputFormat = resources.GetString("txt_r_新生命保険料金額.OutputFormat")
		Me.txt_r_新生命保険料金額.Style = "font-family: ＭＳ 明朝; font-size: 6.75pt; text-align: right; vertical-align: botto" &
			"m; ddo-char-set: 128"
		Me.txt_r_新生命保険料金額.Text = Nothing
		Me.txt_r_新生命保険料金額.Top = 2.3125!
		Me.txt_r_新生命保険料金額.Width = 0.5!
		Me.txt_r_旧生命保険料金額.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.txt_r_旧生命保険料金額.DataField = "生命保険料2"
		Me.txt_r_旧生命保険料金額.Height = 0.125!
		Me.txt_r_旧生命保険料金額.Left = 8.730215!
		Me.txt_r_旧生命保険料金額.Name = "txt_r_旧生命保険料金額"
		Me.txt_r_旧生命保険料金額.OutputFormat = resources.GetString("txt_r_旧生命保険料金額.OutputFormat")
		Me.txt_r_旧生命保険料金額.Style = "font-family: ＭＳ 明朝; font-size: 6.75pt; text-align: right; vertical-align: botto" &
			"m; ddo-char-set: 128"
		Me.txt_r_旧生命保険料金額.Text = Nothing
		Me.txt_r_旧生命保険料金額.Top = 2.4375!
		Me.txt_r_旧生命保険料金額.Width = 0.5!
		Me.Label52.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Label52.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label52.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Label52.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label52.Height = 0.125!
		Me.Label52.HyperLink = Nothing
		Me.Label52.Left = 9.230215!
		Me.Label52.Name = "Label52"
		Me.Label52.Style = "color: Blue; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertical-al" &
			"ign: top; ddo-char-set: 128"
		Me.Label52.Text = "円"
		Me.Label52.Top = 2.3125!
		Me.Label52.Width = 0.125!
		Me.Label63.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Label63.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label63.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Label63.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label63.Height = 0.125!
		Me.Label63.HyperLink = Nothing
		Me.Label63.Left = 9.230215!
		Me.Label63.Name = "Label63"
		Me.Label63.Style = "color: Blue; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertical-al" &
			"ign: top; ddo-char-set: 128"
		Me.Label63.Text = "円"
		Me.Label63.Top = 2.4375!
		Me.Label63.Width = 0.125!
		Me.TextBox17.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.TextBox17.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.TextBox17.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.TextBox17.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.TextBox17.DataField = "支給6"
		Me.TextBox17.Height = 0.125!
		Me.TextBox17.Left = 9.355215!
		Me.TextBox17.Name = "TextBox17"
		Me.TextBox17.OutputFormat = resources.GetString("TextBox17.OutputFormat")
		Me.TextBox17.Style = "color: Blue; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; text-align: center; vertica" &
			"l-align: middle; ddo-char-set: 128"
		Me.TextBox17.Text = "旧個人年金保険料の金額"
		Me.TextBox17.Top = 2.3125!
		Me.TextBox17.Width = 0.875!
		Me.txt_r_旧個人年金保険料.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.txt_r_旧個人年金保険料.DataField = "年金保険料2"
		Me.txt_r_旧個人年金保険料.Height = 0.125!
		Me.txt_r_旧個人年金保険料.Left = 10.23022!
		Me.txt_r_旧個人年金保険料.Name = "txt_r_旧個人年金保険料"
		Me.txt_r_旧個人年金保険料.OutputFormat = resources.GetString("txt_r_旧個人年金保険料.OutputFormat")
		Me.txt_r_旧個人年金保険料.Style = "font-family: ＭＳ 明朝; font-size: 6.75pt; text-align: right; vertical-align: botto" &
			"m; ddo-char-set: 128"
		Me.txt_r_旧個人年金保険料.Text = Nothing
		Me.txt_r_旧個人年金保険料.Top = 2.3125!
		Me.txt_r_旧個人年金保険料.Width = 0.5!
		Me.Label65.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Label65.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label65.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Label65.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label65.Height = 0.125!
		Me.Label65.HyperLink = Nothing
		Me.Label65.Left = 10.73022!
		Me.Label65.Name = "Label65"
		Me.Label65.Style = "color: Blue; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertical-al" &
			"ign: top; ddo-char-set: 128"
		Me.Label65.Text = "円"
		Me.Label65.Top = 2.3125!
		Me.Label65.Width = 0.125!
		Me.txt_l_介護医療保険料.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.txt_l_介護医療保険料.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.txt_l_介護医療保険料.DataField = "介護医療保険料"
		Me.txt_l_介護医療保険料.Height = 0.2527559!
		Me.txt_l_介護医療保険料.Left = 3.002363!
		Me.txt_l_介護医療保険料.Name = "txt_l_介護医療保険料"
		Me.txt_l_介護医療保険料.OutputFormat = resources.GetString("txt_l_介護医療保険料.OutputFormat")
		Me.txt_l_介護医療保険料.ShrinkToFit = True
		Me.txt_l_介護医療保険料.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.75pt; text-align: right; vertical-align: bott" &
			"om; white-space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mo" &
			"de: nowrap"
		Me.txt_l_介護医療保険料.Text = Nothing
		Me.txt_l_介護医療保険料.Top = 3.137795!
		Me.txt_l_介護医療保険料.Width = 0.5527558!
		Me.Label92.Height = 0.125!
		Me.Label92.HyperLink = Nothing
		Me.Label92.Left = 3.393701!
		Me.Label92.Name = "Label92"
		Me.Label92.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertical" &
			"-align: top; ddo-char-set: 128"
		Me.Label92.Text = "円"
		Me.Label92.Top = 3.149606!
		Me.Label92.Width = 0.125!
		Me.TextBox24.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.TextBox24.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.TextBox24.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.TextBox24.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.TextBox24.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.TextBox24.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.TextBox24.DataField = "支給6"
		Me.TextBox24.Height = 0.125!
		Me.TextBox24.Left = 9.355215!
		Me.TextBox24.Name = "TextBox24"
		Me.TextBox24.OutputFormat = resources.GetString("TextBox24.OutputFormat")
		Me.TextBox24.Style = "color: Blue; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; text-align: center; vertica" &
			"l-align: middle; ddo-char-set: 128"
		Me.TextBox24.Text = "介護医療保険料の金額"
		Me.TextBox24.Top = 2.0625!
		Me.TextBox24.Width = 0.875!
		Me.txt_r_介護医療保険料.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.txt_r_介護医療保険料.DataField = "介護医療保険料"
		Me.txt_r_介護医療保険料.Height = 0.125!
		Me.txt_r_介護医療保険料.Left = 10.23022!
		Me.txt_r_介護医療保険料.Name = "txt_r_介護医療保険料"
		Me.txt_r_介護医療保険料.OutputFormat = resources.GetString("txt_r_介護医療保険料.OutputFormat")
		Me.txt_r_介護医療保険料.Style = "font-family: ＭＳ 明朝; font-size: 6.75pt; text-align: right; vertical-align: botto" &
			"m; ddo-char-set: 128"
		Me.txt_r_介護医療保険料.Text = Nothing
		Me.txt_r_介護医療保険料.Top = 2.0625!
		Me.txt_r_介護医療保険料.Width = 0.5!
		Me.Label93.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Label93.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label93.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Label93.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.Label93.Height = 0.125!
		Me.Label93.HyperLink = Nothing
		Me.Label93.Left = 10.73022!
		Me.Label93.Name = "Label93"
		Me.Label93.Style = "color: Blue; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertical-al" &
			"ign: top; ddo-char-set: 128"
		Me.Label93.Text = "円"
		Me.Label93.Top = 2.0625!
		Me.Label93.Width = 0.125!
		Me.lbl_個人番号.Height = 0.1643701!
		Me.lbl_個人番号.HyperLink = Nothing
		Me.lbl_個人番号.Left = 3.198426!
		Me.lbl_個人番号.Name = "lbl_個人番号"
		Me.lbl_個人番号.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: left; vertical" &
			"-align: middle; ddo-char-set: 1"
		Me.lbl_個人番号.Text = "(個人番号)"
		Me.lbl_個人番号.Top = 0.3937008!
		Me.lbl_個人番号.Width = 0.6307087!
		Me.txt_個人番号1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.txt_個人番号1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.txt_個人番号1.Height = 0.1643701!
		Me.txt_個人番号1.Left = 3.829134!
		Me.txt_個人番号1.Name = "txt_個人番号1"
		Me.txt_個人番号1.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middl" &
			"e; ddo-char-set: 1"
		Me.txt_個人番号1.Text = "9"
		Me.txt_個人番号1.Top = 0.3937008!
		Me.txt_個人番号1.Width = 0.1240157!
		Me.txt_個人番号3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.txt_個人番号3.Height = 0.1643701!
		Me.txt_個人番号3.Left = 4.077166!
		Me.txt_個人番号3.Name = "txt_個人番号3"
		Me.txt_個人番号3.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middl" &
			"e; ddo-char-set: 1"
		Me.txt_個人番号3.Text = "9"
		Me.txt_個人番号3.Top = 0.3937008!
		Me.txt_個人番号3.Width = 0.1240157!
		Me.txt_個人番号4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.txt_個人番号4.Height = 0.1643701!
		Me.txt_個人番号4.Left = 4.201182!
		Me.txt_個人番号4.Name = "txt_個人番号4"
		Me.txt_個人番号4.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middl" &
			"e; ddo-char-set: 1"
		Me.txt_個人番号4.Text = "9"
		Me.txt_個人番号4.Top = 0.3937008!
		Me.txt_個人番号4.Width = 0.1240157!
		Me.txt_個人番号5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.txt_個人番号5.Height = 0.1643701!
		Me.txt_個人番号5.Left = 4.325198!
		Me.txt_個人番号5.Name = "txt_個人番号5"
		Me.txt_個人番号5.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middl" &
			"e; ddo-char-set: 1"
		Me.txt_個人番号5.Text = "9"
		Me.txt_個人番号5.Top = 0.3937008!
		Me.txt_個人番号5.Width = 0.1240157!
		Me.txt_個人番号6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.txt_個人番号6.Height = 0.1643701!
		Me.txt_個人番号6.Left = 4.449214!
		Me.txt_個人番号6.Name = "txt_個人番号6"
		Me.txt_個人番号6.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middl" &
			"e; ddo-char-set: 1"
		Me.txt_個人番号6.Text = "9"
		Me.txt_個人番号6.Top = 0.3937008!
		Me.txt_個人番号6.Width = 0.1240157!
		Me.txt_個人番号7.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.txt_個人番号7.Height = 0.1643701!
		Me.txt_個人番号7.Left = 4.573228!
		Me.txt_個人番号7.Name = "txt_個人番号7"
		Me.txt_個人番号7.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middl" &
			"e; ddo-char-set: 1"
		Me.txt_個人番号7.Text = "9"
		Me.txt_個人番号7.Top = 0.3937008!
		Me.txt_個人番号7.Width = 0.1240157!
		Me.txt_個人番号8.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.txt_個人番号8.Height = 0.1643701!
		Me.txt_個人番号8.Left = 4.697245!
		Me.txt_個人番号8.Name = "txt_個人番号8"
		Me.txt_個人番号8.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middl" &
			"e; ddo-char-set: 1"
		Me.txt_個人番号8.Text = "9"
		Me.txt_個人番号8.Top = 0.3937008!
		Me.txt_個人番号8.Width = 0.1240157!
		Me.txt_個人番号9.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.txt_個人番号9.Height = 0.1643701!
		Me.txt_個人番号9.Left = 4.821261!
		Me.txt_個人番号9.Name = "txt_個人番号9"
		Me.txt_個人番号9.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middl" &
			"e; ddo-char-set: 1"
		Me.txt_個人番号9.Text = "9"
		Me.txt_個人番号9.Top = 0.3937008!
		Me.txt_個人番号9.Width = 0.1240157!
		Me.txt_個人番号10.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.txt_個人番号10.Height = 0.1643701!
		Me.txt_個人番号10.Left = 4.945277!
		Me.txt_個人番号10.Name = "txt_個人番号10"
		Me.txt_個人番号10.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middl" &
			"e; ddo-char-set: 1"
		Me.txt_個人番号10.Text = "9"
		Me.txt_個人番号10.Top = 0.3937008!
		Me.txt_個人番号10.Width = 0.1240157!
		Me.txt_個人番号2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.txt_個人番号2.Height = 0.1643701!
		Me.txt_個人番号2.Left = 3.95315!
		Me.txt_個人番号2.Name = "txt_個人番号2"
		Me.txt_個人番号2.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middl" &
			"e; ddo-char-set: 1"
		Me.txt_個人番号2.Text = "9"
		Me.txt_個人番号2.Top = 0.3937008!
		Me.txt_個人番号2.Width = 0.1240157!
		Me.txt_個人番号11.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.txt_個人番号11.Height = 0.1643701!
		Me.txt_個人番号11.Left = 5.069293!
		Me.txt_個人番号11.Name = "txt_個人番号11"
		Me.txt_個人番号11.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middl" &
			"e; ddo-char-set: 1"
		Me.txt_個人番号11.Text = "9"
		Me.txt_個人番号11.Top = 0.3937008!
		Me.txt_個人番号11.Width = 0.1240157!
		Me.txt_個人番号12.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.txt_個人番号12.Height = 0.1643701!
		Me.txt_個人番号12.Left = 5.193306!
		Me.txt_個人番号12.Name = "txt_個人番号12"
		Me.txt_個人番号12.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middl" &
			"e; ddo-char-set: 1"
		Me.txt_個人番号12.Text = "9"
		Me.txt_個人番号12.Top = 0.3937008!
		Me.txt_個人番号12.Width = 0.1240157!
		Me.Label31.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
	End Sub

End Class
