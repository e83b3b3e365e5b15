' Wraps a late-bound Excel application so callers can open or create a workbook, pick a worksheet,
' read and write cells, format ranges, save and close it, and separately exports a DataGridView or
' DataTable to a spreadsheet or delimited text file through OLE DB. The automation members share
' the single m_Local record: FileOpen fills it and sets the state to 更新, a Select* method must
' then choose the current sheet, the cell and format properties act on that sheet, and FileSave
' must run before FileClose, which discards unsaved changes and resets the state. Every cell and
' format property quietly does nothing unless the state is 更新. The two export functions build
' their own OLE DB connection and share only the date format from m_Local. They report failure
' through numeric return codes and strErrMessage.
#Region "インポート"
Imports System.IO
#End Region

Public Class cls_Excel

    ''' <summary>
    ''' Used only for the file-existence check in ExportOfDataGridView2.
    ''' </summary>
    Dim m_clsPUB As New cls_PelnotraCommonFunction

#Region "定数処理"
    '１．列挙体宣言
    Public Enum EN_Color
        ''' <summary>
        ''' These numbers are written straight into Interior.ColorIndex or Font.ColorIndex by Set背景色
        ''' and Set文字色, so each one is read as an Excel palette index.
        ''' </summary>
        eBlack = 1
        eWhite = 2
        eRed = 3
    End Enum

    Public Enum EN_線サイズ As Integer
        ''' <summary>
        ''' Passed unchanged to Borders.Weight by both Set罫線 overloads.
        ''' </summary>
        xlHairline = 1
        xlThin = 2
        xlMedium = -4138
    End Enum

    Public Enum EN_線種 As Integer
        ''' <summary>
        ''' Passed unchanged to Borders.LineStyle by the first Set罫線 overload.
        ''' </summary>
        exlContinuous = 1
    End Enum

    Public Enum EN_書式 As Integer
        ''' <summary>
        ''' The only value Set書式 acts on; any other value leaves the range unchanged.
        ''' </summary>
        e文字 = 0
    End Enum

    Public Enum EN_VerticalAlignment As Integer
        exlVAlignBotton = -4107
        exlVAlignCenter = -4108      '中央
        exlVAlignTop = -4160
    End Enum

    Public Enum EN_HorizontalAlignment As Integer
        ''' <summary>
        ''' Assigned directly to Range.HorizontalAlignment by RowDataHAlignment.
        ''' </summary>
        exlHAlignRight = -4152      '右寄せ
        exlHAlignLeft = -4131       '左寄せ
        exlHAlignCenter = -4108     '中央寄せ
    End Enum

    Public Enum eCES_EXCEL_OPENFLG
        ''' <summary>
        ''' Decides what FileOpen does when the file is missing: 0 adds a new workbook that FileSave
        ''' later writes under the same name, and 1 makes FileOpen return False.
        ''' </summary>
        OFF_NOTFILE_CREATEFILE = 0
        OFF_NOTFILE_ERROR = 1
    End Enum

    Public Enum eCES_EXCEL_STATE
        ''' <summary>
        ''' CES_初期 is the default (0) after construction and is restored by FileClose; CES_更新 is set
        ''' only by a successful FileOpen and is what every cell property checks.
        ''' </summary>
        CES_初期
        CES_更新
    End Enum

#End Region

#Region "変数宣言"
    '2．構造体の宣言
    ' ＥＸＣＥＬ管理構造体
    Private Structure STRUCT_LOCAL
        ''' <summary>
        ''' The Excel objects are typed As Object, so every member call on them is bound at run time
        ''' and a misspelt member fails only when it executes.
        ''' </summary>
        Public objApp As Object   '       EXCELハンドル
        Public objBook As Object '       EXCEL BOOK構造体
        Public objSheet As Object    ' EXCEL SHEET構造体
        Public sFileNM As String     '       ファイル名
        ''' <summary>
        ''' True when FileOpen created the workbook. FileSave then uses SaveAs with sFileNM instead
        ''' of Save.
        ''' </summary>
        Public bNewFlg As Boolean    '       新規判定フラグ
        Public eState As eCES_EXCEL_STATE

        ''' <summary>
        ''' Format used to turn DateTime cells into text parameters during both exports.
        ''' </summary>
        Public strEXCELTIME As String
    End Structure

    ''' <summary>
    ''' One record per instance, so an instance drives one workbook at a time.
    ''' </summary>
    Private m_Local As STRUCT_LOCAL

#End Region

    Public Sub New()
        m_Local.strEXCELTIME = "yyyy/MM/dd HH:mm:ss"
    End Sub

#Region "公開読み書きプロパティ（数値出力専用）"
    ''' <summary>
    ''' Writes a number formatted with thousands separators. Zero is written only when blnZeroDisp is True.
    ''' </summary>
    Public WriteOnly Property DataNum(ByVal iRow As Integer _
                                   , ByVal iCol As Integer _
                                    , Optional ByVal blnZeroDisp As Boolean = False
                                   ) As String
        Set(ByVal value As String)
            'エクセルオープン判定

            If m_Local.eState <> eCES_EXCEL_STATE.CES_更新 Then Exit Property

            Try

                ' Val stops at the first character it cannot read, so commas are stripped first:
                ' "1,234" gives 1234 rather than 1. Empty or non-numeric text reads as 0, and a
                ' zero leaves the cell untouched unless blnZeroDisp is True, which writes "0".
                ' Otherwise 1234567 is written as the text "1,234,567".
                Dim dbl As String = Val(value.Replace(",", ""))


                '★0表示の有無設定
                If Val(dbl) = 0 And Not blnZeroDisp Then Return

                'セルに設定
                m_Local.objSheet.Range(m_Local.objSheet.Cells(iRow, iCol), m_Local.objSheet.Cells(iRow, iCol)).Value = Format(Val(dbl), If(Val(dbl) = 0, "0", "#,###"))
            Catch ex As Exception
                ' Errors in the cell and format properties are shown in a message box and are not
                ' rethrown, so the caller cannot tell that a write failed.
                MsgBox(ex.Message)

            End Try
        End Set
    End Property
