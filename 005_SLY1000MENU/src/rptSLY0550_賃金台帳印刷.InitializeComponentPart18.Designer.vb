Partial Public Class rptSLY0550_賃金台帳印刷
    Inherits GrapeCity.ActiveReports.SectionReport

    Private Sub InitializeComponentPart18()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptSLY0550_賃金台帳印刷))
        '
        'txt_6月有給休暇
        '
        Me.txt_6月有給休暇.OutputFormat = resources.GetString("txt_6月有給休暇.OutputFormat")
        Me.txt_6月有給休暇.ShrinkToFit = True
        Me.txt_6月有給休暇.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
            "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_6月有給休暇.Text = "99"
        Me.txt_6月有給休暇.Top = 6.866034!
        Me.txt_6月有給休暇.Width = 0.2362205!
        '
        'txt_7月有給休暇
        '
        Me.txt_7月有給休暇.DataField = "銀行1振込額"
        Me.txt_7月有給休暇.Height = 0.1338583!
        Me.txt_7月有給休暇.Left = 5.157482!
        Me.txt_7月有給休暇.Name = "txt_7月有給休暇"
        Me.txt_7月有給休暇.OutputFormat = resources.GetString("txt_7月有給休暇.OutputFormat")
        Me.txt_7月有給休暇.ShrinkToFit = True
        Me.txt_7月有給休暇.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
            "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_7月有給休暇.Text = "99"
        Me.txt_7月有給休暇.Top = 6.866034!
        Me.txt_7月有給休暇.Width = 0.2362205!
        '
        'txt_8月有給休暇
        '
        Me.txt_8月有給休暇.DataField = "銀行1振込額"
        Me.txt_8月有給休暇.Height = 0.1338583!
        Me.txt_8月有給休暇.Left = 5.791339!
        Me.txt_8月有給休暇.Name = "txt_8月有給休暇"
        Me.txt_8月有給休暇.OutputFormat = resources.GetString("txt_8月有給休暇.OutputFormat")
        Me.txt_8月有給休暇.ShrinkToFit = True
        Me.txt_8月有給休暇.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
            "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_8月有給休暇.Text = "99"
        Me.txt_8月有給休暇.Top = 6.866034!
        Me.txt_8月有給休暇.Width = 0.2362205!
        '
        'txt_9月有給休暇
        '
        Me.txt_9月有給休暇.DataField = "銀行1振込額"
        Me.txt_9月有給休暇.Height = 0.1338583!
        Me.txt_9月有給休暇.Left = 6.425199!
        Me.txt_9月有給休暇.Name = "txt_9月有給休暇"
        Me.txt_9月有給休暇.OutputFormat = resources.GetString("txt_9月有給休暇.OutputFormat")
        Me.txt_9月有給休暇.ShrinkToFit = True
        Me.txt_9月有給休暇.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
            "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_9月有給休暇.Text = "99"
        Me.txt_9月有給休暇.Top = 6.866034!
        Me.txt_9月有給休暇.Width = 0.2362205!
        '
        'txt_10月有給休暇
        '
        Me.txt_10月有給休暇.DataField = "銀行1振込額"
        Me.txt_10月有給休暇.Height = 0.1338583!
        Me.txt_10月有給休暇.Left = 7.059056!
        Me.txt_10月有給休暇.Name = "txt_10月有給休暇"
        Me.txt_10月有給休暇.OutputFormat = resources.GetString("txt_10月有給休暇.OutputFormat")
        Me.txt_10月有給休暇.ShrinkToFit = True
        Me.txt_10月有給休暇.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
            "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_10月有給休暇.Text = "99"
        Me.txt_10月有給休暇.Top = 6.866034!
        Me.txt_10月有給休暇.Width = 0.2362205!
        '
        'txt_11月有給休暇
        '
        Me.txt_11月有給休暇.DataField = "銀行1振込額"
        Me.txt_11月有給休暇.Height = 0.1338583!
        Me.txt_11月有給休暇.Left = 7.692914!
        Me.txt_11月有給休暇.Name = "txt_11月有給休暇"
        Me.txt_11月有給休暇.OutputFormat = resources.GetString("txt_11月有給休暇.OutputFormat")
        Me.txt_11月有給休暇.ShrinkToFit = True
        Me.txt_11月有給休暇.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
            "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_11月有給休暇.Text = "99"
        Me.txt_11月有給休暇.Top = 6.866034!
        Me.txt_11月有給休暇.Width = 0.2362205!
        '
        'txt_12月有給休暇
        '
        Me.txt_12月有給休暇.DataField = "銀行1振込額"
        Me.txt_12月有給休暇.Height = 0.1338583!
        Me.txt_12月有給休暇.Left = 8.326773!
        Me.txt_12月有給休暇.Name = "txt_12月有給休暇"
        Me.txt_12月有給休暇.OutputFormat = resources.GetString("txt_12月有給休暇.OutputFormat")
        Me.txt_12月有給休暇.ShrinkToFit = True
        Me.txt_12月有給休暇.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
            "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_12月有給休暇.Text = "99"
        Me.txt_12月有給休暇.Top = 6.866034!
        Me.txt_12月有給休暇.Width = 0.2362205!
        '
        'txt_賞与1有給休暇
        '
        Me.txt_賞与1有給休暇.DataField = "銀行1振込額"
        Me.txt_賞与1有給休暇.Height = 0.1338583!
        Me.txt_賞与1有給休暇.Left = 8.956694!
        Me.txt_賞与1有給休暇.Name = "txt_賞与1有給休暇"
        Me.txt_賞与1有給休暇.OutputFormat = resources.GetString("txt_賞与1有給休暇.OutputFormat")
        Me.txt_賞与1有給休暇.ShrinkToFit = True
        Me.txt_賞与1有給休暇.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
            "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与1有給休暇.Text = "99"
        Me.txt_賞与1有給休暇.Top = 6.866034!
        Me.txt_賞与1有給休暇.Width = 0.2362205!
        '
        'txt_賞与2有給休暇
        '
        Me.txt_賞与2有給休暇.DataField = "銀行1振込額"
        Me.txt_賞与2有給休暇.Height = 0.1338583!
        Me.txt_賞与2有給休暇.Left = 9.547245!
        Me.txt_賞与2有給休暇.Name = "txt_賞与2有給休暇"
        Me.txt_賞与2有給休暇.OutputFormat = resources.GetString("txt_賞与2有給休暇.OutputFormat")
        Me.txt_賞与2有給休暇.ShrinkToFit = True
        Me.txt_賞与2有給休暇.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
            "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与2有給休暇.Text = "99"
        Me.txt_賞与2有給休暇.Top = 6.866034!
        Me.txt_賞与2有給休暇.Width = 0.2362205!
        '
        'txt_賞与3有給休暇
        '
        Me.txt_賞与3有給休暇.DataField = "銀行1振込額"
        Me.txt_賞与3有給休暇.Height = 0.1338583!
        Me.txt_賞与3有給休暇.Left = 10.1378!
        Me.txt_賞与3有給休暇.Name = "txt_賞与3有給休暇"
        Me.txt_賞与3有給休暇.OutputFormat = resources.GetString("txt_賞与3有給休暇.OutputFormat")
        Me.txt_賞与3有給休暇.ShrinkToFit = True
        Me.txt_賞与3有給休暇.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
            "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与3有給休暇.Text = "99"
        Me.txt_賞与3有給休暇.Top = 6.866034!
        Me.txt_賞与3有給休暇.Width = 0.2362205!
        '
        'txt_有給休暇総合計
        '
        Me.txt_有給休暇総合計.Height = 0.1338583!
        Me.txt_有給休暇総合計.Left = 10.77165!
        Me.txt_有給休暇総合計.Name = "txt_有給休暇総合計"
        Me.txt_有給休暇総合計.OutputFormat = resources.GetString("txt_有給休暇総合計.OutputFormat")
        Me.txt_有給休暇総合計.ShrinkToFit = True
        Me.txt_有給休暇総合計.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
            "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_有給休暇総合計.Text = "99"
        Me.txt_有給休暇総合計.Top = 6.866034!
        Me.txt_有給休暇総合計.Width = 0.2755905!
        '
        'txt_1月有給残日数
        '
        Me.txt_1月有給残日数.DataField = "銀行1振込額"
        Me.txt_1月有給残日数.Height = 0.1338583!
        Me.txt_1月有給残日数.Left = 1.000227!
        Me.txt_1月有給残日数.Name = "txt_1月有給残日数"
        Me.txt_1月有給残日数.OutputFormat = resources.GetString("txt_1月有給残日数.OutputFormat")
        Me.txt_1月有給残日数.ShrinkToFit = True
        Me.txt_1月有給残日数.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
            "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_1月有給残日数.Text = "99"
        Me.txt_1月有給残日数.Top = 6.999892!
        Me.txt_1月有給残日数.Width = 0.5905512!
        '
        'txt_2月有給残日数
        '
        Me.txt_2月有給残日数.DataField = "銀行1振込額"
        Me.txt_2月有給残日数.Height = 0.1338583!
        Me.txt_2月有給残日数.Left = 1.63386!
        Me.txt_2月有給残日数.Name = "txt_2月有給残日数"
        Me.txt_2月有給残日数.OutputFormat = resources.GetString("txt_2月有給残日数.OutputFormat")
        Me.txt_2月有給残日数.ShrinkToFit = True
        Me.txt_2月有給残日数.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
            "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_2月有給残日数.Text = "99"
        Me.txt_2月有給残日数.Top = 6.999892!
        Me.txt_2月有給残日数.Width = 0.5905512!
        '
        'txt_3月有給残日数
        '
        Me.txt_3月有給残日数.DataField = "銀行1振込額"
        Me.txt_3月有給残日数.Height = 0.1338583!
        Me.txt_3月有給残日数.Left = 2.267718!
        Me.txt_3月有給残日数.Name = "txt_3月有給残日数"
        Me.txt_3月有給残日数.OutputFormat = resources.GetString("txt_3月有給残日数.OutputFormat")
        Me.txt_3月有給残日数.ShrinkToFit = True
        Me.txt_3月有給残日数.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
            "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_3月有給残日数.Text = "99"
        Me.txt_3月有給残日数.Top = 6.999892!
        Me.txt_3月有給残日数.Width = 0.5905512!
        '
        'txt_4月有給残日数
        '
        Me.txt_4月有給残日数.DataField = "銀行1振込額"
        Me.txt_4月有給残日数.Height = 0.1338583!
        Me.txt_4月有給残日数.Left = 2.901577!
        Me.txt_4月有給残日数.Name = "txt_4月有給残日数"
        Me.txt_4月有給残日数.OutputFormat = resources.GetString("txt_4月有給残日数.OutputFormat")
        Me.txt_4月有給残日数.ShrinkToFit = True
        Me.txt_4月有給残日数.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
            "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_4月有給残日数.Text = "99"
        Me.txt_4月有給残日数.Top = 6.999892!
        Me.txt_4月有給残日数.Width = 0.5905512!
        '
        'txt_5月有給残日数
        '
        Me.txt_5月有給残日数.DataField = "銀行1振込額"
        Me.txt_5月有給残日数.Height = 0.1338583!
        Me.txt_5月有給残日数.Left = 3.535435!
        Me.txt_5月有給残日数.Name = "txt_5月有給残日数"
        Me.txt_5月有給残日数.OutputFormat = resources.GetString("txt_5月有給残日数.OutputFormat")
        Me.txt_5月有給残日数.ShrinkToFit = True
        Me.txt_5月有給残日数.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
            "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_5月有給残日数.Text = "99"
        Me.txt_5月有給残日数.Top = 6.999892!
        Me.txt_5月有給残日数.Width = 0.5905512!
        '
        'txt_6月有給残日数
        '
        Me.txt_6月有給残日数.DataField = "銀行1振込額"
        Me.txt_6月有給残日数.Height = 0.1338583!
        Me.txt_6月有給残日数.Left = 4.169293!
        Me.txt_6月有給残日数.Name = "txt_6月有給残日数"
        Me.txt_6月有給残日数.OutputFormat = resources.GetString("txt_6月有給残日数.OutputFormat")
        Me.txt_6月有給残日数.ShrinkToFit = True
        Me.txt_6月有給残日数.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
            "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_6月有給残日数.Text = "99"
        Me.txt_6月有給残日数.Top = 6.999892!
        Me.txt_6月有給残日数.Width = 0.5905512!
        '
        'txt_7月有給残日数
        '
        Me.txt_7月有給残日数.DataField = "銀行1振込額"
        Me.txt_7月有給残日数.Height = 0.1338583!
        Me.txt_7月有給残日数.Left = 4.803151!
        Me.txt_7月有給残日数.Name = "txt_7月有給残日数"
        Me.txt_7月有給残日数.OutputFormat = resources.GetString("txt_7月有給残日数.OutputFormat")
        Me.txt_7月有給残日数.ShrinkToFit = True
        Me.txt_7月有給残日数.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
            "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_7月有給残日数.Text = "99"
        Me.txt_7月有給残日数.Top = 6.999892!
        Me.txt_7月有給残日数.Width = 0.5905512!
        '
        'txt_8月有給残日数
        '
        Me.txt_8月有給残日数.DataField = "銀行1振込額"
        Me.txt_8月有給残日数.Height = 0.1338583!
        Me.txt_8月有給残日数.Left = 5.437009!
        Me.txt_8月有給残日数.Name = "txt_8月有給残日数"
        Me.txt_8月有給残日数.OutputFormat = resources.GetString("txt_8月有給残日数.OutputFormat")
        Me.txt_8月有給残日数.ShrinkToFit = True
        Me.txt_8月有給残日数.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
            "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_8月有給残日数.Text = "99"
        Me.txt_8月有給残日数.Top = 6.999892!
        Me.txt_8月有給残日数.Width = 0.5905512!
        '
        'txt_9月有給残日数
        '
        Me.txt_9月有給残日数.DataField = "銀行1振込額"
        Me.txt_9月有給残日数.Height = 0.1338583!
        Me.txt_9月有給残日数.Left = 6.070868!
        Me.txt_9月有給残日数.Name = "txt_9月有給残日数"
        Me.txt_9月有給残日数.OutputFormat = resources.GetString("txt_9月有給残日数.OutputFormat")
        Me.txt_9月有給残日数.ShrinkToFit = True
        Me.txt_9月有給残日数.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
            "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_9月有給残日数.Text = "99"
        Me.txt_9月有給残日数.Top = 6.999892!
        Me.txt_9月有給残日数.Width = 0.5905512!
        '
        'txt_10月有給残日数
        '
        Me.txt_10月有給残日数.DataField = "銀行1振込額"
        Me.txt_10月有給残日数.Height = 0.1338583!
        Me.txt_10月有給残日数.Left = 6.704726!
        Me.txt_10月有給残日数.Name = "txt_10月有給残日数"
        Me.txt_10月有給残日数.OutputFormat = resources.GetString("txt_10月有給残日数.OutputFormat")
        Me.txt_10月有給残日数.ShrinkToFit = True
        Me.txt_10月有給残日数.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
            "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_10月有給残日数.Text = "99"
        Me.txt_10月有給残日数.Top = 6.999892!
        Me.txt_10月有給残日数.Width = 0.5905512!
        '
        'txt_11月有給残日数
        '
        Me.txt_11月有給残日数.DataField = "銀行1振込額"
        Me.txt_11月有給残日数.Height = 0.1338583!
        Me.txt_11月有給残日数.Left = 7.338584!
        Me.txt_11月有給残日数.Name = "txt_11月有給残日数"
        Me.txt_11月有給残日数.OutputFormat = resources.GetString("txt_11月有給残日数.OutputFormat")
        Me.txt_11月有給残日数.ShrinkToFit = True
        Me.txt_11月有給残日数.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
            "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_11月有給残日数.Text = "99"
        Me.txt_11月有給残日数.Top = 6.999892!
        Me.txt_11月有給残日数.Width = 0.5905512!
        '
        'txt_12月有給残日数
        '
        Me.txt_12月有給残日数.DataField = "銀行1振込額"
        Me.txt_12月有給残日数.Height = 0.1338583!
        Me.txt_12月有給残日数.Left = 7.972442!
        Me.txt_12月有給残日数.Name = "txt_12月有給残日数"
        Me.txt_12月有給残日数.OutputFormat = resources.GetString("txt_12月有給残日数.OutputFormat")
        Me.txt_12月有給残日数.ShrinkToFit = True
        Me.txt_12月有給残日数.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
            "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_12月有給残日数.Text = "99"
        Me.txt_12月有給残日数.Top = 6.999892!
        Me.txt_12月有給残日数.Width = 0.5905512!
        '
        'txt_賞与1有給残日数
        '
        Me.txt_賞与1有給残日数.DataField = "銀行1振込額"
        Me.txt_賞与1有給残日数.Height = 0.1338583!
        Me.txt_賞与1有給残日数.Left = 8.6063!
        Me.txt_賞与1有給残日数.Name = "txt_賞与1有給残日数"
        Me.txt_賞与1有給残日数.OutputFormat = resources.GetString("txt_賞与1有給残日数.OutputFormat")
        Me.txt_賞与1有給残日数.ShrinkToFit = True
        Me.txt_賞与1有給残日数.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
            "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与1有給残日数.Text = "99"
        Me.txt_賞与1有給残日数.Top = 6.999892!
        Me.txt_賞与1有給残日数.Width = 0.5866142!
        '
        'txt_賞与2有給残日数
        '
        Me.txt_賞与2有給残日数.DataField = "銀行1振込額"
        Me.txt_賞与2有給残日数.Height = 0.1338583!
        Me.txt_賞与2有給残日数.Left = 9.196852!
        Me.txt_賞与2有給残日数.Name = "txt_賞与2有給残日数"
        Me.txt_賞与2有給残日数.OutputFormat = resources.GetString("txt_賞与2有給残日数.OutputFormat")
        Me.txt_賞与2有給残日数.ShrinkToFit = True
        Me.txt_賞与2有給残日数.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
            "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与2有給残日数.Text = "99"
        Me.txt_賞与2有給残日数.Top = 6.999892!
        Me.txt_賞与2有給残日数.Width = 0.5866142!
        '
        'txt_賞与3有給残日数
        '
        Me.txt_賞与3有給残日数.DataField = "銀行1振込額"
        Me.txt_賞与3有給残日数.Height = 0.1338583!
        Me.txt_賞与3有給残日数.Left = 9.787403!
        Me.txt_賞与3有給残日数.Name = "txt_賞与3有給残日数"
        Me.txt_賞与3有給残日数.OutputFormat = resources.GetString("txt_賞与3有給残日数.OutputFormat")
        Me.txt_賞与3有給残日数.ShrinkToFit = True
        Me.txt_賞与3有給残日数.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
            "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与3有給残日数.Text = "99"
        Me.txt_賞与3有給残日数.Top = 6.999892!
        Me.txt_賞与3有給残日数.Width = 0.5866142!
        '
        'txt_有給残日数総合計
        '
        Me.txt_有給残日数総合計.Height = 0.1338583!
        Me.txt_有給残日数総合計.Left = 10.37795!
        Me.txt_有給残日数総合計.Name = "txt_有給残日数総合計"
        Me.txt_有給残日数総合計.OutputFormat = resources.GetString("txt_有給残日数総合計.OutputFormat")
        Me.txt_有給残日数総合計.ShrinkToFit = True
        Me.txt_有給残日数総合計.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
            "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_有給残日数総合計.Text = "99"
        Me.txt_有給残日数総合計.Top = 6.999892!
        Me.txt_有給残日数総合計.Width = 0.6692914!
        '
        'txt_1月遅刻早退
        '
        Me.txt_1月遅刻早退.DataField = "銀行1振込額"
        Me.txt_1月遅刻早退.Height = 0.1338583!
        Me.txt_1月遅刻早退.Left = 0.9912984!
        Me.txt_1月遅刻早退.Name = "txt_1月遅刻早退"
        Me.txt_1月遅刻早退.OutputFormat = resources.GetString("txt_1月遅刻早退.OutputFormat")
        Me.txt_1月遅刻早退.ShrinkToFit = True
        Me.txt_1月遅刻早退.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
            "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_1月遅刻早退.Text = "99"
        Me.txt_1月遅刻早退.Top = 7.267608!
        Me.txt_1月遅刻早退.Width = 0.5905512!
        '
        'txt_2月遅刻早退
        '
        Me.txt_2月遅刻早退.DataField = "銀行1振込額"
        Me.txt_2月遅刻早退.Height = 0.1338583!
        Me.txt_2月遅刻早退.Left = 1.63386!
        Me.txt_2月遅刻早退.Name = "txt_2月遅刻早退"
        Me.txt_2月遅刻早退.OutputFormat = resources.GetString("txt_2月遅刻早退.OutputFormat")
        Me.txt_2月遅刻早退.ShrinkToFit = True
        Me.txt_2月遅刻早退.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
            "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_2月遅刻早退.Text = "99"
        Me.txt_2月遅刻早退.Top = 7.267608!
        Me.txt_2月遅刻早退.Width = 0.5905512!
        '
        'txt_3月遅刻早退
        '
        Me.txt_3月遅刻早退.DataField = "銀行1振込額"
        Me.txt_3月遅刻早退.Height = 0.1338583!
        Me.txt_3月遅刻早退.Left = 2.267718!
        Me.txt_3月遅刻早退.Name = "txt_3月遅刻早退"
        Me.txt_3月遅刻早退.OutputFormat = resources.GetString("txt_3月遅刻早退.OutputFormat")
        Me.txt_3月遅刻早退.ShrinkToFit = True
        Me.txt_3月遅刻早退.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
            "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_3月遅刻早退.Text = "99"
        Me.txt_3月遅刻早退.Top = 7.267608!
        Me.txt_3月遅刻早退.Width = 0.5905512!
        '
        'txt_4月遅刻早退
        '
        Me.txt_4月遅刻早退.DataField = "銀行1振込額"
        Me.txt_4月遅刻早退.Height = 0.1338583!
        Me.txt_4月遅刻早退.Left = 2.901577!
        Me.txt_4月遅刻早退.Name = "txt_4月遅刻早退"
        Me.txt_4月遅刻早退.OutputFormat = resources.GetString("txt_4月遅刻早退.OutputFormat")
        Me.txt_4月遅刻早退.ShrinkToFit = True
        Me.txt_4月遅刻早退.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
            "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_4月遅刻早退.Text = "99"
        Me.txt_4月遅刻早退.Top = 7.267608!
        Me.txt_4月遅刻早退.Width = 0.5905512!
        '
        'txt_5月遅刻早退
        '
        Me.txt_5月遅刻早退.DataField = "銀行1振込額"
        Me.txt_5月遅刻早退.Height = 0.1338583!
        Me.txt_5月遅刻早退.Left = 3.535435!
        Me.txt_5月遅刻早退.Name = "txt_5月遅刻早退"
        Me.txt_5月遅刻早退.OutputFormat = resources.GetString("txt_5月遅刻早退.OutputFormat")
        Me.txt_5月遅刻早退.ShrinkToFit = True
        Me.txt_5月遅刻早退.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
            "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_5月遅刻早退.Text = "99"
        Me.txt_5月遅刻早退.Top = 7.267608!
        Me.txt_5月遅刻早退.Width = 0.5905512!
        '
        'txt_6月遅刻早退
        '
        Me.txt_6月遅刻早退.DataField = "銀行1振込額"
        Me.txt_6月遅刻早退.Height = 0.1338583!
        Me.txt_6月遅刻早退.Left = 4.169293!
        Me.txt_6月遅刻早退.Name = "txt_6月遅刻早退"
        Me.txt_6月遅刻早退.OutputFormat = resources.GetString("txt_6月遅刻早退.OutputFormat")
        Me.txt_6月遅刻早退.ShrinkToFit = True
        Me.txt_6月遅刻早退.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
            "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_6月遅刻早退.Text = "99"
        Me.txt_6月遅刻早退.Top = 7.267608!
        Me.txt_6月遅刻早退.Width = 0.5905512!
        '
        'txt_7月遅刻早退
        '
        Me.txt_7月遅刻早退.DataField = "銀行1振込額"
        Me.txt_7月遅刻早退.Height = 0.1338583!
        Me.txt_7月遅刻早退.Left = 4.803151!
        Me.txt_7月遅刻早退.Name = "txt_7月遅刻早退"
        Me.txt_7月遅刻早退.OutputFormat = resources.GetString("txt_7月遅刻早退.OutputFormat")
        Me.txt_7月遅刻早退.ShrinkToFit = True
        Me.txt_7月遅刻早退.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
            "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_7月遅刻早退.Text = "99"
        Me.txt_7月遅刻早退.Top = 7.267608!
        Me.txt_7月遅刻早退.Width = 0.5905512!
        '
        'txt_8月遅刻早退
        '
        Me.txt_8月遅刻早退.DataField = "銀行1振込額"
        Me.txt_8月遅刻早退.Height = 0.1338583!
        Me.txt_8月遅刻早退.Left = 5.437009!
        Me.txt_8月遅刻早退.Name = "txt_8月遅刻早退"
        Me.txt_8月遅刻早退.OutputFormat = resources.GetString("txt_8月遅刻早退.OutputFormat")
        Me.txt_8月遅刻早退.ShrinkToFit = True
        Me.txt_8月遅刻早退.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
            "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_8月遅刻早退.Text = "99"
        Me.txt_8月遅刻早退.Top = 7.267608!
        Me.txt_8月遅刻早退.Width = 0.5905512!
        '
        'txt_9月遅刻早退
        '
        Me.txt_9月遅刻早退.DataField = "銀行1振込額"
        Me.txt_9月遅刻早退.Height = 0.1338583!
        Me.txt_9月遅刻早退.Left = 6.070868!
        Me.txt_9月遅刻早退.Name = "txt_9月遅刻早退"
        Me.txt_9月遅刻早退.OutputFormat = resources.GetString("txt_9月遅刻早退.OutputFormat")
        Me.txt_9月遅刻早退.ShrinkToFit = True
        Me.txt_9月遅刻早退.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
            "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_9月遅刻早退.Text = "99"
        Me.txt_9月遅刻早退.Top = 7.267608!
        Me.txt_9月遅刻早退.Width = 0.5905512!
        '
        'txt_10月遅刻早退
        '
        Me.txt_10月遅刻早退.DataField = "銀行1振込額"
        Me.txt_10月遅刻早退.Height = 0.1338583!
        Me.txt_10月遅刻早退.Left = 6.704726!
        Me.txt_10月遅刻早退.Name = "txt_10月遅刻早退"
        Me.txt_10月遅刻早退.OutputFormat = resources.GetString("txt_10月遅刻早退.OutputFormat")
        Me.txt_10月遅刻早退.ShrinkToFit = True
        Me.txt_10月遅刻早退.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
            "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_10月遅刻早退.Text = "99"
        Me.txt_10月遅刻早退.Top = 7.267608!
        Me.txt_10月遅刻早退.Width = 0.5905512!
        '
        'txt_11月遅刻早退
        '
        Me.txt_11月遅刻早退.DataField = "銀行1振込額"
        Me.txt_11月遅刻早退.Height = 0.1338583!
        Me.txt_11月遅刻早退.Left = 7.338584!
        Me.txt_11月遅刻早退.Name = "txt_11月遅刻早退"
        Me.txt_11月遅刻早退.OutputFormat = resources.GetString("txt_11月遅刻早退.OutputFormat")
        Me.txt_11月遅刻早退.ShrinkToFit = True
        Me.txt_11月遅刻早退.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
            "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_11月遅刻早退.Text = "99"
        Me.txt_11月遅刻早退.Top = 7.267608!
        Me.txt_11月遅刻早退.Width = 0.5905512!
        '
        'txt_12月遅刻早退
        '
        Me.txt_12月遅刻早退.DataField = "銀行1振込額"
        Me.txt_12月遅刻早退.Height = 0.1338583!
        Me.txt_12月遅刻早退.Left = 7.972442!
        Me.txt_12月遅刻早退.Name = "txt_12月遅刻早退"
        Me.txt_12月遅刻早退.OutputFormat = resources.GetString("txt_12月遅刻早退.OutputFormat")
        Me.txt_12月遅刻早退.ShrinkToFit = True
        Me.txt_12月遅刻早退.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
            "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_12月遅刻早退.Text = "99"
        Me.txt_12月遅刻早退.Top = 7.267608!
        Me.txt_12月遅刻早退.Width = 0.5905512!
        '
        'txt_賞与1遅刻早退
        '
        Me.txt_賞与1遅刻早退.DataField = "銀行1振込額"
        Me.txt_賞与1遅刻早退.Height = 0.1338583!
        Me.txt_賞与1遅刻早退.Left = 8.6063!
        Me.txt_賞与1遅刻早退.Name = "txt_賞与1遅刻早退"
        Me.txt_賞与1遅刻早退.OutputFormat = resources.GetString("txt_賞与1遅刻早退.OutputFormat")
        Me.txt_賞与1遅刻早退.ShrinkToFit = True
        Me.txt_賞与1遅刻早退.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
            "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与1遅刻早退.Text = "99"
        Me.txt_賞与1遅刻早退.Top = 7.267608!
        Me.txt_賞与1遅刻早退.Width = 0.5866142!
        '
        'txt_賞与2遅刻早退
        '
        Me.txt_賞与2遅刻早退.DataField = "銀行1振込額"
        Me.txt_賞与2遅刻早退.Height = 0.1338583!
        Me.txt_賞与2遅刻早退.Left = 9.196852!
        Me.txt_賞与2遅刻早退.Name = "txt_賞与2遅刻早退"
        Me.txt_賞与2遅刻早退.OutputFormat = resources.GetString("txt_賞与2遅刻早退.OutputFormat")
        Me.txt_賞与2遅刻早退.ShrinkToFit = True
        Me.txt_賞与2遅刻早退.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
            "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与2遅刻早退.Text = "99"
        Me.txt_賞与2遅刻早退.Top = 7.267608!
        Me.txt_賞与2遅刻早退.Width = 0.5866142!
        '
        'txt_賞与3遅刻早退
        '
        Me.txt_賞与3遅刻早退.DataField = "銀行1振込額"
        Me.txt_賞与3遅刻早退.Height = 0.1338583!
        Me.txt_賞与3遅刻早退.Left = 9.787403!
        Me.txt_賞与3遅刻早退.Name = "txt_賞与3遅刻早退"
        Me.txt_賞与3遅刻早退.OutputFormat = resources.GetString("txt_賞与3遅刻早退.OutputFormat")
        Me.txt_賞与3遅刻早退.ShrinkToFit = True
        Me.txt_賞与3遅刻早退.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
            "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与3遅刻早退.Text = "99"
        Me.txt_賞与3遅刻早退.Top = 7.267608!
        Me.txt_賞与3遅刻早退.Width = 0.5866142!
        '
        'txt_遅刻早退総合計
        '
        Me.txt_遅刻早退総合計.Height = 0.1338583!
        Me.txt_遅刻早退総合計.Left = 10.37795!
        Me.txt_遅刻早退総合計.Name = "txt_遅刻早退総合計"
        Me.txt_遅刻早退総合計.OutputFormat = resources.GetString("txt_遅刻早退総合計.OutputFormat")
        Me.txt_遅刻早退総合計.ShrinkToFit = True
        Me.txt_遅刻早退総合計.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
            "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_遅刻早退総合計.Text = "99"
        Me.txt_遅刻早退総合計.Top = 7.267608!
        Me.txt_遅刻早退総合計.Width = 0.6692914!
        '
        'txt_1月時間外時間
        '
        Me.txt_1月時間外時間.DataField = "銀行1振込額"
        Me.txt_1月時間外時間.Height = 0.1338583!
        Me.txt_1月時間外時間.Left = 0.9912984!
        Me.txt_1月時間外時間.Name = "txt_1月時間外時間"
        Me.txt_1月時間外時間.OutputFormat = resources.GetString("txt_1月時間外時間.OutputFormat")
        Me.txt_1月時間外時間.ShrinkToFit = True
        Me.txt_1月時間外時間.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
            "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_1月時間外時間.Text = "99"
        Me.txt_1月時間外時間.Top = 7.401466!
        Me.txt_1月時間外時間.Width = 0.5905512!
        '
        'txt_2月時間外時間
        '
        Me.txt_2月時間外時間.DataField = "銀行1振込額"
        Me.txt_2月時間外時間.Height = 0.1338583!
        Me.txt_2月時間外時間.Left = 1.63386!
        Me.txt_2月時間外時間.Name = "txt_2月時間外時間"
        Me.txt_2月時間外時間.OutputFormat = resources.GetString("txt_2月時間外時間.OutputFormat")
        Me.txt_2月時間外時間.ShrinkToFit = True
        Me.txt_2月時間外時間.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
            "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_2月時間外時間.Text = "99"
        Me.txt_2月時間外時間.Top = 7.401466!
        Me.txt_2月時間外時間.Width = 0.5905512!
        '
        'txt_3月時間外時間
        '
        Me.txt_3月時間外時間.DataField = "銀行1振込額"
        Me.txt_3月時間外時間.Height = 0.1338583!
        Me.txt_3月時間外時間.Left = 2.267718!
        Me.txt_3月時間外時間.Name = "txt_3月時間外時間"
        Me.txt_3月時間外時間.OutputFormat = resources.GetString("txt_3月時間外時間.OutputFormat")
        Me.txt_3月時間外時間.ShrinkToFit = True
        Me.txt_3月時間外時間.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
            "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_3月時間外時間.Text = "99"
        Me.txt_3月時間外時間.Top = 7.401466!
        Me.txt_3月時間外時間.Width = 0.5905512!
        '
        'txt_4月時間外時間
        '
        Me.txt_4月時間外時間.DataField = "銀行1振込額"
        Me.txt_4月時間外時間.Height = 0.1338583!
        Me.txt_4月時間外時間.Left = 2.901577!
        Me.txt_4月時間外時間.Name = "txt_4月時間外時間"
        Me.txt_4月時間外時間.OutputFormat = resources.GetString("txt_4月時間外時間.OutputFormat")
        Me.txt_4月時間外時間.ShrinkToFit = True
        Me.txt_4月時間外時間.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
            "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_4月時間外時間.Text = "99"
        Me.txt_4月時間外時間.Top = 7.401466!
        Me.txt_4月時間外時間.Width = 0.5905512!
        '
        'txt_5月時間外時間
        '
        Me.txt_5月時間外時間.DataField = "銀行1振込額"
        Me.txt_5月時間外時間.Height = 0.1338583!
        Me.txt_5月時間外時間.Left = 3.535435!
        Me.txt_5月時間外時間.Name = "txt_5月時間外時間"
        Me.txt_5月時間外時間.OutputFormat = resources.GetString("txt_5月時間外時間.OutputFormat")
        Me.txt_5月時間外時間.ShrinkToFit = True
        Me.txt_5月時間外時間.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
            "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_5月時間外時間.Text = "99"
        Me.txt_5月時間外時間.Top = 7.401466!
        Me.txt_5月時間外時間.Width = 0.5905512!
        '
        'txt_6月時間外時間
        '
        Me.txt_6月時間外時間.DataField = "銀行1振込額"
        Me.txt_6月時間外時間.Height = 0.1338583!
        Me.txt_6月時間外時間.Left = 4.169293!
        Me.txt_6月時間外時間.Name = "txt_6月時間外時間"
        Me.txt_6月時間外時間.OutputFormat = resources.GetString("txt_6月時間外時間.OutputFormat")
        Me.txt_6月時間外時間.ShrinkToFit = True
        Me.txt_6月時間外時間.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
            "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_6月時間外時間.Text = "99"
        Me.txt_6月時間外時間.Top = 7.401466!
        Me.txt_6月時間外時間.Width = 0.5905512!
        '
        'txt_7月時間外時間
        '
        Me.txt_7月時間外時間.DataField = "銀行1振込額"
        Me.txt_7月時間外時間.Height = 0.1338583!
        Me.txt_7月時間外時間.Left = 4.803151!
        Me.txt_7月時間外時間.Name = "txt_7月時間外時間"
        Me.txt_7月時間外時間.OutputFormat = resources.GetString("txt_7月時間外時間.OutputFormat")
        Me.txt_7月時間外時間.ShrinkToFit = True
        Me.txt_7月時間外時間.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
            "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_7月時間外時間.Text = "99"
        Me.txt_7月時間外時間.Top = 7.401466!
        Me.txt_7月時間外時間.Width = 0.5905512!
        '
        'txt_8月時間外時間
        '
        Me.txt_8月時間外時間.DataField = "銀行1振込額"
        Me.txt_8月時間外時間.Height = 0.1338583!
        Me.txt_8月時間外時間.Left = 5.437009!
        Me.txt_8月時間外時間.Name = "txt_8月時間外時間"
        Me.txt_8月時間外時間.OutputFormat = resources.GetString("txt_8月時間外時間.OutputFormat")
        Me.txt_8月時間外時間.ShrinkToFit = True
        Me.txt_8月時間外時間.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
            "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_8月時間外時間.Text = "99"
        Me.txt_8月時間外時間.Top = 7.401466!
        Me.txt_8月時間外時間.Width = 0.5905512!
        '
        'txt_9月時間外時間
        '
        Me.txt_9月時間外時間.DataField = "銀行1振込額"
        Me.txt_9月時間外時間.Height = 0.1338583!
        Me.txt_9月時間外時間.Left = 6.070868!
        Me.txt_9月時間外時間.Name = "txt_9月時間外時間"
        Me.txt_9月時間外時間.OutputFormat = resources.GetString("txt_9月時間外時間.OutputFormat")
        Me.txt_9月時間外時間.ShrinkToFit = True
        Me.txt_9月時間外時間.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
            "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_9月時間外時間.Text = "99"
        Me.txt_9月時間外時間.Top = 7.401466!
        Me.txt_9月時間外時間.Width = 0.5905512!
        '
        'txt_10月時間外時間
        '
        Me.txt_10月時間外時間.DataField = "銀行1振込額"
        Me.txt_10月時間外時間.Height = 0.1338583!
        Me.txt_10月時間外時間.Left = 6.704726!
        Me.txt_10月時間外時間.Name = "txt_10月時間外時間"
        Me.txt_10月時間外時間.OutputFormat = resources.GetString("txt_10月時間外時間.OutputFormat")
        Me.txt_10月時間外時間.ShrinkToFit = True
        Me.txt_10月時間外時間.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
            "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_10月時間外時間.Text = "99"
        Me.txt_10月時間外時間.Top = 7.401466!
        Me.txt_10月時間外時間.Width = 0.5905512!
        '
        'txt_11月時間外時間
        '
        Me.txt_11月時間外時間.DataField = "銀行1振込額"
        Me.txt_11月時間外時間.Height = 0.1338583!
        Me.txt_11月時間外時間.Left = 7.338584!
        Me.txt_11月時間外時間.Name = "txt_11月時間外時間"
        Me.txt_11月時間外時間.OutputFormat = resources.GetString("txt_11月時間外時間.OutputFormat")
        Me.txt_11月時間外時間.ShrinkToFit = True
        Me.txt_11月時間外時間.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
            "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_11月時間外時間.Text = "99"
        Me.txt_11月時間外時間.Top = 7.401466!
        Me.txt_11月時間外時間.Width = 0.5905512!
        '
        'txt_12月時間外時間
        '
        Me.txt_12月時間外時間.DataField = "銀行1振込額"
        Me.txt_12月時間外時間.Height = 0.1338583!
        Me.txt_12月時間外時間.Left = 7.972442!
        Me.txt_12月時間外時間.Name = "txt_12月時間外時間"
        Me.txt_12月時間外時間.OutputFormat = resources.GetString("txt_12月時間外時間.OutputFormat")
        Me.txt_12月時間外時間.ShrinkToFit = True
        Me.txt_12月時間外時間.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
            "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_12月時間外時間.Text = "99"
        Me.txt_12月時間外時間.Top = 7.401466!
        Me.txt_12月時間外時間.Width = 0.5905512!
        '
        'txt_賞与1時間外時間
        '
        Me.txt_賞与1時間外時間.DataField = "銀行1振込額"
        Me.txt_賞与1時間外時間.Height = 0.1338583!
        Me.txt_賞与1時間外時間.Left = 8.6063!
        Me.txt_賞与1時間外時間.Name = "txt_賞与1時間外時間"
        Me.txt_賞与1時間外時間.OutputFormat = resources.GetString("txt_賞与1時間外時間.OutputFormat")
        Me.txt_賞与1時間外時間.ShrinkToFit = True
        Me.txt_賞与1時間外時間.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
            "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与1時間外時間.Text = "99"
        Me.txt_賞与1時間外時間.Top = 7.401466!
        Me.txt_賞与1時間外時間.Width = 0.5866142!
        '
        'txt_賞与2時間外時間
        '
        Me.txt_賞与2時間外時間.DataField = "銀行1振込額"
        Me.txt_賞与2時間外時間.Height = 0.1338583!
        Me.txt_賞与2時間外時間.Left = 9.196852!
        Me.txt_賞与2時間外時間.Name = "txt_賞与2時間外時間"
        Me.txt_賞与2時間外時間.OutputFormat = resources.GetString("txt_賞与2時間外時間.OutputFormat")
        Me.txt_賞与2時間外時間.ShrinkToFit = True
        Me.txt_賞与2時間外時間.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
            "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与2時間外時間.Text = "99"
        Me.txt_賞与2時間外時間.Top = 7.401466!
        Me.txt_賞与2時間外時間.Width = 0.5866142!
        '
        'txt_賞与3時間外時間
        '
        Me.txt_賞与3時間外時間.DataField = "銀行1振込額"
        Me.txt_賞与3時間外時間.Height = 0.1338583!
        Me.txt_賞与3時間外時間.Left = 9.787403!
        Me.txt_賞与3時間外時間.Name = "txt_賞与3時間外時間"
        Me.txt_賞与3時間外時間.OutputFormat = resources.GetString("txt_賞与3時間外時間.OutputFormat")
        Me.txt_賞与3時間外時間.ShrinkToFit = True
        Me.txt_賞与3時間外時間.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
            "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与3時間外時間.Text = "99"
        Me.txt_賞与3時間外時間.Top = 7.401466!
        Me.txt_賞与3時間外時間.Width = 0.5866142!
        '
        'txt_時間外時間総合計
        '
        Me.txt_時間外時間総合計.Height = 0.1338583!
        Me.txt_時間外時間総合計.Left = 10.37795!
        Me.txt_時間外時間総合計.Name = "txt_時間外時間総合計"
        Me.txt_時間外時間総合計.OutputFormat = resources.GetString("txt_時間外時間総合計.OutputFormat")
        Me.txt_時間外時間総合計.ShrinkToFit = True
        Me.txt_時間外時間総合計.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
            "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_時間外時間総合計.Text = "99"
    End Sub

End Class
