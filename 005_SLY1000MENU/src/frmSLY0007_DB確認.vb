''' <summary>
''' Asks the user how to set up the database: OK stores the mode of the checked radio button,
''' readable through MODE, and closes with DialogResult.OK, while Cancel closes with
''' DialogResult.Cancel and stores nothing.
''' </summary>
Public Class frmSLY0007_DB確認

#Region "定数 / 列挙体 / 構造体"

    ''' <summary>
    ''' Values run 0 to 2 in order, so an unset mode reads as e新規作成.
    ''' </summary>
    Public Enum EN_DBMODE
        e新規作成
        eバックアップから戻す
        e何もしないで終了
    End Enum

    Private Structure STRUCT_LOCAL
        Dim strConnectionString As String           'コネクションストリング
        Dim int会社CD As Integer                    '会社コード[Int]
        Dim strAppName As String                    'Application Name

        Dim intMODE As EN_DBMODE
    End Structure

#End Region

#Region "プロパティー"
    ''' <summary>
    ''' After Cancel, MODE still holds the structure's default, e新規作成, so callers must check
    ''' DialogResult before acting on it.
    ''' </summary>
    Public ReadOnly Property MODE() As EN_DBMODE
        Get
            Return m_Local.intMODE
        End Get
    End Property
#End Region


#Region "変数領域"
    '構造体
    Private m_Local As STRUCT_LOCAL

    'クラス
    Dim m_clsICF As New cls_PelnotraCommonFunction     'フォームから実行するコマンド用
#End Region

#Region "コントロールイベント"

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        'データベース復元モードの取得
        If rdo_選択1.Checked Then
            m_Local.intMODE = EN_DBMODE.e新規作成

        ElseIf rdo_選択2.Checked Then
            m_Local.intMODE = EN_DBMODE.eバックアップから戻す
        ElseIf rdo_選択3.Checked Then
            m_Local.intMODE = EN_DBMODE.e何もしないで終了

        Else
            ' With no choice made the dialog stays open and neither mode nor DialogResult changes.
            MsgBox("続けるには[データベースの設定]を選択してください", MsgBoxStyle.Information, "確認")
            Exit Sub
        End If

        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Label1_Click(sender As System.Object, e As System.EventArgs) Handles Label1.Click

    End Sub
#End Region

End Class
