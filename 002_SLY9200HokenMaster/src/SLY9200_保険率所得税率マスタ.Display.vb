' Loads insurance-rate and income-tax-rate master data for a chosen effective date into FarPoint
' Spread grids on this form. Init_Form makes Enter move to the next row in five of the grids and
' fills the four effective-date combo boxes through Set_適用年月日, whose item values are yyyymmdd
' integers. Disp_Data takes such a date and a comparison operator and passes them to one loader
' per kind. Each loader blanks its grid, queries M_92_計算率 for its kind, and writes only the rows
' carrying the newest matching date, placing each value by its stored 行No and 列No. The
' health-insurance loader also reads the company's prefecture and the per-prefecture rates, and F9
' and F12 trigger the register and close buttons.
Partial Public Class SLY9200_保険率所得税率マスタ
    Inherits System.Windows.Forms.Form

#Region "Structureの定義"

#Region "パラメータSTRUCT"
    ''' <summary>
    ''' Per-form state: blnDataLoad is True only while Init_Form runs, and blnChangeFlg is reset to
    ''' False by both Init_Form and Clear_Form.
    ''' </summary>
    Private Structure STRUCT_LOCAL
        Dim strConnectionString As String
        Dim blnDataLoad As Boolean
        Dim blnChangeFlg As Boolean
        Dim blnVisibleMode As Boolean
    End Structure

    ''' <summary>
    ''' These values are compared with the 表No column of M_92_計算率 so that Disp_Data_所得税 can choose
    ''' which of the three tax grids a row goes to.
    ''' </summary>
    Private Enum EN_表No
        保険料率表 = 0
        所得税別表第2 = 2
        所得税別表第4 = 4
        所得税別表第5 = 5
    End Enum
#End Region

