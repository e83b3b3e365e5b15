' Fills the dependant section of an ActiveReports section report with one employee's rows from
' M_10_扶養. Each row goes to the spouse boxes, the under-16 boxes or the 16-and-over boxes, based
' on age at 1 January after the adjustment year. Each numbered group has four slots. Rows that do
' not fit are numbered in sequence and written to the remarks text (txt_l_摘要) and to the note
' boxes txt_備考 and txt_備考2. The per-character boxes are found by building control names, so the
' layout must contain controls with exactly those names.
Imports CASTCommon
Imports CAStDB
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document

Partial Public Class rptSLY0600_年末調整印刷2016
    Inherits GrapeCity.ActiveReports.SectionReport

    Enum EN_PAGEMODE
        e１＿２頁 = 0
        e３＿４頁 = 1
    End Enum
    ''' <summary>
    ''' Per-report settings; this method reads the company code and adjustment year through m_Local.
    ''' </summary>
    Private Structure STRUCT_LOCAL
        Public intPageMode As EN_PAGEMODE
        Public strConnectionString As String
        Public int会社CD As Integer
        Public int調整年度 As Integer
        Public intDetailCnt As Integer

    End Structure

    '社員情報コントロール(部分クラス)


    ''' <summary>
    ''' 指定した社員の扶養家族を取得し帳票に表示する。
    ''' </summary>
    ''' <param name="int社員No"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function Set_扶養家族(ByVal int社員No As Integer) As Boolean

        ' Nothing converts to False for a Boolean, and no later line sets the result, so the
        ' function returns False on every path.
        Set_扶養家族 = Nothing

        ' Both counters are 1-based slot numbers rather than counts. They start at 1 and go up
        ' after a slot is filled, so a value of 5 means all four slots are used.
        Dim int扶養家族数切上 As Integer = 1        '１６歳以上（生年月日なしを含む）人数
        Dim int税扶養家族数 As Integer = 1          '１６歳未満人数
        Dim str同居特定の者以外 As String = txt_l_摘要.Text
        Dim int同居特定の者以外数 As Integer = 0

        ' Text already in txt_l_摘要 is kept, and a line break separates it from the overflow names
        ' added below.
        If str同居特定の者以外.Length > 0 Then str同居特定の者以外 &= vbCrLf

        ' Both note boxes are overwritten rather than appended to, so each call starts from two
        ' blank lines and earlier employees' notes do not carry over.
        Me.txt_備考.Text = vbCrLf & vbCrLf
        Me.txt_備考2.Text = vbCrLf & vbCrLf


        Dim strSQL As String
        strSQL = ""
        strSQL = "SELECT * FROM M_10_扶養 " + vbCrLf
        strSQL = strSQL + " WHERE " + vbCrLf
        ' Company and employee numbers are joined in as integers. Rows with an empty 氏名 are
        ' skipped. Rows are handled in 扶養区分 order, and that order decides which dependants get the
        ' four slots.
        strSQL += " 会社CD=" & m_Local.int会社CD & vbCrLf
        strSQL += " AND 社員No=" & int社員No & vbCrLf
        strSQL += " AND 氏名<>''" + vbCrLf
        strSQL += " ORDER BY 扶養区分;" + vbCrLf

        Dim ds As DataSet
        ds = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")

        For Each dr As DataRow In ds.Tables(0).Rows

            Select Case dr("扶養区分")
                Case cls_PelnotraCommonFunction.EN_扶養区分.区分_納税者の配偶者

                    '配偶者特別控除額に0以外が入っていたら納税者は配特なので該当していないことで表示も制限する
                    If Me.txt_l_配偶者特別控除額.Value = 0 Then
                        '配偶者
                        Me.txt_配偶者ふりがな.Text = dr("カナ氏名").ToString
                        Me.txt_配偶者氏名.Text = dr("氏名").ToString

                        '障害/勤労/同居
                        Dim str障害状況 As String
                        ' Each character of the Move_String result goes into its own box,
                        ' txt_配偶者MYN1 to txt_配偶者MYN12. Input longer than 12 characters is cut off
                        ' by the j >= 13 exit. If the input is shorter, the remaining boxes keep
                        ' their previous text.
                        str障害状況 = m_clsSLY.Move_String(dr.Item("STAFF_CMNT").ToString, CInt(dr.Item("登録日")), False)

                        Dim ml As Integer = str障害状況.Length
                        For j As Integer = 1 To ml
                            If j >= 13 Then Exit For
                            CType(Me.Detail.Controls.Item("txt_配偶者MYN" & j), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = str障害状況.Substring((j - 1), 1)
                        Next j

                    Else
                        ' A nonzero 配偶者特別控除額 sends the spouse to the remarks list with the "(配特)"
                        ' tag instead of the spouse boxes. The overflow number is shared with all
                        ' other overflow entries.
                        int同居特定の者以外数 += 1
                        str同居特定の者以外 &= "(" & int同居特定の者以外数 & ")" & dr("氏名").ToString & "(配特)" & Space(1)
                        '障害/勤労/同居
                        Dim str障害状況 As String
                        str障害状況 = m_clsSLY.Move_String(dr.Item("STAFF_CMNT").ToString, CInt(dr.Item("登録日")), False)

                    End If
                ' Every 扶養区分 other than spouse falls here, and age decides the group.
                Case Else
                    '曖昧：生年月日が入っていない
                    '    そういった場合の判断）いまのところ無し
                    '16歳以上：1月1日時点での年齢が16以上=０１，０２へ
                    '16歳未満：1月1日時点での年齢が16未満=１６未満へ

                    If dr("生年月日") > 0 Then
                        '１日を基準に判断・・・
                        Dim intAGE As Integer
                        intAGE = 0
                        '基準日(調整年度の翌年の１月１日)
                        Dim dt基準日 As Date
                        ' The reference date is built as the string "year/1/1" with the year set
                        ' to 調整年度 + 1. Age is therefore measured at the start of the following
                        ' year.
                        dt基準日 = CDate(CStr(m_Local.int調整年度 + 1) & "/1/1")
                        ' 生年月日 is stored as a number. The mask 0000/00/00 turns an eight-digit
                        ' value into year/month/day text before CDate, so a value with fewer
                        ' digits gets leading zeros.
                        intAGE = CInt(m_clsICF.Get_年齢(CDate(Format(dr.Item("生年月日"), "0000/00/00")), cls_PelnotraCommonFunction.EN_年齢.年齢_歳のみ, dt基準日)) '年少判断（生年月日）
                        If intAGE < 16 Then
                            '１６歳未満
                            If int税扶養家族数 <= 4 Then
                                ' The slot number is added to the control name, so slot 3 fills
                                ' txt_扶養16ふりがな3 and txt_扶養16氏名3.
                                CType(Me.Detail.Controls.Item("txt_扶養16ふりがな" & int税扶養家族数), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = dr("カナ氏名").ToString
                                CType(Me.Detail.Controls.Item("txt_扶養16氏名" & int税扶養家族数), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = dr("氏名").ToString

                                '障害/勤労/同居
                                Dim str障害状況 As String
                                str障害状況 = m_clsSLY.Move_String(dr.Item("STAFF_CMNT").ToString, CInt(dr.Item("登録日")), False)

                                Dim ml As Integer = str障害状況.Length
                                For j As Integer = 1 To ml
                                    If j >= 13 Then Exit For
                                    ' The box name combines slot and character position, for
                                    ' example slot 2, character 5 gives txt_16未満MYN2_5.
                                    CType(Me.Detail.Controls.Item("txt_16未満MYN" & int税扶養家族数 & "_" & j), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = str障害状況.Substring((j - 1), 1)
                                Next j

                                int税扶養家族数 += 1
                            Else
                                '同居特定の者以外
                                int同居特定の者以外数 += 1
                                ' A fifth or later under-16 dependant is listed in the remarks
                                ' with the "(年少)" tag.
                                str同居特定の者以外 &= "(" & int同居特定の者以外数 & ")" & dr("氏名").ToString & "(年少)" & Space(1)

                                ' The Move_String text goes to txt_備考2 only when the report field
                                ' TYPE_CODE is 3 or 4.
                                If Me.Fields("TYPE_CODE").Value = 3 OrElse Me.Fields("TYPE_CODE").Value = 4 Then
                                    '障害/勤労/同居
                                    Dim str障害状況 As String
                                    str障害状況 = m_clsSLY.Move_String(dr.Item("STAFF_CMNT").ToString, CInt(dr.Item("登録日")), False)

                                    Me.txt_備考2.Text &= "(" & int同居特定の者以外数 & ")" & vbCrLf & str障害状況 & vbCrLf
                                End If
                            End If
                        Else
                            '１６歳以上
                            If int扶養家族数切上 <= 4 Then
                                CType(Me.Detail.Controls.Item("txt_扶養ふりがな" & int扶養家族数切上), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = dr("カナ氏名").ToString
                                CType(Me.Detail.Controls.Item("txt_扶養氏名" & int扶養家族数切上), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = dr("氏名").ToString

                                '障害/勤労/同居
                                Dim str障害状況 As String
                                str障害状況 = m_clsSLY.Move_String(dr.Item("STAFF_CMNT").ToString, CInt(dr.Item("登録日")), False)

                                Dim ml As Integer = str障害状況.Length
                                For j As Integer = 1 To ml
                                    If j >= 13 Then Exit For
                                    CType(Me.Detail.Controls.Item("txt_扶養MYN" & int扶養家族数切上 & "_" & j), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = str障害状況.Substring((j - 1), 1)
                                Next j

                                int扶養家族数切上 += 1

                            Else
                                '税扶養家族数切上
                                int同居特定の者以外数 += 1
                                ' The counter is raised before the 同居FLG check. A row with 同居FLG =
                                ' 0 therefore still uses a number and shows up in txt_備考 but not
                                ' in the remarks list, which leaves gaps in the list's numbering.
                                If dr("同居FLG") = 0 Then
                                Else
                                    str同居特定の者以外 &= "(" & int同居特定の者以外数 & ")" & dr("氏名").ToString & Space(1)
                                End If

                                '障害/勤労/同居
                                Dim str障害状況 As String
                                str障害状況 = m_clsSLY.Move_String(dr.Item("STAFF_CMNT").ToString, CInt(dr.Item("登録日")), False)
                                ' Each note entry is the bracketed overflow number on its own line
                                ' followed by the Move_String text. This number matches the one in
                                ' the remarks list.
                                Me.txt_備考.Text &= "(" & int同居特定の者以外数 & ")" & vbCrLf & str障害状況 & vbCrLf

                            End If
                        End If
                    Else

                        ' A 生年月日 of zero or less means the age is unknown, and such a row is
                        ' treated the same as a 16-and-over dependant.
                        If int扶養家族数切上 <= 4 Then
                            CType(Me.Detail.Controls.Item("txt_扶養ふりがな" & int扶養家族数切上), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = dr("カナ氏名").ToString
                            CType(Me.Detail.Controls.Item("txt_扶養氏名" & int扶養家族数切上), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = dr("氏名").ToString

                            '障害/勤労/同居
                            Dim str障害状況 As String
                            str障害状況 = m_clsSLY.Move_String(dr.Item("STAFF_CMNT").ToString, CInt(dr.Item("登録日")), False)

                            Dim ml As Integer = str障害状況.Length
                            For j As Integer = 1 To ml
                                If j >= 13 Then Exit For
                                CType(Me.Detail.Controls.Item("txt_扶養MYN" & int扶養家族数切上 & "_" & j), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = str障害状況.Substring((j - 1), 1)
                            Next j

                            int扶養家族数切上 += 1

                        Else
                            '税扶養家族数切上
                            int同居特定の者以外数 += 1
                            If dr("同居FLG") = 0 Then
                            Else
                                str同居特定の者以外 &= "(" & int同居特定の者以外数 & ")" & dr("氏名").ToString & Space(1)
                            End If

                            '障害/勤労/同居
                            Dim str障害状況 As String
                            str障害状況 = m_clsSLY.Move_String(dr.Item("STAFF_CMNT").ToString, CInt(dr.Item("登録日")), False)
                            Me.txt_備考.Text &= "(" & int同居特定の者以外数 & ")" & vbCrLf & str障害状況 & vbCrLf

                        End If

                    End If

            End Select

        Next

        ' The closing line break is added only if there is text, so an empty remarks value stays
        ' empty.
        If str同居特定の者以外.Length > 0 Then str同居特定の者以外 &= vbCrLf
        Me.txt_l_摘要.Text = str同居特定の者以外

    End Function


End Class
