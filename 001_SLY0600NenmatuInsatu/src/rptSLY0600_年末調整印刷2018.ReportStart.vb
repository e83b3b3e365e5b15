' Prints a year-end adjustment report in which each data record fills one detail whose left
' (txt_l) and right (txt_r) columns carry the same company address, phone, name and pay category.
' The caller sets ConnectionString, 会社CD and 調整年度 before running. ReportStart then clears the
' detail controls, loads the company data into m_clsCMP using the stored code, and writes the
' era-formatted year label. FetchData fills each detail from m_clsCMP and the 役職 field, and after
' the last record may add one blank detail so that the number of details ends up even.
Option Strict Off
Option Explicit On

Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports System.Drawing.Printing
Imports CASTCommon
Imports CAUS
Imports CAUQ
Imports CAUY

Partial Public Class rptSLY0600_年末調整印刷2018
    Inherits GrapeCity.ActiveReports.SectionReport

#Region "コントロール"
    Private txt_l_電話 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_r_電話 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_r_氏名又は名称 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_r_住所又は所在地 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_r_種別 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_l_種別 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private txt_l_氏名又は名称 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl_調整年度 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private txt_l_住所又は所在地 As GrapeCity.ActiveReports.SectionReportModel.TextBox
#End Region

#Region "定数定義"
#End Region

