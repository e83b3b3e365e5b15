Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class rptSLY0600_年末調整印刷2020
    Inherits GrapeCity.ActiveReports.SectionReport

    'コントロール宣言
    Private WithEvents Label87 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lbl_r162 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lbl_166 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lbl_164 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lbl_給与支払い報告書 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' An Angle of 900 rotates this label by 90 degrees.
    ''' </summary>
    Private WithEvents lbl_r183 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lbl_個人別明細書 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lbl_r034 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lbl_支給6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lbl_支給3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lbl_r_19 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lbl_r_20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lbl_r_18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txt_r_旧長期損害保険料 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Bound to 年金保険料, a field not named after this control.
    ''' </summary>
    Private WithEvents txt_r_新個人年金保険料 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' This box has no DataField, so it shows only what code assigns to Text; otherwise its
    ''' designer text 99999 prints.
    ''' </summary>
    Private WithEvents txt_r_配偶者所得 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Both 源泉徴収税額 boxes bind 年調年税額 and both 支払金額 boxes bind 小計金額. A rename in the data source must
    ''' update the l and r copies together.
    ''' </summary>
    Private WithEvents txt_r_源泉徴収税額 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_r_所得控除合計額 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_r_給与所得控除後の金額 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_r_支払金額 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Neither 種別 box is bound, so both print the designer text 給与・賞与 unless code sets Text.
    ''' </summary>
    Private WithEvents txt_r_種別 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_l_源泉徴収税額 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_l_所得控除合計額 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' This box reads 給与所得控除後の金額調整控除後 while txt_r_給与所得控除後の金額 reads 給与所得控除後の金額, so the two forms can
    ''' print different amounts.
    ''' </summary>
    Private WithEvents txt_l_給与所得控除後の金額 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_l_支払金額 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_l_種別 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' TextBox binds 役職, the same field as txt_r_役職名, and TextBox1 binds カナ氏名.
    ''' </summary>
    Private WithEvents TextBox As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lbl_源泉徴収票 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Bound to 社員No, so the employee number is what prints as the recipient number.
    ''' </summary>
    Private WithEvents txt_l_受給者番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label30 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label25 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lbl_r035 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lbl_r036 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lbl_r039 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txt_r_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_r_役職名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label83 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' CanGrow is False on these 整理欄 cells and on txt_l_氏名又は名称, so long text cannot stretch the
    ''' fixed form grid.
    ''' </summary>
    Private WithEvents TextBox91 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox83 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox79 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txt_l_氏名又は名称 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' The birth date, era, dependant and disability boxes have no DataField here, so their values
    ''' come from code.
    ''' </summary>
    Private WithEvents txt_l_生日 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_l_生月 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_l_生年 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_元号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_l_扶養家族数老人 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_r_障害者数特別 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_r_扶養家族数特定 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_r_扶養家族数その他 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_l_障害者数特別 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_r_障害者数その他 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lbl_r062 As GrapeCity.ActiveReports.SectionReportModel.Label
    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptSLY0600_年末調整印刷2020))
        '
        'Label87
        '
        Me.Label87.Width = 0.1875!
        '
        'lbl_r162
        '
        Me.lbl_r162.Height = 0.125!
        Me.lbl_r162.HyperLink = Nothing
        Me.lbl_r162.Left = 5.917717!
        Me.lbl_r162.Name = "lbl_r162"
        Me.lbl_r162.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 8pt; text-align: center; vertical" &
            "-align: middle; ddo-char-set: 1"
        Me.lbl_r162.Text = "支"
        Me.lbl_r162.Top = 3.125!
        Me.lbl_r162.Width = 0.1875!
        '
        'lbl_166
        '
        Me.lbl_166.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_166.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_166.Height = 0.1968506!
        Me.lbl_166.HyperLink = Nothing
        Me.lbl_166.Left = 0.6051182!
        Me.lbl_166.Name = "lbl_166"
        Me.lbl_166.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 4pt; text-align: center; verti" &
            "cal-align: middle; ddo-char-set: 1"
        Me.lbl_166.Text = "氏名"
        Me.lbl_166.Top = 4.457481!
        Me.lbl_166.Width = 0.3307089!
        '
        'lbl_164
        '
        Me.lbl_164.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_164.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_164.Height = 1.771653!
        Me.lbl_164.HyperLink = Nothing
        Me.lbl_164.Left = 2.529922!
        Me.lbl_164.Name = "lbl_164"
        Me.lbl_164.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 7pt; text-align: center; verti" &
            "cal-align: middle; ddo-char-set: 1"
        Me.lbl_164.Text = "１　６　歳　未　満　の　扶　養　親　族"
        Me.lbl_164.Top = 4.337599!
        Me.lbl_164.Width = 0.1874016!
        '
        'lbl_給与支払い報告書
        '
        Me.lbl_給与支払い報告書.Height = 1.3125!
        Me.lbl_給与支払い報告書.HyperLink = Nothing
        Me.lbl_給与支払い報告書.Left = 0.0!
        Me.lbl_給与支払い報告書.Name = "lbl_給与支払い報告書"
        Me.lbl_給与支払い報告書.Style = "font-family: ＭＳ 明朝; font-weight: bold; ddo-char-set: 1"
        Me.lbl_給与支払い報告書.Text = "給与支払報告書"
        Me.lbl_給与支払い報告書.Top = 0.5000001!
        Me.lbl_給与支払い報告書.Width = 0.1875!
        '
        'lbl_r183
        '
        Me.lbl_r183.Angle = 900
        Me.lbl_r183.Height = 0.4925196!
        Me.lbl_r183.HyperLink = Nothing
        Me.lbl_r183.Left = 8.855119!
        Me.lbl_r183.Name = "lbl_r183"
        Me.lbl_r183.Style = "font-family: ＭＳ 明朝; font-weight: bold; ddo-char-set: 1"
        Me.lbl_r183.Text = "　　（　　　　　　　　）"
        Me.lbl_r183.Top = 3.838189!
        Me.lbl_r183.Width = 1.010237!
        '
        'lbl_個人別明細書
        '
        Me.lbl_個人別明細書.Height = 1.125!
        Me.lbl_個人別明細書.HyperLink = Nothing
        Me.lbl_個人別明細書.Left = 0.0!
        Me.lbl_個人別明細書.Name = "lbl_個人別明細書"
        Me.lbl_個人別明細書.Style = "font-family: ＭＳ 明朝; font-size: 10pt; font-weight: bold; ddo-char-set: 1"
        Me.lbl_個人別明細書.Text = "個人別明細書"
        Me.lbl_個人別明細書.Top = 2.0!
        Me.lbl_個人別明細書.Width = 0.1875!
        '
        'lbl_r034
        '
        Me.lbl_r034.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r034.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r034.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r034.Height = 0.5625!
        Me.lbl_r034.HyperLink = Nothing
        Me.lbl_r034.Left = 8.730215!
        Me.lbl_r034.Name = "lbl_r034"
        Me.lbl_r034.Style = "color: Blue; font-size: 9pt; text-align: center; vertical-align: middle; ddo-char" &
            "-set: 1"
        Me.lbl_r034.Text = ""
        Me.lbl_r034.Top = 0.375!
        Me.lbl_r034.Width = 0.1875!
        '
        'lbl_支給6
        '
        Me.lbl_支給6.Height = 0.125!
        Me.lbl_支給6.HyperLink = Nothing
        Me.lbl_支給6.Left = 5.167717!
        Me.lbl_支給6.Name = "lbl_支給6"
        Me.lbl_支給6.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: right; vertic" &
            "al-align: top; ddo-char-set: 128"
        Me.lbl_支給6.Text = "円"
        Me.lbl_支給6.Top = 3.897638!
        Me.lbl_支給6.Width = 0.125!
        '
        'lbl_支給3
        '
        Me.lbl_支給3.Height = 0.125!
        Me.lbl_支給3.HyperLink = Nothing
        Me.lbl_支給3.Left = 3.38819!
        Me.lbl_支給3.Name = "lbl_支給3"
        Me.lbl_支給3.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertic" &
            "al-align: top; ddo-char-set: 128"
        Me.lbl_支給3.Text = "円"
        Me.lbl_支給3.Top = 3.897638!
        Me.lbl_支給3.Width = 0.125!
        '
        'lbl_r_19
        '
        Me.lbl_r_19.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r_19.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r_19.Height = 0.125!
        Me.lbl_r_19.HyperLink = Nothing
        Me.lbl_r_19.Left = 10.73022!
        Me.lbl_r_19.Name = "lbl_r_19"
        Me.lbl_r_19.Style = "color: Blue; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: right; vertical" &
            "-align: top; ddo-char-set: 128"
        Me.lbl_r_19.Text = "円"
        Me.lbl_r_19.Top = 2.4375!
        Me.lbl_r_19.Width = 0.125!
        '
        'lbl_r_20
        '
        Me.lbl_r_20.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r_20.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r_20.Height = 0.125!
        Me.lbl_r_20.HyperLink = Nothing
        Me.lbl_r_20.Left = 10.73022!
        Me.lbl_r_20.Name = "lbl_r_20"
        Me.lbl_r_20.Style = "color: Blue; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertica" &
            "l-align: top; ddo-char-set: 128"
        Me.lbl_r_20.Text = "円"
        Me.lbl_r_20.Top = 2.1875!
        Me.lbl_r_20.Width = 0.125!
        '
        'lbl_r_18
        '
        Me.lbl_r_18.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r_18.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r_18.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r_18.Height = 0.125!
        Me.lbl_r_18.HyperLink = Nothing
        Me.lbl_r_18.Left = 9.230215!
        Me.lbl_r_18.Name = "lbl_r_18"
        Me.lbl_r_18.Style = "color: Blue; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertica" &
            "l-align: top; ddo-char-set: 128"
        Me.lbl_r_18.Text = "円"
        Me.lbl_r_18.Top = 2.1875!
        Me.lbl_r_18.Width = 0.125!
        '
        'txt_r_旧長期損害保険料
        '
        Me.txt_r_旧長期損害保険料.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_旧長期損害保険料.DataField = "旧長期損害保険料"
        Me.txt_r_旧長期損害保険料.Height = 0.125!
        Me.txt_r_旧長期損害保険料.Left = 10.23022!
        Me.txt_r_旧長期損害保険料.Name = "txt_r_旧長期損害保険料"
        Me.txt_r_旧長期損害保険料.OutputFormat = resources.GetString("txt_r_旧長期損害保険料.OutputFormat")
        Me.txt_r_旧長期損害保険料.Style = "font-family: ＭＳ 明朝; font-size: 6.75pt; text-align: right; vertical-align: bo" &
            "ttom; ddo-char-set: 128"
        Me.txt_r_旧長期損害保険料.Text = "99999"
        Me.txt_r_旧長期損害保険料.Top = 2.4375!
        Me.txt_r_旧長期損害保険料.Width = 0.5!
        '
        'txt_r_新個人年金保険料
        '
        Me.txt_r_新個人年金保険料.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_新個人年金保険料.DataField = "年金保険料"
        Me.txt_r_新個人年金保険料.Height = 0.125!
        Me.txt_r_新個人年金保険料.Left = 10.23022!
        Me.txt_r_新個人年金保険料.Name = "txt_r_新個人年金保険料"
        Me.txt_r_新個人年金保険料.OutputFormat = resources.GetString("txt_r_新個人年金保険料.OutputFormat")
        Me.txt_r_新個人年金保険料.Style = "font-family: ＭＳ 明朝; font-size: 6.75pt; text-align: right; vertical-align: bo" &
            "ttom; ddo-char-set: 128"
        Me.txt_r_新個人年金保険料.Text = Nothing
        Me.txt_r_新個人年金保険料.Top = 2.1875!
        Me.txt_r_新個人年金保険料.Width = 0.5!
        '
        'txt_r_配偶者所得
        '
        Me.txt_r_配偶者所得.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_配偶者所得.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_配偶者所得.Height = 0.125!
        Me.txt_r_配偶者所得.Left = 8.730215!
        Me.txt_r_配偶者所得.Name = "txt_r_配偶者所得"
        Me.txt_r_配偶者所得.OutputFormat = resources.GetString("txt_r_配偶者所得.OutputFormat")
        Me.txt_r_配偶者所得.Style = "font-family: ＭＳ 明朝; font-size: 6.75pt; text-align: right; vertical-align: bo" &
            "ttom; ddo-char-set: 128"
        Me.txt_r_配偶者所得.Text = "99999"
        Me.txt_r_配偶者所得.Top = 2.1875!
        Me.txt_r_配偶者所得.Width = 0.5!
        '
        'txt_r_源泉徴収税額
        '
        Me.txt_r_源泉徴収税額.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_源泉徴収税額.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_源泉徴収税額.DataField = "年調年税額"
        Me.txt_r_源泉徴収税額.Height = 0.25!
        Me.txt_r_源泉徴収税額.Left = 9.792715!
        Me.txt_r_源泉徴収税額.Name = "txt_r_源泉徴収税額"
        Me.txt_r_源泉徴収税額.OutputFormat = resources.GetString("txt_r_源泉徴収税額.OutputFormat")
        Me.txt_r_源泉徴収税額.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: right; vertical-align: bo" &
            "ttom"
        Me.txt_r_源泉徴収税額.Text = Nothing
        Me.txt_r_源泉徴収税額.Top = 1.0625!
        Me.txt_r_源泉徴収税額.Width = 1.0625!
        '
        'txt_r_所得控除合計額
        '
        Me.txt_r_所得控除合計額.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_所得控除合計額.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_所得控除合計額.DataField = "所得控除額の合計"
        Me.txt_r_所得控除合計額.Height = 0.25!
        Me.txt_r_所得控除合計額.Left = 8.792715!
        Me.txt_r_所得控除合計額.Name = "txt_r_所得控除合計額"
        Me.txt_r_所得控除合計額.OutputFormat = resources.GetString("txt_r_所得控除合計額.OutputFormat")
        Me.txt_r_所得控除合計額.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: right; vertical-align: bott" &
            "om; ddo-char-set: 1"
        Me.txt_r_所得控除合計額.Text = Nothing
        Me.txt_r_所得控除合計額.Top = 1.0625!
        Me.txt_r_所得控除合計額.Width = 1.0!
        '
        'txt_r_給与所得控除後の金額
        '
        Me.txt_r_給与所得控除後の金額.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_給与所得控除後の金額.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_給与所得控除後の金額.DataField = "給与所得控除後の金額"
        Me.txt_r_給与所得控除後の金額.Height = 0.25!
        Me.txt_r_給与所得控除後の金額.Left = 7.792715!
        Me.txt_r_給与所得控除後の金額.Name = "txt_r_給与所得控除後の金額"
        Me.txt_r_給与所得控除後の金額.OutputFormat = resources.GetString("txt_r_給与所得控除後の金額.OutputFormat")
        Me.txt_r_給与所得控除後の金額.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: right; vertical-align: botto" &
            "m; ddo-char-set: 1"
        Me.txt_r_給与所得控除後の金額.Text = Nothing
        Me.txt_r_給与所得控除後の金額.Top = 1.0625!
        Me.txt_r_給与所得控除後の金額.Width = 1.0!
        '
        'txt_r_支払金額
        '
        Me.txt_r_支払金額.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_支払金額.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_支払金額.DataField = "小計金額"
        Me.txt_r_支払金額.Height = 0.25!
        Me.txt_r_支払金額.Left = 6.792717!
        Me.txt_r_支払金額.Name = "txt_r_支払金額"
        Me.txt_r_支払金額.OutputFormat = resources.GetString("txt_r_支払金額.OutputFormat")
        Me.txt_r_支払金額.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: right; vertical-align: bott" &
            "om; ddo-char-set: 1"
        Me.txt_r_支払金額.Text = Nothing
        Me.txt_r_支払金額.Top = 1.0625!
        Me.txt_r_支払金額.Width = 1.0!
        '
        'txt_r_種別
        '
        Me.txt_r_種別.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_種別.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_種別.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_種別.Height = 0.25!
        Me.txt_r_種別.Left = 5.917717!
        Me.txt_r_種別.Name = "txt_r_種別"
        Me.txt_r_種別.OutputFormat = resources.GetString("txt_r_種別.OutputFormat")
        Me.txt_r_種別.Style = "font-family: ＭＳ Ｐ明朝; font-size: 10pt; text-align: center; vertical-align: mid" &
            "dle; ddo-char-set: 1"
        Me.txt_r_種別.Text = "給与・賞与"
        Me.txt_r_種別.Top = 1.0625!
        Me.txt_r_種別.Width = 0.875!
        '
        'txt_l_源泉徴収税額
        '
        Me.txt_l_源泉徴収税額.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_源泉徴収税額.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_源泉徴収税額.DataField = "年調年税額"
        Me.txt_l_源泉徴収税額.Height = 0.2396655!
        Me.txt_l_源泉徴収税額.Left = 4.254823!
        Me.txt_l_源泉徴収税額.Name = "txt_l_源泉徴収税額"
        Me.txt_l_源泉徴収税額.OutputFormat = resources.GetString("txt_l_源泉徴収税額.OutputFormat")
        Me.txt_l_源泉徴収税額.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: right; vertical-align: bott" &
            "om; ddo-char-set: 1"
        Me.txt_l_源泉徴収税額.Text = Nothing
        Me.txt_l_源泉徴収税額.Top = 1.219291!
        Me.txt_l_源泉徴収税額.Width = 1.0625!
        '
        'txt_l_所得控除合計額
        '
        Me.txt_l_所得控除合計額.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_所得控除合計額.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_所得控除合計額.DataField = "所得控除額の合計"
        Me.txt_l_所得控除合計額.Height = 0.2396655!
        Me.txt_l_所得控除合計額.Left = 3.198426!
        Me.txt_l_所得控除合計額.Name = "txt_l_所得控除合計額"
        Me.txt_l_所得控除合計額.OutputFormat = resources.GetString("txt_l_所得控除合計額.OutputFormat")
        Me.txt_l_所得控除合計額.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: right; vertical-align: bott" &
            "om; ddo-char-set: 1"
        Me.txt_l_所得控除合計額.Text = Nothing
        Me.txt_l_所得控除合計額.Top = 1.219291!
        Me.txt_l_所得控除合計額.Width = 1.0625!
        '
        'txt_l_給与所得控除後の金額
        '
        Me.txt_l_給与所得控除後の金額.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_給与所得控除後の金額.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_給与所得控除後の金額.DataField = "給与所得控除後の金額調整控除後"
        Me.txt_l_給与所得控除後の金額.Height = 0.2396655!
        Me.txt_l_給与所得控除後の金額.Left = 2.127954!
        Me.txt_l_給与所得控除後の金額.Name = "txt_l_給与所得控除後の金額"
        Me.txt_l_給与所得控除後の金額.OutputFormat = resources.GetString("txt_l_給与所得控除後の金額.OutputFormat")
        Me.txt_l_給与所得控除後の金額.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: right; vertical-align: bott" &
            "om; ddo-char-set: 1"
        Me.txt_l_給与所得控除後の金額.Text = Nothing
        Me.txt_l_給与所得控除後の金額.Top = 1.219291!
        Me.txt_l_給与所得控除後の金額.Width = 1.054725!
        '
        'txt_l_支払金額
        '
        Me.txt_l_支払金額.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_支払金額.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_支払金額.DataField = "小計金額"
        Me.txt_l_支払金額.Height = 0.2396655!
        Me.txt_l_支払金額.Left = 1.073229!
        Me.txt_l_支払金額.Name = "txt_l_支払金額"
        Me.txt_l_支払金額.OutputFormat = resources.GetString("txt_l_支払金額.OutputFormat")
        Me.txt_l_支払金額.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: right; vertical-align: bott" &
            "om; ddo-char-set: 1"
        Me.txt_l_支払金額.Text = Nothing
        Me.txt_l_支払金額.Top = 1.219291!
        Me.txt_l_支払金額.Width = 1.054725!
        '
        'txt_l_種別
        '
        Me.txt_l_種別.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_種別.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_種別.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_種別.Height = 0.2396655!
        Me.txt_l_種別.Left = 0.2301186!
        Me.txt_l_種別.Name = "txt_l_種別"
        Me.txt_l_種別.OutputFormat = resources.GetString("txt_l_種別.OutputFormat")
        Me.txt_l_種別.Style = "font-family: ＭＳ Ｐ明朝; font-size: 10pt; text-align: center; vertical-align: mid" &
            "dle; ddo-char-set: 1"
        Me.txt_l_種別.Text = "給与・賞与"
        Me.txt_l_種別.Top = 1.219291!
        Me.txt_l_種別.Width = 0.8395668!
        '
        'Label11
        '
        Me.Label11.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Height = 0.1978345!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 4.254823!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 7pt; text-align: center; verti" &
            "cal-align: middle; ddo-char-set: 1"
        Me.Label11.Text = "源 泉 徴 収 税 額"
        Me.Label11.Top = 1.021457!
        Me.Label11.Width = 1.0625!
        '
        'Label16
        '
        Me.Label16.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label16.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label16.Height = 0.1978345!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 3.198426!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 7pt; text-align: center; verti" &
            "cal-align: middle; ddo-char-set: 1"
        Me.Label16.Text = "所得控除の額の合計額"
        Me.Label16.Top = 1.02126!
        Me.Label16.Width = 1.0625!
        '
        'TextBox
        '
        Me.TextBox.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox.DataField = "役職"
        Me.TextBox.Height = 0.1461615!
        Me.TextBox.Left = 3.754724!
        Me.TextBox.Name = "TextBox"
        Me.TextBox.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; vertical-align: middle; ddo-char-set: " &
            "1"
        Me.TextBox.Text = "TextBox1"
        Me.TextBox.Top = 0.5511811!
        Me.TextBox.Width = 1.562599!
        '
        'TextBox1
        '
        Me.TextBox1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox1.DataField = "カナ氏名"
        Me.TextBox1.Height = 0.125!
        Me.TextBox1.Left = 3.789764!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; vertical-align: middle; ddo-char-set: " &
            "1"
        Me.TextBox1.Text = "TextBox1"
        Me.TextBox1.Top = 0.7086616!
        Me.TextBox1.Width = 1.527559!
        '
        'Label3
        '
        Me.Label3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Height = 0.1461615!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 3.198426!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: left; verti" &
            "cal-align: top; ddo-char-set: 1"
        Me.Label3.Text = "(役職名)"
        Me.Label3.Top = 0.5511811!
        Me.Label3.Width = 0.5633857!
        '
        'Label2
        '
        Me.Label2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Height = 0.125!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 3.385828!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: left; verti" &
            "cal-align: middle; ddo-char-set: 1"
        Me.Label2.Text = "(ﾌﾘｶﾞﾅ)"
        Me.Label2.Top = 0.7086616!
        Me.Label2.Width = 0.4039369!
        '
        'lbl_源泉徴収票
        '
        Me.lbl_源泉徴収票.Height = 0.1875!
        Me.lbl_源泉徴収票.HyperLink = Nothing
        Me.lbl_源泉徴収票.Left = 2.230217!
        Me.lbl_源泉徴収票.Name = "lbl_源泉徴収票"
        Me.lbl_源泉徴収票.Style = "color: Black; font-family: ＭＳ 明朝; font-size: 11.25pt; font-weight: bold; text" &
            "-align: center; vertical-align: middle; ddo-char-set: 128"
        Me.lbl_源泉徴収票.Text = "給与　所得の源泉徴収票"
        Me.lbl_源泉徴収票.Top = 0.06250003!
        Me.lbl_源泉徴収票.Width = 2.0625!
        '
        'txt_l_受給者番号
        '
        Me.txt_l_受給者番号.DataField = "社員No"
        Me.txt_l_受給者番号.Height = 0.1437008!
        Me.txt_l_受給者番号.Left = 4.105217!
        Me.txt_l_受給者番号.Name = "txt_l_受給者番号"
        Me.txt_l_受給者番号.Style = "font-family: ＭＳ 明朝; font-size: 8pt; vertical-align: middle; ddo-char-set: 1"
        Me.txt_l_受給者番号.Text = "TextBox9"
        Me.txt_l_受給者番号.Top = 0.25!
        Me.txt_l_受給者番号.Width = 0.5!
        '
        'Label30
        '
        Me.Label30.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label30.Height = 0.1968504!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 3.198426!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 8pt; text-align: center; verti" &
            "cal-align: top; ddo-char-set: 1"
        Me.Label30.Text = "氏"
        Me.Label30.Top = 0.7086616!
        Me.Label30.Width = 0.1875!
        '
        'Label25
        '
        Me.Label25.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label25.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label25.Height = 0.125!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 3.198426!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 8pt; text-align: center; ddo-ch" &
            "ar-set: 1"
        Me.Label25.Text = "名"
        Me.Label25.Top = 0.8963584!
        Me.Label25.Width = 0.1875!
        '
        'lbl_r035
        '
        Me.lbl_r035.Height = 0.1875!
        Me.lbl_r035.HyperLink = Nothing
        Me.lbl_r035.Left = 8.730215!
        Me.lbl_r035.Name = "lbl_r035"
        Me.lbl_r035.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 9pt; text-align: center; verti" &
            "cal-align: middle; ddo-char-set: 128"
        Me.lbl_r035.Text = "氏"
        Me.lbl_r035.Top = 0.4375!
        Me.lbl_r035.Width = 0.1875!
        '
        'lbl_r036
        '
        Me.lbl_r036.Height = 0.125!
        Me.lbl_r036.HyperLink = Nothing
        Me.lbl_r036.Left = 8.730215!
        Me.lbl_r036.Name = "lbl_r036"
        Me.lbl_r036.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 9pt; text-align: center; ddo-ch" &
            "ar-set: 128"
        Me.lbl_r036.Text = "名"
        Me.lbl_r036.Top = 0.71875!
        Me.lbl_r036.Width = 0.1875!
        '
        'lbl_r039
        '
        Me.lbl_r039.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r039.Height = 0.3125!
        Me.lbl_r039.HyperLink = Nothing
        Me.lbl_r039.Left = 8.917715!
        Me.lbl_r039.Name = "lbl_r039"
        Me.lbl_r039.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: left; verti" &
            "cal-align: top; ddo-char-set: 1"
        Me.lbl_r039.Text = "(役職名)"
        Me.lbl_r039.Top = 0.625!
        Me.lbl_r039.Width = 0.4375!
        '
        'txt_r_氏名
        '
        Me.txt_r_氏名.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_氏名.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_氏名.DataField = "氏名"
        Me.txt_r_氏名.Height = 0.1875!
        Me.txt_r_氏名.Left = 9.355215!
        Me.txt_r_氏名.Name = "txt_r_氏名"
        Me.txt_r_氏名.Style = "font-family: ＭＳ Ｐ明朝; vertical-align: bottom; ddo-char-set: 1"
        Me.txt_r_氏名.Text = "TextBox1"
        Me.txt_r_氏名.Top = 0.75!
        Me.txt_r_氏名.Width = 1.5!
        '
        'txt_r_役職名
        '
        Me.txt_r_役職名.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_役職名.DataField = "役職"
        Me.txt_r_役職名.Height = 0.125!
        Me.txt_r_役職名.Left = 9.355215!
        Me.txt_r_役職名.Name = "txt_r_役職名"
        Me.txt_r_役職名.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; vertical-align: middle; ddo-char-set: " &
            "1"
        Me.txt_r_役職名.Text = "TextBox1"
        Me.txt_r_役職名.Top = 0.625!
        Me.txt_r_役職名.Width = 1.5!
        '
        'Label83
        '
        Me.Label83.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label83.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label83.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label83.Height = 0.125!
        Me.Label83.HyperLink = Nothing
        Me.Label83.Left = 0.2299216!
        Me.Label83.Name = "Label83"
        Me.Label83.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; verti" &
            "cal-align: middle; ddo-char-set: 128"
        Me.Label83.Text = "整　理　欄"
        Me.Label83.Top = 7.424016!
        Me.Label83.Width = 0.8901576!
        '
        'TextBox91
        '
        Me.TextBox91.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox91.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox91.CanGrow = False
        Me.TextBox91.Height = 0.125!
        Me.TextBox91.Left = 3.229922!
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.OutputFormat = resources.GetString("TextBox91.OutputFormat")
        Me.TextBox91.Style = "font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox91.Text = Nothing
        Me.TextBox91.Top = 7.424016!
        Me.TextBox91.Width = 2.087401!
        '
        'TextBox83
        '
        Me.TextBox83.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox83.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox83.CanGrow = False
        Me.TextBox83.Height = 0.125!
        Me.TextBox83.Left = 2.229922!
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.OutputFormat = resources.GetString("TextBox83.OutputFormat")
        Me.TextBox83.Style = "font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox83.Text = Nothing
        Me.TextBox83.Top = 7.424016!
        Me.TextBox83.Width = 0.9999998!
        '
        'TextBox79
        '
        Me.TextBox79.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox79.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox79.CanGrow = False
        Me.TextBox79.Height = 0.125!
        Me.TextBox79.Left = 1.120079!
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.OutputFormat = resources.GetString("TextBox79.OutputFormat")
        Me.TextBox79.Style = "font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox79.Text = Nothing
        Me.TextBox79.Top = 7.424016!
        Me.TextBox79.Width = 1.109843!
        '
        'Label14
        '
        Me.Label14.Height = 0.125!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 3.917422!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; verti" &
            "cal-align: middle; ddo-char-set: 128"
        Me.Label14.Text = "(電話)"
        Me.Label14.Top = 7.299016!
        Me.Label14.Width = 0.3125!
        '
        'txt_l_氏名又は名称
        '
        Me.txt_l_氏名又は名称.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_氏名又は名称.CanGrow = False
        Me.txt_l_氏名又は名称.Height = 0.25!
        Me.txt_l_氏名又は名称.Left = 1.120079!
        Me.txt_l_氏名又は名称.Name = "txt_l_氏名又は名称"
        Me.txt_l_氏名又は名称.OutputFormat = resources.GetString("txt_l_氏名又は名称.OutputFormat")
        Me.txt_l_氏名又は名称.Style = "font-family: ＭＳ Ｐ明朝; font-size: 9pt; text-align: left; vertical-align: middl" &
            "e; ddo-char-set: 1"
        Me.txt_l_氏名又は名称.Text = Nothing
        Me.txt_l_氏名又は名称.Top = 7.174016!
        Me.txt_l_氏名又は名称.Width = 2.859843!
        '
        'txt_l_生日
        '
        Me.txt_l_生日.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_生日.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_生日.Height = 0.2287402!
        Me.txt_l_生日.Left = 5.067324!
        Me.txt_l_生日.Name = "txt_l_生日"
        Me.txt_l_生日.OutputFormat = resources.GetString("txt_l_生日.OutputFormat")
        Me.txt_l_生日.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: mid" &
            "dle"
        Me.txt_l_生日.Text = Nothing
        Me.txt_l_生日.Top = 6.503544!
        Me.txt_l_生日.Width = 0.25!
        '
        'txt_l_生月
        '
        Me.txt_l_生月.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_生月.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_生月.Height = 0.2287402!
        Me.txt_l_生月.Left = 4.817324!
        Me.txt_l_生月.Name = "txt_l_生月"
        Me.txt_l_生月.OutputFormat = resources.GetString("txt_l_生月.OutputFormat")
        Me.txt_l_生月.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: mid" &
            "dle"
        Me.txt_l_生月.Text = Nothing
        Me.txt_l_生月.Top = 6.503544!
        Me.txt_l_生月.Width = 0.25!
        '
        'txt_l_生年
        '
        Me.txt_l_生年.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_生年.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_生年.Height = 0.2287402!
        Me.txt_l_生年.Left = 4.567324!
        Me.txt_l_生年.Name = "txt_l_生年"
        Me.txt_l_生年.OutputFormat = resources.GetString("txt_l_生年.OutputFormat")
        Me.txt_l_生年.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: mid" &
            "dle"
        Me.txt_l_生年.Text = Nothing
        Me.txt_l_生年.Top = 6.503544!
        Me.txt_l_生年.Width = 0.25!
        '
        'txt_元号
        '
        Me.txt_元号.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_元号.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_元号.Height = 0.2287402!
        Me.txt_元号.Left = 3.775394!
        Me.txt_元号.Name = "txt_元号"
        Me.txt_元号.OutputFormat = resources.GetString("txt_元号.OutputFormat")
        Me.txt_元号.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: mid" &
            "dle"
        Me.txt_元号.Text = Nothing
        Me.txt_元号.Top = 6.503544!
        Me.txt_元号.Width = 0.7919292!
        '
        'txt_l_扶養家族数老人
        '
        Me.txt_l_扶養家族数老人.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_扶養家族数老人.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_扶養家族数老人.Height = 0.375!
        Me.txt_l_扶養家族数老人.Left = 2.565749!
        Me.txt_l_扶養家族数老人.Name = "txt_l_扶養家族数老人"
        Me.txt_l_扶養家族数老人.OutputFormat = resources.GetString("txt_l_扶養家族数老人.OutputFormat")
        Me.txt_l_扶養家族数老人.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: bo" &
            "ttom; ddo-char-set: 1"
        Me.txt_l_扶養家族数老人.Text = Nothing
        Me.txt_l_扶養家族数老人.Top = 1.83189!
        Me.txt_l_扶養家族数老人.Width = 0.276968!
        '
        'txt_r_障害者数特別
        '
        Me.txt_r_障害者数特別.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_障害者数特別.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_障害者数特別.Height = 0.375!
        Me.txt_r_障害者数特別.Left = 8.417715!
        Me.txt_r_障害者数特別.Name = "txt_r_障害者数特別"
        Me.txt_r_障害者数特別.OutputFormat = resources.GetString("txt_r_障害者数特別.OutputFormat")
        Me.txt_r_障害者数特別.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: bo" &
            "ttom; ddo-char-set: 128"
        Me.txt_r_障害者数特別.Text = Nothing
        Me.txt_r_障害者数特別.Top = 1.6875!
        Me.txt_r_障害者数特別.Width = 0.1875!
        '
        'txt_r_扶養家族数特定
        '
        Me.txt_r_扶養家族数特定.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_扶養家族数特定.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_扶養家族数特定.Height = 0.375!
        Me.txt_r_扶養家族数特定.Left = 7.042717!
        Me.txt_r_扶養家族数特定.Name = "txt_r_扶養家族数特定"
        Me.txt_r_扶養家族数特定.OutputFormat = resources.GetString("txt_r_扶養家族数特定.OutputFormat")
        Me.txt_r_扶養家族数特定.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: bo" &
            "ttom; ddo-char-set: 1"
        Me.txt_r_扶養家族数特定.Text = Nothing
        Me.txt_r_扶養家族数特定.Top = 1.6875!
        Me.txt_r_扶養家族数特定.Width = 0.1875!
        '
        'txt_r_扶養家族数その他
        '
        Me.txt_r_扶養家族数その他.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_扶養家族数その他.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_扶養家族数その他.Height = 0.375!
        Me.txt_r_扶養家族数その他.Left = 7.917715!
        Me.txt_r_扶養家族数その他.Name = "txt_r_扶養家族数その他"
        Me.txt_r_扶養家族数その他.OutputFormat = resources.GetString("txt_r_扶養家族数その他.OutputFormat")
        Me.txt_r_扶養家族数その他.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: bo" &
            "ttom; ddo-char-set: 1"
        Me.txt_r_扶養家族数その他.Text = Nothing
        Me.txt_r_扶養家族数その他.Top = 1.6875!
        Me.txt_r_扶養家族数その他.Width = 0.1875!
        '
        'txt_l_障害者数特別
        '
        Me.txt_l_障害者数特別.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_障害者数特別.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_障害者数特別.Height = 0.375!
        Me.txt_l_障害者数特別.Left = 4.263681!
        Me.txt_l_障害者数特別.Name = "txt_l_障害者数特別"
        Me.txt_l_障害者数特別.OutputFormat = resources.GetString("txt_l_障害者数特別.OutputFormat")
        Me.txt_l_障害者数特別.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: bo" &
            "ttom; ddo-char-set: 128"
        Me.txt_l_障害者数特別.Text = Nothing
        Me.txt_l_障害者数特別.Top = 1.833465!
        Me.txt_l_障害者数特別.Width = 0.30128!
        '
        'txt_r_障害者数その他
        '
        Me.txt_r_障害者数その他.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_障害者数その他.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_障害者数その他.Height = 0.375!
        Me.txt_r_障害者数その他.Left = 8.605215!
        Me.txt_r_障害者数その他.Name = "txt_r_障害者数その他"
        Me.txt_r_障害者数その他.OutputFormat = resources.GetString("txt_r_障害者数その他.OutputFormat")
        Me.txt_r_障害者数その他.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: bo" &
            "ttom; ddo-char-set: 128"
        Me.txt_r_障害者数その他.Text = Nothing
        Me.txt_r_障害者数その他.Top = 1.6875!
        Me.txt_r_障害者数その他.Width = 0.1875!
        '
        'lbl_r062
        '
        Me.lbl_r062.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r062.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r062.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r062.Height = 0.375!
        Me.lbl_r062.HyperLink = Nothing
        Me.lbl_r062.Left = 6.542717!
    End Sub

End Class
