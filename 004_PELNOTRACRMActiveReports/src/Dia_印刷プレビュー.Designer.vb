<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dia_印刷プレビュー
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナによって必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.arv_プレビュー = New DataDynamics.ActiveReports.Viewer.Viewer
        Me.SuspendLayout()
        '
        'arv_プレビュー
        '
        Me.arv_プレビュー.AutoSize = True
        Me.arv_プレビュー.BackColor = System.Drawing.SystemColors.Control
        Me.arv_プレビュー.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.arv_プレビュー.Dock = System.Windows.Forms.DockStyle.Fill
        Me.arv_プレビュー.Location = New System.Drawing.Point(0, 0)
        Me.arv_プレビュー.Name = "arv_プレビュー"
        Me.arv_プレビュー.ReportViewer.CurrentPage = 0
        Me.arv_プレビュー.ReportViewer.MultiplePageCols = 3
        Me.arv_プレビュー.ReportViewer.MultiplePageRows = 2
        Me.arv_プレビュー.ReportViewer.ViewType = DataDynamics.ActiveReports.Viewer.ViewType.Normal
        Me.arv_プレビュー.ReportViewer.Zoom = 2.0!
        Me.arv_プレビュー.Size = New System.Drawing.Size(1272, 990)
        Me.arv_プレビュー.TabIndex = 0
        Me.arv_プレビュー.TableOfContents.Text = "Table Of Contents"
        Me.arv_プレビュー.TableOfContents.Width = 200
        Me.arv_プレビュー.Toolbar.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        '
        'Dia_印刷プレビュー
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1272, 990)
        Me.Controls.Add(Me.arv_プレビュー)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.Name = "Dia_印刷プレビュー"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "印刷プレビュー"
        Me.TopMost = True
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents arv_プレビュー As DataDynamics.ActiveReports.Viewer.Viewer
End Class
