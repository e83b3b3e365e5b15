Imports System
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document

''' <summary>
''' 年末調整印刷帳票
''' </summary>
Partial Public Class rptSLY0600_年末調整印刷2018
    Inherits GrapeCity.ActiveReports.SectionReport

    ' コントロールのクライアント部分を宣言
    ''' <summary>
    ''' Declaration order has no effect on the page. Where each control prints and how large it is
    ''' comes from the report layout, so these fields can be reordered or regrouped without moving
    ''' anything.
    ''' </summary>
    Private lbl_r217 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' txt_l_摘要 and txt_r_摘要 begin the l_/r_ pairs that run through this class. Each is a separate
    ''' control, so setting one side never changes the other; code that fills both must assign each
    ''' field. No field here has an initializer, so each holds Nothing until assigned, and reading a
    ''' member before then throws NullReferenceException.
    ''' </summary>
    Private txt_l_摘要 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_r_摘要 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' 住宅借入 and 国民年金 are declared for both sides. txt_r_居住開始年月日, declared just below them, has no
    ''' l_ counterpart here. Code that walks matching l_ and r_ names will find no partner for it.
    ''' </summary>
    Private txt_l_住宅借入 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_l_国民年金 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_r_居住開始年月日 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' These are Private fields, so any part of the Partial Class rptSLY0600_年末調整印刷2018 can use
    ''' them but code outside the class cannot. Work done from another class has to go through
    ''' members that this class exposes.
    ''' </summary>
    Private txt_r_国民年金 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_r_住宅借入 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' txt_r_受給者番号 pairs with txt_l_受給者番号, which is declared much further down. Search for both
    ''' names, because they are not next to each other.
    ''' </summary>
    Private txt_r_受給者番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl_171 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' txt_r_102 and txt_r_101 have only a number after r_, and no l_ fields share those numbers.
    ''' Search for each exact name before changing it, because the name says nothing about what it
    ''' holds.
    ''' </summary>
    Private txt_r_102 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_r_101 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl_134 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' lbl_備考給与1 is the only 備考給与 label declared, and there is none numbered 2 or above. Of the 控除
    ''' labels, only numbers 1, 2, 6, 7, 8, 12 and 13 exist. Code that builds these names from a
    ''' counter must skip the numbers that are missing.
    ''' </summary>
    Private lbl_備考給与1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_控除1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label90 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label88 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label89 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label87 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r162 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_166 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_164 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' 給与支払い報告書, 個人別明細書 and 源泉徴収票 are three separate Label fields, and the third one is declared
    ''' further down. Nothing in this class links them, so code that changes what one of them shows
    ''' must set each field it needs.
    ''' </summary>
    Private lbl_給与支払い報告書 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r183 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_個人別明細書 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r034 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Only 支給 labels 2, 3, 6, 11, 12, 13, 14, 18 and 19 are declared, and they are spread across
    ''' the class. A range such as 支給1 to 支給19 does not exist in full.
    ''' </summary>
    Private lbl_支給6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_個人年金保険料円 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_支給3 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' lbl_r_19, lbl_r_20 and lbl_r_18 have an underscore after r. lbl_r20 and lbl_r020 are two
    ''' more fields declared later without it. An edit to the wrong one of these near-identical
    ''' names changes a different control.
    ''' </summary>
    Private lbl_r_19 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r_20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r_18 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Each side declares six premium boxes: 旧長期損害保険料, 新個人年金保険料, 旧個人年金保険料, 新生命保険料金額, 旧生命保険料金額 and
    ''' 介護医療保険料. Only the first two on each side are declared here; the rest come near the end. A
    ''' change to this group should be checked against all twelve fields.
    ''' </summary>
    Private txt_r_旧長期損害保険料 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_r_新個人年金保険料 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_r_配偶者所得 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_l_旧長期損害保険料 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_l_新個人年金保険料 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' This field and txt_r_配偶者所得 below are a pair even though this one has no l_ in its name.
    ''' Search for both names when changing either.
    ''' </summary>
    Private txt_配偶者所得 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Each side declares four amount boxes: 源泉徴収税額, 所得控除合計額, 給与所得控除後の金額 and 支払金額. The r_ fields
    ''' come first and the l_ fields follow in the same order, so each right-side field is four
    ''' declarations before its left partner.
    ''' </summary>
    Private txt_r_源泉徴収税額 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_r_所得控除合計額 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_r_給与所得控除後の金額 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_r_支払金額 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_l_源泉徴収税額 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_l_所得控除合計額 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_l_給与所得控除後の金額 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_l_支払金額 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Label11, Label16, TextBox5 and TextBox1 have numbered names that say nothing about their
    ''' content. Find each one's use by searching before you assign to it or remove it.
    ''' </summary>
    Private Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_源泉徴収票 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private txt_l_受給者番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label30 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label25 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r035 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r036 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r039 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' txt_r_氏名 and txt_r_役職名 have no l_ partner here. Neither do txt_r_フリガナ and txt_r_住所, declared
    ''' further down. Name, reading, title and address therefore exist as fields for the right side
    ''' only.
    ''' </summary>
    Private txt_r_氏名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_r_役職名 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Label83 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' The TextBox numbers declared are 1, 2, 3, 5, 9, 12, 13, 17, 19, 24, 65, 66, 67, 79, 83 and
    ''' 91. The gaps mean these numbers cannot be used to infer how many boxes there are or in what
    ''' order they appear.
    ''' </summary>
    Private TextBox91 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private TextBox83 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private TextBox79 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Birth year, month and day are three separate boxes on each side. The right-side set
    ''' (txt_r_生年, txt_r_生月, txt_r_生日) is declared far below, just after the right-side era boxes. A
    ''' date must be split into its parts before it is assigned to them.
    ''' </summary>
    Private txt_l_生日 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_l_生月 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_l_生年 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Each side declares one box per era (明治, 大正, 昭和, 平成) next to the year, month and day boxes of
    ''' the birth date. Only these four era boxes exist on each side.
    ''' </summary>
    Private txt_l_平成 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_l_昭和 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_l_大正 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_l_明治 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' The 扶養家族数 boxes differ by side. The left side has 老人, 老人_同居, 特定, その他 and 年少; the right side
    ''' has only 特定, その他 and 老人_同居. This means txt_l_扶養家族数老人 and txt_l_扶養家族数年少 have no r_ partner,
    ''' and code that copies left to right must not expect one.
    ''' </summary>
    Private txt_l_扶養家族数老人 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_r_障害者数特別 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_r_扶養家族数特定 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_r_扶養家族数その他 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Both sides declare 障害者数特別, 障害者数特別_同居 and 障害者数その他, so these three pair fully even though they
    ''' are scattered through the class. 特別 and 特別_同居 are different controls, and setting one leaves
    ''' the other as it was.
    ''' </summary>
    Private txt_l_障害者数特別 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_r_障害者数その他 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl_r062 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r061 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r063 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' txt_社員No has no side prefix and no partner field. Code written for the l_/r_ pairs will not
    ''' reach it.
    ''' </summary>
    Private txt_社員No As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl_支給11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_支給12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_支給13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_支給14 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' txt_r整理番号, txt_r種別 and txt_r予備01 have no underscore after r, so a search for txt_r_ skips
    ''' them. Search for txt_r alone to find every right-side TextBox.
    ''' </summary>
    Private txt_r整理番号 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl_支給18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_支給19 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private txt_r種別 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl_控除12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_控除13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private txt_r予備01 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl_控除2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_控除6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_控除7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_控除8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r004 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' txt_l_住宅借入金等特別控除額 is a separate field from txt_l_住宅借入, declared near the top. Each has an r_
    ''' partner, so a search for 住宅借入 returns four fields, and they must not be confused.
    ''' </summary>
    Private txt_l_住宅借入金等特別控除額 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private TextBox19 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl_支給2 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' 乙欄, 地震保険料控除額, 生命保険料控除額 and 社会保険料等金額 are declared here for the left side. The right-side
    ''' versions appear together further down, in the same order.
    ''' </summary>
    Private txt_l_乙欄 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_l_地震保険料控除額 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl_r001 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r002 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private txt_l_生命保険料控除額 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl_r003 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private txt_l_社会保険料等金額 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' txt_未成年者 is paired with txt_r_未成年者, and txt_配偶者特別控除額 with txt_r_配偶者特別控除額. The left-side
    ''' names here carry no l_.
    ''' </summary>
    Private txt_未成年者 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_配偶者特別控除額 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private txt_l_扶養家族数老人_同居 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Label26 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label27 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label28 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label29 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Most lbl_r labels use a three-digit, zero-padded number, but lbl_r4, lbl_r20, lbl_r22,
    ''' lbl_r23, lbl_r33, lbl_r35 and lbl_r46 do not. lbl_r4 and lbl_r004, lbl_r20 and lbl_r020,
    ''' lbl_r33 and lbl_r033, and lbl_r35 and lbl_r035 are each two separate fields.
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
    Private Label53 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label54 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label55 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label56 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label57 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' This field has a txt_ prefix but is declared as a Label, not a TextBox. Code that sets it
    ''' must use Label members, and a loop that casts every txt_ field to TextBox will fail on it.
    ''' </summary>
    Private txt_控除対象配偶者縦有 As GrapeCity.ActiveReports.SectionReportModel.Label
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
    ''' The left-side boxes for 本人障害者特別, 本人障害者その他, 寡婦一般, 寡婦特別, 寡夫 and 勤労学生 match the right-side set
    ''' declared later, in the same order. Only the right side goes on with 死亡退職, 災害者 and 外国人.
    ''' </summary>
    Private txt_l_本人障害者特別 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_l_本人障害者その他 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_l_寡婦一般 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_l_寡婦特別 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_l_寡夫 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_l_勤労学生 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private TextBox65 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private TextBox66 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private TextBox67 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Mid-year join and leave share one year, month and day set per side, so only one date prints.
    ''' The 就職 and 退職 boxes sit beside that single date.
    ''' </summary>
    Private txt_l_中途就退職_就職 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' The left-side 中途就退職 boxes (就職, 年, 退職, 月, 日) are declared in the same order as the right-side
    ''' set further down. The two sides must be filled separately.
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
    ''' txt_r_明治 is declared here, apart from txt_r_大正, txt_r_昭和 and txt_r_平成, which come much
    ''' later. Search for all four when changing the right-side era boxes.
    ''' </summary>
    Private txt_r_明治 As GrapeCity.ActiveReports.SectionReportModel.TextBox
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
    ''' txt_r_死亡退職, txt_r_災害者 and txt_r_外国人 have no l_ partners among these fields. Code that treats
    ''' every r_ box as half of a pair needs to handle these three on their own.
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
    Private txt_r_フリガナ As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl_r031 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r113 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r120 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' lbl_r201 to lbl_r217 are all declared except lbl_r207 and lbl_r216. lbl_r212 to lbl_r215
    ''' come near the end in the order 215, 212, 213, 214, and lbl_r217 is at the top of the class.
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
    ''' 有 and 老人 for the spouse are TextBoxes, while the 縦有 field declared above is a Label. Keep
    ''' this in mind when filling them together.
    ''' </summary>
    Private txt_控除対象配偶者有 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_控除対象配偶者老人 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl_r4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r096 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private txt_l_障害者数特別_同居 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private txt_l_障害者数その他 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' lbl_r20 is one of three declared fields with nearly the same name, along with lbl_r_20 and
    ''' lbl_r020. Check the exact spelling before you use it.
    ''' </summary>
    Private lbl_r20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label21 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private txt_r_扶養家族数老人_同居 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl_r22 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r23 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private txt_l_扶養家族数その他 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Label32 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r33 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private txt_l_扶養家族数特定 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Label34 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r35 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label23 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r033 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' lbl_r350 is a separate field from lbl_r35 and lbl_r035, even though the three names share
    ''' their first digits.
    ''' </summary>
    Private lbl_r350 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r46 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Label24 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' txt_l_扶養家族数年少 is left-side only. No txt_r_扶養家族数年少 is declared, so a value set here appears
    ''' on one side only.
    ''' </summary>
    Private txt_l_扶養家族数年少 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Label33 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label35 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label46 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label47 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' lbl_法人番号2 is the only 法人番号 label declared. No field named lbl_法人番号1 exists in this class.
    ''' </summary>
    Private lbl_法人番号2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r215 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r212 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r213 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl_r214 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private txt_l_旧個人年金保険料 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Label49 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' txt_l_新生命保険料金額 and txt_l_旧生命保険料金額 are separate from txt_l_生命保険料控除額 declared earlier. The
    ''' premium amounts and the deduction are different controls and must be set separately.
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
    ''' txt_l_介護医療保険料 pairs with txt_r_介護医療保険料, declared a few fields below. Together they complete
    ''' the six premium boxes on each side.
    ''' </summary>
    Private txt_l_介護医療保険料 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Label92 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private TextBox24 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_r_介護医療保険料 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Label93 is the last control field declared. Label90 and Label92 exist, but Label91 does not,
    ''' so the Label numbers also have gaps.
    ''' </summary>
    Private Label93 As GrapeCity.ActiveReports.SectionReportModel.Label
#Region "メンバー変数"

    '■■■ローカル変数

    '■■■共通クラス

#End Region

End Class
