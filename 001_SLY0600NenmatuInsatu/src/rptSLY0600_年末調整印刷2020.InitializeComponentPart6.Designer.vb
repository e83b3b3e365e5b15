Partial Public Class rptSLY0600_年末調整印刷2020
    Inherits GrapeCity.ActiveReports.SectionReport

    'メモ: オペレーティング システムに必要です。
    'Visual Basic.NET を使用して変更できます。
    'コード エディタを使用して変更しないでください。
    Private WithEvents lbl_r019 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lbl_r020 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lbl_r021 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lbl_r022 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lbl_r023 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lbl_r051 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lbl_r052 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lbl_r053 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lbl_r054 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lbl_r055 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lbl_r011 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lbl_r012 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label53 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label54 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label55 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label56 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label57 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txt_控除対象配偶者縦有 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label61 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label62 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label64 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label66 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label67 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label68 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label70 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label73 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label74 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label75 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txt_l_本人障害者特別 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_l_本人障害者その他 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_l_寡婦一般 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_l_ひとり親 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_l_寡夫 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox65 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox66 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox67 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_l_中途就退職_就職 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_l_中途就退職_年 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_l_中途就退職_退職 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_l_中途就退職_月 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_l_中途就退職_日 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label78 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label77 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label76 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label79 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label84 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label85 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label86 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txt_r_明治 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lbl_r150 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lbl_r111 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lbl_r064 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptSLY0600_年末調整印刷2020))
        Me.lbl_r019.Style = "color: Blue; font-size: 8.25pt; text-align: center; vertical-align: middle; ddo-char-set: 128"
        Me.lbl_r019.Text = ""
        Me.lbl_r019.Top = 0.1875!
        Me.lbl_r019.Width = 0.1875!
        '
        'lbl_r020
        '
        Me.lbl_r020.Border.BottomColor = System.Drawing.Color.FromArgb(0, 0, 255)
        Me.lbl_r020.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r020.Border.RightColor = System.Drawing.Color.FromArgb(0, 0, 255)
        Me.lbl_r020.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r020.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 255)
        Me.lbl_r020.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r020.Height = 0.1875!
        Me.lbl_r020.HyperLink = Nothing
        Me.lbl_r020.Left = 7.594799!
        Me.lbl_r020.Name = "lbl_r020"
        Me.lbl_r020.Style = "color: Blue; font-size: 8.25pt; text-align: center; vertical-align: middle; ddo-char-set: 128"
        Me.lbl_r020.Text = ""
        Me.lbl_r020.Top = 0.1875!
        Me.lbl_r020.Width = 0.1875!
        '
        'lbl_r021
        '
        Me.lbl_r021.Border.BottomColor = System.Drawing.Color.FromArgb(0, 0, 255)
        Me.lbl_r021.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r021.Border.RightColor = System.Drawing.Color.FromArgb(0, 0, 255)
        Me.lbl_r021.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r021.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 255)
        Me.lbl_r021.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r021.Height = 0.1875!
        Me.lbl_r021.HyperLink = Nothing
        Me.lbl_r021.Left = 7.782299!
        Me.lbl_r021.Name = "lbl_r021"
        Me.lbl_r021.Style = "color: Blue; font-size: 8.25pt; text-align: center; vertical-align: middle; ddo-char-set: 128"
        Me.lbl_r021.Text = ""
        Me.lbl_r021.Top = 0.1875!
        Me.lbl_r021.Width = 0.1875!
        '
        'lbl_r022
        '
        Me.lbl_r022.Border.BottomColor = System.Drawing.Color.FromArgb(0, 0, 255)
        Me.lbl_r022.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r022.Border.RightColor = System.Drawing.Color.FromArgb(0, 0, 255)
        Me.lbl_r022.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r022.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 255)
        Me.lbl_r022.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r022.Height = 0.1875!
        Me.lbl_r022.HyperLink = Nothing
        Me.lbl_r022.Left = 7.969799!
        Me.lbl_r022.Name = "lbl_r022"
        Me.lbl_r022.Style = "color: Blue; font-size: 8.25pt; text-align: center; vertical-align: middle; ddo-char-set: 128"
        Me.lbl_r022.Text = ""
        Me.lbl_r022.Top = 0.1875!
        Me.lbl_r022.Width = 0.1875!
        '
        'lbl_r023
        '
        Me.lbl_r023.Border.BottomColor = System.Drawing.Color.FromArgb(0, 0, 255)
        Me.lbl_r023.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r023.Border.RightColor = System.Drawing.Color.FromArgb(0, 0, 255)
        Me.lbl_r023.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r023.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 255)
        Me.lbl_r023.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r023.Height = 0.1875!
        Me.lbl_r023.HyperLink = Nothing
        Me.lbl_r023.Left = 8.157297!
        Me.lbl_r023.Name = "lbl_r023"
        Me.lbl_r023.Style = "color: Blue; font-size: 8.25pt; text-align: center; vertical-align: middle; ddo-char-set: 128"
        Me.lbl_r023.Text = ""
        Me.lbl_r023.Top = 0.1875!
        Me.lbl_r023.Width = 0.1875!
        '
        'lbl_r051
        '
        Me.lbl_r051.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r051.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r051.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r051.Height = 0.125!
        Me.lbl_r051.HyperLink = Nothing
        Me.lbl_r051.Left = 5.917717!
        Me.lbl_r051.Name = "lbl_r051"
        Me.lbl_r051.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 7pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.lbl_r051.Text = "種　　別"
        Me.lbl_r051.Top = 0.9375!
        Me.lbl_r051.Width = 0.875!
        '
        'lbl_r052
        '
        Me.lbl_r052.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r052.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r052.Height = 0.125!
        Me.lbl_r052.HyperLink = Nothing
        Me.lbl_r052.Left = 6.792717!
        Me.lbl_r052.Name = "lbl_r052"
        Me.lbl_r052.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6.75pt; text-align: center; vertical-align: middle; ddo-char-set: 128"
        Me.lbl_r052.Text = "支 払 金 額"
        Me.lbl_r052.Top = 0.9375!
        Me.lbl_r052.Width = 1.0!
        '
        'lbl_r053
        '
        Me.lbl_r053.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r053.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r053.Height = 0.125!
        Me.lbl_r053.HyperLink = Nothing
        Me.lbl_r053.Left = 7.792715!
        Me.lbl_r053.Name = "lbl_r053"
        Me.lbl_r053.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6.75pt; text-align: center; vertical-align: middle; ddo-char-set: 128"
        Me.lbl_r053.Text = "給与所得控除後の金額"
        Me.lbl_r053.Top = 0.9375!
        Me.lbl_r053.Width = 1.0!
        '
        'lbl_r054
        '
        Me.lbl_r054.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r054.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r054.Height = 0.125!
        Me.lbl_r054.HyperLink = Nothing
        Me.lbl_r054.Left = 8.792715!
        Me.lbl_r054.Name = "lbl_r054"
        Me.lbl_r054.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6.75pt; text-align: center; vertical-align: middle; ddo-char-set: 128"
        Me.lbl_r054.Text = "所得控除の額の合計額"
        Me.lbl_r054.Top = 0.9375!
        Me.lbl_r054.Width = 1.0!
        '
        'lbl_r055
        '
        Me.lbl_r055.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r055.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r055.Height = 0.125!
        Me.lbl_r055.HyperLink = Nothing
        Me.lbl_r055.Left = 9.792715!
        Me.lbl_r055.Name = "lbl_r055"
        Me.lbl_r055.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6.75pt; text-align: center; vertical-align: middle; ddo-char-set: 128"
        Me.lbl_r055.Text = "源 泉 徴 収 税 額"
        Me.lbl_r055.Top = 0.9375!
        Me.lbl_r055.Width = 1.0625!
        '
        'lbl_r011
        '
        Me.lbl_r011.Border.BottomColor = System.Drawing.Color.FromArgb(0, 0, 255)
        Me.lbl_r011.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r011.Border.LeftColor = System.Drawing.Color.FromArgb(0, 0, 255)
        Me.lbl_r011.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r011.Border.RightColor = System.Drawing.Color.FromArgb(0, 0, 255)
        Me.lbl_r011.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r011.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 255)
        Me.lbl_r011.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r011.Height = 0.1875!
        Me.lbl_r011.HyperLink = Nothing
        Me.lbl_r011.Left = 5.917717!
        Me.lbl_r011.Name = "lbl_r011"
        Me.lbl_r011.Style = "color: Blue; font-size: 8.25pt; text-align: center; vertical-align: middle; ddo-char-set: 128"
        Me.lbl_r011.Text = ""
        Me.lbl_r011.Top = 0.1875!
        Me.lbl_r011.Width = 0.1770835!
        '
        'lbl_r012
        '
        Me.lbl_r012.Border.BottomColor = System.Drawing.Color.FromArgb(0, 0, 255)
        Me.lbl_r012.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r012.Border.RightColor = System.Drawing.Color.FromArgb(0, 0, 255)
        Me.lbl_r012.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r012.Border.TopColor = System.Drawing.Color.FromArgb(0, 0, 255)
        Me.lbl_r012.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r012.Height = 0.1875!
        Me.lbl_r012.HyperLink = Nothing
        Me.lbl_r012.Left = 6.0948!
        Me.lbl_r012.Name = "lbl_r012"
        Me.lbl_r012.Style = "color: Blue; font-size: 8.25pt; text-align: center; vertical-align: middle; ddo-char-set: 128"
        Me.lbl_r012.Text = ""
        Me.lbl_r012.Top = 0.1875!
        Me.lbl_r012.Width = 0.1875!
        '
        'Label53
        '
        Me.Label53.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label53.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label53.Height = 0.125!
        Me.Label53.HyperLink = Nothing
        Me.Label53.Left = 2.372442!
        Me.Label53.Name = "Label53"
        Me.Label53.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 7pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label53.Text = "老　人"
        Me.Label53.Top = 1.708957!
        Me.Label53.Width = 0.6574802!
        '
        'Label54
        '
        Me.Label54.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label54.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label54.Height = 0.125!
        Me.Label54.HyperLink = Nothing
        Me.Label54.Left = 3.04252!
        Me.Label54.Name = "Label54"
        Me.Label54.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label54.Text = "その他"
        Me.Label54.Top = 1.708957!
        Me.Label54.Width = 0.4889767!
        '
        'Label55
        '
        Me.Label55.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label55.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label55.Height = 0.125!
        Me.Label55.HyperLink = Nothing
        Me.Label55.Left = 3.957481!
        Me.Label55.Name = "Label55"
        Me.Label55.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 7pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label55.Text = "特  別"
        Me.Label55.Top = 1.708465!
        Me.Label55.Width = 0.6098428!
        '
        'Label56
        '
        Me.Label56.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label56.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label56.Height = 0.1409448!
        Me.Label56.HyperLink = Nothing
        Me.Label56.Left = 4.564961!
        Me.Label56.Name = "Label56"
        Me.Label56.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 3.75pt; text-align: center; vertical-align: middle; ddo-char-set: 128"
        Me.Label56.Text = "その他"
        Me.Label56.Top = 1.692717!
        Me.Label56.Width = 0.30128!
        '
        'Label57
        '
        Me.Label57.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label57.Height = 0.1875!
        Me.Label57.HyperLink = Nothing
        Me.Label57.Left = 0.4826776!
        Me.Label57.Name = "Label57"
        Me.Label57.Style = "color: Black; font-family: ＭＳ 明朝; font-size: 5.25pt; text-align: center; vertical-align: bottom; ddo-char-set: 1"
        Me.Label57.Text = "従 有 "
        Me.Label57.Top = 1.833957!
        Me.Label57.Width = 0.2503938!
        '
        'txt_控除対象配偶者縦有
        '
        Me.txt_控除対象配偶者縦有.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_控除対象配偶者縦有.Height = 0.1875!
        Me.txt_控除対象配偶者縦有.HyperLink = Nothing
        Me.txt_控除対象配偶者縦有.Left = 0.4799216!
        Me.txt_控除対象配偶者縦有.Name = "txt_控除対象配偶者縦有"
        Me.txt_控除対象配偶者縦有.Style = "color: Black; font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle; ddo-char-set: 128"
        Me.txt_控除対象配偶者縦有.Text = ""
        Me.txt_控除対象配偶者縦有.Top = 2.021654!
        Me.txt_控除対象配偶者縦有.Width = 0.250197!
        '
        'Label61
        '
        Me.Label61.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label61.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label61.Height = 0.375!
        Me.Label61.HyperLink = Nothing
        Me.Label61.Left = 2.167717!
        Me.Label61.Name = "Label61"
        Me.Label61.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; text-align: right; vertical-align: top; ddo-char-set: 128"
        Me.Label61.Text = ""
        Me.Label61.Top = 1.83189!
        Me.Label61.Width = 0.2106302!
        '
        'Label62
        '
        Me.Label62.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label62.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label62.Height = 0.375!
        Me.Label62.HyperLink = Nothing
        Me.Label62.Left = 2.84252!
        Me.Label62.Name = "Label62"
        Me.Label62.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; text-align: right; vertical-align: top; ddo-char-set: 128"
        Me.Label62.Text = ""
        Me.Label62.Top = 1.83189!
        Me.Label62.Width = 0.1875!
        '
        'Label64
        '
        Me.Label64.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label64.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label64.Height = 0.375!
        Me.Label64.HyperLink = Nothing
        Me.Label64.Left = 3.326674!
        Me.Label64.Name = "Label64"
        Me.Label64.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; text-align: right; vertical-align: top; ddo-char-set: 128"
        Me.Label64.Text = ""
        Me.Label64.Top = 1.833957!
        Me.Label64.Width = 0.2048228!
        '
        'Label66
        '
        Me.Label66.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label66.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label66.Height = 0.3866138!
        Me.Label66.HyperLink = Nothing
        Me.Label66.Left = 1.120079!
        Me.Label66.Name = "Label66"
        Me.Label66.Style = "color: Black; font-size: 6pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label66.Text = ""
        Me.Label66.Top = 6.109449!
        Me.Label66.Width = 0.25!
        '
        'Label67
        '
        Me.Label67.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label67.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label67.Height = 0.2616138!
        Me.Label67.HyperLink = Nothing
        Me.Label67.Left = 1.370079!
        Me.Label67.Name = "Label67"
        Me.Label67.Style = "color: Black; font-family: ＭＳ ゴシック; font-size: 5.5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label67.Text = ""
        Me.Label67.Top = 6.234449!
        Me.Label67.Width = 0.2133859!
        '
        'Label68
        '
        Me.Label68.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label68.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label68.Height = 0.2616138!
        Me.Label68.HyperLink = Nothing
        Me.Label68.Left = 1.796851!
        Me.Label68.Name = "Label68"
        Me.Label68.Style = "color: Black; font-size: 6pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label68.Text = ""
        Me.Label68.Top = 6.234449!
        Me.Label68.Width = 0.2133859!
        '
        'Label70
        '
        Me.Label70.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label70.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label70.Height = 0.2616138!
        Me.Label70.HyperLink = Nothing
        Me.Label70.Left = 1.583465!
        Me.Label70.Name = "Label70"
        Me.Label70.Style = "color: Black; font-size: 6pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label70.Text = ""
        Me.Label70.Top = 6.234646!
        Me.Label70.Width = 0.2133859!
        '
        'Label73
        '
        Me.Label73.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label73.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label73.Height = 0.3866138!
        Me.Label73.HyperLink = Nothing
        Me.Label73.Left = 0.6933075!
        Me.Label73.Name = "Label73"
        Me.Label73.Style = "color: Black; font-size: 6pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label73.Text = ""
        Me.Label73.Top = 6.109449!
        Me.Label73.Width = 0.2133859!
        '
        'Label74
        '
        Me.Label74.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label74.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label74.Height = 0.3866138!
        Me.Label74.HyperLink = Nothing
        Me.Label74.Left = 0.9066933!
        Me.Label74.Name = "Label74"
        Me.Label74.Style = "color: Black; font-size: 6pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label74.Text = ""
        Me.Label74.Top = 6.109449!
        Me.Label74.Width = 0.2133859!
        '
        'Label75
        '
        Me.Label75.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label75.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label75.Height = 0.3866138!
        Me.Label75.HyperLink = Nothing
        Me.Label75.Left = 0.4799216!
        Me.Label75.Name = "Label75"
        Me.Label75.Style = "color: Black; font-size: 6pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label75.Text = ""
        Me.Label75.Top = 6.109449!
        Me.Label75.Width = 0.2133859!
        '
        'txt_l_本人障害者特別
        '
        Me.txt_l_本人障害者特別.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_本人障害者特別.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_本人障害者特別.DataField = "障害者特別"
        Me.txt_l_本人障害者特別.Height = 0.2287402!
        Me.txt_l_本人障害者特別.Left = 1.370079!
        Me.txt_l_本人障害者特別.Name = "txt_l_本人障害者特別"
        Me.txt_l_本人障害者特別.OutputFormat = resources.GetString("txt_l_本人障害者特別.OutputFormat")
        Me.txt_l_本人障害者特別.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.txt_l_本人障害者特別.Text = Nothing
        Me.txt_l_本人障害者特別.Top = 6.503544!
        Me.txt_l_本人障害者特別.Width = 0.2133859!
        '
        'txt_l_本人障害者その他
        '
        Me.txt_l_本人障害者その他.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_本人障害者その他.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_本人障害者その他.DataField = "障害者一般"
        Me.txt_l_本人障害者その他.Height = 0.2287402!
        Me.txt_l_本人障害者その他.Left = 1.583465!
        Me.txt_l_本人障害者その他.Name = "txt_l_本人障害者その他"
        Me.txt_l_本人障害者その他.OutputFormat = resources.GetString("txt_l_本人障害者その他.OutputFormat")
        Me.txt_l_本人障害者その他.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.txt_l_本人障害者その他.Text = Nothing
        Me.txt_l_本人障害者その他.Top = 6.503544!
        Me.txt_l_本人障害者その他.Width = 0.2133859!
        '
        'txt_l_寡婦一般
        '
        Me.txt_l_寡婦一般.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_寡婦一般.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_寡婦一般.DataField = "寡婦"
        Me.txt_l_寡婦一般.Height = 0.2287402!
        Me.txt_l_寡婦一般.Left = 1.793307!
        Me.txt_l_寡婦一般.Name = "txt_l_寡婦一般"
        Me.txt_l_寡婦一般.OutputFormat = resources.GetString("txt_l_寡婦一般.OutputFormat")
        Me.txt_l_寡婦一般.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.txt_l_寡婦一般.Text = Nothing
        Me.txt_l_寡婦一般.Top = 6.503544!
        Me.txt_l_寡婦一般.Width = 0.2133859!
        '
        'txt_l_ひとり親
        '
        Me.txt_l_ひとり親.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_ひとり親.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_ひとり親.DataField = "ひとり親"
        Me.txt_l_ひとり親.Height = 0.2287402!
        Me.txt_l_ひとり親.Left = 2.006693!
        Me.txt_l_ひとり親.Name = "txt_l_ひとり親"
        Me.txt_l_ひとり親.OutputFormat = resources.GetString("txt_l_ひとり親.OutputFormat")
        Me.txt_l_ひとり親.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.txt_l_ひとり親.Text = Nothing
        Me.txt_l_ひとり親.Top = 6.503937!
        Me.txt_l_ひとり親.Width = 0.2133859!
        '
        'txt_l_寡夫
        '
        Me.txt_l_寡夫.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_寡夫.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_寡夫.DataField = "寡夫"
        Me.txt_l_寡夫.Height = 0.2287402!
        Me.txt_l_寡夫.Left = 5.454331!
        Me.txt_l_寡夫.Name = "txt_l_寡夫"
        Me.txt_l_寡夫.OutputFormat = resources.GetString("txt_l_寡夫.OutputFormat")
        Me.txt_l_寡夫.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.txt_l_寡夫.Text = Nothing
        Me.txt_l_寡夫.Top = 6.399213!
        Me.txt_l_寡夫.Visible = False
        Me.txt_l_寡夫.Width = 0.2133859!
        '
        'TextBox65
        '
        Me.TextBox65.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox65.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox65.DataField = "支給2"
        Me.TextBox65.Height = 0.2287402!
        Me.TextBox65.Left = 0.6933075!
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.OutputFormat = resources.GetString("TextBox65.OutputFormat")
        Me.TextBox65.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.TextBox65.Text = Nothing
        Me.TextBox65.Top = 6.503544!
        Me.TextBox65.Width = 0.2133859!
        '
        'TextBox66
        '
        Me.TextBox66.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox66.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox66.DataField = "支給2"
        Me.TextBox66.Height = 0.2287402!
        Me.TextBox66.Left = 0.9066933!
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.OutputFormat = resources.GetString("TextBox66.OutputFormat")
        Me.TextBox66.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.TextBox66.Text = Nothing
        Me.TextBox66.Top = 6.503544!
        Me.TextBox66.Width = 0.2133859!
        '
        'TextBox67
        '
        Me.TextBox67.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox67.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox67.DataField = "支給2"
        Me.TextBox67.Height = 0.2287402!
        Me.TextBox67.Left = 0.4799216!
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.OutputFormat = resources.GetString("TextBox67.OutputFormat")
        Me.TextBox67.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.TextBox67.Text = Nothing
        Me.TextBox67.Top = 6.503544!
        Me.TextBox67.Width = 0.2133859!
        '
        'txt_l_中途就退職_就職
        '
        Me.txt_l_中途就退職_就職.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_中途就退職_就職.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_中途就退職_就職.Height = 0.2287402!
        Me.txt_l_中途就退職_就職.Left = 2.650394!
        Me.txt_l_中途就退職_就職.Name = "txt_l_中途就退職_就職"
        Me.txt_l_中途就退職_就職.OutputFormat = resources.GetString("txt_l_中途就退職_就職.OutputFormat")
        Me.txt_l_中途就退職_就職.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle; ddo-char-set: 128"
        Me.txt_l_中途就退職_就職.Text = Nothing
        Me.txt_l_中途就退職_就職.Top = 6.503544!
        Me.txt_l_中途就退職_就職.Width = 0.1875!
        '
        'txt_l_中途就退職_年
        '
        Me.txt_l_中途就退職_年.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_中途就退職_年.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_中途就退職_年.Height = 0.2287402!
        Me.txt_l_中途就退職_年.Left = 3.025394!
        Me.txt_l_中途就退職_年.Name = "txt_l_中途就退職_年"
        Me.txt_l_中途就退職_年.OutputFormat = resources.GetString("txt_l_中途就退職_年.OutputFormat")
        Me.txt_l_中途就退職_年.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.txt_l_中途就退職_年.Text = Nothing
        Me.txt_l_中途就退職_年.Top = 6.503544!
        Me.txt_l_中途就退職_年.Width = 0.25!
        '
        'txt_l_中途就退職_退職
        '
        Me.txt_l_中途就退職_退職.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_中途就退職_退職.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_中途就退職_退職.Height = 0.2287402!
        Me.txt_l_中途就退職_退職.Left = 2.837894!
        Me.txt_l_中途就退職_退職.Name = "txt_l_中途就退職_退職"
        Me.txt_l_中途就退職_退職.OutputFormat = resources.GetString("txt_l_中途就退職_退職.OutputFormat")
        Me.txt_l_中途就退職_退職.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.txt_l_中途就退職_退職.Text = Nothing
        Me.txt_l_中途就退職_退職.Top = 6.503544!
        Me.txt_l_中途就退職_退職.Width = 0.1875!
        '
        'txt_l_中途就退職_月
        '
        Me.txt_l_中途就退職_月.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_中途就退職_月.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_中途就退職_月.Height = 0.2287402!
        Me.txt_l_中途就退職_月.Left = 3.275394!
        Me.txt_l_中途就退職_月.Name = "txt_l_中途就退職_月"
        Me.txt_l_中途就退職_月.OutputFormat = resources.GetString("txt_l_中途就退職_月.OutputFormat")
        Me.txt_l_中途就退職_月.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.txt_l_中途就退職_月.Text = Nothing
        Me.txt_l_中途就退職_月.Top = 6.503544!
        Me.txt_l_中途就退職_月.Width = 0.25!
        '
        'txt_l_中途就退職_日
        '
        Me.txt_l_中途就退職_日.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_中途就退職_日.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_中途就退職_日.Height = 0.2287402!
        Me.txt_l_中途就退職_日.Left = 3.525394!
        Me.txt_l_中途就退職_日.Name = "txt_l_中途就退職_日"
        Me.txt_l_中途就退職_日.OutputFormat = resources.GetString("txt_l_中途就退職_日.OutputFormat")
        Me.txt_l_中途就退職_日.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.txt_l_中途就退職_日.Text = Nothing
        Me.txt_l_中途就退職_日.Top = 6.503544!
        Me.txt_l_中途就退職_日.Width = 0.25!
        '
        'Label78
        '
        Me.Label78.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label78.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label78.Height = 0.1875!
        Me.Label78.HyperLink = Nothing
        Me.Label78.Left = 3.525394!
        Me.Label78.Name = "Label78"
        Me.Label78.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 8.25pt; text-align: center; vertical-align: middle; ddo-char-set: 128"
        Me.Label78.Text = "日"
        Me.Label78.Top = 6.308563!
        Me.Label78.Width = 0.25!
        '
        'Label77
        '
        Me.Label77.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label77.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label77.Height = 0.1875!
        Me.Label77.HyperLink = Nothing
        Me.Label77.Left = 3.275394!
        Me.Label77.Name = "Label77"
        Me.Label77.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 8.25pt; text-align: center; vertical-align: middle; ddo-char-set: 128"
        Me.Label77.Text = "月"
        Me.Label77.Top = 6.308563!
        Me.Label77.Width = 0.25!
        '
        'Label76
        '
        Me.Label76.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label76.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label76.Height = 0.1875!
        Me.Label76.HyperLink = Nothing
        Me.Label76.Left = 3.025394!
        Me.Label76.Name = "Label76"
        Me.Label76.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 8.25pt; text-align: center; vertical-align: middle; ddo-char-set: 128"
        Me.Label76.Text = "年"
        Me.Label76.Top = 6.308563!
        Me.Label76.Width = 0.25!
        '
        'Label79
        '
        Me.Label79.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label79.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label79.Height = 0.1875!
        Me.Label79.HyperLink = Nothing
        Me.Label79.Left = 3.775394!
        Me.Label79.Name = "Label79"
        Me.Label79.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 8.25pt; text-align: center; vertical-align: middle; ddo-char-set: 128"
        Me.Label79.Text = "元号"
        Me.Label79.Top = 6.308563!
        Me.Label79.Width = 0.789567!
        '
        'Label84
        '
        Me.Label84.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label84.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label84.Height = 0.1875!
        Me.Label84.HyperLink = Nothing
        Me.Label84.Left = 4.567324!
        Me.Label84.Name = "Label84"
        Me.Label84.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 8.25pt; text-align: center; vertical-align: middle; ddo-char-set: 128"
        Me.Label84.Text = "年"
        Me.Label84.Top = 6.308563!
        Me.Label84.Width = 0.25!
        '
        'Label85
        '
        Me.Label85.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label85.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label85.Height = 0.1875!
        Me.Label85.HyperLink = Nothing
        Me.Label85.Left = 4.817324!
        Me.Label85.Name = "Label85"
        Me.Label85.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 8.25pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label85.Text = "月"
        Me.Label85.Top = 6.308563!
        Me.Label85.Width = 0.25!
        '
        'Label86
        '
        Me.Label86.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label86.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label86.Height = 0.1875!
        Me.Label86.HyperLink = Nothing
        Me.Label86.Left = 5.067324!
        Me.Label86.Name = "Label86"
        Me.Label86.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 8.25pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Label86.Text = "日"
        Me.Label86.Top = 6.308563!
        Me.Label86.Width = 0.25!
        '
        'txt_r_明治
        '
        Me.txt_r_明治.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_明治.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_明治.Height = 0.1875!
        Me.txt_r_明治.Left = 9.355215!
        Me.txt_r_明治.Name = "txt_r_明治"
        Me.txt_r_明治.OutputFormat = resources.GetString("txt_r_明治.OutputFormat")
        Me.txt_r_明治.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: middle"
        Me.txt_r_明治.Text = Nothing
        Me.txt_r_明治.Top = 2.875!
        Me.txt_r_明治.Width = 0.1875!
        '
        'lbl_r150
        '
        Me.lbl_r150.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r150.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r150.Height = 0.125!
        Me.lbl_r150.HyperLink = Nothing
        Me.lbl_r150.Left = 9.292715!
        Me.lbl_r150.Name = "lbl_r150"
        Me.lbl_r150.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6.75pt; text-align: center; vertical-align: middle; ddo-char-set: 128"
        Me.lbl_r150.Text = "受　給　者　生　年　月　日"
        Me.lbl_r150.Top = 2.5625!
        Me.lbl_r150.Width = 1.5625!
        '
        'lbl_r111
        '
        Me.lbl_r111.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r111.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r111.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r111.Height = 0.3125!
        Me.lbl_r111.HyperLink = Nothing
        Me.lbl_r111.Left = 6.167717!
        Me.lbl_r111.Name = "lbl_r111"
        Me.lbl_r111.Style = "color: Black; font-size: 5pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.lbl_r111.Text = ""
        Me.lbl_r111.Top = 2.5625!
        Me.lbl_r111.Width = 0.1875!
        '
        'lbl_r064
        '
        Me.lbl_r064.Height = 0.125!
        Me.lbl_r064.HyperLink = Nothing
        Me.lbl_r064.Left = 7.042717!
        Me.lbl_r064.Name = "lbl_r064"
        Me.lbl_r064.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 7pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.lbl_r064.Text = "(配偶者を除く)"
        Me.lbl_r064.Top = 1.4375!
        Me.lbl_r064.Width = 1.25!
    End Sub

End Class