#End Region

    Private Sub Init_Form()

        ' Raised for the whole setup and lowered at the end of this method.
        m_Local.blnDataLoad = True

        Me.lbl_Message.Text = ""
        Me.m_Local.blnChangeFlg = False

        'InputMap
        Dim objInputMap As New FarPoint.Win.Spread.InputMap
        '>"Enterで次のタブにフォーカスが移る"処理を"Enterで次の行の頭にフォーカスが移る"に変更
        objInputMap = spd_保険1.GetInputMap(FarPoint.Win.Spread.InputMapMode.WhenFocused)
        ' Each grid gets Enter mapped twice. WhenFocused covers the grid itself, and
        ' WhenAncestorOfFocused covers the case where an in-cell editor holds focus, so Enter
        ' moves down a row in both states.
        objInputMap.Put( _
                            New FarPoint.Win.Spread.Keystroke( _
                                System.Windows.Forms.Keys.Enter, _
                                System.Windows.Forms.Keys.None), _
                            FarPoint.Win.Spread.SpreadActions.MoveToNextRow)
        objInputMap = spd_保険1.GetInputMap(FarPoint.Win.Spread.InputMapMode.WhenAncestorOfFocused)
        objInputMap.Put( _
                            New FarPoint.Win.Spread.Keystroke( _
                                System.Windows.Forms.Keys.Enter, _
                                System.Windows.Forms.Keys.None), _
                            FarPoint.Win.Spread.SpreadActions.MoveToNextRow)
        objInputMap = spd_都道府県別保険率.GetInputMap(FarPoint.Win.Spread.InputMapMode.WhenFocused)
        objInputMap.Put( _
                            New FarPoint.Win.Spread.Keystroke( _
                                System.Windows.Forms.Keys.Enter, _
                                System.Windows.Forms.Keys.None), _
                            FarPoint.Win.Spread.SpreadActions.MoveToNextRow)
        objInputMap = spd_都道府県別保険率.GetInputMap(FarPoint.Win.Spread.InputMapMode.WhenAncestorOfFocused)
        objInputMap.Put( _
                            New FarPoint.Win.Spread.Keystroke( _
                                System.Windows.Forms.Keys.Enter, _
                                System.Windows.Forms.Keys.None), _
                            FarPoint.Win.Spread.SpreadActions.MoveToNextRow)
        objInputMap = spd_所得税_表2.GetInputMap(FarPoint.Win.Spread.InputMapMode.WhenFocused)
        objInputMap.Put( _
                            New FarPoint.Win.Spread.Keystroke( _
                                System.Windows.Forms.Keys.Enter, _
                                System.Windows.Forms.Keys.None), _
                            FarPoint.Win.Spread.SpreadActions.MoveToNextRow)
        objInputMap = spd_所得税_表2.GetInputMap(FarPoint.Win.Spread.InputMapMode.WhenAncestorOfFocused)
        objInputMap.Put( _
                            New FarPoint.Win.Spread.Keystroke( _
                                System.Windows.Forms.Keys.Enter, _
                                System.Windows.Forms.Keys.None), _
                            FarPoint.Win.Spread.SpreadActions.MoveToNextRow)
        objInputMap = spd_所得税_表4.GetInputMap(FarPoint.Win.Spread.InputMapMode.WhenFocused)
        objInputMap.Put( _
                            New FarPoint.Win.Spread.Keystroke( _
                                System.Windows.Forms.Keys.Enter, _
                                System.Windows.Forms.Keys.None), _
                            FarPoint.Win.Spread.SpreadActions.MoveToNextRow)
        objInputMap = spd_所得税_表4.GetInputMap(FarPoint.Win.Spread.InputMapMode.WhenAncestorOfFocused)
        objInputMap.Put( _
                            New FarPoint.Win.Spread.Keystroke( _
                                System.Windows.Forms.Keys.Enter, _
                                System.Windows.Forms.Keys.None), _
                            FarPoint.Win.Spread.SpreadActions.MoveToNextRow)
        objInputMap = spd_厚生年金.GetInputMap(FarPoint.Win.Spread.InputMapMode.WhenFocused)
        objInputMap.Put( _
                            New FarPoint.Win.Spread.Keystroke( _
                                System.Windows.Forms.Keys.Enter, _
                                System.Windows.Forms.Keys.None), _
                            FarPoint.Win.Spread.SpreadActions.MoveToNextRow)
        objInputMap = spd_厚生年金.GetInputMap(FarPoint.Win.Spread.InputMapMode.WhenAncestorOfFocused)
        objInputMap.Put( _
                            New FarPoint.Win.Spread.Keystroke( _
                                System.Windows.Forms.Keys.Enter, _
                                System.Windows.Forms.Keys.None), _
                            FarPoint.Win.Spread.SpreadActions.MoveToNextRow)
        'コンボボックスセット
        Call Set_適用年月日()

        ' Cleared only after the combos are filled, so the SelectedIndex changes made in Set_適用年月日
        ' happen while the flag is still True.
        m_Local.blnDataLoad = False

    End Sub

    ''' <summary>
    ''' Fills the effective-date combo for one kind, or all four when int種別 is -1 (the default). The
    ''' loop index is used both as the 種別 value in the query and as the position in arryCombo, so
    ''' this relies on the enum values of 健康保険率 through 雇用保険率 being 0 through 3 in the array's
    ''' order.
    ''' </summary>
    Private Sub Set_適用年月日(Optional ByVal int種別 As Integer = -1)
        Dim arryCombo() As ComboBox = {cmb_適用年月_健康保険, cmb_適用年月_所得税, cmb_適用年月_厚生年金, cmb_適用年月_雇用保険}
        Dim int最初 As Integer = IIf(int種別 = -1, cls_ConstData.EN_計算率種別.健康保険率, int種別)
        Dim int最後 As Integer = IIf(int種別 = -1, cls_ConstData.EN_計算率種別.雇用保険率, int種別)
        Dim strSQL As String = ""
        Dim ds As DataSet = Nothing
        Dim intKey As Integer
        'SQLの作成
        For intKey = int最初 To int最後
            strSQL = String.Empty
            strSQL &= " SELECT 適用年月日"
            strSQL &= " FROM M_91_計算率適用日付 WHERE"
            strSQL &= "     有効FLG=0"
            strSQL &= " AND 削除済FLG=0"
            ' Only live, undeleted dates of this kind are read, newest first, so index 0 is the
            ' latest date.
            strSQL &= " AND 種別 = " & intKey & vbNewLine
            strSQL &= " ORDER BY "
            strSQL &= " 適用年月日 DESC"
            ds = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")
            arryCombo(intKey).Items.Clear()
            For intKey2 As Integer = 0 To ds.Tables(0).Rows.Count - 1
                Dim objListItem As New cls_PelnotraCommonFunction.ListItem
                ' The yyyymmdd integer is first formatted as 0000/00/00 (20161001 becomes
                ' 2016/10/01) and then shown as a Japanese-era year and month. Value keeps the raw
                ' integer.
                objListItem.Text = m_clsICF.WarekiFormat(Format(ds.Tables(0).Rows(intKey2).Item("適用年月日"), "0000/00/00"), "gggyy年M月")
                objListItem.Value = ds.Tables(0).Rows(intKey2).Item("適用年月日")
                arryCombo(intKey).Items.Add(objListItem)
            Next
            ' Selects the newest date when any exist; an empty result leaves the combo with no
            ' selection.
            If arryCombo(intKey).Items.Count > 0 Then arryCombo(intKey).SelectedIndex = 0
        Next
        If Not ds Is Nothing Then
            ds.Dispose()
            ds = Nothing
        End If
    End Sub

    Private Sub Clear_Form()

        Me.lbl_Message.Text = ""
        Me.m_Local.blnChangeFlg = False

    End Sub

    ''' <summary>
    ''' A zero date means nothing was chosen, so it stops with a warning before any query runs. str式
    ''' is spliced between 適用年月日 and the date in each loader's WHERE clause: "=" loads only that
    ''' exact date, while an operator such as "&lt;=" lets the loader fall back to the newest
    ''' earlier date.
    ''' </summary>
    Private Sub Disp_Data(ByVal enm種別 As cls_ConstData.EN_計算率種別, ByVal int適用保存日付 As Integer, Optional ByVal str式 As String = "=")
        If int適用保存日付 = 0 Then
            MessageBox.Show("適用年月を正しく入力してください", "確認", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If


        Select Case enm種別
            Case cls_ConstData.EN_計算率種別.健康保険率
                Call Disp_Data_健康保険(int適用保存日付, str式)
            Case cls_ConstData.EN_計算率種別.所得税率
                Call Disp_Data_所得税(int適用保存日付, str式)
            Case cls_ConstData.EN_計算率種別.雇用保険率
                Call Disp_Data_雇用保険(int適用保存日付, str式)
            Case cls_ConstData.EN_計算率種別.厚生年金
                Call Disp_Data_厚生年金(int適用保存日付, str式)
        End Select

    End Sub

    Private Sub Disp_Data_健康保険(ByVal int適用保存日付 As Integer, Optional ByVal str式 As String = "=")
        Dim strSQL As String = String.Empty
        Dim ds As DataSet
        Dim int適用保存日付実 As Integer
        With spd_保険1.ActiveSheet
            ' Cells are reset to 0 first so that values from a previously shown date don't remain
            ' where the new date has no row. This covers rows 0-1 in columns 4-6, and columns 0-3
            ' from row 5 down.
            .Cells(0, 4, 1, 6).Value = 0
            .Cells(5, 0, .RowCount - 1, 3).Value = 0
        End With
        strSQL &= " SELECT * "
        strSQL &= " FROM M_92_計算率 "
        strSQL &= " WHERE 適用年月日" & str式 & int適用保存日付
        strSQL &= "   AND 種別 = " & 0
        strSQL &= " ORDER BY 適用年月日 DESC"

        ds = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")
        ' Rows arrive newest first, so the first row's date is the one to show, and the loop stops
        ' at the first row with a different date. For example, with "<=" and 20170315, rows dated
        ' 20170301 and 20160401 yield only the 20170301 rows.
        int適用保存日付実 = 0
        If ds.Tables(0).Rows.Count > 0 Then
            int適用保存日付実 = ds.Tables(0).Rows(0)("適用年月日")
        End If
        For intKey As Integer = 0 To ds.Tables(0).Rows.Count - 1
            If int適用保存日付実 <> ds.Tables(0).Rows(intKey)("適用年月日") Then Exit For
            With ds.Tables(0).Rows(intKey)
                Dim int行, int列 As Integer

                int列 = .Item("列No")
                int行 = .Item("行No")

                ' Rows 0-4 receive the raw number; from row 5 on, each column gets its own format.
                If int行 <= 4 Then
                    spd_保険1.ActiveSheet.SetValue(int行, int列, ds.Tables(0).Rows(intKey)("数値"))
                    spd_保険1.ActiveSheet.SetValue(int行, int列, ds.Tables(0).Rows(intKey)("数値"))
                Else
                    Select Case int列
                        Case 0, 1
                            ' "#,###" turns 1234567 into 1,234,567 and turns a zero into an empty
                            ' string, while column 2's "#,##0" still shows 0.
                            spd_保険1.ActiveSheet.SetValue(int行, int列, Format(.Item("数値"), "#,###"))
                        Case 2
                            spd_保険1.ActiveSheet.SetValue(int行, int列, Format(.Item("数値"), "#,##0"))
                        Case 3
                            ' A zero in column 3 is shown as a slash followed by full-width spaces
                            ' instead of a number.
                            If m_clsICF.ValEx(.Item("数値").ToString) = 0 Then
                                spd_保険1.ActiveSheet.SetValue(int行, int列, "/　　　　")
                            Else
                                spd_保険1.ActiveSheet.SetValue(int行, int列, Format(.Item("数値"), "#,###"))
                            End If

                    End Select
                End If
            End With
        Next
        ds.Dispose()
        ds = Nothing

        ' Company 0's prefecture name becomes the combo text, and that text is used below as a
        ' column name in M_93_県別保険率.
        strSQL = " SELECT 保険料都道府県 FROM M_01_会社 WHERE 会社CD=0"
        ds = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")
        If ds.Tables(0).Rows.Count > 0 Then
            cmb_保険率都道府県.Text = ds.Tables(0).Rows(0).Item("保険料都道府県").ToString
        Else
            cmb_保険率都道府県.Text = ""

        End If
        ds.Dispose()
        ds = Nothing

        Dim str都道府県 As String = cmb_保険率都道府県.Text

        ' Always takes the single newest row on or before the date, whatever str式 is.
        strSQL = "SELECT TOP 1 * FROM M_93_県別保険率 WHERE 適用年月日<=" & int適用保存日付
        strSQL &= " ORDER BY 適用年月日 DESC"
        ds = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")
        With spd_都道府県別保険率.ActiveSheet
            ' Column 1 is zeroed so that an empty result leaves zeros rather than the previous
            ' date's rates.
            .Cells(0, 1, .RowCount - 1, 1).Value = 0
        End With

        If ds.Tables(0).Rows.Count > 0 Then
            ' Columns 1 to 47 of the row go to grid rows 0 to 46 in column order; column 0 of the
            ' row is not shown.
            For intKey As Integer = 1 To 47
                spd_都道府県別保険率.ActiveSheet.SetValue(intKey - 1, 1, ds.Tables(0).Rows(0)(intKey))
            Next

            If cmb_保険率都道府県.Text.Length > 0 Then
                Try
                    ' Looks up the column named after the prefecture text. If that throws, for
                    ' example because no such column exists, the error is ignored and cell (0,4)
                    ' keeps the 0 set at the start.
                    spd_保険1.ActiveSheet.SetText(0, 4, ds.Tables(0).Rows(0)(Me.cmb_保険率都道府県.Text))
                Catch ex As Exception

                End Try
            End If
        End If
        ds.Dispose()
        ds = Nothing
    End Sub

    Private Sub Disp_Data_所得税(ByVal int適用保存日付 As Integer, Optional ByVal str式 As String = "=")
        Dim strSQL As String = String.Empty
        Dim ds As DataSet
        Dim int適用保存日付実 As Integer
        Dim arryGrid() As FarPoint.Win.Spread.FpSpread = {spd_所得税_表2, spd_所得税_表4, spd_所得税_表5}
        For i As Integer = 0 To arryGrid.Length - 1
            arryGrid(i).SuspendLayout()
            ' Every row is hidden and every cell zeroed between SuspendLayout and ResumeLayout. A
            ' row becomes visible again only when data lands on it.
            arryGrid(i).ActiveSheet.Rows(0, arryGrid(i).ActiveSheet.RowCount - 1).Visible = False
            arryGrid(i).ActiveSheet.Cells(0, 0, arryGrid(i).ActiveSheet.RowCount - 1, arryGrid(i).ActiveSheet.ColumnCount - 1).Value = 0
            arryGrid(i).ResumeLayout()
        Next
        strSQL &= " SELECT * "
        strSQL &= " FROM M_92_計算率 "
        strSQL &= " WHERE 適用年月日" & str式 & int適用保存日付
        strSQL &= "   AND 種別 = " & 1
        strSQL &= " ORDER BY 適用年月日 DESC"

        ds = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")
        int適用保存日付実 = 0
        If ds.Tables(0).Rows.Count > 0 Then
            int適用保存日付実 = ds.Tables(0).Rows(0)("適用年月日")
        End If
        For intKey As Integer = 0 To ds.Tables(0).Rows.Count - 1
            If int適用保存日付実 <> ds.Tables(0).Rows(intKey)("適用年月日") Then Exit For
            With ds.Tables(0).Rows(intKey)

                ' 表No decides the grid. A 型区分CD of 0 means the number in 数値 is written; any other
                ' value means the text in 文字列 is written.
                Select Case .Item("表No")
                    Case EN_表No.所得税別表第2
                        If m_clsICF.ValEx(.Item("型区分CD").ToString) = 0 Then
                            spd_所得税_表2.ActiveSheet.SetValue(.Item("行No"), .Item("列No"), Format(.Item("数値"), "#,##0"))
                        Else
                            spd_所得税_表2.ActiveSheet.SetValue(.Item("行No"), .Item("列No"), .Item("文字列"))
                        End If
                        spd_所得税_表2.ActiveSheet.SetRowVisible(.Item("行No"), True)
                    Case EN_表No.所得税別表第4
                        If m_clsICF.ValEx(.Item("型区分CD").ToString) = 0 Then
                            Select Case .Item("列No")
                                Case 0
                                    ' In table 4, column 0 keeps the raw number, and its other
                                    ' columns are formatted with separators.
                                    spd_所得税_表4.ActiveSheet.SetValue(.Item("行No"), .Item("列No"), ds.Tables(0).Rows(intKey)("数値"))
                                Case Else
                                    spd_所得税_表4.ActiveSheet.SetValue(.Item("行No"), .Item("列No"), Format(.Item("数値"), "#,##0"))
                            End Select
                        Else
                            spd_所得税_表4.ActiveSheet.SetValue(.Item("行No"), .Item("列No"), .Item("文字列").ToString)
                        End If

                        spd_所得税_表4.ActiveSheet.SetRowVisible(.Item("行No"), True)
                    Case EN_表No.所得税別表第5
                        If m_clsICF.ValEx(.Item("型区分CD").ToString) = 0 Then
                            spd_所得税_表5.ActiveSheet.SetValue(.Item("行No"), .Item("列No"), ds.Tables(0).Rows(intKey)("数値"))
                        Else
                            spd_所得税_表5.ActiveSheet.SetValue(.Item("行No"), .Item("列No"), .Item("文字列").ToString)
                        End If

                        spd_所得税_表5.ActiveSheet.SetRowVisible(.Item("行No"), True)
                End Select
            End With

        Next
        ds.Dispose()
        ds = Nothing

        With spd_所得税_表2.ActiveSheet
            For K As Integer = 0 To .RowCount - 1
                If .GetRowVisible(K) Then
                End If
            Next
        End With

        With spd_所得税_表4.ActiveSheet
            For K As Integer = 0 To .RowCount - 1
                If .GetRowVisible(K) Then
                    ' Each visible row of table 4 is passed to Set_結合 for columns 1 through the
                    ' last.
                    Set_結合(spd_所得税_表4, K, 1, .ColumnCount - 1)
                End If
            Next
        End With


        ' If row 0 of a grid is still hidden, meaning no record landed on row 0, a fixed block is
        ' shown with the zeros set earlier. That block is rows 0 through 336 for table 2, 0
        ' through 17 for table 4, and 0 through 3 for table 5.
        For i As Integer = 0 To arryGrid.Length - 1
            Dim iCount As Integer = 0
            Select Case i
                Case 0
                    iCount = 336
                Case 1
                    iCount = 17
                Case 2
                    iCount = 3
            End Select
            If Not arryGrid(i).ActiveSheet.Rows(0).Visible Then
                arryGrid(i).ActiveSheet.Rows(0, iCount).Visible = True
            End If
        Next

    End Sub
    ''' <summary>
    ''' All kind-3 rows go to row 0 of spd_雇用保険 at their 列No; 行No is not read.
    ''' </summary>
    Private Sub Disp_Data_雇用保険(ByVal int適用保存日付 As Integer, Optional ByVal str式 As String = "=")
        Dim strSQL As String = String.Empty
        Dim ds As DataSet
        Dim int適用保存日付実 As Integer
        With spd_雇用保険.ActiveSheet
            ' Only columns 1-3 of row 0 are reset beforehand.
            .Cells(0, 1, 0, 3).Value = 0
        End With
        strSQL &= " SELECT * "
        strSQL &= " FROM M_92_計算率 "
        strSQL &= " WHERE 適用年月日" & str式 & int適用保存日付
        strSQL &= "   AND 種別 = " & 3
        strSQL &= " ORDER BY 適用年月日 DESC"

        ds = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")
        int適用保存日付実 = 0
        If ds.Tables(0).Rows.Count > 0 Then
            int適用保存日付実 = ds.Tables(0).Rows(0)("適用年月日")
        End If
        For intKey As Integer = 0 To ds.Tables(0).Rows.Count - 1
            If int適用保存日付実 <> ds.Tables(0).Rows(intKey)("適用年月日") Then Exit For
            With ds.Tables(0).Rows(intKey)
                Dim int列 As Integer
                int列 = .Item("列No")
                spd_雇用保険.ActiveSheet.SetValue(0, int列, ds.Tables(0).Rows(intKey)("数値"))
            End With
        Next
        ds.Dispose()
        ds = Nothing
    End Sub

    ''' <summary>
    ''' Follows the same flow as the health loader, but for kind 2 into spd_厚生年金 and without the
    ''' prefecture lookup.
    ''' </summary>
    Private Sub Disp_Data_厚生年金(ByVal int適用保存日付 As Integer, Optional ByVal str式 As String = "=")
        Dim strSQL As String = String.Empty
        Dim ds As DataSet
        Dim int適用保存日付実 As Integer

        With spd_厚生年金.ActiveSheet
            ' The last grid row is shown only when the requested yyyymmdd date is 20161001 or
            ' later. The test uses the requested date, not the date actually found.
            If int適用保存日付 >= 20161001 Then
                .SetRowVisible(.RowCount - 1, True)
            Else
                .SetRowVisible(.RowCount - 1, False)
            End If

            ' Resets rows 0-1 of column 4, and columns 0-3 from row 5 down.
            .Cells(0, 4, 1, 4).Value = 0
            .Cells(5, 0, spd_厚生年金.ActiveSheet.RowCount - 1, 3).Value = 0
        End With

        strSQL &= " SELECT * "
        strSQL &= " FROM M_92_計算率 "
        strSQL &= " WHERE 適用年月日" & str式 & int適用保存日付
        strSQL &= "   AND 種別 = " & 2
        strSQL &= " ORDER BY 適用年月日 DESC"

        ds = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")
        int適用保存日付実 = 0
        If ds.Tables(0).Rows.Count > 0 Then
            int適用保存日付実 = ds.Tables(0).Rows(0)("適用年月日")
        End If
        For intKey As Integer = 0 To ds.Tables(0).Rows.Count - 1
            If int適用保存日付実 <> ds.Tables(0).Rows(intKey)("適用年月日") Then Exit For
            With ds.Tables(0).Rows(intKey)
                Dim int行, int列 As Integer

                int列 = .Item("列No")
                int行 = .Item("行No")

                If int行 <= 4 Then
                    spd_厚生年金.ActiveSheet.SetValue(int行, int列, ds.Tables(0).Rows(intKey)("数値"))
                Else
                    Select Case int列
                        Case 0, 1
                            spd_厚生年金.ActiveSheet.SetValue(int行, int列, ds.Tables(0).Rows(intKey)("数値"))
                        Case 2
                            ' Columns 2 and 3 pass through ValEx before formatting, and a zero in
                            ' column 3 becomes the slash placeholder.
                            spd_厚生年金.ActiveSheet.SetValue(int行, int列, Format(m_clsICF.ValEx(ds.Tables(0).Rows(intKey)("数値")), "#,##0"))
                        Case 3
                            If m_clsICF.ValEx(.Item("数値").ToString) = 0 Then
                                spd_厚生年金.ActiveSheet.SetValue(int行, int列, "/　　　")
                            Else
                                spd_厚生年金.ActiveSheet.SetValue(int行, int列, Format(m_clsICF.ValEx(ds.Tables(0).Rows(intKey)("数値")), "#,###"))
                            End If

                    End Select
                End If

            End With
        Next
        ds.Dispose()
        ds = Nothing
    End Sub

    ''' <summary>
    ''' F9 clicks the register button and F12 clicks the close button. Keys pressed while a child
    ''' control has focus reach this handler only when the form's KeyPreview is on.
    ''' </summary>
    Private Sub frm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.F9
                Me.btn_登録.PerformClick()
            Case Keys.F12
                Me.btn_閉じる.PerformClick()
        End Select
    End Sub

End Class
