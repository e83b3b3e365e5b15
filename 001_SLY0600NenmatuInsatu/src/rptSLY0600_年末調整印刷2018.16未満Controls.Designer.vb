Option Strict Off
Option Explicit On
Imports GrapeCity.ActiveReports.SectionReportModel
Imports System.Drawing
Imports GrapeCity.ActiveReports.Document.Section

Partial Public Class rptSLY0600_年末調整印刷2018
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Declared without WithEvents, so no Handles clause can attach to these two fields. Both are
    ''' typed as the base section report control classes.
    ''' </summary>
    Private TextBox As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Label As GrapeCity.ActiveReports.SectionReportModel.Label
#Region "帳票オブジェクト"
    ''' <summary>
    ''' Each dependent under sixteen gets one box per digit, suffixed _1 to _12, so one twelve-digit
    ''' number fills a row. Fields are declared in the order 1, 3 to 10, 2, 11, 12, but declaration
    ''' order has no effect on where a box prints.
    ''' </summary>
    Private WithEvents txt_16未満MYN4_6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_16未満MYN4_7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_16未満MYN4_8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_16未満MYN4_9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_16未満MYN4_10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_16未満MYN4_2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_16未満MYN4_11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_16未満MYN4_12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' The label and the twelve digit boxes for a dependent are separate controls. Moving a
    ''' dependent's row means moving the label and all twelve boxes together.
    ''' </summary>
    Private WithEvents lbl_個人番号_16未満3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txt_16未満MYN3_1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_16未満MYN3_3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_16未満MYN3_4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_16未満MYN3_5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_16未満MYN3_6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_16未満MYN3_7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_16未満MYN3_8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_16未満MYN3_9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_16未満MYN3_10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_16未満MYN3_2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_16未満MYN3_11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_16未満MYN3_12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lbl_個人番号_16未満2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txt_16未満MYN2_1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_16未満MYN2_3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_16未満MYN2_4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_16未満MYN2_5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_16未満MYN2_6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_16未満MYN2_7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_16未満MYN2_8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_16未満MYN2_9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_16未満MYN2_10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_16未満MYN2_2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_16未満MYN2_11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_16未満MYN2_12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' The first dependent's row follows the same one-label, twelve-box pattern as the others, so
    ''' code that fills rows by number can treat all rows alike.
    ''' </summary>
    Private WithEvents lbl_個人番号_16未満1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txt_16未満MYN1_1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_16未満MYN1_3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_16未満MYN1_4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_16未満MYN1_5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_16未満MYN1_6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_16未満MYN1_7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_16未満MYN1_8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_16未満MYN1_9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_16未満MYN1_10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_16未満MYN1_2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_16未満MYN1_11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_16未満MYN1_12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' This shape and label share one name stem for the salary payment year box. Because they are
    ''' WithEvents, assigning a new object to either field moves any Handles-bound handlers to that
    ''' object.
    ''' </summary>
    Private WithEvents shp_給与支払年度 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents lbl_給与支払年度 As GrapeCity.ActiveReports.SectionReportModel.Label
#End Region

End Class
