Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class rptSLY0600_年末調整印刷2025
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' WithEvents lets handlers in any part of this partial class bind to these fields with
    ''' Handles, so removing it breaks such clauses at compile time.
    ''' </summary>
    Private WithEvents txt_扶養MYN1_12 As TextBox

    Private WithEvents txt_扶養区分1 As TextBox

    Private WithEvents txt_扶養ふりがな2 As TextBox

    Private WithEvents txt_扶養氏名2 As TextBox

    Private WithEvents Label110 As Label

    Private WithEvents txt_扶養MYN2_1 As TextBox

    Private WithEvents txt_扶養MYN2_3 As TextBox

    Private WithEvents txt_扶養MYN2_4 As TextBox

    Private WithEvents txt_扶養MYN2_5 As TextBox

    Private WithEvents txt_扶養MYN2_6 As TextBox

    Private WithEvents txt_扶養MYN2_7 As TextBox

    Private WithEvents txt_扶養MYN2_8 As TextBox

    Private WithEvents txt_扶養MYN2_9 As TextBox

    Private WithEvents txt_扶養MYN2_10 As TextBox

    ''' <summary>
    ''' Declaration order does not follow the suffix (_2 comes after _10), so pair the twelve My
    ''' Number boxes of a dependent by their name suffix, not by their place in this list.
    ''' </summary>
    Private WithEvents txt_扶養MYN2_2 As TextBox

    Private WithEvents txt_扶養MYN2_11 As TextBox

    Private WithEvents txt_扶養MYN2_12 As TextBox

    Private WithEvents txt_扶養区分2 As TextBox

    Private WithEvents txt_扶養ふりがな3 As TextBox

    Private WithEvents txt_扶養氏名3 As TextBox

    Private WithEvents Label111 As Label

    Private WithEvents txt_扶養MYN3_1 As TextBox

    Private WithEvents txt_扶養MYN3_3 As TextBox

    Private WithEvents txt_扶養MYN3_4 As TextBox

    Private WithEvents txt_扶養MYN3_5 As TextBox

    Private WithEvents txt_扶養MYN3_6 As TextBox

    Private WithEvents txt_扶養MYN3_7 As TextBox

    Private WithEvents txt_扶養MYN3_8 As TextBox

    Private WithEvents txt_扶養MYN3_9 As TextBox

    Private WithEvents txt_扶養MYN3_10 As TextBox

    Private WithEvents txt_扶養MYN3_2 As TextBox

    Private WithEvents txt_扶養MYN3_11 As TextBox

    Private WithEvents txt_扶養MYN3_12 As TextBox

    Private WithEvents txt_扶養区分3 As TextBox

    Private WithEvents txt_扶養ふりがな4 As TextBox

    Private WithEvents txt_扶養氏名4 As TextBox

    Private WithEvents Label112 As Label

    Private WithEvents txt_扶養MYN4_1 As TextBox

    Private WithEvents txt_扶養MYN4_3 As TextBox

    Private WithEvents txt_扶養MYN4_4 As TextBox

    Private WithEvents txt_扶養MYN4_5 As TextBox

    Private WithEvents txt_扶養MYN4_6 As TextBox

    Private WithEvents txt_扶養MYN4_7 As TextBox

    Private WithEvents txt_扶養MYN4_8 As TextBox

    Private WithEvents txt_扶養MYN4_9 As TextBox

    Private WithEvents txt_扶養MYN4_10 As TextBox

    Private WithEvents txt_扶養MYN4_2 As TextBox

    Private WithEvents txt_扶養MYN4_11 As TextBox

    Private WithEvents txt_扶養MYN4_12 As TextBox

    Private WithEvents txt_扶養区分4 As TextBox

    ''' <summary>
    ''' The 16 fields form a separate block of four rows for dependents under sixteen, with reading,
    ''' name and category but no My Number boxes.
    ''' </summary>
    Private WithEvents txt_扶養16ふりがな1 As TextBox

    Private WithEvents txt_扶養16氏名1 As TextBox

    Private WithEvents Label113 As Label

    Private WithEvents txt_扶養16区分1 As TextBox

    Private WithEvents txt_扶養16ふりがな2 As TextBox

    Private WithEvents txt_扶養16氏名2 As TextBox

    Private WithEvents Label114 As Label

    Private WithEvents txt_扶養16区分2 As TextBox

    Private WithEvents txt_扶養16ふりがな3 As TextBox

    Private WithEvents txt_扶養16氏名3 As TextBox

    Private WithEvents Label115 As Label

    Private WithEvents txt_扶養16区分3 As TextBox

    Private WithEvents txt_扶養16ふりがな4 As TextBox

    Private WithEvents txt_扶養16氏名4 As TextBox

    Private WithEvents Label116 As Label

    Private WithEvents txt_扶養16区分4 As TextBox

    Private WithEvents txt_備考 As TextBox

    Private WithEvents txt_備考2 As TextBox

    ''' <summary>
    ''' This is a drawn Line shape, not a text field, so it takes no value.
    ''' </summary>
    Private WithEvents line_備考2 As GrapeCity.ActiveReports.SectionReportModel.Line

    ''' <summary>
    ''' Unlike the dependents' numbers, the corporate number is held in one box rather than split
    ''' per digit.
    ''' </summary>
    Private WithEvents lbl_法人番号1 As Label

    Private WithEvents txt_法人番号1 As TextBox
End Class
