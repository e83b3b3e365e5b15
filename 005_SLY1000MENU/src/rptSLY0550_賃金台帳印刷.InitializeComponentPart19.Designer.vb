Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports System.Math

Partial Public Class rptSLY0550_賃金台帳印刷
    Inherits SectionReport


#Region " ActiveReports デザイナで生成されたコード "

    'メモ: 次のプロシージャは ActiveReport デザイナで必要です。
    'ActiveReport デザイナを使用して変更できます。
    'コード エディタを使って変更しないでください。
    Private Sub InitializeComponentPart19()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptSLY0550_賃金台帳印刷))
    CType(Me.txt_時間外時間総合計, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.401466!
    CType(Me.txt_時間外時間総合計, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.6692914!
    CType(Me.txt_1月深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "銀行1振込額"
    CType(Me.txt_1月深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
    CType(Me.txt_1月深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.9912984!
    CType(Me.txt_1月深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_1月深夜出勤時間"
    Me.txt_1月深夜出勤時間.OutputFormat = resources.GetString("txt_1月深夜出勤時間.OutputFormat")
    Me.txt_1月深夜出勤時間.ShrinkToFit = True
    Me.txt_1月深夜出勤時間.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
    Me.txt_1月深夜出勤時間.Text = "99"
    CType(Me.txt_1月深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.535325!
    CType(Me.txt_1月深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
    CType(Me.txt_2月深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "銀行1振込額"
    CType(Me.txt_2月深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
    CType(Me.txt_2月深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.63386!
    CType(Me.txt_2月深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_2月深夜出勤時間"
    Me.txt_2月深夜出勤時間.OutputFormat = resources.GetString("txt_2月深夜出勤時間.OutputFormat")
    Me.txt_2月深夜出勤時間.ShrinkToFit = True
    Me.txt_2月深夜出勤時間.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
    Me.txt_2月深夜出勤時間.Text = "99"
    CType(Me.txt_2月深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.535325!
    CType(Me.txt_2月深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
    CType(Me.txt_3月深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "銀行1振込額"
    CType(Me.txt_3月深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
    CType(Me.txt_3月深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.267718!
    CType(Me.txt_3月深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_3月深夜出勤時間"
    Me.txt_3月深夜出勤時間.OutputFormat = resources.GetString("txt_3月深夜出勤時間.OutputFormat")
    Me.txt_3月深夜出勤時間.ShrinkToFit = True
    Me.txt_3月深夜出勤時間.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
    Me.txt_3月深夜出勤時間.Text = "99"
    CType(Me.txt_3月深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.535325!
    CType(Me.txt_3月深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
    CType(Me.txt_4月深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "銀行1振込額"
    CType(Me.txt_4月深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
    CType(Me.txt_4月深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.901577!
    CType(Me.txt_4月深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_4月深夜出勤時間"
    Me.txt_4月深夜出勤時間.OutputFormat = resources.GetString("txt_4月深夜出勤時間.OutputFormat")
    Me.txt_4月深夜出勤時間.ShrinkToFit = True
    Me.txt_4月深夜出勤時間.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
    Me.txt_4月深夜出勤時間.Text = "99"
    CType(Me.txt_4月深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.535325!
    CType(Me.txt_4月深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
    CType(Me.txt_5月深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "銀行1振込額"
    CType(Me.txt_5月深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
    CType(Me.txt_5月深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.535435!
    CType(Me.txt_5月深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_5月深夜出勤時間"
    Me.txt_5月深夜出勤時間.OutputFormat = resources.GetString("txt_5月深夜出勤時間.OutputFormat")
    Me.txt_5月深夜出勤時間.ShrinkToFit = True
    Me.txt_5月深夜出勤時間.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
    Me.txt_5月深夜出勤時間.Text = "99"
    CType(Me.txt_5月深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.535325!
    CType(Me.txt_5月深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
    CType(Me.txt_6月深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "銀行1振込額"
    CType(Me.txt_6月深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
    CType(Me.txt_6月深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.169293!
    CType(Me.txt_6月深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_6月深夜出勤時間"
    Me.txt_6月深夜出勤時間.OutputFormat = resources.GetString("txt_6月深夜出勤時間.OutputFormat")
    Me.txt_6月深夜出勤時間.ShrinkToFit = True
    Me.txt_6月深夜出勤時間.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
    Me.txt_6月深夜出勤時間.Text = "99"
    CType(Me.txt_6月深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.535325!
    CType(Me.txt_6月深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
    CType(Me.txt_7月深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "銀行1振込額"
    CType(Me.txt_7月深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
    CType(Me.txt_7月深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.803151!
    CType(Me.txt_7月深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_7月深夜出勤時間"
    Me.txt_7月深夜出勤時間.OutputFormat = resources.GetString("txt_7月深夜出勤時間.OutputFormat")
    Me.txt_7月深夜出勤時間.ShrinkToFit = True
    Me.txt_7月深夜出勤時間.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
    Me.txt_7月深夜出勤時間.Text = "99"
    CType(Me.txt_7月深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.535325!
    CType(Me.txt_7月深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
    CType(Me.txt_8月深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "銀行1振込額"
    CType(Me.txt_8月深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
    CType(Me.txt_8月深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.437009!
    CType(Me.txt_8月深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_8月深夜出勤時間"
    Me.txt_8月深夜出勤時間.OutputFormat = resources.GetString("txt_8月深夜出勤時間.OutputFormat")
    Me.txt_8月深夜出勤時間.ShrinkToFit = True
    Me.txt_8月深夜出勤時間.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
    Me.txt_8月深夜出勤時間.Text = "99"
    CType(Me.txt_8月深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.535325!
    CType(Me.txt_8月深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
    CType(Me.txt_9月深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "銀行1振込額"
    CType(Me.txt_9月深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
    CType(Me.txt_9月深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.070868!
    CType(Me.txt_9月深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_9月深夜出勤時間"
    Me.txt_9月深夜出勤時間.OutputFormat = resources.GetString("txt_9月深夜出勤時間.OutputFormat")
    Me.txt_9月深夜出勤時間.ShrinkToFit = True
    Me.txt_9月深夜出勤時間.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
    Me.txt_9月深夜出勤時間.Text = "99"
    CType(Me.txt_9月深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.535325!
    CType(Me.txt_9月深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
    CType(Me.txt_10月深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "銀行1振込額"
    CType(Me.txt_10月深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
    CType(Me.txt_10月深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.704726!
    CType(Me.txt_10月深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_10月深夜出勤時間"
    Me.txt_10月深夜出勤時間.OutputFormat = resources.GetString("txt_10月深夜出勤時間.OutputFormat")
    Me.txt_10月深夜出勤時間.ShrinkToFit = True
    Me.txt_10月深夜出勤時間.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
    Me.txt_10月深夜出勤時間.Text = "99"
    CType(Me.txt_10月深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.535325!
    CType(Me.txt_10月深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
    CType(Me.txt_11月深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "銀行1振込額"
    CType(Me.txt_11月深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
    CType(Me.txt_11月深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.338584!
    CType(Me.txt_11月深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_11月深夜出勤時間"
    Me.txt_11月深夜出勤時間.OutputFormat = resources.GetString("txt_11月深夜出勤時間.OutputFormat")
    Me.txt_11月深夜出勤時間.ShrinkToFit = True
    Me.txt_11月深夜出勤時間.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
    Me.txt_11月深夜出勤時間.Text = "99"
    CType(Me.txt_11月深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.535325!
    CType(Me.txt_11月深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
    CType(Me.txt_12月深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "銀行1振込額"
    CType(Me.txt_12月深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
    CType(Me.txt_12月深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.972442!
    CType(Me.txt_12月深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_12月深夜出勤時間"
    Me.txt_12月深夜出勤時間.OutputFormat = resources.GetString("txt_12月深夜出勤時間.OutputFormat")
    Me.txt_12月深夜出勤時間.ShrinkToFit = True
    Me.txt_12月深夜出勤時間.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
    Me.txt_12月深夜出勤時間.Text = "99"
    CType(Me.txt_12月深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.535325!
    CType(Me.txt_12月深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
    CType(Me.txt_賞与1深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "銀行1振込額"
    CType(Me.txt_賞与1深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
    CType(Me.txt_賞与1深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 8.6063!
    CType(Me.txt_賞与1深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_賞与1深夜出勤時間"
    Me.txt_賞与1深夜出勤時間.OutputFormat = resources.GetString("txt_賞与1深夜出勤時間.OutputFormat")
    Me.txt_賞与1深夜出勤時間.ShrinkToFit = True
    Me.txt_賞与1深夜出勤時間.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
    Me.txt_賞与1深夜出勤時間.Text = "99"
    CType(Me.txt_賞与1深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.535325!
    CType(Me.txt_賞与1深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5866142!
    CType(Me.txt_賞与2深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "銀行1振込額"
    CType(Me.txt_賞与2深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
    CType(Me.txt_賞与2深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 9.196852!
    CType(Me.txt_賞与2深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_賞与2深夜出勤時間"
    Me.txt_賞与2深夜出勤時間.OutputFormat = resources.GetString("txt_賞与2深夜出勤時間.OutputFormat")
    Me.txt_賞与2深夜出勤時間.ShrinkToFit = True
    Me.txt_賞与2深夜出勤時間.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
    Me.txt_賞与2深夜出勤時間.Text = "99"
    CType(Me.txt_賞与2深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.535325!
    CType(Me.txt_賞与2深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5866142!
    CType(Me.txt_賞与3深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "銀行1振込額"
    CType(Me.txt_賞与3深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
    CType(Me.txt_賞与3深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 9.787403!
    CType(Me.txt_賞与3深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_賞与3深夜出勤時間"
    Me.txt_賞与3深夜出勤時間.OutputFormat = resources.GetString("txt_賞与3深夜出勤時間.OutputFormat")
    Me.txt_賞与3深夜出勤時間.ShrinkToFit = True
    Me.txt_賞与3深夜出勤時間.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
    Me.txt_賞与3深夜出勤時間.Text = "99"
    CType(Me.txt_賞与3深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.535325!
    CType(Me.txt_賞与3深夜出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5866142!
    CType(Me.txt_深夜出勤時間総合計, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
    CType(Me.txt_深夜出勤時間総合計, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 10.37795!
    CType(Me.txt_深夜出勤時間総合計, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_深夜出勤時間総合計"
    Me.txt_深夜出勤時間総合計.OutputFormat = resources.GetString("txt_深夜出勤時間総合計.OutputFormat")
    Me.txt_深夜出勤時間総合計.ShrinkToFit = True
    Me.txt_深夜出勤時間総合計.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
    Me.txt_深夜出勤時間総合計.Text = "99"
    CType(Me.txt_深夜出勤時間総合計, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.535325!
    CType(Me.txt_深夜出勤時間総合計, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.6692914!
    CType(Me.txt_1月休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
    CType(Me.txt_1月休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.9912984!
    CType(Me.txt_1月休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_1月休日出勤時間"
    Me.txt_1月休日出勤時間.OutputFormat = resources.GetString("txt_1月休日出勤時間.OutputFormat")
    Me.txt_1月休日出勤時間.ShrinkToFit = True
    Me.txt_1月休日出勤時間.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
    Me.txt_1月休日出勤時間.Text = "99"
    CType(Me.txt_1月休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.669183!
    CType(Me.txt_1月休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
    CType(Me.txt_2月休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
    CType(Me.txt_2月休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.63386!
    CType(Me.txt_2月休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_2月休日出勤時間"
    Me.txt_2月休日出勤時間.OutputFormat = resources.GetString("txt_2月休日出勤時間.OutputFormat")
    Me.txt_2月休日出勤時間.ShrinkToFit = True
    Me.txt_2月休日出勤時間.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
    Me.txt_2月休日出勤時間.Text = "99"
    CType(Me.txt_2月休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.669183!
    CType(Me.txt_2月休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
    CType(Me.txt_3月休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "銀行1振込額"
    CType(Me.txt_3月休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
    CType(Me.txt_3月休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.267718!
    CType(Me.txt_3月休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_3月休日出勤時間"
    Me.txt_3月休日出勤時間.OutputFormat = resources.GetString("txt_3月休日出勤時間.OutputFormat")
    Me.txt_3月休日出勤時間.ShrinkToFit = True
    Me.txt_3月休日出勤時間.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
    Me.txt_3月休日出勤時間.Text = "99"
    CType(Me.txt_3月休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.669183!
    CType(Me.txt_3月休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
    CType(Me.txt_4月休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "銀行1振込額"
    CType(Me.txt_4月休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
    CType(Me.txt_4月休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.901577!
    CType(Me.txt_4月休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_4月休日出勤時間"
    Me.txt_4月休日出勤時間.OutputFormat = resources.GetString("txt_4月休日出勤時間.OutputFormat")
    Me.txt_4月休日出勤時間.ShrinkToFit = True
    Me.txt_4月休日出勤時間.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
    Me.txt_4月休日出勤時間.Text = "99"
    CType(Me.txt_4月休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.669183!
    CType(Me.txt_4月休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
    CType(Me.txt_5月休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "銀行1振込額"
    CType(Me.txt_5月休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
    CType(Me.txt_5月休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.535435!
    CType(Me.txt_5月休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_5月休日出勤時間"
    Me.txt_5月休日出勤時間.OutputFormat = resources.GetString("txt_5月休日出勤時間.OutputFormat")
    Me.txt_5月休日出勤時間.ShrinkToFit = True
    Me.txt_5月休日出勤時間.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
    Me.txt_5月休日出勤時間.Text = "99"
    CType(Me.txt_5月休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.669183!
    CType(Me.txt_5月休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
    CType(Me.txt_6月休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "銀行1振込額"
    CType(Me.txt_6月休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
    CType(Me.txt_6月休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.169293!
    CType(Me.txt_6月休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_6月休日出勤時間"
    Me.txt_6月休日出勤時間.OutputFormat = resources.GetString("txt_6月休日出勤時間.OutputFormat")
    Me.txt_6月休日出勤時間.ShrinkToFit = True
    Me.txt_6月休日出勤時間.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
    Me.txt_6月休日出勤時間.Text = "99"
    CType(Me.txt_6月休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.669183!
    CType(Me.txt_6月休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
    CType(Me.txt_7月休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "銀行1振込額"
    CType(Me.txt_7月休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
    CType(Me.txt_7月休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.803151!
    CType(Me.txt_7月休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_7月休日出勤時間"
    Me.txt_7月休日出勤時間.OutputFormat = resources.GetString("txt_7月休日出勤時間.OutputFormat")
    Me.txt_7月休日出勤時間.ShrinkToFit = True
    Me.txt_7月休日出勤時間.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
    Me.txt_7月休日出勤時間.Text = "99"
    CType(Me.txt_7月休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.669183!
    CType(Me.txt_7月休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
    CType(Me.txt_8月休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "銀行1振込額"
    CType(Me.txt_8月休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
    CType(Me.txt_8月休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.437009!
    CType(Me.txt_8月休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_8月休日出勤時間"
    Me.txt_8月休日出勤時間.OutputFormat = resources.GetString("txt_8月休日出勤時間.OutputFormat")
    Me.txt_8月休日出勤時間.ShrinkToFit = True
    Me.txt_8月休日出勤時間.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
    Me.txt_8月休日出勤時間.Text = "99"
    CType(Me.txt_8月休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.669183!
    CType(Me.txt_8月休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
    CType(Me.txt_9月休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "銀行1振込額"
    CType(Me.txt_9月休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
    CType(Me.txt_9月休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.070868!
    CType(Me.txt_9月休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_9月休日出勤時間"
    Me.txt_9月休日出勤時間.OutputFormat = resources.GetString("txt_9月休日出勤時間.OutputFormat")
    Me.txt_9月休日出勤時間.ShrinkToFit = True
    Me.txt_9月休日出勤時間.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
    Me.txt_9月休日出勤時間.Text = "99"
    CType(Me.txt_9月休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.669183!
    CType(Me.txt_9月休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
    CType(Me.txt_10月休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "銀行1振込額"
    CType(Me.txt_10月休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
    CType(Me.txt_10月休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.704726!
    CType(Me.txt_10月休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_10月休日出勤時間"
    Me.txt_10月休日出勤時間.OutputFormat = resources.GetString("txt_10月休日出勤時間.OutputFormat")
    Me.txt_10月休日出勤時間.ShrinkToFit = True
    Me.txt_10月休日出勤時間.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
    Me.txt_10月休日出勤時間.Text = "99"
    CType(Me.txt_10月休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.669183!
    CType(Me.txt_10月休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
    CType(Me.txt_11月休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "銀行1振込額"
    CType(Me.txt_11月休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
    CType(Me.txt_11月休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.338584!
    CType(Me.txt_11月休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_11月休日出勤時間"
    Me.txt_11月休日出勤時間.OutputFormat = resources.GetString("txt_11月休日出勤時間.OutputFormat")
    Me.txt_11月休日出勤時間.ShrinkToFit = True
    Me.txt_11月休日出勤時間.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
    Me.txt_11月休日出勤時間.Text = "99"
    CType(Me.txt_11月休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.669183!
    CType(Me.txt_11月休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
    CType(Me.txt_12月休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "銀行1振込額"
    CType(Me.txt_12月休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
    CType(Me.txt_12月休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.972442!
    CType(Me.txt_12月休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_12月休日出勤時間"
    Me.txt_12月休日出勤時間.OutputFormat = resources.GetString("txt_12月休日出勤時間.OutputFormat")
    Me.txt_12月休日出勤時間.ShrinkToFit = True
    Me.txt_12月休日出勤時間.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
    Me.txt_12月休日出勤時間.Text = "99"
    CType(Me.txt_12月休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.669183!
    CType(Me.txt_12月休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
    CType(Me.txt_賞与1休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "銀行1振込額"
    CType(Me.txt_賞与1休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
    CType(Me.txt_賞与1休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 8.6063!
    CType(Me.txt_賞与1休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_賞与1休日出勤時間"
    Me.txt_賞与1休日出勤時間.OutputFormat = resources.GetString("txt_賞与1休日出勤時間.OutputFormat")
    Me.txt_賞与1休日出勤時間.ShrinkToFit = True
    Me.txt_賞与1休日出勤時間.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
    Me.txt_賞与1休日出勤時間.Text = "99"
    CType(Me.txt_賞与1休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.669183!
    CType(Me.txt_賞与1休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5866142!
    CType(Me.txt_賞与2休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "銀行1振込額"
    CType(Me.txt_賞与2休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
    CType(Me.txt_賞与2休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 9.196852!
    CType(Me.txt_賞与2休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_賞与2休日出勤時間"
    Me.txt_賞与2休日出勤時間.OutputFormat = resources.GetString("txt_賞与2休日出勤時間.OutputFormat")
    Me.txt_賞与2休日出勤時間.ShrinkToFit = True
    Me.txt_賞与2休日出勤時間.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
    Me.txt_賞与2休日出勤時間.Text = "99"
    CType(Me.txt_賞与2休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.669183!
    CType(Me.txt_賞与2休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5866142!
    CType(Me.txt_賞与3休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "銀行1振込額"
    CType(Me.txt_賞与3休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
    CType(Me.txt_賞与3休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 9.787403!
    CType(Me.txt_賞与3休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_賞与3休日出勤時間"
    Me.txt_賞与3休日出勤時間.OutputFormat = resources.GetString("txt_賞与3休日出勤時間.OutputFormat")
    Me.txt_賞与3休日出勤時間.ShrinkToFit = True
    Me.txt_賞与3休日出勤時間.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
    Me.txt_賞与3休日出勤時間.Text = "99"
    CType(Me.txt_賞与3休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.669183!
    CType(Me.txt_賞与3休日出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5866142!
    CType(Me.txt_休日出勤時間総合計, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
    CType(Me.txt_休日出勤時間総合計, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 10.37795!
    CType(Me.txt_休日出勤時間総合計, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_休日出勤時間総合計"
    Me.txt_休日出勤時間総合計.OutputFormat = resources.GetString("txt_休日出勤時間総合計.OutputFormat")
    Me.txt_休日出勤時間総合計.ShrinkToFit = True
    Me.txt_休日出勤時間総合計.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
    Me.txt_休日出勤時間総合計.Text = "99"
    CType(Me.txt_休日出勤時間総合計, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.669183!
    CType(Me.txt_休日出勤時間総合計, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.6692914!
    CType(Me.Line28, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0!
    CType(Me.Line28, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.06272691!
    Me.Line28.LineWeight = 1!
    CType(Me.Line28, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line28"
    CType(Me.Line28, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.803041!
    CType(Me.Line28, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 11.04694!
    Me.Line28.X1 = 11.10967!
    Me.Line28.X2 = 0.06272691!
    Me.Line28.Y1 = 7.803041!
    Me.Line28.Y2 = 7.803041!
    CType(Me.Label14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
    Me.Label14.HyperLink = Nothing
    CType(Me.Label14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.07165544!
    CType(Me.Label14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label14"
    Me.Label14.ShrinkToFit = True
    Me.Label14.Style = "color: Blue; font-size: 9.75pt; text-align: center; vertical-align: middle; white-" &
    "space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
    Me.Label14.Text = "出勤時間"
    CType(Me.Label14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.13375!
    CType(Me.Label14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.9375!
    CType(Me.txt_1月出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "銀行1振込額"
    CType(Me.txt_1月出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
    CType(Me.txt_1月出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.000227!
    CType(Me.txt_1月出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_1月出勤時間"
    Me.txt_1月出勤時間.OutputFormat = resources.GetString("txt_1月出勤時間.OutputFormat")
    Me.txt_1月出勤時間.ShrinkToFit = True
    Me.txt_1月出勤時間.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
    Me.txt_1月出勤時間.Text = "99"
    CType(Me.txt_1月出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.13375!
    CType(Me.txt_1月出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
    CType(Me.txt_2月出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "銀行1振込額"
    CType(Me.txt_2月出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
    CType(Me.txt_2月出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.63386!
    CType(Me.txt_2月出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_2月出勤時間"
    Me.txt_2月出勤時間.OutputFormat = resources.GetString("txt_2月出勤時間.OutputFormat")
    Me.txt_2月出勤時間.ShrinkToFit = True
    Me.txt_2月出勤時間.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
    Me.txt_2月出勤時間.Text = "99"
    CType(Me.txt_2月出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.13375!
    CType(Me.txt_2月出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
    CType(Me.txt_3月出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "銀行1振込額"
    CType(Me.txt_3月出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
    CType(Me.txt_3月出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.267718!
    CType(Me.txt_3月出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_3月出勤時間"
    Me.txt_3月出勤時間.OutputFormat = resources.GetString("txt_3月出勤時間.OutputFormat")
    Me.txt_3月出勤時間.ShrinkToFit = True
    Me.txt_3月出勤時間.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
    Me.txt_3月出勤時間.Text = "99"
    CType(Me.txt_3月出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.13375!
    CType(Me.txt_3月出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
    CType(Me.txt_4月出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "銀行1振込額"
    CType(Me.txt_4月出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
    CType(Me.txt_4月出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.901577!
    CType(Me.txt_4月出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_4月出勤時間"
    Me.txt_4月出勤時間.OutputFormat = resources.GetString("txt_4月出勤時間.OutputFormat")
    Me.txt_4月出勤時間.ShrinkToFit = True
    Me.txt_4月出勤時間.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
    Me.txt_4月出勤時間.Text = "99"
    CType(Me.txt_4月出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.13375!
    CType(Me.txt_4月出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
    CType(Me.txt_5月出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "銀行1振込額"
    CType(Me.txt_5月出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
    CType(Me.txt_5月出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.535435!
    CType(Me.txt_5月出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_5月出勤時間"
    Me.txt_5月出勤時間.OutputFormat = resources.GetString("txt_5月出勤時間.OutputFormat")
    Me.txt_5月出勤時間.ShrinkToFit = True
    Me.txt_5月出勤時間.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
    Me.txt_5月出勤時間.Text = "99"
    CType(Me.txt_5月出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.13375!
    CType(Me.txt_5月出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
    CType(Me.txt_6月出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "銀行1振込額"
    CType(Me.txt_6月出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
    CType(Me.txt_6月出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.169293!
    CType(Me.txt_6月出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_6月出勤時間"
    Me.txt_6月出勤時間.OutputFormat = resources.GetString("txt_6月出勤時間.OutputFormat")
    Me.txt_6月出勤時間.ShrinkToFit = True
    Me.txt_6月出勤時間.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
    Me.txt_6月出勤時間.Text = "99"
    CType(Me.txt_6月出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.13375!
    CType(Me.txt_6月出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
    CType(Me.txt_7月出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "銀行1振込額"
    CType(Me.txt_7月出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
    CType(Me.txt_7月出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.803151!
    CType(Me.txt_7月出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_7月出勤時間"
    Me.txt_7月出勤時間.OutputFormat = resources.GetString("txt_7月出勤時間.OutputFormat")
    Me.txt_7月出勤時間.ShrinkToFit = True
    Me.txt_7月出勤時間.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
    Me.txt_7月出勤時間.Text = "99"
    CType(Me.txt_7月出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.13375!
    CType(Me.txt_7月出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
    CType(Me.txt_8月出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "銀行1振込額"
    CType(Me.txt_8月出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
    CType(Me.txt_8月出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.437009!
    CType(Me.txt_8月出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_8月出勤時間"
    Me.txt_8月出勤時間.OutputFormat = resources.GetString("txt_8月出勤時間.OutputFormat")
    Me.txt_8月出勤時間.ShrinkToFit = True
    Me.txt_8月出勤時間.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
    Me.txt_8月出勤時間.Text = "99"
    CType(Me.txt_8月出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.13375!
    CType(Me.txt_8月出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
    CType(Me.txt_9月出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "銀行1振込額"
    CType(Me.txt_9月出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
    CType(Me.txt_9月出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.070868!
    CType(Me.txt_9月出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_9月出勤時間"
    Me.txt_9月出勤時間.OutputFormat = resources.GetString("txt_9月出勤時間.OutputFormat")
    Me.txt_9月出勤時間.ShrinkToFit = True
    Me.txt_9月出勤時間.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
    Me.txt_9月出勤時間.Text = "99"
    CType(Me.txt_9月出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.13375!
    CType(Me.txt_9月出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
    CType(Me.txt_10月出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "銀行1振込額"
    CType(Me.txt_10月出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
    CType(Me.txt_10月出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.704726!
    CType(Me.txt_10月出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_10月出勤時間"
    Me.txt_10月出勤時間.OutputFormat = resources.GetString("txt_10月出勤時間.OutputFormat")
    Me.txt_10月出勤時間.ShrinkToFit = True
    Me.txt_10月出勤時間.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
    Me.txt_10月出勤時間.Text = "99"
    CType(Me.txt_10月出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.13375!
    CType(Me.txt_10月出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
    CType(Me.txt_11月出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "銀行1振込額"
    CType(Me.txt_11月出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
    CType(Me.txt_11月出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.338584!
    CType(Me.txt_11月出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_11月出勤時間"
    Me.txt_11月出勤時間.OutputFormat = resources.GetString("txt_11月出勤時間.OutputFormat")
    Me.txt_11月出勤時間.ShrinkToFit = True
    Me.txt_11月出勤時間.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
    Me.txt_11月出勤時間.Text = "99"
    CType(Me.txt_11月出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.13375!
    CType(Me.txt_11月出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
    CType(Me.txt_12月出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "銀行1振込額"
    CType(Me.txt_12月出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
    CType(Me.txt_12月出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.972442!
    CType(Me.txt_12月出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_12月出勤時間"
    Me.txt_12月出勤時間.OutputFormat = resources.GetString("txt_12月出勤時間.OutputFormat")
    Me.txt_12月出勤時間.ShrinkToFit = True
    Me.txt_12月出勤時間.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
    Me.txt_12月出勤時間.Text = "99"
    CType(Me.txt_12月出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.13375!
    CType(Me.txt_12月出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
    CType(Me.txt_賞与1出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "銀行1振込額"
    CType(Me.txt_賞与1出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
    CType(Me.txt_賞与1出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 8.6063!
    CType(Me.txt_賞与1出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_賞与1出勤時間"
    Me.txt_賞与1出勤時間.OutputFormat = resources.GetString("txt_賞与1出勤時間.OutputFormat")
    Me.txt_賞与1出勤時間.ShrinkToFit = True
    Me.txt_賞与1出勤時間.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
    Me.txt_賞与1出勤時間.Text = "99"
    CType(Me.txt_賞与1出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.13375!
    CType(Me.txt_賞与1出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5866142!
    CType(Me.txt_賞与2出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "銀行1振込額"
    CType(Me.txt_賞与2出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
    CType(Me.txt_賞与2出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 9.196852!
    CType(Me.txt_賞与2出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_賞与2出勤時間"
    Me.txt_賞与2出勤時間.OutputFormat = resources.GetString("txt_賞与2出勤時間.OutputFormat")
    Me.txt_賞与2出勤時間.ShrinkToFit = True
    Me.txt_賞与2出勤時間.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
    Me.txt_賞与2出勤時間.Text = "99"
    CType(Me.txt_賞与2出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.13375!
    CType(Me.txt_賞与2出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5866142!
    CType(Me.txt_賞与3出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "銀行1振込額"
    CType(Me.txt_賞与3出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
    CType(Me.txt_賞与3出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 9.787403!
    CType(Me.txt_賞与3出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_賞与3出勤時間"
    Me.txt_賞与3出勤時間.OutputFormat = resources.GetString("txt_賞与3出勤時間.OutputFormat")
    Me.txt_賞与3出勤時間.ShrinkToFit = True
    Me.txt_賞与3出勤時間.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
    Me.txt_賞与3出勤時間.Text = "99"
    CType(Me.txt_賞与3出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.13375!
    CType(Me.txt_賞与3出勤時間, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5866142!
    CType(Me.txt_出勤時間総合計, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
    CType(Me.txt_出勤時間総合計, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 10.37795!
    CType(Me.txt_出勤時間総合計, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_出勤時間総合計"
    Me.txt_出勤時間総合計.OutputFormat = resources.GetString("txt_出勤時間総合計.OutputFormat")
    Me.txt_出勤時間総合計.ShrinkToFit = True
    Me.txt_出勤時間総合計.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
    Me.txt_出勤時間総合計.Text = "99"
    CType(Me.txt_出勤時間総合計, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.13375!
    CType(Me.txt_出勤時間総合計, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.6692914!
    CType(Me.lbl_年末調整還付, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
    Me.lbl_年末調整還付.HyperLink = Nothing
    CType(Me.lbl_年末調整還付, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.06260034!
    CType(Me.lbl_年末調整還付, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_年末調整還付"
    Me.lbl_年末調整還付.ShrinkToFit = True
    Me.lbl_年末調整還付.Style = "color: Blue; font-size: 9.75pt; text-align: center; vertical-align: middle; white-" &
    "space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
    Me.lbl_年末調整還付.Text = "年末調整還付金"
    CType(Me.lbl_年末調整還付, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.196743!
    CType(Me.lbl_年末調整還付, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.9375!
    CType(Me.Label16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
    Me.Label16.HyperLink = Nothing
    CType(Me.Label16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.06260034!
    CType(Me.Label16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label16"
    Me.Label16.ShrinkToFit = True
    Me.Label16.Style = "color: Blue; font-size: 9.75pt; text-align: center; vertical-align: middle; white-" &
    "space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
    Me.Label16.Text = "年末調整徴収金"
    CType(Me.Label16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.330601!
    CType(Me.Label16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.9375!
    CType(Me.Line2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 7.62323!
    CType(Me.Line2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.06260034!
    Me.Line2.LineWeight = 1.0!
    CType(Me.Line2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line2"
    CType(Me.Line2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.1797807!
    CType(Me.Line2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.0!
    Me.Line2.X1 = 0.06260034!
    Me.Line2.X2 = 0.06260034!
    Me.Line2.Y1 = 0.1797807!
    Me.Line2.Y2 = 7.80301!
    CType(Me.txt_1月年調還付, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "年調還付"
    CType(Me.txt_1月年調還付, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
    CType(Me.txt_1月年調還付, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.0001!
    CType(Me.txt_1月年調還付, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_1月年調還付"
    Me.txt_1月年調還付.OutputFormat = resources.GetString("txt_1月年調還付.OutputFormat")
    Me.txt_1月年調還付.ShrinkToFit = True
    Me.txt_1月年調還付.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
    Me.txt_1月年調還付.Text = "99"
    CType(Me.txt_1月年調還付, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.196743!
    CType(Me.txt_1月年調還付, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
    CType(Me.txt_1月年調徴収, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "年調徴収"
    CType(Me.txt_1月年調徴収, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
    CType(Me.txt_1月年調徴収, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.0001!
    CType(Me.txt_1月年調徴収, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_1月年調徴収"
    Me.txt_1月年調徴収.OutputFormat = resources.GetString("txt_1月年調徴収.OutputFormat")
    Me.txt_1月年調徴収.ShrinkToFit = True
    Me.txt_1月年調徴収.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
    Me.txt_1月年調徴収.Text = "99"
    CType(Me.txt_1月年調徴収, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.330601!
    CType(Me.txt_1月年調徴収, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
    CType(Me.txt_2月年調還付, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "年調還付"
    CType(Me.txt_2月年調還付, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
    CType(Me.txt_2月年調還付, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.63386!
    CType(Me.txt_2月年調還付, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_2月年調還付"
    Me.txt_2月年調還付.OutputFormat = resources.GetString("txt_2月年調還付.OutputFormat")
    Me.txt_2月年調還付.ShrinkToFit = True
    Me.txt_2月年調還付.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
    Me.txt_2月年調還付.Text = "99"
    CType(Me.txt_2月年調還付, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.196743!
    CType(Me.txt_2月年調還付, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
    CType(Me.txt_3月年調還付, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "年調還付"
    CType(Me.txt_3月年調還付, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
    CType(Me.txt_3月年調還付, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.267718!
    CType(Me.txt_3月年調還付, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_3月年調還付"
    Me.txt_3月年調還付.OutputFormat = resources.GetString("txt_3月年調還付.OutputFormat")
    Me.txt_3月年調還付.ShrinkToFit = True
    Me.txt_3月年調還付.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
    Me.txt_3月年調還付.Text = "99"
    CType(Me.txt_3月年調還付, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.196743!
    CType(Me.txt_3月年調還付, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
    CType(Me.txt_4月年調還付, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "年調還付"
    CType(Me.txt_4月年調還付, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
    CType(Me.txt_4月年調還付, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.901577!
    CType(Me.txt_4月年調還付, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_4月年調還付"
    Me.txt_4月年調還付.OutputFormat = resources.GetString("txt_4月年調還付.OutputFormat")
    Me.txt_4月年調還付.ShrinkToFit = True
    Me.txt_4月年調還付.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
    Me.txt_4月年調還付.Text = "99"
    CType(Me.txt_4月年調還付, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.196743!
    CType(Me.txt_4月年調還付, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!
    CType(Me.txt_5月年調還付, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "年調還付"
    CType(Me.txt_5月年調還付, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1338583!
    CType(Me.txt_5月年調還付, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.535435!
    CType(Me.txt_5月年調還付, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_5月年調還付"
    Me.txt_5月年調還付.OutputFormat = resources.GetString("txt_5月年調還付.OutputFormat")
    Me.txt_5月年調還付.ShrinkToFit = True
    Me.txt_5月年調還付.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" &
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
    Me.txt_5月年調還付.Text = "99"
    CType(Me.txt_5月年調還付, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.196743!
    CType(Me.txt_5月年調還付, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5905512!

End Sub

#End Region


End Class
