''' <summary>
''' A dialog that edits, in place, a PageSettings object the caller passes through PageSetting.
''' PageSetting must be set before the form loads, because Load fills the paper, tray, orientation
''' and margin controls from it. AllowPaper and AllowOrientation are also read only at Load, where
''' they enable or disable their groups. OK validates the input with CheckInput and then writes the
''' choices back into the same object. The printer button writes the chosen printer name at once, so
''' Cancel does not undo it.
''' </summary>
Public Class Dia_PrintMargin

    Private m_AllowPaper As Boolean = True
    Private m_AllowOrientation As Boolean = True
    Private m_PrinterName As String = ""
    ''' <summary>
    ''' Holds the caller's own PageSettings reference, so every change made here is seen by the
    ''' caller.
    ''' </summary>
    Private m_Pageset As Printing.PageSettings
    Public WriteOnly Property AllowPaper() As Boolean
        Set(ByVal value As Boolean)
            m_AllowPaper = value
        End Set
    End Property

    Public WriteOnly Property AllowOrientation() As Boolean
        Set(ByVal value As Boolean)
            m_AllowOrientation = value
        End Set
    End Property

    Public Property PageSetting() As Printing.PageSettings
        Get
            Return m_Pageset
        End Get
        Set(ByVal value As Printing.PageSettings)
            m_Pageset = value
        End Set
    End Property

    '-----------------------------------------------------------------------------------
    '　機能：Initialize
    '　機能説明：初期化
    '　　引数：
    '　　戻り値：
    '　備考：
    '-----------------------------------------------------------------------------------
    Private Sub Dia_PrintMargin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim ps1 As Printing.PaperSize
        Dim bit As cls_PelnotraCommonFunction.ListItem
        Dim index As Integer
        Dim selectIndex As Integer = 0

        '用紙一覧をセット
        For Each ps1 In m_Pageset.PrinterSettings.PaperSizes
            bit = New cls_PelnotraCommonFunction.ListItem
            bit.Text = ps1.PaperName
            bit.Value = CType(ps1.Kind, Integer)
            ' selectIndex stays 0 when no paper's Kind number equals the page's RawKind, so the
            ' first paper is preselected.
            If CType(ps1.Kind, Integer) = m_Pageset.PaperSize.RawKind Then selectIndex = index
            cmbPaperSize.Items.Add(bit)
            ' index follows the combo order, which equals PaperSizes order; btnOK_Click relies on
            ' this to index PaperSizes with SelectedIndex.
            index += 1
        Next

        ' Needs at least one paper size, since index 0 cannot be selected in an empty list.
        cmbPaperSize.SelectedIndex = selectIndex

        '用紙の設定
        For i As Integer = 0 To m_Pageset.PrinterSettings.PaperSources.Count - 1
            cmbPaperSourceName.Items.Add(m_Pageset.PrinterSettings.PaperSources(i).SourceName.ToString)
        Next
        ' Selection is by tray name, so a tray is matched only if one of the printer's trays has
        ' the same name.
        cmbPaperSourceName.Text = m_Pageset.PaperSource.SourceName.ToString

        '印刷の向き
        If m_Pageset.Landscape = True Then
            rbtnVertical.Checked = True
        Else
            rbtnWidth.Checked = True
        End If

        '余白の設定
        txtLeft.Text = CStr(m_Pageset.Margins.Left / 10)
        txtRight.Text = CStr(m_Pageset.Margins.Right / 10)
        txtTop.Text = CStr(m_Pageset.Margins.Top / 10)
        txtBottm.Text = CStr(m_Pageset.Margins.Bottom / 10)

        grpAllowPaper.Enabled = m_AllowPaper
        grpAllowOrientation.Enabled = m_AllowOrientation

    End Sub
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナに必要です。
        InitializeComponent()

    End Sub
    '-----------------------------------------------------------------------------------
    '　機能：Clicck Ok
    '　機能説明：OKボタン押下時
    '　　引数：
    '　備考：
    '-----------------------------------------------------------------------------------
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim bit As cls_PelnotraCommonFunction.ListItem
        Dim psSelect As Printing.PaperSize

        ' When validation fails, the dialog stays open and nothing is written back.
        If CheckInput() = False Then Exit Sub
        Me.DialogResult = System.Windows.Forms.DialogResult.OK

        '余白をセット
        m_Pageset.Margins.Left = CType(txtLeft.Text, Integer)
        m_Pageset.Margins.Right = CType(txtRight.Text, Integer)
        m_Pageset.Margins.Top = CType(txtTop.Text, Integer)
        m_Pageset.Margins.Bottom = CType(txtBottm.Text, Integer)

        '用紙の設定
        'サイズ
        bit = New cls_PelnotraCommonFunction.ListItem
        ' The selected item's Value holds the paper kind number that Load stored.
        bit = CType(cmbPaperSize.Items(cmbPaperSize.SelectedIndex), cls_PelnotraCommonFunction.ListItem)
        ' MarginSettingWindow makes this PaperSize with New, so its size can be set whatever its kind.
        m_Pageset.PaperSize.RawKind = CType(bit.Value, Integer)
        ' Width and height are copied from the printer's paper at the same position as the combo
        ' selection.
        psSelect = m_Pageset.PrinterSettings.PaperSizes(cmbPaperSize.SelectedIndex)
        m_Pageset.PaperSize.Height = psSelect.Height
        m_Pageset.PaperSize.Width = psSelect.Width

        '印刷の向きの設定
        m_Pageset.Landscape = rbtnVertical.Checked

        m_Pageset.PrinterSettings.PrinterName = m_Pageset.PrinterSettings.PrinterName.ToString
        ' Nothing is selected where the page's tray is not among the printer's (Mono's CUPS printers list none): the
        ' page then keeps its tray.
        If cmbPaperSourceName.SelectedIndex >= 0 Then m_Pageset.PaperSource = m_Pageset.PrinterSettings.PaperSources(cmbPaperSourceName.SelectedIndex)

        Close()

    End Sub

    '-----------------------------------------------------------------------------------
    '　機能：Clicck cacel
    '　機能説明：キャンセルボタン押下時
    '　　引数：
    '　備考：
    '-----------------------------------------------------------------------------------
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Only the DialogResult changes here; a printer picked earlier with btnPrinter stays in
        ' the settings.
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Close()
    End Sub

    '-----------------------------------------------------------------------------------
    '　機能：Clicck printer setting
    '　機能説明：プリンタ設定ボタン押下時
    '　　引数：
    '　備考：
    '-----------------------------------------------------------------------------------
    Private Sub btnPrinter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrinter.Click

        Dim p As New Dia_Print

        ' On first use the current printer seeds the picker; later uses start from the last name
        ' chosen.
        If m_PrinterName.Equals(String.Empty) = True Then
            m_PrinterName = m_Pageset.PrinterSettings.PrinterName
        End If
        p.DefaultPrintName = m_PrinterName
        p.ShowDialog()
        ' The name is read back however Dia_Print was closed.
        m_PrinterName = p.PrinterName()
        m_Pageset.PrinterSettings.PrinterName = m_PrinterName

        p.Dispose()

    End Sub

    '-----------------------------------------------------------------------------------
    '　機能：textbox key press
    '　機能説明：余白入力のキー入力制限
    '　　引数：
    '　備考：
    '-----------------------------------------------------------------------------------
    Private Sub txtBottm_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtBottm.KeyPress, txtLeft.KeyPress, txtRight.KeyPress, txtTop.KeyPress
        ' Allows only digits, backspace and the decimal point. Pasted text is not filtered, and
        ' text like "1.2.3" can still be typed, so CheckInput tests IsNumeric again.
        If (e.KeyChar < "0"c Or e.KeyChar > "9"c) _
            And e.KeyChar <> vbBack _
            And e.KeyChar <> "."c Then

            e.Handled = True
        End If
    End Sub

    '-----------------------------------------------------------------------------------
    '　機能：check input
    '　機能説明：入力漏れチェック
    '　　引数：
    '　備考：
    '-----------------------------------------------------------------------------------
    Private Function CheckInput() As Boolean

        ' Every Exit Function below returns this False.
        CheckInput = False

        '数値チェック
        If Not IsNumeric(txtBottm.Text) Or Not IsNumeric(txtRight.Text) Or _
            Not IsNumeric(txtLeft.Text) Or Not IsNumeric(txtTop.Text) Then
            MessageBox.Show("数値を入力してください。", "余白", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Function
        End If

        '余白設定
        ' The margins are typed in mm and the paper size is in 1/100 inch (times 0.254 gives mm).
        '横 余白と用紙幅
        If CType(txtRight.Text, Integer) + CType(txtLeft.Text, Integer) > m_Pageset.PaperSize.Width * 0.254 Then
            MessageBox.Show("余白が重なるか、または用紙をはみ出します。" & vbCrLf & "余白サイズを入力し直してください。", "余白", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Function
        End If

        '縦 余白と用紙高さ
        If CType(txtTop.Text, Integer) + CType(txtBottm.Text, Integer) > m_Pageset.PaperSize.Height * 0.254 Then
            MessageBox.Show("余白が重なるか、または用紙をはみ出します。" & vbCrLf & "余白サイズを入力し直してください。", "余白", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Function
        End If


        ' Reached only when all four fields are numeric and both pairs fit the paper.
        CheckInput = True

    End Function

End Class
