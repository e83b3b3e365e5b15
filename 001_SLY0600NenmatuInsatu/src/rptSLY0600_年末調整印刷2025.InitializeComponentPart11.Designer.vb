Partial Public Class rptSLY0600_年末調整印刷2025
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Designer サポートに必要なメソッドです。このメソッドの内容を
    ''' コード エディターで変更しないでください。
    ''' </summary>
    Private Sub InitializeComponentPart11()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptSLY0600_年末調整印刷2025))
        CType(Me.txt_扶養MYN1_12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養MYN1_12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養MYN1_12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_扶養MYN1_12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.408268!
        CType(Me.txt_扶養MYN1_12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_扶養MYN1_12"
        Me.txt_扶養MYN1_12.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-cha" & _
    "r-set: 1"
        Me.txt_扶養MYN1_12.Text = "9"
        CType(Me.txt_扶養MYN1_12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.654331!
        CType(Me.txt_扶養MYN1_12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.txt_扶養区分1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養区分1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養区分1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.3149607!
        CType(Me.txt_扶養区分1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.273228!
        CType(Me.txt_扶養区分1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_扶養区分1"
        Me.txt_扶養区分1.OutputFormat = resources.GetString("txt_扶養区分1.OutputFormat")
        Me.txt_扶養区分1.Style = "font-family: ＭＳ 明朝; font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-" & _
    "set: 1"
        Me.txt_扶養区分1.Text = Nothing
        CType(Me.txt_扶養区分1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.33937!
        CType(Me.txt_扶養区分1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.2688978!
        CType(Me.txt_扶養ふりがな2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Dot
        CType(Me.txt_扶養ふりがな2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養ふりがな2.CanGrow = False
        CType(Me.txt_扶養ふりがな2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1181104!
        CType(Me.txt_扶養ふりがな2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.9358271!
        CType(Me.txt_扶養ふりがな2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_扶養ふりがな2"
        Me.txt_扶養ふりがな2.OutputFormat = resources.GetString("txt_扶養ふりがな2.OutputFormat")
        Me.txt_扶養ふりがな2.Style = "font-family: ＭＳ 明朝; font-size: 6.75pt; text-align: center; vertical-align: bottom; ddo-ch" & _
    "ar-set: 128"
        Me.txt_扶養ふりがな2.Text = Nothing
        CType(Me.txt_扶養ふりがな2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.779528!
        CType(Me.txt_扶養ふりがな2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.204724!
        CType(Me.txt_扶養氏名2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養氏名2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養氏名2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1968506!
        CType(Me.txt_扶養氏名2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.9358271!
        CType(Me.txt_扶養氏名2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_扶養氏名2"
        Me.txt_扶養氏名2.OutputFormat = resources.GetString("txt_扶養氏名2.OutputFormat")
        Me.txt_扶養氏名2.Style = "font-family: ＭＳ 明朝; font-size: 6.75pt; text-align: center; vertical-align: bottom; ddo-ch" & _
    "ar-set: 128"
        Me.txt_扶養氏名2.Text = Nothing
        CType(Me.txt_扶養氏名2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.897638!
        CType(Me.txt_扶養氏名2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.204724!
        CType(Me.Label110, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label110, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label110, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1251969!
        Me.Label110.HyperLink = Nothing
        CType(Me.Label110, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.6051182!
        CType(Me.Label110, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label110"
        Me.Label110.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5pt; text-align: center; vertical-align: mi" & _
    "ddle; ddo-char-set: 1"
        Me.Label110.Text = "個人番号"
        CType(Me.Label110, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.094488!
        CType(Me.Label110, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.3307089!
        CType(Me.txt_扶養MYN2_1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養MYN2_1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養MYN2_1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_扶養MYN2_1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.9358267!
        CType(Me.txt_扶養MYN2_1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_扶養MYN2_1"
        Me.txt_扶養MYN2_1.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-cha" & _
    "r-set: 1"
        Me.txt_扶養MYN2_1.Text = "9"
        CType(Me.txt_扶養MYN2_1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.094488!
        CType(Me.txt_扶養MYN2_1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.txt_扶養MYN2_3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養MYN2_3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養MYN2_3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_扶養MYN2_3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.203543!
        CType(Me.txt_扶養MYN2_3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_扶養MYN2_3"
        Me.txt_扶養MYN2_3.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-cha" & _
    "r-set: 1"
        Me.txt_扶養MYN2_3.Text = "9"
        CType(Me.txt_扶養MYN2_3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.094488!
        CType(Me.txt_扶養MYN2_3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.txt_扶養MYN2_4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養MYN2_4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養MYN2_4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_扶養MYN2_4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.337401!
        CType(Me.txt_扶養MYN2_4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_扶養MYN2_4"
        Me.txt_扶養MYN2_4.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-cha" & _
    "r-set: 1"
        Me.txt_扶養MYN2_4.Text = "9"
        CType(Me.txt_扶養MYN2_4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.094488!
        CType(Me.txt_扶養MYN2_4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.txt_扶養MYN2_5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養MYN2_5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養MYN2_5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_扶養MYN2_5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.47126!
        CType(Me.txt_扶養MYN2_5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_扶養MYN2_5"
        Me.txt_扶養MYN2_5.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-cha" & _
    "r-set: 1"
        Me.txt_扶養MYN2_5.Text = "9"
        CType(Me.txt_扶養MYN2_5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.094488!
        CType(Me.txt_扶養MYN2_5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.txt_扶養MYN2_6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養MYN2_6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養MYN2_6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_扶養MYN2_6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.605118!
        CType(Me.txt_扶養MYN2_6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_扶養MYN2_6"
        Me.txt_扶養MYN2_6.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-cha" & _
    "r-set: 1"
        Me.txt_扶養MYN2_6.Text = "9"
        CType(Me.txt_扶養MYN2_6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.094488!
        CType(Me.txt_扶養MYN2_6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.txt_扶養MYN2_7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養MYN2_7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養MYN2_7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_扶養MYN2_7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.738976!
        CType(Me.txt_扶養MYN2_7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_扶養MYN2_7"
        Me.txt_扶養MYN2_7.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-cha" & _
    "r-set: 1"
        Me.txt_扶養MYN2_7.Text = "9"
        CType(Me.txt_扶養MYN2_7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.094488!
        CType(Me.txt_扶養MYN2_7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.txt_扶養MYN2_8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養MYN2_8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養MYN2_8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_扶養MYN2_8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.872835!
        CType(Me.txt_扶養MYN2_8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_扶養MYN2_8"
        Me.txt_扶養MYN2_8.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-cha" & _
    "r-set: 1"
        Me.txt_扶養MYN2_8.Text = "9"
        CType(Me.txt_扶養MYN2_8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.094488!
        CType(Me.txt_扶養MYN2_8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.txt_扶養MYN2_9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養MYN2_9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養MYN2_9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_扶養MYN2_9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.006693!
        CType(Me.txt_扶養MYN2_9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_扶養MYN2_9"
        Me.txt_扶養MYN2_9.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-cha" & _
    "r-set: 1"
        Me.txt_扶養MYN2_9.Text = "9"
        CType(Me.txt_扶養MYN2_9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.094488!
        CType(Me.txt_扶養MYN2_9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.txt_扶養MYN2_10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養MYN2_10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養MYN2_10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_扶養MYN2_10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.140551!
        CType(Me.txt_扶養MYN2_10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_扶養MYN2_10"
        Me.txt_扶養MYN2_10.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-cha" & _
    "r-set: 1"
        Me.txt_扶養MYN2_10.Text = "9"
        CType(Me.txt_扶養MYN2_10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.094488!
        CType(Me.txt_扶養MYN2_10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.txt_扶養MYN2_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養MYN2_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養MYN2_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_扶養MYN2_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.069685!
        CType(Me.txt_扶養MYN2_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_扶養MYN2_2"
        Me.txt_扶養MYN2_2.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-cha" & _
    "r-set: 1"
        Me.txt_扶養MYN2_2.Text = "9"
        CType(Me.txt_扶養MYN2_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.094488!
        CType(Me.txt_扶養MYN2_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.txt_扶養MYN2_11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養MYN2_11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養MYN2_11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_扶養MYN2_11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.27441!
        CType(Me.txt_扶養MYN2_11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_扶養MYN2_11"
        Me.txt_扶養MYN2_11.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-cha" & _
    "r-set: 1"
        Me.txt_扶養MYN2_11.Text = "9"
        CType(Me.txt_扶養MYN2_11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.094488!
        CType(Me.txt_扶養MYN2_11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.txt_扶養MYN2_12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養MYN2_12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養MYN2_12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_扶養MYN2_12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.408269!
        CType(Me.txt_扶養MYN2_12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_扶養MYN2_12"
        Me.txt_扶養MYN2_12.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-cha" & _
    "r-set: 1"
        Me.txt_扶養MYN2_12.Text = "9"
        CType(Me.txt_扶養MYN2_12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.094488!
        CType(Me.txt_扶養MYN2_12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.txt_扶養区分2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養区分2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養区分2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.3149607!
        CType(Me.txt_扶養区分2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.273229!
        CType(Me.txt_扶養区分2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_扶養区分2"
        Me.txt_扶養区分2.OutputFormat = resources.GetString("txt_扶養区分2.OutputFormat")
        Me.txt_扶養区分2.Style = "font-family: ＭＳ 明朝; font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-" & _
    "set: 1"
        Me.txt_扶養区分2.Text = Nothing
        CType(Me.txt_扶養区分2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.779528!
        CType(Me.txt_扶養区分2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.2688978!
        CType(Me.txt_扶養ふりがな3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Dot
        CType(Me.txt_扶養ふりがな3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養ふりがな3.CanGrow = False
        CType(Me.txt_扶養ふりがな3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1181104!
        CType(Me.txt_扶養ふりがな3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.9358269!
        CType(Me.txt_扶養ふりがな3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_扶養ふりがな3"
        Me.txt_扶養ふりがな3.OutputFormat = resources.GetString("txt_扶養ふりがな3.OutputFormat")
        Me.txt_扶養ふりがな3.Style = "font-family: ＭＳ 明朝; font-size: 6.75pt; text-align: center; vertical-align: bottom; ddo-ch" & _
    "ar-set: 128"
        Me.txt_扶養ふりがな3.Text = Nothing
        CType(Me.txt_扶養ふりがな3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.219685!
        CType(Me.txt_扶養ふりがな3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.204724!
        CType(Me.txt_扶養氏名3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養氏名3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養氏名3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1968506!
        CType(Me.txt_扶養氏名3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.9358269!
        CType(Me.txt_扶養氏名3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_扶養氏名3"
        Me.txt_扶養氏名3.OutputFormat = resources.GetString("txt_扶養氏名3.OutputFormat")
        Me.txt_扶養氏名3.Style = "font-family: ＭＳ 明朝; font-size: 6.75pt; text-align: center; vertical-align: bottom; ddo-ch" & _
    "ar-set: 128"
        Me.txt_扶養氏名3.Text = Nothing
        CType(Me.txt_扶養氏名3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.337795!
        CType(Me.txt_扶養氏名3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.204724!
        CType(Me.Label111, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label111, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label111, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1251969!
        Me.Label111.HyperLink = Nothing
        CType(Me.Label111, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.6051182!
        CType(Me.Label111, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label111"
        Me.Label111.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5pt; text-align: center; vertical-align: mi" & _
    "ddle; ddo-char-set: 1"
        Me.Label111.Text = "個人番号"
        CType(Me.Label111, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.534645!
        CType(Me.Label111, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.3307089!
        CType(Me.txt_扶養MYN3_1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養MYN3_1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養MYN3_1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_扶養MYN3_1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.9358264!
        CType(Me.txt_扶養MYN3_1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_扶養MYN3_1"
        Me.txt_扶養MYN3_1.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-cha" & _
    "r-set: 1"
        Me.txt_扶養MYN3_1.Text = "9"
        CType(Me.txt_扶養MYN3_1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.534645!
        CType(Me.txt_扶養MYN3_1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.txt_扶養MYN3_3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養MYN3_3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養MYN3_3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_扶養MYN3_3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.203542!
        CType(Me.txt_扶養MYN3_3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_扶養MYN3_3"
        Me.txt_扶養MYN3_3.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-cha" & _
    "r-set: 1"
        Me.txt_扶養MYN3_3.Text = "9"
        CType(Me.txt_扶養MYN3_3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.534645!
        CType(Me.txt_扶養MYN3_3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.txt_扶養MYN3_4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養MYN3_4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養MYN3_4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_扶養MYN3_4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.337401!
        CType(Me.txt_扶養MYN3_4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_扶養MYN3_4"
        Me.txt_扶養MYN3_4.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-cha" & _
    "r-set: 1"
        Me.txt_扶養MYN3_4.Text = "9"
        CType(Me.txt_扶養MYN3_4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.534645!
        CType(Me.txt_扶養MYN3_4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.txt_扶養MYN3_5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養MYN3_5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養MYN3_5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_扶養MYN3_5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.47126!
        CType(Me.txt_扶養MYN3_5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_扶養MYN3_5"
        Me.txt_扶養MYN3_5.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-cha" & _
    "r-set: 1"
        Me.txt_扶養MYN3_5.Text = "9"
        CType(Me.txt_扶養MYN3_5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.534645!
        CType(Me.txt_扶養MYN3_5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.txt_扶養MYN3_6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養MYN3_6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養MYN3_6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_扶養MYN3_6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.605118!
        CType(Me.txt_扶養MYN3_6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_扶養MYN3_6"
        Me.txt_扶養MYN3_6.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-cha" & _
    "r-set: 1"
        Me.txt_扶養MYN3_6.Text = "9"
        CType(Me.txt_扶養MYN3_6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.534645!
        CType(Me.txt_扶養MYN3_6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.txt_扶養MYN3_7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養MYN3_7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養MYN3_7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_扶養MYN3_7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.738976!
        CType(Me.txt_扶養MYN3_7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_扶養MYN3_7"
        Me.txt_扶養MYN3_7.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-cha" & _
    "r-set: 1"
        Me.txt_扶養MYN3_7.Text = "9"
        CType(Me.txt_扶養MYN3_7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.534645!
        CType(Me.txt_扶養MYN3_7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.txt_扶養MYN3_8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養MYN3_8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養MYN3_8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_扶養MYN3_8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.872835!
        CType(Me.txt_扶養MYN3_8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_扶養MYN3_8"
        Me.txt_扶養MYN3_8.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-cha" & _
    "r-set: 1"
        Me.txt_扶養MYN3_8.Text = "9"
        CType(Me.txt_扶養MYN3_8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.534645!
        CType(Me.txt_扶養MYN3_8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.txt_扶養MYN3_9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養MYN3_9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養MYN3_9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_扶養MYN3_9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.006693!
        CType(Me.txt_扶養MYN3_9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_扶養MYN3_9"
        Me.txt_扶養MYN3_9.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-cha" & _
    "r-set: 1"
        Me.txt_扶養MYN3_9.Text = "9"
        CType(Me.txt_扶養MYN3_9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.534645!
        CType(Me.txt_扶養MYN3_9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.txt_扶養MYN3_10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養MYN3_10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養MYN3_10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_扶養MYN3_10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.140551!
        CType(Me.txt_扶養MYN3_10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_扶養MYN3_10"
        Me.txt_扶養MYN3_10.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-cha" & _
    "r-set: 1"
        Me.txt_扶養MYN3_10.Text = "9"
        CType(Me.txt_扶養MYN3_10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.534645!
        CType(Me.txt_扶養MYN3_10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.txt_扶養MYN3_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養MYN3_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養MYN3_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_扶養MYN3_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.069685!
        CType(Me.txt_扶養MYN3_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_扶養MYN3_2"
        Me.txt_扶養MYN3_2.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-cha" & _
    "r-set: 1"
        Me.txt_扶養MYN3_2.Text = "9"
        CType(Me.txt_扶養MYN3_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.534645!
        CType(Me.txt_扶養MYN3_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.txt_扶養MYN3_11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養MYN3_11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養MYN3_11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_扶養MYN3_11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.27441!
        CType(Me.txt_扶養MYN3_11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_扶養MYN3_11"
        Me.txt_扶養MYN3_11.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-cha" & _
    "r-set: 1"
        Me.txt_扶養MYN3_11.Text = "9"
        CType(Me.txt_扶養MYN3_11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.534645!
        CType(Me.txt_扶養MYN3_11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.txt_扶養MYN3_12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養MYN3_12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養MYN3_12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_扶養MYN3_12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.408269!
        CType(Me.txt_扶養MYN3_12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_扶養MYN3_12"
        Me.txt_扶養MYN3_12.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-cha" & _
    "r-set: 1"
        Me.txt_扶養MYN3_12.Text = "9"
        CType(Me.txt_扶養MYN3_12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.534645!
        CType(Me.txt_扶養MYN3_12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.txt_扶養区分3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養区分3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養区分3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.3149607!
        CType(Me.txt_扶養区分3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.27323!
        CType(Me.txt_扶養区分3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_扶養区分3"
        Me.txt_扶養区分3.OutputFormat = resources.GetString("txt_扶養区分3.OutputFormat")
        Me.txt_扶養区分3.Style = "font-family: ＭＳ 明朝; font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-" & _
    "set: 1"
        Me.txt_扶養区分3.Text = Nothing
        CType(Me.txt_扶養区分3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.219686!
        CType(Me.txt_扶養区分3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.2688978!
        CType(Me.txt_扶養ふりがな4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Dot
        CType(Me.txt_扶養ふりがな4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養ふりがな4.CanGrow = False
        CType(Me.txt_扶養ふりがな4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1181104!
        CType(Me.txt_扶養ふりがな4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.9358267!
        CType(Me.txt_扶養ふりがな4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_扶養ふりがな4"
        Me.txt_扶養ふりがな4.OutputFormat = resources.GetString("txt_扶養ふりがな4.OutputFormat")
        Me.txt_扶養ふりがな4.Style = "font-family: ＭＳ 明朝; font-size: 6.75pt; text-align: center; vertical-align: bottom; ddo-ch" & _
    "ar-set: 128"
        Me.txt_扶養ふりがな4.Text = Nothing
        CType(Me.txt_扶養ふりがな4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.662205!
        CType(Me.txt_扶養ふりがな4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.204724!
        CType(Me.txt_扶養氏名4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養氏名4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養氏名4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1968506!
        CType(Me.txt_扶養氏名4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.9358267!
        CType(Me.txt_扶養氏名4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_扶養氏名4"
        Me.txt_扶養氏名4.OutputFormat = resources.GetString("txt_扶養氏名4.OutputFormat")
        Me.txt_扶養氏名4.Style = "font-family: ＭＳ 明朝; font-size: 6.75pt; text-align: center; vertical-align: bottom; ddo-ch" & _
    "ar-set: 128"
        Me.txt_扶養氏名4.Text = Nothing
        CType(Me.txt_扶養氏名4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.780315!
        CType(Me.txt_扶養氏名4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.204724!
        CType(Me.Label112, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label112, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label112, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1251969!
        Me.Label112.HyperLink = Nothing
        CType(Me.Label112, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.6051182!
        CType(Me.Label112, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label112"
        Me.Label112.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5pt; text-align: center; vertical-align: mi" & _
    "ddle; ddo-char-set: 1"
        Me.Label112.Text = "個人番号"
        CType(Me.Label112, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.984252!
        CType(Me.Label112, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.3307089!
        CType(Me.txt_扶養MYN4_1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養MYN4_1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養MYN4_1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_扶養MYN4_1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.9358267!
        CType(Me.txt_扶養MYN4_1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_扶養MYN4_1"
        Me.txt_扶養MYN4_1.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-cha" & _
    "r-set: 1"
        Me.txt_扶養MYN4_1.Text = "9"
        CType(Me.txt_扶養MYN4_1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.984252!
        CType(Me.txt_扶養MYN4_1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.txt_扶養MYN4_3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養MYN4_3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養MYN4_3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_扶養MYN4_3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.203543!
        CType(Me.txt_扶養MYN4_3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_扶養MYN4_3"
        Me.txt_扶養MYN4_3.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-cha" & _
    "r-set: 1"
        Me.txt_扶養MYN4_3.Text = "9"
        CType(Me.txt_扶養MYN4_3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.984252!
        CType(Me.txt_扶養MYN4_3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.txt_扶養MYN4_4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養MYN4_4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養MYN4_4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_扶養MYN4_4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.3374!
        CType(Me.txt_扶養MYN4_4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_扶養MYN4_4"
        Me.txt_扶養MYN4_4.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-cha" & _
    "r-set: 1"
        Me.txt_扶養MYN4_4.Text = "9"
        CType(Me.txt_扶養MYN4_4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.984252!
        CType(Me.txt_扶養MYN4_4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.txt_扶養MYN4_5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養MYN4_5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養MYN4_5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_扶養MYN4_5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.47126!
        CType(Me.txt_扶養MYN4_5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_扶養MYN4_5"
        Me.txt_扶養MYN4_5.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-cha" & _
    "r-set: 1"
        Me.txt_扶養MYN4_5.Text = "9"
        CType(Me.txt_扶養MYN4_5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.984252!
        CType(Me.txt_扶養MYN4_5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.txt_扶養MYN4_6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養MYN4_6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養MYN4_6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_扶養MYN4_6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.605118!
        CType(Me.txt_扶養MYN4_6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_扶養MYN4_6"
        Me.txt_扶養MYN4_6.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-cha" & _
    "r-set: 1"
        Me.txt_扶養MYN4_6.Text = "9"
        CType(Me.txt_扶養MYN4_6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.984252!
        CType(Me.txt_扶養MYN4_6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.txt_扶養MYN4_7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養MYN4_7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養MYN4_7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_扶養MYN4_7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.738976!
        CType(Me.txt_扶養MYN4_7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_扶養MYN4_7"
        Me.txt_扶養MYN4_7.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-cha" & _
    "r-set: 1"
        Me.txt_扶養MYN4_7.Text = "9"
        CType(Me.txt_扶養MYN4_7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.984252!
        CType(Me.txt_扶養MYN4_7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.txt_扶養MYN4_8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養MYN4_8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養MYN4_8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_扶養MYN4_8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.872835!
        CType(Me.txt_扶養MYN4_8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_扶養MYN4_8"
        Me.txt_扶養MYN4_8.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-cha" & _
    "r-set: 1"
        Me.txt_扶養MYN4_8.Text = "9"
        CType(Me.txt_扶養MYN4_8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.984252!
        CType(Me.txt_扶養MYN4_8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.txt_扶養MYN4_9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養MYN4_9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養MYN4_9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_扶養MYN4_9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.006693!
        CType(Me.txt_扶養MYN4_9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_扶養MYN4_9"
        Me.txt_扶養MYN4_9.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-cha" & _
    "r-set: 1"
        Me.txt_扶養MYN4_9.Text = "9"
        CType(Me.txt_扶養MYN4_9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.984252!
        CType(Me.txt_扶養MYN4_9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.txt_扶養MYN4_10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養MYN4_10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養MYN4_10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_扶養MYN4_10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.140551!
        CType(Me.txt_扶養MYN4_10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_扶養MYN4_10"
        Me.txt_扶養MYN4_10.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-cha" & _
    "r-set: 1"
        Me.txt_扶養MYN4_10.Text = "9"
        CType(Me.txt_扶養MYN4_10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.984252!
        CType(Me.txt_扶養MYN4_10, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.txt_扶養MYN4_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養MYN4_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養MYN4_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_扶養MYN4_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.069685!
        CType(Me.txt_扶養MYN4_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_扶養MYN4_2"
        Me.txt_扶養MYN4_2.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-cha" & _
    "r-set: 1"
        Me.txt_扶養MYN4_2.Text = "9"
        CType(Me.txt_扶養MYN4_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.984252!
        CType(Me.txt_扶養MYN4_2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.txt_扶養MYN4_11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養MYN4_11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養MYN4_11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_扶養MYN4_11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.274411!
        CType(Me.txt_扶養MYN4_11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_扶養MYN4_11"
        Me.txt_扶養MYN4_11.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-cha" & _
    "r-set: 1"
        Me.txt_扶養MYN4_11.Text = "9"
        CType(Me.txt_扶養MYN4_11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.984252!
        CType(Me.txt_扶養MYN4_11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.txt_扶養MYN4_12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養MYN4_12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養MYN4_12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.txt_扶養MYN4_12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.408269!
        CType(Me.txt_扶養MYN4_12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_扶養MYN4_12"
        Me.txt_扶養MYN4_12.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; ddo-cha" & _
    "r-set: 1"
        Me.txt_扶養MYN4_12.Text = "9"
        CType(Me.txt_扶養MYN4_12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.984252!
        CType(Me.txt_扶養MYN4_12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1338583!
        CType(Me.txt_扶養区分4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養区分4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養区分4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.3149607!
        CType(Me.txt_扶養区分4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.27323!
        CType(Me.txt_扶養区分4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_扶養区分4"
        Me.txt_扶養区分4.OutputFormat = resources.GetString("txt_扶養区分4.OutputFormat")
        Me.txt_扶養区分4.Style = "font-family: ＭＳ 明朝; font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-" & _
    "set: 1"
        Me.txt_扶養区分4.Text = Nothing
        CType(Me.txt_扶養区分4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.662205!
        CType(Me.txt_扶養区分4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.2688978!
        CType(Me.txt_扶養16ふりがな1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Dot
        CType(Me.txt_扶養16ふりがな1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養16ふりがな1.CanGrow = False
        CType(Me.txt_扶養16ふりがな1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1181104!
        CType(Me.txt_扶養16ふりがな1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.263779!
        CType(Me.txt_扶養16ふりがな1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_扶養16ふりがな1"
        Me.txt_扶養16ふりがな1.OutputFormat = resources.GetString("txt_扶養16ふりがな1.OutputFormat")
        Me.txt_扶養16ふりがな1.Style = "font-family: ＭＳ 明朝; font-size: 6.75pt; text-align: center; vertical-align: bottom; ddo-ch" & _
    "ar-set: 128"
        Me.txt_扶養16ふりがな1.Text = Nothing
        CType(Me.txt_扶養16ふりがな1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.337796!
        CType(Me.txt_扶養16ふりがな1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.204724!
        CType(Me.txt_扶養16氏名1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養16氏名1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養16氏名1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1968506!
        CType(Me.txt_扶養16氏名1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.263779!
        CType(Me.txt_扶養16氏名1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_扶養16氏名1"
        Me.txt_扶養16氏名1.OutputFormat = resources.GetString("txt_扶養16氏名1.OutputFormat")
        Me.txt_扶養16氏名1.Style = "font-family: ＭＳ 明朝; font-size: 6.75pt; text-align: center; vertical-align: bottom; ddo-ch" & _
    "ar-set: 128"
        Me.txt_扶養16氏名1.Text = Nothing
        CType(Me.txt_扶養16氏名1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.457872!
        CType(Me.txt_扶養16氏名1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.204724!
        CType(Me.txt_扶養16区分1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養16区分1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養16区分1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.3149607!
        CType(Me.txt_扶養16区分1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.601182!
        CType(Me.txt_扶養16区分1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_扶養16区分1"
        Me.txt_扶養16区分1.OutputFormat = resources.GetString("txt_扶養16区分1.OutputFormat")
        Me.txt_扶養16区分1.Style = "font-family: ＭＳ 明朝; font-size: 8pt; text-align: center; vertical-align: middle; ddo-char-" & _
    "set: 1"
        Me.txt_扶養16区分1.Text = Nothing
        CType(Me.txt_扶養16区分1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.337796!
        CType(Me.txt_扶養16区分1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.2688978!
        CType(Me.txt_扶養16ふりがな2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Dot
        CType(Me.txt_扶養16ふりがな2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_扶養16ふりがな2.CanGrow = False
        CType(Me.txt_扶養16ふりがな2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1181104!
        CType(Me.txt_扶養16ふりがな2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.263779!
        CType(Me.txt_扶養16ふりがな2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_扶養16ふりがな2"
        Me.txt_扶養16ふりがな2.OutputFormat = resources.GetString("txt_扶養16ふりがな2.OutputFormat")
        Me.txt_扶養16ふりがな2.Style = "font-family: ＭＳ 明朝; font-size: 6.75pt; text-align: center; vertical-align: bottom; ddo-ch" & _
    "ar-set: 128"
        Me.txt_扶養16ふりがな2.Text = Nothing
        CType(Me.txt_扶養16ふりがな2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.779921!
        CType(Me.txt_扶養16ふりがな2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.204724!
        CType(Me.txt_扶養16氏名2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養16氏名2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.txt_扶養16氏名2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1968506!
        CType(Me.txt_扶養16氏名2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.263779!
        CType(Me.txt_扶養16氏名2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txt_扶養16氏名2"
        Me.txt_扶養16氏名2.OutputFormat = resources.GetString("txt_扶養16氏名2.OutputFormat")
        Me.txt_扶養16氏名2.Style = "font-family: ＭＳ 明朝; font-size: 6.75pt; text-align: center; vertical-align: bottom; ddo-ch" & _
    "ar-set: 128"
        Me.txt_扶養16氏名2.Text = Nothing
        CType(Me.txt_扶養16氏名2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.89803!
        CType(Me.txt_扶養16氏名2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.204724!
        CType(Me.Label114, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label114, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label114, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1251969!
        Me.Label114.HyperLink = Nothing
        CType(Me.Label114, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.889371!
    End Sub

End Class
