''' <summary>
''' 010 SLY9100_StaffMaster: an employee typed into frmSLY9100_従業員入力 with a spouse and dependants saves to M_09_社員 /
''' M_10_扶養 and reads back; the 2024 flat-rate tax cut is started (frmSLY9102, D_20_定額減税) and stopped.
''' </summary>
<Xunit.Collection("MasterPrograms")>
Public Class StaffMasterTests
    Implements Xunit.IClassFixture(Of SalaryDb)

    Private ReadOnly m_Db As SalaryDb

    Public Sub New(ByVal db As SalaryDb)
        m_Db = db
        Set_接続設定(db.ConnectionString)
    End Sub

    ''' <summary>
    ''' This runs a SELECT through cls_PelnotraCommonFunction against the fixture's database and
    ''' returns the first table of the DataSet it gives back.
    ''' </summary>
    Private Function Query(ByVal strSQL As String) As DataTable
        Dim clsICF As New SLY1000_MENU.cls_PelnotraCommonFunction
        clsICF.ConectionString = m_Db.ConnectionString
        Return clsICF.GetQueryDataSet(strSQL, "t_Tmp").Tables(0)
    End Function

    ''' <summary>Opens the form as the program starts it and chooses the employee in the list.</summary>
    Private Function Open(ByVal int社員No As Integer) As SLY9100_StaffMaster.frmSLY9100_従業員入力
        ' The form is shown the way the program starts it, and then the list row for the employee
        ' is clicked.
        Dim frm As New SLY9100_StaffMaster.frmSLY9100_従業員入力
        frm.Show()
        ' First throws when the employee is not in the list, which fails the test at this point.
        Dim row As DataGridViewRow = frm.dgv_従業員.Rows.Cast(Of DataGridViewRow).First(Function(r) CInt(r.Cells(0).Value) = int社員No)
        ' The click targets column 1 and runs inside Answer_Msg, so any box shown while the
        ' employee loads is answered instead of blocking the test.
        Answer_Msg(Sub() GetType(DataGridView).GetMethod("OnCellClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(frm.dgv_従業員, {New DataGridViewCellEventArgs(1, row.Index)}))
        Return frm
    End Function

    <Xunit.Fact>
    Public Sub EmployeeWithSpouseAndTwoDependantsSavesAndReadsBack()
        ' Employee 1 has no row inserted beforehand, so the form creates the employee when it
        ' saves.
        Dim frm As New SLY9100_StaffMaster.frmSLY9100_従業員入力
        frm.Show()
        frm.txt_社員番号.Value = 1
        frm.txt_氏名.Text = "鈴木一郎"
        frm.txt_KANA.Text = "スズキイチロウ"
        frm.cmb_性別.SelectedIndex = 0
        ' The birth year and day are chosen by value, but the month is chosen by index 4.
        frm.cmb_生年月日_年.SelectedValue = 1980 : frm.cmb_生年月日_月.SelectedIndex = 4 : frm.cmb_生年月日_日.SelectedValue = 12
        frm.txt_配偶者氏名.Text = "鈴木花子"
        frm.dte_配偶者生年月日.Value = New Date(1982, 5, 5)
        frm.rdo_配偶者同居2.Checked = True
        frm.cmb_配偶者区分.SelectedIndex = 1
        frm.txt_扶養家族氏名1.Text = "鈴木太郎" : frm.txt_扶養続柄1.Text = "長男" : frm.cmb_扶養同居区分1.SelectedIndex = 1
        ' The spouse plus these two dependants make the three M_10_扶養 rows that are counted after
        ' saving.
        frm.txt_扶養家族氏名2.Text = "鈴木次子" : frm.txt_扶養続柄2.Text = "長女" : frm.rb_扶養障害者2_B.Checked = True
        ' Entering 2 here must come back as 2 in txt_扶養等の数 when the employee is reopened.
        frm.txt_一般扶養親族.Value = 2
        Dim msgs As List(Of String) = Answer_Msg(Sub() frm.btn_登録.PerformClick())
        frm.Close()

        Xunit.Assert.Contains(msgs, Function(s) s.Contains("登録しました"))
        Xunit.Assert.Equal(3, Query("SELECT * FROM M_10_扶養 WHERE 会社CD=0 AND 社員No=1").Rows.Count)
        Dim frm2 As SLY9100_StaffMaster.frmSLY9100_従業員入力 = Open(1)
        ' After a saved employee is loaded, lbl_Mode must show 修正.
        Xunit.Assert.Equal("修正", frm2.lbl_Mode.Text)
        Xunit.Assert.Equal("鈴木一郎", frm2.txt_氏名.Text)
        Xunit.Assert.Equal("1980年", frm2.cmb_生年月日_年.Text)
        Xunit.Assert.Equal("鈴木花子", frm2.txt_配偶者氏名.Text)
        Xunit.Assert.True(frm2.rdo_配偶者同居2.Checked)
        Xunit.Assert.Equal(1, frm2.cmb_配偶者区分.SelectedIndex)
        Xunit.Assert.Equal("鈴木太郎", frm2.txt_扶養家族氏名1.Text)
        Xunit.Assert.Equal(1, frm2.cmb_扶養同居区分1.SelectedIndex)
        Xunit.Assert.Equal("長女", frm2.txt_扶養続柄2.Text)
        Xunit.Assert.True(frm2.rb_扶養障害者2_B.Checked)
        Xunit.Assert.Equal(2D, frm2.txt_扶養等の数.Value)
        frm2.Close()
    End Sub

    <Xunit.Fact>
    Public Sub SaveKeepsStaffCommentCountAndTaxCutState()
        ' STAFF_CMNT, 扶養等人数 and 定額減税区分CD are not entered in this fact. A save after only a name
        ' change must leave them as they were inserted.
        m_Db.Execute("INSERT INTO M_09_社員 (会社CD,社員No,氏名,STAFF_CMNT,扶養等人数,定額減税区分CD,登録日,削除済FLG) VALUES (0,2,'田中','xyz',3,1,20200401,0)")

        Dim frm As SLY9100_StaffMaster.frmSLY9100_従業員入力 = Open(2)
        frm.txt_氏名.Text = "田中二郎"
        Answer_Msg(Sub() frm.btn_登録.PerformClick())
        frm.Close()

        Dim row As DataRow = Query("SELECT * FROM M_09_社員 WHERE 会社CD=0 AND 社員No=2").Rows(0)
        Xunit.Assert.Equal("田中二郎", row("氏名"))
        Xunit.Assert.Equal("xyz", row("STAFF_CMNT"))
        Xunit.Assert.Equal(3, CInt(row("扶養等人数")))
        Xunit.Assert.Equal(1, CInt(row("定額減税区分CD")))
    End Sub

    <Xunit.Fact>
    Public Sub TaxCutStartCountsPeopleAndCreatesTheYearRow()
        ' The employee, the spouse and one dependant qualify; the second dependant earns over 480,000 yen.
        m_Db.Execute("INSERT INTO M_09_社員 (会社CD,社員No,氏名,削除済FLG) VALUES (0,3,'佐藤',0);" &
                     "INSERT INTO M_10_扶養 (会社CD,社員No,扶養区分,氏名,所得金額) VALUES (0,3,0,'佐藤妻',0);" &
                     "INSERT INTO M_10_扶養 (会社CD,社員No,扶養区分,氏名,所得金額) VALUES (0,3,1,'佐藤子',0);" &
                     "INSERT INTO M_10_扶養 (会社CD,社員No,扶養区分,氏名,所得金額) VALUES (0,3,2,'佐藤母',1000000)")
        ' Employee 3 is inserted without 定額減税区分CD, and the start button must be enabled for such
        ' an employee.
        Dim frm As SLY9100_StaffMaster.frmSLY9100_従業員入力 = Open(3)
        Xunit.Assert.True(frm.btn_定額減税開始.Enabled)
        Dim int人数 As Integer
        ' The timer can read the count only if btn_定額減税開始's click does not return until
        ' frmSLY9102_定額減税開始 closes. Each tick reads the dialog's person count and presses its OK
        ' button.
        Dim tmr As New Timer With {.Interval = 200}
        AddHandler tmr.Tick, Sub()
                                 For Each f As SLY9100_StaffMaster.frmSLY9102_定額減税開始 In Application.OpenForms.OfType(Of SLY9100_StaffMaster.frmSLY9102_定額減税開始).ToList()
                                     int人数 = CInt(f.txt_定額減税_対象者人数.Value)
                                     f.OK_Button.PerformClick()
                                 Next
                             End Sub
        tmr.Start()
        frm.btn_定額減税開始.PerformClick()
        tmr.Stop()

        ' Three people qualify: the employee, the spouse, and the dependant with 所得金額 0. The
        ' 1,000,000 earner is left out.
        Xunit.Assert.Equal(3, int人数)
        ' 定額減税区分CD 1 marks a started cut, and the employee's D_20_定額減税 row for 2024 holds 3 x
        ' 30,000 = 90,000.
        Xunit.Assert.Equal(1, CInt(Query("SELECT 定額減税区分CD FROM M_09_社員 WHERE 会社CD=0 AND 社員No=3").Rows(0)(0)))
        Dim d20 As DataTable = Query("SELECT 定額減税残額 FROM D_20_定額減税 WHERE 会社CD=0 AND 対象年=2024 AND 社員No=3")
        Xunit.Assert.Equal(90000D, CDec(d20.Rows(0)(0)))
        ' After starting, the form disables start and enables 解除.
        Xunit.Assert.False(frm.btn_定額減税開始.Enabled)
        Xunit.Assert.True(frm.btn_定額減税解除.Enabled)
        frm.Close()
    End Sub

    <Xunit.Fact>
    Public Sub TaxCutStopSetsReleasedAfterConfirming()
        ' Employee 4 is inserted with 定額減税区分CD already 1, the code the start fact produces.
        m_Db.Execute("INSERT INTO M_09_社員 (会社CD,社員No,氏名,定額減税区分CD,削除済FLG) VALUES (0,4,'高橋',1,0)")
        Dim frm As SLY9100_StaffMaster.frmSLY9100_従業員入力 = Open(4)

        ' The confirmation, whose text contains 解除します, is answered Yes. Afterward 定額減税区分CD must
        ' read 2.
        Dim msgs As List(Of String) = Answer_Msg(Sub() frm.btn_定額減税解除.PerformClick())
        frm.Close()

        Xunit.Assert.Contains(msgs, Function(s) s.Contains("解除します"))
        Xunit.Assert.Equal(2, CInt(Query("SELECT 定額減税区分CD FROM M_09_社員 WHERE 会社CD=0 AND 社員No=4").Rows(0)(0)))
    End Sub

    <Xunit.Fact>
    Public Sub NumberChangeMovesTheEmployeeAndHisRows()
        ' Employee 1005 has a spouse row and a D_20_定額減税 remainder of 60,000, so the fact can
        ' check that both move with the number.
        m_Db.Execute("INSERT INTO M_09_社員 (会社CD,社員No,氏名,削除済FLG) VALUES (0,1005,'伊藤',0);" &
                     "INSERT INTO M_10_扶養 (会社CD,社員No,扶養区分,氏名) VALUES (0,1005,0,'伊藤妻');" &
                     "INSERT INTO D_20_定額減税 (会社CD,対象年,社員No,定額減税残額) VALUES (0,2024,1005,60000)")
        Dim frm As SLY9100_StaffMaster.frmSLY9100_従業員入力 = Open(1005)
        ' The prompt for the new number is found as any open form other than frm that holds a
        ' TextBox. The timer types 5 into it and clicks the button whose DialogResult is OK.
        Dim tmr As New Timer With {.Interval = 200}
        AddHandler tmr.Tick, Sub()
                                 For Each f As Form In Application.OpenForms.Cast(Of Form).Where(Function(x) x IsNot frm AndAlso x.Controls.OfType(Of TextBox).Any()).ToList()
                                     f.Controls.OfType(Of TextBox).First().Text = "5"
                                     f.Controls.OfType(Of Button).First(Function(b) b.DialogResult = DialogResult.OK).PerformClick()
                                 Next
                             End Sub
        tmr.Start()
        frm.btn_社員番号変更.PerformClick()
        tmr.Stop()

        ' After the move, the form shows number 5 with the spouse read from the moved M_10_扶養 row.
        ' No M_09_社員 row keeps 1005, and the 60,000 remainder is found under 5.
        Xunit.Assert.Equal(5D, frm.txt_社員番号.Value)
        Xunit.Assert.Equal("伊藤妻", frm.txt_配偶者氏名.Text)
        Xunit.Assert.Equal(0, Query("SELECT * FROM M_09_社員 WHERE 社員No=1005").Rows.Count)
        Xunit.Assert.Equal(60000D, CDec(Query("SELECT 定額減税残額 FROM D_20_定額減税 WHERE 社員No=5").Rows(0)(0)))
        frm.Close()
    End Sub

    <Xunit.Fact>
    Public Sub GradeChosenFromTheLatestTableSetsTheGrade()
        ' 厚生年金 (種別 2): grades 1-5 from 行No 2, 月額 88,000 + 10,000 a grade; the older table's grade 9 must not show.
        Dim sb As New Text.StringBuilder("INSERT INTO M_92_計算率 (適用年月日,種別,表No,行No,列No,数値) VALUES (20200901,2,0,2,0,9);")
        ' This row fills 列No 4 of 行No 0 in the 20240401 table. The older table's value 9 sits in
        ' 行No 2, 列No 0, the cell that holds a grade.
        sb.Append("INSERT INTO M_92_計算率 (適用年月日,種別,表No,行No,列No,数値) VALUES (20240401,2,0,0,4,18.3);")
        For int等級 As Integer = 1 To 5
            ' These are 列No 0 to 3 of each grade's row: the grade, the 月額, and two amounts 5,000
            ' below and 5,000 above it. For grade 4 they are 4, 118,000, 113,000 and 123,000.
            Dim int列() As Integer = {int等級, 78000 + int等級 * 10000, 73000 + int等級 * 10000, 83000 + int等級 * 10000}
            For i As Integer = 0 To 3
                ' 行No is the grade plus one, so grades 1 to 5 fill rows 2 to 6.
                sb.Append("INSERT INTO M_92_計算率 (適用年月日,種別,表No,行No,列No,数値) VALUES (20240401,2,0," & (int等級 + 1) & "," & i & "," & int列(i) & ");")
            Next
        Next
        m_Db.Execute(sb.ToString & "INSERT INTO M_09_社員 (会社CD,社員No,氏名,削除済FLG) VALUES (0,6,'渡辺',0)")
        Dim frm As SLY9100_StaffMaster.frmSLY9100_従業員入力 = Open(6)

        frm.btn_厚生年金_等級.PerformClick()
        ' Only the five grades of the 20240401 table may be listed, so the older table's grade 9
        ' must be absent.
        Xunit.Assert.Equal(5, frm.dgv_厚生年金.Rows.Count)
        ' Grid row 3 is grade 4, whose 月額 is 78,000 + 4 x 10,000 = 118,000.
        Xunit.Assert.Equal(118000D, CDec(frm.dgv_厚生年金.Rows(3).Cells(1).Value))
        ' The double-click on row 3 is raised through the protected OnCellDoubleClick. It picks
        ' grade 4, which is saved and read back as txt_厚生年金_等級 4.
        GetType(DataGridView).GetMethod("OnCellDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(frm.dgv_厚生年金, {New DataGridViewCellEventArgs(0, 3)})
        Answer_Msg(Sub() frm.btn_登録.PerformClick())
        frm.Close()

        Dim frm2 As SLY9100_StaffMaster.frmSLY9100_従業員入力 = Open(6)
        Xunit.Assert.Equal(4D, frm2.txt_厚生年金_等級.Value)
        frm2.Close()
    End Sub
End Class
