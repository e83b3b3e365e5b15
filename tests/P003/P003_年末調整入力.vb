Imports SLY0200_NenmatuNyuryoku

''' <summary>The data of one employee's year: company, employee with spouse and a 19-year-old child, 2024 pay and bonus.</summary>
Public Class NenmatuDb
    Inherits SalaryDb

    ''' <summary>
    ''' The constructor adds one batch of SQL on top of what SalaryDb sets up. It inserts company 0,
    ''' department 1, employee 1, two M_10_扶養 rows (扶養区分 0 and 1), twelve monthly pay rows and one
    ''' bonus row. xUnit builds this fixture once for the test class, so every fact reads these same
    ''' rows.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Dim sb As New Text.StringBuilder
        sb.AppendLine("INSERT INTO M_01_会社 (会社CD,会社名称,保険料徴収方法,削除済FLG) VALUES (0,'テスト株式会社',2,0);")
        sb.AppendLine("INSERT INTO M_02_ITEM (ITEM区分,見出区分,SUB区分,ITEMCD,名称,有効FLG,削除済FLG) VALUES ('SLY_BUSYO',0,0,1,'営業部',0,0);")
        sb.AppendLine("INSERT INTO M_09_社員 (会社CD,社員No,氏名,生年月日,部署CD,有効FLG,削除済FLG,年末調整有無FLG,登録日,STAFF_CMNT) VALUES (0,1,'山田太郎',19800101,1,0,0,1,20200101,'');")
        sb.AppendLine("INSERT INTO M_10_扶養 (会社CD,社員No,扶養区分,氏名,生年月日,所得金額,同居FLG,障害者区分) VALUES (0,1,0,'山田花子',19820505,0,1,0);")
        sb.AppendLine("INSERT INTO M_10_扶養 (会社CD,社員No,扶養区分,氏名,生年月日,所得金額,同居FLG,障害者区分) VALUES (0,1,1,'山田一郎',20050601,0,1,0);")
        ' ToString("00") makes 年月 run from 202401 to 202412, each with 種別 0 and the same amounts.
        ' The year's monthly pay is therefore 350,000 x 12 = 4,200,000, and its withheld tax is
        ' 6,000 x 12 = 72,000.
        For m As Integer = 1 To 12
            sb.AppendLine("INSERT INTO D_10_給与 (会社CD,年月,種別,社員No,総支給金額,削除済FLG) VALUES (0,2024" & m.ToString("00") & ",0,1,350000,0);")
            sb.AppendLine("INSERT INTO D_10_給与_控除 (会社CD,年月,種別,社員No,社会保険合計,所得税,削除済FLG) VALUES (0,2024" & m.ToString("00") & ",0,1,52000,6000,0);")
        Next
        ' The bonus row is stored with 年月 202421 and 種別 1. Its 20,000 of tax brings the year's
        ' withholding to 72,000 + 20,000 = 92,000, the amount the first fact reads from row 2.
        sb.AppendLine("INSERT INTO D_10_給与 (会社CD,年月,種別,社員No,総支給金額,削除済FLG) VALUES (0,202421,1,1,600000,0);")
        sb.AppendLine("INSERT INTO D_10_給与_控除 (会社CD,年月,種別,社員No,社会保険合計,所得税,削除済FLG) VALUES (0,202421,1,1,90000,20000,0);")
        ' All statements go to the database in one Execute call, separated by the line breaks that
        ' AppendLine adds.
        Execute(sb.ToString)
    End Sub
End Class

