<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmSLY0700_DATA出力
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSLY0700_DATA出力))
        Me.btn_閉じる = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Container1 = New GrapeCity.Win.Containers.GcContainer()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.cmb_部署 = New GrapeCity.Win.Input.Interop.ClassicComboBox()
        Me.opt_対象03 = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmb_終了従業員 = New GrapeCity.Win.Input.Interop.ClassicComboBox()
        Me.cmb_開始従業員 = New GrapeCity.Win.Input.Interop.ClassicComboBox()
        Me.opt_対象02 = New System.Windows.Forms.RadioButton()
        Me.opt_対象01 = New System.Windows.Forms.RadioButton()
        Me.btn_年末調整年 = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.btn_フォルダ設定 = New System.Windows.Forms.Button()
        Me.lbl_出力フォルダ = New System.Windows.Forms.Label()
        Me.lbl_Message = New System.Windows.Forms.Label()
        Me.btn_出力 = New System.Windows.Forms.Button()
        Me.btn_閉じる2 = New System.Windows.Forms.Button()
        Me.Panel2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Container1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.cmb_部署, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_終了従業員, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_開始従業員, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'btn_閉じる
        '
        Me.btn_閉じる.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn_閉じる.Image = CType(resources.GetObject("btn_閉じる.Image"), System.Drawing.Image)
        Me.btn_閉じる.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_閉じる.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btn_閉じる.Location = New System.Drawing.Point(580, 226)
        Me.btn_閉じる.Name = "btn_閉じる"
        Me.btn_閉じる.Size = New System.Drawing.Size(150, 40)
        Me.btn_閉じる.TabIndex = 4
        Me.btn_閉じる.UseVisualStyleBackColor = True
        Me.btn_閉じる.Visible = False
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.GroupBox1)
        Me.Panel2.Controls.Add(Me.lbl_Message)
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(580, 378)
        Me.Panel2.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.Container1)
        Me.GroupBox1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(11, 45)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(563, 324)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "出力条件を設定してください"
        '
        'Container1
        '
        Me.Container1.Controls.Add(Me.Label2)
        Me.Container1.Controls.Add(Me.GroupBox2)
        Me.Container1.Controls.Add(Me.btn_年末調整年)
        Me.Container1.Controls.Add(Me.Panel3)
        Me.Container1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Container1.Location = New System.Drawing.Point(3, 19)
        Me.Container1.Name = "Container1"
        Me.Container1.Size = New System.Drawing.Size(557, 302)
        Me.Container1.TabIndex = 36
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(28, 252)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(385, 16)
        Me.Label2.TabIndex = 242
        Me.Label2.Text = "注意：令和3年1月1日以降の様式に対応しております。"
        '
        'GroupBox2
        '
        Me.Container1.SetCaptionFormat(Me.GroupBox2, New GrapeCity.Win.Containers.CaptionFormat(100, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Top, GrapeCity.Win.Common.TextWrapMode.Ellipsis))
        Me.Container1.SetCaptionText(Me.GroupBox2, "出力対象")
        Me.GroupBox2.Controls.Add(Me.cmb_部署)
        Me.GroupBox2.Controls.Add(Me.opt_対象03)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.cmb_終了従業員)
        Me.GroupBox2.Controls.Add(Me.cmb_開始従業員)
        Me.GroupBox2.Controls.Add(Me.opt_対象02)
        Me.GroupBox2.Controls.Add(Me.opt_対象01)
        Me.GroupBox2.Location = New System.Drawing.Point(124, 58)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(424, 150)
        Me.GroupBox2.TabIndex = 241
        Me.GroupBox2.TabStop = False
        '
        'cmb_部署
        '
        Me.cmb_部署.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_部署.Location = New System.Drawing.Point(59, 120)
        Me.cmb_部署.Name = "cmb_部署"
        Me.cmb_部署.Size = New System.Drawing.Size(156, 24)
        Me.cmb_部署.TabIndex = 8
        Me.cmb_部署.Value = ""
        '
        'opt_対象03
        '
        Me.opt_対象03.AutoSize = True
        Me.opt_対象03.Location = New System.Drawing.Point(6, 94)
        Me.opt_対象03.Name = "opt_対象03"
        Me.opt_対象03.Size = New System.Drawing.Size(168, 20)
        Me.opt_対象03.TabIndex = 7
        Me.opt_対象03.Text = "指定した部署を印刷"
        Me.opt_対象03.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(226, 71)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(25, 16)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "～"
        '
        'cmb_終了従業員
        '
        Me.cmb_終了従業員.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_終了従業員.Location = New System.Drawing.Point(257, 64)
        Me.cmb_終了従業員.Name = "cmb_終了従業員"
        Me.cmb_終了従業員.Size = New System.Drawing.Size(156, 24)
        Me.cmb_終了従業員.TabIndex = 3
        Me.cmb_終了従業員.Value = ""
        '
        'cmb_開始従業員
        '
        Me.cmb_開始従業員.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_開始従業員.Location = New System.Drawing.Point(59, 64)
        Me.cmb_開始従業員.Name = "cmb_開始従業員"
        Me.cmb_開始従業員.Size = New System.Drawing.Size(156, 24)
        Me.cmb_開始従業員.TabIndex = 2
        Me.cmb_開始従業員.Value = ""
        '
        'opt_対象02
        '
        Me.opt_対象02.AutoSize = True
        Me.opt_対象02.Location = New System.Drawing.Point(6, 40)
        Me.opt_対象02.Name = "opt_対象02"
        Me.opt_対象02.Size = New System.Drawing.Size(142, 20)
        Me.opt_対象02.TabIndex = 1
        Me.opt_対象02.Text = "指定範囲で印刷"
        Me.opt_対象02.UseVisualStyleBackColor = True
        '
        'opt_対象01
        '
        Me.opt_対象01.AutoSize = True
        Me.opt_対象01.Checked = True
        Me.opt_対象01.Location = New System.Drawing.Point(6, 15)
        Me.opt_対象01.Name = "opt_対象01"
        Me.opt_対象01.Size = New System.Drawing.Size(209, 20)
        Me.opt_対象01.TabIndex = 0
        Me.opt_対象01.TabStop = True
        Me.opt_対象01.Text = "全社員印刷（入力分のみ）"
        Me.opt_対象01.UseVisualStyleBackColor = True
        '
        'btn_年末調整年
        '
        Me.Container1.SetCaptionFormat(Me.btn_年末調整年, New GrapeCity.Win.Containers.CaptionFormat(100, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Top, GrapeCity.Win.Common.TextWrapMode.Ellipsis))
        Me.Container1.SetCaptionText(Me.btn_年末調整年, "対象年")
        Me.btn_年末調整年.Font = New System.Drawing.Font("HGP創英ﾌﾟﾚｾﾞﾝｽEB", 15.75!)
        Me.btn_年末調整年.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_年末調整年.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btn_年末調整年.Location = New System.Drawing.Point(124, 12)
        Me.btn_年末調整年.Name = "btn_年末調整年"
        Me.btn_年末調整年.Size = New System.Drawing.Size(190, 40)
        Me.btn_年末調整年.TabIndex = 240
        Me.btn_年末調整年.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Container1.SetCaptionFormat(Me.Panel3, New GrapeCity.Win.Containers.CaptionFormat(100, 0, System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.White, System.Drawing.Color.Empty, New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), GrapeCity.Win.Common.TextHAlign.Left, GrapeCity.Win.Common.TextVAlign.Middle, GrapeCity.Win.Common.TextEffect.None, GrapeCity.Win.Containers.CaptionOrientation.Top, GrapeCity.Win.Common.TextWrapMode.NoWrap))
        Me.Container1.SetCaptionText(Me.Panel3, "出力フォルダ")
        Me.Panel3.Controls.Add(Me.btn_フォルダ設定)
        Me.Panel3.Controls.Add(Me.lbl_出力フォルダ)
        Me.Panel3.Location = New System.Drawing.Point(124, 210)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(424, 34)
        Me.Panel3.TabIndex = 2
        '
        'btn_フォルダ設定
        '
        Me.btn_フォルダ設定.Location = New System.Drawing.Point(358, 3)
        Me.btn_フォルダ設定.Name = "btn_フォルダ設定"
        Me.btn_フォルダ設定.Size = New System.Drawing.Size(61, 28)
        Me.btn_フォルダ設定.TabIndex = 98
        Me.btn_フォルダ設定.Text = "指定する"
        Me.btn_フォルダ設定.UseVisualStyleBackColor = True
        '
        'lbl_出力フォルダ
        '
        Me.lbl_出力フォルダ.BackColor = System.Drawing.Color.White
        Me.lbl_出力フォルダ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_出力フォルダ.Location = New System.Drawing.Point(3, 3)
        Me.lbl_出力フォルダ.Name = "lbl_出力フォルダ"
        Me.lbl_出力フォルダ.Size = New System.Drawing.Size(349, 28)
        Me.lbl_出力フォルダ.TabIndex = 97
        Me.lbl_出力フォルダ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_Message
        '
        Me.lbl_Message.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_Message.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.lbl_Message.ForeColor = System.Drawing.Color.Green
        Me.lbl_Message.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lbl_Message.Location = New System.Drawing.Point(11, 6)
        Me.lbl_Message.Name = "lbl_Message"
        Me.lbl_Message.Size = New System.Drawing.Size(563, 32)
        Me.lbl_Message.TabIndex = 35
        Me.lbl_Message.Text = "メッセージを表示"
        Me.lbl_Message.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btn_出力
        '
        Me.btn_出力.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_出力.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!)
        Me.btn_出力.Image = CType(resources.GetObject("btn_出力.Image"), System.Drawing.Image)
        Me.btn_出力.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_出力.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btn_出力.Location = New System.Drawing.Point(580, 268)
        Me.btn_出力.Name = "btn_出力"
        Me.btn_出力.Size = New System.Drawing.Size(150, 40)
        Me.btn_出力.TabIndex = 5
        Me.btn_出力.UseVisualStyleBackColor = True
        '
        'btn_閉じる2
        '
        Me.btn_閉じる2.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn_閉じる2.Image = CType(resources.GetObject("btn_閉じる2.Image"), System.Drawing.Image)
        Me.btn_閉じる2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_閉じる2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btn_閉じる2.Location = New System.Drawing.Point(580, 338)
        Me.btn_閉じる2.Name = "btn_閉じる2"
        Me.btn_閉じる2.Size = New System.Drawing.Size(150, 40)
        Me.btn_閉じる2.TabIndex = 38
        Me.btn_閉じる2.UseVisualStyleBackColor = True
        '
        'frmSLY0700_DATA出力
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(731, 381)
        Me.Controls.Add(Me.btn_閉じる2)
        Me.Controls.Add(Me.btn_出力)
        Me.Controls.Add(Me.btn_閉じる)
        Me.Controls.Add(Me.Panel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.Name = "frmSLY0700_DATA出力"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CSV 出力"
        Me.Panel2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.Container1.ResumeLayout(False)
        Me.Container1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.cmb_部署, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_終了従業員, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_開始従業員, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btn_閉じる As Button
    Friend WithEvents Panel2 As Panel
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents lbl_Message As Label
    Friend WithEvents Container1 As GrapeCity.Win.Containers.GcContainer
    Friend WithEvents btn_年末調整年 As Button
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents opt_対象01 As RadioButton
    Friend WithEvents opt_対象02 As RadioButton
    Friend WithEvents cmb_開始従業員 As GrapeCity.Win.Input.Interop.ClassicComboBox
    Friend WithEvents Label1 As Label
    Friend WithEvents cmb_終了従業員 As GrapeCity.Win.Input.Interop.ClassicComboBox
    Friend WithEvents cmb_部署 As GrapeCity.Win.Input.Interop.ClassicComboBox
    Friend WithEvents opt_対象03 As RadioButton
    Friend WithEvents btn_出力 As Button
    Friend WithEvents Panel3 As Panel
    Friend WithEvents btn_フォルダ設定 As Button
    Friend WithEvents lbl_出力フォルダ As Label
    Friend WithEvents btn_閉じる2 As Button
    Friend WithEvents Label2 As Label
End Class
