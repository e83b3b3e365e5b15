Partial Class rptSLY0551_社員一覧賃金台帳印刷
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private lbl_支給日 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_月度 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private txt_給与年 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Label As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_hd07 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_hd06 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_hd05 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_hd04 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_hd03 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_hd02 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_hd01 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private lbl_hd11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_hd12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_hd13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_hd14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_hd15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_hd16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_hd17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line8 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line9 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line10 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line11 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line12 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line13 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line17 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line18 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private txt_合計 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_小計 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_Data7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_Data6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_Data5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_Data4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_Data3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_Data2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_Data1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl_支給 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Line_2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line_0 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line_1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line_3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line_5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line_4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line_6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line_7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line_8 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line_9 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line_10 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line_11 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private ln_dUp As GrapeCity.ActiveReports.SectionReportModel.Line
    Private ln_dDown As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txt_期間 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Line As GrapeCity.ActiveReports.SectionReportModel.Line

    'メモ: 以下のプロシージャは ActiveReport デザイナーで必要です。
    'ActiveReport デザイナーを使用して変更できます。
    '[デザイン] ウィンドウを使用して変更しないでください。

    Private Sub InitializeComponent()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptSLY0551_社員一覧賃金台帳印刷))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail
        Me.txt_合計 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txt_小計 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txt_Data7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txt_Data6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txt_Data5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txt_Data4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txt_Data3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txt_Data2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txt_Data1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.lbl_支給 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line_2 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line_0 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line_1 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line_3 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line_5 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line_4 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line_6 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line_7 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line_8 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line_9 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line_10 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line_11 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.ln_dUp = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.ln_dDown = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader
        Me.lbl_支給日 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lbl_月度 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.txt_給与年 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.txt_期間 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lbl_hd07 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lbl_hd06 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lbl_hd05 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lbl_hd04 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lbl_hd03 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lbl_hd02 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lbl_hd01 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.lbl_hd11 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lbl_hd12 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lbl_hd13 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lbl_hd14 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lbl_hd15 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lbl_hd16 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.lbl_hd17 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line10 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line11 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line12 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line13 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line17 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line18 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.Line = New GrapeCity.ActiveReports.SectionReportModel.Line
        CType(Me.txt_合計, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_小計, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Data7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Data6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Data5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Data4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Data3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Data2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Data1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_支給, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_支給日, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_月度, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_給与年, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_期間, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_hd07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_hd06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_hd05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_hd04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_hd03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_hd02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_hd01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_hd11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_hd12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_hd13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_hd14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_hd15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_hd16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_hd17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txt_合計, Me.txt_小計, Me.txt_Data7, Me.txt_Data6, Me.txt_Data5, Me.txt_Data4, Me.txt_Data3, Me.txt_Data2, Me.txt_Data1, Me.lbl_支給, Me.Line_2, Me.Line_0, Me.Line_1, Me.Line_3, Me.Line_5, Me.Line_4, Me.Line_6, Me.Line_7, Me.Line_8, Me.Line_9, Me.Line_11, Me.ln_dUp, Me.ln_dDown, Me.Line_10})
        Me.Detail.Height = 0.2597222!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'txt_合計
        '
        Me.txt_合計.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.txt_合計.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_合計.CanGrow = False
        Me.txt_合計.Height = 0.14!
        Me.txt_合計.Left = 9.375591!
        Me.txt_合計.MultiLine = False
        Me.txt_合計.Name = "txt_合計"
        Me.txt_合計.OutputFormat = resources.GetString("txt_合計.OutputFormat")
        Me.txt_合計.Style = "background-color: LightGrey; font-size: 6.75pt; text-align: right; vertical-align:" & _
            " middle; ddo-char-set: 128"
        Me.txt_合計.Text = "99"
        Me.txt_合計.Top = 0.0!
        Me.txt_合計.Width = 1.124409!
        '
        'txt_小計
        '
        Me.txt_小計.CanGrow = False
        Me.txt_小計.Height = 0.14!
        Me.txt_小計.Left = 8.344096!
        Me.txt_小計.MultiLine = False
        Me.txt_小計.Name = "txt_小計"
        Me.txt_小計.OutputFormat = resources.GetString("txt_小計.OutputFormat")
        Me.txt_小計.Style = "font-size: 6.75pt; text-align: right; vertical-align: middle; ddo-char-set: 128"
        Me.txt_小計.Text = "99"
        Me.txt_小計.Top = 0.0!
        Me.txt_小計.Width = 1.023622!
        '
        'txt_Data7
        '
        Me.txt_Data7.CanGrow = False
        Me.txt_Data7.Height = 0.14!
        Me.txt_Data7.Left = 7.312797!
        Me.txt_Data7.MultiLine = False
        Me.txt_Data7.Name = "txt_Data7"
        Me.txt_Data7.OutputFormat = resources.GetString("txt_Data7.OutputFormat")
        Me.txt_Data7.Style = "font-size: 6.75pt; text-align: right; vertical-align: middle; ddo-char-set: 128"
        Me.txt_Data7.Text = "99"
        Me.txt_Data7.Top = 0.0!
        Me.txt_Data7.Width = 1.023622!
        '
        'txt_Data6
        '
        Me.txt_Data6.CanGrow = False
        Me.txt_Data6.Height = 0.14!
        Me.txt_Data6.Left = 6.281497!
        Me.txt_Data6.MultiLine = False
        Me.txt_Data6.Name = "txt_Data6"
        Me.txt_Data6.OutputFormat = resources.GetString("txt_Data6.OutputFormat")
        Me.txt_Data6.Style = "font-size: 6.75pt; text-align: right; vertical-align: middle; ddo-char-set: 128"
        Me.txt_Data6.Text = "99"
        Me.txt_Data6.Top = 0.0!
        Me.txt_Data6.Width = 1.023622!
        '
        'txt_Data5
        '
        Me.txt_Data5.CanGrow = False
        Me.txt_Data5.Height = 0.14!
        Me.txt_Data5.Left = 5.250197!
        Me.txt_Data5.MultiLine = False
        Me.txt_Data5.Name = "txt_Data5"
        Me.txt_Data5.OutputFormat = resources.GetString("txt_Data5.OutputFormat")
        Me.txt_Data5.Style = "font-size: 6.75pt; text-align: right; vertical-align: middle; ddo-char-set: 128"
        Me.txt_Data5.Text = "99"
        Me.txt_Data5.Top = 0.0!
        Me.txt_Data5.Width = 1.023622!
        '
        'txt_Data4
        '
        Me.txt_Data4.CanGrow = False
        Me.txt_Data4.Height = 0.14!
        Me.txt_Data4.Left = 4.218898!
        Me.txt_Data4.MultiLine = False
        Me.txt_Data4.Name = "txt_Data4"
        Me.txt_Data4.OutputFormat = resources.GetString("txt_Data4.OutputFormat")
        Me.txt_Data4.Style = "font-size: 6.75pt; text-align: right; vertical-align: middle; ddo-char-set: 128"
        Me.txt_Data4.Text = "99"
        Me.txt_Data4.Top = 0.0!
        Me.txt_Data4.Width = 1.023622!
        '
        'txt_Data3
        '
        Me.txt_Data3.CanGrow = False
        Me.txt_Data3.Height = 0.14!
        Me.txt_Data3.Left = 3.187599!
        Me.txt_Data3.MultiLine = False
        Me.txt_Data3.Name = "txt_Data3"
        Me.txt_Data3.OutputFormat = resources.GetString("txt_Data3.OutputFormat")
        Me.txt_Data3.Style = "font-size: 6.75pt; text-align: right; vertical-align: middle; ddo-char-set: 128"
        Me.txt_Data3.Text = "99"
        Me.txt_Data3.Top = 0.0!
        Me.txt_Data3.Width = 1.023622!
        '
        'txt_Data2
        '
        Me.txt_Data2.CanGrow = False
        Me.txt_Data2.Height = 0.14!
        Me.txt_Data2.Left = 2.156299!
        Me.txt_Data2.MultiLine = False
        Me.txt_Data2.Name = "txt_Data2"
        Me.txt_Data2.OutputFormat = resources.GetString("txt_Data2.OutputFormat")
        Me.txt_Data2.Style = "font-size: 6.75pt; text-align: right; vertical-align: middle; ddo-char-set: 128"
        Me.txt_Data2.Text = "99"
        Me.txt_Data2.Top = 0.0!
        Me.txt_Data2.Width = 1.023622!
        '
        'txt_Data1
        '
        Me.txt_Data1.CanGrow = False
        Me.txt_Data1.Height = 0.14!
        Me.txt_Data1.Left = 1.125!
        Me.txt_Data1.MultiLine = False
        Me.txt_Data1.Name = "txt_Data1"
        Me.txt_Data1.OutputFormat = resources.GetString("txt_Data1.OutputFormat")
        Me.txt_Data1.Style = "font-size: 6.75pt; text-align: right; vertical-align: middle; ddo-char-set: 128"
        Me.txt_Data1.Text = "99"
        Me.txt_Data1.Top = 0.0!
        Me.txt_Data1.Width = 1.023622!
        '
        'lbl_支給
        '
        Me.lbl_支給.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.lbl_支給.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_支給.Height = 0.14!
        Me.lbl_支給.HyperLink = Nothing
        Me.lbl_支給.Left = 0.0!
        Me.lbl_支給.MultiLine = False
        Me.lbl_支給.Name = "lbl_支給"
        Me.lbl_支給.Style = "background-color: LightGrey; color: Black; font-size: 6.75pt; text-align: center; " & _
            "vertical-align: middle; ddo-char-set: 128"
        Me.lbl_支給.Text = ""
        Me.lbl_支給.Top = 0.0!
        Me.lbl_支給.Width = 1.125!
        '
        'Line_2
        '
        Me.Line_2.Height = 0.14!
        Me.Line_2.Left = 0.0!
        Me.Line_2.LineWeight = 1.0!
        Me.Line_2.Name = "Line_2"
        Me.Line_2.Top = 0.0!
        Me.Line_2.Width = 0.0!
        Me.Line_2.X1 = 0.0!
        Me.Line_2.X2 = 0.0!
        Me.Line_2.Y1 = 0.0!
        Me.Line_2.Y2 = 0.14!
        '
        'Line_0
        '
        Me.Line_0.Height = 0.14!
        Me.Line_0.Left = 1.125!
        Me.Line_0.LineWeight = 1.0!
        Me.Line_0.Name = "Line_0"
        Me.Line_0.Top = 0.0!
        Me.Line_0.Width = 0.0!
        Me.Line_0.X1 = 1.125!
        Me.Line_0.X2 = 1.125!
        Me.Line_0.Y1 = 0.0!
        Me.Line_0.Y2 = 0.14!
        '
        'Line_1
        '
        Me.Line_1.Height = 0.14!
        Me.Line_1.Left = 2.156299!
        Me.Line_1.LineWeight = 1.0!
        Me.Line_1.Name = "Line_1"
        Me.Line_1.Top = 0.0!
        Me.Line_1.Width = 0.0!
        Me.Line_1.X1 = 2.156299!
        Me.Line_1.X2 = 2.156299!
        Me.Line_1.Y1 = 0.0!
        Me.Line_1.Y2 = 0.14!
        '
        'Line_3
        '
        Me.Line_3.Height = 0.14!
        Me.Line_3.Left = 3.187599!
        Me.Line_3.LineWeight = 1.0!
        Me.Line_3.Name = "Line_3"
        Me.Line_3.Top = 0.0!
        Me.Line_3.Width = 0.0!
        Me.Line_3.X1 = 3.187599!
        Me.Line_3.X2 = 3.187599!
        Me.Line_3.Y1 = 0.0!
        Me.Line_3.Y2 = 0.14!
        '
        'Line_5
        '
        Me.Line_5.Height = 0.14!
        Me.Line_5.Left = 5.250197!
        Me.Line_5.LineWeight = 1.0!
        Me.Line_5.Name = "Line_5"
        Me.Line_5.Top = 0.0!
        Me.Line_5.Width = 0.0!
        Me.Line_5.X1 = 5.250197!
        Me.Line_5.X2 = 5.250197!
        Me.Line_5.Y1 = 0.0!
        Me.Line_5.Y2 = 0.14!
        '
        'Line_4
        '
        Me.Line_4.Height = 0.14!
        Me.Line_4.Left = 4.218898!
        Me.Line_4.LineWeight = 1.0!
        Me.Line_4.Name = "Line_4"
        Me.Line_4.Top = 0.0!
        Me.Line_4.Width = 0.0!
        Me.Line_4.X1 = 4.218898!
        Me.Line_4.X2 = 4.218898!
        Me.Line_4.Y1 = 0.0!
        Me.Line_4.Y2 = 0.14!
        '
        'Line_6
        '
        Me.Line_6.Height = 0.14!
        Me.Line_6.Left = 6.281497!
        Me.Line_6.LineWeight = 1.0!
        Me.Line_6.Name = "Line_6"
        Me.Line_6.Top = 0.0!
        Me.Line_6.Width = 0.0!
        Me.Line_6.X1 = 6.281497!
        Me.Line_6.X2 = 6.281497!
        Me.Line_6.Y1 = 0.0!
        Me.Line_6.Y2 = 0.14!
        '
        'Line_7
        '
        Me.Line_7.Height = 0.14!
        Me.Line_7.Left = 7.312797!
        Me.Line_7.LineWeight = 1.0!
        Me.Line_7.Name = "Line_7"
        Me.Line_7.Top = 0.0!
        Me.Line_7.Width = 0.0!
        Me.Line_7.X1 = 7.312797!
        Me.Line_7.X2 = 7.312797!
        Me.Line_7.Y1 = 0.0!
        Me.Line_7.Y2 = 0.14!
        '
        'Line_8
        '
        Me.Line_8.Height = 0.14!
        Me.Line_8.Left = 8.344096!
        Me.Line_8.LineWeight = 1.0!
        Me.Line_8.Name = "Line_8"
        Me.Line_8.Top = 0.0!
        Me.Line_8.Width = 0.0!
        Me.Line_8.X1 = 8.344096!
        Me.Line_8.X2 = 8.344096!
        Me.Line_8.Y1 = 0.0!
        Me.Line_8.Y2 = 0.14!
        '
        'Line_9
        '
        Me.Line_9.Height = 0.14!
        Me.Line_9.Left = 10.5!
        Me.Line_9.LineWeight = 1.0!
        Me.Line_9.Name = "Line_9"
        Me.Line_9.Top = 0.0!
        Me.Line_9.Width = 0.0!
        Me.Line_9.X1 = 10.5!
        Me.Line_9.X2 = 10.5!
        Me.Line_9.Y1 = 0.0!
        Me.Line_9.Y2 = 0.14!
        '
        'Line_10
        '
        Me.Line_10.Height = 0.14!
        Me.Line_10.Left = 9.375396!
        Me.Line_10.LineWeight = 1.0!
        Me.Line_10.Name = "Line_10"
        Me.Line_10.Top = 0.0!
        Me.Line_10.Width = 0.0!
        Me.Line_10.X1 = 9.375396!
        Me.Line_10.X2 = 9.375396!
        Me.Line_10.Y1 = 0.0!
        Me.Line_10.Y2 = 0.14!
        '
        'Line_11
        '
        Me.Line_11.Height = 0.14!
        Me.Line_11.Left = 10.5!
        Me.Line_11.LineWeight = 1.0!
        Me.Line_11.Name = "Line_11"
        Me.Line_11.Top = 0.0!
        Me.Line_11.Width = 0.0!
        Me.Line_11.X1 = 10.5!
        Me.Line_11.X2 = 10.5!
        Me.Line_11.Y1 = 0.0!
        Me.Line_11.Y2 = 0.14!
        '
        'ln_dUp
        '
        Me.ln_dUp.Height = 0.0!
        Me.ln_dUp.Left = 0.0!
        Me.ln_dUp.LineWeight = 1.0!
        Me.ln_dUp.Name = "ln_dUp"
        Me.ln_dUp.Top = 0.0!
        Me.ln_dUp.Width = 10.5!
        Me.ln_dUp.X1 = 10.5!
        Me.ln_dUp.X2 = 0.0!
        Me.ln_dUp.Y1 = 0.0!
        Me.ln_dUp.Y2 = 0.0!
        '
        'ln_dDown
        '
        Me.ln_dDown.Height = 0.0!
        Me.ln_dDown.Left = 0.0!
        Me.ln_dDown.LineWeight = 1.0!
        Me.ln_dDown.Name = "ln_dDown"
        Me.ln_dDown.Top = 0.14!
        Me.ln_dDown.Width = 10.5!
        Me.ln_dDown.X1 = 10.5!
        Me.ln_dDown.X2 = 0.0!
        Me.ln_dDown.Y1 = 0.14!
        Me.ln_dDown.Y2 = 0.14!
        '
        'ReportHeader
        '
        Me.ReportHeader.Height = 0.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.Height = 0.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lbl_支給日, Me.lbl_月度, Me.Label19, Me.txt_給与年, Me.Label, Me.Label2, Me.txt_期間})
        Me.PageHeader.Height = 0.2708333!
        Me.PageHeader.Name = "PageHeader"
        '
        'lbl_支給日
        '
        Me.lbl_支給日.Height = 0.1875!
        Me.lbl_支給日.HyperLink = Nothing
        Me.lbl_支給日.Left = 5.124804!
        Me.lbl_支給日.Name = "lbl_支給日"
        Me.lbl_支給日.Style = "color: Black; font-size: 9pt; text-align: center; vertical-align: bottom; ddo-cha" & _
            "r-set: 1"
        Me.lbl_支給日.Text = "支給日：　99月99日支払"
        Me.lbl_支給日.Top = 0.06259843!
        Me.lbl_支給日.Width = 1.5625!
        '
        'lbl_月度
        '
        Me.lbl_月度.Height = 0.1875!
        Me.lbl_月度.HyperLink = Nothing
        Me.lbl_月度.Left = 3.8125!
        Me.lbl_月度.Name = "lbl_月度"
        Me.lbl_月度.Style = "color: Black; font-size: 9pt; text-align: center; vertical-align: bottom; ddo-cha" & _
            "r-set: 1"
        Me.lbl_月度.Text = "99 月支払分給与"
        Me.lbl_月度.Top = 0.0625!
        Me.lbl_月度.Width = 1.305611!
        '
        'Label19
        '
        Me.Label19.Height = 0.25!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 9.96063!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "color: Black; font-size: 16pt; font-weight: normal; text-align: left; vertical-a" & _
            "lign: middle; ddo-char-set: 1"
        Me.Label19.Text = "年分"
        Me.Label19.Top = 0.0!
        Me.Label19.Width = 0.5!
        '
        'txt_給与年
        '
        Me.txt_給与年.Height = 0.25!
        Me.txt_給与年.Left = 9.46063!
        Me.txt_給与年.Name = "txt_給与年"
        Me.txt_給与年.OutputFormat = resources.GetString("txt_給与年.OutputFormat")
        Me.txt_給与年.Style = "font-size: 16pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.txt_給与年.Text = "yyyy"
        Me.txt_給与年.Top = 0.0!
        Me.txt_給与年.Width = 0.5!
        '
        'Label
        '
        Me.Label.Height = 0.25!
        Me.Label.HyperLink = Nothing
        Me.Label.Left = 0.0!
        Me.Label.Name = "Label"
        Me.Label.Style = "color: Black; font-size: 16pt; font-weight: bold; ddo-char-set: 1"
        Me.Label.Text = "■　賃 金 台 帳"
        Me.Label.Top = 0.0!
        Me.Label.Width = 1.75!
        '
        'Label2
        '
        Me.Label2.Height = 0.1875!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 6.687402!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 9pt; text-align: center; vertical-align: bottom; ddo-cha" & _
            "r-set: 1"
        Me.Label2.Text = "賃金計算期間："
        Me.Label2.Top = 0.06259843!
        Me.Label2.Width = 0.9499998!
        '
        'txt_期間
        '
        Me.txt_期間.Height = 0.1875!
        Me.txt_期間.Left = 7.598426!
        Me.txt_期間.Name = "txt_期間"
        Me.txt_期間.OutputFormat = resources.GetString("txt_期間.OutputFormat")
        Me.txt_期間.ShrinkToFit = True
        Me.txt_期間.Style = "font-size: 9pt; text-align: justify; vertical-align: bottom; white-space: nowrap;" & _
            " ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_期間.Text = "yyyy"
        Me.txt_期間.Top = 0.06259843!
        Me.txt_期間.Width = 1.862205!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label18, Me.Label12, Me.Label11, Me.lbl_hd07, Me.lbl_hd06, Me.lbl_hd05, Me.lbl_hd04, Me.lbl_hd03, Me.lbl_hd02, Me.Label1, Me.lbl_hd01, Me.Line3, Me.Line4, Me.lbl_hd11, Me.lbl_hd12, Me.lbl_hd13, Me.lbl_hd14, Me.lbl_hd15, Me.lbl_hd16, Me.lbl_hd17, Me.Line5, Me.Line6, Me.Line7, Me.Line8, Me.Line9, Me.Line10, Me.Line11, Me.Line12, Me.Line13, Me.Line17, Me.Line18})
        Me.GroupHeader1.DataField = "PAGE"
        Me.GroupHeader1.Height = 0.3!
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.All
        '
        'Label18
        '
        Me.Label18.Height = 0.15!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 0.0!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "color: Black; font-size: 8pt; text-align: justify; vertical-align: middle; ddo-c" & _
            "har-set: 1"
        Me.Label18.Text = "氏名"
        Me.Label18.Top = 0.15!
        Me.Label18.Width = 1.125!
        '
        'Label12
        '
        Me.Label12.Height = 0.3!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 9.417323!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-size: 8pt; text-align: center; vertical-align: middle; ddo-ch" & _
            "ar-set: 1"
        Me.Label12.Text = "合計"
        Me.Label12.Top = 0.0!
        Me.Label12.Width = 1.082677!
        '
        'Label11
        '
        Me.Label11.Height = 0.3!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 8.344096!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-size: 8pt; text-align: center; vertical-align: middle; ddo-ch" & _
            "ar-set: 1"
        Me.Label11.Text = "（小計）"
        Me.Label11.Top = 0.0!
        Me.Label11.Width = 1.031299!
        '
        'lbl_hd07
        '
        Me.lbl_hd07.Height = 0.15!
        Me.lbl_hd07.HyperLink = Nothing
        Me.lbl_hd07.Left = 7.312797!
        Me.lbl_hd07.Name = "lbl_hd07"
        Me.lbl_hd07.Style = "color: Black; font-size: 8pt; text-align: center; vertical-align: middle; ddo-ch" & _
            "ar-set: 1"
        Me.lbl_hd07.Text = "000"
        Me.lbl_hd07.Top = 0.0!
        Me.lbl_hd07.Width = 1.031299!
        '
        'lbl_hd06
        '
        Me.lbl_hd06.Height = 0.15!
        Me.lbl_hd06.HyperLink = Nothing
        Me.lbl_hd06.Left = 6.281497!
        Me.lbl_hd06.Name = "lbl_hd06"
        Me.lbl_hd06.Style = "color: Black; font-size: 8pt; text-align: center; vertical-align: middle; ddo-ch" & _
            "ar-set: 1"
        Me.lbl_hd06.Text = "000"
        Me.lbl_hd06.Top = 0.0!
        Me.lbl_hd06.Width = 1.031299!
        '
        'lbl_hd05
        '
        Me.lbl_hd05.Height = 0.15!
        Me.lbl_hd05.HyperLink = Nothing
        Me.lbl_hd05.Left = 5.250197!
        Me.lbl_hd05.Name = "lbl_hd05"
        Me.lbl_hd05.Style = "color: Black; font-size: 8pt; text-align: center; vertical-align: middle; ddo-ch" & _
            "ar-set: 1"
        Me.lbl_hd05.Text = "000"
        Me.lbl_hd05.Top = 0.0!
        Me.lbl_hd05.Width = 1.031299!
        '
        'lbl_hd04
        '
        Me.lbl_hd04.Height = 0.15!
        Me.lbl_hd04.HyperLink = Nothing
        Me.lbl_hd04.Left = 4.218898!
        Me.lbl_hd04.Name = "lbl_hd04"
        Me.lbl_hd04.Style = "color: Black; font-size: 8pt; text-align: center; vertical-align: middle; ddo-ch" & _
            "ar-set: 1"
        Me.lbl_hd04.Text = "000"
        Me.lbl_hd04.Top = 0.0!
        Me.lbl_hd04.Width = 1.031299!
        '
        'lbl_hd03
        '
        Me.lbl_hd03.Height = 0.15!
        Me.lbl_hd03.HyperLink = Nothing
        Me.lbl_hd03.Left = 3.187599!
        Me.lbl_hd03.Name = "lbl_hd03"
        Me.lbl_hd03.Style = "color: Black; font-size: 8pt; text-align: center; vertical-align: middle; ddo-ch" & _
            "ar-set: 1"
        Me.lbl_hd03.Text = "000"
        Me.lbl_hd03.Top = 0.0!
        Me.lbl_hd03.Width = 1.031299!
        '
        'lbl_hd02
        '
        Me.lbl_hd02.Height = 0.15!
        Me.lbl_hd02.HyperLink = Nothing
        Me.lbl_hd02.Left = 2.156299!
        Me.lbl_hd02.Name = "lbl_hd02"
        Me.lbl_hd02.Style = "color: Black; font-size: 8pt; text-align: center; vertical-align: middle; ddo-ch" & _
            "ar-set: 1"
        Me.lbl_hd02.Text = "000"
        Me.lbl_hd02.Top = 0.0!
        Me.lbl_hd02.Width = 1.031299!
        '
        'Label1
        '
        Me.Label1.Height = 0.15!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 8pt; text-align: justify; vertical-align: middle; ddo-c" & _
            "har-set: 1"
        Me.Label1.Text = "No."
        Me.Label1.Top = 0.0!
        Me.Label1.Width = 1.125!
        '
        'lbl_hd01
        '
        Me.lbl_hd01.Height = 0.15!
        Me.lbl_hd01.HyperLink = Nothing
        Me.lbl_hd01.Left = 1.125!
        Me.lbl_hd01.Name = "lbl_hd01"
        Me.lbl_hd01.Style = "color: Black; font-size: 8pt; text-align: center; vertical-align: middle; ddo-ch" & _
            "ar-set: 1"
        Me.lbl_hd01.Text = "000"
        Me.lbl_hd01.Top = 0.0!
        Me.lbl_hd01.Width = 1.031299!
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 0.0!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.0!
        Me.Line3.Width = 10.5!
        Me.Line3.X1 = 10.5!
        Me.Line3.X2 = 0.0!
        Me.Line3.Y1 = 0.0!
        Me.Line3.Y2 = 0.0!
        '
        'Line4
        '
        Me.Line4.Height = 0.0!
        Me.Line4.Left = 0.0!
        Me.Line4.LineWeight = 1.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 0.3!
        Me.Line4.Width = 10.5!
        Me.Line4.X1 = 10.5!
        Me.Line4.X2 = 0.0!
        Me.Line4.Y1 = 0.3!
        Me.Line4.Y2 = 0.3!
        '
        'lbl_hd11
        '
        Me.lbl_hd11.Height = 0.15!
        Me.lbl_hd11.HyperLink = Nothing
        Me.lbl_hd11.Left = 1.125!
        Me.lbl_hd11.MultiLine = False
        Me.lbl_hd11.Name = "lbl_hd11"
        Me.lbl_hd11.ShrinkToFit = True
        Me.lbl_hd11.Style = "color: Black; font-family: ＭＳ Ｐゴシック; font-size: 6pt; text-align: center; verti" & _
            "cal-align: middle; white-space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: t" & _
            "rue; ddo-wrap-mode: nowrap"
        Me.lbl_hd11.Text = "名字　名前　"
        Me.lbl_hd11.Top = 0.15!
        Me.lbl_hd11.Width = 1.031299!
        '
        'lbl_hd12
        '
        Me.lbl_hd12.Height = 0.15!
        Me.lbl_hd12.HyperLink = Nothing
        Me.lbl_hd12.Left = 2.156299!
        Me.lbl_hd12.MultiLine = False
        Me.lbl_hd12.Name = "lbl_hd12"
        Me.lbl_hd12.ShrinkToFit = True
        Me.lbl_hd12.Style = "color: Black; font-family: ＭＳ Ｐゴシック; font-size: 6pt; text-align: center; verti" & _
            "cal-align: middle; white-space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: t" & _
            "rue; ddo-wrap-mode: nowrap"
        Me.lbl_hd12.Text = "名字　名前　"
        Me.lbl_hd12.Top = 0.15!
        Me.lbl_hd12.Width = 1.031299!
        '
        'lbl_hd13
        '
        Me.lbl_hd13.Height = 0.15!
        Me.lbl_hd13.HyperLink = Nothing
        Me.lbl_hd13.Left = 3.187599!
        Me.lbl_hd13.MultiLine = False
        Me.lbl_hd13.Name = "lbl_hd13"
        Me.lbl_hd13.ShrinkToFit = True
        Me.lbl_hd13.Style = "color: Black; font-family: ＭＳ Ｐゴシック; font-size: 6pt; text-align: center; verti" & _
            "cal-align: middle; white-space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: t" & _
            "rue; ddo-wrap-mode: nowrap"
        Me.lbl_hd13.Text = "名字　名前　"
        Me.lbl_hd13.Top = 0.15!
        Me.lbl_hd13.Width = 1.031299!
        '
        'lbl_hd14
        '
        Me.lbl_hd14.Height = 0.15!
        Me.lbl_hd14.HyperLink = Nothing
        Me.lbl_hd14.Left = 4.218898!
        Me.lbl_hd14.MultiLine = False
        Me.lbl_hd14.Name = "lbl_hd14"
        Me.lbl_hd14.ShrinkToFit = True
        Me.lbl_hd14.Style = "color: Black; font-family: ＭＳ Ｐゴシック; font-size: 6pt; text-align: center; verti" & _
            "cal-align: middle; white-space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: t" & _
            "rue; ddo-wrap-mode: nowrap"
        Me.lbl_hd14.Text = "名字　名前　"
        Me.lbl_hd14.Top = 0.15!
        Me.lbl_hd14.Width = 1.031299!
        '
        'lbl_hd15
        '
        Me.lbl_hd15.Height = 0.15!
        Me.lbl_hd15.HyperLink = Nothing
        Me.lbl_hd15.Left = 5.250197!
        Me.lbl_hd15.MultiLine = False
        Me.lbl_hd15.Name = "lbl_hd15"
        Me.lbl_hd15.ShrinkToFit = True
        Me.lbl_hd15.Style = "color: Black; font-family: ＭＳ Ｐゴシック; font-size: 6pt; text-align: center; verti" & _
            "cal-align: middle; white-space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: t" & _
            "rue; ddo-wrap-mode: nowrap"
        Me.lbl_hd15.Text = "名字　名前　"
        Me.lbl_hd15.Top = 0.15!
        Me.lbl_hd15.Width = 1.031299!
        '
        'lbl_hd16
        '
        Me.lbl_hd16.Height = 0.15!
        Me.lbl_hd16.HyperLink = Nothing
        Me.lbl_hd16.Left = 6.281497!
        Me.lbl_hd16.MultiLine = False
        Me.lbl_hd16.Name = "lbl_hd16"
        Me.lbl_hd16.ShrinkToFit = True
        Me.lbl_hd16.Style = "color: Black; font-family: ＭＳ Ｐゴシック; font-size: 6pt; text-align: center; verti" & _
            "cal-align: middle; white-space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: t" & _
            "rue; ddo-wrap-mode: nowrap"
        Me.lbl_hd16.Text = "名字　名前　"
        Me.lbl_hd16.Top = 0.15!
        Me.lbl_hd16.Width = 1.031299!
        '
        'lbl_hd17
        '
        Me.lbl_hd17.Height = 0.15!
        Me.lbl_hd17.HyperLink = Nothing
        Me.lbl_hd17.Left = 7.312797!
        Me.lbl_hd17.MultiLine = False
        Me.lbl_hd17.Name = "lbl_hd17"
        Me.lbl_hd17.ShrinkToFit = True
        Me.lbl_hd17.Style = "color: Black; font-family: ＭＳ Ｐゴシック; font-size: 6pt; text-align: center; verti" & _
            "cal-align: middle; white-space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: t" & _
            "rue; ddo-wrap-mode: nowrap"
        Me.lbl_hd17.Text = "名字　名前　"
        Me.lbl_hd17.Top = 0.15!
        Me.lbl_hd17.Width = 1.031299!
        '
        'Line5
        '
        Me.Line5.Height = 0.3!
        Me.Line5.Left = 0.0!
        Me.Line5.LineWeight = 1.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 0.0!
        Me.Line5.Width = 0.0!
        Me.Line5.X1 = 0.0!
        Me.Line5.X2 = 0.0!
        Me.Line5.Y1 = 0.0!
        Me.Line5.Y2 = 0.3!
        '
        'Line6
        '
        Me.Line6.Height = 0.3!
        Me.Line6.Left = 1.125!
        Me.Line6.LineWeight = 1.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 0.0!
        Me.Line6.Width = 0.0!
        Me.Line6.X1 = 1.125!
        Me.Line6.X2 = 1.125!
        Me.Line6.Y1 = 0.0!
        Me.Line6.Y2 = 0.3!
        '
        'Line7
        '
        Me.Line7.Height = 0.3!
        Me.Line7.Left = 2.156299!
        Me.Line7.LineWeight = 1.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Top = 0.0!
        Me.Line7.Width = 0.0!
        Me.Line7.X1 = 2.156299!
        Me.Line7.X2 = 2.156299!
        Me.Line7.Y1 = 0.0!
        Me.Line7.Y2 = 0.3!
        '
        'Line8
        '
        Me.Line8.Height = 0.3!
        Me.Line8.Left = 3.187599!
        Me.Line8.LineWeight = 1.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Top = 0.0!
        Me.Line8.Width = 0.0!
        Me.Line8.X1 = 3.187599!
        Me.Line8.X2 = 3.187599!
        Me.Line8.Y1 = 0.0!
        Me.Line8.Y2 = 0.3!
        '
        'Line9
        '
        Me.Line9.Height = 0.3!
        Me.Line9.Left = 4.218898!
        Me.Line9.LineWeight = 1.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Top = 0.0!
        Me.Line9.Width = 0.0!
        Me.Line9.X1 = 4.218898!
        Me.Line9.X2 = 4.218898!
        Me.Line9.Y1 = 0.0!
        Me.Line9.Y2 = 0.3!
        '
        'Line10
        '
        Me.Line10.Height = 0.3!
        Me.Line10.Left = 5.250197!
        Me.Line10.LineWeight = 1.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Top = 0.0!
        Me.Line10.Width = 0.0!
        Me.Line10.X1 = 5.250197!
        Me.Line10.X2 = 5.250197!
        Me.Line10.Y1 = 0.0!
        Me.Line10.Y2 = 0.3!
        '
        'Line11
        '
        Me.Line11.Height = 0.3!
        Me.Line11.Left = 6.281497!
        Me.Line11.LineWeight = 1.0!
        Me.Line11.Name = "Line11"
        Me.Line11.Top = 0.0!
        Me.Line11.Width = 0.0!
        Me.Line11.X1 = 6.281497!
        Me.Line11.X2 = 6.281497!
        Me.Line11.Y1 = 0.0!
        Me.Line11.Y2 = 0.3!
        '
        'Line12
        '
        Me.Line12.Height = 0.3!
        Me.Line12.Left = 7.312797!
        Me.Line12.LineWeight = 1.0!
        Me.Line12.Name = "Line12"
        Me.Line12.Top = 0.0!
        Me.Line12.Width = 0.0!
        Me.Line12.X1 = 7.312797!
        Me.Line12.X2 = 7.312797!
        Me.Line12.Y1 = 0.0!
        Me.Line12.Y2 = 0.3!
        '
        'Line13
        '
        Me.Line13.Height = 0.3!
        Me.Line13.Left = 8.344096!
        Me.Line13.LineWeight = 1.0!
        Me.Line13.Name = "Line13"
        Me.Line13.Top = 0.0!
        Me.Line13.Width = 0.0!
        Me.Line13.X1 = 8.344096!
        Me.Line13.X2 = 8.344096!
        Me.Line13.Y1 = 0.0!
        Me.Line13.Y2 = 0.3!
        '
        'Line17
        '
        Me.Line17.Height = 0.3!
        Me.Line17.Left = 9.375396!
        Me.Line17.LineWeight = 1.0!
        Me.Line17.Name = "Line17"
        Me.Line17.Top = 0.0!
        Me.Line17.Width = 0.0!
        Me.Line17.X1 = 9.375396!
        Me.Line17.X2 = 9.375396!
        Me.Line17.Y1 = 0.0!
        Me.Line17.Y2 = 0.3!
        '
        'Line18
        '
        Me.Line18.Height = 0.3!
        Me.Line18.Left = 10.5!
        Me.Line18.LineWeight = 1.0!
        Me.Line18.Name = "Line18"
        Me.Line18.Top = 0.0!
        Me.Line18.Width = 0.0!
        Me.Line18.X1 = 10.5!
        Me.Line18.X2 = 10.5!
        Me.Line18.Y1 = 0.0!
        Me.Line18.Y2 = 0.3!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line})
        Me.GroupFooter1.Height = 0.01041667!
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'Line
        '
        Me.Line.Height = 0.0!
        Me.Line.Left = 0.0!
        Me.Line.LineWeight = 1.0!
        Me.Line.Name = "Line"
        Me.Line.Top = 0.0!
        Me.Line.Width = 10.5!
        Me.Line.X1 = 10.5!
        Me.Line.X2 = 0.0!
        Me.Line.Y1 = 0.0!
        Me.Line.Y2 = 0.0!
        '
        'rptSLY0551_社員一覧賃金台帳印刷
        '
        Me.MasterReport = False
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 10.51042!
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; font-si" & _
                    "ze: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-style: italic; font-variant: inherit; font-weight: bold; f" & _
                    "ont-size: 14pt; font-size-adjust: inherit; font-stretch: inherit", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; font-si" & _
                    "ze: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
        CType(Me.txt_合計, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_小計, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Data7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Data6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Data5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Data4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Data3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Data2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Data1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_支給, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_支給日, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_月度, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_給与年, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_期間, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_hd07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_hd06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_hd05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_hd04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_hd03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_hd02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_hd01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_hd11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_hd12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_hd13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_hd14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_hd15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_hd16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_hd17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
