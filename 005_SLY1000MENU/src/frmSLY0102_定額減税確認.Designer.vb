<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSLY0102_定額減税確認
    Inherits System.Windows.Forms.Form

    'Form は Dispose をオーバーライドしてコンポーネントの一覧をクリーンアップします。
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
        Dim DataGridViewCellStyle65 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle66 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle67 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle68 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle69 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle70 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle71 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle72 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle73 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle74 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle75 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle76 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle77 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.btn_閉じる = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.dgv_Info = New System.Windows.Forms.DataGridView()
        Me.lbl_Msg2 = New System.Windows.Forms.Label()
        Me.月6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.月7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.月8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.月9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.月10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.月11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.月12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.賞与1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.賞与2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.賞与3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.dgv_Info, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btn_閉じる
        '
        Me.btn_閉じる.Location = New System.Drawing.Point(344, 417)
        Me.btn_閉じる.Name = "btn_閉じる"
        Me.btn_閉じる.Size = New System.Drawing.Size(94, 32)
        Me.btn_閉じる.TabIndex = 0
        Me.btn_閉じる.Text = "閉じる"
        Me.btn_閉じる.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("メイリオ", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(37, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(709, 52)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "定額減税の値に変更があります"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dgv_Info
        '
        Me.dgv_Info.AllowUserToAddRows = False
        Me.dgv_Info.AllowUserToDeleteRows = False
        Me.dgv_Info.AllowUserToResizeColumns = False
        Me.dgv_Info.AllowUserToResizeRows = False
        Me.dgv_Info.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgv_Info.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle65.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle65.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle65.Font = New System.Drawing.Font("メイリオ", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle65.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle65.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle65.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle65.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_Info.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle65
        Me.dgv_Info.ColumnHeadersHeight = 30
        Me.dgv_Info.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.月6, Me.月7, Me.月8, Me.月9, Me.月10, Me.月11, Me.月12, Me.賞与1, Me.賞与2, Me.賞与3})
        DataGridViewCellStyle66.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle66.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle66.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle66.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle66.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle66.SelectionForeColor = System.Drawing.Color.Red
        DataGridViewCellStyle66.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv_Info.DefaultCellStyle = DataGridViewCellStyle66
        Me.dgv_Info.EnableHeadersVisualStyles = False
        Me.dgv_Info.Location = New System.Drawing.Point(29, 116)
        Me.dgv_Info.Name = "dgv_Info"
        Me.dgv_Info.ReadOnly = True
        DataGridViewCellStyle67.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle67.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle67.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle67.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle67.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle67.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle67.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_Info.RowHeadersDefaultCellStyle = DataGridViewCellStyle67
        Me.dgv_Info.RowHeadersVisible = False
        Me.dgv_Info.RowHeadersWidth = 50
        Me.dgv_Info.RowTemplate.Height = 30
        Me.dgv_Info.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv_Info.Size = New System.Drawing.Size(717, 95)
        Me.dgv_Info.TabIndex = 89
        '
        'lbl_Msg2
        '
        Me.lbl_Msg2.Font = New System.Drawing.Font("メイリオ", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_Msg2.Location = New System.Drawing.Point(37, 239)
        Me.lbl_Msg2.Name = "lbl_Msg2"
        Me.lbl_Msg2.Size = New System.Drawing.Size(709, 165)
        Me.lbl_Msg2.TabIndex = 90
        Me.lbl_Msg2.Text = "減税額・減税残額が変更されています" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "該当する【給与】・【賞与】をご確認ください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lbl_Msg2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '月6
        '
        DataGridViewCellStyle68.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle68.Format = "N0"
        DataGridViewCellStyle68.NullValue = Nothing
        Me.月6.DefaultCellStyle = DataGridViewCellStyle68
        Me.月6.HeaderText = "６月"
        Me.月6.Name = "月6"
        Me.月6.ReadOnly = True
        Me.月6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.月6.Width = 71
        '
        '月7
        '
        DataGridViewCellStyle69.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle69.Format = "N0"
        DataGridViewCellStyle69.NullValue = Nothing
        Me.月7.DefaultCellStyle = DataGridViewCellStyle69
        Me.月7.HeaderText = "７月"
        Me.月7.Name = "月7"
        Me.月7.ReadOnly = True
        Me.月7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.月7.Width = 71
        '
        '月8
        '
        DataGridViewCellStyle70.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle70.Format = "N0"
        Me.月8.DefaultCellStyle = DataGridViewCellStyle70
        Me.月8.HeaderText = "８月"
        Me.月8.Name = "月8"
        Me.月8.ReadOnly = True
        Me.月8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.月8.Width = 71
        '
        '月9
        '
        DataGridViewCellStyle71.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.月9.DefaultCellStyle = DataGridViewCellStyle71
        Me.月9.HeaderText = "９月"
        Me.月9.Name = "月9"
        Me.月9.ReadOnly = True
        Me.月9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.月9.Width = 71
        '
        '月10
        '
        DataGridViewCellStyle72.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.月10.DefaultCellStyle = DataGridViewCellStyle72
        Me.月10.HeaderText = "１０月"
        Me.月10.Name = "月10"
        Me.月10.ReadOnly = True
        Me.月10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.月10.Width = 71
        '
        '月11
        '
        DataGridViewCellStyle73.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.月11.DefaultCellStyle = DataGridViewCellStyle73
        Me.月11.HeaderText = "１１月"
        Me.月11.Name = "月11"
        Me.月11.ReadOnly = True
        Me.月11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.月11.Width = 71
        '
        '月12
        '
        DataGridViewCellStyle74.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.月12.DefaultCellStyle = DataGridViewCellStyle74
        Me.月12.HeaderText = "１２月"
        Me.月12.Name = "月12"
        Me.月12.ReadOnly = True
        Me.月12.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.月12.Width = 71
        '
        '賞与1
        '
        DataGridViewCellStyle75.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.賞与1.DefaultCellStyle = DataGridViewCellStyle75
        Me.賞与1.HeaderText = "賞与①"
        Me.賞与1.Name = "賞与1"
        Me.賞与1.ReadOnly = True
        Me.賞与1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.賞与1.Width = 71
        '
        '賞与2
        '
        DataGridViewCellStyle76.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.賞与2.DefaultCellStyle = DataGridViewCellStyle76
        Me.賞与2.HeaderText = "賞与②"
        Me.賞与2.Name = "賞与2"
        Me.賞与2.ReadOnly = True
        Me.賞与2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.賞与2.Width = 71
        '
        '賞与3
        '
        DataGridViewCellStyle77.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.賞与3.DefaultCellStyle = DataGridViewCellStyle77
        Me.賞与3.HeaderText = "賞与③"
        Me.賞与3.Name = "賞与3"
        Me.賞与3.ReadOnly = True
        Me.賞与3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.賞与3.Width = 71
        '
        'frmSLY0102_定額減税確認
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 461)
        Me.Controls.Add(Me.lbl_Msg2)
        Me.Controls.Add(Me.dgv_Info)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btn_閉じる)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSLY0102_定額減税確認"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "定額減税が更新されました"
        CType(Me.dgv_Info, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btn_閉じる As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dgv_Info As DataGridView
    Friend WithEvents lbl_Msg2 As Label
    Friend WithEvents 月6 As DataGridViewTextBoxColumn
    Friend WithEvents 月7 As DataGridViewTextBoxColumn
    Friend WithEvents 月8 As DataGridViewTextBoxColumn
    Friend WithEvents 月9 As DataGridViewTextBoxColumn
    Friend WithEvents 月10 As DataGridViewTextBoxColumn
    Friend WithEvents 月11 As DataGridViewTextBoxColumn
    Friend WithEvents 月12 As DataGridViewTextBoxColumn
    Friend WithEvents 賞与1 As DataGridViewTextBoxColumn
    Friend WithEvents 賞与2 As DataGridViewTextBoxColumn
    Friend WithEvents 賞与3 As DataGridViewTextBoxColumn
End Class
