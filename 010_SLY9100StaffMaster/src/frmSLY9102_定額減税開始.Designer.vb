<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSLY9102_定額減税開始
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSLY9102_定額減税開始))
        Me.GcContainer1 = New GrapeCity.Win.Containers.GcContainer()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.txt_定額減税_残額 = New GrapeCity.Win.Input.Interop.Number()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.txt_定額減税_対象者人数 = New GrapeCity.Win.Input.Interop.Number()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.GcContainer1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_定額減税_残額, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_定額減税_対象者人数, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GcContainer1
        '
        Me.GcContainer1.Controls.Add(Me.OK_Button)
        Me.GcContainer1.Controls.Add(Me.Cancel_Button)
        Me.GcContainer1.Controls.Add(Me.Label36)
        Me.GcContainer1.Controls.Add(Me.txt_定額減税_残額)
        Me.GcContainer1.Controls.Add(Me.Label35)
        Me.GcContainer1.Controls.Add(Me.Label34)
        Me.GcContainer1.Controls.Add(Me.Label33)
        Me.GcContainer1.Controls.Add(Me.txt_定額減税_対象者人数)
        Me.GcContainer1.Controls.Add(Me.Label1)
        Me.GcContainer1.Controls.Add(Me.PictureBox1)
        Me.GcContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GcContainer1.Location = New System.Drawing.Point(0, 0)
        Me.GcContainer1.Name = "GcContainer1"
        Me.GcContainer1.Size = New System.Drawing.Size(784, 661)
        Me.GcContainer1.TabIndex = 1
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(784, 661)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("メイリオ", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(132, 432)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(503, 93)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "現在の入力に沿って算出した下記の「対象者人数」で" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "所得税の減税処理を行います。確認できましたら" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「開始」ボタンをクリック" &
            "してください"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label36.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label36.Location = New System.Drawing.Point(502, 579)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(26, 24)
        Me.Label36.TabIndex = 94
        Me.Label36.Text = "円"
        '
        'txt_定額減税_残額
        '
        Me.txt_定額減税_残額.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("###,##0", "", "", "-", "", "", "Null")
        Me.txt_定額減税_残額.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.None, True, GrapeCity.Win.Input.Interop.Visibility.Auto)
        Me.txt_定額減税_残額.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_定額減税_残額.Format = New GrapeCity.Win.Input.Interop.NumberFormat("###,##0", "", "", "-", "", "", "")
        Me.txt_定額減税_残額.HighlightText = True
        Me.txt_定額減税_残額.Location = New System.Drawing.Point(388, 569)
        Me.txt_定額減税_残額.MaxValue = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.txt_定額減税_残額.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_定額減税_残額.Name = "txt_定額減税_残額"
        Me.txt_定額減税_残額.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_定額減税_残額.ReadOnly = True
        Me.txt_定額減税_残額.Size = New System.Drawing.Size(107, 37)
        Me.txt_定額減税_残額.TabIndex = 2
        Me.txt_定額減税_残額.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_定額減税_残額.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.txt_定額減税_残額.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label35.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.White
        Me.Label35.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label35.Location = New System.Drawing.Point(240, 569)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(147, 37)
        Me.Label35.TabIndex = 92
        Me.Label35.Text = "定額減税額"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label34.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label34.Location = New System.Drawing.Point(469, 540)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(26, 24)
        Me.Label34.TabIndex = 91
        Me.Label34.Text = "人"
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label33.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.White
        Me.Label33.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label33.Location = New System.Drawing.Point(240, 531)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(147, 37)
        Me.Label33.TabIndex = 90
        Me.Label33.Text = "対象者人数"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_定額減税_対象者人数
        '
        Me.txt_定額減税_対象者人数.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.None, True, GrapeCity.Win.Input.Interop.Visibility.Auto)
        Me.txt_定額減税_対象者人数.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_定額減税_対象者人数.Format = New GrapeCity.Win.Input.Interop.NumberFormat("#0.##", "", "", "-", "", "", "")
        Me.txt_定額減税_対象者人数.HighlightText = True
        Me.txt_定額減税_対象者人数.Location = New System.Drawing.Point(388, 531)
        Me.txt_定額減税_対象者人数.MaxValue = New Decimal(New Integer() {20, 0, 0, 0})
        Me.txt_定額減税_対象者人数.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_定額減税_対象者人数.Name = "txt_定額減税_対象者人数"
        Me.txt_定額減税_対象者人数.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt_定額減税_対象者人数.ReadOnly = True
        Me.txt_定額減税_対象者人数.Size = New System.Drawing.Size(71, 37)
        Me.txt_定額減税_対象者人数.TabIndex = 1
        Me.txt_定額減税_対象者人数.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Right
        Me.txt_定額減税_対象者人数.TextVAlign = GrapeCity.Win.Input.Interop.AlignVertical.Middle
        Me.txt_定額減税_対象者人数.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.BackColor = System.Drawing.Color.WhiteSmoke
        Me.OK_Button.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OK_Button.Location = New System.Drawing.Point(574, 621)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(102, 37)
        Me.OK_Button.TabIndex = 3
        Me.OK_Button.Text = "開始"
        Me.OK_Button.UseVisualStyleBackColor = False
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Cancel_Button.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cancel_Button.Location = New System.Drawing.Point(678, 621)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(102, 37)
        Me.Cancel_Button.TabIndex = 0
        Me.Cancel_Button.Text = "キャンセル"
        Me.Cancel_Button.UseVisualStyleBackColor = False
        '
        'frmSLY9102_定額減税開始
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 661)
        Me.Controls.Add(Me.GcContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSLY9102_定額減税開始"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "定額減税開始"
        Me.GcContainer1.ResumeLayout(False)
        Me.GcContainer1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_定額減税_残額, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_定額減税_対象者人数, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GcContainer1 As GrapeCity.Win.Containers.GcContainer
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label36 As Label
    Friend WithEvents txt_定額減税_残額 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents Label35 As Label
    Friend WithEvents Label34 As Label
    Friend WithEvents Label33 As Label
    Friend WithEvents txt_定額減税_対象者人数 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
End Class
