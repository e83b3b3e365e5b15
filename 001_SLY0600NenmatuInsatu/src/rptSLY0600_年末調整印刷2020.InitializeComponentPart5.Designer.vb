Partial Public Class rptSLY0600_年末調整印刷2020
    Inherits GrapeCity.ActiveReports.SectionReport

    'メモ:  以下のプロシージャは ActiveReports デザイナで必要です。
    'ActiveReports デザイナを使用して変更できます。
    'コード エディタを使って変更しないでください。
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptSLY0600_年末調整印刷2020))
        '
        'lbl_r062
        '
        Me.lbl_r062.Name = "lbl_r062"
        Me.lbl_r062.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertica" &
    "l-align: middle; ddo-char-set: 1"
        Me.lbl_r062.Text = "配偶者特別控除の額"
        Me.lbl_r062.Top = 1.3125!
        Me.lbl_r062.Width = 0.5!
        '
        'Label
        '
        Me.Label.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label.Height = 0.2362205!
        Me.Label.HyperLink = Nothing
        Me.Label.Left = 0.9602364!
        Me.Label.Name = "Label"
        Me.Label.Style = "color: Black; font-family: ＭＳ 明朝; font-size: 6pt; text-align: center; text-just" &
    "ify: distribute-all-lines; vertical-align: middle; ddo-char-set: 1"
        Me.Label.Text = "配　偶　者(特別)"
        Me.Label.Top = 1.458957!
        Me.Label.Width = 0.9307086!
        '
        'Label13
        '
        Me.Label13.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Height = 0.25!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 1.890945!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 7pt; text-align: center; vertic" &
    "al-align: top; ddo-char-set: 1"
        Me.Label13.Text = "控 除 対 象 扶 養 親 族 の 数"
        Me.Label13.Top = 1.458957!
        Me.Label13.Width = 1.640552!
        '
        'Label6
        '
        Me.Label6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label6.Height = 0.3866138!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0.2299216!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5pt; text-align: right; vertical" &
    "-align: middle; ddo-char-set: 1"
        Me.Label6.Text = ""
        Me.Label6.Top = 6.109449!
        Me.Label6.Width = 0.25!
        '
        'lbl_r061
        '
        Me.lbl_r061.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r061.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r061.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r061.Height = 0.375!
        Me.lbl_r061.HyperLink = Nothing
        Me.lbl_r061.Left = 5.917717!
        Me.lbl_r061.Name = "lbl_r061"
        Me.lbl_r061.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 7pt; text-align: left; vertical-" &
    "align: middle; ddo-char-set: 1"
        Me.lbl_r061.Text = "控除対象配偶者の有無等"
        Me.lbl_r061.Top = 1.3125!
        Me.lbl_r061.Width = 0.625!
        '
        'lbl_r063
        '
        Me.lbl_r063.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r063.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r063.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r063.Height = 0.25!
        Me.lbl_r063.HyperLink = Nothing
        Me.lbl_r063.Left = 7.042717!
        Me.lbl_r063.Name = "lbl_r063"
        Me.lbl_r063.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 7pt; text-align: center; vertica" &
    "l-align: top; ddo-char-set: 1"
        Me.lbl_r063.Text = "控除対象扶養親族の数"
        Me.lbl_r063.Top = 1.3125!
        Me.lbl_r063.Width = 1.25!
        '
        'lbl_調整年度
        '
        Me.lbl_調整年度.Height = 0.1875!
        Me.lbl_調整年度.HyperLink = Nothing
        Me.lbl_調整年度.Left = 1.167717!
        Me.lbl_調整年度.Name = "lbl_調整年度"
        Me.lbl_調整年度.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 11.25pt; font-weight: bold; tex" &
    "t-align: right; vertical-align: middle; ddo-char-set: 128"
        Me.lbl_調整年度.Text = "平成１９年分"
        Me.lbl_調整年度.Top = 0.06250003!
        Me.lbl_調整年度.Width = 1.0625!
        '
        'txt_社員No
        '
        Me.txt_社員No.DataField = "社員No"
        Me.txt_社員No.Height = 0.3125!
        Me.txt_社員No.Left = 5.605217!
        Me.txt_社員No.Name = "txt_社員No"
        Me.txt_社員No.Style = "color: Blue; font-size: 18pt; text-align: center; vertical-align: middle; ddo-char" &
    "-set: 1"
        Me.txt_社員No.Text = "⑳"
        Me.txt_社員No.Top = 0.06250003!
        Me.txt_社員No.Visible = False
        Me.txt_社員No.Width = 0.3125!
        '
        'lbl_支給11
        '
        Me.lbl_支給11.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_支給11.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_支給11.Height = 0.1968503!
        Me.lbl_支給11.HyperLink = Nothing
        Me.lbl_支給11.Left = 3.775394!
        Me.lbl_支給11.Name = "lbl_支給11"
        Me.lbl_支給11.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vert" &
    "ical-align: middle; ddo-char-set: 1"
        Me.lbl_支給11.Text = "受　給　者　生　年　月　日"
        Me.lbl_支給11.Top = 6.109449!
        Me.lbl_支給11.Width = 1.54193!
        '
        'lbl_支給12
        '
        Me.lbl_支給12.Height = 0.3850393!
        Me.lbl_支給12.HyperLink = Nothing
        Me.lbl_支給12.Left = 0.2767719!
        Me.lbl_支給12.Name = "lbl_支給12"
        Me.lbl_支給12.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; text-align: right; vert" &
    "ical-align: middle; ddo-char-set: 128; ddo-font-vertical: true"
        Me.lbl_支給12.Text = "未成年者"
        Me.lbl_支給12.Top = 6.111024!
        Me.lbl_支給12.Width = 0.1271654!
        '
        'lbl_支給13
        '
        Me.lbl_支給13.Height = 0.125!
        Me.lbl_支給13.HyperLink = Nothing
        Me.lbl_支給13.Left = 1.890945!
        Me.lbl_支給13.Name = "lbl_支給13"
        Me.lbl_支給13.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 7pt; text-align: center; vertica" &
    "l-align: middle; ddo-char-set: 1"
        Me.lbl_支給13.Text = "( 配 偶 者 を 除 く 。 )"
        Me.lbl_支給13.Top = 1.593701!
        Me.lbl_支給13.Width = 1.587008!
        '
        'lbl_支給14
        '
        Me.lbl_支給14.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_支給14.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_支給14.Height = 0.125!
        Me.lbl_支給14.HyperLink = Nothing
        Me.lbl_支給14.Left = 1.890945!
        Me.lbl_支給14.Name = "lbl_支給14"
        Me.lbl_支給14.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 7pt; text-align: center; vertica" &
    "l-align: middle; ddo-char-set: 1"
        Me.lbl_支給14.Text = "特　定"
        Me.lbl_支給14.Top = 1.709055!
        Me.lbl_支給14.Width = 0.4875984!
        '
        'txt_r整理番号
        '
        Me.txt_r整理番号.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt_r整理番号.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r整理番号.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt_r整理番号.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r整理番号.DataField = "支給18"
        Me.txt_r整理番号.Height = 0.1875!
        Me.txt_r整理番号.Left = 9.105215!
        Me.txt_r整理番号.Name = "txt_r整理番号"
        Me.txt_r整理番号.OutputFormat = resources.GetString("txt_r整理番号.OutputFormat")
        Me.txt_r整理番号.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; vertical-align: middle;" &
    " ddo-char-set: 1"
        Me.txt_r整理番号.Text = "99"
        Me.txt_r整理番号.Top = 0.1875!
        Me.txt_r整理番号.Width = 0.9375!
        '
        'lbl_支給18
        '
        Me.lbl_支給18.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_支給18.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_支給18.Height = 0.1968505!
        Me.lbl_支給18.HyperLink = Nothing
        Me.lbl_支給18.Left = 2.854922!
        Me.lbl_支給18.Name = "lbl_支給18"
        Me.lbl_支給18.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertica" &
    "l-align: middle; ddo-char-set: 128"
        Me.lbl_支給18.Text = "地震保険料の控除額"
        Me.lbl_支給18.Top = 2.209055!
        Me.lbl_支給18.Width = 1.241142!
        '
        'lbl_支給19
        '
        Me.lbl_支給19.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_支給19.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_支給19.Height = 0.1968505!
        Me.lbl_支給19.HyperLink = Nothing
        Me.lbl_支給19.Left = 4.096064!
        Me.lbl_支給19.Name = "lbl_支給19"
        Me.lbl_支給19.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertica" &
    "l-align: middle; ddo-char-set: 128"
        Me.lbl_支給19.Text = "住宅借入金等特別控除の額"
        Me.lbl_支給19.Top = 2.209055!
        Me.lbl_支給19.Width = 1.221259!
        '
        'txt_r種別
        '
        Me.txt_r種別.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt_r種別.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r種別.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt_r種別.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r種別.DataField = "健康保険"
        Me.txt_r種別.Height = 0.1875!
        Me.txt_r種別.Left = 8.355215!
        Me.txt_r種別.Name = "txt_r種別"
        Me.txt_r種別.OutputFormat = resources.GetString("txt_r種別.OutputFormat")
        Me.txt_r種別.Style = "font-size: 10pt; text-align: center; vertical-align: middle"
        Me.txt_r種別.Text = Nothing
        Me.txt_r種別.Top = 0.1875!
        Me.txt_r種別.Width = 0.75!
        '
        'lbl_控除12
        '
        Me.lbl_控除12.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_控除12.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_控除12.Height = 0.1875!
        Me.lbl_控除12.HyperLink = Nothing
        Me.lbl_控除12.Left = 2.650394!
        Me.lbl_控除12.Name = "lbl_控除12"
        Me.lbl_控除12.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; text-align: center; ver" &
    "tical-align: middle; ddo-char-set: 128"
        Me.lbl_控除12.Text = "就職"
        Me.lbl_控除12.Top = 6.308563!
        Me.lbl_控除12.Width = 0.1875!
        '
        'lbl_控除13
        '
        Me.lbl_控除13.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_控除13.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_控除13.Height = 0.1875!
        Me.lbl_控除13.HyperLink = Nothing
        Me.lbl_控除13.Left = 2.837894!
        Me.lbl_控除13.Name = "lbl_控除13"
        Me.lbl_控除13.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; text-align: right; vert" &
    "ical-align: middle; ddo-char-set: 128"
        Me.lbl_控除13.Text = "退職"
        Me.lbl_控除13.Top = 6.308563!
        Me.lbl_控除13.Width = 0.1875!
        '
        'txt_r予備01
        '
        Me.txt_r予備01.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt_r予備01.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r予備01.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt_r予備01.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r予備01.DataField = "控除17"
        Me.txt_r予備01.Height = 0.1875!
        Me.txt_r予備01.Left = 10.04272!
        Me.txt_r予備01.Name = "txt_r予備01"
        Me.txt_r予備01.OutputFormat = resources.GetString("txt_r予備01.OutputFormat")
        Me.txt_r予備01.Style = "font-size: 10pt; text-align: center; vertical-align: middle"
        Me.txt_r予備01.Text = Nothing
        Me.txt_r予備01.Top = 0.1875!
        Me.txt_r予備01.Width = 0.8125!
        '
        'lbl_控除2
        '
        Me.lbl_控除2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_控除2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_控除2.Height = 0.1968503!
        Me.lbl_控除2.HyperLink = Nothing
        Me.lbl_控除2.Left = 2.650394!
        Me.lbl_控除2.Name = "lbl_控除2"
        Me.lbl_控除2.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vert" &
    "ical-align: middle; ddo-char-set: 1"
        Me.lbl_控除2.Text = "中途就・退職"
        Me.lbl_控除2.Top = 6.109449!
        Me.lbl_控除2.Width = 1.125!
        '
        'lbl_控除6
        '
        Me.lbl_控除6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_控除6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_控除6.Height = 0.25!
        Me.lbl_控除6.HyperLink = Nothing
        Me.lbl_控除6.Left = 3.962402!
        Me.lbl_控除6.Name = "lbl_控除6"
        Me.lbl_控除6.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertica" &
    "l-align: top; ddo-char-set: 128"
        Me.lbl_控除6.Text = "障 害 者 の 数"
        Me.lbl_控除6.Top = 1.458662!
        Me.lbl_控除6.Width = 0.903937!
        '
        'lbl_控除7
        '
        Me.lbl_控除7.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_控除7.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_控除7.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_控除7.Height = 0.1968505!
        Me.lbl_控除7.HyperLink = Nothing
        Me.lbl_控除7.Left = 0.2301183!
        Me.lbl_控除7.Name = "lbl_控除7"
        Me.lbl_控除7.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertica" &
    "l-align: middle; ddo-char-set: 128"
        Me.lbl_控除7.Text = "社会保険料等の金額"
        Me.lbl_控除7.Top = 2.209055!
        Me.lbl_控除7.Width = 1.312402!
        '
        'lbl_控除8
        '
        Me.lbl_控除8.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_控除8.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_控除8.Height = 0.1968505!
        Me.lbl_控除8.HyperLink = Nothing
        Me.lbl_控除8.Left = 1.54252!
        Me.lbl_控除8.Name = "lbl_控除8"
        Me.lbl_控除8.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertica" &
    "l-align: middle; ddo-char-set: 128"
        Me.lbl_控除8.Text = "生命保険料の控除額"
        Me.lbl_控除8.Top = 2.209055!
        Me.lbl_控除8.Width = 1.312402!
        '
        'lbl_r004
        '
        Me.lbl_r004.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r004.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r004.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r004.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r004.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r004.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r004.Height = 0.125!
        Me.lbl_r004.HyperLink = Nothing
        Me.lbl_r004.Left = 10.04272!
        Me.lbl_r004.Name = "lbl_r004"
        Me.lbl_r004.Style = "color: Blue; font-size: 8.25pt; text-align: center; vertical-align: middle; ddo-ch" &
    "ar-set: 128"
        Me.lbl_r004.Text = ""
        Me.lbl_r004.Top = 0.06250003!
        Me.lbl_r004.Width = 0.8125!
        '
        'txt_l_住宅借入金等特別控除額
        '
        Me.txt_l_住宅借入金等特別控除額.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_住宅借入金等特別控除額.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_住宅借入金等特別控除額.Height = 0.2318897!
        Me.txt_l_住宅借入金等特別控除額.Left = 4.096064!
        Me.txt_l_住宅借入金等特別控除額.Name = "txt_l_住宅借入金等特別控除額"
        Me.txt_l_住宅借入金等特別控除額.OutputFormat = resources.GetString("txt_l_住宅借入金等特別控除額.OutputFormat")
        Me.txt_l_住宅借入金等特別控除額.Style = "font-family: ＭＳ 明朝; font-size: 8.25pt; text-align: right; vertical-align: botto" &
    "m"
        Me.txt_l_住宅借入金等特別控除額.Text = Nothing
        Me.txt_l_住宅借入金等特別控除額.Top = 2.405906!
        Me.txt_l_住宅借入金等特別控除額.Width = 1.221259!
        '
        'TextBox19
        '
        Me.TextBox19.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox19.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox19.DataField = "支給4"
        Me.TextBox19.Height = 0.4417325!
        Me.TextBox19.Left = 5.600788!
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.OutputFormat = resources.GetString("TextBox19.OutputFormat")
        Me.TextBox19.Style = "font-family: ＭＳ Ｐ明朝; font-size: 5pt; text-align: center; vertical-align: middle" &
    "; ddo-char-set: 1"
        Me.TextBox19.Text = "配偶者の合計所得"
        Me.TextBox19.Top = 3.937008!
        Me.TextBox19.Width = 0.449606!
        '
        'txt_l_乙欄
        '
        Me.txt_l_乙欄.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_乙欄.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_乙欄.DataField = "乙欄"
        Me.txt_l_乙欄.Height = 0.2287402!
        Me.txt_l_乙欄.Left = 1.120079!
        Me.txt_l_乙欄.Name = "txt_l_乙欄"
        Me.txt_l_乙欄.OutputFormat = resources.GetString("txt_l_乙欄.OutputFormat")
        Me.txt_l_乙欄.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: mid" &
    "dle"
        Me.txt_l_乙欄.Text = Nothing
        Me.txt_l_乙欄.Top = 6.503544!
        Me.txt_l_乙欄.Width = 0.25!
        '
        'txt_l_地震保険料控除額
        '
        Me.txt_l_地震保険料控除額.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_地震保険料控除額.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_地震保険料控除額.DataField = "地震保険料控除"
        Me.txt_l_地震保険料控除額.Height = 0.2318897!
        Me.txt_l_地震保険料控除額.Left = 2.854922!
        Me.txt_l_地震保険料控除額.Name = "txt_l_地震保険料控除額"
        Me.txt_l_地震保険料控除額.OutputFormat = resources.GetString("txt_l_地震保険料控除額.OutputFormat")
        Me.txt_l_地震保険料控除額.Style = "font-family: ＭＳ 明朝; font-size: 8.25pt; text-align: right; vertical-align: botto" &
    "m"
        Me.txt_l_地震保険料控除額.Text = Nothing
        Me.txt_l_地震保険料控除額.Top = 2.405906!
        Me.txt_l_地震保険料控除額.Width = 1.241142!
        '
        'lbl_r001
        '
        Me.lbl_r001.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r001.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r001.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r001.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r001.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r001.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r001.Height = 0.125!
        Me.lbl_r001.HyperLink = Nothing
        Me.lbl_r001.Left = 5.917717!
        Me.lbl_r001.Name = "lbl_r001"
        Me.lbl_r001.Style = "color: Black; font-size: 9pt; text-align: center; vertical-align: middle; ddo-char" &
    "-set: 1"
        Me.lbl_r001.Text = ""
        Me.lbl_r001.Top = 0.06250003!
        Me.lbl_r001.Width = 2.427084!
        '
        'lbl_r002
        '
        Me.lbl_r002.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r002.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r002.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r002.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r002.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r002.Height = 0.125!
        Me.lbl_r002.HyperLink = Nothing
        Me.lbl_r002.Left = 8.355215!
        Me.lbl_r002.Name = "lbl_r002"
        Me.lbl_r002.Style = "color: Blue; font-family: ＭＳ 明朝; font-size: 6pt; text-align: center; vertical-a" &
    "lign: middle; ddo-char-set: 128"
        Me.lbl_r002.Text = "種　　　別"
        Me.lbl_r002.Top = 0.06250003!
        Me.lbl_r002.Width = 0.75!
        '
        'txt_l_生命保険料控除額
        '
        Me.txt_l_生命保険料控除額.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_生命保険料控除額.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_生命保険料控除額.DataField = "生命保険料控除"
        Me.txt_l_生命保険料控除額.Height = 0.2318897!
        Me.txt_l_生命保険料控除額.Left = 1.54252!
        Me.txt_l_生命保険料控除額.Name = "txt_l_生命保険料控除額"
        Me.txt_l_生命保険料控除額.OutputFormat = resources.GetString("txt_l_生命保険料控除額.OutputFormat")
        Me.txt_l_生命保険料控除額.Style = "font-family: ＭＳ 明朝; font-size: 8.25pt; text-align: right; vertical-align: botto" &
    "m"
        Me.txt_l_生命保険料控除額.Text = Nothing
        Me.txt_l_生命保険料控除額.Top = 2.405906!
        Me.txt_l_生命保険料控除額.Width = 1.312402!
        '
        'lbl_r003
        '
        Me.lbl_r003.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r003.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r003.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r003.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r003.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r003.Height = 0.125!
        Me.lbl_r003.HyperLink = Nothing
        Me.lbl_r003.Left = 9.105215!
        Me.lbl_r003.Name = "lbl_r003"
        Me.lbl_r003.Style = "color: Blue; font-family: ＭＳ 明朝; font-size: 6pt; text-align: center; vertical-a" &
    "lign: middle; ddo-char-set: 128"
        Me.lbl_r003.Text = "整理番号"
        Me.lbl_r003.Top = 0.06250003!
        Me.lbl_r003.Width = 0.9375!
        '
        'txt_l_社会保険料等金額
        '
        Me.txt_l_社会保険料等金額.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_社会保険料等金額.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_社会保険料等金額.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_社会保険料等金額.DataField = "社会保険料等金額"
        Me.txt_l_社会保険料等金額.Height = 0.2318897!
        Me.txt_l_社会保険料等金額.Left = 0.2301183!
        Me.txt_l_社会保険料等金額.Name = "txt_l_社会保険料等金額"
        Me.txt_l_社会保険料等金額.OutputFormat = resources.GetString("txt_l_社会保険料等金額.OutputFormat")
        Me.txt_l_社会保険料等金額.Style = "font-family: ＭＳ 明朝; font-size: 8.25pt; text-align: right; vertical-align: botto" &
    "m"
        Me.txt_l_社会保険料等金額.Text = Nothing
        Me.txt_l_社会保険料等金額.Top = 2.405906!
        Me.txt_l_社会保険料等金額.Width = 1.312402!
        '
        'txt_未成年者
        '
        Me.txt_未成年者.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_未成年者.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_未成年者.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_未成年者.Height = 0.2287402!
        Me.txt_未成年者.Left = 0.2299216!
        Me.txt_未成年者.Name = "txt_未成年者"
        Me.txt_未成年者.OutputFormat = resources.GetString("txt_未成年者.OutputFormat")
        Me.txt_未成年者.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: mid" &
    "dle"
        Me.txt_未成年者.Text = Nothing
        Me.txt_未成年者.Top = 6.503544!
        Me.txt_未成年者.Width = 0.25!
        '
        'txt_配偶者特別控除額
        '
        Me.txt_配偶者特別控除額.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_配偶者特別控除額.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_配偶者特別控除額.DataField = "配偶者特別控除"
        Me.txt_配偶者特別控除額.Height = 0.375!
        Me.txt_配偶者特別控除額.Left = 0.9602364!
        Me.txt_配偶者特別控除額.Name = "txt_配偶者特別控除額"
        Me.txt_配偶者特別控除額.OutputFormat = resources.GetString("txt_配偶者特別控除額.OutputFormat")
        Me.txt_配偶者特別控除額.Style = "font-family: ＭＳ 明朝; font-size: 6.75pt; text-align: center; vertical-align: bott" &
    "om"
        Me.txt_配偶者特別控除額.Text = Nothing
        Me.txt_配偶者特別控除額.Top = 1.833957!
        Me.txt_配偶者特別控除額.Width = 0.9307087!
        '
        'Label12
        '
        Me.Label12.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Height = 0.1978345!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 2.127954!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertica" &
    "l-align: middle; ddo-char-set: 128"
        Me.Label12.Text = "給与所得控除後の金額" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "( 調 整 控 除 後 )"
        Me.Label12.Top = 1.021654!
        Me.Label12.Width = 1.054725!
        '
        'Label9
        '
        Me.Label9.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Height = 0.1978345!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 1.073229!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 7pt; text-align: center; vertica" &
    "l-align: middle; ddo-char-set: 1"
        Me.Label9.Text = "支 払 金 額"
        Me.Label9.Top = 1.021457!
        Me.Label9.Width = 1.054725!
        '
        'Label10
        '
        Me.Label10.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Height = 0.1978345!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 0.2301186!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 7pt; text-align: center; vertica" &
    "l-align: middle; ddo-char-set: 1"
        Me.Label10.Text = "種　　別"
        Me.Label10.Top = 1.021457!
        Me.Label10.Width = 0.8431101!
        '
        'txt_l_扶養家族数老人_同居
        '
        Me.txt_l_扶養家族数老人_同居.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_扶養家族数老人_同居.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_扶養家族数老人_同居.Height = 0.375!
        Me.txt_l_扶養家族数老人_同居.Left = 2.372442!
        Me.txt_l_扶養家族数老人_同居.Name = "txt_l_扶養家族数老人_同居"
        Me.txt_l_扶養家族数老人_同居.OutputFormat = resources.GetString("txt_l_扶養家族数老人_同居.OutputFormat")
        Me.txt_l_扶養家族数老人_同居.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: bott" &
    "om; ddo-char-set: 1"
        Me.txt_l_扶養家族数老人_同居.Text = Nothing
        Me.txt_l_扶養家族数老人_同居.Top = 1.83189!
        Me.txt_l_扶養家族数老人_同居.Width = 0.1875!
        '
        'Label26
        '
        Me.Label26.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label26.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label26.Height = 0.1574802!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 0.7417327!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "color: Black; font-size: 3.75pt; text-align: center; vertical-align: middle; ddo-" &
    "char-set: 128"
        Me.Label26.Text = "老人"
        Me.Label26.Top = 1.692914!
        Me.Label26.Width = 0.2133858!
        '
        'Label27
        '
        Me.Label27.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label27.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label27.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label27.Height = 0.1875!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 0.2301183!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "color: Black; font-family: ＭＳ 明朝; font-size: 5pt; text-align: center; vertical-" &
    "align: bottom; ddo-char-set: 1"
        Me.Label27.Text = "有"
        Me.Label27.Top = 1.833957!
        Me.Label27.Width = 0.2498033!
        '
        'Label28
        '
        Me.Label28.Height = 0.1875!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 1.765945!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; vertical-align: top; ddo-ch" &
    "ar-set: 1"
        Me.Label28.Text = "円"
        Me.Label28.Top = 1.850394!
        Me.Label28.Width = 0.125!
        '
        'lbl_r013
        '
        Me.lbl_r013.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r013.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r013.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r013.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r013.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r013.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r013.Height = 0.1875!
        Me.lbl_r013.HyperLink = Nothing
        Me.lbl_r013.Left = 6.2823!
        Me.lbl_r013.Name = "lbl_r013"
        Me.lbl_r013.Style = "color: Blue; font-size: 8.25pt; text-align: center; vertical-align: middle; ddo-ch" &
    "ar-set: 128"
        Me.lbl_r013.Text = ""
        Me.lbl_r013.Top = 0.1875!
        Me.lbl_r013.Width = 0.1875!
        '
        'lbl_r014
        '
        Me.lbl_r014.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r014.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r014.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r014.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r014.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r014.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r014.Height = 0.1875!
        Me.lbl_r014.HyperLink = Nothing
        Me.lbl_r014.Left = 6.4698!
        Me.lbl_r014.Name = "lbl_r014"
        Me.lbl_r014.Style = "color: Blue; font-size: 8.25pt; text-align: center; vertical-align: middle; ddo-ch" &
    "ar-set: 128"
        Me.lbl_r014.Text = ""
        Me.lbl_r014.Top = 0.1875!
        Me.lbl_r014.Width = 0.1875!
        '
        'lbl_r015
        '
        Me.lbl_r015.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r015.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r015.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r015.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r015.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r015.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r015.Height = 0.1875!
        Me.lbl_r015.HyperLink = Nothing
        Me.lbl_r015.Left = 6.6573!
        Me.lbl_r015.Name = "lbl_r015"
        Me.lbl_r015.Style = "color: Blue; font-size: 8.25pt; text-align: center; vertical-align: middle; ddo-ch" &
    "ar-set: 128"
        Me.lbl_r015.Text = ""
        Me.lbl_r015.Top = 0.1875!
        Me.lbl_r015.Width = 0.1875!
        '
        'lbl_r016
        '
        Me.lbl_r016.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r016.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r016.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r016.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r016.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r016.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r016.Height = 0.1875!
        Me.lbl_r016.HyperLink = Nothing
        Me.lbl_r016.Left = 6.844799!
        Me.lbl_r016.Name = "lbl_r016"
        Me.lbl_r016.Style = "color: Blue; font-size: 8.25pt; text-align: center; vertical-align: middle; ddo-ch" &
    "ar-set: 128"
        Me.lbl_r016.Text = ""
        Me.lbl_r016.Top = 0.1875!
        Me.lbl_r016.Width = 0.1875!
        '
        'lbl_r017
        '
        Me.lbl_r017.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r017.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r017.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r017.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r017.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r017.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r017.Height = 0.1875!
        Me.lbl_r017.HyperLink = Nothing
        Me.lbl_r017.Left = 7.0323!
        Me.lbl_r017.Name = "lbl_r017"
        Me.lbl_r017.Style = "color: Blue; font-size: 8.25pt; text-align: center; vertical-align: middle; ddo-ch" &
    "ar-set: 128"
        Me.lbl_r017.Text = ""
        Me.lbl_r017.Top = 0.1875!
        Me.lbl_r017.Width = 0.1875!
        '
        'lbl_r018
        '
        Me.lbl_r018.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r018.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r018.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r018.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r018.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r018.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r018.Height = 0.1875!
        Me.lbl_r018.HyperLink = Nothing
        Me.lbl_r018.Left = 7.219799!
        Me.lbl_r018.Name = "lbl_r018"
        Me.lbl_r018.Style = "color: Blue; font-size: 8.25pt; text-align: center; vertical-align: middle; ddo-ch" &
    "ar-set: 128"
        Me.lbl_r018.Text = ""
        Me.lbl_r018.Top = 0.1875!
        Me.lbl_r018.Width = 0.1875!
        '
        'lbl_r019
        '
        Me.lbl_r019.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r019.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r019.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r019.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r019.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_r019.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r019.Height = 0.1875!
        Me.lbl_r019.HyperLink = Nothing
        Me.lbl_r019.Left = 7.407299!
        Me.lbl_r019.Name = "lbl_r019"

    End Sub

End Class
