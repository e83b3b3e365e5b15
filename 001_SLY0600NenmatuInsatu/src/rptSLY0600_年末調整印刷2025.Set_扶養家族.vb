' Fills the dependents part of the year-end adjustment report for one employee from the M_10_扶養
' rows of that company and employee. The spouse row goes to the spouse boxes or to the summary
' text, depending on the report's spouse-deduction code or, for mid-year leavers, on two income
' thresholds. Other dependents are split by age on January 1 of the following year into four
' under-16 slots and four general slots. Rows past the fourth slot are numbered and appended to
' the summary and remarks boxes instead. m_Local and the report's current Fields must be set
' before the call.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Expressions                ' フィールドオブジェクト
Imports GrapeCity.ActiveReports.SectionReportModel
Imports GrapeCity.ActiveReports.SectionDocumentModel
Imports GrapeCity.ActiveReports.Export.Pdf.Section
Imports GrapeCity.ActiveReports.Extensibility.Rendering  ' レンダリング拡張用
Imports GrapeCity.ActiveReports.Rendering.SectionReportModel

Partial Public Class rptSLY0600_年末調整印刷2025
    Inherits GrapeCity.ActiveReports.SectionReport

#Region "構造体"
    ''' <summary>
    ''' The two values pick which pair of physical pages is printed, since each value covers two
    ''' pages of content.
    ''' </summary>
    Public Enum EN_PAGEMODE
        ' 内容には「開始頁数」「終了頁数」と記載するが実質は２頁分の印字内容。
        ' 総頁数の関係で印刷方法を変更対応したもの。
        e１＿２頁           ' 頁の開始、終了ページ
        e３＿４頁           ' 頁の開始、終了ページ
    End Enum
