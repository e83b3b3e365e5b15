' Fills the detail section of a wage-ledger report for one person's year of pay data, reading rows
' from m_Local.ds.Tables(0) inside the ActiveReports Format event. Each data row is routed either
' to a month column (1–12) or to a bonus column (1–3) and its pay, deduction, year-end adjustment
' and attendance values are written into textboxes found by composed names. Per-period sums are
' kept in arrays indexed by month number or bonus code. Column totals and grand totals are
' computed at the end, partly from those arrays and partly by reading back the textboxes filled
' during the row loop, so that order of steps must be kept.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class rptSLY0550_賃金台帳印刷
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Runs when the detail section is formatted; every control name built below, such as
    ''' "txt_4月支給1" or "txt_賞与2控除7", must exist in the section or the CType on a missing item fails
    ''' at run time.
    ''' </summary>
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        ' With the no-data flag set, every textbox keeps its designer value and no table access
        ' happens, so an empty table is never indexed.
        If m_NoPrintData = True Then
            Exit Sub
        End If
        'データの表示
        Dim dr As DataRow = m_Local.ds.Tables(0).Rows(0)

        ' Header fields come from the first row only.
        Me.txt_氏名.Text = dr("氏名").ToString

        Dim ib年 As Integer
        ' The year is the first four characters of 年月, so 年月 is expected as a string like
        ' "202404"; the same year feeds the twelve period labels below.
        ib年 = CInt(Val(dr("年月").ToString.Substring(0, 4)))
        Me.txt_給与年.Text = ib年

        ' Gender code 1 or 2 gives a label; any other value, including a blank field (Val gives
        ' 0), prints nothing.
        Select Case Val(dr("性別CD").ToString)
            Case 1
                Me.txt_性別.Text = "男性"
            Case 2
                Me.txt_性別.Text = "女性"
            Case Else
                Me.txt_性別.Text = ""
        End Select

        ' Fills period labels txt_期間1 to txt_期間12 from Get_期間 for the header year and each slot
        ' number.
        For ii = 1 To 12
            CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item("txt_期間" & ii), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = Get_期間(ib年, ii)
        Next ii

        ' Size 24 lets one array hold both month rows (index 1–12) and bonus rows (index 21–23);
        ' indexes 0 and 13–20 stay 0 and add nothing to the later sums.
        Dim alngShikyu(24) As Long, alngKojo(24) As Long, alngNenchouKanpu(24) As Long
        Dim alngNenchouChoushu(24) As Long
        Dim alngAdd(24) As Long
        ' Running taxable total across all rows, monthly and bonus alike.
        Dim lngKazeikingaku As Long
        lngKazeikingaku = 0
        ' Each row is one pay period; a second row for the same period overwrites that period's
        ' textboxes and array slot rather than adding to them.
        For iii = 0 To (m_Local.ds.Tables(0).Rows.Count - 1)

            Dim dr2 As DataRow = m_Local.ds.Tables(0).Rows(iii)


            Dim i月 As Integer = 0
            Dim strShikyu As String = String.Empty
            Dim strKojo As String = String.Empty
            Dim strNenchouKanpu As String = String.Empty
            Dim strNenchouChoushu As String = String.Empty
            ' 種別 0 marks a monthly row; any other value is treated as a bonus row.
            If Val(dr2("種別").ToString) = 0 Then
                ' Monthly rows take their month from 年月 via a date: 202404 formatted with
                ' "0000/00" becomes "2024/04", which CDate reads as April, giving column 4.
                i月 = CDate(Format(dr2("年月"), "0000/00")).Month


                strShikyu = "txt_" & i月 & "月支給"
                strKojo = "txt_" & i月 & "月控除"
                strNenchouKanpu = "txt_" & i月 & "月年調還付"
                strNenchouChoushu = "txt_" & i月 & "月年調徴収"
            Else
                ' Bonus rows take the digits after the year as a code, e.g. "202422" gives 22;
                ' subtracting 20 picks bonus column 2, so codes 21–23 map to bonus columns 1–3.
                i月 = CInt(m_clsICF.ValEx(dr2("年月").ToString.Substring(4)))
                strShikyu = "txt_賞与" & i月 - 20 & "支給"
                strKojo = "txt_賞与" & i月 - 20 & "控除"
                strNenchouKanpu = "txt_賞与" & i月 - 20 & "年調還付"
                strNenchouChoushu = "txt_賞与" & i月 - 20 & "年調徴収"
            End If

            ' Pay box 1 holds 基本給; boxes 2 to 20 hold the matching 支給 columns, so box number and
            ' column number line up from 2 onward.
            CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item(strShikyu & "1"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value = dr2("基本給")
            CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item(strShikyu & "2"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value = dr2("支給2")
            CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item(strShikyu & "3"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value = dr2("支給3")
            CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item(strShikyu & "4"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value = dr2("支給4")
            CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item(strShikyu & "5"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value = dr2("支給5")
            CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item(strShikyu & "6"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value = dr2("支給6")
            CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item(strShikyu & "7"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value = dr2("支給7")
            CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item(strShikyu & "8"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value = dr2("支給8")
            CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item(strShikyu & "9"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value = dr2("支給9")
            CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item(strShikyu & "10"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value = dr2("支給10")
            CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item(strShikyu & "11"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value = dr2("支給11")
            CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item(strShikyu & "12"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value = dr2("支給12")
            CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item(strShikyu & "13"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value = dr2("支給13")
            CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item(strShikyu & "14"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value = dr2("支給14")
            CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item(strShikyu & "15"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value = dr2("支給15")
            CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item(strShikyu & "16"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value = dr2("支給16")
            CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item(strShikyu & "17"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value = dr2("支給17")
            CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item(strShikyu & "18"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value = dr2("支給18")
            CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item(strShikyu & "19"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value = dr2("支給19")
            CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item(strShikyu & "20"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value = dr2("支給20")

            ' Taxable pay for this row is the sum of only those pay columns whose flag is set;
            ' index 1 stands for 基本給, matching the numbering of the pay boxes.
            Dim lngKojiu As Long = 0

            ' Monthly and bonus rows use separate flag arrays, so the same column can be taxable
            ' for salary but not for bonus.
            If Val(dr2("種別").ToString) = 0 Then
                For ii = 1 To 20
                    If m_Local.bln給与課税FLG(ii) = True Then
                        If ii = 1 Then
                            lngKojiu += Val(dr2("基本給").ToString)
                        Else
                            lngKojiu += Val(dr2("支給" & ii).ToString)
                        End If
                    End If
                Next
                ' The monthly taxable box is named by month, e.g. "txt_4月課税支給額".
                lngKazeikingaku += lngKojiu
                CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item("txt_" & i月 & "月課税支給額"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value = lngKojiu
            Else
                For ii = 1 To 20
                    If m_Local.bln賞与課税FLG(ii) = True Then
                        If ii = 1 Then
                            lngKojiu += Val(dr2("基本給").ToString)
                        Else
                            lngKojiu += Val(dr2("支給" & ii).ToString)
                        End If
                    End If
                Next
                lngKazeikingaku += lngKojiu
                ' The bonus taxable box name uses the raw code rather than the column number, e.g.
                ' code 22 gives "txt_22課税支給額".
                CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item("txt_" & i月 & "課税支給額"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value = lngKojiu
            End If
            ' Written on every row with the running sum, so after the last row it holds the total
            ' over all rows.
            Me.txt_課税支給額計.Value = lngKazeikingaku


            ' Gross pay for the period is the same 20 values just placed in boxes 1–20, stored by
            ' period index for the grand total and the net-pay row.
            alngShikyu(i月) = dr2("基本給") + dr2("支給2") + dr2("支給3") + dr2("支給4") + dr2("支給5") + dr2("支給6") + dr2("支給7") + dr2("支給8") + dr2("支給9") + dr2("支給10") + dr2("支給11") + dr2("支給12") + dr2("支給13") + dr2("支給14") + dr2("支給15") + dr2("支給16") + dr2("支給17") + dr2("支給18") + dr2("支給19") + dr2("支給20")
            CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item(strShikyu & "合計"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value = alngShikyu(i月)

            ' Deduction box 1 combines 健康保険 and 介護保険料; boxes 2–4 and 8–20 show single columns, and
            ' box 7 shows 所得税 less 定額減税控除.
            CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item(strKojo & "1"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value = m_clsICF.ValEx(dr2("健康保険").ToString) + m_clsICF.ValEx(dr2("介護保険料").ToString)
            CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item(strKojo & "2"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value = m_clsICF.ValEx(dr2("子供支援金").ToString)
            CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item(strKojo & "3"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value = m_clsICF.ValEx(dr2("厚生年金").ToString)
            CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item(strKojo & "4"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value = m_clsICF.ValEx(dr2("雇用保険料").ToString)
            CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item(strKojo & "5"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value = m_clsICF.ValEx(dr2("社会保険合計").ToString)
            ' Boxes 5 (社会保険合計) and 6 (課税対象額) are displayed only; the deduction sum below leaves
            ' them out.
            CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item(strKojo & "6"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value = m_clsICF.ValEx(dr2("課税対象額").ToString)
            CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item(strKojo & "7"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value = m_clsICF.ValEx(dr2("所得税").ToString) - m_clsICF.ValEx(dr2("定額減税控除").ToString)
            CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item(strKojo & "8"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value = m_clsICF.ValEx(dr2("住民税").ToString)
            CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item(strKojo & "9"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value = m_clsICF.ValEx(dr2("控除9").ToString)
            CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item(strKojo & "10"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value = m_clsICF.ValEx(dr2("控除10").ToString)
            CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item(strKojo & "11"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value = m_clsICF.ValEx(dr2("控除11").ToString)
            CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item(strKojo & "12"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value = m_clsICF.ValEx(dr2("控除12").ToString)
            CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item(strKojo & "13"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value = m_clsICF.ValEx(dr2("控除13").ToString)
            CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item(strKojo & "14"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value = m_clsICF.ValEx(dr2("控除14").ToString)
            CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item(strKojo & "15"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value = m_clsICF.ValEx(dr2("控除15").ToString)
            CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item(strKojo & "16"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value = m_clsICF.ValEx(dr2("控除16").ToString)
            CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item(strKojo & "17"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value = m_clsICF.ValEx(dr2("控除17").ToString)
            CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item(strKojo & "18"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value = m_clsICF.ValEx(dr2("控除18").ToString)
            CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item(strKojo & "19"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value = m_clsICF.ValEx(dr2("控除19").ToString)
            CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item(strKojo & "20"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value = m_clsICF.ValEx(dr2("控除20").ToString)

            ' Period deduction total is the sum of the shown deductions except boxes 5 and 6, with
            ' 定額減税控除 subtracted once, matching the net figure shown in box 7.
            alngKojo(i月) = m_clsICF.ValEx(dr2("健康保険").ToString) + m_clsICF.ValEx(dr2("介護保険料").ToString)
            alngKojo(i月) += m_clsICF.ValEx(dr2("子供支援金").ToString)
            alngKojo(i月) += m_clsICF.ValEx(dr2("厚生年金").ToString) + m_clsICF.ValEx(dr2("雇用保険料").ToString)
            alngKojo(i月) += m_clsICF.ValEx(dr2("所得税").ToString) + m_clsICF.ValEx(dr2("住民税").ToString) + m_clsICF.ValEx(dr2("控除9").ToString) - m_clsICF.ValEx(dr2("定額減税控除").ToString)
            alngKojo(i月) += m_clsICF.ValEx(dr2("控除10").ToString) + m_clsICF.ValEx(dr2("控除11").ToString) + m_clsICF.ValEx(dr2("控除12").ToString)
            alngKojo(i月) += m_clsICF.ValEx(dr2("控除13").ToString) + m_clsICF.ValEx(dr2("控除14").ToString) + m_clsICF.ValEx(dr2("控除15").ToString)
            alngKojo(i月) += m_clsICF.ValEx(dr2("控除16").ToString) + m_clsICF.ValEx(dr2("控除17").ToString) + m_clsICF.ValEx(dr2("控除18").ToString)
            alngKojo(i月) += m_clsICF.ValEx(dr2("控除19").ToString) + m_clsICF.ValEx(dr2("控除20").ToString)


            CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item(strKojo & "合計"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value = alngKojo(i月)
            ' Year-end refund and collection are shown per period and also kept in arrays, because
            ' the net-pay line adds the refund and subtracts the collection.
            CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item(strNenchouKanpu), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value = m_clsICF.ValEx(dr2("年調還付").ToString)
            alngNenchouKanpu(i月) = m_clsICF.ValEx(dr2("年調還付").ToString)
            CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item(strNenchouChoushu), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value = m_clsICF.ValEx(dr2("年調徴収").ToString)
            alngNenchouChoushu(i月) = m_clsICF.ValEx(dr2("年調徴収").ToString)

            '出勤関係
            Dim str月 As String = ""
            ' Attendance controls use "4月" for months and "賞与2" for bonus code 22, so bonus rows
            ' have their own attendance boxes.
            If i月 <= 12 Then
                str月 = i月 & "月"
            Else
                str月 = "賞与" & i月 - 20
            End If

            CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item("txt_" & str月 & "出勤日数"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value = m_clsICF.ValEx(dr2("出勤日数").ToString)
            CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item("txt_" & str月 & "欠勤日数"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value = m_clsICF.ValEx(dr2("欠勤日数").ToString)
            CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item("txt_" & str月 & "特別休暇"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value = m_clsICF.ValEx(dr2("特休日数").ToString)
            CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item("txt_" & str月 & "有給休暇"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value = m_clsICF.ValEx(dr2("有休日数").ToString)
            CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item("txt_" & str月 & "有給残日数"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value = m_clsICF.ValEx(dr2("有休残日数").ToString)

            ' Time fields hold hours and minutes as one number; a value of 830 is shown as "08:30"
            ' by the "00:00" pattern, and zero or negative values leave the box empty so the later
            ' time totals skip it.
            If m_clsICF.ValEx(dr2("出勤時間").ToString) > 0 Then
                Dim lngTmp As Integer
                lngTmp = m_clsICF.ValEx(dr2("出勤時間").ToString)
                CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item("txt_" & str月 & "出勤時間"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value = Format(lngTmp, "00:00")
            Else
                CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item("txt_" & str月 & "出勤時間"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value = ""
            End If
            If m_clsICF.ValEx(dr2("遅早時間").ToString) > 0 Then
                Dim lngTmp As Integer
                lngTmp = m_clsICF.ValEx(dr2("遅早時間").ToString)
                CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item("txt_" & str月 & "遅刻早退"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value = Format(lngTmp, "00:00")
            Else
                CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item("txt_" & str月 & "遅刻早退"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value = ""
            End If

            If m_clsICF.ValEx(dr2("時間外時間").ToString) > 0 Then
                Dim lngTmp As Integer
                lngTmp = m_clsICF.ValEx(dr2("時間外時間").ToString)
                CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item("txt_" & str月 & "時間外時間"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value = Format(lngTmp, "00:00")
            Else
                CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item("txt_" & str月 & "時間外時間"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value = ""
            End If

            If m_clsICF.ValEx(dr2("休日出勤時間").ToString) > 0 Then
                Dim lngTmp As Integer
                lngTmp = m_clsICF.ValEx(dr2("休日出勤時間").ToString)
                CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item("txt_" & str月 & "休日出勤時間"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value = Format(lngTmp, "00:00")
            Else
                CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item("txt_" & str月 & "休日出勤時間"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value = ""
            End If

            If m_clsICF.ValEx(dr2("深夜出勤時間").ToString) > 0 Then
                Dim lngTmp As Integer
                lngTmp = m_clsICF.ValEx(dr2("深夜出勤時間").ToString)
                CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item("txt_" & str月 & "深夜出勤時間"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value = Format(lngTmp, "00:00")
            Else
                CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item("txt_" & str月 & "深夜出勤時間"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value = ""
            End If

            ' Only the local reference is cleared; the row stays in the table.
            dr2 = Nothing
        Next iii

        ' Double accumulator reused for each total below and reset before each one.
        Dim intWk As Double
        Dim i As Integer
        Dim j As Integer
        intWk = 0
        ' For each of the 20 pay and deduction lines, sums the 12 month boxes and 3 bonus boxes
        ' into the line's total column, reading values written during the row loop.
        For i = 1 To 20
            '合計支給合計
            '合計控除合計
            intWk = 0
            For j = 1 To 12
                intWk += CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item("txt_" & j & "月支給" & i), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value
            Next j
            ' Bonus boxes for the same line are added after the month boxes, so the total column
            ' spans salary and bonus.
            For j = 1 To 3
                intWk += CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item("txt_賞与" & j & "支給" & i), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value
            Next j
            CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item("txt_合計支給" & i), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value = intWk
            intWk = 0
            For j = 1 To 12
                intWk += CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item("txt_" & j & "月控除" & i), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value
            Next j
            For j = 1 To 3
                intWk += CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item("txt_賞与" & j & "控除" & i), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value
            Next j
            CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item("txt_合計控除" & i), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value = intWk
        Next i

        ' Grand pay and deduction totals sum all 24 array slots; only slots 1–12 and 21–23 can be
        ' non-zero.
        intWk = 0
        For i = 1 To 24
            intWk += alngShikyu(i)
        Next i
        Me.txt_支給総合計.Value = intWk
        intWk = 0
        For i = 1 To 24
            intWk += alngKojo(i)
        Next i
        Me.txt_控除総合計.Value = intWk
        ' Year-end refund and collection totals read the boxes back, 12 months then 3 bonus
        ' columns.
        intWk = 0
        For i = 1 To 12
            intWk += CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item("txt_" & i & "月年調還付"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value
        Next i


        For j = 1 To 3
            intWk += CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item("txt_賞与" & j & "年調還付"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value
        Next j

        CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item("txt_合計年調還付"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value = intWk
        intWk = 0
        For i = 1 To 12
            intWk += CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item("txt_" & i & "月年調徴収"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value
        Next i
        For j = 1 To 3
            intWk += CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item("txt_賞与" & j & "年調徴収"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value
        Next j
        CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item("txt_合計年調徴収"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value = intWk

        intWk = 0
        For i = 1 To 12
            ' Net pay per month is pay minus deductions plus refund minus collection, e.g. 300000
            ' − 50000 + 2000 − 0 = 252000.
            CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item("txt_" & i & "月差引合計"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value = alngShikyu(i) - alngKojo(i) + alngNenchouKanpu(i) - alngNenchouChoushu(i)
            intWk += alngShikyu(i) - alngKojo(i) + alngNenchouKanpu(i) - alngNenchouChoushu(i)
        Next i
        For j = 1 To 3
            ' Bonus net pay reads array slots 21–23, the same slots the bonus rows wrote.
            CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item("txt_賞与" & j & "差引合計"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value = alngShikyu(j + 20) - alngKojo(j + 20) + alngNenchouKanpu(j + 20) - alngNenchouChoushu(j + 20)
            intWk += alngShikyu(j + 20) - alngKojo(j + 20) + alngNenchouKanpu(j + 20) - alngNenchouChoushu(j + 20)
        Next j
        Me.txt_差引総合計.Value = intWk


        '勤務項目総合計
        Dim aname() As String = {"出勤日数", "欠勤日数", "特別休暇", "有給休暇", "有給残日数", "出勤時間", "遅刻早退", "時間外時間", "深夜出勤時間", "休日出勤時間"}
        ' Upper index for the loop over attendance items; the names are combined with a period
        ' prefix and with "総合計" to reach each control.
        Dim len As Integer = aname.Length - 1
        Dim al As Integer
        Dim lngTotal As Double
        For al = 0 To len
            lngTotal = 0
            Select Case aname(al)
                ' Time items are totalled as minutes, not as the stored hhmm numbers, so minutes
                ' carry over into hours correctly.
                Case "出勤時間", "遅刻早退", "時間外時間", "深夜出勤時間", "休日出勤時間"
                    Dim iHour As Integer = 0
                    Dim iMinute As Integer = 0
                    For ims = 1 To 12
                        ' Empty boxes, left blank for zero or negative time, are skipped so the
                        ' split below always sees "hh:mm" text.
                        If CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item("txt_" & ims & "月" & aname(al)), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text.Length > 0 Then
                            ' Hours and minutes are taken from the text formatted earlier, e.g.
                            ' "08:30" gives 8 and 30, adding 510 minutes.
                            iHour = CInt(Split(CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item("txt_" & ims & "月" & aname(al)), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value, ":")(0))
                            iMinute = CInt(Split(CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item("txt_" & ims & "月" & aname(al)), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value, ":")(1))
                            lngTotal += iHour * 60 + iMinute
                        End If
                    Next ims

                    ' Bonus-column time boxes are added in the same way.
                    For ims As Integer = 1 To 3
                        If CStr(CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item("txt_賞与" & ims & aname(al)), GrapeCity.ActiveReports.SectionReportModel.TextBox).Text).Length > 0 Then
                            iHour = CInt(Split(CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item("txt_賞与" & ims & aname(al)), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value, ":")(0))
                            iMinute = CInt(Split(CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item("txt_賞与" & ims & aname(al)), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value, ":")(1))
                            lngTotal += iHour * 60 + iMinute
                        End If
                    Next ims
                    ' Converts total minutes back to hours and minutes: "08:30" plus "01:45" is
                    ' 615 minutes, giving 10 and 15 and the text "10:15"; hours above 99 print
                    ' with more digits.
                    iHour = Int(lngTotal / 60)
                    iMinute = lngTotal Mod 60

                    CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item("txt_" & aname(al) & "総合計"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value = iHour.ToString("00") & ":" & iMinute.ToString("00")
                ' Day items (出勤日数, 欠勤日数, 特別休暇, 有給休暇, 有給残日数) are added as plain numbers across the
                ' 12 month and 3 bonus boxes.
                Case Else
                    For ims = 1 To 12
                        lngTotal += CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item("txt_" & ims & "月" & aname(al)), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value
                    Next ims
                    For ims = 1 To 3
                        lngTotal += CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item("txt_賞与" & ims & aname(al)), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value
                    Next ims
                    CType(CType(Me.Detail, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.Item("txt_" & aname(al) & "総合計"), GrapeCity.ActiveReports.SectionReportModel.TextBox).Value = lngTotal
            End Select
        Next al
    End Sub

End Class
