' Prints a year-end adjustment form with ActiveReports, filling each detail row with the company's
' address, phone and name and a payment type derived from the employee's title. Callers set the
' connection string, company code and adjustment year through write-only properties, which store
' them in m_Local and pass them on to the helper objects m_clsICF, m_clsITEM and m_clsCMP.
' ReportStart then clears the detail controls, loads the company record and prints the
' adjustment-year heading. FetchData runs once per record and pads the output to an even number of
' rows. NoData sets a flag that the caller reads back through NoPrintData.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports System.Drawing.Printing
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class rptSLY0600_年末調整印刷2016
    Inherits GrapeCity.ActiveReports.SectionReport

#Region "メンバ定義"

    'データを表示するかのフラグ

    'clsPelnoTraCommonFunctions
    'clsアイテム
    'cls_SLY会社

#End Region

#Region "プロパティ"
    '*************************************************************************************
    ' 機能      : 接続文字列を設定します。
    '
    ' 返り値    : なし
    '
    ' 機能説明  : （JETシステムに接続しています。
    '             このメソッドをコールしてください。）
    '
    ' 備考      : 
    '
    ' 引数      : ArgPara1    - (In)参照設定する変数
    '
    '*************************************************************************************
    Public WriteOnly Property ConnectionString() As String
        Set(ByVal vdata As String)
            ' Every helper object gets the same string, so set this before running the report so
            ' that the helpers already hold it when ReportStart calls m_clsCMP.Read.
            m_Local.strConnectionString = vdata
            m_clsICF.ConectionString = vdata
            m_clsITEM.ConnectionString = vdata
            m_clsCMP.ConnectionString = vdata
        End Set
    End Property
    '*************************************************************************************
    ' 機能      : 会社コードを設定します。
    '             
    ' 返り値    : なし
    '
    ' 機能説明  : 
    '
    ' 備考      : 
    '
    ' 引数      : ArgPara1    - (In)参照設定する変数
    '
    '*************************************************************************************
    Public WriteOnly Property 会社CD() As Integer
        Set(ByVal vdata As Integer)
            ' The code is stored both locally and on m_clsCMP. ReportStart passes m_Local.int会社CD
            ' to m_clsCMP.Read, so this must be set before the report starts.
            m_Local.int会社CD = vdata
            m_clsCMP.会社CD = vdata
        End Set
    End Property

    '*************************************************************************************
    ' 機能      : 調整年度
    '
    ' 返り値    : なし
    '
    ' 機能説明  : 調整年度を設定します。
    '
    ' 備考      : 
    '
    ' 引数      : ArgPara1    - (In)参照設定する変数
    '
    '*************************************************************************************
    Public WriteOnly Property 調整年度() As Integer
        Set(ByVal vdata As Integer)
            ' Read only in ReportStart, where it becomes 1 January of that year for the heading,
            ' so it must be set before the report starts.
            m_Local.int調整年度 = vdata
        End Set
    End Property

    '*************************************************************************************
    ' 機能      : 印刷開始解除
    '
    ' 返り値    : なし
    '
    ' 機能説明  : Detail明細を印刷しない場合TRUE
    '
    ' 備考      : 
    '
    ' 引数      : ArgPara1    - (In)参照設定する変数
    '
    '*************************************************************************************
    Public ReadOnly Property NoPrintData() As Boolean
        Get
            ' m_NoPrintData is set to True by the NoData handler, so the caller checks this after
            ' running the report to tell that no detail rows were produced.
            Return m_NoPrintData
        End Get
    End Property


    Public WriteOnly Property PAGE_MODE() As EN_PAGEMODE
        Set(ByVal vdata As EN_PAGEMODE)
            m_Local.intPageMode = vdata
        End Set
    End Property
#End Region

