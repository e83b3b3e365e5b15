Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class rptSLY0600_年末調整印刷2020
	Inherits GrapeCity.ActiveReports.SectionReport

	''' <summary>
	''' The number for each dependent row is split across twelve single-box fields, suffixed _1 to
	''' _12 after the row number. This field is box 12 of row 1. Rows 2 to 4 below follow the same
	''' naming, so a rename must keep both indices.
	''' </summary>
	Private WithEvents txt_扶養MYN1_12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	''' <summary>
	''' The category field for row 1. Rows 1 to 4 each pair a kana reading, a name, a label, twelve
	''' number boxes and a category.
	''' </summary>
	Private WithEvents txt_扶養区分1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents txt_扶養ふりがな2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents txt_扶養氏名2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	''' <summary>
	''' Label110 to Label112 are one plain label per dependent row from row 2 on. Their numbering
	''' does not match the row numbers, so pair each label with its row by position, not by name.
	''' </summary>
	Private WithEvents Label110 As GrapeCity.ActiveReports.SectionReportModel.Label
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
	''' Box 2 is declared after box 10 in every row. Declaration order carries no meaning here; only
	''' the suffix after the underscore gives the box position.
	''' </summary>
	Private WithEvents txt_扶養MYN2_2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents txt_扶養MYN2_11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents txt_扶養MYN2_12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents txt_扶養区分2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents txt_扶養ふりがな3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents txt_扶養氏名3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents Label111 As GrapeCity.ActiveReports.SectionReportModel.Label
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
	''' The 扶養16 rows 1 to 4 have a reading, a name, a label and a category, but no number boxes. Do
	''' not copy the twelve-box layout into them.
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
	Private WithEvents txt_備考 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents txt_備考2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
	''' <summary>
	''' This line belongs with txt_備考2, so hide or show the two together.
	''' </summary>
	Private WithEvents line_備考2 As GrapeCity.ActiveReports.SectionReportModel.Line
	''' <summary>
	''' The corporate-number label and text box are a pair.
	''' </summary>
	Private WithEvents lbl_法人番号1 As GrapeCity.ActiveReports.SectionReportModel.Label
	Private WithEvents txt_法人番号1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
