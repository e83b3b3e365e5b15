' Declares a report class on the ActiveReports section report model, with a Detail section and
' fields for labels and text boxes: 個人番号 digits, spouse and 扶養 entries, a 非居住者親族数 value and 住宅借入金等
' figures. Construction runs the base SectionReport constructor and then InitializeComponent. Five
' helper objects are created as field initializers during that same construction, so each report
' instance gets its own set. The Detail section and every control are declared WithEvents, so
' their events can be bound with Handles clauses in any part of this partial class.
Option Explicit On

Imports SLY0600_NenmatuInsatu.modSLY0600
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel




Partial Public Class rptSLY0600_年末調整印刷2025
    Inherits GrapeCity.ActiveReports.SectionReport
    ''' <summary>
    ''' Instance field initializers such as the helper objects below run after MyBase.New() returns
    ''' and before InitializeComponent, so they already exist while the report is being initialised.
    ''' </summary>
    Public Sub New()
        ' VB requires the base constructor call to be the first statement, so the SectionReport
        ' base is fully built before this report's own setup runs.
        MyBase.New()
        InitializeComponent()

    End Sub
    ''' <summary>
    ''' WithEvents on the Detail section lets section events such as Format be handled with a
    ''' Handles clause instead of a manual AddHandler.
    ''' </summary>
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    ''' <summary>
    ''' Starts as False on every new report instance.
    ''' </summary>
    Private m_NoPrintData As Boolean = False
    ''' <summary>
    ''' These helpers are Private instance fields, not Shared, so two reports printed at once do not
    ''' share helper state.
    ''' </summary>
    Private m_clsICF As cls_PelnotraCommonFunction = New cls_PelnotraCommonFunction
    Private m_clsITEM As cls_アイテム = New cls_アイテム
    Private m_clsCMP As cls_SLY会社 = New cls_SLY会社
    Private m_clsSLY As cls_SLY = New cls_SLY
    Private m_cls控除 As cls_控除 = New cls_控除


#Region " ActiveReports デザイナで生成されたコード "

    ''' <summary>
    ''' The 個人番号 value is spread over twelve separate boxes, txt_個人番号1 to txt_個人番号12. Their suffix
    ''' tells them apart, not the order of these declarations, which has no effect on where each box
    ''' is placed.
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
    ''' A single text box holds the 非居住者親族数 value.
    ''' </summary>
    Private WithEvents txt_非居住者親族数 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label95 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label96 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label97 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label98 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label99 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label100 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' The 住宅借入金等 fields come in numbered pairs, 1 and 2, for 居住開始年月, 特別控除区分 and 年末残高. Code that
    ''' fills them must keep each pair's suffix consistent across the three groups.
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
    Private WithEvents txt_配偶者ふりがな As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_配偶者氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label108 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' The spouse MYN boxes follow the same twelve-box, suffix-numbered pattern as txt_個人番号, so any
    ''' code that splits a number into digits can use the same index mapping for both.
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
    Private WithEvents txt_配偶者区分 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_扶養ふりがな1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_扶養氏名1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label109 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' The dependent MYN boxes take a two-part suffix: the first number picks the dependent row,
    ''' matching txt_扶養氏名1, and the second picks the box within that row.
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
#End Region

End Class
