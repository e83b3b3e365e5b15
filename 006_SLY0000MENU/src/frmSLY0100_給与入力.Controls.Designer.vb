Partial Class frmSLY0100_給与入力
    Inherits System.Windows.Forms.Form

    Friend WithEvents txt_合計3 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_合計2 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_合計1 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_有休残 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_欠勤 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_有休 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_特休 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_休出 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_出勤 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents dte_遅早分 As GrapeCity.Win.Input.Interop.Date
    Friend WithEvents dte_休日出勤分 As GrapeCity.Win.Input.Interop.Date
    Friend WithEvents dte_時間外分 As GrapeCity.Win.Input.Interop.Date
    Friend WithEvents dte_出勤分 As GrapeCity.Win.Input.Interop.Date
    Friend WithEvents btn_控除計算 As System.Windows.Forms.Button
    Friend WithEvents btn_Copy As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lbl_所属 As System.Windows.Forms.Label
    Friend WithEvents lbl_氏名 As System.Windows.Forms.Label
    Friend WithEvents btn_取消 As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents dte_深夜出勤分 As GrapeCity.Win.Input.Interop.Date
    Friend WithEvents btn_従業員 As System.Windows.Forms.Button
    Friend WithEvents lbl_従業員入力Msg As System.Windows.Forms.Label
    Friend WithEvents lbl_雇用保険免除 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txt_年末調整還付金 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_年末調整徴収金 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents dgv_従業員 As System.Windows.Forms.DataGridView
    Friend WithEvents btn_削除 As System.Windows.Forms.Button
    Friend WithEvents num_出勤時 As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents GcShortcut1 As GrapeCity.Win.Editors.GcShortcut
    Friend WithEvents txt_深夜出勤時 As GrapeCity.Win.Editors.GcNumber
End Class
