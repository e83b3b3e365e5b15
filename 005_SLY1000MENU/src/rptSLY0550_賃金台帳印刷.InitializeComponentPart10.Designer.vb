Partial Public Class rptSLY0550_賃金台帳印刷
    Inherits GrapeCity.ActiveReports.SectionReport

#Region "ActiveReport デザイナーで生成されたコード"

    'メモ: 以下のプロシージャは ActiveReport デザイナーで必要です。
    'ActiveReport デザイナーを使用して変更できます。
    '変更はコード エディタを使用しないでください。
    Private Sub InitializeComponentPart10()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptSLY0550_賃金台帳印刷))
        CType(Me.txt_7月控除1, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "控除12"
        CType(Me.txt_7月控除1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
        CType(Me.txt_7月控除1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.803151!
        CType(Me.txt_7月控除1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_7月控除1"
        Me.txt_7月控除1.OutputFormat = resources.GetString("txt_7月控除1.OutputFormat")
        Me.txt_7月控除1.ShrinkToFit = True
        Me.txt_7月控除1.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_7月控除1.Text = "99"
        CType(Me.txt_7月控除1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.38572!
        CType(Me.txt_7月控除1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
        CType(Me.txt_7月控除7, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "控除13"
        CType(Me.txt_7月控除7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
        CType(Me.txt_7月控除7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.803151!
        CType(Me.txt_7月控除7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_7月控除7"
        Me.txt_7月控除7.OutputFormat = resources.GetString("txt_7月控除7.OutputFormat")
        Me.txt_7月控除7.ShrinkToFit = True
        Me.txt_7月控除7.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_7月控除7.Text = "99"
        CType(Me.txt_7月控除7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.188869!
        CType(Me.txt_7月控除7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
        CType(Me.txt_7月控除8, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "控除14"
        CType(Me.txt_7月控除8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
        CType(Me.txt_7月控除8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.803151!
        CType(Me.txt_7月控除8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_7月控除8"
        Me.txt_7月控除8.OutputFormat = resources.GetString("txt_7月控除8.OutputFormat")
        Me.txt_7月控除8.ShrinkToFit = True
        Me.txt_7月控除8.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_7月控除8.Text = "99"
        CType(Me.txt_7月控除8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.322728!
        CType(Me.txt_7月控除8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
        CType(Me.txt_7月控除17, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "控除20"
        CType(Me.txt_7月控除17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
        CType(Me.txt_7月控除17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.803151!
        CType(Me.txt_7月控除17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_7月控除17"
        Me.txt_7月控除17.OutputFormat = resources.GetString("txt_7月控除17.OutputFormat")
        Me.txt_7月控除17.ShrinkToFit = True
        Me.txt_7月控除17.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; vertical-ali" &
    "gn: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-w" &
    "rap-mode: nowrap"
        Me.txt_7月控除17.Text = "99"
        CType(Me.txt_7月控除17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.527452!
        CType(Me.txt_7月控除17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
        CType(Me.txt_7月控除6, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "控除15"
        CType(Me.txt_7月控除6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
        CType(Me.txt_7月控除6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.803151!
        CType(Me.txt_7月控除6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_7月控除6"
        Me.txt_7月控除6.OutputFormat = resources.GetString("txt_7月控除6.OutputFormat")
        Me.txt_7月控除6.ShrinkToFit = True
        Me.txt_7月控除6.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_7月控除6.Text = "99"
        CType(Me.txt_7月控除6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.055011!
        CType(Me.txt_7月控除6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
        CType(Me.txt_7月控除9, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "控除16"
        CType(Me.txt_7月控除9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
        CType(Me.txt_7月控除9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.803151!
        CType(Me.txt_7月控除9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_7月控除9"
        Me.txt_7月控除9.OutputFormat = resources.GetString("txt_7月控除9.OutputFormat")
        Me.txt_7月控除9.ShrinkToFit = True
        Me.txt_7月控除9.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_7月控除9.Text = "99"
        CType(Me.txt_7月控除9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.456586!
        CType(Me.txt_7月控除9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
        CType(Me.txt_7月控除10, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "控除17"
        CType(Me.txt_7月控除10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
        CType(Me.txt_7月控除10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.803151!
        CType(Me.txt_7月控除10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_7月控除10"
        Me.txt_7月控除10.OutputFormat = resources.GetString("txt_7月控除10.OutputFormat")
        Me.txt_7月控除10.ShrinkToFit = True
        Me.txt_7月控除10.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_7月控除10.Text = "99"
        CType(Me.txt_7月控除10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.590444!
        CType(Me.txt_7月控除10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
        CType(Me.txt_7月控除11, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "控除18"
        CType(Me.txt_7月控除11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
        CType(Me.txt_7月控除11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.803151!
        CType(Me.txt_7月控除11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_7月控除11"
        Me.txt_7月控除11.OutputFormat = resources.GetString("txt_7月控除11.OutputFormat")
        Me.txt_7月控除11.ShrinkToFit = True
        Me.txt_7月控除11.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_7月控除11.Text = "99"
        CType(Me.txt_7月控除11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.724302!
        CType(Me.txt_7月控除11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
        CType(Me.txt_7月控除16, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "控除19"
        CType(Me.txt_7月控除16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
        CType(Me.txt_7月控除16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.803151!
        CType(Me.txt_7月控除16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_7月控除16"
        Me.txt_7月控除16.OutputFormat = resources.GetString("txt_7月控除16.OutputFormat")
        Me.txt_7月控除16.ShrinkToFit = True
        Me.txt_7月控除16.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_7月控除16.Text = "99"
        CType(Me.txt_7月控除16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.393593!
        CType(Me.txt_7月控除16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
        CType(Me.txt_7月控除19, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "総支給金額"
        CType(Me.txt_7月控除19, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
        CType(Me.txt_7月控除19, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.803151!
        CType(Me.txt_7月控除19, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_7月控除19"
        Me.txt_7月控除19.OutputFormat = resources.GetString("txt_7月控除19.OutputFormat")
        Me.txt_7月控除19.ShrinkToFit = True
        Me.txt_7月控除19.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_7月控除19.Text = "99"
        CType(Me.txt_7月控除19, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.795168!
        CType(Me.txt_7月控除19, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
        CType(Me.txt_7月控除20, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "控除合計額"
        CType(Me.txt_7月控除20, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
        CType(Me.txt_7月控除20, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.803151!
        CType(Me.txt_7月控除20, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_7月控除20"
        Me.txt_7月控除20.OutputFormat = resources.GetString("txt_7月控除20.OutputFormat")
        Me.txt_7月控除20.ShrinkToFit = True
        Me.txt_7月控除20.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_7月控除20.Text = "99"
        CType(Me.txt_7月控除20, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.929026!
        CType(Me.txt_7月控除20, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
        CType(Me.txt_7月控除合計, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "差引支給額"
        CType(Me.txt_7月控除合計, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
        CType(Me.txt_7月控除合計, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.803151!
        CType(Me.txt_7月控除合計, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_7月控除合計"
        Me.txt_7月控除合計.OutputFormat = resources.GetString("txt_7月控除合計.OutputFormat")
        Me.txt_7月控除合計.ShrinkToFit = True
        Me.txt_7月控除合計.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_7月控除合計.Text = "99"
        CType(Me.txt_7月控除合計, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.062884!
        CType(Me.txt_7月控除合計, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
        CType(Me.txt_7月差引合計, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "銀行1振込額"
        CType(Me.txt_7月差引合計, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
        CType(Me.txt_7月差引合計, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.803151!
        CType(Me.txt_7月差引合計, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_7月差引合計"
        Me.txt_7月差引合計.OutputFormat = resources.GetString("txt_7月差引合計.OutputFormat")
        Me.txt_7月差引合計.ShrinkToFit = True
        Me.txt_7月差引合計.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_7月差引合計.Text = "99"
        CType(Me.txt_7月差引合計, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.464459!
        CType(Me.txt_7月差引合計, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
        CType(Me.txt_7月支給1, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "基本給"
        CType(Me.txt_7月支給1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
        CType(Me.txt_7月支給1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.803151!
        CType(Me.txt_7月支給1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_7月支給1"
        Me.txt_7月支給1.OutputFormat = resources.GetString("txt_7月支給1.OutputFormat")
        Me.txt_7月支給1.ShrinkToFit = True
        Me.txt_7月支給1.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_7月支給1.Text = "99"
        CType(Me.txt_7月支給1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.4408386!
        CType(Me.txt_7月支給1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
        CType(Me.txt_7月支給9, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "支給9"
        CType(Me.txt_7月支給9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
        CType(Me.txt_7月支給9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.803151!
        CType(Me.txt_7月支給9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_7月支給9"
        Me.txt_7月支給9.OutputFormat = resources.GetString("txt_7月支給9.OutputFormat")
        Me.txt_7月支給9.ShrinkToFit = True
        Me.txt_7月支給9.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_7月支給9.Text = "99"
        CType(Me.txt_7月支給9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.511705!
        CType(Me.txt_7月支給9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
        CType(Me.txt_7月支給8, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "支給8"
        CType(Me.txt_7月支給8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
        CType(Me.txt_7月支給8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.803151!
        CType(Me.txt_7月支給8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_7月支給8"
        Me.txt_7月支給8.OutputFormat = resources.GetString("txt_7月支給8.OutputFormat")
        Me.txt_7月支給8.ShrinkToFit = True
        Me.txt_7月支給8.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_7月支給8.Text = "99"
        CType(Me.txt_7月支給8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.377847!
        CType(Me.txt_7月支給8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
        CType(Me.txt_7月支給7, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "支給7"
        CType(Me.txt_7月支給7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
        CType(Me.txt_7月支給7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.803151!
        CType(Me.txt_7月支給7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_7月支給7"
        Me.txt_7月支給7.OutputFormat = resources.GetString("txt_7月支給7.OutputFormat")
        Me.txt_7月支給7.ShrinkToFit = True
        Me.txt_7月支給7.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_7月支給7.Text = "99"
        CType(Me.txt_7月支給7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.243989!
        CType(Me.txt_7月支給7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
        CType(Me.txt_7月支給6, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "支給6"
        CType(Me.txt_7月支給6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
        CType(Me.txt_7月支給6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.803151!
        CType(Me.txt_7月支給6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_7月支給6"
        Me.txt_7月支給6.OutputFormat = resources.GetString("txt_7月支給6.OutputFormat")
        Me.txt_7月支給6.ShrinkToFit = True
        Me.txt_7月支給6.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_7月支給6.Text = "99"
        CType(Me.txt_7月支給6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.11013!
        CType(Me.txt_7月支給6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
        CType(Me.txt_7月支給5, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "支給5"
        CType(Me.txt_7月支給5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
        CType(Me.txt_7月支給5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.803151!
        CType(Me.txt_7月支給5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_7月支給5"
        Me.txt_7月支給5.OutputFormat = resources.GetString("txt_7月支給5.OutputFormat")
        Me.txt_7月支給5.ShrinkToFit = True
        Me.txt_7月支給5.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_7月支給5.Text = "99"
        CType(Me.txt_7月支給5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.9762716!
        CType(Me.txt_7月支給5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
        CType(Me.txt_7月支給10, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "支給10"
        CType(Me.txt_7月支給10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
        CType(Me.txt_7月支給10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.803151!
        CType(Me.txt_7月支給10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_7月支給10"
        Me.txt_7月支給10.OutputFormat = resources.GetString("txt_7月支給10.OutputFormat")
        Me.txt_7月支給10.ShrinkToFit = True
        Me.txt_7月支給10.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; vertical-ali" &
    "gn: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-w" &
    "rap-mode: nowrap"
        Me.txt_7月支給10.Text = "99"
        CType(Me.txt_7月支給10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.645564!
        CType(Me.txt_7月支給10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
        CType(Me.txt_7月支給4, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "支給4"
        CType(Me.txt_7月支給4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
        CType(Me.txt_7月支給4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.803151!
        CType(Me.txt_7月支給4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_7月支給4"
        Me.txt_7月支給4.OutputFormat = resources.GetString("txt_7月支給4.OutputFormat")
        Me.txt_7月支給4.ShrinkToFit = True
        Me.txt_7月支給4.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_7月支給4.Text = "99"
        CType(Me.txt_7月支給4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.8424134!
        CType(Me.txt_7月支給4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
        CType(Me.txt_7月支給3, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "支給3"
        CType(Me.txt_7月支給3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
        CType(Me.txt_7月支給3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.803151!
        CType(Me.txt_7月支給3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_7月支給3"
        Me.txt_7月支給3.OutputFormat = resources.GetString("txt_7月支給3.OutputFormat")
        Me.txt_7月支給3.ShrinkToFit = True
        Me.txt_7月支給3.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_7月支給3.Text = "99"
        CType(Me.txt_7月支給3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.7085551!
        CType(Me.txt_7月支給3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
        CType(Me.txt_7月支給2, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "支給2"
        CType(Me.txt_7月支給2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
        CType(Me.txt_7月支給2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.803151!
        CType(Me.txt_7月支給2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_7月支給2"
        Me.txt_7月支給2.OutputFormat = resources.GetString("txt_7月支給2.OutputFormat")
        Me.txt_7月支給2.ShrinkToFit = True
        Me.txt_7月支給2.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_7月支給2.Text = "99"
        CType(Me.txt_7月支給2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.5746969!
        CType(Me.txt_7月支給2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
        CType(Me.txt_8月支給11, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "支給11"
        CType(Me.txt_8月支給11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
        CType(Me.txt_8月支給11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.437009!
        CType(Me.txt_8月支給11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_8月支給11"
        Me.txt_8月支給11.OutputFormat = resources.GetString("txt_8月支給11.OutputFormat")
        Me.txt_8月支給11.ShrinkToFit = True
        Me.txt_8月支給11.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_8月支給11.Text = "99"
        CType(Me.txt_8月支給11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.779422!
        CType(Me.txt_8月支給11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
        CType(Me.txt_8月支給12, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "支給12"
        CType(Me.txt_8月支給12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
        CType(Me.txt_8月支給12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.437009!
        CType(Me.txt_8月支給12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_8月支給12"
        Me.txt_8月支給12.OutputFormat = resources.GetString("txt_8月支給12.OutputFormat")
        Me.txt_8月支給12.ShrinkToFit = True
        Me.txt_8月支給12.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_8月支給12.Text = "99"
        CType(Me.txt_8月支給12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.91328!
        CType(Me.txt_8月支給12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
        CType(Me.txt_8月支給13, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "支給13"
        CType(Me.txt_8月支給13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
        CType(Me.txt_8月支給13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.437009!
        CType(Me.txt_8月支給13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_8月支給13"
        Me.txt_8月支給13.OutputFormat = resources.GetString("txt_8月支給13.OutputFormat")
        Me.txt_8月支給13.ShrinkToFit = True
        Me.txt_8月支給13.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_8月支給13.Text = "99"
        CType(Me.txt_8月支給13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.047137!
        CType(Me.txt_8月支給13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
        CType(Me.txt_8月支給14, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "支給14"
        CType(Me.txt_8月支給14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
        CType(Me.txt_8月支給14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.437009!
        CType(Me.txt_8月支給14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_8月支給14"
        Me.txt_8月支給14.OutputFormat = resources.GetString("txt_8月支給14.OutputFormat")
        Me.txt_8月支給14.ShrinkToFit = True
        Me.txt_8月支給14.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_8月支給14.Text = "99"
        CType(Me.txt_8月支給14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.180996!
        CType(Me.txt_8月支給14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
        CType(Me.txt_8月控除13, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "支給20"
        CType(Me.txt_8月控除13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
        CType(Me.txt_8月控除13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.437009!
        CType(Me.txt_8月控除13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_8月控除13"
        Me.txt_8月控除13.OutputFormat = resources.GetString("txt_8月控除13.OutputFormat")
        Me.txt_8月控除13.ShrinkToFit = True
        Me.txt_8月控除13.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; vertical-ali" &
    "gn: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-w" &
    "rap-mode: nowrap"
        Me.txt_8月控除13.Text = "99"
        CType(Me.txt_8月控除13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.992019!
        CType(Me.txt_8月控除13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
        CType(Me.txt_8月支給20, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "支給15"
        CType(Me.txt_8月支給20, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
        CType(Me.txt_8月支給20, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.437009!
        CType(Me.txt_8月支給20, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_8月支給20"
        Me.txt_8月支給20.OutputFormat = resources.GetString("txt_8月支給20.OutputFormat")
        Me.txt_8月支給20.ShrinkToFit = True
        Me.txt_8月支給20.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_8月支給20.Text = "99"
        CType(Me.txt_8月支給20, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.984146!
        CType(Me.txt_8月支給20, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
        CType(Me.txt_8月支給合計, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "支給16"
        CType(Me.txt_8月支給合計, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
        CType(Me.txt_8月支給合計, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.437009!
        CType(Me.txt_8月支給合計, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_8月支給合計"
        Me.txt_8月支給合計.OutputFormat = resources.GetString("txt_8月支給合計.OutputFormat")
        Me.txt_8月支給合計.ShrinkToFit = True
        Me.txt_8月支給合計.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_8月支給合計.Text = "99"
        CType(Me.txt_8月支給合計, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.251862!
        CType(Me.txt_8月支給合計, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
        CType(Me.txt_8月控除2, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "支給17"
        CType(Me.txt_8月控除2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
        CType(Me.txt_8月控除2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.437009!
        CType(Me.txt_8月控除2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_8月控除2"
        Me.txt_8月控除2.OutputFormat = resources.GetString("txt_8月控除2.OutputFormat")
        Me.txt_8月控除2.ShrinkToFit = True
        Me.txt_8月控除2.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_8月控除2.Text = "99"
        CType(Me.txt_8月控除2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.519578!
        CType(Me.txt_8月控除2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
        CType(Me.txt_8月控除4, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "支給18"
        CType(Me.txt_8月控除4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
        CType(Me.txt_8月控除4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.437009!
        CType(Me.txt_8月控除4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_8月控除4"
        Me.txt_8月控除4.OutputFormat = resources.GetString("txt_8月控除4.OutputFormat")
        Me.txt_8月控除4.ShrinkToFit = True
        Me.txt_8月控除4.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_8月控除4.Text = "99"
        CType(Me.txt_8月控除4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.787294!
        CType(Me.txt_8月控除4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
        CType(Me.txt_8月控除12, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "支給19"
        CType(Me.txt_8月控除12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
        CType(Me.txt_8月控除12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.437009!
        CType(Me.txt_8月控除12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_8月控除12"
        Me.txt_8月控除12.OutputFormat = resources.GetString("txt_8月控除12.OutputFormat")
        Me.txt_8月控除12.ShrinkToFit = True
        Me.txt_8月控除12.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_8月控除12.Text = "99"
        CType(Me.txt_8月控除12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.85816!
        CType(Me.txt_8月控除12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
        CType(Me.txt_8月支給15, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "健康保険"
        CType(Me.txt_8月支給15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
        CType(Me.txt_8月支給15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.437009!
        CType(Me.txt_8月支給15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_8月支給15"
        Me.txt_8月支給15.OutputFormat = resources.GetString("txt_8月支給15.OutputFormat")
        Me.txt_8月支給15.ShrinkToFit = True
        Me.txt_8月支給15.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_8月支給15.Text = "99"
        CType(Me.txt_8月支給15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.314855!
        CType(Me.txt_8月支給15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
        CType(Me.txt_8月支給16, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "介護保険料"
        CType(Me.txt_8月支給16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
        CType(Me.txt_8月支給16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.437009!
        CType(Me.txt_8月支給16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_8月支給16"
        Me.txt_8月支給16.OutputFormat = resources.GetString("txt_8月支給16.OutputFormat")
        Me.txt_8月支給16.ShrinkToFit = True
        Me.txt_8月支給16.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_8月支給16.Text = "99"
        CType(Me.txt_8月支給16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.448713!
        CType(Me.txt_8月支給16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
        CType(Me.txt_8月支給17, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "厚生年金"
        CType(Me.txt_8月支給17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
        CType(Me.txt_8月支給17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.437009!
        CType(Me.txt_8月支給17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_8月支給17"
        Me.txt_8月支給17.OutputFormat = resources.GetString("txt_8月支給17.OutputFormat")
        Me.txt_8月支給17.ShrinkToFit = True
        Me.txt_8月支給17.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_8月支給17.Text = "99"
        CType(Me.txt_8月支給17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.582571!
        CType(Me.txt_8月支給17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
        CType(Me.txt_8月支給18, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "雇用保険料"
        CType(Me.txt_8月支給18, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
        CType(Me.txt_8月支給18, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.437009!
        CType(Me.txt_8月支給18, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_8月支給18"
        Me.txt_8月支給18.OutputFormat = resources.GetString("txt_8月支給18.OutputFormat")
        Me.txt_8月支給18.ShrinkToFit = True
        Me.txt_8月支給18.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_8月支給18.Text = "99"
        CType(Me.txt_8月支給18, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.716429!
        CType(Me.txt_8月支給18, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
        CType(Me.txt_8月控除15, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "控除10"
        CType(Me.txt_8月控除15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
        CType(Me.txt_8月控除15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.437009!
        CType(Me.txt_8月控除15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_8月控除15"
        Me.txt_8月控除15.OutputFormat = resources.GetString("txt_8月控除15.OutputFormat")
        Me.txt_8月控除15.ShrinkToFit = True
        Me.txt_8月控除15.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; vertical-ali" &
    "gn: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-w" &
    "rap-mode: nowrap"
        Me.txt_8月控除15.Text = "99"
        CType(Me.txt_8月控除15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.259735!
        CType(Me.txt_8月控除15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
        CType(Me.txt_8月支給19, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "社会保険合計"
        CType(Me.txt_8月支給19, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
        CType(Me.txt_8月支給19, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.437009!
        CType(Me.txt_8月支給19, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_8月支給19"
        Me.txt_8月支給19.OutputFormat = resources.GetString("txt_8月支給19.OutputFormat")
        Me.txt_8月支給19.ShrinkToFit = True
        Me.txt_8月支給19.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_8月支給19.Text = "99"
        CType(Me.txt_8月支給19, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.850287!
        CType(Me.txt_8月支給19, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
        CType(Me.txt_8月控除3, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "所得税"
        CType(Me.txt_8月控除3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
        CType(Me.txt_8月控除3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.437009!
        CType(Me.txt_8月控除3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_8月控除3"
        Me.txt_8月控除3.OutputFormat = resources.GetString("txt_8月控除3.OutputFormat")
        Me.txt_8月控除3.ShrinkToFit = True
        Me.txt_8月控除3.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_8月控除3.Text = "99"
        CType(Me.txt_8月控除3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.653436!
        CType(Me.txt_8月控除3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
        CType(Me.txt_8月控除5, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "住民税"
        CType(Me.txt_8月控除5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
        CType(Me.txt_8月控除5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.437009!
        CType(Me.txt_8月控除5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_8月控除5"
        Me.txt_8月控除5.OutputFormat = resources.GetString("txt_8月控除5.OutputFormat")
        Me.txt_8月控除5.ShrinkToFit = True
        Me.txt_8月控除5.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_8月控除5.Text = "99"
        CType(Me.txt_8月控除5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.921153!
        CType(Me.txt_8月控除5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
        CType(Me.txt_8月控除14, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "控除9"
        CType(Me.txt_8月控除14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
        CType(Me.txt_8月控除14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.437009!
        CType(Me.txt_8月控除14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_8月控除14"
        Me.txt_8月控除14.OutputFormat = resources.GetString("txt_8月控除14.OutputFormat")
        Me.txt_8月控除14.ShrinkToFit = True
        Me.txt_8月控除14.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_8月控除14.Text = "99"
        CType(Me.txt_8月控除14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.125877!
        CType(Me.txt_8月控除14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
        CType(Me.txt_8月控除18, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "控除11"
        CType(Me.txt_8月控除18, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
        CType(Me.txt_8月控除18, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.437009!
        CType(Me.txt_8月控除18, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_8月控除18"
        Me.txt_8月控除18.OutputFormat = resources.GetString("txt_8月控除18.OutputFormat")
        Me.txt_8月控除18.ShrinkToFit = True
        Me.txt_8月控除18.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_8月控除18.Text = "99"
        CType(Me.txt_8月控除18, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.66131!
        CType(Me.txt_8月控除18, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
        CType(Me.txt_8月控除1, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "控除12"
        CType(Me.txt_8月控除1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
        CType(Me.txt_8月控除1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.437009!
        CType(Me.txt_8月控除1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_8月控除1"
        Me.txt_8月控除1.OutputFormat = resources.GetString("txt_8月控除1.OutputFormat")
        Me.txt_8月控除1.ShrinkToFit = True
        Me.txt_8月控除1.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_8月控除1.Text = "99"
        CType(Me.txt_8月控除1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.38572!
        CType(Me.txt_8月控除1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
        CType(Me.txt_8月控除7, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "控除13"
        CType(Me.txt_8月控除7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
        CType(Me.txt_8月控除7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.437009!
        CType(Me.txt_8月控除7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_8月控除7"
        Me.txt_8月控除7.OutputFormat = resources.GetString("txt_8月控除7.OutputFormat")
        Me.txt_8月控除7.ShrinkToFit = True
        Me.txt_8月控除7.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_8月控除7.Text = "99"
        CType(Me.txt_8月控除7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.188869!
        CType(Me.txt_8月控除7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
        CType(Me.txt_8月控除8, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "控除14"
        CType(Me.txt_8月控除8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
        CType(Me.txt_8月控除8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.437009!
        CType(Me.txt_8月控除8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_8月控除8"
        Me.txt_8月控除8.OutputFormat = resources.GetString("txt_8月控除8.OutputFormat")
        Me.txt_8月控除8.ShrinkToFit = True
        Me.txt_8月控除8.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_8月控除8.Text = "99"
        CType(Me.txt_8月控除8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.322728!
        CType(Me.txt_8月控除8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
        CType(Me.txt_8月控除17, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "控除20"
        CType(Me.txt_8月控除17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
        CType(Me.txt_8月控除17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.437009!
        CType(Me.txt_8月控除17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_8月控除17"
        Me.txt_8月控除17.OutputFormat = resources.GetString("txt_8月控除17.OutputFormat")
        Me.txt_8月控除17.ShrinkToFit = True
        Me.txt_8月控除17.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; vertical-ali" &
    "gn: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-w" &
    "rap-mode: nowrap"
        Me.txt_8月控除17.Text = "99"
        CType(Me.txt_8月控除17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.527452!
        CType(Me.txt_8月控除17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
        CType(Me.txt_8月控除6, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "控除15"
        CType(Me.txt_8月控除6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
        CType(Me.txt_8月控除6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.437009!
        CType(Me.txt_8月控除6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_8月控除6"
        Me.txt_8月控除6.OutputFormat = resources.GetString("txt_8月控除6.OutputFormat")
        Me.txt_8月控除6.ShrinkToFit = True
        Me.txt_8月控除6.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_8月控除6.Text = "99"
        CType(Me.txt_8月控除6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.055011!
        CType(Me.txt_8月控除6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
        CType(Me.txt_8月控除9, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "控除16"
        CType(Me.txt_8月控除9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
        CType(Me.txt_8月控除9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.437009!
        CType(Me.txt_8月控除9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_8月控除9"
        Me.txt_8月控除9.OutputFormat = resources.GetString("txt_8月控除9.OutputFormat")
        Me.txt_8月控除9.ShrinkToFit = True
        Me.txt_8月控除9.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_8月控除9.Text = "99"
        CType(Me.txt_8月控除9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.456586!
        CType(Me.txt_8月控除9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
        CType(Me.txt_8月控除10, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "控除17"
        CType(Me.txt_8月控除10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
        CType(Me.txt_8月控除10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.437009!
        CType(Me.txt_8月控除10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_8月控除10"
        Me.txt_8月控除10.OutputFormat = resources.GetString("txt_8月控除10.OutputFormat")
        Me.txt_8月控除10.ShrinkToFit = True
        Me.txt_8月控除10.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_8月控除10.Text = "99"
        CType(Me.txt_8月控除10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.590444!
        CType(Me.txt_8月控除10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
        CType(Me.txt_8月控除11, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "控除18"
        CType(Me.txt_8月控除11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
        CType(Me.txt_8月控除11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.437009!
        CType(Me.txt_8月控除11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_8月控除11"
        Me.txt_8月控除11.OutputFormat = resources.GetString("txt_8月控除11.OutputFormat")
        Me.txt_8月控除11.ShrinkToFit = True
        Me.txt_8月控除11.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_8月控除11.Text = "99"
        CType(Me.txt_8月控除11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.724302!
        CType(Me.txt_8月控除11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
        CType(Me.txt_8月控除16, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "控除19"
        CType(Me.txt_8月控除16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
        CType(Me.txt_8月控除16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.437009!
        CType(Me.txt_8月控除16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_8月控除16"
        Me.txt_8月控除16.OutputFormat = resources.GetString("txt_8月控除16.OutputFormat")
        Me.txt_8月控除16.ShrinkToFit = True
        Me.txt_8月控除16.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_8月控除16.Text = "99"
        CType(Me.txt_8月控除16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.393593!
        CType(Me.txt_8月控除16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
        CType(Me.txt_8月控除19, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "総支給金額"
        CType(Me.txt_8月控除19, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
        CType(Me.txt_8月控除19, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.437009!
        CType(Me.txt_8月控除19, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_8月控除19"
        Me.txt_8月控除19.OutputFormat = resources.GetString("txt_8月控除19.OutputFormat")
        Me.txt_8月控除19.ShrinkToFit = True
        Me.txt_8月控除19.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_8月控除19.Text = "99"
        CType(Me.txt_8月控除19, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.795168!
        CType(Me.txt_8月控除19, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
        CType(Me.txt_8月控除20, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "控除合計額"
        CType(Me.txt_8月控除20, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
        CType(Me.txt_8月控除20, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.437009!
        CType(Me.txt_8月控除20, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_8月控除20"
        Me.txt_8月控除20.OutputFormat = resources.GetString("txt_8月控除20.OutputFormat")
        Me.txt_8月控除20.ShrinkToFit = True
        Me.txt_8月控除20.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_8月控除20.Text = "99"
        CType(Me.txt_8月控除20, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.929026!
        CType(Me.txt_8月控除20, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
        CType(Me.txt_8月控除合計, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "差引支給額"
        CType(Me.txt_8月控除合計, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
        CType(Me.txt_8月控除合計, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.437009!
        CType(Me.txt_8月控除合計, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_8月控除合計"
        Me.txt_8月控除合計.OutputFormat = resources.GetString("txt_8月控除合計.OutputFormat")
        Me.txt_8月控除合計.ShrinkToFit = True
        Me.txt_8月控除合計.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_8月控除合計.Text = "99"
        CType(Me.txt_8月控除合計, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.062884!
        CType(Me.txt_8月控除合計, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
        CType(Me.txt_8月差引合計, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "銀行1振込額"
        CType(Me.txt_8月差引合計, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
        CType(Me.txt_8月差引合計, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.437009!
        CType(Me.txt_8月差引合計, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_8月差引合計"
        Me.txt_8月差引合計.OutputFormat = resources.GetString("txt_8月差引合計.OutputFormat")
        Me.txt_8月差引合計.ShrinkToFit = True
        Me.txt_8月差引合計.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_8月差引合計.Text = "99"
        CType(Me.txt_8月差引合計, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.464459!
        CType(Me.txt_8月差引合計, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
        CType(Me.txt_8月支給1, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "基本給"
        CType(Me.txt_8月支給1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
        CType(Me.txt_8月支給1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.437009!
        CType(Me.txt_8月支給1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_8月支給1"
        Me.txt_8月支給1.OutputFormat = resources.GetString("txt_8月支給1.OutputFormat")
        Me.txt_8月支給1.ShrinkToFit = True
        Me.txt_8月支給1.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_8月支給1.Text = "99"
        CType(Me.txt_8月支給1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.4408386!
        CType(Me.txt_8月支給1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
        CType(Me.txt_8月支給9, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "支給9"
        CType(Me.txt_8月支給9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
        CType(Me.txt_8月支給9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.437009!
        CType(Me.txt_8月支給9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_8月支給9"
        Me.txt_8月支給9.OutputFormat = resources.GetString("txt_8月支給9.OutputFormat")
        Me.txt_8月支給9.ShrinkToFit = True
        Me.txt_8月支給9.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_8月支給9.Text = "99"
        CType(Me.txt_8月支給9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.511705!
        CType(Me.txt_8月支給9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
        CType(Me.txt_8月支給8, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "支給8"
        CType(Me.txt_8月支給8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
        CType(Me.txt_8月支給8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.437009!
        CType(Me.txt_8月支給8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_8月支給8"
        Me.txt_8月支給8.OutputFormat = resources.GetString("txt_8月支給8.OutputFormat")
        Me.txt_8月支給8.ShrinkToFit = True
        Me.txt_8月支給8.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_8月支給8.Text = "99"
        CType(Me.txt_8月支給8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.377847!

    End Sub

#End Region

End Class
