' Keeps per-report page setup (paper kind and size, orientation, margins, printer and paper
' source) in PrintSetting.xml and drives a PageSetupDialog with it. The constructor builds the
' dialog with A4 landscape defaults and finds the assembly's folder. Callers then set ReportID
' (and optionally FilePath and the paper properties), call Load to push any stored row for that
' report into the dialog, and call Show to let the user edit it. On OK, Show converts the margins,
' copies the dialog's values into the fields, and Save_Setting writes them back as one row keyed
' by ReportID. PageSetting exposes the dialog's settings for printing, and Dispose releases the
' dialog.
Imports System.Drawing.Printing
Imports System.IO
Imports System.Text

Public Class MarginSettingWindow

    ''' <summary>
    ''' These are fallback margins that Load applies when the file has no row for the current
    ''' ReportID; Load_Setting overwrites them from a stored row.
    ''' </summary>
    Private m_MarginLeft As Integer = 15
    Private m_MarginRight As Integer = 10
    Private m_MarginTop As Integer = 10
    Private m_MarginBottom As Integer = 10
    Private m_PaperKind As PaperKind = Printing.PaperKind.A4
    Private m_Landscape As Boolean = True
    Private m_AllowPaper As Boolean = False
    Private m_AllowOrientation As Boolean = False
    Private m_PrinterName As String = ""
    Private m_PaperSourceName As String = ""
    Private m_PaperHeight As Single
    Private m_PaperWidth As Single
    ''' <summary>
    ''' Primary-key value of this report's row in the settings file. It must be set before Load or
    ''' Show, because both look the row up with Rows.Find.
    ''' </summary>
    Private m_ReportID As String
    Private m_AppPath As String
    Private m_dlgPageSet As PageSetupDialog

    ''' <summary>
    ''' The value is joined directly to "PrintSetting.xml", so it must end with a path separator;
    ''' unlike the constructor's default, nothing adds one here.
    ''' </summary>
    Public WriteOnly Property FilePath() As String
        Set(ByVal Value As String)
            m_AppPath = Value
        End Set
    End Property

    Public WriteOnly Property ReportID() As String
        Set(ByVal Value As String)
            m_ReportID = Value
        End Set
    End Property

    'PageSetupDialog's プロパティを宣言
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
    ''' <summary>
    ''' Replaces the dialog's PaperSize with a fresh one, so a height or width set earlier through
    ''' PaerHeight or PaerWidth is lost; set the kind first.
    ''' </summary>
    Public WriteOnly Property PaperKind() As PaperKind
        Set(ByVal Value As PaperKind)
            m_PaperKind = Value
            'Documentのページサイズを変更
            m_dlgPageSet.PageSettings.PaperSize = New PaperSize
            m_dlgPageSet.PageSettings.PaperSize.RawKind = m_PaperKind
        End Set
    End Property
    ''' <summary>
    ''' Writes into whichever PaperSize object the dialog currently holds, so it has to run after
    ''' PaperKind.
    ''' </summary>
    Public WriteOnly Property PaerHeight() As Single
        Set(ByVal Value As Single)
            m_PaperHeight = Value
            m_dlgPageSet.PageSettings.PaperSize.Height = Value
        End Set
    End Property
    Public WriteOnly Property PaerWidth() As Single
        Set(ByVal Value As Single)
            m_PaperWidth = Value
            m_dlgPageSet.PageSettings.PaperSize.Width = Value
        End Set
    End Property
    Public WriteOnly Property LandScape() As Boolean
        Set(ByVal Value As Boolean)
            m_Landscape = Value
            m_dlgPageSet.PageSettings.Landscape = m_Landscape
        End Set
    End Property
    ''' <summary>
    ''' Returns the dialog's live PageSettings, so after Load or Show it carries the restored or
    ''' edited values.
    ''' </summary>
    Public ReadOnly Property PageSetting() As PageSettings
        Get
            Return m_dlgPageSet.PageSettings
        End Get
    End Property

    Public Sub Show()
        Dim result As DialogResult
        ' ShowDialog blocks until the dialog closes. Any result other than OK leaves the fields
        ' and the file untouched.
        result = m_dlgPageSet.ShowDialog()

        If result = DialogResult.OK Then
            'pageSettings変更値をDocumentへ反映
            'ダイアログで単位は[100分の1インチ]のまま
            'DocumentのMarginのUnitedはセンチメートルなので換算する
            'センチ単位＝Int(mm * 2.54 + 0.99999)
            With m_dlgPageSet.PageSettings.Margins
                ' Example: a Left of 59 gives 59 * 2.54 = 149.86, plus 0.99999 is 150.85999, which
                ' truncates to 150. An exact product such as 100 * 2.54 = 254 stays 254, so only a
                ' fractional part is rounded up.
                .Left = Int((.Left * 2.54) + 0.99999)
                .Right = Int((.Right * 2.54) + 0.99999)
                .Top = Int((.Top * 2.54) + 0.99999)
                .Bottom = Int((.Bottom * 2.54) + 0.99999)
            End With

            ' The accepted values go into the fields because Save_Setting reads everything except
            ' the margins from the fields, not from the dialog.
            m_PaperKind = m_dlgPageSet.PageSettings.PaperSize.RawKind
            m_PaperHeight = m_dlgPageSet.PageSettings.PaperSize.Height
            m_PaperWidth = m_dlgPageSet.PageSettings.PaperSize.Width
            m_Landscape = m_dlgPageSet.PageSettings.Landscape
            m_PrinterName = m_dlgPageSet.PrinterSettings.PrinterName.ToString
            m_PaperSourceName = m_dlgPageSet.PrinterSettings.DefaultPageSettings.PaperSource.SourceName.ToString

            Save_Setting()
        End If
    End Sub

    Public Sub New()
        'PageSetupDialogオブジェクトを作成
        m_dlgPageSet = New PageSetupDialog
        ' The fresh PageSettings and PrinterSettings give the dialog objects to edit; a new
        ' PrinterSettings starts on the system default printer.
        m_dlgPageSet.PageSettings = New PageSettings
        m_dlgPageSet.PrinterSettings = New PrinterSettings
        'Documentのページサイズを変更
        m_dlgPageSet.PageSettings.PaperSize = New PaperSize
        m_dlgPageSet.PageSettings.PaperSize.RawKind = m_PaperKind

        m_dlgPageSet.PageSettings.Landscape = m_Landscape

        m_dlgPageSet.AllowPaper = m_AllowPaper
        m_dlgPageSet.AllowOrientation = m_AllowOrientation

        ' The settings file lives in the executing assembly's folder. The trailing backslash is
        ' added so the file name can be appended by plain concatenation.
        m_AppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location)
        If m_AppPath.Substring(Len(m_AppPath) - 1, 1) <> "\" Then
            m_AppPath = m_AppPath & "\"
        End If

    End Sub

    Public Sub Dispose()
        m_dlgPageSet.Dispose()
    End Sub

    ''' <summary>
    ''' Applies stored values only when Load_Setting returns True, so a missing file leaves the
    ''' constructor defaults in place. If the file exists but has no row for this ReportID, the
    ''' field defaults (A4, landscape, margins 15/10/10/10) are applied instead.
    ''' </summary>
    Public Sub Load()
        If Load_Setting() Then
            'Documentのページサイズを変更
            m_dlgPageSet.PageSettings.PaperSize = New PaperSize
            m_dlgPageSet.PageSettings.PaperSize.RawKind = m_PaperKind
            m_dlgPageSet.PageSettings.PaperSize.Height = m_PaperHeight
            m_dlgPageSet.PageSettings.PaperSize.Width = m_PaperWidth

            m_dlgPageSet.PageSettings.Landscape = m_Landscape

            ' The same values are mirrored into the printer's DefaultPageSettings; height and
            ' width are copied there only when the kind is Custom.
            m_dlgPageSet.PrinterSettings.DefaultPageSettings.PaperSize.RawKind = m_PaperKind
            If m_dlgPageSet.PrinterSettings.DefaultPageSettings.PaperSize.RawKind = Printing.PaperKind.Custom Then
                m_dlgPageSet.PrinterSettings.DefaultPageSettings.PaperSize.Height = m_PaperHeight
                m_dlgPageSet.PrinterSettings.DefaultPageSettings.PaperSize.Width = m_PaperWidth
            End If
            m_dlgPageSet.PrinterSettings.DefaultPageSettings.Landscape = m_Landscape

            Dim PrinterExist As Boolean = False
            Dim Printer_cnt As Integer
            ' The stored printer is selected only if an installed printer has exactly that name.
            ' Otherwise the current printer stays, which also covers an empty stored name.
            For Printer_cnt = 0 To PrinterSettings.InstalledPrinters.Count - 1
                If PrinterSettings.InstalledPrinters(Printer_cnt).ToString = m_PrinterName Then
                    PrinterExist = True
                    Exit For
                End If
            Next
            If PrinterExist Then
                m_dlgPageSet.PrinterSettings.PrinterName = m_PrinterName
                m_dlgPageSet.PageSettings.PrinterSettings.PrinterName = m_PrinterName
            End If

            ' The paper source is searched on the printer now selected, so this search must follow
            ' the printer change. An unmatched name leaves the page settings' source as it was.
            Dim PaperSourceExist As Boolean = False
            Dim PaperSource_cnt As Integer
            Dim TmpPaperSource As New PaperSource
            For PaperSource_cnt = 0 To m_dlgPageSet.PrinterSettings.PaperSources.Count - 1
                If m_dlgPageSet.PrinterSettings.PaperSources(PaperSource_cnt).SourceName.ToString = m_PaperSourceName Then
                    TmpPaperSource = m_dlgPageSet.PrinterSettings.PaperSources(PaperSource_cnt)
                    PaperSourceExist = True
                    Exit For
                End If
            Next
            If PaperSourceExist Then
                m_dlgPageSet.PageSettings.PaperSource = TmpPaperSource
            End If

            ' The margins come from the stored row, or from the field defaults when no row
            ' matched. They are written both to the page settings the dialog edits and to the
            ' printer defaults.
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
        End If

    End Sub

    ''' <summary>
    ''' Reads the whole settings file, updates or inserts the row for m_ReportID, and rewrites the
    ''' file, so rows for other reports are kept. Returns True only when the write succeeded; errors
    ''' during the lookup and write are shown in a warning box.
    ''' </summary>
    Private Function Save_Setting() As Boolean
        Dim SaveOK As Boolean = False

        Dim SaveSet As New DataSet("印刷設定")

        Dim NewData As Boolean = False
        Dim SettingStream As StreamReader
        Try
            SettingStream = New StreamReader(m_AppPath & "PrintSetting.xml", Encoding.Default)

            SaveSet.ReadXml(SettingStream)
            Dim RotaSet As DataTable = SaveSet.Tables(0)

            SettingStream.Close()
        Catch ex As FileNotFoundException
            ' With no file yet, builds the 12-column table from scratch with ReportID as its
            ' primary key, which Rows.Find below requires.
            Dim RotaSet As DataTable = SaveSet.Tables.Add("余白設定")
            Dim col As DataColumn = RotaSet.Columns.Add("ReportID", System.Type.GetType("System.String"))
            RotaSet.Columns.Add("PaperKind", System.Type.GetType("System.Int32"))
            RotaSet.Columns.Add("PaperHeight", System.Type.GetType("System.Single"))
            RotaSet.Columns.Add("PaperWidth", System.Type.GetType("System.Single"))
            RotaSet.Columns.Add("LandScape", System.Type.GetType("System.Int32"))
            RotaSet.Columns.Add("Left", System.Type.GetType("System.Int32"))
            RotaSet.Columns.Add("Right", System.Type.GetType("System.Int32"))
            RotaSet.Columns.Add("Top", System.Type.GetType("System.Int32"))
            RotaSet.Columns.Add("Bottom", System.Type.GetType("System.Int32"))
            RotaSet.Columns.Add("PrinterName", System.Type.GetType("System.String"))
            RotaSet.Columns.Add("PaperSourceName", System.Type.GetType("System.String"))
            RotaSet.Columns.Add("Update", System.Type.GetType("System.DateTime"))
            RotaSet.PrimaryKey = New DataColumn() {col}
            col.Dispose()
        Finally
            If Not IsNothing(SettingStream) Then SettingStream.Close()
        End Try

        Dim RotaSet_Set As DataTable = SaveSet.Tables(0)

        ' Upgrades tables read from older files by appending the missing columns. A table under 10
        ' columns gains PaperHeight, PaperWidth and Update, and one still under 12 then gains the
        ' two name columns, so a 7-column file reaches 12.
        If RotaSet_Set.Columns.Count < 10 Then
            RotaSet_Set.Columns.Add("PaperHeight", System.Type.GetType("System.Single"))
            RotaSet_Set.Columns.Add("PaperWidth", System.Type.GetType("System.Single"))
            RotaSet_Set.Columns.Add("Update", System.Type.GetType("System.DateTime"))
        End If
        If RotaSet_Set.Columns.Count < 12 Then
            RotaSet_Set.Columns.Add("PrinterName", System.Type.GetType("System.String"))
            RotaSet_Set.Columns.Add("PaperSourceName", System.Type.GetType("System.String"))
        End If

        Dim ROTA As DataRow

        Dim SrteamWrite As StreamWriter

        Try
            ' Updates the existing row for this report or creates one. A new row is attached with
            ' Rows.Add only after all of its fields are filled.
            ROTA = RotaSet_Set.Rows.Find(m_ReportID)
            If IsNothing(ROTA) Then
                NewData = True
                ROTA = RotaSet_Set.NewRow
            End If
            ROTA.Item("ReportID") = m_ReportID
            ROTA.Item("PaperKind") = m_PaperKind
            ROTA.Item("PaperWidth") = m_PaperWidth
            ROTA.Item("PaperHeight") = m_PaperHeight
            ROTA.Item("LandScape") = m_Landscape
            ROTA.Item("Left") = m_dlgPageSet.PageSettings.Margins.Left
            ROTA.Item("Right") = m_dlgPageSet.PageSettings.Margins.Right
            ROTA.Item("Top") = m_dlgPageSet.PageSettings.Margins.Top
            ROTA.Item("Bottom") = m_dlgPageSet.PageSettings.Margins.Bottom
            ROTA.Item("PrinterName") = m_PrinterName
            ROTA.Item("PaperSourceName") = m_PaperSourceName
            ROTA.Item("Update") = Now
            If NewData Then
                RotaSet_Set.Rows.Add(ROTA)
            Else
                ' Marks the edited row as unchanged; WriteXml without a diffgram writes the
                ' current values either way.
                ROTA.AcceptChanges()
            End If

            ' Overwrites the file (append is False) and includes the schema, so the primary key
            ' and column types survive the next ReadXml.
            SrteamWrite = New StreamWriter(m_AppPath & "PrintSetting.xml", False, Encoding.Default)
            SaveSet.WriteXml(SrteamWrite, System.Data.XmlWriteMode.WriteSchema)
            SrteamWrite.Close()

            SaveOK = True
        Catch SettingEx As Exception
            MessageBox.Show("余白設定保存中にエラーが発生しました" & ControlChars.CrLf & _
                            "[" & SettingEx.Message & "]", _
                            "設定保存エラー", _
                            MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Finally
            If Not IsNothing(SrteamWrite) Then SrteamWrite.Dispose()
            If Not IsNothing(RotaSet_Set) Then RotaSet_Set.Dispose()
            If Not IsNothing(SaveSet) Then SaveSet.Dispose()
        End Try

        Return SaveOK

    End Function

    ''' <summary>
    ''' Copies the row for m_ReportID into the fields. Returns True whenever the file was read, even
    ''' if no row matched. A missing file returns False silently, and any other error shows a
    ''' warning and returns False.
    ''' </summary>
    Private Function Load_Setting() As Boolean
        Dim LoadOK As Boolean = False

        Dim LoadSet As New DataSet("印刷設定")
        Dim Rotaset_Get As DataTable
        Try
            Using SettingStream As StreamReader = New StreamReader(m_AppPath & "PrintSetting.xml", Encoding.Default)
                LoadSet.ReadXml(SettingStream)
                Rotaset_Get = LoadSet.Tables(0)
            End Using

            Dim ROTA As DataRow
            ROTA = Rotaset_Get.Rows.Find(m_ReportID)
            If Not IsNothing(ROTA) Then
                m_PaperKind = ROTA("PaperKind")
                m_Landscape = ROTA("LandScape")
                m_MarginLeft = ROTA("Left")
                m_MarginRight = ROTA("Right")
                m_MarginTop = ROTA("Top")
                m_MarginBottom = ROTA("Bottom")
                ' A file written by Save_Setting has 12 columns, so the paper size and the printer
                ' and paper source names are read. Files with 8 to 10 columns supply the size only.
                If Rotaset_Get.Columns.Count > 7 And Rotaset_Get.Columns.Count < 11 Then
                    m_PaperHeight = ROTA("PaperHeight")
                    m_PaperWidth = ROTA("PaperWidth")
                ElseIf Rotaset_Get.Columns.Count > 10 Then
                    ' Rows saved before Save_Setting appended the size columns hold DBNull there,
                    ' which is read as 0.
                    m_PaperHeight = If(IsDBNull(ROTA("PaperHeight")), 0.0F, CSng(ROTA("PaperHeight")))
                    m_PaperWidth = If(IsDBNull(ROTA("PaperWidth")), 0.0F, CSng(ROTA("PaperWidth")))
                    m_PrinterName = ROTA("PrinterName").ToString
                    m_PaperSourceName = ROTA("PaperSourceName").ToString
                Else
                    ' Files with seven or fewer columns store neither size nor names, so the size
                    ' is zeroed and the names are taken from the dialog's current printer, which
                    ' Load then simply re-selects.
                    m_PaperHeight = 0
                    m_PaperWidth = 0
                    m_PrinterName = m_dlgPageSet.PageSettings.PrinterSettings.DefaultPageSettings.PrinterSettings.PrinterName
                    m_PaperSourceName = m_dlgPageSet.PageSettings.PrinterSettings.DefaultPageSettings.PaperSource.SourceName
                End If
            End If

            Rotaset_Get.Dispose()

            LoadOK = True

        Catch FileNotFoundEx As FileNotFoundException

        Catch SettingEx As Exception
            MessageBox.Show("余白設定読込中にエラーが発生しました" & ControlChars.CrLf & _
                            "[" & SettingEx.Message & "]", _
                            "設定保存エラー", _
                            MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

        LoadSet.Dispose()

        Return LoadOK

    End Function
End Class
