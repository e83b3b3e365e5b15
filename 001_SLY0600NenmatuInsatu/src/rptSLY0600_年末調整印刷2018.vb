Partial Public Class rptSLY0600_年末調整印刷2018
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Flag that starts as False for each new report instance, so any code that reads it sees False
    ''' until something in the report sets it.
    ''' </summary>
    Private m_NoPrintData As Boolean = False
    ''' <summary>
    ''' Helper objects are created together with the report, so each report instance owns its own
    ''' set and none are shared between two reports that are open or printing at the same time.
    ''' </summary>
    Private m_clsICF As New cls_PelnotraCommonFunction
    Private m_clsITEM As New cls_アイテム
    Private m_clsCMP As New cls_SLY会社
    Private m_clsSLY As New cls_SLY

    ''' <summary>
    ''' The base SectionReport constructor must run first so the report's own state exists before
    ''' InitializeComponent sets up the sections and controls declared below; reversing the order
    ''' would configure a report that is not yet constructed.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Declared WithEvents so that any Handles clause on this section is wired up when a Detail
    ''' instance is assigned to the field; it stays Nothing, with no events raised, until that
    ''' assignment happens.
    ''' </summary>
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail = Nothing
    ''' <summary>
    ''' The individual number is laid out as a label plus twelve text boxes with suffixes 1 to 12,
    ''' one per character of the 12-digit number; the suffix, not the order of these declarations,
    ''' gives each box's position.
    ''' </summary>
    Private WithEvents lbl_個人番号 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txt_個人番号1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_個人番号3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_個人番号4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_個人番号5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_個人番号6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_個人番号7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_個人番号8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_個人番号9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_個人番号10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_個人番号2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_個人番号11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_個人番号12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label31 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label59 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label60 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Separate box for the count of non-resident relatives, kept apart from the per-person spouse
    ''' and dependent fields further down.
    ''' </summary>
    Private WithEvents txt_非居住者親族数 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label95 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label96 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label97 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label98 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label99 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label100 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Housing loan special deduction fields: the applicable count and deductible amount occur
    ''' once, while move-in year and month, deduction category and year-end balance each come in a
    ''' pair suffixed 1 and 2, so each suffix groups one entry across the three kinds of field.
    ''' </summary>
    Private WithEvents txt_l_住宅借入金等_特別控除適用数 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_l_住宅借入金等_特別控除可能額 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_l_居住開始年月1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_l_居住開始年月2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_l_住宅借入金等_特別控除区分1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_l_住宅借入金等_特別控除区分2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_l_住宅借入金等_年末残高1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_l_住宅借入金等_年末残高2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label101 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label102 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label103 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label104 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label105 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label106 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox41 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label107 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Spouse block, made up of reading, name, a 12-box number split with the same suffix scheme as
    ''' the applicant's number, and a category box.
    ''' </summary>
    Private WithEvents txt_配偶者ふりがな As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_配偶者氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label108 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Spouse number boxes run from MYN1 to MYN12; as with the applicant's number, the declaration
    ''' order (1, 3 to 10, then 2, 11, 12) does not reflect print position.
    ''' </summary>
    Private WithEvents txt_配偶者MYN1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_配偶者MYN3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_配偶者MYN4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_配偶者MYN5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_配偶者MYN6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_配偶者MYN7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_配偶者MYN8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_配偶者MYN9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_配偶者MYN10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_配偶者MYN2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_配偶者MYN11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_配偶者MYN12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Single box for the spouse category, separate from the name and number fields above.
    ''' </summary>
    Private WithEvents txt_配偶者区分 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Dependent fields carry the dependent's index right after the field name, so ふりがな1 and 氏名1
    ''' belong to the first dependent.
    ''' </summary>
    Private WithEvents txt_扶養ふりがな1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_扶養氏名1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label109 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Dependent number boxes use the form MYN{dependent}_{position}, where the first number picks
    ''' the dependent and the second picks the character position, e.g. 扶養MYN1_3 is the third box of
    ''' dependent 1.
    ''' </summary>
    Private WithEvents txt_扶養MYN1_1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_扶養MYN1_3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_扶養MYN1_4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_扶養MYN1_5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_扶養MYN1_6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_扶養MYN1_7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_扶養MYN1_8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_扶養MYN1_9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_扶養MYN1_10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_扶養MYN1_2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_扶養MYN1_11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
