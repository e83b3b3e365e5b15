' Fills a year-end adjustment report in which each data row prints matching right-hand and
' left-hand copies carrying company details and a pay category. The write-only properties store
' their settings in m_Local, and some also pass them to the helper objects, so they must be set
' before the report runs because ReportStart reads them. ReportStart blanks the detail controls,
' loads the company record and prints the year label. FetchData then restyles and fills each
' detail row. At end of data it may add one blank green row so the detail count comes out even.
Option Explicit On

Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class rptSLY0600_年末調整印刷2020
    Inherits GrapeCity.ActiveReports.SectionReport

#Region "コントロール設定"
    ''' <summary>
    ''' Passed to all four holders so that the local state and each helper object reach the same
    ''' database; the ICF helper's property is spelled ConectionString.
    ''' </summary>
    Public WriteOnly Property ConnectionString() As String
        Set(ByVal Value As String)
            m_Local.strConnectionString = Value
            m_clsICF.ConectionString = Value
            m_clsITEM.ConnectionString = Value
            m_clsCMP.ConnectionString = Value
        End Set
    End Property

    Public WriteOnly Property 会社CD() As Integer
        Set(ByVal Value As Integer)
            ' Kept locally because ReportStart passes this value to m_clsCMP.Read, and it is also
            ' set on m_clsCMP itself.
            m_Local.int会社CD = Value

            m_clsCMP.会社CD = Value
        End Set
    End Property

    Public WriteOnly Property 調整年度() As Integer
        Set(ByVal Value As Integer)
            m_Local.int調整年度 = Value
        End Set
    End Property

    ''' <summary>
    ''' True only after the NoData event fires, so callers can tell an empty run from a printed one.
    ''' </summary>
    Public ReadOnly Property NoPrintData() As Boolean
        Get
            Return m_NoPrintData
        End Get
    End Property

    Public WriteOnly Property PAGE_MODE As EN_PAGEMODE
        Set(value As EN_PAGEMODE)
            m_Local.intPageMode = value
        End Set
    End Property
#End Region

#Region "ローカル変数"

    '共通クラス変数
#End Region

#Region "イベント個別処理"


    ''' <summary>
    ''' 取得データ設定
    ''' </summary>
    Private Sub rptSLY0600_年末調整印刷_FetchData(ByVal sender As Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData

        '明細数インクリメント
        With m_Local
            ' Counts every FetchData call, including the call that finds end of data, which is
            ' what the padding test below relies on.
            .intDetailCnt += 1
        End With

        If eArgs.EOF = False Then

            '---------- 2行目印字 ----------------

            '2行目の色付け
            Dim col As Color = Color.Blue

            Dim obj As Object
            For Each obj In Detail.Controls
                ' The txt_r test must come before the general txt test, since every txt_r name
                ' also starts with txt. Right-hand text boxes are cleared and get black text with
                ' blue borders, other text boxes are only cleared, and lbl_r labels get blue text
                ' and borders.
                If obj.name.ToString().Substring(0, 5) = "txt_r" Then
                    obj.text = ""
                    CType(obj, SectionReportModel.TextBox).ForeColor = Color.Black
                    CType(obj, SectionReportModel.TextBox).Border.TopColor = col
                    CType(obj, SectionReportModel.TextBox).Border.BottomColor = col
                    CType(obj, SectionReportModel.TextBox).Border.LeftColor = col
                    CType(obj, SectionReportModel.TextBox).Border.RightColor = col
                ElseIf obj.name.ToString().Substring(0, 3) = "txt" Then
                    obj.text = ""
                ElseIf obj.name.ToString().Substring(0, 5) = "lbl_r" Then
                    CType(obj, SectionReportModel.Label).ForeColor = col
                    CType(obj, SectionReportModel.Label).Border.TopColor = col
                    CType(obj, SectionReportModel.Label).Border.BottomColor = col
                    CType(obj, SectionReportModel.Label).Border.LeftColor = col
                    CType(obj, SectionReportModel.Label).Border.RightColor = col
                End If
            Next obj

            ' Reads the company record loaded in ReportStart, so each row repeats the same company
            ' data on both copies.
            txt_r_住所又は所在地.Text = m_clsCMP("住所").ToString()
            txt_l_住所又は所在地.Text = m_clsCMP("住所").ToString()
            txt_l_電話.Text = m_clsCMP("TEL").ToString()
            txt_r_電話.Text = m_clsCMP("TEL").ToString()
            txt_r_氏名又は名称.Text = m_clsCMP("会社名称").ToString()
            txt_l_氏名又は名称.Text = m_clsCMP("会社名称").ToString()

            ' This is a substring match on the job title. Any title holding one of these words
            ' counts as officer pay, except 執行役員. A DBNull title becomes an empty string and
            ' falls through to salary.
            If (Fields("役職").Value.ToString.IndexOf("取締役") >= 0) Then
                txt_r_種別.Text = "役員報酬"
                txt_l_種別.Text = "役員報酬"

            ElseIf (Fields("役職").Value.ToString.IndexOf("会計参与") >= 0) Then
                txt_r_種別.Text = "役員報酬"
                txt_l_種別.Text = "役員報酬"

            ElseIf (Fields("役職").Value.ToString.IndexOf("監査役") >= 0) Then
                txt_r_種別.Text = "役員報酬"
                txt_l_種別.Text = "役員報酬"

            ElseIf (Fields("役職").Value.ToString.IndexOf("執行役") >= 0 AndAlso Fields("役職").Value.ToString.IndexOf("執行役員") < 0) Then
                txt_r_種別.Text = "役員報酬"
                txt_l_種別.Text = "役員報酬"

            ElseIf (Fields("役職").Value.ToString.IndexOf("理事") >= 0) Then
                txt_r_種別.Text = "役員報酬"
                txt_l_種別.Text = "役員報酬"

            Else
                txt_r_種別.Text = "給与・賞与"
                txt_l_種別.Text = "給与・賞与"
            End If

        Else

            ' With 3 records, calls 1 to 3 carry data and call 4 hits EOF with the count at 4,
            ' which is even, so one blank row is forced; call 5 then ends at count 5, which is
            ' odd. With 4 records, the EOF call makes the count 5 and nothing is added. Either way
            ' 4 rows print.
            If m_Local.intDetailCnt Mod 2 = 0 Then
                ' Clearing EOF makes the report render one more detail row, blanked and bordered
                ' in green below.
                eArgs.EOF = False

                '緑色塗り
                Dim col As Color = Color.Green

                Dim obj As Object
                For Each obj In Detail.Controls
                    If obj.name.ToString().Substring(0, 5) = "txt_r" Then
                        obj.text = ""
                        CType(obj, SectionReportModel.TextBox).ForeColor = Color.Black
                        CType(obj, SectionReportModel.TextBox).Border.TopColor = col
                        CType(obj, SectionReportModel.TextBox).Border.BottomColor = col
                        CType(obj, SectionReportModel.TextBox).Border.LeftColor = col
                        CType(obj, SectionReportModel.TextBox).Border.RightColor = col
                    ElseIf obj.name.ToString().Substring(0, 3) = "txt" Then
                        obj.text = ""
                    ElseIf obj.name.ToString().Substring(0, 5) = "lbl_r" Then
                        CType(obj, SectionReportModel.Label).ForeColor = col
                        CType(obj, SectionReportModel.Label).Border.TopColor = col
                        CType(obj, SectionReportModel.Label).Border.BottomColor = col
                        CType(obj, SectionReportModel.Label).Border.LeftColor = col
                        CType(obj, SectionReportModel.Label).Border.RightColor = col
                    End If
                Next obj
            End If
        End If
    End Sub

    Private Sub rptCOP2160_請求書印刷_NoData(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.NoData
        ' Handles this report's NoData event despite the handler's name.
        m_NoPrintData = True
    End Sub

    Private Sub rpt_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        Dim strSELECT As String = ""
        Dim obj As Object
        For Each obj In Detail.Controls

            ' TypeName gives the runtime class name, so only text boxes and pictures are reset;
            ' other control types keep their design-time state.
            If TypeName(obj).ToString = "TextBox" Then
                Dim clear As SectionReportModel.TextBox
                clear = CType(obj, SectionReportModel.TextBox)
                clear.Text = ""
            ElseIf TypeName(obj).ToString = "Picture" Then
                Dim piture As Picture
                piture = CType(obj, Picture)
                piture.Image = Nothing
            End If
        Next obj

        With m_clsCMP
            ' Must run before any FetchData call, since the company fields printed per row come
            ' from this read.
            .Read(m_Local.int会社CD)
        End With

        ' Builds 1 January of the adjustment year, so 2019 gives "2019/1/1". That date falls in
        ' Heisei 31, and any 平成31 in the formatted label is rewritten as 令和元.
        Dim strDate As String = CStr(m_Local.int調整年度) & "/" & "1" & "/" & "1"
        lbl_調整年度.Text = m_clsICF.WarekiFormat(CDate(strDate), "gggyy年分").Replace("平成31", "令和元")
    End Sub
#End Region
End Class
