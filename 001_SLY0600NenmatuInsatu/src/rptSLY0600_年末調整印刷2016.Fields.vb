Option Strict Off

Imports System.Drawing.Printing
Partial Public Class rptSLY0600_年末調整印刷2016
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Private fields without WithEvents can only be used inside this class and cannot appear in a
    ''' Handles clause. To react to their events, use AddHandler, or declare them Friend WithEvents
    ''' like the controls further down.
    ''' </summary>
    Private lbl_r217 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' The l and r prefixes split the fields into two parallel sets with matching names, e.g.
    ''' txt_l_電話 and txt_r_電話. Each is its own control, so setting one leaves its twin unchanged,
    ''' and both sides have to be set for the two to agree.
    ''' </summary>
    Private txt_l_電話 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' txt_l_摘要 and its twin txt_r_摘要 are declared next to each other, but most l/r pairs in this
    ''' list sit far apart. Declaration order is no guide to which fields belong together, so match
    ''' twins by their full names.
    ''' </summary>
    Private txt_l_摘要 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_r_摘要 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' txt_l_住宅借入 is a separate control from txt_l_住宅借入金等特別控除額. The shorter name is a prefix of the
    ''' longer, so a search or rename on it also matches the other field. Check whole names when
    ''' editing either.
    ''' </summary>
    Private txt_l_住宅借入 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_l_国民年金 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' txt_r_居住開始年月日 holds its whole value in one TextBox. The 生年/生月/生日 fields and the 中途就退職 fields
    ''' instead spread year, month and day over separate boxes. Whatever string is assigned here is
    ''' shown as a single piece.
    ''' </summary>
    Private txt_r_居住開始年月日 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' txt_r_国民年金 is the r twin of txt_l_国民年金, declared two lines up.
    ''' </summary>
    Private txt_r_国民年金 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_r_住宅借入 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Its l twin, txt_l_受給者番号, is declared much further down, among Label fields.
    ''' </summary>
    Private txt_r_受給者番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' lbl_171 has a number but no r, as do lbl_134, lbl_164, lbl_166 and lbl_123. A search for
    ''' lbl_r will not list these next to the numbered lbl_r labels.
    ''' </summary>
    Private lbl_171 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' The LabelN and TextBoxN fields carry bare counters that are neither continuous nor in
    ''' declaration order, for example Label90, Label88, Label89 and Label87 a few lines down. The
    ''' counter links a field to no other field.
    ''' </summary>
    Private Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' txt_r_電話 is the r twin of txt_l_電話, declared near the top of the class.
    ''' </summary>
    Private txt_r_電話 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' txt_r_氏名又は名称 and txt_r_氏名, declared later, are different TextBox fields. The shorter name is
    ''' a prefix of the longer, so use a whole-word match when searching.
    ''' </summary>
    Private txt_r_氏名又は名称 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' txt_r_住所又は所在地 is likewise distinct from txt_r_住所, declared later. Its l twin, txt_l_住所又は所在地,
    ''' is near the end of the list.
    ''' </summary>
    Private txt_r_住所又は所在地 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' txt_r_102 and txt_r_101 are TextBox fields, while lbl_r102 and lbl_r101 are Label fields.
    ''' The same number under a different prefix names a different control of a different type.
    ''' </summary>
    Private txt_r_102 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_r_101 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl_134 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' lbl_備考給与1 is Private, while its partner lbl_備考給与2 is declared later as Friend WithEvents.
    ''' Only the second can be reached from outside this class or used in a Handles clause.
    ''' </summary>
    Private lbl_備考給与1 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' The lbl_控除 labels in this list are numbered 1, 2, 6, 7, 8, 12 and 13. A number outside that
    ''' run has no field here to set.
    ''' </summary>
    Private lbl_控除1 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Label90, Label88, Label89 and Label87 are declared out of numeric order. Field declaration
    ''' order by itself decides nothing about where a control is drawn.
    ''' </summary>
    Private Label90 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label88 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label89 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label87 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r162 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_166 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_164 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' lbl_給与支払い報告書, lbl_個人別明細書 and lbl_源泉徴収票 are Label fields, not TextBoxes. Like the other
    ''' control fields, each is Nothing until the report's setup code creates it.
    ''' </summary>
    Private lbl_給与支払い報告書 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r183 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_個人別明細書 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r034 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' The lbl_支給 labels here are numbered 2, 3, 6, 11, 12, 13, 14, 18 and 19. They are scattered
    ''' through the declarations rather than kept in one block.
    ''' </summary>
    Private lbl_支給6 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' lbl_個人年金保険料円 is a Label, not one of the TextBox amount fields such as txt_l_新個人年金保険料. It
    ''' shares words with their names but is a separate control of another type.
    ''' </summary>
    Private lbl_個人年金保険料円 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_支給3 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' lbl_r_18, lbl_r_19 and lbl_r_20 are distinct controls from lbl_r018, lbl_r019, lbl_r020 and
    ''' lbl_r20. The names differ only by an underscore or a leading zero, so check the exact name
    ''' before touching one.
    ''' </summary>
    Private lbl_r_19 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r_20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r_18 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' The 旧 and 新 prefixes here and on the 生命保険料 and 個人年金保険料 fields differ by a single character.
    ''' A slip in that character fills the other amount's box.
    ''' </summary>
    Private txt_r_旧長期損害保険料 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' txt_r_新個人年金保険料 and txt_r_旧個人年金保険料, declared near the end, are two controls per side. That
    ''' makes four fields for this pair of entries.
    ''' </summary>
    Private txt_r_新個人年金保険料 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' txt_r_配偶者所得 pairs with txt_l_配偶者所得, declared three lines down.
    ''' </summary>
    Private txt_r_配偶者所得 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_l_旧長期損害保険料 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_l_新個人年金保険料 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_l_配偶者所得 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' The amount fields 源泉徴収税額, 所得控除合計額, 給与所得控除後の金額 and 支払金額, followed by 種別, are declared in the
    ''' same order on both sides. The r set comes first, then the l set.
    ''' </summary>
    Private txt_r_源泉徴収税額 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_r_所得控除合計額 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_r_給与所得控除後の金額 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_r_支払金額 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' A different control from txt_r種別 further down, whose name lacks the underscore.
    ''' </summary>
    Private txt_r_種別 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_l_源泉徴収税額 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_l_所得控除合計額 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_l_給与所得控除後の金額 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_l_支払金額 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' txt_l_種別 is the only l field for 種別. The r side has both txt_r_種別 and txt_r種別 in this list,
    ''' so decide which r field mirrors this one before copying a value across.
    ''' </summary>
    Private txt_l_種別 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' TextBox5, TextBox1 and the other TextBoxN fields have no l or r in their names. Their names
    ''' do not say which side, if any, they sit on.
    ''' </summary>
    Private TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_源泉徴収票 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private txt_l_受給者番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label30 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label25 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' lbl_r035 is distinct from lbl_r35 and from lbl_r350, both declared later. The leading or
    ''' trailing zero is part of the name, and each is its own Label.
    ''' </summary>
    Private lbl_r035 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r036 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r039 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' txt_r_氏名 and txt_r_役職名 have no txt_l_ field of the same name in this list. Values set here
    ''' are not mirrored on an l field.
    ''' </summary>
    Private txt_r_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_r_役職名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Label83 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private TextBox91 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private TextBox83 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private TextBox79 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private txt_l_氏名又は名称 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' The l birth fields are declared day, month, year (生日, 生月, 生年). The r set declares the same
    ''' three in the order year, month, day.
    ''' </summary>
    Private txt_l_生日 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_l_生月 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_l_生年 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' The birth date is split across four era boxes plus separate 生年, 生月 and 生日 boxes. The r side
    ''' declares the same seven as distinct controls.
    ''' </summary>
    Private txt_l_平成 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' The four era boxes on each side are separate TextBoxes. Nothing in these declarations ties
    ''' them together, so setting one does not alter the other three.
    ''' </summary>
    Private txt_l_昭和 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_l_大正 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_l_明治 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' txt_l_扶養家族数老人 and txt_l_扶養家族数老人_同居 are two controls. The _同居 suffix marks a separate box,
    ''' not another spelling, and the same pattern holds for 障害者数特別 and 障害者数特別_同居.
    ''' </summary>
    Private txt_l_扶養家族数老人 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' txt_r_障害者数特別 has its twin txt_l_障害者数特別 three lines down. Its sibling txt_r_障害者数特別_同居 is
    ''' declared far below.
    ''' </summary>
    Private txt_r_障害者数特別 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_r_扶養家族数特定 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_r_扶養家族数その他 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_l_障害者数特別 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_r_障害者数その他 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl_r062 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r061 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r063 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_調整年度 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' txt_社員No has neither l nor r in its name. It is declared as a single control, not as one
    ''' half of a pair.
    ''' </summary>
    Private txt_社員No As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl_支給11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_支給12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_支給13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_支給14 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' txt_r整理番号 and txt_r予備01 also drop the underscore after the r, unlike most r-side fields, so
    ''' a search for "txt_r_" will not find them.
    ''' </summary>
    Private txt_r整理番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl_支給18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_支給19 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' txt_r種別 has no underscore after the r and is a separate control from txt_r_種別. Setting one
    ''' leaves the other unchanged, so a one-character slip in the name fills the wrong box.
    ''' </summary>
    Private txt_r種別 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl_控除12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_控除13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private txt_r予備01 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl_控除2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_控除6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_控除7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_控除8 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' lbl_r004 differs from lbl_r4, declared later, only by its leading zeros. They are two
    ''' separate Label controls.
    ''' </summary>
    Private lbl_r004 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' txt_l_住宅借入金等特別控除額 pairs with txt_r_住宅借入金等特別控除額 further down. It does not pair with
    ''' txt_r_住宅借入, which pairs with txt_l_住宅借入.
    ''' </summary>
    Private txt_l_住宅借入金等特別控除額 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private TextBox19 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl_支給2 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' txt_l_乙欄 pairs with txt_r_乙欄, declared further down.
    ''' </summary>
    Private txt_l_乙欄 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' The l deduction fields 地震保険料控除額, 生命保険料控除額 and 社会保険料等金額 are interleaved with labels here.
    ''' Their r twins are declared back to back further down in the same order, followed by 未成年者 and
    ''' 配偶者特別控除額 as on this side.
    ''' </summary>
    Private txt_l_地震保険料控除額 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl_r001 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r002 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private txt_l_生命保険料控除額 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl_r003 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private txt_l_社会保険料等金額 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' This field has no l_ prefix, although its twin on the other side is txt_r_未成年者. A search for
    ''' txt_l_ will miss it.
    ''' </summary>
    Private txt_未成年者 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_l_配偶者特別控除額 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private txt_l_扶養家族数老人_同居 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Label26 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label27 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label29 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' lbl_r013 through lbl_r023 form an unbroken run, followed by lbl_r051 to lbl_r055 and then
    ''' lbl_r011 and lbl_r012. These three-digit names are distinct from the two-digit lbl_r20,
    ''' lbl_r22 and lbl_r23 declared later.
    ''' </summary>
    Private lbl_r013 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r014 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r015 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r016 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r017 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r018 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r019 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r020 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r021 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r022 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r023 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r051 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r052 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r053 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r054 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r055 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r011 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r012 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' This block of Label53 to Label75 skips 59, 60, 63 and 65. Label63 and Label65 are declared
    ''' near the end, so a gap in one block does not mean the field is absent.
    ''' </summary>
    Private Label53 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label54 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label55 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label56 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label57 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label58 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label61 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label62 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label64 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label66 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label67 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label68 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label69 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label70 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label71 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label72 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label73 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label74 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label75 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' The six l fields from txt_l_本人障害者特別 to txt_l_勤労学生 are declared in the same order as their r
    ''' twins further down. Comparing the two blocks line by line is a quick way to check the
    ''' pairing.
    ''' </summary>
    Private txt_l_本人障害者特別 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_l_本人障害者その他 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' txt_l_寡婦一般, txt_l_寡婦特別 and txt_l_寡夫 are three boxes. 寡婦 and 寡夫 differ by one character, so
    ''' check the exact name before assigning.
    ''' </summary>
    Private txt_l_寡婦一般 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_l_寡婦特別 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_l_寡夫 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_l_勤労学生 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private TextBox65 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private TextBox66 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private TextBox67 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' There are separate 就職 and 退職 boxes but only one shared 年, 月 and 日 set. The form can
    ''' therefore carry one mid-year date, not both a joining and a leaving date.
    ''' </summary>
    Private txt_l_中途就退職_就職 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' On both sides the 中途就退職 fields are declared in the order 就職, 年, 退職, 月, 日. The two flag boxes
    ''' are interleaved with the date boxes rather than grouped apart from them.
    ''' </summary>
    Private txt_l_中途就退職_年 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_l_中途就退職_退職 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_l_中途就退職_月 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_l_中途就退職_日 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Label78 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label77 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label76 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label79 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label80 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label81 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label82 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label84 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label85 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label86 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' txt_r_明治 is declared apart from txt_r_大正, txt_r_昭和 and txt_r_平成, yet the r side still has
    ''' all four era boxes. The r set lists the eras in the reverse of the l set's order.
    ''' </summary>
    Private txt_r_明治 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' The lbl_r labels from lbl_r147 to lbl_r157 are declared out of numeric order, for example
    ''' 150, then later 149, 148, 147, 151. Search by exact name rather than by position.
    ''' </summary>
    Private lbl_r150 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r111 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r064 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r065 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r073 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r074 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r145 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r146 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r143 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r070 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r071 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r072 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r103 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' txt_r_住宅借入金等特別控除額 is the r twin of txt_l_住宅借入金等特別控除額.
    ''' </summary>
    Private txt_r_住宅借入金等特別控除額 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl_r101 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r102 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_123 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private txt_r_乙欄 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_r_地震保険料控除額 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_r_生命保険料控除額 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_r_社会保険料等金額 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_r_未成年者 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_r_配偶者特別控除額 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl_r060 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r081 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r080 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r082 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r066 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r067 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r068 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r069 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r083 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r087 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r084 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r088 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r091 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r092 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r094 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' txt_r_障害者数特別_同居 has its l twin, txt_l_障害者数特別_同居, declared further down next to
    ''' txt_l_障害者数その他.
    ''' </summary>
    Private txt_r_障害者数特別_同居 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl_r112 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r114 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r116 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r117 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r115 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r118 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r119 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r140 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r141 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r142 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private txt_r_本人障害者特別 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_r_本人障害者その他 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_r_寡婦一般 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_r_寡婦特別 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_r_寡夫 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_r_勤労学生 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Only the r side has named fields for 死亡退職, 災害者 and 外国人; no txt_l_ field with these names
    ''' exists.
    ''' </summary>
    Private txt_r_死亡退職 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_r_災害者 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_r_外国人 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_r_中途就退職_就職 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_r_中途就退職_年 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_r_中途就退職_退職 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_r_中途就退職_月 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_r_中途就退職_日 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl_r149 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r148 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r147 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r151 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r152 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r153 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r154 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r155 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r156 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r157 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private txt_r_大正 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_r_昭和 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_r_平成 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_r_生年 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_r_生月 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_r_生日 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl_r037 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r038 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r032 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' txt_r_フリガナ has no txt_l_フリガナ in this list, so its value appears on the r side only.
    ''' </summary>
    Private txt_r_フリガナ As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl_r031 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r113 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r120 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' lbl_r201 to lbl_r211 skip lbl_r207. lbl_r212 to lbl_r215 come later, and lbl_r217 sits at
    ''' the top of the class, with no lbl_r216 anywhere in the list.
    ''' </summary>
    Private lbl_r201 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r202 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r203 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r204 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r205 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r206 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r208 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r209 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r210 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r211 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label36 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label37 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label38 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label39 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label40 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label41 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label42 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label43 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label44 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label45 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_r_住所 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private TextBox9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' txt_l_控除対象配偶者有 and txt_l_控除対象配偶者老人 are separate boxes. Putting text in one neither clears
    ''' nor fills the other.
    ''' </summary>
    Private txt_l_控除対象配偶者有 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_l_控除対象配偶者老人 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl_r4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r096 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' txt_l_障害者数特別_同居 is the l twin of txt_r_障害者数特別_同居, declared earlier.
    ''' </summary>
    Private txt_l_障害者数特別_同居 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private txt_l_障害者数その他 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label21 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' txt_r_扶養家族数老人_同居 and txt_r_扶養家族数老人 are declared two lines apart with a label between them.
    ''' Each is its own control with its own l twin.
    ''' </summary>
    Private txt_r_扶養家族数老人_同居 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl_r22 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private txt_r_扶養家族数老人 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl_r23 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private txt_l_扶養家族数その他 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Label32 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' lbl_r33 is not lbl_r033, declared a little further down. lbl_r35, two lines below, is
    ''' neither lbl_r035 nor lbl_r350.
    ''' </summary>
    Private lbl_r33 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private txt_l_扶養家族数特定 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Label34 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r35 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' txt_r_控除対象配偶者老人 and txt_r_控除対象配偶者有 pair with the l fields of the same suffix declared above.
    ''' txt_r_控除対象配偶者無 follows them on its own.
    ''' </summary>
    Private txt_r_控除対象配偶者老人 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_r_控除対象配偶者有 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' 控除対象配偶者無 has a named field only on the r side. The l side has only 有 and 老人.
    ''' </summary>
    Private txt_r_控除対象配偶者無 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label23 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r033 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r350 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r46 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Label24 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private txt_l_住所又は所在地 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' 扶養家族数年少 exists only on the l side; there is no txt_r_扶養家族数年少.
    ''' </summary>
    Private txt_l_扶養家族数年少 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Label33 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label35 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label46 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label47 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' lbl_法人番号2 is Private, while lbl_法人番号1 further down is Friend WithEvents. The two have
    ''' different access despite the paired names.
    ''' </summary>
    Private lbl_法人番号2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r215 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r212 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r213 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r214 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' txt_l_旧個人年金保険料 pairs with txt_r_旧個人年金保険料. Together with the 新 fields, each side has separate
    ''' 旧 and 新 boxes for 個人年金保険料 and for 生命保険料.
    ''' </summary>
    Private txt_l_旧個人年金保険料 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Label49 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' txt_l_新生命保険料金額 and txt_l_旧生命保険料金額 end in 金額, while the 個人年金保険料 and 介護医療保険料 fields do not.
    ''' The suffixes are not uniform across these insurance entries.
    ''' </summary>
    Private txt_l_新生命保険料金額 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Label50 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label51 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private txt_l_旧生命保険料金額 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private TextBox12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private TextBox13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_r_新生命保険料金額 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_r_旧生命保険料金額 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Label52 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label63 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private TextBox17 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_r_旧個人年金保険料 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Label65 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' txt_l_介護医療保険料 has no 旧 or 新 form. Its twin, txt_r_介護医療保険料, is three lines down.
    ''' </summary>
    Private txt_l_介護医療保険料 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Label92 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private TextBox24 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_r_介護医療保険料 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Private despite sitting after the Friend WithEvents block; its access comes from its own
    ''' modifier, not from where it is declared.
    ''' </summary>
    Private Label93 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' Dim at class level gives m_Local Private access. As an instance field, each report object
    ''' holds its own m_Local, so two reports never share it through this declaration.
    ''' </summary>
    Dim m_Local As STRUCT_LOCAL        ' レポートローカル変数

    ''' <summary>
    ''' A Boolean field starts as False until something assigns it.
    ''' </summary>
    Dim m_NoPrintData As Boolean

    ''' <summary>
    ''' Friend, so code elsewhere in the assembly can assign it; the three helpers below are private
    ''' to this class. All four start as Nothing, so using a member of one before it is assigned
    ''' throws a NullReferenceException.
    ''' </summary>
    Friend m_clsICF As cls_PelnotraCommonFunction
    ''' <summary>
    ''' Dim at class level makes this Private, the same as the explicit Private on the next two
    ''' lines.
    ''' </summary>
    Dim m_clsITEM As cls_アイテム
    ''' <summary>
    ''' m_clsCMP and m_clsSLY are typed as cls_SLY会社 and cls_SLY. The similar type names are still
    ''' two separate declared types, and each field can hold only an object of its own declared type
    ''' or a type derived from it.
    ''' </summary>
    Private m_clsCMP As cls_SLY会社
    Private m_clsSLY As cls_SLY

End Class