#End Region

#Region "公開読み書きプロパティ"

    ''' <summary>
    ''' Default property, so callers can write xl(3, 2) = "abc". Get returns the cell's displayed
    ''' Text, with the number format applied, rather than its underlying value. When no file is open
    ''' it returns "", which looks the same as an empty cell.
    ''' </summary>
    Default Property DataStr(ByVal iRow As Integer _
                                  , ByVal iCol As Integer _
                                   ) As String

        Get
            'エクセルオープン判定

            If m_Local.eState = eCES_EXCEL_STATE.CES_更新 Then
                Return CType(m_Local.objSheet.Cells(iRow, iCol), Object).text
            Else
                Return ""
            End If
        End Get

        Set(ByVal value As String)
            'エクセルオープン判定

            If m_Local.eState <> eCES_EXCEL_STATE.CES_更新 Then Exit Property

            Try
                m_Local.objSheet.Range(m_Local.objSheet.Cells(iRow, iCol), m_Local.objSheet.Cells(iRow, iCol)).Value = value

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Same behaviour as DataStr, but it addresses the cell through Cells directly instead of a
    ''' one-cell Range and is not the default property.
    ''' </summary>
    Property CellDataStr(ByVal iRow As Integer _
                                  , ByVal iCol As Integer _
                                   ) As String

        Get
            'エクセルオープン判定

            If m_Local.eState = eCES_EXCEL_STATE.CES_更新 Then
                Return CType(m_Local.objSheet.Cells(iRow, iCol), Object).text
            Else
                Return ""
            End If
        End Get

        Set(ByVal value As String)
            'エクセルオープン判定

            If m_Local.eState <> eCES_EXCEL_STATE.CES_更新 Then Exit Property

            Try
                CType(m_Local.objSheet.Cells(iRow, iCol), Object).Value = value

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End Set
    End Property


    ''' <summary>
    ''' Assigns the whole array to the range in one call. A one-dimensional array fills across the
    ''' columns, so it suits a single-row range, for example (3,1)-(3,5) with five strings.
    ''' </summary>
    WriteOnly Property RowDataStr(ByVal iRow1 As Integer _
                                    , ByVal iCol1 As Integer _
                                    , ByVal iRow2 As Integer _
                                    , ByVal iCol2 As Integer _
                                    ) As String()

        Set(ByVal value() As String)
            'エクセルオープン判定

            If m_Local.eState <> eCES_EXCEL_STATE.CES_更新 Then Exit Property

            Try
                m_Local.objSheet.Range(m_Local.objSheet.Cells(iRow1, iCol1), m_Local.objSheet.Cells(iRow2, iCol2)).Value = value

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End Set
    End Property

#End Region

#Region "公開読み書きプロパティ（セル書式設定）"

    ''' <summary>
    ''' セル水平方向の位置を設定する
    ''' </summary>
    ''' <param name="iRow1"></param>
    ''' <param name="iCol1"></param>
    ''' <param name="iRow2"></param>
    ''' <param name="iCol2"></param>
    ''' <remarks></remarks>
    WriteOnly Property RowDataHAlignment(ByVal iRow1 As Integer _
                                    , ByVal iCol1 As Integer _
                                    , ByVal iRow2 As Integer _
                                    , ByVal iCol2 As Integer _
                                    ) As EN_HorizontalAlignment

        Set(ByVal value As EN_HorizontalAlignment)
            'エクセルオープン判定

            If m_Local.eState <> eCES_EXCEL_STATE.CES_更新 Then Exit Property

            Try
                m_Local.objSheet.Range(m_Local.objSheet.Cells(iRow1, iCol1), m_Local.objSheet.Cells(iRow2, iCol2)).HorizontalAlignment = value

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End Set
    End Property

    WriteOnly Property Set書式(ByVal iRow1 As Integer _
                         , ByVal iCol1 As Integer _
                         , ByVal iRow2 As Integer _
                         , ByVal iCol2 As Integer _
                         ) As EN_書式

        Set(ByVal value As EN_書式)
            'エクセルオープン判定

            If m_Local.eState <> eCES_EXCEL_STATE.CES_更新 Then Exit Property

            Try
                ' Only the text format is handled. Other EN_書式 values fall through without
                ' changing the cells.
                Select Case value
                    Case EN_書式.e文字

                        ' "@" marks the cells as text, so values written afterwards, such as
                        ' "00123", are stored as typed rather than converted to numbers.
                        m_Local.objSheet.Range(m_Local.objSheet.Cells(iRow1, iCol1), m_Local.objSheet.Cells(iRow2, iCol2)).NumberFormatLocal = "@"

                End Select

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' This overload applies the line style and weight to the Borders collection as a whole,
    ''' without choosing an edge. The overloads are told apart by the extra intPOS parameter.
    ''' </summary>
    WriteOnly Property Set罫線(ByVal iRow1 As Integer _
                  , ByVal iCol1 As Integer _
                  , ByVal iRow2 As Integer _
                  , ByVal iCol2 As Integer _
                  , ByVal int太さ As EN_線サイズ
                  ) As EN_線種

        Set(ByVal value As EN_線種)
            'エクセルオープン判定

            If m_Local.eState <> eCES_EXCEL_STATE.CES_更新 Then Exit Property
            Try

                ' Style is set before weight, the same order the second overload uses.
                m_Local.objSheet.Range(m_Local.objSheet.Cells(iRow1, iCol1), m_Local.objSheet.Cells(iRow2, iCol2)).Borders.LineStyle = value

                m_Local.objSheet.Range(m_Local.objSheet.Cells(iRow1, iCol1), m_Local.objSheet.Cells(iRow2, iCol2)).Borders.Weight = int太さ

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' intPOS is passed as the Borders index to choose a single edge, and the style arrives as a
    ''' plain Integer rather than EN_線種.
    ''' </summary>
    WriteOnly Property Set罫線(ByVal iRow1 As Integer _
                 , ByVal iCol1 As Integer _
                  , ByVal iRow2 As Integer _
                  , ByVal iCol2 As Integer _
                  , ByVal intPOS As Integer _
                  , ByVal int太さ As EN_線サイズ
                  ) As Integer
        Set(ByVal value As Integer)
            'エクセルオープン判定

            If m_Local.eState <> eCES_EXCEL_STATE.CES_更新 Then Exit Property

            Try

                m_Local.objSheet.Range(m_Local.objSheet.Cells(iRow1, iCol1), m_Local.objSheet.Cells(iRow2, iCol2)).Borders(intPOS).LineStyle = value

                m_Local.objSheet.Range(m_Local.objSheet.Cells(iRow1, iCol1), m_Local.objSheet.Cells(iRow2, iCol2)).Borders(intPOS).Weight = int太さ

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Fills the range background using a palette index from EN_Color.
    ''' </summary>
    WriteOnly Property Set背景色(ByVal iRow1 As Integer _
                         , ByVal iCol1 As Integer _
                         , ByVal iRow2 As Integer _
                         , ByVal iCol2 As Integer _
                         ) As EN_Color

        Set(ByVal value As EN_Color)
            'エクセルオープン判定

            If m_Local.eState <> eCES_EXCEL_STATE.CES_更新 Then Exit Property

            Try

                m_Local.objSheet.Range(m_Local.objSheet.Cells(iRow1, iCol1), m_Local.objSheet.Cells(iRow2, iCol2)).Interior.ColorIndex = value

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' 文字列色を設定する
    ''' </summary>
    ''' <param name="iRow1"></param>
    ''' <param name="iCol1"></param>
    ''' <param name="iRow2"></param>
    ''' <param name="iCol2"></param>
    ''' <remarks></remarks>
    WriteOnly Property Set文字色RGB(ByVal iRow1 As Integer _
                                      , ByVal iCol1 As Integer _
                                      , ByVal iRow2 As Integer _
                                      , ByVal iCol2 As Integer _
                                ) As System.Drawing.Color
        Set(ByVal value As System.Drawing.Color)
            'エクセルオープン判定

            If m_Local.eState <> eCES_EXCEL_STATE.CES_更新 Then Exit Property

            Try
                ' RGB packs the channels as R + G*256 + B*65536, the layout Font.Color takes. For
                ' example, Color.Red (255,0,0) becomes 255 and Color.Blue (0,0,255) becomes
                ' 16711680.
                m_Local.objSheet.Range(m_Local.objSheet.Cells(iRow1, iCol1), m_Local.objSheet.Cells(iRow2, iCol2)).Font.Color = RGB(value.R, value.G, value.B)

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End Set
    End Property


    ''' <summary>
    ''' Uses the palette through ColorIndex. Use Set文字色RGB when an exact colour is needed.
    ''' </summary>
    WriteOnly Property Set文字色(ByVal iRow1 As Integer _
                         , ByVal iCol1 As Integer _
                         , ByVal iRow2 As Integer _
                         , ByVal iCol2 As Integer _
                         ) As EN_Color

        Set(ByVal value As EN_Color)
            'エクセルオープン判定

            If m_Local.eState <> eCES_EXCEL_STATE.CES_更新 Then Exit Property


            Try
                m_Local.objSheet.Range(m_Local.objSheet.Cells(iRow1, iCol1), m_Local.objSheet.Cells(iRow2, iCol2)).Font.ColorIndex = value

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End Set
    End Property

#End Region

#Region "公開読み書きプロパティ（番号のみ）"
    ''' <summary>
    ''' Writes an Integer, so Excel stores a number. DataNum, by contrast, writes
    ''' thousands-separated text.
    ''' </summary>
    Public WriteOnly Property NumSet(ByVal iRow1 As Integer _
                        , ByVal iCol1 As Integer _
                        ) As Integer

        Set(ByVal value As Integer)
            'エクセルオープン判定

            If m_Local.eState <> eCES_EXCEL_STATE.CES_更新 Then Exit Property

            Try
                m_Local.objSheet.Range(m_Local.objSheet.Cells(iRow1, iCol1), m_Local.objSheet.Cells(iRow1, iCol1)).Value = value

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Same as NumSet, but addresses the cell through Cells directly.
    ''' </summary>
    Public WriteOnly Property CellNumSet(ByVal iRow1 As Integer _
                        , ByVal iCol1 As Integer _
                        ) As Integer

        Set(ByVal value As Integer)
            'エクセルオープン判定

            If m_Local.eState <> eCES_EXCEL_STATE.CES_更新 Then Exit Property

            Try
                m_Local.objSheet.Cells(iRow1, iCol1).Value = value

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End Set
    End Property
