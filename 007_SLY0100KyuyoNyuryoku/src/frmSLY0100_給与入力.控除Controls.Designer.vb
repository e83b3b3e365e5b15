Partial Class frmSLY0100_給与入力
    Inherits System.Windows.Forms.Form

    Friend WithEvents txt_控除18 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_控除17 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_控除16 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_控除15 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_控除14 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_控除13 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_控除12 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_控除11 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_控除10 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_控除9 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_控除8 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_控除7 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_控除6 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_控除5 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_控除4 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_控除3 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_控除2 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_控除1 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_合計8 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_合計7 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_合計6 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_合計5 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_合計4 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_合計3 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_合計2 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_合計1 As GrapeCity.Win.Input.Interop.Number
    Friend WithEvents txt_有休残 As GrapeCity.Win.Input.Interop.Number
End Class