''' <summary>
''' 003 SLY0200_NenmatuNyuryoku: frmSLY0200_年末調整入力 started with the menu's argument (start mode digit + yyyyMM),
''' an employee chosen in its list.
''' </summary>
Public Class P003_年末調整入力
    Implements Xunit.IClassFixture(Of NenmatuDb)

    Private ReadOnly m_Db As NenmatuDb

    ''' <summary>
    ''' xUnit runs this constructor before each fact. Each fact therefore starts with the forms
    ''' pointed at the fixture's database and with D_11_年末調整 empty. Without the DELETE, a row saved
    ''' by one fact would be read back by the next.
    ''' </summary>
    Public Sub New(ByVal db As NenmatuDb)
        m_Db = db
        Set_接続設定(db.ConnectionString)
        m_Db.Execute("DELETE FROM D_11_年末調整")
    End Sub

    ''' <summary>Starts the form as its program does, with the given command-line argument.</summary>
    Private Function Start(ByVal strArg As String) As frmSLY0200_年末調整入力
        ' My.Application is reached through the non-public static Application property of
        ' MyProject, so it is fetched by reflection from the form's assembly.
        Dim app As Object = GetType(frmSLY0200_年末調整入力).Assembly.GetType("SLY0200_NenmatuNyuryoku.My.MyProject") _
            .GetProperty("Application", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).GetValue(Nothing)
        ' This overwrites the non-public InternalCommandLine of that application object with a
        ' one-item collection, so strArg is the program's only command-line argument.
        GetType(ApplicationServices.ConsoleApplicationBase).GetProperty("InternalCommandLine", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
            .SetValue(app, New ObjectModel.ReadOnlyCollection(Of String)({strArg}))
        Dim frm As New frmSLY0200_年末調整入力
        ' Showing a form raises its Load event the first time. Any argument the form reads while
        ' loading must therefore be in place before this line.
        frm.Show()
        Return frm
    End Function

    ''' <summary>Clicks the employee's row in the list.</summary>
    Private Sub Click_社員(ByVal frm As frmSLY0200_年末調整入力, ByVal int社員No As Integer)
        ' The row is matched on the value of its first cell. First throws if no row has the
        ' number, which fails the test instead of clicking nothing.
        Dim row As DataGridViewRow = frm.dgv_従業員.Rows.Cast(Of DataGridViewRow).First(Function(r) CInt(r.Cells(0).Value) = int社員No)
        ' OnCellClick is protected, so reflection calls it to raise CellClick for column 0 of the
        ' row, as a click with the mouse would.
        GetType(DataGridView).GetMethod("OnCellClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
            .Invoke(frm.dgv_従業員, {New DataGridViewCellEventArgs(0, row.Index)})
    End Sub

    ''' <summary>Runs the action, answering each message box with Yes (or OK). Mono's boxes give their buttons no DialogResult,
    ''' so the button is found by its caption. Returns the boxes' texts.</summary>
    Private Function Answer_Yes(ByVal act As Action) As List(Of String)
        Dim lst As New List(Of String)
        ' This is a Forms timer, so its Tick arrives through the message loop. A modal box opened
        ' by act runs its own loop, which keeps the ticks coming every 200 ms while act is
        ' blocked.
        Dim tmr As New Timer With {.Interval = 200}
        AddHandler tmr.Tick, Sub()
                                 ' ToList copies OpenForms first, because clicking a box's button
                                 ' closes it and changes the collection during the loop.
                                 For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                     If f.GetType().Name.Contains("MessageBox") Then
                                         ' msgbox_text is looked up as a non-public field of the
                                         ' box's type. When the field is absent, the entry holds
                                         ' only a space and the caption, which is why callers
                                         ' search the texts with Contains.
                                         Dim fi As Reflection.FieldInfo = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                                         lst.Add(If(fi IsNot Nothing, CStr(fi.GetValue(f)), "") & " " & f.Text)
                                         ' Each button's & mnemonic marker is removed before its
                                         ' caption is compared. A box whose buttons have none of
                                         ' the three captions makes First throw inside the Tick
                                         ' handler.
                                         f.Controls.OfType(Of Button).First(Function(b) {"Yes", "OK", "はい"}.Contains(b.Text.Replace("&", ""))).PerformClick()
                                     End If
                                 Next
                             End Sub
        tmr.Start()
        Try
            act()
        Finally
            ' The timer is stopped and disposed even when act throws, so no tick can click a box
            ' opened later by another fact.
            tmr.Stop()
            tmr.Dispose()
        End Try
        Return lst
    End Function

    ''' <summary>
    ''' This reads one dgv_年末調整 cell as Decimal by row and column index. For example, row 2 column 1
    ''' holds the year's pay, and row 23 column 2 holds the computed tax.
    ''' </summary>
    Private Function Cell(ByVal frm As frmSLY0200_年末調整入力, ByVal intRow As Integer, ByVal intCol As Integer) As Decimal
        Return CDec(frm.dgv_年末調整.Rows(intRow).Cells(intCol).Value)
    End Function

    <Xunit.Fact>
    Public Sub YearAndEmployeeShowTotalsAndDeductionsRecomputeTax()
        ' The argument is the start-mode digit 0 followed by yyyyMM 202412.
        ' ExpiredStartModeDisablesSave starts with the digit 1 instead.
        Dim frm As frmSLY0200_年末調整入力 = Start("0202412")
        Click_社員(frm, 1)
        Xunit.Assert.Equal("山田太郎", frm.txt_氏名.Text)
        Xunit.Assert.Equal(4800000D, Cell(frm, 2, 1))      ' 給与 350,000 x 12 + 賞与 600,000
        Xunit.Assert.Equal(92000D, Cell(frm, 2, 2))        ' 源泉徴収税額
        Xunit.Assert.Equal(3400000D, Cell(frm, 3, 1))      ' 給与所得控除後 (1,200,000 x 3.2 - 440,000)
        Xunit.Assert.Equal(2204000D, Cell(frm, 15, 1))     ' 社保 714,000 + 配偶者 380,000 + 特定扶養 630,000 + 基礎 480,000
        ' The amount that the trailing comment multiplies is 3,400,000 - 2,204,000 = 1,196,000.
        ' The product 61,055.8 is shown as 61,000, a whole hundred.
        Xunit.Assert.Equal(61000D, Cell(frm, 23, 2))       ' 1,196,000 x 5% x 102.1%
        ' Row 24 column 2 is the withheld 92,000 minus the computed 61,000.
        Xunit.Assert.Equal(31000D, Cell(frm, 24, 2))

        ' Only Value is set, with no focus change or keys, and the sheet must still recompute. The
        ' 40,000 more of deduction lowers the taxable amount from 1,196,000 to 1,156,000.
        frm.txt_生命保険料1.Value = 100000D                 ' 新制度一般 80,000円超 → 40,000
        Xunit.Assert.Equal(40000D, Cell(frm, 9, 1))
        Xunit.Assert.Equal(59000D, Cell(frm, 23, 2))       ' 1,156,000 x 5% x 102.1%
        ' 92,000 - 59,000 = 33,000.
        Xunit.Assert.Equal(33000D, Cell(frm, 24, 2))
        frm.Close()
    End Sub

    <Xunit.Fact>
    Public Sub SavedAdjustmentReadsBackOnReopening()
        Dim frm As frmSLY0200_年末調整入力 = Start("0202412")
        Click_社員(frm, 1)
        frm.txt_生命保険料1.Value = 100000D
        ' PerformClick on the option button checks it, the same as a user's click.
        frm.opt_寡婦04.PerformClick()
        ' The previous-job date and income are filled in after Chk_前職情報 is checked.
        frm.Chk_前職情報.Checked = True
        frm.txt_前職所得.Value = 1000000D
        frm.cmb_前職退職日付_年.SelectedValue = 2024
        frm.cmb_前職退職日付_月.SelectedValue = 3
        frm.cmb_前職退職日付_日.SelectedValue = 31
        ' The save runs inside Answer_Yes, so each box it shows is answered and PerformClick can
        ' return. The texts are kept so the 登録しました notice can be checked.
        Dim msgs As List(Of String) = Answer_Yes(Sub() frm.btn_登録.PerformClick())
        frm.Close()
        Xunit.Assert.Contains(msgs, Function(s) s.Contains("登録しました"))

        ' A second form instance reads what the first one saved. The constructor's DELETE ran only
        ' before this fact, so the row read here is the one just saved.
        Dim frm2 As frmSLY0200_年末調整入力 = Start("0202412")
        Click_社員(frm2, 1)
        Xunit.Assert.Equal(100000D, CDec(frm2.txt_生命保険料1.Value))
        Xunit.Assert.True(frm2.opt_寡婦04.Checked)
        Xunit.Assert.Equal(31, CInt(frm2.cmb_前職退職日付_日.SelectedValue))
        Xunit.Assert.Equal(5200000D, Cell(frm2, 0, 1))     ' 給与 4,200,000 + 前職 1,000,000
        ' 1,606,000 x 5% = 80,300, and x 1.021 = 81,986.3, which is shown as 81,900, a whole
        ' hundred as in the other facts.
        Xunit.Assert.Equal(81900D, Cell(frm2, 23, 2))      ' 給与所得控除後 4,200,000, ひとり親 350,000: 1,606,000 x 5% x 102.1%
        frm2.Close()
    End Sub

    <Xunit.Fact>
    Public Sub DeleteRemovesTheYearsRow()
        Dim frm As frmSLY0200_年末調整入力 = Start("0202412")
        Click_社員(frm, 1)
        ' A row must exist before it can be deleted, so the fact saves first and ignores that
        ' save's messages.
        Answer_Yes(Sub() frm.btn_登録.PerformClick())
        Dim msgs As List(Of String) = Answer_Yes(Sub() frm.btn_削除.PerformClick())
        Xunit.Assert.Contains(msgs, Function(s) s.Contains("削除しますか"))
        ' An empty txt_氏名 shows that the form cleared the employee after the delete.
        Xunit.Assert.Equal("", frm.txt_氏名.Text)
        frm.Close()
        ' The count comes from a direct SqlClient query, not through the form, so the check does
        ' not depend on the form's own reading of the row.
        Using cn As New SqlClient.SqlConnection(m_Db.ConnectionString)
            cn.Open()
            Using cmd As New SqlClient.SqlCommand("SELECT COUNT(*) FROM D_11_年末調整 WHERE 年=2024 AND 社員No=1", cn)
                Xunit.Assert.Equal(0, CInt(cmd.ExecuteScalar()))
            End Using
        End Using
    End Sub

    <Xunit.Fact>
    Public Sub FlatRateCut2024TakesThirtyThousandPerPerson()
        Dim frm As frmSLY0200_年末調整入力 = Start("0202412")
        Click_社員(frm, 1)
        ' Checking the box alone must recompute the sheet. Three people at 30,000 each gives
        ' 90,000 in row 20.
        frm.chk_年末定額減税実行.Checked = True             ' 本人 + 配偶者 + 扶養親族 1人
        Xunit.Assert.Equal(90000D, Cell(frm, 20, 2))
        ' 59,800 is 1,196,000 x 5% before the 102.1%. The cut covers it, so 90,000 - 59,800 =
        ' 30,200 is left over, the tax in row 23 drops to 0, and row 24 refunds all 92,000
        ' withheld.
        Xunit.Assert.Equal(30200D, Cell(frm, 22, 2))       ' 年調所得税額 59,800 を超える分
        Xunit.Assert.Equal(0D, Cell(frm, 23, 2))
        Xunit.Assert.Equal(92000D, Cell(frm, 24, 2))
        frm.Close()
    End Sub

    <Xunit.Fact>
    Public Sub EmployeeShownBeforeReloadsAfterAnUnknownNumber()
        Dim frm As frmSLY0200_年末調整入力 = Start("0202412")
        Click_社員(frm, 1)
        ' No focus change happens in the test, so the Validated that leaving the box would raise
        ' is raised next by reflection.
        frm.txt_社員番号.Value = 99D                        ' typed, then Tab
        ' Employee 99 has no M_09_社員 row, so Validated brings a box whose text contains 登録されていません
        ' and clears the name.
        Dim msgs As List(Of String) = Answer_Yes(Sub() GetType(Control).GetMethod("OnValidated", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
            .Invoke(frm.txt_社員番号, {EventArgs.Empty}))
        Xunit.Assert.Contains(msgs, Function(s) s.Contains("登録されていません"))
        Xunit.Assert.Equal("", frm.txt_氏名.Text)
        ' Clicking employee 1 again must load the person and the sheet afresh, not keep the
        ' cleared state.
        Click_社員(frm, 1)
        Xunit.Assert.Equal("山田太郎", frm.txt_氏名.Text)
        Xunit.Assert.Equal(4800000D, Cell(frm, 2, 1))
        frm.Close()
    End Sub

    <Xunit.Fact>
    Public Sub ExpiredStartModeDisablesSave()
        ' This uses the same year and month as the other facts, with start-mode digit 1.
        Dim frm As frmSLY0200_年末調整入力 = Start("1202412")
        Xunit.Assert.False(frm.btn_登録.Enabled)
        frm.Close()
    End Sub
End Class