#End Region

#Region "公開メソッド"

#Region "シート関連"
    ''' <summary>
    ''' Writes the grid's columns and rows into a new sheet (or text table) named strSheetName. When
    ''' bCurr is True it writes only the selected rows. It returns 0 on success, 16 if the file
    ''' cannot be opened, 21 if the table cannot be created, 26 if a row insert fails, 17 if the
    ''' close fails and 31 for anything else, and it fills strErrMessage on every failure.
    ''' </summary>
    Public Function ExportOfDataGridView2(ByVal strFileName As String _
                                   , ByVal strSheetName As String _
                                   , ByVal bCurr As Boolean _
                                   , ByVal dgv As DataGridView _
                                   , ByRef strErrMessage As String) As Integer

        Dim ocmd As OleDb.OleDbCommand = New OleDb.OleDbCommand()
        Dim opExcel As OleDb.OleDbConnection = New OleDb.OleDbConnection()

        Dim SQL As String = "create table "

        '内部テーブル名
        Dim TableSht As String = ""

        Dim i As Integer = 0

        ' Any existing file is deleted first so CREATE TABLE starts from an empty workbook. A
        ' failed delete is ignored, and the problem surfaces later at Open or CREATE TABLE
        ' instead.
        If m_clsPUB.IsFileExists("", strFileName) = True Then
            Try
                Kill(strFileName)
            Catch ex As Exception
            End Try
        End If

        Try
            ' Replaces opExcel with a connection that matches the file extension and sets TableSht
            ' for text files.
            ExcelProvider(strFileName, TableSht, opExcel)
            Try
                '開く
                opExcel.Open()
            Catch ex As Exception
                strErrMessage = "ファイルが開けません" & vbNewLine & ex.Message
                Return 16
            End Try

            '共通テーブル名をセット
            ocmd = opExcel.CreateCommand()

            ' Excel files get the caller's sheet name. Text files keep the file name from
            ' ExcelProvider, so out.csv becomes table [out.csv].
            If TableSht = "" Then
                TableSht = strSheetName
            End If

            SQL &= "[" & TableSht & "]("

            Dim iCnt As Integer = 0
            '１行目：属性を設定
            For iCnt = 0 To dgv.Columns.Count - 1

                ' Column types are chosen by type name: every integer type, and also Decimal and
                ' Double, become int; DateTime becomes time; everything else becomes memo. A
                ' Decimal column headed Amount therefore becomes "[Amount] int ".
                If dgv.Columns(iCnt).ValueType.Name = "Integer" _
                    Or dgv.Columns(iCnt).ValueType.Name = "Int32" _
                    Or dgv.Columns(iCnt).ValueType.Name = "Decimal" _
                    Or dgv.Columns(iCnt).ValueType.Name = "Int64" _
                    Or dgv.Columns(iCnt).ValueType.Name = "Double" _
                    Or dgv.Columns(iCnt).ValueType.Name = "Int16" Then

                    SQL &= "[" & dgv.Columns(iCnt).HeaderText & "] int "

                ElseIf dgv.Columns(iCnt).ValueType.Name = "DateTime" Then
                    SQL &= "[" & dgv.Columns(iCnt).HeaderText & "] time "

                Else
                    SQL &= "[" & dgv.Columns(iCnt).HeaderText & "] memo"
                End If



                ' A comma follows every column except the last. For example, three columns give
                ' "create table [Sheet1]([A] int ,[B] time ,[C] memo)".
                If iCnt = dgv.Columns.Count - 1 Then
                    '最終列
                Else
                    '最終列以外
                    SQL &= ","
                End If
            Next

            SQL &= ")"

            ocmd.CommandText = SQL

            Try
                '''''' SQL実行
                ocmd.ExecuteNonQuery()

            Catch ex As Exception
                strErrMessage = "Tableの作成に失敗しました" & Environment.NewLine _
                    & "コマンド：" & SQL & " " & Environment.NewLine _
                    & ex.Message
                opExcel.Close()

                Return 21
            End Try

            ' One positional ? per column. OLE DB binds parameters by their order, so DGVSetFunc
            ' must add them in the same column order.
            SQL = " INSERT INTO [" & TableSht & "] VALUES ("
            For iCnt = 0 To dgv.Columns.Count - 1
                If dgv.Columns(iCnt).ValueType Is Nothing = True Then Continue For
                SQL &= "?"

                If iCnt = dgv.Columns.Count - 1 Then

                Else
                    SQL &= ","
                End If
            Next
            SQL &= ")"
            ocmd.CommandText = SQL

            If bCurr = False Then


                For Each r1 As DataGridViewRow In dgv.Rows

                    ' DGVSetFunc returns 0 or 26. The first non-zero result stops the export and
                    ' closes the connection.
                    i = DGVSetFunc(dgv, r1, opExcel, ocmd, strErrMessage)
                    If i <> 0 Then
                        opExcel.Close()
                        Return i
                    End If

                Next
            Else

                '選択Rowの取得
                Dim sr As DataGridViewSelectedRowCollection = dgv.SelectedRows

                For Each r1 As DataGridViewRow In sr
                    i = DGVSetFunc(dgv, r1, opExcel, ocmd, strErrMessage)
                    If i <> 0 Then
                        opExcel.Close()
                        Return i
                    End If
                Next
            End If


            Try
                'Excelのクローズ
                opExcel.Close()
            Catch ex As Exception
                strErrMessage = "Excelファイルの終了処理に失敗しました" & Environment.NewLine & ex.Message
                Return 17
            End Try


            ' i holds the last row's result. That is 0 when every row was written and also when
            ' there were no rows.
            Return i

        Catch ex As Exception

            strErrMessage = "Excelファイルの出力処理に失敗しました" & Environment.NewLine & ex.Message

            ' Closes the connection on an unexpected error before returning 31.
            opExcel.Close()

            Return 31

        End Try


    End Function


    ''' <summary>
    ''' Works like ExportOfDataGridView2 but takes a DataTable. Column names come from ColumnName,
    ''' all rows are written and the file is not deleted first. Return codes match, and success
    ''' always returns 0.
    ''' </summary>
    Public Function ExportOfDataTable(ByVal strFileName As String _
                                   , ByVal strSheetName As String _
                                   , ByVal dt As DataTable _
                                   , ByRef strErrMessage As String) As Integer

        Dim ocmd As OleDb.OleDbCommand = New OleDb.OleDbCommand()
        Dim opExcel As OleDb.OleDbConnection = New OleDb.OleDbConnection()

        Dim SQL As String = "create table "

        '内部テーブル名
        Dim TableSht As String = ""

        Try


            ExcelProvider(strFileName, TableSht, opExcel)
            Try
                '開く
                opExcel.Open()
            Catch ex As Exception
                strErrMessage = "ファイルが開けません" & Environment.NewLine & ex.Message
                Return 16
            End Try

            '共通テーブル名をセット
            ocmd = opExcel.CreateCommand()


            If TableSht = "" Then
                TableSht = strSheetName
            End If

            SQL &= "[" & TableSht & "]("

            Dim iCnt As Integer = 0

            '１行目：属性を設定
            For iCnt = 0 To dt.Columns.Count - 1

                If dt.Columns(iCnt).DataType.Name = "Integer" _
                    Or dt.Columns(iCnt).DataType.Name = "Int32" _
                    Or dt.Columns(iCnt).DataType.Name = "Decimal" _
                    Or dt.Columns(iCnt).DataType.Name = "Int64" _
                    Or dt.Columns(iCnt).DataType.Name = "Double" _
                    Or dt.Columns(iCnt).DataType.Name = "Int16" Then

                    SQL &= "[" & dt.Columns(iCnt).ColumnName & "] int "

                ElseIf dt.Columns(iCnt).DataType.Name = "DateTime" Then
                    SQL &= "[" & dt.Columns(iCnt).ColumnName & "] time "

                Else
                    SQL &= "[" & dt.Columns(iCnt).ColumnName & "] memo"
                End If

                If iCnt = dt.Columns.Count - 1 Then
                    '最終列
                Else
                    '最終列以外
                    SQL &= ","
                End If
            Next

            SQL &= ")"

            ocmd.CommandText = SQL

            Try
                ''''' SQL実行
                ocmd.ExecuteNonQuery()

            Catch ex As Exception
                strErrMessage = "Tableの作成に失敗しました" & Environment.NewLine _
                    & "コマンド：" & SQL & " " & Environment.NewLine _
                    & ex.Message
                opExcel.Close()

                Return 21
            End Try


            SQL = " INSERT INTO [" & TableSht & "] VALUES ("

            For iCnt = 0 To dt.Columns.Count - 1
                If dt.Columns(iCnt).DataType Is Nothing = True Then Continue For


                SQL &= "?"

                If iCnt = dt.Columns.Count - 1 Then

                Else
                    SQL &= ","
                End If
            Next
            SQL &= ")"

            Dim ext As String = System.IO.Path.GetExtension(strFileName)

            ocmd.CommandText = SQL
            Dim i As Integer = 0

            For Each r1 As System.Data.DataRow In dt.Rows

                ' The same command is reused for every row. Clearing its parameters stops them
                ' piling up, which would break the match with the ? count.
                ocmd.Parameters.Clear()

                For iCnt = 0 To dt.Columns.Count - 1
                    If dt.Columns(iCnt).DataType.Name = "DateTime" Then
                        Dim dtDate As DateTime = CType(r1.Item(iCnt), DateTime)
                        ' The second argument is only an initial value and is replaced at once
                        ' through Value. Dates are sent as text in strEXCELTIME format, and the
                        ' "@n" names do not affect binding because binding is positional.
                        ocmd.Parameters.AddWithValue("@" & iCnt.ToString, "time").Value = dtDate.ToString(m_Local.strEXCELTIME)

                    ElseIf dt.Columns(iCnt).DataType.Name = "Integer" _
                    Or dt.Columns(iCnt).DataType.Name = "Int32" _
                    Or dt.Columns(iCnt).DataType.Name = "Decimal" _
                    Or dt.Columns(iCnt).DataType.Name = "Int64" _
                    Or dt.Columns(iCnt).DataType.Name = "Double" _
                    Or dt.Columns(iCnt).DataType.Name = "Int16" Then

                        ocmd.Parameters.AddWithValue("@" & iCnt.ToString, "int").Value = r1.Item(iCnt)

                    Else
                        ocmd.Parameters.AddWithValue("@" & iCnt.ToString, "text").Value = r1.Item(iCnt)
                    End If
                Next

                Try
                    ''''' SQL実行
                    ocmd.ExecuteNonQuery()

                Catch ex As Exception
                    strErrMessage = "データ出力に失敗しました" & Environment.NewLine & "コマンド：" & ocmd.CommandText & " " & Environment.NewLine & ex.Message
                    opExcel.Close()

                    Return 26
                End Try

                ' Counts the rows written. The function still returns 0 on success.
                i = i + 1
            Next

            Try
                'Excelのクローズ
                opExcel.Close()
            Catch ex As Exception
                strErrMessage = "Excelファイルの終了処理に失敗しました" & Environment.NewLine & ex.Message
                Return 17
            End Try


            Return 0

        Catch ex As Exception

            strErrMessage = "Excelファイルの出力処理に失敗しました" & Environment.NewLine & ex.Message

            opExcel.Close()

            Return 31

        End Try

    End Function

    ''' <summary>
    ''' Builds the connection from the extension and reports through strTable what the table must be
    ''' called. It returns "" for .xls and .xlsx, so the caller supplies the sheet name, and returns
    ''' the bare file name for anything else.
    ''' </summary>
    Private Sub ExcelProvider(ByVal strFileName As String, ByRef strTable As String, ByRef conn As OleDb.OleDbConnection)

        Dim ext As String = System.IO.Path.GetExtension(strFileName).ToLowerInvariant()

        ' The extension check ignores case. HDR=YES makes the first row the column names.
        If ext = ".xlsx" Then
            conn = New OleDb.OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & strFileName & ";Extended Properties=""Excel 12.0 Xml;HDR=YES;""")
            strTable = ""
        ElseIf ext = ".xls" Then
            conn = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strFileName & ";Extended Properties=""Excel 8.0;HDR=Yes;""")
            strTable = ""
        Else
            ' For other extensions the folder is the data source and the file inside it is the
            ' table, read and written as delimited text.
            conn = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Path.GetDirectoryName(strFileName) & ";Extended Properties=""Text;FMT=Delimited;HDR=Yes""")
            strTable = System.IO.Path.GetFileName(strFileName)
        End If


    End Sub

    ''' <summary>
    ''' Binds one grid row's cell values to the prepared INSERT by column index and runs it. It
    ''' returns 26 with a message on failure and 0 otherwise. It leaves the connection open, and the
    ''' caller closes it.
    ''' </summary>
    Private Function DGVSetFunc(ByVal dgv As DataGridView, ByVal dtRow As DataGridViewRow, ByRef conn As OleDb.OleDbConnection, ByRef command As OleDb.OleDbCommand, ByRef strErrMessage As String) As Integer
        command.Parameters.Clear()
        For i2 As Integer = 0 To dgv.Columns.Count - 1


            If dgv.Columns(i2).ValueType.Name = "DateTime" Then
                Dim dtDate As DateTime = CType(dtRow.Cells(i2).Value, DateTime)
                command.Parameters.AddWithValue("@" & i2.ToString, "time").Value = dtDate.ToString(m_Local.strEXCELTIME)

            ElseIf dgv.Columns(i2).ValueType.Name = "Integer" _
                    Or dgv.Columns(i2).ValueType.Name = "Int32" _
                    Or dgv.Columns(i2).ValueType.Name = "Decimal" _
                    Or dgv.Columns(i2).ValueType.Name = "Int64" _
                    Or dgv.Columns(i2).ValueType.Name = "Double" _
                    Or dgv.Columns(i2).ValueType.Name = "Int16" Then
                command.Parameters.AddWithValue("@" & i2.ToString, "int").Value = dtRow.Cells(i2).Value
            Else
                command.Parameters.AddWithValue("@" & i2.ToString, "text").Value = dtRow.Cells(i2).Value
            End If
        Next

        Try
            ''' SQL実行
            command.ExecuteNonQuery()
        Catch ex As Exception
            strErrMessage = "データ出力に失敗しました" & Environment.NewLine & "コマンド：" & command.CommandText & " " & Environment.NewLine & ex.Message
            Return 26
        End Try
        Return 0
    End Function


    ''' <summary>
    ''' ファイルのオープン
    ''' </summary>
    ''' <param name="sFileName">ファイル名</param>
    ''' <param name="eFlg">起動オプション</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function FileOpen(ByVal sFileName As String, ByVal eFlg As eCES_EXCEL_OPENFLG) As Boolean

        Try

            With m_Local
                ' Each call starts a new Excel instance, which FileClose quits.
                .objApp = CreateObject("Excel.Application")

                ' Dir returns "" when no normal file matches, which sends a missing file to the
                ' create-or-fail branch.
                If Dir(sFileName, vbNormal) <> "" Then
                    .objBook = .objApp.Workbooks.Open(sFileName)
                    .bNewFlg = False
                    FileOpen = True
                Else
                    If eFlg = eCES_EXCEL_OPENFLG.OFF_NOTFILE_CREATEFILE Then
                        .objBook = .objApp.Workbooks.Add
                        .bNewFlg = True
                        FileOpen = True
                    Else
                        FileOpen = False
                    End If
                End If

                ' Only success records the file name and switches the state to 更新. A refusal calls
                ' FileClose to quit the instance just started.
                If FileOpen Then
                    .sFileNM = sFileName
                    .eState = eCES_EXCEL_STATE.CES_更新
                Else
                    '処理中止
                    Call FileClose()
                End If

            End With

        Catch ex As Exception
            ' Shows both the Err description and the exception message, then cleans up and returns
            ' False.
            MsgBox(Err.Description & "(" & ex.Message & ")", MsgBoxStyle.Exclamation, "EXCEL ERROR(FileOpen)")
            Call FileClose()
            FileOpen = False
        End Try

    End Function

    ''' <summary>
    ''' ファイルのセーブ
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function FileSave() As Boolean
        ' Any error raised during the save jumps to ERR_FLG and returns False.
        On Error GoTo ERR_FLG
        With m_Local
            If .eState = eCES_EXCEL_STATE.CES_更新 Then
                ' Alerts are turned off so SaveAs can overwrite an existing file without a prompt,
                ' then turned back on.
                .objApp.DisplayAlerts = False
                If .bNewFlg = False Then
                    .objBook.Save()
                Else
                    .objBook.SaveAs(.sFileNM, -4143)
                End If
                .objApp.DisplayAlerts = True
                Return True
            ' Runs the same steps as the 更新 branch. After FileClose the objects are Nothing, so
            ' these calls raise an error and the handler returns False.
            ElseIf .eState = eCES_EXCEL_STATE.CES_初期 Then
                .objApp.DisplayAlerts = False
                If .bNewFlg = False Then
                    .objBook.Save()
                Else
                    .objBook.SaveAs(.sFileNM, -4143)
                End If
                .objApp.DisplayAlerts = True
                Return True
            End If
        End With
ERR_FLG:
        Return False
    End Function

    ''' <summary>
    ''' シート名の選択
    ''' </summary>
    ''' <param name="sSheetNM">シート名</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function SelectSheetNM(ByVal sSheetNM As String) As Boolean
        ' Makes the named sheet current for the cell properties. objSheet is cleared first, so a
        ' name that does not exist leaves no current sheet and the function returns False through
        ' the handler.
        On Error GoTo ERR_FLG
        With m_Local
            If .eState = eCES_EXCEL_STATE.CES_更新 Then
                If TypeName(.objSheet) <> "Nothing" Then .objSheet = Nothing
                .objSheet = .objBook.Worksheets(sSheetNM)
                Return True
            End If
        End With
ERR_FLG:
        Return False
    End Function

    ''' <summary>
    ''' シート名の設定
    ''' </summary>
    ''' <param name="sSheetNM">シート名</param>
    ''' <param name="strNewSheetNM">変更後シート名</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function SetSelectSheetNM(ByVal sSheetNM As String, ByVal strNewSheetNM As String) As Boolean

        ' Renames the sheet and then looks it up by its new name, leaving the renamed sheet
        ' current.
        On Error GoTo ERR_FLG

        With m_Local

            If .eState = eCES_EXCEL_STATE.CES_更新 Then

                If TypeName(.objSheet) <> "Nothing" Then .objSheet = Nothing

                .objBook.Worksheets(sSheetNM).name = strNewSheetNM
                .objSheet = .objBook.Worksheets(strNewSheetNM)

                Return True
            End If
        End With

