Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Imports System.ComponentModel

Partial Public Class rptSLY0600_年末調整印刷2018
    Inherits GrapeCity.ActiveReports.SectionReport

    '''<summary>
    '''CRITICAL: Required method for Designer support - do not modify
    '''the contents of this method with the code editor.
    '''</summary>
    Private Sub InitializeComponentPart12()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptSLY0600_年末調整印刷2018))

        Me.txt_備考2.Left = CType(4.87008!, Single)
        Me.txt_備考2.LineSpacing = 2.0!
        Me.txt_備考2.Name = "txt_備考2"
        Me.txt_備考2.OutputFormat = resources.GetString("txt_備考2.OutputFormat")
        Me.txt_備考2.Style = "font-family: ＭＳ Ｐ明朝; font-size: 3.75pt; text-align: left; vertical-align: top; dd" & _
    "o-char-set: 1"
        Me.txt_備考2.Text = Nothing
        Me.txt_備考2.Top = CType(5.220079!, Single)
        Me.txt_備考2.Width = CType(0.4472448!, Single)
        Me.line_備考2.Height = CType(0.8824153!, Single)
        Me.line_備考2.Left = CType(4.892127!, Single)
        Me.line_備考2.LineWeight = 1.0!
        Me.line_備考2.Name = "line_備考2"
        Me.line_備考2.Top = CType(5.219948!, Single)
        Me.line_備考2.Width = CType(0.4250331!, Single)
        Me.line_備考2.X1 = 4.892127!
        Me.line_備考2.X2 = 5.31716!
        Me.line_備考2.Y1 = 6.102363!
        Me.line_備考2.Y2 = 5.219948!
        '
        'lbl_法人番号1
        '
        Me.lbl_法人番号1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_法人番号1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_法人番号1.Height = CType(0.1917324!, Single)
        Me.lbl_法人番号1.HyperLink = Nothing
        Me.lbl_法人番号1.Left = CType(0.4176184!, Single)
        Me.lbl_法人番号1.Name = "lbl_法人番号1"
        Me.lbl_法人番号1.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5pt; text-align: center; vertical-align: "& _
    "middle; ddo-char-set: 1"
        Me.lbl_法人番号1.Text = "個人番号又は　　　　法人番号"
        Me.lbl_法人番号1.Top = CType(6.732284!, Single)
        Me.lbl_法人番号1.Width = CType(0.7024607!, Single)
        '
        'txt_法人番号1
        '
        Me.txt_法人番号1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_法人番号1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_法人番号1.Height = CType(0.1917324!, Single)
        Me.txt_法人番号1.Left = CType(1.120079!, Single)
        Me.txt_法人番号1.Name = "txt_法人番号1"
        Me.txt_法人番号1.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; dd" & _
    "o-char-set: 1"
        Me.txt_法人番号1.Text = "9"
        Me.txt_法人番号1.Top = CType(6.732284!, Single)
        Me.txt_法人番号1.Width = CType(0.1181102!, Single)
        '
        'txt_法人番号3
        '
        Me.txt_法人番号3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_法人番号3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_法人番号3.Height = CType(0.1917324!, Single)
        Me.txt_法人番号3.Left = CType(1.3563!, Single)
        Me.txt_法人番号3.Name = "txt_法人番号3"
        Me.txt_法人番号3.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; dd" & _
    "o-char-set: 1"
        Me.txt_法人番号3.Text = "9"
        Me.txt_法人番号3.Top = CType(6.732284!, Single)
        Me.txt_法人番号3.Width = CType(0.1181102!, Single)
        '
        'txt_法人番号4
        '
        Me.txt_法人番号4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_法人番号4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_法人番号4.Height = CType(0.1917324!, Single)
        Me.txt_法人番号4.Left = CType(1.47441!, Single)
        Me.txt_法人番号4.Name = "txt_法人番号4"
        Me.txt_法人番号4.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; dd" & _
    "o-char-set: 1"
        Me.txt_法人番号4.Text = "9"
        Me.txt_法人番号4.Top = CType(6.732284!, Single)
        Me.txt_法人番号4.Width = CType(0.1181102!, Single)
        '
        'txt_法人番号5
        '
        Me.txt_法人番号5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_法人番号5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_法人番号5.Height = CType(0.1917324!, Single)
        Me.txt_法人番号5.Left = CType(1.59252!, Single)
        Me.txt_法人番号5.Name = "txt_法人番号5"
        Me.txt_法人番号5.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; dd" & _
    "o-char-set: 1"
        Me.txt_法人番号5.Text = "9"
        Me.txt_法人番号5.Top = CType(6.732284!, Single)
        Me.txt_法人番号5.Width = CType(0.1181102!, Single)
        '
        'txt_法人番号6
        '
        Me.txt_法人番号6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_法人番号6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_法人番号6.Height = CType(0.1917324!, Single)
        Me.txt_法人番号6.Left = CType(1.71063!, Single)
        Me.txt_法人番号6.Name = "txt_法人番号6"
        Me.txt_法人番号6.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; dd" & _
    "o-char-set: 1"
        Me.txt_法人番号6.Text = "9"
        Me.txt_法人番号6.Top = CType(6.732284!, Single)
        Me.txt_法人番号6.Width = CType(0.1181102!, Single)
        '
        'txt_法人番号7
        '
        Me.txt_法人番号7.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_法人番号7.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_法人番号7.Height = CType(0.1917324!, Single)
        Me.txt_法人番号7.Left = CType(1.82874!, Single)
        Me.txt_法人番号7.Name = "txt_法人番号7"
        Me.txt_法人番号7.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; dd" & _
    "o-char-set: 1"
        Me.txt_法人番号7.Text = "9"
        Me.txt_法人番号7.Top = CType(6.732284!, Single)
        Me.txt_法人番号7.Width = CType(0.1181102!, Single)
        '
        'txt_法人番号8
        '
        Me.txt_法人番号8.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_法人番号8.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_法人番号8.Height = CType(0.1917324!, Single)
        Me.txt_法人番号8.Left = CType(1.946851!, Single)
        Me.txt_法人番号8.Name = "txt_法人番号8"
        Me.txt_法人番号8.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; dd" & _
    "o-char-set: 1"
        Me.txt_法人番号8.Text = "9"
        Me.txt_法人番号8.Top = CType(6.732284!, Single)
        Me.txt_法人番号8.Width = CType(0.1181102!, Single)
        '
        'txt_法人番号9
        '
        Me.txt_法人番号9.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_法人番号9.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_法人番号9.Height = CType(0.1917324!, Single)
        Me.txt_法人番号9.Left = CType(2.064961!, Single)
        Me.txt_法人番号9.Name = "txt_法人番号9"
        Me.txt_法人番号9.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; dd" & _
    "o-char-set: 1"
        Me.txt_法人番号9.Text = "9"
        Me.txt_法人番号9.Top = CType(6.732284!, Single)
        Me.txt_法人番号9.Width = CType(0.1181102!, Single)
        '
        'txt_法人番号10
        '
        Me.txt_法人番号10.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_法人番号10.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_法人番号10.Height = CType(0.1917324!, Single)
        Me.txt_法人番号10.Left = CType(2.183071!, Single)
        Me.txt_法人番号10.Name = "txt_法人番号10"
        Me.txt_法人番号10.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; dd" & _
    "o-char-set: 1"
        Me.txt_法人番号10.Text = "9"
        Me.txt_法人番号10.Top = CType(6.732284!, Single)
        Me.txt_法人番号10.Width = CType(0.1181102!, Single)
        '
        'txt_法人番号2
        '
        Me.txt_法人番号2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_法人番号2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_法人番号2.Height = CType(0.1917324!, Single)
        Me.txt_法人番号2.Left = CType(1.238189!, Single)
        Me.txt_法人番号2.Name = "txt_法人番号2"
        Me.txt_法人番号2.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; dd" & _
    "o-char-set: 1"
        Me.txt_法人番号2.Text = "9"
        Me.txt_法人番号2.Top = CType(6.732284!, Single)
        Me.txt_法人番号2.Width = CType(0.1181102!, Single)
        '
        'txt_法人番号11
        '
        Me.txt_法人番号11.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_法人番号11.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_法人番号11.Height = CType(0.1917324!, Single)
        Me.txt_法人番号11.Left = CType(2.301181!, Single)
        Me.txt_法人番号11.Name = "txt_法人番号11"
        Me.txt_法人番号11.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; dd" & _
    "o-char-set: 1"
        Me.txt_法人番号11.Text = "9"
        Me.txt_法人番号11.Top = CType(6.732284!, Single)
        Me.txt_法人番号11.Width = CType(0.1181102!, Single)
        '
        'txt_法人番号12
        '
        Me.txt_法人番号12.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_法人番号12.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_法人番号12.Height = CType(0.1917324!, Single)
        Me.txt_法人番号12.Left = CType(2.419291!, Single)
        Me.txt_法人番号12.Name = "txt_法人番号12"
        Me.txt_法人番号12.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; dd" & _
    "o-char-set: 1"
        Me.txt_法人番号12.Text = "9"
        Me.txt_法人番号12.Top = CType(6.732284!, Single)
        Me.txt_法人番号12.Width = CType(0.1181102!, Single)
        '
        'txt_法人番号13
        '
        Me.txt_法人番号13.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_法人番号13.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_法人番号13.Height = CType(0.1917324!, Single)
        Me.txt_法人番号13.Left = CType(2.537401!, Single)
        Me.txt_法人番号13.Name = "txt_法人番号13"
        Me.txt_法人番号13.Style = "font-family: ＭＳ Ｐ明朝; font-size: 6.5pt; text-align: center; vertical-align: middle; dd" & _
    "o-char-set: 1"
        Me.txt_法人番号13.Text = "9"
        Me.txt_法人番号13.Top = CType(6.732284!, Single)
        Me.txt_法人番号13.Width = CType(0.1181102!, Single)
        '
        'lbl_備考
        '
        Me.lbl_備考.Height = CType(0.125!, Single)
        Me.lbl_備考.HyperLink = Nothing
        Me.lbl_備考.Left = CType(4.892127!, Single)
        Me.lbl_備考.Name = "lbl_備考"
        Me.lbl_備考.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5pt; text-align: left; vertical-align: t" & _
    "op; ddo-char-set: 1"
        Me.lbl_備考.Text = "(備考)"
        Me.lbl_備考.Top = CType(4.369685!, Single)
        Me.lbl_備考.Width = CType(0.2755909!, Single)
        '
        'Line_16未満1
        '
        Me.Line_16未満1.Height = CType(0.109055!, Single)
        Me.Line_16未満1.Left = CType(2.884253!, Single)
        Me.Line_16未満1.LineWeight = 1.0!
        Me.Line_16未満1.Name = "Line_16未満1"
        Me.Line_16未満1.Top = CType(4.654725!, Single)
        Me.Line_16未満1.Width = CType(1.944094!, Single)
        Me.Line_16未満1.X1 = 4.828347!
        Me.Line_16未満1.X2 = 2.884253!
        Me.Line_16未満1.Y1 = 4.654725!
        Me.Line_16未満1.Y2 = 4.76378!
        '
        'Line_16未満2
        '
        Me.Line_16未満2.Height = CType(0.1019678!, Single)
        Me.Line_16未満2.Left = CType(2.870473!, Single)
        Me.Line_16未満2.LineWeight = 1.0!
        Me.Line_16未満2.Name = "Line_16未満2"
        Me.Line_16未満2.Top = CType(5.118111!, Single)
        Me.Line_16未満2.Width = CType(1.957874!, Single)
        Me.Line_16未満2.X1 = 4.828347!
        Me.Line_16未満2.X2 = 2.870473!
        Me.Line_16未満2.Y1 = 5.118111!
        Me.Line_16未満2.Y2 = 5.220079!
        '
        'Line_16未満3
        '
        Me.Line_16未満3.Height = CType(0.1181111!, Single)
        Me.Line_16未満3.Left = CType(2.884253!, Single)
        Me.Line_16未満3.LineWeight = 1.0!
        Me.Line_16未満3.Name = "Line_16未満3"
        Me.Line_16未満3.Top = CType(5.551181!, Single)
        Me.Line_16未満3.Width = CType(1.968504!, Single)
        Me.Line_16未満3.X1 = 4.852757!
        Me.Line_16未満3.X2 = 2.884253!
        Me.Line_16未満3.Y1 = 5.551181!
        Me.Line_16未満3.Y2 = 5.669292!
        '
        'Line_16未満4
        '
        Me.Line_16未満4.Height = CType(0.1177173!, Single)
        Me.Line_16未満4.Left = CType(2.889371!, Single)
        Me.Line_16未満4.LineWeight = 1.0!
        Me.Line_16未満4.Name = "Line_16未満4"
        Me.Line_16未満4.Top = CType(5.984646!, Single)
        Me.Line_16未満4.Width = CType(1.963386!, Single)
        Me.Line_16未満4.X1 = 4.852757!
        Me.Line_16未満4.X2 = 2.889371!
        Me.Line_16未満4.Y1 = 5.984646!
        Me.Line_16未満4.Y2 = 6.102363!
        '
        'line_個人番号
        '
        Me.line_個人番号.Height = CType(0.1574803!, Single)
        Me.line_個人番号.Left = CType(3.198426!, Single)
        Me.line_個人番号.LineWeight = 1.0!
        Me.line_個人番号.Name = "line_個人番号"
        Me.line_個人番号.Top = CType(0.3937008!, Single)
        Me.line_個人番号.Visible = False
        Me.line_個人番号.Width = CType(2.126772!, Single)
        Me.line_個人番号.X1 = 5.325198!
        Me.line_個人番号.X2 = 3.198426!
        Me.line_個人番号.Y1 = 0.3937008!
        Me.line_個人番号.Y2 = 0.5511811!
        '
        'Label91
        '
        Me.Label91.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label91.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label91.Height = CType(0.125!, Single)
        Me.Label91.HyperLink = Nothing
        Me.Label91.Left = CType(1.796851!, Single)
        Me.Label91.Name = "Label91"
        Me.Label91.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5pt; text-align: center; vertical-align:" & _
    " middle; ddo-char-set: 1"
        Me.Label91.Text = "寡婦"
        Me.Label91.Top = CType(6.109449!, Single)
        Me.Label91.Width = CType(0.4267716!, Single)
        '
        'Label94
        '
        Me.Label94.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label94.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label94.Height = CType(0.4401572!, Single)
        Me.Label94.HyperLink = Nothing
        Me.Label94.Left = CType(0.4614173!, Single)
        Me.Label94.Name = "Label94"
        Me.Label94.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertical-align:" & _
    " middle; ddo-char-set: 1"
        Me.Label94.Text = "1"
        Me.Label94.Top = CType(4.339174!, Single)
        Me.Label94.Width = CType(0.1437008!, Single)
        '
        'Label119
        '
        Me.Label119.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label119.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label119.Height = CType(0.4401572!, Single)
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = CType(0.4614173!, Single)
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5pt; text-align: center; vertical-align:" & _
    " middle; ddo-char-set: 1"
        Me.Label119.Text = "3"
        Me.Label119.Top = CType(5.219685!, Single)
        Me.Label119.Width = CType(0.1437008!, Single)
        '
        'Label120
        '
        Me.Label120.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label120.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label120.Height = CType(0.4401572!, Single)
        Me.Label120.HyperLink = Nothing
        Me.Label120.Left = CType(0.4614173!, Single)
        Me.Label120.Name = "Label120"
        Me.Label120.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertical-align:" & _
    " middle; ddo-char-set: 1"
        Me.Label120.Text = "2"
        Me.Label120.Top = CType(4.779528!, Single)
        Me.Label120.Width = CType(0.1437008!, Single)
        '
        'line_備考1
        '
        Me.line_備考1.Height = CType(1.762731!, Single)
        Me.line_備考1.Left = CType(4.892127!, Single)
        Me.line_備考1.LineWeight = 1.0!
        Me.line_備考1.Name = "line_備考1"
        Me.line_備考1.Top = CType(4.339632!, Single)
        Me.line_備考1.Visible = False
        Me.line_備考1.Width = CType(0.4171591!, Single)
        Me.line_備考1.X1 = 4.892127!
        Me.line_備考1.X2 = 5.309286!
        Me.line_備考1.Y1 = 6.102363!
        Me.line_備考1.Y2 = 4.339632!
        '
        'Label118
        '
        Me.Label118.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label118.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label118.Height = CType(0.4401572!, Single)
        Me.Label118.HyperLink = Nothing
        Me.Label118.Left = CType(0.4614173!, Single)
        Me.Label118.Name = "Label118"
        Me.Label118.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertical-align:" & _
    " middle; ddo-char-set: 1"
        Me.Label118.Text = "4"
        Me.Label118.Top = CType(5.669292!, Single)
        Me.Label118.Width = CType(0.1437008!, Single)
        '
        'Label125
        '
        Me.Label125.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Dot
        Me.Label125.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label125.Height = CType(0.1181104!, Single)
        Me.Label125.HyperLink = Nothing
        Me.Label125.Left = CType(0.6051182!, Single)
        Me.Label125.Name = "Label125"
        Me.Label125.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 4pt; text-align: center; vertical-align:" & _
    " middle; ddo-char-set: 1"
        Me.Label125.Text = "（フリガナ）"
        Me.Label125.Top = CType(4.330709!, Single)
        Me.Label125.Width = CType(0.3307089!, Single)
        '
        'Label126
        '
        Me.Label126.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label126.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label126.Height = CType(0.2527559!, Single)
        Me.Label126.HyperLink = Nothing
        Me.Label126.Left = CType(0.6933072!, Single)
        Me.Label126.Name = "Label126"
        Me.Label126.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 4pt; text-align: center; vertical-align:" & _
    " middle; ddo-char-set: 1"
        Me.Label126.Text = "住宅借入金等 特別控除適用数"
        Me.Label126.Top = CType(3.390551!, Single)
        Me.Label126.Width = CType(0.4401575!, Single)
        '
        'Label127
        '
        Me.Label127.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label127.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label127.Height = CType(0.4401572!, Single)
        Me.Label127.HyperLink = Nothing
        Me.Label127.Left = CType(2.726772!, Single)
        Me.Label127.Name = "Label127"
        Me.Label127.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertical-align:" & _
    " middle; ddo-char-set: 1"
        Me.Label127.Text = "1"
        Me.Label127.Top = CType(4.330709!, Single)
        Me.Label127.Width = CType(0.1437008!, Single)
        '
        'Label128
        '
        Me.Label128.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label128.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label128.Height = CType(0.4401572!, Single)
        Me.Label128.HyperLink = Nothing
        Me.Label128.Left = CType(2.726772!, Single)
        Me.Label128.Name = "Label128"
        Me.Label128.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5pt; text-align: center; vertical-align:" & _
    " middle; ddo-char-set: 1"
        Me.Label128.Text = "3"
        Me.Label128.Top = CType(5.229528!, Single)
        Me.Label128.Width = CType(0.1437008!, Single)
        '
        'Label129
        '
        Me.Label129.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label129.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label129.Height = CType(0.4401572!, Single)
        Me.Label129.HyperLink = Nothing
        Me.Label129.Left = CType(2.726772!, Single)
        Me.Label129.Name = "Label129"
        Me.Label129.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertical-align:" & _
    " middle; ddo-char-set: 1"
        Me.Label129.Text = "2"
        Me.Label129.Top = CType(4.779922!, Single)
        Me.Label129.Width = CType(0.1437008!, Single)
        '
        'Label130
        '
        Me.Label130.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label130.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label130.Height = CType(0.4401572!, Single)
        Me.Label130.HyperLink = Nothing
        Me.Label130.Left = CType(2.726772!, Single)
        Me.Label130.Name = "Label130"
        Me.Label130.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 6pt; text-align: center; vertical-align:" & _
    " middle; ddo-char-set: 1"
        Me.Label130.Text = "4"
        Me.Label130.Top = CType(5.669292!, Single)
        Me.Label130.Width = CType(0.1437008!, Single)
        '
        'Label5
        '
        Me.Label5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Height = CType(0.4417325!, Single)
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = CType(4.468504!, Single)
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5pt; text-align: center; vertical-align:" & _
    " middle; ddo-char-set: 1"
        Me.Label5.Text = "旧長期損害       保険料の金額"
        Me.Label5.Top = CType(3.896063!, Single)
        Me.Label5.Width = CType(0.484252!, Single)
        '
        'Label121
        '
        Me.Label121.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label121.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label121.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label121.Height = CType(0.3149607!, Single)
        Me.Label121.HyperLink = Nothing
        Me.Label121.Left = CType(2.140551!, Single)
        Me.Label121.Name = "Label121"
        Me.Label121.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 4pt; text-align: center; vertical-align:" & _
    " middle; ddo-char-set: 1"
        Me.Label121.Text = "区　分"
        Me.Label121.Top = CType(3.897638!, Single)
        Me.Label121.Width = CType(0.1338582!, Single)
        '
        'Label122
        '
        Me.Label122.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label122.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label122.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label122.Height = CType(0.2527559!, Single)
        Me.Label122.HyperLink = Nothing
        Me.Label122.Left = CType(3.000787!, Single)
        Me.Label122.Name = "Label122"
        Me.Label122.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 4pt; text-align: center; vertical-align:" & _
    " middle; ddo-char-set: 1"
        Me.Label122.Text = "住宅借入金等特別 　控除区分(2回目)"
        Me.Label122.Top = CType(3.643307!, Single)
        Me.Label122.Width = CType(0.5527558!, Single)
        '
        'Label123
        '
        Me.Label123.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label123.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label123.Height = CType(0.2527559!, Single)
        Me.Label123.HyperLink = Nothing
        Me.Label123.Left = CType(3.002363!, Single)
        Me.Label123.Name = "Label123"
        Me.Label123.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 4pt; text-align: center; vertical-align:" & _
    " middle; ddo-char-set: 1"
        Me.Label123.Text = "住宅借入金等特別 　控除区分(1回目)"
        Me.Label123.Top = CType(3.385827!, Single)
        Me.Label123.Width = CType(0.5527558!, Single)
        '
        'Label124
        '
        Me.Label124.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label124.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label124.Height = CType(0.2527559!, Single)
        Me.Label124.HyperLink = Nothing
        Me.Label124.Left = CType(2.590551!, Single)
        Me.Label124.Name = "Label124"
        Me.Label124.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 5pt; text-align: center; vertical-align:" & _
    " middle; ddo-char-set: 1"
        Me.Label124.Text = "介護医療保 険料の金額"
        Me.Label124.Top = CType(3.137795!, Single)
        Me.Label124.Width = CType(0.4062994!, Single)
        '
        'Label131
        '
        Me.Label131.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label131.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label131.Height = CType(0.2527559!, Single)
        Me.Label131.HyperLink = Nothing
        Me.Label131.Left = CType(1.648425!, Single)
        Me.Label131.Name = "Label131"
        Me.Label131.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 4.5pt; text-align: center; vertical-ali" & _
    "gn: middle; ddo-char-set: 1"
        Me.Label131.Text = "旧生命保険料" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "の金額"
        Me.Label131.Top = CType(3.137795!, Single)
        Me.Label131.Width = CType(0.4500004!, Single)
        '
        'Label132
        '
        Me.Label132.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label132.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label132.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label132.Height = CType(0.2527559!, Single)
        Me.Label132.HyperLink = Nothing
        Me.Label132.Left = CType(0.6933072!, Single)
        Me.Label132.Name = "Label132"
        Me.Label132.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 4pt; text-align: center; vertical-align:" & _
    " middle; ddo-char-set: 1"
        Me.Label132.Text = "住宅借入金等 特別控除可能額"
        Me.Label132.Top = CType(3.644882!, Single)
        Me.Label132.Width = CType(0.4401575!, Single)
        '
        'Label133
        '
        Me.Label133.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label133.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label133.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label133.Height = CType(0.5748028!, Single)
        Me.Label133.HyperLink = Nothing
        Me.Label133.Left = CType(6.827953!, Single)
        Me.Label133.Name = "Label133"
        Me.Label133.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 14.25pt; text-align: center; vertical-al" & _
    "ign: middle; ddo-char-set: 128"
        Me.Label133.Text = "27.255→27.26"
        Me.Label133.Top = CType(4.543307!, Single)
        Me.Label133.Width = CType(2.510631!, Single)
        '
        'Label134
        '
        Me.Label134.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label134.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label134.Height = CType(0.2527559!, Single)
        Me.Label134.HyperLink = Nothing
        Me.Label134.Left = CType(4.002362!, Single)
        Me.Label134.Name = "Label134"
        Me.Label134.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 4pt; text-align: center; vertical-align:" & _
    " middle; ddo-char-set: 1"
        Me.Label134.Text = "住宅借入金等" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "年末残高(１回目)"
        Me.Label134.Top = CType(3.385827!, Single)
        Me.Label134.Width = CType(0.4874017!, Single)
        '
        'Label135
        '
        Me.Label135.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label135.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label135.Height = CType(0.2527559!, Single)
        Me.Label135.HyperLink = Nothing
        Me.Label135.Left = CType(4.002362!, Single)
        Me.Label135.Name = "Label135"
        Me.Label135.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 4pt; text-align: center; vertical-align:" & _
    " middle; ddo-char-set: 1"
        Me.Label135.Text = "住宅借入金等" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "年末残高(２回目)"
        Me.Label135.Top = CType(3.643307!, Single)
        Me.Label135.Width = CType(0.4874017!, Single)
        '
        'Label136
        '
        Me.Label136.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Dot
        Me.Label136.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label136.Height = CType(0.1181104!, Single)
        Me.Label136.HyperLink = Nothing
        Me.Label136.Left = CType(0.6051182!, Single)
        Me.Label136.Name = "Label136"
        Me.Label136.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 4pt; text-align: center; vertical-align:" & _
    " middle; ddo-char-set: 1"
        Me.Label136.Text = "（フリガナ）"
        Me.Label136.Top = CType(4.779528!, Single)
        Me.Label136.Width = CType(0.3307089!, Single)
        '
        'Label137
        '
        Me.Label137.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Dot
        Me.Label137.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label137.Height = CType(0.1181104!, Single)
        Me.Label137.HyperLink = Nothing
        Me.Label137.Left = CType(0.6051182!, Single)
        Me.Label137.Name = "Label137"
        Me.Label137.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 4pt; text-align: center; vertical-align:" & _
    " middle; ddo-char-set: 1"
        Me.Label137.Text = "（フリガナ）"
        Me.Label137.Top = CType(5.219685!, Single)
        Me.Label137.Width = CType(0.3307089!, Single)
        '
        'Label138
        '
        Me.Label138.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Dot
        Me.Label138.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label138.Height = CType(0.1181104!, Single)
        Me.Label138.HyperLink = Nothing
        Me.Label138.Left = CType(0.6051182!, Single)
        Me.Label138.Name = "Label138"
        Me.Label138.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 4pt; text-align: center; vertical-align:" & _
    " middle; ddo-char-set: 1"
        Me.Label138.Text = "（フリガナ）"
        Me.Label138.Top = CType(5.662205!, Single)
        Me.Label138.Width = CType(0.3307089!, Single)
        '
        'Label139
        '
        Me.Label139.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Dot
        Me.Label139.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label139.Height = CType(0.1181104!, Single)
        Me.Label139.HyperLink = Nothing
        Me.Label139.Left = CType(2.884253!, Single)
        Me.Label139.Name = "Label139"
        Me.Label139.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 4pt; text-align: center; vertical-align:" & _
    " middle; ddo-char-set: 1"
        Me.Label139.Text = "（フリガナ）"
        Me.Label139.Top = CType(4.337796!, Single)
        Me.Label139.Width = CType(0.3744095!, Single)
        '
        'Label140
        '
        Me.Label140.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Dot
        Me.Label140.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label140.Height = CType(0.1181104!, Single)
        Me.Label140.HyperLink = Nothing
        Me.Label140.Left = CType(2.884253!, Single)
        Me.Label140.Name = "Label140"
        Me.Label140.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 4pt; text-align: center; vertical-align:" & _
    " middle; ddo-char-set: 1"
        Me.Label140.Text = "（フリガナ）"
        Me.Label140.Top = CType(4.779921!, Single)
        Me.Label140.Width = CType(0.3744095!, Single)
        '
        'Label141
        '
        Me.Label141.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Dot
        Me.Label141.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label141.Height = CType(0.1181104!, Single)
        Me.Label141.HyperLink = Nothing
        Me.Label141.Left = CType(2.884253!, Single)
        Me.Label141.Name = "Label141"
        Me.Label141.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 4pt; text-align: center; vertical-align:" & _
    " middle; ddo-char-set: 1"
        Me.Label141.Text = "（フリガナ）"
        Me.Label141.Top = CType(5.220078!, Single)
        Me.Label141.Width = CType(0.3744095!, Single)
        '
        'Label142
        '
        Me.Label142.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Dot
        Me.Label142.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label142.Height = CType(0.1181104!, Single)
        Me.Label142.HyperLink = Nothing
        Me.Label142.Left = CType(2.884253!, Single)
        Me.Label142.Name = "Label142"
        Me.Label142.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 4pt; text-align: center; vertical-align:" & _
    " middle; ddo-char-set: 1"
        Me.Label142.Text = "（フリガナ）"
        Me.Label142.Top = CType(5.669685!, Single)
        Me.Label142.Width = CType(0.3744095!, Single)
        '
        'Label143
        '
        Me.Label143.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label143.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label143.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label143.Height = CType(0.3149607!, Single)
        Me.Label143.HyperLink = Nothing
        Me.Label143.Left = CType(4.474017!, Single)
        Me.Label143.Name = "Label143"
        Me.Label143.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 4pt; text-align: center; vertical-align:" & _
    " middle; ddo-char-set: 1"
        Me.Label143.Text = "区　分"
        Me.Label143.Top = CType(4.779921!, Single)
        Me.Label143.Width = CType(0.1338582!, Single)
        '
        'Label144
        '
        Me.Label144.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label144.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label144.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label144.Height = CType(0.3149607!, Single)
        Me.Label144.HyperLink = Nothing
        Me.Label144.Left = CType(4.474017!, Single)
        Me.Label144.Name = "Label144"
        Me.Label144.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 4pt; text-align: center; vertical-align:" & _
    " middle; ddo-char-set: 1"
        Me.Label144.Text = "区　分"
        Me.Label144.Top = CType(4.337796!, Single)
        Me.Label144.Width = CType(0.1338582!, Single)
        '
        'Label145
        '
        Me.Label145.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label145.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label145.Height = CType(0.3149607!, Single)
        Me.Label145.HyperLink = Nothing
        Me.Label145.Left = CType(2.140551!, Single)
        Me.Label145.Name = "Label145"
        Me.Label145.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 4pt; text-align: center; vertical-align:" & _
    " middle; ddo-char-set: 1"
        Me.Label145.Text = "区　分"
        Me.Label145.Top = CType(5.662205!, Single)
        Me.Label145.Width = CType(0.1338582!, Single)
        '
        'Label146
        '
        Me.Label146.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label146.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label146.Height = CType(0.3149607!, Single)
        Me.Label146.HyperLink = Nothing
        Me.Label146.Left = CType(2.140551!, Single)
        Me.Label146.Name = "Label146"
        Me.Label146.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 4pt; text-align: center; vertical-align:" & _
    " middle; ddo-char-set: 1"
        Me.Label146.Text = "区　分"
        Me.Label146.Top = CType(5.219685!, Single)
        Me.Label146.Width = CType(0.1338582!, Single)
        '
        'Label147
        '
        Me.Label147.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label147.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label147.Height = CType(0.3149607!, Single)
        Me.Label147.HyperLink = Nothing
        Me.Label147.Left = CType(2.140551!, Single)
        Me.Label147.Name = "Label147"
        Me.Label147.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 4pt; text-align: center; vertical-align:" & _
    " middle; ddo-char-set: 1"
        Me.Label147.Text = "区　分"
        Me.Label147.Top = CType(4.779528!, Single)
        Me.Label147.Width = CType(0.1338582!, Single)
        '
        'Label148
        '
        Me.Label148.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label148.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label148.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label148.Height = CType(0.3149607!, Single)
        Me.Label148.HyperLink = Nothing
        Me.Label148.Left = CType(2.140551!, Single)
        Me.Label148.Name = "Label148"
        Me.Label148.Style = "color: Black; font-family: ＭＳ Ｐ明朝; font-size: 4pt; text-align: center; vertical-align:" & _
    " middle; ddo-char-set: 1"
        Me.Label148.Text = "区　分"
        Me.Label148.Top = CType(4.33937!, Single)
        Me.Label148.Width = CType(0.1338582!, Single)
        '
        'Label149
        '
        Me.Label149.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label149.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label149.Height = CType(0.2527559!, Single)
        Me.Label149.HyperLink = Nothing
        Me.Label149.Left = CType(4.468504!, Single)
        Me.Label149.Name = "Label149"
    End Sub

End Class
