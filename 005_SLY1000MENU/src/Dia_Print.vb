' A print-options dialog that collects a printer, copy count, page range, collation and
' print-to-file choice. The caller must set DefaultPrintName and MaxPage before the form loads,
' because Load reads them to fill the printer list and the page boxes. While it is open, handlers
' keep the printer detail labels, the collate controls and the range choice in step with the
' user's input. After OK or Cancel closes it with DialogResult OK (1) or Cancel (2), the caller
' reads the choices from the read-only properties.
Imports System.Drawing.Printing
Imports GrapeCity
Public Class Dia_Print
    Private m_defPrinter As String '既定のプリンタ名
    Private m_intMaxPage As Integer 'ページ数
    Private m_doc As New ActiveReports.Document.SectionDocument

    Public WriteOnly Property DefaultPrintName As String
        Set(value As String)
            m_defPrinter = value
        End Set
    End Property
    Public WriteOnly Property MaxPage As Integer
        Set(value As Integer)
            m_intMaxPage = value
        End Set
    End Property
    ''' <summary>
    ''' 選択されているプリンタ名を返す
    ''' </summary>
    ReadOnly Property PrinterName As String
        Get
            Return CStr(cmb_printer.SelectedItem)
        End Get
    End Property
    ''' <summary>
    ''' 部数を返す
    ''' </summary>
    ReadOnly Property Copies As Short
        Get
            ' Converts the up-down's Decimal value to Short by way of its string form.
            Return CShort(Integer.Parse(CStr(nud_部数.Value)))
        End Get
    End Property
    ''' <summary>
    ''' ファイルへ出力するかどうかを返す
    ''' </summary>
    ReadOnly Property PrintToFile As Boolean
        Get
            Return chk_PrintToFile.Checked
        End Get
    End Property

    ReadOnly Property PrintRange As PrintRange
        Get
            Dim rangeResult As PrintRange


            ' Returns the first checked radio's range; if neither is checked, rangeResult keeps
            ' the enum's default, AllPages (0).
            Select Case True
                Case rdo_All.Checked
                    rangeResult = Drawing.Printing.PrintRange.AllPages
                Case rdo_Page.Checked
                    rangeResult = Drawing.Printing.PrintRange.SomePages

            End Select
            Return rangeResult
        End Get
    End Property
    ReadOnly Property Collate As Boolean
        Get
            Return chk_Collate.Checked
        End Get
    End Property
    ReadOnly Property FromPage As Integer
        Get
            Dim Copy_FromPage As Integer
            ' Empty or non-numeric text gives 0 instead of throwing.
            Return If(Integer.TryParse(txt_FromPage.Text, Copy_FromPage), Copy_FromPage, 0)
        End Get
    End Property
    ReadOnly Property ToPage As Integer
        Get

            Dim Copy_ToPage As Integer
            Return If(Integer.TryParse(txt_ToPage.Text, Copy_ToPage), Copy_ToPage, 0)
        End Get

    End Property
    Public Property ARDocument As ActiveReports.Document.SectionDocument
        Get
            Return m_doc
        End Get
        Set(value As ActiveReports.Document.SectionDocument)
            m_doc = value
        End Set
    End Property

    Private Sub OK_Button_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_OK.Click
        DialogResult = 1
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_Cancel.Click
        DialogResult = 2
        Me.Close()
    End Sub


    Private Sub Dia_Print_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        'プリンタを列挙してコンボボックスに追加
        For Each prnName As Object In Drawing.Printing.PrinterSettings.InstalledPrinters
            cmb_printer.Items.Add(prnName)
        Next
        '既定のプリンタを選択する
        cmb_printer.SelectedItem = m_defPrinter

        ' Page-range controls work only for documents of more than one page, so a MaxPage of 1 or
        ' 0 leaves only the all-pages choice.
        Dim blnEnable As Boolean = m_intMaxPage > 1

        rdo_Page.Enabled = blnEnable
        txt_FromPage.Enabled = blnEnable
        txt_ToPage.Enabled = blnEnable
        lbl_FromPage.Enabled = blnEnable
        lbl_ToPage.Enabled = blnEnable

        ' The range starts out as the whole document, for example 1 to 5 for five pages.
        txt_FromPage.Text = "1"
        txt_ToPage.Text = m_intMaxPage.ToString
    End Sub

    Private Sub Property_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_Property.Click
        'プリンタプロパティダイアログを表示する
        m_doc.Printer.PrinterName = cmb_printer.Text
        ShowPrinterProperties(Handle, m_doc)
    End Sub

    Private Sub NumericUpDown1_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles nud_部数.ValueChanged
        ' Collation only matters for two or more copies, so the check box is enabled only then.
        chk_Collate.Enabled = nud_部数.Value > 1
    End Sub

    Private Sub chk_部単位_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chk_Collate.CheckedChanged
        Dim sib単位 As Boolean = chk_Collate.Checked
        ' Exactly one of the two pictures is shown, and which one follows the collate check.
        picA.Visible = Not sib単位
        picB.Visible = sib単位
    End Sub

    Private Sub cmb_printer_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmb_printer.SelectedIndexChanged
        Dim prnInfo As New TYP_PRINT
        prnInfo = Get_PrinterInfo(cmb_printer.Text)

        lbl_種類.Text = prnInfo.str種類
        lbl_場所.Text = prnInfo.str場所
        lbl_状態.Text = prnInfo.str状態

    End Sub

    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles txt_FromPage.KeyPress, _
        txt_ToPage.KeyPress

        ' Only the keys 0 to 9 and Backspace reach the box; every other character is swallowed.
        If (e.KeyChar < "0"c Or "9"c < e.KeyChar) And e.KeyChar <> vbBack Then
            'ショートカットキーなど、半角数字あるいはBackspaceキー以外の時は、
            'イベントをキャンセルする
            e.Handled = True
        Else
            'Backspaceキーなど以外が入力されたときは、「ページ」をcheckする
            If e.KeyChar <> vbBack Then
                ' The box's text with this digit typed in, if outside 1 to m_intMaxPage, shows a
                ' warning and falls back to all pages. The key is still entered, because Handled is
                ' not set here.
                Dim tb As TextBox = DirectCast(sender, TextBox)
                ' Builds the text the box would hold after this key by replacing the selection at
                ' the caret. For example, text "12" with "2" selected and "5" typed gives "15".
                If CheckInput(tb.Text.Remove(tb.SelectionStart, tb.SelectionLength).Insert(tb.SelectionStart, CStr(e.KeyChar))) Then

                    rdo_Page.Checked = True
                Else
                    rdo_All.Checked = True
                End If
            End If
        End If


    End Sub
    Private Function CheckInput(ByVal strText As String) As Boolean
        Dim blnResult As Boolean
        Dim intPage As Integer

        ' Accepts 1 to m_intMaxPage inclusive. With 10 pages, "0", "11" and "abc" fail and "10"
        ' passes. Each failure shows the warning, so every rejected keystroke raises its own
        ' message box.
        If Not Integer.TryParse(strText, intPage) OrElse intPage > m_intMaxPage OrElse intPage < 1 Then
            MessageBox.Show("この値は有効なページの範囲を超えています。" & vbCrLf & "1から" & m_intMaxPage.ToString & "の数字を入力してください。", _
                       "印刷", _
                       MessageBoxButtons.OK, _
                       MessageBoxIcon.Exclamation)
            blnResult = False
        Else
            blnResult = True
        End If
        Return blnResult
    End Function

End Class