ERR_FLG:

        Return False

    End Function

    ''' <summary>
    ''' シート名の削除
    ''' </summary>
    ''' <param name="sSheetNM">シート名</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function DelSelectSheetNM(ByVal sSheetNM As String) As Boolean

        ' Deletes the sheet and leaves no current sheet. A Select* method must run before the next
        ' cell access.
        On Error GoTo ERR_FLG

        With m_Local

            If .eState = eCES_EXCEL_STATE.CES_更新 Then

                If TypeName(.objSheet) <> "Nothing" Then .objSheet = Nothing

                .objBook.Worksheets(sSheetNM).delete

                Return True
            End If
        End With

ERR_FLG:

        Return False

    End Function

    ''' <summary>
    ''' シートインデックスの選択
    ''' </summary>
    ''' <param name="sSheetIdx">シートインデックス</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function SelectSheetIdx(ByVal sSheetIdx As Integer)

        ' Worksheets indexes are 1-based, so 1 is the first sheet. The 初期 branch runs the same
        ' lookup, which fails with no book open and returns False.
        On Error GoTo ERR_FLG
        With m_Local
            If .eState = eCES_EXCEL_STATE.CES_更新 Then
                If TypeName(.objSheet) <> "Nothing" Then .objSheet = Nothing
                .objSheet = .objBook.Worksheets(sSheetIdx)
                Return True
            ElseIf .eState = eCES_EXCEL_STATE.CES_初期 Then
                If TypeName(.objSheet) <> "Nothing" Then .objSheet = Nothing
                .objSheet = .objBook.Worksheets(sSheetIdx)

                Return True
            End If
        End With
