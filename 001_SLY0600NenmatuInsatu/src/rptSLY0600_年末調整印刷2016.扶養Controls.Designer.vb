Partial Public Class rptSLY0600_年末調整印刷2016
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Each dependent's individual number is split into twelve text boxes, one per digit. The
    ''' suffix after the underscore is the digit position, not the declaration order. The _2 box is
    ''' declared after _10, so code that fills these boxes must go by name.
    ''' </summary>
    Private WithEvents txt_扶養MYN1_12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' This category box belongs to dependent 1, the same index as the digit boxes above it.
    ''' </summary>
    Private WithEvents txt_扶養区分1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_扶養ふりがな2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_扶養氏名2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label110 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Dependent 2 repeats dependent 1's layout. The number after MYN links these digit boxes to
    ''' txt_扶養氏名2 and txt_扶養区分2, so the index must match across the name, reading, digit and
    ''' category fields.
    ''' </summary>
    Private WithEvents txt_扶養MYN2_1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_扶養MYN2_3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_扶養MYN2_4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_扶養MYN2_5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_扶養MYN2_6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_扶養MYN2_7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_扶養MYN2_8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_扶養MYN2_9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_扶養MYN2_10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' The _2 box sits out of sequence here, as it does for every dependent.
    ''' </summary>
    Private WithEvents txt_扶養MYN2_2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_扶養MYN2_11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_扶養MYN2_12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_扶養区分2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_扶養ふりがな3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_扶養氏名3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label111 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Dependent 3 uses the same twelve-box digit layout.
    ''' </summary>
    Private WithEvents txt_扶養MYN3_1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_扶養MYN3_3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_扶養MYN3_4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_扶養MYN3_5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_扶養MYN3_6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_扶養MYN3_7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_扶養MYN3_8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_扶養MYN3_9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_扶養MYN3_10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_扶養MYN3_2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_扶養MYN3_11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_扶養MYN3_12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_扶養区分3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_扶養ふりがな4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_扶養氏名4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label112 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Dependent 4 is the last one with digit boxes. Its category box follows _12.
    ''' </summary>
    Private WithEvents txt_扶養MYN4_1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_扶養MYN4_3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_扶養MYN4_4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_扶養MYN4_5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_扶養MYN4_6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_扶養MYN4_7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_扶養MYN4_8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_扶養MYN4_9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_扶養MYN4_10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_扶養MYN4_2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_扶養MYN4_11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_扶養MYN4_12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_扶養区分4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' The 16 group holds dependents under sixteen. Each has only a reading, a name and a category,
    ''' with no digit boxes, so individual-number data has no field to go to in this group.
    ''' </summary>
    Private WithEvents txt_扶養16ふりがな1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_扶養16氏名1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label113 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txt_扶養16区分1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_扶養16ふりがな2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_扶養16氏名2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label114 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txt_扶養16区分2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_扶養16ふりがな3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_扶養16氏名3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label115 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txt_扶養16区分3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_扶養16ふりがな4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_扶養16氏名4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label116 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txt_扶養16区分4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' The report has two remarks boxes. line_備考2 is declared next to the second one.
    ''' </summary>
    Private WithEvents txt_備考 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_備考2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents line_備考2 As GrapeCity.ActiveReports.SectionReportModel.Line

    ''' <summary>
    ''' The corporate number is one label and a single text box, not split into per-digit boxes like
    ''' the dependents' numbers.
    ''' </summary>
    Private WithEvents lbl_法人番号1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txt_法人番号1 As GrapeCity.ActiveReports.SectionReportModel.TextBox


End Class
