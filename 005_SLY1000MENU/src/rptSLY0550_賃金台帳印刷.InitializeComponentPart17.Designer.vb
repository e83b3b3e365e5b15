Partial Public Class rptSLY0550_賃金台帳印刷
    Inherits GrapeCity.ActiveReports.SectionReport

    'メモ: 以下のプロシージャは Active Reports Designer で必要です。
    'Active Reports Designer を使用して変更できます。
    'コード エディタを使って変更しないでください。
    Private Sub InitializeComponentPart17()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptSLY0550_賃金台帳印刷))
        Me.Label6.Style = "color: Blue; font-size: 9.75pt; text-align: center; vertical-align: middle; white-s" & _
    "pace: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.Label6.Text = "欠勤（一般）日数"
        Me.Label6.Top = 6.732175!
        Me.Label6.Width = 0.9375!
        Me.Label7.Height = 0.1338583!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0.07165544!
        Me.Label7.Name = "Label7"
        Me.Label7.ShrinkToFit = True
        Me.Label7.Style = "color: Blue; font-size: 9.75pt; text-align: center; vertical-align: middle; white-s" & _
    "pace: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.Label7.Text = "特別休暇/有休休暇"
        Me.Label7.Top = 6.866034!
        Me.Label7.Width = 0.9374017!
        Me.Label9.Height = 0.1338583!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 0.07165544!
        Me.Label9.Name = "Label9"
        Me.Label9.ShrinkToFit = True
        Me.Label9.Style = "color: Blue; font-size: 9.75pt; text-align: center; vertical-align: middle; white-s" & _
    "pace: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.Label9.Text = "有給残日数"
        Me.Label9.Top = 6.999892!
        Me.Label9.Width = 0.9375!
        Me.Label10.Height = 0.1338583!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 0.06272691!
        Me.Label10.Name = "Label10"
        Me.Label10.ShrinkToFit = True
        Me.Label10.Style = "color: Blue; font-size: 9.75pt; text-align: center; vertical-align: middle; white-s" & _
    "pace: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.Label10.Text = "遅刻・早退"
        Me.Label10.Top = 7.267608!
        Me.Label10.Width = 0.9375!
        Me.Label11.Height = 0.1338583!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 0.06272691!
        Me.Label11.Name = "Label11"
        Me.Label11.ShrinkToFit = True
        Me.Label11.Style = "color: Blue; font-size: 9.75pt; text-align: center; vertical-align: middle; white-s" & _
    "pace: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.Label11.Text = "時間外時間"
        Me.Label11.Top = 7.401466!
        Me.Label11.Width = 0.9375!
        Me.Label12.Height = 0.1338583!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 0.06272691!
        Me.Label12.Name = "Label12"
        Me.Label12.ShrinkToFit = True
        Me.Label12.Style = "color: Blue; font-size: 9.75pt; text-align: center; vertical-align: middle; white-s" & _
    "pace: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.Label12.Text = "深夜出勤時間"
        Me.Label12.Top = 7.535325!
        Me.Label12.Width = 0.9375!
        Me.Label13.Height = 0.1338583!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 0.06272691!
        Me.Label13.Name = "Label13"
        Me.Label13.ShrinkToFit = True
        Me.Label13.Style = "color: Blue; font-size: 9.75pt; text-align: center; vertical-align: middle; white-s" & _
    "pace: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.Label13.Text = "休日出勤時間"
        Me.Label13.Top = 7.669183!
        Me.Label13.Width = 0.9375!
        Me.txt_1月出勤日数.Height = 0.1338583!
        Me.txt_1月出勤日数.Left = 1.000227!
        Me.txt_1月出勤日数.Name = "txt_1月出勤日数"
        Me.txt_1月出勤日数.OutputFormat = resources.GetString("txt_1月出勤日数.OutputFormat")
        Me.txt_1月出勤日数.ShrinkToFit = True
        Me.txt_1月出勤日数.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_1月出勤日数.Text = "99"
        Me.txt_1月出勤日数.Top = 6.598317!
        Me.txt_1月出勤日数.Width = 0.5905512!
        Me.txt_2月出勤日数.Height = 0.1338583!
        Me.txt_2月出勤日数.Left = 1.63386!
        Me.txt_2月出勤日数.Name = "txt_2月出勤日数"
        Me.txt_2月出勤日数.OutputFormat = resources.GetString("txt_2月出勤日数.OutputFormat")
        Me.txt_2月出勤日数.ShrinkToFit = True
        Me.txt_2月出勤日数.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_2月出勤日数.Text = "99"
        Me.txt_2月出勤日数.Top = 6.598317!
        Me.txt_2月出勤日数.Width = 0.5905512!
        Me.txt_3月出勤日数.DataField = "銀行1振込額"
        Me.txt_3月出勤日数.Height = 0.1338583!
        Me.txt_3月出勤日数.Left = 2.267718!
        Me.txt_3月出勤日数.Name = "txt_3月出勤日数"
        Me.txt_3月出勤日数.OutputFormat = resources.GetString("txt_3月出勤日数.OutputFormat")
        Me.txt_3月出勤日数.ShrinkToFit = True
        Me.txt_3月出勤日数.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_3月出勤日数.Text = "99"
        Me.txt_3月出勤日数.Top = 6.598317!
        Me.txt_3月出勤日数.Width = 0.5905512!
        Me.txt_4月出勤日数.DataField = "銀行1振込額"
        Me.txt_4月出勤日数.Height = 0.1338583!
        Me.txt_4月出勤日数.Left = 2.901577!
        Me.txt_4月出勤日数.Name = "txt_4月出勤日数"
        Me.txt_4月出勤日数.OutputFormat = resources.GetString("txt_4月出勤日数.OutputFormat")
        Me.txt_4月出勤日数.ShrinkToFit = True
        Me.txt_4月出勤日数.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_4月出勤日数.Text = "99"
        Me.txt_4月出勤日数.Top = 6.598317!
        Me.txt_4月出勤日数.Width = 0.5905512!
        Me.txt_5月出勤日数.DataField = "銀行1振込額"
        Me.txt_5月出勤日数.Height = 0.1338583!
        Me.txt_5月出勤日数.Left = 3.535435!
        Me.txt_5月出勤日数.Name = "txt_5月出勤日数"
        Me.txt_5月出勤日数.OutputFormat = resources.GetString("txt_5月出勤日数.OutputFormat")
        Me.txt_5月出勤日数.ShrinkToFit = True
        Me.txt_5月出勤日数.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_5月出勤日数.Text = "99"
        Me.txt_5月出勤日数.Top = 6.598317!
        Me.txt_5月出勤日数.Width = 0.5905512!
        Me.txt_6月出勤日数.DataField = "銀行1振込額"
        Me.txt_6月出勤日数.Height = 0.1338583!
        Me.txt_6月出勤日数.Left = 4.169293!
        Me.txt_6月出勤日数.Name = "txt_6月出勤日数"
        Me.txt_6月出勤日数.OutputFormat = resources.GetString("txt_6月出勤日数.OutputFormat")
        Me.txt_6月出勤日数.ShrinkToFit = True
        Me.txt_6月出勤日数.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_6月出勤日数.Text = "99"
        Me.txt_6月出勤日数.Top = 6.598317!
        Me.txt_6月出勤日数.Width = 0.5905512!
        Me.txt_7月出勤日数.DataField = "銀行1振込額"
        Me.txt_7月出勤日数.Height = 0.1338583!
        Me.txt_7月出勤日数.Left = 4.803151!
        Me.txt_7月出勤日数.Name = "txt_7月出勤日数"
        Me.txt_7月出勤日数.OutputFormat = resources.GetString("txt_7月出勤日数.OutputFormat")
        Me.txt_7月出勤日数.ShrinkToFit = True
        Me.txt_7月出勤日数.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_7月出勤日数.Text = "99"
        Me.txt_7月出勤日数.Top = 6.598317!
        Me.txt_7月出勤日数.Width = 0.5905512!
        Me.txt_8月出勤日数.DataField = "銀行1振込額"
        Me.txt_8月出勤日数.Height = 0.1338583!
        Me.txt_8月出勤日数.Left = 5.437009!
        Me.txt_8月出勤日数.Name = "txt_8月出勤日数"
        Me.txt_8月出勤日数.OutputFormat = resources.GetString("txt_8月出勤日数.OutputFormat")
        Me.txt_8月出勤日数.ShrinkToFit = True
        Me.txt_8月出勤日数.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_8月出勤日数.Text = "99"
        Me.txt_8月出勤日数.Top = 6.598317!
        Me.txt_8月出勤日数.Width = 0.5905512!
        Me.txt_9月出勤日数.DataField = "銀行1振込額"
        Me.txt_9月出勤日数.Height = 0.1338583!
        Me.txt_9月出勤日数.Left = 6.070868!
        Me.txt_9月出勤日数.Name = "txt_9月出勤日数"
        Me.txt_9月出勤日数.OutputFormat = resources.GetString("txt_9月出勤日数.OutputFormat")
        Me.txt_9月出勤日数.ShrinkToFit = True
        Me.txt_9月出勤日数.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_9月出勤日数.Text = "99"
        Me.txt_9月出勤日数.Top = 6.598317!
        Me.txt_9月出勤日数.Width = 0.5905512!
        Me.txt_10月出勤日数.DataField = "銀行1振込額"
        Me.txt_10月出勤日数.Height = 0.1338583!
        Me.txt_10月出勤日数.Left = 6.704726!
        Me.txt_10月出勤日数.Name = "txt_10月出勤日数"
        Me.txt_10月出勤日数.OutputFormat = resources.GetString("txt_10月出勤日数.OutputFormat")
        Me.txt_10月出勤日数.ShrinkToFit = True
        Me.txt_10月出勤日数.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_10月出勤日数.Text = "99"
        Me.txt_10月出勤日数.Top = 6.598317!
        Me.txt_10月出勤日数.Width = 0.5905512!
        Me.txt_11月出勤日数.DataField = "銀行1振込額"
        Me.txt_11月出勤日数.Height = 0.1338583!
        Me.txt_11月出勤日数.Left = 7.338584!
        Me.txt_11月出勤日数.Name = "txt_11月出勤日数"
        Me.txt_11月出勤日数.OutputFormat = resources.GetString("txt_11月出勤日数.OutputFormat")
        Me.txt_11月出勤日数.ShrinkToFit = True
        Me.txt_11月出勤日数.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_11月出勤日数.Text = "99"
        Me.txt_11月出勤日数.Top = 6.598317!
        Me.txt_11月出勤日数.Width = 0.5905512!
        Me.txt_12月出勤日数.DataField = "銀行1振込額"
        Me.txt_12月出勤日数.Height = 0.1338583!
        Me.txt_12月出勤日数.Left = 7.972442!
        Me.txt_12月出勤日数.Name = "txt_12月出勤日数"
        Me.txt_12月出勤日数.OutputFormat = resources.GetString("txt_12月出勤日数.OutputFormat")
        Me.txt_12月出勤日数.ShrinkToFit = True
        Me.txt_12月出勤日数.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_12月出勤日数.Text = "99"
        Me.txt_12月出勤日数.Top = 6.598317!
        Me.txt_12月出勤日数.Width = 0.5905512!
        Me.txt_賞与1出勤日数.DataField = "銀行1振込額"
        Me.txt_賞与1出勤日数.Height = 0.1338583!
        Me.txt_賞与1出勤日数.Left = 8.6063!
        Me.txt_賞与1出勤日数.Name = "txt_賞与1出勤日数"
        Me.txt_賞与1出勤日数.OutputFormat = resources.GetString("txt_賞与1出勤日数.OutputFormat")
        Me.txt_賞与1出勤日数.ShrinkToFit = True
        Me.txt_賞与1出勤日数.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与1出勤日数.Text = "99"
        Me.txt_賞与1出勤日数.Top = 6.598317!
        Me.txt_賞与1出勤日数.Width = 0.5866142!
        Me.txt_賞与2出勤日数.DataField = "銀行1振込額"
        Me.txt_賞与2出勤日数.Height = 0.1338583!
        Me.txt_賞与2出勤日数.Left = 9.196852!
        Me.txt_賞与2出勤日数.Name = "txt_賞与2出勤日数"
        Me.txt_賞与2出勤日数.OutputFormat = resources.GetString("txt_賞与2出勤日数.OutputFormat")
        Me.txt_賞与2出勤日数.ShrinkToFit = True
        Me.txt_賞与2出勤日数.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与2出勤日数.Text = "99"
        Me.txt_賞与2出勤日数.Top = 6.598317!
        Me.txt_賞与2出勤日数.Width = 0.5866142!
        Me.txt_賞与3出勤日数.DataField = "銀行1振込額"
        Me.txt_賞与3出勤日数.Height = 0.1338583!
        Me.txt_賞与3出勤日数.Left = 9.787403!
        Me.txt_賞与3出勤日数.Name = "txt_賞与3出勤日数"
        Me.txt_賞与3出勤日数.OutputFormat = resources.GetString("txt_賞与3出勤日数.OutputFormat")
        Me.txt_賞与3出勤日数.ShrinkToFit = True
        Me.txt_賞与3出勤日数.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与3出勤日数.Text = "99"
        Me.txt_賞与3出勤日数.Top = 6.598317!
        Me.txt_賞与3出勤日数.Width = 0.5866142!
        Me.txt_出勤日数総合計.Height = 0.1338583!
        Me.txt_出勤日数総合計.Left = 10.37795!
        Me.txt_出勤日数総合計.Name = "txt_出勤日数総合計"
        Me.txt_出勤日数総合計.OutputFormat = resources.GetString("txt_出勤日数総合計.OutputFormat")
        Me.txt_出勤日数総合計.ShrinkToFit = True
        Me.txt_出勤日数総合計.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_出勤日数総合計.Text = "99"
        Me.txt_出勤日数総合計.Top = 6.598317!
        Me.txt_出勤日数総合計.Width = 0.6692914!
        Me.txt_1月欠勤日数.DataField = "銀行1振込額"
        Me.txt_1月欠勤日数.Height = 0.1338583!
        Me.txt_1月欠勤日数.Left = 1.000227!
        Me.txt_1月欠勤日数.Name = "txt_1月欠勤日数"
        Me.txt_1月欠勤日数.OutputFormat = resources.GetString("txt_1月欠勤日数.OutputFormat")
        Me.txt_1月欠勤日数.ShrinkToFit = True
        Me.txt_1月欠勤日数.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_1月欠勤日数.Text = "99"
        Me.txt_1月欠勤日数.Top = 6.732175!
        Me.txt_1月欠勤日数.Width = 0.5905512!
        Me.txt_2月欠勤日数.DataField = "銀行1振込額"
        Me.txt_2月欠勤日数.Height = 0.1338583!
        Me.txt_2月欠勤日数.Left = 1.63386!
        Me.txt_2月欠勤日数.Name = "txt_2月欠勤日数"
        Me.txt_2月欠勤日数.OutputFormat = resources.GetString("txt_2月欠勤日数.OutputFormat")
        Me.txt_2月欠勤日数.ShrinkToFit = True
        Me.txt_2月欠勤日数.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_2月欠勤日数.Text = "99"
        Me.txt_2月欠勤日数.Top = 6.732175!
        Me.txt_2月欠勤日数.Width = 0.5905512!
        Me.txt_3月欠勤日数.DataField = "銀行1振込額"
        Me.txt_3月欠勤日数.Height = 0.1338583!
        Me.txt_3月欠勤日数.Left = 2.267718!
        Me.txt_3月欠勤日数.Name = "txt_3月欠勤日数"
        Me.txt_3月欠勤日数.OutputFormat = resources.GetString("txt_3月欠勤日数.OutputFormat")
        Me.txt_3月欠勤日数.ShrinkToFit = True
        Me.txt_3月欠勤日数.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_3月欠勤日数.Text = "99"
        Me.txt_3月欠勤日数.Top = 6.732175!
        Me.txt_3月欠勤日数.Width = 0.5905512!
        Me.txt_4月欠勤日数.DataField = "銀行1振込額"
        Me.txt_4月欠勤日数.Height = 0.1338583!
        Me.txt_4月欠勤日数.Left = 2.901577!
        Me.txt_4月欠勤日数.Name = "txt_4月欠勤日数"
        Me.txt_4月欠勤日数.OutputFormat = resources.GetString("txt_4月欠勤日数.OutputFormat")
        Me.txt_4月欠勤日数.ShrinkToFit = True
        Me.txt_4月欠勤日数.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_4月欠勤日数.Text = "99"
        Me.txt_4月欠勤日数.Top = 6.732175!
        Me.txt_4月欠勤日数.Width = 0.5905512!
        Me.txt_5月欠勤日数.DataField = "銀行1振込額"
        Me.txt_5月欠勤日数.Height = 0.1338583!
        Me.txt_5月欠勤日数.Left = 3.535435!
        Me.txt_5月欠勤日数.Name = "txt_5月欠勤日数"
        Me.txt_5月欠勤日数.OutputFormat = resources.GetString("txt_5月欠勤日数.OutputFormat")
        Me.txt_5月欠勤日数.ShrinkToFit = True
        Me.txt_5月欠勤日数.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_5月欠勤日数.Text = "99"
        Me.txt_5月欠勤日数.Top = 6.732175!
        Me.txt_5月欠勤日数.Width = 0.5905512!
        Me.txt_6月欠勤日数.DataField = "銀行1振込額"
        Me.txt_6月欠勤日数.Height = 0.1338583!
        Me.txt_6月欠勤日数.Left = 4.169293!
        Me.txt_6月欠勤日数.Name = "txt_6月欠勤日数"
        Me.txt_6月欠勤日数.OutputFormat = resources.GetString("txt_6月欠勤日数.OutputFormat")
        Me.txt_6月欠勤日数.ShrinkToFit = True
        Me.txt_6月欠勤日数.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_6月欠勤日数.Text = "99"
        Me.txt_6月欠勤日数.Top = 6.732175!
        Me.txt_6月欠勤日数.Width = 0.5905512!
        Me.txt_7月欠勤日数.DataField = "銀行1振込額"
        Me.txt_7月欠勤日数.Height = 0.1338583!
        Me.txt_7月欠勤日数.Left = 4.803151!
        Me.txt_7月欠勤日数.Name = "txt_7月欠勤日数"
        Me.txt_7月欠勤日数.OutputFormat = resources.GetString("txt_7月欠勤日数.OutputFormat")
        Me.txt_7月欠勤日数.ShrinkToFit = True
        Me.txt_7月欠勤日数.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_7月欠勤日数.Text = "99"
        Me.txt_7月欠勤日数.Top = 6.732175!
        Me.txt_7月欠勤日数.Width = 0.5905512!
        Me.txt_8月欠勤日数.DataField = "銀行1振込額"
        Me.txt_8月欠勤日数.Height = 0.1338583!
        Me.txt_8月欠勤日数.Left = 5.437009!
        Me.txt_8月欠勤日数.Name = "txt_8月欠勤日数"
        Me.txt_8月欠勤日数.OutputFormat = resources.GetString("txt_8月欠勤日数.OutputFormat")
        Me.txt_8月欠勤日数.ShrinkToFit = True
        Me.txt_8月欠勤日数.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_8月欠勤日数.Text = "99"
        Me.txt_8月欠勤日数.Top = 6.732175!
        Me.txt_8月欠勤日数.Width = 0.5905512!
        Me.txt_9月欠勤日数.DataField = "銀行1振込額"
        Me.txt_9月欠勤日数.Height = 0.1338583!
        Me.txt_9月欠勤日数.Left = 6.070868!
        Me.txt_9月欠勤日数.Name = "txt_9月欠勤日数"
        Me.txt_9月欠勤日数.OutputFormat = resources.GetString("txt_9月欠勤日数.OutputFormat")
        Me.txt_9月欠勤日数.ShrinkToFit = True
        Me.txt_9月欠勤日数.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_9月欠勤日数.Text = "99"
        Me.txt_9月欠勤日数.Top = 6.732175!
        Me.txt_9月欠勤日数.Width = 0.5905512!
        Me.txt_10月欠勤日数.DataField = "銀行1振込額"
        Me.txt_10月欠勤日数.Height = 0.1338583!
        Me.txt_10月欠勤日数.Left = 6.704726!
        Me.txt_10月欠勤日数.Name = "txt_10月欠勤日数"
        Me.txt_10月欠勤日数.OutputFormat = resources.GetString("txt_10月欠勤日数.OutputFormat")
        Me.txt_10月欠勤日数.ShrinkToFit = True
        Me.txt_10月欠勤日数.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_10月欠勤日数.Text = "99"
        Me.txt_10月欠勤日数.Top = 6.732175!
        Me.txt_10月欠勤日数.Width = 0.5905512!
        Me.txt_11月欠勤日数.DataField = "銀行1振込額"
        Me.txt_11月欠勤日数.Height = 0.1338583!
        Me.txt_11月欠勤日数.Left = 7.338584!
        Me.txt_11月欠勤日数.Name = "txt_11月欠勤日数"
        Me.txt_11月欠勤日数.OutputFormat = resources.GetString("txt_11月欠勤日数.OutputFormat")
        Me.txt_11月欠勤日数.ShrinkToFit = True
        Me.txt_11月欠勤日数.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_11月欠勤日数.Text = "99"
        Me.txt_11月欠勤日数.Top = 6.732175!
        Me.txt_11月欠勤日数.Width = 0.5905512!
        Me.txt_12月欠勤日数.DataField = "銀行1振込額"
        Me.txt_12月欠勤日数.Height = 0.1338583!
        Me.txt_12月欠勤日数.Left = 7.972442!
        Me.txt_12月欠勤日数.Name = "txt_12月欠勤日数"
        Me.txt_12月欠勤日数.OutputFormat = resources.GetString("txt_12月欠勤日数.OutputFormat")
        Me.txt_12月欠勤日数.ShrinkToFit = True
        Me.txt_12月欠勤日数.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_12月欠勤日数.Text = "99"
        Me.txt_12月欠勤日数.Top = 6.732175!
        Me.txt_12月欠勤日数.Width = 0.5905512!
        Me.txt_賞与1欠勤日数.DataField = "銀行1振込額"
        Me.txt_賞与1欠勤日数.Height = 0.1338583!
        Me.txt_賞与1欠勤日数.Left = 8.6063!
        Me.txt_賞与1欠勤日数.Name = "txt_賞与1欠勤日数"
        Me.txt_賞与1欠勤日数.OutputFormat = resources.GetString("txt_賞与1欠勤日数.OutputFormat")
        Me.txt_賞与1欠勤日数.ShrinkToFit = True
        Me.txt_賞与1欠勤日数.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与1欠勤日数.Text = "99"
        Me.txt_賞与1欠勤日数.Top = 6.732175!
        Me.txt_賞与1欠勤日数.Width = 0.5866142!
        Me.txt_賞与2欠勤日数.DataField = "銀行1振込額"
        Me.txt_賞与2欠勤日数.Height = 0.1338583!
        Me.txt_賞与2欠勤日数.Left = 9.196852!
        Me.txt_賞与2欠勤日数.Name = "txt_賞与2欠勤日数"
        Me.txt_賞与2欠勤日数.OutputFormat = resources.GetString("txt_賞与2欠勤日数.OutputFormat")
        Me.txt_賞与2欠勤日数.ShrinkToFit = True
        Me.txt_賞与2欠勤日数.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与2欠勤日数.Text = "99"
        Me.txt_賞与2欠勤日数.Top = 6.732175!
        Me.txt_賞与2欠勤日数.Width = 0.5866142!
        Me.txt_賞与3欠勤日数.DataField = "銀行1振込額"
        Me.txt_賞与3欠勤日数.Height = 0.1338583!
        Me.txt_賞与3欠勤日数.Left = 9.787403!
        Me.txt_賞与3欠勤日数.Name = "txt_賞与3欠勤日数"
        Me.txt_賞与3欠勤日数.OutputFormat = resources.GetString("txt_賞与3欠勤日数.OutputFormat")
        Me.txt_賞与3欠勤日数.ShrinkToFit = True
        Me.txt_賞与3欠勤日数.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与3欠勤日数.Text = "99"
        Me.txt_賞与3欠勤日数.Top = 6.732175!
        Me.txt_賞与3欠勤日数.Width = 0.5866142!
        Me.txt_欠勤日数総合計.Height = 0.1338583!
        Me.txt_欠勤日数総合計.Left = 10.37795!
        Me.txt_欠勤日数総合計.Name = "txt_欠勤日数総合計"
        Me.txt_欠勤日数総合計.OutputFormat = resources.GetString("txt_欠勤日数総合計.OutputFormat")
        Me.txt_欠勤日数総合計.ShrinkToFit = True
        Me.txt_欠勤日数総合計.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_欠勤日数総合計.Text = "99"
        Me.txt_欠勤日数総合計.Top = 6.732175!
        Me.txt_欠勤日数総合計.Width = 0.6692914!
        Me.txt_1月特別休暇.DataField = "銀行1振込額"
        Me.txt_1月特別休暇.Height = 0.1338583!
        Me.txt_1月特別休暇.Left = 1.000227!
        Me.txt_1月特別休暇.Name = "txt_1月特別休暇"
        Me.txt_1月特別休暇.OutputFormat = resources.GetString("txt_1月特別休暇.OutputFormat")
        Me.txt_1月特別休暇.ShrinkToFit = True
        Me.txt_1月特別休暇.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_1月特別休暇.Text = "99"
        Me.txt_1月特別休暇.Top = 6.866034!
        Me.txt_1月特別休暇.Width = 0.2362205!
        Me.txt_2月特別休暇.DataField = "銀行1振込額"
        Me.txt_2月特別休暇.Height = 0.1338583!
        Me.txt_2月特別休暇.Left = 1.63386!
        Me.txt_2月特別休暇.Name = "txt_2月特別休暇"
        Me.txt_2月特別休暇.OutputFormat = resources.GetString("txt_2月特別休暇.OutputFormat")
        Me.txt_2月特別休暇.ShrinkToFit = True
        Me.txt_2月特別休暇.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_2月特別休暇.Text = "99"
        Me.txt_2月特別休暇.Top = 6.866034!
        Me.txt_2月特別休暇.Width = 0.2362205!
        Me.txt_3月特別休暇.DataField = "銀行1振込額"
        Me.txt_3月特別休暇.Height = 0.1338583!
        Me.txt_3月特別休暇.Left = 2.267718!
        Me.txt_3月特別休暇.Name = "txt_3月特別休暇"
        Me.txt_3月特別休暇.OutputFormat = resources.GetString("txt_3月特別休暇.OutputFormat")
        Me.txt_3月特別休暇.ShrinkToFit = True
        Me.txt_3月特別休暇.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_3月特別休暇.Text = "99"
        Me.txt_3月特別休暇.Top = 6.866034!
        Me.txt_3月特別休暇.Width = 0.2362205!
        Me.txt_4月特別休暇.DataField = "銀行1振込額"
        Me.txt_4月特別休暇.Height = 0.1338583!
        Me.txt_4月特別休暇.Left = 2.901577!
        Me.txt_4月特別休暇.Name = "txt_4月特別休暇"
        Me.txt_4月特別休暇.OutputFormat = resources.GetString("txt_4月特別休暇.OutputFormat")
        Me.txt_4月特別休暇.ShrinkToFit = True
        Me.txt_4月特別休暇.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_4月特別休暇.Text = "99"
        Me.txt_4月特別休暇.Top = 6.866034!
        Me.txt_4月特別休暇.Width = 0.2362205!
        Me.txt_5月特別休暇.DataField = "銀行1振込額"
        Me.txt_5月特別休暇.Height = 0.1338583!
        Me.txt_5月特別休暇.Left = 3.535435!
        Me.txt_5月特別休暇.Name = "txt_5月特別休暇"
        Me.txt_5月特別休暇.OutputFormat = resources.GetString("txt_5月特別休暇.OutputFormat")
        Me.txt_5月特別休暇.ShrinkToFit = True
        Me.txt_5月特別休暇.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_5月特別休暇.Text = "99"
        Me.txt_5月特別休暇.Top = 6.866034!
        Me.txt_5月特別休暇.Width = 0.2362205!
        Me.txt_6月特別休暇.DataField = "銀行1振込額"
        Me.txt_6月特別休暇.Height = 0.1338583!
        Me.txt_6月特別休暇.Left = 4.169293!
        Me.txt_6月特別休暇.Name = "txt_6月特別休暇"
        Me.txt_6月特別休暇.OutputFormat = resources.GetString("txt_6月特別休暇.OutputFormat")
        Me.txt_6月特別休暇.ShrinkToFit = True
        Me.txt_6月特別休暇.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_6月特別休暇.Text = "99"
        Me.txt_6月特別休暇.Top = 6.866034!
        Me.txt_6月特別休暇.Width = 0.2362205!
        Me.txt_7月特別休暇.DataField = "銀行1振込額"
        Me.txt_7月特別休暇.Height = 0.1338583!
        Me.txt_7月特別休暇.Left = 4.803151!
        Me.txt_7月特別休暇.Name = "txt_7月特別休暇"
        Me.txt_7月特別休暇.OutputFormat = resources.GetString("txt_7月特別休暇.OutputFormat")
        Me.txt_7月特別休暇.ShrinkToFit = True
        Me.txt_7月特別休暇.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_7月特別休暇.Text = "99"
        Me.txt_7月特別休暇.Top = 6.866034!
        Me.txt_7月特別休暇.Width = 0.2362205!
        Me.txt_8月特別休暇.DataField = "銀行1振込額"
        Me.txt_8月特別休暇.Height = 0.1338583!
        Me.txt_8月特別休暇.Left = 5.437009!
        Me.txt_8月特別休暇.Name = "txt_8月特別休暇"
        Me.txt_8月特別休暇.OutputFormat = resources.GetString("txt_8月特別休暇.OutputFormat")
        Me.txt_8月特別休暇.ShrinkToFit = True
        Me.txt_8月特別休暇.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_8月特別休暇.Text = "99"
        Me.txt_8月特別休暇.Top = 6.866034!
        Me.txt_8月特別休暇.Width = 0.2362205!
        Me.txt_9月特別休暇.DataField = "銀行1振込額"
        Me.txt_9月特別休暇.Height = 0.1338583!
        Me.txt_9月特別休暇.Left = 6.070868!
        Me.txt_9月特別休暇.Name = "txt_9月特別休暇"
        Me.txt_9月特別休暇.OutputFormat = resources.GetString("txt_9月特別休暇.OutputFormat")
        Me.txt_9月特別休暇.ShrinkToFit = True
        Me.txt_9月特別休暇.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_9月特別休暇.Text = "99"
        Me.txt_9月特別休暇.Top = 6.866034!
        Me.txt_9月特別休暇.Width = 0.2362205!
        Me.txt_10月特別休暇.DataField = "銀行1振込額"
        Me.txt_10月特別休暇.Height = 0.1338583!
        Me.txt_10月特別休暇.Left = 6.704726!
        Me.txt_10月特別休暇.Name = "txt_10月特別休暇"
        Me.txt_10月特別休暇.OutputFormat = resources.GetString("txt_10月特別休暇.OutputFormat")
        Me.txt_10月特別休暇.ShrinkToFit = True
        Me.txt_10月特別休暇.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_10月特別休暇.Text = "99"
        Me.txt_10月特別休暇.Top = 6.866034!
        Me.txt_10月特別休暇.Width = 0.2362205!
        Me.txt_11月特別休暇.DataField = "銀行1振込額"
        Me.txt_11月特別休暇.Height = 0.1338583!
        Me.txt_11月特別休暇.Left = 7.338584!
        Me.txt_11月特別休暇.Name = "txt_11月特別休暇"
        Me.txt_11月特別休暇.OutputFormat = resources.GetString("txt_11月特別休暇.OutputFormat")
        Me.txt_11月特別休暇.ShrinkToFit = True
        Me.txt_11月特別休暇.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_11月特別休暇.Text = "99"
        Me.txt_11月特別休暇.Top = 6.866034!
        Me.txt_11月特別休暇.Width = 0.2362205!
        Me.txt_12月特別休暇.DataField = "銀行1振込額"
        Me.txt_12月特別休暇.Height = 0.1338583!
        Me.txt_12月特別休暇.Left = 7.972442!
        Me.txt_12月特別休暇.Name = "txt_12月特別休暇"
        Me.txt_12月特別休暇.OutputFormat = resources.GetString("txt_12月特別休暇.OutputFormat")
        Me.txt_12月特別休暇.ShrinkToFit = True
        Me.txt_12月特別休暇.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_12月特別休暇.Text = "99"
        Me.txt_12月特別休暇.Top = 6.866034!
        Me.txt_12月特別休暇.Width = 0.2362205!
        Me.txt_賞与1特別休暇.DataField = "銀行1振込額"
        Me.txt_賞与1特別休暇.Height = 0.1338583!
        Me.txt_賞与1特別休暇.Left = 8.6063!
        Me.txt_賞与1特別休暇.Name = "txt_賞与1特別休暇"
        Me.txt_賞与1特別休暇.OutputFormat = resources.GetString("txt_賞与1特別休暇.OutputFormat")
        Me.txt_賞与1特別休暇.ShrinkToFit = True
        Me.txt_賞与1特別休暇.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与1特別休暇.Text = "99"
        Me.txt_賞与1特別休暇.Top = 6.866034!
        Me.txt_賞与1特別休暇.Width = 0.2362205!
        Me.txt_賞与2特別休暇.DataField = "銀行1振込額"
        Me.txt_賞与2特別休暇.Height = 0.1338583!
        Me.txt_賞与2特別休暇.Left = 9.196852!
        Me.txt_賞与2特別休暇.Name = "txt_賞与2特別休暇"
        Me.txt_賞与2特別休暇.OutputFormat = resources.GetString("txt_賞与2特別休暇.OutputFormat")
        Me.txt_賞与2特別休暇.ShrinkToFit = True
        Me.txt_賞与2特別休暇.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与2特別休暇.Text = "99"
        Me.txt_賞与2特別休暇.Top = 6.866034!
        Me.txt_賞与2特別休暇.Width = 0.2362205!
        Me.txt_賞与3特別休暇.DataField = "銀行1振込額"
        Me.txt_賞与3特別休暇.Height = 0.1338583!
        Me.txt_賞与3特別休暇.Left = 9.787403!
        Me.txt_賞与3特別休暇.Name = "txt_賞与3特別休暇"
        Me.txt_賞与3特別休暇.OutputFormat = resources.GetString("txt_賞与3特別休暇.OutputFormat")
        Me.txt_賞与3特別休暇.ShrinkToFit = True
        Me.txt_賞与3特別休暇.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与3特別休暇.Text = "99"
        Me.txt_賞与3特別休暇.Top = 6.866034!
        Me.txt_賞与3特別休暇.Width = 0.2362205!
        Me.txt_特別休暇総合計.Height = 0.1338583!
        Me.txt_特別休暇総合計.Left = 10.37795!
        Me.txt_特別休暇総合計.Name = "txt_特別休暇総合計"
        Me.txt_特別休暇総合計.OutputFormat = resources.GetString("txt_特別休暇総合計.OutputFormat")
        Me.txt_特別休暇総合計.ShrinkToFit = True
        Me.txt_特別休暇総合計.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_特別休暇総合計.Text = "99"
        Me.txt_特別休暇総合計.Top = 6.866034!
        Me.txt_特別休暇総合計.Width = 0.2755905!
        Me.txt_1月有給休暇.DataField = "銀行1振込額"
        Me.txt_1月有給休暇.Height = 0.1338583!
        Me.txt_1月有給休暇.Left = 1.354558!
        Me.txt_1月有給休暇.Name = "txt_1月有給休暇"
        Me.txt_1月有給休暇.OutputFormat = resources.GetString("txt_1月有給休暇.OutputFormat")
        Me.txt_1月有給休暇.ShrinkToFit = True
        Me.txt_1月有給休暇.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_1月有給休暇.Text = "99"
        Me.txt_1月有給休暇.Top = 6.866034!
        Me.txt_1月有給休暇.Width = 0.2362205!
        Me.txt_2月有給休暇.DataField = "銀行1振込額"
        Me.txt_2月有給休暇.Height = 0.1338583!
        Me.txt_2月有給休暇.Left = 1.988191!
        Me.txt_2月有給休暇.Name = "txt_2月有給休暇"
        Me.txt_2月有給休暇.OutputFormat = resources.GetString("txt_2月有給休暇.OutputFormat")
        Me.txt_2月有給休暇.ShrinkToFit = True
        Me.txt_2月有給休暇.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_2月有給休暇.Text = "99"
        Me.txt_2月有給休暇.Top = 6.866034!
        Me.txt_2月有給休暇.Width = 0.2362205!
        Me.txt_3月有給休暇.DataField = "銀行1振込額"
        Me.txt_3月有給休暇.Height = 0.1338583!
        Me.txt_3月有給休暇.Left = 2.622049!
        Me.txt_3月有給休暇.Name = "txt_3月有給休暇"
        Me.txt_3月有給休暇.OutputFormat = resources.GetString("txt_3月有給休暇.OutputFormat")
        Me.txt_3月有給休暇.ShrinkToFit = True
        Me.txt_3月有給休暇.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_3月有給休暇.Text = "99"
        Me.txt_3月有給休暇.Top = 6.866034!
        Me.txt_3月有給休暇.Width = 0.2362205!
        Me.txt_4月有給休暇.DataField = "銀行1振込額"
        Me.txt_4月有給休暇.Height = 0.1338583!
        Me.txt_4月有給休暇.Left = 3.255908!
        Me.txt_4月有給休暇.Name = "txt_4月有給休暇"
        Me.txt_4月有給休暇.OutputFormat = resources.GetString("txt_4月有給休暇.OutputFormat")
        Me.txt_4月有給休暇.ShrinkToFit = True
        Me.txt_4月有給休暇.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_4月有給休暇.Text = "99"
        Me.txt_4月有給休暇.Top = 6.866034!
        Me.txt_4月有給休暇.Width = 0.2362205!
        Me.txt_5月有給休暇.DataField = "銀行1振込額"
        Me.txt_5月有給休暇.Height = 0.1338583!
        Me.txt_5月有給休暇.Left = 3.889766!
        Me.txt_5月有給休暇.Name = "txt_5月有給休暇"
        Me.txt_5月有給休暇.OutputFormat = resources.GetString("txt_5月有給休暇.OutputFormat")
        Me.txt_5月有給休暇.ShrinkToFit = True
        Me.txt_5月有給休暇.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_5月有給休暇.Text = "99"
        Me.txt_5月有給休暇.Top = 6.866034!
        Me.txt_5月有給休暇.Width = 0.2362205!
        Me.txt_6月有給休暇.DataField = "銀行1振込額"
        Me.txt_6月有給休暇.Height = 0.1338583!
        Me.txt_6月有給休暇.Left = 4.523623!
        Me.txt_6月有給休暇.Name = "txt_6月有給休暇"
    End Sub

End Class
