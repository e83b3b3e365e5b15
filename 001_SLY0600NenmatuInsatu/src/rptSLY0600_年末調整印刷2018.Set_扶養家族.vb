' Fills the dependent-family part of the year-end adjustment report from the employee's rows in
' M_10_扶養, and must run after the current record's Fields, txt_l_摘要 and txt_配偶者所得 are set, because
' it reads them. A spouse row fills the spouse name boxes and one-character boxes. Other rows fill
' up to four under-16 slots and four other slots, split by age. Any dependent beyond those slots
' gets a numbered entry in the summary text and the remarks boxes. STRUCT_LOCAL holds the per-run
' values (company code, adjustment year, mid-year retirement flag) that the query and the age test
' read through m_Local.
Partial Public Class rptSLY0600_年末調整印刷2018
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Enum EN_PAGEMODE
        e１＿２頁 = 0
        e３＿４頁 = 1
    End Enum

    ''' <summary>
    ''' Values come from 配偶者控除区分CD through CType. Several names share a number (3, 4 and 5 each
    ''' appear twice), so a Case on one name also matches any other name with the same value.
    ''' </summary>
    Private Enum EN_配偶者区分
        e無し = 0
        e配偶者控除_一般 = 1
        e配偶者控除_老人 = 2
        e配偶者特別控除 = 3
        e同一生計配偶者_障害者_一般 = 4
        e同一生計配偶者_障害者_老人 = 5
        e配偶者特別控除38 = 3
        e配偶者特別控除85 = 4
        e配偶者特別控除85_老人 = 5
        e1000万超 = 10
        e1000万超_障害者 = 11
        e900万超 = 20
    End Enum

    ''' <summary>
    ''' Per-run settings read through m_Local: int会社CD filters the query, int調整年度 fixes the age
    ''' reference date and bln中途退職 chooses the spouse logic.
    ''' </summary>
    Private Structure STRUCT_LOCAL
        Dim intPageMode As EN_PAGEMODE
        Dim strConnectionString As String
        Dim int会社CD As Integer
        Dim int調整年度 As Integer
        Dim intDetailCnt As Integer
        Dim bln中途退職 As Boolean
    End Structure

    ''' <summary>
    ''' Builds its output on the text already in txt_l_摘要 and resets both remarks boxes, so each
    ''' call starts the remarks fresh but extends the existing summary.
    ''' </summary>
    Private Function Set_扶養家族(ByVal int社員No As Integer) As Boolean
        Dim i As Integer
        Dim j As Integer
        Dim sql As String
        Dim dst As DataSet
        Dim row As DataRow
        Dim cnt As Integer
        Dim str摘要 As String
        Dim str備考 As String
        Dim int年少 As Integer

        ' i and j are the next free 1-based slots for under-16 and other dependents. Each stops
        ' filling boxes after 4.
        i = 1
        j = 1
        str摘要 = Me.txt_l_摘要.Text
        int年少 = 0
        ' Existing summary text gets a line break first, so appended names start on a new line.
        If str摘要.Length > 0 Then
            str摘要 = (str摘要 & vbNewLine)
        End If
        ' Both remarks boxes begin with two blank lines. Overflow entries are appended after them.
        txt_備考.Text = vbNewLine & vbNewLine
        txt_備考2.Text = vbNewLine & vbNewLine

        ' Integer values are concatenated into the SQL. Rows with an empty 氏名 are skipped. ORDER
        ' BY 扶養区分 puts the spouse category (0) first and keeps slots in category order.
        sql = "SELECT * FROM M_10_扶養 " & vbNewLine
        sql = sql & " WHERE " & vbNewLine
        sql = sql & " 会社CD=" & CStr(Me.m_Local.int会社CD) & vbNewLine
        sql = sql & " AND 社員No=" & CStr(int社員No) & vbNewLine
        sql = sql & " AND 氏名<>''" & vbNewLine
        sql = sql & " ORDER BY 扶養区分;" & vbNewLine

        dst = m_clsICF.GetQueryDataSet(sql, "t_Tmp")
        For Each row In dst.Tables(0).Rows
            Select Case row.Item("扶養区分")
                Case 0      '配偶者
                    ' Appending "" before Val turns a null field into 0 instead of failing.
                    Dim int給与所得控除後の金額 As Integer = Val(Me.Fields("給与所得控除後の金額").Value & "")
                    Dim int配偶者特別控除 As Integer = Val(Me.Fields("配偶者特別控除").Value & "")
                    Dim int配偶者所得 As Integer = Val(Me.txt_配偶者所得.Value & "")

                    If Not Me.m_Local.bln中途退職 Then
                        Dim en配偶者区分 As EN_配偶者区分 = EN_配偶者区分.e無し
                        ' The spouse's classification comes from the report field, not the
                        ' dependent row. An empty value gives 0, which is e無し.
                        en配偶者区分 = CType(Val(Fields("配偶者控除区分CD").Value & ""), EN_配偶者区分)
                        Select Case en配偶者区分
                            Case EN_配偶者区分.e配偶者控除_一般, EN_配偶者区分.e配偶者控除_老人, EN_配偶者区分.e配偶者特別控除
                                txt_配偶者ふりがな.Text = row("カナ氏名").ToString()
                                txt_配偶者氏名.Text = row("氏名").ToString()
                                ' Each character of the Move_String result goes into its own box
                                ' txt_配偶者MYN1 to 12. Exiting at 13 caps the count at 12, and a
                                ' shorter string leaves the higher boxes unchanged.
                                Dim strMYN As String = m_clsSLY.Move_String(row("STAFF_CMNT").ToString(), row("登録日"), False)
                                For cnt = 1 To strMYN.Length
                                    If cnt >= 13 Then Exit For
                                    CType(Detail.Controls("txt_配偶者MYN" & CStr(cnt)), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = strMYN.Substring(cnt - 1, 1)
                                Next

                            Case EN_配偶者区分.e同一生計配偶者_障害者_一般, EN_配偶者区分.e同一生計配偶者_障害者_老人
                                txt_配偶者ふりがな.Text = row("カナ氏名").ToString()
                                txt_配偶者氏名.Text = row("氏名").ToString()
                                Dim strMYN As String = m_clsSLY.Move_String(row("STAFF_CMNT").ToString(), row("登録日"), False)
                                For cnt = 1 To strMYN.Length
                                    If cnt >= 13 Then Exit For
                                    CType(Detail.Controls("txt_配偶者MYN" & CStr(cnt)), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = strMYN.Substring(cnt - 1, 1)
                                Next

                            ' For this class the spouse only goes into the summary, with the
                            ' "(同配)" mark. Example: spouse income 380,000 is added, 380,001 is
                            ' not.
                            Case EN_配偶者区分.e1000万超_障害者
                                If int配偶者所得 <= 380000 Then
                                    str摘要 = str摘要 & row("氏名").ToString() & "(同配)" & Space(1)
                                End If
                            ' With no classification, a positive 配偶者特別控除 field still lists the
                            ' spouse in the summary.
                            Case EN_配偶者区分.e無し
                                If int配偶者特別控除 > 0 Then
                                    str摘要 = str摘要 & row("氏名").ToString() & "(同配)" & Space(1)
                                End If
                        End Select
                    Else
                        ' After mid-year retirement the classification code is ignored. Example:
                        ' 8,500,000 after salary deduction and spouse income 850,000 prints the
                        ' spouse, while 850,001 prints nothing.
                        If int給与所得控除後の金額 <= 9000000 Then
                            If int配偶者所得 <= 850000 Then
                                txt_配偶者ふりがな.Text = row("カナ氏名").ToString()
                                txt_配偶者氏名.Text = row("氏名").ToString()
                                Dim strMYN As String = m_clsSLY.Move_String(row("STAFF_CMNT").ToString(), row("登録日"), False)
                                For cnt = 1 To strMYN.Length
                                    If cnt >= 13 Then Exit For
                                    CType(Detail.Controls("txt_配偶者MYN" & CStr(cnt)), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = strMYN.Substring(cnt - 1, 1)
                                Next
                            End If
                        End If
                    End If


                Case Else
                    ' A birth date of 0 or less skips the age test. The Else branch then places
                    ' the row in the 16-and-over slots.
                    If row("生年月日") > 0 Then
                        Dim int年齢 As Integer = 0
                        Dim dte10月1日 As Date
                        Dim str100万超 As String
                        ' The reference date is 1 January of the year after the adjustment year.
                        ' Example: 2018 gives 2019/1/1.
                        dte10月1日 = CStr(Me.m_Local.int調整年度 + 1) & "/1/1"
                        ' The stored birth date is a plain number. The format mask turns 20100405
                        ' into "2010/04/05" before CDate.
                        int年齢 = m_clsICF.Get_年齢(CDate(Format(row("生年月日"), "0000/00/00")), cls_PelnotraCommonFunction.EN_年齢.年齢_歳のみ, dte10月1日)
                        ' Age under 16 at the reference date selects the txt_扶養16 and txt_16未満MYN
                        ' box sets. All other ages use the txt_扶養 set.
                        If int年齢 < 16 Then

                            If i <= 4 Then
                                CType(Me.Detail.Controls("txt_扶養16ふりがな" & CStr(i)), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = row("カナ氏名").ToString()
                                CType(Me.Detail.Controls("txt_扶養16氏名" & CStr(i)), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = row("氏名").ToString()
                                Dim strMYN As String = m_clsSLY.Move_String(row("STAFF_CMNT").ToString(), row("登録日"), False)
                                For cnt = 1 To strMYN.Length
                                    If cnt >= 13 Then Exit For
                                    CType(Me.Detail.Controls("txt_16未満MYN" & CStr(i) & "_" & CStr(cnt)), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = strMYN.Substring(cnt - 1, 1)
                                Next
                                i += 1
                            Else
                                ' int年少 is shared by all overflow branches. Example: a fifth
                                ' under-16 child becomes "(1)" and a later fifth older dependent
                                ' becomes "(2)", so the numbers match across the summary and both
                                ' remarks boxes.
                                int年少 = int年少 + 1
                                str摘要 = str摘要 + "(" + CStr(int年少) + ")" + row("氏名").ToString() + "(年少)" + Space(1)
                                ' Only when TYPE_CODE is 3 or 4 does an overflow child also get a
                                ' numbered entry in txt_備考2.
                                If Me.Fields("TYPE_CODE").Value = 3 OrElse Me.Fields("TYPE_CODE").Value = 4 Then
                                    str100万超 = m_clsSLY.Move_String(row("STAFF_CMNT").ToString(), row("登録日"), False)
                                    txt_備考2.Text += "(" + CStr(int年少) + ")" + vbNewLine + str100万超 + vbNewLine
                                End If
                            End If
                        Else

                            If j <= 4 Then
                                CType(Me.Detail.Controls("txt_扶養ふりがな" & CStr(j)), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = row("カナ氏名").ToString()
                                CType(Me.Detail.Controls("txt_扶養氏名" & CStr(j)), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = row("氏名").ToString()
                                Dim strMYN As String = m_clsSLY.Move_String(row("STAFF_CMNT").ToString(), row("登録日"), False)
                                For cnt = 1 To strMYN.Length
                                    If cnt >= 13 Then Exit For
                                    CType(Me.Detail.Controls("txt_扶養MYN" & CStr(j) & "_" & CStr(cnt)), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = strMYN.Substring(cnt - 1, 1)
                                Next
                                j += 1
                            Else
                                int年少 = int年少 + 1
                                ' The name goes into the summary only when 同居FLG is nonzero. The
                                ' numbered remarks entry below is added either way.
                                If row("同居FLG") = 0 Then
                                Else
                                    str摘要 = str摘要 + "(" + CStr(int年少) + ")" + row("氏名").ToString() + Space(1)
                                End If
                                Dim strMYN As String = m_clsSLY.Move_String(row("STAFF_CMNT").ToString(), row("登録日"), False)
                                Me.txt_備考.Text += "(" + CStr(int年少) + ")" + vbNewLine + strMYN + vbNewLine
                            End If
                        End If
                    Else
                        ' Same slot filling as the 16-and-over branch, for rows without a birth
                        ' date, so these rows also take j slots.
                        If j <= 4 Then
                            CType(Me.Detail.Controls("txt_扶養ふりがな" & CStr(j)), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = row("カナ氏名").ToString()
                            CType(Me.Detail.Controls("txt_扶養氏名" & CStr(j)), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = row("氏名").ToString()
                            Dim strMYN As String = m_clsSLY.Move_String(row("STAFF_CMNT").ToString(), row("登録日"), False)
                            For cnt = 1 To strMYN.Length
                                If cnt >= 13 Then Exit For
                                CType(Me.Detail.Controls("txt_扶養MYN" & CStr(j) & "_" & CStr(cnt)), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = strMYN.Substring(cnt - 1, 1)
                            Next
                            j += 1
                        Else
                            int年少 = int年少 + 1
                            If row("同居FLG") = 0 Then
                            Else
                                str摘要 = str摘要 + "(" + CStr(int年少) + ")" + row("氏名").ToString() + Space(1)
                            End If
                            Dim strMYN As String = m_clsSLY.Move_String(row("STAFF_CMNT").ToString(), row("登録日"), False)
                            Me.txt_備考.Text += "(" + CStr(int年少) + ")" + vbNewLine + strMYN + vbNewLine
                        End If
                    End If
            End Select
        Next

        ' A trailing line break ends the summary whenever it has any text, including text that was
        ' there before the call.
        If str摘要.Length > 0 Then
            str摘要 = (str摘要 & vbNewLine)
        End If
        Me.txt_l_摘要.Text = str摘要
    End Function

End Class
