''' <summary>
''' Printer helpers built on winspool and kernel32 calls plus WMI. Get_PrinterInfo scans
''' Win32_Printer for a printer's name, port and online state. ShowPrinterProperties takes the
''' DEVMODE of either the module's own PrintDocument or a given ActiveReports document and shows the
''' driver's properties dialog on it. When the user confirms, it writes the edited DEVMODE back to
''' those settings. The module keeps _PD and _PDAR between calls, so settings chosen in the dialog
''' stay on those objects.
''' </summary>
Module mdlPrinter

    Friend Declare Auto Function OpenPrinter Lib "winspool.drv" (ByVal pPrinterName As String, ByRef hPrinter As IntPtr, ByVal pDefault As IntPtr) As Boolean
    Friend Declare Function ClosePrinter Lib "winspool.drv" (ByVal hPrinter As IntPtr) As Boolean
    Friend Declare Function GetPrinter Lib "winspool.drv" (ByVal hPrinter As IntPtr, ByVal dwLevel As Integer, ByVal pPrinter As IntPtr, ByVal cbBuf As Integer, ByRef pcbNeeded As Integer) As Boolean
    '// Windows APIの内部プロパティかDLL呼び出しを含んだモジュール

    '構造体の定義
    Friend Structure TYP_PRINT
        '印刷の状態
        Dim str状態 As String
        'ポート
        Dim str場所 As String
        '印刷機の種類
        Dim str種類 As String
    End Structure


#Region "印刷"

#Region "外部関数"
    Private Declare Auto Function DocumentProperties _
        Lib "winspool.drv" (ByVal hwnd As IntPtr, _
                            ByVal hPrinter As IntPtr, _
                            ByVal pDeviceNameg As String, _
                            ByVal pDevModeOutput As IntPtr, _
                            ByVal pDevModeInput As IntPtr, _
                            ByVal fMode As Integer) As Integer

    Private Declare Auto Function GlobalLock Lib "kernel32" ( _
          ByVal hmem As IntPtr) As IntPtr

    Private Declare Auto Function GlobalFree Lib "kernel32" ( _
    ByVal hmem As IntPtr) As Integer

    Private Declare Auto Function GlobalUnlock Lib "kernel32" ( _
         ByVal hMem As IntPtr) As Integer

    ''API の用意してある値を使用
    Private Const DM_OUT_BUFFER As Short = 2  ' Documents Output buffer.
    ' A read/write buffer. (READ/WRITE)
    Private Const DM_PROMPT As Short = 4
    Private Const DM_IN_PROMPT As Short = DM_PROMPT
    ''' <summary>
    ''' These are distinct bits, so the dialog call's sum 2 + 8 + 4 = 14 equals combining them with
    ''' Or: write the output DEVMODE, read the input one and prompt the user.
    ''' </summary>
    Private Const DM_IN_BUFFER As Short = 8
#End Region

#Region "内部変数"
    '印刷用
    Private _PD As New Printing.PrintDocument
    ''' <summary>
    ''' Holds the ActiveReports document last passed to ShowPrinterProperties; it refers to the
    ''' caller's object, so changes made through it show on that document.
    ''' </summary>
    Private _PDAR As GrapeCity.ActiveReports.Document.SectionDocument
