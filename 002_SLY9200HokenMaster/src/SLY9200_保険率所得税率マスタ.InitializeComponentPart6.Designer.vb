Partial Class SLY9200_保険率所得税率マスタ
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SLY9200_保険率所得税率マスタ))
        Dim CurrencyCellType14 As FarPoint.Win.Spread.CellType.CurrencyCellType = New FarPoint.Win.Spread.CellType.CurrencyCellType()
        Dim TextCellType28 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType29 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType30 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType31 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType32 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType33 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType34 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType35 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType36 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType37 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType38 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType39 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType40 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType41 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType42 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType43 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim EnhancedColumnHeaderRenderer1 As FarPoint.Win.Spread.CellType.EnhancedColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.EnhancedColumnHeaderRenderer()
        Dim EnhancedColumnHeaderRenderer2 As FarPoint.Win.Spread.CellType.EnhancedColumnHeaderRenderer = New FarPoint.Win.Spread.CellType.EnhancedColumnHeaderRenderer()
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(2, 5).BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(2, 5).ColumnSpan = 2
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(2, 5).Value = "２人"
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(2, 7).BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(2, 7).ColumnSpan = 2
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(2, 7).Value = "３人"
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(2, 9).BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(2, 9).ColumnSpan = 2
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(2, 9).Value = "４人"
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(2, 11).BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(2, 11).ColumnSpan = 2
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(2, 11).Value = "５人"
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(2, 13).BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(2, 13).ColumnSpan = 2
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(2, 13).Value = "６人"
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(2, 15).BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(2, 15).ColumnSpan = 2
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(2, 15).Value = "７人以上"
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(3, 0).BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(3, 1).BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(3, 1).ColumnSpan = 16
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(3, 1).Value = "前 月 の 社 会 保 険 料 等 控 除 後 の 給 与 等 の 金 額"
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(3, 2).BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(3, 3).BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(3, 4).BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(3, 5).BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(3, 6).BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(3, 7).BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(3, 8).BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(4, 0).BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(4, 1).BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(4, 1).Value = "以上"
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(4, 2).BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(4, 2).Value = "未満"
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(4, 3).BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(4, 3).Value = "以上"
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(4, 4).BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(4, 4).Value = "未満"
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(4, 5).BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(4, 5).Value = "以上"
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(4, 6).BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(4, 6).Value = "未満"
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(4, 7).BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(4, 7).Value = "以上"
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(4, 8).BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(4, 8).Value = "未満"
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(4, 9).BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(4, 9).Value = "以上"
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(4, 9).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.General
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(4, 10).BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(4, 10).Value = "未満"
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(4, 11).BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(4, 11).Value = "以上"
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(4, 12).BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(4, 12).Value = "未満"
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(4, 13).BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(4, 13).Value = "以上"
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(4, 14).BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(4, 14).Value = "未満"
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(4, 15).BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(4, 15).Value = "以上"
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(4, 16).BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(4, 16).Value = "未満"
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(5, 0).BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(5, 0).Value = "％"
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(5, 1).BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(5, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(5, 1).Value = "千円"
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(5, 2).BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(5, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(5, 2).Value = "千円"
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(5, 3).BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(5, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(5, 3).Value = "千円"
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(5, 4).BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(5, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(5, 4).Value = "千円"
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(5, 5).BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(5, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(5, 5).Value = "千円"
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(5, 6).BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(5, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(5, 6).Value = "千円"
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(5, 7).BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(5, 7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(5, 7).Value = "千円"
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(5, 8).BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(5, 8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(5, 8).Value = "千円"
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(5, 9).BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(5, 9).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(5, 9).Value = "千円"
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(5, 10).BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(5, 10).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(5, 10).Value = "千円"
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(5, 11).BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(5, 11).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(5, 11).Value = "千円"
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(5, 12).BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(5, 12).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(5, 12).Value = "千円"
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(5, 13).BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(5, 13).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(5, 13).Value = "千円"
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(5, 14).BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(5, 14).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(5, 14).Value = "千円"
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(5, 15).BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(5, 15).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(5, 15).Value = "千円"
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(5, 16).BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(5, 16).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Cells.Get(5, 16).Value = "千円"
        Me.spd_所得税_表4_Sheet1.ColumnHeader.Rows.Get(3).Height = 40.0!
        CurrencyCellType14.DecimalPlaces = 3
        CurrencyCellType14.MaximumValue = New Decimal(New Integer() {1410065408, 2, 0, 196608})
        CurrencyCellType14.MinimumValue = New Decimal(New Integer() {1410065408, 2, 0, -2147287040})
        CurrencyCellType14.ShowCurrencySymbol = False
        Me.spd_所得税_表4_Sheet1.Columns.Get(0).CellType = CurrencyCellType14
        Me.spd_所得税_表4_Sheet1.Columns.Get(0).Label = "％"
        Me.spd_所得税_表4_Sheet1.Columns.Get(0).Width = 37.0!
        Me.spd_所得税_表4_Sheet1.Columns.Get(1).CellType = TextCellType28
        Me.spd_所得税_表4_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spd_所得税_表4_Sheet1.Columns.Get(1).Label = "千円"
        Me.spd_所得税_表4_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_所得税_表4_Sheet1.Columns.Get(1).Width = 46.0!
        Me.spd_所得税_表4_Sheet1.Columns.Get(2).CellType = TextCellType29
        Me.spd_所得税_表4_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spd_所得税_表4_Sheet1.Columns.Get(2).Label = "千円"
        Me.spd_所得税_表4_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_所得税_表4_Sheet1.Columns.Get(2).Width = 46.0!
        Me.spd_所得税_表4_Sheet1.Columns.Get(3).CellType = TextCellType30
        Me.spd_所得税_表4_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spd_所得税_表4_Sheet1.Columns.Get(3).Label = "千円"
        Me.spd_所得税_表4_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_所得税_表4_Sheet1.Columns.Get(3).Width = 46.0!
        Me.spd_所得税_表4_Sheet1.Columns.Get(4).CellType = TextCellType31
        Me.spd_所得税_表4_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spd_所得税_表4_Sheet1.Columns.Get(4).Label = "千円"
        Me.spd_所得税_表4_Sheet1.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_所得税_表4_Sheet1.Columns.Get(4).Width = 46.0!
        Me.spd_所得税_表4_Sheet1.Columns.Get(5).CellType = TextCellType32
        Me.spd_所得税_表4_Sheet1.Columns.Get(5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spd_所得税_表4_Sheet1.Columns.Get(5).Label = "千円"
        Me.spd_所得税_表4_Sheet1.Columns.Get(5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_所得税_表4_Sheet1.Columns.Get(5).Width = 46.0!
        Me.spd_所得税_表4_Sheet1.Columns.Get(6).CellType = TextCellType33
        Me.spd_所得税_表4_Sheet1.Columns.Get(6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spd_所得税_表4_Sheet1.Columns.Get(6).Label = "千円"
        Me.spd_所得税_表4_Sheet1.Columns.Get(6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_所得税_表4_Sheet1.Columns.Get(6).Width = 46.0!
        Me.spd_所得税_表4_Sheet1.Columns.Get(7).CellType = TextCellType34
        Me.spd_所得税_表4_Sheet1.Columns.Get(7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spd_所得税_表4_Sheet1.Columns.Get(7).Label = "千円"
        Me.spd_所得税_表4_Sheet1.Columns.Get(7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_所得税_表4_Sheet1.Columns.Get(7).Width = 46.0!
        Me.spd_所得税_表4_Sheet1.Columns.Get(8).CellType = TextCellType35
        Me.spd_所得税_表4_Sheet1.Columns.Get(8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spd_所得税_表4_Sheet1.Columns.Get(8).Label = "千円"
        Me.spd_所得税_表4_Sheet1.Columns.Get(8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_所得税_表4_Sheet1.Columns.Get(8).Width = 46.0!
        Me.spd_所得税_表4_Sheet1.Columns.Get(9).CellType = TextCellType36
        Me.spd_所得税_表4_Sheet1.Columns.Get(9).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spd_所得税_表4_Sheet1.Columns.Get(9).Label = "千円"
        Me.spd_所得税_表4_Sheet1.Columns.Get(9).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_所得税_表4_Sheet1.Columns.Get(9).Width = 46.0!
        Me.spd_所得税_表4_Sheet1.Columns.Get(10).CellType = TextCellType37
        Me.spd_所得税_表4_Sheet1.Columns.Get(10).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spd_所得税_表4_Sheet1.Columns.Get(10).Label = "千円"
        Me.spd_所得税_表4_Sheet1.Columns.Get(10).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_所得税_表4_Sheet1.Columns.Get(10).Width = 46.0!
        Me.spd_所得税_表4_Sheet1.Columns.Get(11).CellType = TextCellType38
        Me.spd_所得税_表4_Sheet1.Columns.Get(11).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spd_所得税_表4_Sheet1.Columns.Get(11).Label = "千円"
        Me.spd_所得税_表4_Sheet1.Columns.Get(11).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_所得税_表4_Sheet1.Columns.Get(11).Width = 46.0!
        Me.spd_所得税_表4_Sheet1.Columns.Get(12).CellType = TextCellType39
        Me.spd_所得税_表4_Sheet1.Columns.Get(12).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spd_所得税_表4_Sheet1.Columns.Get(12).Label = "千円"
        Me.spd_所得税_表4_Sheet1.Columns.Get(12).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_所得税_表4_Sheet1.Columns.Get(12).Width = 46.0!
        Me.spd_所得税_表4_Sheet1.Columns.Get(13).CellType = TextCellType40
        Me.spd_所得税_表4_Sheet1.Columns.Get(13).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spd_所得税_表4_Sheet1.Columns.Get(13).Label = "千円"
        Me.spd_所得税_表4_Sheet1.Columns.Get(13).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_所得税_表4_Sheet1.Columns.Get(13).Width = 46.0!
        Me.spd_所得税_表4_Sheet1.Columns.Get(14).CellType = TextCellType41
        Me.spd_所得税_表4_Sheet1.Columns.Get(14).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spd_所得税_表4_Sheet1.Columns.Get(14).Label = "千円"
        Me.spd_所得税_表4_Sheet1.Columns.Get(14).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_所得税_表4_Sheet1.Columns.Get(14).Width = 46.0!
        Me.spd_所得税_表4_Sheet1.Columns.Get(15).CellType = TextCellType42
        Me.spd_所得税_表4_Sheet1.Columns.Get(15).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spd_所得税_表4_Sheet1.Columns.Get(15).Label = "千円"
        Me.spd_所得税_表4_Sheet1.Columns.Get(15).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_所得税_表4_Sheet1.Columns.Get(15).Width = 46.0!
        Me.spd_所得税_表4_Sheet1.Columns.Get(16).CellType = TextCellType43
        Me.spd_所得税_表4_Sheet1.Columns.Get(16).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Right
        Me.spd_所得税_表4_Sheet1.Columns.Get(16).Label = "千円"
        Me.spd_所得税_表4_Sheet1.Columns.Get(16).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.spd_所得税_表4_Sheet1.Columns.Get(16).Width = 46.0!
        Me.spd_所得税_表4_Sheet1.RowHeader.Columns.Default.Resizable = True
        Me.spd_所得税_表4_Sheet1.Rows.Default.Height = 18.0!
        Me.spd_所得税_表4_Sheet1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.spd_所得税_表4_Sheet1.SelectionStyle = FarPoint.Win.Spread.SelectionStyles.SelectionColors
        Me.spd_所得税_表4_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label12.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.Name = "Label12"
        resources.ApplyResources(Me.cmb_適用年月_所得税, "cmb_適用年月_所得税")
        Me.cmb_適用年月_所得税.FormattingEnabled = True
        Me.cmb_適用年月_所得税.Name = "cmb_適用年月_所得税"
        '
        '都道府県別_健康保険率
        '
        Me.都道府県別_健康保険率.Controls.Add(Me.lbl_Msg4)
        Me.都道府県別_健康保険率.Controls.Add(Me.btn_都道府県_再取)
        Me.都道府県別_健康保険率.Controls.Add(Me.Label11)
        Me.都道府県別_健康保険率.Controls.Add(Me.lbl_適用年月_健康保険)
        Me.都道府県別_健康保険率.Controls.Add(Me.Label9)
        Me.都道府県別_健康保険率.Controls.Add(Me.spd_都道府県別保険率)
        resources.ApplyResources(Me.都道府県別_健康保険率, "都道府県別_健康保険率")
        Me.都道府県別_健康保険率.Name = "都道府県別_健康保険率"
        Me.都道府県別_健康保険率.UseVisualStyleBackColor = True
        '
        'lbl_Msg4
        '
        Me.lbl_Msg4.BackColor = System.Drawing.Color.LightGreen
        resources.ApplyResources(Me.lbl_Msg4, "lbl_Msg4")
        Me.lbl_Msg4.Name = "lbl_Msg4"
        '
        'btn_都道府県_再取
        '
        resources.ApplyResources(Me.btn_都道府県_再取, "btn_都道府県_再取")
        Me.btn_都道府県_再取.Name = "btn_都道府県_再取"
        Me.btn_都道府県_再取.UseVisualStyleBackColor = True
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.ForeColor = System.Drawing.Color.Red
        Me.Label11.Name = "Label11"
        '
        'lbl_適用年月_健康保険
        '
        Me.lbl_適用年月_健康保険.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbl_適用年月_健康保険, "lbl_適用年月_健康保険")
        Me.lbl_適用年月_健康保険.Name = "lbl_適用年月_健康保険"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label9.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        '
        'spd_都道府県別保険率
        '
        resources.ApplyResources(Me.spd_都道府県別保険率, "spd_都道府県別保険率")
        Me.spd_都道府県別保険率.BackColor = System.Drawing.SystemColors.Control
        Me.spd_都道府県別保険率.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.spd_都道府県別保険率.EditModeReplace = True
        Me.spd_都道府県別保険率.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.spd_都道府県別保険率.Name = "spd_都道府県別保険率"
        Me.spd_都道府県別保険率.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.spd_都道府県別保険率_Sheet1})
        Me.spd_都道府県別保険率.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        '
        'spd_都道府県別保険率_Sheet1
        '
        Me.spd_都道府県別保険率_Sheet1.Reset()
        Me.spd_都道府県別保険率_Sheet1.SheetName = "Sheet1"
        Me.spd_都道府県別保険率_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.spd_都道府県別保険率_Sheet1.ColumnCount = 2
        Me.spd_都道府県別保険率_Sheet1.RowCount = 47
        Me.spd_都道府県別保険率_Sheet1.Models = CType(resources.GetObject("spd_都道府県別保険率_Sheet1.Models"), FarPoint.Win.Spread.SheetView.DocumentModels)
        Me.spd_都道府県別保険率_Sheet1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.spd_都道府県別保険率_Sheet1.SelectionStyle = FarPoint.Win.Spread.SelectionStyles.SelectionColors
        '
        '雇用保険率
        '
        Me.雇用保険率.BackColor = System.Drawing.Color.LightSkyBlue
        Me.雇用保険率.Controls.Add(Me.lbl_Msg5)
        Me.雇用保険率.Controls.Add(Me.btn_雇用保険_再取)
        Me.雇用保険率.Controls.Add(Me.Label2)
        Me.雇用保険率.Controls.Add(Me.cmb_適用年月_雇用保険)
        Me.雇用保険率.Controls.Add(Me.spd_雇用保険)
        Me.雇用保険率.Controls.Add(Me.lbl_適用終了_雇用保険)
        Me.雇用保険率.Controls.Add(Me.Label10)
        Me.雇用保険率.Controls.Add(Me.lbl_適用開始_雇用保険)
        Me.雇用保険率.Controls.Add(Me.btn_新規作成_雇用保険)
        resources.ApplyResources(Me.雇用保険率, "雇用保険率")
        Me.雇用保険率.Name = "雇用保険率"
        Me.雇用保険率.UseVisualStyleBackColor = True
        '
        'lbl_Msg5
        '
        Me.lbl_Msg5.BackColor = System.Drawing.Color.LightGreen
        resources.ApplyResources(Me.lbl_Msg5, "lbl_Msg5")
        Me.lbl_Msg5.Name = "lbl_Msg5"
        '
        'btn_雇用保険_再取
        '
        resources.ApplyResources(Me.btn_雇用保険_再取, "btn_雇用保険_再取")
        Me.btn_雇用保険_再取.Name = "btn_雇用保険_再取"
        Me.btn_雇用保険_再取.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Orange
        Me.Label2.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'cmb_適用年月_雇用保険
        '
        resources.ApplyResources(Me.cmb_適用年月_雇用保険, "cmb_適用年月_雇用保険")
        Me.cmb_適用年月_雇用保険.FormattingEnabled = True
        Me.cmb_適用年月_雇用保険.Name = "cmb_適用年月_雇用保険"
        '
        '厚生年金
        '
        Me.厚生年金.BackColor = System.Drawing.Color.AliceBlue
        Me.厚生年金.Controls.Add(Me.lbl_Msg6)
        Me.厚生年金.Controls.Add(Me.btn_厚生年金_再取)
        Me.厚生年金.Controls.Add(Me.Label8)
        Me.厚生年金.Controls.Add(Me.cmb_適用年月_厚生年金)
        Me.厚生年金.Controls.Add(Me.spd_厚生年金)
        Me.厚生年金.Controls.Add(Me.lbl_適用終了_厚生年金)
        Me.厚生年金.Controls.Add(Me.Label7)
        Me.厚生年金.Controls.Add(Me.lbl_適用開始_厚生年金)
        Me.厚生年金.Controls.Add(Me.btn_新規作成_厚生年金)
        resources.ApplyResources(Me.厚生年金, "厚生年金")
        Me.厚生年金.Name = "厚生年金"
        Me.厚生年金.UseVisualStyleBackColor = True
        '
        'lbl_Msg6
        '
        Me.lbl_Msg6.BackColor = System.Drawing.Color.LightGreen
        resources.ApplyResources(Me.lbl_Msg6, "lbl_Msg6")
        Me.lbl_Msg6.Name = "lbl_Msg6"
        '
        'btn_厚生年金_再取
        '
        resources.ApplyResources(Me.btn_厚生年金_再取, "btn_厚生年金_再取")
        Me.btn_厚生年金_再取.Name = "btn_厚生年金_再取"
        Me.btn_厚生年金_再取.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Orange
        Me.Label8.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        '
        'cmb_適用年月_厚生年金
        '
        resources.ApplyResources(Me.cmb_適用年月_厚生年金, "cmb_適用年月_厚生年金")
        Me.cmb_適用年月_厚生年金.FormattingEnabled = True
        Me.cmb_適用年月_厚生年金.Name = "cmb_適用年月_厚生年金"
        '
        'btn_前回COPY
        '
        resources.ApplyResources(Me.btn_前回COPY, "btn_前回COPY")
        Me.btn_前回COPY.Name = "btn_前回COPY"
        Me.btn_前回COPY.UseVisualStyleBackColor = True
        '
        'btn_削除
        '
        resources.ApplyResources(Me.btn_削除, "btn_削除")
        Me.btn_削除.Name = "btn_削除"
        Me.btn_削除.UseVisualStyleBackColor = True
        '
        'btn_エクセル取込
        '
        resources.ApplyResources(Me.btn_エクセル取込, "btn_エクセル取込")
        Me.btn_エクセル取込.Name = "btn_エクセル取込"
        Me.btn_エクセル取込.UseVisualStyleBackColor = True
        '
        'btn_エクスポート
        '
        resources.ApplyResources(Me.btn_エクスポート, "btn_エクスポート")
        Me.btn_エクスポート.Name = "btn_エクスポート"
        Me.btn_エクスポート.UseVisualStyleBackColor = True
        '
        'spd_保険1_Sheet1
        '
        Me.spd_保険1_Sheet1.Reset()
        Me.spd_保険1_Sheet1.SheetName = "Sheet1"
        Me.spd_保険1_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.spd_保険1_Sheet1.ColumnCount = 7
        Me.spd_保険1_Sheet1.RowCount = 55
        Me.spd_保険1_Sheet1.FrozenRowCount = 5
        Me.spd_保険1_Sheet1.Models = CType(resources.GetObject("spd_保険1_Sheet1.Models"), FarPoint.Win.Spread.SheetView.DocumentModels)
        Me.spd_保険1_Sheet1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.spd_保険1_Sheet1.SelectionStyle = FarPoint.Win.Spread.SelectionStyles.SelectionColors
        '
        'spd_保険1
        '
        resources.ApplyResources(Me.spd_保険1, "spd_保険1")
        Me.spd_保険1.BackColor = System.Drawing.SystemColors.Control
        Me.spd_保険1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.spd_保険1.EditModeReplace = True
        Me.spd_保険1.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.spd_保険1.Name = "spd_保険1"
        Me.spd_保険1.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.spd_保険1_Sheet1})
        Me.spd_保険1.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.spd_保険1.SetViewportTopRow(0, 0, 5)
        Me.spd_保険1.SetActiveViewport(0, -1, 0)
        '
        'EnhancedColumnHeaderRenderer1
        '
        EnhancedColumnHeaderRenderer1.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(EnhancedColumnHeaderRenderer1, "EnhancedColumnHeaderRenderer1")
        EnhancedColumnHeaderRenderer1.ForeColor = System.Drawing.SystemColors.ControlText
        EnhancedColumnHeaderRenderer1.Name = "EnhancedColumnHeaderRenderer1"
        EnhancedColumnHeaderRenderer1.SelectedActiveBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        EnhancedColumnHeaderRenderer1.SelectedBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        EnhancedColumnHeaderRenderer1.SelectedGridLineColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        EnhancedColumnHeaderRenderer1.TextRotationAngle = 0.0R
        '
        'EnhancedColumnHeaderRenderer2
        '
        EnhancedColumnHeaderRenderer2.ActiveBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        EnhancedColumnHeaderRenderer2.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(EnhancedColumnHeaderRenderer2, "EnhancedColumnHeaderRenderer2")
        EnhancedColumnHeaderRenderer2.ForeColor = System.Drawing.SystemColors.ControlText
        EnhancedColumnHeaderRenderer2.Name = "EnhancedColumnHeaderRenderer2"
        EnhancedColumnHeaderRenderer2.NormalGridLineColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        EnhancedColumnHeaderRenderer2.SelectedActiveBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        EnhancedColumnHeaderRenderer2.SelectedBackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(240, Byte), Integer))
        EnhancedColumnHeaderRenderer2.SelectedGridLineColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        EnhancedColumnHeaderRenderer2.TextRotationAngle = 0.0R
        '
        '$this
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.Controls.Add(Me.btn_閉じる)
        Me.Controls.Add(Me.pBar)
        Me.Controls.Add(Me.btn_削除)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.btn_登録)
        Me.Controls.Add(Me.lbl_Message)
        Me.Controls.Add(Me.btn_前回COPY)
        Me.Controls.Add(Me.btn_エクセル取込)
        Me.Controls.Add(Me.btn_エクスポート)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "SLY9200_保険率所得税率マスタ"
        CType(Me.spd_雇用保険, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spd_雇用保険_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spd_厚生年金, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spd_厚生年金_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.健康保険料率.ResumeLayout(False)
        Me.所得税率.ResumeLayout(False)
        Me.Tab_所得税.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        CType(Me.spd_所得税_表2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spd_所得税_表2_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage8.ResumeLayout(False)
        CType(Me.spd_所得税_表5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spd_所得税_表5_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spd_所得税_表4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spd_所得税_表4_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.都道府県別_健康保険率.ResumeLayout(False)
        Me.都道府県別_健康保険率.PerformLayout()
        CType(Me.spd_都道府県別保険率, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spd_都道府県別保険率_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.雇用保険率.ResumeLayout(False)
        Me.厚生年金.ResumeLayout(False)
        CType(Me.spd_保険1_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spd_保険1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
