Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class rptSLY0600_年末調整印刷2018
    Inherits SectionReport

#Region "宣言"
    ''' <summary>
    ''' Every field is WithEvents, so any Handles clause in this class binds to whatever control the
    ''' field currently holds. Assigning a different control to the field moves those handlers to
    ''' it.
    ''' </summary>
    Private WithEvents txt_法人番号3 As TextBox
    Private WithEvents txt_法人番号4 As TextBox
    Private WithEvents txt_法人番号5 As TextBox
    Private WithEvents txt_法人番号6 As TextBox
    Private WithEvents txt_法人番号7 As TextBox
    Private WithEvents txt_法人番号8 As TextBox
    Private WithEvents txt_法人番号9 As TextBox
    Private WithEvents txt_法人番号10 As TextBox
    ''' <summary>
    ''' Field order has no effect on the report, so txt_法人番号2 sitting between 10 and 11 changes
    ''' nothing. Match these boxes by their numeric suffix, not by where they are declared.
    ''' </summary>
    Private WithEvents txt_法人番号2 As TextBox
    Private WithEvents txt_法人番号11 As TextBox
    Private WithEvents txt_法人番号12 As TextBox
    Private WithEvents txt_法人番号13 As TextBox
    Private WithEvents lbl_備考 As Label
    Private WithEvents Line_16未満1 As Line
    Private WithEvents Line_16未満2 As Line
    Private WithEvents Line_16未満3 As Line
    Private WithEvents Line_16未満4 As Line
    Private WithEvents line_個人番号 As Line
    Private WithEvents Label91 As Label
    Private WithEvents Label94 As Label
    Private WithEvents Label119 As Label
    Private WithEvents Label120 As Label
    Private WithEvents line_備考1 As Line
    Private WithEvents Label118 As Label
    Private WithEvents Label125 As Label
    Private WithEvents Label126 As Label
    Private WithEvents Label127 As Label
    Private WithEvents Label128 As Label
    Private WithEvents Label129 As Label
    Private WithEvents Label130 As Label
    Private WithEvents Label5 As Label
    Private WithEvents Label121 As Label
    Private WithEvents Label122 As Label
    Private WithEvents Label123 As Label
    Private WithEvents Label124 As Label
    Private WithEvents Label131 As Label
    Private WithEvents Label132 As Label
    Private WithEvents Label133 As Label
    Private WithEvents Label134 As Label
    Private WithEvents Label135 As Label
    Private WithEvents Label136 As Label
    Private WithEvents Label137 As Label
    Private WithEvents Label138 As Label
    Private WithEvents Label139 As Label
    Private WithEvents Label140 As Label
    Private WithEvents Label141 As Label
    Private WithEvents Label142 As Label
    Private WithEvents Label143 As Label
    Private WithEvents Label144 As Label
    Private WithEvents Label145 As Label
    Private WithEvents Label146 As Label
    Private WithEvents Label147 As Label
    Private WithEvents Label148 As Label
    Private WithEvents Label149 As Label
    Private WithEvents Label150 As Label
    Private WithEvents Label151 As Label
    Private WithEvents Label152 As Label
    Private WithEvents Label153 As Label
    Private WithEvents Label154 As Label
    Private WithEvents Label155 As Label
    Private WithEvents Label156 As Label
    Private WithEvents Label157 As Label
    Private WithEvents Label158 As Label
    Private WithEvents Label159 As Label
    Private WithEvents Label160 As Label
    Private WithEvents Label161 As Label
    Private WithEvents line_法人番号 As Line
    Private WithEvents Line_配偶者番号 As Line
    Private WithEvents Line_家族番号1 As Line
    Private WithEvents Line_家族番号2 As Line
    Private WithEvents Line_家族番号3 As Line
    Private WithEvents Line_家族番号4 As Line
    Private WithEvents lbl_備考給与2 As Label
    Private WithEvents lbl_個人番号_16未満4 As Label
    ''' <summary>
    ''' These fields are Private, so only code in this class, including its other partial files, can
    ''' set their values.
    ''' </summary>
    Private WithEvents txt_16未満MYN4_1 As TextBox
    Private WithEvents txt_16未満MYN4_3 As TextBox
    Private WithEvents txt_16未満MYN4_4 As TextBox
    Private WithEvents txt_16未満MYN4_5 As TextBox
#End Region


End Class
