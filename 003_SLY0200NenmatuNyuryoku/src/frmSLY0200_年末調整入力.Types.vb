' Declares the private enums and the state structure for the year-end adjustment form. EN_従業員Col
' and EN_SPD_COL give column indexes for the employee list and the amount grid, and EN_SPD_ROW
' gives one grid row index per line, numbered 0 to 24 in declaration order. STRUCT_LOCAL bundles
' the company code, connection string, adjustment year, payment period and flags, and its init
' sets up a taxable flag for each row.
Imports GrapeCity.Win.Input

Partial Public Class frmSLY0200_年末調整入力
    Inherits System.Windows.Forms.Form

#Region "enum"
    Private Enum EN_従業員Col As Integer
        e社員No = 0
        e社員名 = 1
    End Enum

    Private Enum EN_SPD_COL As Integer
        区分 = 0
        金額 = 1
        税額 = 2
    End Enum

    ''' <summary>
    ''' Only the first member has an explicit value, and each later one is the previous plus one. So
    ''' the two e13 members are 12 and 13, and e24 ends at 24. Inserting or moving a member shifts
    ''' every row after it.
    ''' </summary>
    Private Enum EN_SPD_ROW As Integer
        e給与手当 = 0                      '' 01.給与手当 (当年1月～12月までの間に支給した給料手当の額の合計額)  
        e賞与手当                       '' 02.賞与 (当年中に支払が確定した賞与の額の合計額）
        e給与賞与小計                   '' 給与賞与小計
        e04_給与所得控除後              '' 04.給与所得控除後の金額(給与所得の金額)（(1)+(2)－1,000,000円）
        e05_所得金額調整控除額          '' 05.所得金額調整控除額（(7)＋(8)がある場合のみ）
        e06_給与所得控除後の金額調整控除後      '' 06.給与所得控除後の金額(調整控除後)(^)((3) -（(7)+(8)))
        e07_社会保険料給与分            '' 07.（内(2)のうち社会保険料等の金額で給与の支払時に控除した金額）(総支給額が1,800,000円以上の者に限る)
        e08_社会保険料申告分            '' 08.（(2)のうち社会保険料等の金額で申告により年末調整において控除を受ける金額)(総支給額が1,800,000円以上の者に限る)
        e09_小規模企業共済売掛金        '' 09.（内(1)のうち小規模企業共済等掛金控除として控除を受ける金額）
        生命保険料控除
        e11_地震保険料控除              '' 11.地震保険料控除 (^)
        e12_配偶者特別控除              '' 12.配偶者(特別)控除 (^)((5)
        e13_特定親族特別控除            '' 13.特定親族特別控除 (^3)((6)
        e13_扶養控除及び障害者控除      '' 13.扶養控除及び障害者控除 (^3)((6)
        e14_基礎控除額                  '' 14.基礎控除
        e15_所得控除額の合計額          '' 15.所得控除額の合計額（(9)から(14)までの計）
        e16_国民年金保険料等            '' 16.雑損控除額
        e差引課税給与所得金額           '' 差引課税給与所得金額
        e18_住宅借入金等特別控除        '' 18.住宅借入金等特別控除(2)
        e19_年調所得税額                '' 19.年調所得税額(3)
        e20_年調減税額                  '' 20.年調減税額
        e21_年調減税額控除後の年調所得税額 '' 21.年調減税額控除後の年調所得税額(4)
        e22_控除外額                    '' 22.控除外額
        e23_年調年税額                  '' 23.年調年税額(6)
        e24_差引超過不足額              '' 24.差引超過不足額（(22)-（(13)+(14)+(15)+(17)+(18)+(19)+(20)）
    End Enum
#End Region

#Region "構造体"
    Private Structure STRUCT_LOCAL
        Dim int会社CD As Integer
        Dim strConnectionString As String
        Dim blnChangeFlg As Boolean                             '' データ変更フラグ（画面表示後、一度でも入力有り＝True）
        Dim blnDataLoad As Boolean                              '' データ読込中フラグ
        Dim int調整年 As Integer
        Dim int支払日付 As Integer
        Dim int支払期間開始 As Integer
        Dim int支払期間終了 As Integer
        Dim strタイトル As String
        Dim bln前職対象 As Boolean     ''　2023/09　追加　
        Dim enm起動 As cls_SLY会社.EN_起動PARAM
        Dim bln課税() As Boolean
        Dim int配偶者控除区分Cd As cls_控除.EN_配偶者控除区分 ''　2023/09　追加　
        ''' <summary>
        ''' A structure's array field is Nothing until it is set, so init must run before bln課税 is
        ''' read. ReDim(24) gives indexes 0 to 24, one for each EN_SPD_ROW value, and every row
        ''' starts as taxable.
        ''' </summary>
        Sub init()
            ReDim bln課税(24)
            For i As Integer = 0 To 24
                bln課税(i) = True
            Next
        End Sub

    End Structure
#End Region

End Class
