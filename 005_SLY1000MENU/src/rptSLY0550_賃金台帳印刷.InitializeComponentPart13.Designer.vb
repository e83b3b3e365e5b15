Partial Public Class rptSLY0550_賃金台帳印刷
    Inherits GrapeCity.ActiveReports.SectionReport

    'メモ: 以下のプロシージャは ActiveReports デザイナで必要です。
    'ActiveReports デザイナを使用して変更できます。
    'コード エディタを使用して変更しないでください。
    Private Sub InitializeComponentPart13()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptSLY0550_賃金台帳印刷))
        Me.txt_11月控除6.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
    "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_11月控除6.Text = "99"
        Me.txt_11月控除6.Top = 4.055011!
        Me.txt_11月控除6.Width = 0.5905512!
        Me.txt_11月控除9.DataField = "控除16"
        Me.txt_11月控除9.Height = 0.1338583!
        Me.txt_11月控除9.Left = 7.338584!
        Me.txt_11月控除9.Name = "txt_11月控除9"
        Me.txt_11月控除9.OutputFormat = resources.GetString("txt_11月控除9.OutputFormat")
        Me.txt_11月控除9.ShrinkToFit = True
        Me.txt_11月控除9.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
    "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_11月控除9.Text = "99"
        Me.txt_11月控除9.Top = 4.456586!
        Me.txt_11月控除9.Width = 0.5905512!
        Me.txt_11月控除10.DataField = "控除17"
        Me.txt_11月控除10.Height = 0.1338583!
        Me.txt_11月控除10.Left = 7.338584!
        Me.txt_11月控除10.Name = "txt_11月控除10"
        Me.txt_11月控除10.OutputFormat = resources.GetString("txt_11月控除10.OutputFormat")
        Me.txt_11月控除10.ShrinkToFit = True
        Me.txt_11月控除10.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
    "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_11月控除10.Text = "99"
        Me.txt_11月控除10.Top = 4.590444!
        Me.txt_11月控除10.Width = 0.5905512!
        Me.txt_11月控除11.DataField = "控除18"
        Me.txt_11月控除11.Height = 0.1338583!
        Me.txt_11月控除11.Left = 7.338584!
        Me.txt_11月控除11.Name = "txt_11月控除11"
        Me.txt_11月控除11.OutputFormat = resources.GetString("txt_11月控除11.OutputFormat")
        Me.txt_11月控除11.ShrinkToFit = True
        Me.txt_11月控除11.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
    "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_11月控除11.Text = "99"
        Me.txt_11月控除11.Top = 4.724302!
        Me.txt_11月控除11.Width = 0.5905512!
        Me.txt_11月控除16.DataField = "控除19"
        Me.txt_11月控除16.Height = 0.1338583!
        Me.txt_11月控除16.Left = 7.338584!
        Me.txt_11月控除16.Name = "txt_11月控除16"
        Me.txt_11月控除16.OutputFormat = resources.GetString("txt_11月控除16.OutputFormat")
        Me.txt_11月控除16.ShrinkToFit = True
        Me.txt_11月控除16.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
    "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_11月控除16.Text = "99"
        Me.txt_11月控除16.Top = 5.393593!
        Me.txt_11月控除16.Width = 0.5905512!
        Me.txt_11月控除19.DataField = "総支給金額"
        Me.txt_11月控除19.Height = 0.1338583!
        Me.txt_11月控除19.Left = 7.338584!
        Me.txt_11月控除19.Name = "txt_11月控除19"
        Me.txt_11月控除19.OutputFormat = resources.GetString("txt_11月控除19.OutputFormat")
        Me.txt_11月控除19.ShrinkToFit = True
        Me.txt_11月控除19.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
    "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_11月控除19.Text = "99"
        Me.txt_11月控除19.Top = 5.795168!
        Me.txt_11月控除19.Width = 0.5905512!
        Me.txt_11月控除20.DataField = "控除合計額"
        Me.txt_11月控除20.Height = 0.1338583!
        Me.txt_11月控除20.Left = 7.338584!
        Me.txt_11月控除20.Name = "txt_11月控除20"
        Me.txt_11月控除20.OutputFormat = resources.GetString("txt_11月控除20.OutputFormat")
        Me.txt_11月控除20.ShrinkToFit = True
        Me.txt_11月控除20.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
    "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_11月控除20.Text = "99"
        Me.txt_11月控除20.Top = 5.929026!
        Me.txt_11月控除20.Width = 0.5905512!
        Me.txt_11月控除合計.DataField = "差引支給額"
        Me.txt_11月控除合計.Height = 0.1338583!
        Me.txt_11月控除合計.Left = 7.338584!
        Me.txt_11月控除合計.Name = "txt_11月控除合計"
        Me.txt_11月控除合計.OutputFormat = resources.GetString("txt_11月控除合計.OutputFormat")
        Me.txt_11月控除合計.ShrinkToFit = True
        Me.txt_11月控除合計.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
    "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_11月控除合計.Text = "99"
        Me.txt_11月控除合計.Top = 6.062884!
        Me.txt_11月控除合計.Width = 0.5905512!
        Me.txt_11月差引合計.DataField = "銀行1振込額"
        Me.txt_11月差引合計.Height = 0.1338583!
        Me.txt_11月差引合計.Left = 7.338584!
        Me.txt_11月差引合計.Name = "txt_11月差引合計"
        Me.txt_11月差引合計.OutputFormat = resources.GetString("txt_11月差引合計.OutputFormat")
        Me.txt_11月差引合計.ShrinkToFit = True
        Me.txt_11月差引合計.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
    "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_11月差引合計.Text = "99"
        Me.txt_11月差引合計.Top = 6.464459!
        Me.txt_11月差引合計.Width = 0.5905512!
        Me.txt_11月支給1.DataField = "基本給"
        Me.txt_11月支給1.Height = 0.1338583!
        Me.txt_11月支給1.Left = 7.338584!
        Me.txt_11月支給1.Name = "txt_11月支給1"
        Me.txt_11月支給1.OutputFormat = resources.GetString("txt_11月支給1.OutputFormat")
        Me.txt_11月支給1.ShrinkToFit = True
        Me.txt_11月支給1.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
    "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_11月支給1.Text = "99"
        Me.txt_11月支給1.Top = 0.4408386!
        Me.txt_11月支給1.Width = 0.5905512!
        Me.txt_11月支給9.DataField = "支給9"
        Me.txt_11月支給9.Height = 0.1338583!
        Me.txt_11月支給9.Left = 7.338584!
        Me.txt_11月支給9.Name = "txt_11月支給9"
        Me.txt_11月支給9.OutputFormat = resources.GetString("txt_11月支給9.OutputFormat")
        Me.txt_11月支給9.ShrinkToFit = True
        Me.txt_11月支給9.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
    "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_11月支給9.Text = "99"
        Me.txt_11月支給9.Top = 1.511705!
        Me.txt_11月支給9.Width = 0.5905512!
        Me.txt_11月支給8.DataField = "支給8"
        Me.txt_11月支給8.Height = 0.1338583!
        Me.txt_11月支給8.Left = 7.338584!
        Me.txt_11月支給8.Name = "txt_11月支給8"
        Me.txt_11月支給8.OutputFormat = resources.GetString("txt_11月支給8.OutputFormat")
        Me.txt_11月支給8.ShrinkToFit = True
        Me.txt_11月支給8.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
    "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_11月支給8.Text = "99"
        Me.txt_11月支給8.Top = 1.377847!
        Me.txt_11月支給8.Width = 0.5905512!
        Me.txt_11月支給7.DataField = "支給7"
        Me.txt_11月支給7.Height = 0.1338583!
        Me.txt_11月支給7.Left = 7.338584!
        Me.txt_11月支給7.Name = "txt_11月支給7"
        Me.txt_11月支給7.OutputFormat = resources.GetString("txt_11月支給7.OutputFormat")
        Me.txt_11月支給7.ShrinkToFit = True
        Me.txt_11月支給7.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
    "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_11月支給7.Text = "99"
        Me.txt_11月支給7.Top = 1.243989!
        Me.txt_11月支給7.Width = 0.5905512!
        Me.txt_11月支給6.DataField = "支給6"
        Me.txt_11月支給6.Height = 0.1338583!
        Me.txt_11月支給6.Left = 7.338584!
        Me.txt_11月支給6.Name = "txt_11月支給6"
        Me.txt_11月支給6.OutputFormat = resources.GetString("txt_11月支給6.OutputFormat")
        Me.txt_11月支給6.ShrinkToFit = True
        Me.txt_11月支給6.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
    "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_11月支給6.Text = "99"
        Me.txt_11月支給6.Top = 1.11013!
        Me.txt_11月支給6.Width = 0.5905512!
        Me.txt_11月支給5.DataField = "支給5"
        Me.txt_11月支給5.Height = 0.1338583!
        Me.txt_11月支給5.Left = 7.338584!
        Me.txt_11月支給5.Name = "txt_11月支給5"
        Me.txt_11月支給5.OutputFormat = resources.GetString("txt_11月支給5.OutputFormat")
        Me.txt_11月支給5.ShrinkToFit = True
        Me.txt_11月支給5.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
    "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_11月支給5.Text = "99"
        Me.txt_11月支給5.Top = 0.9762716!
        Me.txt_11月支給5.Width = 0.5905512!
        Me.txt_11月支給10.DataField = "支給10"
        Me.txt_11月支給10.Height = 0.1338583!
        Me.txt_11月支給10.Left = 7.338584!
        Me.txt_11月支給10.Name = "txt_11月支給10"
        Me.txt_11月支給10.OutputFormat = resources.GetString("txt_11月支給10.OutputFormat")
        Me.txt_11月支給10.ShrinkToFit = True
        Me.txt_11月支給10.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; vertical-align" &
    ": middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wra" &
    "p-mode: nowrap"
        Me.txt_11月支給10.Text = "99"
        Me.txt_11月支給10.Top = 1.645564!
        Me.txt_11月支給10.Width = 0.5905512!
        Me.txt_11月支給4.DataField = "支給4"
        Me.txt_11月支給4.Height = 0.1338583!
        Me.txt_11月支給4.Left = 7.338584!
        Me.txt_11月支給4.Name = "txt_11月支給4"
        Me.txt_11月支給4.OutputFormat = resources.GetString("txt_11月支給4.OutputFormat")
        Me.txt_11月支給4.ShrinkToFit = True
        Me.txt_11月支給4.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
    "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_11月支給4.Text = "99"
        Me.txt_11月支給4.Top = 0.8424134!
        Me.txt_11月支給4.Width = 0.5905512!
        Me.txt_11月支給3.DataField = "支給3"
        Me.txt_11月支給3.Height = 0.1338583!
        Me.txt_11月支給3.Left = 7.338584!
        Me.txt_11月支給3.Name = "txt_11月支給3"
        Me.txt_11月支給3.OutputFormat = resources.GetString("txt_11月支給3.OutputFormat")
        Me.txt_11月支給3.ShrinkToFit = True
        Me.txt_11月支給3.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
    "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_11月支給3.Text = "99"
        Me.txt_11月支給3.Top = 0.7085551!
        Me.txt_11月支給3.Width = 0.5905512!
        Me.txt_11月支給2.DataField = "支給2"
        Me.txt_11月支給2.Height = 0.1338583!
        Me.txt_11月支給2.Left = 7.338584!
        Me.txt_11月支給2.Name = "txt_11月支給2"
        Me.txt_11月支給2.OutputFormat = resources.GetString("txt_11月支給2.OutputFormat")
        Me.txt_11月支給2.ShrinkToFit = True
        Me.txt_11月支給2.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
    "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_11月支給2.Text = "99"
        Me.txt_11月支給2.Top = 0.5746969!
        Me.txt_11月支給2.Width = 0.5905512!
        Me.txt_12月支給11.DataField = "支給11"
        Me.txt_12月支給11.Height = 0.1338583!
        Me.txt_12月支給11.Left = 7.972442!
        Me.txt_12月支給11.Name = "txt_12月支給11"
        Me.txt_12月支給11.OutputFormat = resources.GetString("txt_12月支給11.OutputFormat")
        Me.txt_12月支給11.ShrinkToFit = True
        Me.txt_12月支給11.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
    "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_12月支給11.Text = "99"
        Me.txt_12月支給11.Top = 1.779422!
        Me.txt_12月支給11.Width = 0.5905512!
        Me.txt_12月支給12.DataField = "支給12"
        Me.txt_12月支給12.Height = 0.1338583!
        Me.txt_12月支給12.Left = 7.972442!
        Me.txt_12月支給12.Name = "txt_12月支給12"
        Me.txt_12月支給12.OutputFormat = resources.GetString("txt_12月支給12.OutputFormat")
        Me.txt_12月支給12.ShrinkToFit = True
        Me.txt_12月支給12.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
    "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_12月支給12.Text = "99"
        Me.txt_12月支給12.Top = 1.91328!
        Me.txt_12月支給12.Width = 0.5905512!
        Me.txt_12月支給13.DataField = "支給13"
        Me.txt_12月支給13.Height = 0.1338583!
        Me.txt_12月支給13.Left = 7.972442!
        Me.txt_12月支給13.Name = "txt_12月支給13"
        Me.txt_12月支給13.OutputFormat = resources.GetString("txt_12月支給13.OutputFormat")
        Me.txt_12月支給13.ShrinkToFit = True
        Me.txt_12月支給13.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
    "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_12月支給13.Text = "99"
        Me.txt_12月支給13.Top = 2.047137!
        Me.txt_12月支給13.Width = 0.5905512!
        Me.txt_12月支給14.DataField = "支給14"
        Me.txt_12月支給14.Height = 0.1338583!
        Me.txt_12月支給14.Left = 7.972442!
        Me.txt_12月支給14.Name = "txt_12月支給14"
        Me.txt_12月支給14.OutputFormat = resources.GetString("txt_12月支給14.OutputFormat")
        Me.txt_12月支給14.ShrinkToFit = True
        Me.txt_12月支給14.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
    "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_12月支給14.Text = "99"
        Me.txt_12月支給14.Top = 2.180996!
        Me.txt_12月支給14.Width = 0.5905512!
        Me.txt_12月控除13.DataField = "支給20"
        Me.txt_12月控除13.Height = 0.1338583!
        Me.txt_12月控除13.Left = 7.972442!
        Me.txt_12月控除13.Name = "txt_12月控除13"
        Me.txt_12月控除13.OutputFormat = resources.GetString("txt_12月控除13.OutputFormat")
        Me.txt_12月控除13.ShrinkToFit = True
        Me.txt_12月控除13.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; vertical-align" &
    ": middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wra" &
    "p-mode: nowrap"
        Me.txt_12月控除13.Text = "99"
        Me.txt_12月控除13.Top = 4.992019!
        Me.txt_12月控除13.Width = 0.5905512!
        Me.txt_12月支給20.DataField = "支給15"
        Me.txt_12月支給20.Height = 0.1338583!
        Me.txt_12月支給20.Left = 7.972442!
        Me.txt_12月支給20.Name = "txt_12月支給20"
        Me.txt_12月支給20.OutputFormat = resources.GetString("txt_12月支給20.OutputFormat")
        Me.txt_12月支給20.ShrinkToFit = True
        Me.txt_12月支給20.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
    "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_12月支給20.Text = "99"
        Me.txt_12月支給20.Top = 2.984146!
        Me.txt_12月支給20.Width = 0.5905512!
        Me.txt_12月支給合計.DataField = "支給16"
        Me.txt_12月支給合計.Height = 0.1338583!
        Me.txt_12月支給合計.Left = 7.972442!
        Me.txt_12月支給合計.Name = "txt_12月支給合計"
        Me.txt_12月支給合計.OutputFormat = resources.GetString("txt_12月支給合計.OutputFormat")
        Me.txt_12月支給合計.ShrinkToFit = True
        Me.txt_12月支給合計.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
    "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_12月支給合計.Text = "99"
        Me.txt_12月支給合計.Top = 3.251862!
        Me.txt_12月支給合計.Width = 0.5905512!
        Me.txt_12月控除2.DataField = "支給17"
        Me.txt_12月控除2.Height = 0.1338583!
        Me.txt_12月控除2.Left = 7.972442!
        Me.txt_12月控除2.Name = "txt_12月控除2"
        Me.txt_12月控除2.OutputFormat = resources.GetString("txt_12月控除2.OutputFormat")
        Me.txt_12月控除2.ShrinkToFit = True
        Me.txt_12月控除2.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
    "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_12月控除2.Text = "99"
        Me.txt_12月控除2.Top = 3.519578!
        Me.txt_12月控除2.Width = 0.5905512!
        Me.txt_12月控除4.DataField = "支給18"
        Me.txt_12月控除4.Height = 0.1338583!
        Me.txt_12月控除4.Left = 7.972442!
        Me.txt_12月控除4.Name = "txt_12月控除4"
        Me.txt_12月控除4.OutputFormat = resources.GetString("txt_12月控除4.OutputFormat")
        Me.txt_12月控除4.ShrinkToFit = True
        Me.txt_12月控除4.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
    "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_12月控除4.Text = "99"
        Me.txt_12月控除4.Top = 3.787294!
        Me.txt_12月控除4.Width = 0.5905512!
        Me.txt_12月控除12.DataField = "支給19"
        Me.txt_12月控除12.Height = 0.1338583!
        Me.txt_12月控除12.Left = 7.972442!
        Me.txt_12月控除12.Name = "txt_12月控除12"
        Me.txt_12月控除12.OutputFormat = resources.GetString("txt_12月控除12.OutputFormat")
        Me.txt_12月控除12.ShrinkToFit = True
        Me.txt_12月控除12.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
    "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_12月控除12.Text = "99"
        Me.txt_12月控除12.Top = 4.85816!
        Me.txt_12月控除12.Width = 0.5905512!
        Me.txt_12月支給15.DataField = "健康保険"
        Me.txt_12月支給15.Height = 0.1338583!
        Me.txt_12月支給15.Left = 7.972442!
        Me.txt_12月支給15.Name = "txt_12月支給15"
        Me.txt_12月支給15.OutputFormat = resources.GetString("txt_12月支給15.OutputFormat")
        Me.txt_12月支給15.ShrinkToFit = True
        Me.txt_12月支給15.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
    "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_12月支給15.Text = "99"
        Me.txt_12月支給15.Top = 2.314855!
        Me.txt_12月支給15.Width = 0.5905512!
        Me.txt_12月支給16.DataField = "介護保険料"
        Me.txt_12月支給16.Height = 0.1338583!
        Me.txt_12月支給16.Left = 7.972442!
        Me.txt_12月支給16.Name = "txt_12月支給16"
        Me.txt_12月支給16.OutputFormat = resources.GetString("txt_12月支給16.OutputFormat")
        Me.txt_12月支給16.ShrinkToFit = True
        Me.txt_12月支給16.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
    "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_12月支給16.Text = "99"
        Me.txt_12月支給16.Top = 2.448713!
        Me.txt_12月支給16.Width = 0.5905512!
        Me.txt_12月支給17.DataField = "厚生年金"
        Me.txt_12月支給17.Height = 0.1338583!
        Me.txt_12月支給17.Left = 7.972442!
        Me.txt_12月支給17.Name = "txt_12月支給17"
        Me.txt_12月支給17.OutputFormat = resources.GetString("txt_12月支給17.OutputFormat")
        Me.txt_12月支給17.ShrinkToFit = True
        Me.txt_12月支給17.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
    "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_12月支給17.Text = "99"
        Me.txt_12月支給17.Top = 2.582571!
        Me.txt_12月支給17.Width = 0.5905512!
        Me.txt_12月支給18.DataField = "雇用保険料"
        Me.txt_12月支給18.Height = 0.1338583!
        Me.txt_12月支給18.Left = 7.972442!
        Me.txt_12月支給18.Name = "txt_12月支給18"
        Me.txt_12月支給18.OutputFormat = resources.GetString("txt_12月支給18.OutputFormat")
        Me.txt_12月支給18.ShrinkToFit = True
        Me.txt_12月支給18.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
    "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_12月支給18.Text = "99"
        Me.txt_12月支給18.Top = 2.716429!
        Me.txt_12月支給18.Width = 0.5905512!
        Me.txt_12月控除15.DataField = "控除10"
        Me.txt_12月控除15.Height = 0.1338583!
        Me.txt_12月控除15.Left = 7.972442!
        Me.txt_12月控除15.Name = "txt_12月控除15"
        Me.txt_12月控除15.OutputFormat = resources.GetString("txt_12月控除15.OutputFormat")
        Me.txt_12月控除15.ShrinkToFit = True
        Me.txt_12月控除15.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; vertical-align" &
    ": middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wra" &
    "p-mode: nowrap"
        Me.txt_12月控除15.Text = "99"
        Me.txt_12月控除15.Top = 5.259735!
        Me.txt_12月控除15.Width = 0.5905512!
        Me.txt_12月支給19.DataField = "社会保険合計"
        Me.txt_12月支給19.Height = 0.1338583!
        Me.txt_12月支給19.Left = 7.972442!
        Me.txt_12月支給19.Name = "txt_12月支給19"
        Me.txt_12月支給19.OutputFormat = resources.GetString("txt_12月支給19.OutputFormat")
        Me.txt_12月支給19.ShrinkToFit = True
        Me.txt_12月支給19.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
    "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_12月支給19.Text = "99"
        Me.txt_12月支給19.Top = 2.850287!
        Me.txt_12月支給19.Width = 0.5905512!
        Me.txt_12月控除3.DataField = "所得税"
        Me.txt_12月控除3.Height = 0.1338583!
        Me.txt_12月控除3.Left = 7.972442!
        Me.txt_12月控除3.Name = "txt_12月控除3"
        Me.txt_12月控除3.OutputFormat = resources.GetString("txt_12月控除3.OutputFormat")
        Me.txt_12月控除3.ShrinkToFit = True
        Me.txt_12月控除3.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
    "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_12月控除3.Text = "99"
        Me.txt_12月控除3.Top = 3.653436!
        Me.txt_12月控除3.Width = 0.5905512!
        Me.txt_12月控除5.DataField = "住民税"
        Me.txt_12月控除5.Height = 0.1338583!
        Me.txt_12月控除5.Left = 7.972442!
        Me.txt_12月控除5.Name = "txt_12月控除5"
        Me.txt_12月控除5.OutputFormat = resources.GetString("txt_12月控除5.OutputFormat")
        Me.txt_12月控除5.ShrinkToFit = True
        Me.txt_12月控除5.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
    "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_12月控除5.Text = "99"
        Me.txt_12月控除5.Top = 3.921153!
        Me.txt_12月控除5.Width = 0.5905512!
        Me.txt_12月控除14.DataField = "控除9"
        Me.txt_12月控除14.Height = 0.1338583!
        Me.txt_12月控除14.Left = 7.972442!
        Me.txt_12月控除14.Name = "txt_12月控除14"
        Me.txt_12月控除14.OutputFormat = resources.GetString("txt_12月控除14.OutputFormat")
        Me.txt_12月控除14.ShrinkToFit = True
        Me.txt_12月控除14.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
    "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_12月控除14.Text = "99"
        Me.txt_12月控除14.Top = 5.125877!
        Me.txt_12月控除14.Width = 0.5905512!
        Me.txt_12月控除18.DataField = "控除11"
        Me.txt_12月控除18.Height = 0.1338583!
        Me.txt_12月控除18.Left = 7.972442!
        Me.txt_12月控除18.Name = "txt_12月控除18"
        Me.txt_12月控除18.OutputFormat = resources.GetString("txt_12月控除18.OutputFormat")
        Me.txt_12月控除18.ShrinkToFit = True
        Me.txt_12月控除18.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
    "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_12月控除18.Text = "99"
        Me.txt_12月控除18.Top = 5.66131!
        Me.txt_12月控除18.Width = 0.5905512!
        Me.txt_12月控除1.DataField = "控除12"
        Me.txt_12月控除1.Height = 0.1338583!
        Me.txt_12月控除1.Left = 7.972442!
        Me.txt_12月控除1.Name = "txt_12月控除1"
        Me.txt_12月控除1.OutputFormat = resources.GetString("txt_12月控除1.OutputFormat")
        Me.txt_12月控除1.ShrinkToFit = True
        Me.txt_12月控除1.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
    "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_12月控除1.Text = "99"
        Me.txt_12月控除1.Top = 3.38572!
        Me.txt_12月控除1.Width = 0.5905512!
        Me.txt_12月控除7.DataField = "控除13"
        Me.txt_12月控除7.Height = 0.1338583!
        Me.txt_12月控除7.Left = 7.972442!
        Me.txt_12月控除7.Name = "txt_12月控除7"
        Me.txt_12月控除7.OutputFormat = resources.GetString("txt_12月控除7.OutputFormat")
        Me.txt_12月控除7.ShrinkToFit = True
        Me.txt_12月控除7.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
    "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_12月控除7.Text = "99"
        Me.txt_12月控除7.Top = 4.188869!
        Me.txt_12月控除7.Width = 0.5905512!
        Me.txt_12月控除8.DataField = "控除14"
        Me.txt_12月控除8.Height = 0.1338583!
        Me.txt_12月控除8.Left = 7.972442!
        Me.txt_12月控除8.Name = "txt_12月控除8"
        Me.txt_12月控除8.OutputFormat = resources.GetString("txt_12月控除8.OutputFormat")
        Me.txt_12月控除8.ShrinkToFit = True
        Me.txt_12月控除8.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
    "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_12月控除8.Text = "99"
        Me.txt_12月控除8.Top = 4.322728!
        Me.txt_12月控除8.Width = 0.5905512!
        Me.txt_12月控除17.DataField = "控除20"
        Me.txt_12月控除17.Height = 0.1338583!
        Me.txt_12月控除17.Left = 7.972442!
        Me.txt_12月控除17.Name = "txt_12月控除17"
        Me.txt_12月控除17.OutputFormat = resources.GetString("txt_12月控除17.OutputFormat")
        Me.txt_12月控除17.ShrinkToFit = True
        Me.txt_12月控除17.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; vertical-align" &
    ": middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wra" &
    "p-mode: nowrap"
        Me.txt_12月控除17.Text = "99"
        Me.txt_12月控除17.Top = 5.527452!
        Me.txt_12月控除17.Width = 0.5905512!
        Me.txt_12月控除6.DataField = "控除15"
        Me.txt_12月控除6.Height = 0.1338583!
        Me.txt_12月控除6.Left = 7.972442!
        Me.txt_12月控除6.Name = "txt_12月控除6"
        Me.txt_12月控除6.OutputFormat = resources.GetString("txt_12月控除6.OutputFormat")
        Me.txt_12月控除6.ShrinkToFit = True
        Me.txt_12月控除6.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
    "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_12月控除6.Text = "99"
        Me.txt_12月控除6.Top = 4.055011!
        Me.txt_12月控除6.Width = 0.5905512!
        Me.txt_12月控除9.DataField = "控除16"
        Me.txt_12月控除9.Height = 0.1338583!
        Me.txt_12月控除9.Left = 7.972442!
        Me.txt_12月控除9.Name = "txt_12月控除9"
        Me.txt_12月控除9.OutputFormat = resources.GetString("txt_12月控除9.OutputFormat")
        Me.txt_12月控除9.ShrinkToFit = True
        Me.txt_12月控除9.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
    "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_12月控除9.Text = "99"
        Me.txt_12月控除9.Top = 4.456586!
        Me.txt_12月控除9.Width = 0.5905512!
        Me.txt_12月控除10.DataField = "控除17"
        Me.txt_12月控除10.Height = 0.1338583!
        Me.txt_12月控除10.Left = 7.972442!
        Me.txt_12月控除10.Name = "txt_12月控除10"
        Me.txt_12月控除10.OutputFormat = resources.GetString("txt_12月控除10.OutputFormat")
        Me.txt_12月控除10.ShrinkToFit = True
        Me.txt_12月控除10.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
    "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_12月控除10.Text = "99"
        Me.txt_12月控除10.Top = 4.590444!
        Me.txt_12月控除10.Width = 0.5905512!
        Me.txt_12月控除11.DataField = "控除18"
        Me.txt_12月控除11.Height = 0.1338583!
        Me.txt_12月控除11.Left = 7.972442!
        Me.txt_12月控除11.Name = "txt_12月控除11"
        Me.txt_12月控除11.OutputFormat = resources.GetString("txt_12月控除11.OutputFormat")
        Me.txt_12月控除11.ShrinkToFit = True
        Me.txt_12月控除11.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
    "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_12月控除11.Text = "99"
        Me.txt_12月控除11.Top = 4.724302!
        Me.txt_12月控除11.Width = 0.5905512!
        Me.txt_12月控除16.DataField = "控除19"
        Me.txt_12月控除16.Height = 0.1338583!
        Me.txt_12月控除16.Left = 7.972442!
        Me.txt_12月控除16.Name = "txt_12月控除16"
        Me.txt_12月控除16.OutputFormat = resources.GetString("txt_12月控除16.OutputFormat")
        Me.txt_12月控除16.ShrinkToFit = True
        Me.txt_12月控除16.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
    "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_12月控除16.Text = "99"
        Me.txt_12月控除16.Top = 5.393593!
        Me.txt_12月控除16.Width = 0.5905512!
        Me.txt_12月控除19.DataField = "総支給金額"
        Me.txt_12月控除19.Height = 0.1338583!
        Me.txt_12月控除19.Left = 7.972442!
        Me.txt_12月控除19.Name = "txt_12月控除19"
        Me.txt_12月控除19.OutputFormat = resources.GetString("txt_12月控除19.OutputFormat")
        Me.txt_12月控除19.ShrinkToFit = True
        Me.txt_12月控除19.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
    "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_12月控除19.Text = "99"
        Me.txt_12月控除19.Top = 5.795168!
        Me.txt_12月控除19.Width = 0.5905512!
        Me.txt_12月控除20.DataField = "控除合計額"
        Me.txt_12月控除20.Height = 0.1338583!
        Me.txt_12月控除20.Left = 7.972442!
        Me.txt_12月控除20.Name = "txt_12月控除20"
        Me.txt_12月控除20.OutputFormat = resources.GetString("txt_12月控除20.OutputFormat")
        Me.txt_12月控除20.ShrinkToFit = True
        Me.txt_12月控除20.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
    "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_12月控除20.Text = "99"
        Me.txt_12月控除20.Top = 5.929026!
        Me.txt_12月控除20.Width = 0.5905512!
        Me.txt_12月控除合計.DataField = "差引支給額"
        Me.txt_12月控除合計.Height = 0.1338583!
        Me.txt_12月控除合計.Left = 7.972442!
        Me.txt_12月控除合計.Name = "txt_12月控除合計"
        Me.txt_12月控除合計.OutputFormat = resources.GetString("txt_12月控除合計.OutputFormat")
        Me.txt_12月控除合計.ShrinkToFit = True
        Me.txt_12月控除合計.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
    "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_12月控除合計.Text = "99"
        Me.txt_12月控除合計.Top = 6.062884!
        Me.txt_12月控除合計.Width = 0.5905512!
        Me.txt_12月差引合計.DataField = "銀行1振込額"
        Me.txt_12月差引合計.Height = 0.1338583!
        Me.txt_12月差引合計.Left = 7.972442!
        Me.txt_12月差引合計.Name = "txt_12月差引合計"
        Me.txt_12月差引合計.OutputFormat = resources.GetString("txt_12月差引合計.OutputFormat")
        Me.txt_12月差引合計.ShrinkToFit = True
        Me.txt_12月差引合計.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
    "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_12月差引合計.Text = "99"
        Me.txt_12月差引合計.Top = 6.464459!
        Me.txt_12月差引合計.Width = 0.5905512!
        Me.txt_12月支給1.DataField = "基本給"
        Me.txt_12月支給1.Height = 0.1338583!
        Me.txt_12月支給1.Left = 7.972442!
        Me.txt_12月支給1.Name = "txt_12月支給1"
        Me.txt_12月支給1.OutputFormat = resources.GetString("txt_12月支給1.OutputFormat")
        Me.txt_12月支給1.ShrinkToFit = True
        Me.txt_12月支給1.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
    "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_12月支給1.Text = "99"
        Me.txt_12月支給1.Top = 0.4408386!
        Me.txt_12月支給1.Width = 0.5905512!
        Me.txt_12月支給9.DataField = "支給9"
        Me.txt_12月支給9.Height = 0.1338583!
        Me.txt_12月支給9.Left = 7.972442!
        Me.txt_12月支給9.Name = "txt_12月支給9"
        Me.txt_12月支給9.OutputFormat = resources.GetString("txt_12月支給9.OutputFormat")
        Me.txt_12月支給9.ShrinkToFit = True
        Me.txt_12月支給9.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
    "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_12月支給9.Text = "99"
        Me.txt_12月支給9.Top = 1.511705!
        Me.txt_12月支給9.Width = 0.5905512!
        Me.txt_12月支給8.DataField = "支給8"
        Me.txt_12月支給8.Height = 0.1338583!
        Me.txt_12月支給8.Left = 7.972442!
        Me.txt_12月支給8.Name = "txt_12月支給8"
        Me.txt_12月支給8.OutputFormat = resources.GetString("txt_12月支給8.OutputFormat")
        Me.txt_12月支給8.ShrinkToFit = True
        Me.txt_12月支給8.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
    "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_12月支給8.Text = "99"
        Me.txt_12月支給8.Top = 1.377847!
        Me.txt_12月支給8.Width = 0.5905512!
        Me.txt_12月支給7.DataField = "支給7"
        Me.txt_12月支給7.Height = 0.1338583!
        Me.txt_12月支給7.Left = 7.972442!
        Me.txt_12月支給7.Name = "txt_12月支給7"
        Me.txt_12月支給7.OutputFormat = resources.GetString("txt_12月支給7.OutputFormat")
        Me.txt_12月支給7.ShrinkToFit = True
        Me.txt_12月支給7.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
    "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_12月支給7.Text = "99"
        Me.txt_12月支給7.Top = 1.243989!
        Me.txt_12月支給7.Width = 0.5905512!
        Me.txt_12月支給6.DataField = "支給6"
        Me.txt_12月支給6.Height = 0.1338583!
        Me.txt_12月支給6.Left = 7.972442!
        Me.txt_12月支給6.Name = "txt_12月支給6"
        Me.txt_12月支給6.OutputFormat = resources.GetString("txt_12月支給6.OutputFormat")
        Me.txt_12月支給6.ShrinkToFit = True
        Me.txt_12月支給6.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
    "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_12月支給6.Text = "99"
        Me.txt_12月支給6.Top = 1.11013!
        Me.txt_12月支給6.Width = 0.5905512!
        Me.txt_12月支給5.DataField = "支給5"
        Me.txt_12月支給5.Height = 0.1338583!
        Me.txt_12月支給5.Left = 7.972442!
        Me.txt_12月支給5.Name = "txt_12月支給5"
        Me.txt_12月支給5.OutputFormat = resources.GetString("txt_12月支給5.OutputFormat")
        Me.txt_12月支給5.ShrinkToFit = True
        Me.txt_12月支給5.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo" &
    "-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_12月支給5.Text = "99"
        Me.txt_12月支給5.Top = 0.9762716!
        Me.txt_12月支給5.Width = 0.5905512!
        Me.txt_12月支給10.DataField = "支給10"
        Me.txt_12月支給10.Height = 0.1338583!
        Me.txt_12月支給10.Left = 7.972442!
        Me.txt_12月支給10.Name = "txt_12月支給10"
        Me.txt_12月支給10.OutputFormat = resources.GetString("txt_12月支給10.OutputFormat")
        Me.txt_12月支給10.ShrinkToFit = True
        Me.txt_12月支給10.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; vertical-align" &
    ": middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wra" &
    "p-mode: nowrap"
        Me.txt_12月支給10.Text = "99"
    End Sub
End Class