#Region "変数"
    ''' <summary>
    ''' Holds the values passed in through the properties (connection string, company code, year,
    ''' page mode) and the running count of FetchData calls that the end-of-data padding check
    ''' reads.
    ''' </summary>
    Private m_Local As STRUCT_LOCAL                             'ローカル構造体
#End Region

#Region "データ接続プロパティ"
    ''' <summary>DB接続プロパティ(WRITEONLY)</summary>
    Public WriteOnly Property ConnectionString() As String
        Set(ByVal Value As String)
            ' The same connection string is handed to m_clsICF, m_clsITEM and m_clsCMP, so set it
            ' before the report starts, since ReportStart uses m_clsCMP and m_clsICF.
            m_Local.strConnectionString = Value
            m_clsICF.ConectionString = Value
            m_clsITEM.ConnectionString = Value
            m_clsCMP.ConnectionString = Value
        End Set
    End Property

    ''' <summary>会社コードプロパティ(WRITEONLY)</summary>
    Public WriteOnly Property 会社CD() As Integer
        Set(ByVal Value As Integer)
            ' Kept in m_Local because ReportStart passes it to m_clsCMP.Read; it is also set on
            ' m_clsCMP directly.
            m_Local.int会社CD = Value
            m_clsCMP.会社CD = Value
        End Set
    End Property

    ''' <summary>調整年度プロパティ(WRITEONLY)</summary>
    Public WriteOnly Property 調整年度() As Integer
        Set(ByVal Value As Integer)
            ' Only the year is kept; ReportStart turns it into January 1 of that year to build the
            ' era label.
            m_Local.int調整年度 = Value

        End Set
    End Property

    ''' <summary>データなしプロパティ(READONLY)</summary>
    Public ReadOnly Property NoPrintData() As Boolean
        Get
            ' True only after the NoData event has fired, so read it after the report has run.
            Return m_NoPrintData
        End Get
    End Property
    Public WriteOnly Property PAGE_MODE() As EN_PAGEMODE
        Set(ByVal value As EN_PAGEMODE)
            m_Local.intPageMode = value
        End Set
    End Property
#End Region

#Region "レポートイベント"
    Private Sub rptSLY0600_年末調整印刷_FetchData(ByVal sender As Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        ' Counts every call, including the calls where EOF is True, so at end of data the count is
        ' the number of records plus the EOF calls so far; the padding check below relies on this.
        m_Local.intDetailCnt += 1
        If eArgs.EOF = False Then


                Dim borderColor As Color
                borderColor = System.Drawing.Color.Blue

                Dim cntl            As Object
                For Each cntl In Detail.Controls
                    ' Controls are handled by name prefix: txt_r text boxes are cleared and get
                    ' black text with blue borders, other txt text boxes are only cleared, and
                    ' lbl_r labels turn blue. The txt_r test must come before the txt test because
                    ' every txt_r name also starts with txt.
                    If cntl.name.ToString().Substring(0, 5) = "txt_r" Then
                        ' 右側項目を初期化	
                        cntl.text = ""
                        CType(cntl, GrapeCity.ActiveReports.SectionReportModel.TextBox).ForeColor = Color.Black
                        CType(cntl, GrapeCity.ActiveReports.SectionReportModel.TextBox).Border.TopColor = borderColor
                        CType(cntl, GrapeCity.ActiveReports.SectionReportModel.TextBox).Border.BottomColor = borderColor
                        CType(cntl, GrapeCity.ActiveReports.SectionReportModel.TextBox).Border.LeftColor = borderColor
                        CType(cntl, GrapeCity.ActiveReports.SectionReportModel.TextBox).Border.RightColor = borderColor
                    ElseIf cntl.name.ToString().Substring(0, 3) = "txt" Then
                        cntl.text = ""
                    ElseIf cntl.name.ToString().Substring(0, 5) = "lbl_r" Then
                        CType(cntl, GrapeCity.ActiveReports.SectionReportModel.Label).ForeColor = borderColor
                        CType(cntl, GrapeCity.ActiveReports.SectionReportModel.Label).Border.TopColor = borderColor
                        CType(cntl, GrapeCity.ActiveReports.SectionReportModel.Label).Border.BottomColor = borderColor
                        CType(cntl, GrapeCity.ActiveReports.SectionReportModel.Label).Border.LeftColor = borderColor
                        CType(cntl, GrapeCity.ActiveReports.SectionReportModel.Label).Border.RightColor = borderColor
                    End If
                Next
            ' Both columns show the same company data from m_clsCMP, which ReportStart loaded, so
            ' these values do not change from record to record.
            Me.txt_r_住所又は所在地.Text = m_clsCMP.Item("住所").ToString
            Me.txt_l_住所又は所在地.Text = m_clsCMP.Item("住所").ToString
            Me.txt_l_電話.Text = m_clsCMP.Item("TEL").ToString
            Me.txt_r_電話.Text = m_clsCMP.Item("TEL").ToString
            Me.txt_r_氏名又は名称.Text = m_clsCMP.Item("会社名称").ToString
            Me.txt_l_氏名又は名称.Text = m_clsCMP.Item("会社名称").ToString
            ' Substring match anywhere in the title. Any title containing one of these officer
            ' words gets 役員報酬, except 執行役員, and everyone else gets 給与・賞与.
            If Me.Fields("役職").Value.ToString.IndexOf("取締役") >= 0 Then
                Me.txt_r_種別.Text = "役員報酬"
                Me.txt_l_種別.Text = "役員報酬"
            ElseIf Me.Fields("役職").Value.ToString.IndexOf("会計参与") >= 0 Then
                Me.txt_r_種別.Text = "役員報酬"
                Me.txt_l_種別.Text = "役員報酬"
            ElseIf Me.Fields("役職").Value.ToString.IndexOf("監査役") >= 0 Then
                Me.txt_r_種別.Text = "役員報酬"
                Me.txt_l_種別.Text = "役員報酬"
            ElseIf Me.Fields("役職").Value.ToString.IndexOf("執行役") >= 0 AndAlso Me.Fields("役職").Value.ToString.IndexOf("執行役員") < 0 Then
                Me.txt_r_種別.Text = "役員報酬"
                Me.txt_l_種別.Text = "役員報酬"
            ElseIf Me.Fields("役職").Value.ToString.IndexOf("理事") >= 0 Then
                Me.txt_r_種別.Text = "役員報酬"
                Me.txt_l_種別.Text = "役員報酬"
            Else
                Me.txt_r_種別.Text = "給与・賞与"
                Me.txt_l_種別.Text = "給与・賞与"
            End If
        Else
            ' At end of data, an even call count means an odd number of records has been printed,
            ' so EOF is reset to False to emit one extra blank detail. With 3 records, calls 1–3
            ' carry the data, call 4 hits EOF with a count of 4 and adds a blank, and call 5 has a
            ' count of 5 and ends the report. With 2 records, call 3 is odd and the report ends
            ' with no blank.
            If m_Local.intDetailCnt Mod 2 = 0 Then
                eArgs.EOF = False
                Dim borderColor As Color
                borderColor = System.Drawing.Color.Green

                Dim cntl        As Object
                ' The blank detail is cleared the same way as a data detail but gets green borders
                ' and green lbl_r labels, and no company or pay category text is written to it.
                For Each cntl In Detail.Controls
                    If cntl.name.ToString().Substring(0, 5) = "txt_r" Then
                        cntl.text = ""
                        CType(cntl, GrapeCity.ActiveReports.SectionReportModel.TextBox).ForeColor = Color.Black
                        CType(cntl, GrapeCity.ActiveReports.SectionReportModel.TextBox).Border.TopColor = borderColor
                        CType(cntl, GrapeCity.ActiveReports.SectionReportModel.TextBox).Border.BottomColor = borderColor
                        CType(cntl, GrapeCity.ActiveReports.SectionReportModel.TextBox).Border.LeftColor = borderColor
                        CType(cntl, GrapeCity.ActiveReports.SectionReportModel.TextBox).Border.RightColor = borderColor
                    ElseIf cntl.name.ToString().Substring(0, 3) = "txt" Then
                        cntl.text = ""
                    ElseIf cntl.name.ToString().Substring(0, 5) = "lbl_r" Then
                        CType(cntl, GrapeCity.ActiveReports.SectionReportModel.Label).ForeColor = borderColor
                        CType(cntl, GrapeCity.ActiveReports.SectionReportModel.Label).Border.TopColor = borderColor
                        CType(cntl, GrapeCity.ActiveReports.SectionReportModel.Label).Border.BottomColor = borderColor
                        CType(cntl, GrapeCity.ActiveReports.SectionReportModel.Label).Border.LeftColor = borderColor
                        CType(cntl, GrapeCity.ActiveReports.SectionReportModel.Label).Border.RightColor = borderColor
                    End If
                Next
            End If
        End If
    End Sub

    Private Sub rptCOP2160_請求書印刷_NoData(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.NoData
        ' ActiveReports raises NoData when the data source returns no rows; this sets the flag
        ' that NoPrintData exposes.
        m_NoPrintData = True
    End Sub

    Private Sub rpt_ReportStart(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.ReportStart

        Dim strKey          As String
        Dim cntl            As Object
        Dim strSelectData   As String

        strSelectData = ""
        For Each cntl In Detail.Controls
            ' Matches on the runtime type name, so only TextBox and Picture controls are reset and
            ' labels keep their designed text.
            If TypeName(cntl).ToString = "TextBox" Then
                CType(cntl, GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = ""
            ElseIf TypeName(cntl).ToString = "Picture" Then
                CType(cntl, GrapeCity.ActiveReports.SectionReportModel.Picture).Image = Nothing
            End If
        Next

        '会社情報読込 
        With m_clsCMP
            ' Loads the company record whose 住所, TEL and 会社名称 items FetchData reads for every
            ' detail; ReportStart fires before the first FetchData, so this data is ready in time.
            Call .Read(m_Local.int会社CD)
        End With

        ' Builds a string such as 2019/1/1 for CDate, which parses it according to the current
        ' culture.
        strKey = m_Local.int調整年度 & "/1/1"
        ' If the formatted text for January 1, 2019 comes out as 平成31年分 (the Reiwa era began later
        ' that year), the Replace turns it into 令和元年分; other years pass through unchanged.
        lbl_調整年度.Text = m_clsICF.WarekiFormat(CDate(strKey), "gggyy年分").Replace("平成31", "令和元")

    End Sub

#End Region

End Class
