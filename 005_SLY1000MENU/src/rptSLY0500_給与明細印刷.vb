' Defines a printable report by deriving from GrapeCity ActiveReports' SectionReport, so the
' report engine drives layout and printing while this class holds references to its Detail section
' and to a large set of Label and TextBox controls. The controls fall into groups by name: the
' lbl_支給, lbl_控除 and lbl_合計 labels with numeric suffixes, the named txt_ boxes, and generically
' numbered Label and TextBox fields. Five of them are declared WithEvents so that event handlers
' can be bound to them with Handles. Beside the controls sit a working structure, a Boolean flag
' and two helper objects created by field initializers. Control fields hold Nothing until
' assigned, and the constructor's only step is InitializeComponent.
Partial Public Class rptSLY0500_給与明細印刷
    Inherits GrapeCity.ActiveReports.SectionReport

#Region " ActiveReports Designer 管理コード "
    ''' <summary>
    ''' WithEvents plus the explicit Nothing means any handler bound to this section through Handles
    ''' stays detached until a section object is assigned, and each later assignment moves those
    ''' handlers to the new object.
    ''' </summary>
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail = Nothing
    ''' <summary>
    ''' The Label and TextBox fields below have no initializer, so each starts as Nothing.
    ''' Declaration order has no effect on where a control prints; only the names tell controls of
    ''' one group apart.
    ''' </summary>
    Private lbl_支給6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private txt_支払日付 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl_Title As GrapeCity.ActiveReports.SectionReportModel.Label
    Private txt_社員No As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private txt_所属部署 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private TextBox26 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' The lbl_支給 labels cover suffixes 1 through 20 with no gap but are declared out of order: 6
    ''' comes first, 20 sits between 14 and 15, and 1 through 10 appear further down, mostly
    ''' descending. Look them up by name rather than by position.
    ''' </summary>
    Private lbl_支給11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private TextBox27 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl_支給12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private TextBox28 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl_支給13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private TextBox29 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl_支給14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private TextBox30 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl_支給20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private TextBox31 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl_支給15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private TextBox32 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl_支給16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private TextBox33 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl_支給17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private TextBox34 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl_支給18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private TextBox35 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl_支給19 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private TextBox36 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private TextBox37 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private TextBox38 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private TextBox39 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private TextBox40 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private TextBox41 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private TextBox42 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private TextBox43 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private TextBox44 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private TextBox45 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private TextBox46 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' The lbl_控除 labels also cover 1 through 20, declared as 11 to 14, then 20, then 15 to 19, and
    ''' later 1 to 4, then 10, then 5 to 9. A change to one suffix must target the exact name.
    ''' </summary>
    Private lbl_控除11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private TextBox47 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl_控除12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private TextBox48 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl_控除13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private TextBox49 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl_控除14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private TextBox50 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl_控除20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private TextBox51 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl_控除15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private TextBox52 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl_控除16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private TextBox53 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl_控除17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private TextBox54 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl_控除18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private TextBox55 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl_控除19 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_控除1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_控除2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_控除3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_控除4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_控除10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_控除5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_控除6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_控除7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_控除8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_控除9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private TextBox56 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' The lbl_合計 labels cover suffixes 1 through 8, declared in the order 1, 2, 8, 5, 7, then 3
    ''' and 4 further down, with 6 last in the list.
    ''' </summary>
    Private lbl_合計1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private TextBox57 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl_合計2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_合計8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_合計5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_合計7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private TextBox16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl_支給9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private TextBox25 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl_支給8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private TextBox24 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl_支給7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private TextBox23 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private TextBox22 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl_支給5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private TextBox21 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl_支給10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private TextBox20 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl_支給4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private TextBox19 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl_支給3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private TextBox18 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl_支給2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private TextBox17 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl_支給1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private txt_休日出勤時間 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_時間外時間 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private txt_遅早時間 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private txt_出勤時間 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private txt_有休残 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private txt_欠勤 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private txt_有休 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private txt_特休 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private txt_休出 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label24 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label25 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' This field is named TextBox, and the field at 142 is named Label, the same as their type
    ''' names. The declarations stay unambiguous because every type here is fully qualified. Inside
    ''' this class an unqualified TextBox or Label resolves to these fields first, so shortening the
    ''' type names through an Imports would clash with them.
    ''' </summary>
    Private TextBox As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Label26 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label27 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label29 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label30 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label31 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label32 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label33 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label34 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private txt_年月 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl_会社名 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_会社住所 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private txt_出勤 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private txt_深夜出勤時間 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Label As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_年調還付金 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private txt_年調還付金 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl_年調徴収金 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private txt_年調徴収金 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private TextBox59 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl_合計3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private TextBox60 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl_合計4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private TextBox62 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Together with Detail, these four are the only control fields declared WithEvents. VB
    ''' requires WithEvents for a Handles clause, so removing it from any of them turns a handler
    ''' bound to that control into a compile error.
    ''' </summary>
    Private WithEvents txt_定額現在残額 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txt_定額減税 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lbl_定額現在残額 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lbl_定額減税 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_合計6 As GrapeCity.ActiveReports.SectionReportModel.Label
#End Region

#Region "メンバー"
    ''' <summary>
    ''' Declared without New, so each new report instance starts with the default value of
    ''' STRUCT_LOCA in its own field.
    ''' </summary>
    Private m_Local As STRUCT_LOCA                  ' ローカル作業領域
    ''' <summary>
    ''' The initializer only restates the Boolean default. Field initializers run once per
    ''' construction, so a report object reused for a second run keeps whatever value the first run
    ''' left unless code resets it.
    ''' </summary>
    Private m_NoPrintData As Boolean = False        ' データは１件も無かったマーク
    ''' <summary>
    ''' Friend opens this helper to any code in the same assembly, not just this class. Its New
    ''' initializer runs during construction, after the base SectionReport constructor and before
    ''' the constructor body, so the object exists before InitializeComponent is called.
    ''' </summary>
    Friend m_clsICF As New cls_PelnotraCommonFunction
    ''' <summary>
    ''' Dim at class level declares a Private field, the same access as the Private members above.
    ''' Like m_clsICF, it is created by its initializer before the constructor body runs.
    ''' </summary>
    Dim m_clsITEM As New cls_アイテム
#End Region

    ''' <summary>
    ''' The initializers for Detail, m_NoPrintData, m_clsICF and m_clsITEM run first, right after
    ''' the implicit call to the base SectionReport constructor. They already hold their values when
    ''' InitializeComponent is called, and a new instance is fully built only once that call
    ''' returns.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