#End Region
#Region "Private Enumerater"
    ''' <summary>
    ''' Several names are aliases that share a value, so one Case label also matches its alias.
    ''' e配偶者特別控除38 is 3, and e配偶者特別控除85 and e配偶者特別控除85_老人 are 4 and 5. Values 10 and 20 have no Case
    ''' branch in Set_扶養家族, so no spouse output comes from them.
    ''' </summary>
    Private Enum EN_配偶者区分
        e無し
        e配偶者控除_一般
        e配偶者控除_老人
        e配偶者特別控除
        e同一生計配偶者_障害者_一般
        e同一生計配偶者_障害者_老人

        e配偶者特別控除38 = e配偶者特別控除
        e配偶者特別控除85 = e同一生計配偶者_障害者_一般
        e配偶者特別控除85_老人 = e同一生計配偶者_障害者_老人

        e1000万超 = 10
        e1000万超_障害者 = 11

        e900万超 = 20
    End Enum
#End Region
#Region "構造体"
    ''' <summary>
    ''' Per-run settings. Set_扶養家族 reads the company code, the adjustment year and the
    ''' mid-year-leaver flag from here.
    ''' </summary>
    Private Structure STRUCT_LOCAL
        Dim intPageMode As EN_PAGEMODE  ' 2頁/4頁
        Dim strConnectionString As String
        Dim int会社CD As Integer
        Dim int調整年度 As Integer
        Dim intDetailCnt As Integer
        Dim bln中途退職 As Boolean
        Dim prgBar As System.Windows.Forms.ProgressBar

    End Structure
#End Region
#Region "メンバー定数"
#End Region
#Region "メンバー変数"

    ' Pageモードと内部ページ番号の関連。
    ' レポート定義上は１ページずつのレポートではあるが、
    ' アプリケーションで必要なページ数ごとに印刷する。
    ' Pageモードはレポート外フォームでのページ選択を意味する
    ' ４ページモードにおいて現在のページ数の対外上の見栄えを表す。
    ' したがってハードコピーのページでは４ページでもッページ数となる
    ' 弥生では直接印字するロジックだが本開発では帳票定義を使う考え。

#End Region
#Region "コントロール"
#End Region

    ''' <summary>扶養を取得する</summary>
    ''' <param name="int社員No"></param>
    ''' <returns>True:該当あり　False:該当無し</returns>
    ''' <remarks></remarks>
    Private Function Set_扶養家族(ByVal int社員No As Integer) As Boolean

        Dim strSQL As String
        Dim dsMain As DataSet
        Dim i As Integer                ' 印刷行位置
        Dim j As Integer                ' 16歳未満印刷行位置
        Dim str摘要 As String
        Dim str区分コメント As String
        Dim int該当なし人数 As Integer

        ' i and j are 1-based slot numbers that become part of control names, as in txt_扶養氏名1 to
        ' txt_扶養氏名4, and they only advance when a slot is filled.
        i = 1
        j = 1
        str摘要 = Me.txt_l_摘要.Text
        ' This one counter numbers every overflow entry, under-16 and general alike, so the
        ' summary reads (1), (2), (3) in row order.
        int該当なし人数 = 0
        ' Summary text already on the report is kept, and new entries begin on a fresh line after
        ' it.
        If str摘要.Length > 0 Then
            str摘要 = str摘要 & vbCrLf
        End If

        ' Both remarks boxes start with two blank lines, and each overflow entry is appended below
        ' them.
        Me.txt_備考.Text = vbCrLf & vbCrLf
        Me.txt_備考2.Text = vbCrLf & vbCrLf
        '　配偶者・一般・特定親族の取得
        strSQL = "SELECT * FROM M_10_扶養 "
        strSQL = strSQL & " WHERE "
        strSQL = strSQL & " 会社CD=" & m_Local.int会社CD
        strSQL = strSQL & " And 社員No=" & int社員No
        ' Rows with an empty name are never read, so they take no slot and no overflow number.
        strSQL = strSQL & " And 氏名<>''"

        ' The order by 扶養区分 decides which dependents win the four slots and how overflow entries
        ' are numbered.
        strSQL = strSQL & " ORDER BY 扶養区分;" & vbCrLf

        dsMain = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")

        For Each drTmp As DataRow In dsMain.Tables(0).Rows
            If drTmp("扶養区分") = CInt(cls_SLY.EN_扶養区分.e配偶者) Then
                Dim long給与所得控除後の金額 As Long
                Dim int配偶者特別控除 As Integer
                Dim int配偶者所得 As Integer

                ' Appending "" makes a missing field read as 0 through Val instead of failing.
                long給与所得控除後の金額 = Val(Me.Fields("給与所得控除後の金額").Value & "")
                int配偶者特別控除 = Val(Me.Fields("配偶者特別控除").Value & "")
                ' Spouse income comes from the report text box, so that box must already hold its
                ' value when this runs.
                int配偶者所得 = Val(Me.txt_配偶者所得.Value & "")

                ' Regular employees are sorted by the stored spouse-deduction code, while mid-year
                ' leavers are decided from the amounts directly.
                If m_Local.bln中途退職 = False Then
                    Dim ENTmp As EN_配偶者区分 = EN_配偶者区分.e無し
                    ENTmp = Val(Me.Fields("配偶者控除区分CD").Value & "")
                    Select Case ENTmp
                        Case EN_配偶者区分.e配偶者控除_一般, _
                            EN_配偶者区分.e配偶者控除_老人, _
                            EN_配偶者区分.e配偶者特別控除
                            Me.txt_配偶者ふりがな.Text = drTmp("カナ氏名").ToString
                            Me.txt_配偶者氏名.Text = drTmp("氏名").ToString
                            Dim strTmp1 As String
                            ' Only the first 12 characters of the result are placed, one per box
                            ' in txt_配偶者MYN1 to txt_配偶者MYN12, because the loop exits at 13. A
                            ' shorter string leaves the remaining boxes as they were.
                            strTmp1 = m_clsSLY.Move_String(drTmp("STAFF_CMNT").ToString, drTmp("登録日"), False)
                            Dim int文字数 As Integer
                            int文字数 = strTmp1.Length
                            For i1 As Integer = 1 To int文字数
                                If i1 >= 13 Then Exit For
                                CType(Me.Detail.Controls("txt_配偶者MYN" & i1), TextBox).Text = strTmp1.Substring(i1 - 1, 1)
                            Next
                        Case EN_配偶者区分.e同一生計配偶者_障害者_一般, _
                            EN_配偶者区分.e同一生計配偶者_障害者_老人
                            Me.txt_配偶者ふりがな.Text = drTmp("カナ氏名").ToString
                            Me.txt_配偶者氏名.Text = drTmp("氏名").ToString
                            Dim strTmp1 As String
                            strTmp1 = m_clsSLY.Move_String(drTmp("STAFF_CMNT").ToString, drTmp("登録日"), False)
                            Dim int文字数 As Integer
                            int文字数 = strTmp1.Length
                            For i1 As Integer = 1 To int文字数
                                If i1 >= 13 Then Exit For
                                CType(Me.Detail.Controls("txt_配偶者MYN" & i1), TextBox).Text = strTmp1.Substring(i1 - 1, 1)
                            Next
                        ' The spouse is kept out of the spouse boxes. The name is added to the
                        ' summary with (同配) only when spouse income is at most 380000.
                        Case EN_配偶者区分.e1000万超_障害者
                            '配偶者特別控除額38万円
                            '（配偶者の合計所得金額（給与の場合、収入金額150万以下）: 38万円以上123万円以下）
                            '配偶者特別控除額85万円
                            '（配偶者の合計所得金額（給与の場合、収入金額201.6万円以下）: 123万円を超え133万円以下）
                            If int配偶者所得 <= 380000 Then
                                str摘要 = str摘要 & drTmp("氏名").ToString & "(同配)" & Space(1)
                            End If

                        ' With no deduction code, a positive 配偶者特別控除 field still puts the spouse's
                        ' name into the summary.
                        Case EN_配偶者区分.e無し
                            If int配偶者特別控除 > 0 Then
                                str摘要 = str摘要 & drTmp("氏名").ToString & "(同配)" & Space(1)
                            End If
                    End Select
                Else
                    '中途採用者
                    If long給与所得控除後の金額 <= 9000000 Then
                        If int配偶者所得 <= 850000 Then
                            Me.txt_配偶者ふりがな.Text = drTmp("カナ氏名").ToString
                            Me.txt_配偶者氏名.Text = drTmp("氏名").ToString
                            Dim strTmp1 As String
                            strTmp1 = m_clsSLY.Move_String(drTmp("STAFF_CMNT").ToString, drTmp("登録日"), False)
                            Dim int文字数 As Integer
                            int文字数 = strTmp1.Length
                            For i1 As Integer = 1 To int文字数
                                If i1 >= 13 Then Exit For
                                CType(Me.Detail.Controls("txt_配偶者MYN" & i1), TextBox).Text = strTmp1.Substring(i1 - 1, 1)
                            Next
                        End If
                    Else
                        ' 控除なし
                    End If
                End If
                ' The spouse classification is set for every spouse row, whichever branch ran
                ' above. True marks the spouse call, and the reference date is the following
                ' January 1 as yyyyMMdd: for 調整年度 2025 it is "20260101".
                Me.txt_配偶者区分.Text = m_cls控除.Get_扶養区分2025(Val(drTmp("生年月日").ToString), Val(drTmp("所得金額").ToString),
                                                  True, (m_Local.int調整年度 + 1) & "0101", Val(drTmp("同居FLG").ToString))
            Else
                ' A birth date of 0 skips the age test, and the row goes to the general slots
                ' without a classification code.
                If drTmp("生年月日") > 0 Then
                    Dim int扶養区分 As Integer = 0
                    Dim dt調整年月 As Date = (m_Local.int調整年度 + 1) & "/1/1"
                    ' The numeric birth date is formatted as a date string: 20100315 becomes
                    ' "2010/03/15", which against 2026/1/1 gives age 15.
                    int扶養区分 = m_clsICF.Get_年齢(Format(drTmp("生年月日"), "0000/00/00"), cls_PelnotraCommonFunction.EN_年齢.年齢_歳のみ, dt調整年月)
                    If int扶養区分 < 16 Then
                        '16歳未満
                        If j > 4 Then
                            int該当なし人数 = int該当なし人数 + 1
                            str摘要 = str摘要 & "(" & int該当なし人数 & ")" & drTmp("氏名").ToString & "(年少)" & Space(1)
                            If Me.Fields("TYPE_CODE").Value = 3 OrElse _
                                Me.Fields("TYPE_CODE").Value = 4 Then
                                str区分コメント = m_clsSLY.Move_String(drTmp("STAFF_CMNT").ToString, drTmp("登録日"), False)
                                Me.txt_備考2.Text &= "(" & int該当なし人数 & ")" & vbCrLf & str区分コメント & vbCrLf
                            End If
                        Else
                            CType(Me.Detail.Controls("txt_扶養16ふりがな" & j), TextBox).Text = drTmp("カナ氏名").ToString
                            CType(Me.Detail.Controls("txt_扶養16氏名" & j), TextBox).Text = drTmp("氏名").ToString

                            Dim strTmp1 As String
                            strTmp1 = m_clsSLY.Move_String(drTmp("STAFF_CMNT").ToString, drTmp("登録日"), False)
                            Dim int文字数 As Integer
                            int文字数 = strTmp1.Length
                            For i1 As Integer = 1 To int文字数
                                If i1 >= 13 Then Exit For
                                ' Control names combine slot and character position, as in
                                ' txt_16未満MYN2_5.
                                CType(Me.Detail.Controls("txt_16未満MYN" & j & "_" & i1), TextBox).Text = strTmp1.Substring(i1 - 1, 1)
                            Next

                            j = j + 1
                        End If
                    Else
                        ' General overflow is added to the summary. When Check_特定扶養親族特別控除額2025
                        ' returns True, the classification code follows in parentheses, or "00"
                        ' when the code comes back empty.
                        If i > 4 Then
                            int該当なし人数 = int該当なし人数 + 1
                            If m_cls控除.Check_特定扶養親族特別控除額2025(Val(drTmp("所得金額").ToString)) Then
                                Dim str扶養区分 As String
                                str扶養区分 = m_cls控除.Get_扶養区分2025(Val(drTmp("生年月日").ToString), Val(drTmp("所得金額").ToString), _
                                                                 False, (m_Local.int調整年度 + 1) & "0101", Val(drTmp("同居FLG").ToString))
                                If str扶養区分.Length = 0 Then
                                    str扶養区分 = "00"
                                End If
                                str摘要 = str摘要 & "(" & int該当なし人数 & ")" & drTmp("氏名").ToString & Space(1) & "(" & str扶養区分 & ")" & Space(1)
                            Else
                                str摘要 = str摘要 & "(" & int該当なし人数 & ")" & drTmp("氏名").ToString & Space(1)
                            End If
                            Dim strTmp1 As String
                            strTmp1 = m_clsSLY.Move_String(drTmp("STAFF_CMNT").ToString, drTmp("登録日"), False)
                            ' Each overflow entry writes its number on one line of txt_備考 and its
                            ' processed comment on the next, so the remarks line up with the
                            ' summary numbers.
                            Me.txt_備考.Text &= "(" & int該当なし人数 & ")" & vbCrLf & strTmp1 & vbCrLf
                        Else
                            CType(Me.Detail.Controls("txt_扶養ふりがな" & i), TextBox).Text = drTmp("カナ氏名").ToString
                            CType(Me.Detail.Controls("txt_扶養氏名" & i), TextBox).Text = drTmp("氏名").ToString
                            ' 取得する
                            CType(Me.Detail.Controls("txt_扶養区分" & i), TextBox).Text = m_cls控除.Get_扶養区分2025(Val(drTmp("生年月日").ToString), Val(drTmp("所得金額").ToString), _
                                                                 False, (m_Local.int調整年度 + 1) & "0101", Val(drTmp("同居FLG").ToString))

                            Dim strTmp1 As String
                            strTmp1 = m_clsSLY.Move_String(drTmp("STAFF_CMNT").ToString, drTmp("登録日"), False)
                            Dim int文字数 As Integer
                            int文字数 = strTmp1.Length
                            For i1 As Integer = 1 To int文字数
                                If i1 >= 13 Then Exit For
                                CType(Me.Detail.Controls("txt_扶養MYN" & i & "_" & i1), TextBox).Text = strTmp1.Substring(i1 - 1, 1)
                            Next

                            i = i + 1
                        End If
                    End If
                Else
                    ' This path mirrors the general slots but has no age split, no classification
                    ' box and no special-deduction check.
                    If i > 4 Then
                        int該当なし人数 = int該当なし人数 + 1
                        str摘要 = str摘要 & "(" & int該当なし人数 & ")" & drTmp("氏名").ToString & Space(1)
                        Dim strTmp1 As String
                        strTmp1 = m_clsSLY.Move_String(drTmp("STAFF_CMNT").ToString, drTmp("登録日"), False)
                        Me.txt_備考.Text &= "(" & int該当なし人数 & ")" & vbCrLf & strTmp1 & vbCrLf
                    Else
                        CType(Me.Detail.Controls("txt_扶養ふりがな" & i), TextBox).Text = drTmp("カナ氏名").ToString
                        CType(Me.Detail.Controls("txt_扶養氏名" & i), TextBox).Text = drTmp("氏名").ToString

                        Dim strTmp1 As String
                        strTmp1 = m_clsSLY.Move_String(drTmp("STAFF_CMNT").ToString, drTmp("登録日"), False)
                        Dim int文字数 As Integer
                        int文字数 = strTmp1.Length
                        For i1 As Integer = 1 To int文字数
                            If i1 >= 13 Then Exit For
                            CType(Me.Detail.Controls("txt_扶養MYN" & i & "_" & i1), TextBox).Text = strTmp1.Substring(i1 - 1, 1)
                        Next

                        i = i + 1
                    End If
                End If
            End If

        Next
        ' The trailing newline keeps later text written to the summary box on its own line.
        If str摘要.Length > 0 Then
            str摘要 = str摘要 & vbCrLf
        End If
        Me.txt_l_摘要.Text = str摘要
        Return False
    End Function
End Class
