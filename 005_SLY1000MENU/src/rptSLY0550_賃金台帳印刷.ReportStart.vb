' Prints a wage ledger as an ActiveReports section report. The caller sets the connection string,
' company code, year, employee number, the data set to print and the font through write-only
' properties before running it. At report start the detail controls are cleared and the font is
' applied to amount boxes. Item names for the payment, deduction and total labels are then read
' from M_02_ITEM through m_clsICF. Two flag arrays indexed by item code are filled for salary and
' bonus items from the same table, and NoPrintData tells whether there was nothing to print.
Partial Public Class rptSLY0550_賃金台帳印刷
    Inherits GrapeCity.ActiveReports.SectionReport

#Region " メンバー変数定義 "
#End Region

#Region " プロパティ "
    Public WriteOnly Property ConnectionString() As String
        Set(ByVal Value As String)
            ' The same string goes to both local state and m_clsICF, which runs the item queries
            ' in ReportStart, so it must be set before the report runs.
            m_Local.strConnectionString = Value
            m_clsICF.ConectionString = Value
        End Set
    End Property

    Public WriteOnly Property 会社CD() As Integer
        Set(ByVal Value As Integer)
            m_Local.int会社CD = Value
        End Set
    End Property

    Public WriteOnly Property 印刷年() As Integer
        Set(ByVal Value As Integer)
            m_Local.int印刷年 = Value
        End Set
    End Property
    Public WriteOnly Property 社員番号() As Integer
        Set(ByVal Value As Integer)
            m_Local.int社員No = Value
        End Set
    End Property

    Public WriteOnly Property DS() As DataSet
        Set(ByVal Value As DataSet)
            m_Local.ds = Value
        End Set
    End Property

    ''' <summary>
    ''' True after the NoData event fires or ReportStart finds the first table empty; the caller
    ''' reads it after running the report.
    ''' </summary>
    Public ReadOnly Property NoPrintData() As Boolean
        Get
            Return m_NoPrintData
        End Get
    End Property

    Public WriteOnly Property フォント名() As String
        Set(ByVal Value As String)
            m_Local.strFONT名 = Value
        End Set
    End Property

    Public WriteOnly Property フォントサイズ() As Integer
        Set(ByVal Value As Integer)
            m_Local.intFONTSIZE = Value
        End Set
    End Property

#End Region

