' Modal ActiveReports preview form. On load it appends a Close button to the viewer's toolbar, and
' it closes either from that button or from the F12 key.
Imports DataDynamics.ActiveReports
Friend Class Dia_印刷プレビュー

    ''' <summary>
    ''' F12 closes the form, which matches the "(F12)" shown in the caption of the added toolbar
    ''' button.
    ''' </summary>
    Private Sub Dia_印刷プレビュー_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.F12 Then
            Me.Close()
        End If
    End Sub

    Private Sub Dia_印刷プレビュー_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ツールバーに[閉じる]ボタンを追加
        Dim img As Object
        ' The icon goes into the toolbar's image list so that the new button can refer to it by
        ' index.
        img = My.Resources.rscCRM印刷プレビュー.icon_close
        arv_プレビュー.Toolbar.Images.Images.Add(img)
        Dim btnGoToPageNumber As New DataDynamics.ActiveReports.Toolbar.Button
        With btnGoToPageNumber
            .ButtonStyle = DataDynamics.ActiveReports.Toolbar.ButtonStyle.TextAndIcon
            ' specify any image index
            ' to picture from your own Imagelist
            .ImageIndex = 13
            .Caption = "閉じる　(F12)"
            ' The ToolClick handler below matches on this Id, so both places must change together.
            .Id = 5001
            .ToolTip = "レポートを閉じます。"
            .Visible = True
            .Enabled = True
        End With
        ' add button to the tools collection
        arv_プレビュー.Toolbar.Tools.Insert(arv_プレビュー.Toolbar.Tools.Count, btnGoToPageNumber)
        Try
            ' If setting the zoom fails, the error is ignored so the preview still opens.
            arv_プレビュー.ReportViewer.Zoom = -2
        Catch ex As Exception
            'なにもしない
        End Try
    End Sub

    Private Sub arv_プレビュー_ToolClick(ByVal sender As Object, ByVal e As DataDynamics.ActiveReports.Toolbar.ToolClickEventArgs) Handles arv_プレビュー.ToolClick
        ' check id of tool
        Select Case e.Tool.Id
            Case 5001
                Me.Close()
        End Select
    End Sub

End Class
