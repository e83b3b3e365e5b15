''' <summary>
''' About-style window whose caption is built from the assembly title, or from the assembly file
''' name when no title is set. A timer steps the progress bar by one per tick and sets it back to
''' its minimum once it reaches the maximum.
''' </summary>
Public NotInheritable Class frmStartUP


    Private Sub AboutBox1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' タイトル文字列を作成します
        If My.Application.Info.Title <> "" Then
            Me.Text = String.Format("{0} のバージョン情報", My.Application.Info.Title)
        Else
            Me.Text = String.Format("{0} のバージョン情報", System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName))
        End If
    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub
    '
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        If (ProgressBar1.Value < ProgressBar1.Maximum) Then
            ProgressBar1.Value += 1
        Else
            ProgressBar1.Value = ProgressBar1.Minimum
        End If
    End Sub
End Class
