''' <summary>
''' The rows db/Salary.sql ships, as the menu's jobs read them on a new database: the fixed items' captions of
''' 給与賞与項目設定 and the years of a year picker (Dlg_SelectBox).
''' </summary>
<Xunit.Collection("Menu")>
Public Class ShippedRowsTests
    Implements Xunit.IClassFixture(Of SalaryDb)

    ''' <summary>
    ''' xunit builds the class for each test, so the constructor resets M_01_会社 to the single
    ''' company 0 every time.
    ''' </summary>
    Private ReadOnly m_Db As SalaryDb

    Public Sub New(ByVal db As SalaryDb)
        m_Db = db
        db.Execute("DELETE FROM M_01_会社; INSERT INTO M_01_会社 (会社CD,会社名称,削除済FLG) VALUES (0,N'ペルノ商事',0)")
    End Sub

    <Xunit.Fact>
    Public Sub 給与賞与項目設定_ShowsTheFixedItemsCaptions()
        ' The captions are captured inside the form handler, and the form is closed from there so
        ' the menu's Click can return.
        Dim strShown As String = Nothing
        Using drv As New MenuDriver(m_Db.ConnectionString)
            drv.OnForm(Of SLY1000_MENU.frmSLY0911_給与賞与項目設定)(Sub(f)
                                                    ' The four captions are joined with commas so a
                                                    ' single assertion checks all of them against the
                                                    ' shipped rows.
                                                    strShown = f.txt_給与支給2.Text & "," & f.txt_給与控除1.Text & "," & f.txt_給与控除8.Text & "," & f.txt_賞与控除5.Text
                                                    f.btn_閉じる.PerformClick()
                                                End Sub)
            drv.Click(Function(m) m.btn_給与賞与項目設定)
        End Using

        Xunit.Assert.Equal("時間外,健康保険,住民税,社会保険合計", strShown)
    End Sub

    <Xunit.Fact>
    Public Sub DATA出力_YearPickerListsTheYears()
        Dim strYear As String = Nothing
        Using drv As New MenuDriver(m_Db.ConnectionString)
            ' Clicking the year button opens Dlg_SelectBox. By the time PerformClick returns, the
            ' picked year is already on the button's text.
            drv.OnForm(Of SLY1000_MENU.frmSLY0700_DATA出力)(Sub(f)
                                               f.btn_年末調整年.PerformClick()
                                               strYear = f.btn_年末調整年.Text
                                               f.btn_閉じる2.PerformClick()
                                           End Sub)
            drv.OnForm(Of SLY1000_MENU.Dlg_SelectBox)(Sub(f)
                                         For Each ctl As Control In f.con.Controls
                                             ' Only a visible button tagged 2025 is clicked. If
                                             ' none matches, the dialog is still open and is
                                             ' closed by the next line, so the test cannot hang.
                                             If ctl.Visible AndAlso ctl.Tag IsNot Nothing AndAlso CInt(ctl.Tag) = 2025 Then CType(ctl, Button).PerformClick()
                                         Next
                                         If f.Visible Then f.btn_閉じる.PerformClick()
                                     End Sub)
            drv.Click(Function(m) m.btn_DATA出力)
        End Using

        ' 2025 is year 7 of the Reiwa era, shown with two digits.
        Xunit.Assert.Equal("令和07年", strYear)
    End Sub
End Class
