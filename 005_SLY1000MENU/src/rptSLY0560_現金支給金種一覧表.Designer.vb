Partial Public Class rptSLY0560_現金支給金種一覧表
    Inherits GrapeCity.ActiveReports.SectionReport

    'メモ: 以下のプロシージャは ActiveReports デザイナで必要です。
    'ActiveReports デザイナを使用して変更できます。
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Grp_H部署 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private txt_印刷日 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Label As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_支給9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_支給8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_支給7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_タイトル As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private txt_会社名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Line As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private txt_Page As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_MaxPage As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private TextBox As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private TextBox24 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private TextBox23 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_出勤 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private TextBox12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private TextBox11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_遅早時間 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_出勤時間 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_有休残 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_欠勤 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_有休 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_特休 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_休出 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private TextBox9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private TextBox10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private TextBox13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private TextBox14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private TextBox15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private TextBox16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private TextBox17 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private TextBox18 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private TextBox19 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private TextBox20 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private TextBox21 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private TextBox22 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private TextBox25 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private TextBox26 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label7 As GrapeCity.ActiveReports.SectionReportModel.Label

    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptSLY0560_現金支給金種一覧表))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.TextBox24 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox23 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_出勤 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_遅早時間 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_出勤時間 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_有休残 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_欠勤 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_有休 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_特休 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_休出 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.TextBox14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox18 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox19 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox20 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox21 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox22 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox25 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox26 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.txt_印刷日 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl_支給9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl_支給8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl_支給7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl_タイトル = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txt_会社名 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txt_Page = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_MaxPage = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Grp_H部署 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.TextBox = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.TextBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_出勤, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_遅早時間, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_出勤時間, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_有休残, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_欠勤, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_有休, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_特休, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_休出, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_印刷日, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_支給9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_支給8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_支給7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_タイトル, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_会社名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Page, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_MaxPage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox24, Me.TextBox23, Me.txt_出勤, Me.TextBox12, Me.TextBox11, Me.txt_遅早時間, Me.txt_出勤時間, Me.txt_有休残, Me.txt_欠勤, Me.txt_有休, Me.txt_特休, Me.txt_休出})
        Me.Detail.Height = 0.3020833!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'TextBox24
        '
        Me.TextBox24.DataField = "支給金額"
        Me.TextBox24.Height = 0.2142858!
        Me.TextBox24.Left = 8.928569!
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.OutputFormat = resources.GetString("TextBox24.OutputFormat")
        Me.TextBox24.Style = "color: Black; font-size: 10pt; text-align: right; vertical-align: middle"
        Me.TextBox24.Text = "99"
        Me.TextBox24.Top = 0.07142854!
        Me.TextBox24.Width = 1.243872!
        '
        'TextBox23
        '
        Me.TextBox23.DataField = "一円"
        Me.TextBox23.Height = 0.2142857!
        Me.TextBox23.Left = 8.214285!
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.OutputFormat = resources.GetString("TextBox23.OutputFormat")
        Me.TextBox23.Style = "color: Black; font-size: 10pt; text-align: right; vertical-align: middle"
        Me.TextBox23.Text = "99"
        Me.TextBox23.Top = 0.07142854!
        Me.TextBox23.Width = 0.6428566!
        '
        'txt_出勤
        '
        Me.txt_出勤.DataField = "社員番号"
        Me.txt_出勤.Height = 0.2142858!
        Me.txt_出勤.Left = 0.07142861!
        Me.txt_出勤.Name = "txt_出勤"
        Me.txt_出勤.OutputFormat = resources.GetString("txt_出勤.OutputFormat")
        Me.txt_出勤.Style = "color: Black; font-size: 10pt; text-align: right; vertical-align: middle"
        Me.txt_出勤.Text = "99"
        Me.txt_出勤.Top = 0.07142854!
        Me.txt_出勤.Width = 0.7142854!
        '
        'TextBox12
        '
        Me.TextBox12.DataField = "五円"
        Me.TextBox12.Height = 0.2142858!
        Me.TextBox12.Left = 7.5!
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.OutputFormat = resources.GetString("TextBox12.OutputFormat")
        Me.TextBox12.Style = "color: Black; font-size: 10pt; text-align: right; vertical-align: middle"
        Me.TextBox12.Text = Nothing
        Me.TextBox12.Top = 0.07142854!
        Me.TextBox12.Width = 0.6428575!
        '
        'TextBox11
        '
        Me.TextBox11.DataField = "十円"
        Me.TextBox11.Height = 0.2142858!
        Me.TextBox11.Left = 6.785714!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.OutputFormat = resources.GetString("TextBox11.OutputFormat")
        Me.TextBox11.Style = "color: Black; font-size: 10pt; text-align: right; vertical-align: middle"
        Me.TextBox11.Text = Nothing
        Me.TextBox11.Top = 0.07142854!
        Me.TextBox11.Width = 0.6428571!
        '
        'txt_遅早時間
        '
        Me.txt_遅早時間.DataField = "五十円"
        Me.txt_遅早時間.Height = 0.2142858!
        Me.txt_遅早時間.Left = 6.071429!
        Me.txt_遅早時間.Name = "txt_遅早時間"
        Me.txt_遅早時間.OutputFormat = resources.GetString("txt_遅早時間.OutputFormat")
        Me.txt_遅早時間.Style = "color: Black; font-size: 10pt; text-align: right; vertical-align: middle"
        Me.txt_遅早時間.Text = "99"
        Me.txt_遅早時間.Top = 0.07142854!
        Me.txt_遅早時間.Width = 0.6428571!
        '
        'txt_出勤時間
        '
        Me.txt_出勤時間.DataField = "百円"
        Me.txt_出勤時間.Height = 0.2142858!
        Me.txt_出勤時間.Left = 5.357143!
        Me.txt_出勤時間.Name = "txt_出勤時間"
        Me.txt_出勤時間.OutputFormat = resources.GetString("txt_出勤時間.OutputFormat")
        Me.txt_出勤時間.Style = "color: Black; font-size: 10pt; text-align: right; vertical-align: middle"
        Me.txt_出勤時間.Text = "99"
        Me.txt_出勤時間.Top = 0.07142854!
        Me.txt_出勤時間.Width = 0.6428571!
        '
        'txt_有休残
        '
        Me.txt_有休残.DataField = "五百円"
        Me.txt_有休残.Height = 0.2142858!
        Me.txt_有休残.Left = 4.642857!
        Me.txt_有休残.Name = "txt_有休残"
        Me.txt_有休残.OutputFormat = resources.GetString("txt_有休残.OutputFormat")
        Me.txt_有休残.Style = "color: Black; font-size: 10pt; text-align: right; vertical-align: middle"
        Me.txt_有休残.Text = "99"
        Me.txt_有休残.Top = 0.07142854!
        Me.txt_有休残.Width = 0.6428571!
        '
        'txt_欠勤
        '
        Me.txt_欠勤.DataField = "千円"
        Me.txt_欠勤.Height = 0.2142858!
        Me.txt_欠勤.Left = 3.928571!
        Me.txt_欠勤.Name = "txt_欠勤"
        Me.txt_欠勤.OutputFormat = resources.GetString("txt_欠勤.OutputFormat")
        Me.txt_欠勤.Style = "color: Black; font-size: 10pt; text-align: right; vertical-align: middle"
        Me.txt_欠勤.Text = "99"
        Me.txt_欠勤.Top = 0.07142854!
        Me.txt_欠勤.Width = 0.6428573!
        '
        'txt_有休
        '
        Me.txt_有休.DataField = "五千円"
        Me.txt_有休.Height = 0.2142857!
        Me.txt_有休.Left = 3.214285!
        Me.txt_有休.Name = "txt_有休"
        Me.txt_有休.OutputFormat = resources.GetString("txt_有休.OutputFormat")
        Me.txt_有休.Style = "color: Black; font-size: 10pt; text-align: right; vertical-align: middle"
        Me.txt_有休.Text = "99"
        Me.txt_有休.Top = 0.07142854!
        Me.txt_有休.Width = 0.6428573!
        '
        'txt_特休
        '
        Me.txt_特休.DataField = "一万円"
        Me.txt_特休.Height = 0.2142858!
        Me.txt_特休.Left = 2.571429!
        Me.txt_特休.Name = "txt_特休"
        Me.txt_特休.OutputFormat = resources.GetString("txt_特休.OutputFormat")
        Me.txt_特休.Style = "color: Black; font-size: 10pt; text-align: right; vertical-align: middle"
        Me.txt_特休.Text = "99"
        Me.txt_特休.Top = 0.07142854!
        Me.txt_特休.Width = 0.5714285!
        '
        'txt_休出
        '
        Me.txt_休出.DataField = "氏名"
        Me.txt_休出.Height = 0.2142858!
        Me.txt_休出.Left = 0.9285715!
        Me.txt_休出.Name = "txt_休出"
        Me.txt_休出.OutputFormat = resources.GetString("txt_休出.OutputFormat")
        Me.txt_休出.Style = "color: Black; font-size: 10pt; text-align: left; vertical-align: middle"
        Me.txt_休出.Text = "99"
        Me.txt_休出.Top = 0.07142854!
        Me.txt_休出.Width = 1.571428!
        '
        'ReportHeader
        '
        Me.ReportHeader.Height = 0.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox14, Me.TextBox15, Me.TextBox16, Me.TextBox17, Me.TextBox18, Me.TextBox19, Me.TextBox20, Me.TextBox21, Me.TextBox22, Me.TextBox25, Me.TextBox26, Me.Line3, Me.Label6, Me.Label7})
        Me.ReportFooter.Height = 0.3333333!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'TextBox14
        '
        Me.TextBox14.DataField = "支給金額"
        Me.TextBox14.Height = 0.2142858!
        Me.TextBox14.Left = 8.928569!
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.OutputFormat = resources.GetString("TextBox14.OutputFormat")
        Me.TextBox14.Style = "color: Black; font-size: 10pt; text-align: right; vertical-align: middle"
        Me.TextBox14.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.TextBox14.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.TextBox14.Text = "99"
        Me.TextBox14.Top = 0.0!
        Me.TextBox14.Width = 1.243872!
        '
        'TextBox15
        '
        Me.TextBox15.DataField = "一円"
        Me.TextBox15.Height = 0.2142857!
        Me.TextBox15.Left = 8.214285!
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.OutputFormat = resources.GetString("TextBox15.OutputFormat")
        Me.TextBox15.Style = "color: Black; font-size: 10pt; text-align: right; vertical-align: middle"
        Me.TextBox15.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.TextBox15.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.TextBox15.Text = "99"
        Me.TextBox15.Top = 0.0!
        Me.TextBox15.Width = 0.6428566!
        '
        'TextBox16
        '
        Me.TextBox16.DataField = "五円"
        Me.TextBox16.Height = 0.2142858!
        Me.TextBox16.Left = 7.5!
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.OutputFormat = resources.GetString("TextBox16.OutputFormat")
        Me.TextBox16.Style = "color: Black; font-size: 10pt; text-align: right; vertical-align: middle"
        Me.TextBox16.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.TextBox16.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.TextBox16.Text = "TextBox16"
        Me.TextBox16.Top = 0.0!
        Me.TextBox16.Width = 0.6428575!
        '
        'TextBox17
        '
        Me.TextBox17.DataField = "十円"
        Me.TextBox17.Height = 0.2142858!
        Me.TextBox17.Left = 6.785714!
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.OutputFormat = resources.GetString("TextBox17.OutputFormat")
        Me.TextBox17.Style = "color: Black; font-size: 10pt; text-align: right; vertical-align: middle"
        Me.TextBox17.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.TextBox17.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.TextBox17.Text = "TextBox17"
        Me.TextBox17.Top = 0.0!
        Me.TextBox17.Width = 0.6428571!
        '
        'TextBox18
        '
        Me.TextBox18.DataField = "五十円"
        Me.TextBox18.Height = 0.2142858!
        Me.TextBox18.Left = 6.071429!
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.OutputFormat = resources.GetString("TextBox18.OutputFormat")
        Me.TextBox18.Style = "color: Black; font-size: 10pt; text-align: right; vertical-align: middle"
        Me.TextBox18.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.TextBox18.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.TextBox18.Text = "99"
        Me.TextBox18.Top = 0.0!
        Me.TextBox18.Width = 0.6428571!
        '
        'TextBox19
        '
        Me.TextBox19.DataField = "百円"
        Me.TextBox19.Height = 0.2142858!
        Me.TextBox19.Left = 5.357143!
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.OutputFormat = resources.GetString("TextBox19.OutputFormat")
        Me.TextBox19.Style = "color: Black; font-size: 10pt; text-align: right; vertical-align: middle"
        Me.TextBox19.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.TextBox19.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.TextBox19.Text = "99"
        Me.TextBox19.Top = 0.0!
        Me.TextBox19.Width = 0.6428571!
        '
        'TextBox20
        '
        Me.TextBox20.DataField = "五百円"
        Me.TextBox20.Height = 0.2142858!
        Me.TextBox20.Left = 4.642857!
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.OutputFormat = resources.GetString("TextBox20.OutputFormat")
        Me.TextBox20.Style = "color: Black; font-size: 10pt; text-align: right; vertical-align: middle"
        Me.TextBox20.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.TextBox20.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.TextBox20.Text = "99"
        Me.TextBox20.Top = 0.0!
        Me.TextBox20.Width = 0.6428571!
        '
        'TextBox21
        '
        Me.TextBox21.DataField = "千円"
        Me.TextBox21.Height = 0.2142858!
        Me.TextBox21.Left = 3.928571!
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.OutputFormat = resources.GetString("TextBox21.OutputFormat")
        Me.TextBox21.Style = "color: Black; font-size: 10pt; text-align: right; vertical-align: middle"
        Me.TextBox21.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.TextBox21.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.TextBox21.Text = "99"
        Me.TextBox21.Top = 0.0!
        Me.TextBox21.Width = 0.6428573!
        '
        'TextBox22
        '
        Me.TextBox22.DataField = "五千円"
        Me.TextBox22.Height = 0.2142857!
        Me.TextBox22.Left = 3.214285!
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.OutputFormat = resources.GetString("TextBox22.OutputFormat")
        Me.TextBox22.Style = "color: Black; font-size: 10pt; text-align: right; vertical-align: middle"
        Me.TextBox22.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.TextBox22.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.TextBox22.Text = "99"
        Me.TextBox22.Top = 0.0!
        Me.TextBox22.Width = 0.6428573!
        '
        'TextBox25
        '
        Me.TextBox25.DataField = "一万円"
        Me.TextBox25.Height = 0.2142858!
        Me.TextBox25.Left = 2.571429!
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.OutputFormat = resources.GetString("TextBox25.OutputFormat")
        Me.TextBox25.Style = "color: Black; font-size: 10pt; text-align: right; vertical-align: middle"
        Me.TextBox25.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.TextBox25.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.TextBox25.Text = "99"
        Me.TextBox25.Top = 0.0!
        Me.TextBox25.Width = 0.5714285!
        '
        'TextBox26
        '
        Me.TextBox26.DataField = "社員番号"
        Me.TextBox26.Height = 0.2142858!
        Me.TextBox26.Left = 1.799107!
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.OutputFormat = resources.GetString("TextBox26.OutputFormat")
        Me.TextBox26.Style = "color: Black; font-size: 10pt; text-align: left; vertical-align: middle"
        Me.TextBox26.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.TextBox26.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.TextBox26.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.TextBox26.Text = "99"
        Me.TextBox26.Top = 0.0!
        Me.TextBox26.Width = 0.2008929!
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 0.0!
        Me.Line3.LineWeight = 2.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.0!
        Me.Line3.Width = 10.23622!
        Me.Line3.X1 = 10.23622!
        Me.Line3.X2 = 0.0!
        Me.Line3.Y1 = 0.0!
        Me.Line3.Y2 = 0.0!
        '
        'Label6
        '
        Me.Label6.Height = 0.2142857!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 1.145833!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle; ddo-" &
    "char-set: 1"
        Me.Label6.Text = "【　合　計　"
        Me.Label6.Top = 0.0!
        Me.Label6.Width = 0.6428573!
        '
        'Label7
        '
        Me.Label7.Height = 0.2142857!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 2.020833!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle; ddo-" &
    "char-set: 1"
        Me.Label7.Text = "名　】"
        Me.Label7.Top = 0.0!
        Me.Label7.Width = 0.3363096!
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txt_印刷日, Me.Label, Me.Label20, Me.lbl_支給9, Me.lbl_支給8, Me.lbl_支給7, Me.lbl_タイトル, Me.Label17, Me.Label14, Me.Label16, Me.Label11, Me.Label12, Me.Label9, Me.Label10, Me.Label2, Me.Label3, Me.txt_会社名, Me.Line, Me.Line1, Me.Label8, Me.Label28, Me.txt_Page, Me.txt_MaxPage})
        Me.PageHeader.Height = 1.145833!
        Me.PageHeader.Name = "PageHeader"
        '
        'txt_印刷日
        '
        Me.txt_印刷日.Height = 0.1875!
        Me.txt_印刷日.Left = 9.357087!
        Me.txt_印刷日.Name = "txt_印刷日"
        Me.txt_印刷日.OutputFormat = resources.GetString("txt_印刷日.OutputFormat")
        Me.txt_印刷日.Style = "color: Black; font-size: 9pt; text-align: left; vertical-align: middle"
        Me.txt_印刷日.Text = "平成20年12月31日"
        Me.txt_印刷日.Top = 0.3035433!
        Me.txt_印刷日.Width = 1.142857!
        '
        'Label
        '
        Me.Label.Height = 0.25!
        Me.Label.HyperLink = Nothing
        Me.Label.Left = 3.0!
        Me.Label.Name = "Label"
        Me.Label.Style = "color: Black; font-size: 15.75pt; font-weight: bold; text-align: center"
        Me.Label.Text = "現　金　支　給　金　種　一　覧　表"
        Me.Label.Top = 0.0!
        Me.Label.Width = 4.0!
        '
        'Label20
        '
        Me.Label20.Height = 0.1875!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 8.714232!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "color: Black; font-size: 11pt; text-align: center; vertical-align: middle"
        Me.Label20.Text = "印刷日："
        Me.Label20.Top = 0.3035433!
        Me.Label20.Width = 0.6428566!
        '
        'lbl_支給9
        '
        Me.lbl_支給9.Height = 0.1875!
        Me.lbl_支給9.HyperLink = Nothing
        Me.lbl_支給9.Left = 8.928569!
        Me.lbl_支給9.Name = "lbl_支給9"
        Me.lbl_支給9.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle; ddo-" &
    "char-set: 1"
        Me.lbl_支給9.Text = "金額"
        Me.lbl_支給9.Top = 0.875!
        Me.lbl_支給9.Width = 1.312376!
        '
        'lbl_支給8
        '
        Me.lbl_支給8.Height = 0.1875!
        Me.lbl_支給8.HyperLink = Nothing
        Me.lbl_支給8.Left = 8.214285!
        Me.lbl_支給8.Name = "lbl_支給8"
        Me.lbl_支給8.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle; ddo-" &
    "char-set: 1"
        Me.lbl_支給8.Text = "一円"
        Me.lbl_支給8.Top = 0.875!
        Me.lbl_支給8.Width = 0.7142854!
        '
        'lbl_支給7
        '
        Me.lbl_支給7.Height = 0.1875!
        Me.lbl_支給7.HyperLink = Nothing
        Me.lbl_支給7.Left = 7.5!
        Me.lbl_支給7.Name = "lbl_支給7"
        Me.lbl_支給7.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle; ddo-" &
    "char-set: 1"
        Me.lbl_支給7.Text = "五円"
        Me.lbl_支給7.Top = 0.875!
        Me.lbl_支給7.Width = 0.7142854!
        '
        'lbl_タイトル
        '
        Me.lbl_タイトル.DataField = "タイトル"
        Me.lbl_タイトル.Height = 0.2678571!
        Me.lbl_タイトル.HyperLink = Nothing
        Me.lbl_タイトル.Left = 4.0!
        Me.lbl_タイトル.Name = "lbl_タイトル"
        Me.lbl_タイトル.Style = "color: Black; font-size: 12pt; text-align: center; vertical-align: middle; ddo-" &
    "char-set: 1"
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
        Me.Label17.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle; ddo-" &
    "char-set: 1"
        Me.Label17.Text = "氏　　　名"
        Me.Label17.Top = 0.875!
        Me.Label17.Width = 1.571428!
        '
        'Label14
        '
        Me.Label14.Height = 0.1875!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 0.07142854!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle; ddo-" &
    "char-set: 1"
        Me.Label14.Text = "社員番号"
        Me.Label14.Top = 0.875!
        Me.Label14.Width = 0.75!
        '
        'Label16
        '
        Me.Label16.Height = 0.1875!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 3.214285!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle; ddo-" &
    "char-set: 1"
        Me.Label16.Text = "五千円"
        Me.Label16.Top = 0.875!
        Me.Label16.Width = 0.7142854!
        '
        'Label11
        '
        Me.Label11.Height = 0.1875!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 3.928571!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle; ddo-" &
    "char-set: 1"
        Me.Label11.Text = "千円"
        Me.Label11.Top = 0.875!
        Me.Label11.Width = 0.7142854!
        '
        'Label12
        '
        Me.Label12.Height = 0.1875!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 4.642857!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle; ddo-" &
    "char-set: 1"
        Me.Label12.Text = "五百円"
        Me.Label12.Top = 0.875!
        Me.Label12.Width = 0.7142854!
        '
        'Label9
        '
        Me.Label9.Height = 0.1875!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 2.5!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle; ddo-" &
    "char-set: 1"
        Me.Label9.Text = "一万円"
        Me.Label9.Top = 0.875!
        Me.Label9.Width = 0.7142854!
        '
        'Label10
        '
        Me.Label10.Height = 0.1875!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 5.357143!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle; ddo-" &
    "char-set: 1"
        Me.Label10.Text = "百円"
        Me.Label10.Top = 0.875!
        Me.Label10.Width = 0.7142854!
        '
        'Label2
        '
        Me.Label2.Height = 0.1875!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 6.785714!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle; ddo-" &
    "char-set: 1"
        Me.Label2.Text = "十円"
        Me.Label2.Top = 0.875!
        Me.Label2.Width = 0.7142854!
        '
        'Label3
        '
        Me.Label3.Height = 0.1875!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 6.071428!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle; ddo-" &
    "char-set: 1"
        Me.Label3.Text = "五十円"
        Me.Label3.Top = 0.875!
        Me.Label3.Width = 0.7142854!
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
        Me.Line.Width = 10.23622!
        Me.Line.X1 = 0.0!
        Me.Line.X2 = 10.23622!
        Me.Line.Y1 = 0.7857146!
        Me.Line.Y2 = 0.7857146!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.0!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 1.127976!
        Me.Line1.Width = 10.23622!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 10.23622!
        Me.Line1.Y1 = 1.127976!
        Me.Line1.Y2 = 1.127976!
        '
        'Label8
        '
        Me.Label8.Height = 0.2!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 8.857087!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = ""
        Me.Label8.Text = "ページ："
        Me.Label8.Top = 0.07140037!
        Me.Label8.Width = 0.5625!
        '
        'Label28
        '
        Me.Label28.Height = 0.2!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 9.669587!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = ""
        Me.Label28.Text = "/"
        Me.Label28.Top = 0.07140037!
        Me.Label28.Width = 0.125!
        '
        'txt_Page
        '
        Me.txt_Page.Height = 0.2!
        Me.txt_Page.Left = 9.419587!
        Me.txt_Page.Name = "txt_Page"
        Me.txt_Page.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Me.txt_Page.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.PageCount
        Me.txt_Page.Text = "99"
        Me.txt_Page.Top = 0.07140037!
        Me.txt_Page.Width = 0.25!
        '
        'txt_MaxPage
        '
        Me.txt_MaxPage.Height = 0.2!
        Me.txt_MaxPage.Left = 9.794587!
        Me.txt_MaxPage.Name = "txt_MaxPage"
        Me.txt_MaxPage.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.PageCount
        Me.txt_MaxPage.Text = "99"
        Me.txt_MaxPage.Top = 0.07140037!
        Me.txt_MaxPage.Width = 0.25!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'Grp_H部署
        '
        Me.Grp_H部署.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox, Me.Label1})
        Me.Grp_H部署.DataField = "部署CD"
        Me.Grp_H部署.Height = 0.2291667!
        Me.Grp_H部署.Name = "Grp_H部署"
        Me.Grp_H部署.Visible = False
        '
        'TextBox
        '
        Me.TextBox.DataField = "部署名"
        Me.TextBox.Height = 0.2142857!
        Me.TextBox.Left = 0.7857146!
        Me.TextBox.Name = "TextBox"
        Me.TextBox.OutputFormat = resources.GetString("TextBox.OutputFormat")
        Me.TextBox.Style = "color: Black; font-size: 10pt; text-align: left; vertical-align: middle"
        Me.TextBox.Text = "99"
        Me.TextBox.Top = 0.0!
        Me.TextBox.Width = 1.285714!
        '
        'Label1
        '
        Me.Label1.Height = 0.2142857!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle; ddo-" &
    "char-set: 1"
        Me.Label1.Text = "所属部署："
        Me.Label1.Top = 0.0!
        Me.Label1.Width = 0.7857146!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox1, Me.TextBox2, Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.TextBox6, Me.TextBox7, Me.TextBox8, Me.TextBox9, Me.TextBox10, Me.TextBox13, Me.Line2, Me.Label4, Me.Label5})
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "支給金額"
        Me.TextBox1.Height = 0.2142858!
        Me.TextBox1.Left = 8.928569!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.OutputFormat = resources.GetString("TextBox1.OutputFormat")
        Me.TextBox1.Style = "color: Black; font-size: 10pt; text-align: right; vertical-align: middle"
        Me.TextBox1.SummaryGroup = "Grp_H部署"
        Me.TextBox1.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.TextBox1.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox1.Text = "99"
        Me.TextBox1.Top = 0.0!
        Me.TextBox1.Width = 1.243872!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "一円"
        Me.TextBox2.Height = 0.2142857!
        Me.TextBox2.Left = 8.214285!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.OutputFormat = resources.GetString("TextBox2.OutputFormat")
        Me.TextBox2.Style = "color: Black; font-size: 10pt; text-align: right; vertical-align: middle"
        Me.TextBox2.SummaryGroup = "Grp_H部署"
        Me.TextBox2.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.TextBox2.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox2.Text = "99"
        Me.TextBox2.Top = 0.0!
        Me.TextBox2.Width = 0.6428566!
        '
        'TextBox3
        '
        Me.TextBox3.DataField = "五円"
        Me.TextBox3.Height = 0.2142858!
        Me.TextBox3.Left = 7.5!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.OutputFormat = resources.GetString("TextBox3.OutputFormat")
        Me.TextBox3.Style = "color: Black; font-size: 10pt; text-align: right; vertical-align: middle"
        Me.TextBox3.SummaryGroup = "Grp_H部署"
        Me.TextBox3.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.TextBox3.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox3.Text = Nothing
        Me.TextBox3.Top = 0.0!
        Me.TextBox3.Width = 0.6428575!
        '
        'TextBox4
        '
        Me.TextBox4.DataField = "十円"
        Me.TextBox4.Height = 0.2142858!
        Me.TextBox4.Left = 6.785714!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.OutputFormat = resources.GetString("TextBox4.OutputFormat")
        Me.TextBox4.Style = "color: Black; font-size: 10pt; text-align: right; vertical-align: middle"
        Me.TextBox4.SummaryGroup = "Grp_H部署"
        Me.TextBox4.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.TextBox4.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox4.Text = Nothing
        Me.TextBox4.Top = 0.0!
        Me.TextBox4.Width = 0.6428571!
        '
        'TextBox5
        '
        Me.TextBox5.DataField = "五十円"
        Me.TextBox5.Height = 0.2142858!
        Me.TextBox5.Left = 6.071429!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.OutputFormat = resources.GetString("TextBox5.OutputFormat")
        Me.TextBox5.Style = "color: Black; font-size: 10pt; text-align: right; vertical-align: middle"
        Me.TextBox5.SummaryGroup = "Grp_H部署"
        Me.TextBox5.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.TextBox5.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox5.Text = "99"
        Me.TextBox5.Top = 0.0!
        Me.TextBox5.Width = 0.6428571!
        '
        'TextBox6
        '
        Me.TextBox6.DataField = "百円"
        Me.TextBox6.Height = 0.2142858!
        Me.TextBox6.Left = 5.357144!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.OutputFormat = resources.GetString("TextBox6.OutputFormat")
        Me.TextBox6.Style = "color: Black; font-size: 10pt; text-align: right; vertical-align: middle"
        Me.TextBox6.SummaryGroup = "Grp_H部署"
        Me.TextBox6.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.TextBox6.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox6.Text = "99"
        Me.TextBox6.Top = 0.0!
        Me.TextBox6.Width = 0.6428571!
        '
        'TextBox7
        '
        Me.TextBox7.DataField = "五百円"
        Me.TextBox7.Height = 0.2142858!
        Me.TextBox7.Left = 4.642858!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.OutputFormat = resources.GetString("TextBox7.OutputFormat")
        Me.TextBox7.Style = "color: Black; font-size: 10pt; text-align: right; vertical-align: middle"
        Me.TextBox7.SummaryGroup = "Grp_H部署"
        Me.TextBox7.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.TextBox7.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox7.Text = "99"
        Me.TextBox7.Top = 0.0!
        Me.TextBox7.Width = 0.6428571!
        '
        'TextBox8
        '
        Me.TextBox8.DataField = "千円"
        Me.TextBox8.Height = 0.2142858!
        Me.TextBox8.Left = 3.928571!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.OutputFormat = resources.GetString("TextBox8.OutputFormat")
        Me.TextBox8.Style = "color: Black; font-size: 10pt; text-align: right; vertical-align: middle"
        Me.TextBox8.SummaryGroup = "Grp_H部署"
        Me.TextBox8.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.TextBox8.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox8.Text = "99"
        Me.TextBox8.Top = 0.0!
        Me.TextBox8.Width = 0.6428573!
        '
        'TextBox9
        '
        Me.TextBox9.DataField = "五千円"
        Me.TextBox9.Height = 0.2142857!
        Me.TextBox9.Left = 3.214285!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.OutputFormat = resources.GetString("TextBox9.OutputFormat")
        Me.TextBox9.Style = "color: Black; font-size: 10pt; text-align: right; vertical-align: middle"
        Me.TextBox9.SummaryGroup = "Grp_H部署"
        Me.TextBox9.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.TextBox9.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox9.Text = "99"
        Me.TextBox9.Top = 0.0!
        Me.TextBox9.Width = 0.6428573!
        '
        'TextBox10
        '
        Me.TextBox10.DataField = "一万円"
        Me.TextBox10.Height = 0.2142858!
        Me.TextBox10.Left = 2.571429!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.OutputFormat = resources.GetString("TextBox10.OutputFormat")
        Me.TextBox10.Style = "color: Black; font-size: 10pt; text-align: right; vertical-align: middle"
        Me.TextBox10.SummaryGroup = "Grp_H部署"
        Me.TextBox10.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.TextBox10.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox10.Text = "99"
        Me.TextBox10.Top = 0.0!
        Me.TextBox10.Width = 0.5714285!
        '
        'TextBox13
        '
        Me.TextBox13.DataField = "社員番号"
        Me.TextBox13.Height = 0.2142858!
        Me.TextBox13.Left = 1.799107!
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.OutputFormat = resources.GetString("TextBox13.OutputFormat")
        Me.TextBox13.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox13.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.TextBox13.SummaryGroup = "Grp_H部署"
        Me.TextBox13.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.TextBox13.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.TextBox13.Text = "99"
        Me.TextBox13.Top = 0.0!
        Me.TextBox13.Width = 0.2008929!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 0.0!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.0!
        Me.Line2.Width = 10.23622!
        Me.Line2.X1 = 10.23622!
        Me.Line2.X2 = 0.0!
        Me.Line2.Y1 = 0.0!
        Me.Line2.Y2 = 0.0!
        '
        'Label4
        '
        Me.Label4.Height = 0.2142857!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 1.145833!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle; ddo-" &
    "char-set: 1"
        Me.Label4.Text = "【　部門計　"
        Me.Label4.Top = 0.0!
        Me.Label4.Width = 0.6428573!
        '
        'Label5
        '
        Me.Label5.Height = 0.2142857!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 2.020833!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-size: 10pt; text-align: center; vertical-align: middle; ddo-" &
    "char-set: 1"
        Me.Label5.Text = "名　】"
        Me.Label5.Top = 0.0!
        Me.Label5.Width = 0.3363096!
        '
        'rptSLY0560_現金支給金種一覧表
        '
        Me.MasterReport = False
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 10.55208!
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Grp_H部署)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold;" &
            " font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-style: italic; font-variant: inherit; font-weight: b" &
            "old; font-size: 14pt; font-size-adjust: inherit; font-stretch: inherit", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold;" &
            " font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
        CType(Me.TextBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_出勤, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_遅早時間, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_出勤時間, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_有休残, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_欠勤, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_有休, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_特休, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_休出, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_印刷日, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_支給9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_支給8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_支給7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_タイトル, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_会社名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Page, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_MaxPage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
