Namespace Salary

    ''' <summary>
    ''' 給与入力 (frmSLY0100) as the menu opens it: connection string and 会社CD 0 through the properties, the pay
    ''' month picked in frmSLY0101, on an employee and rate rows typed in here. Expected amounts are worked by hand
    ''' from those rows (see Seed).
    ''' </summary>
    Public Class SalaryInputTests

        ' The month the form opens on (the previous month, as Load takes it without arguments) and the one before.
        Private ReadOnly m_月 As Date = New Date(Now.Year, Now.Month, 1).AddMonths(-1)
        ''' <summary>
        ''' Both months are computed from the first of the current month, so AddMonths never has to
        ''' clamp a day. For example, on any day in March this gives February and January.
        ''' </summary>
        Private ReadOnly m_前月 As Date = New Date(Now.Year, Now.Month, 1).AddMonths(-2)

        ''' <summary>
        ''' Company 0, the two pay months, employee 1 (born 1980, grades 22/19, one dependant, 甲欄, resident tax
        ''' 10000) and the rate rows. Hand calculation for 基本給 300000:
        ''' 健康保険 14955, 介護保険 2385 (grade 22 cells), 厚生年金 27450 (grade 19), 雇用保険 300000 × 5.5/1000 = 1650,
        ''' 社会保険 46440, 課税対象 253560 → row 以上 253000, 扶養1 → 所得税 5130, 住民税 10000,
        ''' 控除合計 61570, 差引支給 238430.
        ''' </summary>
        Private Sub Seed(db As SalaryDb)
            ' Everything Seed inserts goes into one batch executed at the end.
            Dim sql As New Text.StringBuilder
            sql.AppendLine("INSERT INTO M_01_会社 (会社CD,会社名称,保険料徴収方法,労働保険適用事業所CD,給与締日CD,給与支払日CD,給与支払月CD,年末調整方法CD) VALUES (0,'テスト商事',2,1,31,25,1,0);")
            ' Each of the two months gets a 給与区分 1 row. Its pay date is the 25th, and its period
            ' runs from the 1st to the last day, found as first-of-next-month minus one day.
            ' February 2025 gives 20250201–20250228.
            For Each d As Date In {m_前月, m_月}
                sql.AppendLine("INSERT INTO M_05_給与 (会社CD,給与年,給与月,給与区分,支払日,給与集計期間開始,給与集計期間終了,支払タイトル) VALUES (0," &
                               d.Year & "," & d.Month & ",1," & d.ToString("yyyyMM") & "25," & d.ToString("yyyyMM") & "01," & d.AddMonths(1).AddDays(-1).ToString("yyyyMMdd") & ",'');")
            Next
            ' The bonus row uses 給与月 21 and 給与区分 2 and is paid on the 10th of m_月. The menu bonus
            ' test reads its 支払タイトル back through 給与月=21.
            sql.AppendLine("INSERT INTO M_05_給与 (会社CD,給与年,給与月,給与区分,支払日,支払タイトル) VALUES (0," & m_月.Year & ",21,2," & m_月.ToString("yyyyMM") & "10,'');")
            ' 健康保険等級 22 and 厚生年金等級 19 match the grade values in column 0 of the 種別 0 and 種別 2 rows
            ' below. 扶養等人数 1 leads the income tax to column 3 of the 種別 1 rows.
            sql.AppendLine("INSERT INTO M_09_社員 (会社CD,社員No,氏名,生年月日,入社日付,源泉所得税CD,配偶者区分CD,配偶者障害区分CD,所得税控除FLG,住民税控除FLG,介護保険控除FLG," &
                           "健康保険有無CD,厚生年金有無CD,雇用保険有無CD,健康保険等級,厚生年金等級,寡婦区分CD,障害者区分CD,勤労学生区分CD,扶養等人数,住民税金額,住民税初回金額,登録日) " &
                           "VALUES (0,1,'山田太郎',19800101,20200401,1,3,99,1,1,1,1,1,1,22,19,99,99,99,1,10000,10000,20200401);")
            ' These are the same four applicability rows as in KojoTests, all dated 20200101.
            For Each r As Integer() In {New Integer() {0, 20200101}, New Integer() {1, 20200101}, New Integer() {2, 20200101}, New Integer() {3, 20200101}}
                sql.AppendLine("INSERT INTO M_91_計算率適用日付 (種別,適用年月日) VALUES (" & r(0) & "," & r(1) & ");")
            Next
            ' 種別, 表No, 行No, 列No, 数値
            For Each c As Decimal() In {
                    New Decimal() {0, 0, 2, 0, 22}, New Decimal() {0, 0, 2, 1, 300000}, New Decimal() {0, 0, 2, 4, 14955}, New Decimal() {0, 0, 2, 5, 2385},
                    New Decimal() {2, 0, 2, 0, 19}, New Decimal() {2, 0, 2, 1, 300000}, New Decimal() {2, 0, 2, 4, 27450},
                    New Decimal() {3, 0, 0, 1, 5.5D},
                    New Decimal() {1, 2, 1, 0, 250000}, New Decimal() {1, 2, 1, 2, 6640}, New Decimal() {1, 2, 1, 3, 5020},
                    New Decimal() {1, 2, 2, 0, 253000}, New Decimal() {1, 2, 2, 2, 6750}, New Decimal() {1, 2, 2, 3, 5130}}
                ' For 種別 0 and 2, row 2 holds the grade in column 0 and the amounts in columns 4
                ' and 5. For 種別 1 表 2, the two rows start at 250000 and 253000. The 課税対象 253560 is
                ' at least 253000, so it takes that row's column 3 value, 5130, and not the 250000
                ' row's 5020.
                sql.AppendLine("INSERT INTO M_92_計算率 (種別,適用年月日,表No,行No,列No,数値) VALUES (" & c(0) & ",20200101," & c(1) & "," & c(2) & "," & c(3) & "," & c(4) & ");")
            Next
            db.Execute(sql.ToString)
        End Sub

        ''' <summary>
        ''' Each call opens its own connection and returns the first column of the first row.
        ''' ExecuteScalar gives Nothing when no row matches.
        ''' </summary>
        Private Function Scalar(db As SalaryDb, sql As String) As Object
            Using cn As New SqlClient.SqlConnection(db.ConnectionString)
                cn.Open()
                Using cmd As New SqlClient.SqlCommand(sql, cn)
                    Return cmd.ExecuteScalar()
                End Using
            End Using
        End Function

        ''' <summary>Opens 給与入力 as the menu does; frmSLY0101 is answered with the month (and what pick does to it).</summary>
        Private Function Open(db As SalaryDb, Optional pick As Action(Of SLY1000_MENU.frmSLY0101_給与種別選択) = Nothing) As SLY1000_MENU.frmSLY0100_給与入力
            ' Connection string and 会社CD are set before Show, because Load reads them when it
            ' opens frmSLY0101.
            Dim frm As New SLY1000_MENU.frmSLY0100_給与入力
            frm.ConectionString = db.ConnectionString
            frm.会社CD = 0
            ' The Dialogs timer must run before Show, since Load opens frmSLY0101 modally and Show
            ' would not return until that dialog closes.
            Using New Dialogs(Function(f)
                                  Dim sel = TryCast(f, SLY1000_MENU.frmSLY0101_給与種別選択)
                                  ' Returning False for other forms lets Dialogs answer any
                                  ' message box with its default OK.
                                  If sel Is Nothing Then Return False
                                  ' pick runs before the click, so it can change the selection
                                  ' that 選択 then takes.
                                  If pick IsNot Nothing Then pick(sel)
                                  ' The button is found by name through all nested controls.
                                  ' Clicking it closes the modal dialog and lets Load continue.
                                  CType(sel.Controls.Find("btn_選択", True)(0), Button).PerformClick()
                                  Return True
                              End Function)
                frm.Show()
            End Using
            ' The form is returned shown and undisposed. Each test disposes it itself.
            Return frm
        End Function

        ''' <summary>Types an employee number into the form and leaves the field.</summary>
        Private Sub 社員(frm As SLY1000_MENU.frmSLY0100_給与入力, no As Integer)
            ' Field returns Object, so Value is set late-bound on whatever control carries that
            ' name.
            Field(frm, "txt_社員番号").Value = no
            ' The form never has real focus in a test. Leave is raised by hand so the employee
            ' lookup behind it runs.
            Leave(Field(frm, "txt_社員番号"))
        End Sub

        Private Function Field(frm As Form, name As String) As Object
            ' The search covers nested containers. A missing name fails on index 0 instead of
            ' returning Nothing.
            Return frm.Controls.Find(name, True)(0)
        End Function

        Private Sub Leave(ctl As Control)
            ' OnLeave is protected, so reflection calls it to raise Leave exactly as a user
            ' tabbing away would.
            GetType(Control).GetMethod("OnLeave", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(ctl, {EventArgs.Empty})
        End Sub

        Private Sub Click(frm As Form, name As String, Optional answer As DialogResult = DialogResult.OK)
            ' With no form handler, every modal message box the click opens is answered with
            ' answer, OK by default.
            Using New Dialogs(Nothing, answer)
                CType(Field(frm, name), Button).PerformClick()
            End Using
        End Sub

        <Xunit.Fact>
        Public Sub メニューで賞与を選ぶと支払タイトルがM_05に残り賞与入力が開く()
            Using db As New SalaryDb
                Seed(db)
                Dim strShown As String = Nothing
                Using drv As New MenuDriver(db.ConnectionString)
                    ' The handler types the bonus title into txt_タイトル13 before picking, so the
                    ' title reaches M_05.
                    drv.OnForm(Of SLY1000_MENU.frmSLY0101_給与種別選択)(Sub(f)
                                                                  f.txt_タイトル13.Text = "冬季賞与"
                                                                  f.btn_選択.PerformClick()
                                                              End Sub)
                    drv.OnForm(Of SLY1000_MENU.frmSLY0100_給与入力)(Sub(f)
                                                             ' The caption and the 入力種別 text are captured before
                                                             ' closing, because the asserts run after the driver
                                                             ' is gone.
                                                             strShown = f.Text & " " & f.btn_入力種別.Text
                                                             f.Close()
                                                         End Sub)
                    drv.Click(Function(m) m.btn_給与入力, bln賞与:=True)
                End Using
                ' The typed title must land on the bonus row of m_月's year, 給与月 21, which Seed
                ' inserted with an empty title.
                Xunit.Assert.Equal("冬季賞与", Scalar(db, "SELECT 支払タイトル FROM M_05_給与 WHERE 給与年=" & m_月.Year & " AND 給与月=21"))
                Xunit.Assert.StartsWith("賞与入力", strShown)
                Xunit.Assert.EndsWith("：賞与(1)", strShown)
            End Using
        End Sub

        ''' <summary>Over 30 years in the year list fill the fourth and fifth columns of buttons, inside the list's frame.</summary>
        <Xunit.Fact>
        Public Sub 年が30を超えても選択ボタンは枠に収まる()
            Using db As New SalaryDb
                ' Thirty years, 1980 to 2009, is enough to need a fourth and fifth column of
                ' buttons.
                For i As Integer = 1980 To 2009
                    db.Execute("INSERT INTO M_02_ITEM (ITEM区分, 見出区分, SUB区分, ITEMCD, 名称) VALUES ('SLY_NEN', 0, 0, " & i & ", N'" & i & "年')")
                Next
                Dim dlg As New SLY1000_MENU.Dlg_SelectBox
                dlg.ConnectionString = db.ConnectionString
                dlg.検索TYPE = SLY1000_MENU.Dlg_SelectBox.en選択TYPE.給与年
                dlg.Show()
                Dim lst As New List(Of String)
                ' A visible button whose right edge passes con's client width would show outside
                ' the list's frame. Such buttons are collected by their text.
                For Each ctl As Control In dlg.con.Controls
                    If ctl.Visible AndAlso ctl.Right > dlg.con.ClientSize.Width Then lst.Add(ctl.Text)
                Next
                ' The dialog is closed before the assert, so a failure does not leave it open.
                dlg.Close()
                Xunit.Assert.Empty(lst)
            End Using
        End Sub

        ''' <summary>
        ''' A bonus paid 2019/01/15 belongs to the insurance year from 2018/4/1; born 1954/10/01, the employee is 63
        ''' then, so no 雇用保険 exemption (64 only on 2019/4/1).
        ''' </summary>
        <Xunit.Fact>
        Public Sub 一月の賞与は前年4月1日の年齢で雇用保険免除を決める()
            Using db As New SalaryDb
                Seed(db)
                ' The UPDATE has no WHERE, but Seed inserted only employee 1, so only that
                ' employee's birth date changes.
                db.Execute("INSERT INTO M_05_給与 (会社CD,給与年,給与月,給与区分,支払日,支払タイトル) VALUES (0,2019,21,2,20190115,'');" &
                           "UPDATE M_09_社員 SET 生年月日=19541001;")
                Dim strShown As String = Nothing
                Using drv As New MenuDriver(db.ConnectionString)
                    ' This first frmSLY0101 handler only opens the year list. The year is chosen
                    ' in the Dlg_SelectBox handler.
                    drv.OnForm(Of SLY1000_MENU.frmSLY0101_給与種別選択)(Sub(f) f.btn_年.PerformClick())
                    drv.OnForm(Of SLY1000_MENU.Dlg_SelectBox)(Sub(f)
                                                             For Each ctl As Control In f.con.Controls
                                                                 ' Year buttons are recognized by a Tag equal to the
                                                                 ' year. Controls without a Tag are skipped before
                                                                 ' CInt.
                                                                 If ctl.Visible AndAlso ctl.Tag IsNot Nothing AndAlso CInt(ctl.Tag) = 2019 Then CType(ctl, Button).PerformClick()
                                                             Next
                                                         End Sub)
                    ' This second frmSLY0101 handler confirms the selection once 2019 has been
                    ' picked.
                    drv.OnForm(Of SLY1000_MENU.frmSLY0101_給与種別選択)(Sub(f) f.btn_選択.PerformClick())
                    drv.OnForm(Of SLY1000_MENU.frmSLY0100_給与入力)(Sub(f)
                                                             社員(f, 1)
                                                             ' The name proves the employee was found. The
                                                             ' label's visibility is the exemption being checked.
                                                             strShown = f.lbl_氏名.Text & " " & f.lbl_雇用保険免除.Visible
                                                             f.Close()
                                                         End Sub)
                    drv.Click(Function(m) m.btn_給与入力, bln賞与:=True)
                End Using
                Xunit.Assert.Equal("山田太郎 False", strShown)
            End Using
        End Sub

        <Xunit.Fact>
        Public Sub 控除計算は料率表どおり()
            Using db As New SalaryDb
                Seed(db)
                Dim frm = Open(db)
                社員(frm, 1)
                Field(frm, "txt_支給1").Value = 300000
                Leave(Field(frm, "txt_支給1"))
                ' Click answers any message box from the calculation with OK.
                Click(frm, "btn_控除計算")
                Dim got = New Decimal() {Field(frm, "txt_控除1").Value, Field(frm, "txt_控除2").Value, Field(frm, "txt_控除3").Value, Field(frm, "txt_控除4").Value,
                                         Field(frm, "txt_控除5").Value, Field(frm, "txt_控除6").Value, Field(frm, "txt_控除7").Value, Field(frm, "txt_控除8").Value,
                                         Field(frm, "txt_合計2").Value, Field(frm, "txt_合計3").Value}
                Xunit.Assert.Equal(New Decimal() {14955, 2385, 27450, 1650, 46440, 253560, 5130, 10000, 61570, 238430}, got)
                ' Open shows the form outside any Using, so each test disposes it.
                frm.Dispose()
            End Using
        End Sub

        <Xunit.Fact>
        Public Sub 登録で給与と控除と状態が保存される()
            Using db As New SalaryDb
                Seed(db)
                Dim frm = Open(db)
                社員(frm, 1)
                Field(frm, "txt_支給1").Value = 300000
                Leave(Field(frm, "txt_支給1"))
                Click(frm, "btn_控除計算")
                Click(frm, "btn_登録")
                ' 種別=0 selects the salary rows of m_月 for employee 1.
                Dim key = " WHERE 会社CD=0 AND 年月=" & m_月.ToString("yyyyMM") & " AND 種別=0 AND 社員No=1"
                Xunit.Assert.Equal("300000 238430 山田太郎", Scalar(db, "SELECT CAST(基本給 AS varchar(20)) + ' ' + CAST(差引支給額 AS varchar(20)) + ' ' + 氏名 FROM D_10_給与" & key))
                Xunit.Assert.Equal("14955 5130 1", Scalar(db, "SELECT CAST(健康保険 AS varchar(20)) + ' ' + CAST(所得税 AS varchar(20)) + ' ' + CAST(扶養人数 AS varchar(20)) FROM D_10_給与_控除" & key))
                ' After registering, the month's 給与区分 1 row is expected to carry 状態CD 2.
                Xunit.Assert.Equal(2, CInt(Scalar(db, "SELECT 状態CD FROM M_05_給与 WHERE 給与年=" & m_月.Year & " AND 給与月=" & m_月.Month)))
                ' The employee grid's third cell marks the registered employee with ○.
                Xunit.Assert.Equal("○", CType(Field(frm, "dgv_従業員"), DataGridView).Rows(0).Cells(2).Value)
                frm.Dispose()
            End Using
        End Sub

        <Xunit.Fact>
        Public Sub 空にした控除欄は0で控除が保存される()
            Using db As New SalaryDb
                Seed(db)
                Dim frm = Open(db)
                社員(frm, 1)
                Field(frm, "txt_支給1").Value = 300000
                Leave(Field(frm, "txt_支給1"))
                Click(frm, "btn_控除計算")
                ' Clearing the text leaves no value to save. The assert below needs 0 in the
                ' column.
                CType(Field(frm, "txt_控除9"), Control).Text = ""
                Click(frm, "btn_登録")
                Dim key = " WHERE 会社CD=0 AND 年月=" & m_月.ToString("yyyyMM") & " AND 種別=0 AND 社員No=1"
                ' In SQL Server, a NULL 控除9 would make the whole concatenation NULL, so the
                ' expected string also shows 0 was stored and not NULL.
                Xunit.Assert.Equal("14955 0", Scalar(db, "SELECT CAST(健康保険 AS varchar(20)) + ' ' + CAST(控除9 AS varchar(20)) FROM D_10_給与_控除" & key))
                frm.Dispose()
            End Using
        End Sub

        <Xunit.Fact>
        Public Sub 削除は給与と控除に削除済を立てる()
            Using db As New SalaryDb
                Seed(db)
                Dim frm = Open(db)
                社員(frm, 1)
                Field(frm, "txt_支給1").Value = 300000
                Leave(Field(frm, "txt_支給1"))
                ' The employee is registered without 控除計算. Entering 社員 1 again then loads that
                ' saved record for deletion.
                Click(frm, "btn_登録")
                社員(frm, 1)
                ' The delete confirmation is answered Yes.
                Click(frm, "btn_削除", DialogResult.Yes)
                ' The key omits 会社CD and 種別 because Seed has only company 0 and this test saves
                ' only salary.
                Dim key = " WHERE 年月=" & m_月.ToString("yyyyMM") & " AND 社員No=1"
                Xunit.Assert.Equal(1, CInt(Scalar(db, "SELECT 削除済FLG FROM D_10_給与" & key)))
                Xunit.Assert.Equal(1, CInt(Scalar(db, "SELECT 削除済FLG FROM D_10_給与_控除" & key)))
                frm.Dispose()
            End Using
        End Sub

        <Xunit.Fact>
        Public Sub 前月コピーは前月の支給と社会保険を写す()
            Using db As New SalaryDb
                Seed(db)
                Dim key = "0," & m_前月.ToString("yyyyMM") & ",0,1"
                ' The previous month's record is written directly, with 基本給 280000, 支給3 5000, 健康保険
                ' 14000 and 所得税 4000.
                db.Execute("INSERT INTO D_10_給与 (会社CD,年月,種別,社員No,氏名,基本給,支給3) VALUES (" & key & ",'山田太郎',280000,5000);" &
                           "INSERT INTO D_10_給与_控除 (会社CD,年月,種別,社員No,健康保険,所得税) VALUES (" & key & ",14000,4000);")
                Dim frm = Open(db)
                社員(frm, 1)
                Click(frm, "btn_Copy")
                Xunit.Assert.Equal(280000D, Field(frm, "txt_支給1").Value)
                ' 合計1 is the sum of the copied payments, 280000 + 5000 = 285000.
                Xunit.Assert.Equal(285000D, Field(frm, "txt_合計1").Value)
                Xunit.Assert.Equal(14000D, Field(frm, "txt_控除1").Value)
                ' txt_控除7 is the 所得税 field (5130 in the calculation test). The copied 4000 must
                ' not appear, so an empty value counts as 0.
                Xunit.Assert.Equal(0D, CDec(If(Field(frm, "txt_控除7").Value, 0D)))
                frm.Dispose()
            End Using
        End Sub

        <Xunit.Fact>
        Public Sub 取消で入力欄が空になる()
            Using db As New SalaryDb
                Seed(db)
                Dim frm = Open(db)
                社員(frm, 1)
                Field(frm, "txt_支給1").Value = 300000
                ' txt_支給1 is set without Leave before 取消, and the cancel still has to clear it.
                Click(frm, "btn_取消")
                Xunit.Assert.Equal("", CType(Field(frm, "lbl_氏名"), Label).Text)
                Xunit.Assert.Equal(0D, CDec(If(Field(frm, "txt_支給1").Value, 0D)))
                Xunit.Assert.True(CType(Field(frm, "txt_社員番号"), Control).Enabled)
                frm.Dispose()
            End Using
        End Sub

        ''' <summary>
        ''' 入力種別 opens frmSLY0101 on the current month: closed by its close box, nothing is taken and the typed input
        ''' and the period stay; a month picked there (another row of the same year) switches the period.
        ''' </summary>
        <Xunit.Fact>
        Public Sub 入力種別を選ばずに閉じると入力と期間が残り選ぶと期間が替わる()
            Using db As New SalaryDb
                Seed(db)
                ' The next month number wraps from 12 to 1, as in 12 Mod 12 + 1 = 1 and 4 Mod 12 +
                ' 1 = 5. The year stays m_月.Year.
                Dim int月 As Integer = m_月.Month Mod 12 + 1
                ' The pay date is built from the year and the two-digit month, so month 5 of 2025
                ' becomes 20250525.
                db.Execute("INSERT INTO M_05_給与 (会社CD,給与年,給与月,給与区分,支払日,支払タイトル) VALUES (0," & m_月.Year & "," & int月 & ",1," & m_月.Year & int月.ToString("00") & "25,'');")
                Dim frm = Open(db)
                社員(frm, 1)
                Field(frm, "txt_支給1").Value = 300000
                Leave(Field(frm, "txt_支給1"))
                ' The caption is captured before the dialog opens so it can be compared after the
                ' dialog is closed.
                Dim strPeriod As String = CType(Field(frm, "btn_入力種別"), Button).Text
                Using New Dialogs(Function(f)
                                      If TypeOf f IsNot SLY1000_MENU.frmSLY0101_給与種別選択 Then Return False
                                      ' Closing frmSLY0101 without 選択 is the close-box case.
                                      f.Close()
                                      Return True
                                  End Function)
                    CType(Field(frm, "btn_入力種別"), Button).PerformClick()
                End Using
                Xunit.Assert.Equal(strPeriod, CType(Field(frm, "btn_入力種別"), Button).Text)
                Xunit.Assert.Equal("山田太郎", CType(Field(frm, "lbl_氏名"), Label).Text)
                Xunit.Assert.Equal(300000D, Field(frm, "txt_支給1").Value)

                Using New Dialogs(Function(f)
                                      Dim sel = TryCast(f, SLY1000_MENU.frmSLY0101_給与種別選択)
                                      If sel Is Nothing Then Return False
                                      ' The month is chosen by the radio button whose Tag equals
                                      ' int月. Hidden buttons are ignored.
                                      For Each opt As RadioButton In sel.Grp_給与.Controls.OfType(Of RadioButton)()
                                          If opt.Visible AndAlso CInt(opt.Tag) = int月 Then opt.Checked = True
                                      Next
                                      sel.btn_選択.PerformClick()
                                      Return True
                                  End Function)
                    CType(Field(frm, "btn_入力種別"), Button).PerformClick()
                End Using
                ' The caption ends with the chosen month and 給与, which shows the period switched.
                Xunit.Assert.EndsWith("年" & int月 & "月：給与", CType(Field(frm, "btn_入力種別"), Button).Text)
                frm.Dispose()
            End Using
        End Sub

        <Xunit.Fact>
        Public Sub 閉じるで変更を登録するか聞いて登録する()
            Using db As New SalaryDb
                Seed(db)
                Dim frm = Open(db)
                社員(frm, 1)
                Field(frm, "txt_支給1").Value = 250000
                Leave(Field(frm, "txt_支給1"))
                ' The question about registering the changes is answered Yes.
                Click(frm, "btn_閉じる", DialogResult.Yes)
                ' Either disposal or hiding counts as closed.
                Xunit.Assert.True(frm.IsDisposed OrElse Not frm.Visible)
                Xunit.Assert.Equal(250000, CInt(Scalar(db, "SELECT 基本給 FROM D_10_給与 WHERE 年月=" & m_月.ToString("yyyyMM") & " AND 社員No=1")))
            End Using
        End Sub

        <Xunit.Fact>
        Public Sub 定額減税確認は月ごとの減税額を出す()
            Using db As New SalaryDb
                Seed(db)
                Dim y = m_月.Year
                ' The rows are a salary row with 年月 y06 and 種別 0 and a bonus row with y21 and 種別
                ' 1. They hold 3000 and 4000, and the total message must add them to 7000.
                db.Execute("INSERT INTO D_10_給与_控除 (会社CD,年月,種別,社員No,定額減税控除) VALUES (0," & y & "06,0,1,3000);" &
                           "INSERT INTO D_10_給与_控除 (会社CD,年月,種別,社員No,定額減税控除) VALUES (0," & y & "21,1,1,4000);")
                Dim frm = Open(db)
                社員(frm, 1)
                Dim shown As String = Nothing
                Using New Dialogs(Function(f)
                                      ' The confirmation form is recognized by its Name, not its
                                      ' type.
                                      If f.Name <> "frmSLY0102_定額減税確認" Then Return False
                                      Dim row = CType(f.Controls.Find("dgv_Info", True)(0), DataGridView).Rows(0)
                                      ' The first cell of row 0, its eighth cell and lbl_Msg2 are
                                      ' joined, so one assert checks the salary figure, the bonus
                                      ' figure and the total.
                                      shown = row.Cells(0).Value & "," & row.Cells(7).Value & "," & f.Controls.Find("lbl_Msg2", True)(0).Text
                                      f.Close()
                                      Return True
                                  End Function)
                    CType(Field(frm, "btn_定額減税確認"), Button).PerformClick()
                End Using
                Xunit.Assert.Equal("3000,4000,合計：7000", shown)
                frm.Dispose()
            End Using
        End Sub

    End Class

    ''' <summary>
    ''' Answers the modal windows a click opens: a form the handler takes, else a message box with the answer
    ''' (its button of that result is clicked). Works from a timer on the UI thread, which ticks inside the modal loop.
    ''' </summary>
    Friend Class Dialogs
        Implements IDisposable

        ''' <summary>
        ''' The timer starts in the constructor and ticks every 200 ms while the modal window's loop
        ''' runs.
        ''' </summary>
        Private WithEvents m_Timer As New Timer With {.Interval = 200}
        Private ReadOnly m_Handler As Func(Of Form, Boolean)
        Private ReadOnly m_Answer As DialogResult

        ''' <summary>
        ''' Dialogs must be created before the click that opens the modal, since nothing else drives
        ''' the timer.
        ''' </summary>
        Public Sub New(handler As Func(Of Form, Boolean), Optional answer As DialogResult = DialogResult.OK)
            m_Handler = handler
            m_Answer = answer
            m_Timer.Start()
        End Sub

        Private Sub Tick(sender As Object, e As EventArgs) Handles m_Timer.Tick
            ' The open forms are copied to a list first, because handling one can close a form and
            ' change OpenForms during the loop.
            For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                ' Only visible modal forms are handled. The form under test is never shown
                ' modally, so it is left alone.
                If Not f.Visible OrElse Not f.Modal Then Continue For
                ' The handler gets the first chance, and a form it takes ends this tick.
                If m_Handler IsNot Nothing AndAlso m_Handler(f) Then Return
                ' The message box is recognized by its type name as a string.
                If f.GetType().Name = "MessageBoxForm" Then
                    Dim btn = f.Controls.OfType(Of Button).FirstOrDefault(Function(b) b.DialogResult = m_Answer)
                    ' If no button carries the wanted result, the first button is clicked so the
                    ' box still closes.
                    If btn Is Nothing Then btn = f.Controls.OfType(Of Button).First()
                    btn.PerformClick()
                    Return
                End If
            Next
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            ' Stopping the timer keeps later dialogs in the same test from being answered by this
            ' instance.
            m_Timer.Stop()
            m_Timer.Dispose()
        End Sub
    End Class

End Namespace
