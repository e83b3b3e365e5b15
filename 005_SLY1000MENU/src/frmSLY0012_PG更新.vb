''' <summary>
''' Checks for a ClickOnce update, then opens the menu modally. The form is forced visible and
''' repainted first, so its label shows while the blocking check and download run. When an update
''' downloads successfully, the application restarts. Any exception, including running outside a
''' ClickOnce deployment, shows a message and ends the process. Once the menu dialog closes, this
''' form closes.
''' </summary>
Public NotInheritable Class frmSLY0012_PG更新
    Private Sub frmSLY0012_PG更新_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Show()
        Me.Refresh()
        System.Windows.Forms.Application.DoEvents()
        Try
            ' ClickOnceによる更新チェック
            Dim ad = Deployment.Application.ApplicationDeployment.CurrentDeployment
            Dim updateAvailable As Boolean = False
            updateAvailable = ad.CheckForUpdate()
            If updateAvailable = True Then
                lbl_Msg.Text = "最新のプログラムをダウンロードしています・・" & vbCrLf & "暫くお待ちください"
                lbl_Msg.Refresh()
                System.Windows.Forms.Application.DoEvents()
                ' 上書き更新
                Dim retVal As Boolean = ad.Update()

                If retVal Then
                    ' 更新成功の場合再起動
                    System.Windows.Forms.Application.Restart()
                Else
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message, vbInformation, "起動エラー")
            End
        End Try


        ' メニュー画面へ
        Me.Visible = False

        Dim SLY0000 As New frmSLY0000_MENU
        SLY0000.ShowDialog()

        Me.Close()

    End Sub

End Class
