' Stores and restores page setup for one report (paper kind and size, orientation, margins,
' printer and paper source) in PrintSetting.xml under a caller-given folder, keyed by report ID. A
' PageSetupDialog created in the constructor holds the shared state. The write-only properties
' push values into it, and Load fills it from the file. Show edits it through Dia_PrintMargin and
' saves it on OK, while PageSetting hands it to the caller. FilePath and ReportID must be set
' before Load, Show or IsDialogDotNet, because every file access builds its path and row lookup
' from them.
Option Explicit On

Public Class MarginSettingWindow

#Region "変数宣言"
    ''' <summary>
    ''' Margins as last read from PageSettings or from the saved row; Load writes them back to both
    ''' settings objects at its end.
    ''' </summary>
    Dim m_MarginLeft As Integer = 0
    Dim m_MarginRight As Integer = 0
    Dim m_MarginTop As Integer = 0
    Dim m_MarginBottom As Integer = 0
    ''' <summary>
    ''' Paper and printer values, captured on OK in Show or read in Load_Setting; Save_Setting
    ''' writes these fields, not the dialog, for paper kind, size, orientation, printer and source.
    ''' </summary>
    Dim m_PaperKind As Printing.PaperKind
    Dim m_Landscape As Boolean = True
    Dim m_AllowPaper As Boolean = False
    Dim m_AllowOrientation As Boolean = False

    Dim m_PrinterName As String = ""
    Dim m_PaperSourceName As String = ""


    Dim m_PaperHeight As Single
    Dim m_PaperWidth As Single

    Dim m_ReportID As String
    ''' <summary>
    ''' Folder prefix joined directly to "PrintSetting.xml", so it needs its trailing path
    ''' separator.
    ''' </summary>
    Dim m_AppPath As String


    ''' <summary>
    ''' Holder of the live page and printer settings that every member reads or writes; created in
    ''' New and released by Dispose.
    ''' </summary>
    Dim m_dlgPageSet As PageSetupDialog


#End Region

#Region "プロパティー"

    Public WriteOnly Property FilePath() As String
        Set(ByVal Value As String)
            m_AppPath = Value
        End Set
    End Property

    Public WriteOnly Property ReportID() As String
        Set(ByVal Value As String)
            ' Primary-key value of the row this instance reads and writes in the settings table.
            m_ReportID = Value
        End Set
    End Property

    Public WriteOnly Property AllowPaper() As Boolean
        Set(ByVal Value As Boolean)
            m_AllowPaper = Value
            m_dlgPageSet.AllowPaper = m_AllowPaper
        End Set
    End Property

    Public WriteOnly Property AllowOrientation() As Boolean
        Set(ByVal Value As Boolean)
            m_AllowOrientation = Value
            m_dlgPageSet.AllowOrientation = m_AllowOrientation
        End Set
    End Property

    Public WriteOnly Property PaperKind() As Printing.PaperKind
        Set(ByVal Value As Printing.PaperKind)
            m_PaperKind = Value
            ' Replaces the PaperSize with a fresh one, so PaerHeight and PaerWidth must be set
            ' after this property or their values are lost.
            m_dlgPageSet.PageSettings.PaperSize = New Printing.PaperSize
            m_dlgPageSet.PageSettings.PaperSize.RawKind = m_PaperKind
        End Set
    End Property

    Public WriteOnly Property PaerHeight() As Single
        Set(ByVal Value As Single)
            m_PaperHeight = Value
            ' CInt rounds the Single to the nearest whole number, e.g. 826.8 becomes 827; the
            ' width setter does the same.
            m_dlgPageSet.PageSettings.PaperSize.Height = CInt(Value)
        End Set
    End Property

    Public WriteOnly Property PaerWidth() As Single
        Set(ByVal Value As Single)
            m_PaperWidth = Value
            m_dlgPageSet.PageSettings.PaperSize.Width = CInt(Value)
        End Set
    End Property

    Public WriteOnly Property LandScape() As Boolean
        Set(ByVal Value As Boolean)
            m_Landscape = Value
            m_dlgPageSet.PageSettings.Landscape = m_Landscape
        End Set
    End Property

    Public ReadOnly Property PageSetting() As Printing.PageSettings
        Get
            ' Returns the object the dialog holds, not a copy, so a later Load changes what the
            ' caller already has.
            Return m_dlgPageSet.PageSettings
        End Get
    End Property

    Friend ReadOnly Property IsDialogDotNet() As Boolean
        Get
            ' Reads the file again on each access; see Get_DialogDotNet.
            Return Get_DialogDotNet()
        End Get
    End Property

