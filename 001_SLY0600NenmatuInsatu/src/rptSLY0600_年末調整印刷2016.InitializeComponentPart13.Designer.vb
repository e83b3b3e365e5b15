Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports System.Drawing.Printing
Imports GrapeCity.ActiveReports.Extensibility.Printing
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class rptSLY0600_年末調整印刷2016
    Inherits GrapeCity.ActiveReports.SectionReport

#Region " Windows フォーム デザイナで生成されたコード "

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。

    Private Sub InitializeComponentPart13()
        CType(Me.Label145, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label145"
        Me.Label145.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 4pt; text-align: center; vertical-" &
    "align: middle; ddo-char-set: 1"
        Me.Label145.Text = "区　分"
        CType(Me.Label145, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.662205!
        CType(Me.Label145, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338582!
        CType(Me.Label146, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label146, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label146, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.3149607!
        Me.Label146.HyperLink = Nothing
        CType(Me.Label146, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.140551!
        CType(Me.Label146, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label146"
        Me.Label146.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 4pt; text-align: center; vertical-" &
    "align: middle; ddo-char-set: 1"
        Me.Label146.Text = "区　分"
        CType(Me.Label146, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.219685!
        CType(Me.Label146, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338582!
        CType(Me.Label147, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label147, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label147, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.3149607!
        Me.Label147.HyperLink = Nothing
        CType(Me.Label147, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.140551!
        CType(Me.Label147, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label147"
        Me.Label147.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 4pt; text-align: center; vertical-" &
    "align: middle; ddo-char-set: 1"
        Me.Label147.Text = "区　分"
        CType(Me.Label147, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.779528!
        CType(Me.Label147, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338582!
        CType(Me.Label148, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label148, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label148, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label148, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.3149607!
        Me.Label148.HyperLink = Nothing
        CType(Me.Label148, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.140551!
        CType(Me.Label148, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label148"
        Me.Label148.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 4pt; text-align: center; vertical-" &
    "align: middle; ddo-char-set: 1"
        Me.Label148.Text = "区　分"
        CType(Me.Label148, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.33937!
        CType(Me.Label148, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338582!
        CType(Me.Label149, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label149, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label149, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2527559!
        Me.Label149.HyperLink = Nothing
        CType(Me.Label149, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.468504!
        CType(Me.Label149, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label149"
        Me.Label149.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5pt; text-align: center; vertical-" &
    "align: middle; ddo-char-set: 1"
        Me.Label149.Text = "旧個人年金  保険料の金額"
        CType(Me.Label149, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.137795!
        CType(Me.Label149, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.484252!
        CType(Me.Label150, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label150, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label150, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2527559!
        Me.Label150.HyperLink = Nothing
        CType(Me.Label150, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.553544!
        CType(Me.Label150, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label150"
        Me.Label150.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 4.5pt; text-align: center; vertic" &
    "al-align: middle; ddo-char-set: 1"
        Me.Label150.Text = "新個人年金    保険料の金額"
        CType(Me.Label150, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.137795!
        CType(Me.Label150, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.4401575!
        CType(Me.Label151, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label151, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label151, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label151, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.3149607!
        Me.Label151.HyperLink = Nothing
        CType(Me.Label151, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.474017!
        CType(Me.Label151, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label151"
        Me.Label151.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 4pt; text-align: center; vertical-" &
    "align: middle; ddo-char-set: 1"
        Me.Label151.Text = "区　分"
        CType(Me.Label151, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.669685!
        CType(Me.Label151, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338582!
        CType(Me.Label152, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label152, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label152, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label152, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.3149607!
        Me.Label152.HyperLink = Nothing
        CType(Me.Label152, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.474017!
        CType(Me.Label152, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label152"
        Me.Label152.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 4pt; text-align: center; vertical-" &
    "align: middle; ddo-char-set: 1"
        Me.Label152.Text = "区　分"
        CType(Me.Label152, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.220078!
        CType(Me.Label152, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338582!
        CType(Me.Label153, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Dot
        CType(Me.Label153, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label153, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1181104!
        Me.Label153.HyperLink = Nothing
        CType(Me.Label153, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.5614175!
        CType(Me.Label153, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label153"
        Me.Label153.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 4pt; text-align: center; vertical-" &
    "align: middle; ddo-char-set: 1"
        Me.Label153.Text = "（フリガナ）"
        CType(Me.Label153, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.897638!
        CType(Me.Label153, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.3744095!
        CType(Me.Label154, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label154, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label154, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1968506!
        Me.Label154.HyperLink = Nothing
        CType(Me.Label154, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.5614175!
        CType(Me.Label154, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label154"
        Me.Label154.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 4pt; text-align: center; vertical-" &
    "align: middle; ddo-char-set: 1"
        Me.Label154.Text = "氏名"
        CType(Me.Label154, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.337795!
        CType(Me.Label154, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.3744095!
        CType(Me.Label155, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label155, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label155, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1968506!
        Me.Label155.HyperLink = Nothing
        CType(Me.Label155, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.5614177!
        CType(Me.Label155, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label155"
        Me.Label155.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 4pt; text-align: center; vertical-" &
    "align: middle; ddo-char-set: 1"
        Me.Label155.Text = "氏名"
        CType(Me.Label155, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.897638!
        CType(Me.Label155, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.3744095!
        CType(Me.Label156, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label156, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label156, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1968506!
        Me.Label156.HyperLink = Nothing
        CType(Me.Label156, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.884253!
        CType(Me.Label156, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label156"
        Me.Label156.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 4pt; text-align: center; vertical-" &
    "align: middle; ddo-char-set: 1"
        Me.Label156.Text = "氏名"
        CType(Me.Label156, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.338189!
        CType(Me.Label156, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.3744095!
        CType(Me.Label157, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label157, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label157, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1968506!
        Me.Label157.HyperLink = Nothing
        CType(Me.Label157, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.884253!
        CType(Me.Label157, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label157"
        Me.Label157.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 4pt; text-align: center; vertical-" &
    "align: middle; ddo-char-set: 1"
        Me.Label157.Text = "氏名"
        CType(Me.Label157, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.89803!
        CType(Me.Label157, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.3744095!
        CType(Me.Label158, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label158, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label158, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1968506!
        Me.Label158.HyperLink = Nothing
        CType(Me.Label158, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.884253!
        CType(Me.Label158, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label158"
        Me.Label158.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 4pt; text-align: center; vertical-" &
    "align: middle; ddo-char-set: 1"
        Me.Label158.Text = "氏名"
        CType(Me.Label158, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.457872!
        CType(Me.Label158, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.3744095!
        CType(Me.Label159, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label159, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label159, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1968506!
        Me.Label159.HyperLink = Nothing
        CType(Me.Label159, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.884253!
        CType(Me.Label159, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label159"
        Me.Label159.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 4pt; text-align: center; vertical-" &
    "align: middle; ddo-char-set: 1"
        Me.Label159.Text = "氏名"
        CType(Me.Label159, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.787402!
        CType(Me.Label159, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.3744095!
        CType(Me.Label160, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label160, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label160, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1968506!
        Me.Label160.HyperLink = Nothing
        CType(Me.Label160, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.5614175!
        CType(Me.Label160, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label160"
        Me.Label160.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 4pt; text-align: center; vertical-" &
    "align: middle; ddo-char-set: 1"
        Me.Label160.Text = "氏名"
        CType(Me.Label160, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.780315!
        CType(Me.Label160, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.3744095!
        CType(Me.Label161, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label161, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label161, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1968506!
        Me.Label161.HyperLink = Nothing
        CType(Me.Label161, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.5614175!
        CType(Me.Label161, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label161"
        Me.Label161.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 4pt; text-align: center; vertical-" &
    "align: middle; ddo-char-set: 1"
        Me.Label161.Text = "氏名"
        CType(Me.Label161, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.015749!
        CType(Me.Label161, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.3744095!
        CType(Me.line_法人番号, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1917319!
        CType(Me.line_法人番号, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.4299215!
        Me.line_法人番号.LineWeight = 1.0!
        CType(Me.line_法人番号, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "line_法人番号"
        CType(Me.line_法人番号, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.732284!
        CType(Me.line_法人番号, GrapeCity.ActiveReports.SectionReportModel.ARControl).Visible = False
        CType(Me.line_法人番号, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 4.887403!
        Me.line_法人番号.X1 = 0.4299215!
        Me.line_法人番号.X2 = 5.317324!
        Me.line_法人番号.Y1 = 6.924016!
        Me.line_法人番号.Y2 = 6.732284!
        CType(Me.Line_配偶者番号, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1181102!
        CType(Me.Line_配偶者番号, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.5614177!
        Me.Line_配偶者番号.LineWeight = 1.0!
        CType(Me.Line_配偶者番号, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line_配偶者番号"
        CType(Me.Line_配偶者番号, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.212599!
        CType(Me.Line_配偶者番号, GrapeCity.ActiveReports.SectionReportModel.ARControl).Visible = False
        CType(Me.Line_配偶者番号, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.968504!
        Me.Line_配偶者番号.X1 = 0.5614177!
        Me.Line_配偶者番号.X2 = 2.529922!
        Me.Line_配偶者番号.Y1 = 4.330709!
        Me.Line_配偶者番号.Y2 = 4.212599!
        CType(Me.Line_家族番号1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1181111!
        CType(Me.Line_家族番号1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.5614177!
        Me.Line_家族番号1.LineWeight = 1.0!
        CType(Me.Line_家族番号1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line_家族番号1"
        CType(Me.Line_家族番号1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.645669!
        CType(Me.Line_家族番号1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Visible = False
        CType(Me.Line_家族番号1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.968504!
        Me.Line_家族番号1.X1 = 0.5614177!
        Me.Line_家族番号1.X2 = 2.529922!
        Me.Line_家族番号1.Y1 = 4.76378!
        Me.Line_家族番号1.Y2 = 4.645669!
        CType(Me.Line_家族番号2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1181097!
        CType(Me.Line_家族番号2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.5614177!
        Me.Line_家族番号2.LineWeight = 1.0!
        CType(Me.Line_家族番号2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line_家族番号2"
        CType(Me.Line_家族番号2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.078741!
        CType(Me.Line_家族番号2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Visible = False
        CType(Me.Line_家族番号2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.968504!
        Me.Line_家族番号2.X1 = 0.5614177!
        Me.Line_家族番号2.X2 = 2.529922!
        Me.Line_家族番号2.Y1 = 5.196851!
        Me.Line_家族番号2.Y2 = 5.078741!
        CType(Me.Line_家族番号3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1181102!
        CType(Me.Line_家族番号3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.5787405!
        Me.Line_家族番号3.LineWeight = 1.0!
        CType(Me.Line_家族番号3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line_家族番号3"
        CType(Me.Line_家族番号3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.534646!
        CType(Me.Line_家族番号3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Visible = False
        CType(Me.Line_家族番号3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.968505!
        Me.Line_家族番号3.X1 = 0.5787405!
        Me.Line_家族番号3.X2 = 2.547245!
        Me.Line_家族番号3.Y1 = 5.652756!
        Me.Line_家族番号3.Y2 = 5.534646!
        CType(Me.Line_家族番号4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1181097!
        CType(Me.Line_家族番号4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.5688981!
        Me.Line_家族番号4.LineWeight = 1.0!
        CType(Me.Line_家族番号4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line_家族番号4"
        CType(Me.Line_家族番号4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.977166!
        CType(Me.Line_家族番号4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Visible = False
        CType(Me.Line_家族番号4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.968504!
        Me.Line_家族番号4.X1 = 0.5688981!
        Me.Line_家族番号4.X2 = 2.537402!
        Me.Line_家族番号4.Y1 = 6.095276!
        Me.Line_家族番号4.Y2 = 5.977166!
        CType(Me.lbl_備考給与2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_備考給与2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1062992!
        Me.lbl_備考給与2.HyperLink = Nothing
        CType(Me.lbl_備考給与2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.87008!
        CType(Me.lbl_備考給与2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_備考給与2"
        Me.lbl_備考給与2.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 3pt; text-align: left; vertical-ali" &
    "gn: middle; ddo-char-set: 1"
        Me.lbl_備考給与2.Text = "5人目以降の16歳未満の扶養親族の個人番号"
        CType(Me.lbl_備考給与2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.220078!
        CType(Me.lbl_備考給与2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.4472448!
        CType(Me.lbl_個人番号_16未満4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_個人番号_16未満4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_個人番号_16未満4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1251969!
        Me.lbl_個人番号_16未満4.HyperLink = Nothing
        CType(Me.lbl_個人番号_16未満4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.885434!
        CType(Me.lbl_個人番号_16未満4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_個人番号_16未満4"
        Me.lbl_個人番号_16未満4.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5pt; text-align: center; vertical-" &
    "align: middle; ddo-char-set: 1"
        Me.lbl_個人番号_16未満4.Text = "個人番号"
        CType(Me.lbl_個人番号_16未満4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.985827!
        CType(Me.lbl_個人番号_16未満4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.3744095!
        CType(Me.txt_16未満MYN4_1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN4_1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN4_1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_16未満MYN4_1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.259843!
        CType(Me.txt_16未満MYN4_1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_16未満MYN4_1"
        Me.txt_16未満MYN4_1.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle" &
    "; ddo-char-set: 1"
        Me.txt_16未満MYN4_1.Text = "9"
        CType(Me.txt_16未満MYN4_1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.986024!
        CType(Me.txt_16未満MYN4_1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.txt_16未満MYN4_3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN4_3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN4_3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_16未満MYN4_3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.527559!
        CType(Me.txt_16未満MYN4_3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_16未満MYN4_3"
        Me.txt_16未満MYN4_3.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle" &
    "; ddo-char-set: 1"
        Me.txt_16未満MYN4_3.Text = "9"
        CType(Me.txt_16未満MYN4_3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.986024!
        CType(Me.txt_16未満MYN4_3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.txt_16未満MYN4_4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN4_4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN4_4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_16未満MYN4_4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.661416!
        CType(Me.txt_16未満MYN4_4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_16未満MYN4_4"
        Me.txt_16未満MYN4_4.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle" &
    "; ddo-char-set: 1"
        Me.txt_16未満MYN4_4.Text = "9"
        CType(Me.txt_16未満MYN4_4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.986024!
        CType(Me.txt_16未満MYN4_4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.txt_16未満MYN4_5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN4_5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN4_5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_16未満MYN4_5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.795276!
        CType(Me.txt_16未満MYN4_5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_16未満MYN4_5"
        Me.txt_16未満MYN4_5.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle" &
    "; ddo-char-set: 1"
        Me.txt_16未満MYN4_5.Text = "9"
        CType(Me.txt_16未満MYN4_5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.986024!
        CType(Me.txt_16未満MYN4_5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.txt_16未満MYN4_6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN4_6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN4_6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_16未満MYN4_6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.929134!
        CType(Me.txt_16未満MYN4_6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_16未満MYN4_6"
        Me.txt_16未満MYN4_6.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle" &
    "; ddo-char-set: 1"
        Me.txt_16未満MYN4_6.Text = "9"
        CType(Me.txt_16未満MYN4_6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.986024!
        CType(Me.txt_16未満MYN4_6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.txt_16未満MYN4_7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN4_7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN4_7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_16未満MYN4_7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.062992!
        CType(Me.txt_16未満MYN4_7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_16未満MYN4_7"
        Me.txt_16未満MYN4_7.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle" &
    "; ddo-char-set: 1"
        Me.txt_16未満MYN4_7.Text = "9"
        CType(Me.txt_16未満MYN4_7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.986024!
        CType(Me.txt_16未満MYN4_7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.txt_16未満MYN4_8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN4_8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN4_8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_16未満MYN4_8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.196852!
        CType(Me.txt_16未満MYN4_8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_16未満MYN4_8"
        Me.txt_16未満MYN4_8.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle" &
    "; ddo-char-set: 1"
        Me.txt_16未満MYN4_8.Text = "9"
        CType(Me.txt_16未満MYN4_8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.986024!
        CType(Me.txt_16未満MYN4_8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.txt_16未満MYN4_9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN4_9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN4_9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_16未満MYN4_9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.330709!
        CType(Me.txt_16未満MYN4_9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_16未満MYN4_9"
        Me.txt_16未満MYN4_9.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle" &
    "; ddo-char-set: 1"
        Me.txt_16未満MYN4_9.Text = "9"
        CType(Me.txt_16未満MYN4_9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.986024!
        CType(Me.txt_16未満MYN4_9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.txt_16未満MYN4_10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN4_10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN4_10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_16未満MYN4_10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.464568!
        CType(Me.txt_16未満MYN4_10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_16未満MYN4_10"
        Me.txt_16未満MYN4_10.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle" &
    "; ddo-char-set: 1"
        Me.txt_16未満MYN4_10.Text = "9"
        CType(Me.txt_16未満MYN4_10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.986024!
        CType(Me.txt_16未満MYN4_10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.txt_16未満MYN4_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN4_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN4_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_16未満MYN4_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.393701!
        CType(Me.txt_16未満MYN4_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_16未満MYN4_2"
        Me.txt_16未満MYN4_2.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle" &
    "; ddo-char-set: 1"
        Me.txt_16未満MYN4_2.Text = "9"
        CType(Me.txt_16未満MYN4_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.986024!
        CType(Me.txt_16未満MYN4_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.txt_16未満MYN4_11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN4_11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN4_11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_16未満MYN4_11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.598428!
        CType(Me.txt_16未満MYN4_11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_16未満MYN4_11"
        Me.txt_16未満MYN4_11.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle" &
    "; ddo-char-set: 1"
        Me.txt_16未満MYN4_11.Text = "9"
        CType(Me.txt_16未満MYN4_11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.986024!
        CType(Me.txt_16未満MYN4_11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.txt_16未満MYN4_12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN4_12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN4_12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_16未満MYN4_12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.732285!
        CType(Me.txt_16未満MYN4_12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_16未満MYN4_12"
        Me.txt_16未満MYN4_12.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle" &
    "; ddo-char-set: 1"
        Me.txt_16未満MYN4_12.Text = "9"
        CType(Me.txt_16未満MYN4_12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.986024!
        CType(Me.txt_16未満MYN4_12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.lbl_個人番号_16未満3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_個人番号_16未満3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_個人番号_16未満3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1251969!
        Me.lbl_個人番号_16未満3.HyperLink = Nothing
        CType(Me.lbl_個人番号_16未満3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.885433!
        CType(Me.lbl_個人番号_16未満3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_個人番号_16未満3"
        Me.lbl_個人番号_16未満3.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5pt; text-align: center; vertical-" &
    "align: middle; ddo-char-set: 1"
        Me.lbl_個人番号_16未満3.Text = "個人番号"
        CType(Me.lbl_個人番号_16未満3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.534055!
        CType(Me.lbl_個人番号_16未満3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.3744095!
        CType(Me.txt_16未満MYN3_1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN3_1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN3_1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_16未満MYN3_1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.259843!
        CType(Me.txt_16未満MYN3_1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_16未満MYN3_1"
        Me.txt_16未満MYN3_1.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle" &
    "; ddo-char-set: 1"
        Me.txt_16未満MYN3_1.Text = "9"
        CType(Me.txt_16未満MYN3_1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.534252!
        CType(Me.txt_16未満MYN3_1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.txt_16未満MYN3_3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN3_3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN3_3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_16未満MYN3_3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.527559!
        CType(Me.txt_16未満MYN3_3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_16未満MYN3_3"
        Me.txt_16未満MYN3_3.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle" &
    "; ddo-char-set: 1"
        Me.txt_16未満MYN3_3.Text = "9"
        CType(Me.txt_16未満MYN3_3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.534252!
        CType(Me.txt_16未満MYN3_3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.txt_16未満MYN3_4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN3_4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN3_4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_16未満MYN3_4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.661416!
        CType(Me.txt_16未満MYN3_4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_16未満MYN3_4"
        Me.txt_16未満MYN3_4.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle" &
    "; ddo-char-set: 1"
        Me.txt_16未満MYN3_4.Text = "9"
        CType(Me.txt_16未満MYN3_4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.534252!
        CType(Me.txt_16未満MYN3_4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.txt_16未満MYN3_5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN3_5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN3_5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_16未満MYN3_5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.795276!
        CType(Me.txt_16未満MYN3_5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_16未満MYN3_5"
        Me.txt_16未満MYN3_5.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle" &
    "; ddo-char-set: 1"
        Me.txt_16未満MYN3_5.Text = "9"
        CType(Me.txt_16未満MYN3_5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.534252!
        CType(Me.txt_16未満MYN3_5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.txt_16未満MYN3_6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN3_6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN3_6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_16未満MYN3_6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.929134!
        CType(Me.txt_16未満MYN3_6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_16未満MYN3_6"
        Me.txt_16未満MYN3_6.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle" &
    "; ddo-char-set: 1"
        Me.txt_16未満MYN3_6.Text = "9"
        CType(Me.txt_16未満MYN3_6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.534252!
        CType(Me.txt_16未満MYN3_6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.txt_16未満MYN3_7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN3_7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN3_7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_16未満MYN3_7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.062992!
        CType(Me.txt_16未満MYN3_7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_16未満MYN3_7"
        Me.txt_16未満MYN3_7.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle" &
    "; ddo-char-set: 1"
        Me.txt_16未満MYN3_7.Text = "9"
        CType(Me.txt_16未満MYN3_7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.534252!
        CType(Me.txt_16未満MYN3_7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.txt_16未満MYN3_8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN3_8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN3_8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_16未満MYN3_8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.196849!
        CType(Me.txt_16未満MYN3_8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_16未満MYN3_8"
        Me.txt_16未満MYN3_8.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle" &
    "; ddo-char-set: 1"
        Me.txt_16未満MYN3_8.Text = "9"
        CType(Me.txt_16未満MYN3_8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.534252!
        CType(Me.txt_16未満MYN3_8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.txt_16未満MYN3_9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN3_9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN3_9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_16未満MYN3_9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.330707!
        CType(Me.txt_16未満MYN3_9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_16未満MYN3_9"
        Me.txt_16未満MYN3_9.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle" &
    "; ddo-char-set: 1"
        Me.txt_16未満MYN3_9.Text = "9"
        CType(Me.txt_16未満MYN3_9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.534252!
        CType(Me.txt_16未満MYN3_9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.txt_16未満MYN3_10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN3_10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN3_10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_16未満MYN3_10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.464565!
        CType(Me.txt_16未満MYN3_10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_16未満MYN3_10"
        Me.txt_16未満MYN3_10.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle" &
    "; ddo-char-set: 1"
        Me.txt_16未満MYN3_10.Text = "9"
        CType(Me.txt_16未満MYN3_10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.534252!
        CType(Me.txt_16未満MYN3_10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.txt_16未満MYN3_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN3_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN3_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_16未満MYN3_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.393701!
        CType(Me.txt_16未満MYN3_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_16未満MYN3_2"
        Me.txt_16未満MYN3_2.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle" &
    "; ddo-char-set: 1"
        Me.txt_16未満MYN3_2.Text = "9"
        CType(Me.txt_16未満MYN3_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.534252!
        CType(Me.txt_16未満MYN3_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.txt_16未満MYN3_11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN3_11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN3_11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_16未満MYN3_11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.598425!
        CType(Me.txt_16未満MYN3_11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_16未満MYN3_11"
        Me.txt_16未満MYN3_11.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle" &
    "; ddo-char-set: 1"
        Me.txt_16未満MYN3_11.Text = "9"
        CType(Me.txt_16未満MYN3_11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.534252!
        CType(Me.txt_16未満MYN3_11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.txt_16未満MYN3_12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN3_12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN3_12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_16未満MYN3_12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.732284!
        CType(Me.txt_16未満MYN3_12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_16未満MYN3_12"
        Me.txt_16未満MYN3_12.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle" &
    "; ddo-char-set: 1"
        Me.txt_16未満MYN3_12.Text = "9"
        CType(Me.txt_16未満MYN3_12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.534252!
        CType(Me.txt_16未満MYN3_12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.lbl_個人番号_16未満2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_個人番号_16未満2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_個人番号_16未満2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1251969!
        Me.lbl_個人番号_16未満2.HyperLink = Nothing
        CType(Me.lbl_個人番号_16未満2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.885434!
        CType(Me.lbl_個人番号_16未満2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_個人番号_16未満2"
        Me.lbl_個人番号_16未満2.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5pt; text-align: center; vertical-" &
    "align: middle; ddo-char-set: 1"
        Me.lbl_個人番号_16未満2.Text = "個人番号"
        CType(Me.lbl_個人番号_16未満2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.094882!
        CType(Me.lbl_個人番号_16未満2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.3744095!
        CType(Me.txt_16未満MYN2_1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN2_1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN2_1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_16未満MYN2_1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.259843!
        CType(Me.txt_16未満MYN2_1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_16未満MYN2_1"
        Me.txt_16未満MYN2_1.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle" &
    "; ddo-char-set: 1"
        Me.txt_16未満MYN2_1.Text = "9"
        CType(Me.txt_16未満MYN2_1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.095079!
        CType(Me.txt_16未満MYN2_1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.txt_16未満MYN2_3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN2_3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN2_3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_16未満MYN2_3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.527559!
        CType(Me.txt_16未満MYN2_3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_16未満MYN2_3"
        Me.txt_16未満MYN2_3.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle" &
    "; ddo-char-set: 1"
        Me.txt_16未満MYN2_3.Text = "9"
        CType(Me.txt_16未満MYN2_3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.095079!
        CType(Me.txt_16未満MYN2_3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.txt_16未満MYN2_4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN2_4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN2_4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_16未満MYN2_4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.661416!
        CType(Me.txt_16未満MYN2_4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_16未満MYN2_4"
        Me.txt_16未満MYN2_4.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle" &
    "; ddo-char-set: 1"
        Me.txt_16未満MYN2_4.Text = "9"
        CType(Me.txt_16未満MYN2_4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.095079!
        CType(Me.txt_16未満MYN2_4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.txt_16未満MYN2_5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN2_5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN2_5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_16未満MYN2_5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.795276!
        CType(Me.txt_16未満MYN2_5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_16未満MYN2_5"
        Me.txt_16未満MYN2_5.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle" &
    "; ddo-char-set: 1"
        Me.txt_16未満MYN2_5.Text = "9"
        CType(Me.txt_16未満MYN2_5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.095079!
        CType(Me.txt_16未満MYN2_5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.txt_16未満MYN2_6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN2_6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN2_6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_16未満MYN2_6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.929134!
        CType(Me.txt_16未満MYN2_6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_16未満MYN2_6"
        Me.txt_16未満MYN2_6.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle" &
    "; ddo-char-set: 1"
        Me.txt_16未満MYN2_6.Text = "9"
        CType(Me.txt_16未満MYN2_6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.095079!
        CType(Me.txt_16未満MYN2_6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.txt_16未満MYN2_7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN2_7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_16未満MYN2_7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_16未満MYN2_7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.062992!
        CType(Me.txt_16未満MYN2_7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_16未満MYN2_7"
        Me.txt_16未満MYN2_7.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle" &
    "; ddo-char-set: 1"
        Me.txt_16未満MYN2_7.Text = "9"
        CType(Me.txt_16未満MYN2_7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.095079!
        CType(Me.txt_16未満MYN2_7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
    End Sub

#End Region
End Class
