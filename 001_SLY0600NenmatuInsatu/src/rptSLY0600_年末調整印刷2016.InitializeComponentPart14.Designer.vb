Partial Public Class rptSLY0600_年末調整印刷2016
    Inherits GrapeCity.ActiveReports.SectionReport

    'メモ: 以下のプロシージャは ActiveReport デザイナで必要です。
    'ActiveReport デザイナを使用して変更できます。
    'コード エディタを使用して変更しないでください。
    Private Sub InitializeComponentPart14()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptSLY0600_年末調整印刷2016))
        CType(Me.txt_16未満MYN2_8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN2_8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN2_8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_16未満MYN2_8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.196852!
        CType(Me.txt_16未満MYN2_8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_16未満MYN2_8"
        Me.txt_16未満MYN2_8.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.txt_16未満MYN2_8.Text = "9"
        CType(Me.txt_16未満MYN2_8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.095079!
        CType(Me.txt_16未満MYN2_8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.txt_16未満MYN2_9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN2_9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN2_9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_16未満MYN2_9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.330709!
        CType(Me.txt_16未満MYN2_9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_16未満MYN2_9"
        Me.txt_16未満MYN2_9.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.txt_16未満MYN2_9.Text = "9"
        CType(Me.txt_16未満MYN2_9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.095079!
        CType(Me.txt_16未満MYN2_9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.txt_16未満MYN2_10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN2_10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN2_10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_16未満MYN2_10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.464568!
        CType(Me.txt_16未満MYN2_10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_16未満MYN2_10"
        Me.txt_16未満MYN2_10.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.txt_16未満MYN2_10.Text = "9"
        CType(Me.txt_16未満MYN2_10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.095079!
        CType(Me.txt_16未満MYN2_10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.txt_16未満MYN2_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN2_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN2_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_16未満MYN2_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.393701!
        CType(Me.txt_16未満MYN2_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_16未満MYN2_2"
        Me.txt_16未満MYN2_2.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.txt_16未満MYN2_2.Text = "9"
        CType(Me.txt_16未満MYN2_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.095079!
        CType(Me.txt_16未満MYN2_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.txt_16未満MYN2_11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN2_11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN2_11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_16未満MYN2_11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.598428!
        CType(Me.txt_16未満MYN2_11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_16未満MYN2_11"
        Me.txt_16未満MYN2_11.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.txt_16未満MYN2_11.Text = "9"
        CType(Me.txt_16未満MYN2_11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.095079!
        CType(Me.txt_16未満MYN2_11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.txt_16未満MYN2_12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN2_12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN2_12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_16未満MYN2_12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.732285!
        CType(Me.txt_16未満MYN2_12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_16未満MYN2_12"
        Me.txt_16未満MYN2_12.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.txt_16未満MYN2_12.Text = "9"
        CType(Me.txt_16未満MYN2_12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.095079!
        CType(Me.txt_16未満MYN2_12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.lbl_個人番号_16未満1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_個人番号_16未満1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_個人番号_16未満1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1251969!
        Me.lbl_個人番号_16未満1.HyperLink = Nothing
        CType(Me.lbl_個人番号_16未満1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.885434!
        CType(Me.lbl_個人番号_16未満1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_個人番号_16未満1"
        Me.lbl_個人番号_16未満1.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5pt; text-align: center; vertical-ali" &
    "gn: middle; ddo-char-set: 1"
        Me.lbl_個人番号_16未満1.Text = "個人番号"
        CType(Me.lbl_個人番号_16未満1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.645669!
        CType(Me.lbl_個人番号_16未満1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.3744095!
        CType(Me.txt_16未満MYN1_1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN1_1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN1_1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_16未満MYN1_1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.259843!
        CType(Me.txt_16未満MYN1_1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_16未満MYN1_1"
        Me.txt_16未満MYN1_1.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.txt_16未満MYN1_1.Text = "9"
        CType(Me.txt_16未満MYN1_1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.645866!
        CType(Me.txt_16未満MYN1_1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.txt_16未満MYN1_3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN1_3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN1_3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_16未満MYN1_3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.527559!
        CType(Me.txt_16未満MYN1_3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_16未満MYN1_3"
        Me.txt_16未満MYN1_3.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.txt_16未満MYN1_3.Text = "9"
        CType(Me.txt_16未満MYN1_3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.645866!
        CType(Me.txt_16未満MYN1_3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.txt_16未満MYN1_4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN1_4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN1_4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_16未満MYN1_4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.661416!
        CType(Me.txt_16未満MYN1_4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_16未満MYN1_4"
        Me.txt_16未満MYN1_4.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.txt_16未満MYN1_4.Text = "9"
        CType(Me.txt_16未満MYN1_4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.645866!
        CType(Me.txt_16未満MYN1_4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.txt_16未満MYN1_5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN1_5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN1_5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_16未満MYN1_5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.795276!
        CType(Me.txt_16未満MYN1_5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_16未満MYN1_5"
        Me.txt_16未満MYN1_5.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.txt_16未満MYN1_5.Text = "9"
        CType(Me.txt_16未満MYN1_5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.645866!
        CType(Me.txt_16未満MYN1_5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.txt_16未満MYN1_6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN1_6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN1_6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_16未満MYN1_6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.929134!
        CType(Me.txt_16未満MYN1_6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_16未満MYN1_6"
        Me.txt_16未満MYN1_6.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.txt_16未満MYN1_6.Text = "9"
        CType(Me.txt_16未満MYN1_6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.645866!
        CType(Me.txt_16未満MYN1_6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.txt_16未満MYN1_7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN1_7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN1_7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_16未満MYN1_7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.062992!
        CType(Me.txt_16未満MYN1_7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_16未満MYN1_7"
        Me.txt_16未満MYN1_7.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.txt_16未満MYN1_7.Text = "9"
        CType(Me.txt_16未満MYN1_7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.645866!
        CType(Me.txt_16未満MYN1_7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.txt_16未満MYN1_8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN1_8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN1_8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_16未満MYN1_8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.196852!
        CType(Me.txt_16未満MYN1_8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_16未満MYN1_8"
        Me.txt_16未満MYN1_8.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.txt_16未満MYN1_8.Text = "9"
        CType(Me.txt_16未満MYN1_8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.645866!
        CType(Me.txt_16未満MYN1_8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.txt_16未満MYN1_9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN1_9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN1_9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_16未満MYN1_9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.330709!
        CType(Me.txt_16未満MYN1_9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_16未満MYN1_9"
        Me.txt_16未満MYN1_9.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.txt_16未満MYN1_9.Text = "9"
        CType(Me.txt_16未満MYN1_9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.645866!
        CType(Me.txt_16未満MYN1_9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.txt_16未満MYN1_10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN1_10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN1_10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_16未満MYN1_10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.464567!
        CType(Me.txt_16未満MYN1_10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_16未満MYN1_10"
        Me.txt_16未満MYN1_10.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.txt_16未満MYN1_10.Text = "9"
        CType(Me.txt_16未満MYN1_10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.645866!
        CType(Me.txt_16未満MYN1_10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.txt_16未満MYN1_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN1_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN1_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_16未満MYN1_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.393701!
        CType(Me.txt_16未満MYN1_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_16未満MYN1_2"
        Me.txt_16未満MYN1_2.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.txt_16未満MYN1_2.Text = "9"
        CType(Me.txt_16未満MYN1_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.645866!
        CType(Me.txt_16未満MYN1_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.txt_16未満MYN1_11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN1_11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN1_11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_16未満MYN1_11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.598428!
        CType(Me.txt_16未満MYN1_11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_16未満MYN1_11"
        Me.txt_16未満MYN1_11.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.txt_16未満MYN1_11.Text = "9"
        CType(Me.txt_16未満MYN1_11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.645866!
        CType(Me.txt_16未満MYN1_11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.txt_16未満MYN1_12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN1_12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN1_12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_16未満MYN1_12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.732285!
        CType(Me.txt_16未満MYN1_12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_16未満MYN1_12"
        Me.txt_16未満MYN1_12.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: midd" &
    "le; ddo-char-set: 1"
        Me.txt_16未満MYN1_12.Text = "9"
        CType(Me.txt_16未満MYN1_12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.645866!
        CType(Me.txt_16未満MYN1_12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.lbl_給与支払年度, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1665355!
        Me.lbl_給与支払年度.HyperLink = Nothing
        CType(Me.lbl_給与支払年度, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0!
        CType(Me.lbl_給与支払年度, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_給与支払年度"
        Me.lbl_給与支払年度.Style = "font-family: ＭＳ 明朝; font-size: 8pt; font-weight: bold; text-align: center; vertical-al" &
    "ign: bottom; ddo-char-set: 1"
        Me.lbl_給与支払年度.Text = "99"
        CType(Me.lbl_給与支払年度, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.2106299!
        CType(Me.lbl_給与支払年度, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1968504!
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: b" &
            "old; font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-style: italic; font-variant: inherit; font-weig" &
            "ht: bold; font-size: 14pt; font-size-adjust: inherit; font-stretch: inherit", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bol" &
            "d; font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
        CType(Me.txt_備考, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_l_新個人年金保険料, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_個人年金保険料円, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_l_配偶者所得, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.txt_l_平成, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_l_昭和, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_l_大正, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_l_明治, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.txt_l_配偶者特別控除額, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_l_本人障害者特別, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_l_本人障害者その他, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_l_寡婦一般, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_l_寡婦特別, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_l_寡夫, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_l_勤労学生, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label81, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_r_住所, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_l_控除対象配偶者有, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_l_控除対象配偶者老人, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.txt_r_扶養家族数老人, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_l_扶養家族数その他, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_l_扶養家族数特定, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_r35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_r_控除対象配偶者老人, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_r_控除対象配偶者有, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_r_控除対象配偶者無, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.txt_扶養MYN1_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_扶養MYN1_11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_扶養MYN1_12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_扶養区分1, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