#End Region

    ''/ <summary>
    ''' このプリンタの情報を返す
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Function Get_PrinterInfo(Optional ByVal strPrinter As String = "") As TYP_PRINT
        Dim typP As New TYP_PRINT
        Dim objSearcher As New _
    System.Management.ManagementObjectSearcher( _
    "Select * from Win32_Printer")

        Try
        ' Every iteration overwrites typP, so when no printer name equals strPrinter, the result
        ' carries the last enumerated printer's data; with no printers at all it stays empty.
        For Each objPrtInf As System.Management.ManagementObject In objSearcher.Get()
            typP.str種類 = objPrtInf("Name").ToString
            typP.str場所 = objPrtInf("PortName").ToString
            ' WorkOffline is read as a Boolean: True gives オフライン, and anything else gives 準備完了.
            If DirectCast(objPrtInf("WorkOffline"), Boolean) = True Then
                typP.str状態 = "オフライン"
            Else
                typP.str状態 = "準備完了"
            End If
            If typP.str種類 = strPrinter Then
                Exit For
            End If
        Next
        Catch ex As NotImplementedException
            ' Mono has no WMI: only the printer's name is known here.
            typP.str種類 = strPrinter
        End Try
        Return typP
    End Function
    '

    '
    ''/ <summary>
    'プリンタのプロパティ設定 
    ''' </summary>
    ''' <param name="hwnd">このダイアログを呼び出したウィンドウハンドル</param>
    ''' <returns>1 = 成功</returns>
    ''' <remarks></remarks>
    Friend Function ShowPrinterProperties(ByVal hwnd As IntPtr, Optional ByRef arDoc As GrapeCity.ActiveReports.Document.SectionDocument = Nothing) As Integer
        Dim DevMode As IntPtr
        Dim Result As Integer
        Dim hPrinter As IntPtr
        Dim IDevice As IntPtr
        Dim ODevice As IntPtr
        Dim IDevmode As IntPtr
        Dim ODevmode As IntPtr
        Dim blnIsAR As Boolean = arDoc IsNot Nothing
        Dim strPRN_NM As String = ""
        If blnIsAR Then
            _PDAR = arDoc
            strPRN_NM = _PDAR.Printer.PrinterName
            ' GetHdevmode returns a new global memory copy of the DEVMODE on each call, so two
            ' separate blocks are made here, one as the dialog's input and one for its output;
            ' both are freed in Finally.
            ODevmode = _PDAR.Printer.PrinterSettings.GetHdevmode(_PDAR.Printer.DefaultPageSettings)
            IDevmode = _PDAR.Printer.PrinterSettings.GetHdevmode(_PDAR.Printer.DefaultPageSettings)
        Else
            strPRN_NM = _PD.PrinterSettings.PrinterName
            ODevmode = _PD.PrinterSettings.GetHdevmode(_PD.PrinterSettings.DefaultPageSettings)
            IDevmode = _PD.PrinterSettings.GetHdevmode(_PD.PrinterSettings.DefaultPageSettings)
        End If

        ODevice = GlobalLock(ODevmode)
        IDevice = GlobalLock(IDevmode)

        Try
            Result = OpenPrinter(strPRN_NM, hPrinter, IntPtr.Zero)
            ' A failed OpenPrinter gives 0; returning inside Try still runs Finally, so both
            ' DEVMODE blocks are released.
            If Result = 0 Or hPrinter.Equals(IntPtr.Zero) Then
                Return 0
            End If
            '　プリンタのプロパティダイアログを表示
            Result = DocumentProperties(hwnd, hPrinter, strPRN_NM, IDevice, ODevice, DM_OUT_BUFFER + DM_IN_BUFFER + DM_PROMPT)
            If IDevmode.Equals(IntPtr.Zero) Then
                Return 0
            End If
            '　プリンタのプロパティダイアログのOK時にプリンタのプロパティに反映。
            If Result = 1 Then
                ' With DM_PROMPT, DocumentProperties returns 1 (IDOK) when the user presses OK; on
                ' cancel nothing is applied and that other result is returned.
                If blnIsAR Then
                    _PDAR.Printer.PrinterSettings.SetHdevmode(IDevmode)
                    ' Copies the page settings derived from the new DEVMODE to the document's
                    ' printer, so its default page settings follow the dialog's choice.
                    arDoc.Printer.DefaultPageSettings = _PDAR.Printer.PrinterSettings.DefaultPageSettings
                Else
                    _PD.PrinterSettings.SetHdevmode(IDevmode)
                End If
            End If
            ' Result is 1 when OK was pressed; an exception in this block falls into the empty
            ' Catch, and the function then returns the Integer default 0.
            Return Result
        Catch ex As Exception
        Finally
            ' Runs on every path, including the early returns: both DEVMODE blocks are unlocked
            ' and freed, and the printer handle is closed only if OpenPrinter set it.
            GlobalUnlock(ODevmode)
            GlobalFree(ODevmode)
            GlobalUnlock(IDevmode)
            GlobalFree(IDevmode)
            If Not hPrinter.Equals(IntPtr.Zero) Then ClosePrinter(hPrinter)
        End Try
    End Function
#End Region

End Module
