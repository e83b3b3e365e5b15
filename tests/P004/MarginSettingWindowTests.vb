Public Class MarginSettingWindowTests

    ''' <summary>
    ''' Margins set in the page setup dialog for one report ID (OK saves them to PrintSetting.xml in
    ''' FilePath) come back when another window loads the same report ID.
    ''' </summary>
    <Xunit.Fact>
    Public Sub MarginsSavedForAReportComeBackOnLoad()
        Dim dir As String = IO.Path.Combine(IO.Path.GetTempPath(), "p004_" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(dir)

        Dim w As New PELNOTRA.CRM.ActiveReports.MarginSettingWindow
        w.FilePath = dir & "\"
        w.ReportID = "SLY0560"
        w.PageSetting.Margins = New Printing.Margins(200, 150, 120, 80)
        Dim clickOk As New Timer With {.Interval = 300}
        AddHandler clickOk.Tick, Sub()
                                     For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                         If f.AcceptButton IsNot Nothing Then clickOk.Stop() : f.AcceptButton.PerformClick()
                                     Next
                                 End Sub
        clickOk.Start()
        w.Show()
        clickOk.Stop()
        Dim saved As Printing.Margins = w.PageSetting.Margins
        w.Dispose()

        Dim w2 As New PELNOTRA.CRM.ActiveReports.MarginSettingWindow
        w2.FilePath = dir & "\"
        w2.ReportID = "SLY0560"
        Xunit.Assert.NotEqual(saved, w2.PageSetting.Margins)
        w2.Load()

        Xunit.Assert.Equal(saved, w2.PageSetting.Margins)
        Xunit.Assert.True(w2.PageSetting.Landscape)
        w2.Dispose()
    End Sub

End Class
