Partial Public Class rptSLY0550_賃金台帳印刷
    Inherits GrapeCity.ActiveReports.SectionReport

    Private Sub InitializeComponentPart2()
        Me.txt_賞与2支給19 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与2支給1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与2支給9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与2支給8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与2支給7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与2支給6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与2支給5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与2支給10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与2支給4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与2支給3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与2支給2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与3支給11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与3支給12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与3支給13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与3支給14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与3支給20 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与3支給15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与3支給16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与3支給17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与3支給18 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与3支給19 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与3支給1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与3支給9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与3支給8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与3支給7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与3支給6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与3支給5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与3支給10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与3支給4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与3支給3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与3支給2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与1支給合計 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与2支給合計 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与3支給合計 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与1控除13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与1控除2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与1控除4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与1控除12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与1控除15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与1控除3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与1控除5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与1控除14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与1控除18 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与1控除1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与1控除7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与1控除8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与1控除17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与1控除6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与1控除9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与1控除10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与1控除11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与1控除16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与1控除19 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与1控除20 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与2控除13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与2控除2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与2控除4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与2控除12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与2控除15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与2控除3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与2控除5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与2控除14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与2控除18 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与2控除1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与2控除7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与2控除8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与2控除17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与2控除6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与2控除9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与2控除10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与2控除11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与2控除16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与2控除19 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与2控除20 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与3控除13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与3控除2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与3控除4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与3控除12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与3控除15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与3控除3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与3控除5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与3控除14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与3控除18 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与3控除1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与3控除7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与3控除8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与3控除17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与3控除6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与3控除9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与3控除10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与3控除11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与3控除16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与3控除19 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与3控除20 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与1控除合計 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与1差引合計 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与2控除合計 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与2差引合計 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与3控除合計 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与3差引合計 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line18 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line21 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line19 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line26 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line27 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txt_1月出勤日数 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_2月出勤日数 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_3月出勤日数 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_4月出勤日数 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_5月出勤日数 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_6月出勤日数 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_7月出勤日数 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_8月出勤日数 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_9月出勤日数 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_10月出勤日数 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_11月出勤日数 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_12月出勤日数 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与1出勤日数 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与2出勤日数 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与3出勤日数 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_出勤日数総合計 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_1月欠勤日数 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_2月欠勤日数 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_3月欠勤日数 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_4月欠勤日数 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_5月欠勤日数 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_6月欠勤日数 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_7月欠勤日数 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_8月欠勤日数 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_9月欠勤日数 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_10月欠勤日数 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_11月欠勤日数 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_12月欠勤日数 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与1欠勤日数 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与2欠勤日数 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与3欠勤日数 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_欠勤日数総合計 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_1月特別休暇 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_2月特別休暇 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_3月特別休暇 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_4月特別休暇 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_5月特別休暇 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_6月特別休暇 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_7月特別休暇 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_8月特別休暇 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_9月特別休暇 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_10月特別休暇 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_11月特別休暇 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_12月特別休暇 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与1特別休暇 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与2特別休暇 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与3特別休暇 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_特別休暇総合計 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_1月有給休暇 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_2月有給休暇 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_3月有給休暇 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_4月有給休暇 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_5月有給休暇 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_6月有給休暇 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_7月有給休暇 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_8月有給休暇 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_9月有給休暇 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_10月有給休暇 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_11月有給休暇 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_12月有給休暇 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与1有給休暇 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与2有給休暇 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与3有給休暇 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_有給休暇総合計 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_1月有給残日数 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_2月有給残日数 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_3月有給残日数 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_4月有給残日数 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_5月有給残日数 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_6月有給残日数 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_7月有給残日数 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_8月有給残日数 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_9月有給残日数 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_10月有給残日数 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_11月有給残日数 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_12月有給残日数 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与1有給残日数 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与2有給残日数 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与3有給残日数 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_有給残日数総合計 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_1月遅刻早退 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_2月遅刻早退 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_3月遅刻早退 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_4月遅刻早退 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_5月遅刻早退 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_6月遅刻早退 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_7月遅刻早退 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_8月遅刻早退 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_9月遅刻早退 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_10月遅刻早退 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_11月遅刻早退 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_12月遅刻早退 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与1遅刻早退 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与2遅刻早退 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与3遅刻早退 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_遅刻早退総合計 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_1月時間外時間 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_2月時間外時間 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_3月時間外時間 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_4月時間外時間 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_5月時間外時間 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_6月時間外時間 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_7月時間外時間 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_8月時間外時間 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_9月時間外時間 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_10月時間外時間 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_11月時間外時間 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_12月時間外時間 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与1時間外時間 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与2時間外時間 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与3時間外時間 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_時間外時間総合計 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_1月深夜出勤時間 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_2月深夜出勤時間 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_3月深夜出勤時間 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_4月深夜出勤時間 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_5月深夜出勤時間 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_6月深夜出勤時間 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_7月深夜出勤時間 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_8月深夜出勤時間 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_9月深夜出勤時間 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_10月深夜出勤時間 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_11月深夜出勤時間 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_12月深夜出勤時間 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与1深夜出勤時間 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与2深夜出勤時間 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与3深夜出勤時間 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_深夜出勤時間総合計 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_1月休日出勤時間 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_2月休日出勤時間 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_3月休日出勤時間 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_4月休日出勤時間 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_5月休日出勤時間 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_6月休日出勤時間 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_7月休日出勤時間 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_8月休日出勤時間 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_9月休日出勤時間 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_10月休日出勤時間 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_11月休日出勤時間 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_12月休日出勤時間 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与1休日出勤時間 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与2休日出勤時間 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与3休日出勤時間 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_休日出勤時間総合計 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line28 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txt_1月出勤時間 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_2月出勤時間 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_3月出勤時間 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_4月出勤時間 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_5月出勤時間 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_6月出勤時間 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_7月出勤時間 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_8月出勤時間 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_9月出勤時間 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_10月出勤時間 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_11月出勤時間 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_12月出勤時間 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与1出勤時間 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与2出勤時間 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与3出勤時間 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_出勤時間総合計 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl_年末調整還付 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txt_1月年調還付 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_1月年調徴収 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_2月年調還付 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_3月年調還付 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_4月年調還付 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_5月年調還付 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_6月年調還付 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_7月年調還付 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_8月年調還付 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_9月年調還付 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_10月年調還付 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_11月年調還付 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_12月年調還付 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与1年調還付 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与2年調還付 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与3年調還付 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_合計年調還付 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_2月年調徴収 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_3月年調徴収 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_4月年調徴収 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_5月年調徴収 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_6月年調徴収 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_7月年調徴収 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_8月年調徴収 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_9月年調徴収 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_10月年調徴収 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_11月年調徴収 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_12月年調徴収 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与1年調徴収 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与2年調徴収 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_賞与3年調徴収 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_合計年調徴収 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line47 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line48 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line20 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lbl_課税支給額 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txt_1月課税支給額 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_2月課税支給額 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_3月課税支給額 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_6月課税支給額 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_7月課税支給額 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_8月課税支給額 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_9月課税支給額 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_5月課税支給額 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_23課税支給額 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_10月課税支給額 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_11月課税支給額 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_課税支給額計 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_12月課税支給額 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_21課税支給額 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_22課税支給額 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line23 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line24 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line49 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txt_性別 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_期間6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_期間5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_期間4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_期間3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_期間2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_期間1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_期間12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_期間11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_期間10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_期間9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_期間8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txt_期間7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line15 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line13 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line22 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line12 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line11 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line10 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label29 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label30 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label31 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label33 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label34 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line16 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line14 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        CType(Me.txt_合計控除5,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lbl_合計3,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label4,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_4月課税支給額,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_1月支給合計,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lbl_合計1,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_10月控除6,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_給与年,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label19,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label15,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label5,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_1月支給11,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lbl_支給11,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_1月支給12,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lbl_支給12,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_1月支給13,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lbl_支給13,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_1月支給14,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lbl_支給14,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_1月控除13,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lbl_支給20,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_1月支給20,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lbl_支給15,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lbl_支給16,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_1月控除2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lbl_支給17,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_1月控除4,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lbl_支給18,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_1月控除12,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lbl_支給19,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_1月支給15,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_1月支給16,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_1月支給17,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_1月支給18,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_1月控除15,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_1月支給19,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_1月控除3,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_1月控除5,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_1月控除14,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_1月控除18,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lbl_控除11,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_1月控除1,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lbl_控除12,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_1月控除7,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lbl_控除13,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_1月控除8,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lbl_控除14,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_1月控除17,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lbl_控除20,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_1月控除6,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lbl_控除15,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_1月控除9,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lbl_控除16,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_1月控除10,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lbl_控除17,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_1月控除11,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lbl_控除18,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_1月控除16,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lbl_控除19,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lbl_控除1,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lbl_控除2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lbl_控除3,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lbl_控除4,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lbl_控除10,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lbl_控除5,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lbl_控除6,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lbl_控除7,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lbl_控除8,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lbl_控除9,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_1月控除19,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_1月控除20,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lbl_合計2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_1月控除合計,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_1月差引合計,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_1月支給1,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lbl_支給9,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_1月支給9,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lbl_支給8,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_1月支給8,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lbl_支給7,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_1月支給7,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lbl_支給6,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_1月支給6,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lbl_支給5,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_1月支給5,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lbl_支給10,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_1月支給10,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lbl_支給4,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_1月支給4,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lbl_支給3,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_1月支給3,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lbl_支給2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_1月支給2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lbl_支給1,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lbl_10月,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lbl_9月,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lbl_8月,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lbl_7月,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lbl_6月,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lbl_5月,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lbl_4月,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lbl_3月,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lbl_2月,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lbl_1月,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lbl_12月,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lbl_11月,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_氏名,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label35,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lbl_台帳種類,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_2月支給11,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_2月支給12,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_2月支給13,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_2月支給14,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_2月控除13,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_2月支給20,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_2月支給合計,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_2月控除2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_2月控除4,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_2月控除12,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_2月支給15,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_2月支給16,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_2月支給17,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_2月支給18,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_2月控除15,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_2月支給19,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_2月控除3,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_2月控除5,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_2月控除14,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_2月控除18,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_2月控除1,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_2月控除7,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_2月控除8,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_2月控除17,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_2月控除6,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_2月控除9,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_2月控除10,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_2月控除11,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_2月控除16,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_2月控除19,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_2月控除20,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_2月控除合計,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_2月差引合計,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_2月支給1,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_2月支給9,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_2月支給8,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_2月支給7,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_2月支給6,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_2月支給5,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_2月支給10,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_2月支給4,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_2月支給3,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_2月支給2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_3月支給11,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_3月支給12,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_3月支給13,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_3月支給14,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_3月控除13,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_3月支給20,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_3月支給合計,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_3月控除2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_3月控除4,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_3月控除12,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_3月支給15,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_3月支給16,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_3月支給17,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_3月支給18,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_3月控除15,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_3月支給19,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_3月控除3,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_3月控除5,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_3月控除14,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_3月控除18,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_3月控除1,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_3月控除7,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_3月控除8,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_3月控除17,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_3月控除6,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_3月控除9,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_3月控除10,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_3月控除11,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_3月控除16,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_3月控除19,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_3月控除20,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_3月控除合計,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_3月差引合計,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_3月支給1,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_3月支給9,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_3月支給8,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_3月支給7,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_3月支給6,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_3月支給5,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_3月支給10,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_3月支給4,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_3月支給3,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_3月支給2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_4月支給11,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_4月支給12,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_4月支給13,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_4月支給14,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_4月控除13,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_4月支給20,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_4月支給合計,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_4月控除2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_4月控除4,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_4月控除12,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_4月支給15,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_4月支給16,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_4月支給17,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_4月支給18,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_4月控除15,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_4月支給19,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_4月控除3,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_4月控除5,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_4月控除14,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_4月控除18,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_4月控除1,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_4月控除7,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_4月控除8,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_4月控除17,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_4月控除6,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_4月控除9,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_4月控除10,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_4月控除11,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_4月控除16,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_4月控除19,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_4月控除20,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_4月控除合計,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_4月差引合計,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_4月支給1,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_4月支給9,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_4月支給8,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_4月支給7,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_4月支給6,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_4月支給5,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_4月支給10,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_4月支給4,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_4月支給3,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_4月支給2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_5月支給11,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_5月支給12,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_5月支給13,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_5月支給14,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_5月控除13,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_5月支給20,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_5月支給合計,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_5月控除2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_5月控除4,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_5月控除12,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_5月支給15,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_5月支給16,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_5月支給17,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_5月支給18,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_5月控除15,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_5月支給19,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_5月控除3,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_5月控除5,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_5月控除14,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_5月控除18,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_5月控除1,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_5月控除7,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_5月控除8,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_5月控除17,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_5月控除6,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_5月控除9,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_5月控除10,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_5月控除11,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_5月控除16,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_5月控除19,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_5月控除20,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_5月控除合計,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_5月差引合計,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_5月支給1,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_5月支給9,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_5月支給8,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_5月支給7,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_5月支給6,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_5月支給5,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_5月支給10,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_5月支給4,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_5月支給3,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_5月支給2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_6月支給11,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_6月支給12,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_6月支給13,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_6月支給14,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_6月控除13,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_6月支給20,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_6月支給合計,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_6月控除2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_6月控除4,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_6月控除12,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_6月支給15,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txt_6月支給16,System.ComponentModel.ISupportInitialize).BeginInit
    End Sub

End Class
