Partial Class rptSLY0561_銀行振込一覧表
    Inherits GrapeCity.ActiveReports.SectionReport

#Region "ActiveReports デザイナで生成されたコード "

    Public Sub New()
        MyBase.New()
        '    Do not remove or move this call to InitializeComponent().
        Me.InitializeComponent()

    End Sub

#End Region

    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private Label As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_タイトル As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private txt_会社名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Line As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private txt_印刷日 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private txt_Page As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_MaxPage As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_出勤 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_出勤時間 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_口座番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_口座種別名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_支店名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_銀行名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_休出 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private TextBox26 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private TextBox14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
  Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptSLY0561_銀行振込一覧表))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Label = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl_タイトル = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txt_会社名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txt_印刷日 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txt_Page = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_MaxPage = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_出勤 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_出勤時間 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_口座番号 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_口座種別名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_支店名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_銀行名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_休出 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox26 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        CType(Me.Label, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_タイトル, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_会社名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_印刷日, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Page, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_MaxPage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_出勤, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_出勤時間, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_口座番号, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_口座種別名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_支店名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_銀行名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_休出, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txt_出勤, Me.txt_出勤時間, Me.txt_口座番号, Me.txt_口座種別名, Me.txt_支店名, Me.txt_銀行名, Me.txt_休出})
        Me.Detail.Height = 0.2388889!
        Me.Detail.Name = "Detail"
        '
        'ReportHeader
        '
        Me.ReportHeader.Height = 0.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox26, Me.Label6, Me.Label7, Me.TextBox14, Me.Line2})
        Me.ReportFooter.Name = "ReportFooter"
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label, Me.lbl_タイトル, Me.Label17, Me.Label14, Me.Label16, Me.Label11, Me.Label12, Me.Label9, Me.Label10, Me.txt_会社名, Me.Line, Me.Line1, Me.txt_印刷日, Me.Label20, Me.Label8, Me.Label28, Me.txt_Page, Me.txt_MaxPage})
        Me.PageHeader.Height = 1.177083!
        Me.PageHeader.Name = "PageHeader"
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'Label
        '
        Me.Label.Height = 0.25!
        Me.Label.HyperLink = Nothing
        Me.Label.Left = 3.0!
        Me.Label.Name = "Label"
        Me.Label.Style = "color: Black; font-size: 15.75pt; font-weight: bold; text-align: center"
        Me.Label.Text = "銀　行　振　込　一　覧　表"
        Me.Label.Top = 0.0!
        Me.Label.Width = 4.0!
        '
        'lbl_タイトル
        '
        Me.lbl_タイトル.Height = 0.1875!
        Me.lbl_タイトル.HyperLink = Nothing
        Me.lbl_タイトル.Left = 4.0!
        Me.lbl_タイトル.Name = "lbl_タイトル"
        Me.lbl_タイトル.Style = "color: Black; font-size: 9pt; text-align: center; vertical-align: middle; ddo-ch" &
    "ar-set: 1"
        Me.lbl_タイトル.Text = "種別"
        Me.lbl_タイトル.Top = 0.3035715!
        Me.lbl_タイトル.Width = 2.0!
        '
        'Label17
        '
        Me.Label17.Height = 0.1875!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 0.9285715!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "color: Black; font-size: 9pt; text-align: center; vertical-align: middle; ddo-ch" &
    "ar-set: 1"
        Me.Label17.Text = "氏　　　名"
        Me.Label17.Top = 0.857143!
        Me.Label17.Width = 1.571428!
        '
        'Label14
        '
        Me.Label14.Height = 0.1875!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 0.07142854!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "color: Black; font-size: 8pt; text-align: center; vertical-align: middle; ddo-ch" &
    "ar-set: 1"
        Me.Label14.Text = "社員番号"
        Me.Label14.Top = 0.857143!
        Me.Label14.Width = 0.75!
        '
        'Label16
        '
        Me.Label16.Height = 0.1875!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 3.928571!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "color: Black; font-size: 8pt; text-align: center; vertical-align: middle; ddo-ch" &
    "ar-set: 1"
        Me.Label16.Text = "支店名"
        Me.Label16.Top = 0.857143!
        Me.Label16.Width = 1.428572!
        '
        'Label11
        '
        Me.Label11.Height = 0.1875!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 5.357143!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-size: 8pt; text-align: center; vertical-align: middle; ddo-ch" &
    "ar-set: 1"
        Me.Label11.Text = "口座種別"
        Me.Label11.Top = 0.857143!
        Me.Label11.Width = 0.7142861!
        '
        'Label12
        '
        Me.Label12.Height = 0.1875!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 6.071429!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-size: 8pt; text-align: center; vertical-align: middle; ddo-ch" &
    "ar-set: 1"
        Me.Label12.Text = "口座番号"
        Me.Label12.Top = 0.857143!
        Me.Label12.Width = 1.428572!
        '
        'Label9
        '
        Me.Label9.Height = 0.1875!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 2.5!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-size: 8pt; text-align: center; vertical-align: middle; ddo-ch" &
    "ar-set: 1"
        Me.Label9.Text = "銀行名"
        Me.Label9.Top = 0.857143!
        Me.Label9.Width = 1.428572!
        '
        'Label10
        '
        Me.Label10.Height = 0.1875!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 7.5!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-size: 8pt; text-align: center; vertical-align: middle; ddo-ch" &
    "ar-set: 1"
        Me.Label10.Text = "金額"
        Me.Label10.Top = 0.857143!
        Me.Label10.Width = 1.428572!
        '
        'txt_会社名
        '
        Me.txt_会社名.DataField = "会社名"
        Me.txt_会社名.Height = 0.1875!
        Me.txt_会社名.Left = 0.0!
        Me.txt_会社名.Name = "txt_会社名"
        Me.txt_会社名.Style = "color: Black; font-size: 11.25pt; vertical-align: middle"
        Me.txt_会社名.Text = "TextBox"
        Me.txt_会社名.Top = 0.5178573!
        Me.txt_会社名.Width = 2.142857!
        '
        'Line
        '
        Me.Line.Height = 0.0!
        Me.Line.Left = 0.0!
        Me.Line.LineWeight = 1.0!
        Me.Line.Name = "Line"
        Me.Line.Top = 0.7857146!
        Me.Line.Width = 9.785715!
        Me.Line.X1 = 0.0!
        Me.Line.X2 = 9.785715!
        Me.Line.Y1 = 0.7857146!
        Me.Line.Y2 = 0.7857146!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.0!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 1.142857!
        Me.Line1.Width = 9.785715!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 9.785715!
        Me.Line1.Y1 = 1.142857!
        Me.Line1.Y2 = 1.142857!
        '
        'txt_印刷日
        '
        Me.txt_印刷日.Height = 0.1875!
        Me.txt_印刷日.Left = 8.571424!
        Me.txt_印刷日.Name = "txt_印刷日"
        Me.txt_印刷日.OutputFormat = resources.GetString("txt_印刷日.OutputFormat")
        Me.txt_印刷日.Style = "color: Black; font-size: 9pt; text-align: left; vertical-align: middle"
        Me.txt_印刷日.Text = "平成20年12月31日"
        Me.txt_印刷日.Top = 0.3035715!
        Me.txt_印刷日.Width = 1.142857!
        '
        'Label20
        '
        Me.Label20.Height = 0.1875!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 7.928569!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "color: Black; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label20.Text = "印刷日："
        Me.Label20.Top = 0.3035715!
        Me.Label20.Width = 0.6428566!
        '
        'Label8
        '
        Me.Label8.Height = 0.2!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 8.071424!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = ""
        Me.Label8.Text = "ページ："
        Me.Label8.Top = 0.07142854!
        Me.Label8.Width = 0.5625!
        '
        'Label28
        '
        Me.Label28.Height = 0.2!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 8.883924!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = ""
        Me.Label28.Text = "/"
        Me.Label28.Top = 0.07142854!
        Me.Label28.Width = 0.125!
        '
        'txt_Page
        '
        Me.txt_Page.Height = 0.2!
        Me.txt_Page.Left = 8.633924!
        Me.txt_Page.Name = "txt_Page"
        Me.txt_Page.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.txt_Page.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.PageCount
        Me.txt_Page.Text = "99"
        Me.txt_Page.Top = 0.07142854!
        Me.txt_Page.Width = 0.25!
        '
        'txt_MaxPage
        '
        Me.txt_MaxPage.Height = 0.2!
        Me.txt_MaxPage.Left = 9.008924!
        Me.txt_MaxPage.Name = "txt_MaxPage"
        Me.txt_MaxPage.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.PageCount
        Me.txt_MaxPage.Text = "99"
        Me.txt_MaxPage.Top = 0.07142854!
        Me.txt_MaxPage.Width = 0.25!
        '
        'txt_出勤
        '
        Me.txt_出勤.DataField = "社員番号"
        Me.txt_出勤.Height = 0.2142858!
        Me.txt_出勤.Left = 0.0!
        Me.txt_出勤.Name = "txt_出勤"
        Me.txt_出勤.OutputFormat = resources.GetString("txt_出勤.OutputFormat")
        Me.txt_出勤.Style = "color: Black; font-size: 10pt; text-align: right; vertical-align: middle"
        Me.txt_出勤.Text = "99"
        Me.txt_出勤.Top = 0.0!
        Me.txt_出勤.Width = 0.7142854!
        '
        'txt_出勤時間
        '
        Me.txt_出勤時間.DataField = "支給金額"
        Me.txt_出勤時間.Height = 0.2142858!
        Me.txt_出勤時間.Left = 7.5!
        Me.txt_出勤時間.Name = "txt_出勤時間"
        Me.txt_出勤時間.OutputFormat = resources.GetString("txt_出勤時間.OutputFormat")
        Me.txt_出勤時間.Style = "color: Black; font-size: 10pt; text-align: right; vertical-align: middle"
        Me.txt_出勤時間.Text = "99"
        Me.txt_出勤時間.Top = 0.0!
        Me.txt_出勤時間.Width = 1.428572!
        '
        'txt_口座番号
        '
        Me.txt_口座番号.DataField = "口座番号"
        Me.txt_口座番号.Height = 0.2142858!
        Me.txt_口座番号.Left = 6.071429!
        Me.txt_口座番号.Name = "txt_口座番号"
        Me.txt_口座番号.OutputFormat = resources.GetString("txt_口座番号.OutputFormat")
        Me.txt_口座番号.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.txt_口座番号.Text = "99"
        Me.txt_口座番号.Top = 0.0!
        Me.txt_口座番号.Width = 1.428572!
        '
        'txt_口座種別名
        '
        Me.txt_口座種別名.DataField = "口座種別名"
        Me.txt_口座種別名.Height = 0.2142858!
        Me.txt_口座種別名.Left = 5.357143!
        Me.txt_口座種別名.Name = "txt_口座種別名"
        Me.txt_口座種別名.OutputFormat = resources.GetString("txt_口座種別名.OutputFormat")
        Me.txt_口座種別名.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.txt_口座種別名.Text = "99"
        Me.txt_口座種別名.Top = 0.0!
        Me.txt_口座種別名.Width = 0.7142861!
        '
        'txt_支店名
        '
        Me.txt_支店名.DataField = "支店名"
        Me.txt_支店名.Height = 0.2142857!
        Me.txt_支店名.Left = 3.928571!
        Me.txt_支店名.Name = "txt_支店名"
        Me.txt_支店名.OutputFormat = resources.GetString("txt_支店名.OutputFormat")
        Me.txt_支店名.Style = "color: Black; font-size: 10pt; text-align: left; vertical-align: middle"
        Me.txt_支店名.Text = "99"
        Me.txt_支店名.Top = 0.0!
        Me.txt_支店名.Width = 1.428572!
        '
        'txt_銀行名
        '
        Me.txt_銀行名.DataField = "銀行名"
        Me.txt_銀行名.Height = 0.2142858!
        Me.txt_銀行名.Left = 2.5!
        Me.txt_銀行名.Name = "txt_銀行名"
        Me.txt_銀行名.OutputFormat = resources.GetString("txt_銀行名.OutputFormat")
        Me.txt_銀行名.Style = "color: Black; font-size: 10pt; text-align: left; vertical-align: middle"
        Me.txt_銀行名.Text = "99"
        Me.txt_銀行名.Top = 0.0!
        Me.txt_銀行名.Width = 1.428572!
        '
        'txt_休出
        '
        Me.txt_休出.DataField = "氏名"
        Me.txt_休出.Height = 0.2142858!
        Me.txt_休出.Left = 0.857143!
        Me.txt_休出.Name = "txt_休出"
        Me.txt_休出.OutputFormat = resources.GetString("txt_休出.OutputFormat")
        Me.txt_休出.Style = "color: Black; font-size: 10pt; text-align: left; vertical-align: middle"
        Me.txt_休出.Text = "99"
        Me.txt_休出.Top = 0.0!
        Me.txt_休出.Width = 1.571428!
        '
        'TextBox26
        '
        Me.TextBox26.DataField = "氏名"
        Me.TextBox26.Height = 0.2142858!
        Me.TextBox26.Left = 1.72619!
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.OutputFormat = resources.GetString("TextBox26.OutputFormat")
        Me.TextBox26.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox26.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.TextBox26.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.TextBox26.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox26.Text = "99"
        Me.TextBox26.Top = 0.0!
        Me.TextBox26.Width = 0.2008929!
        '
        'Label6
        '
        Me.Label6.Height = 0.2142857!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 1.072917!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle; ddo-ch" &
    "ar-set: 1"
        Me.Label6.Text = "【　合　計　"
        Me.Label6.Top = 0.0!
        Me.Label6.Width = 0.6428573!
        '
        'Label7
        '
        Me.Label7.Height = 0.2142857!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 1.947917!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle; ddo-ch" &
    "ar-set: 1"
        Me.Label7.Text = "口　】"
        Me.Label7.Top = 0.0!
        Me.Label7.Width = 0.3363096!
        '
        'TextBox14
        '
        Me.TextBox14.DataField = "支給金額"
        Me.TextBox14.Height = 0.2142858!
        Me.TextBox14.Left = 7.5!
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.OutputFormat = resources.GetString("TextBox14.OutputFormat")
        Me.TextBox14.Style = "color: Black; font-size: 10pt; text-align: right; vertical-align: middle"
        Me.TextBox14.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.TextBox14.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox14.Text = "99"
        Me.TextBox14.Top = 0.0!
        Me.TextBox14.Width = 1.428572!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 0.0!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.0!
        Me.Line2.Width = 9.785715!
        Me.Line2.X1 = 0.0!
        Me.Line2.X2 = 9.785715!
        Me.Line2.Y1 = 0.0!
        Me.Line2.Y2 = 0.0!
        '
        'rptSLY0561_銀行振込一覧表
        '
        Me.MasterReport = False
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 9.8125!
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; font" &
            "-size: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-style: italic; font-variant: inherit; font-weight: bold;" &
            " font-size: 14pt; font-size-adjust: inherit; font-stretch: inherit", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; font" &
            "-size: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
        CType(Me.Label, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_タイトル, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_会社名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_印刷日, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Page, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_MaxPage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_出勤, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_出勤時間, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_口座番号, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_口座種別名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_支店名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_銀行名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_休出, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
