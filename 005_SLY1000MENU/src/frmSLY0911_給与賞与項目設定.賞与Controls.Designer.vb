Partial Class frmSLY0911_給与賞与項目設定
    Inherits System.Windows.Forms.Form

    Friend WithEvents txt_賞与支給14 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_賞与支給15 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_賞与支給16 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_賞与支給17 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_賞与支給18 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_賞与支給19 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_賞与支給5 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_賞与支給6 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_賞与支給7 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_賞与支給8 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_賞与支給9 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_賞与支給10 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_賞与支給11 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_賞与支給12 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_賞与支給13 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_賞与支給4 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_賞与支給3 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_賞与支給2 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_賞与控除20 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_賞与控除19 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_賞与控除8 As System.Windows.Forms.Label
    Friend WithEvents txt_賞与控除7 As System.Windows.Forms.Label
    Friend WithEvents txt_賞与控除6 As System.Windows.Forms.Label
    Friend WithEvents txt_賞与控除4 As System.Windows.Forms.Label
    Friend WithEvents txt_賞与控除3 As System.Windows.Forms.Label
    Friend WithEvents txt_賞与控除5 As System.Windows.Forms.Label
    Friend WithEvents txt_賞与控除2 As System.Windows.Forms.Label
    Friend WithEvents txt_賞与控除1 As System.Windows.Forms.Label
    Friend WithEvents txt_賞与控除10 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_賞与控除14 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_賞与控除15 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_賞与控除16 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_賞与控除17 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_賞与控除18 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_賞与控除9 As GrapeCity.Win.Input.Interop.Edit
End Class
