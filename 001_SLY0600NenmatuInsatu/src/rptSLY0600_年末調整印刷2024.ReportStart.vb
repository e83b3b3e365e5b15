' Fills a year-end adjustment report. Callers set the connection string, company code, adjustment
' year and page mode before running it. At report start the company record is loaded and the year
' label is written in Japanese-era form. Each fetched detail row resets its controls' text and
' colours, copies the company's address, phone and name into matching r and l text boxes, and
' picks the payment type from the 役職 field. At end of data one blank green-bordered row is added
' when the fetch count is even, and an empty source raises the NoPrintData flag.
Imports GrapeCity.ActiveReports.SectionReportModel
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Interfaces.Document
Imports GrapeCity.ActiveReports.PageReportModel
Imports GrapeCity.ActiveReports.Drawing
Imports GrapeCity.ActiveReports

Partial Public Class rptSLY0600_年末調整印刷2024
    Inherits GrapeCity.ActiveReports.SectionReport

#Region "プロパティ"
    ''' <summary>
    ''' Passes one connection string to local state and to the three helper objects. It must be set
    ''' before the report runs, because ReportStart reads the company record through m_clsCMP.
    ''' </summary>
    Public WriteOnly Property ConnectionString() As String                              'コネクションストリング
        Set(ByVal Value As String)
            m_Local.strConnectionString = Value
            m_clsICF.ConectionString = Value
            m_clsITEM.ConnectionString = Value
            m_clsCMP.ConnectionString = Value
        End Set
    End Property
    ''' <summary>
    ''' Stored both locally and on m_clsCMP. ReportStart reads the company with the local copy, so
    ''' set it before running.
    ''' </summary>
    Public WriteOnly Property 会社CD() As Integer                                    '会社ＣＤ
        Set(ByVal Value As Integer)
            m_Local.int会社CD = Value
            m_clsCMP.会社CD = Value
        End Set
    End Property
    ''' <summary>
    ''' ReportStart formats January 1 of this year for lbl_調整年度.
    ''' </summary>
    Public WriteOnly Property 調整年度() As Integer
        Set(value As Integer)
            m_Local.int調整年度 = value
        End Set
    End Property
    ''' <summary>
    ''' Set to True by the NoData handler. Read it after running to tell an empty report from a
    ''' printed one.
    ''' </summary>
    Public ReadOnly Property NoPrintData() As Boolean                                   'データ0件フラグ
        Get
            Return m_NoPrintData
        End Get
    End Property

    Public WriteOnly Property PAGE_MODE() As EN_PAGEMODE
        Set(ByVal Value As EN_PAGEMODE)
            m_Local.intPageMode = Value
        End Set
    End Property

#End Region
#Region "メンバー"
#End Region

    ''' <summary>
    ''' 【初期設定】レポートフェッチイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="eArgs"></param>
    ''' <remarks></remarks>
    Private Sub rptSLY0600_年末調整印刷_FetchData(ByVal sender As Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        ' The counter also counts the call that reports end of data, and the even/odd test in the
        ' EOF branch relies on that.
        m_Local.intDetailCnt += 1                                                      '明細行カウント

        If eArgs.EOF = False Then
            Dim blue As System.Drawing.Color = System.Drawing.Color.Blue
            Dim objDetail As Object
            ' Resets the controls left over from the previous row. txt_r boxes are cleared with
            ' black text and blue borders, any other txt box is only cleared, and lbl_r labels
            ' turn blue. The txt_r test must come before the shorter txt test, or those boxes
            ' would never be recoloured.
            For Each objDetail In Detail.Controls
                If objDetail.name.ToString.Substring(0, 5) = "txt_r" Then
                    objDetail.text = ""
                    CType(objDetail, GrapeCity.ActiveReports.SectionReportModel.TextBox).ForeColor = System.Drawing.Color.Black
                    CType(objDetail, GrapeCity.ActiveReports.SectionReportModel.TextBox).Border.TopColor = blue
                    CType(objDetail, GrapeCity.ActiveReports.SectionReportModel.TextBox).Border.BottomColor = blue
                    CType(objDetail, GrapeCity.ActiveReports.SectionReportModel.TextBox).Border.LeftColor = blue
                    CType(objDetail, GrapeCity.ActiveReports.SectionReportModel.TextBox).Border.RightColor = blue
                Else
                    If objDetail.name.ToString.Substring(0, 3) = "txt" Then
                        objDetail.text = ""
                    Else
                        If objDetail.name.ToString.Substring(0, 5) = "lbl_r" Then
                            CType(objDetail, GrapeCity.ActiveReports.SectionReportModel.Label).ForeColor = blue
                            CType(objDetail, GrapeCity.ActiveReports.SectionReportModel.Label).Border.TopColor = blue
                            CType(objDetail, GrapeCity.ActiveReports.SectionReportModel.Label).Border.BottomColor = blue
                            CType(objDetail, GrapeCity.ActiveReports.SectionReportModel.Label).Border.LeftColor = blue
                            CType(objDetail, GrapeCity.ActiveReports.SectionReportModel.Label).Border.RightColor = blue
                        End If
                    End If
                End If
            Next
            ' Company data comes from the record that m_clsCMP loaded in ReportStart. Each value
            ' goes into both the r and l copies of the form.
            Me.txt_r_住所又は所在地.Text = m_clsCMP("住所").ToString()
            Me.txt_l_住所又は所在地.Text = m_clsCMP("住所").ToString()
            Me.txt_l_電話.Text = m_clsCMP("TEL").ToString()
            Me.txt_r_電話.Text = m_clsCMP("TEL").ToString()
            Me.txt_r_氏名又は名称.Text = m_clsCMP("会社名称").ToString()
            Me.txt_l_氏名又は名称.Text = m_clsCMP("会社名称").ToString()
            ' The position is matched by substring, so any title that contains one of these five
            ' words counts as officer pay, except 執行役員. Every other title is treated as salary
            ' and bonus.
            If ((Me.Fields("役職").Value.ToString().IndexOf("取締役") >= 0)) Then
                Me.txt_r_種別.Text = "役員報酬"
                Me.txt_l_種別.Text = "役員報酬"
            Else
                If ((Me.Fields("役職").Value.ToString().IndexOf("会計参与") >= 0)) Then
                    Me.txt_r_種別.Text = "役員報酬"
                    Me.txt_l_種別.Text = "役員報酬"
                Else
                    If ((Me.Fields("役職").Value.ToString().IndexOf("監査役") >= 0)) Then
                        Me.txt_r_種別.Text = "役員報酬"
                        Me.txt_l_種別.Text = "役員報酬"
                    Else
                        ' 執行役 also matches 執行役員 as a substring, so the second test excludes it. A
                        ' title of 執行役員 therefore ends in 給与・賞与 unless it also contains 理事.
                        If ((Me.Fields("役職").Value.ToString().IndexOf("執行役") >= 0) AndAlso (Me.Fields("役職").Value.ToString().IndexOf("執行役員") < 0)) Then
                            Me.txt_r_種別.Text = "役員報酬"
                            Me.txt_l_種別.Text = "役員報酬"
                        Else
                            If ((Me.Fields("役職").Value.ToString().IndexOf("理事") >= 0)) Then
                                Me.txt_r_種別.Text = "役員報酬"
                                Me.txt_l_種別.Text = "役員報酬"
                            Else
                                Me.txt_r_種別.Text = "給与・賞与"
                                Me.txt_l_種別.Text = "給与・賞与"
                            End If
                        End If
                    End If
                End If
            End If
        Else
            'EOF の設定
            If m_Local.intDetailCnt Mod 2 = 0 Then
                ' Setting EOF back to False emits one more detail row with no data fields read.
                ' With the counter starting at zero, three records make the fourth call hit EOF
                ' with count 4, so a blank row is added; the fifth call, count 5, ends the report
                ' with four rows. Two records end at count 3 with no padding.
                eArgs.EOF = False
                Dim colo As System.Drawing.Color
                colo = System.Drawing.Color.Green
                Dim objDetail As Object
                ' The padding row clears every txt box, including the company fields, and uses
                ' green instead of blue for txt_r borders and lbl_r labels.
                For Each objDetail In Detail.Controls
                    If objDetail.name.ToString.Substring(0, 5) = "txt_r" Then
                        objDetail.text = ""
                        CType(objDetail, GrapeCity.ActiveReports.SectionReportModel.TextBox).ForeColor = System.Drawing.Color.Black
                        CType(objDetail, GrapeCity.ActiveReports.SectionReportModel.TextBox).Border.TopColor = colo
                        CType(objDetail, GrapeCity.ActiveReports.SectionReportModel.TextBox).Border.BottomColor = colo
                        CType(objDetail, GrapeCity.ActiveReports.SectionReportModel.TextBox).Border.LeftColor = colo
                        CType(objDetail, GrapeCity.ActiveReports.SectionReportModel.TextBox).Border.RightColor = colo
                    ElseIf objDetail.name.ToString.Substring(0, 3) = "txt" Then
                        objDetail.text = ""
                    Else
                        If objDetail.name.ToString.Substring(0, 5) = "lbl_r" Then
                            CType(objDetail, GrapeCity.ActiveReports.SectionReportModel.Label).ForeColor = colo
                            CType(objDetail, GrapeCity.ActiveReports.SectionReportModel.Label).Border.TopColor = colo
                            CType(objDetail, GrapeCity.ActiveReports.SectionReportModel.Label).Border.BottomColor = colo
                            CType(objDetail, GrapeCity.ActiveReports.SectionReportModel.Label).Border.LeftColor = colo
                            CType(objDetail, GrapeCity.ActiveReports.SectionReportModel.Label).Border.RightColor = colo
                        End If
                    End If
                Next
            End If
        End If
    End Sub


    ''' <summary>
    ''' 【初期設定】レポートノーデータイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub rptCOP2160_請求書印刷_NoData(ByVal sender As Object, ByVal e As EventArgs) Handles Me.NoData
        ' Only sets the flag. The NoPrintData property exposes it to the caller.
        m_NoPrintData = True        '(0件時=True)
    End Sub

    ''' <summary>
    ''' レポートスタート時イベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub rpt_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        Dim txt_value As String = ""                          'テキスト値
        Dim objDetail As Object

        '明細の TextBox と Picture の値を初期化する
        For Each objDetail In Detail.Controls
            ' TypeName gives the runtime class name, so only TextBox and Picture controls are
            ' reset, and labels keep their designed text.
            If TypeName(objDetail).ToString = "TextBox" Then
                CType(objDetail, GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = ""
            ElseIf TypeName(objDetail).ToString = "Picture" Then
                CType(objDetail, GrapeCity.ActiveReports.SectionReportModel.Picture).Image = Nothing
            End If
        Next
        With m_clsCMP
            ' Loads the company record that FetchData later reads by field name, using the code
            ' set through 会社CD.
            .Read(m_Local.int会社CD)
        End With
        ' A 調整年度 of 2024 gives the string "2024/1/1", which CDate turns into January 1 of that
        ' year for era formatting.
        Dim ntmp As String = m_Local.int調整年度 & "/1/1"
        ' The format gives the era name and era year followed by 年分. The year is formatted from
        ' its January 1, and in the year the era changed that day still fell in Heisei. The
        ' Replace therefore swaps 平成31 for the first Reiwa year, written as 令和元.
        Me.lbl_調整年度.Text = m_clsICF.WarekiFormat(CDate(ntmp), "gggyy年分").Replace("平成31", "令和元")

    End Sub
End Class
