Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class rptSLY0600_年末調整印刷2024
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    '''レポートのコントロールを初期化します。
    ''' </summary>
    ''' <remarks>
    ''' Windows フォーム デザイナでこのメソッドを変更することはできません。
    ''' コード エディタ機能を使用して変更してください。
    ''' </remarks>
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptSLY0600_年末調整印刷2024))
        '
        'txt_r_外国人
        '
        Me.txt_r_外国人.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_外国人.DataField = "支給2"
        Me.txt_r_外国人.Height = 0.1875!
        Me.txt_r_外国人.Left = 8.042717!
        Me.txt_r_外国人.Name = "txt_r_外国人"
        Me.txt_r_外国人.OutputFormat = resources.GetString("txt_r_外国人.OutputFormat")
        Me.txt_r_外国人.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle" &
    ""
        Me.txt_r_外国人.Text = "TextBox121"
        Me.txt_r_外国人.Top = 2.875!
        Me.txt_r_外国人.Width = 0.1875!
        '
        'txt_r_中途就退職_就職
        '
        Me.txt_r_中途就退職_就職.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_中途就退職_就職.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_中途就退職_就職.Height = 0.1875!
        Me.txt_r_中途就退職_就職.Left = 8.230215!
        Me.txt_r_中途就退職_就職.Name = "txt_r_中途就退職_就職"
        Me.txt_r_中途就退職_就職.OutputFormat = resources.GetString("txt_r_中途就退職_就職.OutputFormat")
        Me.txt_r_中途就退職_就職.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle" &
    ""
        Me.txt_r_中途就退職_就職.Text = Nothing
        Me.txt_r_中途就退職_就職.Top = 2.875!
        Me.txt_r_中途就退職_就職.Width = 0.1875!
        '
        'txt_r_中途就退職_年
        '
        Me.txt_r_中途就退職_年.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_中途就退職_年.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_中途就退職_年.Height = 0.1875!
        Me.txt_r_中途就退職_年.Left = 8.605215!
        Me.txt_r_中途就退職_年.Name = "txt_r_中途就退職_年"
        Me.txt_r_中途就退職_年.OutputFormat = resources.GetString("txt_r_中途就退職_年.OutputFormat")
        Me.txt_r_中途就退職_年.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle" &
    ""
        Me.txt_r_中途就退職_年.Text = Nothing
        Me.txt_r_中途就退職_年.Top = 2.875!
        Me.txt_r_中途就退職_年.Width = 0.25!
        '
        'txt_r_中途就退職_退職
        '
        Me.txt_r_中途就退職_退職.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_中途就退職_退職.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_中途就退職_退職.Height = 0.1875!
        Me.txt_r_中途就退職_退職.Left = 8.417715!
        Me.txt_r_中途就退職_退職.Name = "txt_r_中途就退職_退職"
        Me.txt_r_中途就退職_退職.OutputFormat = resources.GetString("txt_r_中途就退職_退職.OutputFormat")
        Me.txt_r_中途就退職_退職.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle" &
    ""
        Me.txt_r_中途就退職_退職.Text = Nothing
        Me.txt_r_中途就退職_退職.Top = 2.875!
        Me.txt_r_中途就退職_退職.Width = 0.1875!
        '
        'txt_r_中途就退職_月
        '
        Me.txt_r_中途就退職_月.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_中途就退職_月.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_中途就退職_月.Height = 0.1875!
        Me.txt_r_中途就退職_月.Left = 8.855215!
        Me.txt_r_中途就退職_月.Name = "txt_r_中途就退職_月"
        Me.txt_r_中途就退職_月.OutputFormat = resources.GetString("txt_r_中途就退職_月.OutputFormat")
        Me.txt_r_中途就退職_月.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle" &
    ""
        Me.txt_r_中途就退職_月.Text = Nothing
        Me.txt_r_中途就退職_月.Top = 2.875!
        Me.txt_r_中途就退職_月.Width = 0.25!
        '
        'txt_r_中途就退職_日
        '
        Me.txt_r_中途就退職_日.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_中途就退職_日.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_中途就退職_日.Height = 0.1875!
        Me.txt_r_中途就退職_日.Left = 9.105215!
        Me.txt_r_中途就退職_日.Name = "txt_r_中途就退職_日"
        Me.txt_r_中途就退職_日.OutputFormat = resources.GetString("txt_r_中途就退職_日.OutputFormat")
        Me.txt_r_中途就退職_日.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle" &
    ""
        Me.txt_r_中途就退職_日.Text = Nothing
        Me.txt_r_中途就退職_日.Top = 2.875!
        Me.txt_r_中途就退職_日.Width = 0.25!
        '
        'lbl_r149
        '
        Me.lbl_r149.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r149.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r149.Height = 0.1875!
        Me.lbl_r149.HyperLink = Nothing
        Me.lbl_r149.Left = 9.105215!
        Me.lbl_r149.Name = "lbl_r149"
        Me.lbl_r149.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 8.25pt; text-align: center; vert" &
    "ical-align: middle; ddo-char-set: 128"
        Me.lbl_r149.Text = "日"
        Me.lbl_r149.Top = 2.6875!
        Me.lbl_r149.Width = 0.25!
        '
        'lbl_r148
        '
        Me.lbl_r148.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r148.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r148.Height = 0.1875!
        Me.lbl_r148.HyperLink = Nothing
        Me.lbl_r148.Left = 8.855215!
        Me.lbl_r148.Name = "lbl_r148"
        Me.lbl_r148.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 8.25pt; text-align: center; vert" &
    "ical-align: middle; ddo-char-set: 128"
        Me.lbl_r148.Text = "月"
        Me.lbl_r148.Top = 2.6875!
        Me.lbl_r148.Width = 0.25!
        '
        'lbl_r147
        '
        Me.lbl_r147.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r147.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r147.Height = 0.1875!
        Me.lbl_r147.HyperLink = Nothing
        Me.lbl_r147.Left = 8.605215!
        Me.lbl_r147.Name = "lbl_r147"
        Me.lbl_r147.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 8.25pt; text-align: center; vert" &
    "ical-align: middle; ddo-char-set: 1"
        Me.lbl_r147.Text = "年"
        Me.lbl_r147.Top = 2.6875!
        Me.lbl_r147.Width = 0.25!
        '
        'lbl_r151
        '
        Me.lbl_r151.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r151.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r151.Height = 0.1875!
        Me.lbl_r151.HyperLink = Nothing
        Me.lbl_r151.Left = 9.355215!
        Me.lbl_r151.Name = "lbl_r151"
        Me.lbl_r151.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 8.25pt; text-align: center; vert" &
    "ical-align: middle; ddo-char-set: 128"
        Me.lbl_r151.Text = "明"
        Me.lbl_r151.Top = 2.6875!
        Me.lbl_r151.Width = 0.1875!
        '
        'lbl_r152
        '
        Me.lbl_r152.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r152.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r152.Height = 0.1875!
        Me.lbl_r152.HyperLink = Nothing
        Me.lbl_r152.Left = 9.542715!
        Me.lbl_r152.Name = "lbl_r152"
        Me.lbl_r152.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 8.25pt; text-align: center; vert" &
    "ical-align: middle; ddo-char-set: 128"
        Me.lbl_r152.Text = "大"
        Me.lbl_r152.Top = 2.6875!
        Me.lbl_r152.Width = 0.1875!
        '
        'lbl_r153
        '
        Me.lbl_r153.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r153.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r153.Height = 0.1875!
        Me.lbl_r153.HyperLink = Nothing
        Me.lbl_r153.Left = 9.730215!
        Me.lbl_r153.Name = "lbl_r153"
        Me.lbl_r153.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 8.25pt; text-align: center; vert" &
    "ical-align: middle; ddo-char-set: 128"
        Me.lbl_r153.Text = "昭"
        Me.lbl_r153.Top = 2.6875!
        Me.lbl_r153.Width = 0.1875!
        '
        'lbl_r154
        '
        Me.lbl_r154.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r154.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r154.Height = 0.1875!
        Me.lbl_r154.HyperLink = Nothing
        Me.lbl_r154.Left = 9.917715!
        Me.lbl_r154.Name = "lbl_r154"
        Me.lbl_r154.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 8.25pt; text-align: center; vert" &
    "ical-align: middle; ddo-char-set: 128"
        Me.lbl_r154.Text = "平"
        Me.lbl_r154.Top = 2.6875!
        Me.lbl_r154.Width = 0.1875!
        '
        'lbl_r155
        '
        Me.lbl_r155.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r155.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r155.Height = 0.1875!
        Me.lbl_r155.HyperLink = Nothing
        Me.lbl_r155.Left = 10.10522!
        Me.lbl_r155.Name = "lbl_r155"
        Me.lbl_r155.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 8.25pt; text-align: center; vert" &
    "ical-align: middle; ddo-char-set: 128"
        Me.lbl_r155.Text = "年"
        Me.lbl_r155.Top = 2.6875!
        Me.lbl_r155.Width = 0.25!
        '
        'lbl_r156
        '
        Me.lbl_r156.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r156.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r156.Height = 0.1875!
        Me.lbl_r156.HyperLink = Nothing
        Me.lbl_r156.Left = 10.35522!
        Me.lbl_r156.Name = "lbl_r156"
        Me.lbl_r156.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 8.25pt; text-align: center; vert" &
    "ical-align: middle; ddo-char-set: 128"
        Me.lbl_r156.Text = "月"
        Me.lbl_r156.Top = 2.6875!
        Me.lbl_r156.Width = 0.25!
        '
        'lbl_r157
        '
        Me.lbl_r157.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r157.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r157.Height = 0.1875!
        Me.lbl_r157.HyperLink = Nothing
        Me.lbl_r157.Left = 10.60522!
        Me.lbl_r157.Name = "lbl_r157"
        Me.lbl_r157.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 8.25pt; text-align: center; vert" &
    "ical-align: middle; ddo-char-set: 128"
        Me.lbl_r157.Text = "日"
        Me.lbl_r157.Top = 2.6875!
        Me.lbl_r157.Width = 0.25!
        '
        'txt_r_大正
        '
        Me.txt_r_大正.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_大正.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_大正.Height = 0.1875!
        Me.txt_r_大正.Left = 9.542715!
        Me.txt_r_大正.Name = "txt_r_大正"
        Me.txt_r_大正.OutputFormat = resources.GetString("txt_r_大正.OutputFormat")
        Me.txt_r_大正.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle" &
    ""
        Me.txt_r_大正.Text = Nothing
        Me.txt_r_大正.Top = 2.875!
        Me.txt_r_大正.Width = 0.1875!
        '
        'txt_r_昭和
        '
        Me.txt_r_昭和.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_昭和.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_昭和.Height = 0.1875!
        Me.txt_r_昭和.Left = 9.730215!
        Me.txt_r_昭和.Name = "txt_r_昭和"
        Me.txt_r_昭和.OutputFormat = resources.GetString("txt_r_昭和.OutputFormat")
        Me.txt_r_昭和.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle" &
    ""
        Me.txt_r_昭和.Text = Nothing
        Me.txt_r_昭和.Top = 2.875!
        Me.txt_r_昭和.Width = 0.1875!
        '
        'txt_r_平成
        '
        Me.txt_r_平成.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_平成.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_平成.Height = 0.1875!
        Me.txt_r_平成.Left = 9.917715!
        Me.txt_r_平成.Name = "txt_r_平成"
        Me.txt_r_平成.OutputFormat = resources.GetString("txt_r_平成.OutputFormat")
        Me.txt_r_平成.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle" &
    ""
        Me.txt_r_平成.Text = Nothing
        Me.txt_r_平成.Top = 2.875!
        Me.txt_r_平成.Width = 0.1875!
        '
        'txt_r_生年
        '
        Me.txt_r_生年.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_生年.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_生年.Height = 0.1875!
        Me.txt_r_生年.Left = 10.10522!
        Me.txt_r_生年.Name = "txt_r_生年"
        Me.txt_r_生年.OutputFormat = resources.GetString("txt_r_生年.OutputFormat")
        Me.txt_r_生年.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle" &
    ""
        Me.txt_r_生年.Text = Nothing
        Me.txt_r_生年.Top = 2.875!
        Me.txt_r_生年.Width = 0.25!
        '
        'txt_r_生月
        '
        Me.txt_r_生月.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_生月.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_生月.Height = 0.1875!
        Me.txt_r_生月.Left = 10.35522!
        Me.txt_r_生月.Name = "txt_r_生月"
        Me.txt_r_生月.OutputFormat = resources.GetString("txt_r_生月.OutputFormat")
        Me.txt_r_生月.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle" &
    ""
        Me.txt_r_生月.Text = Nothing
        Me.txt_r_生月.Top = 2.875!
        Me.txt_r_生月.Width = 0.25!
        '
        'txt_r_生日
        '
        Me.txt_r_生日.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_生日.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_生日.Height = 0.1875!
        Me.txt_r_生日.Left = 10.60522!
        Me.txt_r_生日.Name = "txt_r_生日"
        Me.txt_r_生日.OutputFormat = resources.GetString("txt_r_生日.OutputFormat")
        Me.txt_r_生日.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle" &
    ""
        Me.txt_r_生日.Text = Nothing
        Me.txt_r_生日.Top = 2.875!
        Me.txt_r_生日.Width = 0.25!
        '
        'lbl_r037
        '
        Me.lbl_r037.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Dash
        Me.lbl_r037.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r037.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r037.Height = 0.125!
        Me.lbl_r037.HyperLink = Nothing
        Me.lbl_r037.Left = 8.917715!
        Me.lbl_r037.Name = "lbl_r037"
        Me.lbl_r037.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 7pt; text-align: left; vertical-" &
    "align: top; ddo-char-set: 1"
        Me.lbl_r037.Text = "(受給者番号)"
        Me.lbl_r037.Top = 0.375!
        Me.lbl_r037.Width = 1.9375!
        '
        'lbl_r038
        '
        Me.lbl_r038.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r038.Height = 0.125!
        Me.lbl_r038.HyperLink = Nothing
        Me.lbl_r038.Left = 8.917715!
        Me.lbl_r038.Name = "lbl_r038"
        Me.lbl_r038.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: left; vertic" &
    "al-align: middle; ddo-char-set: 1"
        Me.lbl_r038.Text = "(ﾌﾘｶﾞﾅ)"
        Me.lbl_r038.Top = 0.5!
        Me.lbl_r038.Width = 0.4375!
        '
        'lbl_r032
        '
        Me.lbl_r032.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r032.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r032.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r032.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r032.Height = 0.5625!
        Me.lbl_r032.HyperLink = Nothing
        Me.lbl_r032.Left = 6.292717!
        Me.lbl_r032.Name = "lbl_r032"
        Me.lbl_r032.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: left; ddo-char-" &
    "set: 1"
        Me.lbl_r032.Text = "住所又は居所"
        Me.lbl_r032.Top = 0.375!
        Me.lbl_r032.Width = 0.125!
        '
        'txt_r_フリガナ
        '
        Me.txt_r_フリガナ.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_フリガナ.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_フリガナ.DataField = "カナ氏名"
        Me.txt_r_フリガナ.Height = 0.125!
        Me.txt_r_フリガナ.Left = 9.355215!
        Me.txt_r_フリガナ.Name = "txt_r_フリガナ"
        Me.txt_r_フリガナ.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; vertical-align: middle; ddo-char-set: 1"
        Me.txt_r_フリガナ.Text = "TextBox1"
        Me.txt_r_フリガナ.Top = 0.5!
        Me.txt_r_フリガナ.Width = 1.5!
        '
        'lbl_r031
        '
        Me.lbl_r031.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r031.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r031.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r031.Height = 0.5625!
        Me.lbl_r031.HyperLink = Nothing
        Me.lbl_r031.Left = 5.917717!
        Me.lbl_r031.Name = "lbl_r031"
        Me.lbl_r031.Style = "color: Black; font-family: ＭＳ 明朝; font-size: 8.25pt; text-align: left; vertical-" &
    "align: middle; ddo-char-set: 128"
        Me.lbl_r031.Text = "支  払を受ける  者"
        Me.lbl_r031.Top = 0.375!
        Me.lbl_r031.Width = 0.4375!
        '
        'lbl_r113
        '
        Me.lbl_r113.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r113.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r113.Height = 0.125!
        Me.lbl_r113.HyperLink = Nothing
        Me.lbl_r113.Left = 6.542717!
        Me.lbl_r113.Name = "lbl_r113"
        Me.lbl_r113.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 3.75pt; text-align: center; vert" &
    "ical-align: middle; ddo-char-set: 128"
        Me.lbl_r113.Text = "本人が障害者"
        Me.lbl_r113.Top = 2.5625!
        Me.lbl_r113.Width = 0.375!
        '
        'lbl_r120
        '
        Me.lbl_r120.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r120.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r120.Height = 0.125!
        Me.lbl_r120.HyperLink = Nothing
        Me.lbl_r120.Left = 6.917717!
        Me.lbl_r120.Name = "lbl_r120"
        Me.lbl_r120.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertical" &
    "-align: middle; ddo-char-set: 128"
        Me.lbl_r120.Text = "寡　婦"
        Me.lbl_r120.Top = 2.5625!
        Me.lbl_r120.Width = 0.375!
        '
        'lbl_r201
        '
        Me.lbl_r201.Height = 0.3125!
        Me.lbl_r201.HyperLink = Nothing
        Me.lbl_r201.Left = 6.230217!
        Me.lbl_r201.Name = "lbl_r201"
        Me.lbl_r201.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; text-align: center; vert" &
    "ical-align: middle; ddo-char-set: 128"
        Me.lbl_r201.Text = "未成年者"
        Me.lbl_r201.Top = 2.5625!
        Me.lbl_r201.Width = 0.1!
        '
        'lbl_r202
        '
        Me.lbl_r202.Height = 0.3125!
        Me.lbl_r202.HyperLink = Nothing
        Me.lbl_r202.Left = 6.403717!
        Me.lbl_r202.Name = "lbl_r202"
        Me.lbl_r202.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertic" &
    "al-align: middle; ddo-char-set: 128"
        Me.lbl_r202.Text = "乙欄"
        Me.lbl_r202.Top = 2.5625!
        Me.lbl_r202.Width = 0.1!
        '
        'lbl_r203
        '
        Me.lbl_r203.Height = 0.1875!
        Me.lbl_r203.HyperLink = Nothing
        Me.lbl_r203.Left = 6.587717!
        Me.lbl_r203.Name = "lbl_r203"
        Me.lbl_r203.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.5pt; text-align: center; verti" &
    "cal-align: middle; ddo-char-set: 1"
        Me.lbl_r203.Text = "特別"
        Me.lbl_r203.Top = 2.6875!
        Me.lbl_r203.Width = 0.1!
        '
        'lbl_r204
        '
        Me.lbl_r204.Height = 0.1875!
        Me.lbl_r204.HyperLink = Nothing
        Me.lbl_r204.Left = 6.957716!
        Me.lbl_r204.Name = "lbl_r204"
        Me.lbl_r204.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertica" &
    "l-align: middle; ddo-char-set: 128"
        Me.lbl_r204.Text = "一般"
        Me.lbl_r204.Top = 2.6875!
        Me.lbl_r204.Width = 0.1!
        '
        'lbl_r205
        '
        Me.lbl_r205.Height = 0.1875!
        Me.lbl_r205.HyperLink = Nothing
        Me.lbl_r205.Left = 7.139717!
        Me.lbl_r205.Name = "lbl_r205"
        Me.lbl_r205.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.5pt; text-align: center; verti" &
    "cal-align: middle; ddo-char-set: 1"
        Me.lbl_r205.Text = "特別"
        Me.lbl_r205.Top = 2.6875!
        Me.lbl_r205.Width = 0.1!
        '
        'lbl_r206
        '
        Me.lbl_r206.Height = 0.3125!
        Me.lbl_r206.HyperLink = Nothing
        Me.lbl_r206.Left = 7.348716!
        Me.lbl_r206.Name = "lbl_r206"
        Me.lbl_r206.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertica" &
    "l-align: middle; ddo-char-set: 128"
        Me.lbl_r206.Text = "寡夫"
        Me.lbl_r206.Top = 2.5625!
        Me.lbl_r206.Width = 0.1!
        '
        'lbl_r208
        '
        Me.lbl_r208.Height = 0.3125!
        Me.lbl_r208.HyperLink = Nothing
        Me.lbl_r208.Left = 7.537715!
        Me.lbl_r208.Name = "lbl_r208"
        Me.lbl_r208.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; text-align: center; vert" &
    "ical-align: middle; ddo-char-set: 128"
        Me.lbl_r208.Text = "勤労学生"
        Me.lbl_r208.Top = 2.5625!
        Me.lbl_r208.Width = 0.1!
        '
        'lbl_r209
        '
        Me.lbl_r209.Height = 0.3125!
        Me.lbl_r209.HyperLink = Nothing
        Me.lbl_r209.Left = 7.725715!
        Me.lbl_r209.Name = "lbl_r209"
        Me.lbl_r209.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; text-align: center; vert" &
    "ical-align: middle; ddo-char-set: 128"
        Me.lbl_r209.Text = "死亡退職"
        Me.lbl_r209.Top = 2.5625!
        Me.lbl_r209.Width = 0.1!
        '
        'lbl_r210
        '
        Me.lbl_r210.Height = 0.3125!
        Me.lbl_r210.HyperLink = Nothing
        Me.lbl_r210.Left = 7.909715!
        Me.lbl_r210.Name = "lbl_r210"
        Me.lbl_r210.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertica" &
    "l-align: middle; ddo-char-set: 128"
        Me.lbl_r210.Text = "災害者"
        Me.lbl_r210.Top = 2.5625!
        Me.lbl_r210.Width = 0.1!
        '
        'lbl_r211
        '
        Me.lbl_r211.Height = 0.3125!
        Me.lbl_r211.HyperLink = Nothing
        Me.lbl_r211.Left = 8.082716!
        Me.lbl_r211.Name = "lbl_r211"
        Me.lbl_r211.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertica" &
    "l-align: middle; ddo-char-set: 128"
        Me.lbl_r211.Text = "外国人"
        Me.lbl_r211.Top = 2.5625!
        Me.lbl_r211.Width = 0.1!
        '
        'Label36
        '
        Me.Label36.Height = 0.3125!
        Me.Label36.HyperLink = Nothing
        Me.Label36.Left = 1.19252!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertic" &
    "al-align: middle; ddo-char-set: 128"
        Me.Label36.Text = "乙欄"
        Me.Label36.Top = 6.141733!
        Me.Label36.Width = 0.1!
        '
        'Label37
        '
        Me.Label37.Height = 0.1875!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 1.442914!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.5pt; text-align: center; verti" &
    "cal-align: middle; ddo-char-set: 1"
        Me.Label37.Text = "特別"
        Me.Label37.Top = 6.275985!
        Me.Label37.Width = 0.1!
        '
        'Label38
        '
        Me.Label38.Height = 0.2616138!
        Me.Label38.HyperLink = Nothing
        Me.Label38.Left = 1.63819!
        Me.Label38.Name = "Label38"
        Me.Label38.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5pt; text-align: center; vertica" &
    "l-align: middle; ddo-char-set: 1; ddo-font-vertical: true"
        Me.Label38.Text = "そ　の　他"
        Me.Label38.Top = 6.234646!
        Me.Label38.Width = 0.1043308!
        '
        'Label39
        '
        Me.Label39.Height = 0.1875!
        Me.Label39.HyperLink = Nothing
        Me.Label39.Left = 5.376379!
        Me.Label39.Name = "Label39"
        Me.Label39.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertica" &
    "l-align: middle; ddo-char-set: 128"
        Me.Label39.Text = "一般"
        Me.Label39.Top = 5.861024!
        Me.Label39.Visible = False
        Me.Label39.Width = 0.1!
        '
        'Label40
        '
        Me.Label40.Height = 0.1875!
        Me.Label40.HyperLink = Nothing
        Me.Label40.Left = 5.376379!
        Me.Label40.Name = "Label40"
        Me.Label40.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.5pt; text-align: center; verti" &
    "cal-align: middle; ddo-char-set: 1"
        Me.Label40.Text = "特別"
        Me.Label40.Top = 6.102363!
        Me.Label40.Visible = False
        Me.Label40.Width = 0.1!
        '
        'Label41
        '
        Me.Label41.Height = 0.3125!
        Me.Label41.HyperLink = Nothing
        Me.Label41.Left = 5.567717!
        Me.Label41.Name = "Label41"
        Me.Label41.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertica" &
    "l-align: middle; ddo-char-set: 128"
        Me.Label41.Text = "寡夫"
        Me.Label41.Top = 5.922048!
        Me.Label41.Visible = False
        Me.Label41.Width = 0.1!
        '
        'Label43
        '
        Me.Label43.Height = 0.3125!
        Me.Label43.HyperLink = Nothing
        Me.Label43.Left = 0.7551185!
        Me.Label43.Name = "Label43"
        Me.Label43.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; text-align: center; vert" &
    "ical-align: middle; ddo-char-set: 128"
        Me.Label43.Text = "死亡退職"
        Me.Label43.Top = 6.141733!
        Me.Label43.Width = 0.1!
        '
        'Label44
        '
        Me.Label44.Height = 0.3125!
        Me.Label44.HyperLink = Nothing
        Me.Label44.Left = 0.9732288!
        Me.Label44.Name = "Label44"
        Me.Label44.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertica" &
    "l-align: middle; ddo-char-set: 128"
        Me.Label44.Text = "災害者"
        Me.Label44.Top = 6.141733!
        Me.Label44.Width = 0.1!
        '
        'Label45
        '
        Me.Label45.Height = 0.3125!
        Me.Label45.HyperLink = Nothing
        Me.Label45.Left = 0.5330713!
        Me.Label45.Name = "Label45"
        Me.Label45.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertica" &
    "l-align: middle; ddo-char-set: 128"
        Me.Label45.Text = "外国人"
        Me.Label45.Top = 6.141733!
        Me.Label45.Width = 0.1!
        '
        'TextBox3
        '
        Me.TextBox3.CanGrow = False
        Me.TextBox3.DataField = "郵便番号"
        Me.TextBox3.Height = 0.125!
        Me.TextBox3.Left = 0.8552169!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.OutputFormat = resources.GetString("TextBox3.OutputFormat")
        Me.TextBox3.Style = "font-family: ＭＳ 明朝; font-size: 8.25pt; text-align: left; vertical-align: middle" &
    "; ddo-char-set: 128"
        Me.TextBox3.Text = Nothing
        Me.TextBox3.Top = 0.3125!
        Me.TextBox3.Visible = False
        Me.TextBox3.Width = 1.125!
        '
        'txt_r_住所
        '
        Me.txt_r_住所.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_住所.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_住所.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_住所.CanGrow = False
        Me.txt_r_住所.DataField = "住所"
        Me.txt_r_住所.Height = 0.5625!
        Me.txt_r_住所.Left = 6.417717!
        Me.txt_r_住所.Name = "txt_r_住所"
        Me.txt_r_住所.OutputFormat = resources.GetString("txt_r_住所.OutputFormat")
        Me.txt_r_住所.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: center; vertical-align: middle; " &
    "ddo-char-set: 128"
        Me.txt_r_住所.Text = Nothing
        Me.txt_r_住所.Top = 0.375!
        Me.txt_r_住所.Width = 2.3125!
        '
        'TextBox9
        '
        Me.TextBox9.CanGrow = False
        Me.TextBox9.DataField = "郵便番号"
        Me.TextBox9.Height = 0.125!
        Me.TextBox9.Left = 6.542717!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.OutputFormat = resources.GetString("TextBox9.OutputFormat")
        Me.TextBox9.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: left; vertical-align: middle; d" &
    "do-char-set: 128"
        Me.TextBox9.Text = Nothing
        Me.TextBox9.Top = 0.4375!
        Me.TextBox9.Visible = False
        Me.TextBox9.Width = 1.1875!
        '
        'txt_控除対象配偶者有
        '
        Me.txt_控除対象配偶者有.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_控除対象配偶者有.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_控除対象配偶者有.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_控除対象配偶者有.Height = 0.1875!
        Me.txt_控除対象配偶者有.Left = 0.2301183!
        Me.txt_控除対象配偶者有.Name = "txt_控除対象配偶者有"
        Me.txt_控除対象配偶者有.OutputFormat = resources.GetString("txt_控除対象配偶者有.OutputFormat")
        Me.txt_控除対象配偶者有.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: bot" &
    "tom"
        Me.txt_控除対象配偶者有.Text = Nothing
        Me.txt_控除対象配偶者有.Top = 2.021457!
        Me.txt_控除対象配偶者有.Width = 0.2498033!
        '
        'txt_控除対象配偶者老人
        '
        Me.txt_控除対象配偶者老人.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_控除対象配偶者老人.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_控除対象配偶者老人.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_控除対象配偶者老人.Height = 0.375!
        Me.txt_控除対象配偶者老人.Left = 0.7417327!
        Me.txt_控除対象配偶者老人.Name = "txt_控除対象配偶者老人"
        Me.txt_控除対象配偶者老人.OutputFormat = resources.GetString("txt_控除対象配偶者老人.OutputFormat")
        Me.txt_控除対象配偶者老人.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: bot" &
    "tom"
        Me.txt_控除対象配偶者老人.Text = Nothing
        Me.txt_控除対象配偶者老人.Top = 1.833957!
        Me.txt_控除対象配偶者老人.Width = 0.2133858!
        '
        'lbl_r4
        '
        Me.lbl_r4.Height = 0.125!
        Me.lbl_r4.HyperLink = Nothing
        Me.lbl_r4.Left = 8.480215!
        Me.lbl_r4.Name = "lbl_r4"
        Me.lbl_r4.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; vertical-align: top; ddo-" &
    "char-set: 128"
        Me.lbl_r4.Text = "人"
        Me.lbl_r4.Top = 1.6875!
        Me.lbl_r4.Width = 0.125!
        '
        'lbl_r096
        '
        Me.lbl_r096.Height = 0.125!
        Me.lbl_r096.HyperLink = Nothing
        Me.lbl_r096.Left = 8.667715!
        Me.lbl_r096.Name = "lbl_r096"
        Me.lbl_r096.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; vertical-align: top; ddo-" &
    "char-set: 128"
        Me.lbl_r096.Text = "人"
        Me.lbl_r096.Top = 1.6875!
        Me.lbl_r096.Width = 0.125!
        '
        'txt_l_障害者数特別_同居
        '
        Me.txt_l_障害者数特別_同居.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_障害者数特別_同居.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_障害者数特別_同居.Height = 0.375!
        Me.txt_l_障害者数特別_同居.Left = 3.962402!
        Me.txt_l_障害者数特別_同居.Name = "txt_l_障害者数特別_同居"
        Me.txt_l_障害者数特別_同居.OutputFormat = resources.GetString("txt_l_障害者数特別_同居.OutputFormat")
        Me.txt_l_障害者数特別_同居.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: bot" &
    "tom; ddo-char-set: 128"
        Me.txt_l_障害者数特別_同居.Text = Nothing
        Me.txt_l_障害者数特別_同居.Top = 1.833465!
        Me.txt_l_障害者数特別_同居.Width = 0.30128!
        '
        'Label4
        '
        Me.Label4.Height = 0.125!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 4.42067!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; vertical-align: top; ddo-" &
    "char-set: 128"
        Me.Label4.Text = "人"
        Me.Label4.Top = 1.83189!
        Me.Label4.Width = 0.125!
        '
        'txt_l_障害者数その他
        '
        Me.txt_l_障害者数その他.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_障害者数その他.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_障害者数その他.Height = 0.375!
        Me.txt_l_障害者数その他.Left = 4.564961!
        Me.txt_l_障害者数その他.Name = "txt_l_障害者数その他"
        Me.txt_l_障害者数その他.OutputFormat = resources.GetString("txt_l_障害者数その他.OutputFormat")
        Me.txt_l_障害者数その他.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: bot" &
    "tom; ddo-char-set: 128"
        Me.txt_l_障害者数その他.Text = Nothing
        Me.txt_l_障害者数その他.Top = 1.833465!
        Me.txt_l_障害者数その他.Width = 0.30128!
        '
        'Label7
        '
        Me.Label7.Height = 0.125!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 4.741241!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; vertical-align: top; ddo-" &
    "char-set: 128"
        Me.Label7.Text = "人"
        Me.Label7.Top = 1.83189!
        Me.Label7.Width = 0.125!
        '
        'Label18
        '
        Me.Label18.Height = 0.125!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 2.719686!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; vertical-align: top; ddo-" &
    "char-set: 128"
        Me.Label18.Text = "人"
        Me.Label18.Top = 1.83189!
        Me.Label18.Width = 0.125!
        '
        'Label19
        '
        Me.Label19.Height = 0.125!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 4.096064!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; vertical-align: top; ddo-" &
    "char-set: 128"
        Me.Label19.Text = "内"
        Me.Label19.Top = 1.83189!
        Me.Label19.Width = 0.125!
        '
        'lbl_r20
        '
        Me.lbl_r20.Height = 0.125!
        Me.lbl_r20.HyperLink = Nothing
        Me.lbl_r20.Left = 8.292715!
        Me.lbl_r20.Name = "lbl_r20"
        Me.lbl_r20.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; vertical-align: top; ddo-" &
    "char-set: 128"
        Me.lbl_r20.Text = "内"
        Me.lbl_r20.Top = 1.6875!
    End Sub

End Class
