Partial Class frmSLY0100_給与入力
    Inherits System.Windows.Forms.Form

    Friend WithEvents lbl_Message As System.Windows.Forms.Label
    Friend WithEvents btn_印刷 As System.Windows.Forms.Button
    Friend WithEvents btn_登録 As System.Windows.Forms.Button
    Friend WithEvents btn_閉じる As System.Windows.Forms.Button
    Friend WithEvents con As GrapeCity.Win.Containers.GcContainer
    Friend WithEvents Ime1 As GrapeCity.Win.Input.Interop.Ime
    Friend WithEvents btn_入力種別 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txt_社員番号 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_支給1 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_支給10 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_支給9 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_支給8 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_支給7 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_支給6 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_支給5 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_支給4 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_支給3 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_支給2 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_支給18 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_支給20 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_支給19 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_支給17 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_支給16 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_支給15 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_支給14 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_支給13 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_支給12 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_支給11 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_控除20 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_控除19 As GrapeCity.Win.Input.Interop.Number
End Class
