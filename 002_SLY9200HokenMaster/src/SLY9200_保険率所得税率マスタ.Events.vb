Partial Public Class SLY9200_保険率所得税率マスタ
    Inherits System.Windows.Forms.Form

    ' 等級行はシートの5行目から(0,1行目が料率、2～4行目が見出し)
    Const CN_等級開始行 As Integer = 5

#Region "イベント"

    ''' <summary>
    ''' During Init_Form, Set_適用年月日 selects index 0 in each combo, which raises these handlers, and
    ''' that is how the grids get their first load. Disp_適用年月 returns False when nothing is
    ''' selected, and then neither the label nor the premiums are touched.
    ''' </summary>
    Private Sub cmb_適用年月_健康保険_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmb_適用年月_健康保険.SelectedIndexChanged
        If Disp_適用年月(cmb_適用年月_健康保険, cls_ConstData.EN_計算率種別.健康保険率, lbl_適用開始_健康保険, lbl_適用終了_健康保険) Then
            lbl_適用年月_健康保険.Text = cmb_適用年月_健康保険.Text
            ' Columns 4 to 6 are the health premium columns recomputed from the rates in row 1.
            ' The pension handler below uses only column 4.
            Call Calc_保険料(spd_保険1, 4, 6)
        End If
    End Sub

    Private Sub cmb_適用年月_所得税_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmb_適用年月_所得税.SelectedIndexChanged
        ' Income tax and employment have no derived premium columns, so only the table and the
        ' period labels are refreshed.
        Call Disp_適用年月(cmb_適用年月_所得税, cls_ConstData.EN_計算率種別.所得税率, lbl_適用開始_所得税, lbl_適用終了_所得税)
    End Sub

    Private Sub cmb_適用年月_厚生年金_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmb_適用年月_厚生年金.SelectedIndexChanged
        If Disp_適用年月(cmb_適用年月_厚生年金, cls_ConstData.EN_計算率種別.厚生年金, lbl_適用開始_厚生年金, lbl_適用終了_厚生年金) Then
            Call Calc_保険料(spd_厚生年金, 4, 4)
        End If
    End Sub

    Private Sub cmb_適用年月_雇用保険_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmb_適用年月_雇用保険.SelectedIndexChanged
        Call Disp_適用年月(cmb_適用年月_雇用保険, cls_ConstData.EN_計算率種別.雇用保険率, lbl_適用開始_雇用保険, lbl_適用終了_雇用保険)
    End Sub

    ''' <summary>選んだ都道府県の料率を健康保険の料率(一般)へ</summary>
    Private Sub cmb_保険率都道府県_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmb_保険率都道府県.SelectedIndexChanged
        ' Setting cmb_保険率都道府県.Text inside Disp_Data_健康保険 can raise this event while blnDataLoad is
        ' True. The early exit keeps that from overwriting cell (0,4) or marking the form changed.
        ' A SelectedIndex of -1 means the text matched no item.
        If m_Local.blnDataLoad OrElse cmb_保険率都道府県.SelectedIndex < 0 Then Exit Sub
        ' SelectedIndex is used directly as the row of spd_都道府県別保険率, so the combo's item order
        ' must match the grid's row order.
        spd_保険1.ActiveSheet.SetText(0, 4, spd_都道府県別保険率.ActiveSheet.GetValue(cmb_保険率都道府県.SelectedIndex, 1))
        Call Calc_保険料(spd_保険1, 4, 6)
        m_Local.blnChangeFlg = True
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged
        Me.lbl_Message.Text = ""
    End Sub

    ''' <summary>
    ''' blnDataLoad screens out events raised while a table is being loaded. Any other edit
    ''' recomputes all premiums, because a rate in row 1 and a monthly amount in column 1 both feed
    ''' them.
    ''' </summary>
    Private Sub spd_保険1_Change(sender As Object, e As FarPoint.Win.Spread.ChangeEventArgs) Handles spd_保険1.Change
        If m_Local.blnDataLoad Then Exit Sub
        m_Local.blnChangeFlg = True
        Call Calc_保険料(spd_保険1, 4, 6)
    End Sub

    Private Sub spd_厚生年金_Change(sender As Object, e As FarPoint.Win.Spread.ChangeEventArgs) Handles spd_厚生年金.Change
        If m_Local.blnDataLoad Then Exit Sub
        m_Local.blnChangeFlg = True
        Call Calc_保険料(spd_厚生年金, 4, 4)
    End Sub

    Private Sub spd_都道府県別保険率_Change(sender As Object, e As FarPoint.Win.Spread.ChangeEventArgs) Handles spd_都道府県別保険率.Change
        If m_Local.blnDataLoad Then Exit Sub
        m_Local.blnChangeFlg = True
        ' 会社の都道府県の行なら健康保険の料率へ(Disp_Data_健康保険と同じ)
        If e.Row = cmb_保険率都道府県.SelectedIndex Then
            ' Only the company's own prefecture row is mirrored into cell (0,4). Edits to other
            ' rows just set the change flag.
            spd_保険1.ActiveSheet.SetText(0, 4, spd_都道府県別保険率.ActiveSheet.GetValue(e.Row, 1))
            Call Calc_保険料(spd_保険1, 4, 6)
        End If
    End Sub

    Private Sub spd_所得税_表4_Change(sender As Object, e As FarPoint.Win.Spread.ChangeEventArgs) Handles spd_所得税_表4.Change
        If m_Local.blnDataLoad Then Exit Sub
        m_Local.blnChangeFlg = True
        ' Spans are rebuilt only for the edited row, over the same column range as the pass after
        ' loading in Disp_Data_所得税.
        Call Set_結合(spd_所得税_表4, e.Row, 1, spd_所得税_表4.ActiveSheet.ColumnCount - 1)
    End Sub

    Private Sub spd_Change(sender As Object, e As FarPoint.Win.Spread.ChangeEventArgs) Handles spd_所得税_表2.Change, spd_所得税_表5.Change, spd_雇用保険.Change
        If m_Local.blnDataLoad Then Exit Sub
        m_Local.blnChangeFlg = True
    End Sub

    ''' <summary>表示中の各表をその適用年月日で登録</summary>
    Private Sub btn_登録_Click(sender As Object, e As EventArgs) Handles btn_登録.Click
        Dim arryCombo() As ComboBox = {cmb_適用年月_健康保険, cmb_適用年月_所得税, cmb_適用年月_厚生年金, cmb_適用年月_雇用保険}
        Try
            Me.Cursor = Cursors.WaitCursor
            ' The loop relies on 健康保険率 to 雇用保険率 being 0 to 3 in the same order as arryCombo. Each
            ' type is saved under the date selected in its own combo, whichever tab is showing.
            For intKey As Integer = cls_ConstData.EN_計算率種別.健康保険率 To cls_ConstData.EN_計算率種別.雇用保険率
                Dim int適用年月日 As Integer = Get_選択適用年月日(arryCombo(intKey))
                ' A type whose combo has no selectable date is skipped, and nothing is written for
                ' it.
                If int適用年月日 = 0 Then Continue For
                Select Case intKey
                    Case cls_ConstData.EN_計算率種別.健康保険率
                        Call Calc_保険料(spd_保険1, 4, 6)
                        ' Prefecture rates are saved only together with health and are keyed from
                        ' the health date. Save_県別保険率 decides which M_93 row that is.
                        Call Save_県別保険率(int適用年月日)
                    Case cls_ConstData.EN_計算率種別.厚生年金
                        Call Calc_保険料(spd_厚生年金, 4, 4)
                End Select
                ' Save_計算率 commits each type in its own transaction. If a later type throws, the
                ' earlier types stay saved and the catch reports the error.
                Call Save_計算率(intKey, int適用年月日)
            Next
            ' This is reached only when every type got through without an exception. On failure,
            ' the flag and the message stay as they were.
            m_Local.blnChangeFlg = False
            Me.lbl_Message.Text = "登録しました。"
        Catch ex As Exception
            MessageBox.Show(ex.Message, "登録エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btn_閉じる_Click(sender As Object, e As EventArgs) Handles btn_閉じる.Click
        If m_Local.blnChangeFlg Then
            If MessageBox.Show("変更が登録されていません。終了しますか？", "確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Exit Sub
        End If
        Me.Close()
    End Sub

    ''' <summary>選択中の適用年月に、それより前で最新の表を写す(Disp_Dataの"&lt;=")</summary>
    Private Sub btn_前回COPY_Click(sender As Object, e As EventArgs) Handles btn_前回COPY.Click
        Dim enm種別 As cls_ConstData.EN_計算率種別 = Get_選択種別()
        Dim cmb As ComboBox = Get_適用年月コンボ(enm種別)
        If Get_選択適用年月日(cmb) = 0 Then Exit Sub
        ' The integer date is given slashes and then converted to Date, so 20240301 becomes
        ' 2024/03/01.
        Dim dat適用 As Date = Format(Get_選択適用年月日(cmb), "0000/00/00")
        m_Local.blnDataLoad = True
        ' Taking the day before and using "<=" loads the newest stored set that is older than the
        ' selected one. For 20240301 the query asks for 適用年月日<=20240229, so a set dated 20240301
        ' is not picked up. blnDataLoad is True during the load, so grid and prefecture events are
        ' ignored.
        Call Disp_Data(enm種別, CInt(dat適用.AddDays(-1).ToString("yyyyMMdd")), "<=")
        m_Local.blnDataLoad = False
        If enm種別 = cls_ConstData.EN_計算率種別.健康保険率 Then Call Calc_保険料(spd_保険1, 4, 6)
        If enm種別 = cls_ConstData.EN_計算率種別.厚生年金 Then Call Calc_保険料(spd_厚生年金, 4, 4)
        ' The copied values are on screen but are not stored under the selected date until 登録 is
        ' pressed, so the form is marked changed.
        m_Local.blnChangeFlg = True
    End Sub

    ''' <summary>適用年月日を追加(M_91)し、その年月を選ぶ</summary>
    Private Sub btn_新規作成_Click(sender As Object, e As EventArgs) Handles btn_新規作成_健康保険.Click, btn_新規作成_所得税.Click, btn_新規作成_厚生年金.Click, btn_新規作成_雇用保険.Click
        Dim enm種別 As cls_ConstData.EN_計算率種別
        If sender Is btn_新規作成_健康保険 Then enm種別 = cls_ConstData.EN_計算率種別.健康保険率
        If sender Is btn_新規作成_所得税 Then enm種別 = cls_ConstData.EN_計算率種別.所得税率
        If sender Is btn_新規作成_厚生年金 Then enm種別 = cls_ConstData.EN_計算率種別.厚生年金
        If sender Is btn_新規作成_雇用保険 Then enm種別 = cls_ConstData.EN_計算率種別.雇用保険率

        Dim str日付 As String = InputBox("新しい適用年月日を入力してください。(例 20240301)", "新規作成")
        ' ValEx runs before the empty check, but an empty string from a cancelled InputBox still
        ' leaves on the next line.
        Dim int適用年月日 As Integer = CInt(m_clsICF.ValEx(str日付))
        If str日付.Length = 0 Then Exit Sub
        ' Formatting with "0000/00/00" inserts slashes. 20240301 becomes "2024/03/01" and passes,
        ' while 20241301 becomes "2024/13/01" and is rejected.
        If Not IsDate(Format(int適用年月日, "0000/00/00")) Then
            MessageBox.Show("適用年月を正しく入力してください", "確認", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        ' Deleting first means re-entering an existing date leaves one row with both flags 0
        ' instead of a duplicate. M_92 is not touched, so a new date shows reset grids until
        ' values are entered or copied.
        Call Exec_SQL("DELETE FROM M_91_計算率適用日付 WHERE 適用年月日=@適用年月日 AND 種別=@種別", int適用年月日, enm種別)
        Call Exec_SQL("INSERT INTO M_91_計算率適用日付 (適用年月日, 種別, 有効FLG, 削除済FLG) VALUES (@適用年月日, @種別, 0, 0)", int適用年月日, enm種別)
        ' The reload selects the newest date first. The loop then moves the selection to the
        ' entered date, which reloads the grids again through SelectedIndexChanged.
        Call Set_適用年月日(enm種別)
        Dim cmb As ComboBox = Get_適用年月コンボ(enm種別)
        For i As Integer = 0 To cmb.Items.Count - 1
            If CType(cmb.Items(i), cls_PelnotraCommonFunction.ListItem).Value = int適用年月日 Then cmb.SelectedIndex = i
        Next
    End Sub

    ''' <summary>選択中の適用年月の表を削除(M_91, M_92)</summary>
    Private Sub btn_削除_Click(sender As Object, e As EventArgs) Handles btn_削除.Click
        Dim enm種別 As cls_ConstData.EN_計算率種別 = Get_選択種別()
        Dim cmb As ComboBox = Get_適用年月コンボ(enm種別)
        Dim int適用年月日 As Integer = Get_選択適用年月日(cmb)
        If int適用年月日 = 0 Then Exit Sub
        If MessageBox.Show(cmb.Text & " の表を削除します。よろしいですか？", "確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Exit Sub
        ' Rates are removed before the date entry. Each call uses its own connection, with no
        ' shared transaction. Prefecture rates in M_93 are left as they are.
        Call Exec_SQL("DELETE FROM M_92_計算率 WHERE 適用年月日=@適用年月日 AND 種別=@種別", int適用年月日, enm種別)
        Call Exec_SQL("DELETE FROM M_91_計算率適用日付 WHERE 適用年月日=@適用年月日 AND 種別=@種別", int適用年月日, enm種別)
        ' The reload selects the newest remaining date. If none remain, the combo is left empty,
        ' Disp_適用年月 returns False and the grids are not reloaded.
        Call Set_適用年月日(enm種別)
        m_Local.blnChangeFlg = False
    End Sub

#End Region

#Region "表示"

    ''' <summary>コンボで選ばれた適用年月の表を表示し、適用期間を表示する</summary>
    Private Function Disp_適用年月(ByVal cmb As ComboBox, ByVal enm種別 As cls_ConstData.EN_計算率種別, ByVal lbl開始 As Label, ByVal lbl終了 As Label) As Boolean
        ' SelectedItem is Nothing after Items.Clear in Set_適用年月日, which also raises the change
        ' handlers. Returning False there stops callers from recomputing premiums.
        If cmb.SelectedItem Is Nothing Then Return False
        ' The previous flag is restored rather than set to False, so during Init_Form it stays
        ' True until Init_Form clears it.
        Dim blnDataLoad As Boolean = m_Local.blnDataLoad
        m_Local.blnDataLoad = True
        Call Disp_Data(enm種別, CType(cmb.SelectedItem, cls_PelnotraCommonFunction.ListItem).Value)
        m_Local.blnDataLoad = blnDataLoad

        lbl開始.Text = cmb.Text
        lbl終了.Text = ""
        ' Items are newest first, so the item at SelectedIndex - 1 is the next newer date, and the
        ' period ends the day before it. Selecting 20230301 with 20240301 above it gives
        ' 2024/02/29, which is shown as February. The newest item gets no end label.
        If cmb.SelectedIndex > 0 Then
            ' 一つ新しい適用年月日の前日まで
            Dim dat次 As Date = Format(CType(cmb.Items(cmb.SelectedIndex - 1), cls_PelnotraCommonFunction.ListItem).Value, "0000/00/00")
            lbl終了.Text = m_clsICF.WarekiFormat(dat次.AddDays(-1), "gggyy年M月")
        End If
        Return True
    End Function

    ''' <summary>各等級の保険料 = 月額 × 料率(個人, 1行目の同じ列) / 1000</summary>
    Private Sub Calc_保険料(ByVal spd As FarPoint.Win.Spread.FpSpread, ByVal int開始列 As Integer, ByVal int終了列 As Integer)
        With spd.ActiveSheet
            ' Only row 1 supplies the rate, and row 0 is not used here. Each premium is the column
            ' 1 amount times the same column's row 1 rate, divided by 1000, done in Decimal:
            ' 300,000 × 49.9 / 1000 = 14,970. A zero amount clears the cells instead of writing 0.
            For intRow As Integer = CN_等級開始行 To .RowCount - 1
                Dim dbl月額 As Double = m_clsICF.ValEx(Convert.ToString(.GetValue(intRow, 1)))
                For intCol As Integer = int開始列 To int終了列
                    If dbl月額 = 0 Then
                        .SetValue(intRow, intCol, Nothing)
                    Else
                        .SetValue(intRow, intCol, CDec(dbl月額) * CDec(m_clsICF.ValEx(Convert.ToString(.GetValue(1, intCol)))) / 1000)
                    End If
                Next
            Next
        End With
    End Sub

    ''' <summary>表4の行: 以上の列に文字(○千円未満など)があり未満が空なら、その2列を結合する</summary>
    Private Sub Set_結合(ByVal spd As FarPoint.Win.Spread.FpSpread, ByVal intRow As Integer, ByVal int開始列 As Integer, ByVal int終了列 As Integer)
        With spd.ActiveSheet
            ' Columns are taken in pairs starting at int開始列. With 1 and 7, intCol runs 1, 3, 5,
            ' giving pairs (1,2), (3,4) and (5,6), and the last column never spans.
            For intCol As Integer = int開始列 To int終了列 - 1 Step 2
                ' Any earlier span is removed first, so a pair that no longer meets the condition
                ' is split again after an edit or a reload.
                .RemoveSpanCell(intRow, intCol)
                Dim obj以上 As Object = .GetValue(intRow, intCol)
                ' IsNumeric accepts grouped text such as "1,000", so formatted numbers never
                ' trigger a span.
                If obj以上 IsNot Nothing AndAlso Not IsNumeric(obj以上) AndAlso obj以上.ToString.Length > 0 AndAlso m_clsICF.ValEx(Convert.ToString(.GetValue(intRow, intCol + 1))) = 0 Then
                    .AddSpanCell(intRow, intCol, 1, 2)
                End If
            Next
        End With
    End Sub

    ''' <summary>
    ''' 選択中の適用年月日(なければ0)。Mono の ComboBox はキーで選んだ後に SelectedIndex を -1 に戻すことがあるので、そのときは表示中の文字で探す
    ''' </summary>
    Private Function Get_選択適用年月日(ByVal cmb As ComboBox) As Integer
        ' IIf evaluates both branches, so FindStringExact always runs, but its result is used only
        ' when SelectedIndex is -1. No match yields 0, which every caller treats as no date.
        Dim idx As Integer = IIf(cmb.SelectedIndex >= 0, cmb.SelectedIndex, cmb.FindStringExact(cmb.Text))
        If idx < 0 Then Return 0
        Return CType(cmb.Items(idx), cls_PelnotraCommonFunction.ListItem).Value
    End Function

    Private Function Get_選択種別() As cls_ConstData.EN_計算率種別
        ' Tabs are compared by reference. The health tab and any other tab fall through to 健康保険率.
        If TabControl1.SelectedTab Is 所得税率 Then Return cls_ConstData.EN_計算率種別.所得税率
        If TabControl1.SelectedTab Is 雇用保険率 Then Return cls_ConstData.EN_計算率種別.雇用保険率
        If TabControl1.SelectedTab Is 厚生年金 Then Return cls_ConstData.EN_計算率種別.厚生年金
        Return cls_ConstData.EN_計算率種別.健康保険率
    End Function

    Private Function Get_適用年月コンボ(ByVal enm種別 As cls_ConstData.EN_計算率種別) As ComboBox
        Dim arryCombo() As ComboBox = {cmb_適用年月_健康保険, cmb_適用年月_所得税, cmb_適用年月_厚生年金, cmb_適用年月_雇用保険}
        Return arryCombo(enm種別)
    End Function

#End Region

#Region "登録"

    ''' <summary>健康保険: 各等級の保険料を料率から計算し直し、選択中の適用年月日で登録する(健康保険 起動)</summary>
    Private Sub Save_健康保険()
        If Get_選択適用年月日(cmb_適用年月_健康保険) = 0 Then Exit Sub
        Call Calc_保険料(spd_保険1, 4, 6)
        Call Save_計算率(cls_ConstData.EN_計算率種別.健康保険率, Get_選択適用年月日(cmb_適用年月_健康保険))
    End Sub

    ''' <summary>シートの値を M_92_計算率 へ(Disp_Data が読む形: 表No, 行No, 列No, 数値/文字列, 型区分CD)</summary>
    Private Sub Save_計算率(ByVal enm種別 As cls_ConstData.EN_計算率種別, ByVal int適用年月日 As Integer)
        ' 表No, 行No, 列No, 値
        Dim lst As New List(Of Object())
        ' Each entry is {表No, 行No, 列No, value}. A String value later becomes a 文字列 row, and any
        ' other value becomes a 数値 row.
        Select Case enm種別
            Case cls_ConstData.EN_計算率種別.健康保険率, cls_ConstData.EN_計算率種別.厚生年金
                Dim spd As FarPoint.Win.Spread.FpSpread = IIf(enm種別 = cls_ConstData.EN_計算率種別.健康保険率, spd_保険1, spd_厚生年金)
                Dim int最終列 As Integer = IIf(enm種別 = cls_ConstData.EN_計算率種別.健康保険率, 6, 4)
                With spd.ActiveSheet
                    For intRow As Integer = 0 To 1
                        ' From rows 0 and 1, only the rate cells from column 4 are stored: columns
                        ' 4 to 6 for health and column 4 for pension. Heading rows 2 to 4 are
                        ' never saved.
                        For intCol As Integer = 4 To int最終列
                            lst.Add(New Object() {EN_表No.保険料率表, intRow, intCol, m_clsICF.ValEx(Convert.ToString(.GetValue(intRow, intCol)))})
                        Next
                    Next
                    For intRow As Integer = CN_等級開始行 To .RowCount - 1
                        ' A grade row with zero in both column 0 and column 1 is not stored.
                        ' Otherwise every column up to the last, computed premiums included, is
                        ' stored.
                        If m_clsICF.ValEx(Convert.ToString(.GetValue(intRow, 0))) = 0 AndAlso m_clsICF.ValEx(Convert.ToString(.GetValue(intRow, 1))) = 0 Then Continue For
                        For intCol As Integer = 0 To int最終列
                            lst.Add(New Object() {EN_表No.保険料率表, intRow, intCol, CDec(m_clsICF.ValEx(Convert.ToString(.GetValue(intRow, intCol))))})
                        Next
                    Next
                End With
            Case cls_ConstData.EN_計算率種別.雇用保険率
                ' Employment stores only row 0, columns 1 to 3, the same cells that Disp_Data_雇用保険
                ' resets.
                For intCol As Integer = 1 To 3
                    lst.Add(New Object() {EN_表No.保険料率表, 0, intCol, m_clsICF.ValEx(Convert.ToString(spd_雇用保険.ActiveSheet.GetValue(0, intCol)))})
                Next
            Case cls_ConstData.EN_計算率種別.所得税率
                Dim arryGrid() As FarPoint.Win.Spread.FpSpread = {spd_所得税_表2, spd_所得税_表4, spd_所得税_表5}
                Dim arry表No() As EN_表No = {EN_表No.所得税別表第2, EN_表No.所得税別表第4, EN_表No.所得税別表第5}
                For i As Integer = 0 To arryGrid.Length - 1
                    With arryGrid(i).ActiveSheet
                        For intRow As Integer = 0 To .RowCount - 1
                            ' Hidden rows are skipped. After a load, the visible rows are those
                            ' that received data, plus the default block shown for an empty table.
                            If Not .GetRowVisible(intRow) Then Continue For
                            Dim lstRow As New List(Of Object())
                            Dim blnData As Boolean = False
                            For intCol As Integer = 0 To .ColumnCount - 1
                                Dim obj As Object = .GetValue(intRow, intCol)
                                ' An empty cell counts as 0. Text is kept as a String and always
                                ' counts as data, so its row is saved even when all its numbers
                                ' are 0.
                                If obj Is Nothing OrElse IsNumeric(obj) Then
                                    If m_clsICF.ValEx(Convert.ToString(obj)) <> 0 Then blnData = True
                                    lstRow.Add(New Object() {arry表No(i), intRow, intCol, m_clsICF.ValEx(Convert.ToString(obj))})
                                Else
                                    blnData = True
                                    lstRow.Add(New Object() {arry表No(i), intRow, intCol, obj.ToString})
                                End If
                            Next
                            ' 値のない行(表示だけの0の行)は登録しない
                            If blnData Then lst.AddRange(lstRow)
                        Next
                    End With
                Next
        End Select

        Using cn As New SqlClient.SqlConnection
            ' When this returns False, nothing is written and no exception reaches the caller.
            If Not m_clsICF.Get_SqlConnecttion(cn) Then Exit Sub
            ' The delete and all the inserts share one transaction, so the set for this date and
            ' type is replaced as a whole. If an insert throws, disposing the uncommitted
            ' transaction rolls it back and the old rows remain.
            Using trn As SqlClient.SqlTransaction = cn.BeginTransaction()
                Using cmd As New SqlClient.SqlCommand("DELETE FROM M_92_計算率 WHERE 適用年月日=@適用年月日 AND 種別=@種別", cn, trn)
                    cmd.Parameters.AddWithValue("@適用年月日", int適用年月日)
                    cmd.Parameters.AddWithValue("@種別", CInt(enm種別))
                    cmd.ExecuteNonQuery()
                    ' The command is reused. @適用年月日 and @種別, added for the DELETE, stay on it and
                    ' serve every INSERT, while the six parameters below are set for each row.
                    cmd.CommandText = "INSERT INTO M_92_計算率 (適用年月日, 種別, 表No, 行No, 列No, 数値, 文字列, 型区分CD)" &
                                      " VALUES (@適用年月日, @種別, @表No, @行No, @列No, @数値, @文字列, @型区分CD)"
                    Dim p表No = cmd.Parameters.Add("@表No", SqlDbType.Int)
                    Dim p行No = cmd.Parameters.Add("@行No", SqlDbType.Int)
                    Dim p列No = cmd.Parameters.Add("@列No", SqlDbType.Int)
                    Dim p数値 = cmd.Parameters.Add("@数値", SqlDbType.Float)
                    Dim p文字列 = cmd.Parameters.Add("@文字列", SqlDbType.NVarChar, 255)
                    Dim p型区分CD = cmd.Parameters.Add("@型区分CD", SqlDbType.Int)
                    For Each v As Object() In lst
                        p表No.Value = CInt(v(0))
                        p行No.Value = v(1)
                        p列No.Value = v(2)
                        ' Strings go to 文字列 with 型区分CD 1 and 数値 0. Numbers go to 数値 with 型区分CD 0,
                        ' which is the check Disp_Data_所得税 makes when reading back.
                        If TypeOf v(3) Is String Then
                            p数値.Value = 0
                            p文字列.Value = v(3)
                            p型区分CD.Value = 1
                        Else
                            p数値.Value = CDbl(v(3))
                            p文字列.Value = ""
                            p型区分CD.Value = 0
                        End If
                        cmd.ExecuteNonQuery()
                    Next
                End Using
                trn.Commit()
            End Using
        End Using
    End Sub

    ''' <summary>都道府県別の料率を M_93_県別保険率 へ(表示している行、なければ健康保険の適用年月日で追加)</summary>
    Private Sub Save_県別保険率(ByVal int適用年月日 As Integer)
        Using cn As New SqlClient.SqlConnection
            If Not m_clsICF.Get_SqlConnecttion(cn) Then Exit Sub
            Dim dt As New DataTable
            ' This finds the newest prefecture row on or before the date. dt also supplies the
            ' column names used below, and Fill provides these even when no row is found.
            Using da As New SqlClient.SqlDataAdapter("SELECT TOP 1 * FROM M_93_県別保険率 WHERE 適用年月日<=@適用年月日 ORDER BY 適用年月日 DESC", cn)
                da.SelectCommand.Parameters.AddWithValue("@適用年月日", int適用年月日)
                da.Fill(dt)
            End Using
            Using cmd As New SqlClient.SqlCommand("", cn)
                Dim strSet As String = "", strCol As String = "", strVal As String = ""
                ' Disp_Data_健康保険 と同じく1～47列目がシートの行順
                For intKey As Integer = 1 To 47
                    ' Names are bracketed so the Japanese column names work in the SQL. Values are
                    ' bound as @p1 to @p47 from grid rows 0 to 46.
                    Dim strName As String = "[" & dt.Columns(intKey).ColumnName & "]"
                    strSet &= IIf(intKey = 1, "", ", ") & strName & "=@p" & intKey
                    strCol &= ", " & strName
                    strVal &= ", @p" & intKey
                    cmd.Parameters.AddWithValue("@p" & intKey, m_clsICF.ValEx(Convert.ToString(spd_都道府県別保険率.ActiveSheet.GetValue(intKey - 1, 1))))
                Next
                ' A found row is updated under its own date, not under the saved date. Saving
                ' health for 20240301 when M_93 holds only 20230301 overwrites the 20230301 row. A
                ' row is inserted only when none exists on or before the date.
                If dt.Rows.Count > 0 Then
                    cmd.CommandText = "UPDATE M_93_県別保険率 SET " & strSet & " WHERE 適用年月日=@適用年月日"
                    cmd.Parameters.AddWithValue("@適用年月日", dt.Rows(0).Item("適用年月日"))
                Else
                    cmd.CommandText = "INSERT INTO M_93_県別保険率 (適用年月日" & strCol & ") VALUES (@適用年月日" & strVal & ")"
                    cmd.Parameters.AddWithValue("@適用年月日", int適用年月日)
                End If
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    Private Sub Exec_SQL(ByVal strSQL As String, ByVal int適用年月日 As Integer, ByVal enm種別 As cls_ConstData.EN_計算率種別)
        Using cn As New SqlClient.SqlConnection
            If Not m_clsICF.Get_SqlConnecttion(cn) Then Exit Sub
            Using cmd As New SqlClient.SqlCommand(strSQL, cn)
                cmd.Parameters.AddWithValue("@適用年月日", int適用年月日)
                cmd.Parameters.AddWithValue("@種別", CInt(enm種別))
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

#End Region

End Class
