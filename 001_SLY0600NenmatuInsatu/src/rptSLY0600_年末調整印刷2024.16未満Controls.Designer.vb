Partial Public Class rptSLY0600_年末調整印刷2024
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' WithEvents lets handlers bind to these fields through Handles clauses, so renaming a field
    ''' means renaming every Handles clause and reference that uses it.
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
    ''' Each dependant under sixteen gets one caption label and twelve text boxes, suffixed _1 to
    ''' _12, one box per character of the personal number. The suffix, not the declaration order,
    ''' gives a box's place in the number, so _2 listed after _10 changes nothing.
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
    ''' The groups run from 1 to 4 for up to four dependants. A fifth dependant has no boxes here,
    ''' so one would need a new label and twelve more boxes in the same pattern.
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
    ''' The shape and label together form the payment-year header. The shape gives the frame and the
    ''' label the text, so moving one means moving the other.
    ''' </summary>
    Private WithEvents shp_給与支払年度 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents lbl_給与支払年度 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Only the basic deduction amount has a descriptive name among the later fields. The
    ''' generically named labels, text box and line are the captions and the rule line.
    ''' </summary>
    Private WithEvents txt_基礎控除の額 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label48 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label58 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label117 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label72 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
End Class
