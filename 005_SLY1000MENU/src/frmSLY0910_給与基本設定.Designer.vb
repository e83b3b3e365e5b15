<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSLY0910_給与基本設定
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSLY0910_給与基本設定))
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.Container1 = New GrapeCity.Win.Containers.GcContainer
        Me.btn_支払日 = New System.Windows.Forms.Button
        Me.Chk_賞与04 = New System.Windows.Forms.CheckBox
        Me.Chk_賞与03 = New System.Windows.Forms.CheckBox
        Me.Chk_賞与02 = New System.Windows.Forms.CheckBox
        Me.Chk_賞与01 = New System.Windows.Forms.CheckBox
        Me.Chk_給与12 = New System.Windows.Forms.CheckBox
        Me.Chk_給与11 = New System.Windows.Forms.CheckBox
        Me.Chk_給与10 = New System.Windows.Forms.CheckBox
        Me.Chk_給与02 = New System.Windows.Forms.CheckBox
        Me.Chk_給与03 = New System.Windows.Forms.CheckBox
        Me.Chk_給与04 = New System.Windows.Forms.CheckBox
        Me.Chk_給与05 = New System.Windows.Forms.CheckBox
        Me.Chk_給与06 = New System.Windows.Forms.CheckBox
        Me.Chk_給与07 = New System.Windows.Forms.CheckBox
        Me.Chk_給与08 = New System.Windows.Forms.CheckBox
        Me.Chk_給与09 = New System.Windows.Forms.CheckBox
        Me.Chk_給与01 = New System.Windows.Forms.CheckBox
        Me.Container1.SuspendLayout()
        Me.SuspendLayout()
        '
        'OK_Button
        '
        Me.OK_Button.Location = New System.Drawing.Point(353, 210)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(110, 39)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "保存して閉じる"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(62, 219)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 30)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "キャンセル"
        Me.Cancel_Button.Visible = False
        '
        'Container1
        '
        Me.Container1.BackColor = System.Drawing.Color.Transparent
        Me.Container1.Controls.Add(Me.btn_支払日)
        Me.Container1.Controls.Add(Me.OK_Button)
        Me.Container1.Controls.Add(Me.Cancel_Button)
        Me.Container1.Controls.Add(Me.Chk_賞与04)
        Me.Container1.Controls.Add(Me.Chk_賞与03)
        Me.Container1.Controls.Add(Me.Chk_賞与02)
        Me.Container1.Controls.Add(Me.Chk_賞与01)
        Me.Container1.Controls.Add(Me.Chk_給与12)
        Me.Container1.Controls.Add(Me.Chk_給与11)
        Me.Container1.Controls.Add(Me.Chk_給与10)
        Me.Container1.Controls.Add(Me.Chk_給与02)
        Me.Container1.Controls.Add(Me.Chk_給与03)
        Me.Container1.Controls.Add(Me.Chk_給与04)
        Me.Container1.Controls.Add(Me.Chk_給与05)
        Me.Container1.Controls.Add(Me.Chk_給与06)
        Me.Container1.Controls.Add(Me.Chk_給与07)
        Me.Container1.Controls.Add(Me.Chk_給与08)
        Me.Container1.Controls.Add(Me.Chk_給与09)
        Me.Container1.Controls.Add(Me.Chk_給与01)
        Me.Container1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Container1.Location = New System.Drawing.Point(0, 0)
        Me.Container1.Name = "Container1"
        Me.Container1.Size = New System.Drawing.Size(484, 261)
        Me.Container1.TabIndex = 1
        '
        'btn_支払日
        '
        Me.btn_支払日.Location = New System.Drawing.Point(185, 210)
        Me.btn_支払日.Name = "btn_支払日"
        Me.btn_支払日.Size = New System.Drawing.Size(163, 39)
        Me.btn_支払日.TabIndex = 16
        Me.btn_支払日.Text = "給与・賞与の支払日をクリア"
        Me.btn_支払日.Visible = False
        '
        'Chk_賞与04
        '
        Me.Chk_賞与04.AutoSize = True
        Me.Chk_賞与04.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk_賞与04.Location = New System.Drawing.Point(238, 169)
        Me.Chk_賞与04.Name = "Chk_賞与04"
        Me.Chk_賞与04.Size = New System.Drawing.Size(110, 19)
        Me.Chk_賞与04.TabIndex = 15
        Me.Chk_賞与04.Text = "賞与（4回目）"
        Me.Chk_賞与04.UseVisualStyleBackColor = True
        Me.Chk_賞与04.Visible = False
        '
        'Chk_賞与03
        '
        Me.Chk_賞与03.AutoSize = True
        Me.Chk_賞与03.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk_賞与03.Location = New System.Drawing.Point(238, 147)
        Me.Chk_賞与03.Name = "Chk_賞与03"
        Me.Chk_賞与03.Size = New System.Drawing.Size(110, 19)
        Me.Chk_賞与03.TabIndex = 14
        Me.Chk_賞与03.Text = "賞与（3回目）"
        Me.Chk_賞与03.UseVisualStyleBackColor = True
        '
        'Chk_賞与02
        '
        Me.Chk_賞与02.AutoSize = True
        Me.Chk_賞与02.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk_賞与02.Location = New System.Drawing.Point(238, 125)
        Me.Chk_賞与02.Name = "Chk_賞与02"
        Me.Chk_賞与02.Size = New System.Drawing.Size(110, 19)
        Me.Chk_賞与02.TabIndex = 13
        Me.Chk_賞与02.Text = "賞与（2回目）"
        Me.Chk_賞与02.UseVisualStyleBackColor = True
        '
        'Chk_賞与01
        '
        Me.Chk_賞与01.AutoSize = True
        Me.Chk_賞与01.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk_賞与01.Location = New System.Drawing.Point(238, 103)
        Me.Chk_賞与01.Name = "Chk_賞与01"
        Me.Chk_賞与01.Size = New System.Drawing.Size(110, 19)
        Me.Chk_賞与01.TabIndex = 12
        Me.Chk_賞与01.Text = "賞与（1回目）"
        Me.Chk_賞与01.UseVisualStyleBackColor = True
        '
        'Chk_給与12
        '
        Me.Chk_給与12.AutoSize = True
        Me.Chk_給与12.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk_給与12.Location = New System.Drawing.Point(238, 81)
        Me.Chk_給与12.Name = "Chk_給与12"
        Me.Chk_給与12.Size = New System.Drawing.Size(87, 19)
        Me.Chk_給与12.TabIndex = 11
        Me.Chk_給与12.Text = "12月給与"
        Me.Chk_給与12.UseVisualStyleBackColor = True
        '
        'Chk_給与11
        '
        Me.Chk_給与11.AutoSize = True
        Me.Chk_給与11.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk_給与11.Location = New System.Drawing.Point(238, 59)
        Me.Chk_給与11.Name = "Chk_給与11"
        Me.Chk_給与11.Size = New System.Drawing.Size(87, 19)
        Me.Chk_給与11.TabIndex = 10
        Me.Chk_給与11.Text = "11月給与"
        Me.Chk_給与11.UseVisualStyleBackColor = True
        '
        'Chk_給与10
        '
        Me.Chk_給与10.AutoSize = True
        Me.Chk_給与10.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk_給与10.Location = New System.Drawing.Point(238, 37)
        Me.Chk_給与10.Name = "Chk_給与10"
        Me.Chk_給与10.Size = New System.Drawing.Size(87, 19)
        Me.Chk_給与10.TabIndex = 9
        Me.Chk_給与10.Text = "10月給与"
        Me.Chk_給与10.UseVisualStyleBackColor = True
        '
        'Chk_給与02
        '
        Me.Chk_給与02.AutoSize = True
        Me.Chk_給与02.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk_給与02.Location = New System.Drawing.Point(78, 37)
        Me.Chk_給与02.Name = "Chk_給与02"
        Me.Chk_給与02.Size = New System.Drawing.Size(79, 19)
        Me.Chk_給与02.TabIndex = 8
        Me.Chk_給与02.Text = "2月給与"
        Me.Chk_給与02.UseVisualStyleBackColor = True
        '
        'Chk_給与03
        '
        Me.Chk_給与03.AutoSize = True
        Me.Chk_給与03.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk_給与03.Location = New System.Drawing.Point(78, 59)
        Me.Chk_給与03.Name = "Chk_給与03"
        Me.Chk_給与03.Size = New System.Drawing.Size(79, 19)
        Me.Chk_給与03.TabIndex = 7
        Me.Chk_給与03.Text = "3月給与"
        Me.Chk_給与03.UseVisualStyleBackColor = True
        '
        'Chk_給与04
        '
        Me.Chk_給与04.AutoSize = True
        Me.Chk_給与04.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk_給与04.Location = New System.Drawing.Point(78, 81)
        Me.Chk_給与04.Name = "Chk_給与04"
        Me.Chk_給与04.Size = New System.Drawing.Size(79, 19)
        Me.Chk_給与04.TabIndex = 6
        Me.Chk_給与04.Text = "4月給与"
        Me.Chk_給与04.UseVisualStyleBackColor = True
        '
        'Chk_給与05
        '
        Me.Chk_給与05.AutoSize = True
        Me.Chk_給与05.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk_給与05.Location = New System.Drawing.Point(78, 103)
        Me.Chk_給与05.Name = "Chk_給与05"
        Me.Chk_給与05.Size = New System.Drawing.Size(79, 19)
        Me.Chk_給与05.TabIndex = 5
        Me.Chk_給与05.Text = "5月給与"
        Me.Chk_給与05.UseVisualStyleBackColor = True
        '
        'Chk_給与06
        '
        Me.Chk_給与06.AutoSize = True
        Me.Chk_給与06.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk_給与06.Location = New System.Drawing.Point(78, 125)
        Me.Chk_給与06.Name = "Chk_給与06"
        Me.Chk_給与06.Size = New System.Drawing.Size(79, 19)
        Me.Chk_給与06.TabIndex = 4
        Me.Chk_給与06.Text = "6月給与"
        Me.Chk_給与06.UseVisualStyleBackColor = True
        '
        'Chk_給与07
        '
        Me.Chk_給与07.AutoSize = True
        Me.Chk_給与07.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk_給与07.Location = New System.Drawing.Point(78, 147)
        Me.Chk_給与07.Name = "Chk_給与07"
        Me.Chk_給与07.Size = New System.Drawing.Size(79, 19)
        Me.Chk_給与07.TabIndex = 3
        Me.Chk_給与07.Text = "7月給与"
        Me.Chk_給与07.UseVisualStyleBackColor = True
        '
        'Chk_給与08
        '
        Me.Chk_給与08.AutoSize = True
        Me.Chk_給与08.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk_給与08.Location = New System.Drawing.Point(78, 169)
        Me.Chk_給与08.Name = "Chk_給与08"
        Me.Chk_給与08.Size = New System.Drawing.Size(79, 19)
        Me.Chk_給与08.TabIndex = 2
        Me.Chk_給与08.Text = "8月給与"
        Me.Chk_給与08.UseVisualStyleBackColor = True
        '
        'Chk_給与09
        '
        Me.Chk_給与09.AutoSize = True
        Me.Chk_給与09.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk_給与09.Location = New System.Drawing.Point(238, 15)
        Me.Chk_給与09.Name = "Chk_給与09"
        Me.Chk_給与09.Size = New System.Drawing.Size(79, 19)
        Me.Chk_給与09.TabIndex = 1
        Me.Chk_給与09.Text = "9月給与"
        Me.Chk_給与09.UseVisualStyleBackColor = True
        '
        'Chk_給与01
        '
        Me.Chk_給与01.AutoSize = True
        Me.Chk_給与01.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk_給与01.Location = New System.Drawing.Point(78, 15)
        Me.Chk_給与01.Name = "Chk_給与01"
        Me.Chk_給与01.Size = New System.Drawing.Size(79, 19)
        Me.Chk_給与01.TabIndex = 0
        Me.Chk_給与01.Text = "1月給与"
        Me.Chk_給与01.UseVisualStyleBackColor = True
        '
        'frmSLY0910_給与基本設定
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(484, 261)
        Me.ControlBox = False
        Me.Controls.Add(Me.Container1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSLY0910_給与基本設定"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "給与基本設定"
        Me.TopMost = True
        Me.Container1.ResumeLayout(False)
        Me.Container1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents Container1 As GrapeCity.Win.Containers.GcContainer
    Friend WithEvents Chk_給与01 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_給与02 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_給与03 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_給与04 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_給与05 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_給与06 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_給与07 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_給与08 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_給与09 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_給与10 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_賞与04 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_賞与03 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_賞与02 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_賞与01 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_給与12 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_給与11 As System.Windows.Forms.CheckBox
    Friend WithEvents btn_支払日 As System.Windows.Forms.Button

End Class
