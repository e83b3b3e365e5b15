Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports GrapeCity.ActiveReports
Imports DDCssLib = GrapeCity.ActiveReports.Toolkit.CssStylesheet
Imports GrapeCity.ActiveReports.Extensibility.Rendering

Partial Public Class rptSLY0550_賃金台帳印刷
    Inherits GrapeCity.ActiveReports.SectionReport

#Region "ActiveReport Designer で生成されたコード"

    '注意事項:
    '   次のプロシージャは、ActiveReport Designer で必要です。
    'ActiveReport Designer を使用して変更できます。
    'コード エディターを使用しないでください。

    Private Sub InitializeComponentPart21()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptSLY0550_賃金台帳印刷))
        '
        'Line15
        '
        Me.Line15.Height = CType(7.62323!,Single)
        Me.Line15.Left = CType(7.972442!,Single)
        Me.Line15.LineWeight = CType(1!,Single)
        Me.Line15.Name = "Line15"
        Me.Line15.Top = CType(0.1797807!,Single)
        Me.Line15.Width = CType(0!,Single)
        Me.Line15.X1 = CType(7.972442!,Single)
        Me.Line15.X2 = CType(7.972442!,Single)
        Me.Line15.Y1 = CType(0.1797807!,Single)
        Me.Line15.Y2 = CType(7.80301!,Single)
        '
        'Line13
        '
        Me.Line13.Height = CType(7.62323!,Single)
        Me.Line13.Left = CType(8.6063!,Single)
        Me.Line13.LineWeight = CType(1!,Single)
        Me.Line13.Name = "Line13"
        Me.Line13.Top = CType(0.1797807!,Single)
        Me.Line13.Width = CType(0!,Single)
        Me.Line13.X1 = CType(8.6063!,Single)
        Me.Line13.X2 = CType(8.6063!,Single)
        Me.Line13.Y1 = CType(0.1797807!,Single)
        Me.Line13.Y2 = CType(7.80301!,Single)
        '
        'Line22
        '
        Me.Line22.Height = CType(7.62323!,Single)
        Me.Line22.Left = CType(9.196852!,Single)
        Me.Line22.LineWeight = CType(1!,Single)
        Me.Line22.Name = "Line22"
        Me.Line22.Top = CType(0.1797807!,Single)
        Me.Line22.Width = CType(0!,Single)
        Me.Line22.X1 = CType(9.196852!,Single)
        Me.Line22.X2 = CType(9.196852!,Single)
        Me.Line22.Y1 = CType(0.1797807!,Single)
        Me.Line22.Y2 = CType(7.80301!,Single)
        '
        'Line12
        '
        Me.Line12.Height = CType(7.62323!,Single)
        Me.Line12.Left = CType(7.338584!,Single)
        Me.Line12.LineWeight = CType(1!,Single)
        Me.Line12.Name = "Line12"
        Me.Line12.Top = CType(0.1797807!,Single)
        Me.Line12.Width = CType(0!,Single)
        Me.Line12.X1 = CType(7.338584!,Single)
        Me.Line12.X2 = CType(7.338584!,Single)
        Me.Line12.Y1 = CType(0.1797807!,Single)
        Me.Line12.Y2 = CType(7.80301!,Single)
        '
        'Line11
        '
        Me.Line11.Height = CType(7.62323!,Single)
        Me.Line11.Left = CType(6.704726!,Single)
        Me.Line11.LineWeight = CType(1!,Single)
        Me.Line11.Name = "Line11"
        Me.Line11.Top = CType(0.1797807!,Single)
        Me.Line11.Width = CType(0!,Single)
        Me.Line11.X1 = CType(6.704726!,Single)
        Me.Line11.X2 = CType(6.704726!,Single)
        Me.Line11.Y1 = CType(0.1797807!,Single)
        Me.Line11.Y2 = CType(7.80301!,Single)
        '
        'Line10
        '
        Me.Line10.Height = CType(7.62323!,Single)
        Me.Line10.Left = CType(6.070868!,Single)
        Me.Line10.LineWeight = CType(1!,Single)
        Me.Line10.Name = "Line10"
        Me.Line10.Top = CType(0.1797807!,Single)
        Me.Line10.Width = CType(0!,Single)
        Me.Line10.X1 = CType(6.070868!,Single)
        Me.Line10.X2 = CType(6.070868!,Single)
        Me.Line10.Y1 = CType(0.1797807!,Single)
        Me.Line10.Y2 = CType(7.80301!,Single)
        '
        'Line9
        '
        Me.Line9.Height = CType(7.62323!,Single)
        Me.Line9.Left = CType(5.437009!,Single)
        Me.Line9.LineWeight = CType(1!,Single)
        Me.Line9.Name = "Line9"
        Me.Line9.Top = CType(0.1797807!,Single)
        Me.Line9.Width = CType(0!,Single)
        Me.Line9.X1 = CType(5.437009!,Single)
        Me.Line9.X2 = CType(5.437009!,Single)
        Me.Line9.Y1 = CType(0.1797807!,Single)
        Me.Line9.Y2 = CType(7.80301!,Single)
        '
        'Line8
        '
        Me.Line8.Height = CType(7.62323!,Single)
        Me.Line8.Left = CType(4.803151!,Single)
        Me.Line8.LineWeight = CType(1!,Single)
        Me.Line8.Name = "Line8"
        Me.Line8.Top = CType(0.1797807!,Single)
        Me.Line8.Width = CType(0!,Single)
        Me.Line8.X1 = CType(4.803151!,Single)
        Me.Line8.X2 = CType(4.803151!,Single)
        Me.Line8.Y1 = CType(0.1797807!,Single)
        Me.Line8.Y2 = CType(7.80301!,Single)
        '
        'Line7
        '
        Me.Line7.Height = CType(7.62323!,Single)
        Me.Line7.Left = CType(4.169293!,Single)
        Me.Line7.LineWeight = CType(1!,Single)
        Me.Line7.Name = "Line7"
        Me.Line7.Top = CType(0.1797807!,Single)
        Me.Line7.Width = CType(0!,Single)
        Me.Line7.X1 = CType(4.169293!,Single)
        Me.Line7.X2 = CType(4.169293!,Single)
        Me.Line7.Y1 = CType(0.1797807!,Single)
        Me.Line7.Y2 = CType(7.80301!,Single)
        '
        'Line6
        '
        Me.Line6.Height = CType(7.62323!,Single)
        Me.Line6.Left = CType(3.535435!,Single)
        Me.Line6.LineWeight = CType(1!,Single)
        Me.Line6.Name = "Line6"
        Me.Line6.Top = CType(0.1797807!,Single)
        Me.Line6.Width = CType(0!,Single)
        Me.Line6.X1 = CType(3.535435!,Single)
        Me.Line6.X2 = CType(3.535435!,Single)
        Me.Line6.Y1 = CType(0.1797807!,Single)
        Me.Line6.Y2 = CType(7.80301!,Single)
        '
        'Line5
        '
        Me.Line5.Height = CType(7.62323!,Single)
        Me.Line5.Left = CType(2.901577!,Single)
        Me.Line5.LineWeight = CType(1!,Single)
        Me.Line5.Name = "Line5"
        Me.Line5.Top = CType(0.1797807!,Single)
        Me.Line5.Width = CType(0!,Single)
        Me.Line5.X1 = CType(2.901577!,Single)
        Me.Line5.X2 = CType(2.901577!,Single)
        Me.Line5.Y1 = CType(0.1797807!,Single)
        Me.Line5.Y2 = CType(7.80301!,Single)
        '
        'Line4
        '
        Me.Line4.Height = CType(7.62323!,Single)
        Me.Line4.Left = CType(2.267718!,Single)
        Me.Line4.LineWeight = CType(1!,Single)
        Me.Line4.Name = "Line4"
        Me.Line4.Top = CType(0.1797807!,Single)
        Me.Line4.Width = CType(0!,Single)
        Me.Line4.X1 = CType(2.267718!,Single)
        Me.Line4.X2 = CType(2.267718!,Single)
        Me.Line4.Y1 = CType(0.1797807!,Single)
        Me.Line4.Y2 = CType(7.80301!,Single)
        '
        'Line
        '
        Me.Line.Height = CType(7.62323!,Single)
        Me.Line.Left = CType(1.63386!,Single)
        Me.Line.LineWeight = CType(1!,Single)
        Me.Line.Name = "Line"
        Me.Line.Top = CType(0.1797807!,Single)
        Me.Line.Width = CType(0!,Single)
        Me.Line.X1 = CType(1.63386!,Single)
        Me.Line.X2 = CType(1.63386!,Single)
        Me.Line.Y1 = CType(0.1797807!,Single)
        Me.Line.Y2 = CType(7.80301!,Single)
        '
        'Line3
        '
        Me.Line3.Height = CType(0!,Single)
        Me.Line3.Left = CType(0.06250191!,Single)
        Me.Line3.LineWeight = CType(1!,Single)
        Me.Line3.Name = "Line3"
        Me.Line3.Top = CType(0.1797807!,Single)
        Me.Line3.Width = CType(11.04695!,Single)
        Me.Line3.X1 = CType(11.10945!,Single)
        Me.Line3.X2 = CType(0.06250191!,Single)
        Me.Line3.Y1 = CType(0.1797807!,Single)
        Me.Line3.Y2 = CType(0.1797807!,Single)
        '
        'Label8
        '
        Me.Label8.Height = CType(0.1338583!,Single)
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = CType(1.236616!,Single)
        Me.Label8.Name = "Label8"
        Me.Label8.ShrinkToFit = true
        Me.Label8.Style = "color: Blue; font-size: 9.75pt; text-align: center; vertical-align: middle; whit"& _ 
    "e-space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mode: nowr"& _ 
    "ap"
        Me.Label8.Text = "/"
        Me.Label8.Top = CType(6.866002!,Single)
        Me.Label8.Width = CType(0.1181103!,Single)
        '
        'Label18
        '
        Me.Label18.Height = CType(0.1338583!,Single)
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = CType(1.870081!,Single)
        Me.Label18.Name = "Label18"
        Me.Label18.ShrinkToFit = true
        Me.Label18.Style = "color: Blue; font-size: 9.75pt; text-align: center; vertical-align: middle; whit"& _ 
    "e-space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mode: nowr"& _ 
    "ap"
        Me.Label18.Text = "/"
        Me.Label18.Top = CType(6.866002!,Single)
        Me.Label18.Width = CType(0.1181103!,Single)
        '
        'Label20
        '
        Me.Label20.Height = CType(0.1338583!,Single)
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = CType(2.503939!,Single)
        Me.Label20.Name = "Label20"
        Me.Label20.ShrinkToFit = true
        Me.Label20.Style = "color: Blue; font-size: 9.75pt; text-align: center; vertical-align: middle; whit"& _ 
    "e-space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mode: nowr"& _ 
    "ap"
        Me.Label20.Text = "/"
        Me.Label20.Top = CType(6.866002!,Single)
        Me.Label20.Width = CType(0.1181103!,Single)
        '
        'Label21
        '
        Me.Label21.Height = CType(0.1338583!,Single)
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = CType(5.039372!,Single)
        Me.Label21.Name = "Label21"
        Me.Label21.ShrinkToFit = true
        Me.Label21.Style = "color: Blue; font-size: 9.75pt; text-align: center; vertical-align: middle; whit"& _ 
    "e-space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mode: nowr"& _ 
    "ap"
        Me.Label21.Text = "/"
        Me.Label21.Top = CType(6.866002!,Single)
        Me.Label21.Width = CType(0.1181103!,Single)
        '
        'Label22
        '
        Me.Label22.Height = CType(0.1338583!,Single)
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = CType(4.405514!,Single)
        Me.Label22.Name = "Label22"
        Me.Label22.ShrinkToFit = true
        Me.Label22.Style = "color: Blue; font-size: 9.75pt; text-align: center; vertical-align: middle; whit"& _ 
    "e-space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mode: nowr"& _ 
    "ap"
        Me.Label22.Text = "/"
        Me.Label22.Top = CType(6.866002!,Single)
        Me.Label22.Width = CType(0.1181103!,Single)
        '
        'Label23
        '
        Me.Label23.Height = CType(0.1338583!,Single)
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = CType(3.137797!,Single)
        Me.Label23.Name = "Label23"
        Me.Label23.ShrinkToFit = true
        Me.Label23.Style = "color: Blue; font-size: 9.75pt; text-align: center; vertical-align: middle; whit"& _ 
    "e-space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mode: nowr"& _ 
    "ap"
        Me.Label23.Text = "/"
        Me.Label23.Top = CType(6.866002!,Single)
        Me.Label23.Width = CType(0.1181103!,Single)
        '
        'Label24
        '
        Me.Label24.Height = CType(0.1338583!,Single)
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = CType(3.766144!,Single)
        Me.Label24.Name = "Label24"
        Me.Label24.ShrinkToFit = true
        Me.Label24.Style = "color: Blue; font-size: 9.75pt; text-align: center; vertical-align: middle; whit"& _ 
    "e-space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mode: nowr"& _ 
    "ap"
        Me.Label24.Text = "/"
        Me.Label24.Top = CType(6.866002!,Single)
        Me.Label24.Width = CType(0.1181103!,Single)
        '
        'Label25
        '
        Me.Label25.Height = CType(0.1338583!,Single)
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = CType(5.673231!,Single)
        Me.Label25.Name = "Label25"
        Me.Label25.ShrinkToFit = true
        Me.Label25.Style = "color: Blue; font-size: 9.75pt; text-align: center; vertical-align: middle; whit"& _ 
    "e-space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mode: nowr"& _ 
    "ap"
        Me.Label25.Text = "/"
        Me.Label25.Top = CType(6.866002!,Single)
        Me.Label25.Width = CType(0.1181103!,Single)
        '
        'Label26
        '
        Me.Label26.Height = CType(0.1338583!,Single)
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = CType(6.307089!,Single)
        Me.Label26.Name = "Label26"
        Me.Label26.ShrinkToFit = true
        Me.Label26.Style = "color: Blue; font-size: 9.75pt; text-align: center; vertical-align: middle; whit"& _ 
    "e-space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mode: nowr"& _ 
    "ap"
        Me.Label26.Text = "/"
        Me.Label26.Top = CType(6.866002!,Single)
        Me.Label26.Width = CType(0.1181103!,Single)
        '
        'Label27
        '
        Me.Label27.Height = CType(0.1338583!,Single)
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = CType(6.940947!,Single)
        Me.Label27.Name = "Label27"
        Me.Label27.ShrinkToFit = true
        Me.Label27.Style = "color: Blue; font-size: 9.75pt; text-align: center; vertical-align: middle; whit"& _ 
    "e-space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mode: nowr"& _ 
    "ap"
        Me.Label27.Text = "/"
        Me.Label27.Top = CType(6.866002!,Single)
        Me.Label27.Width = CType(0.1181103!,Single)
        '
        'Label28
        '
        Me.Label28.Height = CType(0.1338583!,Single)
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = CType(7.574806!,Single)
        Me.Label28.Name = "Label28"
        Me.Label28.ShrinkToFit = true
        Me.Label28.Style = "color: Blue; font-size: 9.75pt; text-align: center; vertical-align: middle; whit"& _ 
    "e-space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mode: nowr"& _ 
    "ap"
        Me.Label28.Text = "/"
        Me.Label28.Top = CType(6.866002!,Single)
        Me.Label28.Width = CType(0.1181103!,Single)
        '
        'Label29
        '
        Me.Label29.Height = CType(0.1338583!,Single)
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = CType(10.01969!,Single)
        Me.Label29.Name = "Label29"
        Me.Label29.ShrinkToFit = true
        Me.Label29.Style = "color: Blue; font-size: 9.75pt; text-align: center; vertical-align: middle; whit"& _ 
    "e-space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mode: nowr"& _ 
    "ap"
        Me.Label29.Text = "/"
        Me.Label29.Top = CType(6.866002!,Single)
        Me.Label29.Width = CType(0.1181103!,Single)
        '
        'Label30
        '
        Me.Label30.Height = CType(0.1338583!,Single)
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = CType(10.65355!,Single)
        Me.Label30.Name = "Label30"
        Me.Label30.ShrinkToFit = true
        Me.Label30.Style = "color: Blue; font-size: 9.75pt; text-align: center; vertical-align: middle; whit"& _ 
    "e-space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mode: nowr"& _ 
    "ap"
        Me.Label30.Text = "/"
        Me.Label30.Top = CType(6.866002!,Single)
        Me.Label30.Width = CType(0.1181103!,Single)
        '
        'Label31
        '
        Me.Label31.Height = CType(0.1338583!,Single)
        Me.Label31.HyperLink = Nothing
        Me.Label31.Left = CType(9.429136!,Single)
        Me.Label31.Name = "Label31"
        Me.Label31.ShrinkToFit = true
        Me.Label31.Style = "color: Blue; font-size: 9.75pt; text-align: center; vertical-align: middle; whit"& _ 
    "e-space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mode: nowr"& _ 
    "ap"
        Me.Label31.Text = "/"
        Me.Label31.Top = CType(6.866002!,Single)
        Me.Label31.Width = CType(0.1181103!,Single)
        '
        'Label33
        '
        Me.Label33.Height = CType(0.1338583!,Single)
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = CType(8.842523!,Single)
        Me.Label33.Name = "Label33"
        Me.Label33.ShrinkToFit = true
        Me.Label33.Style = "color: Blue; font-size: 9.75pt; text-align: center; vertical-align: middle; whit"& _ 
    "e-space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mode: nowr"& _ 
    "ap"
        Me.Label33.Text = "/"
        Me.Label33.Top = CType(6.866002!,Single)
        Me.Label33.Width = CType(0.1181103!,Single)
        '
        'Label34
        '
        Me.Label34.Height = CType(0.1338583!,Single)
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = CType(8.208664!,Single)
        Me.Label34.Name = "Label34"
        Me.Label34.ShrinkToFit = true
        Me.Label34.Style = "color: Blue; font-size: 9.75pt; text-align: center; vertical-align: middle; whit"& _ 
    "e-space: nowrap; ddo-char-set: 128; ddo-shrink-to-fit: true; ddo-wrap-mode: nowr"& _ 
    "ap"
        Me.Label34.Text = "/"
        Me.Label34.Top = CType(6.866002!,Single)
        Me.Label34.Width = CType(0.1181103!,Single)
        '
        'Line16
        '
        Me.Line16.Height = CType(0.0004999936!,Single)
        Me.Line16.Left = CType(0.07143044!,Single)
        Me.Line16.LineWeight = CType(1!,Single)
        Me.Line16.Name = "Line16"
        Me.Line16.Top = CType(0.4408386!,Single)
        Me.Line16.Width = CType(11.04695!,Single)
        Me.Line16.X1 = CType(11.11838!,Single)
        Me.Line16.X2 = CType(0.07143044!,Single)
        Me.Line16.Y1 = CType(0.4408386!,Single)
        Me.Line16.Y2 = CType(0.4413386!,Single)
        '
        'Line14
        '
        Me.Line14.Height = CType(7.62323!,Single)
        Me.Line14.Left = CType(11.10945!,Single)
        Me.Line14.LineWeight = CType(1!,Single)
        Me.Line14.Name = "Line14"
        Me.Line14.Top = CType(0.1797807!,Single)
        Me.Line14.Width = CType(0!,Single)
        Me.Line14.X1 = CType(11.10945!,Single)
        Me.Line14.X2 = CType(11.10945!,Single)
        Me.Line14.Y1 = CType(0.1797807!,Single)
        Me.Line14.Y2 = CType(7.80301!,Single)
        '
        'rptSLY0550_賃金台帳印刷
        '
        Me.MasterReport = false
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 11.16666!
        Me.Sections.Add(Me.Detail)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style:"& _ 
            " inherit; font-variant: inherit; font-weight: bold; font-size: 16pt; font-size-"& _ 
            "adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font"& _ 
            "-style: italic; font-variant: inherit; font-weight: bold; font-size: 14pt; font"& _ 
            "-size-adjust: inherit; font-stretch: inherit", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style:"& _ 
            " inherit; font-variant: inherit; font-weight: bold; font-size: 13pt; font-size-"& _ 
            "adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
        CType(Me.txt_合計控除5,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lbl_合計3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label4,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_4月課税支給額,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_1月支給合計,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lbl_合計1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_10月控除6,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_給与年,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label19,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label15,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label5,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_1月支給11,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lbl_支給11,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_1月支給12,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lbl_支給12,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_1月支給13,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lbl_支給13,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_1月支給14,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lbl_支給14,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_1月控除13,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lbl_支給20,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_1月支給20,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lbl_支給15,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lbl_支給16,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_1月控除2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lbl_支給17,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_1月控除4,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lbl_支給18,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_1月控除12,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lbl_支給19,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_1月支給15,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_1月支給16,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_1月支給17,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_1月支給18,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_1月控除15,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_1月支給19,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_1月控除3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_1月控除5,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_1月控除14,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_1月控除18,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lbl_控除11,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_1月控除1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lbl_控除12,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_1月控除7,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lbl_控除13,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_1月控除8,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lbl_控除14,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_1月控除17,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lbl_控除20,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_1月控除6,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lbl_控除15,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_1月控除9,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lbl_控除16,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_1月控除10,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lbl_控除17,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_1月控除11,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lbl_控除18,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_1月控除16,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lbl_控除19,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lbl_控除1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lbl_控除2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lbl_控除3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lbl_控除4,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lbl_控除10,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lbl_控除5,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lbl_控除6,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lbl_控除7,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lbl_控除8,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lbl_控除9,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_1月控除19,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_1月控除20,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lbl_合計2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_1月控除合計,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_1月差引合計,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_1月支給1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lbl_支給9,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_1月支給9,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lbl_支給8,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_1月支給8,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lbl_支給7,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_1月支給7,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lbl_支給6,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_1月支給6,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lbl_支給5,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_1月支給5,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lbl_支給10,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_1月支給10,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lbl_支給4,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_1月支給4,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lbl_支給3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_1月支給3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lbl_支給2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_1月支給2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lbl_支給1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lbl_10月,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lbl_9月,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lbl_8月,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lbl_7月,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lbl_6月,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lbl_5月,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lbl_4月,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lbl_3月,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lbl_2月,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lbl_1月,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lbl_12月,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lbl_11月,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_氏名,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label35,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lbl_台帳種類,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_2月支給11,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_2月支給12,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_2月支給13,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_2月支給14,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_2月控除13,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_2月支給20,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_2月支給合計,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_2月控除2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_2月控除4,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_2月控除12,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_2月支給15,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_2月支給16,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_2月支給17,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_2月支給18,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_2月控除15,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_2月支給19,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_2月控除3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_2月控除5,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_2月控除14,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_2月控除18,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_2月控除1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_2月控除7,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_2月控除8,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_2月控除17,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_2月控除6,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_2月控除9,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_2月控除10,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_2月控除11,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_2月控除16,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_2月控除19,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_2月控除20,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_2月控除合計,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_2月差引合計,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_2月支給1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_2月支給9,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_2月支給8,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_2月支給7,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_2月支給6,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_2月支給5,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_2月支給10,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_2月支給4,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_2月支給3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_2月支給2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_3月支給11,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_3月支給12,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_3月支給13,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_3月支給14,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_3月控除13,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_3月支給20,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_3月支給合計,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_3月控除2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_3月控除4,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_3月控除12,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_3月支給15,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_3月支給16,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_3月支給17,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_3月支給18,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_3月控除15,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_3月支給19,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_3月控除3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_3月控除5,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_3月控除14,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_3月控除18,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_3月控除1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_3月控除7,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_3月控除8,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_3月控除17,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_3月控除6,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_3月控除9,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_3月控除10,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_3月控除11,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_3月控除16,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_3月控除19,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_3月控除20,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_3月控除合計,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_3月差引合計,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_3月支給1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_3月支給9,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_3月支給8,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_3月支給7,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_3月支給6,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_3月支給5,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_3月支給10,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_3月支給4,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_3月支給3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_3月支給2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_4月支給11,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_4月支給12,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_4月支給13,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_4月支給14,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_4月控除13,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_4月支給20,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_4月支給合計,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_4月控除2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_4月控除4,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_4月控除12,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_4月支給15,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_4月支給16,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_4月支給17,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_4月支給18,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_4月控除15,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_4月支給19,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_4月控除3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_4月控除5,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_4月控除14,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_4月控除18,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_4月控除1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_4月控除7,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_4月控除8,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_4月控除17,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_4月控除6,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_4月控除9,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_4月控除10,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_4月控除11,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_4月控除16,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_4月控除19,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_4月控除20,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_4月控除合計,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_4月差引合計,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_4月支給1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_4月支給9,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_4月支給8,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_4月支給7,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_4月支給6,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_4月支給5,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_4月支給10,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_4月支給4,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_4月支給3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_4月支給2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_5月支給11,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_5月支給12,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_5月支給13,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_5月支給14,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_5月控除13,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_5月支給20,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_5月支給合計,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_5月控除2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_5月控除4,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_5月控除12,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_5月支給15,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_5月支給16,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_5月支給17,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_5月支給18,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_5月控除15,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_5月支給19,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_5月控除3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_5月控除5,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_5月控除14,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_5月控除18,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_5月控除1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_5月控除7,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_5月控除8,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_5月控除17,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_5月控除6,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_5月控除9,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_5月控除10,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_5月控除11,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_5月控除16,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_5月控除19,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_5月控除20,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_5月控除合計,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_5月差引合計,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_5月支給1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_5月支給9,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_5月支給8,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_5月支給7,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_5月支給6,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_5月支給5,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_5月支給10,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_5月支給4,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_5月支給3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_5月支給2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_6月支給11,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_6月支給12,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_6月支給13,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_6月支給14,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_6月控除13,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_6月支給20,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_6月支給合計,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_6月控除2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_6月控除4,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_6月控除12,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_6月支給15,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_6月支給16,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_6月支給17,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_6月支給18,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_6月控除15,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_6月支給19,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_6月控除3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_6月控除5,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_6月控除14,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_6月控除18,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_6月控除1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_6月控除7,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_6月控除8,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_6月控除17,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_6月控除6,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_6月控除9,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_6月控除10,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_6月控除11,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_6月控除16,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_6月控除19,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_6月控除20,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_6月控除合計,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_6月差引合計,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_6月支給1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_6月支給9,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_6月支給8,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_6月支給7,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_6月支給6,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_6月支給5,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_6月支給10,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_6月支給4,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_6月支給3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_6月支給2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_7月支給11,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_7月支給12,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_7月支給13,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_7月支給14,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_7月控除13,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_7月支給20,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_7月支給合計,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_7月控除2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_7月控除4,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_7月控除12,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_7月支給15,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_7月支給16,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_7月支給17,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_7月支給18,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_7月控除15,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_7月支給19,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_7月控除3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_7月控除5,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_7月控除14,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_7月控除18,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_7月控除1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_7月控除7,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_7月控除8,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_7月控除17,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_7月控除6,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_7月控除9,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_7月控除10,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_7月控除11,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_7月控除16,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_7月控除19,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_7月控除20,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_7月控除合計,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_7月差引合計,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_7月支給1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_7月支給9,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_7月支給8,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_7月支給7,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_7月支給6,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_7月支給5,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_7月支給10,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_7月支給4,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_7月支給3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_7月支給2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_8月支給11,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_8月支給12,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_8月支給13,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_8月支給14,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_8月控除13,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_8月支給20,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_8月支給合計,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_8月控除2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_8月控除4,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_8月控除12,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_8月支給15,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_8月支給16,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_8月支給17,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_8月支給18,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_8月控除15,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_8月支給19,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_8月控除3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_8月控除5,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_8月控除14,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_8月控除18,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_8月控除1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_8月控除7,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_8月控除8,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_8月控除17,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_8月控除6,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_8月控除9,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_8月控除10,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_8月控除11,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txt_8月控除16,System.ComponentModel.ISupportInitialize).EndInit
    End Sub

#End Region

End Class
