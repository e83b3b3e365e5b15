Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Partial Public Class rptSLY0550_賃金台帳印刷
    Inherits GrapeCity.ActiveReports.SectionReport

#Region "変数定義"
    'ローカル変数
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail

    ''' <summary>
    ''' Class-level Dim is Private, so only this class can read or set this flag. It starts False on
    ''' every new instance, and nothing in this file changes it. Title and footer logic that reads
    ''' it therefore sees False unless some other code in this class sets it first.
    ''' </summary>
    Dim m_NoPrintData As Boolean = False        '印字データ無し（タイトル、フッタ印字用）
    ''' <summary>
    ''' A separate helper instance is created for each report object. VB runs field initializers
    ''' after the base SectionReport constructor and before the body of New, so this object already
    ''' exists when InitializeComponent runs. Friend lets other code in the same assembly call
    ''' through this report's instance.
    ''' </summary>
    Friend m_clsICF As New cls_PelnotraCommonFunction()    '共通関数呼出し用にインスタンス生成

#End Region

    ''' <summary>
    ''' InitializeComponent must run before any use of the controls. Until it runs, the Detail
    ''' section, the labels and the text boxes declared here (the twelve monthly amounts, the 21, 22
    ''' and 23 amounts, the total, the sex field and the twelve period headings) are all Nothing.
    ''' WithEvents handlers attached to them do nothing until those fields are assigned.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    '''<summary>
    '''lbl_課税支給額 控件。
    '''</summary>
    Private WithEvents lbl_課税支給額 As GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''txt_1月課税支給額 控件。
    '''</summary>
    Private WithEvents txt_1月課税支給額 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txt_2月課税支給額 控件。
    '''</summary>
    Private WithEvents txt_2月課税支給額 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txt_3月課税支給額 控件。
    '''</summary>
    Private WithEvents txt_3月課税支給額 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txt_6月課税支給額 控件。
    '''</summary>
    Private WithEvents txt_6月課税支給額 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txt_7月課税支給額 控件。
    '''</summary>
    Private WithEvents txt_7月課税支給額 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txt_8月課税支給額 控件。
    '''</summary>
    Private WithEvents txt_8月課税支給額 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txt_9月課税支給額 控件。
    '''</summary>
    Private WithEvents txt_9月課税支給額 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txt_5月課税支給額 控件。
    '''</summary>
    Private WithEvents txt_5月課税支給額 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txt_4月課税支給額 控件。
    '''</summary>
    Private WithEvents txt_4月課税支給額 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txt_23課税支給額 控件。
    '''</summary>
    Private WithEvents txt_23課税支給額 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txt_10月課税支給額 控件。
    '''</summary>
    Private WithEvents txt_10月課税支給額 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txt_11月課税支給額 控件。
    '''</summary>
    Private WithEvents txt_11月課税支給額 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txt_課税支給額計 控件。
    '''</summary>
    Private WithEvents txt_課税支給額計 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txt_12月課税支給額 控件。
    '''</summary>
    Private WithEvents txt_12月課税支給額 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txt_21課税支給額 控件。
    '''</summary>
    Private WithEvents txt_21課税支給額 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txt_22課税支給額 控件。
    '''</summary>
    Private WithEvents txt_22課税支給額 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''Line49 控件。
    '''</summary>
    Private WithEvents Line49 As GrapeCity.ActiveReports.SectionReportModel.Line

    '''<summary>
    '''Label17 控件。
    '''</summary>
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''txt_性別 控件。
    '''</summary>
    Private WithEvents txt_性別 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txt_期間6 控件。
    '''</summary>
    Private WithEvents txt_期間6 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txt_期間5 控件。
    '''</summary>
    Private WithEvents txt_期間5 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txt_期間4 控件。
    '''</summary>
    Private WithEvents txt_期間4 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txt_期間3 控件。
    '''</summary>
    Private WithEvents txt_期間3 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txt_期間2 控件。
    '''</summary>
    Private WithEvents txt_期間2 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txt_期間1 控件。
    '''</summary>
    Private WithEvents txt_期間1 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txt_期間12 控件。
    '''</summary>
    Private WithEvents txt_期間12 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txt_期間11 控件。
    '''</summary>
    Private WithEvents txt_期間11 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txt_期間10 控件。
    '''</summary>
    Private WithEvents txt_期間10 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txt_期間9 控件。
    '''</summary>
    Private WithEvents txt_期間9 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txt_期間8 控件。
    '''</summary>
    Private WithEvents txt_期間8 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txt_期間7 控件。
    '''</summary>
    Private WithEvents txt_期間7 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''Label8 控件。
    '''</summary>
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Label18 控件。
    '''</summary>
    Private WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Label20 控件。
    '''</summary>
    Private WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Label21 控件。
    '''</summary>
    Private WithEvents Label21 As GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Label22 控件。
    '''</summary>
    Private WithEvents Label22 As GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Label23 控件。
    '''</summary>
    Private WithEvents Label23 As GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Label24 控件。
    '''</summary>
    Private WithEvents Label24 As GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Label25 控件。
    '''</summary>
    Private WithEvents Label25 As GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Label26 控件。
    '''</summary>
    Private WithEvents Label26 As GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Label27 控件。
    '''</summary>
    Private WithEvents Label27 As GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Label28 控件。
    '''</summary>
    Private WithEvents Label28 As GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Label29 控件。
    '''</summary>
    Private WithEvents Label29 As GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Label30 控件。
    '''</summary>
    Private WithEvents Label30 As GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Label31 控件。
    '''</summary>
    Private WithEvents Label31 As GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Label33 控件。
    '''</summary>
    Private WithEvents Label33 As GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Label34 控件。
    '''</summary>
    Private WithEvents Label34 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