#End Region

#Region "表示メソッド"
    Public Sub Show()

        Dim ret As DialogResult

        Dim pageDlg As New Dia_PrintMargin
        ' The editor starts from the current settings, and its PageSetting is copied back before
        ' the result is checked, whichever button closed it.
        pageDlg.PageSetting = m_dlgPageSet.PageSettings
        Call pageDlg.ShowDialog()
        m_dlgPageSet.PageSettings = pageDlg.PageSetting
        pageDlg.Dispose()
        ret = pageDlg.DialogResult
        ' Only OK captures the edited values into the fields and persists them; the Save_Setting
        ' result is not acted on because it reports its own failures in a message box.
        If ret = DialogResult.OK Then
            m_PaperKind = m_dlgPageSet.PageSettings.PaperSize.RawKind
            m_PaperHeight = m_dlgPageSet.PageSettings.PaperSize.Height
            m_PaperWidth = m_dlgPageSet.PageSettings.PaperSize.Width
            m_Landscape = m_dlgPageSet.PageSettings.Landscape
            m_PrinterName = m_dlgPageSet.PageSettings.PrinterSettings.PrinterName.ToString
            m_PaperSourceName = m_dlgPageSet.PageSettings.PaperSource.SourceName.ToString
            If Save_Setting() = True Then
            End If
        End If

    End Sub
#End Region

#Region "NewとDispose"
    Public Sub New()
        ' A new PrinterSettings starts on the system default printer, which Load replaces only
        ' when the saved printer is installed.
        m_dlgPageSet = New PageSetupDialog
        m_dlgPageSet.PageSettings = New Printing.PageSettings
        m_dlgPageSet.PrinterSettings = New Printing.PrinterSettings
    End Sub

    Public Sub Dispose()
        m_dlgPageSet.Dispose()
    End Sub
#End Region