#Region " メンバープロシージャ "

    ''' <summary>
    ''' データ無しエラー
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub rptSLY0550_賃金台帳印刷_NoData(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.NoData
        ' Raised by ActiveReports when the report has no data; only the flag is set here.
        m_NoPrintData = True
    End Sub

    ''' <summary>
    ''' レポート開始時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub rptSLY0550_賃金台帳印刷_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        Dim strSQL As String = ""

        'データ無チェック
        If m_Local.ds.Tables(0).Rows.Count = 0 Then
            m_NoPrintData = True
        End If

        'レポート定義 初期化
        For Each hControl As Object In Detail.Controls
            If TypeName(hControl).ToString = "TextBox" Then
                CType(hControl, GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = ""
                System.Console.WriteLine(hControl.name)
                '支給・控除項目
                Select Case Val(hControl.name.ToString.Replace("txt_", ""))
                    Case 1 To 12               '支給
                        CType(hControl, GrapeCity.ActiveReports.SectionReportModel.TextBox).Font = New Font(m_Local.strFONT名, m_Local.intFONTSIZE)
                    Case Else
                        If hControl.name.ToString.Replace("txt_", "").IndexOf("賞与") >= 0 Then
                            CType(hControl, GrapeCity.ActiveReports.SectionReportModel.TextBox).Font = New Font(m_Local.strFONT名, m_Local.intFONTSIZE)
                        ElseIf hControl.name.ToString.Replace("txt_", "").IndexOf("合計") >= 0 Then
                            CType(hControl, GrapeCity.ActiveReports.SectionReportModel.TextBox).Font = New Font(m_Local.strFONT名, m_Local.intFONTSIZE)
                        ElseIf hControl.name.ToString.Replace("txt_", "").IndexOf("課税") >= 0 Then
                            CType(hControl, GrapeCity.ActiveReports.SectionReportModel.TextBox).Font = New Font(m_Local.strFONT名, m_Local.intFONTSIZE)
                        End If
                End Select

            ElseIf TypeName(hControl).ToString = "Label" Then


            ElseIf TypeName(hControl).ToString = "Picture" Then
                '画像
                CType(hControl, GrapeCity.ActiveReports.SectionReportModel.Picture).Image = Nothing
            End If
        Next

        '支給項目初期化
        For i As Integer = 1 To 20
            ' Clearing all 20 slots first leaves any slot without a matching item row blank.
            CType(Detail.Controls("lbl_支給" & i.ToString), GrapeCity.ActiveReports.SectionReportModel.Label).Text = ""
            CType(Detail.Controls("lbl_控除" & i.ToString), GrapeCity.ActiveReports.SectionReportModel.Label).Text = ""
        Next

        For i As Integer = 1 To 3
            ' Only three total labels are cleared, which matches the 1, 2, 3 case below.
            CType(Detail.Controls("lbl_合計" & i.ToString), GrapeCity.ActiveReports.SectionReportModel.Label).Text = ""
        Next

        '支給項目
        strSQL = " SELECT * FROM M_02_ITEM WHERE "
        ' Valid, non-heading, undeleted items of the three kinds; ITEMCD chooses the label slot by
        ' number.
        strSQL &= "     ITEM区分 IN('SLY_K_SIKYU','SLY_K_KOUJYO','SLY_K_KEI')"
        strSQL &= " AND 見出区分=0 AND 有効FLG=0 AND 削除済FLG=0"

        Dim ds As DataSet = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")
        For rno As Integer = 0 To ds.Tables(0).Rows.Count - 1
            Dim myRow As DataRow = ds.Tables(0).Rows(rno)
            Dim int項目 As Integer = CInt(myRow.Item("ITEMCD"))

            ' Code 21 is skipped for every kind; any other code needs a label with that number in
            ' its name.
            If int項目 <> 21 Then
                If myRow.Item("ITEM区分").ToString = "SLY_K_SIKYU" Then
                    CType(Detail.Controls("lbl_支給" & int項目.ToString), GrapeCity.ActiveReports.SectionReportModel.Label).Text = myRow.Item("名称").ToString
                ElseIf myRow.Item("ITEM区分").ToString = "SLY_K_KOUJYO" Then
                    CType(Detail.Controls("lbl_控除" & int項目.ToString), GrapeCity.ActiveReports.SectionReportModel.Label).Text = myRow.Item("名称").ToString
                Else
                    ' Rows of kind SLY_K_KEI fill total labels only for codes 1 to 3; other codes
                    ' are ignored.
                    Select Case int項目
                        Case 1, 2, 3
                            CType(Detail.Controls("lbl_合計" & int項目.ToString), GrapeCity.ActiveReports.SectionReportModel.Label).Text = myRow.Item("名称").ToString
                    End Select
                End If
            End If
            ' These fixed captions are set on each pass, so they replace any names the rows gave
            ' deduction slots 1 and 2; when the query returns no rows those labels stay blank.
            lbl_控除1.Text = "健康保険・介護保険"
            lbl_控除2.Text = "子ども支援金"
            myRow = Nothing
        Next
        ds.Dispose()
        ds = Nothing

        '課税項目(給与)
        ReDim m_Local.bln給与課税FLG(20)
        strSQL = " SELECT ITEMCD,処理区分1 FROM M_02_ITEM WHERE "
        strSQL &= " ITEM区分 ='SLY_K_TAXFLG_SIKYU'"
        strSQL &= " AND SUB区分=0 AND 見出区分=0 AND 有効FLG=0 AND 削除済FLG=0"
        ds = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")
        For Each myRow As DataRow In ds.Tables(0).Rows
            ' A flag is True only when 処理区分1 equals 0; a row with ITEMCD 3 and 処理区分1 0 sets index
            ' 3 to True.
            m_Local.bln給与課税FLG(CInt(myRow.Item("ITEMCD"))) = (myRow.Item("処理区分1") = 0)
        Next
        ds.Dispose()
        ds = Nothing

        '課税項目(賞与)
        ReDim m_Local.bln賞与課税FLG(20)
        ' Same filters as the salary query but with kind SLY_S_TAXFLG_SIKYU, filling the separate
        ' bonus array.
        strSQL = " SELECT ITEMCD,処理区分1 FROM M_02_ITEM WHERE "
        strSQL &= "     ITEM区分 ='SLY_S_TAXFLG_SIKYU'"
        strSQL &= " AND SUB区分=0 AND 見出区分=0 AND 有効FLG=0 AND 削除済FLG=0"
        ds = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")
        For Each myRow As DataRow In ds.Tables(0).Rows
            m_Local.bln賞与課税FLG(CInt(myRow.Item("ITEMCD"))) = (myRow.Item("処理区分1") = 0)
        Next
        ds.Dispose()
        ds = Nothing

    End Sub

#End Region

End Class
