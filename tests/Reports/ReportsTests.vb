''' <summary>
''' 005's salary reports run from their callers (the payslip program SLY0500_kyuyoInsatu, the menu's report
''' runners in rptPrint) on salary rows of April 2024 and a bonus, and the pages their preview shows.
''' </summary>
<Xunit.Collection("Reports")>
Public Class ReportsTests
    Implements Xunit.IClassFixture(Of SalaryDb)

    Private ReadOnly m_db As SalaryDb

    ''' <summary>
    ''' xUnit runs this before each fact. Rows that one fact adds, such as employee 3 or the deleted
    ''' deduction row, are gone again for the next.
    ''' </summary>
    Public Sub New(ByVal db As SalaryDb)
        m_db = db
        Dim sql As New Text.StringBuilder
        ' Only the SLY_BUSYO rows of M_02_ITEM are removed. Item rows of other ITEM区分 stay and
        ' provide the captions the payslip shows.
        sql.AppendLine("DELETE FROM M_01_会社; DELETE FROM M_02_ITEM WHERE ITEM区分='SLY_BUSYO'; DELETE FROM M_05_給与; DELETE FROM M_09_社員; DELETE FROM D_10_給与; DELETE FROM D_10_給与_控除;")
        sql.AppendLine("INSERT INTO M_01_会社 (会社CD, 会社名称, 住所, 削除済FLG) VALUES (0, N'ペルノトラ商事', N'東京都千代田区1-1', 0);")
        ' The item captions are the rows db/Salary.sql ships; a department is typed in.
        sql.AppendLine("INSERT INTO M_02_ITEM (ITEM区分, 見出区分, SUB区分, ITEMCD, 名称, 有効FLG, 削除済FLG) VALUES ('SLY_BUSYO', 0, 0, 1, N'総務部', 0, 0);")
        ' There are two runs: 給与月 4 with 給与区分 1, and the bonus as 給与月 21 with 給与区分 2. The bonus
        ' has no collection period, given as 0, 0.
        sql.AppendLine("INSERT INTO M_05_給与 (会社CD, 給与年, 給与月, 給与区分, 支払日, 給与集計期間開始, 給与集計期間終了, 支払タイトル) VALUES (0, 2024, 4, 1, 20240425, 20240321, 20240420, N'令和06年4月勤務分給与'), (0, 2024, 21, 2, 20240710, 0, 0, N'令和06年分賞与');")
        ' Employee 2 is stored with no bank, branch or account number and with account type 0.
        sql.AppendLine("INSERT INTO M_09_社員 (会社CD, 社員No, 氏名, 性別CD, 部署CD, 銀行名, 支店名, 口座種別CD, 口座番号, 削除済FLG) VALUES (0, 1, N'佐藤一郎', 1, 1, N'みずほ銀行', N'本店', 1, '1234567', 0), (0, 2, N'鈴木花子', 2, 1, NULL, NULL, 0, NULL, 0);")
        sql.AppendLine("INSERT INTO D_10_給与 (会社CD, 年月, 種別, 社員No, 部署CD, 氏名, 出勤日数, 基本給, 支給2, 総支給金額, 控除合計額, 差引支給額, 銀行1振込額, 現金支給額, 削除済FLG) VALUES")
        ' Employee 1's April pay goes wholly to the bank (254,500), and employee 2's is paid
        ' wholly in cash (218,000). The cash and bank list facts depend on this split.
        sql.AppendLine(" (0, 202404, 0, 1, 1, N'佐藤一郎', 21, 300000, 20000, 320000, 65500, 254500, 254500, 0, 0),")
        sql.AppendLine(" (0, 202421, 1, 1, 1, N'佐藤一郎', 0, 500000, 0, 500000, 90000, 410000, 410000, 0, 0),")
        sql.AppendLine(" (0, 202404, 0, 2, 1, N'鈴木花子', 20, 218000, 0, 218000, 0, 218000, 0, 218000, 0);")
        sql.AppendLine("INSERT INTO D_10_給与_控除 (会社CD, 年月, 種別, 社員No, 健康保険, 介護保険料, 厚生年金, 所得税, 住民税, 定額減税控除, 定額減税残額) VALUES")
        ' Employee 1's April income tax is 7,500 with a 3,000 flat cut and 27,000 of the cut left.
        ' Employee 2's deduction row is all zeros.
        sql.AppendLine(" (0, 202404, 0, 1, 17000, 3000, 31000, 7500, 10000, 3000, 27000), (0, 202421, 1, 1, 25000, 4000, 46000, 15000, 0, 0, 0), (0, 202404, 0, 2, 0, 0, 0, 0, 0, 0, 0);")
        m_db.Execute(sql.ToString)
    End Sub

    ''' <summary>
    ''' The field is Shared, so every fact in the class reuses the one UI thread and control that
    ''' the first OnUi call creates.
    ''' </summary>
    Private Shared s_ui As Control

    ''' <summary>
    ''' Runs a test's body on one thread with a message loop, the same for every test (Mono's X11 forms keep to
    ''' the thread that made the first one).
    ''' </summary>
    Private Shared Sub OnUi(ByVal body As Action)
        If s_ui Is Nothing Then
            ' The caller waits on this event until the control's handle exists, because
            ' Control.Invoke cannot be used on a control without a handle.
            Dim ready As New Threading.ManualResetEvent(False)
            Dim t As New Threading.Thread(Sub()
                                              s_ui = New Control()
                                              s_ui.CreateControl()
                                              ready.Set()
                                              ' Application.Run without a form keeps the thread's
                                              ' message loop running for the rest of the process.
                                              ' IsBackground lets the process exit while it still
                                              ' runs.
                                              Application.Run()
                                          End Sub) With {.IsBackground = True}
            ' Windows Forms controls need a single-threaded apartment, so the state is set before
            ' Start.
            t.SetApartmentState(Threading.ApartmentState.STA)
            t.Start()
            ready.WaitOne()
        End If
        Dim err As Exception = Nothing
        ' Invoke blocks until body has finished on the UI thread. An exception is caught there and
        ' kept in err, so it does not end the UI thread's loop.
        s_ui.Invoke(Sub()
                        Try
                            body()
                        Catch ex As Exception
                            err = ex
                        End Try
                    End Sub)
        ' ExceptionDispatchInfo rethrows on the test's thread with the original stack trace, so a
        ' failed assertion is reported where it failed.
        If err IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(err).Throw()
    End Sub

    ''' <summary>"name=text" of every text the preview's pages show.</summary>
    Private Shared Function Shown(ByVal frm As SLY1000_MENU.rptPreview) As List(Of String)
        ' This flattens the items of all pages into "name=text" strings. Items whose Text is
        ' Nothing are dropped, but empty text stays as "name=", which the bank list fact depends
        ' on.
        Dim lst As List(Of String) = frm.arv_プレビュー.Document.Pages.SelectMany(Function(p) p.Items).Where(Function(it) it.Text IsNot Nothing).Select(Function(it) it.Name & "=" & it.Text).ToList()
        ' The preview is closed before returning, so no call leaves a preview open on the shared
        ' UI thread.
        frm.Close()
        Return lst
    End Function

    <Xunit.Fact>
    Public Sub PayslipProgramShowsTheMonthOfItsArgument()
        OnUi(Sub()
                 ' frmSLY0100's print button: 種別 & 給与年 & Format(給与月, "00") & 社員No.
                 Dim shownTexts = Shown(SLY0100_KyuyoNyuryoku.SLY0500_kyuyoInsatu.Show_明細(m_db.ConnectionString, 0 & 2024 & Format(4, "00") & 1))

                 Xunit.Assert.Contains("TextBox16=300,000", shownTexts)          ' 基本給
                 Xunit.Assert.Contains("lbl_支給2=時間外", shownTexts)            ' caption from M_02_ITEM
                 ' 17,000 健康保険 + 3,000 介護保険料 = 20,000.
                 Xunit.Assert.Contains("TextBox36=20,000", shownTexts)           ' =健康保険+介護保険料
                 ' 7,500 income tax - 3,000 flat cut = 4,500.
                 Xunit.Assert.Contains("TextBox43=4,500", shownTexts)            ' =所得税-定額減税控除
                 Xunit.Assert.Contains("txt_定額減税=3,000", shownTexts)          ' shown in a month with a flat tax cut
                 Xunit.Assert.Contains("txt_年月=令和06年4月勤務分給与", shownTexts)
                 Xunit.Assert.Contains("lbl_会社名=ペルノトラ商事", shownTexts)
                 Xunit.Assert.DoesNotContain("TextBox16=500,000", shownTexts)    ' the bonus is another run
                 ' The bonus run (種別 1, 月 21) takes its captions from the bonus items.
                 Xunit.Assert.Contains("lbl_支給1=賞与", Shown(SLY0100_KyuyoNyuryoku.SLY0500_kyuyoInsatu.Show_明細(m_db.ConnectionString, 1 & 2024 & 21 & 1)))
             End Sub)
    End Sub

    <Xunit.Fact>
    Public Sub WageLedgerShowsTheYearOfOneEmployeeWithTotals()
        OnUi(Sub()
                 ' Employee 1's 300,000 April 基本給 and 500,000 bonus add up to the 800,000 in
                 ' txt_合計支給1. The grand totals use 総支給金額 instead, so April counts as 320,000
                 ' there.
                 Dim shownTexts = Shown(SLY1000_MENU.Print_賃金台帳(m_db.ConnectionString, 0, 2024, 1))

                 Xunit.Assert.Contains("txt_氏名=佐藤一郎", shownTexts)
                 Xunit.Assert.Contains("txt_性別=男性", shownTexts)
                 Xunit.Assert.Contains("txt_4月支給1=300,000", shownTexts)
                 Xunit.Assert.Contains("txt_賞与1支給1=500,000", shownTexts)
                 Xunit.Assert.Contains("txt_合計支給1=800,000", shownTexts)
                 ' 320,000 + 500,000 paid; 65,500 + 90,000 deducted (income tax net of the flat tax cut).
                 Xunit.Assert.Contains("txt_支給総合計=820,000", shownTexts)
                 ' 820,000 paid - (65,500 + 90,000) = 820,000 - 155,500 = 664,500.
                 Xunit.Assert.Contains("txt_差引総合計=664,500", shownTexts)
             End Sub)
    End Sub

    <Xunit.Fact>
    Public Sub MonthlyLedgerListsTheMonthsEmployees()
        ' 鈴木花子 has no deduction row, so her deduction cells are empty, not 佐藤一郎's amounts.
        m_db.Execute("DELETE FROM D_10_給与_控除 WHERE 社員No=2")
        OnUi(Sub()
                 ' Both employees have an April row of 種別 0, so each gets a heading column with
                 ' the sex taken from 性別CD.
                 Dim shownTexts = Shown(SLY1000_MENU.Print_社員一覧賃金台帳(m_db.ConnectionString, 0, 2024, 4, 0, 0))

                 Xunit.Assert.Contains("lbl_hd11=佐藤一郎(男)", shownTexts)
                 Xunit.Assert.Contains("lbl_hd12=鈴木花子(女)", shownTexts)
                 Xunit.Assert.Contains("txt_Data1=300,000", shownTexts)
                 ' 300,000 + 218,000 = 518,000.
                 Xunit.Assert.Contains("txt_合計=518,000", shownTexts)           ' 基本給 of both
                 Xunit.Assert.DoesNotContain("txt_Data2=31,000", shownTexts)     ' 佐藤一郎's 厚生年金
             End Sub)
    End Sub

    <Xunit.Fact>
    Public Sub CashListSplitsCashPayIntoNotesAndCoins()
        OnUi(Sub()
                 ' Only employee 2 has 現金支給額. The 218,000 splits into 21 x 10,000 = 210,000, then
                 ' 1 x 5,000, then 3 x 1,000.
                 Dim shownTexts = Shown(SLY1000_MENU.Print_現金支給金種一覧表(m_db.ConnectionString, 0, 2024, 4, 0))

                 Xunit.Assert.Contains("txt_休出=鈴木花子", shownTexts)
                 Xunit.Assert.DoesNotContain("txt_休出=佐藤一郎", shownTexts)     ' paid by bank only
                 Xunit.Assert.Contains("txt_特休=21", shownTexts)                ' 一万円
                 Xunit.Assert.Contains("txt_有休=1", shownTexts)                 ' 五千円
                 Xunit.Assert.Contains("txt_欠勤=3", shownTexts)                 ' 千円
                 Xunit.Assert.Contains("TextBox24=218,000", shownTexts)
             End Sub)
    End Sub

    <Xunit.Fact>
    Public Sub BankListShowsTheAccountOfEachTransfer()
        ' An account of type 3 prints no type name, not one left in the box.
        m_db.Execute("INSERT INTO M_09_社員 (会社CD, 社員No, 氏名, 銀行名, 支店名, 口座種別CD, 口座番号, 削除済FLG) VALUES (0, 3, N'高橋三郎', N'ゆうちょ銀行', N'〇一八', 3, '7654321', 0);" &
                     "INSERT INTO D_10_給与 (会社CD, 年月, 種別, 社員No, 氏名, 銀行1振込額, 削除済FLG) VALUES (0, 202404, 0, 3, N'高橋三郎', 180000, 0)")
        OnUi(Sub()
                 ' Employees 1 and 3 have 銀行1振込額, and employee 2's 0 leaves her out of the list.
                 Dim shownTexts = Shown(SLY1000_MENU.Print_銀行振込一覧表(m_db.ConnectionString, 0, 2024, 4, 0))

                 Xunit.Assert.Contains("txt_休出=佐藤一郎", shownTexts)
                 Xunit.Assert.Contains("txt_銀行名=みずほ銀行", shownTexts)
                 ' Employee 1's account type 1 is printed as 普通.
                 Xunit.Assert.Contains("txt_口座種別名=普通", shownTexts)
                 ' This matches an item whose text is empty. Shown keeps such items because it
                 ' drops only text that is Nothing.
                 Xunit.Assert.Contains("txt_口座種別名=", shownTexts)            ' 高橋三郎's type 3
                 ' 254,500 is employee 1's April bank transfer, the same as his net pay.
                 Xunit.Assert.Contains("txt_出勤時間=254,500", shownTexts)
                 Xunit.Assert.DoesNotContain("txt_休出=鈴木花子", shownTexts)     ' paid in cash only
             End Sub)
    End Sub

    ''' <summary>The preview's 印刷 opens Dia_Print; its OK sends the pages to the document's printer.</summary>
    <Xunit.Fact>
    Public Sub PrintFromThePreviewWritesThePages()
        OnUi(Sub()
                      Dim frm = SLY1000_MENU.Print_銀行振込一覧表(m_db.ConnectionString, 0, 2024, 4, 0)
                 Dim doc = frm.arv_プレビュー.Document
                 ' A unique document name keeps this run's output file apart from files left by
                 ' other runs.
                 doc.Name = "rpt_" & Guid.NewGuid().ToString("N")
                 ' The click on btn_印刷 opens Dia_Print, and the timer presses OK while
                 ' PerformClick waits. It stops itself when it finds the dialog, so OK is pressed
                 ' only once.
                 Dim clickOk As New Timer With {.Interval = 300}
                 AddHandler clickOk.Tick, Sub()
                                              For Each dlg In Application.OpenForms.OfType(Of SLY1000_MENU.Dia_Print).ToList()
                                                  clickOk.Stop()
                                                  dlg.btn_OK.PerformClick()
                                              Next
                                          End Sub
                 clickOk.Start()
                 frm.btn_印刷.PerformClick()
                 clickOk.Stop()
                 frm.Close()

                 ' The fact expects page 1 at <temp>/print/<printer>/<name>_1.png, using "printer"
                 ' when the document has no printer name. The file is deleted so that reruns start
                 ' without it.
                 Dim strPrinter As String = If(String.IsNullOrEmpty(doc.Printer.PrinterName), "printer", doc.Printer.PrinterName)
                 Dim strFile As String = IO.Path.Combine(IO.Path.GetTempPath(), "print", strPrinter, doc.Name & "_1.png")
                 Xunit.Assert.True(IO.File.Exists(strFile), strFile)
                 IO.File.Delete(strFile)
             End Sub)
    End Sub

    ''' <summary>Dia_Print's page boxes check the number typed so far: with 12 pages, 10 picks the pages, 13 is refused.</summary>
    <Xunit.Fact>
    Public Sub PrintDialogChecksThePageNumberTyped()
        OnUi(Sub()
                 Dim dlg As New SLY1000_MENU.Dia_Print
                 ' With MaxPage 12, any page number from 1 to 12 is accepted.
                 dlg.MaxPage = 12
                 dlg.Show()
                 ' Each typed character raises the protected OnKeyPress by reflection and is
                 ' inserted only when the handler left Handled False, as a real TextBox would do.
                 ' SelectAll first makes the typing replace the old text.
                 Dim type As Action(Of TextBox, String) = Sub(tb, strKeys)
                                                             tb.SelectAll()
                                                             For Each chr As Char In strKeys
                                                                 Dim e As New KeyPressEventArgs(chr)
                                                                 GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(tb, {e})
                                                                 If Not e.Handled Then tb.SelectedText = chr
                                                             Next
                                                         End Sub

                 ' 10 is within 12, so no box appears, the pages option is selected and FromPage
                 ' becomes 10.
                 Dim msgs As List(Of String) = Answer_Msg(Sub() type(dlg.txt_FromPage, "10"))
                 Xunit.Assert.Empty(msgs)
                 Xunit.Assert.True(dlg.rdo_Page.Checked)
                 Xunit.Assert.Equal(10, dlg.FromPage)

                 ' Typing "1" is accepted, but "3" makes 13, above 12. That brings exactly one
                 ' box, and the dialog falls back to rdo_All.
                 msgs = Answer_Msg(Sub() type(dlg.txt_ToPage, "13"))
                 Xunit.Assert.Single(msgs)
                 Xunit.Assert.True(dlg.rdo_All.Checked)
                 dlg.Close()
             End Sub)
    End Sub

    ''' <summary>The preview's ページ設定 (Dia_PrintMargin, margins in mm) keeps the margins per report and lays the pages out again.</summary>
    <Xunit.Fact>
    Public Sub PageSetupKeepsTheMarginsOfTheReport()
        OnUi(Sub()
                      Dim frm = SLY1000_MENU.Print_銀行振込一覧表(m_db.ConnectionString, 0, 2024, 4, 0)
                 ' This is the left edge of txt_休出 on the first page before the margin changes, in
                 ' the layout's units.
                 Dim sglLeft As Single = frm.arv_プレビュー.Document.Pages(0).Items.First(Function(it) it.Name = "txt_休出").Bounds.Left
                 Dim clickOk As New Timer With {.Interval = 300}
                 AddHandler clickOk.Tick, Sub()
                                              For Each dlg In Application.OpenForms.OfType(Of SLY1000_MENU.Dia_PrintMargin).ToList()
                                                  clickOk.Stop()
                                                  ' The timer adds 50 mm to whatever left margin the
                                                  ' dialog shows and presses OK, which saves the
                                                  ' margin and closes the dialog.
                                                  dlg.txtLeft.Text = CStr(CInt(dlg.txtLeft.Text) + 50)
                                                  dlg.btnOK.PerformClick()
                                              Next
                                          End Sub
                 clickOk.Start()
                 frm.btn_ページ設定.PerformClick()
                 clickOk.Stop()
                 Dim sglMoved As Single = frm.arv_プレビュー.Document.Pages(0).Items.First(Function(it) it.Name = "txt_休出").Bounds.Left
                 frm.Close()

                 ' 50 mm more: saved ×10 (1/10 mm), laid out in inches.
                 Xunit.Assert.Equal(sglLeft + 50 / 25.4F, sglMoved, 3)
                 Dim xml As New DataSet
                 ' The page setup facts all read the same PrintSetting.xml under the system
                 ' drive's pellalin\給与 folder, where the bank list's margins are kept under ID
                 ' rptSLY0561.
                 xml.ReadXml(IO.Path.Combine(Environment.GetEnvironmentVariable("SystemDrive"), "pellalin", "給与", "PrintSetting.xml"))
                 Xunit.Assert.NotNull(xml.Tables("余白設定").Rows.Find("rptSLY0561"))
             End Sub)
    End Sub

    ''' <summary>ページ設定 refuses margins (mm) that overlap on the paper, and takes ordinary ones.</summary>
    <Xunit.Fact>
    Public Sub PageSetupRefusesOnlyMarginsOffThePaper()
        OnUi(Sub()
                 Dim frm = SLY1000_MENU.Print_銀行振込一覧表(m_db.ConnectionString, 0, 2024, 4, 0)
                 Dim msgsOff As List(Of String) = Nothing
                 Dim msgsOk As List(Of String) = Nothing
                 Dim clickOk As New Timer With {.Interval = 300}
                 AddHandler clickOk.Tick, Sub()
                                              For Each dlg In Application.OpenForms.OfType(Of SLY1000_MENU.Dia_PrintMargin).ToList()
                                                  clickOk.Stop()
                                                  ' 150 mm of left margin plus 150 mm of right margin
                                                  ' overlap on the paper. OK shows a box and leaves
                                                  ' the dialog open for the second try below.
                                                  dlg.txtLeft.Text = "150"
                                                  dlg.txtRight.Text = "150"
                                                  ' This Answer_Msg nests inside the outer tick, and
                                                  ' its own timer answers the box while OK runs.
                                                  msgsOff = Answer_Msg(Sub() dlg.btnOK.PerformClick())
                                                  dlg.txtLeft.Text = "20"
                                                  dlg.txtRight.Text = "20"
                                                  msgsOk = Answer_Msg(Sub() dlg.btnOK.PerformClick())
                                              Next
                                          End Sub
                 clickOk.Start()
                 frm.btn_ページ設定.PerformClick()
                 clickOk.Stop()
                 frm.Close()

                 ' Assert.Single returns the only box text, which must contain 余白が重なるか.
                 Xunit.Assert.Contains("余白が重なるか", Xunit.Assert.Single(msgsOff))
                 Xunit.Assert.Empty(msgsOk)
                 Dim xml As New DataSet
                 xml.ReadXml(IO.Path.Combine(Environment.GetEnvironmentVariable("SystemDrive"), "pellalin", "給与", "PrintSetting.xml"))
                 Dim row As DataRow = xml.Tables("余白設定").Rows.Find("rptSLY0561")
                 ' 20 mm is saved as 200, in tenths of a millimetre.
                 Xunit.Assert.Equal({"200", "200"}, {CStr(row("Left")), CStr(row("Right"))})
             End Sub)
    End Sub

    ''' <summary>
    ''' A paper chosen in ページ設定 is saved with its own kind and size (1/100 inch); the page's tray stays as it was
    ''' where the printer lists none to choose (the PDF printer).
    ''' </summary>
    <Xunit.Fact>
    Public Sub PageSetupSavesThePaperChosen()
        OnUi(Sub()
                 Dim frm = SLY1000_MENU.Print_銀行振込一覧表(m_db.ConnectionString, 0, 2024, 4, 0)
                 ' The sizes come from the default printer's PaperSizes. The fact relies on
                 ' cmbPaperSize listing them in the same order, so the same index selects
                 ' Executive there.
                 Dim sizes As List(Of Printing.PaperSize) = New Printing.PrinterSettings().PaperSizes.Cast(Of Printing.PaperSize).ToList()
                 ' First throws if the default printer offers no Executive size.
                 Dim paper As Printing.PaperSize = sizes.First(Function(p) p.Kind = Printing.PaperKind.Executive)
                 Dim clickOk As New Timer With {.Interval = 300}
                 AddHandler clickOk.Tick, Sub()
                                              For Each dlg In Application.OpenForms.OfType(Of SLY1000_MENU.Dia_PrintMargin).ToList()
                                                  clickOk.Stop()
                                                  dlg.cmbPaperSize.SelectedIndex = sizes.IndexOf(paper)
                                                  dlg.btnOK.PerformClick()
                                              Next
                                          End Sub
                 clickOk.Start()
                 frm.btn_ページ設定.PerformClick()
                 clickOk.Stop()
                 frm.Close()

                 Dim xml As New DataSet
                 xml.ReadXml(IO.Path.Combine(Environment.GetEnvironmentVariable("SystemDrive"), "pellalin", "給与", "PrintSetting.xml"))
                 Dim row As DataRow = xml.Tables("余白設定").Rows.Find("rptSLY0561")
                 ' The kind is compared as its numeric string, and the width and height in
                 ' hundredths of an inch as PaperSize reports them.
                 Xunit.Assert.Equal({CStr(Printing.PaperKind.Executive), CStr(paper.Width), CStr(paper.Height)}, {CStr(row("PaperKind")), CStr(row("PaperWidth")), CStr(row("PaperHeight"))})
                 ' The saved tray name must equal the source name of a new PageSettings, meaning
                 ' the tray was left unchanged.
                 Xunit.Assert.Equal(New Printing.PageSettings().PaperSource.SourceName, CStr(row("PaperSourceName")))
             End Sub)
    End Sub

    ''' <summary>
    ''' A PrintSetting.xml of an older layout, upgraded to 12 columns when another report was saved, leaves the added
    ''' columns of this report's row empty: its margins still load.
    ''' </summary>
    <Xunit.Fact>
    Public Sub PageSetupLoadsARowOfAnUpgradedFile()
        OnUi(Sub()
                 ' FilePath ends with a separator because the file is written at strDir &
                 ' "PrintSetting.xml".
                 Dim strDir As String = IO.Path.Combine(IO.Path.GetTempPath(), "margin_" & Guid.NewGuid().ToString("N")) & "\"
                 IO.Directory.CreateDirectory(strDir)
                 Dim ds As New DataSet("印刷設定")
                 Dim tbl As DataTable = ds.Tables.Add("余白設定")
                 For Each strCol As String In {"ReportID", "PaperKind", "LandScape", "Left", "Right", "Top", "Bottom", "PaperHeight", "PaperWidth", "Update", "PrinterName", "PaperSourceName"}
                     ' There are twelve columns. ReportID and the two columns ending in Name are
                     ' strings, and all others are integers.
                     tbl.Columns.Add(strCol, If(strCol = "ReportID" OrElse strCol.EndsWith("Name"), GetType(String), GetType(Integer)))
                 Next
                 ' The primary key on ReportID is what Rows.Find uses in the facts above.
                 tbl.PrimaryKey = {tbl.Columns("ReportID")}
                 ' Rows.Add fills only the first seven columns, so PaperHeight through
                 ' PaperSourceName stay DBNull. These are the empty added columns the fact is
                 ' about.
                 tbl.Rows.Add("rptSLY0561", 9, 1, 300, 200, 150, 100)
                 Using sw As New IO.StreamWriter(strDir & "PrintSetting.xml", False, Text.Encoding.Default)
                     ' WriteSchema stores the column types and the key together with the data.
                     ds.WriteXml(sw, XmlWriteMode.WriteSchema)
                 End Using

                 Dim m As New SLY1000_MENU.MarginSettingWindow
                 m.FilePath = strDir
                 m.ReportID = "rptSLY0561"
                 ' Load runs inside Answer_Msg so that any box shown for the empty columns would
                 ' be recorded, and the fact requires that there be none.
                 Dim msgs As List(Of String) = Answer_Msg(Sub() m.Load())
                 Xunit.Assert.Empty(msgs)
                 ' Margins(300, 200, 150, 100) takes left, right, top and bottom in that order,
                 ' matching the Left, Right, Top and Bottom values in the row.
                 Xunit.Assert.Equal(New Printing.Margins(300, 200, 150, 100), m.PageSetting.Margins)
                 m.Dispose()
             End Sub)
    End Sub

End Class

''' <summary>The report tests make forms: they run alone, after the other classes, not beside their forms.</summary>
<Xunit.CollectionDefinition("Reports", DisableParallelization:=True)>
Public Class ReportsCollection
End Class
