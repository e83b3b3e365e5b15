#Region "Imports"
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
#End Region

''' <summary>
'''  年末調整(計算書・給与支払報告書)印刷_Report
''' </summary>
Partial Public Class rptSLY0600_年末調整印刷2016
    Inherits GrapeCity.ActiveReports.SectionReport

#Region "Declare Reportitems"
    ''' <summary>
    ''' These two fields lack WithEvents, so no Handles clause can refer to them; any event on them
    ''' must be wired with AddHandler.
    ''' </summary>
    Private TextBox As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Label As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Boxes for the fourth dependent under sixteen. Each dependent's individual number gets twelve
    ''' boxes, suffixed _1 to _12. The suffix, not the order of declaration, tells the boxes apart,
    ''' so _2 coming after _10 has no effect.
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
    ''' Each group opens with its heading label, lbl_個人番号_16未満N, whose N matches the MYN number of
    ''' the boxes that follow.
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
    ''' The groups run from 4 down to 1 in this list. That order has no bearing on where they print.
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
    ''' The frame and label for the payment year. Like the boxes above, both are WithEvents, so
    ''' renaming one means updating every Handles clause that names it.
    ''' </summary>
    Private WithEvents shp_給与支払年度 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents lbl_給与支払年度 As GrapeCity.ActiveReports.SectionReportModel.Label
#End Region
End Class
