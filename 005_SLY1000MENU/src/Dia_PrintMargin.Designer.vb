<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dia_PrintMargin
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Dia_PrintMargin))
        Me.grpAllowPaper = New System.Windows.Forms.GroupBox
        Me.cmbPaperSourceName = New System.Windows.Forms.ComboBox
        Me.cmbPaperSize = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnPrinter = New System.Windows.Forms.Button
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.grpAllowOrientation = New System.Windows.Forms.GroupBox
        Me.rbtnWidth = New System.Windows.Forms.RadioButton
        Me.rbtnVertical = New System.Windows.Forms.RadioButton
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.txtBottm = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtRight = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtTop = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtLeft = New System.Windows.Forms.TextBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.grpAllowPaper.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.grpAllowOrientation.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpAllowPaper
        '
        Me.grpAllowPaper.Controls.Add(Me.cmbPaperSourceName)
        Me.grpAllowPaper.Controls.Add(Me.cmbPaperSize)
        Me.grpAllowPaper.Controls.Add(Me.Label2)
        Me.grpAllowPaper.Controls.Add(Me.Label1)
        Me.grpAllowPaper.Location = New System.Drawing.Point(12, 144)
        Me.grpAllowPaper.Name = "grpAllowPaper"
        Me.grpAllowPaper.Size = New System.Drawing.Size(398, 71)
        Me.grpAllowPaper.TabIndex = 0
        Me.grpAllowPaper.TabStop = False
        Me.grpAllowPaper.Text = "用紙"
        '
        'cmbPaperSourceName
        '
        Me.cmbPaperSourceName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPaperSourceName.FormattingEnabled = True
        Me.cmbPaperSourceName.Location = New System.Drawing.Point(93, 41)
        Me.cmbPaperSourceName.Name = "cmbPaperSourceName"
        Me.cmbPaperSourceName.Size = New System.Drawing.Size(285, 20)
        Me.cmbPaperSourceName.TabIndex = 3
        '
        'cmbPaperSize
        '
        Me.cmbPaperSize.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPaperSize.FormattingEnabled = True
        Me.cmbPaperSize.Location = New System.Drawing.Point(93, 15)
        Me.cmbPaperSize.Name = "cmbPaperSize"
        Me.cmbPaperSize.Size = New System.Drawing.Size(285, 20)
        Me.cmbPaperSize.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(17, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(59, 12)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "給紙方法："
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(17, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "サイズ："
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(3, 3)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(80, 21)
        Me.btnOK.TabIndex = 1
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(89, 3)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(85, 21)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "キャンセル"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnPrinter
        '
        Me.btnPrinter.Location = New System.Drawing.Point(180, 3)
        Me.btnPrinter.Name = "btnPrinter"
        Me.btnPrinter.Size = New System.Drawing.Size(100, 21)
        Me.btnPrinter.TabIndex = 3
        Me.btnPrinter.Text = "プリンタの設定"
        Me.btnPrinter.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 48.35165!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 51.64835!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 112.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.btnOK, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnPrinter, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnCancel, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(120, 324)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(290, 29)
        Me.TableLayoutPanel1.TabIndex = 4
        '
        'grpAllowOrientation
        '
        Me.grpAllowOrientation.Controls.Add(Me.rbtnWidth)
        Me.grpAllowOrientation.Controls.Add(Me.rbtnVertical)
        Me.grpAllowOrientation.Location = New System.Drawing.Point(12, 222)
        Me.grpAllowOrientation.Name = "grpAllowOrientation"
        Me.grpAllowOrientation.Size = New System.Drawing.Size(112, 91)
        Me.grpAllowOrientation.TabIndex = 5
        Me.grpAllowOrientation.TabStop = False
        Me.grpAllowOrientation.Text = "印刷の向き"
        '
        'rbtnWidth
        '
        Me.rbtnWidth.AutoSize = True
        Me.rbtnWidth.Location = New System.Drawing.Point(10, 58)
        Me.rbtnWidth.Name = "rbtnWidth"
        Me.rbtnWidth.Size = New System.Drawing.Size(35, 16)
        Me.rbtnWidth.TabIndex = 1
        Me.rbtnWidth.Text = "横"
        Me.rbtnWidth.UseVisualStyleBackColor = True
        '
        'rbtnVertical
        '
        Me.rbtnVertical.AutoSize = True
        Me.rbtnVertical.Checked = True
        Me.rbtnVertical.Location = New System.Drawing.Point(10, 27)
        Me.rbtnVertical.Name = "rbtnVertical"
        Me.rbtnVertical.Size = New System.Drawing.Size(35, 16)
        Me.rbtnVertical.TabIndex = 0
        Me.rbtnVertical.TabStop = True
        Me.rbtnVertical.Text = "縦"
        Me.rbtnVertical.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtBottm)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.txtRight)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.txtTop)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.txtLeft)
        Me.GroupBox3.Location = New System.Drawing.Point(143, 222)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(267, 91)
        Me.GroupBox3.TabIndex = 6
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "余白 (ミリ)"
        '
        'txtBottm
        '
        Me.txtBottm.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtBottm.Location = New System.Drawing.Point(191, 57)
        Me.txtBottm.MaxLength = 6
        Me.txtBottm.Name = "txtBottm"
        Me.txtBottm.Size = New System.Drawing.Size(56, 19)
        Me.txtBottm.TabIndex = 8
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(144, 61)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(17, 12)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "下"
        '
        'txtRight
        '
        Me.txtRight.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtRight.Location = New System.Drawing.Point(191, 26)
        Me.txtRight.MaxLength = 6
        Me.txtRight.Name = "txtRight"
        Me.txtRight.Size = New System.Drawing.Size(56, 19)
        Me.txtRight.TabIndex = 6
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(144, 30)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(17, 12)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "右"
        '
        'txtTop
        '
        Me.txtTop.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTop.Location = New System.Drawing.Point(68, 58)
        Me.txtTop.MaxLength = 6
        Me.txtTop.Name = "txtTop"
        Me.txtTop.Size = New System.Drawing.Size(56, 19)
        Me.txtTop.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(21, 62)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(17, 12)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "上"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(21, 29)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(17, 12)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "左"
        '
        'txtLeft
        '
        Me.txtLeft.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtLeft.Location = New System.Drawing.Point(68, 26)
        Me.txtLeft.MaxLength = 6
        Me.txtLeft.Name = "txtLeft"
        Me.txtLeft.Size = New System.Drawing.Size(56, 19)
        Me.txtLeft.TabIndex = 0
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(166, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(99, 127)
        Me.PictureBox1.TabIndex = 7
        Me.PictureBox1.TabStop = False
        '
        'Dia_PrintMargin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(422, 358)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.grpAllowOrientation)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.grpAllowPaper)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Dia_PrintMargin"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "ページ設定"
        Me.grpAllowPaper.ResumeLayout(False)
        Me.grpAllowPaper.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.grpAllowOrientation.ResumeLayout(False)
        Me.grpAllowOrientation.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpAllowPaper As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnPrinter As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents cmbPaperSourceName As System.Windows.Forms.ComboBox
    Friend WithEvents cmbPaperSize As System.Windows.Forms.ComboBox
    Friend WithEvents grpAllowOrientation As System.Windows.Forms.GroupBox
    Friend WithEvents rbtnWidth As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnVertical As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents txtBottm As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtRight As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtTop As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtLeft As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
