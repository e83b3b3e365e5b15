' Shows the salary and bonus item settings: on load it fills the pay and deduction item names for
' salary (con_給与) and bonus (con_賞与) from M_02_ITEM, and sets each taxable combo from the tax flag
' rows. The write-only properties fill m_Local and m_clsICF, so they must be set before the form
' is shown; Load reads the app name and 起動MODE, and every query goes through m_clsICF. Arrow and
' Enter keys move focus between controls, and some input fields turn yellow while they have focus.
Option Strict Off
Option Explicit On

Imports CASTCommon

Partial Public Class frmSLY0911_給与賞与項目設定
    Inherits System.Windows.Forms.Form

    '会社CDプロパティ
    Public WriteOnly Property 会社CD() As Integer
        Set(ByVal Value As Integer)
            m_Local.int会社CD = Value
        End Set
    End Property
    'アプリケーション名プロパティ
    Public WriteOnly Property AppName() As String
        Set(ByVal Value As String)
            ' Appended to the window title in Load, so it must be set before the form loads.
            m_Local.strAppName = Value
        End Set
    End Property
    'コネクションプロパティ
    Public WriteOnly Property ConectionString() As String
        Set(ByVal Value As String)
            m_Local.strConnectionString = Value
            ' The same string is passed to m_clsICF, which runs every query in Set_項目; without it
            ' the Load event cannot read the items.
            m_clsICF.ConectionString = Value
        End Set
    End Property
    '起動MODEプロパティ
    Public WriteOnly Property 起動MODE() As cls_SLY会社.EN_起動MODE
        Set(ByVal Value As cls_SLY会社.EN_起動MODE)
            ' Checked only once in Load; setting it after the form has loaded does not change
            ' btn_登録.
            m_Local.int起動MODE = Value
        End Set
    End Property

    '************************************************************************************************
    '   処理名 KeyDownイベント 
    '   処理説明  
    '   　引数 　　 (sender,e)
    '   　戻値     なし
    '
    '************************************************************************************************
    Private Sub frmSLY0911_給与賞与項目設定_KeyDown(ByVal sender As Object, _
                                        ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        'ﾌｫｰﾑのKeyPreviewﾌﾟﾛﾊﾟﾃｨをTrueにすること
        Select Case e.KeyCode
            ' Enter and Down move forward and Up moves back, the same way Tab and Shift+Tab would.
            Case Keys.Enter, Keys.Up, Keys.Down
                ' Direction: Up is always backward; Enter and Down go forward unless the modifiers
                ' are exactly Shift, so Shift+Enter goes back but Ctrl+Shift+Enter goes forward.
                ' Only tab stops are visited, nested containers are searched, and focus wraps past
                ' the last control to the first.
                Call Me.SelectNextControl( _
                    Me.ActiveControl, _
                    If(e.KeyCode = Keys.Up, False, e.Modifiers <> Keys.Shift), _
                    True, _
                    True, _
                    True)
                ' Marks the key as handled, so the control that had focus does not also act on it
                ' (for example, a combo changing its item on Up or Down).
                e.Handled = True

        End Select

    End Sub

    '************************************************************************************************
    '   処理名 Loadイベント 
    '   処理説明  
    '   　引数 　　 (sender,e)
    '   　戻値     なし
    '
    '************************************************************************************************
    Private Sub frmSLY0911_給与賞与項目設定_Load(ByVal sender As System.Object, _
                                    ByVal e As System.EventArgs) Handles MyBase.Load
        '画面名設定
        Me.Text = Me.Text & " - " & m_Local.strAppName

        ' Runs before the mode check, so the names and combos are filled even when registration is
        ' then disabled.
        Call Set_項目()
        '期限が切れている。
        If m_Local.int起動MODE = cls_SLY会社.EN_起動MODE.期限切版 Then
            ' In the expired mode the screen still shows the data, but registration cannot be
            ' started.
            Me.btn_登録.Enabled = False
        End If

    End Sub

    '************************************************************************************************
    '   処理名 項目名設定処理 
    '   処理説明  
    '   　引数 　　 
    '   　戻値     なし
    '
    '************************************************************************************************
    Private Sub Set_項目()
        Dim strsql As String = String.Empty

        strsql &= ""
        strsql &= " SELECT * FROM M_02_ITEM WHERE "
        ' First pass: salary pay and deduction items only, limited to rows whose 見出区分, SUB区分,
        ' 有効FLG and 削除済FLG are all 0.
        strsql &= "     ITEM区分 IN('SLY_K_SIKYU','SLY_K_KOUJYO')"
        strsql &= " AND 見出区分=0 AND SUB区分=0 AND 有効FLG=0 AND 削除済FLG=0"
        ' The rows come back in a table named t_Tmp and are read as Tables(0).
        Dim ds As DataSet = m_clsICF.GetQueryDataSet(strsql, "t_Tmp")
        For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
            With ds.Tables(0).Rows(i)
                ' CInt throws if ITEMCD is null or not numeric.
                Dim intItemCD As Integer = CInt(.Item("ITEMCD"))
                Select Case .Item("ITEM区分").ToString()
                    Case "SLY_K_SIKYU"
                        Select Case intItemCD
                            ' Pay names are placed only for codes 2 to 20; code 1 and any other
                            ' code are skipped, so txt_給与支給1 keeps the text set at design time.
                            Case 2 To 20
                                ' The control is found by building its name, for example ITEMCD 7
                                ' gives "txt_給与支給7" inside con_給与. Controls(name) returns Nothing
                                ' when no such control sits in that container, and setting Text
                                ' then throws.
                                DirectCast(Me.con_給与.Controls("txt_給与支給" & intItemCD), System.Windows.Forms.Control).Text() = .Item("名称").ToString()
                            Case Else
                        End Select
                    Case "SLY_K_KOUJYO"
                        Select Case intItemCD
                            ' Deduction names cover codes 1 to 20, including code 1, unlike the
                            ' pay branch.
                            Case 1 To 20
                                DirectCast(Me.con_給与.Controls("txt_給与控除" & intItemCD), System.Windows.Forms.Control).Text() = .Item("名称").ToString()
                            Case Else
                        End Select
                    Case Else
                End Select
            End With
        Next
        ' The first DataSet is released before ds is reused for the bonus query.
        ds.Dispose()
        ds = Nothing
        strsql = ""
        strsql &= " SELECT * FROM M_02_ITEM WHERE "
        ' Second pass: the same filters for the bonus item types.
        strsql &= "     ITEM区分 IN('SLY_S_SIKYU','SLY_S_KOUJYO','SLY_S_KEI')"
        strsql &= " AND 見出区分=0 AND SUB区分=0 AND 有効FLG=0 AND 削除済FLG=0"
        ds = m_clsICF.GetQueryDataSet(strsql, "t_Tmp")
        For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
            With ds.Tables(0).Rows(i)
                Dim intItemCD As Integer = CInt(.Item("ITEMCD"))
                Select Case .Item("ITEM区分").ToString()
                    Case "SLY_S_SIKYU"
                        Select Case intItemCD
                            Case 2 To 20
                                ' Same name-building rule as salary, but looked up inside con_賞与,
                                ' for example "txt_賞与支給3".
                                DirectCast(Me.con_賞与.Controls("txt_賞与支給" & intItemCD), System.Windows.Forms.Control).Text() = .Item("名称").ToString()
                            Case Else
                        End Select
                    Case "SLY_S_KOUJYO"
                        Select Case intItemCD
                            Case 1 To 20
                                DirectCast(Me.con_賞与.Controls("txt_賞与控除" & intItemCD), System.Windows.Forms.Control).Text() = .Item("名称").ToString()
                            Case Else
                        End Select
                    Case Else
                End Select
            End With
        Next
        ds.Dispose()
        ds = Nothing
        ' All 20 combos start at index 0, so only the codes returned by the tax flag queries below
        ' end up at index 1.
        For i As Integer = 1 To 20
            ' Each combo needs at least two entries for the later SelectedIndex = 1 to work.
            DirectCast(Me.con_給与.Controls("cmb_給与課税" & i), System.Windows.Forms.ComboBox).SelectedIndex = 0
        Next
        For i As Integer = 1 To 20
            DirectCast(Me.con_賞与.Controls("cmb_賞与課税" & i), System.Windows.Forms.ComboBox).SelectedIndex = 0
        Next
        strsql = ""
        strsql &= " SELECT * FROM M_02_ITEM WHERE "
        strsql &= "     ITEM区分 ='SLY_K_TAXFLG_SIKYU'"
        strsql &= " AND 見出区分=0 AND SUB区分=0 AND 有効FLG=0 AND 削除済FLG=0"
        ' Only rows with 処理区分1=1 are returned; each one marks its ITEMCD as taxable for salary
        ' pay.
        strsql &= " AND 処理区分1=1"
        ds = m_clsICF.GetQueryDataSet(strsql, "t_Tmp")
        For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
            With ds.Tables(0).Rows(i)
                ' Here the code is not range-checked, so the combo "cmb_給与課税" plus that code must
                ' exist in con_給与; for example ITEMCD 4 selects the second entry of cmb_給与課税4.
                DirectCast(Me.con_給与.Controls("cmb_給与課税" & CInt(.Item("ITEMCD").ToString())), System.Windows.Forms.ComboBox).SelectedIndex = 1
            End With
        Next
        strsql = ""
        strsql &= " SELECT * FROM M_02_ITEM WHERE "
        strsql &= "     ITEM区分 ='SLY_S_TAXFLG_SIKYU'"
        strsql &= " AND 見出区分=0 AND SUB区分=0 AND 有効FLG=0 AND 削除済FLG=0"
        strsql &= " AND 処理区分1=1"
        ' Bonus tax flags, applied in the same way to the cmb_賞与課税 combos in con_賞与.
        ds = m_clsICF.GetQueryDataSet(strsql, "t_Tmp")
        For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
            With ds.Tables(0).Rows(i)
                DirectCast(Me.con_賞与.Controls("cmb_賞与課税" & CInt(.Item("ITEMCD").ToString())), System.Windows.Forms.ComboBox).SelectedIndex = 1
            End With
        Next
    End Sub

    '************************************************************************************************
    '   処理名 入力欄Enterイベント 
    '   処理説明  
    '   　引数 　　 (sender,e)
    '   　戻値     なし
    '
    '************************************************************************************************
    Private Sub 入力欄_Enter(ByVal sender As Object, _
                           ByVal e As System.EventArgs) _
                           Handles txt_給与支給5.Enter, _
                                   txt_給与支給6.Enter, _
                                   txt_給与支給7.Enter, _
                                   txt_給与支給8.Enter, _
                                   txt_給与支給9.Enter, _
                                   txt_給与支給10.Enter, _
                                   txt_給与支給11.Enter, _
                                   txt_給与支給12.Enter, _
                                   txt_給与支給13.Enter, _
                                   txt_給与支給14.Enter, _
                                   txt_給与支給15.Enter, _
                                   txt_給与支給16.Enter, _
                                 txt_給与控除9.Enter, _
                                 txt_給与控除10.Enter, _
                                 txt_給与控除11.Enter, _
                                 txt_給与控除12.Enter, _
                                 txt_給与控除13.Enter, _
                                 txt_給与控除14.Enter, _
                                 txt_給与控除15.Enter, _
                                 txt_給与控除16.Enter, _
                                 txt_給与控除17.Enter, _
                                 txt_給与控除18.Enter, _
                                 txt_給与控除19.Enter, _
                                 txt_給与控除20.Enter, _
                                 txt_賞与支給2.Enter, _
                                 txt_賞与支給3.Enter, _
                                 txt_賞与支給4.Enter, _
                                   txt_賞与支給5.Enter, _
                                   txt_賞与支給6.Enter, _
                                   txt_賞与支給7.Enter, _
                                   txt_賞与支給8.Enter, _
                                   txt_賞与支給9.Enter, _
                                   txt_賞与支給10.Enter, _
                                   txt_賞与支給11.Enter, _
                                   txt_賞与支給12.Enter, _
                                   txt_賞与支給13.Enter, _
                                   txt_賞与支給14.Enter, _
                                   txt_賞与支給15.Enter, _
                                   txt_賞与支給16.Enter, _
                                   txt_賞与支給17.Enter, _
                                   txt_賞与支給18.Enter, _
                                   txt_賞与支給19.Enter, _
                                   txt_賞与支給20.Enter, _
                                 txt_賞与控除9.Enter, _
                                 txt_賞与控除10.Enter, _
                                 txt_賞与控除11.Enter, _
                                 txt_賞与控除12.Enter, _
                                 txt_賞与控除13.Enter, _
                                 txt_賞与控除14.Enter, _
                                 txt_賞与控除15.Enter, _
                                 txt_賞与控除16.Enter, _
                                 txt_賞与控除17.Enter, _
                                 txt_賞与控除18.Enter, _
                                 txt_賞与控除19.Enter, _
                                 txt_賞与控除20.Enter

        ' Highlights the field with focus; the cast assumes every wired control is a GrapeCity
        ' Edit. Only the listed fields get this highlight, for example salary pay 5 to 16 and
        ' salary deduction 9 to 20, while the other fields keep their color.
        CType(sender, GrapeCity.Win.Input.Interop.Edit).BackColor = System.Drawing.Color.Yellow

    End Sub

    '************************************************************************************************
    '   処理名 入力欄Leaveイベント 
    '   処理説明  
    '   　引数 　　 (sender,e)
    '   　戻値     なし
    '
    '************************************************************************************************
    Private Sub 入力欄_Leave(ByVal sender As Object, _
                           ByVal e As System.EventArgs) _
                           Handles txt_給与支給5.Leave, _
                                   txt_給与支給6.Leave, _
                                   txt_給与支給7.Leave, _
                                   txt_給与支給8.Leave, _
                                   txt_給与支給9.Leave, _
                                   txt_給与支給10.Leave, _
                                   txt_給与支給11.Leave, _
                                   txt_給与支給12.Leave, _
                                   txt_給与支給13.Leave, _
                                   txt_給与支給14.Leave, _
                                   txt_給与支給15.Leave, _
                                   txt_給与支給16.Leave, _
                                 txt_給与控除9.Leave, _
                                 txt_給与控除10.Leave, _
                                 txt_給与控除11.Leave, _
                                 txt_給与控除12.Leave, _
                                 txt_給与控除13.Leave, _
                                 txt_給与控除14.Leave, _
                                 txt_給与控除15.Leave, _
                                 txt_給与控除16.Leave, _
                                 txt_給与控除17.Leave, _
                                 txt_給与控除18.Leave, _
                                 txt_給与控除19.Leave, _
                                 txt_給与控除20.Leave, _
                                 txt_賞与支給2.Leave, _
                                 txt_賞与支給3.Leave, _
                                 txt_賞与支給4.Leave, _
                                   txt_賞与支給5.Leave, _
                                   txt_賞与支給6.Leave, _
                                   txt_賞与支給7.Leave, _
                                   txt_賞与支給8.Leave, _
                                   txt_賞与支給9.Leave, _
                                   txt_賞与支給10.Leave, _
                                   txt_賞与支給11.Leave, _
                                   txt_賞与支給12.Leave, _
                                   txt_賞与支給13.Leave, _
                                   txt_賞与支給14.Leave, _
                                   txt_賞与支給15.Leave, _
                                   txt_賞与支給16.Leave, _
                                   txt_賞与支給17.Leave, _
                                   txt_賞与支給18.Leave, _
                                   txt_賞与支給19.Leave, _
                                   txt_賞与支給20.Leave, _
                                 txt_賞与控除9.Leave, _
                                 txt_賞与控除10.Leave, _
                                 txt_賞与控除11.Leave, _
                                 txt_賞与控除12.Leave, _
                                 txt_賞与控除13.Leave, _
                                 txt_賞与控除14.Leave, _
                                 txt_賞与控除15.Leave, _
                                 txt_賞与控除16.Leave, _
                                 txt_賞与控除17.Leave, _
                                 txt_賞与控除18.Leave, _
                                 txt_賞与控除19.Leave, _
                                 txt_賞与控除20.Leave


        ' Restores white on leave; it is wired to the same fields as the Enter handler, so a field
        ' is never left yellow after focus moves.
        CType(sender, GrapeCity.Win.Input.Interop.Edit).BackColor = System.Drawing.Color.White

    End Sub

    ''' <summary>
    ''' Closes the form without saving anything.
    ''' </summary>
    Private Sub btn_閉じる_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_閉じる.Click
        Me.Close()

    End Sub
End Class
