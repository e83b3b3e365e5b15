Partial Public Class rptSLY0550_賃金台帳印刷
    Inherits GrapeCity.ActiveReports.SectionReport

    Private Sub InitializeComponentPart15()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptSLY0550_賃金台帳印刷))
        Me.txt_賞与1支給10.OutputFormat = resources.GetString("txt_賞与1支給10.OutputFormat")
        Me.txt_賞与1支給10.ShrinkToFit = True
        Me.txt_賞与1支給10.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; vertical-aligh" & _
    "t: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wra" & _
    "p-mode: nowrap"
        Me.txt_賞与1支給10.Text = "99"
        Me.txt_賞与1支給10.Top = 1.645564!
        Me.txt_賞与1支給10.Width = 0.5866142!
        Me.txt_賞与1支給4.DataField = "支給4"
        Me.txt_賞与1支給4.Height = 0.1338583!
        Me.txt_賞与1支給4.Left = 8.6063!
        Me.txt_賞与1支給4.Name = "txt_賞与1支給4"
        Me.txt_賞与1支給4.OutputFormat = resources.GetString("txt_賞与1支給4.OutputFormat")
        Me.txt_賞与1支給4.ShrinkToFit = True
        Me.txt_賞与1支給4.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与1支給4.Text = "99"
        Me.txt_賞与1支給4.Top = 0.8424134!
        Me.txt_賞与1支給4.Width = 0.5866142!
        Me.txt_賞与1支給3.DataField = "支給3"
        Me.txt_賞与1支給3.Height = 0.1338583!
        Me.txt_賞与1支給3.Left = 8.6063!
        Me.txt_賞与1支給3.Name = "txt_賞与1支給3"
        Me.txt_賞与1支給3.OutputFormat = resources.GetString("txt_賞与1支給3.OutputFormat")
        Me.txt_賞与1支給3.ShrinkToFit = True
        Me.txt_賞与1支給3.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与1支給3.Text = "99"
        Me.txt_賞与1支給3.Top = 0.7085551!
        Me.txt_賞与1支給3.Width = 0.5866142!
        Me.txt_賞与1支給2.DataField = "支給2"
        Me.txt_賞与1支給2.Height = 0.1338583!
        Me.txt_賞与1支給2.Left = 8.6063!
        Me.txt_賞与1支給2.Name = "txt_賞与1支給2"
        Me.txt_賞与1支給2.OutputFormat = resources.GetString("txt_賞与1支給2.OutputFormat")
        Me.txt_賞与1支給2.ShrinkToFit = True
        Me.txt_賞与1支給2.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与1支給2.Text = "99"
        Me.txt_賞与1支給2.Top = 0.5746969!
        Me.txt_賞与1支給2.Width = 0.5866142!
        Me.txt_賞与2支給11.DataField = "支給11"
        Me.txt_賞与2支給11.Height = 0.1338583!
        Me.txt_賞与2支給11.Left = 9.196852!
        Me.txt_賞与2支給11.Name = "txt_賞与2支給11"
        Me.txt_賞与2支給11.OutputFormat = resources.GetString("txt_賞与2支給11.OutputFormat")
        Me.txt_賞与2支給11.ShrinkToFit = True
        Me.txt_賞与2支給11.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与2支給11.Text = "99"
        Me.txt_賞与2支給11.Top = 1.779422!
        Me.txt_賞与2支給11.Width = 0.5866142!
        Me.txt_賞与2支給12.DataField = "支給12"
        Me.txt_賞与2支給12.Height = 0.1338583!
        Me.txt_賞与2支給12.Left = 9.196852!
        Me.txt_賞与2支給12.Name = "txt_賞与2支給12"
        Me.txt_賞与2支給12.OutputFormat = resources.GetString("txt_賞与2支給12.OutputFormat")
        Me.txt_賞与2支給12.ShrinkToFit = True
        Me.txt_賞与2支給12.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与2支給12.Text = "99"
        Me.txt_賞与2支給12.Top = 1.91328!
        Me.txt_賞与2支給12.Width = 0.5866142!
        Me.txt_賞与2支給13.DataField = "支給13"
        Me.txt_賞与2支給13.Height = 0.1338583!
        Me.txt_賞与2支給13.Left = 9.196852!
        Me.txt_賞与2支給13.Name = "txt_賞与2支給13"
        Me.txt_賞与2支給13.OutputFormat = resources.GetString("txt_賞与2支給13.OutputFormat")
        Me.txt_賞与2支給13.ShrinkToFit = True
        Me.txt_賞与2支給13.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与2支給13.Text = "99"
        Me.txt_賞与2支給13.Top = 2.047137!
        Me.txt_賞与2支給13.Width = 0.5866142!
        Me.txt_賞与2支給14.DataField = "支給14"
        Me.txt_賞与2支給14.Height = 0.1338583!
        Me.txt_賞与2支給14.Left = 9.196852!
        Me.txt_賞与2支給14.Name = "txt_賞与2支給14"
        Me.txt_賞与2支給14.OutputFormat = resources.GetString("txt_賞与2支給14.OutputFormat")
        Me.txt_賞与2支給14.ShrinkToFit = True
        Me.txt_賞与2支給14.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与2支給14.Text = "99"
        Me.txt_賞与2支給14.Top = 2.180996!
        Me.txt_賞与2支給14.Width = 0.5866142!
        Me.txt_賞与2支給20.DataField = "支給15"
        Me.txt_賞与2支給20.Height = 0.1338583!
        Me.txt_賞与2支給20.Left = 9.196852!
        Me.txt_賞与2支給20.Name = "txt_賞与2支給20"
        Me.txt_賞与2支給20.OutputFormat = resources.GetString("txt_賞与2支給20.OutputFormat")
        Me.txt_賞与2支給20.ShrinkToFit = True
        Me.txt_賞与2支給20.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与2支給20.Text = "99"
        Me.txt_賞与2支給20.Top = 2.984146!
        Me.txt_賞与2支給20.Width = 0.5866142!
        Me.txt_賞与2支給15.DataField = "健康保険"
        Me.txt_賞与2支給15.Height = 0.1338583!
        Me.txt_賞与2支給15.Left = 9.196852!
        Me.txt_賞与2支給15.Name = "txt_賞与2支給15"
        Me.txt_賞与2支給15.OutputFormat = resources.GetString("txt_賞与2支給15.OutputFormat")
        Me.txt_賞与2支給15.ShrinkToFit = True
        Me.txt_賞与2支給15.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与2支給15.Text = "99"
        Me.txt_賞与2支給15.Top = 2.314855!
        Me.txt_賞与2支給15.Width = 0.5866142!
        Me.txt_賞与2支給16.DataField = "介護保険料"
        Me.txt_賞与2支給16.Height = 0.1338583!
        Me.txt_賞与2支給16.Left = 9.196852!
        Me.txt_賞与2支給16.Name = "txt_賞与2支給16"
        Me.txt_賞与2支給16.OutputFormat = resources.GetString("txt_賞与2支給16.OutputFormat")
        Me.txt_賞与2支給16.ShrinkToFit = True
        Me.txt_賞与2支給16.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与2支給16.Text = "99"
        Me.txt_賞与2支給16.Top = 2.448713!
        Me.txt_賞与2支給16.Width = 0.5866142!
        Me.txt_賞与2支給17.DataField = "厚生年金"
        Me.txt_賞与2支給17.Height = 0.1338583!
        Me.txt_賞与2支給17.Left = 9.196852!
        Me.txt_賞与2支給17.Name = "txt_賞与2支給17"
        Me.txt_賞与2支給17.OutputFormat = resources.GetString("txt_賞与2支給17.OutputFormat")
        Me.txt_賞与2支給17.ShrinkToFit = True
        Me.txt_賞与2支給17.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与2支給17.Text = "99"
        Me.txt_賞与2支給17.Top = 2.582571!
        Me.txt_賞与2支給17.Width = 0.5866142!
        Me.txt_賞与2支給18.DataField = "雇用保険料"
        Me.txt_賞与2支給18.Height = 0.1338583!
        Me.txt_賞与2支給18.Left = 9.196852!
        Me.txt_賞与2支給18.Name = "txt_賞与2支給18"
        Me.txt_賞与2支給18.OutputFormat = resources.GetString("txt_賞与2支給18.OutputFormat")
        Me.txt_賞与2支給18.ShrinkToFit = True
        Me.txt_賞与2支給18.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与2支給18.Text = "99"
        Me.txt_賞与2支給18.Top = 2.716429!
        Me.txt_賞与2支給18.Width = 0.5866142!
        Me.txt_賞与2支給19.DataField = "社会保険合計"
        Me.txt_賞与2支給19.Height = 0.1338583!
        Me.txt_賞与2支給19.Left = 9.196852!
        Me.txt_賞与2支給19.Name = "txt_賞与2支給19"
        Me.txt_賞与2支給19.OutputFormat = resources.GetString("txt_賞与2支給19.OutputFormat")
        Me.txt_賞与2支給19.ShrinkToFit = True
        Me.txt_賞与2支給19.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与2支給19.Text = "99"
        Me.txt_賞与2支給19.Top = 2.850287!
        Me.txt_賞与2支給19.Width = 0.5866142!
        Me.txt_賞与2支給1.DataField = "基本給"
        Me.txt_賞与2支給1.Height = 0.1338583!
        Me.txt_賞与2支給1.Left = 9.196852!
        Me.txt_賞与2支給1.Name = "txt_賞与2支給1"
        Me.txt_賞与2支給1.OutputFormat = resources.GetString("txt_賞与2支給1.OutputFormat")
        Me.txt_賞与2支給1.ShrinkToFit = True
        Me.txt_賞与2支給1.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与2支給1.Text = "99"
        Me.txt_賞与2支給1.Top = 0.4408386!
        Me.txt_賞与2支給1.Width = 0.5866142!
        Me.txt_賞与2支給9.DataField = "支給9"
        Me.txt_賞与2支給9.Height = 0.1338583!
        Me.txt_賞与2支給9.Left = 9.196852!
        Me.txt_賞与2支給9.Name = "txt_賞与2支給9"
        Me.txt_賞与2支給9.OutputFormat = resources.GetString("txt_賞与2支給9.OutputFormat")
        Me.txt_賞与2支給9.ShrinkToFit = True
        Me.txt_賞与2支給9.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与2支給9.Text = "99"
        Me.txt_賞与2支給9.Top = 1.511705!
        Me.txt_賞与2支給9.Width = 0.5866142!
        Me.txt_賞与2支給8.DataField = "支給8"
        Me.txt_賞与2支給8.Height = 0.1338583!
        Me.txt_賞与2支給8.Left = 9.196852!
        Me.txt_賞与2支給8.Name = "txt_賞与2支給8"
        Me.txt_賞与2支給8.OutputFormat = resources.GetString("txt_賞与2支給8.OutputFormat")
        Me.txt_賞与2支給8.ShrinkToFit = True
        Me.txt_賞与2支給8.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与2支給8.Text = "99"
        Me.txt_賞与2支給8.Top = 1.377847!
        Me.txt_賞与2支給8.Width = 0.5866142!
        Me.txt_賞与2支給7.DataField = "支給7"
        Me.txt_賞与2支給7.Height = 0.1338583!
        Me.txt_賞与2支給7.Left = 9.196852!
        Me.txt_賞与2支給7.Name = "txt_賞与2支給7"
        Me.txt_賞与2支給7.OutputFormat = resources.GetString("txt_賞与2支給7.OutputFormat")
        Me.txt_賞与2支給7.ShrinkToFit = True
        Me.txt_賞与2支給7.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与2支給7.Text = "99"
        Me.txt_賞与2支給7.Top = 1.243989!
        Me.txt_賞与2支給7.Width = 0.5866142!
        Me.txt_賞与2支給6.DataField = "支給6"
        Me.txt_賞与2支給6.Height = 0.1338583!
        Me.txt_賞与2支給6.Left = 9.196852!
        Me.txt_賞与2支給6.Name = "txt_賞与2支給6"
        Me.txt_賞与2支給6.OutputFormat = resources.GetString("txt_賞与2支給6.OutputFormat")
        Me.txt_賞与2支給6.ShrinkToFit = True
        Me.txt_賞与2支給6.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与2支給6.Text = "99"
        Me.txt_賞与2支給6.Top = 1.11013!
        Me.txt_賞与2支給6.Width = 0.5866142!
        Me.txt_賞与2支給5.DataField = "支給5"
        Me.txt_賞与2支給5.Height = 0.1338583!
        Me.txt_賞与2支給5.Left = 9.196852!
        Me.txt_賞与2支給5.Name = "txt_賞与2支給5"
        Me.txt_賞与2支給5.OutputFormat = resources.GetString("txt_賞与2支給5.OutputFormat")
        Me.txt_賞与2支給5.ShrinkToFit = True
        Me.txt_賞与2支給5.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与2支給5.Text = "99"
        Me.txt_賞与2支給5.Top = 0.9762716!
        Me.txt_賞与2支給5.Width = 0.5866142!
        Me.txt_賞与2支給10.DataField = "支給10"
        Me.txt_賞与2支給10.Height = 0.1338583!
        Me.txt_賞与2支給10.Left = 9.196852!
        Me.txt_賞与2支給10.Name = "txt_賞与2支給10"
        Me.txt_賞与2支給10.OutputFormat = resources.GetString("txt_賞与2支給10.OutputFormat")
        Me.txt_賞与2支給10.ShrinkToFit = True
        Me.txt_賞与2支給10.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; vertical-aligh" & _
    "t: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wra" & _
    "p-mode: nowrap"
        Me.txt_賞与2支給10.Text = "99"
        Me.txt_賞与2支給10.Top = 1.645564!
        Me.txt_賞与2支給10.Width = 0.5866142!
        Me.txt_賞与2支給4.DataField = "支給4"
        Me.txt_賞与2支給4.Height = 0.1338583!
        Me.txt_賞与2支給4.Left = 9.196852!
        Me.txt_賞与2支給4.Name = "txt_賞与2支給4"
        Me.txt_賞与2支給4.OutputFormat = resources.GetString("txt_賞与2支給4.OutputFormat")
        Me.txt_賞与2支給4.ShrinkToFit = True
        Me.txt_賞与2支給4.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与2支給4.Text = "99"
        Me.txt_賞与2支給4.Top = 0.8424134!
        Me.txt_賞与2支給4.Width = 0.5866142!
        Me.txt_賞与2支給3.DataField = "支給3"
        Me.txt_賞与2支給3.Height = 0.1338583!
        Me.txt_賞与2支給3.Left = 9.196852!
        Me.txt_賞与2支給3.Name = "txt_賞与2支給3"
        Me.txt_賞与2支給3.OutputFormat = resources.GetString("txt_賞与2支給3.OutputFormat")
        Me.txt_賞与2支給3.ShrinkToFit = True
        Me.txt_賞与2支給3.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与2支給3.Text = "99"
        Me.txt_賞与2支給3.Top = 0.7085551!
        Me.txt_賞与2支給3.Width = 0.5866142!
        Me.txt_賞与2支給2.DataField = "支給2"
        Me.txt_賞与2支給2.Height = 0.1338583!
        Me.txt_賞与2支給2.Left = 9.196852!
        Me.txt_賞与2支給2.Name = "txt_賞与2支給2"
        Me.txt_賞与2支給2.OutputFormat = resources.GetString("txt_賞与2支給2.OutputFormat")
        Me.txt_賞与2支給2.ShrinkToFit = True
        Me.txt_賞与2支給2.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与2支給2.Text = "99"
        Me.txt_賞与2支給2.Top = 0.5746969!
        Me.txt_賞与2支給2.Width = 0.5866142!
        Me.txt_賞与3支給11.DataField = "支給11"
        Me.txt_賞与3支給11.Height = 0.1338583!
        Me.txt_賞与3支給11.Left = 9.787403!
        Me.txt_賞与3支給11.Name = "txt_賞与3支給11"
        Me.txt_賞与3支給11.OutputFormat = resources.GetString("txt_賞与3支給11.OutputFormat")
        Me.txt_賞与3支給11.ShrinkToFit = True
        Me.txt_賞与3支給11.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与3支給11.Text = "99"
        Me.txt_賞与3支給11.Top = 1.779422!
        Me.txt_賞与3支給11.Width = 0.5866142!
        Me.txt_賞与3支給12.DataField = "支給12"
        Me.txt_賞与3支給12.Height = 0.1338583!
        Me.txt_賞与3支給12.Left = 9.787403!
        Me.txt_賞与3支給12.Name = "txt_賞与3支給12"
        Me.txt_賞与3支給12.OutputFormat = resources.GetString("txt_賞与3支給12.OutputFormat")
        Me.txt_賞与3支給12.ShrinkToFit = True
        Me.txt_賞与3支給12.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与3支給12.Text = "99"
        Me.txt_賞与3支給12.Top = 1.91328!
        Me.txt_賞与3支給12.Width = 0.5866142!
        Me.txt_賞与3支給13.DataField = "支給13"
        Me.txt_賞与3支給13.Height = 0.1338583!
        Me.txt_賞与3支給13.Left = 9.787403!
        Me.txt_賞与3支給13.Name = "txt_賞与3支給13"
        Me.txt_賞与3支給13.OutputFormat = resources.GetString("txt_賞与3支給13.OutputFormat")
        Me.txt_賞与3支給13.ShrinkToFit = True
        Me.txt_賞与3支給13.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与3支給13.Text = "99"
        Me.txt_賞与3支給13.Top = 2.047137!
        Me.txt_賞与3支給13.Width = 0.5866142!
        Me.txt_賞与3支給14.DataField = "支給14"
        Me.txt_賞与3支給14.Height = 0.1338583!
        Me.txt_賞与3支給14.Left = 9.787403!
        Me.txt_賞与3支給14.Name = "txt_賞与3支給14"
        Me.txt_賞与3支給14.OutputFormat = resources.GetString("txt_賞与3支給14.OutputFormat")
        Me.txt_賞与3支給14.ShrinkToFit = True
        Me.txt_賞与3支給14.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与3支給14.Text = "99"
        Me.txt_賞与3支給14.Top = 2.180996!
        Me.txt_賞与3支給14.Width = 0.5866142!
        Me.txt_賞与3支給20.DataField = "支給15"
        Me.txt_賞与3支給20.Height = 0.1338583!
        Me.txt_賞与3支給20.Left = 9.787403!
        Me.txt_賞与3支給20.Name = "txt_賞与3支給20"
        Me.txt_賞与3支給20.OutputFormat = resources.GetString("txt_賞与3支給20.OutputFormat")
        Me.txt_賞与3支給20.ShrinkToFit = True
        Me.txt_賞与3支給20.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与3支給20.Text = "99"
        Me.txt_賞与3支給20.Top = 2.984146!
        Me.txt_賞与3支給20.Width = 0.5866142!
        Me.txt_賞与3支給15.DataField = "健康保険"
        Me.txt_賞与3支給15.Height = 0.1338583!
        Me.txt_賞与3支給15.Left = 9.787403!
        Me.txt_賞与3支給15.Name = "txt_賞与3支給15"
        Me.txt_賞与3支給15.OutputFormat = resources.GetString("txt_賞与3支給15.OutputFormat")
        Me.txt_賞与3支給15.ShrinkToFit = True
        Me.txt_賞与3支給15.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与3支給15.Text = "99"
        Me.txt_賞与3支給15.Top = 2.314855!
        Me.txt_賞与3支給15.Width = 0.5866142!
        Me.txt_賞与3支給16.DataField = "介護保険料"
        Me.txt_賞与3支給16.Height = 0.1338583!
        Me.txt_賞与3支給16.Left = 9.787403!
        Me.txt_賞与3支給16.Name = "txt_賞与3支給16"
        Me.txt_賞与3支給16.OutputFormat = resources.GetString("txt_賞与3支給16.OutputFormat")
        Me.txt_賞与3支給16.ShrinkToFit = True
        Me.txt_賞与3支給16.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与3支給16.Text = "99"
        Me.txt_賞与3支給16.Top = 2.448713!
        Me.txt_賞与3支給16.Width = 0.5866142!
        Me.txt_賞与3支給17.DataField = "厚生年金"
        Me.txt_賞与3支給17.Height = 0.1338583!
        Me.txt_賞与3支給17.Left = 9.787403!
        Me.txt_賞与3支給17.Name = "txt_賞与3支給17"
        Me.txt_賞与3支給17.OutputFormat = resources.GetString("txt_賞与3支給17.OutputFormat")
        Me.txt_賞与3支給17.ShrinkToFit = True
        Me.txt_賞与3支給17.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与3支給17.Text = "99"
        Me.txt_賞与3支給17.Top = 2.582571!
        Me.txt_賞与3支給17.Width = 0.5866142!
        Me.txt_賞与3支給18.DataField = "雇用保険料"
        Me.txt_賞与3支給18.Height = 0.1338583!
        Me.txt_賞与3支給18.Left = 9.787403!
        Me.txt_賞与3支給18.Name = "txt_賞与3支給18"
        Me.txt_賞与3支給18.OutputFormat = resources.GetString("txt_賞与3支給18.OutputFormat")
        Me.txt_賞与3支給18.ShrinkToFit = True
        Me.txt_賞与3支給18.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与3支給18.Text = "99"
        Me.txt_賞与3支給18.Top = 2.716429!
        Me.txt_賞与3支給18.Width = 0.5866142!
        Me.txt_賞与3支給19.DataField = "社会保険合計"
        Me.txt_賞与3支給19.Height = 0.1338583!
        Me.txt_賞与3支給19.Left = 9.787403!
        Me.txt_賞与3支給19.Name = "txt_賞与3支給19"
        Me.txt_賞与3支給19.OutputFormat = resources.GetString("txt_賞与3支給19.OutputFormat")
        Me.txt_賞与3支給19.ShrinkToFit = True
        Me.txt_賞与3支給19.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与3支給19.Text = "99"
        Me.txt_賞与3支給19.Top = 2.850287!
        Me.txt_賞与3支給19.Width = 0.5866142!
        Me.txt_賞与3支給1.Height = 0.1338583!
        Me.txt_賞与3支給1.Left = 9.787403!
        Me.txt_賞与3支給1.Name = "txt_賞与3支給1"
        Me.txt_賞与3支給1.OutputFormat = resources.GetString("txt_賞与3支給1.OutputFormat")
        Me.txt_賞与3支給1.ShrinkToFit = True
        Me.txt_賞与3支給1.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与3支給1.Text = "99"
        Me.txt_賞与3支給1.Top = 0.4408386!
        Me.txt_賞与3支給1.Width = 0.5866142!
        Me.txt_賞与3支給9.DataField = "支給9"
        Me.txt_賞与3支給9.Height = 0.1338583!
        Me.txt_賞与3支給9.Left = 9.787403!
        Me.txt_賞与3支給9.Name = "txt_賞与3支給9"
        Me.txt_賞与3支給9.OutputFormat = resources.GetString("txt_賞与3支給9.OutputFormat")
        Me.txt_賞与3支給9.ShrinkToFit = True
        Me.txt_賞与3支給9.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与3支給9.Text = "99"
        Me.txt_賞与3支給9.Top = 1.511705!
        Me.txt_賞与3支給9.Width = 0.5866142!
        Me.txt_賞与3支給8.DataField = "支給8"
        Me.txt_賞与3支給8.Height = 0.1338583!
        Me.txt_賞与3支給8.Left = 9.787403!
        Me.txt_賞与3支給8.Name = "txt_賞与3支給8"
        Me.txt_賞与3支給8.OutputFormat = resources.GetString("txt_賞与3支給8.OutputFormat")
        Me.txt_賞与3支給8.ShrinkToFit = True
        Me.txt_賞与3支給8.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与3支給8.Text = "99"
        Me.txt_賞与3支給8.Top = 1.377847!
        Me.txt_賞与3支給8.Width = 0.5866142!
        Me.txt_賞与3支給7.DataField = "支給7"
        Me.txt_賞与3支給7.Height = 0.1338583!
        Me.txt_賞与3支給7.Left = 9.787403!
        Me.txt_賞与3支給7.Name = "txt_賞与3支給7"
        Me.txt_賞与3支給7.OutputFormat = resources.GetString("txt_賞与3支給7.OutputFormat")
        Me.txt_賞与3支給7.ShrinkToFit = True
        Me.txt_賞与3支給7.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与3支給7.Text = "99"
        Me.txt_賞与3支給7.Top = 1.243989!
        Me.txt_賞与3支給7.Width = 0.5866142!
        Me.txt_賞与3支給6.DataField = "支給6"
        Me.txt_賞与3支給6.Height = 0.1338583!
        Me.txt_賞与3支給6.Left = 9.787403!
        Me.txt_賞与3支給6.Name = "txt_賞与3支給6"
        Me.txt_賞与3支給6.OutputFormat = resources.GetString("txt_賞与3支給6.OutputFormat")
        Me.txt_賞与3支給6.ShrinkToFit = True
        Me.txt_賞与3支給6.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与3支給6.Text = "99"
        Me.txt_賞与3支給6.Top = 1.11013!
        Me.txt_賞与3支給6.Width = 0.5866142!
        Me.txt_賞与3支給5.DataField = "支給5"
        Me.txt_賞与3支給5.Height = 0.1338583!
        Me.txt_賞与3支給5.Left = 9.787403!
        Me.txt_賞与3支給5.Name = "txt_賞与3支給5"
        Me.txt_賞与3支給5.OutputFormat = resources.GetString("txt_賞与3支給5.OutputFormat")
        Me.txt_賞与3支給5.ShrinkToFit = True
        Me.txt_賞与3支給5.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与3支給5.Text = "99"
        Me.txt_賞与3支給5.Top = 0.9762716!
        Me.txt_賞与3支給5.Width = 0.5866142!
        Me.txt_賞与3支給10.DataField = "支給10"
        Me.txt_賞与3支給10.Height = 0.1338583!
        Me.txt_賞与3支給10.Left = 9.787403!
        Me.txt_賞与3支給10.Name = "txt_賞与3支給10"
        Me.txt_賞与3支給10.OutputFormat = resources.GetString("txt_賞与3支給10.OutputFormat")
        Me.txt_賞与3支給10.ShrinkToFit = True
        Me.txt_賞与3支給10.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; vertical-aligh" & _
    "t: middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wra" & _
    "p-mode: nowrap"
        Me.txt_賞与3支給10.Text = "99"
        Me.txt_賞与3支給10.Top = 1.645564!
        Me.txt_賞与3支給10.Width = 0.5866142!
        Me.txt_賞与3支給4.DataField = "支給4"
        Me.txt_賞与3支給4.Height = 0.1338583!
        Me.txt_賞与3支給4.Left = 9.787403!
        Me.txt_賞与3支給4.Name = "txt_賞与3支給4"
        Me.txt_賞与3支給4.OutputFormat = resources.GetString("txt_賞与3支給4.OutputFormat")
        Me.txt_賞与3支給4.ShrinkToFit = True
        Me.txt_賞与3支給4.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与3支給4.Text = "99"
        Me.txt_賞与3支給4.Top = 0.8424134!
        Me.txt_賞与3支給4.Width = 0.5866142!
        Me.txt_賞与3支給3.DataField = "支給3"
        Me.txt_賞与3支給3.Height = 0.1338583!
        Me.txt_賞与3支給3.Left = 9.787403!
        Me.txt_賞与3支給3.Name = "txt_賞与3支給3"
        Me.txt_賞与3支給3.OutputFormat = resources.GetString("txt_賞与3支給3.OutputFormat")
        Me.txt_賞与3支給3.ShrinkToFit = True
        Me.txt_賞与3支給3.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与3支給3.Text = "99"
        Me.txt_賞与3支給3.Top = 0.7085551!
        Me.txt_賞与3支給3.Width = 0.5866142!
        Me.txt_賞与3支給2.DataField = "支給2"
        Me.txt_賞与3支給2.Height = 0.1338583!
        Me.txt_賞与3支給2.Left = 9.787403!
        Me.txt_賞与3支給2.Name = "txt_賞与3支給2"
        Me.txt_賞与3支給2.OutputFormat = resources.GetString("txt_賞与3支給2.OutputFormat")
        Me.txt_賞与3支給2.ShrinkToFit = True
        Me.txt_賞与3支給2.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与3支給2.Text = "99"
        Me.txt_賞与3支給2.Top = 0.5746969!
        Me.txt_賞与3支給2.Width = 0.5866142!
        Me.txt_賞与1支給合計.DataField = "支給16"
        Me.txt_賞与1支給合計.Height = 0.1338583!
        Me.txt_賞与1支給合計.Left = 8.6063!
        Me.txt_賞与1支給合計.Name = "txt_賞与1支給合計"
        Me.txt_賞与1支給合計.OutputFormat = resources.GetString("txt_賞与1支給合計.OutputFormat")
        Me.txt_賞与1支給合計.ShrinkToFit = True
        Me.txt_賞与1支給合計.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与1支給合計.Text = "99"
        Me.txt_賞与1支給合計.Top = 3.251862!
        Me.txt_賞与1支給合計.Width = 0.5866142!
        Me.txt_賞与2支給合計.DataField = "支給16"
        Me.txt_賞与2支給合計.Height = 0.1338583!
        Me.txt_賞与2支給合計.Left = 9.196852!
        Me.txt_賞与2支給合計.Name = "txt_賞与2支給合計"
        Me.txt_賞与2支給合計.OutputFormat = resources.GetString("txt_賞与2支給合計.OutputFormat")
        Me.txt_賞与2支給合計.ShrinkToFit = True
        Me.txt_賞与2支給合計.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与2支給合計.Text = "99"
        Me.txt_賞与2支給合計.Top = 3.251862!
        Me.txt_賞与2支給合計.Width = 0.5866142!
        Me.txt_賞与3支給合計.DataField = "支給16"
        Me.txt_賞与3支給合計.Height = 0.1338583!
        Me.txt_賞与3支給合計.Left = 9.787403!
        Me.txt_賞与3支給合計.Name = "txt_賞与3支給合計"
        Me.txt_賞与3支給合計.OutputFormat = resources.GetString("txt_賞与3支給合計.OutputFormat")
        Me.txt_賞与3支給合計.ShrinkToFit = True
        Me.txt_賞与3支給合計.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与3支給合計.Text = "99"
        Me.txt_賞与3支給合計.Top = 3.251862!
        Me.txt_賞与3支給合計.Width = 0.5866142!
        Me.txt_賞与1控除13.DataField = "支給20"
        Me.txt_賞与1控除13.Height = 0.1338583!
        Me.txt_賞与1控除13.Left = 8.6063!
        Me.txt_賞与1控除13.Name = "txt_賞与1控除13"
        Me.txt_賞与1控除13.OutputFormat = resources.GetString("txt_賞与1控除13.OutputFormat")
        Me.txt_賞与1控除13.ShrinkToFit = True
        Me.txt_賞与1控除13.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; vertical-align" & _
    ": middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap" & _
    "-mode: nowrap"
        Me.txt_賞与1控除13.Text = "99"
        Me.txt_賞与1控除13.Top = 4.992019!
        Me.txt_賞与1控除13.Width = 0.5866142!
        Me.txt_賞与1控除2.DataField = "支給17"
        Me.txt_賞与1控除2.Height = 0.1338583!
        Me.txt_賞与1控除2.Left = 8.6063!
        Me.txt_賞与1控除2.Name = "txt_賞与1控除2"
        Me.txt_賞与1控除2.OutputFormat = resources.GetString("txt_賞与1控除2.OutputFormat")
        Me.txt_賞与1控除2.ShrinkToFit = True
        Me.txt_賞与1控除2.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与1控除2.Text = "99"
        Me.txt_賞与1控除2.Top = 3.519578!
        Me.txt_賞与1控除2.Width = 0.5866142!
        Me.txt_賞与1控除4.DataField = "支給18"
        Me.txt_賞与1控除4.Height = 0.1338583!
        Me.txt_賞与1控除4.Left = 8.6063!
        Me.txt_賞与1控除4.Name = "txt_賞与1控除4"
        Me.txt_賞与1控除4.OutputFormat = resources.GetString("txt_賞与1控除4.OutputFormat")
        Me.txt_賞与1控除4.ShrinkToFit = True
        Me.txt_賞与1控除4.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与1控除4.Text = "99"
        Me.txt_賞与1控除4.Top = 3.787294!
        Me.txt_賞与1控除4.Width = 0.5866142!
        Me.txt_賞与1控除12.DataField = "支給19"
        Me.txt_賞与1控除12.Height = 0.1338583!
        Me.txt_賞与1控除12.Left = 8.6063!
        Me.txt_賞与1控除12.Name = "txt_賞与1控除12"
        Me.txt_賞与1控除12.OutputFormat = resources.GetString("txt_賞与1控除12.OutputFormat")
        Me.txt_賞与1控除12.ShrinkToFit = True
        Me.txt_賞与1控除12.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与1控除12.Text = "99"
        Me.txt_賞与1控除12.Top = 4.85816!
        Me.txt_賞与1控除12.Width = 0.5866142!
        Me.txt_賞与1控除15.DataField = "控除10"
        Me.txt_賞与1控除15.Height = 0.1338583!
        Me.txt_賞与1控除15.Left = 8.6063!
        Me.txt_賞与1控除15.Name = "txt_賞与1控除15"
        Me.txt_賞与1控除15.OutputFormat = resources.GetString("txt_賞与1控除15.OutputFormat")
        Me.txt_賞与1控除15.ShrinkToFit = True
        Me.txt_賞与1控除15.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; vertical-align" & _
    ": middle; white-space: nowrap; ddo-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap" & _
    "-mode: nowrap"
        Me.txt_賞与1控除15.Text = "99"
        Me.txt_賞与1控除15.Top = 5.259735!
        Me.txt_賞与1控除15.Width = 0.5866142!
        Me.txt_賞与1控除3.DataField = "所得税"
        Me.txt_賞与1控除3.Height = 0.1338583!
        Me.txt_賞与1控除3.Left = 8.6063!
        Me.txt_賞与1控除3.Name = "txt_賞与1控除3"
        Me.txt_賞与1控除3.OutputFormat = resources.GetString("txt_賞与1控除3.OutputFormat")
        Me.txt_賞与1控除3.ShrinkToFit = True
        Me.txt_賞与1控除3.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与1控除3.Text = "99"
        Me.txt_賞与1控除3.Top = 3.653436!
        Me.txt_賞与1控除3.Width = 0.5866142!
        Me.txt_賞与1控除5.DataField = "住民税"
        Me.txt_賞与1控除5.Height = 0.1338583!
        Me.txt_賞与1控除5.Left = 8.6063!
        Me.txt_賞与1控除5.Name = "txt_賞与1控除5"
        Me.txt_賞与1控除5.OutputFormat = resources.GetString("txt_賞与1控除5.OutputFormat")
        Me.txt_賞与1控除5.ShrinkToFit = True
        Me.txt_賞与1控除5.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与1控除5.Text = "99"
        Me.txt_賞与1控除5.Top = 3.921153!
        Me.txt_賞与1控除5.Width = 0.5866142!
        Me.txt_賞与1控除14.DataField = "控除9"
        Me.txt_賞与1控除14.Height = 0.1338583!
        Me.txt_賞与1控除14.Left = 8.6063!
        Me.txt_賞与1控除14.Name = "txt_賞与1控除14"
        Me.txt_賞与1控除14.OutputFormat = resources.GetString("txt_賞与1控除14.OutputFormat")
        Me.txt_賞与1控除14.ShrinkToFit = True
        Me.txt_賞与1控除14.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与1控除14.Text = "99"
        Me.txt_賞与1控除14.Top = 5.125877!
        Me.txt_賞与1控除14.Width = 0.5866142!
        Me.txt_賞与1控除18.DataField = "控除11"
        Me.txt_賞与1控除18.Height = 0.1338583!
        Me.txt_賞与1控除18.Left = 8.6063!
        Me.txt_賞与1控除18.Name = "txt_賞与1控除18"
        Me.txt_賞与1控除18.OutputFormat = resources.GetString("txt_賞与1控除18.OutputFormat")
        Me.txt_賞与1控除18.ShrinkToFit = True
        Me.txt_賞与1控除18.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与1控除18.Text = "99"
        Me.txt_賞与1控除18.Top = 5.66131!
        Me.txt_賞与1控除18.Width = 0.5866142!
        Me.txt_賞与1控除1.DataField = "控除12"
        Me.txt_賞与1控除1.Height = 0.1338583!
        Me.txt_賞与1控除1.Left = 8.6063!
        Me.txt_賞与1控除1.Name = "txt_賞与1控除1"
        Me.txt_賞与1控除1.OutputFormat = resources.GetString("txt_賞与1控除1.OutputFormat")
        Me.txt_賞与1控除1.ShrinkToFit = True
        Me.txt_賞与1控除1.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与1控除1.Text = "99"
        Me.txt_賞与1控除1.Top = 3.38572!
        Me.txt_賞与1控除1.Width = 0.5866142!
        Me.txt_賞与1控除7.DataField = "控除13"
        Me.txt_賞与1控除7.Height = 0.1338583!
        Me.txt_賞与1控除7.Left = 8.6063!
        Me.txt_賞与1控除7.Name = "txt_賞与1控除7"
        Me.txt_賞与1控除7.OutputFormat = resources.GetString("txt_賞与1控除7.OutputFormat")
        Me.txt_賞与1控除7.ShrinkToFit = True
        Me.txt_賞与1控除7.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与1控除7.Text = "99"
        Me.txt_賞与1控除7.Top = 4.188869!
        Me.txt_賞与1控除7.Width = 0.5866142!
        Me.txt_賞与1控除8.DataField = "控除14"
        Me.txt_賞与1控除8.Height = 0.1338583!
        Me.txt_賞与1控除8.Left = 8.6063!
        Me.txt_賞与1控除8.Name = "txt_賞与1控除8"
        Me.txt_賞与1控除8.OutputFormat = resources.GetString("txt_賞与1控除8.OutputFormat")
        Me.txt_賞与1控除8.ShrinkToFit = True
        Me.txt_賞与1控除8.Style = "font-size: 8pt; text-align: right; vertical-align: middle; white-space: nowrap; dd" & _
    "o-char-set: 1; ddo-shrink-to-fit: true; ddo-wrap-mode: nowrap"
        Me.txt_賞与1控除8.Text = "99"
    End Sub
End Class
