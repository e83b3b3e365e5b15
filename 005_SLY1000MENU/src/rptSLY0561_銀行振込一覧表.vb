''' <summary>
''' A bank transfer list report whose caller sets ConnectionString, 会社CD and タイトル before running it.
''' ReportStart then fills the header with the era-formatted print date, the title and the company
''' name, read through the company helper. Detail_Format turns each row's account type code into a
''' label. The NoData handler raises a flag that the caller can read through NoPrintData once the
''' report has run.
''' </summary>
Public Class rptSLY0561_銀行振込一覧表
    Private Structure STRUCT_LOCA

        Dim strConnectionString As String
        Dim int会社CD As Integer
        Dim strタイトル As String

    End Structure

    ''' <summary>
    ''' Holds the values given through the write-only properties until ReportStart reads them.
    ''' </summary>
    Private m_Local As STRUCT_LOCA                                          ' ワーク用


    ''' <summary>
    ''' Stays False unless the NoData event fires, so it is only meaningful after the report has
    ''' run.
    ''' </summary>
    Private m_NoPrintData As Boolean = False

    ReadOnly Property NoPrintData() As Boolean
        Get
            Return m_NoPrintData
        End Get
    End Property
    '--------------------------------------------------------------------------------
    '   コントロールソースの設定
    '--------------------------------------------------------------------------------

    Private m_clsICF As New cls_PelnotraCommonFunction
    Private m_clsCMP As New cls_SLY会社

#Region " Public Property "

    '--------------------------------------------------------------------------------
    '   接続文字列
    '--------------------------------------------------------------------------------
    Public WriteOnly Property ConnectionString() As String
        Set(ByVal Value As String)
            m_Local.strConnectionString = Value

            ' Both helpers get the same string and are used in ReportStart, so this must be set
            ' before the report starts.
            m_clsICF.ConectionString = Value
            m_clsCMP.ConnectionString = Value
        End Set
    End Property

    '--------------------------------------------------------------------------------
    '   会社CD
    '--------------------------------------------------------------------------------
    Public WriteOnly Property 会社CD() As Integer
        Set(ByVal Value As Integer)
            m_Local.int会社CD = Value
        End Set
    End Property

    '--------------------------------------------------------------------------------
    '   帳票タイトル
    '--------------------------------------------------------------------------------
    Public WriteOnly Property タイトル() As String
        Set(ByVal Value As String)
            m_Local.strタイトル = Value
        End Set
    End Property

#End Region

    '--------------------------------------------------------------------------------
    '   レポートから空白PDFを作成する時に処理すると
    '   警告がでるので、その確認対応用（データがあるときも警告を出す時があった）
    '--------------------------------------------------------------------------------
    Private Sub rptSLY0560_現金支給金種一覧表_NoData(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.NoData
        m_NoPrintData = True
    End Sub

    '--------------------------------------------------------------------------------
    '   レポート開始
    '--------------------------------------------------------------------------------
    Private Sub rptSLY0560_現金支給金種一覧表_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        Dim wkDate As String = ""

        ' The gggyy pattern gives a two-digit era year, so 2019-05-01 becomes 令和01年5月1日, and the
        ' Replace turns it into 令和元年5月1日.
        txt_印刷日.Text = m_clsICF.WarekiFormat(Date.Now, "gggyy年M月d日").Replace("令和01", "令和元")

        ' The caller's title gets the same first-year wording as the print date.
        lbl_タイトル.Text = m_Local.strタイトル.Replace("令和01", "令和元")

        ' When Read returns False for the company code, the header shows a blank company name.
        If m_clsCMP.Read(m_Local.int会社CD) = True Then
            txt_会社名.Text = m_clsCMP("会社名称")
        Else
            txt_会社名.Text = ""
        End If

    End Sub

    Private Sub Detail_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Detail.Format
        Dim strDefault As String = String.Empty

        ' Only codes 1 and 2 are mapped; any other code clears the box.
        Select Case Fields("口座種別CD").Value
            Case 1
                txt_口座種別名.Text = "普通"
            Case 2
                txt_口座種別名.Text = "当座"
            Case Else
                txt_口座種別名.Text = strDefault
        End Select

    End Sub

End Class
