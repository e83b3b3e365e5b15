Partial Public Class rptSLY0550_賃金台帳印刷
    Inherits GrapeCity.ActiveReports.SectionReport

    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptSLY0550_賃金台帳印刷))
        CType(Me.txt_21課税支給額, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_22課税支給額, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_性別, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_期間6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_期間5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_期間4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_期間3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_期間2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_期間1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_期間12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_期間11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_期間10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_期間9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_期間8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_期間7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape1, Me.txt_合計控除5, Me.Line25, Me.Shape2, Me.lbl_合計3, Me.Label4, Me.Shape, Me.txt_4月課税支給額, Me.txt_1月支給合計, Me.lbl_合計1, Me.txt_10月控除6, Me.txt_給与年, Me.Label, Me.Label19, Me.Label15, Me.Label5, Me.txt_1月支給11, Me.lbl_支給11, Me.txt_1月支給12, Me.lbl_支給12, Me.txt_1月支給13, Me.lbl_支給13, Me.txt_1月支給14, Me.lbl_支給14, Me.txt_1月控除13, Me.lbl_支給20, Me.txt_1月支給20, Me.lbl_支給15, Me.lbl_支給16, Me.txt_1月控除2, Me.lbl_支給17, Me.txt_1月控除4, Me.lbl_支給18, Me.txt_1月控除12, Me.lbl_支給19, Me.txt_1月支給15, Me.txt_1月支給16, Me.txt_1月支給17, Me.txt_1月支給18, Me.txt_1月控除15, Me.txt_1月支給19, Me.txt_1月控除3, Me.txt_1月控除5, Me.txt_1月控除14, Me.txt_1月控除18, Me.lbl_控除11, Me.txt_1月控除1, Me.lbl_控除12, Me.txt_1月控除7, Me.lbl_控除13, Me.txt_1月控除8, Me.lbl_控除14, Me.txt_1月控除17, Me.lbl_控除20, Me.txt_1月控除6, Me.lbl_控除15, Me.txt_1月控除9, Me.lbl_控除16, Me.txt_1月控除10, Me.lbl_控除17, Me.txt_1月控除11, Me.lbl_控除18, Me.txt_1月控除16, Me.lbl_控除19, Me.lbl_控除1, Me.lbl_控除2, Me.lbl_控除3, Me.lbl_控除4, Me.lbl_控除10, Me.lbl_控除5, Me.lbl_控除6, Me.lbl_控除7, Me.lbl_控除8, Me.lbl_控除9, Me.txt_1月控除19, Me.txt_1月控除20, Me.lbl_合計2, Me.txt_1月控除合計, Me.txt_1月差引合計, Me.txt_1月支給1, Me.lbl_支給9, Me.txt_1月支給9, Me.lbl_支給8, Me.txt_1月支給8, Me.lbl_支給7, Me.txt_1月支給7, Me.lbl_支給6, Me.txt_1月支給6, Me.lbl_支給5, Me.txt_1月支給5, Me.lbl_支給10, Me.txt_1月支給10, Me.lbl_支給4, Me.txt_1月支給4, Me.lbl_支給3, Me.txt_1月支給3, Me.lbl_支給2, Me.txt_1月支給2, Me.lbl_支給1, Me.lbl_10月, Me.lbl_9月, Me.lbl_8月, Me.lbl_7月, Me.lbl_6月, Me.lbl_5月, Me.lbl_4月, Me.lbl_3月, Me.lbl_2月, Me.lbl_1月, Me.lbl_12月, Me.lbl_11月, Me.txt_氏名, Me.Label35, Me.lbl_台帳種類, Me.txt_2月支給11, Me.txt_2月支給12, Me.txt_2月支給13, Me.txt_2月支給14, Me.txt_2月控除13, Me.txt_2月支給20, Me.txt_2月支給合計, Me.txt_2月控除2, Me.txt_2月控除4, Me.txt_2月控除12, Me.txt_2月支給15, Me.txt_2月支給16, Me.txt_2月支給17, Me.txt_2月支給18, Me.txt_2月控除15, Me.txt_2月支給19, Me.txt_2月控除3, Me.txt_2月控除5, Me.txt_2月控除14, Me.txt_2月控除18, Me.txt_2月控除1, Me.txt_2月控除7, Me.txt_2月控除8, Me.txt_2月控除17, Me.txt_2月控除6, Me.txt_2月控除9, Me.txt_2月控除10, Me.txt_2月控除11, Me.txt_2月控除16, Me.txt_2月控除19, Me.txt_2月控除20, Me.txt_2月控除合計, Me.txt_2月差引合計, Me.txt_2月支給1, Me.txt_2月支給9, Me.txt_2月支給8, Me.txt_2月支給7, Me.txt_2月支給6, Me.txt_2月支給5, Me.txt_2月支給10, Me.txt_2月支給4, Me.txt_2月支給3, Me.txt_2月支給2, Me.txt_3月支給11, Me.txt_3月支給12, Me.txt_3月支給13, Me.txt_3月支給14, Me.txt_3月控除13, Me.txt_3月支給20, Me.txt_3月支給合計, Me.txt_3月控除2, Me.txt_3月控除4, Me.txt_3月控除12, Me.txt_3月支給15, Me.txt_3月支給16, Me.txt_3月支給17, Me.txt_3月支給18, Me.txt_3月控除15, Me.txt_3月支給19, Me.txt_3月控除3, Me.txt_3月控除5, Me.txt_3月控除14, Me.txt_3月控除18, Me.txt_3月控除1, Me.txt_3月控除7, Me.txt_3月控除8, Me.txt_3月控除17, Me.txt_3月控除6, Me.txt_3月控除9, Me.txt_3月控除10, Me.txt_3月控除11, Me.txt_3月控除16, Me.txt_3月控除19, Me.txt_3月控除20, Me.txt_3月控除合計, Me.txt_3月差引合計, Me.txt_3月支給1, Me.txt_3月支給9, Me.txt_3月支給8, Me.txt_3月支給7, Me.txt_3月支給6, Me.txt_3月支給5, Me.txt_3月支給10, Me.txt_3月支給4, Me.txt_3月支給3, Me.txt_3月支給2, Me.txt_4月支給11, Me.txt_4月支給12, Me.txt_4月支給13, Me.txt_4月支給14, Me.txt_4月控除13, Me.txt_4月支給20, Me.txt_4月支給合計, Me.txt_4月控除2, Me.txt_4月控除4, Me.txt_4月控除12, Me.txt_4月支給15, Me.txt_4月支給16, Me.txt_4月支給17, Me.txt_4月支給18, Me.txt_4月控除15, Me.txt_4月支給19, Me.txt_4月控除3, Me.txt_4月控除5, Me.txt_4月控除14, Me.txt_4月控除18, Me.txt_4月控除1, Me.txt_4月控除7, Me.txt_4月控除8, Me.txt_4月控除17, Me.txt_4月控除6, Me.txt_4月控除9, Me.txt_4月控除10, Me.txt_4月控除11, Me.txt_4月控除16, Me.txt_4月控除19, Me.txt_4月控除20, Me.txt_4月控除合計, Me.txt_4月差引合計, Me.txt_4月支給1, Me.txt_4月支給9, Me.txt_4月支給8, Me.txt_4月支給7, Me.txt_4月支給6, Me.txt_4月支給5, Me.txt_4月支給10, Me.txt_4月支給4, Me.txt_4月支給3, Me.txt_4月支給2, Me.txt_5月支給11, Me.txt_5月支給12, Me.txt_5月支給13, Me.txt_5月支給14, Me.txt_5月控除13, Me.txt_5月支給20, Me.txt_5月支給合計, Me.txt_5月控除2, Me.txt_5月控除4, Me.txt_5月控除12, Me.txt_5月支給15, Me.txt_5月支給16, Me.txt_5月支給17, Me.txt_5月支給18, Me.txt_5月控除15, Me.txt_5月支給19, Me.txt_5月控除3, Me.txt_5月控除5, Me.txt_5月控除14, Me.txt_5月控除18, Me.txt_5月控除1, Me.txt_5月控除7, Me.txt_5月控除8, Me.txt_5月控除17, Me.txt_5月控除6, Me.txt_5月控除9, Me.txt_5月控除10, Me.txt_5月控除11, Me.txt_5月控除16, Me.txt_5月控除19, Me.txt_5月控除20, Me.txt_5月控除合計, Me.txt_5月差引合計, Me.txt_5月支給1, Me.txt_5月支給9, Me.txt_5月支給8, Me.txt_5月支給7, Me.txt_5月支給6, Me.txt_5月支給5, Me.txt_5月支給10, Me.txt_5月支給4, Me.txt_5月支給3, Me.txt_5月支給2, Me.txt_6月支給11, Me.txt_6月支給12, Me.txt_6月支給13, Me.txt_6月支給14, Me.txt_6月控除13, Me.txt_6月支給20, Me.txt_6月支給合計, Me.txt_6月控除2, Me.txt_6月控除4, Me.txt_6月控除12, Me.txt_6月支給15, Me.txt_6月支給16, Me.txt_6月支給17, Me.txt_6月支給18, Me.txt_6月控除15, Me.txt_6月支給19, Me.txt_6月控除3, Me.txt_6月控除5, Me.txt_6月控除14, Me.txt_6月控除18, Me.txt_6月控除1, Me.txt_6月控除7, Me.txt_6月控除8, Me.txt_6月控除17, Me.txt_6月控除6, Me.txt_6月控除9, Me.txt_6月控除10, Me.txt_6月控除11, Me.txt_6月控除16, Me.txt_6月控除19, Me.txt_6月控除20, Me.txt_6月控除合計, Me.txt_6月差引合計, Me.txt_6月支給1, Me.txt_6月支給9, Me.txt_6月支給8, Me.txt_6月支給7, Me.txt_6月支給6, Me.txt_6月支給5, Me.txt_6月支給10, Me.txt_6月支給4, Me.txt_6月支給3, Me.txt_6月支給2, Me.txt_7月支給11, Me.txt_7月支給12, Me.txt_7月支給13, Me.txt_7月支給14, Me.txt_7月控除13, Me.txt_7月支給20, Me.txt_7月支給合計, Me.txt_7月控除2, Me.txt_7月控除4, Me.txt_7月控除12, Me.txt_7月支給15, Me.txt_7月支給16, Me.txt_7月支給17, Me.txt_7月支給18, Me.txt_7月控除15, Me.txt_7月支給19, Me.txt_7月控除3, Me.txt_7月控除5, Me.txt_7月控除14, Me.txt_7月控除18, Me.txt_7月控除1, Me.txt_7月控除7, Me.txt_7月控除8, Me.txt_7月控除17, Me.txt_7月控除6, Me.txt_7月控除9, Me.txt_7月控除10, Me.txt_7月控除11, Me.txt_7月控除16, Me.txt_7月控除19, Me.txt_7月控除20, Me.txt_7月控除合計, Me.txt_7月差引合計, Me.txt_7月支給1, Me.txt_7月支給9, Me.txt_7月支給8, Me.txt_7月支給7, Me.txt_7月支給6, Me.txt_7月支給5, Me.txt_7月支給10, Me.txt_7月支給4, Me.txt_7月支給3, Me.txt_7月支給2, Me.txt_8月支給11, Me.txt_8月支給12, Me.txt_8月支給13, Me.txt_8月支給14, Me.txt_8月控除13, Me.txt_8月支給20, Me.txt_8月支給合計, Me.txt_8月控除2, Me.txt_8月控除4, Me.txt_8月控除12, Me.txt_8月支給15, Me.txt_8月支給16, Me.txt_8月支給17, Me.txt_8月支給18, Me.txt_8月控除15, Me.txt_8月支給19, Me.txt_8月控除3, Me.txt_8月控除5, Me.txt_8月控除14, Me.txt_8月控除18, Me.txt_8月控除1, Me.txt_8月控除7, Me.txt_8月控除8, Me.txt_8月控除17, Me.txt_8月控除6, Me.txt_8月控除9, Me.txt_8月控除10, Me.txt_8月控除11, Me.txt_8月控除16, Me.txt_8月控除19, Me.txt_8月控除20, Me.txt_8月控除合計, Me.txt_8月差引合計, Me.txt_8月支給1, Me.txt_8月支給9, Me.txt_8月支給8, Me.txt_8月支給7, Me.txt_8月支給6, Me.txt_8月支給5, Me.txt_8月支給10, Me.txt_8月支給4, Me.txt_8月支給3, Me.txt_8月支給2, Me.txt_9月支給11, Me.txt_9月支給12, Me.txt_9月支給13, Me.txt_9月支給14, Me.txt_9月控除13, Me.txt_9月支給20, Me.txt_9月支給合計, Me.txt_9月控除2, Me.txt_9月控除4, Me.txt_9月控除12, Me.txt_9月支給15, Me.txt_9月支給16, Me.txt_9月支給17, Me.txt_9月支給18, Me.txt_9月控除15, Me.txt_9月支給19, Me.txt_9月控除3, Me.txt_9月控除5, Me.txt_9月控除14, Me.txt_9月控除18, Me.txt_9月控除1, Me.txt_9月控除7, Me.txt_9月控除8, Me.txt_9月控除17, Me.txt_9月控除6, Me.txt_9月控除9, Me.txt_9月控除10, Me.txt_9月控除11, Me.txt_9月控除16, Me.txt_9月控除19, Me.txt_9月控除20, Me.txt_9月控除合計, Me.txt_9月差引合計, Me.txt_9月支給1, Me.txt_9月支給9, Me.txt_9月支給8, Me.txt_9月支給7, Me.txt_9月支給6, Me.txt_9月支給5, Me.txt_9月支給10, Me.txt_9月支給4, Me.txt_9月支給3, Me.txt_9月支給2, Me.txt_10月支給11, Me.txt_10月支給12, Me.txt_10月支給13, Me.txt_10月支給14, Me.txt_10月控除13, Me.txt_10月支給20, Me.txt_10月支給合計, Me.txt_10月控除2, Me.txt_10月控除4, Me.txt_10月控除12, Me.txt_10月支給15, Me.txt_10月支給16, Me.txt_10月支給17, Me.txt_10月支給18, Me.txt_10月控除15, Me.txt_10月支給19, Me.txt_10月控除3, Me.txt_10月控除5, Me.txt_10月控除14, Me.txt_10月控除18, Me.txt_10月控除1, Me.txt_10月控除7, Me.txt_10月控除8, Me.txt_10月控除17, Me.txt_10月控除9, Me.txt_10月控除10, Me.txt_10月控除11, Me.txt_10月控除16, Me.txt_10月控除19, Me.txt_10月控除20, Me.txt_10月控除合計, Me.txt_10月差引合計, Me.txt_10月支給1, Me.txt_10月支給9, Me.txt_10月支給8, Me.txt_10月支給7, Me.txt_10月支給6, Me.txt_10月支給5, Me.txt_10月支給10, Me.txt_10月支給4, Me.txt_10月支給3, Me.txt_10月支給2, Me.txt_11月支給11, Me.txt_11月支給12, Me.txt_11月支給13, Me.txt_11月支給14, Me.txt_11月控除13, Me.txt_11月支給20, Me.txt_11月支給合計, Me.txt_11月控除2, Me.txt_11月控除4, Me.txt_11月控除12, Me.txt_11月支給15, Me.txt_11月支給16, Me.txt_11月支給17, Me.txt_11月支給18, Me.txt_11月控除15, Me.txt_11月支給19, Me.txt_11月控除3, Me.txt_11月控除5, Me.txt_11月控除14, Me.txt_11月控除18, Me.txt_11月控除1, Me.txt_11月控除7, Me.txt_11月控除8, Me.txt_11月控除17, Me.txt_11月控除6, Me.txt_11月控除9, Me.txt_11月控除10, Me.txt_11月控除11, Me.txt_11月控除16, Me.txt_11月控除19, Me.txt_11月控除20, Me.txt_11月控除合計, Me.txt_11月差引合計, Me.txt_11月支給1, Me.txt_11月支給9, Me.txt_11月支給8, Me.txt_11月支給7, Me.txt_11月支給6, Me.txt_11月支給5, Me.txt_11月支給10, Me.txt_11月支給4, Me.txt_11月支給3, Me.txt_11月支給2, Me.txt_12月支給11, Me.txt_12月支給12, Me.txt_12月支給13, Me.txt_12月支給14, Me.txt_12月控除13, Me.txt_12月支給20, Me.txt_12月支給合計, Me.txt_12月控除2, Me.txt_12月控除4, Me.txt_12月控除12, Me.txt_12月支給15, Me.txt_12月支給16, Me.txt_12月支給17, Me.txt_12月支給18, Me.txt_12月控除15, Me.txt_12月支給19, Me.txt_12月控除3, Me.txt_12月控除5, Me.txt_12月控除14, Me.txt_12月控除18, Me.txt_12月控除1, Me.txt_12月控除7, Me.txt_12月控除8, Me.txt_12月控除17, Me.txt_12月控除6, Me.txt_12月控除9, Me.txt_12月控除10, Me.txt_12月控除11, Me.txt_12月控除16, Me.txt_12月控除19, Me.txt_12月控除20, Me.txt_12月控除合計, Me.txt_12月差引合計, Me.txt_12月支給1, Me.txt_12月支給9, Me.txt_12月支給8, Me.txt_12月支給7, Me.txt_12月支給6, Me.txt_12月支給5, Me.txt_12月支給10, Me.txt_12月支給4, Me.txt_12月支給3, Me.txt_12月支給2, Me.txt_合計支給11, Me.txt_合計支給12, Me.txt_合計支給13, Me.txt_合計支給14, Me.txt_合計控除13, Me.txt_合計支給20, Me.txt_支給総合計, Me.txt_合計控除2, Me.txt_合計控除4, Me.txt_合計控除12, Me.txt_合計支給15, Me.txt_合計支給16, Me.txt_合計支給17, Me.txt_合計支給18, Me.txt_合計控除15, Me.txt_合計支給19, Me.txt_合計控除3, Me.txt_合計控除14, Me.txt_合計控除18, Me.txt_合計控除1, Me.txt_合計控除7, Me.txt_合計控除8, Me.txt_合計控除17, Me.txt_合計控除6, Me.txt_合計控除9, Me.txt_合計控除10, Me.txt_合計控除11, Me.txt_合計控除16, Me.txt_合計控除19, Me.txt_合計控除20, Me.txt_控除総合計, Me.txt_差引総合計, Me.txt_合計支給1, Me.txt_合計支給9, Me.txt_合計支給8, Me.txt_合計支給7, Me.txt_合計支給6, Me.txt_合計支給5, Me.txt_合計支給10, Me.txt_合計支給4, Me.txt_合計支給3, Me.txt_合計支給2, Me.Label1, Me.Label2, Me.Label3, Me.txt_賞与1支給11, Me.txt_賞与1支給12, Me.txt_賞与1支給13, Me.txt_賞与1支給14, Me.txt_賞与1支給20, Me.txt_賞与1支給15, Me.txt_賞与1支給16, Me.txt_賞与1支給17, Me.txt_賞与1支給18, Me.txt_賞与1支給19, Me.txt_賞与1支給1, Me.txt_賞与1支給9, Me.txt_賞与1支給8, Me.txt_賞与1支給7, Me.txt_賞与1支給6, Me.txt_賞与1支給5, Me.txt_賞与1支給10, Me.txt_賞与1支給4, Me.txt_賞与1支給3, Me.txt_賞与1支給2, Me.txt_賞与2支給11, Me.txt_賞与2支給12, Me.txt_賞与2支給13, Me.txt_賞与2支給14, Me.txt_賞与2支給20, Me.txt_賞与2支給15, Me.txt_賞与2支給16, Me.txt_賞与2支給17, Me.txt_賞与2支給18, Me.txt_賞与2支給19, Me.txt_賞与2支給1, Me.txt_賞与2支給9, Me.txt_賞与2支給8, Me.txt_賞与2支給7, Me.txt_賞与2支給6, Me.txt_賞与2支給5, Me.txt_賞与2支給10, Me.txt_賞与2支給4, Me.txt_賞与2支給3, Me.txt_賞与2支給2, Me.txt_賞与3支給11, Me.txt_賞与3支給12, Me.txt_賞与3支給13, Me.txt_賞与3支給14, Me.txt_賞与3支給20, Me.txt_賞与3支給15, Me.txt_賞与3支給16, Me.txt_賞与3支給17, Me.txt_賞与3支給18, Me.txt_賞与3支給19, Me.txt_賞与3支給1, Me.txt_賞与3支給9, Me.txt_賞与3支給8, Me.txt_賞与3支給7, Me.txt_賞与3支給6, Me.txt_賞与3支給5, Me.txt_賞与3支給10, Me.txt_賞与3支給4, Me.txt_賞与3支給3, Me.txt_賞与3支給2, Me.txt_賞与1支給合計, Me.txt_賞与2支給合計, Me.txt_賞与3支給合計, Me.txt_賞与1控除13, Me.txt_賞与1控除2, Me.txt_賞与1控除4, Me.txt_賞与1控除12, Me.txt_賞与1控除15, Me.txt_賞与1控除3, Me.txt_賞与1控除5, Me.txt_賞与1控除14, Me.txt_賞与1控除18, Me.txt_賞与1控除1, Me.txt_賞与1控除7, Me.txt_賞与1控除8, Me.txt_賞与1控除17, Me.txt_賞与1控除6, Me.txt_賞与1控除9, Me.txt_賞与1控除10, Me.txt_賞与1控除11, Me.txt_賞与1控除16, Me.txt_賞与1控除19, Me.txt_賞与1控除20, Me.txt_賞与2控除13, Me.txt_賞与2控除2, Me.txt_賞与2控除4, Me.txt_賞与2控除12, Me.txt_賞与2控除15, Me.txt_賞与2控除3, Me.txt_賞与2控除5, Me.txt_賞与2控除14, Me.txt_賞与2控除18, Me.txt_賞与2控除1, Me.txt_賞与2控除7, Me.txt_賞与2控除8, Me.txt_賞与2控除17, Me.txt_賞与2控除6, Me.txt_賞与2控除9, Me.txt_賞与2控除10, Me.txt_賞与2控除11, Me.txt_賞与2控除16, Me.txt_賞与2控除19, Me.txt_賞与2控除20, Me.txt_賞与3控除13, Me.txt_賞与3控除2, Me.txt_賞与3控除4, Me.txt_賞与3控除12, Me.txt_賞与3控除15, Me.txt_賞与3控除3, Me.txt_賞与3控除5, Me.txt_賞与3控除14, Me.txt_賞与3控除18, Me.txt_賞与3控除1, Me.txt_賞与3控除7, Me.txt_賞与3控除8, Me.txt_賞与3控除17, Me.txt_賞与3控除6, Me.txt_賞与3控除9, Me.txt_賞与3控除10, Me.txt_賞与3控除11, Me.txt_賞与3控除16, Me.txt_賞与3控除19, Me.txt_賞与3控除20, Me.txt_賞与1控除合計, Me.txt_賞与1差引合計, Me.txt_賞与2控除合計, Me.txt_賞与2差引合計, Me.txt_賞与3控除合計, Me.txt_賞与3差引合計, Me.Line18, Me.Line21, Me.Line19, Me.Line26, Me.Line27, Me.Label6, Me.Label7, Me.Label9, Me.Label10, Me.Label11, Me.Label12, Me.Label13, Me.txt_1月出勤日数, Me.txt_2月出勤日数, Me.txt_3月出勤日数, Me.txt_4月出勤日数, Me.txt_5月出勤日数, Me.txt_6月出勤日数, Me.txt_7月出勤日数, Me.txt_8月出勤日数, Me.txt_9月出勤日数, Me.txt_10月出勤日数, Me.txt_11月出勤日数, Me.txt_12月出勤日数, Me.txt_賞与1出勤日数, Me.txt_賞与2出勤日数, Me.txt_賞与3出勤日数, Me.txt_出勤日数総合計, Me.txt_1月欠勤日数, Me.txt_2月欠勤日数, Me.txt_3月欠勤日数, Me.txt_4月欠勤日数, Me.txt_5月欠勤日数, Me.txt_6月欠勤日数, Me.txt_7月欠勤日数, Me.txt_8月欠勤日数, Me.txt_9月欠勤日数, Me.txt_10月欠勤日数, Me.txt_11月欠勤日数, Me.txt_12月欠勤日数, Me.txt_賞与1欠勤日数, Me.txt_賞与2欠勤日数, Me.txt_賞与3欠勤日数, Me.txt_欠勤日数総合計, Me.txt_1月特別休暇, Me.txt_2月特別休暇, Me.txt_3月特別休暇, Me.txt_4月特別休暇, Me.txt_5月特別休暇, Me.txt_6月特別休暇, Me.txt_7月特別休暇, Me.txt_8月特別休暇, Me.txt_9月特別休暇, Me.txt_10月特別休暇, Me.txt_11月特別休暇, Me.txt_12月特別休暇, Me.txt_賞与1特別休暇, Me.txt_賞与2特別休暇, Me.txt_賞与3特別休暇, Me.txt_特別休暇総合計, Me.txt_1月有給休暇, Me.txt_2月有給休暇, Me.txt_3月有給休暇, Me.txt_4月有給休暇, Me.txt_5月有給休暇, Me.txt_6月有給休暇, Me.txt_7月有給休暇, Me.txt_8月有給休暇, Me.txt_9月有給休暇, Me.txt_10月有給休暇, Me.txt_11月有給休暇, Me.txt_12月有給休暇, Me.txt_賞与1有給休暇, Me.txt_賞与2有給休暇, Me.txt_賞与3有給休暇, Me.txt_有給休暇総合計, Me.txt_1月有給残日数, Me.txt_2月有給残日数, Me.txt_3月有給残日数, Me.txt_4月有給残日数, Me.txt_5月有給残日数, Me.txt_6月有給残日数, Me.txt_7月有給残日数, Me.txt_8月有給残日数, Me.txt_9月有給残日数, Me.txt_10月有給残日数, Me.txt_11月有給残日数, Me.txt_12月有給残日数, Me.txt_賞与1有給残日数, Me.txt_賞与2有給残日数, Me.txt_賞与3有給残日数, Me.txt_有給残日数総合計, Me.txt_1月遅刻早退, Me.txt_2月遅刻早退, Me.txt_3月遅刻早退, Me.txt_4月遅刻早退, Me.txt_5月遅刻早退, Me.txt_6月遅刻早退, Me.txt_7月遅刻早退, Me.txt_8月遅刻早退, Me.txt_9月遅刻早退, Me.txt_10月遅刻早退, Me.txt_11月遅刻早退, Me.txt_12月遅刻早退, Me.txt_賞与1遅刻早退, Me.txt_賞与2遅刻早退, Me.txt_賞与3遅刻早退, Me.txt_遅刻早退総合計, Me.txt_1月時間外時間, Me.txt_2月時間外時間, Me.txt_3月時間外時間, Me.txt_4月時間外時間, Me.txt_5月時間外時間, Me.txt_6月時間外時間, Me.txt_7月時間外時間, Me.txt_8月時間外時間, Me.txt_9月時間外時間, Me.txt_10月時間外時間, Me.txt_11月時間外時間, Me.txt_12月時間外時間, Me.txt_賞与1時間外時間, Me.txt_賞与2時間外時間, Me.txt_賞与3時間外時間, Me.txt_時間外時間総合計, Me.txt_1月深夜出勤時間, Me.txt_2月深夜出勤時間, Me.txt_3月深夜出勤時間, Me.txt_4月深夜出勤時間, Me.txt_5月深夜出勤時間, Me.txt_6月深夜出勤時間, Me.txt_7月深夜出勤時間, Me.txt_8月深夜出勤時間, Me.txt_9月深夜出勤時間, Me.txt_10月深夜出勤時間, Me.txt_11月深夜出勤時間, Me.txt_12月深夜出勤時間, Me.txt_賞与1深夜出勤時間, Me.txt_賞与2深夜出勤時間, Me.txt_賞与3深夜出勤時間, Me.txt_深夜出勤時間総合計, Me.txt_1月休日出勤時間, Me.txt_2月休日出勤時間, Me.txt_3月休日出勤時間, Me.txt_4月休日出勤時間, Me.txt_5月休日出勤時間, Me.txt_6月休日出勤時間, Me.txt_7月休日出勤時間, Me.txt_8月休日出勤時間, Me.txt_9月休日出勤時間, Me.txt_10月休日出勤時間, Me.txt_11月休日出勤時間, Me.txt_12月休日出勤時間, Me.txt_賞与1休日出勤時間, Me.txt_賞与2休日出勤時間, Me.txt_賞与3休日出勤時間, Me.txt_休日出勤時間総合計, Me.Line28, Me.Label14, Me.txt_1月出勤時間, Me.txt_2月出勤時間, Me.txt_3月出勤時間, Me.txt_4月出勤時間, Me.txt_5月出勤時間, Me.txt_6月出勤時間, Me.txt_7月出勤時間, Me.txt_8月出勤時間, Me.txt_9月出勤時間, Me.txt_10月出勤時間, Me.txt_11月出勤時間, Me.txt_12月出勤時間, Me.txt_賞与1出勤時間, Me.txt_賞与2出勤時間, Me.txt_賞与3出勤時間, Me.txt_出勤時間総合計, Me.lbl_年末調整還付, Me.Label16, Me.Line2, Me.txt_1月年調還付, Me.txt_1月年調徴収, Me.txt_2月年調還付, Me.txt_3月年調還付, Me.txt_4月年調還付, Me.txt_5月年調還付, Me.txt_6月年調還付, Me.txt_7月年調還付, Me.txt_8月年調還付, Me.txt_9月年調還付, Me.txt_10月年調還付, Me.txt_11月年調還付, Me.txt_12月年調還付, Me.txt_賞与1年調還付, Me.txt_賞与2年調還付, Me.txt_賞与3年調還付, Me.txt_合計年調還付, Me.txt_2月年調徴収, Me.txt_3月年調徴収, Me.txt_4月年調徴収, Me.txt_5月年調徴収, Me.txt_6月年調徴収, Me.txt_7月年調徴収, Me.txt_8月年調徴収, Me.txt_9月年調徴収, Me.txt_10月年調徴収, Me.txt_11月年調徴収, Me.txt_12月年調徴収, Me.txt_賞与1年調徴収, Me.txt_賞与2年調徴収, Me.txt_賞与3年調徴収, Me.txt_合計年調徴収, Me.Line47, Me.Line48, Me.Line20, Me.lbl_課税支給額, Me.txt_1月課税支給額, Me.txt_2月課税支給額, Me.txt_3月課税支給額, Me.txt_6月課税支給額, Me.txt_7月課税支給額, Me.txt_8月課税支給額, Me.txt_9月課税支給額, Me.txt_5月課税支給額, Me.txt_23課税支給額, Me.txt_10月課税支給額, Me.txt_11月課税支給額, Me.txt_課税支給額計, Me.txt_12月課税支給額, Me.txt_21課税支給額, Me.txt_22課税支給額, Me.Line23, Me.Line24, Me.Line1, Me.Line49, Me.Label17, Me.txt_性別, Me.txt_期間6, Me.txt_期間5, Me.txt_期間4, Me.txt_期間3, Me.txt_期間2, Me.txt_期間1, Me.txt_期間12, Me.txt_期間11, Me.txt_期間10, Me.txt_期間9, Me.txt_期間8, Me.txt_期間7, Me.Line15, Me.Line13, Me.Line22, Me.Line12, Me.Line11, Me.Line10, Me.Line9, Me.Line8, Me.Line7, Me.Line6, Me.Line5, Me.Line4, Me.Line, Me.Line3, Me.Label8, Me.Label18, Me.Label20, Me.Label21, Me.Label22, Me.Label23, Me.Label24, Me.Label25, Me.Label26, Me.Label27, Me.Label28, Me.Label29, Me.Label30, Me.Label31, Me.Label33, Me.Label34, Me.Line16, Me.Line14})
        Me.Detail.Height = 7.85!
        Me.Detail.Name = "Detail"
        '
        'Shape1
        '
        Me.Shape1.Height = 0.1338583!
        Me.Shape1.Left = 0.06260034!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.Top = 6.062884!
        Me.Shape1.Width = 11.04695!
        '
        'txt_合計控除5
        '
        Me.txt_合計控除5.Height = 0.1338583!
        Me.txt_合計控除5.Left = 10.37795!
        Me.txt_合計控除5.Name = "txt_合計控除5"
        Me.txt_合計控除5.OutputFormat = resources.GetString("txt_合計控除5.OutputFormat")
        Me.txt_合計控除5.ShrinkToFit = True
        Me.txt_合計控除5.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_合計控除5.Text = "99"
        Me.txt_合計控除5.Top = 3.921153!
        Me.txt_合計控除5.Width = 0.6692914!
        '
        'Line25
        '
        Me.Line25.Height = 0!
        Me.Line25.Left = 0.06260034!
        Me.Line25.LineWeight = 1!
        Me.Line25.Name = "Line25"
        Me.Line25.Top = 6.598317!
        Me.Line25.Width = 11.04695!
        Me.Line25.X1 = 0.06260034!
        Me.Line25.X2 = 11.10955!
        Me.Line25.Y1 = 6.598317!
        Me.Line25.Y2 = 6.598317!
        '
        'Shape2
        '
        Me.Shape2.Height = 0.1338583!
        Me.Shape2.Left = 0.06260034!
        Me.Shape2.Name = "Shape2"
        Me.Shape2.Top = 6.464459!
        Me.Shape2.Width = 11.04695!
        '
        'lbl_合計3
        '
        Me.lbl_合計3.Height = 0.1338583!
        Me.lbl_合計3.HyperLink = Nothing
        Me.lbl_合計3.Left = 0.07143044!
        Me.lbl_合計3.Name = "lbl_合計3"
        Me.lbl_合計3.ShrinkToFit = True
        Me.lbl_合計3.Style = "color: Blue; font-size: 9.75pt; text-align: center; vertical-align: middle; white-space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.lbl_合計3.Text = "差引支給額"
        Me.lbl_合計3.Top = 6.464459!
        Me.lbl_合計3.Width = 0.9333333!
        '
        'Label4
        '
        Me.Label4.Height = 0.1338583!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.07143044!
        Me.Label4.Name = "Label4"
        Me.Label4.ShrinkToFit = True
        Me.Label4.Style = "color: Blue; font-size: 9.75pt; text-align: center; vertical-align: middle; white-space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.Label4.Text = "出勤日数"
        Me.Label4.Top = 6.598317!
        Me.Label4.Width = 0.9333333!
        '
        'Shape
        '
        Me.Shape.Height = 0.1338583!
        Me.Shape.Left = 0.06260034!
        Me.Shape.Name = "Shape"
        Me.Shape.Top = 3.251862!
        Me.Shape.Width = 11.04695!
        '
        'txt_4月課税支給額
        '
        Me.txt_4月課税支給額.Height = 0.1338583!
        Me.txt_4月課税支給額.Left = 2.901577!
        Me.txt_4月課税支給額.Name = "txt_4月課税支給額"
        Me.txt_4月課税支給額.OutputFormat = resources.GetString("txt_4月課税支給額.OutputFormat")
        Me.txt_4月課税支給額.ShrinkToFit = True
        Me.txt_4月課税支給額.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_4月課税支給額.Text = "99"
        Me.txt_4月課税支給額.Top = 3.118004!
        Me.txt_4月課税支給額.Width = 0.5905512!
        '
        'txt_1月支給合計
        '
        Me.txt_1月支給合計.Height = 0.1338583!
        Me.txt_1月支給合計.Left = 1.0001!
        Me.txt_1月支給合計.Name = "txt_1月支給合計"
        Me.txt_1月支給合計.OutputFormat = resources.GetString("txt_1月支給合計.OutputFormat")
        Me.txt_1月支給合計.ShrinkToFit = True
        Me.txt_1月支給合計.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_1月支給合計.Text = "99"
        Me.txt_1月支給合計.Top = 3.251862!
        Me.txt_1月支給合計.Width = 0.5905512!
        '
        'lbl_合計1
        '
        Me.lbl_合計1.Height = 0.1338583!
        Me.lbl_合計1.HyperLink = Nothing
        Me.lbl_合計1.Left = 0.07143044!
        Me.lbl_合計1.Name = "lbl_合計1"
        Me.lbl_合計1.ShrinkToFit = True
        Me.lbl_合計1.Style = "color: Blue; font-size: 9.75pt; text-align: center; vertical-align: middle; white-space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.lbl_合計1.Text = "支給合計"
        Me.lbl_合計1.Top = 3.251862!
        Me.lbl_合計1.Width = 0.9333333!
        '
        'txt_10月控除6
        '
        Me.txt_10月控除6.Height = 0.1338583!
        Me.txt_10月控除6.Left = 6.704726!
        Me.txt_10月控除6.Name = "txt_10月控除6"
        Me.txt_10月控除6.OutputFormat = resources.GetString("txt_10月控除6.OutputFormat")
        Me.txt_10月控除6.ShrinkToFit = True
        Me.txt_10月控除6.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_10月控除6.Text = "99"
        Me.txt_10月控除6.Top = 4.055011!
        Me.txt_10月控除6.Width = 0.5905512!
        '
        'txt_給与年
        '
        Me.txt_給与年.Height = 0.1338583!
        Me.txt_給与年.Left = 0.07143044!
        Me.txt_給与年.Name = "txt_給与年"
        Me.txt_給与年.ShrinkToFit = True
        Me.txt_給与年.Style = "text-align: right; vertical-align: bottom; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txt_給与年.Top = 0!
        Me.txt_給与年.Width = 0.6944444!
        '
        'Label
        '
        Me.Label.Height = 0.1811024!
        Me.Label.HyperLink = Nothing
        Me.Label.Left = 0.7638889!
        Me.Label.Name = "Label"
        Me.Label.ShrinkToFit = True
        Me.Label.Style = "color: Black; font-size: 9.75pt; text-align: right; vertical-align: bottom; ddo-char-set: 128"
        Me.Label.Text = "年"
        Me.Label.Top = 0!
        Me.Label.Width = 0.2!
        '
        'Label19
        '
        Me.Label19.Height = 0.1811024!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 1.905!
        Me.Label19.Name = "Label19"
        Me.Label19.ShrinkToFit = True
        Me.Label19.Style = "color: Black; font-size: 9.75pt; text-align: right; vertical-align: bottom; ddo-char-set: 128"
        Me.Label19.Text = "氏名："
        Me.Label19.Top = 0!
        Me.Label19.Width = 0.4543!
        '
        'Label15
        '
        Me.Label15.Height = 0.1338583!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 0.07143044!
        Me.Label15.Name = "Label15"
        Me.Label15.ShrinkToFit = True
        Me.Label15.Style = "color: Blue; font-size: 9.75pt; text-align: center; vertical-align: middle; white-space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.Label15.Text = "期間"
        Me.Label15.Top = 0.2976378!
        Me.Label15.Width = 0.9333333!
        '
        'Label5
        '
        Me.Label5.Height = 0.1338583!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.07143044!
        Me.Label5.Name = "Label5"
        Me.Label5.ShrinkToFit = True
        Me.Label5.Style = "color: Blue; font-size: 9.75pt; text-align: center; vertical-align: middle; white-space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.Label5.Text = "項目"
        Me.Label5.Top = 0.1797807!
        Me.Label5.Width = 0.9333333!
        '
        'txt_1月支給11
        '
        Me.txt_1月支給11.Height = 0.1338583!
        Me.txt_1月支給11.Left = 1.0001!
        Me.txt_1月支給11.Name = "txt_1月支給11"
        Me.txt_1月支給11.OutputFormat = resources.GetString("txt_1月支給11.OutputFormat")
        Me.txt_1月支給11.ShrinkToFit = True
        Me.txt_1月支給11.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_1月支給11.Text = "99"
        Me.txt_1月支給11.Top = 1.779422!
        Me.txt_1月支給11.Width = 0.5905512!
        '
        'lbl_支給11
        '
        Me.lbl_支給11.Height = 0.1338583!
        Me.lbl_支給11.HyperLink = Nothing
        Me.lbl_支給11.Left = 0.07143044!
        Me.lbl_支給11.Name = "lbl_支給11"
        Me.lbl_支給11.ShrinkToFit = True
        Me.lbl_支給11.Style = "color: Blue; font-size: 9.75pt; text-align: center; vertical-align: middle; white-space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.lbl_支給11.Text = "支給11"
        Me.lbl_支給11.Top = 1.779422!
        Me.lbl_支給11.Width = 0.9333333!
        '
        'txt_1月支給12
        '
        Me.txt_1月支給12.Height = 0.1338583!
        Me.txt_1月支給12.Left = 1.0001!
        Me.txt_1月支給12.Name = "txt_1月支給12"
        Me.txt_1月支給12.OutputFormat = resources.GetString("txt_1月支給12.OutputFormat")
        Me.txt_1月支給12.ShrinkToFit = True
        Me.txt_1月支給12.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_1月支給12.Text = "99"
        Me.txt_1月支給12.Top = 1.91328!
        Me.txt_1月支給12.Width = 0.5905512!
        '
        'lbl_支給12
        '
        Me.lbl_支給12.Height = 0.1338583!
        Me.lbl_支給12.HyperLink = Nothing
        Me.lbl_支給12.Left = 0.07143044!
        Me.lbl_支給12.Name = "lbl_支給12"
        Me.lbl_支給12.ShrinkToFit = True
        Me.lbl_支給12.Style = "color: Blue; font-size: 9.75pt; text-align: center; vertical-align: middle; white-space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.lbl_支給12.Text = "支給12"
        Me.lbl_支給12.Top = 1.91328!
        Me.lbl_支給12.Width = 0.9333333!
        '
        'txt_1月支給13
        '
        Me.txt_1月支給13.Height = 0.1338583!
        Me.txt_1月支給13.Left = 1.0001!
        Me.txt_1月支給13.Name = "txt_1月支給13"
        Me.txt_1月支給13.OutputFormat = resources.GetString("txt_1月支給13.OutputFormat")
        Me.txt_1月支給13.ShrinkToFit = True
        Me.txt_1月支給13.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_1月支給13.Text = "99"
        Me.txt_1月支給13.Top = 2.047137!
        Me.txt_1月支給13.Width = 0.5905512!
        '
        'lbl_支給13
        '
        Me.lbl_支給13.Height = 0.1338583!
        Me.lbl_支給13.HyperLink = Nothing
        Me.lbl_支給13.Left = 0.07143044!
        Me.lbl_支給13.Name = "lbl_支給13"
        Me.lbl_支給13.ShrinkToFit = True
        Me.lbl_支給13.Style = "color: Blue; font-size: 9.75pt; text-align: center; vertical-align: middle; white-space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.lbl_支給13.Text = "支給13"
        Me.lbl_支給13.Top = 2.047137!
        Me.lbl_支給13.Width = 0.9333333!
        '
        'txt_1月支給14
        '
        Me.txt_1月支給14.Height = 0.1338583!
        Me.txt_1月支給14.Left = 1.0001!
        Me.txt_1月支給14.Name = "txt_1月支給14"
        Me.txt_1月支給14.OutputFormat = resources.GetString("txt_1月支給14.OutputFormat")
        Me.txt_1月支給14.ShrinkToFit = True
        Me.txt_1月支給14.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_1月支給14.Text = "99"
        Me.txt_1月支給14.Top = 2.180996!
        Me.txt_1月支給14.Width = 0.5905512!
        '
        'lbl_支給14
        '
        Me.lbl_支給14.Height = 0.1338583!
        Me.lbl_支給14.HyperLink = Nothing
        Me.lbl_支給14.Left = 0.07143044!
        Me.lbl_支給14.Name = "lbl_支給14"
        Me.lbl_支給14.ShrinkToFit = True
        Me.lbl_支給14.Style = "color: Blue; font-size: 9.75pt; text-align: center; vertical-align: middle; white-space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.lbl_支給14.Text = "支給14"
        Me.lbl_支給14.Top = 2.180996!
        Me.lbl_支給14.Width = 0.9333333!
        '
        'txt_1月控除13
        '
        Me.txt_1月控除13.Height = 0.1338583!
        Me.txt_1月控除13.Left = 1.0001!
        Me.txt_1月控除13.Name = "txt_1月控除13"
        Me.txt_1月控除13.OutputFormat = resources.GetString("txt_1月控除13.OutputFormat")
        Me.txt_1月控除13.ShrinkToFit = True
        Me.txt_1月控除13.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_1月控除13.Text = "99"
        Me.txt_1月控除13.Top = 4.992019!
        Me.txt_1月控除13.Width = 0.5905512!
        '
        'lbl_支給20
        '
        Me.lbl_支給20.Height = 0.1338583!
        Me.lbl_支給20.HyperLink = Nothing
        Me.lbl_支給20.Left = 0.07143044!
        Me.lbl_支給20.Name = "lbl_支給20"
        Me.lbl_支給20.ShrinkToFit = True
        Me.lbl_支給20.Style = "color: Blue; font-size: 9.75pt; text-align: center; vertical-align: middle; white-space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.lbl_支給20.Text = "支給20"
        Me.lbl_支給20.Top = 2.984146!
        Me.lbl_支給20.Width = 0.9333333!
        '
        'txt_1月支給20
        '
        Me.txt_1月支給20.Height = 0.1338583!
        Me.txt_1月支給20.Left = 1.0001!
        Me.txt_1月支給20.Name = "txt_1月支給20"
        Me.txt_1月支給20.OutputFormat = resources.GetString("txt_1月支給20.OutputFormat")
        Me.txt_1月支給20.ShrinkToFit = True
        Me.txt_1月支給20.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_1月支給20.Text = "99"
        Me.txt_1月支給20.Top = 2.984146!
        Me.txt_1月支給20.Width = 0.5905512!
        '
        'lbl_支給15
        '
        Me.lbl_支給15.Height = 0.1338583!
        Me.lbl_支給15.HyperLink = Nothing
        Me.lbl_支給15.Left = 0.07143044!
        Me.lbl_支給15.Name = "lbl_支給15"
        Me.lbl_支給15.ShrinkToFit = True
        Me.lbl_支給15.Style = "color: Blue; font-size: 9.75pt; text-align: center; vertical-align: middle; white-space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.lbl_支給15.Text = "支給15"
        Me.lbl_支給15.Top = 2.314855!
        Me.lbl_支給15.Width = 0.9333333!
        '
        'lbl_支給16
        '
        Me.lbl_支給16.Height = 0.1338583!
        Me.lbl_支給16.HyperLink = Nothing
        Me.lbl_支給16.Left = 0.07143044!
        Me.lbl_支給16.Name = "lbl_支給16"
        Me.lbl_支給16.ShrinkToFit = True
        Me.lbl_支給16.Style = "color: Blue; font-size: 9.75pt; text-align: center; vertical-align: middle; white-space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.lbl_支給16.Text = "支給16"
        Me.lbl_支給16.Top = 2.448713!
        Me.lbl_支給16.Width = 0.9333333!
        '
        'txt_1月控除2
        '
        Me.txt_1月控除2.Height = 0.1338583!
        Me.txt_1月控除2.Left = 1.0001!
        Me.txt_1月控除2.Name = "txt_1月控除2"
        Me.txt_1月控除2.OutputFormat = resources.GetString("txt_1月控除2.OutputFormat")
        Me.txt_1月控除2.ShrinkToFit = True
        Me.txt_1月控除2.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_1月控除2.Text = "99"
        Me.txt_1月控除2.Top = 3.519578!
        Me.txt_1月控除2.Width = 0.5905512!
        '
        'lbl_支給17
        '
        Me.lbl_支給17.Height = 0.1338583!
        Me.lbl_支給17.HyperLink = Nothing
        Me.lbl_支給17.Left = 0.07143044!
        Me.lbl_支給17.Name = "lbl_支給17"
        Me.lbl_支給17.ShrinkToFit = True
        Me.lbl_支給17.Style = "color: Blue; font-size: 9.75pt; text-align: center; vertical-align: middle; white-space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.lbl_支給17.Text = "支給17"
        Me.lbl_支給17.Top = 2.582571!
        Me.lbl_支給17.Width = 0.9333333!
        '
        'txt_1月控除4
        '
        Me.txt_1月控除4.Height = 0.1338583!
        Me.txt_1月控除4.Left = 1.0001!
        Me.txt_1月控除4.Name = "txt_1月控除4"
        Me.txt_1月控除4.OutputFormat = resources.GetString("txt_1月控除4.OutputFormat")
        Me.txt_1月控除4.ShrinkToFit = True
        Me.txt_1月控除4.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_1月控除4.Text = "99"
        Me.txt_1月控除4.Top = 3.787294!
        Me.txt_1月控除4.Width = 0.5905512!
        '
        'lbl_支給18
        '
        Me.lbl_支給18.Height = 0.1338583!
        Me.lbl_支給18.HyperLink = Nothing
        Me.lbl_支給18.Left = 0.07143044!
        Me.lbl_支給18.Name = "lbl_支給18"
        Me.lbl_支給18.ShrinkToFit = True
        Me.lbl_支給18.Style = "color: Blue; font-size: 9.75pt; text-align: center; vertical-align: middle; white-space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.lbl_支給18.Text = "支給18"
        Me.lbl_支給18.Top = 2.716429!
        Me.lbl_支給18.Width = 0.9333333!
        '
        'txt_1月控除12
        '
        Me.txt_1月控除12.Height = 0.1338583!
        Me.txt_1月控除12.Left = 1.0001!
        Me.txt_1月控除12.Name = "txt_1月控除12"
        Me.txt_1月控除12.OutputFormat = resources.GetString("txt_1月控除12.OutputFormat")
        Me.txt_1月控除12.ShrinkToFit = True
        Me.txt_1月控除12.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_1月控除12.Text = "99"
        Me.txt_1月控除12.Top = 4.85816!
        Me.txt_1月控除12.Width = 0.5905512!
        '
        'lbl_支給19
        '
        Me.lbl_支給19.Height = 0.1338583!
        Me.lbl_支給19.HyperLink = Nothing
        Me.lbl_支給19.Left = 0.07143044!
        Me.lbl_支給19.Name = "lbl_支給19"
        Me.lbl_支給19.ShrinkToFit = True
        Me.lbl_支給19.Style = "color: Blue; font-size: 9.75pt; text-align: center; vertical-align: middle; white-space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.lbl_支給19.Text = "支給19"
        Me.lbl_支給19.Top = 2.850287!
        Me.lbl_支給19.Width = 0.9333333!
        '
        'txt_1月支給15
        '
        Me.txt_1月支給15.Height = 0.1338583!
        Me.txt_1月支給15.Left = 1.0001!
        Me.txt_1月支給15.Name = "txt_1月支給15"
        Me.txt_1月支給15.OutputFormat = resources.GetString("txt_1月支給15.OutputFormat")
        Me.txt_1月支給15.ShrinkToFit = True
        Me.txt_1月支給15.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_1月支給15.Text = "99"
        Me.txt_1月支給15.Top = 2.314855!
        Me.txt_1月支給15.Width = 0.5905512!
        '
        'txt_1月支給16
        '
        Me.txt_1月支給16.Height = 0.1338583!
        Me.txt_1月支給16.Left = 1.0001!
        Me.txt_1月支給16.Name = "txt_1月支給16"
        Me.txt_1月支給16.OutputFormat = resources.GetString("txt_1月支給16.OutputFormat")
        Me.txt_1月支給16.ShrinkToFit = True
        Me.txt_1月支給16.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_1月支給16.Text = "99"
        Me.txt_1月支給16.Top = 2.448713!
        Me.txt_1月支給16.Width = 0.5905512!
        '
        'txt_1月支給17
        '
        Me.txt_1月支給17.Height = 0.1338583!
        Me.txt_1月支給17.Left = 1.0001!
        Me.txt_1月支給17.Name = "txt_1月支給17"
        Me.txt_1月支給17.OutputFormat = resources.GetString("txt_1月支給17.OutputFormat")
        Me.txt_1月支給17.ShrinkToFit = True
        Me.txt_1月支給17.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_1月支給17.Text = "99"
        Me.txt_1月支給17.Top = 2.582571!
        Me.txt_1月支給17.Width = 0.5905512!
        '
        'txt_1月支給18
        '
        Me.txt_1月支給18.Height = 0.1338583!
        Me.txt_1月支給18.Left = 1.0001!
        Me.txt_1月支給18.Name = "txt_1月支給18"
        Me.txt_1月支給18.OutputFormat = resources.GetString("txt_1月支給18.OutputFormat")
        Me.txt_1月支給18.ShrinkToFit = True
        Me.txt_1月支給18.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_1月支給18.Text = "99"
        Me.txt_1月支給18.Top = 2.716429!
        Me.txt_1月支給18.Width = 0.5905512!
        '
        'txt_1月控除15
        '
        Me.txt_1月控除15.Height = 0.1338583!
        Me.txt_1月控除15.Left = 1.0001!
        Me.txt_1月控除15.Name = "txt_1月控除15"
        Me.txt_1月控除15.OutputFormat = resources.GetString("txt_1月控除15.OutputFormat")
        Me.txt_1月控除15.ShrinkToFit = True
        Me.txt_1月控除15.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_1月控除15.Text = "99"
        Me.txt_1月控除15.Top = 5.259735!
        Me.txt_1月控除15.Width = 0.5905512!
        '
        'txt_1月支給19
        '
        Me.txt_1月支給19.Height = 0.1338583!
        Me.txt_1月支給19.Left = 1.0001!
        Me.txt_1月支給19.Name = "txt_1月支給19"
        Me.txt_1月支給19.OutputFormat = resources.GetString("txt_1月支給19.OutputFormat")
        Me.txt_1月支給19.ShrinkToFit = True
        Me.txt_1月支給19.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_1月支給19.Text = "99"
        Me.txt_1月支給19.Top = 2.850287!
        Me.txt_1月支給19.Width = 0.5905512!
        '
        'txt_1月控除3
        '
        Me.txt_1月控除3.Height = 0.1338583!
        Me.txt_1月控除3.Left = 1.0001!
        Me.txt_1月控除3.Name = "txt_1月控除3"
        Me.txt_1月控除3.OutputFormat = resources.GetString("txt_1月控除3.OutputFormat")
        Me.txt_1月控除3.ShrinkToFit = True
        Me.txt_1月控除3.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_1月控除3.Text = "99"
        Me.txt_1月控除3.Top = 3.653436!
        Me.txt_1月控除3.Width = 0.5905512!
        '
        'txt_1月控除5
        '
        Me.txt_1月控除5.Height = 0.1338583!
        Me.txt_1月控除5.Left = 1.0001!
        Me.txt_1月控除5.Name = "txt_1月控除5"
        Me.txt_1月控除5.OutputFormat = resources.GetString("txt_1月控除5.OutputFormat")
        Me.txt_1月控除5.ShrinkToFit = True
        Me.txt_1月控除5.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_1月控除5.Text = "99"
        Me.txt_1月控除5.Top = 3.921153!
        Me.txt_1月控除5.Width = 0.5905512!
        '
        'txt_1月控除14
        '
        Me.txt_1月控除14.Height = 0.1338583!
        Me.txt_1月控除14.Left = 1.0001!
        Me.txt_1月控除14.Name = "txt_1月控除14"
        Me.txt_1月控除14.OutputFormat = resources.GetString("txt_1月控除14.OutputFormat")
        Me.txt_1月控除14.ShrinkToFit = True
        Me.txt_1月控除14.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_1月控除14.Text = "99"
        Me.txt_1月控除14.Top = 5.125877!
        Me.txt_1月控除14.Width = 0.5905512!
        '
        'txt_1月控除18
        '
        Me.txt_1月控除18.Height = 0.1338583!
        Me.txt_1月控除18.Left = 1.0001!
        Me.txt_1月控除18.Name = "txt_1月控除18"
        Me.txt_1月控除18.OutputFormat = resources.GetString("txt_1月控除18.OutputFormat")
        Me.txt_1月控除18.ShrinkToFit = True
        Me.txt_1月控除18.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_1月控除18.Text = "99"
        Me.txt_1月控除18.Top = 5.66131!
        Me.txt_1月控除18.Width = 0.5905512!
        '
        'lbl_控除11
        '
        Me.lbl_控除11.Height = 0.1338583!
        Me.lbl_控除11.HyperLink = Nothing
        Me.lbl_控除11.Left = 0.07143044!
        Me.lbl_控除11.Name = "lbl_控除11"
        Me.lbl_控除11.ShrinkToFit = True
        Me.lbl_控除11.Style = "color: Blue; font-size: 9.75pt; text-align: center; vertical-align: middle; white-space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.lbl_控除11.Text = "控除11"
        Me.lbl_控除11.Top = 4.724302!
        Me.lbl_控除11.Width = 0.9333333!
        '
        'txt_4月控除合計
        '
        Me.txt_4月控除合計.Height = 0.1338583!
        Me.txt_4月控除合計.Left = 2.901577!
        Me.txt_4月控除合計.Name = "txt_4月控除合計"
        Me.txt_4月控除合計.OutputFormat = resources.GetString("txt_4月控除合計.OutputFormat")
        Me.txt_4月控除合計.ShrinkToFit = True
        Me.txt_4月控除合計.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_4月控除合計.Text = "99"
        Me.txt_4月控除合計.Top = 6.062884!
        Me.txt_4月控除合計.Width = 0.5905512!
        '
        'txt_4月差引合計
        '
        Me.txt_4月差引合計.Height = 0.1338583!
        Me.txt_4月差引合計.Left = 2.901577!
        Me.txt_4月差引合計.Name = "txt_4月差引合計"
        Me.txt_4月差引合計.OutputFormat = resources.GetString("txt_4月差引合計.OutputFormat")
        Me.txt_4月差引合計.ShrinkToFit = True
        Me.txt_4月差引合計.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_4月差引合計.Text = "99"
        Me.txt_4月差引合計.Top = 6.464459!
        Me.txt_4月差引合計.Width = 0.5905512!
        '
        'txt_4月支給1
        '
        Me.txt_4月支給1.Height = 0.1338583!
        Me.txt_4月支給1.Left = 2.901577!
        Me.txt_4月支給1.Name = "txt_4月支給1"
        Me.txt_4月支給1.OutputFormat = resources.GetString("txt_4月支給1.OutputFormat")
        Me.txt_4月支給1.ShrinkToFit = True
        Me.txt_4月支給1.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_4月支給1.Text = "99"
        Me.txt_4月支給1.Top = 0.4408386!
        Me.txt_4月支給1.Width = 0.5905512!
        '
        'txt_4月支給9
        '
        Me.txt_4月支給9.Height = 0.1338583!
        Me.txt_4月支給9.Left = 2.901577!
        Me.txt_4月支給9.Name = "txt_4月支給9"
        Me.txt_4月支給9.OutputFormat = resources.GetString("txt_4月支給9.OutputFormat")
        Me.txt_4月支給9.ShrinkToFit = True
        Me.txt_4月支給9.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_4月支給9.Text = "99"
        Me.txt_4月支給9.Top = 1.511705!
        Me.txt_4月支給9.Width = 0.5905512!
        '
        'txt_4月支給8
        '
        Me.txt_4月支給8.Height = 0.1338583!
        Me.txt_4月支給8.Left = 2.901577!
        Me.txt_4月支給8.Name = "txt_4月支給8"
        Me.txt_4月支給8.OutputFormat = resources.GetString("txt_4月支給8.OutputFormat")
        Me.txt_4月支給8.ShrinkToFit = True
        Me.txt_4月支給8.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_4月支給8.Text = "99"
        Me.txt_4月支給8.Top = 1.377847!
        Me.txt_4月支給8.Width = 0.5905512!
        '
        'txt_4月支給7
        '
        Me.txt_4月支給7.Height = 0.1338583!
        Me.txt_4月支給7.Left = 2.901577!
        Me.txt_4月支給7.Name = "txt_4月支給7"
        Me.txt_4月支給7.OutputFormat = resources.GetString("txt_4月支給7.OutputFormat")
        Me.txt_4月支給7.ShrinkToFit = True
        Me.txt_4月支給7.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_4月支給7.Text = "99"
        Me.txt_4月支給7.Top = 1.243989!
        Me.txt_4月支給7.Width = 0.5905512!
        '
        'txt_4月支給6
        '
        Me.txt_4月支給6.Height = 0.1338583!
        Me.txt_4月支給6.Left = 2.901577!
        Me.txt_4月支給6.Name = "txt_4月支給6"
        Me.txt_4月支給6.OutputFormat = resources.GetString("txt_4月支給6.OutputFormat")
        Me.txt_4月支給6.ShrinkToFit = True
        Me.txt_4月支給6.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_4月支給6.Text = "99"
        Me.txt_4月支給6.Top = 1.11013!
        Me.txt_4月支給6.Width = 0.5905512!
        '
        'txt_4月支給5
        '
        Me.txt_4月支給5.Height = 0.1338583!
        Me.txt_4月支給5.Left = 2.901577!
        Me.txt_4月支給5.Name = "txt_4月支給5"
        Me.txt_4月支給5.OutputFormat = resources.GetString("txt_4月支給5.OutputFormat")
        Me.txt_4月支給5.ShrinkToFit = True
        Me.txt_4月支給5.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_4月支給5.Text = "99"
        Me.txt_4月支給5.Top = 0.9762716!
        Me.txt_4月支給5.Width = 0.5905512!
        '
        'txt_4月支給10
        '
        Me.txt_4月支給10.Height = 0.1338583!
        Me.txt_4月支給10.Left = 2.901577!
        Me.txt_4月支給10.Name = "txt_4月支給10"
        Me.txt_4月支給10.OutputFormat = resources.GetString("txt_4月支給10.OutputFormat")
        Me.txt_4月支給10.ShrinkToFit = True
        Me.txt_4月支給10.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_4月支給10.Text = "99"
        Me.txt_4月支給10.Top = 1.645564!
        Me.txt_4月支給10.Width = 0.5905512!
        '
        'txt_4月支給4
        '
        Me.txt_4月支給4.Height = 0.1338583!
        Me.txt_4月支給4.Left = 2.901577!
        Me.txt_4月支給4.Name = "txt_4月支給4"
        Me.txt_4月支給4.OutputFormat = resources.GetString("txt_4月支給4.OutputFormat")
        Me.txt_4月支給4.ShrinkToFit = True
        Me.txt_4月支給4.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_4月支給4.Text = "99"
        Me.txt_4月支給4.Top = 0.8424134!
        Me.txt_4月支給4.Width = 0.5905512!
        '
        'txt_4月支給3
        '
        Me.txt_4月支給3.Height = 0.1338583!
        Me.txt_4月支給3.Left = 2.901577!
        Me.txt_4月支給3.Name = "txt_4月支給3"
        Me.txt_4月支給3.OutputFormat = resources.GetString("txt_4月支給3.OutputFormat")
        Me.txt_4月支給3.ShrinkToFit = True
        Me.txt_4月支給3.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_4月支給3.Text = "99"
        Me.txt_4月支給3.Top = 0.7085551!
        Me.txt_4月支給3.Width = 0.5905512!
        '
        'txt_4月支給2
        '
        Me.txt_4月支給2.Height = 0.1338583!
        Me.txt_4月支給2.Left = 2.901577!
        Me.txt_4月支給2.Name = "txt_4月支給2"
        Me.txt_4月支給2.OutputFormat = resources.GetString("txt_4月支給2.OutputFormat")
        Me.txt_4月支給2.ShrinkToFit = True
        Me.txt_4月支給2.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_4月支給2.Text = "99"
        Me.txt_4月支給2.Top = 0.5746969!
        Me.txt_4月支給2.Width = 0.5905512!
        '
        'txt_5月支給11
        '
        Me.txt_5月支給11.Height = 0.1338583!
        Me.txt_5月支給11.Left = 3.535435!
        Me.txt_5月支給11.Name = "txt_5月支給11"
        Me.txt_5月支給11.OutputFormat = resources.GetString("txt_5月支給11.OutputFormat")
        Me.txt_5月支給11.ShrinkToFit = True
        Me.txt_5月支給11.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_5月支給11.Text = "99"
        Me.txt_5月支給11.Top = 1.779422!
        Me.txt_5月支給11.Width = 0.5905512!
        '
        'txt_5月支給12
        '
        Me.txt_5月支給12.Height = 0.1338583!
        Me.txt_5月支給12.Left = 3.535435!
        Me.txt_5月支給12.Name = "txt_5月支給12"
        Me.txt_5月支給12.OutputFormat = resources.GetString("txt_5月支給12.OutputFormat")
        Me.txt_5月支給12.ShrinkToFit = True
        Me.txt_5月支給12.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_5月支給12.Text = "99"
        Me.txt_5月支給12.Top = 1.91328!
        Me.txt_5月支給12.Width = 0.5905512!
        '
        'txt_5月支給13
        '
        Me.txt_5月支給13.Height = 0.1338583!
        Me.txt_5月支給13.Left = 3.535435!
        Me.txt_5月支給13.Name = "txt_5月支給13"
        Me.txt_5月支給13.OutputFormat = resources.GetString("txt_5月支給13.OutputFormat")
        Me.txt_5月支給13.ShrinkToFit = True
        Me.txt_5月支給13.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_5月支給13.Text = "99"
        Me.txt_5月支給13.Top = 2.047137!
        Me.txt_5月支給13.Width = 0.5905512!
        '
        'txt_5月支給14
        '
        Me.txt_5月支給14.Height = 0.1338583!
        Me.txt_5月支給14.Left = 3.535435!
        Me.txt_5月支給14.Name = "txt_5月支給14"
        Me.txt_5月支給14.OutputFormat = resources.GetString("txt_5月支給14.OutputFormat")
        Me.txt_5月支給14.ShrinkToFit = True
        Me.txt_5月支給14.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_5月支給14.Text = "99"
        Me.txt_5月支給14.Top = 2.180996!
        Me.txt_5月支給14.Width = 0.5905512!
        '
        'txt_5月控除13
        '
        Me.txt_5月控除13.Height = 0.1338583!
        Me.txt_5月控除13.Left = 3.535435!
        Me.txt_5月控除13.Name = "txt_5月控除13"
        Me.txt_5月控除13.OutputFormat = resources.GetString("txt_5月控除13.OutputFormat")
        Me.txt_5月控除13.ShrinkToFit = True
        Me.txt_5月控除13.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_5月控除13.Text = "99"
        Me.txt_5月控除13.Top = 4.992019!
        Me.txt_5月控除13.Width = 0.5905512!
        '
        'txt_5月支給20
        '
        Me.txt_5月支給20.Height = 0.1338583!
        Me.txt_5月支給20.Left = 3.535435!
        Me.txt_5月支給20.Name = "txt_5月支給20"
        Me.txt_5月支給20.OutputFormat = resources.GetString("txt_5月支給20.OutputFormat")
        Me.txt_5月支給20.ShrinkToFit = True
        Me.txt_5月支給20.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_5月支給20.Text = "99"
        Me.txt_5月支給20.Top = 2.984146!
        Me.txt_5月支給20.Width = 0.5905512!
        '
        'txt_5月支給合計
        '
        Me.txt_5月支給合計.Height = 0.1338583!
        Me.txt_5月支給合計.Left = 3.535435!
        Me.txt_5月支給合計.Name = "txt_5月支給合計"
        Me.txt_5月支給合計.OutputFormat = resources.GetString("txt_5月支給合計.OutputFormat")
        Me.txt_5月支給合計.ShrinkToFit = True
        Me.txt_5月支給合計.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_5月支給合計.Text = "99"
        Me.txt_5月支給合計.Top = 3.251862!
        Me.txt_5月支給合計.Width = 0.5905512!
        '
        'txt_5月控除2
        '
        Me.txt_5月控除2.Height = 0.1338583!
        Me.txt_5月控除2.Left = 3.535435!
        Me.txt_5月控除2.Name = "txt_5月控除2"
        Me.txt_5月控除2.OutputFormat = resources.GetString("txt_5月控除2.OutputFormat")
        Me.txt_5月控除2.ShrinkToFit = True
        Me.txt_5月控除2.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_5月控除2.Text = "99"
        Me.txt_5月控除2.Top = 3.519578!
        Me.txt_5月控除2.Width = 0.5905512!
        '
        'txt_5月控除4
        '
        Me.txt_5月控除4.Height = 0.1338583!
        Me.txt_5月控除4.Left = 3.535435!
        Me.txt_5月控除4.Name = "txt_5月控除4"
        Me.txt_5月控除4.OutputFormat = resources.GetString("txt_5月控除4.OutputFormat")
        Me.txt_5月控除4.ShrinkToFit = True
        Me.txt_5月控除4.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_5月控除4.Text = "99"
        Me.txt_5月控除4.Top = 3.787294!
        Me.txt_5月控除4.Width = 0.5905512!
        '
        'txt_5月控除12
        '
        Me.txt_5月控除12.Height = 0.1338583!
        Me.txt_5月控除12.Left = 3.535435!
        Me.txt_5月控除12.Name = "txt_5月控除12"
        Me.txt_5月控除12.OutputFormat = resources.GetString("txt_5月控除12.OutputFormat")
        Me.txt_5月控除12.ShrinkToFit = True
        Me.txt_5月控除12.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_5月控除12.Text = "99"
        Me.txt_5月控除12.Top = 4.85816!
        Me.txt_5月控除12.Width = 0.5905512!
        '
        'txt_5月支給15
        '
        Me.txt_5月支給15.Height = 0.1338583!
        Me.txt_5月支給15.Left = 3.535435!
        Me.txt_5月支給15.Name = "txt_5月支給15"
        Me.txt_5月支給15.OutputFormat = resources.GetString("txt_5月支給15.OutputFormat")
        Me.txt_5月支給15.ShrinkToFit = True
        Me.txt_5月支給15.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_5月支給15.Text = "99"
        Me.txt_5月支給15.Top = 2.314855!
        Me.txt_5月支給15.Width = 0.5905512!
        '
        'txt_5月支給16
        '
        Me.txt_5月支給16.Height = 0.1338583!
        Me.txt_5月支給16.Left = 3.535435!
        Me.txt_5月支給16.Name = "txt_5月支給16"
        Me.txt_5月支給16.OutputFormat = resources.GetString("txt_5月支給16.OutputFormat")
        Me.txt_5月支給16.ShrinkToFit = True
        Me.txt_5月支給16.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_5月支給16.Text = "99"
        Me.txt_5月支給16.Top = 2.448713!
        Me.txt_5月支給16.Width = 0.5905512!
        '
        'txt_5月支給17
        '
        Me.txt_5月支給17.Height = 0.1338583!
        Me.txt_5月支給17.Left = 3.535435!
        Me.txt_5月支給17.Name = "txt_5月支給17"
        Me.txt_5月支給17.OutputFormat = resources.GetString("txt_5月支給17.OutputFormat")
        Me.txt_5月支給17.ShrinkToFit = True
        Me.txt_5月支給17.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_5月支給17.Text = "99"
        Me.txt_5月支給17.Top = 2.582571!
        Me.txt_5月支給17.Width = 0.5905512!
        '
        'txt_5月支給18
        '
        Me.txt_5月支給18.Height = 0.1338583!
        Me.txt_5月支給18.Left = 3.535435!
        Me.txt_5月支給18.Name = "txt_5月支給18"
        Me.txt_5月支給18.OutputFormat = resources.GetString("txt_5月支給18.OutputFormat")
        Me.txt_5月支給18.ShrinkToFit = True
        Me.txt_5月支給18.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_5月支給18.Text = "99"
        Me.txt_5月支給18.Top = 2.716429!
        Me.txt_5月支給18.Width = 0.5905512!
        '
        'txt_5月控除15
        '
        Me.txt_5月控除15.Height = 0.1338583!
        Me.txt_5月控除15.Left = 3.535435!
        Me.txt_5月控除15.Name = "txt_5月控除15"
        Me.txt_5月控除15.OutputFormat = resources.GetString("txt_5月控除15.OutputFormat")
        Me.txt_5月控除15.ShrinkToFit = True
        Me.txt_5月控除15.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_5月控除15.Text = "99"
        Me.txt_5月控除15.Top = 5.259735!
        Me.txt_5月控除15.Width = 0.5905512!
        '
        'txt_5月支給19
        '
        Me.txt_5月支給19.Height = 0.1338583!
        Me.txt_5月支給19.Left = 3.535435!
        Me.txt_5月支給19.Name = "txt_5月支給19"
        Me.txt_5月支給19.OutputFormat = resources.GetString("txt_5月支給19.OutputFormat")
        Me.txt_5月支給19.ShrinkToFit = True
        Me.txt_5月支給19.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_5月支給19.Text = "99"
        Me.txt_5月支給19.Top = 2.850287!
        Me.txt_5月支給19.Width = 0.5905512!
        '
        'txt_5月控除3
        '
        Me.txt_5月控除3.Height = 0.1338583!
        Me.txt_5月控除3.Left = 3.535435!
        Me.txt_5月控除3.Name = "txt_5月控除3"
        Me.txt_5月控除3.OutputFormat = resources.GetString("txt_5月控除3.OutputFormat")
        Me.txt_5月控除3.ShrinkToFit = True
        Me.txt_5月控除3.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_5月控除3.Text = "99"
        Me.txt_5月控除3.Top = 3.653436!
        Me.txt_5月控除3.Width = 0.5905512!
        '
        'txt_5月控除5
        '
        Me.txt_5月控除5.Height = 0.1338583!
        Me.txt_5月控除5.Left = 3.535435!
        Me.txt_5月控除5.Name = "txt_5月控除5"
        Me.txt_5月控除5.OutputFormat = resources.GetString("txt_5月控除5.OutputFormat")
        Me.txt_5月控除5.ShrinkToFit = True
        Me.txt_5月控除5.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_5月控除5.Text = "99"
        Me.txt_5月控除5.Top = 3.921153!
        Me.txt_5月控除5.Width = 0.5905512!
        '
        'txt_5月控除14
        '
        Me.txt_5月控除14.Height = 0.1338583!
        Me.txt_5月控除14.Left = 3.535435!
        Me.txt_5月控除14.Name = "txt_5月控除14"
        Me.txt_5月控除14.OutputFormat = resources.GetString("txt_5月控除14.OutputFormat")
        Me.txt_5月控除14.ShrinkToFit = True
        Me.txt_5月控除14.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_5月控除14.Text = "99"
        Me.txt_5月控除14.Top = 5.125877!
        Me.txt_5月控除14.Width = 0.5905512!
        '
        'txt_5月控除18
        '
        Me.txt_5月控除18.Height = 0.1338583!
        Me.txt_5月控除18.Left = 3.535435!
        Me.txt_5月控除18.Name = "txt_5月控除18"
        Me.txt_5月控除18.OutputFormat = resources.GetString("txt_5月控除18.OutputFormat")
        Me.txt_5月控除18.ShrinkToFit = True
        Me.txt_5月控除18.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_5月控除18.Text = "99"
        Me.txt_5月控除18.Top = 5.66131!
        Me.txt_5月控除18.Width = 0.5905512!
        '
        'txt_5月控除1
        '
        Me.txt_5月控除1.Height = 0.1338583!
        Me.txt_5月控除1.Left = 3.535435!
        Me.txt_5月控除1.Name = "txt_5月控除1"
        Me.txt_5月控除1.OutputFormat = resources.GetString("txt_5月控除1.OutputFormat")
        Me.txt_5月控除1.ShrinkToFit = True
        Me.txt_5月控除1.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_5月控除1.Text = "99"
        Me.txt_5月控除1.Top = 3.38572!
        Me.txt_5月控除1.Width = 0.5905512!
        '
        'txt_5月控除7
        '
        Me.txt_5月控除7.Height = 0.1338583!
        Me.txt_5月控除7.Left = 3.535435!
        Me.txt_5月控除7.Name = "txt_5月控除7"
        Me.txt_5月控除7.OutputFormat = resources.GetString("txt_5月控除7.OutputFormat")
        Me.txt_5月控除7.ShrinkToFit = True
        Me.txt_5月控除7.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_5月控除7.Text = "99"
        Me.txt_5月控除7.Top = 4.188869!
        Me.txt_5月控除7.Width = 0.5905512!
        '
        'txt_5月控除8
        '
        Me.txt_5月控除8.Height = 0.1338583!
        Me.txt_5月控除8.Left = 3.535435!
        Me.txt_5月控除8.Name = "txt_5月控除8"
        Me.txt_5月控除8.OutputFormat = resources.GetString("txt_5月控除8.OutputFormat")
        Me.txt_5月控除8.ShrinkToFit = True
        Me.txt_5月控除8.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_5月控除8.Text = "99"
        Me.txt_5月控除8.Top = 4.322728!
        Me.txt_5月控除8.Width = 0.5905512!
        '
        'txt_5月控除17
        '
        Me.txt_5月控除17.Height = 0.1338583!
        Me.txt_5月控除17.Left = 3.535435!
        Me.txt_5月控除17.Name = "txt_5月控除17"
        Me.txt_5月控除17.OutputFormat = resources.GetString("txt_5月控除17.OutputFormat")
        Me.txt_5月控除17.ShrinkToFit = True
        Me.txt_5月控除17.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_5月控除17.Text = "99"
        Me.txt_5月控除17.Top = 5.527452!
        Me.txt_5月控除17.Width = 0.5905512!
        '
        'txt_5月控除6
        '
        Me.txt_5月控除6.Height = 0.1338583!
        Me.txt_5月控除6.Left = 3.535435!
        Me.txt_5月控除6.Name = "txt_5月控除6"
        Me.txt_5月控除6.OutputFormat = resources.GetString("txt_5月控除6.OutputFormat")
        Me.txt_5月控除6.ShrinkToFit = True
        Me.txt_5月控除6.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_5月控除6.Text = "99"
        Me.txt_5月控除6.Top = 4.055011!
        Me.txt_5月控除6.Width = 0.5905512!
        '
        'txt_5月控除9
        '
        Me.txt_5月控除9.Height = 0.1338583!
        Me.txt_5月控除9.Left = 3.535435!
        Me.txt_5月控除9.Name = "txt_5月控除9"
        Me.txt_5月控除9.OutputFormat = resources.GetString("txt_5月控除9.OutputFormat")
        Me.txt_5月控除9.ShrinkToFit = True
        Me.txt_5月控除9.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_5月控除9.Text = "99"
        Me.txt_5月控除9.Top = 4.456586!
        Me.txt_5月控除9.Width = 0.5905512!
        '
        'txt_5月控除10
        '
        Me.txt_5月控除10.Height = 0.1338583!
        Me.txt_5月控除10.Left = 3.535435!
        Me.txt_5月控除10.Name = "txt_5月控除10"
        Me.txt_5月控除10.OutputFormat = resources.GetString("txt_5月控除10.OutputFormat")
        Me.txt_5月控除10.ShrinkToFit = True
        Me.txt_5月控除10.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_5月控除10.Text = "99"
        Me.txt_5月控除10.Top = 4.590444!
        Me.txt_5月控除10.Width = 0.5905512!
        '
        'txt_5月控除11
        '
        Me.txt_5月控除11.Height = 0.1338583!
        Me.txt_5月控除11.Left = 3.535435!
        Me.txt_5月控除11.Name = "txt_5月控除11"
        Me.txt_5月控除11.OutputFormat = resources.GetString("txt_5月控除11.OutputFormat")
        Me.txt_5月控除11.ShrinkToFit = True
        Me.txt_5月控除11.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_5月控除11.Text = "99"
        Me.txt_5月控除11.Top = 4.724302!
        Me.txt_5月控除11.Width = 0.5905512!
        '
        'txt_5月控除16
        '
        Me.txt_5月控除16.Height = 0.1338583!
        Me.txt_5月控除16.Left = 3.535435!
        Me.txt_5月控除16.Name = "txt_5月控除16"
        Me.txt_5月控除16.OutputFormat = resources.GetString("txt_5月控除16.OutputFormat")
        Me.txt_5月控除16.ShrinkToFit = True
        Me.txt_5月控除16.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_5月控除16.Text = "99"
        Me.txt_5月控除16.Top = 5.393593!
        Me.txt_5月控除16.Width = 0.5905512!
        '
        'txt_5月控除19
        '
        Me.txt_5月控除19.Height = 0.1338583!
        Me.txt_5月控除19.Left = 3.535435!
        Me.txt_5月控除19.Name = "txt_5月控除19"
        Me.txt_5月控除19.OutputFormat = resources.GetString("txt_5月控除19.OutputFormat")
        Me.txt_5月控除19.ShrinkToFit = True
        Me.txt_5月控除19.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_5月控除19.Text = "99"
        Me.txt_5月控除19.Top = 5.795168!
        Me.txt_5月控除19.Width = 0.5905512!
        '
        'txt_5月控除20
        '
        Me.txt_5月控除20.Height = 0.1338583!
        Me.txt_5月控除20.Left = 3.535435!
        Me.txt_5月控除20.Name = "txt_5月控除20"
        Me.txt_5月控除20.OutputFormat = resources.GetString("txt_5月控除20.OutputFormat")
        Me.txt_5月控除20.ShrinkToFit = True
        Me.txt_5月控除20.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_5月控除20.Text = "99"
        Me.txt_5月控除20.Top = 5.929026!
        Me.txt_5月控除20.Width = 0.5905512!
        '
        'txt_5月控除合計
        '
        Me.txt_5月控除合計.Height = 0.1338583!
        Me.txt_5月控除合計.Left = 3.535435!
        Me.txt_5月控除合計.Name = "txt_5月控除合計"
        Me.txt_5月控除合計.OutputFormat = resources.GetString("txt_5月控除合計.OutputFormat")
        Me.txt_5月控除合計.ShrinkToFit = True
        Me.txt_5月控除合計.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_5月控除合計.Text = "99"
        Me.txt_5月控除合計.Top = 6.062884!
        Me.txt_5月控除合計.Width = 0.5905512!
        '
        'txt_5月差引合計
        '
        Me.txt_5月差引合計.Height = 0.1338583!
        Me.txt_5月差引合計.Left = 3.535435!
        Me.txt_5月差引合計.Name = "txt_5月差引合計"
        Me.txt_5月差引合計.OutputFormat = resources.GetString("txt_5月差引合計.OutputFormat")
        Me.txt_5月差引合計.ShrinkToFit = True
        Me.txt_5月差引合計.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_5月差引合計.Text = "99"
        Me.txt_5月差引合計.Top = 6.464459!
        Me.txt_5月差引合計.Width = 0.5905512!
        '
        'txt_5月支給1
        '
        Me.txt_5月支給1.Height = 0.1338583!
        Me.txt_5月支給1.Left = 3.535435!
        Me.txt_5月支給1.Name = "txt_5月支給1"
        Me.txt_5月支給1.OutputFormat = resources.GetString("txt_5月支給1.OutputFormat")
        Me.txt_5月支給1.ShrinkToFit = True
        Me.txt_5月支給1.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_5月支給1.Text = "99"
        Me.txt_5月支給1.Top = 0.4408386!
        Me.txt_5月支給1.Width = 0.5905512!
        '
        'txt_5月支給9
        '
        Me.txt_5月支給9.Height = 0.1338583!
        Me.txt_5月支給9.Left = 3.535435!
        Me.txt_5月支給9.Name = "txt_5月支給9"
        Me.txt_5月支給9.OutputFormat = resources.GetString("txt_5月支給9.OutputFormat")
        Me.txt_5月支給9.ShrinkToFit = True
        Me.txt_5月支給9.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_5月支給9.Text = "99"
        Me.txt_5月支給9.Top = 1.511705!
        Me.txt_5月支給9.Width = 0.5905512!
        '
        'txt_5月支給8
        '
        Me.txt_5月支給8.Height = 0.1338583!
        Me.txt_5月支給8.Left = 3.535435!
        Me.txt_5月支給8.Name = "txt_5月支給8"
        Me.txt_5月支給8.OutputFormat = resources.GetString("txt_5月支給8.OutputFormat")
        Me.txt_5月支給8.ShrinkToFit = True
        Me.txt_5月支給8.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_5月支給8.Text = "99"
        Me.txt_5月支給8.Top = 1.377847!
        Me.txt_5月支給8.Width = 0.5905512!
        '
        'txt_5月支給7
        '
        Me.txt_5月支給7.Height = 0.1338583!
        Me.txt_5月支給7.Left = 3.535435!
        Me.txt_5月支給7.Name = "txt_5月支給7"
        Me.txt_5月支給7.OutputFormat = resources.GetString("txt_5月支給7.OutputFormat")
        Me.txt_5月支給7.ShrinkToFit = True
        Me.txt_5月支給7.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_5月支給7.Text = "99"
        Me.txt_5月支給7.Top = 1.243989!
        Me.txt_5月支給7.Width = 0.5905512!
        '
        'txt_5月支給6
        '
        Me.txt_5月支給6.Height = 0.1338583!
        Me.txt_5月支給6.Left = 3.535435!
        Me.txt_5月支給6.Name = "txt_5月支給6"
        Me.txt_5月支給6.OutputFormat = resources.GetString("txt_5月支給6.OutputFormat")
        Me.txt_5月支給6.ShrinkToFit = True
        Me.txt_5月支給6.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_5月支給6.Text = "99"
        Me.txt_5月支給6.Top = 1.11013!
        Me.txt_5月支給6.Width = 0.5905512!
        '
        'txt_5月支給5
        '
        Me.txt_5月支給5.Height = 0.1338583!
        Me.txt_5月支給5.Left = 3.535435!
        Me.txt_5月支給5.Name = "txt_5月支給5"
        Me.txt_5月支給5.OutputFormat = resources.GetString("txt_5月支給5.OutputFormat")
        Me.txt_5月支給5.ShrinkToFit = True
        Me.txt_5月支給5.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_5月支給5.Text = "99"
        Me.txt_5月支給5.Top = 0.9762716!
        Me.txt_5月支給5.Width = 0.5905512!
        '
        'txt_5月支給10
        '
        Me.txt_5月支給10.Height = 0.1338583!
        Me.txt_5月支給10.Left = 3.535435!
        Me.txt_5月支給10.Name = "txt_5月支給10"
        Me.txt_5月支給10.OutputFormat = resources.GetString("txt_5月支給10.OutputFormat")
        Me.txt_5月支給10.ShrinkToFit = True
        Me.txt_5月支給10.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_5月支給10.Text = "99"
        Me.txt_5月支給10.Top = 1.645564!
        Me.txt_5月支給10.Width = 0.5905512!
        '
        'txt_5月支給4
        '
        Me.txt_5月支給4.Height = 0.1338583!
        Me.txt_5月支給4.Left = 3.535435!
        Me.txt_5月支給4.Name = "txt_5月支給4"
        Me.txt_5月支給4.OutputFormat = resources.GetString("txt_5月支給4.OutputFormat")
        Me.txt_5月支給4.ShrinkToFit = True
        Me.txt_5月支給4.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_5月支給4.Text = "99"
        Me.txt_5月支給4.Top = 0.8424134!
        Me.txt_5月支給4.Width = 0.5905512!
        '
        'txt_5月支給3
        '
        Me.txt_5月支給3.Height = 0.1338583!
        Me.txt_5月支給3.Left = 3.535435!
        Me.txt_5月支給3.Name = "txt_5月支給3"
        Me.txt_5月支給3.OutputFormat = resources.GetString("txt_5月支給3.OutputFormat")
        Me.txt_5月支給3.ShrinkToFit = True
        Me.txt_5月支給3.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_5月支給3.Text = "99"
        Me.txt_5月支給3.Top = 0.7085551!
        Me.txt_5月支給3.Width = 0.5905512!
        '
        'txt_5月支給2
        '
        Me.txt_5月支給2.Height = 0.1338583!
        Me.txt_5月支給2.Left = 3.535435!
        Me.txt_5月支給2.Name = "txt_5月支給2"
        Me.txt_5月支給2.OutputFormat = resources.GetString("txt_5月支給2.OutputFormat")
        Me.txt_5月支給2.ShrinkToFit = True
        Me.txt_5月支給2.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_5月支給2.Text = "99"
        Me.txt_5月支給2.Top = 0.5746969!
        Me.txt_5月支給2.Width = 0.5905512!
        '
        'txt_6月支給11
        '
        Me.txt_6月支給11.Height = 0.1338583!
        Me.txt_6月支給11.Left = 4.169293!
        Me.txt_6月支給11.Name = "txt_6月支給11"
        Me.txt_6月支給11.OutputFormat = resources.GetString("txt_6月支給11.OutputFormat")
        Me.txt_6月支給11.ShrinkToFit = True
        Me.txt_6月支給11.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_6月支給11.Text = "99"
        Me.txt_6月支給11.Top = 1.779422!
        Me.txt_6月支給11.Width = 0.5905512!
        '
        'txt_6月支給12
        '
        Me.txt_6月支給12.Height = 0.1338583!
        Me.txt_6月支給12.Left = 4.169293!
        Me.txt_6月支給12.Name = "txt_6月支給12"
        Me.txt_6月支給12.OutputFormat = resources.GetString("txt_6月支給12.OutputFormat")
        Me.txt_6月支給12.ShrinkToFit = True
        Me.txt_6月支給12.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_6月支給12.Text = "99"
        Me.txt_6月支給12.Top = 1.91328!
        Me.txt_6月支給12.Width = 0.5905512!
        '
        'txt_6月支給13
        '
        Me.txt_6月支給13.Height = 0.1338583!
        Me.txt_6月支給13.Left = 4.169293!
        Me.txt_6月支給13.Name = "txt_6月支給13"
        Me.txt_6月支給13.OutputFormat = resources.GetString("txt_6月支給13.OutputFormat")
        Me.txt_6月支給13.ShrinkToFit = True
        Me.txt_6月支給13.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_6月支給13.Text = "99"
        Me.txt_6月支給13.Top = 2.047137!
        Me.txt_6月支給13.Width = 0.5905512!
        '
        'txt_6月支給14
        '
        Me.txt_6月支給14.Height = 0.1338583!
        Me.txt_6月支給14.Left = 4.169293!
        Me.txt_6月支給14.Name = "txt_6月支給14"
        Me.txt_6月支給14.OutputFormat = resources.GetString("txt_6月支給14.OutputFormat")
        Me.txt_6月支給14.ShrinkToFit = True
        Me.txt_6月支給14.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_6月支給14.Text = "99"
        Me.txt_6月支給14.Top = 2.180996!
        Me.txt_6月支給14.Width = 0.5905512!
        '
        'txt_6月控除13
        '
        Me.txt_6月控除13.Height = 0.1338583!
        Me.txt_6月控除13.Left = 4.169293!
        Me.txt_6月控除13.Name = "txt_6月控除13"
        Me.txt_6月控除13.Top = 4.992019!
        Me.txt_6月控除13.Width = 0.5905512!
        '
        'txt_6月支給20
        '
        Me.txt_6月支給20.Height = 0.1338583!
        Me.txt_6月支給20.Left = 4.169293!
        Me.txt_6月支給20.Name = "txt_6月支給20"
        Me.txt_6月支給20.Top = 2.984146!
        Me.txt_6月支給20.Width = 0.5905512!
        '
        'txt_6月支給合計
        '
        Me.txt_6月支給合計.Height = 0.1338583!
        Me.txt_6月支給合計.Left = 4.169293!
        Me.txt_6月支給合計.Name = "txt_6月支給合計"
        Me.txt_6月支給合計.Top = 3.251862!
        Me.txt_6月支給合計.Width = 0.5905512!
        '
        'txt_6月控除2
        '
        Me.txt_6月控除2.Height = 0.1338583!
        Me.txt_6月控除2.Left = 4.169293!
        Me.txt_6月控除2.Name = "txt_6月控除2"
        Me.txt_6月控除2.Top = 3.519578!
        Me.txt_6月控除2.Width = 0.5905512!
        '
        'txt_6月控除4
        '
        Me.txt_6月控除4.Height = 0.1338583!
        Me.txt_6月控除4.Left = 4.169293!
        Me.txt_6月控除4.Name = "txt_6月控除4"
        Me.txt_6月控除4.Top = 3.787294!
        Me.txt_6月控除4.Width = 0.5905512!
        '
        'txt_6月控除12
        '
        Me.txt_6月控除12.Height = 0.1338583!
        Me.txt_6月控除12.Left = 4.169293!
        Me.txt_6月控除12.Name = "txt_6月控除12"
        Me.txt_6月控除12.Top = 4.85816!
        Me.txt_6月控除12.Width = 0.5905512!
        '
        'txt_6月支給15
        '
        Me.txt_6月支給15.Height = 0.1338583!
        Me.txt_6月支給15.Left = 4.169293!
        Me.txt_6月支給15.Name = "txt_6月支給15"
        Me.txt_6月支給15.Top = 2.314855!
        Me.txt_6月支給15.Width = 0.5905512!
        '
        'txt_6月支給16
        '
        Me.txt_6月支給16.Height = 0.1338583!
        Me.txt_6月支給16.Left = 4.169293!
        Me.txt_6月支給16.Name = "txt_6月支給16"
        Me.txt_6月支給16.Top = 2.448713!
        Me.txt_6月支給16.Width = 0.5905512!
        '
        'txt_6月支給17
        '
        Me.txt_6月支給17.Height = 0.1338583!
        Me.txt_6月支給17.Left = 4.169293!
        Me.txt_6月支給17.Name = "txt_6月支給17"
        Me.txt_6月支給17.Top = 2.582571!
        Me.txt_6月支給17.Width = 0.5905512!
        '
        'txt_6月支給18
        '
        Me.txt_6月支給18.Height = 0.1338583!
        Me.txt_6月支給18.Left = 4.169293!
        Me.txt_6月支給18.Name = "txt_6月支給18"
        Me.txt_6月支給18.Top = 2.716429!
        Me.txt_6月支給18.Width = 0.5905512!
        '
        'txt_6月控除15
        '
        Me.txt_6月控除15.Height = 0.1338583!
        Me.txt_6月控除15.Left = 4.169293!
        Me.txt_6月控除15.Name = "txt_6月控除15"
        Me.txt_6月控除15.Top = 5.259735!
        Me.txt_6月控除15.Width = 0.5905512!
        '
        'txt_6月支給19
        '
        Me.txt_6月支給19.Height = 0.1338583!
        Me.txt_6月支給19.Left = 4.169293!
        Me.txt_6月支給19.Name = "txt_6月支給19"
        Me.txt_6月支給19.Top = 2.850287!
        Me.txt_6月支給19.Width = 0.5905512!
        '
        'txt_6月控除3
        '
        Me.txt_6月控除3.Height = 0.1338583!
        Me.txt_6月控除3.Left = 4.169293!
        Me.txt_6月控除3.Name = "txt_6月控除3"
        Me.txt_6月控除3.Top = 3.653436!
        Me.txt_6月控除3.Width = 0.5905512!
        '
        'txt_6月控除5
        '
        Me.txt_6月控除5.Height = 0.1338583!
        Me.txt_6月控除5.Left = 4.169293!
        Me.txt_6月控除5.Name = "txt_6月控除5"
        Me.txt_6月控除5.Top = 3.921153!
        Me.txt_6月控除5.Width = 0.5905512!
        '
        'txt_6月控除14
        '
        Me.txt_6月控除14.Height = 0.1338583!
        Me.txt_6月控除14.Left = 4.169293!
        Me.txt_6月控除14.Name = "txt_6月控除14"
        Me.txt_6月控除14.Top = 5.125877!
        Me.txt_6月控除14.Width = 0.5905512!
        '
        'txt_6月控除18
        '
        Me.txt_6月控除18.Height = 0.1338583!
        Me.txt_6月控除18.Left = 4.169293!
        Me.txt_6月控除18.Name = "txt_6月控除18"
        Me.txt_6月控除18.Top = 5.66131!
        Me.txt_6月控除18.Width = 0.5905512!
        '
        'txt_6月控除1
        '
        Me.txt_6月控除1.Height = 0.1338583!
        Me.txt_6月控除1.Left = 4.169293!
        Me.txt_6月控除1.Name = "txt_6月控除1"
        Me.txt_6月控除1.Top = 3.38572!
        Me.txt_6月控除1.Width = 0.5905512!
        '
        'txt_6月控除7
        '
        Me.txt_6月控除7.Height = 0.1338583!
        Me.txt_6月控除7.Left = 4.169293!
        Me.txt_6月控除7.Name = "txt_6月控除7"
        Me.txt_6月控除7.Top = 4.188869!
        Me.txt_6月控除7.Width = 0.5905512!
        '
        'txt_6月控除8
        '
        Me.txt_6月控除8.Height = 0.1338583!
        Me.txt_6月控除8.Left = 4.169293!
        Me.txt_6月控除8.Name = "txt_6月控除8"
        Me.txt_6月控除8.Top = 4.322728!
        Me.txt_6月控除8.Width = 0.5905512!
        '
        'txt_6月控除17
        '
        Me.txt_6月控除17.Height = 0.1338583!
        Me.txt_6月控除17.Left = 4.169293!
        Me.txt_6月控除17.Name = "txt_6月控除17"
        Me.txt_6月控除17.Top = 5.527452!
        Me.txt_6月控除17.Width = 0.5905512!
        '
        'txt_6月控除6
        '
        Me.txt_6月控除6.Height = 0.1338583!
        Me.txt_6月控除6.Left = 4.169293!
        Me.txt_6月控除6.Name = "txt_6月控除6"
        Me.txt_6月控除6.Top = 4.055011!
        Me.txt_6月控除6.Width = 0.5905512!
        '
        'txt_6月控除9
        '
        Me.txt_6月控除9.Height = 0.1338583!
        Me.txt_6月控除9.Left = 4.169293!
        Me.txt_6月控除9.Name = "txt_6月控除9"
        Me.txt_6月控除9.Top = 4.456586!
        Me.txt_6月控除9.Width = 0.5905512!
        '
        'txt_6月控除10
        '
        Me.txt_6月控除10.Height = 0.1338583!
        Me.txt_6月控除10.Left = 4.169293!
        Me.txt_6月控除10.Name = "txt_6月控除10"
        Me.txt_6月控除10.Top = 4.590444!
        Me.txt_6月控除10.Width = 0.5905512!
        '
        'txt_6月控除11
        '
        Me.txt_6月控除11.Height = 0.1338583!
        Me.txt_6月控除11.Left = 4.169293!
        Me.txt_6月控除11.Name = "txt_6月控除11"
        Me.txt_6月控除11.Top = 4.724302!
        Me.txt_6月控除11.Width = 0.5905512!
        '
        'txt_6月控除16
        '
        Me.txt_6月控除16.Height = 0.1338583!
        Me.txt_6月控除16.Left = 4.169293!
        Me.txt_6月控除16.Name = "txt_6月控除16"
        Me.txt_6月控除16.Top = 5.393593!
        Me.txt_6月控除16.Width = 0.5905512!
        '
        'txt_6月控除19
        '
        Me.txt_6月控除19.Height = 0.1338583!
        Me.txt_6月控除19.Left = 4.169293!
        Me.txt_6月控除19.Name = "txt_6月控除19"
        Me.txt_6月控除19.Top = 5.795168!
        Me.txt_6月控除19.Width = 0.5905512!
        '
        'txt_6月控除20
        '
        Me.txt_6月控除20.Height = 0.1338583!
        Me.txt_6月控除20.Left = 4.169293!
        Me.txt_6月控除20.Name = "txt_6月控除20"
        Me.txt_6月控除20.Top = 5.929026!
        Me.txt_6月控除20.Width = 0.5905512!
        '
        'txt_6月控除合計
        '
        Me.txt_6月控除合計.Height = 0.1338583!
        Me.txt_6月控除合計.Left = 4.169293!
        Me.txt_6月控除合計.Name = "txt_6月控除合計"
        Me.txt_6月控除合計.Top = 6.062884!
        Me.txt_6月控除合計.Width = 0.5905512!
        '
        'txt_6月差引合計
        '
        Me.txt_6月差引合計.Height = 0.1338583!
        Me.txt_6月差引合計.Left = 4.169293!
        Me.txt_6月差引合計.Name = "txt_6月差引合計"
        Me.txt_6月差引合計.Top = 6.464459!
        Me.txt_6月差引合計.Width = 0.5905512!
        '
        'txt_6月支給1
        '
        Me.txt_6月支給1.Height = 0.1338583!
        Me.txt_6月支給1.Left = 4.169293!
        Me.txt_6月支給1.Name = "txt_6月支給1"
        Me.txt_6月支給1.Top = 0.4408386!
        Me.txt_6月支給1.Width = 0.5905512!
        '
        'txt_6月支給9
        '
        Me.txt_6月支給9.Height = 0.1338583!
        Me.txt_6月支給9.Left = 4.169293!
        Me.txt_6月支給9.Name = "txt_6月支給9"
        Me.txt_6月支給9.Top = 1.511705!
        Me.txt_6月支給9.Width = 0.5905512!
        '
        'txt_6月支給8
        '
        Me.txt_6月支給8.Height = 0.1338583!
        Me.txt_6月支給8.Left = 4.169293!
        Me.txt_6月支給8.Name = "txt_6月支給8"
        Me.txt_6月支給8.Top = 1.377847!
        Me.txt_6月支給8.Width = 0.5905512!
        '
        'txt_6月支給7
        '
        Me.txt_6月支給7.Height = 0.1338583!
        Me.txt_6月支給7.Left = 4.169293!
        Me.txt_6月支給7.Name = "txt_6月支給7"
        Me.txt_6月支給7.Top = 1.243989!
        Me.txt_6月支給7.Width = 0.5905512!
        '
        'txt_6月支給6
        '
        Me.txt_6月支給6.Height = 0.1338583!
        Me.txt_6月支給6.Left = 4.169293!
        Me.txt_6月支給6.Name = "txt_6月支給6"
        Me.txt_6月支給6.Top = 1.11013!
        Me.txt_6月支給6.Width = 0.5905512!
    End Sub

End Class
