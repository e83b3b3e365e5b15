' Shows, for one company and one year-month, the list of active, non-deleted employees in
' employee-number order, marking with ○ each one who already has a salary record for that period.
' The caller sets the connection string, company code, year-month and salary label before showing
' the form. Load then reads those values, runs one employee query and a separate salary query per
' employee through the shared query helper. OK closes the form with DialogResult.OK.
Imports GrapeCity.ActiveReports

Public Class frmSLY0011_給与入力確認
    Private Enum EN_従業員Col
        e社員No = 0
        e社員名
        e状態
    End Enum

    Private Structure STRUCT_LOCAL
        Dim strConnectionString As String
        Dim int会社CD As Integer
        Dim int年月 As Integer
        Dim int年 As Integer
        Dim int月 As Integer
    End Structure

    Private m_Local As STRUCT_LOCAL
    Private m_clsICF As New cls_PelnotraCommonFunction

    ''' <summary>
    ''' Sets both the local copy and the query helper's connection, so it must be assigned before
    ''' the form loads, because every query goes through m_clsICF.
    ''' </summary>
    Friend WriteOnly Property ConnectionString() As String
        Set(value As String)
            m_Local.strConnectionString = value
            m_clsICF.ConectionString = value
        End Set
    End Property

    Friend WriteOnly Property 会社CD() As Integer
        Set(value As Integer)
            m_Local.int会社CD = value
        End Set
    End Property

    ''' <summary>
    ''' Expected as a six-digit yyyymm value, because Load splits it by character position.
    ''' </summary>
    Friend WriteOnly Property 年月() As Integer
        Set(value As Integer)
            m_Local.int年月 = value
        End Set
    End Property
    Friend WriteOnly Property 給与名() As String
        Set(value As String)
            lbl_給与年月.Text = value
        End Set
    End Property

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        DialogResult = Windows.Forms.DialogResult.OK
        Close()
    End Sub

    Private Sub frmSLY0011_給与入力確認_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' 年月を年と月に分割
        m_Local.int年 = m_Local.int年月.ToString.Substring(0, 4)
        m_Local.int月 = m_Local.int年月.ToString.Substring(4)

        ' --- データセットの生成
        Dim Sql As String = "SELECT 社員No,氏名 FROM M_09_社員 WHERE"
        Sql = Sql & " 会社CD=" & m_Local.int会社CD
        Sql = Sql & " AND 有効FLG=0 AND 削除済FLG=0"
        Sql = Sql & " ORDER BY 社員No"
        Dim ds As DataSet = m_clsICF.GetQueryDataSet(Sql, "t_Tmp")

        With dgv_Info
            .Rows.Clear()
            For Each dr As DataRow In ds.Tables(0).Rows
                Dim idx As Integer = .Rows.Add
                .Rows(idx).Cells(EN_従業員Col.e社員No).Value = dr("社員No").ToString
                .Rows(idx).Cells(EN_従業員Col.e社員名).Value = dr("氏名").ToString
                ' Each employee row runs one extra query, so load time grows with the number of
                ' employees.
                .Rows(idx).Cells(EN_従業員Col.e状態).Value = Get_入力状態(dr("社員No"))
            Next
            .ClearSelection()
        End With

        ds.Dispose()
        ds = Nothing
    End Sub

    Private Function Get_入力状態(int社員No As Integer) As String
        Dim strResult As String = ""
        Dim Sql As String = "SELECT 社員No FROM D_10_給与 WHERE " & vbCrLf
        Sql = Sql & " 会社Cd=" & m_Local.int会社CD & vbCrLf
        Sql = Sql & " AND 年月=" & m_Local.int年月 & vbCrLf
        Sql = Sql & " AND 社員No=" & int社員No & vbCrLf
        Sql = Sql & " " & vbCrLf
        Sql = Sql & " " & vbCrLf
        Dim ds As DataSet = m_clsICF.GetQueryDataSet(Sql, "t_Tmp")
        ' Any number of matching rows yields ○; with no match the status cell stays empty.
        If ds.Tables(0).Rows.Count > 0 Then
            strResult = "○"
        End If

        ds.Dispose()
        ds = Nothing

        Return strResult
    End Function


End Class
