' Prints one detail per bound record for a section report whose fields sit in paired right and
' left copies. The caller sets the connection string, company code, year and progress bar through
' the write-only properties before the report runs. ReportStart clears the detail controls, loads
' the company and deduction data and writes the era-style year label. FetchData then resets each
' detail's styling, fills in the company's address, phone and name, and picks the payment kind
' from the job title. At end of data it may add one blank detail so the detail count comes out
' even, and NoData raises the NoPrintData flag.
Imports GrapeCity.ActiveReports

Partial Public Class rptSLY0600_年末調整印刷2025
    Inherits GrapeCity.ActiveReports.SectionReport

#Region "メンバー変数"

#End Region

#Region "プロパティ"

    '---------------------------------------------------------------------------------------
    ' Method       : ConnectionString
    ' Written on   : '20
    ' @param        : ByVal String
    '---------------------------------------------------------------------------------------
    ' Description  : DB接続文字列
    '---------------------------------------------------------------------------------------
    Public WriteOnly Property ConnectionString() As String
        Set(ByVal Value As String)

            ' The same string goes to the local state and three helper objects, and ReportStart
            ' later gives m_cls控除 the copy kept in m_Local, so this must be set before the report
            ' starts.
            m_Local.strConnectionString = Value

            m_clsICF.ConectionString = Value
            m_clsITEM.ConnectionString = Value
            m_clsCMP.ConnectionString = Value

        End Set
    End Property

    '---------------------------------------------------------------------------------------
    ' Method       : 会社CD
    ' Written on   : '20
    ' @param        : ByVal Int32
    '---------------------------------------------------------------------------------------
    ' Description  : 会社コード
    '---------------------------------------------------------------------------------------
    Public WriteOnly Property 会社CD() As Integer
        Set(ByVal Value As Integer)
            ' ReportStart reads the company record with this stored value, so it must be set
            ' before the report runs.
            m_Local.int会社CD = Value
            m_clsCMP.会社CD = Value
        End Set
    End Property
    '---------------------------------------------------------------------------------------
    ' Method       : 調整年度
    ' Written on   : '20
    ' @param        : ByVal Int32
    '---------------------------------------------------------------------------------------
    ' Description  : 調整年度
    '---------------------------------------------------------------------------------------
    Public WriteOnly Property 調整年度() As Integer
        Set(ByVal Value As Integer)
            ' ReportStart uses this year to build the January 1 date behind the era label.
            m_Local.int調整年度 = Value
        End Set
    End Property

    '---------------------------------------------------------------------------------------
    ' Method       : NoPrintData
    ' Written on   : '20
    ' @return       : Boolean
    '---------------------------------------------------------------------------------------
    ' Description  : 印刷データ無し
    '---------------------------------------------------------------------------------------
    Public ReadOnly Property NoPrintData() As Boolean
        Get
            ' Becomes True only once the NoData event has fired, so it is meaningful only after
            ' the report has run.
            Return m_NoPrintData
        End Get
    End Property

    '---------------------------------------------------------------------------------------
    ' Method       : Page_Mode
    ' Written on   : '20
    ' @param        : ByVal EN_PAGEMODE
    '---------------------------------------------------------------------------------------
    ' Description  : 両面印刷用のページモード
    '---------------------------------------------------------------------------------------
    Public WriteOnly Property PAGE_MODE() As EN_PAGEMODE
        Set(ByVal Value As EN_PAGEMODE)
            m_Local.intPageMode = Value
        End Set
    End Property

#End Region

#Region "プログレスバー"
    '---------------------------------------------------------------------------------------
    ' Method       : PGB
    ' Written on   : '09/12/29
    ' @param        : ByVal ProgressBar
    '---------------------------------------------------------------------------------------
    ' Description  : 印刷診断用プログレスバーの参照設定
    '---------------------------------------------------------------------------------------
    Public WriteOnly Property PGB() As System.Windows.Forms.ProgressBar
        Set(ByVal Value As System.Windows.Forms.ProgressBar)
            ' ReportStart shows this bar and sets it to zero, so it must be assigned before the
            ' report starts.
            m_Local.prgBar = Value
        End Set
    End Property

