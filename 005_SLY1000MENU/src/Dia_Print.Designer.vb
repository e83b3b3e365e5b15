<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dia_Print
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Dia_Print))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.btn_OK = New System.Windows.Forms.Button()
        Me.btn_Cancel = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.chk_PrintToFile = New System.Windows.Forms.CheckBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lbl_状態 = New System.Windows.Forms.Label()
        Me.lbl_種類 = New System.Windows.Forms.Label()
        Me.lbl_場所 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lbl_A = New System.Windows.Forms.Label()
        Me.btn_Property = New System.Windows.Forms.Button()
        Me.cmb_printer = New System.Windows.Forms.ComboBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lbl_ToPage = New System.Windows.Forms.Label()
        Me.lbl_FromPage = New System.Windows.Forms.Label()
        Me.txt_ToPage = New System.Windows.Forms.TextBox()
        Me.txt_FromPage = New System.Windows.Forms.TextBox()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.rdo_Page = New System.Windows.Forms.RadioButton()
        Me.rdo_All = New System.Windows.Forms.RadioButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.chk_Collate = New System.Windows.Forms.CheckBox()
        Me.picA = New System.Windows.Forms.PictureBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.nud_部数 = New System.Windows.Forms.NumericUpDown()
        Me.picB = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.picA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud_部数, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.btn_OK, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btn_Cancel, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(300, 256)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(193, 27)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'btn_OK
        '
        Me.btn_OK.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btn_OK.Location = New System.Drawing.Point(3, 3)
        Me.btn_OK.Name = "btn_OK"
        Me.btn_OK.Size = New System.Drawing.Size(90, 21)
        Me.btn_OK.TabIndex = 0
        Me.btn_OK.Text = "OK"
        '
        'btn_Cancel
        '
        Me.btn_Cancel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btn_Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_Cancel.Location = New System.Drawing.Point(99, 3)
        Me.btn_Cancel.Name = "btn_Cancel"
        Me.btn_Cancel.Size = New System.Drawing.Size(91, 21)
        Me.btn_Cancel.TabIndex = 1
        Me.btn_Cancel.Text = "キャンセル"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chk_PrintToFile)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.lbl_状態)
        Me.GroupBox1.Controls.Add(Me.lbl_種類)
        Me.GroupBox1.Controls.Add(Me.lbl_場所)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.lbl_A)
        Me.GroupBox1.Controls.Add(Me.btn_Property)
        Me.GroupBox1.Controls.Add(Me.cmb_printer)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(478, 114)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "プリンタ"
        '
        'chk_PrintToFile
        '
        Me.chk_PrintToFile.AutoSize = True
        Me.chk_PrintToFile.Enabled = False
        Me.chk_PrintToFile.Location = New System.Drawing.Point(350, 91)
        Me.chk_PrintToFile.Name = "chk_PrintToFile"
        Me.chk_PrintToFile.Size = New System.Drawing.Size(106, 16)
        Me.chk_PrintToFile.TabIndex = 11
        Me.chk_PrintToFile.Text = "ファイルへ出力(&L)"
        Me.chk_PrintToFile.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(83, 98)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(0, 12)
        Me.Label8.TabIndex = 10
        '
        'lbl_状態
        '
        Me.lbl_状態.AutoSize = True
        Me.lbl_状態.Location = New System.Drawing.Point(83, 44)
        Me.lbl_状態.Name = "lbl_状態"
        Me.lbl_状態.Size = New System.Drawing.Size(53, 12)
        Me.lbl_状態.TabIndex = 9
        Me.lbl_状態.Text = "準備完了"
        '
        'lbl_種類
        '
        Me.lbl_種類.AutoSize = True
        Me.lbl_種類.Location = New System.Drawing.Point(83, 62)
        Me.lbl_種類.Name = "lbl_種類"
        Me.lbl_種類.Size = New System.Drawing.Size(51, 12)
        Me.lbl_種類.TabIndex = 8
        Me.lbl_種類.Text = "FinePrint"
        '
        'lbl_場所
        '
        Me.lbl_場所.AutoSize = True
        Me.lbl_場所.Location = New System.Drawing.Point(83, 80)
        Me.lbl_場所.Name = "lbl_場所"
        Me.lbl_場所.Size = New System.Drawing.Size(35, 12)
        Me.lbl_場所.TabIndex = 7
        Me.lbl_場所.Text = "FPR5:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(11, 98)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(40, 12)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "コメント:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(11, 44)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(31, 12)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "状態:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(11, 62)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(31, 12)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "種類:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(11, 80)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(31, 12)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "場所:"
        '
        'lbl_A
        '
        Me.lbl_A.AutoSize = True
        Me.lbl_A.Location = New System.Drawing.Point(11, 21)
        Me.lbl_A.Name = "lbl_A"
        Me.lbl_A.Size = New System.Drawing.Size(68, 12)
        Me.lbl_A.TabIndex = 2
        Me.lbl_A.Text = "プリンタ名(&N):"
        '
        'btn_Property
        '
        Me.btn_Property.Location = New System.Drawing.Point(371, 17)
        Me.btn_Property.Name = "btn_Property"
        Me.btn_Property.Size = New System.Drawing.Size(98, 23)
        Me.btn_Property.TabIndex = 1
        Me.btn_Property.Text = "プロパティ(&P)..."
        Me.btn_Property.UseVisualStyleBackColor = True
        '
        'cmb_printer
        '
        Me.cmb_printer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_printer.FormattingEnabled = True
        Me.cmb_printer.Location = New System.Drawing.Point(85, 18)
        Me.cmb_printer.Name = "cmb_printer"
        Me.cmb_printer.Size = New System.Drawing.Size(278, 20)
        Me.cmb_printer.TabIndex = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lbl_ToPage)
        Me.GroupBox2.Controls.Add(Me.lbl_FromPage)
        Me.GroupBox2.Controls.Add(Me.txt_ToPage)
        Me.GroupBox2.Controls.Add(Me.txt_FromPage)
        Me.GroupBox2.Controls.Add(Me.RadioButton3)
        Me.GroupBox2.Controls.Add(Me.rdo_Page)
        Me.GroupBox2.Controls.Add(Me.rdo_All)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 132)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(282, 117)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "印刷範囲"
        '
        'lbl_ToPage
        '
        Me.lbl_ToPage.AutoSize = True
        Me.lbl_ToPage.Enabled = False
        Me.lbl_ToPage.Location = New System.Drawing.Point(195, 71)
        Me.lbl_ToPage.Name = "lbl_ToPage"
        Me.lbl_ToPage.Size = New System.Drawing.Size(69, 12)
        Me.lbl_ToPage.TabIndex = 5
        Me.lbl_ToPage.Text = "ページまで(&T)"
        '
        'lbl_FromPage
        '
        Me.lbl_FromPage.AutoSize = True
        Me.lbl_FromPage.Enabled = False
        Me.lbl_FromPage.Location = New System.Drawing.Point(195, 46)
        Me.lbl_FromPage.Name = "lbl_FromPage"
        Me.lbl_FromPage.Size = New System.Drawing.Size(68, 12)
        Me.lbl_FromPage.TabIndex = 3
        Me.lbl_FromPage.Text = "ページから(&F)"
        '
        'txt_ToPage
        '
        Me.txt_ToPage.Enabled = False
        Me.txt_ToPage.Location = New System.Drawing.Point(120, 66)
        Me.txt_ToPage.Name = "txt_ToPage"
        Me.txt_ToPage.Size = New System.Drawing.Size(62, 19)
        Me.txt_ToPage.TabIndex = 4
        '
        'txt_FromPage
        '
        Me.txt_FromPage.Enabled = False
        Me.txt_FromPage.Location = New System.Drawing.Point(120, 43)
        Me.txt_FromPage.Name = "txt_FromPage"
        Me.txt_FromPage.Size = New System.Drawing.Size(62, 19)
        Me.txt_FromPage.TabIndex = 3
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Enabled = False
        Me.RadioButton3.Location = New System.Drawing.Point(13, 95)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(104, 16)
        Me.RadioButton3.TabIndex = 2
        Me.RadioButton3.Text = "選択した部分(&S)"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'rdo_Page
        '
        Me.rdo_Page.AutoSize = True
        Me.rdo_Page.Enabled = False
        Me.rdo_Page.Location = New System.Drawing.Point(13, 41)
        Me.rdo_Page.Name = "rdo_Page"
        Me.rdo_Page.Size = New System.Drawing.Size(93, 16)
        Me.rdo_Page.TabIndex = 1
        Me.rdo_Page.Text = "ページ指定(&G)"
        Me.rdo_Page.UseVisualStyleBackColor = True
        '
        'rdo_All
        '
        Me.rdo_All.AutoSize = True
        Me.rdo_All.Checked = True
        Me.rdo_All.Location = New System.Drawing.Point(13, 18)
        Me.rdo_All.Name = "rdo_All"
        Me.rdo_All.Size = New System.Drawing.Size(68, 16)
        Me.rdo_All.TabIndex = 0
        Me.rdo_All.TabStop = True
        Me.rdo_All.Text = "すべて(&A)"
        Me.rdo_All.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.chk_Collate)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.nud_部数)
        Me.GroupBox3.Controls.Add(Me.picA)
        Me.GroupBox3.Controls.Add(Me.picB)
        Me.GroupBox3.Location = New System.Drawing.Point(300, 132)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(190, 117)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "印刷部数"
        '
        'chk_Collate
        '
        Me.chk_Collate.AutoSize = True
        Me.chk_Collate.Enabled = False
        Me.chk_Collate.Location = New System.Drawing.Point(17, 41)
        Me.chk_Collate.Name = "chk_Collate"
        Me.chk_Collate.Size = New System.Drawing.Size(110, 16)
        Me.chk_Collate.TabIndex = 12
        Me.chk_Collate.Text = "部単位で印刷(&O)"
        Me.chk_Collate.UseVisualStyleBackColor = True
        '
        'picA
        '
        Me.picA.Image = CType(resources.GetObject("picA.Image"), System.Drawing.Image)
        Me.picA.InitialImage = CType(resources.GetObject("picA.InitialImage"), System.Drawing.Image)
        Me.picA.Location = New System.Drawing.Point(29, 61)
        Me.picA.Name = "picA"
        Me.picA.Size = New System.Drawing.Size(117, 54)
        Me.picA.TabIndex = 7
        Me.picA.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(15, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(47, 12)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "部数(&C):"
        '
        'nud_部数
        '
        Me.nud_部数.Location = New System.Drawing.Point(106, 18)
        Me.nud_部数.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.nud_部数.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nud_部数.Name = "nud_部数"
        Me.nud_部数.Size = New System.Drawing.Size(46, 19)
        Me.nud_部数.TabIndex = 0
        Me.nud_部数.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'picB
        '
        Me.picB.Image = CType(resources.GetObject("picB.Image"), System.Drawing.Image)
        Me.picB.InitialImage = CType(resources.GetObject("picB.InitialImage"), System.Drawing.Image)
        Me.picB.Location = New System.Drawing.Point(29, 61)
        Me.picB.Name = "picB"
        Me.picB.Size = New System.Drawing.Size(117, 54)
        Me.picB.TabIndex = 8
        Me.picB.TabStop = False
        '
        'Dia_Print
        '
        Me.AcceptButton = Me.btn_OK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btn_Cancel
        Me.ClientSize = New System.Drawing.Size(505, 291)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Dia_Print"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "印刷"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.picA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud_部数, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btn_OK As System.Windows.Forms.Button
    Friend WithEvents btn_Cancel As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btn_Property As System.Windows.Forms.Button
    Friend WithEvents cmb_printer As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl_A As System.Windows.Forms.Label
    Friend WithEvents lbl_ToPage As System.Windows.Forms.Label
    Friend WithEvents lbl_FromPage As System.Windows.Forms.Label
    Friend WithEvents txt_ToPage As System.Windows.Forms.TextBox
    Friend WithEvents txt_FromPage As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents rdo_Page As System.Windows.Forms.RadioButton
    Friend WithEvents rdo_All As System.Windows.Forms.RadioButton
    Friend WithEvents nud_部数 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lbl_状態 As System.Windows.Forms.Label
    Friend WithEvents lbl_種類 As System.Windows.Forms.Label
    Friend WithEvents lbl_場所 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents chk_PrintToFile As System.Windows.Forms.CheckBox
    Friend WithEvents picA As System.Windows.Forms.PictureBox
    Friend WithEvents picB As System.Windows.Forms.PictureBox
    Friend WithEvents chk_Collate As System.Windows.Forms.CheckBox
End Class
