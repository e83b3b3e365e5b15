''' <summary>
''' 帳票のプレビュー：レポートのページを表示し、印刷（Dia_Print）とページ設定（MarginSettingWindow）を行う
''' </summary>
Public Class rptPreview
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The report is kept for the life of the form: Run_Report re-runs this same object after
    ''' margins change, and both printing and the viewer use its Document.
    ''' </summary>
    Private m_rpt As GrapeCity.ActiveReports.SectionReport
    ''' <summary>
    ''' One margin window per preview. The constructor gives it the file path, ReportID and paper
    ''' details before the first Run_Report loads margins from it, and FormClosed disposes it.
    ''' </summary>
    Private m_clsMargin As New MarginSettingWindow
    Private m_strReportID As String
    Friend WithEvents arv_プレビュー As New GrapeCity.ActiveReports.Viewer.Win.Viewer
    Friend WithEvents tls_印刷 As New ToolStrip
    Friend WithEvents btn_印刷 As New ToolStripButton("印刷")
    Friend WithEvents btn_ページ設定 As New ToolStripButton("ページ設定")

    ''' <summary>
    ''' 保存されている余白（ReportID ごと、PrintSetting.xml）でレポートを実行して表示する
    ''' </summary>
    Public Sub New(ByVal rpt As GrapeCity.ActiveReports.SectionReport, ByVal strReportID As String)
        m_rpt = rpt
        m_strReportID = strReportID
        Dim strPath As String = Environ("SystemDrive") & "\pellalin\給与\"
        Call New cls_PelnotraCommonFunction().IsFileFolder(strPath)
        m_clsMargin.FilePath = strPath
        m_clsMargin.ReportID = strReportID
        ' 用紙はレポートのもの（1/100 インチ）
        m_clsMargin.PaperKind = Printing.PaperKind.Custom
        ' The report's paper size is in inches and is multiplied by 100 to get hundredths of an
        ' inch, so a width of 8.27 becomes 827.
        m_clsMargin.PaerHeight = rpt.PageSettings.PaperHeight * 100
        m_clsMargin.PaerWidth = rpt.PageSettings.PaperWidth * 100
        m_clsMargin.LandScape = (rpt.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape)
        Me.Text = "印刷プレビュー"
        Me.Size = Screen.PrimaryScreen.WorkingArea.Size
        Me.WindowState = FormWindowState.Maximized
        arv_プレビュー.Dock = DockStyle.Fill
        tls_印刷.Items.AddRange(New ToolStripItem() {btn_印刷, btn_ページ設定})
        Me.Controls.Add(arv_プレビュー)
        Me.Controls.Add(tls_印刷)
        ' The report runs here in the constructor, before ShowReport is called, so the report's
        ' NoData handler has already fired by the time ShowReport checks NoPrintData.
        Run_Report()
    End Sub

    ''' <summary>
    ''' レポートが印刷データ無し（NoPrintData）のときはメッセージを出して表示しない
    ''' </summary>
    Public Sub ShowReport()
        ' Casting to Object makes this a late-bound call, so any report passed in must expose a
        ' public NoPrintData property; a report without one throws MissingMemberException at run
        ' time.
        If CType(m_rpt, Object).NoPrintData = True Then
            MsgBox("印刷するデータがありません", vbInformation, "印刷")
            ' The form is disposed without being shown, but Show_Report still returns it to the
            ' caller.
            Me.Dispose()
            Exit Sub
        End If
        Me.Show()
    End Sub

    Private Sub Run_Report()
        ' 余白は 1/10 ミリで保存されている（1 インチ = 254）
        m_clsMargin.Load()
        With m_clsMargin.PageSetting.Margins
            ' Saved margins are converted from tenths of a millimetre to inches: a saved Left of
            ' 254 becomes 1 inch, and 100 (10 mm) becomes about 0.394 inch.
            m_rpt.PageSettings.Margins.Left = .Left / 254.0F
            m_rpt.PageSettings.Margins.Right = .Right / 254.0F
            m_rpt.PageSettings.Margins.Top = .Top / 254.0F
            m_rpt.PageSettings.Margins.Bottom = .Bottom / 254.0F
        End With
        ' Pages from the previous run are cleared before running again with the new margins.
        m_rpt.Document.Pages.Clear()
        m_rpt.Run()
        arv_プレビュー.Document = m_rpt.Document
    End Sub

    Private Sub rptPreview_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        m_clsMargin.Dispose()
    End Sub

    Private Sub btn_ページ設定_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_ページ設定.Click
        m_clsMargin.Show()
        ' Run_Report calls Load again and re-renders the report once Show returns, so the preview
        ' uses whatever margins the window holds at that point.
        Run_Report()
    End Sub

    Private Sub btn_印刷_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_印刷.Click
        Dim doc As GrapeCity.ActiveReports.Document.SectionDocument = m_rpt.Document
        ' With the standard PrintDialog, the dialog edits the document's own PrinterSettings
        ' object directly. With Dia_Print, each setting is copied back by hand only after OK.
        If m_clsMargin.IsDialogDotNet Then
            Dim dlg As New PrintDialog
            dlg.PrinterSettings = doc.Printer.PrinterSettings
            dlg.AllowSomePages = True
            dlg.AllowPrintToFile = True
            If dlg.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
        Else
            Dim dlg As New Dia_Print
            dlg.DefaultPrintName = doc.Printer.PrinterName
            dlg.MaxPage = doc.Pages.Count
            dlg.ARDocument = doc
            If dlg.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
            With doc.Printer.PrinterSettings
                ' A Nothing printer name keeps the printer that is already set.
                If dlg.PrinterName IsNot Nothing Then .PrinterName = dlg.PrinterName
                .Copies = dlg.Copies
                .Collate = dlg.Collate
                .PrintRange = dlg.PrintRange
                .FromPage = dlg.FromPage
                .ToPage = dlg.ToPage
                .PrintToFile = dlg.PrintToFile
            End With
            dlg.Dispose()
        End If
        With doc.Printer.PrinterSettings
            ' Printing to a file with no file name asks for one, suggesting the ReportID as the
            ' name; cancelling stops the print.
            If .PrintToFile AndAlso String.IsNullOrEmpty(.PrintFileName) Then
                Dim sfd As New SaveFileDialog
                sfd.FileName = m_strReportID
                If sfd.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
                .PrintFileName = sfd.FileName
            End If
        End With
        doc.Print()
    End Sub

End Class