#Region "レポ　フェッチデータ"
    '*************************************************************************************
    ' 機能      : 計算処理
    '
    ' 返り値    : なし
    '
    ' 機能説明  : 
    '
    ' 備考      : 
    '
    ' 引数      : ArgPara1    - (In)参照設定する変数
    '
    '*************************************************************************************
    Private Sub rptSLY0600_年末調整印刷_FetchData(ByVal sender As Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData

        Dim Obj As Object
        Dim sLineColor As Drawing.Color

        ' Counts every FetchData call, including the one that reports end of data. The EOF branch
        ' uses the parity of this count to decide whether to add a blank row.
        m_Local.intDetailCnt += 1

        If eArgs.EOF = False Then
            sLineColor = Drawing.Color.Blue
            ' Each real record starts from a blank, blue-bordered layout. Right-hand text boxes
            ' get black text and blue borders, right-hand labels turn blue, and every other txt
            ' control is only cleared. This undoes any earlier styling before new values go in.
            ' Names are matched by prefix, so txt_r must be tested before the broader txt.
            For Each Obj In Me.Detail.Controls
                If Obj.name.ToString.Substring(0, 5) = "txt_r" Then
                    Obj.text = ""
                    CType(Obj, GrapeCity.ActiveReports.SectionReportModel.TextBox).ForeColor = Drawing.Color.Black
                    CType(Obj, GrapeCity.ActiveReports.SectionReportModel.TextBox).Border.TopColor = sLineColor
                    CType(Obj, GrapeCity.ActiveReports.SectionReportModel.TextBox).Border.BottomColor = sLineColor
                    CType(Obj, GrapeCity.ActiveReports.SectionReportModel.TextBox).Border.LeftColor = sLineColor
                    CType(Obj, GrapeCity.ActiveReports.SectionReportModel.TextBox).Border.RightColor = sLineColor
                ElseIf Obj.name.ToString.Substring(0, 3) = "txt" Then
                    Obj.text = ""
                ElseIf Obj.name.ToString.Substring(0, 5) = "lbl_r" Then
                    CType(Obj, GrapeCity.ActiveReports.SectionReportModel.Label).ForeColor = sLineColor
                    CType(Obj, GrapeCity.ActiveReports.SectionReportModel.Label).Border.TopColor = sLineColor
                    CType(Obj, GrapeCity.ActiveReports.SectionReportModel.Label).Border.BottomColor = sLineColor
                    CType(Obj, GrapeCity.ActiveReports.SectionReportModel.Label).Border.LeftColor = sLineColor
                    CType(Obj, GrapeCity.ActiveReports.SectionReportModel.Label).Border.RightColor = sLineColor
                End If
            Next
            '所在地
            txt_r_住所又は所在地.Text = m_clsCMP("住所").ToString
            ' The company details come from the record that m_clsCMP read in ReportStart. They are
            ' written to both the left and right copies of the form.
            txt_l_住所又は所在地.Text = m_clsCMP("住所").ToString
            txt_l_電話.Text = m_clsCMP("TEL").ToString
            txt_r_電話.Text = m_clsCMP("TEL").ToString

            '会社名称
            txt_r_氏名又は名称.Text = m_clsCMP("会社名称").ToString
            txt_l_氏名又は名称.Text = m_clsCMP("会社名称").ToString

            ' IndexOf matches anywhere in the title, so any title containing one of these words is
            ' printed as officer's compensation, except 執行役員. Every other title, including an
            ' empty one, gets salary and bonus.
            If Me.Fields("役職").Value.ToString.IndexOf("取締役") >= 0 Then
                txt_r_種別.Text = "役員報酬"
                txt_l_種別.Text = "役員報酬"
            ElseIf Me.Fields("役職").Value.ToString.IndexOf("会計参与") >= 0 Then
                txt_r_種別.Text = "役員報酬"
                txt_l_種別.Text = "役員報酬"
            ElseIf Me.Fields("役職").Value.ToString.IndexOf("監査役") >= 0 Then
                txt_r_種別.Text = "役員報酬"
                txt_l_種別.Text = "役員報酬"
            ElseIf Me.Fields("役職").Value.ToString.IndexOf("執行役") >= 0 AndAlso Me.Fields("役職").Value.ToString.IndexOf("執行役員") < 0 Then
                txt_r_種別.Text = "役員報酬"
                txt_l_種別.Text = "役員報酬"
            ElseIf Me.Fields("役職").Value.ToString.IndexOf("理事") >= 0 Then
                txt_r_種別.Text = "役員報酬"
                txt_l_種別.Text = "役員報酬"
            Else
                txt_r_種別.Text = "給与・賞与"
                txt_l_種別.Text = "給与・賞与"
            End If


        Else
            ' Trace: with 3 records, calls 1 to 3 fetch data and call 4 hits EOF with an even
            ' count, so EOF is cleared and one more, blank row is printed; call 5 then has an odd
            ' count and the report ends, giving 4 rows. With 2 records, EOF comes on call 3, an
            ' odd count, so nothing is added.
            If m_Local.intDetailCnt Mod 2 = 0 Then
                ' Clearing EOF makes ActiveReports print one more detail row although no record
                ' remains. This extra row gets no company or type values, because the fill code
                ' runs only in the not-EOF branch.
                eArgs.EOF = False
                sLineColor = Drawing.Color.Green
                ' This extra pass clears the text boxes, and restyles the right-hand boxes and
                ' labels with green borders instead of blue.
                For Each Obj In Me.Detail.Controls
                    If Obj.name.ToString.Substring(0, 5) = "txt_r" Then
                        Obj.text = ""
                        CType(Obj, GrapeCity.ActiveReports.SectionReportModel.TextBox).ForeColor = Drawing.Color.Black
                        CType(Obj, GrapeCity.ActiveReports.SectionReportModel.TextBox).Border.TopColor = sLineColor
                        CType(Obj, GrapeCity.ActiveReports.SectionReportModel.TextBox).Border.BottomColor = sLineColor
                        CType(Obj, GrapeCity.ActiveReports.SectionReportModel.TextBox).Border.LeftColor = sLineColor
                        CType(Obj, GrapeCity.ActiveReports.SectionReportModel.TextBox).Border.RightColor = sLineColor
                    ElseIf Obj.name.ToString.Substring(0, 3) = "txt" Then
                        Obj.text = ""
                    ElseIf Obj.name.ToString.Substring(0, 5) = "lbl_r" Then
                        CType(Obj, GrapeCity.ActiveReports.SectionReportModel.Label).ForeColor = sLineColor
                        CType(Obj, GrapeCity.ActiveReports.SectionReportModel.Label).Border.TopColor = sLineColor
                        CType(Obj, GrapeCity.ActiveReports.SectionReportModel.Label).Border.BottomColor = sLineColor
                        CType(Obj, GrapeCity.ActiveReports.SectionReportModel.Label).Border.LeftColor = sLineColor
                        CType(Obj, GrapeCity.ActiveReports.SectionReportModel.Label).Border.RightColor = sLineColor

                    End If
                Next
            End If
        End If

    End Sub


#End Region

#Region "レポ　データ無し"
    '*************************************************************************************
    ' 機能      :
    '
    ' 返り値    : なし
    '
    ' 機能説明  : データ無し
    '
    ' 備考      : 
    '
    ' 引数      : ArgPara1    - (In)参照設定する変数
    '
    '*************************************************************************************
    Private Sub rptCOP2160_請求書印刷_NoData(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.NoData

        ' ActiveReports raises NoData when the data source yields no records. The flag is exposed
        ' to the caller through NoPrintData.
        m_NoPrintData = True
    End Sub
#End Region

#Region "レポ　開始"

    '*************************************************************************************
    ' 機能      : レポート開始
    '
    ' 返り値    : なし
    '
    ' 機能説明  : 
    '
    ' 備考      : 
    '
    ' 引数      : ArgPara1    - (In)参照設定する変数
    '
    '*************************************************************************************
    Private Sub rpt_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        Dim stQuery As String = ""
        Dim Obj As Object
        Dim sY As String


        '各コントロール初期化
        For Each Obj In Me.Detail.Controls

            ' TypeName gives the runtime class name, so this clears every TextBox and Picture in
            ' the detail section before any record is fetched, while labels keep their design-time
            ' text.
            If TypeName(Obj).ToString = "TextBox" Then
                CType(Obj, GrapeCity.ActiveReports.SectionReportModel.TextBox).Text = ""
            ElseIf TypeName(Obj).ToString = "Picture" Then
                CType(Obj, GrapeCity.ActiveReports.SectionReportModel.Picture).Image = Nothing
            End If
        Next
        '会社から読込
        With m_clsCMP
            ' Loads the company row chosen by the 会社CD property. FetchData later reads 住所, TEL and
            ' 会社名称 from it by name.
            .Read(m_Local.int会社CD)
        End With

        ' Builds 1 January of the adjustment year; for example, 調整年度 2016 gives "2016/1/1". CDate
        ' turns this into a date, and WarekiFormat renders it with the "gggyy年分" pattern for the
        ' heading label.
        sY = CStr(m_Local.int調整年度) & "/1/1"
        lbl_調整年度.Text = m_clsICF.WarekiFormat(CDate(sY), "gggyy年分")

    End Sub

#End Region

End Class