#End Region

    '---------------------------------------------------------------------------------------
    ' Procedure : rptSLY0600_年末調整印刷_FetchData
    ' Date      : 2020/09/27
    '---------------------------------------------------------------------------------------
    Private Sub rptSLY0600_年末調整印刷_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData

        ' Counts every FetchData call, including the final end-of-data call, and the even/odd
        ' check below depends on this.
        m_Local.intDetailCnt += 1

        If eArgs.EOF = False Then '次のデータがある場合

            Dim data As Object
            Dim objColor As Color = Color.Blue

            ' Clears the previous record's values from the reused detail controls. The "txt_r"
            ' prefix is checked before the wider "txt" prefix so that right-side boxes also get
            ' black text and blue borders, while other boxes are only cleared and "lbl_r" labels
            ' turn blue.
            For Each data In Me.Detail.Controls
                If CType(data, Object).name.ToString.Substring(0, 5) = "txt_r" Then

                    data.text = ""
                    CType(data, GrapeCity.ActiveReports.SectionReportModel.TextBox).ForeColor = Color.Black
                    CType(data, GrapeCity.ActiveReports.SectionReportModel.TextBox).Border.TopColor = objColor
                    CType(data, GrapeCity.ActiveReports.SectionReportModel.TextBox).Border.BottomColor = objColor
                    CType(data, GrapeCity.ActiveReports.SectionReportModel.TextBox).Border.LeftColor = objColor
                    CType(data, GrapeCity.ActiveReports.SectionReportModel.TextBox).Border.RightColor = objColor

                ElseIf CType(data, Object).name.ToString.Substring(0, 3) = "txt" Then

                    data.text = ""

                ElseIf CType(data, Object).name.ToString.Substring(0, 5) = "lbl_r" Then

                    CType(data, GrapeCity.ActiveReports.SectionReportModel.Label).ForeColor = objColor
                    CType(data, GrapeCity.ActiveReports.SectionReportModel.Label).Border.TopColor = objColor
                    CType(data, GrapeCity.ActiveReports.SectionReportModel.Label).Border.BottomColor = objColor
                    CType(data, GrapeCity.ActiveReports.SectionReportModel.Label).Border.LeftColor = objColor
                    CType(data, GrapeCity.ActiveReports.SectionReportModel.Label).Border.RightColor = objColor

                End If
            Next data

            ' Company fields from the record loaded in ReportStart are written to both the right
            ' and left copies of each field.
            txt_r_住所又は所在地.Text = m_clsCMP("住所").ToString()
            txt_l_住所又は所在地.Text = m_clsCMP("住所").ToString()
            txt_l_電話.Text = m_clsCMP("TEL").ToString()
            txt_r_電話.Text = m_clsCMP("TEL").ToString()
            txt_r_氏名又は名称.Text = m_clsCMP("会社名称").ToString()
            txt_l_氏名又は名称.Text = m_clsCMP("会社名称").ToString()

            '支払い
            If Me.Fields("役職").Value.ToString.IndexOf("取締役") >= 0 Then
                ' The title is searched by substring and the first match wins, so "代表取締役" gives
                ' 役員報酬 through the first test.
                txt_r_種別.Text = "役員報酬"
                txt_l_種別.Text = "役員報酬"
            ElseIf Me.Fields("役職").Value.ToString.IndexOf("会計参与") >= 0 Then
                txt_r_種別.Text = "役員報酬"
                txt_l_種別.Text = "役員報酬"
            ElseIf Me.Fields("役職").Value.ToString.IndexOf("監査役") >= 0 Then
                txt_r_種別.Text = "役員報酬"
                txt_l_種別.Text = "役員報酬"
            ElseIf Me.Fields("役職").Value.ToString.IndexOf("執行役") >= 0 AndAlso Me.Fields("役職").Value.ToString.IndexOf("執行役員") < 0 Then
                ' "執行役" counts as an officer title only when "執行役員" is absent, so "代表執行役" gives
                ' 役員報酬 while "執行役員" falls through to 給与・賞与.
                txt_r_種別.Text = "役員報酬"
                txt_l_種別.Text = "役員報酬"
            ElseIf Me.Fields("役職").Value.ToString.IndexOf("理事") >= 0 Then
                txt_r_種別.Text = "役員報酬"
                txt_l_種別.Text = "役員報酬"
            Else
                ' Any title matching none of the officer keywords gets the salary label.
                txt_r_種別.Text = "給与・賞与"
                txt_l_種別.Text = "給与・賞与"
            End If

        Else
            ' Pads the output to an even number of details. With one record, call 1 prints it and
            ' call 2 (count 2, end of data) is even, so a blank detail is added; call 3 (count 3)
            ' is odd and the report ends. With two records, call 3 is odd and nothing is added.
            If m_Local.intDetailCnt Mod 2 = 0 Then
                ' Turning EOF back to False makes the engine render this fetch as one more detail,
                ' which becomes the blank padding detail.
                eArgs.EOF = False

                Dim data As Object
                ' The padding detail gets green borders on its right-side fields, while record
                ' details get blue. Its text boxes are cleared here.
                Dim objColor As Color = Color.Green

                For Each data In Me.Detail.Controls
                    If CType(data, Object).name.ToString.Substring(0, 5) = "txt_r" Then

                        data.text = ""
                        CType(data, GrapeCity.ActiveReports.SectionReportModel.TextBox).ForeColor = Color.Black
                        CType(data, GrapeCity.ActiveReports.SectionReportModel.TextBox).Border.TopColor = objColor
                        CType(data, GrapeCity.ActiveReports.SectionReportModel.TextBox).Border.BottomColor = objColor
                        CType(data, GrapeCity.ActiveReports.SectionReportModel.TextBox).Border.LeftColor = objColor
                        CType(data, GrapeCity.ActiveReports.SectionReportModel.TextBox).Border.RightColor = objColor

                    ElseIf CType(data, Object).name.ToString.Substring(0, 3) = "txt" Then

                        data.text = ""

                    ElseIf CType(data, Object).name.ToString.Substring(0, 5) = "lbl_r" Then

                        CType(data, GrapeCity.ActiveReports.SectionReportModel.Label).ForeColor = objColor
                        CType(data, GrapeCity.ActiveReports.SectionReportModel.Label).Border.TopColor = objColor
                        CType(data, GrapeCity.ActiveReports.SectionReportModel.Label).Border.BottomColor = objColor
                        CType(data, GrapeCity.ActiveReports.SectionReportModel.Label).Border.LeftColor = objColor
                        CType(data, GrapeCity.ActiveReports.SectionReportModel.Label).Border.RightColor = objColor

                    End If
                Next data


            End If
        End If

    End Sub
    ''' <summary>
    ''' Handles this report's own NoData event despite its name, and only sets the flag read through
    ''' NoPrintData.
    ''' </summary>
    Private Sub rptCOP2160_請求書印刷_NoData(sender As Object, e As EventArgs) Handles Me.NoData
        m_NoPrintData = True
    End Sub

    '---------------------------------------------------------------------------------------
    ' Method       : rpt_ReportStart
    ' Written on   : '00
    '---------------------------------------------------------------------------------------
    ' Description  : レポート起動時に行う処理を記述するプロシージャです。
    '---------------------------------------------------------------------------------------
    Private Sub rpt_ReportStart(ByVal sender As Object, ByVal e As EventArgs) Handles Me.ReportStart

        Dim strYear As String = ""

        Dim data As Object
        ' Resets every TextBox and Picture in the detail by runtime type name before any data is
        ' fetched.
        For Each data In Me.Detail.Controls

            If TypeName(data).ToString = "TextBox" Then
                CType(data, GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = ""
            ElseIf TypeName(data).ToString = "Picture" Then
                CType(data, GrapeCity.ActiveReports.SectionReportModel.Picture).Image = Nothing
            End If
        Next

        '------------------------------------------
        '初期化処理
        '------------------------------------------
        With m_clsCMP
            ' Loads the company record that FetchData reads for 住所, TEL and 会社名称.
            .Read(m_Local.int会社CD)
        End With

        With m_cls控除
            .ConectionString = m_Local.strConnectionString
            ' If READ(0) returns False, the VB End statement ends the whole application at once
            ' instead of only cancelling the report.
            If .READ(0) = False Then
                End
            End If
        End With

        '------------------------------------------
        '（年号）に変換
        '------------------------------------------
        Dim d As String = m_Local.int調整年度 & "/1/1"
        ' The date is January 1 of the adjustment year. When the formatter returns 平成31, as
        ' 2019/1/1 would under Japanese era rules, the Replace makes the label read 令和元年分 instead.
        Me.lbl_調整年度.Text = m_clsICF.WarekiFormat(CDate(d), "gggyy年分").Replace("平成31", "令和元")

        ' The bar is shown and reset here, so the caller must have assigned it through PGB first.
        m_Local.prgBar.Visible = True
        m_Local.prgBar.Value = 0

    End Sub

End Class
