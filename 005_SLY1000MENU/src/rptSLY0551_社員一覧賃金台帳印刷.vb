' Prints a wage ledger for one company and month in ActiveReports, with up to seven employees as
' columns per page and a fixed list of 57 pay, deduction and attendance lines as rows. Callers set
' the connection and filter properties, and optionally the employee range. ReportStart then loads
' each employee's pay row and the item captions, and builds a data source of page-number rows, one
' row per line per page. For each Detail row, SetDetailProperty picks the line layout and label
' and advances the caption counters. SetDetailData then reads the matching column for the seven
' employees on that page and accumulates per-line totals across pages.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel

Public Class rptSLY0551_社員一覧賃金台帳印刷
    Inherits SectionReport

    ''' <summary>
    ''' Row heights for the Detail section: ordinary lines, highlighted total lines, and the thin
    ''' blank separator line. TYP_LINE_INFO.Getheight picks among them.
    ''' </summary>
    Private Const C_SGL_DEF_HEIGHT As Single = 0.125
    Private Const C_SGL_KEI_HEIGHT As Single = 0.18
    Private Const C_SGL_DEF_SPACE As Single = 0.1
    ''' <summary>
    ''' Employees shown per page. The page count in ReportStart and the txt_Data1..7 loops use a
    ''' literal 7, so they must match this value.
    ''' </summary>
    Private Const CN_列数 As Integer = 7

    ''' <summary>
    ''' Holds the settings passed in through the write-only properties, plus the taxable-item flag
    ''' arrays that ReportStart loads.
    ''' </summary>
    Private m_Local As STRUCT_LOCAL
    ''' <summary>
    ''' Set when there is nothing to print, either from the NoData event or from an empty employee
    ''' list. PageStart and Detail_Format then return at once.
    ''' </summary>
    Private m_NoPrintData As Boolean = False
    Private m_eMode As EN_MODE

    'Page Use
    Private m_dbl合計 As Double
    Private m_isLastPage As Boolean = False
    ''' <summary>
    ''' Nothing means the 社員番号 property was never set, and ReportStart then loads the 0 to 9999
    ''' range. An empty array means the query found no employees.
    ''' </summary>
    Private m_typ従業員() As TYP_従業員
    ''' <summary>
    ''' Tracks the current line within a page, the caption counters and the per-line running totals.
    ''' Being a structure field, its methods change this instance in place.
    ''' </summary>
    Private m_typLine As TYP_LINE_INFO
    ''' <summary>
    ''' Remembers that the previous Detail row was a blank separator whose controls were hidden, so
    ''' the next row shows them again.
    ''' </summary>
    Private m_isAllVisibleFalse As Boolean = False
    ''' <summary>
    ''' Number of pages, the ceiling of employees divided by seven. The grand total is written only
    ''' when the PAGE field equals it.
    ''' </summary>
    Private m_intLastPage As Integer

    Friend m_clsICF As New cls_PelnotraCommonFunction

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Must be set first, because the other queries, including the one run by 社員番号, go through
    ''' m_clsICF.
    ''' </summary>
    Public WriteOnly Property ConnectionString() As String
        Set(ByVal value As String)
            Me.m_Local.strConnectionString = value

            'クラスの初期プロパティ設定
            m_clsICF.ConectionString = value
        End Set
    End Property
    Public WriteOnly Property 会社CD() As Integer
        Set(ByVal value As Integer)
            Me.m_Local.int会社CD = value
        End Set
    End Property
    Public WriteOnly Property 印刷年() As Integer
        Set(ByVal value As Integer)
            Me.m_Local.int対象年 = value
        End Set
    End Property
    Public WriteOnly Property 印刷月() As Integer
        Set(ByVal value As Integer)
            Me.m_Local.int対象月 = value
        End Set
    End Property
    Public WriteOnly Property 給与種別() As EN_給与種別
        Set(ByVal value As EN_給与種別)
            Me.m_Local.int給与種別 = value
        End Set
    End Property
    ''' <summary>
    ''' Runs the employee query at once, using 会社CD, 印刷年, 印刷月 and 部署CD as they stand at that moment.
    ''' Those properties must therefore be set before this one. The list needs at least two items:
    ''' the start and end employee numbers.
    ''' </summary>
    Public WriteOnly Property 社員番号() As System.Collections.ArrayList
        Set(ByVal value As System.Collections.ArrayList)
            Set_対象社員リスト(value)
        End Set
    End Property
    Public WriteOnly Property 部署CD() As Integer
        Set(ByVal value As Integer)
            Me.m_Local.int部署CD = value
        End Set
    End Property
    Public ReadOnly Property NoPrintData() As Boolean
        Get
            Return m_NoPrintData
        End Get
    End Property

    '2014/12/09 カスタマイズ対応 フォントとサイズをIniより取得 Start -----
    Public WriteOnly Property フォント名() As String
        Set(ByVal value As String)
            Me.m_Local.strFONT名 = value
        End Set
    End Property
    Public WriteOnly Property フォントサイズ() As Integer
        Set(ByVal value As Integer)
            Me.m_Local.intFONTSIZE = value
        End Set
    End Property

    ''' <summary>
    ''' Raised by ActiveReports when the data source yields no rows. Callers can read NoPrintData
    ''' afterwards.
    ''' </summary>
    Private Sub rptSLY0550_賃金台帳印刷_NoData(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.NoData
        'No Data
        m_NoPrintData = True
    End Sub

    ''' <summary>
    ''' 賃金計算期間の取得
    ''' </summary>
    Private Function Get_期間(ByVal int給与年 As Integer, ByVal int給与月 As Integer) As String

        ' Returns an empty string when the M_05_給与 row is missing or when either period bound does
        ' not form a valid date.
        Dim strBuf As String = ""
        Dim strSQL As String = "SELECT * FROM M_05_給与 "
        strSQL += " WHERE "
        strSQL += " 会社CD=" & Me.m_Local.int会社CD
        strSQL += " AND 給与年=" & int給与年
        strSQL += " AND 給与月=" & int給与月
        Dim ds As DataSet = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")
        If ds.Tables(0).Rows.Count > 0 Then
            Dim intRowNo As Integer
            Dim er As DataRow
            intRowNo = 0
            er = ds.Tables(0).Rows(intRowNo)


            ' The bounds are stored as numbers. The "0000/00/00" format inserts slashes into an
            ' eight-digit yyyymmdd value so that IsDate and CDate can parse it. The output is
            ' written as yyyy/M/d joined by a hyphen.
            If IsDate(Format(er.Item("給与集計期間開始"), "0000/00/00")) Then
                If IsDate(Format(er.Item("給与集計期間終了"), "0000/00/00")) Then
                    '開始、終了日の指定がある場合のみ表示する
                    strBuf = CDate(Format(er.Item("給与集計期間開始"), "0000/00/00")).ToString("yyyy/M/d") & "-" & CDate(Format(er.Item("給与集計期間終了"), "0000/00/00")).ToString("yyyy/M/d")
                End If
            End If
        End If
        ds.Dispose()
        ds = Nothing

        Return strBuf

    End Function


    ''' <summary>
    ''' Fills the employee number and name captions for the seven columns of the page that is
    ''' starting.
    ''' </summary>
    Private Sub rptSLY0551_社員一覧賃金台帳印刷_PageStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.PageStart
        If m_NoPrintData = True Then
            Exit Sub
        End If
        Call Show_HeaderInfo()
    End Sub
    ''' <summary>
    ''' Order matters here. Line layout and captions come first, then the employee list, then one
    ''' pay table per employee, then the header labels, then the page data source. The tax flags are
    ''' loaded last, but before the first Detail_Format needs them in Get_課税対象額.
    ''' </summary>
    Private Sub rptSLY0550_賃金台帳印刷_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart

        Dim ctrl As Object
        '2014.3.26 UPDT 注意点（115） 社員０件の場合
        If m_typ従業員 IsNot Nothing AndAlso m_typ従業員.Length = 0 Then
            m_NoPrintData = True
            Exit Sub
        End If
        Dim strSQL As String = ""
        For Each ctrl In Me.Detail.Controls

            ' Every Detail TextBox is cleared. Names whose remainder after "txt_" parses as 1 to
            ' 12 keep their designer font. Others containing 賞与, 計, Data or 課税 get the configured
            ' font name and size.
            If TypeName(ctrl).ToString() = "TextBox" Then
                Dim dbl As Double = 0
                CType(ctrl, TextBox).Text = ""
                dbl = Val(ctrl.name.ToString().Replace("txt_", ""))

                If 1 <= dbl AndAlso dbl <= 12 Then

                ElseIf ctrl.name.ToString().Replace("txt_", "").IndexOf("賞与") >= 0 Then
                    'フォント名設定
                    CType(ctrl, TextBox).Font = New System.Drawing.Font(m_Local.strFONT名, CSng(m_Local.intFONTSIZE))
                    'フォントサイズ設定
                ElseIf ctrl.name.ToString().Replace("txt_", "").IndexOf("計") >= 0 Then
                    'フォント名設定
                    CType(ctrl, TextBox).Font = New System.Drawing.Font(m_Local.strFONT名, CSng(m_Local.intFONTSIZE))
                    'フォントサイズ設定
                ElseIf ctrl.name.ToString().Replace("txt_", "").IndexOf("Data") >= 0 Then
                    'フォント名設定
                    CType(ctrl, TextBox).Font = New System.Drawing.Font(m_Local.strFONT名, CSng(m_Local.intFONTSIZE))
                    'フォントサイズ設定
                ElseIf ctrl.name.ToString().Replace("txt_", "").IndexOf("課税") >= 0 Then
                    'フォント名設定
                    CType(ctrl, TextBox).Font = New System.Drawing.Font(m_Local.strFONT名, CSng(m_Local.intFONTSIZE))
                    'フォントサイズ設定
                End If

            End If
        Next

        '項目の設定
        m_typLine.Set_Infomation()
        ' Set_Infomation must run before Set_項目, because it resets the caption indexes that
        ' GetDataLabel later advances.
        Set_項目()

        '従業員番号の取得
        If m_typ従業員 Is Nothing Then
            ' Default range used when no employee range was supplied: numbers 0 through 9999.
            Dim alsValue As New System.Collections.ArrayList
            alsValue.Add("0")                                                   '最小コード
            alsValue.Add("9999")                                                '最大コード
            Set_対象社員リスト(alsValue)
        End If
        If m_typ従業員 IsNot Nothing AndAlso m_typ従業員.Length = 0 Then         '2014.3.26 UPDT 注意点（115） 社員０件の場合
            m_NoPrintData = True
            Exit Sub
        End If

        ' One query per employee, fetched up front. SetDetailData reads only Rows(0) of each table
        ' for every line.
        For intCnt As Integer = 0 To m_typ従業員.Length - 1
            m_typ従業員(intCnt).dsTbl = GetDetailTable(m_typ従業員(intCnt).ID)
        Next

        'ヘッダーの設定
        txt_給与年.Text = m_Local.int対象年
        If m_Local.int給与種別 = EN_給与種別.en給与 Then
            lbl_月度.Text = m_Local.int対象月 & "　月支払分給与"
        Else
            ' Bonus runs encode the month as 20 plus the bonus number, so a 対象月 of 21 prints
            ' "賞与(1)".
            lbl_月度.Text = "賞与(" & m_Local.int対象月 - 20 & ")"
        End If

        Dim strBuf As String = Get_支給日()
        If strBuf.Length = 0 Then
            lbl_支給日.Text = "支給日:未設定"
        Else
            lbl_支給日.Text = "支給日:　" & strBuf & "支払"
        End If

        'ループテーブル作成
        Dim dsTmp As New DataTable
        ' Ceiling division by seven. For example, 15 employees gives 15 \ 7 = 2, plus 1 for the
        ' remainder of 1, so 3 pages.
        m_intLastPage = m_typ従業員.Length \ 7 + IIf(m_typ従業員.Length Mod 7 > 0, 1, 0)
        Dim str(0) As String

        Call dsTmp.Columns.Add("PAGE")
        For intCnt As Integer = 1 To m_intLastPage
            str(0) = intCnt.ToString
            ' Each page contributes intMaxLine (57) identical rows carrying its page number, so 3
            ' pages produce 171 Detail rows. SetDetailData and Show_HeaderInfo read the PAGE field
            ' to find their employees.
            For intCnt2 As Integer = 1 To m_typLine.intMaxLine
                Call dsTmp.Rows.Add(str)
            Next
            Me.DataSource = dsTmp
        Next

        '給与課税FLG-----
        ReDim m_Local.bln給与課税FLG(20)
        ' The flag arrays span indexes 0 to 20. Each item's ITEMCD is used directly as the index,
        ' and it is marked taxable when 処理区分1 is 0.
        strSQL = " SELECT ITEMCD,処理区分1 FROM M_02_ITEM WHERE "
        strSQL += " ITEM区分 ='SLY_K_TAXFLG_SIKYU'"
        strSQL += " AND SUB区分=0 AND 見出区分=0 AND 有効FLG=0 AND 削除済FLG=0"

        Dim ds As DataSet = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")
        For Each er As DataRow In ds.Tables(0).Rows
            m_Local.bln給与課税FLG(er("ITEMCD")) = (er("処理区分1") = 0)
        Next
        ds.Dispose()
        ds = Nothing

        '賞与課税FLG-----
        ReDim m_Local.bln賞与課税FLG(20)
        strSQL = " SELECT ITEMCD,処理区分1 FROM M_02_ITEM WHERE "
        strSQL += "     ITEM区分 ='SLY_S_TAXFLG_SIKYU'"
        strSQL += " AND SUB区分=0 AND 見出区分=0 AND 有効FLG=0 AND 削除済FLG=0"

        ds = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")
        For Each er As DataRow In ds.Tables(0).Rows
            m_Local.bln賞与課税FLG(er("ITEMCD")) = (er("処理区分1") = 0)
        Next
        ds.Dispose()
        ds = Nothing
    End Sub

    ''' <summary>
    ''' Runs at the end of each group. It restarts the line counter at 1 and the caption indexes at
    ''' 0, so the next page lays out the same 57 lines again. dbl合計 is not cleared, so line totals
    ''' keep adding across pages.
    ''' </summary>
    Private Sub GroupFooter1_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupFooter1.Format
        m_typLine.ResetLine()
    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

        'Noデータ検査
        If m_NoPrintData = True Then
            Exit Sub
        End If

        'Data SetTing
        If SetDetailProperty() Then
            ' SetDetailProperty returns False only for the blank separator line, which then
            ' receives no data.
            Call SetDetailData()
        End If
        ' Advances even after a blank line, so intNowLine stays aligned with the 57-entry eMode
        ' table.
        m_typLine.AddLine()
    End Sub

    ''' <summary>
    ''' Fills one line across the seven columns of the current page and writes the page subtotal to
    ''' txt_小計. It adds that subtotal into the line's cross-page total and shows the total on the
    ''' last page only. It depends on SetDetailProperty having already advanced the caption index
    ''' for this line.
    ''' </summary>
    Private Sub SetDetailData()

        Dim sgl表示金額 As Double
        Dim sgl行合計 As Double
        Dim ctr As TextBox
        Dim intPage As Integer = CInt(Me.Fields("PAGE").Value)                                                 '現在のページ数
        ' Employee slice for this page. Page 2 covers array indexes 7 to 13, and intIndex Mod 7 +
        ' 1 maps them onto txt_Data1 to txt_Data7.
        Dim intDtlSt As Integer = (intPage - 1) * CN_列数
        Dim intDtlEd As Integer = intPage * CN_列数 - 1
        Dim hour As Integer
        Dim minutes As Integer

        For intIndex As Integer = intDtlSt To intDtlEd
            ctr = CType(Me.Detail.Controls("txt_Data" & (intIndex Mod CN_列数 + 1).ToString), TextBox)         '変動コントロール

            ' Columns beyond the last employee, or employees with no pay row for the month, are
            ' left blank and add nothing to the subtotal.
            If m_typ従業員.Length > intIndex AndAlso _
                m_typ従業員(intIndex).dsTbl IsNot Nothing AndAlso _
                m_typ従業員(intIndex).dsTbl.Rows.Count > 0 Then                  '取得データがある場合
                sgl表示金額 = 0
                Try
                    ' The field name comes from the line mode. For example, the first 支給 line
                    ' yields "支給1", which GetDetailTable aliases from 基本給.
                    Select Case m_typLine.GetField()
                        Case "課税支給額"
                            sgl表示金額 = Get_課税対象額(m_typ従業員(intIndex).ID)
                        Case "控除7"
                            sgl表示金額 = m_typ従業員(intIndex).dsTbl.Rows(0)("所得税") - m_clsICF.ValEx(m_typ従業員(intIndex).dsTbl.Rows(0)("定額減税控除").ToString())
                        Case Else
                            sgl表示金額 = CDbl(m_typ従業員(intIndex).dsTbl.Rows(0)(m_typLine.GetField()))
                    End Select

                Catch ex As InvalidCastException
                End Try

                ' An InvalidCastException, as CDbl raises for a null column, is swallowed, and the
                ' cell then shows 0.
                Select Case m_typLine.GetField()
                Case "出勤時間", "遅刻早退", "時間外時間", "深夜出勤時間", "休日出勤時間"
                    'Timeのデータをとる場合
                    hour = Split(Format(sgl表示金額, "00:00"), ":")(0)           '時
                    minutes = Split(Format(sgl表示金額, "00:00"), ":")(1)        '分
                    ctr.Text = Format(sgl表示金額, "00:00")
                    m_typ従業員(intIndex).SUM += ((hour * 60) + minutes)        '2014.3.26 UPDT 注意点（97）
                    sgl行合計 += hour * 60 + minutes
                Case Else
                    ctr.Value = sgl表示金額
                    m_typ従業員(intIndex).SUM += sgl表示金額                    '2014.3.26 UPDT 注意点（97）
                    sgl行合計 += sgl表示金額
                End Select

            Else
                ctr.Text = ""
            End If
        Next

        Dim timHour As Integer
        Dim timMinutes As Integer

        Select Case m_typLine.GetField()
        Case "出勤時間", "遅刻早退", "時間外時間", "深夜出勤時間", "休日出勤時間"
            ' The subtotal for time lines is kept in minutes and turned back into hh:mm. For
            ' example, 750 + 510 = 1260 minutes prints "21:00".
            timHour = Microsoft.VisualBasic.Int(sgl行合計 / 60)
            timMinutes = sgl行合計 Mod 60
            Me.txt_小計.Value = timHour.ToString("00") & ":" & timMinutes.ToString("00")
        Case Else
            Me.txt_小計.Value = sgl行合計
        End Select
        ' The 合計 setter adds rather than replaces. Each page's subtotal for this line index
        ' accumulates into dbl合計 across all pages.
        m_typLine.合計 = sgl行合計

        '合計更新
        If Me.Fields("PAGE").Value = m_intLastPage Then

            ' On the last page the cumulative total is shown. For example, page subtotals of 100
            ' and 50 print 150 here on page 2 when there are two pages.
            Select Case m_typLine.GetField()
            Case "出勤時間", "遅刻早退", "時間外時間", "深夜出勤時間", "休日出勤時間"
                'Timeのデータをとる場合
                timHour = Microsoft.VisualBasic.Int(m_typLine.合計 / 60)        '時
                timMinutes = m_typLine.合計 Mod 60                              '分
                Me.txt_合計.Value = timHour.ToString("00") & ":" & timMinutes.ToString("00")
            Case Else
                Me.txt_合計.Value = m_typLine.合計
            End Select

        Else
            Me.txt_合計.Text = ""
        End If


        ' For the 所定出勤日数 line, the subtotal and total cells carry the captions instead of numbers.
        If m_typLine.eMode(m_typLine.intNowLine) = EN_MODE.e所定出勤日数 Then
            Me.txt_小計.Text = "(小計)"
            Me.txt_合計.Text = "(合計)"
        End If
    End Sub

    ''' <summary>
    ''' Sums the taxable pay items for one employee. Item 1 reads 基本給 and items 2 to 20 read 支給N,
    ''' each included only when that index's flag from ReportStart is True.
    ''' </summary>
    Private Function Get_課税対象額(ByVal int社員番号 As Integer) As Double

        Dim sgl As Double = 0
        Dim strSQL As String = "SELECT 基本給,支給2,支給3,支給4,支給5,支給6,支給7,支給8,支給9,支給10,"
        strSQL += " 支給11,支給12,支給13,支給14,支給15,支給16,支給17,支給18,支給19,支給20 "
        strSQL += " FROM D_10_給与 "
        strSQL += " WHERE "
        strSQL += " 会社CD=" & Me.m_Local.int会社CD
        ' 年月 is the year followed by the two-digit month, so month 4 appends "04". Unlike the
        ' other detail queries, this one also filters on 種別.
        strSQL += " AND 年月=" & Me.m_Local.int対象年 & Me.m_Local.int対象月.ToString("00")
        strSQL += " AND 種別=" & Me.m_Local.int給与種別
        strSQL += " AND 社員No=" & int社員番号

        Dim ds As DataSet = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")

        If ds.Tables(0).Rows.Count > 0 Then
            Dim er As DataRow = ds.Tables(0).Rows(0)
            ' Salary runs use the salary flag set and anything else uses the bonus flag set. With
            ' no matching row, the result is 0.
            If m_Local.int給与種別 = EN_給与種別.en給与 Then
                For intIndex As Integer = 1 To 20
                    If m_Local.bln給与課税FLG(intIndex) Then
                        Select Case intIndex
                        Case 1
                            sgl += Val(er("基本給").ToString())
                        Case Else
                            sgl += Val(er("支給" & intIndex).ToString())
                        End Select
                    End If
                Next
            Else
                For intIndex As Integer = 1 To 20
                    If m_Local.bln賞与課税FLG(intIndex) Then
                        Select Case intIndex
                        Case 1
                            sgl += Val(er("基本給").ToString())
                        Case Else
                            sgl += Val(er("支給" & intIndex).ToString())
                        End Select
                    End If
                Next
            End If

        End If
        ds.Dispose()
        ds = Nothing

        Return sgl
    End Function

    ''' <summary>
    ''' Shows or hides every data control of the Detail row together: the seven value boxes, the
    ''' twelve vertical lines, the caption, the subtotal, the total and both horizontal rules.
    ''' </summary>
    Private Sub DetailVisible(ByVal isVisible As Boolean)
        Dim tbx As TextBox
        Dim lin As Line

        'Visible---------
        For intCnt As Integer = 1 To 7
            tbx = CType(Me.Detail.Controls("txt_Data" & intCnt.ToString), TextBox)
            tbx.Visible = isVisible
        Next

        For intCnt As Integer = 0 To 11
            lin = CType(Me.Detail.Controls("Line_" & intCnt.ToString), Line)
            lin.Visible = isVisible
        Next

        Me.lbl_支給.Visible = isVisible
        Me.txt_小計.Visible = isVisible
        Me.txt_合計.Visible = isVisible

        Me.ln_dUp.Visible = isVisible
        Me.ln_dDown.Visible = isVisible


    End Sub

    ''' <summary>
    ''' Lays out the Detail row for the current line mode: height, back colour, caption, control
    ''' heights and horizontal rules. It returns False for the blank separator so that no data is
    ''' filled. It must run before SetDetailData, because GetDataLabel advances the caption index
    ''' that GetField reads.
    ''' </summary>
    Private Function SetDetailProperty() As Boolean
        Dim blnVisible_Up As Boolean

        SetDetailProperty = True
        ' Undoes the hiding done for a blank line on the previous row.
        If m_isAllVisibleFalse Then
            DetailVisible(True)
            m_isAllVisibleFalse = False
        End If

        Dim tbx As TextBox
        Dim lin As Line

        ' The height set here is overwritten below by Getheight. For the blank line both values
        ' are C_SGL_DEF_SPACE.
        Select Case m_typLine.eMode(m_typLine.intNowLine)
        Case EN_MODE.e空白
            'Visible False------
            Me.Detail.Height = C_SGL_DEF_SPACE
            Call DetailVisible(False)

            m_isAllVisibleFalse = True
            SetDetailProperty = False
        Case Else
            Me.Detail.Height = C_SGL_DEF_HEIGHT
            Me.Detail.Visible = True
        End Select

        'Visible True------
        Dim sglHeight As Single = m_typLine.Getheight()
        Me.Detail.BackColor = m_typLine.GetBackColor()
        Me.Detail.Height = sglHeight        '2014/12/11
        ' Reading the label also moves the 支給 or 控除 counter forward one step. The first 支給 line
        ' shows str支給(0), and its field then becomes 支給1.
        Me.lbl_支給.Text = m_typLine.GetDataLabel()
        For intCnt As Integer = 1 To 7
            tbx = CType(Me.Detail.Controls("txt_Data" & intCnt.ToString), TextBox)
            tbx.Height = sglHeight
        Next

        For intCnt As Integer = 0 To 11
            lin = CType(Me.Detail.Controls("Line_" & intCnt.ToString), Line)
            ' Vertical lines are stretched to the row height so that the grid stays continuous
            ' across rows of different heights.
            lin.Size = New Drawing.SizeF(lin.Size.Width, sglHeight)
        Next

        Me.lbl_支給.Height = sglHeight
        Me.txt_小計.Height = sglHeight
        Me.txt_合計.Height = sglHeight
        ' Keeps the lower rule at the bottom edge of the resized row.
        Me.ln_dDown.Location = New Drawing.PointF(Me.ln_dDown.Location.X, sglHeight)

        ' The upper rule shows for total-style lines. The lower rule shows only when the upper one
        ' does and the mode is not 所定出勤日数, 有給休暇 or 出勤時間. For example, 総支給額 shows both rules and
        ' 出勤時間 shows only the top one.
        blnVisible_Up = m_typLine.GetLineVisible()
        Me.ln_dUp.Visible = blnVisible_Up
        If blnVisible_Up Then
            blnVisible_Up = m_typLine.GetLineVisible_Down()
        End If
        Me.ln_dDown.Visible = blnVisible_Up
    End Function

    ''' <summary>
    ''' Builds m_typ従業員 from the numeric range in alsID. The range is filtered by company, optional
    ''' department, and existence of a non-deleted pay row for the target month, and the result is
    ''' ordered by employee number.
    ''' </summary>
    Private Sub Set_対象社員リスト(ByVal alsID As System.Collections.ArrayList)

        ' Val normalises the bounds before they go into the SQL. "0012" becomes "12", and
        ' non-numeric text becomes "0".
        Dim str開始 As String = Val(alsID.Item(0).ToString).ToString
        Dim str終了 As String = Val(alsID.Item(1).ToString).ToString
        Dim strData As String = ""

        ' The inner DISTINCT query lists employees that have a 給与 row for the month. The outer
        ' query keeps only those whose master row is in range and not deleted.
        strData = "SELECT M_09_社員.社員No AS ID,M_09_社員.氏名 AS 氏名,性別CD "
        strData += "FROM M_09_社員 "
        strData += "INNER JOIN (" & vbCrLf
        strData += " "
        strData += " SELECT DISTINCT D_10_給与.会社CD, D_10_給与.社員No" & vbCrLf
        strData += " FROM (D_10_給与" & vbCrLf
        strData += " LEFT JOIN D_10_給与_控除 ON (D_10_給与.会社CD=D_10_給与_控除.会社CD "
        strData += "     And D_10_給与.年月=D_10_給与_控除.年月 And D_10_給与.種別=D_10_給与_控除.種別"
        strData += "     And D_10_給与.社員No=D_10_給与_控除.社員No)" & vbCrLf
        strData = strData & ""
        strData += ")" & vbCrLf
        strData += " LEFT JOIN M_09_社員 ON D_10_給与.会社CD=M_09_社員.会社CD And D_10_給与.社員No=M_09_社員.社員No " & vbCrLf
        strData += " WHERE D_10_給与.会社CD=" & Me.m_Local.int会社CD & vbCrLf
        strData += " And D_10_給与.社員No BETWEEN " & str開始 & " And " & str終了
        strData += " And D_10_給与.年月 = " & Me.m_Local.int対象年 & Format(Me.m_Local.int対象月, "00") & vbCrLf
        strData += " And D_10_給与.削除済FLG=0" & vbCrLf
        strData += " ) AS TBL" & vbCrLf
        strData += "ON M_09_社員.会社CD = TBL.会社CD And M_09_社員.社員No = TBL.社員No" & vbCrLf
        strData += "WHERE "
        strData += "    ((M_09_社員.会社CD=" & Me.m_Local.int会社CD.ToString & ") And ((M_09_社員.社員No) BETWEEN " & str開始 & " And " & str終了 & ")) And "
        ' A null 削除済FLG is treated as 0, so employees with no flag still count as not deleted.
        strData += "    switch(IsNULL(M_09_社員.削除済FLG)=true,0,IsNULL(M_09_社員.削除済FLG)=false,M_09_社員.削除済FLG) = 0 "
        ' A department code of 0 or less means all departments.
        If Me.m_Local.int部署CD > 0 Then
            strData += " And M_09_社員.部署CD=" & Me.m_Local.int部署CD & vbCrLf
        End If
        strData += "ORDER BY "
        strData += "    M_09_社員.社員No "


        Dim dtb As DataTable = m_clsICF.GetQueryDataSet(strData, "t_Tmp").Tables(0)

        ' With zero rows this becomes an empty array, which ReportStart treats as no data.
        ReDim m_typ従業員(dtb.Rows.Count - 1)
        Dim dtr As DataRow
        For intCnt As Integer = 0 To dtb.Rows.Count - 1
            dtr = dtb.Rows(intCnt)

            m_typ従業員(intCnt).ID = dtr.Item("ID")
            m_typ従業員(intCnt).NAME = dtr.Item("氏名")
            ' 性別CD 1 appends "(男)" and 2 appends "(女)". Any other value leaves the name unchanged.
            Dim ent As Double = Val(dtr.Item("性別CD").ToString())
            Select Case True
            Case ent = 1
                m_typ従業員(intCnt).NAME += "(男)"
            Case ent = 2
                m_typ従業員(intCnt).NAME += "(女)"
            Case Else
            End Select

        Next


    End Sub

    ''' <summary>
    ''' 支給日の取得
    ''' </summary>
    Private Function Get_支給日() As String

        ' Returns the pay date for the target year and month as "M月d日", or "" when there is no row
        ' or the stored value is not a date. ReportStart shows "支給日:未設定" in that case.
        Get_支給日 = ""
        Dim strData As String
        Dim strReturn As String = ""

        strData = "SELECT M_05_給与.支払日 FROM M_05_給与 WHERE "
        strData += " 給与年=" & m_Local.int対象年
        strData += " And 給与月=" & m_Local.int対象月
        strData += " And 会社CD=" & Me.m_Local.int会社CD.ToString
        strData += "; "

        Dim dtb As DataTable = m_clsICF.GetQueryDataSet(strData, "t_Tmp").Tables(0)
        Dim dtr As DataRow
        Dim str As String

        ' When several rows match, the last one decides the result.
        For Each dtr In dtb.Rows
            str = dtr.Item(0).ToString
            If IsDate(m_clsICF.LongToDate(str)) Then
                strReturn = Format(CDate(m_clsICF.LongToDate(str)), "M月d日")
            Else
                strReturn = ""
            End If
        Next


        Return strReturn
    End Function

    ''' <summary>
    ''' Loads the captions for pay items, deductions and totals from M_02_ITEM in query order. Row
    ''' order becomes the caption index, which must line up with the 支給N and 控除N columns.
    ''' </summary>
    Private Sub Set_項目()
        Dim dtb As New DataTable
        Dim intIndex As Integer = 0

        dtb = Me.GetItemTable("SLY_K_SIKYU")
        For Each dtr As DataRow In dtb.Rows
            ReDim Preserve m_typLine.typ項目.str支給(intIndex)
            m_typLine.typ項目.str支給(intIndex) = dtr("名称").ToString()
            intIndex += 1
        Next

        intIndex = 0
        dtb = Me.GetItemTable("SLY_K_KOUJYO")
        For Each dtr As DataRow In dtb.Rows
            ReDim Preserve m_typLine.typ項目.str控除(intIndex)
            ' These two captions are replaced to match GetDetailTable. 控除1 combines health and
            ' care insurance, and 控除2 is the 子供支援金 column.
            Select Case dtr("名称").ToString()
            Case "健康保険"
                m_typLine.typ項目.str控除(intIndex) = "健康・介護保険"
            Case "介護保険"
                m_typLine.typ項目.str控除(intIndex) = "子供支援金"
            Case Else
                m_typLine.typ項目.str控除(intIndex) = dtr("名称").ToString()
            End Select
            intIndex += 1
        Next

        intIndex = 0
        dtb = Me.GetItemTable("SLY_K_KEI")
        For Each dtr As DataRow In dtb.Rows
            ReDim Preserve m_typLine.typ項目.str計(intIndex)
            m_typLine.typ項目.str計(intIndex) = dtr("名称").ToString()
            intIndex += 1
        Next
    End Sub

    ''' <summary>
    ''' Returns active, non-heading, non-deleted M_02_ITEM rows for one item category.
    ''' </summary>
    Private Function GetItemTable(ByVal strKbn As String) As DataTable
        Dim strData As String = " SELECT * FROM M_02_ITEM WHERE "
        strData += "     ITEM区分 = '" & strKbn & "' "
        strData += " AND 見出区分=0 AND 有効FLG=0 AND 削除済FLG=0;"


        Return m_clsICF.GetQueryDataSet(strData, "t_Tmp").Tables(0)

    End Function
    ''' <summary>
    ''' Fills the column headings for the current page's seven employees. Number labels are lbl_hd01
    ''' to lbl_hd07 and name labels are lbl_hd11 to lbl_hd17. Slots past the last employee are
    ''' blanked.
    ''' </summary>
    Private Sub Show_HeaderInfo()
        Dim lbl1 As Label, lbl2 As Label
        Dim intPage As Integer = CInt(Me.Fields("PAGE").Value)                                                   '現在のページ数
        Dim intCnt As Integer = 1
        Dim intDtlSt As Integer = (intPage - 1) * CN_列数
        Dim intDtlEd As Integer = intPage * CN_列数 - 1

        For index As Integer = intDtlSt To intDtlEd
            lbl1 = CType(Me.GroupHeader1.Controls("lbl_hd0" & intCnt.ToString), Label)                         '変動コントロール
            lbl2 = CType(Me.GroupHeader1.Controls("lbl_hd1" & intCnt.ToString), Label)                         '変動コントロール(氏名)

            If index > m_typ従業員.Length - 1 Then
                lbl1.Text = ""
                lbl2.Text = ""
            Else
                ' Employee numbers are left-padded to three digits, so "5" prints "005".
                lbl1.Text = GetStringAndChar(m_typ従業員(index).ID, 3, "0")
                lbl2.Text = m_typ従業員(index).NAME
            End If
            intCnt += 1
        Next

    End Sub
    ''' <summary>
    ''' Fetches one employee's pay and deduction row for the target month. Column aliases match the
    ''' field names produced by TYP_LINE_INFO.GetField, and there is no filter on 種別.
    ''' </summary>
    Private Function GetDetailTable(ByVal strID As String) As DataTable
        Dim strData As String
        strData = "SELECT "
        strData += "    D_10_給与.種別, "
        strData += "    D_10_給与.氏名, "
        strData += "    D_10_給与.年月, "
        strData += "    D_10_給与.基本給 AS 支給1, "
        strData += "    D_10_給与.支給2, "
        strData += "    D_10_給与.支給3, "
        strData += "    D_10_給与.支給4, "
        strData += "    D_10_給与.支給5, "
        strData += "    D_10_給与.支給6, "
        strData += "    D_10_給与.支給7, "
        strData += "    D_10_給与.支給8, "
        strData += "    D_10_給与.支給9, "
        strData += "    D_10_給与.支給10, "
        strData += "    D_10_給与.支給11, "
        strData += "    D_10_給与.支給12, "
        strData += "    D_10_給与.支給13, "
        strData += "    D_10_給与.支給14, "
        strData += "    D_10_給与.支給15, "
        strData += "    D_10_給与.支給16, "
        strData += "    D_10_給与.支給17, "
        strData += "    D_10_給与.支給18, "
        strData += "    D_10_給与.支給19, "
        strData += "    D_10_給与.支給20, "
        strData += "    D_10_給与.総支給金額, "
        ' 控除1 sums two columns. If either side is null, the database returns null for the sum, and
        ' SetDetailData then shows 0.
        strData += "    D_10_給与_控除.健康保険 + D_10_給与_控除.介護保険料 AS 控除1, "
        strData += "    D_10_給与_控除.子供支援金 AS 控除2, "
        strData += "    D_10_給与_控除.厚生年金 AS 控除3, "
        strData += "    D_10_給与_控除.雇用保険料 AS 控除4, "
        strData += "    D_10_給与_控除.社会保険合計 AS 控除5, "
        strData += "    D_10_給与_控除.課税対象額 AS 控除6, "
        ' Returned separately and combined in SetDetailData as 控除7.
        strData += "    D_10_給与_控除.所得税, D_10_給与_控除.定額減税控除,"
        strData += "    D_10_給与_控除.住民税 AS 控除8, "
        strData += "    D_10_給与_控除.控除9, "
        strData += "    D_10_給与_控除.控除10, "
        strData += "    D_10_給与_控除.控除11, "
        strData += "    D_10_給与_控除.控除12, "
        strData += "    D_10_給与_控除.控除13, "
        strData += "    D_10_給与_控除.控除14, "
        strData += "    D_10_給与_控除.控除15, "
        strData += "    D_10_給与_控除.控除16, "
        strData += "    D_10_給与_控除.控除17, "
        strData += "    D_10_給与_控除.控除18, "
        strData += "    D_10_給与_控除.控除19, "
        strData += "    D_10_給与_控除.控除20, "
        strData += "    D_10_給与.控除合計額, "
        strData += "    D_10_給与_控除.年末調整還付金, "
        strData += "    D_10_給与_控除.年末調整徴収金, "
        strData += "    D_10_給与.差引支給額, "
        ' 出勤日数 is returned under two aliases so that both the 所定出勤日数 and the 出勤日数 line names
        ' resolve.
        strData += "    D_10_給与.出勤日数 AS 所定出勤日数, "
        strData += "    D_10_給与.出勤日数 AS 出勤日数, "
        strData += "    D_10_給与.欠勤日数 AS 欠勤日数, "
        strData += "    D_10_給与.特休日数 AS 特別休暇, "
        strData += "    D_10_給与.有休日数 AS 有給休暇, "
        strData += "    D_10_給与.有休残日数 AS 有給残日数, "

        strData += "    D_10_給与.出勤時間, "
        strData += "    D_10_給与.遅早時間 AS 遅刻早退, "
        strData += "    D_10_給与.時間外時間 AS 時間外時間, "
        strData += "    D_10_給与.深夜出勤時間 AS 深夜出勤時間, "
        strData += "    D_10_給与.休日出勤時間 AS 休日出勤時間 "
        strData += "FROM "
        strData += "    D_10_給与 "
        strData += "    LEFT JOIN "
        strData += "    D_10_給与_控除 ON(D_10_給与.会社CD=D_10_給与_控除.会社CD AND "
        strData += "    D_10_給与.年月=D_10_給与_控除.年月 AND "
        strData += "    D_10_給与.種別=D_10_給与_控除.種別 AND "
        strData += "    D_10_給与.社員No=D_10_給与_控除.社員No) "
        strData += "WHERE "
        strData += "    D_10_給与.会社CD=" & Me.m_Local.int会社CD.ToString & " AND "
        strData += "    D_10_給与.社員No = " & strID & " AND "
        strData += "    D_10_給与.年月 = " & Me.m_Local.int対象年 & Format(Me.m_Local.int対象月, "00") & " "
        strData += "ORDER BY "
        strData += "    D_10_給与.年月 "
        Return m_clsICF.GetQueryDataSet(strData, "t_Tmp").Tables(0)

    End Function

    ''' <summary>
    ''' Left-pads strChar with strAndChar up to intLen. "12" with length 3 becomes "012", and a
    ''' longer string such as "1234" is returned unchanged. Any exception yields "".
    ''' </summary>
    Private Function GetStringAndChar(ByVal strChar As String, ByVal intLen As Integer, Optional ByVal strAndChar As String = "0") As String
        GetStringAndChar = ""
        Try
            If intLen >= strChar.Length Then
                GetStringAndChar = New String(CChar(strAndChar), intLen - Len(strChar)) & strChar
            Else
                GetStringAndChar = strChar
            End If

        Catch ex As Exception

        End Try
    End Function

    ''' <summary>
    ''' Report settings supplied by the caller, plus the two taxable-item flag arrays indexed by
    ''' ITEMCD.
    ''' </summary>
    Private Structure STRUCT_LOCAL
        Dim strConnectionString As String
        Dim int会社CD As Integer
        Dim int印刷年 As Integer
        Dim int社員No As Integer
        Dim ds As DataSet
        Dim int給与種別 As EN_給与種別
        Dim int対象年 As Integer
        Dim int対象月 As Integer
        Dim int部署CD As Integer
        Dim bln給与課税FLG() As Boolean
        Dim bln賞与課税FLG() As Boolean
        Dim strFONT名 As String
        Dim intFONTSIZE As Integer
    End Structure

    ''' <summary>
    ''' Pay run type. 0 is salary and 1 is bonus. Get_課税対象額 compares against it, and it is also sent
    ''' as the 種別 filter.
    ''' </summary>
    Public Enum EN_給与種別
        en給与 = 0
        en賞与 = 1
    End Enum

    ''' <summary>
    ''' One printed employee column: the number, the name with a gender suffix, a running sum, and
    ''' the pay table loaded in ReportStart.
    ''' </summary>
    Private Structure TYP_従業員
        Public ID As String
        Public NAME As String
        Public SUM As Double
        Public dsTbl As DataTable

    End Structure

    ''' <summary>
    ''' Captions for total, pay and deduction lines, indexed from 0 in the order returned by
    ''' M_02_ITEM.
    ''' </summary>
    Private Structure TYP_項目
        Public str計() As String
        Public str支給() As String
        Public str控除() As String
    End Structure

    ''' <summary>
    ''' Line kinds of the ledger. For most values without a special case, the name minus its leading
    ''' "e" is both the printed caption and the DataTable column name.
    ''' </summary>
    Private Enum EN_MODE
        e支給 = 0
        e控除A = 1
        e控除B
        e課税支給額
        e総支給額
        e社会保険合計
        e総控除額
        e差引支給額
        e年末調整還付金
        e年末調整徴収金
        e空白
        e所定出勤日数
        e出勤日数
        e欠勤日数
        e欠勤病気日数
        e特別休暇
        e代休
        e有給休暇
        e有給残日数
        e出勤時間
        e遅刻早退
        e時間外時間
        e深夜出勤時間
        e休日出勤時間
        e休日深夜時間
    End Enum

    ''' <summary>
    ''' Layout cursor for the 57 ledger lines. eMode and dbl合計 are indexed 1 to 57 by intNowLine,
    ''' and the two counters step through the 支給 and 控除 captions.
    ''' </summary>
    Private Structure TYP_LINE_INFO
        Public intMaxLine As Integer
        Public intNowLine As Integer
        Public int支給Index As Integer
        Public int控除Index As Integer
        Public typ項目 As TYP_項目
        Public dbl合計() As Double
        Public eMode() As EN_MODE

        Public Sub Set_Infomation()
            intNowLine = 1
            ' ReDim to 57 gives indexes 0 to 57, and index 0 is not used.
            intMaxLine = 57
            int支給Index = 0
            int控除Index = 0
            ReDim eMode(intMaxLine)
            ReDim dbl合計(intMaxLine)
            For intCnt As Integer = 1 To intMaxLine
                Select Case intCnt
                Case 1 To 20
                    eMode(intCnt) = EN_MODE.e支給
                Case 21
                    eMode(intCnt) = EN_MODE.e課税支給額
                Case 22
                    eMode(intCnt) = EN_MODE.e総支給額
                Case 23 To 26
                    eMode(intCnt) = EN_MODE.e控除A
                Case 27
                    eMode(intCnt) = EN_MODE.e社会保険合計
                Case 28 To 42
                    eMode(intCnt) = EN_MODE.e控除B
                Case 43
                    eMode(intCnt) = EN_MODE.e総控除額
                Case 44
                    eMode(intCnt) = EN_MODE.e年末調整還付金
                Case 45
                    eMode(intCnt) = EN_MODE.e年末調整徴収金
                Case 46
                    eMode(intCnt) = EN_MODE.e差引支給額
                Case 47
                    eMode(intCnt) = EN_MODE.e空白
                Case 48
                    eMode(intCnt) = EN_MODE.e出勤日数
                Case 49
                    eMode(intCnt) = EN_MODE.e欠勤日数
                Case 50
                    eMode(intCnt) = EN_MODE.e特別休暇
                Case 51
                    eMode(intCnt) = EN_MODE.e有給休暇
                Case 52
                    eMode(intCnt) = EN_MODE.e有給残日数
                Case 53
                    eMode(intCnt) = EN_MODE.e出勤時間
                Case 54
                    eMode(intCnt) = EN_MODE.e遅刻早退
                Case 55
                    eMode(intCnt) = EN_MODE.e時間外時間
                Case 56
                    eMode(intCnt) = EN_MODE.e深夜出勤時間
                Case 57
                    eMode(intCnt) = EN_MODE.e休日出勤時間
                Case Else
                    Exit For
                End Select
            Next

        End Sub

        ''' <summary>
        ''' Called once per Detail row, including blank rows.
        ''' </summary>
        Public Sub AddLine()
            intNowLine += 1
        End Sub

        ''' <summary>
        ''' Starts a new page's layout. Totals in dbl合計 stay untouched.
        ''' </summary>
        Public Sub ResetLine()
            intNowLine = 1
            int支給Index = 0
            int控除Index = 0
        End Sub

        ''' <summary>
        ''' Returns the caption counter after GetDataLabel has already advanced it, which makes it
        ''' one-based. Other modes return 0.
        ''' </summary>
        Public Function GetIndex() As Integer
            Select Case eMode(intNowLine)
            Case EN_MODE.e支給
                Return int支給Index
            Case EN_MODE.e控除A, EN_MODE.e控除B, EN_MODE.e社会保険合計
                Return int控除Index
            End Select
        End Function

        ''' <summary>
        ''' Reads or adds to the total for the current line. Assigning a value adds it to the stored
        ''' total instead of replacing it.
        ''' </summary>
        Public Property 合計() As Double
            Get
                Return dbl合計(intNowLine)
            End Get
            Set(ByVal value As Double)
                dbl合計(intNowLine) += value
            End Set
        End Property

        ''' <summary>
        ''' Returns the caption for the current line and advances the matching counter for 支給 and 控除
        ''' lines. It must be called exactly once per line, or captions and fields drift apart.
        ''' </summary>
        Public Function GetDataLabel() As String
            GetDataLabel = ""
            Select Case eMode(intNowLine)
            Case EN_MODE.e支給
                GetDataLabel = typ項目.str支給(int支給Index)
                int支給Index += 1
            Case EN_MODE.e控除A, EN_MODE.e控除B, EN_MODE.e社会保険合計
                GetDataLabel = typ項目.str控除(int控除Index)
                int控除Index += 1
            Case EN_MODE.e出勤時間
                GetDataLabel = "出勤時間"
            Case EN_MODE.e遅刻早退
                GetDataLabel = "遅刻・早退"
            Case EN_MODE.e欠勤日数
                GetDataLabel = "欠勤(一般)日数"
            Case EN_MODE.e欠勤病気日数
                GetDataLabel = "欠勤(病気)日数"
            Case Else
                ' For example, e課税支給額 prints "課税支給額".
                GetDataLabel = Replace(eMode(intNowLine).ToString(), "e", "")

            End Select

        End Function
        ''' <summary>
        ''' Total-style lines get the taller height, the blank line gets the separator height, and
        ''' everything else gets the default.
        ''' </summary>
        Public Function Getheight() As Single
            Select Case eMode(intNowLine)
            Case EN_MODE.e支給, EN_MODE.e控除A, EN_MODE.e控除B
                Getheight = C_SGL_DEF_HEIGHT
            Case EN_MODE.e総支給額, EN_MODE.e社会保険合計, EN_MODE.e総控除額, EN_MODE.e差引支給額
                Getheight = C_SGL_KEI_HEIGHT
            Case EN_MODE.e空白
                Getheight = C_SGL_DEF_SPACE
            Case Else
                Getheight = C_SGL_DEF_HEIGHT
            End Select
        End Function

        ''' <summary>
        ''' Maps the current line to a column name. For example, the second 控除 line gives "控除2",
        ''' e総支給額 gives "総支給金額", and e差引支給額 gives "差引支給額".
        ''' </summary>
        Public Function GetField() As String
            GetField = ""
            Select Case eMode(intNowLine)
            Case EN_MODE.e支給
                GetField = "支給" & GetIndex().ToString()
            Case EN_MODE.e控除A, EN_MODE.e控除B, EN_MODE.e社会保険合計
                GetField = "控除" & GetIndex().ToString()
            Case EN_MODE.e総支給額
                GetField = "総支給金額"
            Case EN_MODE.e総控除額
                GetField = "控除合計額"
            Case Else
                ' Removes every "e" from the enum name. This is harmless because the rest of each
                ' name is Japanese or "A" and "B".
                GetField = Replace(eMode(intNowLine).ToString(), "e", "", 1, -1)
            End Select
        End Function

        ''' <summary>
        ''' Decides whether the upper rule is drawn, marking the start of a total or a new section.
        ''' </summary>
        Public Function GetLineVisible() As Boolean

            GetLineVisible = False
            Select Case eMode(intNowLine)
            Case EN_MODE.e課税支給額, EN_MODE.e総支給額, _
                EN_MODE.e社会保険合計, EN_MODE.e総控除額, _
                EN_MODE.e差引支給額, EN_MODE.e所定出勤日数, _
                EN_MODE.e出勤日数, EN_MODE.e有給休暇, EN_MODE.e出勤時間
                GetLineVisible = True
            Case Else
                GetLineVisible = False
            End Select
        End Function

        ''' <summary>
        ''' Suppresses the lower rule for 所定出勤日数, 有給休暇 and 出勤時間, so those rows open a section
        ''' without closing it.
        ''' </summary>
        Public Function GetLineVisible_Down() As Boolean
            GetLineVisible_Down = False
            Select Case eMode(intNowLine)
            Case EN_MODE.e所定出勤日数, EN_MODE.e有給休暇, EN_MODE.e出勤時間
                GetLineVisible_Down = False
            Case Else
                GetLineVisible_Down = True
            End Select
        End Function

        ''' <summary>
        ''' Total lines and 所定出勤日数 are shaded light grey, and every other line is transparent.
        ''' </summary>
        Public Function GetBackColor() As Drawing.Color
            Select Case eMode(intNowLine)
            Case EN_MODE.e支給, EN_MODE.e控除A, EN_MODE.e控除B
                GetBackColor = Drawing.Color.Transparent
            Case EN_MODE.e総支給額, EN_MODE.e社会保険合計, _
                EN_MODE.e総控除額, EN_MODE.e差引支給額, _
                EN_MODE.e所定出勤日数
                GetBackColor = Drawing.Color.LightGray
            Case Else
                GetBackColor = Drawing.Color.Transparent
            End Select
        End Function
    End Structure

    ''' <summary>
    ''' Recomputes the pay calculation period on every page header.
    ''' </summary>
    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format

        '非連結ページヘッダーの給与計算期間の表示
        txt_期間.Text = Me.Get_期間(Me.m_Local.int対象年, Me.m_Local.int対象月)

    End Sub

End Class
