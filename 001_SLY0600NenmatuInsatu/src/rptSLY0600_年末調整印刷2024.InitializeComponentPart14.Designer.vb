Partial Public Class rptSLY0600_年末調整印刷2024
    Inherits GrapeCity.ActiveReports.SectionReport

    Private Sub InitializeComponentPart14()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptSLY0600_年末調整印刷2024))
        '
        'txt_基礎控除の額
        '
        Me.txt_基礎控除の額.DataField = "基礎控除額"
        Me.txt_基礎控除の額.Height = 0.1996065!
        Me.txt_基礎控除の額.Left = 4.002362!
        Me.txt_基礎控除の額.Name = "txt_基礎控除の額"
        Me.txt_基礎控除の額.OutputFormat = resources.GetString("txt_基礎控除の額.OutputFormat")
        Me.txt_基礎控除の額.ShrinkToFit = True
        Me.txt_基礎控除の額.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.75pt; text-align: right; vertical-align: bottom; white-space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_基礎控除の額.Text = "99999"
        Me.txt_基礎控除の額.Top = 4.140158!
        Me.txt_基礎控除の額.Width = 0.4874016!
        '
        'Label48
        '
        Me.Label48.Height = 0.125!
        Me.Label48.HyperLink = Nothing
        Me.Label48.Left = 4.364567!
        Me.Label48.Name = "Label48"
        Me.Label48.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: right; vertical-align: top; ddo-char-set: 128"
        Me.Label48.Text = "円"
        Me.Label48.Top = 4.140158!
        Me.Label48.Width = 0.125!
        '
        'Label58
        '
        Me.Label58.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label58.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label58.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label58.Height = 0.1996065!
        Me.Label58.HyperLink = Nothing
        Me.Label58.Left = 4.468504!
        Me.Label58.Name = "Label58"
        Me.Label58.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label58.Text = "所得金額" & vbCrLf & "調整控除額"
        Me.Label58.Top = 4.140158!
        Me.Label58.Width = 0.484252!
        '
        'TextBox6
        '
        Me.TextBox6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox6.DataField = "所得金額調整控除額"
        Me.TextBox6.Height = 0.1996065!
        Me.TextBox6.Left = 4.931497!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.OutputFormat = resources.GetString("TextBox6.OutputFormat")
        Me.TextBox6.ShrinkToFit = True
        Me.TextBox6.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.75pt; text-align: right; vertical-align: bottom; white-space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.TextBox6.Text = "99999"
        Me.TextBox6.Top = 4.140158!
        Me.TextBox6.Width = 0.3858275!
        '
        'Label117
        '
        Me.Label117.Height = 0.125!
        Me.Label117.HyperLink = Nothing
        Me.Label117.Left = 5.175591!
        Me.Label117.Name = "Label117"
        Me.Label117.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: right; vertical-align: top; ddo-char-set: 128"
        Me.Label117.Text = "円"
        Me.Label117.Top = 4.140158!
        Me.Label117.Width = 0.125!
        '
        'Label91
        '
        Me.Label91.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label91.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label91.Height = 0.3866138!
        Me.Label91.HyperLink = Nothing
        Me.Label91.Left = 1.793307!
        Me.Label91.Name = "Label91"
        Me.Label91.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertical-align: middle; ddo-char-set: 128"
        Me.Label91.Text = "寡" & vbCrLf & vbCrLf & "婦"
        Me.Label91.Top = 6.109449!
        Me.Label91.Width = 0.216929!
        '
        'Label69
        '
        Me.Label69.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label69.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label69.Height = 0.3866138!
        Me.Label69.HyperLink = Nothing
        Me.Label69.Left = 2.010236!
        Me.Label69.Name = "Label69"
        Me.Label69.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertical-align: middle; ddo-char-set: 128"
        Me.Label69.Text = "ひ" & vbCrLf & "と" & vbCrLf & "り" & vbCrLf & "親"
        Me.Label69.Top = 6.109449!
        Me.Label69.Width = 0.2133859!
        '
        'Label72
        '
        Me.Label72.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label72.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label72.Height = 0.3866143!
        Me.Label72.HyperLink = Nothing
        Me.Label72.Left = 2.230315!
        Me.Label72.Name = "Label72"
        Me.Label72.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertical-align: middle; ddo-char-set: 128"
        Me.Label72.Text = "勤" & vbCrLf & "労" & vbCrLf & "学" & vbCrLf & "生"
        Me.Label72.Top = 6.111024!
        Me.Label72.Width = 0.2133859!
        '
        'Line1
        '
        Me.Line1.Height = 0.630446!
        Me.Line1.Left = 2.437008!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 6.102231!
        Me.Line1.Width = 0.2081041!
        Me.Line1.X1 = 2.437008!
        Me.Line1.X2 = 2.645112!
        Me.Line1.Y1 = 6.732677!
        Me.Line1.Y2 = 6.102231!
        '
        'txt_l_勤労学生
        '
        Me.txt_l_勤労学生.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_勤労学生.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_勤労学生.DataField = "勤労学生"
        Me.txt_l_勤労学生.Height = 0.2287402!
        Me.txt_l_勤労学生.Left = 2.230315!
        Me.txt_l_勤労学生.Name = "txt_l_勤労学生"
        Me.txt_l_勤労学生.OutputFormat = resources.GetString("txt_l_勤労学生.OutputFormat")
        Me.txt_l_勤労学生.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.txt_l_勤労学生.Text = Nothing
        Me.txt_l_勤労学生.Top = 6.503937!
        Me.txt_l_勤労学生.Width = 0.2133859!
        '
        'Label71
        '
        Me.Label71.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label71.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label71.Height = 0.6232281!
        Me.Label71.HyperLink = Nothing
        Me.Label71.Left = 2.437008!
        Me.Label71.Name = "Label71"
        Me.Label71.Style = "color: Black; font-size: 6pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label71.Text = ""
        Me.Label71.Top = 6.109449!
        Me.Label71.Width = 0.2133859!
        '
        'Line_16未満1
        '
        Me.Line_16未満1.Height = 0.1181097!
        Me.Line_16未満1.Left = 2.889371!
        Me.Line_16未満1.LineWeight = 1.0!
        Me.Line_16未満1.Name = "Line_16未満1"
        Me.Line_16未満1.Top = 4.654722!
        Me.Line_16未満1.Width = 1.924804!
        Me.Line_16未満1.X1 = 4.814175!
        Me.Line_16未満1.X2 = 2.889371!
        Me.Line_16未満1.Y1 = 4.654722!
        Me.Line_16未満1.Y2 = 4.772832!
        '
        'Line_16未満2
        '
        Me.Line_16未満2.Height = 0.1181102!
        Me.Line_16未満2.Left = 2.889371!
        Me.Line_16未満2.LineWeight = 1.0!
        Me.Line_16未満2.Name = "Line_16未満2"
        Me.Line_16未満2.Top = 5.095079!
        Me.Line_16未満2.Width = 1.924804!
        Me.Line_16未満2.X1 = 4.814175!
        Me.Line_16未満2.X2 = 2.889371!
        Me.Line_16未満2.Y1 = 5.095079!
        Me.Line_16未満2.Y2 = 5.213189!
        '
        'Line_16未満3
        '
        Me.Line_16未満3.Height = 0.1181102!
        Me.Line_16未満3.Left = 2.889371!
        Me.Line_16未満3.LineWeight = 1.0!
        Me.Line_16未満3.Name = "Line_16未満3"
        Me.Line_16未満3.Top = 5.535037!
        Me.Line_16未満3.Width = 1.924804!
        Me.Line_16未満3.X1 = 4.814175!
        Me.Line_16未満3.X2 = 2.889371!
        Me.Line_16未満3.Y1 = 5.535037!
        Me.Line_16未満3.Y2 = 5.653147!
        '
        'Line_16未満4
        '
        Me.Line_16未満4.Height = 0.1181102!
        Me.Line_16未満4.Left = 2.889371!
        Me.Line_16未満4.LineWeight = 1.0!
        Me.Line_16未満4.Name = "Line_16未満4"
        Me.Line_16未満4.Top = 5.986024!
        Me.Line_16未満4.Width = 1.924804!
        Me.Line_16未満4.X1 = 4.814175!
        Me.Line_16未満4.X2 = 2.889371!
        Me.Line_16未満4.Y1 = 5.986024!
        Me.Line_16未満4.Y2 = 6.104134!
        '
        'txt_16未満MYN4_10
        '
        Me.txt_16未満MYN4_10.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN4_10.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN4_10.Height = 0.1251969!
        Me.txt_16未満MYN4_10.Left = 4.474017!
        Me.txt_16未満MYN4_10.Name = "txt_16未満MYN4_10"
        Me.txt_16未満MYN4_10.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txt_16未満MYN4_10.Text = "9"
        Me.txt_16未満MYN4_10.Top = 5.984252!
        Me.txt_16未満MYN4_10.Width = 0.1338583!
        '
        'txt_16未満MYN4_11
        '
        Me.txt_16未満MYN4_11.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN4_11.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN4_11.Height = 0.1251969!
        Me.txt_16未満MYN4_11.Left = 4.598428!
        Me.txt_16未満MYN4_11.Name = "txt_16未満MYN4_11"
        Me.txt_16未満MYN4_11.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txt_16未満MYN4_11.Text = "9"
        Me.txt_16未満MYN4_11.Top = 5.984252!
        Me.txt_16未満MYN4_11.Width = 0.1338583!
        '
        'txt_16未満MYN4_12
        '
        Me.txt_16未満MYN4_12.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN4_12.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_16未満MYN4_12.Height = 0.1251969!
        Me.txt_16未満MYN4_12.Left = 4.732285!
        Me.txt_16未満MYN4_12.Name = "txt_16未満MYN4_12"
        Me.txt_16未満MYN4_12.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txt_16未満MYN4_12.Text = "9"
        Me.txt_16未満MYN4_12.Top = 5.984252!
        Me.txt_16未満MYN4_12.Width = 0.1338583!
        '
        'rptSLY0600_年末調整印刷2024
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Left = 0!
        Me.PageSettings.Margins.Right = 0!
        Me.PageSettings.Margins.Top = 1.2!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 11.02362!
        Me.ScriptLanguage = "VB.NET"
        Me.Sections.Add(Me.Detail)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-style: italic; font-variant: inherit; font-weight: bold; font-size: 14pt; font-size-adjust: inherit; font-stretch: inherit", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
        CType(Me.Label116, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label113, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_16未満MYN1_12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_16未満MYN1_11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_16未満MYN1_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_16未満MYN1_9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_16未満MYN1_8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_16未満MYN1_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_16未満MYN1_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_16未満MYN1_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_16未満MYN1_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_16未満MYN1_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_16未満MYN1_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_16未満MYN1_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_個人番号_16未満1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_個人番号_16未満4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_16未満MYN3_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_個人番号_16未満3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_16未満MYN2_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_個人番号_16未満2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_備考, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_l_新個人年金保険料, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_個人年金保険料円, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_配偶者所得, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_l_旧個人年金保険料, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_非居住者親族数, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_支給2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_l_旧長期損害保険料, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_l_旧生命保険料金額, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r217, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_l_電話, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_l_摘要, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_r_摘要, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_l_住宅借入, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_l_国民年金, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_r_居住開始年月日, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_r_国民年金, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_r_住宅借入, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_r_受給者番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_171, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_r_電話, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_r_氏名又は名称, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_r_住所又は所在地, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_r_102, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_r_101, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_134, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_備考給与1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_控除1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label90, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label88, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label87, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r162, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_166, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_164, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_給与支払い報告書, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r183, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_個人別明細書, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r034, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_支給6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_支給3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r_19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r_20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r_18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_r_旧長期損害保険料, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_r_新個人年金保険料, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_r_配偶者所得, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_r_源泉徴収税額, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_r_所得控除合計額, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_r_給与所得控除後の金額, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_r_支払金額, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_r_種別, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_l_源泉徴収税額, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_l_所得控除合計額, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_l_給与所得控除後の金額, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_l_支払金額, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_l_種別, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_源泉徴収票, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_l_受給者番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r035, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r036, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r039, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_r_氏名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_r_役職名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label83, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox91, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox83, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_l_氏名又は名称, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_l_生日, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_l_生月, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_l_生年, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_元号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_l_扶養家族数老人, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_r_障害者数特別, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_r_扶養家族数特定, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_r_扶養家族数その他, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_l_障害者数特別, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_r_障害者数その他, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r062, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r061, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r063, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_調整年度, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_社員No, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_支給11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_支給12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_支給13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_支給14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_r整理番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_支給18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_支給19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_r種別, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_控除12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_控除13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_r予備01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_控除2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_控除6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_控除7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_控除8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r004, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_l_住宅借入金等特別控除額, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_l_乙欄, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_l_地震保険料控除額, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r001, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r002, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_l_生命保険料控除額, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r003, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_l_社会保険料等金額, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_未成年者, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_配偶者特別控除額, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_l_扶養家族数老人_同居, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r013, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r014, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r015, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r016, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r017, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r018, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r019, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r020, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r021, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r022, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r023, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r051, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r052, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r053, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r054, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r055, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r011, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r012, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_控除対象配偶者縦有, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_l_本人障害者特別, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_l_本人障害者その他, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_l_寡婦一般, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_l_ひとり親, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_l_寡夫, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_l_中途就退職_就職, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_l_中途就退職_年, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_l_中途就退職_退職, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_l_中途就退職_月, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_l_中途就退職_日, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label77, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label84, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label85, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_r_明治, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r150, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r111, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r064, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r065, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r073, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r074, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r145, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r146, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r143, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r070, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r071, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r072, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r103, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_r_住宅借入金等特別控除額, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r101, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r102, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_123, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_r_乙欄, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_r_地震保険料控除額, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_r_生命保険料控除額, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_r_社会保険料等金額, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_r_未成年者, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_r_配偶者特別控除額, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r060, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r081, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r080, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r082, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r066, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r067, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r068, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r069, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r083, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r087, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r084, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r088, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r091, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r092, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r094, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_r_障害者数特別_同居, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r112, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r114, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r116, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r117, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r115, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r118, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r140, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r141, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r142, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_r_本人障害者特別, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_r_本人障害者その他, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_r_寡婦一般, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_r_寡婦特別, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_r_寡夫, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_r_勤労学生, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_r_死亡退職, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_r_災害者, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_r_外国人, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_r_中途就退職_就職, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_r_中途就退職_年, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_r_中途就退職_退職, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_r_中途就退職_月, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_r_中途就退職_日, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r149, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r148, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r147, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r151, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r152, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r153, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r154, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r155, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r156, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r157, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_r_大正, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_r_昭和, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_r_平成, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_r_生年, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_r_生月, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_r_生日, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r037, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r038, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r032, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_r_フリガナ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r031, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r113, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r120, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r201, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r202, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r203, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r204, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r205, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r206, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r208, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r209, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r210, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r211, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_r_住所, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_控除対象配偶者有, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_控除対象配偶者老人, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r096, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_l_障害者数特別_同居, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_l_障害者数その他, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_r_扶養家族数老人_同居, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_l_扶養家族数その他, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_l_扶養家族数特定, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r033, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r350, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_l_住所又は所在地, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_l_扶養家族数年少, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_法人番号2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r215, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r212, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r213, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r214, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_l_新生命保険料金額, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_r_新生命保険料金額, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_r_旧生命保険料金額, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_r_旧個人年金保険料, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_l_介護医療保険料, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label92, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_r_介護医療保険料, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label93, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_個人番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_個人番号1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_個人番号3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_個人番号4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_個人番号5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_個人番号6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_個人番号7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_個人番号8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_個人番号9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_個人番号10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_個人番号2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_個人番号11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_個人番号12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label95, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label96, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label97, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label98, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label99, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label100, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_l_住宅借入金等_特別控除適用数, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_l_住宅借入金等_特別控除可能額, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_l_居住開始年月1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_l_居住開始年月2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_l_住宅借入金等_特別控除区分1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_l_住宅借入金等_特別控除区分2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_l_住宅借入金等_年末残高1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_l_住宅借入金等_年末残高2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label101, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label102, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label103, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label104, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label105, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label106, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label107, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_配偶者ふりがな, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_配偶者氏名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label108, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_配偶者MYN1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_配偶者MYN3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_配偶者MYN4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_配偶者MYN5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_配偶者MYN6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_配偶者MYN7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_配偶者MYN8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_配偶者MYN9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_配偶者MYN10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_配偶者MYN2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_配偶者MYN11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_配偶者MYN12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_配偶者区分, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_扶養ふりがな1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_扶養氏名1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label109, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_扶養MYN1_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_扶養MYN1_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_扶養MYN1_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_扶養MYN1_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_扶養MYN1_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_扶養MYN1_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_扶養MYN1_8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_扶養MYN1_9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_扶養MYN1_10, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
