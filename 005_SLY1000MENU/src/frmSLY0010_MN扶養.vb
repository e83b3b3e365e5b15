''' <summary>
''' 配偶者・扶養家族のマイナンバー入力（M_10_扶養.STAFF_CMNT）
''' </summary>
Partial Class frmSLY0010_MN扶養

    ''' <summary>
    ''' dt扶養 is filled in Load and reused by the register click, so only rows present when the form
    ''' opened get updated.
    ''' </summary>
    Private Structure STRUCT_LOCAL
        Dim strConnectionString As String
        Dim int会社CD As Integer
        Dim int社員No As Integer
        Dim dt扶養 As DataTable
    End Structure

    ''' <summary>
    ''' Set this before the form loads: it creates both helper objects, and Load calls them right
    ''' away, so without it Load fails with a null reference.
    ''' </summary>
    Public WriteOnly Property ConnectionString() As String
        Set(ByVal value As String)
            m_Local.strConnectionString = value
            m_clsICF = New cls_PelnotraCommonFunction
            m_clsICF.ConectionString = value
            m_clsSLY = New cls_SLY
            m_clsSLY.ConectionString = value
        End Set
    End Property

    ''' <summary>
    ''' 会社CD and 社員No key both the SELECT and each UPDATE; if the caller never sets them they stay
    ''' 0.
    ''' </summary>
    Public WriteOnly Property 会社CD() As Integer
        Set(ByVal value As Integer)
            m_Local.int会社CD = value
        End Set
    End Property

    Public WriteOnly Property 社員No() As Integer
        Set(ByVal value As Integer)
            m_Local.int社員No = value
        End Set
    End Property

    '扶養区分（0=配偶者、1～10=扶養家族）の画面項目名
    Private Function Get_項目(ByVal int扶養区分 As Integer, ByVal str項目 As String) As Control
        ' For example, 区分 0 with "氏名" gives "lbl_配偶者氏名", and 区分 3 with "障害" gives "lbl_扶養家族障害3";
        ' "MYN" always maps to a txt_ editor instead of a label.
        Dim strName As String
        If int扶養区分 = 0 Then
            strName = If(str項目 = "MYN", "txt_配偶者MYN", "lbl_配偶者" & str項目)
        Else
            strName = If(str項目 = "MYN", "txt_扶養家族MYN", "lbl_扶養家族" & str項目) & int扶養区分
        End If
        ' The True argument also searches nested containers. When no control has the name, such as
        ' 続柄 for the spouse, the function returns Nothing.
        Dim ctl() As Control = Me.Controls.Find(strName, True)
        If ctl.Length = 0 Then Return Nothing
        Return ctl(0)
    End Function

    Private Sub frmSLY0010_MN扶養_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Clears every item for 区分 0 to 10 and disables each MYN editor, so only people with a
        ' loaded row become editable.
        For int区分 As Integer = 0 To 10
            For Each str項目 As String In New String() {"氏名", "カナ", "同居", "続柄", "生年月日", "障害", "年間", "金額", "MYN"}
                Dim ctl As Control = Get_項目(int区分, str項目)
                If ctl IsNot Nothing Then ctl.Text = ""
            Next
            Get_項目(int区分, "MYN").Enabled = False
        Next

        Using cn As New SqlClient.SqlConnection
            If m_clsICF.Get_SqlConnecttion(cn) = False Then Exit Sub
            Dim cmd As New SqlClient.SqlCommand("SELECT * FROM M_10_扶養 WHERE 会社CD=@会社CD AND 社員No=@社員No ORDER BY 扶養区分", cn)
            cmd.Parameters.AddWithValue("@会社CD", m_Local.int会社CD)
            cmd.Parameters.AddWithValue("@社員No", m_Local.int社員No)
            ' Kept in m_Local so that btn_登録 updates exactly these rows.
            m_Local.dt扶養 = New DataTable("t_Tmp")
            Call New SqlClient.SqlDataAdapter(cmd).Fill(m_Local.dt扶養)
        End Using

        For Each dr As DataRow In m_Local.dt扶養.Rows
            Dim int区分 As Integer = Val(dr("扶養区分").ToString)
            ' A row whose 区分 has no matching MYN editor, for example 11, is skipped.
            If Get_項目(int区分, "MYN") Is Nothing Then Continue For
            Get_項目(int区分, "氏名").Text = dr("氏名").ToString
            Get_項目(int区分, "カナ").Text = dr("カナ氏名").ToString
            ' Today is passed as a yyyyMMdd integer. Any result other than e同居しない shows ○.
            If m_clsSLY.Get_同居FLG(Val(dr("同居FLG").ToString), Val(dr("生年月日").ToString), CInt(Now.ToString("yyyyMMdd"))) <> cls_SLY.EN_同居FLGCD.e同居しない Then
                Get_項目(int区分, "同居").Text = "○"
            End If
            Get_項目(int区分, "生年月日").Text = m_clsICF.LongToDate(dr("生年月日").ToString)
            Select Case Val(dr("障害者区分").ToString)
                Case cls_SLY.EN_配偶者障害区分CD.e一般 : Get_項目(int区分, "障害").Text = "一般"
                Case cls_SLY.EN_配偶者障害区分CD.e特別 : Get_項目(int区分, "障害").Text = "特別"
                Case cls_SLY.EN_配偶者障害区分CD.e同居特別 : Get_項目(int区分, "障害").Text = "同居特別"
            End Select
            ' Only the spouse has income labels. The amount is formatted with thousands
            ' separators, so 1234567 shows as "1,234,567".
            If int区分 = 0 Then
                Select Case Val(dr("所得区分").ToString)
                    Case 1 : lbl_配偶者年間.Text = "給与"
                    Case 2 : lbl_配偶者年間.Text = "年金"
                    Case 3 : lbl_配偶者年間.Text = "所得"
                End Select
                lbl_配偶者金額.Text = Val(dr("所得金額").ToString).ToString("#,0")
            Else
                Get_項目(int区分, "続柄").Text = dr("続柄").ToString
            End If
            ' The same 登録日 is passed here with False and on register with True, so display and
            ' storage go through the same Move_String pair.
            Get_項目(int区分, "MYN").Text = m_clsSLY.Move_String(dr("STAFF_CMNT").ToString, Val(dr("登録日").ToString), False)
            Get_項目(int区分, "MYN").Enabled = True
        Next
    End Sub

    Private Sub btn_登録_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_登録.Click
        Using cn As New SqlClient.SqlConnection
            If m_clsICF.Get_SqlConnecttion(cn) = False Then Exit Sub
            ' Each UPDATE runs on its own with no transaction, so if one fails partway, the rows
            ' already updated stay written.
            For Each dr As DataRow In m_Local.dt扶養.Rows
                Dim int区分 As Integer = Val(dr("扶養区分").ToString)
                If Get_項目(int区分, "MYN") Is Nothing Then Continue For
                Dim cmd As New SqlClient.SqlCommand("UPDATE M_10_扶養 SET STAFF_CMNT=@STAFF_CMNT WHERE 会社CD=@会社CD AND 社員No=@社員No AND 扶養区分=@扶養区分", cn)
                cmd.Parameters.AddWithValue("@STAFF_CMNT", m_clsSLY.Move_String(Get_項目(int区分, "MYN").Text, Val(dr("登録日").ToString), True))
                cmd.Parameters.AddWithValue("@会社CD", m_Local.int会社CD)
                cmd.Parameters.AddWithValue("@社員No", m_Local.int社員No)
                cmd.Parameters.AddWithValue("@扶養区分", int区分)
                cmd.ExecuteNonQuery()
            Next
        End Using
        ' OK is returned only after every UPDATE has run. If the connection cannot be opened, the
        ' form stays open with no result.
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' Closes without writing anything to M_10_扶養.
    ''' </summary>
    Private Sub btn_キャンセル_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_キャンセル.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

End Class
