Partial Public Class rptSLY0550_賃金台帳印刷
    Inherits GrapeCity.ActiveReports.SectionReport

    Private Sub InitializeComponentPart20()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptSLY0550_賃金台帳印刷))
        Me.txt_6月年調還付.DataField = "年調還付"
        Me.txt_6月年調還付.Height = 0.1338583!
        Me.txt_6月年調還付.Left = 4.169293!
        Me.txt_6月年調還付.Name = "txt_6月年調還付"
        Me.txt_6月年調還付.OutputFormat = resources.GetString("txt_6月年調還付.OutputFormat")
        Me.txt_6月年調還付.ShrinkToFit = True
        Me.txt_6月年調還付.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
            "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_6月年調還付.Text = "99"
        Me.txt_6月年調還付.Top = 6.196743!
        Me.txt_6月年調還付.Width = 0.5905512!
        '
        'txt_7月年調還付
        '
        Me.txt_7月年調還付.DataField = "年調還付"
        Me.txt_7月年調還付.Height = 0.1338583!
        Me.txt_7月年調還付.Left = 4.803151!
        Me.txt_7月年調還付.Name = "txt_7月年調還付"
        Me.txt_7月年調還付.OutputFormat = resources.GetString("txt_7月年調還付.OutputFormat")
        Me.txt_7月年調還付.ShrinkToFit = True
        Me.txt_7月年調還付.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
            "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_7月年調還付.Text = "99"
        Me.txt_7月年調還付.Top = 6.196743!
        Me.txt_7月年調還付.Width = 0.5905512!
        '
        'txt_8月年調還付
        '
        Me.txt_8月年調還付.DataField = "年調還付"
        Me.txt_8月年調還付.Height = 0.1338583!
        Me.txt_8月年調還付.Left = 5.437009!
        Me.txt_8月年調還付.Name = "txt_8月年調還付"
        Me.txt_8月年調還付.OutputFormat = resources.GetString("txt_8月年調還付.OutputFormat")
        Me.txt_8月年調還付.ShrinkToFit = True
        Me.txt_8月年調還付.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
            "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_8月年調還付.Text = "99"
        Me.txt_8月年調還付.Top = 6.196743!
        Me.txt_8月年調還付.Width = 0.5905512!
        '
        'txt_9月年調還付
        '
        Me.txt_9月年調還付.DataField = "年調還付"
        Me.txt_9月年調還付.Height = 0.1338583!
        Me.txt_9月年調還付.Left = 6.070868!
        Me.txt_9月年調還付.Name = "txt_9月年調還付"
        Me.txt_9月年調還付.OutputFormat = resources.GetString("txt_9月年調還付.OutputFormat")
        Me.txt_9月年調還付.ShrinkToFit = True
        Me.txt_9月年調還付.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
            "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_9月年調還付.Text = "99"
        Me.txt_9月年調還付.Top = 6.196743!
        Me.txt_9月年調還付.Width = 0.5905512!
        '
        'txt_10月年調還付
        '
        Me.txt_10月年調還付.DataField = "年調還付"
        Me.txt_10月年調還付.Height = 0.1338583!
        Me.txt_10月年調還付.Left = 6.704726!
        Me.txt_10月年調還付.Name = "txt_10月年調還付"
        Me.txt_10月年調還付.OutputFormat = resources.GetString("txt_10月年調還付.OutputFormat")
        Me.txt_10月年調還付.ShrinkToFit = True
        Me.txt_10月年調還付.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
            "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_10月年調還付.Text = "99"
        Me.txt_10月年調還付.Top = 6.196743!
        Me.txt_10月年調還付.Width = 0.5905512!
        '
        'txt_11月年調還付
        '
        Me.txt_11月年調還付.DataField = "年調還付"
        Me.txt_11月年調還付.Height = 0.1338583!
        Me.txt_11月年調還付.Left = 7.338584!
        Me.txt_11月年調還付.Name = "txt_11月年調還付"
        Me.txt_11月年調還付.OutputFormat = resources.GetString("txt_11月年調還付.OutputFormat")
        Me.txt_11月年調還付.ShrinkToFit = True
        Me.txt_11月年調還付.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
            "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_11月年調還付.Text = "99"
        Me.txt_11月年調還付.Top = 6.196743!
        Me.txt_11月年調還付.Width = 0.5905512!
        '
        'txt_12月年調還付
        '
        Me.txt_12月年調還付.DataField = "年調還付"
        Me.txt_12月年調還付.Height = 0.1338583!
        Me.txt_12月年調還付.Left = 7.972442!
        Me.txt_12月年調還付.Name = "txt_12月年調還付"
        Me.txt_12月年調還付.OutputFormat = resources.GetString("txt_12月年調還付.OutputFormat")
        Me.txt_12月年調還付.ShrinkToFit = True
        Me.txt_12月年調還付.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
            "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_12月年調還付.Text = "99"
        Me.txt_12月年調還付.Top = 6.196743!
        Me.txt_12月年調還付.Width = 0.5905512!
        '
        'txt_賞与1年調還付
        '
        Me.txt_賞与1年調還付.DataField = "年調還付"
        Me.txt_賞与1年調還付.Height = 0.1338583!
        Me.txt_賞与1年調還付.Left = 8.6063!
        Me.txt_賞与1年調還付.Name = "txt_賞与1年調還付"
        Me.txt_賞与1年調還付.OutputFormat = resources.GetString("txt_賞与1年調還付.OutputFormat")
        Me.txt_賞与1年調還付.ShrinkToFit = True
        Me.txt_賞与1年調還付.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
            "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与1年調還付.Text = "99"
        Me.txt_賞与1年調還付.Top = 6.196743!
        Me.txt_賞与1年調還付.Width = 0.5866142!
        '
        'txt_賞与2年調還付
        '
        Me.txt_賞与2年調還付.DataField = "年調還付"
        Me.txt_賞与2年調還付.Height = 0.1338583!
        Me.txt_賞与2年調還付.Left = 9.196852!
        Me.txt_賞与2年調還付.Name = "txt_賞与2年調還付"
        Me.txt_賞与2年調還付.OutputFormat = resources.GetString("txt_賞与2年調還付.OutputFormat")
        Me.txt_賞与2年調還付.ShrinkToFit = True
        Me.txt_賞与2年調還付.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
            "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与2年調還付.Text = "99"
        Me.txt_賞与2年調還付.Top = 6.196743!
        Me.txt_賞与2年調還付.Width = 0.5866142!
        '
        'txt_賞与3年調還付
        '
        Me.txt_賞与3年調還付.DataField = "年調還付"
        Me.txt_賞与3年調還付.Height = 0.1338583!
        Me.txt_賞与3年調還付.Left = 9.787403!
        Me.txt_賞与3年調還付.Name = "txt_賞与3年調還付"
        Me.txt_賞与3年調還付.OutputFormat = resources.GetString("txt_賞与3年調還付.OutputFormat")
        Me.txt_賞与3年調還付.ShrinkToFit = True
        Me.txt_賞与3年調還付.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
            "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与3年調還付.Text = "99"
        Me.txt_賞与3年調還付.Top = 6.196743!
        Me.txt_賞与3年調還付.Width = 0.5866142!
        '
        'txt_合計年調還付
        '
        Me.txt_合計年調還付.Height = 0.1338583!
        Me.txt_合計年調還付.Left = 10.37795!
        Me.txt_合計年調還付.Name = "txt_合計年調還付"
        Me.txt_合計年調還付.OutputFormat = resources.GetString("txt_合計年調還付.OutputFormat")
        Me.txt_合計年調還付.ShrinkToFit = True
        Me.txt_合計年調還付.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
            "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_合計年調還付.Text = "99"
        Me.txt_合計年調還付.Top = 6.196743!
        Me.txt_合計年調還付.Width = 0.6692914!
        '
        'txt_2月年調徴収
        '
        Me.txt_2月年調徴収.DataField = "年調徴収"
        Me.txt_2月年調徴収.Height = 0.1338583!
        Me.txt_2月年調徴収.Left = 1.63386!
        Me.txt_2月年調徴収.Name = "txt_2月年調徴収"
        Me.txt_2月年調徴収.OutputFormat = resources.GetString("txt_2月年調徴収.OutputFormat")
        Me.txt_2月年調徴収.ShrinkToFit = True
        Me.txt_2月年調徴収.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
            "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_2月年調徴収.Text = "99"
        Me.txt_2月年調徴収.Top = 6.330601!
        Me.txt_2月年調徴収.Width = 0.5905512!
        '
        'txt_3月年調徴収
        '
        Me.txt_3月年調徴収.DataField = "年調徴収"
        Me.txt_3月年調徴収.Height = 0.1338583!
        Me.txt_3月年調徴収.Left = 2.267718!
        Me.txt_3月年調徴収.Name = "txt_3月年調徴収"
        Me.txt_3月年調徴収.OutputFormat = resources.GetString("txt_3月年調徴収.OutputFormat")
        Me.txt_3月年調徴収.ShrinkToFit = True
        Me.txt_3月年調徴収.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
            "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_3月年調徴収.Text = "99"
        Me.txt_3月年調徴収.Top = 6.330601!
        Me.txt_3月年調徴収.Width = 0.5905512!
        '
        'txt_4月年調徴収
        '
        Me.txt_4月年調徴収.DataField = "控除合計額"
        Me.txt_4月年調徴収.Height = 0.1338583!
        Me.txt_4月年調徴収.Left = 2.901577!
        Me.txt_4月年調徴収.Name = "txt_4月年調徴収"
        Me.txt_4月年調徴収.OutputFormat = resources.GetString("txt_4月年調徴収.OutputFormat")
        Me.txt_4月年調徴収.ShrinkToFit = True
        Me.txt_4月年調徴収.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
            "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_4月年調徴収.Text = "99"
        Me.txt_4月年調徴収.Top = 6.330601!
        Me.txt_4月年調徴収.Width = 0.5905512!
        '
        'txt_5月年調徴収
        '
        Me.txt_5月年調徴収.DataField = "控除合計額"
        Me.txt_5月年調徴収.Height = 0.1338583!
        Me.txt_5月年調徴収.Left = 3.535435!
        Me.txt_5月年調徴収.Name = "txt_5月年調徴収"
        Me.txt_5月年調徴収.OutputFormat = resources.GetString("txt_5月年調徴収.OutputFormat")
        Me.txt_5月年調徴収.ShrinkToFit = True
        Me.txt_5月年調徴収.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
            "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_5月年調徴収.Text = "99"
        Me.txt_5月年調徴収.Top = 6.330601!
        Me.txt_5月年調徴収.Width = 0.5905512!
        '
        'txt_6月年調徴収
        '
        Me.txt_6月年調徴収.DataField = "控除合計額"
        Me.txt_6月年調徴収.Height = 0.1338583!
        Me.txt_6月年調徴収.Left = 4.169293!
        Me.txt_6月年調徴収.Name = "txt_6月年調徴収"
        Me.txt_6月年調徴収.OutputFormat = resources.GetString("txt_6月年調徴収.OutputFormat")
        Me.txt_6月年調徴収.ShrinkToFit = True
        Me.txt_6月年調徴収.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
            "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_6月年調徴収.Text = "99"
        Me.txt_6月年調徴収.Top = 6.330601!
        Me.txt_6月年調徴収.Width = 0.5905512!
        '
        'txt_7月年調徴収
        '
        Me.txt_7月年調徴収.DataField = "控除合計額"
        Me.txt_7月年調徴収.Height = 0.1338583!
        Me.txt_7月年調徴収.Left = 4.803151!
        Me.txt_7月年調徴収.Name = "txt_7月年調徴収"
        Me.txt_7月年調徴収.OutputFormat = resources.GetString("txt_7月年調徴収.OutputFormat")
        Me.txt_7月年調徴収.ShrinkToFit = True
        Me.txt_7月年調徴収.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
            "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_7月年調徴収.Text = "99"
        Me.txt_7月年調徴収.Top = 6.330601!
        Me.txt_7月年調徴収.Width = 0.5905512!
        '
        'txt_8月年調徴収
        '
        Me.txt_8月年調徴収.DataField = "控除合計額"
        Me.txt_8月年調徴収.Height = 0.1338583!
        Me.txt_8月年調徴収.Left = 5.437009!
        Me.txt_8月年調徴収.Name = "txt_8月年調徴収"
        Me.txt_8月年調徴収.OutputFormat = resources.GetString("txt_8月年調徴収.OutputFormat")
        Me.txt_8月年調徴収.ShrinkToFit = True
        Me.txt_8月年調徴収.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
            "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_8月年調徴収.Text = "99"
        Me.txt_8月年調徴収.Top = 6.330601!
        Me.txt_8月年調徴収.Width = 0.5905512!
        '
        'txt_9月年調徴収
        '
        Me.txt_9月年調徴収.DataField = "控除合計額"
        Me.txt_9月年調徴収.Height = 0.1338583!
        Me.txt_9月年調徴収.Left = 6.070868!
        Me.txt_9月年調徴収.Name = "txt_9月年調徴収"
        Me.txt_9月年調徴収.OutputFormat = resources.GetString("txt_9月年調徴収.OutputFormat")
        Me.txt_9月年調徴収.ShrinkToFit = True
        Me.txt_9月年調徴収.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
            "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_9月年調徴収.Text = "99"
        Me.txt_9月年調徴収.Top = 6.330601!
        Me.txt_9月年調徴収.Width = 0.5905512!
        '
        'txt_10月年調徴収
        '
        Me.txt_10月年調徴収.DataField = "控除合計額"
        Me.txt_10月年調徴収.Height = 0.1338583!
        Me.txt_10月年調徴収.Left = 6.704726!
        Me.txt_10月年調徴収.Name = "txt_10月年調徴収"
        Me.txt_10月年調徴収.OutputFormat = resources.GetString("txt_10月年調徴収.OutputFormat")
        Me.txt_10月年調徴収.ShrinkToFit = True
        Me.txt_10月年調徴収.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
            "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_10月年調徴収.Text = "99"
        Me.txt_10月年調徴収.Top = 6.330601!
        Me.txt_10月年調徴収.Width = 0.5905512!
        '
        'txt_11月年調徴収
        '
        Me.txt_11月年調徴収.DataField = "控除合計額"
        Me.txt_11月年調徴収.Height = 0.1338583!
        Me.txt_11月年調徴収.Left = 7.338584!
        Me.txt_11月年調徴収.Name = "txt_11月年調徴収"
        Me.txt_11月年調徴収.OutputFormat = resources.GetString("txt_11月年調徴収.OutputFormat")
        Me.txt_11月年調徴収.ShrinkToFit = True
        Me.txt_11月年調徴収.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
            "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_11月年調徴収.Text = "99"
        Me.txt_11月年調徴収.Top = 6.330601!
        Me.txt_11月年調徴収.Width = 0.5905512!
        '
        'txt_12月年調徴収
        '
        Me.txt_12月年調徴収.DataField = "控除合計額"
        Me.txt_12月年調徴収.Height = 0.1338583!
        Me.txt_12月年調徴収.Left = 7.972442!
        Me.txt_12月年調徴収.Name = "txt_12月年調徴収"
        Me.txt_12月年調徴収.OutputFormat = resources.GetString("txt_12月年調徴収.OutputFormat")
        Me.txt_12月年調徴収.ShrinkToFit = True
        Me.txt_12月年調徴収.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
            "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_12月年調徴収.Text = "99"
        Me.txt_12月年調徴収.Top = 6.330601!
        Me.txt_12月年調徴収.Width = 0.5905512!
        '
        'txt_賞与1年調徴収
        '
        Me.txt_賞与1年調徴収.DataField = "控除合計額"
        Me.txt_賞与1年調徴収.Height = 0.1338583!
        Me.txt_賞与1年調徴収.Left = 8.6063!
        Me.txt_賞与1年調徴収.Name = "txt_賞与1年調徴収"
        Me.txt_賞与1年調徴収.OutputFormat = resources.GetString("txt_賞与1年調徴収.OutputFormat")
        Me.txt_賞与1年調徴収.ShrinkToFit = True
        Me.txt_賞与1年調徴収.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
            "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与1年調徴収.Text = "99"
        Me.txt_賞与1年調徴収.Top = 6.330601!
        Me.txt_賞与1年調徴収.Width = 0.5866142!
        '
        'txt_賞与2年調徴収
        '
        Me.txt_賞与2年調徴収.DataField = "控除合計額"
        Me.txt_賞与2年調徴収.Height = 0.1338583!
        Me.txt_賞与2年調徴収.Left = 9.196852!
        Me.txt_賞与2年調徴収.Name = "txt_賞与2年調徴収"
        Me.txt_賞与2年調徴収.OutputFormat = resources.GetString("txt_賞与2年調徴収.OutputFormat")
        Me.txt_賞与2年調徴収.ShrinkToFit = True
        Me.txt_賞与2年調徴収.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
            "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与2年調徴収.Text = "99"
        Me.txt_賞与2年調徴収.Top = 6.330601!
        Me.txt_賞与2年調徴収.Width = 0.5866142!
        '
        'txt_賞与3年調徴収
        '
        Me.txt_賞与3年調徴収.DataField = "控除合計額"
        Me.txt_賞与3年調徴収.Height = 0.1338583!
        Me.txt_賞与3年調徴収.Left = 9.787403!
        Me.txt_賞与3年調徴収.Name = "txt_賞与3年調徴収"
        Me.txt_賞与3年調徴収.OutputFormat = resources.GetString("txt_賞与3年調徴収.OutputFormat")
        Me.txt_賞与3年調徴収.ShrinkToFit = True
        Me.txt_賞与3年調徴収.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
            "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与3年調徴収.Text = "99"
        Me.txt_賞与3年調徴収.Top = 6.330601!
        Me.txt_賞与3年調徴収.Width = 0.5866142!
        '
        'txt_合計年調徴収
        '
        Me.txt_合計年調徴収.Height = 0.1338583!
        Me.txt_合計年調徴収.Left = 10.37795!
        Me.txt_合計年調徴収.Name = "txt_合計年調徴収"
        Me.txt_合計年調徴収.OutputFormat = resources.GetString("txt_合計年調徴収.OutputFormat")
        Me.txt_合計年調徴収.ShrinkToFit = True
        Me.txt_合計年調徴収.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
            "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_合計年調徴収.Text = "99"
        Me.txt_合計年調徴収.Top = 6.330601!
        Me.txt_合計年調徴収.Width = 0.6692914!
        '
        'Line47
        '
        Me.Line47.Height = 0.0!
        Me.Line47.Left = 0.06260034!
        Me.Line47.LineWeight = 1.0!
        Me.Line47.Name = "Line47"
        Me.Line47.Top = 6.330601!
        Me.Line47.Width = 11.04695!
        Me.Line47.X1 = 11.10955!
        Me.Line47.X2 = 0.06260034!
        Me.Line47.Y1 = 6.330601!
        Me.Line47.Y2 = 6.330601!
        '
        'Line48
        '
        Me.Line48.Height = 0.0!
        Me.Line48.Left = 0.06260034!
        Me.Line48.LineWeight = 1.0!
        Me.Line48.Name = "Line48"
        Me.Line48.Top = 6.464459!
        Me.Line48.Width = 11.04695!
        Me.Line48.X1 = 11.10955!
        Me.Line48.X2 = 0.06260034!
        Me.Line48.Y1 = 6.464459!
        Me.Line48.Y2 = 6.464459!
        '
        'Line20
        '
        Me.Line20.Height = 0.0!
        Me.Line20.Left = 0.06260034!
        Me.Line20.LineWeight = 1.0!
        Me.Line20.Name = "Line20"
        Me.Line20.Top = 6.196743!
        Me.Line20.Width = 11.04695!
        Me.Line20.X1 = 11.10955!
        Me.Line20.X2 = 0.06260034!
        Me.Line20.Y1 = 6.196743!
        Me.Line20.Y2 = 6.196743!
        '
        'lbl_課税支給額
        '
        Me.lbl_課税支給額.Height = 0.1338583!
        Me.lbl_課税支給額.HyperLink = Nothing
        Me.lbl_課税支給額.Left = 0.07143044!
        Me.lbl_課税支給額.Name = "lbl_課税支給額"
        Me.lbl_課税支給額.ShrinkToFit = True
        Me.lbl_課税支給額.Style = "color: Blue; font-size: 9.75pt; text-align: center; vertical-align: middle; white-" & _
            "space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.lbl_課税支給額.Text = "課税支給額"
        Me.lbl_課税支給額.Top = 3.118004!
        Me.lbl_課税支給額.Width = 0.9333333!
        '
        'txt_1月課税支給額
        '
        Me.txt_1月課税支給額.DataField = "支給15"
        Me.txt_1月課税支給額.Height = 0.1338583!
        Me.txt_1月課税支給額.Left = 1.000002!
        Me.txt_1月課税支給額.Name = "txt_1月課税支給額"
        Me.txt_1月課税支給額.OutputFormat = resources.GetString("txt_1月課税支給額.OutputFormat")
        Me.txt_1月課税支給額.ShrinkToFit = True
        Me.txt_1月課税支給額.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
            "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_1月課税支給額.Text = "99"
        Me.txt_1月課税支給額.Top = 3.118004!
        Me.txt_1月課税支給額.Width = 0.5905512!
        '
        'txt_2月課税支給額
        '
        Me.txt_2月課税支給額.DataField = "支給15"
        Me.txt_2月課税支給額.Height = 0.1338583!
        Me.txt_2月課税支給額.Left = 1.63386!
        Me.txt_2月課税支給額.Name = "txt_2月課税支給額"
        Me.txt_2月課税支給額.OutputFormat = resources.GetString("txt_2月課税支給額.OutputFormat")
        Me.txt_2月課税支給額.ShrinkToFit = True
        Me.txt_2月課税支給額.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
            "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_2月課税支給額.Text = "99"
        Me.txt_2月課税支給額.Top = 3.118004!
        Me.txt_2月課税支給額.Width = 0.5905512!
        '
        'txt_3月課税支給額
        '
        Me.txt_3月課税支給額.DataField = "支給15"
        Me.txt_3月課税支給額.Height = 0.1338583!
        Me.txt_3月課税支給額.Left = 2.267718!
        Me.txt_3月課税支給額.Name = "txt_3月課税支給額"
        Me.txt_3月課税支給額.OutputFormat = resources.GetString("txt_3月課税支給額.OutputFormat")
        Me.txt_3月課税支給額.ShrinkToFit = True
        Me.txt_3月課税支給額.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
            "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_3月課税支給額.Text = "99"
        Me.txt_3月課税支給額.Top = 3.118004!
        Me.txt_3月課税支給額.Width = 0.5905512!
        '
        'txt_6月課税支給額
        '
        Me.txt_6月課税支給額.DataField = "支給15"
        Me.txt_6月課税支給額.Height = 0.1338583!
        Me.txt_6月課税支給額.Left = 4.169293!
        Me.txt_6月課税支給額.Name = "txt_6月課税支給額"
        Me.txt_6月課税支給額.OutputFormat = resources.GetString("txt_6月課税支給額.OutputFormat")
        Me.txt_6月課税支給額.ShrinkToFit = True
        Me.txt_6月課税支給額.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
            "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_6月課税支給額.Text = "99"
        Me.txt_6月課税支給額.Top = 3.118004!
        Me.txt_6月課税支給額.Width = 0.5905512!
        '
        'txt_7月課税支給額
        '
        Me.txt_7月課税支給額.DataField = "支給15"
        Me.txt_7月課税支給額.Height = 0.1338583!
        Me.txt_7月課税支給額.Left = 4.803151!
        Me.txt_7月課税支給額.Name = "txt_7月課税支給額"
        Me.txt_7月課税支給額.OutputFormat = resources.GetString("txt_7月課税支給額.OutputFormat")
        Me.txt_7月課税支給額.ShrinkToFit = True
        Me.txt_7月課税支給額.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
            "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_7月課税支給額.Text = "99"
        Me.txt_7月課税支給額.Top = 3.118004!
        Me.txt_7月課税支給額.Width = 0.5905512!
        '
        'txt_8月課税支給額
        '
        Me.txt_8月課税支給額.DataField = "支給15"
        Me.txt_8月課税支給額.Height = 0.1338583!
        Me.txt_8月課税支給額.Left = 5.437009!
        Me.txt_8月課税支給額.Name = "txt_8月課税支給額"
        Me.txt_8月課税支給額.OutputFormat = resources.GetString("txt_8月課税支給額.OutputFormat")
        Me.txt_8月課税支給額.ShrinkToFit = True
        Me.txt_8月課税支給額.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
            "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_8月課税支給額.Text = "99"
        Me.txt_8月課税支給額.Top = 3.118004!
        Me.txt_8月課税支給額.Width = 0.5905512!
        '
        'txt_9月課税支給額
        '
        Me.txt_9月課税支給額.DataField = "支給15"
        Me.txt_9月課税支給額.Height = 0.1338583!
        Me.txt_9月課税支給額.Left = 6.070868!
        Me.txt_9月課税支給額.Name = "txt_9月課税支給額"
        Me.txt_9月課税支給額.OutputFormat = resources.GetString("txt_9月課税支給額.OutputFormat")
        Me.txt_9月課税支給額.ShrinkToFit = True
        Me.txt_9月課税支給額.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
            "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_9月課税支給額.Text = "99"
        Me.txt_9月課税支給額.Top = 3.118004!
        Me.txt_9月課税支給額.Width = 0.5905512!
        '
        'txt_5月課税支給額
        '
        Me.txt_5月課税支給額.DataField = "支給15"
        Me.txt_5月課税支給額.Height = 0.1338583!
        Me.txt_5月課税支給額.Left = 3.535435!
        Me.txt_5月課税支給額.Name = "txt_5月課税支給額"
        Me.txt_5月課税支給額.OutputFormat = resources.GetString("txt_5月課税支給額.OutputFormat")
        Me.txt_5月課税支給額.ShrinkToFit = True
        Me.txt_5月課税支給額.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
            "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_5月課税支給額.Text = "99"
        Me.txt_5月課税支給額.Top = 3.118004!
        Me.txt_5月課税支給額.Width = 0.5905512!
        '
        'txt_23課税支給額
        '
        Me.txt_23課税支給額.DataField = "支給15"
        Me.txt_23課税支給額.Height = 0.1338583!
        Me.txt_23課税支給額.Left = 9.787403!
        Me.txt_23課税支給額.Name = "txt_23課税支給額"
        Me.txt_23課税支給額.OutputFormat = resources.GetString("txt_23課税支給額.OutputFormat")
        Me.txt_23課税支給額.ShrinkToFit = True
        Me.txt_23課税支給額.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
            "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_23課税支給額.Text = "99"
        Me.txt_23課税支給額.Top = 3.118004!
        Me.txt_23課税支給額.Width = 0.5866142!
        '
        'txt_10月課税支給額
        '
        Me.txt_10月課税支給額.DataField = "支給15"
        Me.txt_10月課税支給額.Height = 0.1338583!
        Me.txt_10月課税支給額.Left = 6.704726!
        Me.txt_10月課税支給額.Name = "txt_10月課税支給額"
        Me.txt_10月課税支給額.OutputFormat = resources.GetString("txt_10月課税支給額.OutputFormat")
        Me.txt_10月課税支給額.ShrinkToFit = True
        Me.txt_10月課税支給額.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
            "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_10月課税支給額.Text = "99"
        Me.txt_10月課税支給額.Top = 3.118004!
        Me.txt_10月課税支給額.Width = 0.5905512!
        '
        'txt_11月課税支給額
        '
        Me.txt_11月課税支給額.DataField = "支給15"
        Me.txt_11月課税支給額.Height = 0.1338583!
        Me.txt_11月課税支給額.Left = 7.338584!
        Me.txt_11月課税支給額.Name = "txt_11月課税支給額"
        Me.txt_11月課税支給額.OutputFormat = resources.GetString("txt_11月課税支給額.OutputFormat")
        Me.txt_11月課税支給額.ShrinkToFit = True
        Me.txt_11月課税支給額.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
            "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_11月課税支給額.Text = "99"
        Me.txt_11月課税支給額.Top = 3.118004!
        Me.txt_11月課税支給額.Width = 0.5905512!
        '
        'txt_課税支給額計
        '
        Me.txt_課税支給額計.Height = 0.1338583!
        Me.txt_課税支給額計.Left = 10.37795!
        Me.txt_課税支給額計.Name = "txt_課税支給額計"
        Me.txt_課税支給額計.OutputFormat = resources.GetString("txt_課税支給額計.OutputFormat")
        Me.txt_課税支給額計.ShrinkToFit = True
        Me.txt_課税支給額計.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
            "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_課税支給額計.Text = "99"
        Me.txt_課税支給額計.Top = 3.118004!
        Me.txt_課税支給額計.Width = 0.6692914!
        '
        'txt_12月課税支給額
        '
        Me.txt_12月課税支給額.DataField = "支給15"
        Me.txt_12月課税支給額.Height = 0.1338583!
        Me.txt_12月課税支給額.Left = 7.972442!
        Me.txt_12月課税支給額.Name = "txt_12月課税支給額"
        Me.txt_12月課税支給額.OutputFormat = resources.GetString("txt_12月課税支給額.OutputFormat")
        Me.txt_12月課税支給額.ShrinkToFit = True
        Me.txt_12月課税支給額.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
            "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_12月課税支給額.Text = "99"
        Me.txt_12月課税支給額.Top = 3.118004!
        Me.txt_12月課税支給額.Width = 0.5905512!
        '
        'txt_21課税支給額
        '
        Me.txt_21課税支給額.DataField = "支給15"
        Me.txt_21課税支給額.Height = 0.1338583!
        Me.txt_21課税支給額.Left = 8.6063!
        Me.txt_21課税支給額.Name = "txt_21課税支給額"
        Me.txt_21課税支給額.OutputFormat = resources.GetString("txt_21課税支給額.OutputFormat")
        Me.txt_21課税支給額.ShrinkToFit = True
        Me.txt_21課税支給額.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
            "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_21課税支給額.Text = "99"
        Me.txt_21課税支給額.Top = 3.118004!
        Me.txt_21課税支給額.Width = 0.5866142!
        '
        'txt_22課税支給額
        '
        Me.txt_22課税支給額.DataField = "支給15"
        Me.txt_22課税支給額.Height = 0.1338583!
        Me.txt_22課税支給額.Left = 9.196852!
        Me.txt_22課税支給額.Name = "txt_22課税支給額"
        Me.txt_22課税支給額.OutputFormat = resources.GetString("txt_22課税支給額.OutputFormat")
        Me.txt_22課税支給額.ShrinkToFit = True
        Me.txt_22課税支給額.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
            "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_22課税支給額.Text = "99"
        Me.txt_22課税支給額.Top = 3.118004!
        Me.txt_22課税支給額.Width = 0.5866142!
        '
        'Line23
        '
        Me.Line23.Height = 7.62323!
        Me.Line23.Left = 10.37795!
        Me.Line23.LineWeight = 1.0!
        Me.Line23.Name = "Line23"
        Me.Line23.Top = 0.1797807!
        Me.Line23.Width = 0.0!
        Me.Line23.X1 = 10.37795!
        Me.Line23.X2 = 10.37795!
        Me.Line23.Y1 = 0.1797807!
        Me.Line23.Y2 = 7.80301!
        '
        'Line24
        '
        Me.Line24.Height = 7.62323!
        Me.Line24.Left = 9.787403!
        Me.Line24.LineWeight = 1.0!
        Me.Line24.Name = "Line24"
        Me.Line24.Top = 0.1797807!
        Me.Line24.Width = 0.0!
        Me.Line24.X1 = 9.787403!
        Me.Line24.X2 = 9.787403!
        Me.Line24.Y1 = 0.1797807!
        Me.Line24.Y2 = 7.80301!
        '
        'Line1
        '
        Me.Line1.Height = 7.62323!
        Me.Line1.Left = 1.0001!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.1797807!
        Me.Line1.Width = 0.0!
        Me.Line1.X1 = 1.0001!
        Me.Line1.X2 = 1.0001!
        Me.Line1.Y1 = 0.1797807!
        Me.Line1.Y2 = 7.80301!
        '
        'Line49
        '
        Me.Line49.Height = 0.0!
        Me.Line49.Left = 0.06260034!
        Me.Line49.LineWeight = 1.0!
        Me.Line49.Name = "Line49"
        Me.Line49.Top = 3.118004!
        Me.Line49.Width = 11.04695!
        Me.Line49.X1 = 11.10955!
        Me.Line49.X2 = 0.06260034!
        Me.Line49.Y1 = 3.118004!
        Me.Line49.Y2 = 3.118004!
        '
        'Label17
        '
        Me.Label17.Height = 0.1811024!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 3.492128!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "background-color: White; color: Black; font-size: 9.75pt; text-align: right; verti" & _
            "cal-align: bottom; ddo-char-set: 128"
        Me.Label17.Text = "性別："
        Me.Label17.Top = 0.0!
        Me.Label17.Width = 0.3921256!
        '
        'txt_性別
        '
        Me.txt_性別.DataField = "性別"
        Me.txt_性別.Height = 0.1811024!
        Me.txt_性別.Left = 3.884254!
        Me.txt_性別.Name = "txt_性別"
        Me.txt_性別.Style = "vertical-align: bottom; white-space: nowrap; ddo-shrink-to-fit: none; ddo-wrap-mod" & _
            "e: nowrap"
        Me.txt_性別.Text = "TextBox"
        Me.txt_性別.Top = 0.0!
        Me.txt_性別.Width = 0.5807087!
        '
        'txt_期間6
        '
        Me.txt_期間6.DataField = "性別"
        Me.txt_期間6.Height = 0.1338583!
        Me.txt_期間6.Left = 4.169293!
        Me.txt_期間6.Name = "txt_期間6"
        Me.txt_期間6.ShrinkToFit = True
        Me.txt_期間6.Style = "font-size: 8.25pt; text-align: center; vertical-align: bottom; white-space: nowrap;" & _
            " ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_期間6.Text = "TextBox"
        Me.txt_期間6.Top = 0.2976378!
        Me.txt_期間6.Width = 0.6338583!
        '
        'txt_期間5
        '
        Me.txt_期間5.DataField = "性別"
        Me.txt_期間5.Height = 0.1338583!
        Me.txt_期間5.Left = 3.535435!
        Me.txt_期間5.Name = "txt_期間5"
        Me.txt_期間5.ShrinkToFit = True
        Me.txt_期間5.Style = "font-size: 8.25pt; text-align: center; vertical-align: bottom; white-space: nowrap;" & _
            " ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_期間5.Text = "TextBox"
        Me.txt_期間5.Top = 0.2976378!
        Me.txt_期間5.Width = 0.6338583!
        '
        'txt_期間4
        '
        Me.txt_期間4.DataField = "性別"
        Me.txt_期間4.Height = 0.1338583!
        Me.txt_期間4.Left = 2.901577!
        Me.txt_期間4.Name = "txt_期間4"
        Me.txt_期間4.ShrinkToFit = True
        Me.txt_期間4.Style = "font-size: 8.25pt; text-align: center; vertical-align: bottom; white-space: nowrap;" & _
            " ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_期間4.Text = "TextBox"
        Me.txt_期間4.Top = 0.2976378!
        Me.txt_期間4.Width = 0.6338583!
        '
        'txt_期間3
        '
        Me.txt_期間3.DataField = "性別"
        Me.txt_期間3.Height = 0.1338583!
        Me.txt_期間3.Left = 2.267718!
        Me.txt_期間3.Name = "txt_期間3"
        Me.txt_期間3.ShrinkToFit = True
        Me.txt_期間3.Style = "font-size: 8.25pt; text-align: center; vertical-align: bottom; white-space: nowrap;" & _
            " ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_期間3.Text = "TextBox"
        Me.txt_期間3.Top = 0.2976378!
        Me.txt_期間3.Width = 0.6338583!
        '
        'txt_期間2
        '
        Me.txt_期間2.DataField = "性別"
        Me.txt_期間2.Height = 0.1338583!
        Me.txt_期間2.Left = 1.63386!
        Me.txt_期間2.Name = "txt_期間2"
        Me.txt_期間2.ShrinkToFit = True
        Me.txt_期間2.Style = "font-size: 8.25pt; text-align: center; vertical-align: bottom; white-space: nowrap;" & _
            " ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_期間2.Text = "TextBox"
        Me.txt_期間2.Top = 0.2976378!
        Me.txt_期間2.Width = 0.6338583!
        '
        'txt_期間1
        '
        Me.txt_期間1.DataField = "性別"
        Me.txt_期間1.Height = 0.1338583!
        Me.txt_期間1.Left = 1.000002!
        Me.txt_期間1.Name = "txt_期間1"
        Me.txt_期間1.ShrinkToFit = True
        Me.txt_期間1.Style = "font-size: 8.25pt; text-align: center; vertical-align: bottom; white-space: nowrap;" & _
            " ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_期間1.Text = "99/99-99/99"
        Me.txt_期間1.Top = 0.2976378!
        Me.txt_期間1.Width = 0.6338583!
        '
        'txt_期間12
        '
        Me.txt_期間12.DataField = "性別"
        Me.txt_期間12.Height = 0.1338583!
        Me.txt_期間12.Left = 7.972442!
        Me.txt_期間12.Name = "txt_期間12"
        Me.txt_期間12.ShrinkToFit = True
        Me.txt_期間12.Style = "font-size: 8.25pt; text-align: center; vertical-align: bottom; white-space: nowrap;" & _
            " ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_期間12.Text = "TextBox"
        Me.txt_期間12.Top = 0.2976378!
        Me.txt_期間12.Width = 0.6338583!
        '
        'txt_期間11
        '
        Me.txt_期間11.DataField = "性別"
        Me.txt_期間11.Height = 0.1338583!
        Me.txt_期間11.Left = 7.338584!
        Me.txt_期間11.Name = "txt_期間11"
        Me.txt_期間11.ShrinkToFit = True
        Me.txt_期間11.Style = "font-size: 8.25pt; text-align: center; vertical-align: bottom; white-space: nowrap;" & _
            " ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_期間11.Text = "TextBox"
        Me.txt_期間11.Top = 0.2976378!
        Me.txt_期間11.Width = 0.6338583!
        '
        'txt_期間10
        '
        Me.txt_期間10.DataField = "性別"
        Me.txt_期間10.Height = 0.1338583!
        Me.txt_期間10.Left = 6.704726!
        Me.txt_期間10.Name = "txt_期間10"
        Me.txt_期間10.ShrinkToFit = True
        Me.txt_期間10.Style = "font-size: 8.25pt; text-align: center; vertical-align: bottom; white-space: nowrap;" & _
            " ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_期間10.Text = "TextBox"
        Me.txt_期間10.Top = 0.2976378!
        Me.txt_期間10.Width = 0.6338583!
        '
        'txt_期間9
        '
        Me.txt_期間9.DataField = "性別"
        Me.txt_期間9.Height = 0.1338583!
        Me.txt_期間9.Left = 6.070868!
        Me.txt_期間9.Name = "txt_期間9"
        Me.txt_期間9.ShrinkToFit = True
        Me.txt_期間9.Style = "font-size: 8.25pt; text-align: center; vertical-align: bottom; white-space: nowrap;" & _
            " ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_期間9.Text = "TextBox"
        Me.txt_期間9.Top = 0.2976378!
        Me.txt_期間9.Width = 0.6338583!
        '
        'txt_期間8
        '
        Me.txt_期間8.DataField = "性別"
        Me.txt_期間8.Height = 0.1338583!
        Me.txt_期間8.Left = 5.437009!
        Me.txt_期間8.Name = "txt_期間8"
        Me.txt_期間8.ShrinkToFit = True
        Me.txt_期間8.Style = "font-size: 8.25pt; text-align: center; vertical-align: bottom; white-space: nowrap;" & _
            " ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_期間8.Text = "TextBox"
        Me.txt_期間8.Top = 0.2976378!
        Me.txt_期間8.Width = 0.6338583!
        '
        'txt_期間7
        '
        Me.txt_期間7.DataField = "性別"
        Me.txt_期間7.Height = 0.1338583!
        Me.txt_期間7.Left = 4.803151!
        Me.txt_期間7.Name = "txt_期間7"
        Me.txt_期間7.ShrinkToFit = True
        Me.txt_期間7.Style = "font-size: 8.25pt; text-align: center; vertical-align: bottom; white-space: nowrap;" & _
            " ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_期間7.Text = "TextBox"
        Me.txt_期間7.Top = 0.2976378!
        Me.txt_期間7.Width = 0.6338583!
        '
    End Sub

End Class
