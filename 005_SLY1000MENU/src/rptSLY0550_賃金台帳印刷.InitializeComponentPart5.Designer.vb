Partial Public Class rptSLY0550_賃金台帳印刷
    Inherits GrapeCity.ActiveReports.SectionReport

    '''' <summary>
    '''' Required method for Designer support - do not modify
    '''' the contents of this method with the code editor.
    '''' </summary>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptSLY0550_賃金台帳印刷))
        Me.txt_1月控除1.Left = 1.0001!
        Me.txt_1月控除1.Name = "txt_1月控除1"
        Me.txt_1月控除1.OutputFormat = resources.GetString("txt_1月控除1.OutputFormat")
        Me.txt_1月控除1.ShrinkToFit = True
        Me.txt_1月控除1.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; d" &
    "do-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_1月控除1.Text = "99"
        Me.txt_1月控除1.Top = 3.38572!
        Me.txt_1月控除1.Width = 0.5905512!
        Me.lbl_控除12.Height = 0.1338583!
        Me.lbl_控除12.HyperLink = Nothing
        Me.lbl_控除12.Left = 0.07152887!
        Me.lbl_控除12.Name = "lbl_控除12"
        Me.lbl_控除12.ShrinkToFit = True
        Me.lbl_控除12.Style = "color: Blue; font-size: 9.75pt; text-align: center; vertical-align: middle; white" &
    "-space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.lbl_控除12.Text = "控除12"
        Me.lbl_控除12.Top = 4.85816!
        Me.lbl_控除12.Width = 0.9333333!
        Me.txt_1月控除7.DataField = "控除13"
        Me.txt_1月控除7.Height = 0.1338583!
        Me.txt_1月控除7.Left = 1.0001!
        Me.txt_1月控除7.Name = "txt_1月控除7"
        Me.txt_1月控除7.OutputFormat = resources.GetString("txt_1月控除7.OutputFormat")
        Me.txt_1月控除7.ShrinkToFit = True
        Me.txt_1月控除7.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; d" &
    "do-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_1月控除7.Text = "99"
        Me.txt_1月控除7.Top = 4.188869!
        Me.txt_1月控除7.Width = 0.5905512!
        Me.lbl_控除13.Height = 0.1338583!
        Me.lbl_控除13.HyperLink = Nothing
        Me.lbl_控除13.Left = 0.07152887!
        Me.lbl_控除13.Name = "lbl_控除13"
        Me.lbl_控除13.ShrinkToFit = True
        Me.lbl_控除13.Style = "color: Blue; font-size: 9.75pt; text-align: center; vertical-align: middle; white" &
    "-space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.lbl_控除13.Text = "控除13"
        Me.lbl_控除13.Top = 4.992019!
        Me.lbl_控除13.Width = 0.9333333!
        Me.txt_1月控除8.DataField = "控除14"
        Me.txt_1月控除8.Height = 0.1338583!
        Me.txt_1月控除8.Left = 1.0001!
        Me.txt_1月控除8.Name = "txt_1月控除8"
        Me.txt_1月控除8.OutputFormat = resources.GetString("txt_1月控除8.OutputFormat")
        Me.txt_1月控除8.ShrinkToFit = True
        Me.txt_1月控除8.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; d" &
    "do-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_1月控除8.Text = "99"
        Me.txt_1月控除8.Top = 4.322728!
        Me.txt_1月控除8.Width = 0.5905512!
        Me.lbl_控除14.Height = 0.1338583!
        Me.lbl_控除14.HyperLink = Nothing
        Me.lbl_控除14.Left = 0.07152887!
        Me.lbl_控除14.Name = "lbl_控除14"
        Me.lbl_控除14.ShrinkToFit = True
        Me.lbl_控除14.Style = "color: Blue; font-size: 9.75pt; text-align: center; vertical-align: middle; white" &
    "-space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.lbl_控除14.Text = "控除14"
        Me.lbl_控除14.Top = 5.125877!
        Me.lbl_控除14.Width = 0.9333333!
        Me.txt_1月控除17.DataField = "控除20"
        Me.txt_1月控除17.Height = 0.1338583!
        Me.txt_1月控除17.Left = 1.0001!
        Me.txt_1月控除17.Name = "txt_1月控除17"
        Me.txt_1月控除17.OutputFormat = resources.GetString("txt_1月控除17.OutputFormat")
        Me.txt_1月控除17.ShrinkToFit = True
        Me.txt_1月控除17.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; vertical-al" &
    "ign: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-" &
    "wrap-mode: nowrap"
        Me.txt_1月控除17.Text = "99"
        Me.txt_1月控除17.Top = 5.527452!
        Me.txt_1月控除17.Width = 0.5905512!
        Me.lbl_控除20.Height = 0.1338583!
        Me.lbl_控除20.HyperLink = Nothing
        Me.lbl_控除20.Left = 0.07152867!
        Me.lbl_控除20.Name = "lbl_控除20"
        Me.lbl_控除20.ShrinkToFit = True
        Me.lbl_控除20.Style = "color: Blue; font-size: 9.75pt; text-align: center; vertical-align: middle; white" &
    "-space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.lbl_控除20.Text = "特休"
        Me.lbl_控除20.Top = 5.929026!
        Me.lbl_控除20.Width = 0.9333333!
        Me.txt_1月控除6.DataField = "控除15"
        Me.txt_1月控除6.Height = 0.1338583!
        Me.txt_1月控除6.Left = 1.0001!
        Me.txt_1月控除6.Name = "txt_1月控除6"
        Me.txt_1月控除6.OutputFormat = resources.GetString("txt_1月控除6.OutputFormat")
        Me.txt_1月控除6.ShrinkToFit = True
        Me.txt_1月控除6.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; d" &
    "do-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_1月控除6.Text = "99"
        Me.txt_1月控除6.Top = 4.055011!
        Me.txt_1月控除6.Width = 0.5905512!
        Me.lbl_控除15.Height = 0.1338583!
        Me.lbl_控除15.HyperLink = Nothing
        Me.lbl_控除15.Left = 0.07152887!
        Me.lbl_控除15.Name = "lbl_控除15"
        Me.lbl_控除15.ShrinkToFit = True
        Me.lbl_控除15.Style = "color: Blue; font-size: 9.75pt; text-align: center; vertical-align: middle; white" &
    "-space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.lbl_控除15.Text = "Label29"
        Me.lbl_控除15.Top = 5.259735!
        Me.lbl_控除15.Width = 0.9333333!
        Me.txt_1月控除9.DataField = "控除16"
        Me.txt_1月控除9.Height = 0.1338583!
        Me.txt_1月控除9.Left = 1.0001!
        Me.txt_1月控除9.Name = "txt_1月控除9"
        Me.txt_1月控除9.OutputFormat = resources.GetString("txt_1月控除9.OutputFormat")
        Me.txt_1月控除9.ShrinkToFit = True
        Me.txt_1月控除9.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; d" &
    "do-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_1月控除9.Text = "99"
        Me.txt_1月控除9.Top = 4.456586!
        Me.txt_1月控除9.Width = 0.5905512!
        Me.lbl_控除16.Height = 0.1338583!
        Me.lbl_控除16.HyperLink = Nothing
        Me.lbl_控除16.Left = 0.07152887!
        Me.lbl_控除16.Name = "lbl_控除16"
        Me.lbl_控除16.ShrinkToFit = True
        Me.lbl_控除16.Style = "color: Blue; font-size: 9.75pt; text-align: center; vertical-align: middle; white" &
    "-space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.lbl_控除16.Text = "遅早時間"
        Me.lbl_控除16.Top = 5.393593!
        Me.lbl_控除16.Width = 0.9333333!
        Me.txt_1月控除10.DataField = "控除17"
        Me.txt_1月控除10.Height = 0.1338583!
        Me.txt_1月控除10.Left = 1.0001!
        Me.txt_1月控除10.Name = "txt_1月控除10"
        Me.txt_1月控除10.OutputFormat = resources.GetString("txt_1月控除10.OutputFormat")
        Me.txt_1月控除10.ShrinkToFit = True
        Me.txt_1月控除10.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; d" &
    "do-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_1月控除10.Text = "99"
        Me.txt_1月控除10.Top = 4.590444!
        Me.txt_1月控除10.Width = 0.5905512!
        Me.lbl_控除17.Height = 0.1338583!
        Me.lbl_控除17.HyperLink = Nothing
        Me.lbl_控除17.Left = 0.07152887!
        Me.lbl_控除17.Name = "lbl_控除17"
        Me.lbl_控除17.ShrinkToFit = True
        Me.lbl_控除17.Style = "color: Blue; font-size: 9.75pt; text-align: center; vertical-align: middle; white" &
    "-space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.lbl_控除17.Text = "控除17"
        Me.lbl_控除17.Top = 5.527452!
        Me.lbl_控除17.Width = 0.9333333!
        Me.txt_1月控除11.DataField = "控除18"
        Me.txt_1月控除11.Height = 0.1338583!
        Me.txt_1月控除11.Left = 1.0001!
        Me.txt_1月控除11.Name = "txt_1月控除11"
        Me.txt_1月控除11.OutputFormat = resources.GetString("txt_1月控除11.OutputFormat")
        Me.txt_1月控除11.ShrinkToFit = True
        Me.txt_1月控除11.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; d" &
    "do-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_1月控除11.Text = "99"
        Me.txt_1月控除11.Top = 4.724302!
        Me.txt_1月控除11.Width = 0.5905512!
        Me.lbl_控除18.Height = 0.1338583!
        Me.lbl_控除18.HyperLink = Nothing
        Me.lbl_控除18.Left = 0.07152909!
        Me.lbl_控除18.Name = "lbl_控除18"
        Me.lbl_控除18.ShrinkToFit = True
        Me.lbl_控除18.Style = "color: Blue; font-size: 9.75pt; text-align: center; vertical-align: middle; white" &
    "-space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.lbl_控除18.Text = "遅早時間"
        Me.lbl_控除18.Top = 5.66131!
        Me.lbl_控除18.Width = 0.9333333!
        Me.txt_1月控除16.DataField = "控除19"
        Me.txt_1月控除16.Height = 0.1338583!
        Me.txt_1月控除16.Left = 1.0001!
        Me.txt_1月控除16.Name = "txt_1月控除16"
        Me.txt_1月控除16.OutputFormat = resources.GetString("txt_1月控除16.OutputFormat")
        Me.txt_1月控除16.ShrinkToFit = True
        Me.txt_1月控除16.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; d" &
    "do-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_1月控除16.Text = "99"
        Me.txt_1月控除16.Top = 5.393593!
        Me.txt_1月控除16.Width = 0.5905512!
        Me.lbl_控除19.Height = 0.1338583!
        Me.lbl_控除19.HyperLink = Nothing
        Me.lbl_控除19.Left = 0.07152867!
        Me.lbl_控除19.Name = "lbl_控除19"
        Me.lbl_控除19.ShrinkToFit = True
        Me.lbl_控除19.Style = "color: Blue; font-size: 9.75pt; text-align: center; vertical-align: middle; white" &
    "-space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.lbl_控除19.Text = "遅早時間"
        Me.lbl_控除19.Top = 5.795168!
        Me.lbl_控除19.Width = 0.9333333!
        Me.lbl_控除1.Height = 0.1338583!
        Me.lbl_控除1.HyperLink = Nothing
        Me.lbl_控除1.Left = 0.07152887!
        Me.lbl_控除1.Name = "lbl_控除1"
        Me.lbl_控除1.ShrinkToFit = True
        Me.lbl_控除1.Style = "color: Blue; font-size: 9.75pt; text-align: center; vertical-align: middle; white-" &
    "space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.lbl_控除1.Text = "控除1"
        Me.lbl_控除1.Top = 3.38572!
        Me.lbl_控除1.Width = 0.9333333!
        Me.lbl_控除2.Height = 0.1338583!
        Me.lbl_控除2.HyperLink = Nothing
        Me.lbl_控除2.Left = 0.07152887!
        Me.lbl_控除2.Name = "lbl_控除2"
        Me.lbl_控除2.ShrinkToFit = True
        Me.lbl_控除2.Style = "color: Blue; font-size: 9.75pt; text-align: center; vertical-align: middle; white-" &
    "space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.lbl_控除2.Text = "控除2"
        Me.lbl_控除2.Top = 3.519578!
        Me.lbl_控除2.Width = 0.9333333!
        Me.lbl_控除3.Height = 0.1338583!
        Me.lbl_控除3.HyperLink = Nothing
        Me.lbl_控除3.Left = 0.07152887!
        Me.lbl_控除3.Name = "lbl_控除3"
        Me.lbl_控除3.ShrinkToFit = True
        Me.lbl_控除3.Style = "color: Blue; font-size: 9.75pt; text-align: center; vertical-align: middle; white-" &
    "space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.lbl_控除3.Text = "控除3"
        Me.lbl_控除3.Top = 3.653436!
        Me.lbl_控除3.Width = 0.9333333!
        Me.lbl_控除4.Height = 0.1338583!
        Me.lbl_控除4.HyperLink = Nothing
        Me.lbl_控除4.Left = 0.07152887!
        Me.lbl_控除4.Name = "lbl_控除4"
        Me.lbl_控除4.ShrinkToFit = True
        Me.lbl_控除4.Style = "color: Blue; font-size: 9.75pt; text-align: center; vertical-align: middle; white-" &
    "space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.lbl_控除4.Text = "控除4"
        Me.lbl_控除4.Top = 3.787294!
        Me.lbl_控除4.Width = 0.9333333!
        Me.lbl_控除10.Height = 0.1338583!
        Me.lbl_控除10.HyperLink = Nothing
        Me.lbl_控除10.Left = 0.07152887!
        Me.lbl_控除10.Name = "lbl_控除10"
        Me.lbl_控除10.ShrinkToFit = True
        Me.lbl_控除10.Style = "color: Blue; font-size: 9.75pt; text-align: center; vertical-align: middle; white-" &
    "space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.lbl_控除10.Text = "控除"
        Me.lbl_控除10.Top = 4.590444!
        Me.lbl_控除10.Width = 0.9333333!
        Me.lbl_控除5.Height = 0.1338583!
        Me.lbl_控除5.HyperLink = Nothing
        Me.lbl_控除5.Left = 0.07152887!
        Me.lbl_控除5.Name = "lbl_控除5"
        Me.lbl_控除5.ShrinkToFit = True
        Me.lbl_控除5.Style = "color: Blue; font-size: 9.75pt; text-align: center; vertical-align: middle; white-" &
    "space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.lbl_控除5.Text = "控除5"
        Me.lbl_控除5.Top = 3.921153!
        Me.lbl_控除5.Width = 0.9333333!
        Me.lbl_控除6.Height = 0.1338583!
        Me.lbl_控除6.HyperLink = Nothing
        Me.lbl_控除6.Left = 0.07152887!
        Me.lbl_控除6.Name = "lbl_控除6"
        Me.lbl_控除6.ShrinkToFit = True
        Me.lbl_控除6.Style = "color: Blue; font-size: 9.75pt; text-align: center; vertical-align: middle; white-" &
    "space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.lbl_控除6.Text = "控除6"
        Me.lbl_控除6.Top = 4.055011!
        Me.lbl_控除6.Width = 0.9333333!
        Me.lbl_控除7.Height = 0.1338583!
        Me.lbl_控除7.HyperLink = Nothing
        Me.lbl_控除7.Left = 0.07152887!
        Me.lbl_控除7.Name = "lbl_控除7"
        Me.lbl_控除7.ShrinkToFit = True
        Me.lbl_控除7.Style = "color: Blue; font-size: 9.75pt; text-align: center; vertical-align: middle; white-" &
    "space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.lbl_控除7.Text = "控除7"
        Me.lbl_控除7.Top = 4.188869!
        Me.lbl_控除7.Width = 0.9333333!
        Me.lbl_控除8.Height = 0.1338583!
        Me.lbl_控除8.HyperLink = Nothing
        Me.lbl_控除8.Left = 0.07152887!
        Me.lbl_控除8.Name = "lbl_控除8"
        Me.lbl_控除8.ShrinkToFit = True
        Me.lbl_控除8.Style = "color: Blue; font-size: 9.75pt; text-align: center; vertical-align: middle; white-" &
    "space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.lbl_控除8.Text = "控除8"
        Me.lbl_控除8.Top = 4.322728!
        Me.lbl_控除8.Width = 0.9333333!
        Me.lbl_控除9.Height = 0.1338583!
        Me.lbl_控除9.HyperLink = Nothing
        Me.lbl_控除9.Left = 0.07152887!
        Me.lbl_控除9.Name = "lbl_控除9"
        Me.lbl_控除9.ShrinkToFit = True
        Me.lbl_控除9.Style = "color: Blue; font-size: 9.75pt; text-align: center; vertical-align: middle; white-" &
    "space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.lbl_控除9.Text = "遅早時間"
        Me.lbl_控除9.Top = 4.456586!
        Me.lbl_控除9.Width = 0.9333333!
        Me.txt_1月控除19.DataField = "総支給金額"
        Me.txt_1月控除19.Height = 0.1338583!
        Me.txt_1月控除19.Left = 1.0001!
        Me.txt_1月控除19.Name = "txt_1月控除19"
        Me.txt_1月控除19.OutputFormat = resources.GetString("txt_1月控除19.OutputFormat")
        Me.txt_1月控除19.ShrinkToFit = True
        Me.txt_1月控除19.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; d" &
    "do-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_1月控除19.Text = "99"
        Me.txt_1月控除19.Top = 5.795168!
        Me.txt_1月控除19.Width = 0.5905512!
        Me.txt_1月控除20.DataField = "控除合計額"
        Me.txt_1月控除20.Height = 0.1338583!
        Me.txt_1月控除20.Left = 1.0001!
        Me.txt_1月控除20.Name = "txt_1月控除20"
        Me.txt_1月控除20.OutputFormat = resources.GetString("txt_1月控除20.OutputFormat")
        Me.txt_1月控除20.ShrinkToFit = True
        Me.txt_1月控除20.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; d" &
    "do-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_1月控除20.Text = "99"
        Me.txt_1月控除20.Top = 5.929026!
        Me.txt_1月控除20.Width = 0.5905512!
        Me.lbl_合計2.Height = 0.1338583!
        Me.lbl_合計2.HyperLink = Nothing
        Me.lbl_合計2.Left = 0.07152887!
        Me.lbl_合計2.Name = "lbl_合計2"
        Me.lbl_合計2.ShrinkToFit = True
        Me.lbl_合計2.Style = "color: Blue; font-size: 9.75pt; text-align: center; vertical-align: middle; white-" &
    "space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.lbl_合計2.Text = "控除合計"
        Me.lbl_合計2.Top = 6.062884!
        Me.lbl_合計2.Width = 0.9375!
        Me.txt_1月控除合計.DataField = "差引支給額"
        Me.txt_1月控除合計.Height = 0.1338583!
        Me.txt_1月控除合計.Left = 1.0001!
        Me.txt_1月控除合計.Name = "txt_1月控除合計"
        Me.txt_1月控除合計.OutputFormat = resources.GetString("txt_1月控除合計.OutputFormat")
        Me.txt_1月控除合計.ShrinkToFit = True
        Me.txt_1月控除合計.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; d" &
    "do-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_1月控除合計.Text = "99"
        Me.txt_1月控除合計.Top = 6.062884!
        Me.txt_1月控除合計.Width = 0.5905512!
        Me.txt_1月差引合計.DataField = "銀行1振込額"
        Me.txt_1月差引合計.Height = 0.1338583!
        Me.txt_1月差引合計.Left = 1.0001!
        Me.txt_1月差引合計.Name = "txt_1月差引合計"
        Me.txt_1月差引合計.OutputFormat = resources.GetString("txt_1月差引合計.OutputFormat")
        Me.txt_1月差引合計.ShrinkToFit = True
        Me.txt_1月差引合計.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; d" &
    "do-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_1月差引合計.Text = "99"
        Me.txt_1月差引合計.Top = 6.464459!
        Me.txt_1月差引合計.Width = 0.5905512!
        Me.txt_1月支給1.DataField = "基本給"
        Me.txt_1月支給1.Height = 0.1338583!
        Me.txt_1月支給1.Left = 1.000002!
        Me.txt_1月支給1.Name = "txt_1月支給1"
        Me.txt_1月支給1.OutputFormat = resources.GetString("txt_1月支給1.OutputFormat")
        Me.txt_1月支給1.ShrinkToFit = True
        Me.txt_1月支給1.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; d" &
    "do-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_1月支給1.Text = "99"
        Me.txt_1月支給1.Top = 0.4408386!
        Me.txt_1月支給1.Width = 0.5905512!
        Me.lbl_支給9.Height = 0.1338583!
        Me.lbl_支給9.HyperLink = Nothing
        Me.lbl_支給9.Left = 0.07143024!
        Me.lbl_支給9.Name = "lbl_支給9"
        Me.lbl_支給9.ShrinkToFit = True
        Me.lbl_支給9.Style = "color: Blue; font-size: 9.75pt; text-align: center; vertical-align: middle; white-" &
    "space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.lbl_支給9.Text = ""
        Me.lbl_支給9.Top = 1.511705!
        Me.lbl_支給9.Width = 0.9333333!
        Me.txt_1月支給9.DataField = "支給9"
        Me.txt_1月支給9.Height = 0.1338583!
        Me.txt_1月支給9.Left = 1.000002!
        Me.txt_1月支給9.Name = "txt_1月支給9"
        Me.txt_1月支給9.OutputFormat = resources.GetString("txt_1月支給9.OutputFormat")
        Me.txt_1月支給9.ShrinkToFit = True
        Me.txt_1月支給9.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; d" &
    "do-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_1月支給9.Text = "99"
        Me.txt_1月支給9.Top = 1.511705!
        Me.txt_1月支給9.Width = 0.5905512!
        Me.lbl_支給8.Height = 0.1338583!
        Me.lbl_支給8.HyperLink = Nothing
        Me.lbl_支給8.Left = 0.07143024!
        Me.lbl_支給8.Name = "lbl_支給8"
        Me.lbl_支給8.ShrinkToFit = True
        Me.lbl_支給8.Style = "color: Blue; font-size: 9.75pt; text-align: center; vertical-align: middle; white-" &
    "space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.lbl_支給8.Text = ""
        Me.lbl_支給8.Top = 1.377847!
        Me.lbl_支給8.Width = 0.9333333!
        Me.txt_1月支給8.DataField = "支給8"
        Me.txt_1月支給8.Height = 0.1338583!
        Me.txt_1月支給8.Left = 1.000002!
        Me.txt_1月支給8.Name = "txt_1月支給8"
        Me.txt_1月支給8.OutputFormat = resources.GetString("txt_1月支給8.OutputFormat")
        Me.txt_1月支給8.ShrinkToFit = True
        Me.txt_1月支給8.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; d" &
    "do-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_1月支給8.Text = "99"
        Me.txt_1月支給8.Top = 1.377847!
        Me.txt_1月支給8.Width = 0.5905512!
        Me.lbl_支給7.Height = 0.1338583!
        Me.lbl_支給7.HyperLink = Nothing
        Me.lbl_支給7.Left = 0.07143024!
        Me.lbl_支給7.Name = "lbl_支給7"
        Me.lbl_支給7.ShrinkToFit = True
        Me.lbl_支給7.Style = "color: Blue; font-size: 9.75pt; text-align: center; vertical-align: middle; white-" &
    "space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.lbl_支給7.Text = ""
        Me.lbl_支給7.Top = 1.243989!
        Me.lbl_支給7.Width = 0.9333333!
        Me.txt_1月支給7.DataField = "支給7"
        Me.txt_1月支給7.Height = 0.1338583!
        Me.txt_1月支給7.Left = 1.000002!
        Me.txt_1月支給7.Name = "txt_1月支給7"
        Me.txt_1月支給7.OutputFormat = resources.GetString("txt_1月支給7.OutputFormat")
        Me.txt_1月支給7.ShrinkToFit = True
        Me.txt_1月支給7.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; d" &
    "do-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_1月支給7.Text = "99"
        Me.txt_1月支給7.Top = 1.243989!
        Me.txt_1月支給7.Width = 0.5905512!
        Me.lbl_支給6.Height = 0.1338583!
        Me.lbl_支給6.HyperLink = Nothing
        Me.lbl_支給6.Left = 0.07143024!
        Me.lbl_支給6.Name = "lbl_支給6"
        Me.lbl_支給6.ShrinkToFit = True
        Me.lbl_支給6.Style = "color: Blue; font-size: 9.75pt; text-align: center; vertical-align: middle; white-" &
    "space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.lbl_支給6.Text = ""
        Me.lbl_支給6.Top = 1.11013!
        Me.lbl_支給6.Width = 0.9333333!
        Me.txt_1月支給6.DataField = "支給6"
        Me.txt_1月支給6.Height = 0.1338583!
        Me.txt_1月支給6.Left = 1.000002!
        Me.txt_1月支給6.Name = "txt_1月支給6"
        Me.txt_1月支給6.OutputFormat = resources.GetString("txt_1月支給6.OutputFormat")
        Me.txt_1月支給6.ShrinkToFit = True
        Me.txt_1月支給6.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; d" &
    "do-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_1月支給6.Text = "99"
        Me.txt_1月支給6.Top = 1.11013!
        Me.txt_1月支給6.Width = 0.5905512!
        Me.lbl_支給5.Height = 0.1338583!
        Me.lbl_支給5.HyperLink = Nothing
        Me.lbl_支給5.Left = 0.07143024!
        Me.lbl_支給5.Name = "lbl_支給5"
        Me.lbl_支給5.ShrinkToFit = True
        Me.lbl_支給5.Style = "color: Blue; font-size: 9.75pt; text-align: center; vertical-align: middle; white-" &
    "space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.lbl_支給5.Text = ""
        Me.lbl_支給5.Top = 0.9762716!
        Me.lbl_支給5.Width = 0.9333333!
        Me.txt_1月支給5.DataField = "支給5"
        Me.txt_1月支給5.Height = 0.1338583!
        Me.txt_1月支給5.Left = 1.000002!
        Me.txt_1月支給5.Name = "txt_1月支給5"
        Me.txt_1月支給5.OutputFormat = resources.GetString("txt_1月支給5.OutputFormat")
        Me.txt_1月支給5.ShrinkToFit = True
        Me.txt_1月支給5.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; d" &
    "do-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_1月支給5.Text = "99"
        Me.txt_1月支給5.Top = 0.9762716!
        Me.txt_1月支給5.Width = 0.5905512!
        Me.lbl_支給10.Height = 0.1338583!
        Me.lbl_支給10.HyperLink = Nothing
        Me.lbl_支給10.Left = 0.07143024!
        Me.lbl_支給10.Name = "lbl_支給10"
        Me.lbl_支給10.ShrinkToFit = True
        Me.lbl_支給10.Style = "color: Blue; font-size: 9.75pt; text-align: center; vertical-align: middle; white-" &
    "space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.lbl_支給10.Text = ""
        Me.lbl_支給10.Top = 1.645564!
        Me.lbl_支給10.Width = 0.9333333!
        Me.txt_1月支給10.DataField = "支給10"
        Me.txt_1月支給10.Height = 0.1338583!
        Me.txt_1月支給10.Left = 1.000002!
        Me.txt_1月支給10.Name = "txt_1月支給10"
        Me.txt_1月支給10.OutputFormat = resources.GetString("txt_1月支給10.OutputFormat")
        Me.txt_1月支給10.ShrinkToFit = True
        Me.txt_1月支給10.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; vertical-al" &
    "ign: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-" &
    "wrap-mode: nowrap"
        Me.txt_1月支給10.Text = "99"
        Me.txt_1月支給10.Top = 1.645564!
        Me.txt_1月支給10.Width = 0.5905512!
        Me.lbl_支給4.Height = 0.1338583!
        Me.lbl_支給4.HyperLink = Nothing
        Me.lbl_支給4.Left = 0.07143024!
        Me.lbl_支給4.Name = "lbl_支給4"
        Me.lbl_支給4.ShrinkToFit = True
        Me.lbl_支給4.Style = "color: Blue; font-size: 9.75pt; text-align: center; vertical-align: middle; white-" &
    "space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.lbl_支給4.Text = ""
        Me.lbl_支給4.Top = 0.8424134!
        Me.lbl_支給4.Width = 0.9333333!
        Me.txt_1月支給4.DataField = "支給4"
        Me.txt_1月支給4.Height = 0.1338583!
        Me.txt_1月支給4.Left = 1.000002!
        Me.txt_1月支給4.Name = "txt_1月支給4"
        Me.txt_1月支給4.OutputFormat = resources.GetString("txt_1月支給4.OutputFormat")
        Me.txt_1月支給4.ShrinkToFit = True
        Me.txt_1月支給4.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; d" &
    "do-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_1月支給4.Text = "99"
        Me.txt_1月支給4.Top = 0.8424134!
        Me.txt_1月支給4.Width = 0.5905512!
        Me.lbl_支給3.Height = 0.1338583!
        Me.lbl_支給3.HyperLink = Nothing
        Me.lbl_支給3.Left = 0.07143024!
        Me.lbl_支給3.Name = "lbl_支給3"
        Me.lbl_支給3.ShrinkToFit = True
        Me.lbl_支給3.Style = "color: Blue; font-size: 9.75pt; text-align: center; vertical-align: middle; white-" &
    "space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.lbl_支給3.Text = ""
        Me.lbl_支給3.Top = 0.7085551!
        Me.lbl_支給3.Width = 0.9333333!
        Me.txt_1月支給3.DataField = "支給3"
        Me.txt_1月支給3.Height = 0.1338583!
        Me.txt_1月支給3.Left = 1.000002!
        Me.txt_1月支給3.Name = "txt_1月支給3"
        Me.txt_1月支給3.OutputFormat = resources.GetString("txt_1月支給3.OutputFormat")
        Me.txt_1月支給3.ShrinkToFit = True
        Me.txt_1月支給3.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; d" &
    "do-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_1月支給3.Text = "99"
        Me.txt_1月支給3.Top = 0.7085551!
        Me.txt_1月支給3.Width = 0.5905512!
        Me.lbl_支給2.Height = 0.1338583!
        Me.lbl_支給2.HyperLink = Nothing
        Me.lbl_支給2.Left = 0.07143024!
        Me.lbl_支給2.Name = "lbl_支給2"
        Me.lbl_支給2.ShrinkToFit = True
        Me.lbl_支給2.Style = "color: Blue; font-size: 9.75pt; text-align: center; vertical-align: middle; white-" &
    "space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.lbl_支給2.Text = ""
        Me.lbl_支給2.Top = 0.5746969!
        Me.lbl_支給2.Width = 0.9333333!
        Me.txt_1月支給2.DataField = "支給2"
        Me.txt_1月支給2.Height = 0.1338583!
        Me.txt_1月支給2.Left = 1.000002!
        Me.txt_1月支給2.Name = "txt_1月支給2"
        Me.txt_1月支給2.OutputFormat = resources.GetString("txt_1月支給2.OutputFormat")
        Me.txt_1月支給2.ShrinkToFit = True
        Me.txt_1月支給2.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; d" &
    "do-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_1月支給2.Text = "99"
        Me.txt_1月支給2.Top = 0.5746969!
        Me.txt_1月支給2.Width = 0.5905512!
        Me.lbl_支給1.Height = 0.1338583!
        Me.lbl_支給1.HyperLink = Nothing
        Me.lbl_支給1.Left = 0.07143044!
        Me.lbl_支給1.Name = "lbl_支給1"
        Me.lbl_支給1.ShrinkToFit = True
        Me.lbl_支給1.Style = "color: Blue; font-size: 9.75pt; text-align: center; vertical-align: middle; white-" &
    "space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.lbl_支給1.Text = "支給1"
        Me.lbl_支給1.Top = 0.4408386!
        Me.lbl_支給1.Width = 0.9333333!
        Me.lbl_10月.Height = 0.1338583!
        Me.lbl_10月.HyperLink = Nothing
        Me.lbl_10月.Left = 6.704726!
        Me.lbl_10月.Name = "lbl_10月"
        Me.lbl_10月.Style = "color: Black; font-size: 9.75pt; text-align: center; vertical-align: middle; ddo-c" &
    "har-set: 128"
        Me.lbl_10月.Text = "１0月"
        Me.lbl_10月.Top = 0.1797807!
        Me.lbl_10月.Width = 0.6338583!
        Me.lbl_9月.Height = 0.1338583!
        Me.lbl_9月.HyperLink = Nothing
        Me.lbl_9月.Left = 6.070868!
        Me.lbl_9月.Name = "lbl_9月"
        Me.lbl_9月.Style = "color: Black; font-size: 9.75pt; text-align: center; vertical-align: middle; ddo-c" &
    "har-set: 128"
        Me.lbl_9月.Text = "9月"
        Me.lbl_9月.Top = 0.1797807!
        Me.lbl_9月.Width = 0.6338583!
        Me.lbl_8月.Height = 0.1338583!
        Me.lbl_8月.HyperLink = Nothing
        Me.lbl_8月.Left = 5.437009!
        Me.lbl_8月.Name = "lbl_8月"
        Me.lbl_8月.Style = "color: Black; font-size: 9.75pt; text-align: center; vertical-align: middle; ddo-c" &
    "har-set: 128"
        Me.lbl_8月.Text = "8月"
        Me.lbl_8月.Top = 0.1797807!
        Me.lbl_8月.Width = 0.6338583!
        Me.lbl_7月.Height = 0.1338583!
        Me.lbl_7月.HyperLink = Nothing
        Me.lbl_7月.Left = 4.803151!
        Me.lbl_7月.Name = "lbl_7月"
        Me.lbl_7月.Style = "color: Black; font-size: 9.75pt; text-align: center; vertical-align: middle; ddo-c" &
    "har-set: 128"
        Me.lbl_7月.Text = "7月"
        Me.lbl_7月.Top = 0.1797807!
        Me.lbl_7月.Width = 0.6338583!
        Me.lbl_6月.Height = 0.1338583!
        Me.lbl_6月.HyperLink = Nothing
        Me.lbl_6月.Left = 4.169293!
        Me.lbl_6月.Name = "lbl_6月"
        Me.lbl_6月.Style = "color: Black; font-size: 9.75pt; text-align: center; vertical-align: middle; ddo-c" &
    "har-set: 128"
        Me.lbl_6月.Text = "6月"
        Me.lbl_6月.Top = 0.1797807!
        Me.lbl_6月.Width = 0.6338583!
        Me.lbl_5月.Height = 0.1338583!
        Me.lbl_5月.HyperLink = Nothing
        Me.lbl_5月.Left = 3.535435!
        Me.lbl_5月.Name = "lbl_5月"
        Me.lbl_5月.Style = "color: Black; font-size: 9.75pt; text-align: center; vertical-align: middle; ddo-c" &
    "har-set: 128"
        Me.lbl_5月.Text = "5月"
        Me.lbl_5月.Top = 0.1797807!
        Me.lbl_5月.Width = 0.6338583!
        Me.lbl_4月.Height = 0.1338583!
        Me.lbl_4月.HyperLink = Nothing
        Me.lbl_4月.Left = 2.901577!
        Me.lbl_4月.Name = "lbl_4月"
        Me.lbl_4月.Style = "color: Black; font-size: 9.75pt; text-align: center; vertical-align: middle; ddo-c" &
    "har-set: 128"
        Me.lbl_4月.Text = "4月"
        Me.lbl_4月.Top = 0.1797807!
        Me.lbl_4月.Width = 0.6338583!
        Me.lbl_3月.Height = 0.1338583!
        Me.lbl_3月.HyperLink = Nothing
        Me.lbl_3月.Left = 2.267718!
        Me.lbl_3月.Name = "lbl_3月"
        Me.lbl_3月.Style = "color: Black; font-size: 9.75pt; text-align: center; vertical-align: middle; ddo-c" &
    "har-set: 128"
        Me.lbl_3月.Text = "3月"
        Me.lbl_3月.Top = 0.1797807!
        Me.lbl_3月.Width = 0.6338583!
        Me.lbl_2月.Height = 0.1338583!
        Me.lbl_2月.HyperLink = Nothing
        Me.lbl_2月.Left = 1.63386!
        Me.lbl_2月.Name = "lbl_2月"
        Me.lbl_2月.Style = "color: Black; font-size: 9.75pt; text-align: center; vertical-align: middle; ddo-c" &
    "har-set: 128"
        Me.lbl_2月.Text = "2月"
        Me.lbl_2月.Top = 0.1797807!
        Me.lbl_2月.Width = 0.6338583!
        Me.lbl_1月.Height = 0.1338583!
        Me.lbl_1月.HyperLink = Nothing
        Me.lbl_1月.Left = 1.000002!
        Me.lbl_1月.Name = "lbl_1月"
        Me.lbl_1月.ShrinkToFit = True
        Me.lbl_1月.Style = "color: Black; font-size: 9.75pt; text-align: center; vertical-align: middle; ddo-c" &
    "har-set: 128; ddo-shrink-to-fit: true"
        Me.lbl_1月.Text = "１月"
        Me.lbl_1月.Top = 0.1797807!
        Me.lbl_1月.Width = 0.6338583!
        Me.lbl_12月.Height = 0.1338583!
        Me.lbl_12月.HyperLink = Nothing
        Me.lbl_12月.Left = 7.972442!
        Me.lbl_12月.Name = "lbl_12月"
        Me.lbl_12月.Style = "color: Black; font-size: 9.75pt; text-align: center; vertical-align: middle; ddo-c" &
    "har-set: 128"
        Me.lbl_12月.Text = "１2月"
        Me.lbl_12月.Top = 0.1797807!
        Me.lbl_12月.Width = 0.6338583!
        Me.lbl_11月.Height = 0.1338583!
        Me.lbl_11月.HyperLink = Nothing
        Me.lbl_11月.Left = 7.338584!
        Me.lbl_11月.Name = "lbl_11月"
        Me.lbl_11月.Style = "color: Black; font-size: 9.75pt; text-align: center; vertical-align: middle; ddo-c" &
    "har-set: 128"
        Me.lbl_11月.Text = "１1月"
        Me.lbl_11月.Top = 0.1797807!
        Me.lbl_11月.Width = 0.6338583!
        Me.txt_氏名.DataField = "氏名"
        Me.txt_氏名.Height = 0.1811024!
        Me.txt_氏名.Left = 2.359451!
        Me.txt_氏名.Name = "txt_氏名"
        Me.txt_氏名.Style = "vertical-align: bottom; white-space: nowrap; ddo-shrink-to-fit: none; ddo-wrap-mo" &
    "de: nowrap"
        Me.txt_氏名.Text = "TextBox"
        Me.txt_氏名.Top = 0!
        Me.txt_氏名.Width = 1.132874!
        Me.Label35.Height = 0.2437008!
        Me.Label35.HyperLink = Nothing
        Me.Label35.Left = 10.37795!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = "color: Black; font-size: 9.75pt; text-align: center; vertical-align: middle; ddo-c" &
    "har-set: 128"
        Me.Label35.Text = "合計"
        Me.Label35.Top = 0.1797807!
        Me.Label35.Width = 0.7314968!
        Me.lbl_台帳種類.Height = 0.1811024!
        Me.lbl_台帳種類.HyperLink = Nothing

    End Sub


End Class