#Region "XMLのロード"
    Public Sub Load()

        ' Current margins are taken first so that, when there is no file or no row, the end of
        ' this method reapplies them unchanged.
        m_MarginLeft = PageSetting.Margins.Left
        m_MarginRight = PageSetting.Margins.Right
        m_MarginTop = PageSetting.Margins.Top
        m_MarginBottom = PageSetting.Margins.Bottom


        ' Also True when the file exists but has no row for ReportID; then the paper fields keep
        ' their previous values and are applied as they are.
        If Load_Setting() = True Then
            m_dlgPageSet.PageSettings.PaperSize = New Printing.PaperSize()
            m_dlgPageSet.PageSettings.PaperSize.RawKind = m_PaperKind
            ' Allowed because the PaperSize was just made with the parameterless constructor; .NET
            ' refuses size changes on other non-Custom sizes.
            m_dlgPageSet.PageSettings.PaperSize.Height = CInt(m_PaperHeight)
            m_dlgPageSet.PageSettings.PaperSize.Width = CInt(m_PaperWidth)
            m_dlgPageSet.PageSettings.Landscape = m_Landscape

            m_dlgPageSet.PrinterSettings.DefaultPageSettings.PaperSize.RawKind = m_PaperKind
            ' Only a Custom kind takes explicit height and width here, since the default page size
            ' did not come from the parameterless constructor.
            If m_dlgPageSet.PrinterSettings.DefaultPageSettings.PaperSize.RawKind = Printing.PaperKind.Custom Then
                m_dlgPageSet.PrinterSettings.DefaultPageSettings.PaperSize.Height = CInt(m_PaperHeight)
                m_dlgPageSet.PrinterSettings.DefaultPageSettings.PaperSize.Width = CInt(m_PaperWidth)
            End If
            m_dlgPageSet.PrinterSettings.DefaultPageSettings.Landscape = m_Landscape

            'プリンターの存在をチェック
            Dim existPrinter As Boolean = False
            ' The saved printer is applied only when its name matches an installed printer;
            ' otherwise the default printer from New stays.
            For i As Integer = 0 To Printing.PrinterSettings.InstalledPrinters.Count - 1
                If Printing.PrinterSettings.InstalledPrinters(i).ToString = m_PrinterName Then
                    existPrinter = True
                    Exit For
                End If
            Next
            If existPrinter = True Then
                m_dlgPageSet.PrinterSettings.PrinterName = m_PrinterName
                m_dlgPageSet.PageSettings.PrinterSettings.PrinterName = m_PrinterName
            End If

            'ペーパーソースの存在をチェック
            Dim newPaperSource As New Printing.PaperSource
            existPrinter = False
            ' Sources are searched on the printer chosen above and matched by name; no match keeps
            ' the current source. existPrinter is reused here as the found flag.
            For i As Integer = 0 To m_dlgPageSet.PrinterSettings.PaperSources.Count - 1
                If m_dlgPageSet.PrinterSettings.PaperSources.Item(i).SourceName.ToString = m_PaperSourceName Then
                    newPaperSource = m_dlgPageSet.PrinterSettings.PaperSources.Item(i)
                    existPrinter = True
                    Exit For
                End If
            Next
            If existPrinter = True Then
                m_dlgPageSet.PageSettings.PaperSource = newPaperSource
            End If
        End If

        ' Margins go to both the page settings and the printer's default page settings so both
        ' carry the same values.
        With m_dlgPageSet.PageSettings.Margins
            .Left = m_MarginLeft
            .Right = m_MarginRight
            .Top = m_MarginTop
            .Bottom = m_MarginBottom
        End With

        With m_dlgPageSet.PrinterSettings.DefaultPageSettings.Margins
            .Left = m_MarginLeft
            .Right = m_MarginRight
            .Top = m_MarginTop
            .Bottom = m_MarginBottom
        End With



    End Sub
#End Region

