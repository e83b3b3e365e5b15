Partial Class frmSLY9000_会社情報入力
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    Friend WithEvents lbl_Message As System.Windows.Forms.Label
    Friend WithEvents btn_登録 As System.Windows.Forms.Button
    Friend WithEvents btn_閉じる As System.Windows.Forms.Button
    Friend WithEvents con As GrapeCity.Win.Containers.GcContainer
    Friend WithEvents pnl_WAIT As System.Windows.Forms.Panel
    Friend WithEvents GcProgressBar1 As GrapeCity.Win.Bars.GcProgressBar
    Friend WithEvents lbl_Msg As System.Windows.Forms.Label
    Friend WithEvents GcContainer3 As GrapeCity.Win.Containers.GcContainer
    Friend WithEvents cmb_支払者 As GrapeCity.Win.Input.Interop.ClassicComboBox
    Friend WithEvents txt_法人番号 As System.Windows.Forms.TextBox
    Friend WithEvents opt_支払者_法人 As System.Windows.Forms.RadioButton
    Friend WithEvents opt_支払者_個人 As System.Windows.Forms.RadioButton
    Friend WithEvents GcContainer2 As GrapeCity.Win.Containers.GcContainer
    Friend WithEvents opt_PASS管理しない As System.Windows.Forms.RadioButton
    Friend WithEvents txt_PassWord As System.Windows.Forms.TextBox
    Friend WithEvents btn_設定 As System.Windows.Forms.Button
    Friend WithEvents opt_PASS管理する As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GcContainer1 As GrapeCity.Win.Containers.GcContainer
    Friend WithEvents btn_保存場所3 As System.Windows.Forms.Button
    Friend WithEvents btn_保存場所2 As System.Windows.Forms.Button
    Friend WithEvents btn_保存場所1 As System.Windows.Forms.Button
    Friend WithEvents Chk_保存場所3 As System.Windows.Forms.CheckBox
    Friend WithEvents lbl_保存場所3 As System.Windows.Forms.Label
    Friend WithEvents lbl_保存場所2 As System.Windows.Forms.Label
    Friend WithEvents Chk_保存場所2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lbl_保存場所1 As System.Windows.Forms.Label
    Friend WithEvents Chk_自動BKUP As System.Windows.Forms.CheckBox
    Friend WithEvents cmb_保険料徴収方法 As GrapeCity.Win.Input.Interop.ClassicComboBox
    Friend WithEvents cmb_保険率都道府県 As GrapeCity.Win.Input.Interop.ClassicComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmb_支払日 As GrapeCity.Win.Input.Interop.ClassicComboBox
    Friend WithEvents cmb_支払月 As GrapeCity.Win.Input.Interop.ClassicComboBox
    Friend WithEvents cmb_締日 As GrapeCity.Win.Input.Interop.ClassicComboBox
    Friend WithEvents txt_住所 As System.Windows.Forms.TextBox
    Friend WithEvents cmb_年末調整 As GrapeCity.Win.Input.Interop.ClassicComboBox
    Friend WithEvents cmb_労働保険 As GrapeCity.Win.Input.Interop.ClassicComboBox
    Friend WithEvents txt_郵便番号 As GrapeCity.Win.Input.Interop.CharMask
    Friend WithEvents txt_会社名 As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_会社名カナ As GrapeCity.Win.Input.Interop.Edit
    Friend WithEvents txt_住所カナ As System.Windows.Forms.TextBox
    Friend WithEvents txt_代表者名 As System.Windows.Forms.TextBox
    Friend WithEvents txt_連絡者名 As System.Windows.Forms.TextBox
    Friend WithEvents txt_TEL As System.Windows.Forms.TextBox
    Friend WithEvents Ime1 As GrapeCity.Win.Input.Interop.Ime
    Friend WithEvents BalloonTip1 As GrapeCity.Win.Components.GcBalloonTip
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

    Public Sub New()
        InitializeComponent()
    End Sub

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
End Class