ERR_FLG:
        Return False
    End Function


    ''' <summary>
    ''' ファイルをクロースする
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub FileClose()
        ' Close(False) drops unsaved changes, so FileSave must come first. The TypeName checks
        ' skip objects that were never created, which lets FileOpen's failure paths call this
        ' safely. Resetting the state makes every later cell access a no-op.
        With m_Local
            If TypeName(.objBook) <> "Nothing" Then Call .objBook.Close(False)
            If TypeName(.objApp) <> "Nothing" Then Call .objApp.Quit()

            .objSheet = Nothing
            .objBook = Nothing
            .objApp = Nothing
            .eState = eCES_EXCEL_STATE.CES_初期
        End With

    End Sub

    ''' <summary>
    ''' Number of worksheets in the open book, or 0 when no file is open.
    ''' </summary>
    Public ReadOnly Property SheetCont() As Integer
        Get
            If m_Local.eState = eCES_EXCEL_STATE.CES_更新 Then
                Return m_Local.objBook.Worksheets.Count
            Else
                Return 0
            End If
        End Get
    End Property

    ''' <summary>
    ''' Index is 1-based, like SelectSheetIdx. Returns "" when no file is open.
    ''' </summary>
    Public ReadOnly Property SheetName(ByVal Index As Integer) As String
        Get
            If m_Local.eState = eCES_EXCEL_STATE.CES_更新 Then
                Return CType(m_Local.objBook.Worksheets(Index), Object).name.ToString
            Else
                Return ""
            End If
        End Get
    End Property
#End Region

#Region "その他"
    ''' <summary>
    ''' Unlike the properties, this does not check the state and has no Try, so errors, including a
    ''' missing current sheet, reach the caller.
    ''' </summary>
    Public Sub Set_セル結合(ByVal iRow1 As Integer _
                        , ByVal iCol1 As Integer _
                        , ByVal iRow2 As Integer _
                        , ByVal iCol2 As Integer _
                        )
        m_Local.objSheet.Range(m_Local.objSheet.Cells(iRow1, iCol1), m_Local.objSheet.Cells(iRow2, iCol2)).Merge()
    End Sub

#End Region

#End Region

End Class
