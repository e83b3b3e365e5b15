' Shows a dialog reporting that installation has finished, with wording picked by a mode the
' caller sets before showing the form. Load reads that mode once to fill the message. Shown and a
' timer keep the window on top, and the close button returns OK.
Imports System.Windows.Forms.Form
Imports System.Windows.Forms
Imports System.Drawing.Color
Imports System.Drawing
Imports System


Public Class frmSC_COPY9003_ようこそ
    Private m_Local As STRUCT_LOCAL

    '■モードを設定［EN_MODE型］
    Public WriteOnly Property MODE() As EN_MODE
        Set(value As EN_MODE)
            ' Set this before the form loads, since Load reads it only once; if it is never set,
            ' the default 0 selects the old-version launch text.
            m_Local.intMODE = value
        End Set
    End Property


#Region "列挙体"
    Public Enum EN_MODE
        e旧版からの起動 = 0
        e新規または更新 = 1
    End Enum
#End Region

#Region "構造体"

    '■構造体の設定
    Private Structure STRUCT_LOCAL
        Dim intMODE As EN_MODE                '動作モード
    End Structure

#End Region

#Region "OK,Cacncel 閉じるボタンのイベント"
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_閉じる.Click
        '----------------------------------------------
        ' ＯＫボタンをクリックした時
        '----------------------------------------------
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        '----------------------------------------------
        ' Cancelボタンをクリックした時
        '----------------------------------------------
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

#End Region

    Private Sub frmSC_COPY9003_ようこそ_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' There is no Case Else, so a value other than 0 or 1 leaves the message text unchanged.
        Select Case m_Local.intMODE
            Case EN_MODE.e旧版からの起動
                txt_MSG1.Text = "新しい給与君のインストールが完了しました"
            Case EN_MODE.e新規または更新
                txt_MSG1.Text = "給与君のインストール(更新)が完了しました"
        End Select

    End Sub

    Private Sub frmSC_COPY9003_ようこそ_Shown(sender As Object, e As System.EventArgs) Handles MyBase.Shown
        TopMost = True
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick

        '-----------------------------------------------
        TopMost = False
        ' Clearing TopMost, running pending messages and then setting it again re-asserts the
        ' topmost state on each tick.
        Application.DoEvents()
        TopMost = True
        '-----------------------------------------------

    End Sub
End Class
