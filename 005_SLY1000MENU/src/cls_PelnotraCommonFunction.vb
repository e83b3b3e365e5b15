' Provides shared helpers for a Windows Forms program: database access through a connection string
' stored in the class, parsing and formatting of numbers and dates, file and folder checks,
' process launch and termination, consumption-tax calculation with rounding, and small UI helpers.
' The connection string must be set through ConectionString before ExecQuery, GetQueryDataSet,
' Get_SqlConnecttion or Calc_消費税 are used, because each of them reads it from the private m_Local
' structure. Calc_消費税 gets its rate from Get_税率, which queries the tax master table, then passes
' the raw tax to Calc_端数処理 for rounding. Most failures are reported with a message box and turned
' into a default return value rather than an exception, except ExecQuery and GetQueryDataSet,
' which rethrow.
Imports System
Imports System.IO
Imports System.Data
Imports System.Data.Common
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports System.Diagnostics
Imports Microsoft.VisualBasic
Imports System.Runtime.InteropServices


Friend Class cls_PelnotraCommonFunction

    ''' <summary>
    ''' Holds the same five characters that CheckStringRestricted rejects, spaced out and preceded
    ''' by a mark, so they can be shown in text; the check itself does not read this field.
    ''' </summary>
    Public RestrictedMsg As String = "※"" , ' ; ="

    ''' <summary>
    ''' Write-only; the value is kept in m_Local and read by every method that opens a database
    ''' connection, so it must be assigned first.
    ''' </summary>
    Public WriteOnly Property ConectionString() As String
        Set(value As String)
            m_Local.strConnectionString = value
        End Set
    End Property

    ''' <summary>
    ''' Selects whether Get_年齢 returns whole years or the months left over after whole years.
    ''' </summary>
    Public Enum EN_年齢
        年齢_歳のみ = 0
        年齢_月のみ = 1
    End Enum

    Public Enum EN_扶養区分
        区分_納税者の配偶者 = 0
    End Enum

    ''' <summary>
    ''' 外消費税 means the amount excludes tax and the tax is added on top; 内消費税 means the amount
    ''' already includes tax and the tax portion is extracted from it.
    ''' </summary>
    Public Enum 税込区分
        外消費税 = 1
        内消費税 = 2
    End Enum

    ''' <summary>
    ''' Rounding modes used by Calc_端数処理; any value other than 切捨 or 切上 is treated as 四捨五入.
    ''' </summary>
    Public Enum 端数処理
        四捨五入 = 1
        切捨 = 2
        切上 = 3
    End Enum

    Private Structure STRUCT_LOCAL
        Dim int基本開始時間 As Integer
        Dim int基本終了時間 As Integer
        Dim strConnectionString As String
    End Structure

    ''' <summary>
    ''' Shared per-instance state; strConnectionString is the only member read by the methods here.
    ''' </summary>
    Private m_Local As STRUCT_LOCAL

    Public ReadOnly Property AppPath As String
        Get
            ' Returns the folder of the executing assembly, used in the Exec_pg error message to
            ' show where the program was started from.
            Return System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        End Get
    End Property

    '***********************************************
    ' エラーメッセージ表示
    '***********************************************
    Function ShowErrMsg(ByVal ex As Exception, ByVal strMsg As String, ByVal strTitle As String) As DialogResult
        ' Appends the exception text in brackets below the caller's message; with only an OK
        ' button the result is always OK unless the box is closed another way.
        Return MessageBox.Show(strMsg & vbCrLf & "[" & ex.Message & "]", strTitle, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
    End Function

    '***********************************************
    'ラベルを角丸にする。
    '***********************************************
    Sub SetRegionToLabel(ByVal lbl As System.Windows.Forms.Label)
        ' Builds a rounded-rectangle outline from four 10x10 arcs, one per corner, giving a corner
        ' radius of 5 pixels.
        Dim gpath As New System.Drawing.Drawing2D.GraphicsPath
        gpath.StartFigure()
        gpath.AddArc(New Rectangle(0, 0, 10, 10), 180, 90)
        gpath.AddArc(New Rectangle(lbl.Width - 10, 0, 10, 10), -90, 90)
        ' Height - 5 - 5 places the 10-pixel arc box flush with the bottom edge, the same as the
        ' Width - 10 used for the right side.
        gpath.AddArc(New Rectangle(lbl.Width - 10, lbl.Height - 5 - 5, 10, 10), 0, 90)
        gpath.AddArc(New Rectangle(0, lbl.Height - 5 - 5, 10, 10), 90, 90)
        gpath.CloseFigure()
        Dim gregion As New System.Drawing.Region(gpath)

        ' The region clips the label to the outline; it is computed from the size at the time of
        ' the call, so a later resize keeps the old shape.
        lbl.Region = gregion
    End Sub

    '=================================================================================================================================================
    ' 関数名    ：ValEx()
    ' 機能      ：ValのExパターン(小数点認識)
    ' 返り値    ：変換後の数値
    ' 機能説明  ：なし
    ' 備考      ：なし
    '=================================================================================================================================================
    Public Function ValEx(ByVal Value As String) As Double
        ' Returns 0 when parsing fails for any reason, including Nothing or text with letters, so
        ' callers cannot tell 0 from a bad value.
        Dim dblRet As Double = 0
        Try
            ' Double.Parse uses the current culture, so the decimal and group separators follow
            ' the machine settings, unlike IsNumericEx.
            dblRet = Double.Parse(Value)
        Catch ex As Exception
        End Try
        Return dblRet
    End Function

    '=================================================================================================================================================
    ' 関数名    ：ZeroSpace()
    ' 機能      ：0の場合に空白
    ' 機能説明  ：なし
    ' 備考      ：なし
    '=================================================================================================================================================
    Public Function ZeroSpace(ByVal value As String) As String
        Dim strRet As String = ""
        ' Val reads only the leading numeric part, so "12abc" becomes 12 and "abc" becomes 0; a
        ' result of 0 leaves the return value empty.
        If Val(value) <> 0 Then
            ' Assigning the number back to a string normalises it, so "0012" comes back as "12".
            strRet = Val(value)
        End If
        Return strRet
    End Function

    '=================================================================================================================================================
    ' 関数名    ：IsNumericEx()
    ' 機能　　　：IsNumericのEx版
    ' 機能説明　：数値への変換
    ' 返り値 　　True:成功
    ' 　　　　　 False:失敗
    ' 　　　　　：変換できない場合は０
    ' 備考　　　：なし
    '=================================================================================================================================================
    Function IsNumericEx(ByVal Value As String, ByRef ret As Double) As Boolean
        ' Uses the invariant culture with NumberStyles.Any, so thousands separators, signs,
        ' parentheses and a currency symbol are accepted; on failure TryParse sets ret to 0.
        Return Double.TryParse(Value, System.Globalization.NumberStyles.Any,
                               System.Globalization.NumberFormatInfo.InvariantInfo, ret)
    End Function

    '=================================================================================================================================================
    ' 関数名    ：IsDateEx()
    ' 機能　　　：IsDateのEx版
    ' 機能説明　：日付への変換
    ' 返り値 　　True:成功
    ' 　　　　　 False:失敗
    ' 備考　　　：なし
    '=================================================================================================================================================
    Function IsDateEx(ByVal Value As String, ByRef ret As Date) As Boolean
        ' Parses with the invariant culture's date patterns regardless of the machine's settings;
        ' on failure ret is set to Date's default value.
        Return Date.TryParse(Value, System.Globalization.DateTimeFormatInfo.InvariantInfo, Globalization.DateTimeStyles.None, ret)
    End Function

    '=================================================================================================================================================
    ' 関数名    ：WarekiFormat()
    ' 機能　　　：和暦へ変換
    ' 機能説明　：
    ' 返り値 　　和暦の文字列
    ' 　　　　　：変換できない場合は空文字
    ' 備考　　　：なし
    '=================================================================================================================================================
    Function WarekiFormat(ByVal tday As DateTime, ByVal FormatStr As String) As String
        Dim RET As String
        Try
            ' A separate ja-JP culture whose calendar is switched to the Japanese era calendar, so
            ' era and era-year patterns in FormatStr are rendered in the Japanese calendar.
            Dim JPNCalendar As New Globalization.CultureInfo("ja-JP")
            JPNCalendar.DateTimeFormat.Calendar = New Globalization.JapaneseCalendar()
            RET = tday.ToString(FormatStr, JPNCalendar)

        Catch ex As Exception
            ' An invalid format string or a date outside the calendar's range lands here; the user
            ' sees the inputs and the method returns an empty string.
            MsgBox(ex.Message & vbCrLf & "WarekiFormat:tday=" & tday & vbCrLf & "FormatStr:" & FormatStr, vbInformation, "和暦変換エラー")
            RET = ""
        End Try
        Return RET
    End Function

    '=================================================================================================================================================
    ' 関数名    ：FileCopy()
    ' 機能　　　：ファイルコピー
    ' 機能説明　：ファイルのコピー
    ' 引数 　　　：strPahtFrom    コピー元
    ' 　　　　　：strPahtTo      コピー先
    ' 　　　　　：True:成功      False:失敗
    ' 備考　　　：なし
    '=================================================================================================================================================
    Public Function FileCopy(ByVal strPathFrom As String, ByVal strPathTo As String) As Boolean
        Dim strChkDir As String
        Dim blnRet As Boolean = False

        ' An empty file name makes IsFileExists test strPathFrom as a complete path.
        If IsFileExists(strPathFrom, "") = False Then
            MsgBox("コピー元ファイルが見つかりません" & vbCrLf & "FILE:" & strPathFrom)
            Return False
        End If
        ' The copy never overwrites; an existing target is refused before any copy is attempted.
        If IsFileExists(strPathTo, "") Then
            MsgBox("既にファイルが存在します" & vbCrLf & "FILE:" & strPathTo)
            Return False
        End If

        Try
            strChkDir = Path.GetDirectoryName(strPathTo)
            ' IsFileFolder is called with its default of creating the folder, so a missing
            ' destination folder is created here rather than rejected.
            If IsFileFolder(strChkDir) = False Then
                MsgBox("コピー先フォルダーが不正です" & vbCrLf & "DIR:" & strChkDir)
                Return False
            End If
        Catch ex As Exception
            ' A failure while reading the directory name is only reported; execution continues to
            ' the copy attempt, which then decides the result.
            MsgBox(ex.Message)
        End Try

        Try
            ' False for overwrite matches the earlier existence check, so a file created in
            ' between makes the copy fail instead of being replaced.
            IO.File.Copy(strPathFrom, strPathTo, False)
            blnRet = True
        Catch ex As Exception
            MsgBox("コピーに失敗しました")
        End Try
        Return blnRet
    End Function

    '=================================================================================================================================================
    ' 関数名    ：IsFileFolder()
    ' 機能　　　：ファイルのフォルダ存在チェック
    ' 機能説明　：ファイルのフォルダ存在チェック
    ' 引数 　　　：strPath        存在チェックフォルダ
    ' 　　　　　：blnCreate      フォルダがなかった場合作成か？
    ' 　　　　　：True:存在(又は作成成功)      False:作成失敗または存在せず
    ' 備考　　　：なし
    '=================================================================================================================================================
    Public Function IsFileFolder(ByVal strPath As String, Optional ByVal blnCreate As Boolean = True) As Boolean
        Dim blnRet As Boolean = False

        ' An empty path returns False at once, before any file-system call or folder creation.
        If strPath.Length = 0 Then Return False

        Try
            blnRet = Directory.Exists(strPath)
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try

        ' Creation is attempted only when the folder is missing and blnCreate is True; the result
        ' is re-read afterwards rather than assumed.
        If Not blnRet And blnCreate Then
            Try
                Directory.CreateDirectory(strPath)
                blnRet = Directory.Exists(strPath)
            Catch ex As Exception
                MsgBox(ex.Message)
                Return False
            End Try
        End If

        Return blnRet
    End Function


    '=================================================================================================================================================
    ' 関数名    ：IsFileExists()
    ' 機能　　　：ファイルの存在チェック
    ' 機能説明　：ファイルの存在チェック
    ' 引数 　　　：strPath        存在チェックフォルダ
    ' 　　　　　：strFileNm      チェックファイル名
    ' 　　　　　：True:存在      False:存在せず
    ' 備考　　　：なし
    '=================================================================================================================================================
    Public Function IsFileExists(ByVal strPath As String, ByVal strFileNm As String) As Boolean
        Dim strParse As String = ""
        Dim blnRet As Boolean = False
        ' Joins folder and file name with exactly one backslash: "dir" and "a.txt" give
        ' "dir\a.txt", as does "dir\" with "a.txt".
        If strPath.Length > 0 AndAlso strFileNm.Length > 0 Then
            If Right(strPath, 1) = "\" Then
                strParse = strPath & strFileNm
            Else
                strParse = strPath & "\" & strFileNm
            End If
        Else
            ' When either part is empty the two are simply concatenated, which lets callers pass a
            ' full path in strPath and an empty name.
            strParse = strPath & strFileNm
        End If
        ' With both parts empty nothing is checked and the result stays False.
        If strParse.Length > 0 Then
            Try
                blnRet = File.Exists(strParse)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
        Return blnRet
    End Function


    '=================================================================================================================================================
    ' 関数名    ：Exec_pg()
    ' 機能　　　：プログラムの実行
    ' 機能説明　：他プログラムを実行する
    ' 　　　　　：（ﾌﾟﾛｸﾞﾗﾑ名;値)を指定した場合は「;」より前をプログラム名とする
    ' 備考　　　：なし
    '=================================================================================================================================================
    Sub Exec_pg(ByVal strPGName As String, Optional ByVal strParam As String = "", Optional ByVal blnWait As Boolean = False)
        Dim proc As New Process()
        Dim wrk() As String
        ' A name of the form "program;value" is split and only the text before the first ";" is
        ' used as the program to start; the value after it does not change what is started.
        If strPGName.IndexOf(";") < 0 Then
        Else
            wrk = strPGName.Split(";"c)
            If Val(wrk(1)) = 1 Then
            Else
            End If
            strPGName = wrk(0)
        End If
        With proc
            .StartInfo.Arguments = strParam
            .StartInfo.FileName = strPGName
            ' No Exited event is needed because the method either returns at once or blocks in
            ' WaitForExit.
            .EnableRaisingEvents = False

            Try
                .Start()
                ' When blnWait is True the calling thread, including any UI thread, is blocked
                ' until the started program ends.
                If blnWait Then
                    .WaitForExit()
                End If
            Catch ex As Exception
                ' Start failures, such as a missing program, are reported with the startup folder
                ' so a relative name can be checked against it.
                MsgBox(ex.Message & vbCrLf & strPGName & vbCrLf & "起動パス=" & AppPath, vbInformation, "エラー")
            End Try
        End With
    End Sub

    '=================================================================================================================================================
    ' 関数名    ：Get_SqlConnecttion()
    ' 機能      ：DB接続
    ' 機能説明  ：設定された接続文字列でDBに接続する
    ' 備考      ：なし
    '=================================================================================================================================================
    Public Function Get_SqlConnecttion(ByVal cn As SqlConnection) As Boolean
        Dim blnRet As Boolean = False

        Try
            ' The caller supplies the connection and keeps ownership; this method only assigns the
            ' stored string and opens it, and the caller must close it.
            cn.ConnectionString = m_Local.strConnectionString
            cn.Open()
            blnRet = True
        Catch ex As Exception
            ' On failure the user sees the error and the method returns False, leaving the
            ' connection unopened.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "DB接続エラー")
        End Try
        Return blnRet
    End Function

    '=================================================================================================================================================
    ' 関数名    ：LongToDate()
    ' 機能　　　：日付文字列に変換
    ' 機能説明　：数値を日付に変換し文字列を返す
    ' 引数　　　：FromDate  数値の日付を指定
    ' 返り値　　：日付文字列(YYYY/MM/DD)
    ' 　　　　　：変換できない場合は空文字を返す
    ' 備考　　　：なし
    '=================================================================================================================================================
    Function LongToDate(ByVal FromDate As String) As String
        Dim rtn As String = ""
        ' Only 8-character input is reformatted, for example "20001231" becomes "2000/12/31"; the
        ' digits are not validated, and any other length returns an empty string.
        If FromDate.Length = 8 Then
            rtn = FromDate.Substring(0, 4) & "/" & FromDate.Substring(4, 2) & "/" & FromDate.Substring(6, 2)
        End If
        Return rtn
    End Function

    '=================================================================================================================================================
    ' 関数名    ：ExecQuery()
    ' 機能　　　：SQL実行
    ' 機能説明　：ExecuteNonQueryによるSQL実行
    ' 返り値 　　True:成功
    ' 　　　　　 False:失敗または対象なし
    ' 備考　　　：なし
    '=================================================================================================================================================
    Function ExecQuery(ByVal strSQL As String) As Boolean
        ' Without a connection string the method shows a message and exits, returning the default
        ' False.
        If m_Local.strConnectionString = "" Then
            MsgBox("接続文字列が設定されていません")
            Exit Function
        End If

        Dim Prov As String = String.Empty
        ' The provider is chosen by a case-sensitive search for "OLEDB" in the connection string;
        ' anything else is treated as SQL Server.
        If m_Local.strConnectionString.IndexOf("OLEDB") < 0 Then
            Prov = "System.Data.SqlClient"
        Else
            Prov = "System.Data.OleDb"
        End If

        Dim Mdb As System.Data.Common.DbProviderFactory
        Dim cn As System.Data.Common.DbConnection

        ' The factory creates connection and command objects of the chosen provider so the rest of
        ' the code works with the common base types.
        Mdb = System.Data.Common.DbProviderFactories.GetFactory(Prov)
        cn = Mdb.CreateConnection

        Dim rtn As Boolean = False
        Dim trn As System.Data.Common.DbTransaction = Nothing
        Dim cmd As System.Data.Common.DbCommand = Nothing
        Try
            cn.ConnectionString = m_Local.strConnectionString
            cn.Open()
            ' The single statement runs inside its own transaction, so it is either committed
            ' whole or rolled back.
            trn = cn.BeginTransaction()

            cmd = Mdb.CreateCommand
            cmd.Connection = cn
            cmd.CommandText = strSQL
            cmd.Transaction = trn

            ' The affected-row count is ignored; a statement that changes no rows still returns
            ' True.
            cmd.ExecuteNonQuery()
            cmd.Dispose()

            trn.Commit()
            trn.Dispose()
            cn.Close()
            rtn = True
        Catch ex As System.Exception
            ' trn is Nothing when the failure happened during Open or BeginTransaction, so there
            ' is nothing to roll back in that case.
            If Not IsNothing(trn) Then
                trn.Rollback()
            End If
            ' Errors are not shown here; they are rethrown, so on the success path the method
            ' returns True and otherwise it throws.
            Throw ex
        Finally
            ' Runs on both paths so the command, transaction and connection are released even when
            ' an exception is rethrown.
            If Not IsNothing(cmd) Then cmd.Dispose()
            If Not IsNothing(trn) Then trn.Dispose()
            cn.Dispose()
            trn = Nothing
            cn = Nothing
        End Try

        Return rtn
    End Function

    '=================================================================================================================================================
    ' 関数名    ：GetQueryDataSet()
    ' 機能　　　：SQL実行
    ' 機能説明　：DataAdapterでのデータセット作成
    ' 戻り値　　：Nothing:失敗または対象なし
    ' 　　　　　：DataSet:取得データセット
    ' 備考　　　：なし
    '=================================================================================================================================================
    Function GetQueryDataSet(ByVal strSQL As String, Optional ByVal strTableName As String = "t_Tmp") As DataSet
        ' Without a connection string the method shows a message and returns Nothing.
        If m_Local.strConnectionString = "" Then
            MsgBox("接続文字列が設定されていません")
            Exit Function
        End If

        Dim rtn As DataSet = Nothing

        Dim Prov As String = String.Empty
        ' Provider selection follows the same "OLEDB" test as ExecQuery.
        If m_Local.strConnectionString.IndexOf("OLEDB") < 0 Then
            Prov = "System.Data.SqlClient"
        Else
            Prov = "System.Data.OleDb"
        End If

        Dim Mdb As System.Data.Common.DbProviderFactory
        Dim cn As System.Data.Common.DbConnection

        Mdb = System.Data.Common.DbProviderFactories.GetFactory(Prov)
        cn = Mdb.CreateConnection
        rtn = New DataSet

        Try
            cn.ConnectionString = m_Local.strConnectionString
            cn.Open()

            Dim da As System.Data.Common.DbDataAdapter = Mdb.CreateDataAdapter
            Dim cmd As System.Data.Common.DbCommand = Mdb.CreateCommand
            ' Both the DataSet and its single filled table are named after strTableName, so
            ' callers read the result as ds.Tables(strTableName).
            Dim ds As DataSet = New DataSet(strTableName)

            cmd.Connection = cn
            cmd.CommandText = strSQL
            da.SelectCommand = cmd
            ' Fill opens no transaction and adds one table holding all rows the query returns; a
            ' query with no rows still gives a DataSet with an empty table, not Nothing.
            da.Fill(ds, strTableName)

            rtn = ds

            da.Dispose()
            ds.Dispose()
        Catch ex As System.Exception
            ' Query errors are rethrown to the caller; the Finally block still closes the
            ' connection.
            Throw ex
        Finally
            cn.Close()
        End Try

        Return rtn
    End Function

    '=================================================================================================================================================
    ' 関数名    ：CheckStringRestricted()
    ' 機能　　　：禁則の文字列をチェックする
    ' 機能説明　：渡された文字列が禁則の文字列を含まないかをチェック
    ' 戻り値　　：True:チェックOK
    ' 　　　　　：False:チェックNG(禁則発見)
    ' 備考　　　：なし
    '=================================================================================================================================================
    Function CheckStringRestricted(TargetStr As String) As Boolean
        ' Full-width characters are first narrowed to half-width, so a full-width quote, comma,
        ' apostrophe, semicolon or equals sign is caught too; for example "ａ＝ｂ" becomes "a=b" and
        ' returns False.
        TargetStr = StrConv(TargetStr, VbStrConv.Narrow)
        If InStr(TargetStr, """") > 0 Then Return False
        If InStr(TargetStr, ",") > 0 Then Return False
        If InStr(TargetStr, "'") > 0 Then Return False
        If InStr(TargetStr, ";") > 0 Then Return False
        If InStr(TargetStr, "=") > 0 Then Return False
        Return True
    End Function

    '=================================================================================================================================================
    ' 関数名    ：Get_年齢()
    ' 機能　　　：年齢の計算
    ' 機能説明　：生年月日と基準日から歳または月を求める
    ' 備考　　　：なし
    '=================================================================================================================================================
    Public Function Get_年齢(ByVal dt生年月日 As Date, ByVal intMode As EN_年齢, ByVal ChkDate As Date) As String
        Dim intAge As Integer
        Dim strRet As String = String.Empty
        Select Case intMode
            Case EN_年齢.年齢_歳のみ
                ' DateDiff with Year counts calendar-year boundaries only, so it overstates the
                ' age until the birthday in the check year has passed.
                intAge = CInt(DateDiff(DateInterval.Year, dt生年月日, ChkDate))
                ' Compares month-and-day as numbers to detect a birthday not yet reached: check
                ' MMdd 0310 against birth MMdd 1215 with a year difference of 10 gives 9.
                If CInt(ChkDate.ToString("MMdd")) < CInt(dt生年月日.ToString("MMdd")) Then intAge = intAge - 1
                strRet = intAge.ToString()
            Case EN_年齢.年齢_月のみ
                ' Month boundaries are counted and reduced modulo 12 to leave the months beyond
                ' whole years: a difference of 122 months gives 2.
                intAge = CInt(DateDiff(DateInterval.Month, dt生年月日, ChkDate) Mod 12)
                ' One month is removed when the day of the month has not yet been reached, so
                ' check day 10 against birth day 20 turns that 2 into 1.
                If CInt(ChkDate.ToString("dd")) < CInt(dt生年月日.ToString("dd")) Then intAge = intAge - 1
                strRet = intAge.ToString()
        End Select
        Return strRet
    End Function

    '=================================================================================================================================================
    ' 関数名    ：Calc_消費税()
    ' 機能　　　：消費税の計算
    ' 機能説明　：計算日の税率で消費税額を求め、端数処理を行う
    ' 備考　　　：なし
    '=================================================================================================================================================
    Public Function Calc_消費税(ByVal int計算日 As Integer, ByVal dbl金額 As Double, Optional ByVal int税込区分 As 税込区分 = 税込区分.内消費税, Optional ByVal int端数処理 As 端数処理 = 端数処理.切捨) As Integer
        Dim dbl消費税 As Double
        ' The rate is fetched even for a zero amount, so the database is queried on every call.
        Dim dbl税率 As Double = Get_税率(int計算日)
        If dbl金額 <> 0 Then
            Select Case int税込区分
                Case 税込区分.外消費税
                    ' Tax added on top: 1234 at a rate of 0.1 gives 123.4 before rounding.
                    dbl消費税 = dbl金額 * dbl税率
                Case 税込区分.内消費税
                    ' Tax contained in a tax-inclusive amount: amount times rate divided by one
                    ' plus the rate, so 1100 at 0.1 yields about 100.
                    dbl消費税 = dbl金額 * dbl税率 / (1 + dbl税率)
            End Select
        Else
            dbl消費税 = 0
        End If
        ' Rounding is applied to the raw tax; with the default 切捨 the 123.4 from above becomes
        ' 123, with 切上 it becomes 124.
        dbl消費税 = Calc_端数処理(dbl消費税, int端数処理)
        ' The rounded value is already whole, so CInt only changes its type; an out-of-range 税込区分
        ' leaves the tax at 0.
        Return CInt(dbl消費税)
    End Function

    '=================================================================================================================================================
    ' 関数名    ：Calc_端数処理()
    ' 機能　　　：端数処理
    ' 機能説明　：四捨五入・切捨・切上を行う
    ' 備考　　　：なし
    '=================================================================================================================================================
    Public Function Calc_端数処理(ByVal dbl数値 As Double, ByVal int端数処理 As 端数処理) As Double
        Dim dblRet As Double
        ' Negative values are handled separately so each mode is symmetric about zero, which keeps
        ' refunds and charges of the same size equal in magnitude.
        If dbl数値 >= 0 Then
            Select Case int端数処理
                Case 端数処理.切捨
                    dblRet = Fix(dbl数値)
                Case 端数処理.切上
                    dblRet = Math.Ceiling(dbl数値)
                Case Else
                    ' Adds 0.5 then truncates, so 2.5 becomes 3 and 2.4 becomes 2; halves always
                    ' round up in magnitude.
                    dblRet = Fix(dbl数値 + 0.5)
            End Select
        Else
            Select Case int端数処理
                Case 端数処理.切捨
                    ' Fix truncates toward zero, so -2.7 becomes -2, matching the positive case in
                    ' magnitude.
                    dblRet = Fix(dbl数値)
                Case 端数処理.切上
                    ' Floor moves away from zero for negatives, so -2.1 becomes -3, mirroring
                    ' Math.Ceiling for positives.
                    dblRet = Math.Floor(dbl数値)
                Case Else
                    ' Subtracts 0.5 then truncates, so -2.5 becomes -3 and -2.4 becomes -2.
                    dblRet = Fix(dbl数値 - 0.5)
            End Select
        End If
        Return dblRet
    End Function

    '=================================================================================================================================================
    ' 関数名    ：Get_税率()
    ' 機能　　　：税率の取得
    ' 機能説明　：計算日時点の消費税率をDBから取得する
    ' 備考　　　：なし
    '=================================================================================================================================================
    Private Function Get_税率(ByVal lng計算日 As Long) As Double
        Dim dblRet As Double
        Dim dbl税率 As Double
        Dim strSQL As String = ""
        ' With no connection string the user is told and the method returns 0, which Calc_消費税 then
        ' treats as a zero rate.
        If m_Local.strConnectionString.Trim() = "" Then
            MsgBox("DBへの接続文字列エラーです", MsgBoxStyle.Critical, "Class_ICF:Get_税率()")
        Else
            strSQL &= " SELECT TOP 1 税No1"
            strSQL &= " FROM "
            strSQL &= " M_90_消費税"
            strSQL &= " WHERE"
            ' Selects the newest revision whose 消費税改定日 is on or before the calculation date, which
            ' must be in the same numeric form as that column.
            strSQL = strSQL & " 消費税改定日<=" & lng計算日
            strSQL &= " ORDER BY 消費税改定日 DESC"
            Dim cn As New SqlConnection(m_Local.strConnectionString)
            Dim cmd As New SqlCommand(strSQL, cn)
            cn.Open()
            Dim dr As SqlDataReader = cmd.ExecuteReader()
            If dr.Read() Then
                ' The stored rate is a percentage, so a stored 10 becomes 0.1 for use as a
                ' multiplier.
                dbl税率 = CDbl(dr("税No1") / 100)
            Else
                MsgBox("税率が見つかりません[計算日=" & lng計算日, MsgBoxStyle.Information, "エラー")
                ' When no revision is old enough the user is told and the rate falls back to 0, so
                ' the resulting tax is 0.
                dbl税率 = 0
            End If
            dr.Close()
            cmd.Dispose()
            cn.Close()
            cn.Dispose()
            dblRet = dbl税率
        End If
        Return dblRet
    End Function

    Friend Function ConvertDBNull(ByVal target As Object, Optional ByVal defaultvalue As String = "") As String
        ' DBNull becomes defaultvalue; any other value, including Nothing, goes through CStr.
        If IsDBNull(target) Then
            Return defaultvalue
        Else
            Return CStr(target)
        End If
    End Function

    Friend Function ConvertNothing(ByVal target As Object, Optional ByVal defaultvalue As String = "") As String
        ' Only Nothing becomes defaultvalue; a DBNull here would go to CStr instead.
        If target Is Nothing Then
            Return defaultvalue
        Else
            Return CStr(target)
        End If
    End Function

    Friend Function ConvertLongDate(ByVal target As Long) As Date
        Dim strDate As String = ""
        Dim dtRet As Date = Date.MinValue
        ' The number's digits are padded with zeros and cut to 8 characters, so a value with fewer
        ' than 8 digits gets zero month and day parts.
        strDate = (ConvertDBNull(target, "") & "00000000").Substring(0, 8)
        strDate = strDate.Substring(0, 4) & "/" & strDate.Substring(4, 2) & "/" & strDate.Substring(6, 2)
        ' A string that is not a real date, such as "1230/00/00" from 123, fails parsing and the
        ' method returns Date.MinValue; parsing uses the current culture.
        Date.TryParse(strDate, dtRet)
        Return dtRet
    End Function

    Friend Function ConvertZero2Null(ByVal value As String) As Object
        Dim objRet As Object = Nothing
        Dim dblValue As Double
        ' Returns Nothing for text that does not parse under the current culture or that parses to
        ' 0, and a boxed Double otherwise, so zero can be written as a database null.
        If Double.TryParse(value, dblValue) Then
            If dblValue <> 0 Then objRet = dblValue
        End If
        Return objRet
    End Function

    Friend Function SelectComboItem(ByVal cbotarget As ComboBox, ByVal value As String) As Integer
        Dim intValue As Integer
        Dim intRet As Integer = -1
        ' Non-integer text returns -1 without scanning; otherwise the first item whose ListItem
        ' Value equals the number gives the index.
        If Integer.TryParse(value, intValue) Then
            For i As Integer = 0 To cbotarget.Items.Count - 1
                ' Each item scanned must be a ListItem, because the cast is made before the Value
                ' comparison.
                If CType(cbotarget.Items(i), ListItem).Value = intValue Then
                    intRet = i
                    Exit For
                End If
            Next
        End If
        Return intRet
    End Function

    Public Sub KillProcess(ByVal processname As String)
        Dim proc As New Process()
        Dim p As Process
        ' Every running process with this name, without the .exe extension, is found and killed;
        ' none found means nothing happens.
        Dim ps As Process() = Process.GetProcessesByName(processname.ToString())
        For Each p In ps
            proc = Process.GetProcessById(p.Id)
            proc.Kill()
        Next
    End Sub

    Public Function SelectStringData(ByVal strBody As String, ByVal SearchWords_From As String, ByVal SearchWords_To As String, ByVal FromIdx As Integer, ByRef ToIdx As Integer) As String
        Dim intFrom As Integer
        Dim intTo As Integer
        Dim strRet As String = ""
        Try
            ' A negative start index returns an empty string without searching.
            If FromIdx < 0 Then Return strRet
            ' Finds the start marker at or after FromIdx; when it is absent the result is empty
            ' and ToIdx is left unchanged.
            intFrom = strBody.IndexOf(SearchWords_From, FromIdx)
            If intFrom > -1 Then
                If SearchWords_To.Length > 0 And strBody.Trim().Length >= intFrom + 1 Then
                    ' The end marker is searched from one character after the start marker's
                    ' position; an empty end marker means the text runs to the end of strBody.
                    intTo = strBody.IndexOf(SearchWords_To, intFrom + 1)
                Else
                    intTo = strBody.Length
                End If
                If intTo > -1 Then
                    ' ToIdx is set to where the end marker starts, so a caller can pass it back as
                    ' FromIdx to read the next field.
                    ToIdx = intTo
                    ' Requires a non-empty span between the markers; for "Name: Taro" followed by
                    ' a newline, with markers "Name:" and the newline, the span starts at 5, has
                    ' length 5 and trims to "Taro".
                    If intFrom + SearchWords_From.Length >= 0 And intTo - intFrom - SearchWords_From.Length > 0 And strBody.Length >= intFrom + SearchWords_From.Length + (intTo - intFrom - SearchWords_From.Length) Then
                        strRet = strBody.Substring(intFrom + SearchWords_From.Length, intTo - intFrom - SearchWords_From.Length).Trim()
                        If strRet.Length = 0 Then strRet = ""
                    End If
                End If
            End If
        Catch ex As Exception
            ' Any exception is shown with the markers and indices involved, and the method then
            ' returns whatever result it had so far, normally an empty string.
            MessageBox.Show("メール解析中にエラーが発生しました。検索ワード先頭：" & SearchWords_From & vbCrLf & "検索ワード終端：" & SearchWords_To & vbCrLf & "検索：" & FromIdx & "," & ToIdx & "," & intFrom & "," & intTo & vbCrLf & "エラーソース：" & ex.Source & vbCrLf & vbCrLf & "エラーメッセージ：" & ex.Message & vbCrLf & vbCrLf & "トレース：" & ex.StackTrace, "エラー発生：SelectStringData", MessageBoxButtons.OK, MessageBoxIcon.Hand)
        End Try
        Return strRet
    End Function

    Public Function CountChar(ByVal s As String, ByVal c As Char) As Integer
        ' Counts occurrences by the length lost when the character is removed: "a,b,c" with ","
        ' gives 5 - 3 = 2.
        Return s.Length - s.Replace(c.ToString(), "").Length
    End Function

    ''' <summary>
    ''' A combo-box entry pairing display text with an integer value; SelectComboItem matches on
    ''' Value.
    ''' </summary>
    Friend Class ListItem
        Private m_Text As String
        Private m_Value As Integer

        Public Sub New()
            m_Text = ""
            m_Value = 0
        End Sub

        Public Sub New(ByVal Text As String, ByVal Value As Integer)
            m_Text = Text
            m_Value = Value
        End Sub

        Public Property Text() As String
            Get
                Return m_Text
            End Get
            Set(value As String)
                m_Text = value
            End Set
        End Property

        Public Property Value() As Integer
            Get
                Return m_Value
            End Get
            Set(value As Integer)
                m_Value = value
            End Set
        End Property

        ''' <summary>
        ''' ComboBox shows an item's ToString result, so the list displays Text while Value stays
        ''' hidden.
        ''' </summary>
        Public Overrides Function ToString() As String
            Return m_Text
        End Function
    End Class

End Class
