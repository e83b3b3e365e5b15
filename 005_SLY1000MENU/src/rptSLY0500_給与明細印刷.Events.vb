Partial Public Class rptSLY0500_給与明細印刷
    Inherits GrapeCity.ActiveReports.SectionReport

#Region "データ構造"
    Private Structure STRUCT_LOCA
        ''' <summary>
        ''' Filled through the write-only properties below, and read in ReportStart and
        ''' Detail_Format, so all of them must be set before the report runs.
        ''' </summary>
        Dim strConnectionString As String               'コネクション文字列
        Dim int会社CD As Integer                        '会社CD
        Dim int給与種別 As Integer                      '給与種別（0:給与 1:賞与）
    End Structure
#End Region

#Region " プロパティ "
    Public WriteOnly Property ConnectionString() As String
        Set(ByVal Value As String)
            m_Local.strConnectionString = Value
            ' ReportStart and Detail_Format query through m_clsICF, so this property must be set
            ' before Run.
            m_clsICF.ConectionString = Value
        End Set
    End Property

    Public WriteOnly Property 会社CD() As Integer
        Set(ByVal Value As Integer)
            m_Local.int会社CD = Value
        End Set
    End Property

    Public WriteOnly Property 給与種別() As Integer
        Set(ByVal Value As Integer)
            m_Local.int給与種別 = Value
        End Set
    End Property

    ''' <summary>
    ''' Read by rptPreview.ShowReport through late binding, to decide whether to show the preview.
    ''' </summary>
    Public ReadOnly Property NoPrintData() As Boolean
        Get
            Return m_NoPrintData
        End Get
    End Property
#End Region

#Region " メンバープロシージャ "
    ''' <summary>
    ''' データ無し
    ''' </summary>
    Private Sub rptSLY0500_給与明細印刷_NoData(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.NoData
        ' Raised when the data source has no rows; Detail_Format then skips formatting.
        m_NoPrintData = True
    End Sub

    ''' <summary>
    ''' レポート開始時処理（項目名称）
    ''' </summary>
    Private Sub rptSLY0500_給与明細印刷_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        Dim strSQL As String = ""

        '支給項目初期化
        For i As Integer = 1 To 20
            ' Every label is blanked first, so items with no master row print empty. Each of
            ' lbl_支給1 to 20, lbl_控除1 to 20 and lbl_合計1 to 8 must exist, or .Text is called on
            ' Nothing and throws.
            CType(Detail.Controls("lbl_支給" & i.ToString), GrapeCity.ActiveReports.SectionReportModel.Label).Text = ""
            CType(Detail.Controls("lbl_控除" & i.ToString), GrapeCity.ActiveReports.SectionReportModel.Label).Text = ""
        Next
        For i As Integer = 1 To 8
            CType(Detail.Controls("lbl_合計" & i.ToString), GrapeCity.ActiveReports.SectionReportModel.Label).Text = ""
        Next

        '支給項目
        strSQL = " SELECT * FROM M_02_ITEM WHERE "
        ' A 給与種別 of 0 reads salary item names; any other value reads bonus item names.
        If m_Local.int給与種別 = 0 Then
            strSQL &= "     ITEM区分 IN('SLY_K_SIKYU','SLY_K_KOUJYO','SLY_K_KEI')"
        Else
            strSQL &= "     ITEM区分 IN('SLY_S_SIKYU','SLY_S_KOUJYO','SLY_S_KEI')"
        End If
        strSQL &= " AND 見出区分=0 AND 有効FLG=0 AND 削除済FLG=0"

        Dim ds As DataSet = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")
        For Each myRow As DataRow In ds.Tables(0).Rows
            Dim int項目 As Integer = CInt(myRow.Item("ITEMCD"))
            ' ITEMCD 21 is skipped for every kind. Any other payment or deduction code is used
            ' without a range check, so it must be from 1 to 20.
            If int項目 <> 21 Then
                If myRow.Item("ITEM区分").ToString = "SLY_K_SIKYU" Or myRow.Item("ITEM区分").ToString = "SLY_S_SIKYU" Then
                    CType(Detail.Controls("lbl_支給" & int項目.ToString), GrapeCity.ActiveReports.SectionReportModel.Label).Text = myRow.Item("名称").ToString
                ElseIf myRow.Item("ITEM区分").ToString = "SLY_K_KOUJYO" Or myRow.Item("ITEM区分").ToString = "SLY_S_KOUJYO" Then
                    CType(Detail.Controls("lbl_控除" & int項目.ToString), GrapeCity.ActiveReports.SectionReportModel.Label).Text = myRow.Item("名称").ToString
                Else
                    ' Total (KEI) rows label only codes 1 to 8; other codes are ignored.
                    Select Case int項目
                        Case 1 To 8
                            CType(Detail.Controls("lbl_合計" & int項目.ToString), GrapeCity.ActiveReports.SectionReportModel.Label).Text = myRow.Item("名称").ToString
                    End Select
                End If
            End If
            ' Set on every row, so these fixed texts override any master names for deductions 1
            ' and 2; with no rows they stay blank.
            lbl_控除1.Text = "健康保険・介護保険"
            lbl_控除2.Text = "子ども支援金"
        Next
        ds.Dispose()
        ds = Nothing

        '会社
        Dim clsCMP As New cls_SLY会社
        clsCMP.ConnectionString = m_Local.strConnectionString
        ' If the company is not found, both labels are blank.
        If clsCMP.Read(m_Local.int会社CD) Then
            lbl_会社名.Text = clsCMP("会社名称")
            lbl_会社住所.Text = clsCMP.住所
        Else
            lbl_会社名.Text = ""
            lbl_会社住所.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' 明細の表示（支払タイトル・支払日、定額減税のある月だけ減税欄）
    ''' </summary>
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        If m_NoPrintData = True Then
            Exit Sub
        End If
        ' Appending "" turns a null into an empty string, and 令和01 is shown as 令和元.
        txt_年月.Text = (Fields("支払タイトル").Value & "").ToString.Replace("令和01", "令和元")
        ' A numeric pay date such as 20240625 becomes 2024/06/25. A value that is not a valid
        ' date, such as 0 becoming 0000/00/00, leaves the field blank.
        Dim str支払日 As String = Format(m_clsICF.ValEx(Fields("支払日").Value & ""), "0000/00/00")
        If IsDate(str支払日) Then
            txt_支払日付.Text = m_clsICF.WarekiFormat(CDate(str支払日), "gggyy年M月d日").Replace("令和01", "令和元") & "支給"
        Else
            txt_支払日付.Text = ""
        End If

        ' The four flat-rate tax reduction controls show only when 定額減税控除 is non-zero; a null or 0
        ' hides them.
        Dim bln定額減税 As Boolean = m_clsICF.ValEx(Fields("定額減税控除").Value & "") <> 0
        txt_定額減税.Visible = bln定額減税
        lbl_定額減税.Visible = bln定額減税
        txt_定額現在残額.Visible = bln定額減税
        lbl_定額現在残額.Visible = bln定額減税
    End Sub
#End Region

End Class
