<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dlg_SelectBox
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Dlg_SelectBox))
        Me.lbl_Message = New System.Windows.Forms.Label()
        Me.con = New GrapeCity.Win.Containers.GcContainer()
        Me.btn_閉じる = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lbl_Message
        '
        Me.lbl_Message.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_Message.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.lbl_Message.ForeColor = System.Drawing.Color.Green
        Me.lbl_Message.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lbl_Message.Location = New System.Drawing.Point(12, 9)
        Me.lbl_Message.Name = "lbl_Message"
        Me.lbl_Message.Size = New System.Drawing.Size(770, 32)
        Me.lbl_Message.TabIndex = 35
        Me.lbl_Message.Text = "メッセージを表示"
        Me.lbl_Message.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'con
        '
        Me.con.Location = New System.Drawing.Point(7, 44)
        Me.con.Name = "con"
        Me.con.Size = New System.Drawing.Size(628, 529)
        Me.con.TabIndex = 36
        '
        'btn_閉じる
        '
        Me.btn_閉じる.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn_閉じる.Image = CType(resources.GetObject("btn_閉じる.Image"), System.Drawing.Image)
        Me.btn_閉じる.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_閉じる.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btn_閉じる.Location = New System.Drawing.Point(641, 533)
        Me.btn_閉じる.Name = "btn_閉じる"
        Me.btn_閉じる.Size = New System.Drawing.Size(150, 40)
        Me.btn_閉じる.TabIndex = 37
        Me.btn_閉じる.UseVisualStyleBackColor = True
        '
        'Dlg_SelectBox
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.ClientSize = New System.Drawing.Size(794, 585)
        Me.Controls.Add(Me.btn_閉じる)
        Me.Controls.Add(Me.con)
        Me.Controls.Add(Me.lbl_Message)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Dlg_SelectBox"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Dlg_SelectBox"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lbl_Message As System.Windows.Forms.Label
    Friend WithEvents con As GrapeCity.Win.Containers.GcContainer
    Friend WithEvents btn_閉じる As System.Windows.Forms.Button
End Class
