Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports System.Drawing.Printing

''' <summary>
''' rptSLY0600_年末調整印刷(年末調整資料の印刷)のパート部分(partial class)
''' </summary>
Partial Public Class rptSLY0600_年末調整印刷2016
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' ActiveReportsの初期化メソッド(パート6)
    ''' </summary>
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptSLY0600_年末調整印刷2016))

        Me.Label54.Text = "その他"
        Me.Label54.Top = 1.708957!
        Me.Label54.Width = 0.4889767!
        Me.Label55.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label55.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label55.Height = 0.125!
        Me.Label55.HyperLink = Nothing
        Me.Label55.Left = 3.957481!
        Me.Label55.Name = "Label55"
        Me.Label55.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 7pt; text-align: center; vert" & _
            "ical-align: middle; ddo-char-set: 1"
        Me.Label55.Text = "特  別"
        Me.Label55.Top = 1.708465!
        Me.Label55.Width = 0.6098428!
        Me.Label56.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label56.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label56.Height = 0.1409448!
        Me.Label56.HyperLink = Nothing
        Me.Label56.Left = 4.564961!
        Me.Label56.Name = "Label56"
        Me.Label56.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 3.75pt; text-align: center; vert" & _
            "ical-align: middle; ddo-char-set: 128"
        Me.Label56.Text = "その他"
        Me.Label56.Top = 1.692717!
        Me.Label56.Width = 0.30128!
        Me.Label57.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label57.Height = 0.1875!
        Me.Label57.HyperLink = Nothing
        Me.Label57.Left = 0.4826776!
        Me.Label57.Name = "Label57"
        Me.Label57.Style = "color: Black; font-family: ＭＳ 明朝; font-size: 5.25pt; text-align: center; vert" & _
            "ical-align: bottom; ddo-char-set: 1"
        Me.Label57.Text = "従 有 "
        Me.Label57.Top = 1.833957!
        Me.Label57.Width = 0.2503938!
        Me.Label58.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label58.Height = 0.1875!
        Me.Label58.HyperLink = Nothing
        Me.Label58.Left = 0.4799216!
        Me.Label58.Name = "Label58"
        Me.Label58.Style = "color: Black; font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vert" & _
            "ical-align: middle; ddo-char-set: 128"
        Me.Label58.Text = ""
        Me.Label58.Top = 2.021654!
        Me.Label58.Width = 0.250197!
        Me.Label61.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label61.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label61.Height = 0.375!
        Me.Label61.HyperLink = Nothing
        Me.Label61.Left = 2.167717!
        Me.Label61.Name = "Label61"
        Me.Label61.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; text-align: right; vert" & _
            "ical-align: top; ddo-char-set: 128"
        Me.Label61.Text = ""
        Me.Label61.Top = 1.83189!
        Me.Label61.Width = 0.2106302!
        Me.Label62.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label62.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label62.Height = 0.375!
        Me.Label62.HyperLink = Nothing
        Me.Label62.Left = 2.84252!
        Me.Label62.Name = "Label62"
        Me.Label62.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; text-align: right; vert" & _
            "ical-align: top; ddo-char-set: 128"
        Me.Label62.Text = ""
        Me.Label62.Top = 1.83189!
        Me.Label62.Width = 0.1875!
        Me.Label64.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label64.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label64.Height = 0.375!
        Me.Label64.HyperLink = Nothing
        Me.Label64.Left = 3.326674!
        Me.Label64.Name = "Label64"
        Me.Label64.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; text-align: right; vert" & _
            "ical-align: top; ddo-char-set: 128"
        Me.Label64.Text = ""
        Me.Label64.Top = 1.833957!
        Me.Label64.Width = 0.2048228!
        Me.Label66.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label66.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label66.Height = 0.3866138!
        Me.Label66.HyperLink = Nothing
        Me.Label66.Left = 1.120079!
        Me.Label66.Name = "Label66"
        Me.Label66.Style = "color: Black; font-size: 6pt; text-align: center; vertical-align: middle; ddo-cha" & _
            "r-set: 1"
        Me.Label66.Text = ""
        Me.Label66.Top = 6.109449!
        Me.Label66.Width = 0.25!
        Me.Label67.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label67.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label67.Height = 0.2616138!
        Me.Label67.HyperLink = Nothing
        Me.Label67.Left = 1.370079!
        Me.Label67.Name = "Label67"
        Me.Label67.Style = "color: Black; font-family: ＭＳ ゴシック; font-size: 5.5pt; text-align: center; ve" & _
            "rtical-align: middle; ddo-char-set: 1"
        Me.Label67.Text = ""
        Me.Label67.Top = 6.234449!
        Me.Label67.Width = 0.2133859!
        Me.Label68.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label68.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label68.Height = 0.2616138!
        Me.Label68.HyperLink = Nothing
        Me.Label68.Left = 1.796851!
        Me.Label68.Name = "Label68"
        Me.Label68.Style = "color: Black; font-size: 6pt; text-align: center; vertical-align: middle; ddo-cha" & _
            "r-set: 1"
        Me.Label68.Text = ""
        Me.Label68.Top = 6.234449!
        Me.Label68.Width = 0.2133859!
        Me.Label69.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label69.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label69.Height = 0.2616138!
        Me.Label69.HyperLink = Nothing
        Me.Label69.Left = 2.010237!
        Me.Label69.Name = "Label69"
        Me.Label69.Style = "color: Black; font-size: 6pt; text-align: center; vertical-align: middle; ddo-cha" & _
            "r-set: 1"
        Me.Label69.Text = ""
        Me.Label69.Top = 6.234449!
        Me.Label69.Width = 0.2133859!
        Me.Label70.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label70.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label70.Height = 0.2616138!
        Me.Label70.HyperLink = Nothing
        Me.Label70.Left = 1.583465!
        Me.Label70.Name = "Label70"
        Me.Label70.Style = "color: Black; font-size: 6pt; text-align: center; vertical-align: middle; ddo-cha" & _
            "r-set: 1"
        Me.Label70.Text = ""
        Me.Label70.Top = 6.234646!
        Me.Label70.Width = 0.2133859!
        Me.Label71.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label71.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label71.Height = 0.3866143!
        Me.Label71.HyperLink = Nothing
        Me.Label71.Left = 2.223623!
        Me.Label71.Name = "Label71"
        Me.Label71.Style = "color: Black; font-size: 6pt; text-align: center; vertical-align: middle; ddo-cha" & _
            "r-set: 1"
        Me.Label71.Text = ""
        Me.Label71.Top = 6.109449!
        Me.Label71.Width = 0.2133859!
        Me.Label72.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label72.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label72.Height = 0.3866143!
        Me.Label72.HyperLink = Nothing
        Me.Label72.Left = 2.437008!
        Me.Label72.Name = "Label72"
        Me.Label72.Style = "color: Black; font-size: 6pt; text-align: center; vertical-align: middle; ddo-cha" & _
            "r-set: 1"
        Me.Label72.Text = ""
        Me.Label72.Top = 6.109449!
        Me.Label72.Width = 0.2133859!
        Me.Label73.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label73.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label73.Height = 0.3866138!
        Me.Label73.HyperLink = Nothing
        Me.Label73.Left = 0.6933075!
        Me.Label73.Name = "Label73"
        Me.Label73.Style = "color: Black; font-size: 6pt; text-align: center; vertical-align: middle; ddo-cha" & _
            "r-set: 1"
        Me.Label73.Text = ""
        Me.Label73.Top = 6.109449!
        Me.Label73.Width = 0.2133859!
        Me.Label74.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label74.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label74.Height = 0.3866138!
        Me.Label74.HyperLink = Nothing
        Me.Label74.Left = 0.9066933!
        Me.Label74.Name = "Label74"
        Me.Label74.Style = "color: Black; font-size: 6pt; text-align: center; vertical-align: middle; ddo-cha" & _
            "r-set: 1"
        Me.Label74.Text = ""
        Me.Label74.Top = 6.109449!
        Me.Label74.Width = 0.2133859!
        Me.Label75.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label75.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label75.Height = 0.3866138!
        Me.Label75.HyperLink = Nothing
        Me.Label75.Left = 0.4799216!
        Me.Label75.Name = "Label75"
        Me.Label75.Style = "color: Black; font-size: 6pt; text-align: center; vertical-align: middle; ddo-cha" & _
            "r-set: 1"
        Me.Label75.Text = ""
        Me.Label75.Top = 6.109449!
        Me.Label75.Width = 0.2133859!
        Me.txt_l_本人障害者特別.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_本人障害者特別.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_本人障害者特別.DataField = "障害者特別"
        Me.txt_l_本人障害者特別.Height = 0.2287402!
        Me.txt_l_本人障害者特別.Left = 1.370079!
        Me.txt_l_本人障害者特別.Name = "txt_l_本人障害者特別"
        Me.txt_l_本人障害者特別.OutputFormat = resources.GetString("txt_l_本人障害者特別.OutputFormat")
        Me.txt_l_本人障害者特別.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: mid" & _
            "dle"
        Me.txt_l_本人障害者特別.Text = Nothing
        Me.txt_l_本人障害者特別.Top = 6.503544!
        Me.txt_l_本人障害者特別.Width = 0.2133859!
        Me.txt_l_本人障害者その他.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_本人障害者その他.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_本人障害者その他.DataField = "障害者一般"
        Me.txt_l_本人障害者その他.Height = 0.2287402!
        Me.txt_l_本人障害者その他.Left = 1.583465!
        Me.txt_l_本人障害者その他.Name = "txt_l_本人障害者その他"
        Me.txt_l_本人障害者その他.OutputFormat = resources.GetString("txt_l_本人障害者その他.OutputFormat")
        Me.txt_l_本人障害者その他.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: mid" & _
            "dle"
        Me.txt_l_本人障害者その他.Text = Nothing
        Me.txt_l_本人障害者その他.Top = 6.503544!
        Me.txt_l_本人障害者その他.Width = 0.2133859!
        Me.txt_l_寡婦一般.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_寡婦一般.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_寡婦一般.DataField = "寡婦"
        Me.txt_l_寡婦一般.Height = 0.2287402!
        Me.txt_l_寡婦一般.Left = 1.796851!
        Me.txt_l_寡婦一般.Name = "txt_l_寡婦一般"
        Me.txt_l_寡婦一般.OutputFormat = resources.GetString("txt_l_寡婦一般.OutputFormat")
        Me.txt_l_寡婦一般.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: mid" & _
            "dle"
        Me.txt_l_寡婦一般.Text = Nothing
        Me.txt_l_寡婦一般.Top = 6.503544!
        Me.txt_l_寡婦一般.Width = 0.2133859!
        Me.txt_l_寡婦特別.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_寡婦特別.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_寡婦特別.DataField = "寡婦特別"
        Me.txt_l_寡婦特別.Height = 0.2287402!
        Me.txt_l_寡婦特別.Left = 2.010237!
        Me.txt_l_寡婦特別.Name = "txt_l_寡婦特別"
        Me.txt_l_寡婦特別.OutputFormat = resources.GetString("txt_l_寡婦特別.OutputFormat")
        Me.txt_l_寡婦特別.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: mid" & _
            "dle"
        Me.txt_l_寡婦特別.Text = Nothing
        Me.txt_l_寡婦特別.Top = 6.503544!
        Me.txt_l_寡婦特別.Width = 0.2133859!
        Me.txt_l_寡夫.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_寡夫.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_寡夫.DataField = "寡夫"
        Me.txt_l_寡夫.Height = 0.2287402!
        Me.txt_l_寡夫.Left = 2.223623!
        Me.txt_l_寡夫.Name = "txt_l_寡夫"
        Me.txt_l_寡夫.OutputFormat = resources.GetString("txt_l_寡夫.OutputFormat")
        Me.txt_l_寡夫.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: mid" & _
            "dle"
        Me.txt_l_寡夫.Text = Nothing
        Me.txt_l_寡夫.Top = 6.503544!
        Me.txt_l_寡夫.Width = 0.2133859!
        Me.txt_l_勤労学生.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_勤労学生.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_勤労学生.DataField = "勤労学生"
        Me.txt_l_勤労学生.Height = 0.2287402!
        Me.txt_l_勤労学生.Left = 2.437008!
        Me.txt_l_勤労学生.Name = "txt_l_勤労学生"
        Me.txt_l_勤労学生.OutputFormat = resources.GetString("txt_l_勤労学生.OutputFormat")
        Me.txt_l_勤労学生.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: mid" & _
            "dle"
        Me.txt_l_勤労学生.Text = Nothing
        Me.txt_l_勤労学生.Top = 6.503544!
        Me.txt_l_勤労学生.Width = 0.2133859!
        Me.TextBox65.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox65.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox65.DataField = "支給2"
        Me.TextBox65.Height = 0.2287402!
        Me.TextBox65.Left = 0.6933075!
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.OutputFormat = resources.GetString("TextBox65.OutputFormat")
        Me.TextBox65.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: mid" & _
            "dle"
        Me.TextBox65.Text = Nothing
        Me.TextBox65.Top = 6.503544!
        Me.TextBox65.Width = 0.2133859!
        Me.TextBox66.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox66.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox66.DataField = "支給2"
        Me.TextBox66.Height = 0.2287402!
        Me.TextBox66.Left = 0.9066933!
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.OutputFormat = resources.GetString("TextBox66.OutputFormat")
        Me.TextBox66.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: mid" & _
            "dle"
        Me.TextBox66.Text = Nothing
        Me.TextBox66.Top = 6.503544!
        Me.TextBox66.Width = 0.2133859!
        Me.TextBox67.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox67.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox67.DataField = "支給2"
        Me.TextBox67.Height = 0.2287402!
        Me.TextBox67.Left = 0.4799216!
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.OutputFormat = resources.GetString("TextBox67.OutputFormat")
        Me.TextBox67.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: mid" & _
            "dle"
        Me.TextBox67.Text = Nothing
        Me.TextBox67.Top = 6.503544!
        Me.TextBox67.Width = 0.2133859!
        Me.txt_l_中途就退職_就職.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_中途就退職_就職.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_中途就退職_就職.Height = 0.2287402!
        Me.txt_l_中途就退職_就職.Left = 2.650394!
        Me.txt_l_中途就退職_就職.Name = "txt_l_中途就退職_就職"
        Me.txt_l_中途就退職_就職.OutputFormat = resources.GetString("txt_l_中途就退職_就職.OutputFormat")
        Me.txt_l_中途就退職_就職.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: mid" & _
            "dle; ddo-char-set: 128"
        Me.txt_l_中途就退職_就職.Text = Nothing
        Me.txt_l_中途就退職_就職.Top = 6.503544!
        Me.txt_l_中途就退職_就職.Width = 0.1875!
        Me.txt_l_中途就退職_年.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_中途就退職_年.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_中途就退職_年.Height = 0.2287402!
        Me.txt_l_中途就退職_年.Left = 3.025394!
        Me.txt_l_中途就退職_年.Name = "txt_l_中途就退職_年"
        Me.txt_l_中途就退職_年.OutputFormat = resources.GetString("txt_l_中途就退職_年.OutputFormat")
        Me.txt_l_中途就退職_年.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: mid" & _
            "dle"
        Me.txt_l_中途就退職_年.Text = Nothing
        Me.txt_l_中途就退職_年.Top = 6.503544!
        Me.txt_l_中途就退職_年.Width = 0.25!
        Me.txt_l_中途就退職_退職.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_中途就退職_退職.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_中途就退職_退職.Height = 0.2287402!
        Me.txt_l_中途就退職_退職.Left = 2.837894!
        Me.txt_l_中途就退職_退職.Name = "txt_l_中途就退職_退職"
        Me.txt_l_中途就退職_退職.OutputFormat = resources.GetString("txt_l_中途就退職_退職.OutputFormat")
        Me.txt_l_中途就退職_退職.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: mid" & _
            "dle"
        Me.txt_l_中途就退職_退職.Text = Nothing
        Me.txt_l_中途就退職_退職.Top = 6.503544!
        Me.txt_l_中途就退職_退職.Width = 0.1875!
        Me.txt_l_中途就退職_月.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_中途就退職_月.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_中途就退職_月.Height = 0.2287402!
        Me.txt_l_中途就退職_月.Left = 3.275394!
        Me.txt_l_中途就退職_月.Name = "txt_l_中途就退職_月"
        Me.txt_l_中途就退職_月.OutputFormat = resources.GetString("txt_l_中途就退職_月.OutputFormat")
        Me.txt_l_中途就退職_月.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: mid" & _
            "dle"
        Me.txt_l_中途就退職_月.Text = Nothing
        Me.txt_l_中途就退職_月.Top = 6.503544!
        Me.txt_l_中途就退職_月.Width = 0.25!
        Me.txt_l_中途就退職_日.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_中途就退職_日.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_l_中途就退職_日.Height = 0.2287402!
        Me.txt_l_中途就退職_日.Left = 3.525394!
        Me.txt_l_中途就退職_日.Name = "txt_l_中途就退職_日"
        Me.txt_l_中途就退職_日.OutputFormat = resources.GetString("txt_l_中途就退職_日.OutputFormat")
        Me.txt_l_中途就退職_日.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: mid" & _
            "dle"
        Me.txt_l_中途就退職_日.Text = Nothing
        Me.txt_l_中途就退職_日.Top = 6.503544!
        Me.txt_l_中途就退職_日.Width = 0.25!
        Me.Label78.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label78.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label78.Height = 0.1875!
        Me.Label78.HyperLink = Nothing
        Me.Label78.Left = 3.525394!
        Me.Label78.Name = "Label78"
        Me.Label78.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 8.25pt; text-align: center; vert" & _
            "ical-align: middle; ddo-char-set: 128"
        Me.Label78.Text = "日"
        Me.Label78.Top = 6.308563!
        Me.Label78.Width = 0.25!
        Me.Label77.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label77.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label77.Height = 0.1875!
        Me.Label77.HyperLink = Nothing
        Me.Label77.Left = 3.275394!
        Me.Label77.Name = "Label77"
        Me.Label77.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 8.25pt; text-align: center; vert" & _
            "ical-align: middle; ddo-char-set: 128"
        Me.Label77.Text = "月"
        Me.Label77.Top = 6.308563!
        Me.Label77.Width = 0.25!
        Me.Label76.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label76.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label76.Height = 0.1875!
        Me.Label76.HyperLink = Nothing
        Me.Label76.Left = 3.025394!
        Me.Label76.Name = "Label76"
        Me.Label76.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 8.25pt; text-align: center; vert" & _
            "ical-align: middle; ddo-char-set: 128"
        Me.Label76.Text = "年"
        Me.Label76.Top = 6.308563!
        Me.Label76.Width = 0.25!
        Me.Label79.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label79.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label79.Height = 0.1875!
        Me.Label79.HyperLink = Nothing
        Me.Label79.Left = 3.775394!
        Me.Label79.Name = "Label79"
        Me.Label79.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 8.25pt; text-align: center; vert" & _
            "ical-align: middle; ddo-char-set: 128"
        Me.Label79.Text = "明"
        Me.Label79.Top = 6.308563!
        Me.Label79.Width = 0.1875!
        Me.Label80.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label80.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label80.Height = 0.1875!
        Me.Label80.HyperLink = Nothing
        Me.Label80.Left = 3.962894!
        Me.Label80.Name = "Label80"
        Me.Label80.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 8.25pt; text-align: center; vert" & _
            "ical-align: middle; ddo-char-set: 128"
        Me.Label80.Text = "大"
        Me.Label80.Top = 6.308563!
        Me.Label80.Width = 0.1875!
        Me.Label81.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label81.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label81.Height = 0.1875!
        Me.Label81.HyperLink = Nothing
        Me.Label81.Left = 4.150394!
        Me.Label81.Name = "Label81"
        Me.Label81.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 8.25pt; text-align: center; vert" & _
            "ical-align: middle; ddo-char-set: 128"
        Me.Label81.Text = "昭"
        Me.Label81.Top = 6.308563!
        Me.Label81.Width = 0.1875!
        Me.Label82.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label82.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label82.Height = 0.1875!
        Me.Label82.HyperLink = Nothing
        Me.Label82.Left = 4.337894!
        Me.Label82.Name = "Label82"
        Me.Label82.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 8.25pt; text-align: center; vert" & _
            "ical-align: middle; ddo-char-set: 128"
        Me.Label82.Text = "平"
        Me.Label82.Top = 6.308563!
        Me.Label82.Width = 0.2294292!
        Me.Label84.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label84.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label84.Height = 0.1875!
        Me.Label84.HyperLink = Nothing
        Me.Label84.Left = 4.567324!
        Me.Label84.Name = "Label84"
        Me.Label84.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 8.25pt; text-align: center; vert" & _
            "ical-align: middle; ddo-char-set: 128"
        Me.Label84.Text = "年"
        Me.Label84.Top = 6.308563!
        Me.Label84.Width = 0.25!
        Me.Label85.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label85.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label85.Height = 0.1875!
        Me.Label85.HyperLink = Nothing
        Me.Label85.Left = 4.817324!
        Me.Label85.Name = "Label85"
        Me.Label85.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 8.25pt; text-align: center; vert" & _
            "ical-align: middle; ddo-char-set: 1"
        Me.Label85.Text = "月"
        Me.Label85.Top = 6.308563!
        Me.Label85.Width = 0.25!
        Me.Label86.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label86.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label86.Height = 0.1875!
        Me.Label86.HyperLink = Nothing
        Me.Label86.Left = 5.067324!
        Me.Label86.Name = "Label86"
        Me.Label86.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 8.25pt; text-align: center; vert" & _
            "ical-align: middle; ddo-char-set: 1"
        Me.Label86.Text = "日"
        Me.Label86.Top = 6.308563!
        Me.Label86.Width = 0.25!
        Me.txt_r_明治.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_明治.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_r_明治.Height = 0.1875!
        Me.txt_r_明治.Left = 9.355215!
        Me.txt_r_明治.Name = "txt_r_明治"
        Me.txt_r_明治.OutputFormat = resources.GetString("txt_r_明治.OutputFormat")
        Me.txt_r_明治.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: mid" & _
            "dle"
        Me.txt_r_明治.Text = Nothing
        Me.txt_r_明治.Top = 2.875!
        Me.txt_r_明治.Width = 0.1875!
        Me.lbl_r150.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r150.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r150.Height = 0.125!
        Me.lbl_r150.HyperLink = Nothing
        Me.lbl_r150.Left = 9.292715!
        Me.lbl_r150.Name = "lbl_r150"
        Me.lbl_r150.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6.75pt; text-align: center; vert" & _
            "ical-align: middle; ddo-char-set: 128"
        Me.lbl_r150.Text = "受　給　者　生　年　月　日"
        Me.lbl_r150.Top = 2.5625!
        Me.lbl_r150.Width = 1.5625!
        Me.lbl_r111.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r111.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r111.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r111.Height = 0.3125!
        Me.lbl_r111.HyperLink = Nothing
        Me.lbl_r111.Left = 6.167717!
        Me.lbl_r111.Name = "lbl_r111"
        Me.lbl_r111.Style = "color: Black; font-size: 5pt; text-align: center; vertical-align: middle; ddo-cha" & _
            "r-set: 1"
        Me.lbl_r111.Text = ""
        Me.lbl_r111.Top = 2.5625!
        Me.lbl_r111.Width = 0.1875!
        Me.lbl_r064.Height = 0.125!
        Me.lbl_r064.HyperLink = Nothing
        Me.lbl_r064.Left = 7.042717!
        Me.lbl_r064.Name = "lbl_r064"
        Me.lbl_r064.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 7pt; text-align: center; vertic" & _
            "al-align: middle; ddo-char-set: 1"
        Me.lbl_r064.Text = "(配偶者を除く)"
        Me.lbl_r064.Top = 1.4375!
        Me.lbl_r064.Width = 1.25!
        Me.lbl_r065.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r065.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r065.Height = 0.125!
        Me.lbl_r065.HyperLink = Nothing
        Me.lbl_r065.Left = 7.042717!
        Me.lbl_r065.Name = "lbl_r065"
        Me.lbl_r065.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6.75pt; text-align: center; vert" & _
            "ical-align: middle; ddo-char-set: 128"
        Me.lbl_r065.Text = "特　定"
        Me.lbl_r065.Top = 1.5625!
        Me.lbl_r065.Width = 0.375!
        Me.lbl_r073.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r073.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r073.Height = 0.375!
        Me.lbl_r073.HyperLink = Nothing
        Me.lbl_r073.Left = 9.792715!
        Me.lbl_r073.Name = "lbl_r073"
        Me.lbl_r073.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertic" & _
            "al-align: middle; ddo-char-set: 128"
        Me.lbl_r073.Text = "地震保険料の控除額"
        Me.lbl_r073.Top = 1.3125!
        Me.lbl_r073.Width = 0.5!
        Me.lbl_r074.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r074.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r074.Height = 0.375!
        Me.lbl_r074.HyperLink = Nothing
        Me.lbl_r074.Left = 10.29272!
        Me.lbl_r074.Name = "lbl_r074"
        Me.lbl_r074.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertic" & _
            "al-align: middle; ddo-char-set: 128"
        Me.lbl_r074.Text = "住宅借入金等特別控除の額"
        Me.lbl_r074.Top = 1.3125!
        Me.lbl_r074.Width = 0.5625!
        Me.lbl_r145.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r145.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r145.Height = 0.1875!
        Me.lbl_r145.HyperLink = Nothing
        Me.lbl_r145.Left = 8.230215!
        Me.lbl_r145.Name = "lbl_r145"
        Me.lbl_r145.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; text-align: center; vert" & _
            "ical-align: middle; ddo-char-set: 128"
        Me.lbl_r145.Text = "就職"
        Me.lbl_r145.Top = 2.6875!
        Me.lbl_r145.Width = 0.1875!
        Me.lbl_r146.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r146.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r146.Height = 0.1875!
        Me.lbl_r146.HyperLink = Nothing
        Me.lbl_r146.Left = 8.417715!
        Me.lbl_r146.Name = "lbl_r146"
        Me.lbl_r146.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; text-align: center; vert" & _
            "ical-align: middle; ddo-char-set: 128"
        Me.lbl_r146.Text = "退職"
        Me.lbl_r146.Top = 2.6875!
        Me.lbl_r146.Width = 0.1875!
        Me.lbl_r143.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r143.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r143.Height = 0.125!
        Me.lbl_r143.HyperLink = Nothing
        Me.lbl_r143.Left = 8.230215!
        Me.lbl_r143.Name = "lbl_r143"
        Me.lbl_r143.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vert" & _
            "ical-align: middle; ddo-char-set: 1"
        Me.lbl_r143.Text = "中 途 就 ・ 退 職"
        Me.lbl_r143.Top = 2.5625!
        Me.lbl_r143.Width = 1.0625!
        Me.lbl_r070.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r070.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r070.Height = 0.25!
        Me.lbl_r070.HyperLink = Nothing
        Me.lbl_r070.Left = 8.292715!
        Me.lbl_r070.Name = "lbl_r070"
        Me.lbl_r070.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertic" & _
            "al-align: middle; ddo-char-set: 128"
        Me.lbl_r070.Text = "障害者の数（本人を除く）"
        Me.lbl_r070.Top = 1.3125!
        Me.lbl_r070.Width = 0.5!
        Me.lbl_r071.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r071.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r071.Height = 0.375!
        Me.lbl_r071.HyperLink = Nothing
        Me.lbl_r071.Left = 8.792715!
        Me.lbl_r071.Name = "lbl_r071"
        Me.lbl_r071.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertic" & _
            "al-align: middle; ddo-char-set: 128"
        Me.lbl_r071.Text = "社会保険料等の金額"
        Me.lbl_r071.Top = 1.3125!
        Me.lbl_r071.Width = 0.5!
        Me.lbl_r072.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r072.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r072.Height = 0.375!
        Me.lbl_r072.HyperLink = Nothing
        Me.lbl_r072.Left = 9.292715!
        Me.lbl_r072.Name = "lbl_r072"
        Me.lbl_r072.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertic" & _
            "al-align: middle; ddo-char-set: 128"
        Me.lbl_r072.Text = "生命保険料の控除額"
        Me.lbl_r072.Top = 1.3125!
        Me.lbl_r072.Width = 0.5!
        Me.lbl_r103.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r103.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_r103.Height = 0.125!
        Me.lbl_r103.HyperLink = Nothing
        Me.lbl_r103.Left = 9.355215!
        Me.lbl_r103.Name = "lbl_r103"
        Me.lbl_r103.Style = "color: Blue; font-family: ＭＳ Ｐ明朝; font-size: 5.25pt; text-align: center; vert" & _
            "ical-align: middle; ddo-char-set: 128"
        Me.lbl_r103.Text = "旧長期損害保険料の金額"
        Me.lbl_r103.Top = 2.4375!

    End Sub


End Class
