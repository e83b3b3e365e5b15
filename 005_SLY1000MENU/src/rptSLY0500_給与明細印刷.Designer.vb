Partial Public Class rptSLY0500_給与明細印刷
    Inherits GrapeCity.ActiveReports.SectionReport

    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptSLY0500_給与明細印刷))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txt_定額現在残額 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_定額減税 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl_定額現在残額 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl_定額減税 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl_支給6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txt_支払日付 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl_Title = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txt_社員No = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txt_所属部署 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox26 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl_支給11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox27 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl_支給12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox28 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl_支給13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox29 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl_支給14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox30 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl_支給20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox31 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl_支給15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox32 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl_支給16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox33 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl_支給17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox34 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl_支給18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox35 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl_支給19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox36 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox37 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox38 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox39 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox40 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox41 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox42 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox43 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox44 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox45 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox46 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl_控除11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox47 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl_控除12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox48 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl_控除13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox49 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl_控除14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox50 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl_控除20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox51 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl_控除15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox52 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl_控除16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox53 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl_控除17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox54 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl_控除18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox55 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl_控除19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl_控除1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl_控除2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl_控除3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl_控除4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl_控除10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl_控除5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl_控除6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl_控除7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl_控除8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl_控除9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox56 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl_合計1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox57 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl_合計2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl_合計8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl_合計5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl_合計7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl_支給9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox25 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl_支給8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox24 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl_支給7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox23 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox22 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl_支給5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox21 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl_支給10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox20 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl_支給4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox19 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl_支給3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox18 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl_支給2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl_支給1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txt_休日出勤時間 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_時間外時間 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txt_遅早時間 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txt_出勤時間 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txt_有休残 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txt_欠勤 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txt_有休 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txt_特休 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txt_休出 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label29 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label30 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label31 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label32 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label33 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label34 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txt_年月 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl_会社名 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl_会社住所 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txt_出勤 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txt_深夜出勤時間 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl_年調還付金 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txt_年調還付金 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl_年調徴収金 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txt_年調徴収金 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox59 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl_合計3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox60 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl_合計4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox62 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl_合計6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.txt_定額現在残額, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_定額減税, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_定額現在残額, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_定額減税, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_支給6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_支払日付, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_Title, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_社員No, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_所属部署, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_支給11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_支給12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_支給13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_支給14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_支給20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_支給15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_支給16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_支給17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_支給18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_支給19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_控除11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_控除12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_控除13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_控除14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_控除20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_控除15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_控除16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_控除17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_控除18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_控除19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_控除1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_控除2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_控除3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_控除4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_控除10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_控除5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_控除6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_控除7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_控除8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_控除9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_合計1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_合計2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_合計8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_合計5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_合計7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_支給9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_支給8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_支給7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_支給5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_支給10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_支給4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_支給3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_支給2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_支給1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_休日出勤時間, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_時間外時間, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_遅早時間, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_出勤時間, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_有休残, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_欠勤, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_有休, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_特休, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_休出, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_年月, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_会社名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_会社住所, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_出勤, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_深夜出勤時間, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_年調還付金, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_年調還付金, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_年調徴収金, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_年調徴収金, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_合計3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_合計4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_合計6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txt_定額現在残額, Me.txt_定額減税, Me.lbl_定額現在残額, Me.lbl_定額減税, Me.lbl_支給6, Me.txt_支払日付, Me.lbl_Title, Me.txt_社員No, Me.Label1, Me.txt_所属部署, Me.Label15, Me.Label13, Me.TextBox1, Me.Label5, Me.Label4, Me.Label7, Me.Label8, Me.TextBox26, Me.lbl_支給11, Me.TextBox27, Me.lbl_支給12, Me.TextBox28, Me.lbl_支給13, Me.TextBox29, Me.lbl_支給14, Me.TextBox30, Me.lbl_支給20, Me.TextBox31, Me.lbl_支給15, Me.TextBox32, Me.lbl_支給16, Me.TextBox33, Me.lbl_支給17, Me.TextBox34, Me.lbl_支給18, Me.TextBox35, Me.lbl_支給19, Me.TextBox36, Me.TextBox37, Me.TextBox38, Me.TextBox39, Me.TextBox40, Me.TextBox41, Me.TextBox42, Me.TextBox43, Me.TextBox44, Me.TextBox45, Me.TextBox46, Me.lbl_控除11, Me.TextBox47, Me.lbl_控除12, Me.TextBox48, Me.lbl_控除13, Me.TextBox49, Me.lbl_控除14, Me.TextBox50, Me.lbl_控除20, Me.TextBox51, Me.lbl_控除15, Me.TextBox52, Me.lbl_控除16, Me.TextBox53, Me.lbl_控除17, Me.TextBox54, Me.lbl_控除18, Me.TextBox55, Me.lbl_控除19, Me.lbl_控除1, Me.lbl_控除2, Me.lbl_控除3, Me.lbl_控除4, Me.lbl_控除10, Me.lbl_控除5, Me.lbl_控除6, Me.lbl_控除7, Me.lbl_控除8, Me.lbl_控除9, Me.TextBox56, Me.lbl_合計1, Me.TextBox57, Me.lbl_合計2, Me.lbl_合計8, Me.lbl_合計5, Me.lbl_合計7, Me.TextBox16, Me.lbl_支給9, Me.TextBox25, Me.lbl_支給8, Me.TextBox24, Me.lbl_支給7, Me.TextBox23, Me.TextBox22, Me.lbl_支給5, Me.TextBox21, Me.lbl_支給10, Me.TextBox20, Me.lbl_支給4, Me.TextBox19, Me.lbl_支給3, Me.TextBox18, Me.lbl_支給2, Me.TextBox17, Me.lbl_支給1, Me.txt_休日出勤時間, Me.txt_時間外時間, Me.Label17, Me.txt_遅早時間, Me.Label14, Me.txt_出勤時間, Me.Label16, Me.txt_有休残, Me.Label11, Me.txt_欠勤, Me.Label12, Me.txt_有休, Me.Label9, Me.txt_特休, Me.Label10, Me.txt_休出, Me.Label2, Me.Label24, Me.Label25, Me.TextBox, Me.Label26, Me.Label27, Me.Label28, Me.Label29, Me.Label30, Me.Label31, Me.Label32, Me.Label33, Me.Label34, Me.txt_年月, Me.lbl_会社名, Me.lbl_会社住所, Me.txt_出勤, Me.Label3, Me.Label18, Me.txt_深夜出勤時間, Me.Label, Me.lbl_年調還付金, Me.txt_年調還付金, Me.lbl_年調徴収金, Me.txt_年調徴収金, Me.TextBox59, Me.lbl_合計3, Me.TextBox60, Me.lbl_合計4, Me.TextBox62, Me.lbl_合計6})
        Me.Detail.Height = 3.916667!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'txt_定額現在残額
        '
        Me.txt_定額現在残額.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt_定額現在残額.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.txt_定額現在残額.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt_定額現在残額.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.txt_定額現在残額.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt_定額現在残額.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_定額現在残額.DataField = "定額減税残額"
        Me.txt_定額現在残額.Height = 0.3125!
        Me.txt_定額現在残額.Left = 1.25!
        Me.txt_定額現在残額.Name = "txt_定額現在残額"
        Me.txt_定額現在残額.OutputFormat = resources.GetString("txt_定額現在残額.OutputFormat")
        Me.txt_定額現在残額.Style = "font-size: 10pt; text-align: center; vertical-align: middle"
        Me.txt_定額現在残額.Text = "99"
        Me.txt_定額現在残額.Top = 3.374803!
        Me.txt_定額現在残額.Visible = False
        Me.txt_定額現在残額.Width = 0.9375!
        '
        'txt_定額減税
        '
        Me.txt_定額減税.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt_定額減税.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.txt_定額減税.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt_定額減税.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.txt_定額減税.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt_定額減税.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_定額減税.DataField = "定額減税控除"
        Me.txt_定額減税.Height = 0.3125!
        Me.txt_定額減税.Left = 0.3125982!
        Me.txt_定額減税.Name = "txt_定額減税"
        Me.txt_定額減税.OutputFormat = resources.GetString("txt_定額減税.OutputFormat")
        Me.txt_定額減税.Style = "font-size: 10pt; text-align: center; vertical-align: middle"
        Me.txt_定額減税.Text = "99"
        Me.txt_定額減税.Top = 3.374803!
        Me.txt_定額減税.Visible = False
        Me.txt_定額減税.Width = 0.9375!
        '
        'lbl_定額現在残額
        '
        Me.lbl_定額現在残額.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_定額現在残額.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_定額現在残額.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_定額現在残額.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.lbl_定額現在残額.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_定額現在残額.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_定額現在残額.Height = 0.1875!
        Me.lbl_定額現在残額.HyperLink = Nothing
        Me.lbl_定額現在残額.Left = 1.25!
        Me.lbl_定額現在残額.Name = "lbl_定額現在残額"
        Me.lbl_定額現在残額.Style = "background-color: #FFFF66; color: Blue; font-size: 8pt; text-align: center; verti" &
    "cal-align: middle; ddo-char-set: 1"
        Me.lbl_定額現在残額.Text = "減税残額"
        Me.lbl_定額現在残額.Top = 3.187402!
        Me.lbl_定額現在残額.Visible = False
        Me.lbl_定額現在残額.Width = 0.9375!
        '
        'lbl_定額減税
        '
        Me.lbl_定額減税.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_定額減税.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_定額減税.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_定額減税.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.lbl_定額減税.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_定額減税.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_定額減税.Height = 0.1875!
        Me.lbl_定額減税.HyperLink = Nothing
        Me.lbl_定額減税.Left = 0.3125984!
        Me.lbl_定額減税.Name = "lbl_定額減税"
        Me.lbl_定額減税.Style = "background-color: #FFFF66; color: Blue; font-size: 8pt; text-align: center; verti" &
    "cal-align: middle; ddo-char-set: 1"
        Me.lbl_定額減税.Text = "所得税減税額"
        Me.lbl_定額減税.Top = 3.187402!
        Me.lbl_定額減税.Visible = False
        Me.lbl_定額減税.Width = 0.9375!
        '
        'lbl_支給6
        '
        Me.lbl_支給6.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_支給6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_支給6.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_支給6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_支給6.Height = 0.1875!
        Me.lbl_支給6.HyperLink = Nothing
        Me.lbl_支給6.Left = 5.0!
        Me.lbl_支給6.Name = "lbl_支給6"
        Me.lbl_支給6.Style = "background-color: #C0C0FF; color: Blue; font-size: 8.25pt; text-align: center; ver" &
    "tical-align: middle; ddo-char-set: 128"
        Me.lbl_支給6.Text = ""
        Me.lbl_支給6.Top = 1.1875!
        Me.lbl_支給6.Width = 0.9375!
        '
        'txt_支払日付
        '
        Me.txt_支払日付.Height = 0.1875!
        Me.txt_支払日付.Left = 7.25!
        Me.txt_支払日付.Name = "txt_支払日付"
        Me.txt_支払日付.OutputFormat = resources.GetString("txt_支払日付.OutputFormat")
        Me.txt_支払日付.Style = "font-size: 12pt; text-align: left; vertical-align: middle"
        Me.txt_支払日付.Text = "平成22"
        Me.txt_支払日付.Top = 0.375!
        Me.txt_支払日付.Width = 2.4375!
        '
        'lbl_Title
        '
        Me.lbl_Title.Height = 0.25!
        Me.lbl_Title.HyperLink = Nothing
        Me.lbl_Title.Left = 4.0!
        Me.lbl_Title.Name = "lbl_Title"
        Me.lbl_Title.Style = "color: Blue; font-size: 15.75pt; font-weight: bold"
        Me.lbl_Title.Text = "給与支給明細書"
        Me.lbl_Title.Top = 0.125!
        Me.lbl_Title.Width = 1.9375!
        '
        'txt_社員No
        '
        Me.txt_社員No.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt_社員No.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.txt_社員No.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt_社員No.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_社員No.DataField = "社員No"
        Me.txt_社員No.Height = 0.3125!
        Me.txt_社員No.Left = 1.1875!
        Me.txt_社員No.Name = "txt_社員No"
        Me.txt_社員No.Style = "font-size: 10pt; text-align: center; vertical-align: middle"
        Me.txt_社員No.Text = "あいうえお"
        Me.txt_社員No.Top = 0.3125!
        Me.txt_社員No.Width = 0.875!
        '
        'Label1
        '
        Me.Label1.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label1.Height = 0.1875!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 1.1875!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "background-color: Lavender; color: Blue; font-size: 9pt; text-align: center; verti" &
    "cal-align: middle; ddo-char-set: 1"
        Me.Label1.Text = "社員番号"
        Me.Label1.Top = 0.125!
        Me.Label1.Width = 0.875!
        '
        'txt_所属部署
        '
        Me.txt_所属部署.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt_所属部署.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.txt_所属部署.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt_所属部署.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_所属部署.DataField = "部署CD"
        Me.txt_所属部署.Height = 0.3125!
        Me.txt_所属部署.Left = 0.3125!
        Me.txt_所属部署.Name = "txt_所属部署"
        Me.txt_所属部署.Style = "font-size: 10pt; text-align: center; vertical-align: middle"
        Me.txt_所属部署.Text = "あいうえお"
        Me.txt_所属部署.Top = 0.3125!
        Me.txt_所属部署.Width = 0.875!
        '
        'Label15
        '
        Me.Label15.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label15.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label15.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label15.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label15.Height = 0.1875!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 0.3125!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "background-color: Lavender; color: Blue; font-size: 9pt; text-align: center; verti" &
    "cal-align: middle; ddo-char-set: 1"
        Me.Label15.Text = "所　属"
        Me.Label15.Top = 0.125!
        Me.Label15.Width = 0.875!
        '
        'Label13
        '
        Me.Label13.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label13.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label13.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label13.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label13.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label13.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label13.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label13.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label13.Height = 0.5!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 0.0625!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "background-color: Blue; color: White; font-family: ＭＳ ゴシック; font-size: 8.25pt; " &
    "text-align: center; vertical-align: middle; ddo-char-set: 128"
        Me.Label13.Text = ""
        Me.Label13.Top = 0.125!
        Me.Label13.Width = 0.25!
        '
        'TextBox1
        '
        Me.TextBox1.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.TextBox1.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox1.Height = 0.3125!
        Me.TextBox1.Left = 2.0625!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "color: Blue; font-size: 12pt; font-weight: bold; text-align: right; vertical-align" &
    ": bottom"
        Me.TextBox1.Text = "様"
        Me.TextBox1.Top = 0.3125!
        Me.TextBox1.Width = 1.875!
        '
        'Label5
        '
        Me.Label5.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label5.Height = 0.1875!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 2.0625!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "background-color: Lavender; color: Blue; font-size: 9pt; text-align: center; verti" &
    "cal-align: middle; ddo-char-set: 1"
        Me.Label5.Text = "氏名"
        Me.Label5.Top = 0.125!
        Me.Label5.Width = 1.875!
        '
        'Label4
        '
        Me.Label4.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label4.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label4.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label4.Height = 0.5!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.0625!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "background-color: Blue; color: White; font-size: 9pt; text-align: center; verti" &
    "cal-align: middle; ddo-char-set: 1"
        Me.Label4.Text = ""
        Me.Label4.Top = 0.6875!
        Me.Label4.Width = 0.25!
        '
        'Label7
        '
        Me.Label7.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label7.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label7.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label7.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label7.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label7.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label7.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label7.Height = 1.0!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0.0625!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "background-color: Blue; color: White; font-size: 9pt; text-align: center; verti" &
    "cal-align: middle; ddo-char-set: 1"
        Me.Label7.Text = ""
        Me.Label7.Top = 1.1875!
        Me.Label7.Width = 0.25!
        '
        'Label8
        '
        Me.Label8.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label8.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label8.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label8.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label8.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label8.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label8.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label8.Height = 1.0!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 0.0625!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "background-color: Blue; color: White; font-size: 9pt; text-align: center; verti" &
    "cal-align: middle; ddo-char-set: 1"
        Me.Label8.Text = ""
        Me.Label8.Top = 2.1875!
        Me.Label8.Width = 0.25!
        '
        'TextBox26
        '
        Me.TextBox26.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox26.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox26.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox26.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox26.DataField = "支給11"
        Me.TextBox26.Height = 0.3125!
        Me.TextBox26.Left = 0.3125!
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.OutputFormat = resources.GetString("TextBox26.OutputFormat")
        Me.TextBox26.Style = "font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox26.Text = "99"
        Me.TextBox26.Top = 1.875!
        Me.TextBox26.Width = 0.9375!
        '
        'lbl_支給11
        '
        Me.lbl_支給11.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_支給11.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_支給11.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_支給11.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_支給11.Height = 0.1875!
        Me.lbl_支給11.HyperLink = Nothing
        Me.lbl_支給11.Left = 0.3125!
        Me.lbl_支給11.Name = "lbl_支給11"
        Me.lbl_支給11.Style = "background-color: #C0C0FF; color: Blue; font-size: 8.25pt; text-align: center; ver" &
    "tical-align: middle; ddo-char-set: 128"
        Me.lbl_支給11.Text = ""
        Me.lbl_支給11.Top = 1.6875!
        Me.lbl_支給11.Width = 0.9375!
        '
        'TextBox27
        '
        Me.TextBox27.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox27.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox27.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox27.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox27.DataField = "支給12"
        Me.TextBox27.Height = 0.3125!
        Me.TextBox27.Left = 1.25!
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.OutputFormat = resources.GetString("TextBox27.OutputFormat")
        Me.TextBox27.Style = "font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox27.Text = "99"
        Me.TextBox27.Top = 1.875!
        Me.TextBox27.Width = 0.9375!
        '
        'lbl_支給12
        '
        Me.lbl_支給12.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_支給12.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_支給12.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_支給12.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_支給12.Height = 0.1875!
        Me.lbl_支給12.HyperLink = Nothing
        Me.lbl_支給12.Left = 1.25!
        Me.lbl_支給12.Name = "lbl_支給12"
        Me.lbl_支給12.Style = "background-color: #C0C0FF; color: Blue; font-size: 8.25pt; text-align: center; ver" &
    "tical-align: middle; ddo-char-set: 128"
        Me.lbl_支給12.Text = "Label35"
        Me.lbl_支給12.Top = 1.6875!
        Me.lbl_支給12.Width = 0.9375!
        '
        'TextBox28
        '
        Me.TextBox28.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox28.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox28.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox28.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox28.DataField = "支給13"
        Me.TextBox28.Height = 0.3125!
        Me.TextBox28.Left = 2.1875!
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.OutputFormat = resources.GetString("TextBox28.OutputFormat")
        Me.TextBox28.Style = "font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox28.Text = "99"
        Me.TextBox28.Top = 1.875!
        Me.TextBox28.Width = 0.9375!
        '
        'lbl_支給13
        '
        Me.lbl_支給13.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_支給13.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
