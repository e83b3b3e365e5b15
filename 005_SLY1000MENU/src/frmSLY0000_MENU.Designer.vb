<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSLY0000_MENU
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lbl_年月 = New System.Windows.Forms.Label
        Me.num_年 = New System.Windows.Forms.NumericUpDown
        Me.num_月 = New System.Windows.Forms.NumericUpDown
        Me.lbl_社員No = New System.Windows.Forms.Label
        Me.num_社員No = New System.Windows.Forms.NumericUpDown
        Me.opt_給与 = New System.Windows.Forms.RadioButton
        Me.opt_賞与 = New System.Windows.Forms.RadioButton
        Me.pnl_ボタン = New System.Windows.Forms.FlowLayoutPanel
        Me.btn_給与入力 = New System.Windows.Forms.Button
        Me.btn_給与基本設定 = New System.Windows.Forms.Button
        Me.btn_給与賞与項目設定 = New System.Windows.Forms.Button
        Me.btn_給与入力確認 = New System.Windows.Forms.Button
        Me.btn_DATA出力 = New System.Windows.Forms.Button
        Me.btn_MN扶養 = New System.Windows.Forms.Button
        Me.btn_従業員 = New System.Windows.Forms.Button
        Me.btn_会社情報 = New System.Windows.Forms.Button
        Me.btn_保険率 = New System.Windows.Forms.Button
        Me.btn_年末調整入力 = New System.Windows.Forms.Button
        Me.btn_年末調整印刷 = New System.Windows.Forms.Button
        Me.btn_閉じる = New System.Windows.Forms.Button
        Me.lbl_年月.Location = New System.Drawing.Point(12, 15)
        Me.lbl_年月.AutoSize = True
        Me.lbl_年月.Text = "年 / 月"
        Me.num_年.Location = New System.Drawing.Point(80, 12)
        Me.num_年.Size = New System.Drawing.Size(70, 19)
        Me.num_年.Minimum = 2000
        Me.num_年.Maximum = 2099
        Me.num_年.Value = 2000
        Me.num_月.Location = New System.Drawing.Point(160, 12)
        Me.num_月.Size = New System.Drawing.Size(50, 19)
        Me.num_月.Minimum = 1
        Me.num_月.Maximum = 12
        Me.lbl_社員No.Location = New System.Drawing.Point(230, 15)
        Me.lbl_社員No.AutoSize = True
        Me.lbl_社員No.Text = "社員No"
        Me.num_社員No.Location = New System.Drawing.Point(290, 12)
        Me.num_社員No.Size = New System.Drawing.Size(80, 19)
        Me.num_社員No.Maximum = 99999999
        Me.opt_給与.Location = New System.Drawing.Point(80, 40)
        Me.opt_給与.Size = New System.Drawing.Size(70, 20)
        Me.opt_給与.Checked = True
        Me.opt_給与.Name = "opt_給与"
        Me.opt_給与.Text = "給与"
        Me.opt_賞与.Location = New System.Drawing.Point(160, 40)
        Me.opt_賞与.Size = New System.Drawing.Size(70, 20)
        Me.opt_賞与.Name = "opt_賞与"
        Me.opt_賞与.Text = "賞与"
        Me.pnl_ボタン.Location = New System.Drawing.Point(12, 70)
        Me.pnl_ボタン.Size = New System.Drawing.Size(430, 290)
        Me.pnl_ボタン.Controls.AddRange(New System.Windows.Forms.Control() {Me.btn_給与入力, Me.btn_給与基本設定, Me.btn_給与賞与項目設定, Me.btn_給与入力確認, Me.btn_DATA出力, Me.btn_MN扶養, Me.btn_従業員, Me.btn_会社情報, Me.btn_保険率, Me.btn_年末調整入力, Me.btn_年末調整印刷, Me.btn_閉じる})
        Me.btn_給与入力.Name = "btn_給与入力"
        Me.btn_給与入力.Size = New System.Drawing.Size(200, 40)
        Me.btn_給与入力.Text = "給与入力"
        Me.btn_給与基本設定.Name = "btn_給与基本設定"
        Me.btn_給与基本設定.Size = New System.Drawing.Size(200, 40)
        Me.btn_給与基本設定.Text = "給与基本設定"
        Me.btn_給与賞与項目設定.Name = "btn_給与賞与項目設定"
        Me.btn_給与賞与項目設定.Size = New System.Drawing.Size(200, 40)
        Me.btn_給与賞与項目設定.Text = "給与賞与項目設定"
        Me.btn_給与入力確認.Name = "btn_給与入力確認"
        Me.btn_給与入力確認.Size = New System.Drawing.Size(200, 40)
        Me.btn_給与入力確認.Text = "給与入力確認"
        Me.btn_DATA出力.Name = "btn_DATA出力"
        Me.btn_DATA出力.Size = New System.Drawing.Size(200, 40)
        Me.btn_DATA出力.Text = "DATA出力"
        Me.btn_MN扶養.Name = "btn_MN扶養"
        Me.btn_MN扶養.Size = New System.Drawing.Size(200, 40)
        Me.btn_MN扶養.Text = "MN扶養"
        Me.btn_従業員.Name = "btn_従業員"
        Me.btn_従業員.Size = New System.Drawing.Size(200, 40)
        Me.btn_従業員.Text = "従業員入力"
        Me.btn_会社情報.Name = "btn_会社情報"
        Me.btn_会社情報.Size = New System.Drawing.Size(200, 40)
        Me.btn_会社情報.Text = "会社情報入力"
        Me.btn_保険率.Name = "btn_保険率"
        Me.btn_保険率.Size = New System.Drawing.Size(200, 40)
        Me.btn_保険率.Text = "保険率・所得税率"
        Me.btn_年末調整入力.Name = "btn_年末調整入力"
        Me.btn_年末調整入力.Size = New System.Drawing.Size(200, 40)
        Me.btn_年末調整入力.Text = "年末調整入力"
        Me.btn_年末調整印刷.Name = "btn_年末調整印刷"
        Me.btn_年末調整印刷.Size = New System.Drawing.Size(200, 40)
        Me.btn_年末調整印刷.Text = "年末調整印刷"
        Me.btn_閉じる.Name = "btn_閉じる"
        Me.btn_閉じる.Size = New System.Drawing.Size(200, 40)
        Me.btn_閉じる.Text = "閉じる"
        Me.ClientSize = New System.Drawing.Size(454, 370)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lbl_年月, Me.num_年, Me.num_月, Me.lbl_社員No, Me.num_社員No, Me.opt_給与, Me.opt_賞与, Me.pnl_ボタン})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmSLY0000_MENU"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "メニュー - 給与君"
    End Sub

    Friend WithEvents lbl_年月 As System.Windows.Forms.Label
    Friend WithEvents num_年 As System.Windows.Forms.NumericUpDown
    Friend WithEvents num_月 As System.Windows.Forms.NumericUpDown
    Friend WithEvents lbl_社員No As System.Windows.Forms.Label
    Friend WithEvents num_社員No As System.Windows.Forms.NumericUpDown
    Friend WithEvents opt_給与 As System.Windows.Forms.RadioButton
    Friend WithEvents opt_賞与 As System.Windows.Forms.RadioButton
    Friend WithEvents pnl_ボタン As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents btn_給与入力 As System.Windows.Forms.Button
    Friend WithEvents btn_給与基本設定 As System.Windows.Forms.Button
    Friend WithEvents btn_給与賞与項目設定 As System.Windows.Forms.Button
    Friend WithEvents btn_給与入力確認 As System.Windows.Forms.Button
    Friend WithEvents btn_DATA出力 As System.Windows.Forms.Button
    Friend WithEvents btn_MN扶養 As System.Windows.Forms.Button
    Friend WithEvents btn_従業員 As System.Windows.Forms.Button
    Friend WithEvents btn_会社情報 As System.Windows.Forms.Button
    Friend WithEvents btn_保険率 As System.Windows.Forms.Button
    Friend WithEvents btn_年末調整入力 As System.Windows.Forms.Button
    Friend WithEvents btn_年末調整印刷 As System.Windows.Forms.Button
    Friend WithEvents btn_閉じる As System.Windows.Forms.Button
End Class
