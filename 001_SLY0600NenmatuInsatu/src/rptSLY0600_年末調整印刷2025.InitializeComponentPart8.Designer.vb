Partial Public Class rptSLY0600_年末調整印刷2025
    Inherits GrapeCity.ActiveReports.SectionReport

    'メモ：
    '以下のプロシージャは ActiveReport デザイナで必要です。
    'ActiveReport デザイナを使用して変更できます。
    'コード エディタを使って変更しないでください。

    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptSLY0600_年末調整印刷2025))
        CType(Me.txt_r_死亡退職, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1875!
        CType(Me.txt_r_災害者, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_r_災害者, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_r_災害者, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "支給2"
        CType(Me.txt_r_災害者, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1875!
        CType(Me.txt_r_災害者, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.855215!
        CType(Me.txt_r_災害者, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_r_災害者"
        Me.txt_r_災害者.OutputFormat = resources.GetString("txt_r_災害者.OutputFormat")
        Me.txt_r_災害者.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middl" &
"e"
        Me.txt_r_災害者.Text = "TextBox120"
        CType(Me.txt_r_災害者, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.875!
        CType(Me.txt_r_災害者, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1875!
        CType(Me.txt_r_外国人, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_r_外国人, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_r_外国人, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "支給2"
        CType(Me.txt_r_外国人, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1875!
        CType(Me.txt_r_外国人, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 8.042717!
        CType(Me.txt_r_外国人, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_r_外国人"
        Me.txt_r_外国人.OutputFormat = resources.GetString("txt_r_外国人.OutputFormat")
        Me.txt_r_外国人.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middl" &
"e"
        Me.txt_r_外国人.Text = "TextBox121"
        CType(Me.txt_r_外国人, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.875!
        CType(Me.txt_r_外国人, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1875!
        CType(Me.txt_r_中途就退職_就職, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_r_中途就退職_就職, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_r_中途就退職_就職, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1875!
        CType(Me.txt_r_中途就退職_就職, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 8.230215!
        CType(Me.txt_r_中途就退職_就職, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_r_中途就退職_就職"
        Me.txt_r_中途就退職_就職.OutputFormat = resources.GetString("txt_r_中途就退職_就職.OutputFormat")
        Me.txt_r_中途就退職_就職.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middl" &
"e"
        Me.txt_r_中途就退職_就職.Text = Nothing
        CType(Me.txt_r_中途就退職_就職, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.875!
        CType(Me.txt_r_中途就退職_就職, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1875!
        CType(Me.txt_r_中途就退職_年, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_r_中途就退職_年, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_r_中途就退職_年, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1875!
        CType(Me.txt_r_中途就退職_年, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 8.605215!
        CType(Me.txt_r_中途就退職_年, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_r_中途就退職_年"
        Me.txt_r_中途就退職_年.OutputFormat = resources.GetString("txt_r_中途就退職_年.OutputFormat")
        Me.txt_r_中途就退職_年.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middl" &
"e"
        Me.txt_r_中途就退職_年.Text = Nothing
        CType(Me.txt_r_中途就退職_年, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.875!
        CType(Me.txt_r_中途就退職_年, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.25!
        CType(Me.txt_r_中途就退職_退職, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_r_中途就退職_退職, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_r_中途就退職_退職, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1875!
        CType(Me.txt_r_中途就退職_退職, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 8.417715!
        CType(Me.txt_r_中途就退職_退職, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_r_中途就退職_退職"
        Me.txt_r_中途就退職_退職.OutputFormat = resources.GetString("txt_r_中途就退職_退職.OutputFormat")
        Me.txt_r_中途就退職_退職.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middl" &
"e"
        Me.txt_r_中途就退職_退職.Text = Nothing
        CType(Me.txt_r_中途就退職_退職, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.875!
        CType(Me.txt_r_中途就退職_退職, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1875!
        CType(Me.txt_r_中途就退職_月, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_r_中途就退職_月, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_r_中途就退職_月, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1875!
        CType(Me.txt_r_中途就退職_月, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 8.855215!
        CType(Me.txt_r_中途就退職_月, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_r_中途就退職_月"
        Me.txt_r_中途就退職_月.OutputFormat = resources.GetString("txt_r_中途就退職_月.OutputFormat")
        Me.txt_r_中途就退職_月.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middl" &
"e"
        Me.txt_r_中途就退職_月.Text = Nothing
        CType(Me.txt_r_中途就退職_月, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.875!
        CType(Me.txt_r_中途就退職_月, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.25!
        CType(Me.txt_r_中途就退職_日, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_r_中途就退職_日, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_r_中途就退職_日, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1875!
        CType(Me.txt_r_中途就退職_日, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 9.105215!
        CType(Me.txt_r_中途就退職_日, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_r_中途就退職_日"
        Me.txt_r_中途就退職_日.OutputFormat = resources.GetString("txt_r_中途就退職_日.OutputFormat")
        Me.txt_r_中途就退職_日.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middl" &
"e"
        Me.txt_r_中途就退職_日.Text = Nothing
        CType(Me.txt_r_中途就退職_日, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.875!
        CType(Me.txt_r_中途就退職_日, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.25!
        CType(Me.lbl_r149, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r149, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r149, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1875!
        Me.lbl_r149.HyperLink = Nothing
        CType(Me.lbl_r149, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 9.105215!
        CType(Me.lbl_r149, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_r149"
        Me.lbl_r149.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 8.25pt; text-align: center; vertic" &
"al-align: middle; ddo-char-set: 128"
        Me.lbl_r149.Text = "日"
        CType(Me.lbl_r149, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.6875!
        CType(Me.lbl_r149, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.25!
        CType(Me.lbl_r148, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r148, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r148, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1875!
        Me.lbl_r148.HyperLink = Nothing
        CType(Me.lbl_r148, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 8.855215!
        CType(Me.lbl_r148, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_r148"
        Me.lbl_r148.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 8.25pt; text-align: center; vertic" &
"al-align: middle; ddo-char-set: 128"
        Me.lbl_r148.Text = "月"
        CType(Me.lbl_r148, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.6875!
        CType(Me.lbl_r148, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.25!
        CType(Me.lbl_r147, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r147, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r147, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1875!
        Me.lbl_r147.HyperLink = Nothing
        CType(Me.lbl_r147, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 8.605215!
        CType(Me.lbl_r147, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_r147"
        Me.lbl_r147.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 8.25pt; text-align: center; vertic" &
"al-align: middle; ddo-char-set: 1"
        Me.lbl_r147.Text = "年"
        CType(Me.lbl_r147, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.6875!
        CType(Me.lbl_r147, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.25!
        CType(Me.lbl_r151, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r151, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r151, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1875!
        Me.lbl_r151.HyperLink = Nothing
        CType(Me.lbl_r151, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 9.355215!
        CType(Me.lbl_r151, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_r151"
        Me.lbl_r151.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 8.25pt; text-align: center; vertic" &
"al-align: middle; ddo-char-set: 128"
        Me.lbl_r151.Text = "明"
        CType(Me.lbl_r151, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.6875!
        CType(Me.lbl_r151, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1875!
        CType(Me.lbl_r152, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r152, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r152, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1875!
        Me.lbl_r152.HyperLink = Nothing
        CType(Me.lbl_r152, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 9.542715!
        CType(Me.lbl_r152, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_r152"
        Me.lbl_r152.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 8.25pt; text-align: center; vertic" &
"al-align: middle; ddo-char-set: 128"
        Me.lbl_r152.Text = "大"
        CType(Me.lbl_r152, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.6875!
        CType(Me.lbl_r152, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1875!
        CType(Me.lbl_r153, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r153, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r153, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1875!
        Me.lbl_r153.HyperLink = Nothing
        CType(Me.lbl_r153, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 9.730215!
        CType(Me.lbl_r153, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_r153"
        Me.lbl_r153.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 8.25pt; text-align: center; vertic" &
"al-align: middle; ddo-char-set: 128"
        Me.lbl_r153.Text = "昭"
        CType(Me.lbl_r153, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.6875!
        CType(Me.lbl_r153, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1875!
        CType(Me.lbl_r154, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r154, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r154, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1875!
        Me.lbl_r154.HyperLink = Nothing
        CType(Me.lbl_r154, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 9.917715!
        CType(Me.lbl_r154, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_r154"
        Me.lbl_r154.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 8.25pt; text-align: center; vertic" &
"al-align: middle; ddo-char-set: 128"
        Me.lbl_r154.Text = "平"
        CType(Me.lbl_r154, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.6875!
        CType(Me.lbl_r154, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1875!
        CType(Me.lbl_r155, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r155, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r155, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1875!
        Me.lbl_r155.HyperLink = Nothing
        CType(Me.lbl_r155, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 10.10522!
        CType(Me.lbl_r155, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_r155"
        Me.lbl_r155.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 8.25pt; text-align: center; vertic" &
"al-align: middle; ddo-char-set: 128"
        Me.lbl_r155.Text = "年"
        CType(Me.lbl_r155, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.6875!
        CType(Me.lbl_r155, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.25!
        CType(Me.lbl_r156, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r156, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r156, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1875!
        Me.lbl_r156.HyperLink = Nothing
        CType(Me.lbl_r156, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 10.35522!
        CType(Me.lbl_r156, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_r156"
        Me.lbl_r156.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 8.25pt; text-align: center; vertic" &
"al-align: middle; ddo-char-set: 128"
        Me.lbl_r156.Text = "月"
        CType(Me.lbl_r156, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.6875!
        CType(Me.lbl_r156, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.25!
        CType(Me.lbl_r157, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r157, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r157, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1875!
        Me.lbl_r157.HyperLink = Nothing
        CType(Me.lbl_r157, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 10.60522!
        CType(Me.lbl_r157, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_r157"
        Me.lbl_r157.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 8.25pt; text-align: center; vertic" &
"al-align: middle; ddo-char-set: 128"
        Me.lbl_r157.Text = "日"
        CType(Me.lbl_r157, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.6875!
        CType(Me.lbl_r157, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.25!
        CType(Me.txt_r_大正, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_r_大正, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_r_大正, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1875!
        CType(Me.txt_r_大正, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 9.542715!
        CType(Me.txt_r_大正, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_r_大正"
        Me.txt_r_大正.OutputFormat = resources.GetString("txt_r_大正.OutputFormat")
        Me.txt_r_大正.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middl" &
"e"
        Me.txt_r_大正.Text = Nothing
        CType(Me.txt_r_大正, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.875!
        CType(Me.txt_r_大正, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1875!
        CType(Me.txt_r_昭和, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_r_昭和, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_r_昭和, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1875!
        CType(Me.txt_r_昭和, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 9.730215!
        CType(Me.txt_r_昭和, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_r_昭和"
        Me.txt_r_昭和.OutputFormat = resources.GetString("txt_r_昭和.OutputFormat")
        Me.txt_r_昭和.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middl" &
"e"
        Me.txt_r_昭和.Text = Nothing
        CType(Me.txt_r_昭和, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.875!
        CType(Me.txt_r_昭和, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1875!
        CType(Me.txt_r_平成, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_r_平成, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_r_平成, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1875!
        CType(Me.txt_r_平成, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 9.917715!
        CType(Me.txt_r_平成, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_r_平成"
        Me.txt_r_平成.OutputFormat = resources.GetString("txt_r_平成.OutputFormat")
        Me.txt_r_平成.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middl" &
"e"
        Me.txt_r_平成.Text = Nothing
        CType(Me.txt_r_平成, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.875!
        CType(Me.txt_r_平成, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1875!
        CType(Me.txt_r_生年, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_r_生年, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_r_生年, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1875!
        CType(Me.txt_r_生年, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 10.10522!
        CType(Me.txt_r_生年, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_r_生年"
        Me.txt_r_生年.OutputFormat = resources.GetString("txt_r_生年.OutputFormat")
        Me.txt_r_生年.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middl" &
"e"
        Me.txt_r_生年.Text = Nothing
        CType(Me.txt_r_生年, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.875!
        CType(Me.txt_r_生年, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.25!
        CType(Me.txt_r_生月, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_r_生月, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_r_生月, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1875!
        CType(Me.txt_r_生月, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 10.35522!
        CType(Me.txt_r_生月, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_r_生月"
        Me.txt_r_生月.OutputFormat = resources.GetString("txt_r_生月.OutputFormat")
        Me.txt_r_生月.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middl" &
"e"
        Me.txt_r_生月.Text = Nothing
        CType(Me.txt_r_生月, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.875!
        CType(Me.txt_r_生月, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.25!
        CType(Me.txt_r_生日, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_r_生日, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_r_生日, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1875!
        CType(Me.txt_r_生日, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 10.60522!
        CType(Me.txt_r_生日, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_r_生日"
        Me.txt_r_生日.OutputFormat = resources.GetString("txt_r_生日.OutputFormat")
        Me.txt_r_生日.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middl" &
"e"
        Me.txt_r_生日.Text = Nothing
        CType(Me.txt_r_生日, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.875!
        CType(Me.txt_r_生日, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.25!
        CType(Me.lbl_r037, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Dash
        CType(Me.lbl_r037, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r037, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r037, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.lbl_r037.HyperLink = Nothing
        CType(Me.lbl_r037, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 8.917715!
        CType(Me.lbl_r037, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_r037"
        Me.lbl_r037.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 7pt; text-align: left; vertical-al" &
"ign: top; ddo-char-set: 1"
        Me.lbl_r037.Text = "(受給者番号)"
        CType(Me.lbl_r037, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.375!
        CType(Me.lbl_r037, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.9375!
        CType(Me.lbl_r038, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r038, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.lbl_r038.HyperLink = Nothing
        CType(Me.lbl_r038, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 8.917715!
        CType(Me.lbl_r038, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_r038"
        Me.lbl_r038.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: left; vertical-" &
"align: middle; ddo-char-set: 1"
        Me.lbl_r038.Text = "(ﾌﾘｶﾞﾅ)"
        CType(Me.lbl_r038, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.5!
        CType(Me.lbl_r038, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.4375!
        CType(Me.lbl_r032, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r032, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r032, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r032, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r032, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.5625!
        Me.lbl_r032.HyperLink = Nothing
        CType(Me.lbl_r032, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.292717!
        CType(Me.lbl_r032, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_r032"
        Me.lbl_r032.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: left; ddo-char-se" &
"t: 1"
        Me.lbl_r032.Text = "住所又は居所"
        CType(Me.lbl_r032, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.375!
        CType(Me.lbl_r032, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.txt_r_フリガナ, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_r_フリガナ, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_r_フリガナ, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "カナ氏名"
        CType(Me.txt_r_フリガナ, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_r_フリガナ, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 9.355215!
        CType(Me.txt_r_フリガナ, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_r_フリガナ"
        Me.txt_r_フリガナ.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; vertical-align: middle; ddo-char-set: 1"
        Me.txt_r_フリガナ.Text = "TextBox1"
        CType(Me.txt_r_フリガナ, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.5!
        CType(Me.txt_r_フリガナ, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.5!
        CType(Me.lbl_r031, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r031, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r031, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r031, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.5625!
        Me.lbl_r031.HyperLink = Nothing
        CType(Me.lbl_r031, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.917717!
        CType(Me.lbl_r031, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_r031"
        Me.lbl_r031.Style = "color: Black; font-family: ＭＳ 明朝; font-size: 8.25pt; text-align: left; vertical-" &
"align: middle; ddo-char-set: 128"
        Me.lbl_r031.Text = "支  払を受ける  者"
        CType(Me.lbl_r031, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.375!
        CType(Me.lbl_r031, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.4375!
        CType(Me.lbl_r113, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r113, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r113, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.lbl_r113.HyperLink = Nothing
        CType(Me.lbl_r113, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.542717!
        CType(Me.lbl_r113, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_r113"
        Me.lbl_r113.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 3.75pt; text-align: center; vertic" &
"al-align: middle; ddo-char-set: 128"
        Me.lbl_r113.Text = "本人が障害者"
        CType(Me.lbl_r113, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.5625!
        CType(Me.lbl_r113, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.lbl_r120, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r120, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.lbl_r120, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.lbl_r120.HyperLink = Nothing
        CType(Me.lbl_r120, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.917717!
        CType(Me.lbl_r120, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_r120"
        Me.lbl_r120.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertical-" &
"align: middle; ddo-char-set: 128"
        Me.lbl_r120.Text = "寡" & Global.Microsoft.VisualBasic.ChrW(12288) & "婦"
        CType(Me.lbl_r120, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.5625!
        CType(Me.lbl_r120, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.lbl_r201, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.3125!
        Me.lbl_r201.HyperLink = Nothing
        CType(Me.lbl_r201, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.230217!
        CType(Me.lbl_r201, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_r201"
        Me.lbl_r201.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; text-align: center; vertic" &
"al-align: middle; ddo-char-set: 128"
        Me.lbl_r201.Text = "未成年者"
        CType(Me.lbl_r201, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.5625!
        CType(Me.lbl_r201, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1!
        CType(Me.lbl_r202, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.3125!
        Me.lbl_r202.HyperLink = Nothing
        CType(Me.lbl_r202, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.403717!
        CType(Me.lbl_r202, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_r202"
        Me.lbl_r202.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertical-" &
"align: middle; ddo-char-set: 128"
        Me.lbl_r202.Text = "乙欄"
        CType(Me.lbl_r202, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.5625!
        CType(Me.lbl_r202, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1!
        CType(Me.lbl_r203, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1875!
        Me.lbl_r203.HyperLink = Nothing
        CType(Me.lbl_r203, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.587717!
        CType(Me.lbl_r203, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_r203"
        Me.lbl_r203.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.5pt; text-align: center; vertic" &
"al-align: middle; ddo-char-set: 1"
        Me.lbl_r203.Text = "特別"
        CType(Me.lbl_r203, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.6875!
        CType(Me.lbl_r203, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1!
        CType(Me.lbl_r204, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1875!
        Me.lbl_r204.HyperLink = Nothing
        CType(Me.lbl_r204, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.957716!
        CType(Me.lbl_r204, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_r204"
        Me.lbl_r204.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertical-" &
"align: middle; ddo-char-set: 128"
        Me.lbl_r204.Text = "一般"
        CType(Me.lbl_r204, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.6875!
        CType(Me.lbl_r204, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1!
        CType(Me.lbl_r205, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1875!
        Me.lbl_r205.HyperLink = Nothing
        CType(Me.lbl_r205, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.139717!
        CType(Me.lbl_r205, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_r205"
        Me.lbl_r205.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.5pt; text-align: center; vertic" &
"al-align: middle; ddo-char-set: 1"
        Me.lbl_r205.Text = "特別"
        CType(Me.lbl_r205, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.6875!
        CType(Me.lbl_r205, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1!
        CType(Me.lbl_r206, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.3125!
        Me.lbl_r206.HyperLink = Nothing
        CType(Me.lbl_r206, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.348716!
        CType(Me.lbl_r206, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_r206"
        Me.lbl_r206.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertical-" &
"align: middle; ddo-char-set: 128"
        Me.lbl_r206.Text = "寡夫"
        CType(Me.lbl_r206, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.5625!
        CType(Me.lbl_r206, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1!
        CType(Me.lbl_r208, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.3125!
        Me.lbl_r208.HyperLink = Nothing
        CType(Me.lbl_r208, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.537715!
        CType(Me.lbl_r208, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_r208"
        Me.lbl_r208.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; text-align: center; vertic" &
"al-align: middle; ddo-char-set: 128"
        Me.lbl_r208.Text = "勤労学生"
        CType(Me.lbl_r208, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.5625!
        CType(Me.lbl_r208, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1!
        CType(Me.lbl_r209, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.3125!
        Me.lbl_r209.HyperLink = Nothing
        CType(Me.lbl_r209, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.725715!
        CType(Me.lbl_r209, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_r209"
        Me.lbl_r209.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; text-align: center; vertic" &
"al-align: middle; ddo-char-set: 128"
        Me.lbl_r209.Text = "死亡退職"
        CType(Me.lbl_r209, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.5625!
        CType(Me.lbl_r209, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1!
        CType(Me.lbl_r210, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.3125!
        Me.lbl_r210.HyperLink = Nothing
        CType(Me.lbl_r210, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.909715!
        CType(Me.lbl_r210, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_r210"
        Me.lbl_r210.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertical-" &
"align: middle; ddo-char-set: 128"
        Me.lbl_r210.Text = "災害者"
        CType(Me.lbl_r210, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.5625!
        CType(Me.lbl_r210, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1!
        CType(Me.lbl_r211, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.3125!
        Me.lbl_r211.HyperLink = Nothing
        CType(Me.lbl_r211, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 8.082716!
        CType(Me.lbl_r211, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_r211"
        Me.lbl_r211.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertical-" &
"align: middle; ddo-char-set: 128"
        Me.lbl_r211.Text = "外国人"
        CType(Me.lbl_r211, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.5625!
        CType(Me.lbl_r211, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1!
        CType(Me.Label36, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.3125!
        Me.Label36.HyperLink = Nothing
        CType(Me.Label36, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.19252!
        CType(Me.Label36, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label36"
        Me.Label36.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertical-" &
"align: middle; ddo-char-set: 128"
        Me.Label36.Text = "乙欄"
        CType(Me.Label36, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.141733!
        CType(Me.Label36, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1!
        CType(Me.Label37, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1875!
        Me.Label37.HyperLink = Nothing
        CType(Me.Label37, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.442914!
        CType(Me.Label37, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label37"
        Me.Label37.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.5pt; text-align: center; vertica" &
"l-align: middle; ddo-char-set: 1"
        Me.Label37.Text = "特別"
        CType(Me.Label37, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.275985!
        CType(Me.Label37, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1!
        CType(Me.Label38, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2616138!
        Me.Label38.HyperLink = Nothing
        CType(Me.Label38, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.63819!
        CType(Me.Label38, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label38"
        Me.Label38.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5pt; text-align: center; vertical-" &
"align: middle; ddo-char-set: 1; ddo-font-vertical: true"
        Me.Label38.Text = "そ" & Global.Microsoft.VisualBasic.ChrW(12288) & "の" & Global.Microsoft.VisualBasic.ChrW(12288) & "他"
        CType(Me.Label38, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.234646!
        CType(Me.Label38, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1043308!
        CType(Me.Label39, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1875!
        Me.Label39.HyperLink = Nothing
        CType(Me.Label39, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.376379!
        CType(Me.Label39, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label39"
        Me.Label39.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertical-" &
"align: middle; ddo-char-set: 128"
        Me.Label39.Text = "一般"
        CType(Me.Label39, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.861024!
        CType(Me.Label39, GrapeCity.ActiveReports.SectionReportModel.ARControl).Visible = False
        CType(Me.Label39, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1!
        CType(Me.Label40, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1875!
        Me.Label40.HyperLink = Nothing
        CType(Me.Label40, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.376379!
        CType(Me.Label40, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label40"
        Me.Label40.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.5pt; text-align: center; vertica" &
"l-align: middle; ddo-char-set: 1"
        Me.Label40.Text = "特別"
        CType(Me.Label40, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.102363!
        CType(Me.Label40, GrapeCity.ActiveReports.SectionReportModel.ARControl).Visible = False
        CType(Me.Label40, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1!
        CType(Me.Label41, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.3125!
        Me.Label41.HyperLink = Nothing
        CType(Me.Label41, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.567717!
        CType(Me.Label41, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label41"
        Me.Label41.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertical-" &
"align: middle; ddo-char-set: 128"
        Me.Label41.Text = "寡夫"
        CType(Me.Label41, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.922048!
        CType(Me.Label41, GrapeCity.ActiveReports.SectionReportModel.ARControl).Visible = False
        CType(Me.Label41, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1!
        CType(Me.Label43, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.3125!
        Me.Label43.HyperLink = Nothing
        CType(Me.Label43, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.7551185!
        CType(Me.Label43, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label43"
        Me.Label43.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; text-align: center; vertic" &
"al-align: middle; ddo-char-set: 128"
        Me.Label43.Text = "死亡退職"
        CType(Me.Label43, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.141733!
        CType(Me.Label43, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1!
        CType(Me.Label44, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.3125!
        Me.Label44.HyperLink = Nothing
        CType(Me.Label44, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.9732288!
        CType(Me.Label44, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label44"
        Me.Label44.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertical-" &
"align: middle; ddo-char-set: 128"
        Me.Label44.Text = "災害者"
        CType(Me.Label44, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.141733!
        CType(Me.Label44, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1!
        CType(Me.Label45, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.3125!
        Me.Label45.HyperLink = Nothing
        CType(Me.Label45, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.5330713!
        CType(Me.Label45, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label45"
        Me.Label45.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertical-" &
"align: middle; ddo-char-set: 128"
        Me.Label45.Text = "外国人"
        CType(Me.Label45, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.141733!
        CType(Me.Label45, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1!
        Me.TextBox3.CanGrow = False
        CType(Me.TextBox3, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "郵便番号"
        CType(Me.TextBox3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.TextBox3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.8552169!
        CType(Me.TextBox3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "TextBox3"
        Me.TextBox3.OutputFormat = resources.GetString("TextBox3.OutputFormat")
        Me.TextBox3.Style = "font-family: ＭＳ 明朝; font-size: 8.25pt; text-align: left; vertical-align: middle" &
"; ddo-char-set: 128"
        Me.TextBox3.Text = Nothing
        CType(Me.TextBox3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.3125!
        CType(Me.TextBox3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Visible = False
        CType(Me.TextBox3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.125!
        CType(Me.txt_r_住所, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_r_住所, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_r_住所, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_住所.CanGrow = False
        CType(Me.txt_r_住所, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "住所"
        CType(Me.txt_r_住所, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.5625!
        CType(Me.txt_r_住所, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.417717!
        CType(Me.txt_r_住所, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_r_住所"
        Me.txt_r_住所.OutputFormat = resources.GetString("txt_r_住所.OutputFormat")
        Me.txt_r_住所.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: center; vertical-align: middle; " &
"ddo-char-set: 128"
        Me.txt_r_住所.Text = Nothing
        CType(Me.txt_r_住所, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.375!
        CType(Me.txt_r_住所, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.3125!
        Me.TextBox9.CanGrow = False
        CType(Me.TextBox9, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "郵便番号"
        CType(Me.TextBox9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.TextBox9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.542717!
        CType(Me.TextBox9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "TextBox9"
        Me.TextBox9.OutputFormat = resources.GetString("TextBox9.OutputFormat")
        Me.TextBox9.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: left; vertical-align: middle; dd" &
"o-char-set: 128"
        Me.TextBox9.Text = Nothing
        CType(Me.TextBox9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.4375!
        CType(Me.TextBox9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Visible = False
        CType(Me.TextBox9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.1875!
        CType(Me.txt_控除対象配偶者有, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_控除対象配偶者有, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_控除対象配偶者有, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_控除対象配偶者有, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1875!
        CType(Me.txt_控除対象配偶者有, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.2301183!
        CType(Me.txt_控除対象配偶者有, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_控除対象配偶者有"
        Me.txt_控除対象配偶者有.OutputFormat = resources.GetString("txt_控除対象配偶者有.OutputFormat")
        Me.txt_控除対象配偶者有.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: botto" &
"m"
        Me.txt_控除対象配偶者有.Text = Nothing
        CType(Me.txt_控除対象配偶者有, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.021457!
        CType(Me.txt_控除対象配偶者有, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.2498033!
        CType(Me.txt_控除対象配偶者老人, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_控除対象配偶者老人, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_控除対象配偶者老人, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_控除対象配偶者老人, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.375!
        CType(Me.txt_控除対象配偶者老人, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.7417327!
        CType(Me.txt_控除対象配偶者老人, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_控除対象配偶者老人"
        Me.txt_控除対象配偶者老人.OutputFormat = resources.GetString("txt_控除対象配偶者老人.OutputFormat")
        Me.txt_控除対象配偶者老人.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: botto" &
"m"
        Me.txt_控除対象配偶者老人.Text = Nothing
        CType(Me.txt_控除対象配偶者老人, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.833957!
        CType(Me.txt_控除対象配偶者老人, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.2133858!
        CType(Me.lbl_r4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.lbl_r4.HyperLink = Nothing
        CType(Me.lbl_r4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 8.480215!
        CType(Me.lbl_r4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_r4"
        Me.lbl_r4.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; vertical-align: top; ddo-ch" &
"ar-set: 128"
        Me.lbl_r4.Text = "人"
        CType(Me.lbl_r4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.6875!
        CType(Me.lbl_r4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.lbl_r096, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.lbl_r096.HyperLink = Nothing
        CType(Me.lbl_r096, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 8.667715!
        CType(Me.lbl_r096, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "lbl_r096"
        Me.lbl_r096.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; vertical-align: top; ddo-c" &
"har-set: 128"
        Me.lbl_r096.Text = "人"
        CType(Me.lbl_r096, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.6875!
        CType(Me.lbl_r096, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.txt_l_障害者数特別_同居, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_l_障害者数特別_同居, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_l_障害者数特別_同居, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.375!
        CType(Me.txt_l_障害者数特別_同居, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.027462!
        CType(Me.txt_l_障害者数特別_同居, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_l_障害者数特別_同居"
        Me.txt_l_障害者数特別_同居.OutputFormat = resources.GetString("txt_l_障害者数特別_同居.OutputFormat")
        Me.txt_l_障害者数特別_同居.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: botto" &
"m; ddo-char-set: 128"
        Me.txt_l_障害者数特別_同居.Text = Nothing
        CType(Me.txt_l_障害者数特別_同居, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.833465!
        CType(Me.txt_l_障害者数特別_同居, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.30128!
        CType(Me.Label4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.Label4.HyperLink = Nothing
        CType(Me.Label4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.48573!
        CType(Me.Label4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label4"
        Me.Label4.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; vertical-align: top; ddo-cha" &
"r-set: 128"
        Me.Label4.Text = "人"
        CType(Me.Label4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.83189!
        CType(Me.Label4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.txt_l_障害者数その他, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_l_障害者数その他, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_l_障害者数その他, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.375!
        CType(Me.txt_l_障害者数その他, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.630021!
        CType(Me.txt_l_障害者数その他, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_l_障害者数その他"
        Me.txt_l_障害者数その他.OutputFormat = resources.GetString("txt_l_障害者数その他.OutputFormat")
        Me.txt_l_障害者数その他.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: botto" &
"m; ddo-char-set: 128"
        Me.txt_l_障害者数その他.Text = Nothing
        CType(Me.txt_l_障害者数その他, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.833465!
        CType(Me.txt_l_障害者数その他, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.30128!
        CType(Me.Label7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.Label7.HyperLink = Nothing
        CType(Me.Label7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.806301!
        CType(Me.Label7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label7"
        Me.Label7.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; vertical-align: top; ddo-cha" &
"r-set: 128"
        Me.Label7.Text = "人"
        CType(Me.Label7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.83189!
        CType(Me.Label7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.Label18, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        Me.Label18.HyperLink = Nothing
        CType(Me.Label18, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.434449!
        CType(Me.Label18, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label18"
        Me.Label18.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; vertical-align: top; ddo-cha" &
"r-set: 128"
        Me.Label18.Text = "人"
        CType(Me.Label18, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.83189!
        CType(Me.Label18, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
    End Sub

End Class
