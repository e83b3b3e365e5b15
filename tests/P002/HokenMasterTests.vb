''' <summary>
''' 002 SLY9200_HokenMaster: the rate tables typed in for two effective dates, shown per date, edited and saved with F9,
''' recalculated by the 健康保険 batch start, and locked in a read-only start.
''' </summary>
<Xunit.Collection("MasterPrograms")>
Public Class HokenMasterTests
    Implements Xunit.IClassFixture(Of SalaryDb)

    ''' <summary>
    ''' A single database is shared by the class; the constructor resets the rate tables before each
    ''' test.
    ''' </summary>
    Private ReadOnly m_Db As SalaryDb

    Public Sub New(ByVal db As SalaryDb)
        m_Db = db
        Set_接続設定(db.ConnectionString)
        ' The company's 保険料都道府県 is 東京都, so the form reads that column of M_93 for each date.
        m_Db.Execute("DELETE FROM M_01_会社; DELETE FROM M_91_計算率適用日付; DELETE FROM M_92_計算率; DELETE FROM M_93_県別保険率;" &
                     " INSERT INTO M_01_会社 (会社CD, 会社名称, 保険料都道府県) VALUES (0, 'テスト', '東京都');" &
                     " INSERT INTO M_93_県別保険率 (適用年月日, 北海道, 東京都) VALUES (20230401, 104.0, 100.0);" &
                     " INSERT INTO M_93_県別保険率 (適用年月日, 北海道, 東京都) VALUES (20240401, 102.1, 99.8)")
        For Each d As Integer In {20230401, 20240401}
            ' n is 0 for 20230401 and 1 for 20240401, so each date's values can be told apart,
            ' e.g. row 5, column 1 is 58000 for the older date and 60000 for the newer.
            Dim n As Integer = IIf(d = 20230401, 0, 1)
            For k As Integer = 0 To 3
                ' One applicable-date row for each 種別 0 to 3, per date.
                m_Db.Execute("INSERT INTO M_91_計算率適用日付 (種別, 適用年月日, 有効FLG, 削除済FLG) VALUES (" & k & "," & d & ",0,0)")
            Next
            ' 種別, 表No, 行No, 列No, 数値
            For Each v As Double() In {New Double() {0, 0, 1, 4, 50 - n * 0.1}, New Double() {0, 0, 5, 0, 1}, New Double() {0, 0, 5, 1, 58000 + n * 2000},
                                        New Double() {1, 2, 0, 0, 88000 + n * 1000}, New Double() {1, 2, 0, 1, 89000 + n * 1000},
                                        New Double() {1, 4, 1, 1, 68 + n}, New Double() {1, 5, 0, 0, 10.21 + n},
                                        New Double() {2, 0, 1, 4, 90 + n * 1.5}, New Double() {2, 0, 5, 0, 1}, New Double() {2, 0, 5, 1, 88000 + n * 5000},
                                        New Double() {3, 0, 0, 1, 5 + n}, New Double() {3, 0, 0, 3, 6 + n}}
                ' Every value is stored with 型区分CD 0.
                m_Db.Execute("INSERT INTO M_92_計算率 (種別, 適用年月日, 表No, 行No, 列No, 型区分CD, 数値) VALUES (" &
                             v(0) & "," & d & "," & v(1) & "," & v(2) & "," & v(3) & ",0," & v(4) & ")")
            Next
        Next
    End Sub

    ''' <summary>Starts the form as the program does, with the given first argument.</summary>
    Private Function Start(ByVal strArg As String) As SLY9200_HokenMaster.SLY9200_保険率所得税率マスタ
        ' Sets the command line through a non-public property, so the form sees strArg as its
        ' first argument when it loads.
        Dim app As Object = SLY9200_HokenMaster.My.MyProject.Application
        GetType(Microsoft.VisualBasic.ApplicationServices.ConsoleApplicationBase).GetProperty("InternalCommandLine", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
            .SetValue(app, New ObjectModel.ReadOnlyCollection(Of String)({strArg}))
        Dim frm As New SLY9200_HokenMaster.SLY9200_保険率所得税率マスタ
        frm.Show()
        Return frm
    End Function

    Private Shared Function Cell(ByVal spd As FarPoint.Win.Spread.FpSpread, ByVal r As Integer, ByVal c As Integer) As Decimal
        ' Removes thousands separators before Val, so an empty cell reads as 0.
        Return CDec(Val(Replace(Convert.ToString(spd.ActiveSheet.GetValue(r, c)), ",", "")))
    End Function

    <Xunit.Fact>
    Public Sub EachTabShowsTheTableOfTheChosenDate()
        Dim frm = Start("SYSTEM")
        ' The form opens on the newest date, 20240401; the values expected are the n = 1 ones.
        Xunit.Assert.Equal(60000D, Cell(frm.spd_保険1, 5, 1))
        Xunit.Assert.Equal(99.8D, Cell(frm.spd_保険1, 0, 4))          ' 東京都 from M_93
        Xunit.Assert.Equal(2994D, Cell(frm.spd_保険1, 5, 4))          ' 60,000 × 49.9‰
        Xunit.Assert.Equal(89000D, Cell(frm.spd_所得税_表2, 0, 0))
        Xunit.Assert.Equal(91.5D, Cell(frm.spd_厚生年金, 1, 4))
        Xunit.Assert.Equal(6D, Cell(frm.spd_雇用保険, 0, 1))

        For Each cmb As ComboBox In {frm.cmb_適用年月_健康保険, frm.cmb_適用年月_所得税, frm.cmb_適用年月_厚生年金, frm.cmb_適用年月_雇用保険}
            ' Index 1 is the older date, 20230401, on every tab.
            cmb.SelectedIndex = 1
        Next
        Xunit.Assert.Equal(58000D, Cell(frm.spd_保険1, 5, 1))
        Xunit.Assert.Equal(100D, Cell(frm.spd_保険1, 0, 4))
        Xunit.Assert.Equal(2900D, Cell(frm.spd_保険1, 5, 4))
        Xunit.Assert.Equal(88000D, Cell(frm.spd_所得税_表2, 0, 0))
        Xunit.Assert.Equal(68D, Cell(frm.spd_所得税_表4, 1, 1))
        Xunit.Assert.Equal(10.21D, Cell(frm.spd_所得税_表5, 0, 0))
        Xunit.Assert.Equal(88000D, Cell(frm.spd_厚生年金, 5, 1))
        Xunit.Assert.Equal(5D, Cell(frm.spd_雇用保険, 0, 1))
        Xunit.Assert.Equal(frm.cmb_適用年月_健康保険.Text, frm.lbl_適用年月_健康保険.Text)
        frm.Close()
    End Sub

    <Xunit.Fact>
    Public Sub CellTypedInAndSavedWithF9ReadsBackAfterRestart()
        Dim frm = Start("SYSTEM")
        frm.TabControl1.SelectedTab = frm.雇用保険率
        Dim spd As FarPoint.Win.Spread.FpSpread = frm.spd_雇用保険
        ' The indexer takes column first, so this is row 0, column 2, read back below as Cell(spd,
        ' 0, 2).
        spd.CurrentCell = spd(2, 0)
        Xunit.Assert.True(spd.BeginEdit(True))
        spd.EditingControl.Text = "7.25"
        spd.EndEdit()
        ' Answer_Msg gathers the message boxes the save shows; a successful save shows none and
        ' only sets the label.
        Dim msgs As List(Of String) = Answer_Msg(Sub() frm.btn_登録.PerformClick())
        Xunit.Assert.Empty(msgs)
        Xunit.Assert.Equal("登録しました。", frm.lbl_Message.Text)
        frm.Close()

        Dim frm2 = Start("SYSTEM")
        Xunit.Assert.Equal(7.25D, Cell(frm2.spd_雇用保険, 0, 2))
        ' Column 1 still holds its seeded value, and the older date's column 2 is 0, so the save
        ' changed only the shown date and cell.
        Xunit.Assert.Equal(6D, Cell(frm2.spd_雇用保険, 0, 1))
        frm2.cmb_適用年月_雇用保険.SelectedIndex = 1
        Xunit.Assert.Equal(0D, Cell(frm2.spd_雇用保険, 0, 2))
        frm2.Close()
    End Sub

    <Xunit.Fact>
    Public Sub ReadOnlyStartLocksTheSheets()
        ' Any argument other than SYSTEM here gives the read-only start.
        Dim frm = Start("0")
        Xunit.Assert.False(frm.btn_登録.Visible)
        For Each spd As FarPoint.Win.Spread.FpSpread In {frm.spd_保険1, frm.spd_厚生年金, frm.spd_雇用保険, frm.spd_所得税_表2, frm.spd_所得税_表4, frm.spd_所得税_表5}
            Xunit.Assert.Equal(FarPoint.Win.Spread.OperationMode.ReadOnly, spd.ActiveSheet.OperationMode)
        Next
        frm.TabControl1.SelectedTab = frm.雇用保険率
        frm.spd_雇用保険.CurrentCell = frm.spd_雇用保険(1, 0)
        ' BeginEdit returns False on a read-only sheet.
        Xunit.Assert.False(frm.spd_雇用保険.BeginEdit(True))
        frm.Close()
    End Sub

    <Xunit.Fact>
    Public Sub HealthBatchWritesPremiumsOfEachGradeFromTheRates()
        ' The batch ends its process (End), so it runs as the company master starts it: a process with the argument 健康保険.
        Dim strBin As String = AppDomain.CurrentDomain.BaseDirectory
        ' A private copy of the program's files, with its own config left out and rewritten below
        ' to point at this test's database.
        Dim strDir As String = IO.Path.Combine(IO.Path.GetTempPath(), "p002_" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(strDir)
        For Each f As String In IO.Directory.GetFiles(strBin)
            If {".dll", ".so", ".exe", ".config"}.Contains(IO.Path.GetExtension(f)) AndAlso Not IO.Path.GetFileName(f).StartsWith("SLY9200_HokenMaster.exe.") Then IO.File.Copy(f, IO.Path.Combine(strDir, IO.Path.GetFileName(f)))
        Next
        IO.File.WriteAllText(IO.Path.Combine(strDir, "SLY9200_HokenMaster.exe.config"),
            "<?xml version=""1.0""?><configuration><connectionStrings><add name=""Salary"" connectionString=""" & m_Db.ConnectionString & """ providerName=""System.Data.SqlClient"" /></connectionStrings></configuration>")
        SqlClient.SqlConnection.ClearAllPools()

        Dim psi As New ProcessStartInfo("mono", """" & IO.Path.Combine(strDir, "SLY9200_HokenMaster.exe") & """ 健康保険") With {.UseShellExecute = False}
        psi.EnvironmentVariables("SystemDrive") = strDir
        psi.EnvironmentVariables("MONO_IOMAP") = "all"
        Using p As Process = Process.Start(psi)
            ' Waits up to two minutes, then kills the process; the rows read below show whether
            ' the batch wrote them.
            If Not p.WaitForExit(120000) Then p.Kill()
        End Using
        IO.Directory.Delete(strDir, True)

        Dim dt As New DataTable
        Using da As New SqlClient.SqlDataAdapter("SELECT 適用年月日, 数値 FROM M_92_計算率 WHERE 種別=0 AND 表No=0 AND 行No=5 AND 列No=4 ORDER BY 適用年月日", m_Db.ConnectionString)
            da.Fill(dt)
        End Using
        Xunit.Assert.Equal(2, dt.Rows.Count)
        ' Premium = grade amount × rate / 1000: 58000 × 50 / 1000 = 2900 for the older date and
        ' 60000 × 49.9 / 1000 = 2994 for the newer, the same values the form shows.
        Xunit.Assert.Equal(58000D * 50D / 1000D, CDec(dt.Rows(0)("数値")))
        Xunit.Assert.Equal(60000D * 49.9D / 1000D, CDec(dt.Rows(1)("数値")))
    End Sub
End Class
