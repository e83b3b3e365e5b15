''' <summary>
''' Each job as the menu opens it (frmSLY0000_MENU's buttons, clicked through PerformClick), on rows typed in for the
''' test, with the result read back from the database, the file or the form.
''' </summary>
<Xunit.Collection("Menu")>
Public Class MenuJobTests
    Implements Xunit.IClassFixture(Of SalaryDb)

    Private ReadOnly m_Db As SalaryDb

    Public Sub New(ByVal db As SalaryDb)
        m_Db = db
        ' Every test starts with exactly one company, with code 0, and the jobs and queries below
        ' all read 会社CD=0.
        db.Execute("DELETE FROM M_01_会社; INSERT INTO M_01_会社 (会社CD,会社名称,住所,TEL,削除済FLG) VALUES (0,N'ペルノ商事',N'東京都千代田区1-2-3',N'03-1234-5678',0)")
    End Sub

    ''' <summary>
    ''' Reads results back through the same data class the program uses and returns only the first
    ''' table of the result.
    ''' </summary>
    Private Function Query(ByVal strSQL As String) As DataTable
        Dim cls As New SLY1000_MENU.cls_PelnotraCommonFunction
        cls.ConectionString = m_Db.ConnectionString
        Return cls.GetQueryDataSet(strSQL).Tables(0)
    End Function

    <Xunit.Fact>
    Public Sub 給与基本設定_SavesTheYearsPayRuns()
        Using drv As New MenuDriver(m_Db.ConnectionString)
            ' Steps must be queued before the click, because the job's form opens modally inside
            ' PerformClick and Click does not return until it closes.
            drv.OnForm(Of SLY1000_MENU.frmSLY0910_給与基本設定)(Sub(f)
                                                 f.Chk_給与08.Checked = False
                                                 f.Chk_賞与01.Checked = True
                                                 f.OK_Button.PerformClick()
                                             End Sub)
            ' Only the year is typed; month and employee stay 0, so Click leaves those menu fields
            ' untouched.
            drv.Click(Function(m) m.btn_給与基本設定, 2031)
        End Using

        Dim dt As DataTable = Query("SELECT 給与月,給与区分,有効FLG FROM M_05_給与 WHERE 会社CD=0 AND 給与年=2031 ORDER BY 給与月")
        ' Maps 給与月 to 有効FLG for the year: an unchecked box gives 1 and a checked box gives 0.
        Dim flg = dt.Rows.Cast(Of DataRow)().ToDictionary(Function(r) CInt(r("給与月")), Function(r) CInt(r("有効FLG")))
        Xunit.Assert.Equal(0, flg(7))
        Xunit.Assert.Equal(1, flg(8))
        Xunit.Assert.Equal(0, flg(21))
        Xunit.Assert.Equal(1, flg(22))
        ' Bonus runs are stored from 給与月 21 on, with 給与区分 2, so Chk_賞与01 corresponds to month 21
        ' and Chk_給与08 to month 8; months 7 and 22 are the unchanged neighbours.
        Xunit.Assert.Equal(2, dt.Select("給与月=21")(0)("給与区分"))
    End Sub

    <Xunit.Fact>
    Public Sub 給与賞与項目設定_SavesNameAndTaxFlagAndShowsThemAgain()
        Dim str名称 As String = Nothing
        Dim int課税 As Integer = -1
        Using drv As New MenuDriver(m_Db.ConnectionString)
            ' Two steps are queued for the same form type: the first opening saves, the second
            ' reads back. Each Click opens the form once, so two Clicks follow.
            drv.OnForm(Of SLY1000_MENU.frmSLY0911_給与賞与項目設定)(Sub(f)
                                                    f.txt_給与支給5.Text = "住宅手当"
                                                    f.cmb_給与課税5.SelectedIndex = 1
                                                    f.btn_登録.PerformClick()
                                                    f.btn_閉じる.PerformClick()
                                                End Sub)
            drv.OnForm(Of SLY1000_MENU.frmSLY0911_給与賞与項目設定)(Sub(f)
                                                    str名称 = f.txt_給与支給5.Text
                                                    int課税 = f.cmb_給与課税5.SelectedIndex
                                                    f.btn_閉じる.PerformClick()
                                                End Sub)
            drv.Click(Function(m) m.btn_給与賞与項目設定)
            drv.Click(Function(m) m.btn_給与賞与項目設定)
            ' The confirmation box shown while saving is closed by the driver, which keeps its
            ' caption.
            Xunit.Assert.Contains("確認 - 給与君", drv.Messages)
        End Using

        Xunit.Assert.Equal("住宅手当", str名称)
        Xunit.Assert.Equal(1, int課税)
        ' Combo index 1 for item 5 is stored as 処理区分1 = 1 in the SLY_K_TAXFLG_SIKYU items.
        Xunit.Assert.Equal(1, Query("SELECT 処理区分1 FROM M_02_ITEM WHERE ITEM区分='SLY_K_TAXFLG_SIKYU' AND ITEMCD=5").Rows(0)(0))
    End Sub

    <Xunit.Fact>
    Public Sub 給与入力確認_MarksWhoHasPayEnteredForTheMonth()
        ' Employee 31 has a pay row for 202611 type 0 and employee 32 has none, so exactly one of
        ' them should be marked.
        m_Db.Execute("INSERT INTO M_09_社員 (会社CD,社員No,氏名,有効FLG,削除済FLG) VALUES (0,31,N'鈴木一郎',0,0),(0,32,N'佐藤花子',0,0);" &
                     "INSERT INTO D_10_給与 (会社CD,年月,種別,社員No,氏名) VALUES (0,202611,0,31,N'鈴木一郎')")
        Dim rows As New List(Of String)
        Using drv As New MenuDriver(m_Db.ConnectionString)
            drv.OnForm(Of SLY1000_MENU.frmSLY0011_給与入力確認)(Sub(f)
                                                 ' The grid is read inside the step, because the form
                                                 ' is closed once OK is clicked.
                                                 For Each r As DataGridViewRow In f.dgv_Info.Rows
                                                     rows.Add(r.Cells(0).Value & ":" & r.Cells(1).Value & ":" & r.Cells(2).Value)
                                                 Next
                                                 f.OK_Button.PerformClick()
                                             End Sub)
            drv.Click(Function(m) m.btn_給与入力確認, 2026, 11)
        End Using

        Xunit.Assert.Contains("31:鈴木一郎:○", rows)
        ' An employee without a pay row for the month gets an empty third cell instead of ○.
        Xunit.Assert.Contains("32:佐藤花子:", rows)
    End Sub

    <Xunit.Fact>
    Public Sub DATA出力_WritesTheYearEndRowsTo375dat01()
        m_Db.Execute("INSERT INTO M_09_社員 (会社CD,社員No,氏名,住所1,役職,有効FLG,削除済FLG) VALUES (0,41,N'田中次郎',N'大阪市',N'主任',0,0);" &
                     "INSERT INTO D_11_年末調整 (会社CD,年,社員No,氏名,給与手当金額,小計金額,年調年税額,寡婦等CD,前職情報CD,前職会社名,削除済FLG) VALUES (0,2030,41,N'田中次郎',4800000,4800000,87000,4,1,N'山田商事,大阪支店',0)")
        ' A fresh folder per run keeps earlier output files from being read back as this run's.
        Dim strFolder As String = IO.Path.Combine(IO.Path.GetTempPath(), "menu_csv_" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(strFolder)
        Using drv As New MenuDriver(m_Db.ConnectionString)
            drv.OnForm(Of SLY1000_MENU.frmSLY0700_DATA出力)(Sub(f)
                                               ' The output folder is set through the label's text,
                                               ' and the output button uses that as the target.
                                               f.lbl_出力フォルダ.Text = strFolder
                                               f.btn_出力.PerformClick()
                                               f.btn_閉じる2.PerformClick()
                                           End Sub)
            drv.Click(Function(m) m.btn_DATA出力, 2030)
            Xunit.Assert.Contains("出力完了", drv.Messages)
        End Using

        Dim lines() As String = IO.File.ReadAllLines(IO.Path.Combine(strFolder, "375dat01.csv"), Text.Encoding.GetEncoding("shift_jis"))
        ' A single line, because 2030 has exactly one year-end row.
        Xunit.Assert.Single(lines)
        Dim col() As String = lines(0).Split(","c)
        Xunit.Assert.Equal("375", col(0))
        Xunit.Assert.Equal("ペルノ商事", col(4))
        Xunit.Assert.Equal("田中次郎", col(13))
        Xunit.Assert.Equal("4800000", col(16))
        Xunit.Assert.Equal("87000", col(20))
        ' A comma in the previous payer's name stays inside its field; ひとり親 (寡婦等CD 4) is the last field.
        Xunit.Assert.Equal(131, col.Length)
        ' The stored comma reads back as 、, so a plain Split on commas still counts 131 fields.
        Xunit.Assert.Equal("山田商事、大阪支店", col(65))
        Xunit.Assert.Equal("1", col(130))
        IO.Directory.Delete(strFolder, True)
    End Sub

    <Xunit.Fact>
    Public Sub MN扶養_SavesTheMyNumberEncryptedAndShowsItAgain()
        ' The dependent's 登録日 (20240405) is the date that Move_String is given below to read the
        ' stored number back.
        m_Db.Execute("INSERT INTO M_10_扶養 (会社CD,社員No,扶養区分,氏名,カナ氏名,生年月日,登録日) VALUES (0,51,0,N'山田良子',N'ヤマダヨシコ',19820310,20240405)")
        Dim strShown As String = Nothing
        Using drv As New MenuDriver(m_Db.ConnectionString)
            drv.OnForm(Of SLY1000_MENU.frmSLY0010_MN扶養)(Sub(f)
                                             f.txt_配偶者MYN.Text = "123456789012"
                                             f.btn_登録.PerformClick()
                                         End Sub)
            drv.OnForm(Of SLY1000_MENU.frmSLY0010_MN扶養)(Sub(f)
                                             strShown = f.txt_配偶者MYN.Text
                                             f.btn_キャンセル.PerformClick()
                                         End Sub)
            drv.Click(Function(m) m.btn_MN扶養, int社員No:=51)
            drv.Click(Function(m) m.btn_MN扶養, int社員No:=51)
        End Using

        Dim strStored As String = Query("SELECT STAFF_CMNT FROM M_10_扶養 WHERE 会社CD=0 AND 社員No=51 AND 扶養区分=0").Rows(0)(0).ToString
        Xunit.Assert.NotEqual("123456789012", strStored)
        ' Passing the row's 登録日 and False turns the stored text back into the twelve digits;
        ' P001Db makes such text with True and the row's date.
        Xunit.Assert.Equal("123456789012", New SLY1000_MENU.cls_SLY().Move_String(strStored, 20240405, False))
        Xunit.Assert.Equal("123456789012", strShown)
    End Sub

    <Xunit.Fact>
    Public Sub 銀行振込一覧表_賞与を選ぶと賞与の振込を出す()
        ' The payroll run for month 12 and the bonus run 21 each have a pay row for the same
        ' employee, with different transfer amounts, so the printed amount shows which run was
        ' picked.
        m_Db.Execute("UPDATE M_01_会社 SET 給与締日CD=31,給与支払日CD=25,給与支払月CD=1 WHERE 会社CD=0;" &
                     "INSERT INTO M_05_給与 (会社CD,給与年,給与月,給与区分,支払日,支払タイトル) VALUES (0,2027,12,1,20271225,N'12月給与'),(0,2027,21,2,20271210,N'冬季賞与');" &
                     "INSERT INTO M_09_社員 (会社CD,社員No,氏名,銀行名,支店名,口座種別CD,口座番号,有効FLG,削除済FLG) VALUES (0,61,N'高橋三郎',N'みずほ銀行',N'本店',1,'7654321',0,0);" &
                     "INSERT INTO D_10_給与 (会社CD,年月,種別,社員No,氏名,銀行1振込額,削除済FLG) VALUES (0,202712,0,61,N'高橋三郎',254500,0),(0,202721,1,61,N'高橋三郎',410000,0)")
        Dim lst As New List(Of String)
        Using drv As New MenuDriver(m_Db.ConnectionString)
            drv.OnForm(Of SLY1000_MENU.frmSLY0101_給与種別選択)(Sub(f) f.btn_選択.PerformClick())
            drv.Click(Function(m) m.btn_銀行振込一覧表, 2027, 12, bln賞与:=True)
        End Using

        ' The previews stay open after Click returns, so they are found through
        ' Application.OpenForms, read page by page, and closed here.
        For Each frm As Form In Application.OpenForms.OfType(Of SLY1000_MENU.rptPreview)().ToList()
            For Each pg As Object In CType(frm, SLY1000_MENU.rptPreview).arv_プレビュー.Document.Pages
                For Each it As Object In pg.Items
                    lst.Add(it.Name & "=" & it.Text)
                Next
            Next
            frm.Close()
        Next
        Xunit.Assert.Contains("lbl_タイトル=冬季賞与", lst)
        ' The bonus transfer amount, 410000, is printed with digit grouping in the item named
        ' txt_出勤時間.
        Xunit.Assert.Contains("txt_出勤時間=410,000", lst)
        Xunit.Assert.DoesNotContain("txt_出勤時間=254,500", lst)
    End Sub
End Class
