''' <summary>
''' An ActiveReports section report whose header shows the print date, a title and a company name.
''' The caller sets the connection string, company code and title through the write-only properties
''' before running it. ReportStart fills the header from those values, and NoPrintData reports
''' afterwards whether the data source was empty.
''' </summary>
Public Class rptSLY0560_現金支給金種一覧表
#Region "構造体"
    Private Structure STRUCT_LOCA
        Public strConnectionString As String
        Public int会社CD As Integer
        Public strタイトル As String
    End Structure
#End Region

#Region "変数"
    ''' <summary>
    ''' Holds the values set by the caller, which ReportStart reads.
    ''' </summary>
    Private m_Local As STRUCT_LOCA
    Private m_NoPrintData As Boolean
#End Region

#Region "クラス"
    Private m_clsICF As cls_PelnotraCommonFunction
    Private m_clsCMP As cls_SLY会社

#End Region

#Region "パブリックプロパティ"

    Public WriteOnly Property ConnectionString As String
        Set(value As String)
            m_Local.strConnectionString = value
            ' Both helper objects get the same connection string that the report keeps.
            m_clsICF.ConectionString = value
            m_clsCMP.ConnectionString = value
        End Set
    End Property

    Public WriteOnly Property 会社CD As Integer
        Set(value As Integer)
            m_Local.int会社CD = value
        End Set
    End Property

    Public WriteOnly Property タイトル As String
        Set(value As String)
            m_Local.strタイトル = value
        End Set
    End Property

    Public ReadOnly Property NoPrintData As Boolean
        Get
            NoPrintData = m_NoPrintData
        End Get
    End Property

#End Region

#Region "コントロール"
    Public Sub New()
        m_NoPrintData = False

        m_clsICF = New cls_PelnotraCommonFunction
        m_clsCMP = New cls_SLY会社

        'このコール は、Windows フォーム デザイナで必要です。
        InitializeComponent()
    End Sub

    Private Sub rptSLY0560_現金支給金種一覧表_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
    End Sub

    Private Sub rptSLY0560_現金支給金種一覧表_NoData(sender As Object, e As EventArgs) Handles Me.NoData
        ' NoData is raised when the data source has no rows, and NoPrintData exposes that to the
        ' caller.
        m_NoPrintData = True
    End Sub

    ''' <summary>
    ''' タイトル must be set before this runs, because Replace is called on it. The year 令和01 is
    ''' rewritten as 令和元, the usual way of writing the first era year.
    ''' </summary>
    Private Sub rptSLY0560_現金支給金種一覧表_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        Dim strTITLE As String = ""

        '印刷日
        txt_印刷日.Text = m_clsICF.WarekiFormat(Now, "gggyy年M月d日").Replace("令和01", "令和元")

        'タイトル
        lbl_タイトル.Text = m_Local.strタイトル.Replace("令和01", "令和元")


        '会社（CLS_SLY会社利用）
        If m_clsCMP.Read(m_Local.int会社CD) Then
            ' The company record is indexed by field name only after Read succeeds. Otherwise the
            ' name is left blank.
            txt_会社名.Text = m_clsCMP("会社名称")
        Else
            txt_会社名.Text = ""
        End If

    End Sub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        If m_NoPrintData Then Exit Sub
    End Sub

#End Region


End Class