#Region "XMLの保存"
    ''' <summary>
    ''' Rewrites the whole XML file with the row for ReportID added or updated. Returns True only
    ''' when the write finished; errors are shown in a message box and give False.
    ''' </summary>
    Private Function Save_Setting() As Boolean
        Dim ret As Boolean = False
        Dim myDs As New DataSet("印刷設定")
        Dim myTable As DataTable
        Dim sw As IO.StreamWriter
        Dim sr As IO.StreamReader
        Dim i_NewRecord As Boolean = False
        Try

            ' The first table in the file is the one used; a missing file falls to the next
            ' handler, which builds an empty 12-column table keyed on ReportID.
            sr = New IO.StreamReader(m_AppPath & "PrintSetting.xml", System.Text.Encoding.Default)
            myDs.ReadXml(sr)
            myTable = myDs.Tables(0)
            sr.Close()

        Catch ex As IO.FileNotFoundException

            myTable = myDs.Tables.Add("余白設定")
            With myTable
                Dim ID As DataColumn = .Columns.Add("ReportID", System.Type.GetType("System.String"))
                .Columns.Add("PaperKind", System.Type.GetType("System.Int32"))
                .Columns.Add("PaperHeight", System.Type.GetType("System.Single"))
                .Columns.Add("PaperWidth", System.Type.GetType("System.Single"))
                .Columns.Add("LandScape", System.Type.GetType("System.Int32"))
                .Columns.Add("Left", System.Type.GetType("System.Int32"))
                .Columns.Add("Right", System.Type.GetType("System.Int32"))
                .Columns.Add("Top", System.Type.GetType("System.Int32"))
                .Columns.Add("Bottom", System.Type.GetType("System.Int32"))
                .Columns.Add("PrinterName", System.Type.GetType("System.String"))
                .Columns.Add("PaperSourceName", System.Type.GetType("System.String"))

                .Columns.Add("Update", System.Type.GetType("System.DateTime"))
                ' The key lets Rows.Find look rows up by ReportID; WriteSchema at save keeps it in
                ' the file for the next read.
                .PrimaryKey = New DataColumn() {ID}
                ID.Dispose()
            End With

        Catch ex As Exception
            If IsNothing(sr) = False Then sr.Close()
            MessageBox.Show("余白設定保存中にエラーが発生しました" & vbCrLf & "[" & ex.Message & "]", "設定保存エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return ret
        End Try

        '列が不足する時があるので対応させます。
        If myTable.Columns.Count < 10 Then
            With myTable
                .Columns.Add("PaperHeight", System.Type.GetType("System.Single"))
                .Columns.Add("PaperWidth", System.Type.GetType("System.Single"))
                .Columns.Add("Update", System.Type.GetType("System.DateTime"))
            End With
        End If
        If myTable.Columns.Count < 12 Then
            With myTable
                .Columns.Add("PrinterName", System.Type.GetType("System.String"))
                .Columns.Add("PaperSourceName", System.Type.GetType("System.String"))
            End With
        End If


        Try
            ' Find returns Nothing for an unseen ID; the new row is added to the table only after
            ' all its fields are filled.
            Dim myRow As DataRow = myTable.Rows.Find(m_ReportID)
            If IsNothing(myRow) Then
                i_NewRecord = True
                myRow = myTable.NewRow()
            End If

            myRow.Item("ReportID") = m_ReportID

            myRow.Item("PaperKind") = m_PaperKind
            myRow.Item("PaperWidth") = m_PaperWidth
            myRow.Item("PaperHeight") = m_PaperHeight
            myRow.Item("LandScape") = m_Landscape

            ' Stored as ten times the margin, e.g. a left margin of 25 is written as 250.
            myRow.Item("Left") = m_dlgPageSet.PageSettings.Margins.Left * 10
            myRow.Item("Right") = m_dlgPageSet.PageSettings.Margins.Right * 10
            myRow.Item("Top") = m_dlgPageSet.PageSettings.Margins.Top * 10
            myRow.Item("Bottom") = m_dlgPageSet.PageSettings.Margins.Bottom * 10

            myRow.Item("PrinterName") = m_PrinterName
            myRow.Item("PaperSourceName") = m_PaperSourceName

            myRow.Item("Update") = Now()

            If i_NewRecord Then
                myTable.Rows.Add(myRow)
            Else
                ' The existing row was edited in place and WriteXml writes current values, so only
                ' a new row needs adding.
                myRow.AcceptChanges()
            End If
            ' False means overwrite, so the file ends up holding exactly this DataSet with its
            ' schema.
            sw = New IO.StreamWriter(m_AppPath & "PrintSetting.xml", False, System.Text.Encoding.Default)
            myDs.WriteXml(sw, XmlWriteMode.WriteSchema)
            sw.Close()
            ret = True

        Catch ex As Exception
            MessageBox.Show("余白設定保存中にエラーが発生しました" & vbCrLf & "[" & ex.Message & "]", "設定保存エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Finally
            ' Runs on success and failure alike, releasing the writer, table and DataSet built
            ' above.
            If IsNothing(sw) = False Then sw.Dispose()
            sw = Nothing
            If IsNothing(myTable) = False Then myTable.Dispose()
            If IsNothing(myDs) = False Then myDs.Dispose()
        End Try
        Return ret
    End Function
#End Region

#Region "XMLの読み込み"
    ''' <summary>
    ''' Fills the fields from the row for ReportID. Returns True when the file was read, even with
    ''' no matching row, and False when the file is missing or reading fails, the latter with a
    ''' message box.
    ''' </summary>
    Private Function Load_Setting() As Boolean
        Dim ret As Boolean = False
        Dim myDs As New DataSet("印刷設定")
        Dim sr As IO.StreamReader = Nothing

        Try
            Dim myTable As DataTable
            sr = New IO.StreamReader(m_AppPath & "PrintSetting.xml", System.Text.Encoding.Default)
            myDs.ReadXml(sr)
            myTable = myDs.Tables(0)
            sr.Close()
            Dim myRow As DataRow = myTable.Rows.Find(m_ReportID)

            If IsNothing(myRow) = False Then
                m_PaperKind = CInt(myRow.Item("PaperKind"))
                m_Landscape = CBool(myRow.Item("LandScape"))

                m_MarginLeft = CInt(myRow.Item("Left"))
                m_MarginRight = CInt(myRow.Item("Right"))
                m_MarginTop = CInt(myRow.Item("Top"))
                m_MarginBottom = CInt(myRow.Item("Bottom"))

                ' The column count tells which fields the file holds. 8 to 10 columns read the
                ' paper size only. More than 10 also read printer and source, with DBNull sizes
                ' giving 0. 7 or fewer use zero size and the current default printer and source.
                If myTable.Columns.Count > 7 And myTable.Columns.Count < 11 Then
                    m_PaperHeight = CSng(myRow.Item("PaperHeight"))
                    m_PaperWidth = CSng(myRow.Item("PaperWidth"))

                ElseIf myTable.Columns.Count > 10 Then
                    m_PaperHeight = If(IsDBNull(myRow.Item("PaperHeight")), 0.0F, CSng(myRow.Item("PaperHeight")))
                    m_PaperWidth = If(IsDBNull(myRow.Item("PaperWidth")), 0.0F, CSng(myRow.Item("PaperWidth")))
                    m_PrinterName = myRow.Item("PrinterName").ToString
                    m_PaperSourceName = myRow.Item("PaperSourceName").ToString

                Else
                    m_PaperHeight = 0
                    m_PaperWidth = 0
                    m_PrinterName = m_dlgPageSet.PageSettings.PrinterSettings.DefaultPageSettings.PrinterSettings.PrinterName
                    m_PaperSourceName = m_dlgPageSet.PageSettings.PrinterSettings.DefaultPageSettings.PaperSource.SourceName

                End If

            End If

            myTable.Dispose()
            ret = True
        Catch ex As IO.FileNotFoundException
        Catch ex As Exception
            MessageBox.Show("余白設定読込中にエラーが発生しました" & vbCrLf & "[" & ex.Message & "]", "設定保存エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        Finally
            If IsNothing(sr) = False Then sr.Close()
        End Try
        myDs.Dispose()
        Return ret
    End Function
#End Region

#Region "Dialog.NET属性を取得する"
    ''' <summary>
    ''' Looks up a reserved row whose ReportID is a fixed label rather than a report. Returns True
    ''' only when its PaperKind cell reads as "1"; a missing file, table or row, or any error, gives
    ''' False.
    ''' </summary>
    Private Function Get_DialogDotNet() As Boolean
        Dim b_Dot As Boolean = False
        Dim myDs As New DataSet
        Dim sr As IO.StreamReader = Nothing

        Try
            Dim myTable As DataTable
            sr = New IO.StreamReader(m_AppPath & "PrintSetting.xml", System.Text.Encoding.Default)
            myDs.ReadXml(sr)
            myTable = myDs.Tables(0)
            sr.Close()
            Dim myRow As DataRow = myTable.Rows.Find("ダイアログ出力設定")

            If IsNothing(myRow) = False Then
                b_Dot = myRow.Item("PaperKind").ToString = "1"
            End If
            myTable.Dispose()
        Catch ex As Exception
            b_Dot = False
        Finally
            If IsNothing(sr) = False Then sr.Close()
        End Try

        Return b_Dot

    End Function
#End Region

End Class
