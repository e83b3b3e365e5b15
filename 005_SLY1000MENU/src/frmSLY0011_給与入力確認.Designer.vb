<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSLY0011_給与入力確認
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim グリッドスタイル73 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim グリッドスタイル74 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim グリッドスタイル75 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim グリッドスタイル76 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim グリッドスタイル77 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lbl_給与年月 = New System.Windows.Forms.Label()
        Me.dgv_Info = New System.Windows.Forms.DataGridView()
        Me.社員No = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.社員名 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.状態 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.dgv_Info, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OK_Button.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OK_Button.Location = New System.Drawing.Point(488, 627)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(85, 29)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "閉じる"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.RoyalBlue
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(0, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(250, 37)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = " 入力確認"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_給与年月
        '
        Me.lbl_給与年月.AutoSize = True
        Me.lbl_給与年月.Font = New System.Drawing.Font("メイリオ", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_給与年月.Location = New System.Drawing.Point(29, 52)
        Me.lbl_給与年月.Name = "lbl_給与年月"
        Me.lbl_給与年月.Size = New System.Drawing.Size(411, 56)
        Me.lbl_給与年月.TabIndex = 90
        Me.lbl_給与年月.Text = "給与君クラウド版にインポートしてください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "当日のみインポート可能です。"
        '
        'dgv_Info
        '
        Me.dgv_Info.AllowUserToAddRows = False
        Me.dgv_Info.AllowUserToDeleteRows = False
        Me.dgv_Info.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgv_Info.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        グリッドスタイル73.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        グリッドスタイル73.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        グリッドスタイル73.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        グリッドスタイル73.ForeColor = System.Drawing.Color.White
        グリッドスタイル73.SelectionBackColor = System.Drawing.SystemColors.Highlight
        グリッドスタイル73.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        グリッドスタイル73.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_Info.ColumnHeadersDefaultCellStyle = グリッドスタイル73
        Me.dgv_Info.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.社員No, Me.社員名, Me.状態})
        グリッドスタイル74.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        グリッドスタイル74.BackColor = System.Drawing.Color.White
        グリッドスタイル74.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        グリッドスタイル74.ForeColor = System.Drawing.Color.Black
        グリッドスタイル74.SelectionBackColor = System.Drawing.SystemColors.Highlight
        グリッドスタイル74.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        グリッドスタイル74.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv_Info.DefaultCellStyle = グリッドスタイル74
        Me.dgv_Info.EnableHeadersVisualStyles = False
        Me.dgv_Info.Location = New System.Drawing.Point(12, 111)
        Me.dgv_Info.Name = "dgv_Info"
        Me.dgv_Info.ReadOnly = True
        Me.dgv_Info.RowHeadersVisible = False
        Me.dgv_Info.RowTemplate.Height = 28
        Me.dgv_Info.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv_Info.Size = New System.Drawing.Size(559, 510)
        Me.dgv_Info.TabIndex = 92
        '
        '社員No
        '
        グリッドスタイル75.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        グリッドスタイル75.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        グリッドスタイル75.Format = "N0"
        グリッドスタイル75.NullValue = Nothing
        Me.社員No.DefaultCellStyle = グリッドスタイル75
        Me.社員No.HeaderText = "社員No"
        Me.社員No.Name = "社員No"
        Me.社員No.ReadOnly = True
        Me.社員No.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.社員No.Width = 80
        '
        '社員名
        '
        グリッドスタイル76.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.社員名.DefaultCellStyle = グリッドスタイル76
        Me.社員名.HeaderText = "社員名"
        Me.社員名.Name = "社員名"
        Me.社員名.ReadOnly = True
        Me.社員名.Width = 200
        '
        '状態
        '
        グリッドスタイル77.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        グリッドスタイル77.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        グリッドスタイル77.Format = "N0"
        グリッドスタイル77.NullValue = Nothing
        Me.状態.DefaultCellStyle = グリッドスタイル77
        Me.状態.HeaderText = "状態"
        Me.状態.Name = "状態"
        Me.状態.ReadOnly = True
        Me.状態.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.状態.Width = 60
        '
        'frmSLY0011_給与入力確認
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(584, 661)
        Me.Controls.Add(Me.dgv_Info)
        Me.Controls.Add(Me.lbl_給与年月)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.Label3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSLY0011_給与入力確認"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "入力確認"
        CType(Me.dgv_Info, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lbl_給与年月 As System.Windows.Forms.Label
    Friend WithEvents dgv_Info As System.Windows.Forms.DataGridView
    Friend WithEvents 社員No As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 社員名 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 状態 As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
