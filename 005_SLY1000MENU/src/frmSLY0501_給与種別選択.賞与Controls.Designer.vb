Imports CASTCommon
Imports CASTCommon.Printing
Imports ShareSettings

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmSLY0501_給与種別選択
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents dte_支払日14 As GrapeCity.Win.Input.Interop.Date
    Friend WithEvents opt_種別14 As System.Windows.Forms.RadioButton
    Friend WithEvents opt_種別15 As System.Windows.Forms.RadioButton
    Friend WithEvents opt_種別16 As System.Windows.Forms.RadioButton
    Friend WithEvents opt_種別13 As System.Windows.Forms.RadioButton
    Friend WithEvents dte_支払日13 As GrapeCity.Win.Input.Interop.Date
    Friend WithEvents dte_支払日15 As GrapeCity.Win.Input.Interop.Date
    Friend WithEvents dte_支払日16 As GrapeCity.Win.Input.Interop.Date
    Friend WithEvents txt_タイトル13 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_タイトル14 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_タイトル16 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_タイトル15 As GrapeCity.Win.Input.Interop.Edit

End Class
