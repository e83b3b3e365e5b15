Partial Public Class rptSLY0500_給与明細印刷
    Inherits GrapeCity.ActiveReports.SectionReport

    'メモ: 以下のプロシージャは Active Reports Designer で必要です。
    'Active Reports Designer を使用して変更できます。
    'コード エディターを使用しないでください。

    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptSLY0500_給与明細印刷))
        Me.lbl_支給13.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_支給13.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_支給13.Height = 0.1875!
        Me.lbl_支給13.HyperLink = Nothing
        Me.lbl_支給13.Left = 2.1875!
        Me.lbl_支給13.Name = "lbl_支給13"
        Me.lbl_支給13.Style = "background-color: #C0C0FF; color: Blue; font-size: 8.25pt; text-align: center; ve" &
    "rtical-align: middle; ddo-char-set: 128"
        Me.lbl_支給13.Text = "Label36"
        Me.lbl_支給13.Top = 1.6875!
        Me.lbl_支給13.Width = 0.9375!
        '
        'TextBox29
        '
        Me.TextBox29.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox29.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox29.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox29.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox29.DataField = "支給14"
        Me.TextBox29.Height = 0.3125!
        Me.TextBox29.Left = 3.125!
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.OutputFormat = resources.GetString("TextBox29.OutputFormat")
        Me.TextBox29.Style = "font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox29.Text = "99"
        Me.TextBox29.Top = 1.875!
        Me.TextBox29.Width = 0.9375!
        '
        'lbl_支給14
        '
        Me.lbl_支給14.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_支給14.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_支給14.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_支給14.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_支給14.Height = 0.1875!
        Me.lbl_支給14.HyperLink = Nothing
        Me.lbl_支給14.Left = 3.125!
        Me.lbl_支給14.Name = "lbl_支給14"
        Me.lbl_支給14.Style = "background-color: #C0C0FF; color: Blue; font-size: 8.25pt; text-align: center; ve" &
    "rtical-align: middle; ddo-char-set: 128"
        Me.lbl_支給14.Text = "Label37"
        Me.lbl_支給14.Top = 1.6875!
        Me.lbl_支給14.Width = 0.9375!
        '
        'TextBox30
        '
        Me.TextBox30.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox30.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox30.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox30.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.TextBox30.DataField = "支給20"
        Me.TextBox30.Height = 0.3125!
        Me.TextBox30.Left = 8.75!
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.OutputFormat = resources.GetString("TextBox30.OutputFormat")
        Me.TextBox30.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: center; vertica" &
    "l-align: middle; ddo-char-set: 128"
        Me.TextBox30.Text = "99"
        Me.TextBox30.Top = 1.875!
        Me.TextBox30.Width = 0.9375!
        '
        'lbl_支給20
        '
        Me.lbl_支給20.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_支給20.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_支給20.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_支給20.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.lbl_支給20.Height = 0.1875!
        Me.lbl_支給20.HyperLink = Nothing
        Me.lbl_支給20.Left = 8.75!
        Me.lbl_支給20.Name = "lbl_支給20"
        Me.lbl_支給20.Style = "background-color: #C0C0FF; color: Blue; font-size: 8.25pt; text-align: center; ve" &
    "rtical-align: middle; ddo-char-set: 128"
        Me.lbl_支給20.Text = "特休"
        Me.lbl_支給20.Top = 1.6875!
        Me.lbl_支給20.Width = 0.9375!
        '
        'TextBox31
        '
        Me.TextBox31.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox31.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox31.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox31.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox31.DataField = "支給15"
        Me.TextBox31.Height = 0.3125!
        Me.TextBox31.Left = 4.0625!
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.OutputFormat = resources.GetString("TextBox31.OutputFormat")
        Me.TextBox31.Style = "font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox31.Text = "99"
        Me.TextBox31.Top = 1.875!
        Me.TextBox31.Width = 0.9375!
        '
        'lbl_支給15
        '
        Me.lbl_支給15.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_支給15.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_支給15.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_支給15.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_支給15.Height = 0.1875!
        Me.lbl_支給15.HyperLink = Nothing
        Me.lbl_支給15.Left = 4.0625!
        Me.lbl_支給15.Name = "lbl_支給15"
        Me.lbl_支給15.Style = "background-color: #C0C0FF; color: Blue; font-size: 8.25pt; text-align: center; ve" &
    "rtical-align: middle; ddo-char-set: 128"
        Me.lbl_支給15.Text = "Label29"
        Me.lbl_支給15.Top = 1.6875!
        Me.lbl_支給15.Width = 0.9375!
        '
        'TextBox32
        '
        Me.TextBox32.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox32.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox32.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox32.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox32.DataField = "支給16"
        Me.TextBox32.Height = 0.3125!
        Me.TextBox32.Left = 5.0!
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.OutputFormat = resources.GetString("TextBox32.OutputFormat")
        Me.TextBox32.Style = "font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox32.Text = "99"
        Me.TextBox32.Top = 1.875!
        Me.TextBox32.Width = 0.9375!
        '
        'lbl_支給16
        '
        Me.lbl_支給16.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_支給16.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_支給16.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_支給16.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_支給16.Height = 0.1875!
        Me.lbl_支給16.HyperLink = Nothing
        Me.lbl_支給16.Left = 5.0!
        Me.lbl_支給16.Name = "lbl_支給16"
        Me.lbl_支給16.Style = "background-color: #C0C0FF; color: Blue; font-size: 8.25pt; text-align: center; ve" &
    "rtical-align: middle; ddo-char-set: 128"
        Me.lbl_支給16.Text = "遅早時間"
        Me.lbl_支給16.Top = 1.6875!
        Me.lbl_支給16.Width = 0.9375!
        '
        'TextBox33
        '
        Me.TextBox33.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox33.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox33.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox33.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox33.DataField = "支給17"
        Me.TextBox33.Height = 0.3125!
        Me.TextBox33.Left = 5.9375!
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.OutputFormat = resources.GetString("TextBox33.OutputFormat")
        Me.TextBox33.Style = "font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox33.Text = "99"
        Me.TextBox33.Top = 1.875!
        Me.TextBox33.Width = 0.9375!
        '
        'lbl_支給17
        '
        Me.lbl_支給17.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_支給17.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_支給17.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_支給17.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_支給17.Height = 0.1875!
        Me.lbl_支給17.HyperLink = Nothing
        Me.lbl_支給17.Left = 5.9375!
        Me.lbl_支給17.Name = "lbl_支給17"
        Me.lbl_支給17.Style = "background-color: #C0C0FF; color: Blue; font-size: 8.25pt; text-align: center; ve" &
    "rtical-align: middle; ddo-char-set: 128"
        Me.lbl_支給17.Text = "遅早時間"
        Me.lbl_支給17.Top = 1.6875!
        Me.lbl_支給17.Width = 0.9375!
        '
        'TextBox34
        '
        Me.TextBox34.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox34.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox34.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox34.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox34.DataField = "支給18"
        Me.TextBox34.Height = 0.3125!
        Me.TextBox34.Left = 6.875!
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.OutputFormat = resources.GetString("TextBox34.OutputFormat")
        Me.TextBox34.Style = "font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox34.Text = "99"
        Me.TextBox34.Top = 1.875!
        Me.TextBox34.Width = 0.9375!
        '
        'lbl_支給18
        '
        Me.lbl_支給18.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_支給18.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_支給18.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_支給18.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_支給18.Height = 0.1875!
        Me.lbl_支給18.HyperLink = Nothing
        Me.lbl_支給18.Left = 6.875!
        Me.lbl_支給18.Name = "lbl_支給18"
        Me.lbl_支給18.Style = "background-color: #C0C0FF; color: Blue; font-size: 8.25pt; text-align: center; ve" &
    "rtical-align: middle; ddo-char-set: 128"
        Me.lbl_支給18.Text = "遅早時間"
        Me.lbl_支給18.Top = 1.6875!
        Me.lbl_支給18.Width = 0.9375!
        '
        'TextBox35
        '
        Me.TextBox35.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox35.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox35.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox35.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox35.DataField = "支給19"
        Me.TextBox35.Height = 0.3125!
        Me.TextBox35.Left = 7.8125!
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.OutputFormat = resources.GetString("TextBox35.OutputFormat")
        Me.TextBox35.Style = "font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox35.Text = "99"
        Me.TextBox35.Top = 1.875!
        Me.TextBox35.Width = 0.9375!
        '
        'lbl_支給19
        '
        Me.lbl_支給19.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_支給19.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_支給19.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_支給19.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_支給19.Height = 0.1875!
        Me.lbl_支給19.HyperLink = Nothing
        Me.lbl_支給19.Left = 7.8125!
        Me.lbl_支給19.Name = "lbl_支給19"
        Me.lbl_支給19.Style = "background-color: #C0C0FF; color: Blue; font-size: 8.25pt; text-align: center; ve" &
    "rtical-align: middle; ddo-char-set: 128"
        Me.lbl_支給19.Text = "遅早時間"
        Me.lbl_支給19.Top = 1.6875!
        Me.lbl_支給19.Width = 0.9375!
        '
        'TextBox36
        '
        Me.TextBox36.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox36.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox36.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox36.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox36.DataField = "=健康保険+介護保険料"
        Me.TextBox36.Height = 0.3125!
        Me.TextBox36.Left = 0.3125!
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.OutputFormat = resources.GetString("TextBox36.OutputFormat")
        Me.TextBox36.Style = "font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox36.Text = "99"
        Me.TextBox36.Top = 2.375!
        Me.TextBox36.Width = 0.9375!
        '
        'TextBox37
        '
        Me.TextBox37.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox37.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox37.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox37.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox37.DataField = "子供支援金"
        Me.TextBox37.Height = 0.3125!
        Me.TextBox37.Left = 1.25!
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.OutputFormat = resources.GetString("TextBox37.OutputFormat")
        Me.TextBox37.Style = "font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox37.Text = "99"
        Me.TextBox37.Top = 2.375!
        Me.TextBox37.Width = 0.9375!
        '
        'TextBox38
        '
        Me.TextBox38.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox38.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox38.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox38.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox38.DataField = "厚生年金"
        Me.TextBox38.Height = 0.3125!
        Me.TextBox38.Left = 2.1875!
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.OutputFormat = resources.GetString("TextBox38.OutputFormat")
        Me.TextBox38.Style = "font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox38.Text = "99"
        Me.TextBox38.Top = 2.375!
        Me.TextBox38.Width = 0.9375!
        '
        'TextBox39
        '
        Me.TextBox39.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox39.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox39.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox39.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox39.DataField = "雇用保険料"
        Me.TextBox39.Height = 0.3125!
        Me.TextBox39.Left = 3.125!
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.OutputFormat = resources.GetString("TextBox39.OutputFormat")
        Me.TextBox39.Style = "font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox39.Text = "99"
        Me.TextBox39.Top = 2.375!
        Me.TextBox39.Width = 0.9375!
        '
        'TextBox40
        '
        Me.TextBox40.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox40.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox40.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox40.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.TextBox40.DataField = "控除10"
        Me.TextBox40.Height = 0.3125!
        Me.TextBox40.Left = 8.75!
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.OutputFormat = resources.GetString("TextBox40.OutputFormat")
        Me.TextBox40.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: center; vertica" &
    "l-align: middle; ddo-char-set: 128"
        Me.TextBox40.Text = "99"
        Me.TextBox40.Top = 2.375!
        Me.TextBox40.Width = 0.9375!
        '
        'TextBox41
        '
        Me.TextBox41.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox41.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox41.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox41.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox41.DataField = "社会保険合計"
        Me.TextBox41.Height = 0.3125!
        Me.TextBox41.Left = 4.0625!
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.OutputFormat = resources.GetString("TextBox41.OutputFormat")
        Me.TextBox41.Style = "font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox41.Text = "99"
        Me.TextBox41.Top = 2.375!
        Me.TextBox41.Width = 0.9375!
        '
        'TextBox42
        '
        Me.TextBox42.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox42.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox42.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox42.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox42.DataField = "課税対象額"
        Me.TextBox42.Height = 0.3125!
        Me.TextBox42.Left = 5.0!
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.OutputFormat = resources.GetString("TextBox42.OutputFormat")
        Me.TextBox42.Style = "font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox42.Text = "99"
        Me.TextBox42.Top = 2.375!
        Me.TextBox42.Width = 0.9375!
        '
        'TextBox43
        '
        Me.TextBox43.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox43.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox43.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox43.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox43.DataField = "=所得税-定額減税控除"
        Me.TextBox43.Height = 0.3125!
        Me.TextBox43.Left = 5.9375!
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.OutputFormat = resources.GetString("TextBox43.OutputFormat")
        Me.TextBox43.Style = "font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox43.Text = "99"
        Me.TextBox43.Top = 2.375!
        Me.TextBox43.Width = 0.9375!
        '
        'TextBox44
        '
        Me.TextBox44.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox44.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox44.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox44.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox44.DataField = "住民税"
        Me.TextBox44.Height = 0.3125!
        Me.TextBox44.Left = 6.875!
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.OutputFormat = resources.GetString("TextBox44.OutputFormat")
        Me.TextBox44.Style = "font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox44.Text = "99"
        Me.TextBox44.Top = 2.375!
        Me.TextBox44.Width = 0.9375!
        '
        'TextBox45
        '
        Me.TextBox45.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox45.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox45.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox45.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox45.DataField = "控除9"
        Me.TextBox45.Height = 0.3125!
        Me.TextBox45.Left = 7.8125!
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.OutputFormat = resources.GetString("TextBox45.OutputFormat")
        Me.TextBox45.Style = "font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox45.Text = "99"
        Me.TextBox45.Top = 2.375!
        Me.TextBox45.Width = 0.9375!
        '
        'TextBox46
        '
        Me.TextBox46.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox46.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.TextBox46.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox46.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox46.DataField = "控除11"
        Me.TextBox46.Height = 0.3125!
        Me.TextBox46.Left = 0.3125!
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.OutputFormat = resources.GetString("TextBox46.OutputFormat")
        Me.TextBox46.Style = "font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox46.Text = "99"
        Me.TextBox46.Top = 2.875!
        Me.TextBox46.Width = 0.9375!
        '
        'lbl_控除11
        '
        Me.lbl_控除11.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_控除11.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_控除11.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_控除11.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_控除11.Height = 0.1875!
        Me.lbl_控除11.HyperLink = Nothing
        Me.lbl_控除11.Left = 0.3125!
        Me.lbl_控除11.Name = "lbl_控除11"
        Me.lbl_控除11.Style = "background-color: #C0C0FF; color: Blue; font-size: 8.25pt; text-align: center; ve" &
    "rtical-align: middle; ddo-char-set: 128"
        Me.lbl_控除11.Text = ""
        Me.lbl_控除11.Top = 2.6875!
        Me.lbl_控除11.Width = 0.9375!
        '
        'TextBox47
        '
        Me.TextBox47.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox47.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.TextBox47.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox47.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox47.DataField = "控除12"
        Me.TextBox47.Height = 0.3125!
        Me.TextBox47.Left = 1.25!
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.OutputFormat = resources.GetString("TextBox47.OutputFormat")
        Me.TextBox47.Style = "font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox47.Text = "99"
        Me.TextBox47.Top = 2.875!
        Me.TextBox47.Width = 0.9375!
        '
        'lbl_控除12
        '
        Me.lbl_控除12.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_控除12.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_控除12.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_控除12.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_控除12.Height = 0.1875!
        Me.lbl_控除12.HyperLink = Nothing
        Me.lbl_控除12.Left = 1.25!
        Me.lbl_控除12.Name = "lbl_控除12"
        Me.lbl_控除12.Style = "background-color: #C0C0FF; color: Blue; font-size: 8.25pt; text-align: center; ve" &
    "rtical-align: middle; ddo-char-set: 128"
        Me.lbl_控除12.Text = "Label35"
        Me.lbl_控除12.Top = 2.6875!
        Me.lbl_控除12.Width = 0.9375!
        '
        'TextBox48
        '
        Me.TextBox48.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox48.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox48.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox48.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox48.DataField = "控除13"
        Me.TextBox48.Height = 0.3125!
        Me.TextBox48.Left = 2.1875!
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.OutputFormat = resources.GetString("TextBox48.OutputFormat")
        Me.TextBox48.Style = "font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox48.Text = "99"
        Me.TextBox48.Top = 2.875!
        Me.TextBox48.Width = 0.9375!
        '
        'lbl_控除13
        '
        Me.lbl_控除13.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_控除13.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_控除13.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_控除13.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_控除13.Height = 0.1875!
        Me.lbl_控除13.HyperLink = Nothing
        Me.lbl_控除13.Left = 2.1875!
        Me.lbl_控除13.Name = "lbl_控除13"
        Me.lbl_控除13.Style = "background-color: #C0C0FF; color: Blue; font-size: 8.25pt; text-align: center; ve" &
    "rtical-align: middle; ddo-char-set: 128"
        Me.lbl_控除13.Text = "Label36"
        Me.lbl_控除13.Top = 2.6875!
        Me.lbl_控除13.Width = 0.9375!
        '
        'TextBox49
        '
        Me.TextBox49.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox49.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox49.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox49.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox49.DataField = "控除14"
        Me.TextBox49.Height = 0.3125!
        Me.TextBox49.Left = 3.125!
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.OutputFormat = resources.GetString("TextBox49.OutputFormat")
        Me.TextBox49.Style = "font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox49.Text = "99"
        Me.TextBox49.Top = 2.875!
        Me.TextBox49.Width = 0.9375!
        '
        'lbl_控除14
        '
        Me.lbl_控除14.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_控除14.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_控除14.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_控除14.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_控除14.Height = 0.1875!
        Me.lbl_控除14.HyperLink = Nothing
        Me.lbl_控除14.Left = 3.125!
        Me.lbl_控除14.Name = "lbl_控除14"
        Me.lbl_控除14.Style = "background-color: #C0C0FF; color: Blue; font-size: 8.25pt; text-align: center; ve" &
    "rtical-align: middle; ddo-char-set: 128"
        Me.lbl_控除14.Text = "Label37"
        Me.lbl_控除14.Top = 2.6875!
        Me.lbl_控除14.Width = 0.9375!
        '
        'TextBox50
        '
        Me.TextBox50.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox50.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.TextBox50.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox50.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.TextBox50.DataField = "控除20"
        Me.TextBox50.Height = 0.3125!
        Me.TextBox50.Left = 8.75!
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.OutputFormat = resources.GetString("TextBox50.OutputFormat")
        Me.TextBox50.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: center; vertica" &
    "l-align: middle; ddo-char-set: 128"
        Me.TextBox50.Text = "99"
        Me.TextBox50.Top = 2.875!
        Me.TextBox50.Width = 0.9375!
        '
        'lbl_控除20
        '
        Me.lbl_控除20.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_控除20.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_控除20.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_控除20.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.lbl_控除20.Height = 0.1875!
        Me.lbl_控除20.HyperLink = Nothing
        Me.lbl_控除20.Left = 8.75!
        Me.lbl_控除20.Name = "lbl_控除20"
        Me.lbl_控除20.Style = "background-color: #C0C0FF; color: Blue; font-size: 8.25pt; text-align: center; ve" &
    "rtical-align: middle; ddo-char-set: 128"
        Me.lbl_控除20.Text = "特休"
        Me.lbl_控除20.Top = 2.6875!
        Me.lbl_控除20.Width = 0.9375!
        '
        'TextBox51
        '
        Me.TextBox51.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox51.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox51.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox51.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox51.DataField = "控除15"
        Me.TextBox51.Height = 0.3125!
        Me.TextBox51.Left = 4.0625!
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.OutputFormat = resources.GetString("TextBox51.OutputFormat")
        Me.TextBox51.Style = "font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox51.Text = "99"
        Me.TextBox51.Top = 2.875!
        Me.TextBox51.Width = 0.9375!
        '
        'lbl_控除15
        '
        Me.lbl_控除15.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_控除15.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_控除15.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_控除15.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_控除15.Height = 0.1875!
        Me.lbl_控除15.HyperLink = Nothing
        Me.lbl_控除15.Left = 4.0625!
        Me.lbl_控除15.Name = "lbl_控除15"
        Me.lbl_控除15.Style = "background-color: #C0C0FF; color: Blue; font-size: 8.25pt; text-align: center; ve" &
    "rtical-align: middle; ddo-char-set: 128"
        Me.lbl_控除15.Text = "Label29"
        Me.lbl_控除15.Top = 2.6875!
        Me.lbl_控除15.Width = 0.9375!
        '
        'TextBox52
        '
        Me.TextBox52.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox52.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox52.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox52.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox52.DataField = "控除16"
        Me.TextBox52.Height = 0.3125!
        Me.TextBox52.Left = 5.0!
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.OutputFormat = resources.GetString("TextBox52.OutputFormat")
        Me.TextBox52.Style = "font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox52.Text = "99"
        Me.TextBox52.Top = 2.875!
        Me.TextBox52.Width = 0.9375!
        '
        'lbl_控除16
        '
        Me.lbl_控除16.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_控除16.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_控除16.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_控除16.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_控除16.Height = 0.1875!
        Me.lbl_控除16.HyperLink = Nothing
        Me.lbl_控除16.Left = 5.0!
        Me.lbl_控除16.Name = "lbl_控除16"
        Me.lbl_控除16.Style = "background-color: #C0C0FF; color: Blue; font-size: 8.25pt; text-align: center; ve" &
    "rtical-align: middle; ddo-char-set: 128"
        Me.lbl_控除16.Text = "遅早時間"
        Me.lbl_控除16.Top = 2.6875!
        Me.lbl_控除16.Width = 0.9375!
        '
        'TextBox53
        '
        Me.TextBox53.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox53.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox53.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox53.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox53.DataField = "控除17"
        Me.TextBox53.Height = 0.3125!
        Me.TextBox53.Left = 5.9375!
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.OutputFormat = resources.GetString("TextBox53.OutputFormat")
        Me.TextBox53.Style = "font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox53.Text = "99"
        Me.TextBox53.Top = 2.875!
        Me.TextBox53.Width = 0.9375!
        '
        'lbl_控除17
        '
        Me.lbl_控除17.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_控除17.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_控除17.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_控除17.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_控除17.Height = 0.1875!
        Me.lbl_控除17.HyperLink = Nothing
        Me.lbl_控除17.Left = 5.9375!
        Me.lbl_控除17.Name = "lbl_控除17"
        Me.lbl_控除17.Style = "background-color: #C0C0FF; color: Blue; font-size: 8.25pt; text-align: center; ve" &
    "rtical-align: middle; ddo-char-set: 128"
        Me.lbl_控除17.Text = "遅早時間"
        Me.lbl_控除17.Top = 2.6875!
        Me.lbl_控除17.Width = 0.9375!
        '
        'TextBox54
        '
        Me.TextBox54.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox54.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox54.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox54.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox54.DataField = "控除18"
        Me.TextBox54.Height = 0.3125!
        Me.TextBox54.Left = 6.875!
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.OutputFormat = resources.GetString("TextBox54.OutputFormat")
        Me.TextBox54.Style = "font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox54.Text = "99"
        Me.TextBox54.Top = 2.875!
        Me.TextBox54.Width = 0.9375!
        '
        'lbl_控除18
        '
        Me.lbl_控除18.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_控除18.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_控除18.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_控除18.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_控除18.Height = 0.1875!
        Me.lbl_控除18.HyperLink = Nothing
        Me.lbl_控除18.Left = 6.875!
        Me.lbl_控除18.Name = "lbl_控除18"
        Me.lbl_控除18.Style = "background-color: #C0C0FF; color: Blue; font-size: 8.25pt; text-align: center; ve" &
    "rtical-align: middle; ddo-char-set: 128"
        Me.lbl_控除18.Text = "遅早時間"
        Me.lbl_控除18.Top = 2.6875!
        Me.lbl_控除18.Width = 0.9375!
        '
        'TextBox55
        '
        Me.TextBox55.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox55.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox55.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox55.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox55.DataField = "控除19"
    End Sub

End Class
