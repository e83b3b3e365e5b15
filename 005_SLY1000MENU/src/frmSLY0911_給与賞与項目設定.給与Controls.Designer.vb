Partial Class frmSLY0911_給与賞与項目設定
    Inherits System.Windows.Forms.Form

    Friend WithEvents btn_閉じる As System.Windows.Forms.Button
    Friend WithEvents btn_登録 As System.Windows.Forms.Button
    Friend WithEvents con_給与 As GrapeCity.Win.Containers.GcContainer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents con_賞与 As GrapeCity.Win.Containers.GcContainer
    Friend WithEvents txt_給与支給14 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_給与支給15 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_給与支給16 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_給与支給5 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_給与支給6 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_給与支給7 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_給与支給8 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_給与支給9 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_給与支給10 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_給与支給11 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_給与支給12 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_給与支給13 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_給与控除1 As System.Windows.Forms.Label
    Friend WithEvents txt_給与控除10 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_給与控除14 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_給与控除15 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_給与控除16 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_給与控除17 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_給与控除18 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_給与控除9 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_給与控除11 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_給与控除12 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_給与控除13 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_給与控除4 As System.Windows.Forms.Label
    Friend WithEvents txt_給与控除3 As System.Windows.Forms.Label
    Friend WithEvents txt_給与控除5 As System.Windows.Forms.Label
    Friend WithEvents txt_給与控除2 As System.Windows.Forms.Label
    Friend WithEvents txt_給与控除8 As System.Windows.Forms.Label
    Friend WithEvents txt_給与控除7 As System.Windows.Forms.Label
    Friend WithEvents txt_給与控除6 As System.Windows.Forms.Label
    Friend WithEvents txt_給与控除20 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_給与控除19 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_賞与支給20 As GrapeCity.Win.Input.Interop.Edit
End Class
