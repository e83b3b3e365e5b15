Partial Public Class rptSLY0550_賃金台帳印刷
	Inherits GrapeCity.ActiveReports.SectionReport

	'メモ: 以下のプロシージャは ActiveReports デザイナーで必要です。
	'ActiveReports デザイナーを使用して変更できます。
	'コード エディターを使って変更しないでください。
	Private Sub InitializeComponentPart16()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptSLY0550_賃金台帳印刷))
		Me.txt_賞与1控除8.Top = 4.322728!
		Me.txt_賞与1控除8.Width = 0.5866142!
		Me.txt_賞与1控除17.DataField = "控除20"
		Me.txt_賞与1控除17.Height = 0.1338583!
		Me.txt_賞与1控除17.Left = 8.6063!
		Me.txt_賞与1控除17.Name = "txt_賞与1控除17"
		Me.txt_賞与1控除17.OutputFormat = resources.GetString("txt_賞与1控除17.OutputFormat")
		Me.txt_賞与1控除17.ShrinkToFit = True
		Me.txt_賞与1控除17.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; vertical-al" &
			"ign: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo" &
			"-wrap-mode: nowrap"
		Me.txt_賞与1控除17.Text = "99"
		Me.txt_賞与1控除17.Top = 5.527452!
		Me.txt_賞与1控除17.Width = 0.5866142!
		Me.txt_賞与1控除6.DataField = "控除15"
		Me.txt_賞与1控除6.Height = 0.1338583!
		Me.txt_賞与1控除6.Left = 8.6063!
		Me.txt_賞与1控除6.Name = "txt_賞与1控除6"
		Me.txt_賞与1控除6.OutputFormat = resources.GetString("txt_賞与1控除6.OutputFormat")
		Me.txt_賞与1控除6.ShrinkToFit = True
		Me.txt_賞与1控除6.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
			"o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
		Me.txt_賞与1控除6.Text = "99"
		Me.txt_賞与1控除6.Top = 4.055011!
		Me.txt_賞与1控除6.Width = 0.5866142!
		Me.txt_賞与1控除9.DataField = "控除16"
		Me.txt_賞与1控除9.Height = 0.1338583!
		Me.txt_賞与1控除9.Left = 8.6063!
		Me.txt_賞与1控除9.Name = "txt_賞与1控除9"
		Me.txt_賞与1控除9.OutputFormat = resources.GetString("txt_賞与1控除9.OutputFormat")
		Me.txt_賞与1控除9.ShrinkToFit = True
		Me.txt_賞与1控除9.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
			"o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
		Me.txt_賞与1控除9.Text = "99"
		Me.txt_賞与1控除9.Top = 4.456586!
		Me.txt_賞与1控除9.Width = 0.5866142!
		Me.txt_賞与1控除10.DataField = "控除17"
		Me.txt_賞与1控除10.Height = 0.1338583!
		Me.txt_賞与1控除10.Left = 8.6063!
		Me.txt_賞与1控除10.Name = "txt_賞与1控除10"
		Me.txt_賞与1控除10.OutputFormat = resources.GetString("txt_賞与1控除10.OutputFormat")
		Me.txt_賞与1控除10.ShrinkToFit = True
		Me.txt_賞与1控除10.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
			"o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
		Me.txt_賞与1控除10.Text = "99"
		Me.txt_賞与1控除10.Top = 4.590444!
		Me.txt_賞与1控除10.Width = 0.5866142!
		Me.txt_賞与1控除11.DataField = "控除18"
		Me.txt_賞与1控除11.Height = 0.1338583!
		Me.txt_賞与1控除11.Left = 8.6063!
		Me.txt_賞与1控除11.Name = "txt_賞与1控除11"
		Me.txt_賞与1控除11.OutputFormat = resources.GetString("txt_賞与1控除11.OutputFormat")
		Me.txt_賞与1控除11.ShrinkToFit = True
		Me.txt_賞与1控除11.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
			"o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
		Me.txt_賞与1控除11.Text = "99"
		Me.txt_賞与1控除11.Top = 4.724302!
		Me.txt_賞与1控除11.Width = 0.5866142!
		Me.txt_賞与1控除16.DataField = "控除19"
		Me.txt_賞与1控除16.Height = 0.1338583!
		Me.txt_賞与1控除16.Left = 8.6063!
		Me.txt_賞与1控除16.Name = "txt_賞与1控除16"
		Me.txt_賞与1控除16.OutputFormat = resources.GetString("txt_賞与1控除16.OutputFormat")
		Me.txt_賞与1控除16.ShrinkToFit = True
		Me.txt_賞与1控除16.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
			"o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
		Me.txt_賞与1控除16.Text = "99"
		Me.txt_賞与1控除16.Top = 5.393593!
		Me.txt_賞与1控除16.Width = 0.5866142!
		Me.txt_賞与1控除19.DataField = "総支給金額"
		Me.txt_賞与1控除19.Height = 0.1338583!
		Me.txt_賞与1控除19.Left = 8.6063!
		Me.txt_賞与1控除19.Name = "txt_賞与1控除19"
		Me.txt_賞与1控除19.OutputFormat = resources.GetString("txt_賞与1控除19.OutputFormat")
		Me.txt_賞与1控除19.ShrinkToFit = True
		Me.txt_賞与1控除19.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
			"o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
		Me.txt_賞与1控除19.Text = "99"
		Me.txt_賞与1控除19.Top = 5.795168!
		Me.txt_賞与1控除19.Width = 0.5866142!
		Me.txt_賞与1控除20.DataField = "控除合計額"
		Me.txt_賞与1控除20.Height = 0.1338583!
		Me.txt_賞与1控除20.Left = 8.6063!
		Me.txt_賞与1控除20.Name = "txt_賞与1控除20"
		Me.txt_賞与1控除20.OutputFormat = resources.GetString("txt_賞与1控除20.OutputFormat")
		Me.txt_賞与1控除20.ShrinkToFit = True
		Me.txt_賞与1控除20.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
			"o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
		Me.txt_賞与1控除20.Text = "99"
		Me.txt_賞与1控除20.Top = 5.929026!
		Me.txt_賞与1控除20.Width = 0.5866142!
		Me.txt_賞与2控除13.DataField = "支給20"
		Me.txt_賞与2控除13.Height = 0.1338583!
		Me.txt_賞与2控除13.Left = 9.196852!
		Me.txt_賞与2控除13.Name = "txt_賞与2控除13"
		Me.txt_賞与2控除13.OutputFormat = resources.GetString("txt_賞与2控除13.OutputFormat")
		Me.txt_賞与2控除13.ShrinkToFit = True
		Me.txt_賞与2控除13.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; vertical-al" &
			"ign: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo" &
			"-wrap-mode: nowrap"
		Me.txt_賞与2控除13.Text = "99"
		Me.txt_賞与2控除13.Top = 4.992019!
		Me.txt_賞与2控除13.Width = 0.5866142!
		Me.txt_賞与2控除2.DataField = "支給17"
		Me.txt_賞与2控除2.Height = 0.1338583!
		Me.txt_賞与2控除2.Left = 9.196852!
		Me.txt_賞与2控除2.Name = "txt_賞与2控除2"
		Me.txt_賞与2控除2.OutputFormat = resources.GetString("txt_賞与2控除2.OutputFormat")
		Me.txt_賞与2控除2.ShrinkToFit = True
		Me.txt_賞与2控除2.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
			"o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
		Me.txt_賞与2控除2.Text = "99"
		Me.txt_賞与2控除2.Top = 3.519578!
		Me.txt_賞与2控除2.Width = 0.5866142!
		Me.txt_賞与2控除4.DataField = "支給18"
		Me.txt_賞与2控除4.Height = 0.1338583!
		Me.txt_賞与2控除4.Left = 9.196852!
		Me.txt_賞与2控除4.Name = "txt_賞与2控除4"
		Me.txt_賞与2控除4.OutputFormat = resources.GetString("txt_賞与2控除4.OutputFormat")
		Me.txt_賞与2控除4.ShrinkToFit = True
		Me.txt_賞与2控除4.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
			"o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
		Me.txt_賞与2控除4.Text = "99"
		Me.txt_賞与2控除4.Top = 3.787294!
		Me.txt_賞与2控除4.Width = 0.5866142!
		Me.txt_賞与2控除12.DataField = "支給19"
		Me.txt_賞与2控除12.Height = 0.1338583!
		Me.txt_賞与2控除12.Left = 9.196852!
		Me.txt_賞与2控除12.Name = "txt_賞与2控除12"
		Me.txt_賞与2控除12.OutputFormat = resources.GetString("txt_賞与2控除12.OutputFormat")
		Me.txt_賞与2控除12.ShrinkToFit = True
		Me.txt_賞与2控除12.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
			"o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
		Me.txt_賞与2控除12.Text = "99"
		Me.txt_賞与2控除12.Top = 4.85816!
		Me.txt_賞与2控除12.Width = 0.5866142!
		Me.txt_賞与2控除15.DataField = "控除10"
		Me.txt_賞与2控除15.Height = 0.1338583!
		Me.txt_賞与2控除15.Left = 9.196852!
		Me.txt_賞与2控除15.Name = "txt_賞与2控除15"
		Me.txt_賞与2控除15.OutputFormat = resources.GetString("txt_賞与2控除15.OutputFormat")
		Me.txt_賞与2控除15.ShrinkToFit = True
		Me.txt_賞与2控除15.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; vertical-al" &
			"ign: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo" &
			"-wrap-mode: nowrap"
		Me.txt_賞与2控除15.Text = "99"
		Me.txt_賞与2控除15.Top = 5.259735!
		Me.txt_賞与2控除15.Width = 0.5866142!
		Me.txt_賞与2控除3.DataField = "所得税"
		Me.txt_賞与2控除3.Height = 0.1338583!
		Me.txt_賞与2控除3.Left = 9.196852!
		Me.txt_賞与2控除3.Name = "txt_賞与2控除3"
		Me.txt_賞与2控除3.OutputFormat = resources.GetString("txt_賞与2控除3.OutputFormat")
		Me.txt_賞与2控除3.ShrinkToFit = True
		Me.txt_賞与2控除3.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
			"o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
		Me.txt_賞与2控除3.Text = "99"
		Me.txt_賞与2控除3.Top = 3.653436!
		Me.txt_賞与2控除3.Width = 0.5866142!
		Me.txt_賞与2控除5.DataField = "住民税"
		Me.txt_賞与2控除5.Height = 0.1338583!
		Me.txt_賞与2控除5.Left = 9.196852!
		Me.txt_賞与2控除5.Name = "txt_賞与2控除5"
		Me.txt_賞与2控除5.OutputFormat = resources.GetString("txt_賞与2控除5.OutputFormat")
		Me.txt_賞与2控除5.ShrinkToFit = True
		Me.txt_賞与2控除5.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
			"o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
		Me.txt_賞与2控除5.Text = "99"
		Me.txt_賞与2控除5.Top = 3.921153!
		Me.txt_賞与2控除5.Width = 0.5866142!
		Me.txt_賞与2控除14.DataField = "控除9"
		Me.txt_賞与2控除14.Height = 0.1338583!
		Me.txt_賞与2控除14.Left = 9.196852!
		Me.txt_賞与2控除14.Name = "txt_賞与2控除14"
		Me.txt_賞与2控除14.OutputFormat = resources.GetString("txt_賞与2控除14.OutputFormat")
		Me.txt_賞与2控除14.ShrinkToFit = True
		Me.txt_賞与2控除14.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
			"o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
		Me.txt_賞与2控除14.Text = "99"
		Me.txt_賞与2控除14.Top = 5.125877!
		Me.txt_賞与2控除14.Width = 0.5866142!
		Me.txt_賞与2控除18.DataField = "控除11"
		Me.txt_賞与2控除18.Height = 0.1338583!
		Me.txt_賞与2控除18.Left = 9.196852!
		Me.txt_賞与2控除18.Name = "txt_賞与2控除18"
		Me.txt_賞与2控除18.OutputFormat = resources.GetString("txt_賞与2控除18.OutputFormat")
		Me.txt_賞与2控除18.ShrinkToFit = True
		Me.txt_賞与2控除18.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
			"o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
		Me.txt_賞与2控除18.Text = "99"
		Me.txt_賞与2控除18.Top = 5.66131!
		Me.txt_賞与2控除18.Width = 0.5866142!
		Me.txt_賞与2控除1.DataField = "控除12"
		Me.txt_賞与2控除1.Height = 0.1338583!
		Me.txt_賞与2控除1.Left = 9.196852!
		Me.txt_賞与2控除1.Name = "txt_賞与2控除1"
		Me.txt_賞与2控除1.OutputFormat = resources.GetString("txt_賞与2控除1.OutputFormat")
		Me.txt_賞与2控除1.ShrinkToFit = True
		Me.txt_賞与2控除1.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
			"o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
		Me.txt_賞与2控除1.Text = "99"
		Me.txt_賞与2控除1.Top = 3.38572!
		Me.txt_賞与2控除1.Width = 0.5866142!
		Me.txt_賞与2控除7.DataField = "控除13"
		Me.txt_賞与2控除7.Height = 0.1338583!
		Me.txt_賞与2控除7.Left = 9.196852!
		Me.txt_賞与2控除7.Name = "txt_賞与2控除7"
		Me.txt_賞与2控除7.OutputFormat = resources.GetString("txt_賞与2控除7.OutputFormat")
		Me.txt_賞与2控除7.ShrinkToFit = True
		Me.txt_賞与2控除7.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
			"o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
		Me.txt_賞与2控除7.Text = "99"
		Me.txt_賞与2控除7.Top = 4.188869!
		Me.txt_賞与2控除7.Width = 0.5866142!
		Me.txt_賞与2控除8.DataField = "控除14"
		Me.txt_賞与2控除8.Height = 0.1338583!
		Me.txt_賞与2控除8.Left = 9.196852!
		Me.txt_賞与2控除8.Name = "txt_賞与2控除8"
		Me.txt_賞与2控除8.OutputFormat = resources.GetString("txt_賞与2控除8.OutputFormat")
		Me.txt_賞与2控除8.ShrinkToFit = True
		Me.txt_賞与2控除8.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
			"o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
		Me.txt_賞与2控除8.Text = "99"
		Me.txt_賞与2控除8.Top = 4.322728!
		Me.txt_賞与2控除8.Width = 0.5866142!
		Me.txt_賞与2控除17.DataField = "控除20"
		Me.txt_賞与2控除17.Height = 0.1338583!
		Me.txt_賞与2控除17.Left = 9.196852!
		Me.txt_賞与2控除17.Name = "txt_賞与2控除17"
		Me.txt_賞与2控除17.OutputFormat = resources.GetString("txt_賞与2控除17.OutputFormat")
		Me.txt_賞与2控除17.ShrinkToFit = True
		Me.txt_賞与2控除17.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; vertical-al" &
			"ign: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo" &
			"-wrap-mode: nowrap"
		Me.txt_賞与2控除17.Text = "99"
		Me.txt_賞与2控除17.Top = 5.527452!
		Me.txt_賞与2控除17.Width = 0.5866142!
		Me.txt_賞与2控除6.DataField = "控除15"
		Me.txt_賞与2控除6.Height = 0.1338583!
		Me.txt_賞与2控除6.Left = 9.196852!
		Me.txt_賞与2控除6.Name = "txt_賞与2控除6"
		Me.txt_賞与2控除6.OutputFormat = resources.GetString("txt_賞与2控除6.OutputFormat")
		Me.txt_賞与2控除6.ShrinkToFit = True
		Me.txt_賞与2控除6.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
			"o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
		Me.txt_賞与2控除6.Text = "99"
		Me.txt_賞与2控除6.Top = 4.055011!
		Me.txt_賞与2控除6.Width = 0.5866142!
		Me.txt_賞与2控除9.DataField = "控除16"
		Me.txt_賞与2控除9.Height = 0.1338583!
		Me.txt_賞与2控除9.Left = 9.196852!
		Me.txt_賞与2控除9.Name = "txt_賞与2控除9"
		Me.txt_賞与2控除9.OutputFormat = resources.GetString("txt_賞与2控除9.OutputFormat")
		Me.txt_賞与2控除9.ShrinkToFit = True
		Me.txt_賞与2控除9.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
			"o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
		Me.txt_賞与2控除9.Text = "99"
		Me.txt_賞与2控除9.Top = 4.456586!
		Me.txt_賞与2控除9.Width = 0.5866142!
		Me.txt_賞与2控除10.DataField = "控除17"
		Me.txt_賞与2控除10.Height = 0.1338583!
		Me.txt_賞与2控除10.Left = 9.196852!
		Me.txt_賞与2控除10.Name = "txt_賞与2控除10"
		Me.txt_賞与2控除10.OutputFormat = resources.GetString("txt_賞与2控除10.OutputFormat")
		Me.txt_賞与2控除10.ShrinkToFit = True
		Me.txt_賞与2控除10.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
			"o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
		Me.txt_賞与2控除10.Text = "99"
		Me.txt_賞与2控除10.Top = 4.590444!
		Me.txt_賞与2控除10.Width = 0.5866142!
		Me.txt_賞与2控除11.DataField = "控除18"
		Me.txt_賞与2控除11.Height = 0.1338583!
		Me.txt_賞与2控除11.Left = 9.196852!
		Me.txt_賞与2控除11.Name = "txt_賞与2控除11"
		Me.txt_賞与2控除11.OutputFormat = resources.GetString("txt_賞与2控除11.OutputFormat")
		Me.txt_賞与2控除11.ShrinkToFit = True
		Me.txt_賞与2控除11.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
			"o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
		Me.txt_賞与2控除11.Text = "99"
		Me.txt_賞与2控除11.Top = 4.724302!
		Me.txt_賞与2控除11.Width = 0.5866142!
		Me.txt_賞与2控除16.DataField = "控除19"
		Me.txt_賞与2控除16.Height = 0.1338583!
		Me.txt_賞与2控除16.Left = 9.196852!
		Me.txt_賞与2控除16.Name = "txt_賞与2控除16"
		Me.txt_賞与2控除16.OutputFormat = resources.GetString("txt_賞与2控除16.OutputFormat")
		Me.txt_賞与2控除16.ShrinkToFit = True
		Me.txt_賞与2控除16.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
			"o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
		Me.txt_賞与2控除16.Text = "99"
		Me.txt_賞与2控除16.Top = 5.393593!
		Me.txt_賞与2控除16.Width = 0.5866142!
		Me.txt_賞与2控除19.DataField = "総支給金額"
		Me.txt_賞与2控除19.Height = 0.1338583!
		Me.txt_賞与2控除19.Left = 9.196852!
		Me.txt_賞与2控除19.Name = "txt_賞与2控除19"
		Me.txt_賞与2控除19.OutputFormat = resources.GetString("txt_賞与2控除19.OutputFormat")
		Me.txt_賞与2控除19.ShrinkToFit = True
		Me.txt_賞与2控除19.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
			"o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
		Me.txt_賞与2控除19.Text = "99"
		Me.txt_賞与2控除19.Top = 5.795168!
		Me.txt_賞与2控除19.Width = 0.5866142!
		Me.txt_賞与2控除20.DataField = "控除合計額"
		Me.txt_賞与2控除20.Height = 0.1338583!
		Me.txt_賞与2控除20.Left = 9.196852!
		Me.txt_賞与2控除20.Name = "txt_賞与2控除20"
		Me.txt_賞与2控除20.OutputFormat = resources.GetString("txt_賞与2控除20.OutputFormat")
		Me.txt_賞与2控除20.ShrinkToFit = True
		Me.txt_賞与2控除20.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
			"o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
		Me.txt_賞与2控除20.Text = "99"
		Me.txt_賞与2控除20.Top = 5.929026!
		Me.txt_賞与2控除20.Width = 0.5866142!
		Me.txt_賞与3控除13.DataField = "支給20"
		Me.txt_賞与3控除13.Height = 0.1338583!
		Me.txt_賞与3控除13.Left = 9.787403!
		Me.txt_賞与3控除13.Name = "txt_賞与3控除13"
		Me.txt_賞与3控除13.OutputFormat = resources.GetString("txt_賞与3控除13.OutputFormat")
		Me.txt_賞与3控除13.ShrinkToFit = True
		Me.txt_賞与3控除13.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; vertical-al" &
			"ign: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo" &
			"-wrap-mode: nowrap"
		Me.txt_賞与3控除13.Text = "99"
		Me.txt_賞与3控除13.Top = 4.992019!
		Me.txt_賞与3控除13.Width = 0.5866142!
		Me.txt_賞与3控除2.DataField = "支給17"
		Me.txt_賞与3控除2.Height = 0.1338583!
		Me.txt_賞与3控除2.Left = 9.787403!
		Me.txt_賞与3控除2.Name = "txt_賞与3控除2"
		Me.txt_賞与3控除2.OutputFormat = resources.GetString("txt_賞与3控除2.OutputFormat")
		Me.txt_賞与3控除2.ShrinkToFit = True
		Me.txt_賞与3控除2.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
			"o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
		Me.txt_賞与3控除2.Text = "99"
		Me.txt_賞与3控除2.Top = 3.519578!
		Me.txt_賞与3控除2.Width = 0.5866142!
		Me.txt_賞与3控除4.DataField = "支給18"
		Me.txt_賞与3控除4.Height = 0.1338583!
		Me.txt_賞与3控除4.Left = 9.787403!
		Me.txt_賞与3控除4.Name = "txt_賞与3控除4"
		Me.txt_賞与3控除4.OutputFormat = resources.GetString("txt_賞与3控除4.OutputFormat")
		Me.txt_賞与3控除4.ShrinkToFit = True
		Me.txt_賞与3控除4.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
			"o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
		Me.txt_賞与3控除4.Text = "99"
		Me.txt_賞与3控除4.Top = 3.787294!
		Me.txt_賞与3控除4.Width = 0.5866142!
		Me.txt_賞与3控除12.DataField = "支給19"
		Me.txt_賞与3控除12.Height = 0.1338583!
		Me.txt_賞与3控除12.Left = 9.787403!
		Me.txt_賞与3控除12.Name = "txt_賞与3控除12"
		Me.txt_賞与3控除12.OutputFormat = resources.GetString("txt_賞与3控除12.OutputFormat")
		Me.txt_賞与3控除12.ShrinkToFit = True
		Me.txt_賞与3控除12.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
			"o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
		Me.txt_賞与3控除12.Text = "99"
		Me.txt_賞与3控除12.Top = 4.85816!
		Me.txt_賞与3控除12.Width = 0.5866142!
		Me.txt_賞与3控除15.DataField = "控除10"
		Me.txt_賞与3控除15.Height = 0.1338583!
		Me.txt_賞与3控除15.Left = 9.787403!
		Me.txt_賞与3控除15.Name = "txt_賞与3控除15"
		Me.txt_賞与3控除15.OutputFormat = resources.GetString("txt_賞与3控除15.OutputFormat")
		Me.txt_賞与3控除15.ShrinkToFit = True
		Me.txt_賞与3控除15.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; vertical-al" &
			"ign: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo" &
			"-wrap-mode: nowrap"
		Me.txt_賞与3控除15.Text = "99"
		Me.txt_賞与3控除15.Top = 5.259735!
		Me.txt_賞与3控除15.Width = 0.5866142!
		Me.txt_賞与3控除3.DataField = "所得税"
		Me.txt_賞与3控除3.Height = 0.1338583!
		Me.txt_賞与3控除3.Left = 9.787403!
		Me.txt_賞与3控除3.Name = "txt_賞与3控除3"
		Me.txt_賞与3控除3.OutputFormat = resources.GetString("txt_賞与3控除3.OutputFormat")
		Me.txt_賞与3控除3.ShrinkToFit = True
		Me.txt_賞与3控除3.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
			"o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
		Me.txt_賞与3控除3.Text = "99"
		Me.txt_賞与3控除3.Top = 3.653436!
		Me.txt_賞与3控除3.Width = 0.5866142!
		Me.txt_賞与3控除5.DataField = "住民税"
		Me.txt_賞与3控除5.Height = 0.1338583!
		Me.txt_賞与3控除5.Left = 9.787403!
		Me.txt_賞与3控除5.Name = "txt_賞与3控除5"
		Me.txt_賞与3控除5.OutputFormat = resources.GetString("txt_賞与3控除5.OutputFormat")
		Me.txt_賞与3控除5.ShrinkToFit = True
		Me.txt_賞与3控除5.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
			"o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
		Me.txt_賞与3控除5.Text = "99"
		Me.txt_賞与3控除5.Top = 3.921153!
		Me.txt_賞与3控除5.Width = 0.5866142!
		Me.txt_賞与3控除14.DataField = "控除9"
		Me.txt_賞与3控除14.Height = 0.1338583!
		Me.txt_賞与3控除14.Left = 9.787403!
		Me.txt_賞与3控除14.Name = "txt_賞与3控除14"
		Me.txt_賞与3控除14.OutputFormat = resources.GetString("txt_賞与3控除14.OutputFormat")
		Me.txt_賞与3控除14.ShrinkToFit = True
		Me.txt_賞与3控除14.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
			"o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
		Me.txt_賞与3控除14.Text = "99"
		Me.txt_賞与3控除14.Top = 5.125877!
		Me.txt_賞与3控除14.Width = 0.5866142!
		Me.txt_賞与3控除18.DataField = "控除11"
		Me.txt_賞与3控除18.Height = 0.1338583!
		Me.txt_賞与3控除18.Left = 9.787403!
		Me.txt_賞与3控除18.Name = "txt_賞与3控除18"
		Me.txt_賞与3控除18.OutputFormat = resources.GetString("txt_賞与3控除18.OutputFormat")
		Me.txt_賞与3控除18.ShrinkToFit = True
		Me.txt_賞与3控除18.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
			"o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
		Me.txt_賞与3控除18.Text = "99"
		Me.txt_賞与3控除18.Top = 5.66131!
		Me.txt_賞与3控除18.Width = 0.5866142!
		Me.txt_賞与3控除1.DataField = "控除12"
		Me.txt_賞与3控除1.Height = 0.1338583!
		Me.txt_賞与3控除1.Left = 9.787403!
		Me.txt_賞与3控除1.Name = "txt_賞与3控除1"
		Me.txt_賞与3控除1.OutputFormat = resources.GetString("txt_賞与3控除1.OutputFormat")
		Me.txt_賞与3控除1.ShrinkToFit = True
		Me.txt_賞与3控除1.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
			"o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
		Me.txt_賞与3控除1.Text = "99"
		Me.txt_賞与3控除1.Top = 3.38572!
		Me.txt_賞与3控除1.Width = 0.5866142!
		Me.txt_賞与3控除7.DataField = "控除13"
		Me.txt_賞与3控除7.Height = 0.1338583!
		Me.txt_賞与3控除7.Left = 9.787403!
		Me.txt_賞与3控除7.Name = "txt_賞与3控除7"
		Me.txt_賞与3控除7.OutputFormat = resources.GetString("txt_賞与3控除7.OutputFormat")
		Me.txt_賞与3控除7.ShrinkToFit = True
		Me.txt_賞与3控除7.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
			"o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
		Me.txt_賞与3控除7.Text = "99"
		Me.txt_賞与3控除7.Top = 4.188869!
		Me.txt_賞与3控除7.Width = 0.5866142!
		Me.txt_賞与3控除8.DataField = "控除14"
		Me.txt_賞与3控除8.Height = 0.1338583!
		Me.txt_賞与3控除8.Left = 9.787403!
		Me.txt_賞与3控除8.Name = "txt_賞与3控除8"
		Me.txt_賞与3控除8.OutputFormat = resources.GetString("txt_賞与3控除8.OutputFormat")
		Me.txt_賞与3控除8.ShrinkToFit = True
		Me.txt_賞与3控除8.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
			"o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
		Me.txt_賞与3控除8.Text = "99"
		Me.txt_賞与3控除8.Top = 4.322728!
		Me.txt_賞与3控除8.Width = 0.5866142!
		Me.txt_賞与3控除17.DataField = "控除20"
		Me.txt_賞与3控除17.Height = 0.1338583!
		Me.txt_賞与3控除17.Left = 9.787403!
		Me.txt_賞与3控除17.Name = "txt_賞与3控除17"
		Me.txt_賞与3控除17.OutputFormat = resources.GetString("txt_賞与3控除17.OutputFormat")
		Me.txt_賞与3控除17.ShrinkToFit = True
		Me.txt_賞与3控除17.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; vertical-al" &
			"ign: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo" &
			"-wrap-mode: nowrap"
		Me.txt_賞与3控除17.Text = "99"
		Me.txt_賞与3控除17.Top = 5.527452!
		Me.txt_賞与3控除17.Width = 0.5866142!
		Me.txt_賞与3控除6.DataField = "控除15"
		Me.txt_賞与3控除6.Height = 0.1338583!
		Me.txt_賞与3控除6.Left = 9.787403!
		Me.txt_賞与3控除6.Name = "txt_賞与3控除6"
		Me.txt_賞与3控除6.OutputFormat = resources.GetString("txt_賞与3控除6.OutputFormat")
		Me.txt_賞与3控除6.ShrinkToFit = True
		Me.txt_賞与3控除6.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
			"o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
		Me.txt_賞与3控除6.Text = "99"
		Me.txt_賞与3控除6.Top = 4.055011!
		Me.txt_賞与3控除6.Width = 0.5866142!
		Me.txt_賞与3控除9.DataField = "控除16"
		Me.txt_賞与3控除9.Height = 0.1338583!
		Me.txt_賞与3控除9.Left = 9.787403!
		Me.txt_賞与3控除9.Name = "txt_賞与3控除9"
		Me.txt_賞与3控除9.OutputFormat = resources.GetString("txt_賞与3控除9.OutputFormat")
		Me.txt_賞与3控除9.ShrinkToFit = True
		Me.txt_賞与3控除9.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
			"o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
		Me.txt_賞与3控除9.Text = "99"
		Me.txt_賞与3控除9.Top = 4.456586!
		Me.txt_賞与3控除9.Width = 0.5866142!
		Me.txt_賞与3控除10.DataField = "控除17"
		Me.txt_賞与3控除10.Height = 0.1338583!
		Me.txt_賞与3控除10.Left = 9.787403!
		Me.txt_賞与3控除10.Name = "txt_賞与3控除10"
		Me.txt_賞与3控除10.OutputFormat = resources.GetString("txt_賞与3控除10.OutputFormat")
		Me.txt_賞与3控除10.ShrinkToFit = True
		Me.txt_賞与3控除10.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
			"o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
		Me.txt_賞与3控除10.Text = "99"
		Me.txt_賞与3控除10.Top = 4.590444!
		Me.txt_賞与3控除10.Width = 0.5866142!
		Me.txt_賞与3控除11.DataField = "控除18"
		Me.txt_賞与3控除11.Height = 0.1338583!
		Me.txt_賞与3控除11.Left = 9.787403!
		Me.txt_賞与3控除11.Name = "txt_賞与3控除11"
		Me.txt_賞与3控除11.OutputFormat = resources.GetString("txt_賞与3控除11.OutputFormat")
		Me.txt_賞与3控除11.ShrinkToFit = True
		Me.txt_賞与3控除11.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
			"o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
		Me.txt_賞与3控除11.Text = "99"
		Me.txt_賞与3控除11.Top = 4.724302!
		Me.txt_賞与3控除11.Width = 0.5866142!
		Me.txt_賞与3控除16.DataField = "控除19"
		Me.txt_賞与3控除16.Height = 0.1338583!
		Me.txt_賞与3控除16.Left = 9.787403!
		Me.txt_賞与3控除16.Name = "txt_賞与3控除16"
		Me.txt_賞与3控除16.OutputFormat = resources.GetString("txt_賞与3控除16.OutputFormat")
		Me.txt_賞与3控除16.ShrinkToFit = True
		Me.txt_賞与3控除16.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
			"o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
		Me.txt_賞与3控除16.Text = "99"
		Me.txt_賞与3控除16.Top = 5.393593!
		Me.txt_賞与3控除16.Width = 0.5866142!
		Me.txt_賞与3控除19.DataField = "総支給金額"
		Me.txt_賞与3控除19.Height = 0.1338583!
		Me.txt_賞与3控除19.Left = 9.787403!
		Me.txt_賞与3控除19.Name = "txt_賞与3控除19"
		Me.txt_賞与3控除19.OutputFormat = resources.GetString("txt_賞与3控除19.OutputFormat")
		Me.txt_賞与3控除19.ShrinkToFit = True
		Me.txt_賞与3控除19.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
			"o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
		Me.txt_賞与3控除19.Text = "99"
		Me.txt_賞与3控除19.Top = 5.795168!
		Me.txt_賞与3控除19.Width = 0.5866142!
		Me.txt_賞与3控除20.DataField = "控除合計額"
		Me.txt_賞与3控除20.Height = 0.1338583!
		Me.txt_賞与3控除20.Left = 9.787403!
		Me.txt_賞与3控除20.Name = "txt_賞与3控除20"
		Me.txt_賞与3控除20.OutputFormat = resources.GetString("txt_賞与3控除20.OutputFormat")
		Me.txt_賞与3控除20.ShrinkToFit = True
		Me.txt_賞与3控除20.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
			"o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
		Me.txt_賞与3控除20.Text = "99"
		Me.txt_賞与3控除20.Top = 5.929026!
		Me.txt_賞与3控除20.Width = 0.5866142!
		Me.txt_賞与1控除合計.DataField = "差引支給額"
		Me.txt_賞与1控除合計.Height = 0.1338583!
		Me.txt_賞与1控除合計.Left = 8.6063!
		Me.txt_賞与1控除合計.Name = "txt_賞与1控除合計"
		Me.txt_賞与1控除合計.OutputFormat = resources.GetString("txt_賞与1控除合計.OutputFormat")
		Me.txt_賞与1控除合計.ShrinkToFit = True
		Me.txt_賞与1控除合計.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
			"o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
		Me.txt_賞与1控除合計.Text = "99"
		Me.txt_賞与1控除合計.Top = 6.062884!
		Me.txt_賞与1控除合計.Width = 0.5866142!
		Me.txt_賞与1差引合計.DataField = "銀行1振込額"
		Me.txt_賞与1差引合計.Height = 0.1338583!
		Me.txt_賞与1差引合計.Left = 8.6063!
		Me.txt_賞与1差引合計.Name = "txt_賞与1差引合計"
		Me.txt_賞与1差引合計.OutputFormat = resources.GetString("txt_賞与1差引合計.OutputFormat")
		Me.txt_賞与1差引合計.ShrinkToFit = True
		Me.txt_賞与1差引合計.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
			"o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
		Me.txt_賞与1差引合計.Text = "99"
		Me.txt_賞与1差引合計.Top = 6.464459!
		Me.txt_賞与1差引合計.Width = 0.5866142!
		Me.txt_賞与2控除合計.DataField = "差引支給額"
		Me.txt_賞与2控除合計.Height = 0.1338583!
		Me.txt_賞与2控除合計.Left = 9.196852!
		Me.txt_賞与2控除合計.Name = "txt_賞与2控除合計"
		Me.txt_賞与2控除合計.OutputFormat = resources.GetString("txt_賞与2控除合計.OutputFormat")
		Me.txt_賞与2控除合計.ShrinkToFit = True
		Me.txt_賞与2控除合計.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
			"o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
		Me.txt_賞与2控除合計.Text = "99"
		Me.txt_賞与2控除合計.Top = 6.062884!
		Me.txt_賞与2控除合計.Width = 0.5866142!
		Me.txt_賞与2差引合計.DataField = "銀行1振込額"
		Me.txt_賞与2差引合計.Height = 0.1338583!
		Me.txt_賞与2差引合計.Left = 9.196852!
		Me.txt_賞与2差引合計.Name = "txt_賞与2差引合計"
		Me.txt_賞与2差引合計.OutputFormat = resources.GetString("txt_賞与2差引合計.OutputFormat")
		Me.txt_賞与2差引合計.ShrinkToFit = True
		Me.txt_賞与2差引合計.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
			"o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
		Me.txt_賞与2差引合計.Text = "99"
		Me.txt_賞与2差引合計.Top = 6.464459!
		Me.txt_賞与2差引合計.Width = 0.5866142!
		Me.txt_賞与3控除合計.DataField = "差引支給額"
		Me.txt_賞与3控除合計.Height = 0.1338583!
		Me.txt_賞与3控除合計.Left = 9.787403!
		Me.txt_賞与3控除合計.Name = "txt_賞与3控除合計"
		Me.txt_賞与3控除合計.OutputFormat = resources.GetString("txt_賞与3控除合計.OutputFormat")
		Me.txt_賞与3控除合計.ShrinkToFit = True
		Me.txt_賞与3控除合計.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
			"o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
		Me.txt_賞与3控除合計.Text = "99"
		Me.txt_賞与3控除合計.Top = 6.062884!
		Me.txt_賞与3控除合計.Width = 0.5866142!
		Me.txt_賞与3差引合計.DataField = "銀行1振込額"
		Me.txt_賞与3差引合計.Height = 0.1338583!
		Me.txt_賞与3差引合計.Left = 9.787403!
		Me.txt_賞与3差引合計.Name = "txt_賞与3差引合計"
		Me.txt_賞与3差引合計.OutputFormat = resources.GetString("txt_賞与3差引合計.OutputFormat")
		Me.txt_賞与3差引合計.ShrinkToFit = True
		Me.txt_賞与3差引合計.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
			"o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
		Me.txt_賞与3差引合計.Text = "99"
		Me.txt_賞与3差引合計.Top = 6.464459!
		Me.txt_賞与3差引合計.Width = 0.5866142!
		Me.Line18.Height = 0.0!
		Me.Line18.Left = 0.06260034!
		Me.Line18.LineWeight = 1.0!
		Me.Line18.Name = "Line18"
		Me.Line18.Top = 3.38572!
		Me.Line18.Width = 11.04695!
		Me.Line18.X1 = 11.10955!
		Me.Line18.X2 = 0.06260034!
		Me.Line18.Y1 = 3.38572!
		Me.Line18.Y2 = 3.38572!
		Me.Line21.Height = 0.0!
		Me.Line21.Left = 0.06272691!
		Me.Line21.LineWeight = 1.0!
		Me.Line21.Name = "Line21"
		Me.Line21.Top = 3.251862!
		Me.Line21.Width = 11.04694!
		Me.Line21.X1 = 11.10967!
		Me.Line21.X2 = 0.06272691!
		Me.Line21.Y1 = 3.251862!
		Me.Line21.Y2 = 3.251862!
		Me.Line19.Height = 0.0!
		Me.Line19.Left = 0.06260034!
		Me.Line19.LineWeight = 1.0!
		Me.Line19.Name = "Line19"
		Me.Line19.Top = 6.062884!
		Me.Line19.Width = 11.04695!
		Me.Line19.X1 = 11.10955!
		Me.Line19.X2 = 0.06260034!
		Me.Line19.Y1 = 6.062884!
		Me.Line19.Y2 = 6.062884!
		Me.Line26.Height = 0.0!
		Me.Line26.Left = 0.06260034!
		Me.Line26.LineWeight = 1.0!
		Me.Line26.Name = "Line26"
		Me.Line26.Top = 3.921153!
		Me.Line26.Width = 11.04695!
		Me.Line26.X1 = 11.10955!
		Me.Line26.X2 = 0.06260034!
		Me.Line26.Y1 = 3.921153!
		Me.Line26.Y2 = 3.921153!
		Me.Line27.Height = 0.0!
		Me.Line27.Left = 0.06260034!
		Me.Line27.LineWeight = 1.0!
		Me.Line27.Name = "Line27"
		Me.Line27.Top = 4.055011!
		Me.Line27.Width = 11.04695!
		Me.Line27.X1 = 11.10955!
		Me.Line27.X2 = 0.06260034!
		Me.Line27.Y1 = 4.055011!
		Me.Line27.Y2 = 4.055011!
		Me.Label6.Height = 0.1338583!
		Me.Label6.HyperLink = Nothing
		Me.Label6.Left = 0.07165544!
		Me.Label6.Name = "Label6"
		Me.Label6.ShrinkToFit = True
	End Sub

End Class
