Partial Public Class rptSLY0500_給与明細印刷
    Inherits GrapeCity.ActiveReports.SectionReport

    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptSLY0500_給与明細印刷))
        '
        'Label14
        '
        Me.Label14.Top = 0.6875!
        Me.Label14.Width = 0.75!
        '
        'txt_出勤時間
        '
        Me.txt_出勤時間.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt_出勤時間.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_出勤時間.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt_出勤時間.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_出勤時間.DataField = "出勤時間"
        Me.txt_出勤時間.Height = 0.3125!
        Me.txt_出勤時間.Left = 3.05!
        Me.txt_出勤時間.Name = "txt_出勤時間"
        Me.txt_出勤時間.OutputFormat = resources.GetString("txt_出勤時間.OutputFormat")
        Me.txt_出勤時間.Style = "font-size: 10pt; text-align: center; vertical-align: middle"
        Me.txt_出勤時間.Text = "99"
        Me.txt_出勤時間.Top = 0.875!
        Me.txt_出勤時間.Width = 0.75!
        '
        'Label16
        '
        Me.Label16.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label16.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label16.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label16.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label16.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label16.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label16.Height = 0.1875!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 3.05!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "background-color: #C0C0FF; color: Blue; font-size: 8pt; text-align: center; verti" & _
            "cal-align: middle; ddo-char-set: 1"
        Me.Label16.Text = "出勤時間"
        Me.Label16.Top = 0.6875!
        Me.Label16.Width = 0.75!
        '
        'txt_有休残
        '
        Me.txt_有休残.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt_有休残.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_有休残.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt_有休残.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_有休残.DataField = "有休残日数"
        Me.txt_有休残.Height = 0.3125!
        Me.txt_有休残.Left = 2.585!
        Me.txt_有休残.Name = "txt_有休残"
        Me.txt_有休残.OutputFormat = resources.GetString("txt_有休残.OutputFormat")
        Me.txt_有休残.Style = "font-size: 10pt; text-align: center; vertical-align: middle"
        Me.txt_有休残.Text = "99.999"
        Me.txt_有休残.Top = 0.875!
        Me.txt_有休残.Width = 0.4583335!
        '
        'Label11
        '
        Me.Label11.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label11.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label11.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label11.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label11.Height = 0.1875!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 2.585!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "background-color: #C0C0FF; color: Blue; font-size: 8pt; text-align: center; verti" & _
            "cal-align: middle; ddo-char-set: 1"
        Me.Label11.Text = "有休残"
        Me.Label11.Top = 0.6875!
        Me.Label11.Width = 0.4583335!
        '
        'txt_欠勤
        '
        Me.txt_欠勤.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt_欠勤.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_欠勤.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt_欠勤.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_欠勤.DataField = "欠勤日数"
        Me.txt_欠勤.Height = 0.3125!
        Me.txt_欠勤.Left = 2.115!
        Me.txt_欠勤.Name = "txt_欠勤"
        Me.txt_欠勤.OutputFormat = resources.GetString("txt_欠勤.OutputFormat")
        Me.txt_欠勤.Style = "font-size: 10pt; text-align: center; vertical-align: middle"
        Me.txt_欠勤.Text = "99"
        Me.txt_欠勤.Top = 0.875!
        Me.txt_欠勤.Width = 0.4583334!
        '
        'Label12
        '
        Me.Label12.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label12.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label12.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label12.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label12.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label12.Height = 0.1875!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 2.115!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "background-color: #C0C0FF; color: Blue; font-size: 8pt; text-align: center; verti" & _
            "cal-align: middle; ddo-char-set: 1"
        Me.Label12.Text = "欠勤"
        Me.Label12.Top = 0.6875!
        Me.Label12.Width = 0.4583335!
        '
        'txt_有休
        '
        Me.txt_有休.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt_有休.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_有休.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt_有休.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_有休.DataField = "有休日数"
        Me.txt_有休.Height = 0.3125!
        Me.txt_有休.Left = 1.645833!
        Me.txt_有休.Name = "txt_有休"
        Me.txt_有休.OutputFormat = resources.GetString("txt_有休.OutputFormat")
        Me.txt_有休.Style = "font-size: 10pt; text-align: center; vertical-align: middle"
        Me.txt_有休.Text = "99.999"
        Me.txt_有休.Top = 0.875!
        Me.txt_有休.Width = 0.4583335!
        '
        'Label9
        '
        Me.Label9.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label9.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label9.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label9.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label9.Height = 0.1875!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 1.645833!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "background-color: #C0C0FF; color: Blue; font-size: 8pt; text-align: center; verti" & _
            "cal-align: middle; ddo-char-set: 1"
        Me.Label9.Text = "有休"
        Me.Label9.Top = 0.6875!
        Me.Label9.Width = 0.4583335!
        '
        'txt_特休
        '
        Me.txt_特休.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt_特休.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_特休.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt_特休.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_特休.DataField = "特休日数"
        Me.txt_特休.Height = 0.3125!
        Me.txt_特休.Left = 1.208333!
        Me.txt_特休.Name = "txt_特休"
        Me.txt_特休.OutputFormat = resources.GetString("txt_特休.OutputFormat")
        Me.txt_特休.Style = "font-size: 10pt; text-align: center; vertical-align: middle"
        Me.txt_特休.Text = "99"
        Me.txt_特休.Top = 0.875!
        Me.txt_特休.Width = 0.4583334!
        '
        'Label10
        '
        Me.Label10.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label10.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label10.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label10.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label10.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label10.Height = 0.1875!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 1.208333!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "background-color: #C0C0FF; color: Blue; font-size: 8pt; text-align: center; verti" & _
            "cal-align: middle; ddo-char-set: 1"
        Me.Label10.Text = "特休"
        Me.Label10.Top = 0.6875!
        Me.Label10.Width = 0.4583334!
        '
        'txt_休出
        '
        Me.txt_休出.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt_休出.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_休出.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt_休出.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_休出.DataField = "休出日数"
        Me.txt_休出.Height = 0.3125!
        Me.txt_休出.Left = 0.75!
        Me.txt_休出.Name = "txt_休出"
        Me.txt_休出.OutputFormat = resources.GetString("txt_休出.OutputFormat")
        Me.txt_休出.Style = "font-size: 10pt; text-align: center; vertical-align: middle"
        Me.txt_休出.Text = "99"
        Me.txt_休出.Top = 0.875!
        Me.txt_休出.Width = 0.4583334!
        '
        'Label2
        '
        Me.Label2.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label2.Height = 0.1875!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.75!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "background-color: #C0C0FF; color: Blue; font-size: 8pt; text-align: center; verti" & _
            "cal-align: middle; ddo-char-set: 1"
        Me.Label2.Text = "休出"
        Me.Label2.Top = 0.6875!
        Me.Label2.Width = 0.4583334!
        '
        'Label24
        '
        Me.Label24.Height = 0.25!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 0.125!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "color: White; font-size: 8pt; ddo-char-set: 1"
        Me.Label24.Text = "所"
        Me.Label24.Top = 0.125!
        Me.Label24.Width = 0.25!
        '
        'Label25
        '
        Me.Label25.Height = 0.125!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 0.125!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "color: White; font-size: 8pt; ddo-char-set: 1"
        Me.Label25.Text = "属"
        Me.Label25.Top = 0.25!
        Me.Label25.Width = 0.25!
        '
        'TextBox
        '
        Me.TextBox.DataField = "氏名"
        Me.TextBox.Height = 0.1875!
        Me.TextBox.Left = 2.125!
        Me.TextBox.Name = "TextBox"
        Me.TextBox.Style = "vertical-align: middle"
        Me.TextBox.Text = "TextBox"
        Me.TextBox.Top = 0.375!
        Me.TextBox.Width = 1.5625!
        '
        'Label26
        '
        Me.Label26.Height = 0.125!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 0.125!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "color: White; font-size: 8pt; ddo-char-set: 1"
        Me.Label26.Text = "氏"
        Me.Label26.Top = 0.375!
        Me.Label26.Width = 0.25!
        '
        'Label27
        '
        Me.Label27.Height = 0.125!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 0.125!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "color: White; font-size: 8pt; ddo-char-set: 1"
        Me.Label27.Text = "名"
        Me.Label27.Top = 0.5!
        Me.Label27.Width = 0.25!
        '
        'Label28
        '
        Me.Label28.Height = 0.1875!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 0.125!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "color: White; font-size: 9pt; vertical-align: middle; ddo-char-set: 1"
        Me.Label28.Text = "勤"
        Me.Label28.Top = 0.6875!
        Me.Label28.Width = 0.25!
        '
        'Label29
        '
        Me.Label29.Height = 0.375!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 0.125!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "color: White; font-size: 9pt; vertical-align: middle; ddo-char-set: 1"
        Me.Label29.Text = "怠"
        Me.Label29.Top = 0.75!
        Me.Label29.Width = 0.25!
        '
        'Label30
        '
        Me.Label30.Height = 0.1875!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 0.125!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "color: White; font-size: 9pt; vertical-align: middle; ddo-char-set: 1"
        Me.Label30.Text = "他"
        Me.Label30.Top = 1.0!
        Me.Label30.Width = 0.25!
        '
        'Label31
        '
        Me.Label31.Height = 0.375!
        Me.Label31.HyperLink = Nothing
        Me.Label31.Left = 0.0625!
        Me.Label31.Name = "Label31"
        Me.Label31.Style = "color: White; font-size: 11pt; text-align: center; vertical-align: middle; ddo-ch" & _
            "ar-set: 1"
        Me.Label31.Text = "支"
        Me.Label31.Top = 1.25!
        Me.Label31.Width = 0.25!
        '
        'Label32
        '
        Me.Label32.Height = 0.375!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 0.0625!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "color: White; font-size: 11pt; text-align: center; vertical-align: middle; ddo-ch" & _
            "ar-set: 1"
        Me.Label32.Text = "給"
        Me.Label32.Top = 1.75!
        Me.Label32.Width = 0.25!
        '
        'Label33
        '
        Me.Label33.Height = 0.375!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 0.0625!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "color: White; font-size: 11pt; text-align: center; vertical-align: middle; ddo-ch" & _
            "ar-set: 1"
        Me.Label33.Text = "控"
        Me.Label33.Top = 2.25!
        Me.Label33.Width = 0.25!
        '
        'Label34
        '
        Me.Label34.Height = 0.375!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 0.0625!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "color: White; font-size: 11pt; text-align: center; vertical-align: middle; ddo-ch" & _
            "ar-set: 1"
        Me.Label34.Text = "除"
        Me.Label34.Top = 2.75!
        Me.Label34.Width = 0.25!
        '
        'txt_年月
        '
        Me.txt_年月.Height = 0.2!
        Me.txt_年月.Left = 7.25!
        Me.txt_年月.Name = "txt_年月"
        Me.txt_年月.Style = "font-size: 12pt; text-align: left; ddo-char-set: 1"
        Me.txt_年月.Text = "平成22年12月分給与"
        Me.txt_年月.Top = 0.1875!
        Me.txt_年月.Width = 2.4375!
        '
        'lbl_会社名
        '
        Me.lbl_会社名.Height = 0.1875!
        Me.lbl_会社名.HyperLink = Nothing
        Me.lbl_会社名.Left = 7.25!
        Me.lbl_会社名.Name = "lbl_会社名"
        Me.lbl_会社名.Style = ""
        Me.lbl_会社名.Text = "会社名"
        Me.lbl_会社名.Top = 0.625!
        Me.lbl_会社名.Width = 2.4375!
        '
        'lbl_会社住所
        '
        Me.lbl_会社住所.Height = 0.3125!
        Me.lbl_会社住所.HyperLink = Nothing
        Me.lbl_会社住所.Left = 7.25!
        Me.lbl_会社住所.Name = "lbl_会社住所"
        Me.lbl_会社住所.Style = "font-size: 9pt"
        Me.lbl_会社住所.Text = "住所"
        Me.lbl_会社住所.Top = 0.8125!
        Me.lbl_会社住所.Width = 2.4375!
        '
        'txt_出勤
        '
        Me.txt_出勤.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt_出勤.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_出勤.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt_出勤.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_出勤.DataField = "出勤日数"
        Me.txt_出勤.Height = 0.3125!
        Me.txt_出勤.Left = 0.3125!
        Me.txt_出勤.Name = "txt_出勤"
        Me.txt_出勤.OutputFormat = resources.GetString("txt_出勤.OutputFormat")
        Me.txt_出勤.Style = "font-size: 10pt; text-align: center; vertical-align: middle"
        Me.txt_出勤.Text = "99"
        Me.txt_出勤.Top = 0.875!
        Me.txt_出勤.Width = 0.4375!
        '
        'Label3
        '
        Me.Label3.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label3.Height = 0.1875!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.3125!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "background-color: #C0C0FF; color: Blue; font-size: 8pt; text-align: center; verti" & _
            "cal-align: middle; ddo-char-set: 1"
        Me.Label3.Text = "出勤"
        Me.Label3.Top = 0.6875!
        Me.Label3.Width = 0.4375!
        '
        'Label18
        '
        Me.Label18.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label18.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label18.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label18.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label18.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label18.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label18.Height = 0.1875!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 5.3275!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "background-color: #C0C0FF; color: Blue; font-size: 9pt; text-align: center; verti" & _
            "cal-align: middle; ddo-char-set: 1"
        Me.Label18.Text = "休日出勤"
        Me.Label18.Top = 0.6875!
        Me.Label18.Width = 0.75!
        '
        'txt_深夜出勤時間
        '
        Me.txt_深夜出勤時間.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt_深夜出勤時間.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_深夜出勤時間.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt_深夜出勤時間.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.txt_深夜出勤時間.DataField = "深夜出勤時間"
        Me.txt_深夜出勤時間.Height = 0.3125!
        Me.txt_深夜出勤時間.Left = 6.0875!
        Me.txt_深夜出勤時間.Name = "txt_深夜出勤時間"
        Me.txt_深夜出勤時間.OutputFormat = resources.GetString("txt_深夜出勤時間.OutputFormat")
        Me.txt_深夜出勤時間.Style = "font-size: 10pt; text-align: center; vertical-align: middle"
        Me.txt_深夜出勤時間.Text = Nothing
        Me.txt_深夜出勤時間.Top = 0.875!
        Me.txt_深夜出勤時間.Width = 0.77!
        '
        'Label
        '
        Me.Label.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.Label.Height = 0.1875!
        Me.Label.HyperLink = Nothing
        Me.Label.Left = 6.088!
        Me.Label.Name = "Label"
        Me.Label.Style = "background-color: #C0C0FF; color: Blue; font-size: 9pt; text-align: center; verti" & _
            "cal-align: middle; ddo-char-set: 1"
        Me.Label.Text = "深夜"
        Me.Label.Top = 0.6875!
        Me.Label.Width = 0.77!
        '
        'lbl_年調還付金
        '
        Me.lbl_年調還付金.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_年調還付金.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_年調還付金.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_年調還付金.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_年調還付金.Height = 0.1875!
        Me.lbl_年調還付金.HyperLink = Nothing
        Me.lbl_年調還付金.Left = 4.0625!
        Me.lbl_年調還付金.Name = "lbl_年調還付金"
        Me.lbl_年調還付金.Style = "background-color: #C0C0FF; color: Blue; font-size: 8pt; text-align: center; verti" & _
            "cal-align: middle; ddo-char-set: 1"
        Me.lbl_年調還付金.Text = "年末調整還付金"
        Me.lbl_年調還付金.Top = 3.1875!
        Me.lbl_年調還付金.Width = 0.9375!
        '
        'txt_年調還付金
        '
        Me.txt_年調還付金.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt_年調還付金.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.txt_年調還付金.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt_年調還付金.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_年調還付金.DataField = "年末調整還付金"
        Me.txt_年調還付金.Height = 0.3125!
        Me.txt_年調還付金.Left = 4.0625!
        Me.txt_年調還付金.Name = "txt_年調還付金"
        Me.txt_年調還付金.OutputFormat = resources.GetString("txt_年調還付金.OutputFormat")
        Me.txt_年調還付金.Style = "font-size: 10pt; text-align: center; vertical-align: middle"
        Me.txt_年調還付金.Text = "99"
        Me.txt_年調還付金.Top = 3.375!
        Me.txt_年調還付金.Width = 0.9375!
        '
        'lbl_年調徴収金
        '
        Me.lbl_年調徴収金.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_年調徴収金.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_年調徴収金.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_年調徴収金.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_年調徴収金.Height = 0.1875!
        Me.lbl_年調徴収金.HyperLink = Nothing
        Me.lbl_年調徴収金.Left = 5.0!
        Me.lbl_年調徴収金.Name = "lbl_年調徴収金"
        Me.lbl_年調徴収金.Style = "background-color: #C0C0FF; color: Blue; font-size: 8pt; text-align: center; verti" & _
            "cal-align: middle; ddo-char-set: 1"
        Me.lbl_年調徴収金.Text = "年末調整徴収金"
        Me.lbl_年調徴収金.Top = 3.1875!
        Me.lbl_年調徴収金.Width = 0.9375!
        '
        'txt_年調徴収金
        '
        Me.txt_年調徴収金.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt_年調徴収金.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.txt_年調徴収金.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt_年調徴収金.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txt_年調徴収金.DataField = "年末調整徴収金"
        Me.txt_年調徴収金.Height = 0.3125!
        Me.txt_年調徴収金.Left = 5.0!
        Me.txt_年調徴収金.Name = "txt_年調徴収金"
        Me.txt_年調徴収金.OutputFormat = resources.GetString("txt_年調徴収金.OutputFormat")
        Me.txt_年調徴収金.Style = "font-size: 10pt; text-align: center; vertical-align: middle"
        Me.txt_年調徴収金.Text = "99"
        Me.txt_年調徴収金.Top = 3.375!
        Me.txt_年調徴収金.Width = 0.9375!
        '
        'TextBox59
        '
        Me.TextBox59.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox59.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.TextBox59.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox59.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox59.DataField = "差引支給額"
        Me.TextBox59.Height = 0.3125!
        Me.TextBox59.Left = 5.9375!
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.OutputFormat = resources.GetString("TextBox59.OutputFormat")
        Me.TextBox59.Style = "font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox59.Text = "99"
        Me.TextBox59.Top = 3.375!
        Me.TextBox59.Width = 0.9375!
        '
        'lbl_合計3
        '
        Me.lbl_合計3.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_合計3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_合計3.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_合計3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_合計3.Height = 0.1875!
        Me.lbl_合計3.HyperLink = Nothing
        Me.lbl_合計3.Left = 5.9375!
        Me.lbl_合計3.Name = "lbl_合計3"
        Me.lbl_合計3.Style = "background-color: #C0C0FF; color: Blue; font-size: 8pt; text-align: center; verti" & _
            "cal-align: middle; ddo-char-set: 1"
        Me.lbl_合計3.Text = "Label29"
        Me.lbl_合計3.Top = 3.1875!
        Me.lbl_合計3.Width = 0.9375!
        '
        'TextBox60
        '
        Me.TextBox60.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox60.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.TextBox60.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox60.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox60.DataField = "銀行1振込額"
        Me.TextBox60.Height = 0.3125!
        Me.TextBox60.Left = 6.875!
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.OutputFormat = resources.GetString("TextBox60.OutputFormat")
        Me.TextBox60.Style = "font-size: 10pt; text-align: center; vertical-align: middle"
        Me.TextBox60.Text = "99"
        Me.TextBox60.Top = 3.375!
        Me.TextBox60.Width = 0.9375!
        '
        'lbl_合計4
        '
        Me.lbl_合計4.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_合計4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_合計4.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_合計4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lbl_合計4.Height = 0.1875!
        Me.lbl_合計4.HyperLink = Nothing
        Me.lbl_合計4.Left = 6.875!
        Me.lbl_合計4.Name = "lbl_合計4"
        Me.lbl_合計4.Style = "background-color: #C0C0FF; color: Blue; font-size: 8pt; text-align: center; verti" & _
            "cal-align: middle; ddo-char-set: 1"
        Me.lbl_合計4.Text = "遅早時間"
        Me.lbl_合計4.Top = 3.1875!
        Me.lbl_合計4.Width = 0.9375!
        '
        'TextBox62
        '
        Me.TextBox62.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox62.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.TextBox62.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox62.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.ThickSolid
        Me.TextBox62.DataField = "現金支給額"
        Me.TextBox62.Height = 0.3125!
        Me.TextBox62.Left = 7.8125!
        Me.TextBox62.Name = "TextBox62"
    End Sub

End Class
