Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class rptSLY0600_年末調整印刷2024
    Inherits GrapeCity.ActiveReports.SectionReport

#Region "プロパティ"

    ''' <summary>
    ''' Every part of the partial class rptSLY0600_年末調整印刷2024 shares these fields, so renaming one
    ''' means changing each reference to it in all parts. Each field stays Nothing until a control
    ''' is assigned to it, and using it before then throws NullReferenceException.
    ''' </summary>
    Private WithEvents txt_法人番号3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_法人番号4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_法人番号5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_法人番号6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_法人番号7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_法人番号8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_法人番号9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_法人番号10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Declaration order has no effect in Visual Basic, so placing txt_法人番号2 after txt_法人番号10
    ''' changes nothing. Only the name suffix tells these boxes apart.
    ''' </summary>
    Private WithEvents txt_法人番号2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_法人番号11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_法人番号12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_法人番号13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lbl_備考 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line_16未満1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line_16未満2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line_16未満3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line_16未満4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents line_個人番号 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' These label names carry only a sequence number. Identify a label by its layout settings
    ''' rather than its number before reusing or moving it.
    ''' </summary>
    Private WithEvents Label91 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label94 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label119 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label120 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents line_備考1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label118 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label125 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label126 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label127 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label128 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label129 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label130 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label121 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label122 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label123 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label124 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label131 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label132 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label133 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label134 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label135 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label136 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label137 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label138 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label139 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label140 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label141 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label142 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label143 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label144 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label145 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label146 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label147 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label148 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label149 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label150 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label151 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label152 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label153 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label154 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label155 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label156 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label157 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label158 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label159 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label160 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label161 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Line controls such as this one draw only the rules on the page. Moving or deleting one
    ''' changes the printed ruling but none of the values printed near it.
    ''' </summary>
    Private WithEvents line_法人番号 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line_配偶者番号 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line_家族番号1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line_家族番号2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line_家族番号3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line_家族番号4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lbl_備考給与2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lbl_個人番号_16未満4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txt_16未満MYN4_1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_16未満MYN4_3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_16未満MYN4_4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_16未満MYN4_5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
#End Region

End Class
