Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section

Partial Public Class rptSLY0600_年末調整印刷2025
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents txt_16未満MYN4_6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_16未満MYN4_7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_16未満MYN4_8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_16未満MYN4_9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_16未満MYN4_10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_16未満MYN4_2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_16未満MYN4_11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_16未満MYN4_12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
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
    Private WithEvents shp_給与支払年度 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents lbl_給与支払年度 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txt_基礎控除の額 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label48 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label58 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label117 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label72 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents txt_l_特定親族特別控除 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label42 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label80 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txt_l_扶養家族数特親 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label81 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label82 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label162 As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
