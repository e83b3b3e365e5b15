' Shared helpers for a Windows Forms program: file and folder checks, number and date parsing,
' Japanese-era formatting, age, consumption tax with rounding, database access, combo selection
' and string scanning. The connection string stored through ConectionString is the one state the
' database methods share, so it must be set before Get_SqlConnecttion, ExecQuery, GetQueryDataSet
' or Calc_消費税 run. Calc_消費税 reads the rate for a day through Get_税率 from table M_90_消費税, applies
' the inclusive or exclusive formula, then rounds through Calc_端数処理. Several helpers show failures
' in a message box and return False, 0 or an empty string, while ExecQuery and GetQueryDataSet
' rethrow exceptions to the caller.
Imports System.IO
Imports System.Data.Common
Imports System.Globalization
Imports System.Data.SqlClient

Friend Class cls_PelnotraCommonFunction
    'クラス定義
    Friend Class ListItem
        Private m_Text As String
        Private m_Value As Integer

        Public Sub New()
            Me.New("", 0)
        End Sub

        Public Sub New(ByVal Text As String, ByVal Value As Integer)
            m_Text = Text
            m_Value = Value
        End Sub
        Public Property Text() As String
            Get
                Return (m_Text)
            End Get
            Set(ByVal Value As String)
                m_Text = Value
            End Set
        End Property

        Public Property Value() As Integer
            Get
                Return (m_Value)
            End Get
            Set(ByVal Value As Integer)
                m_Value = Value
            End Set
        End Property

        ''' <summary>
        ''' A ComboBox shows an item's ToString, so Text is what the user sees, while Value is the
        ''' integer that SelectComboItem matches on.
        ''' </summary>
        Public Overrides Function ToString() As String
            Return (m_Text)
        End Function
    End Class

    ''' <summary>
    ''' Selects what Get_年齢 returns: whole years, or the months left over after whole years.
    ''' </summary>
    Public Enum EN_年齢
        年齢_歳のみ = 0
        年齢_月のみ = 1
    End Enum

    ''' <summary>
    ''' Selects the Calc_消費税 formula: 外消費税 taxes the amount as given, and 内消費税 extracts the tax
    ''' already contained in it.
    ''' </summary>
    Public Enum 税込区分
        外消費税 = 1
        内消費税 = 2
    End Enum

    ''' <summary>
    ''' Rounding rule for Calc_端数処理; any value other than 切捨 or 切上 rounds half away from zero, as
    ''' 四捨五入 does.
    ''' </summary>
    Public Enum 端数処理
        四捨五入 = 1
        切捨 = 2
        切上 = 3
    End Enum

    ''' <summary>
    ''' Set by the constructor to a marker followed by the five characters that
    ''' CheckStringRestricted rejects.
    ''' </summary>
    Public RestrictedMsg As String
    Private Structure STRUCT_LOCAL
        Public int基本開始時間 As Integer
        Public int基本終了時間 As Integer
        ''' <summary>
        ''' Read by Get_SqlConnecttion, ExecQuery, GetQueryDataSet and Get_税率; it stays Nothing
        ''' until ConectionString is assigned.
        ''' </summary>
        Public strConnectionString As String       'DB接続文字列
    End Structure

    Private m_Local As STRUCT_LOCAL

    Public Sub New()
        RestrictedMsg = "※"" , ' ; ="
    End Sub

    Public WriteOnly Property ConectionString() As String
        '-----------------------------------------------------------------------------
        '機能：DB文字列のセット
        '引数：なし
        '戻値：なし
        '-----------------------------------------------------------------------------
        Set(ByVal Value As String)
            m_Local.strConnectionString = Value
        End Set
    End Property

    Public ReadOnly Property AppPath() As String
        '-----------------------------------------------------------------------------
        '機能：実行ファイルパスを返す関数
        '引数：なし
        '戻値：AppPath ファイルパス
        '-----------------------------------------------------------------------------
        Get
            ' Returns the folder of the assembly file that contains this class, taken from its
            ' Location.
            Return System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
        End Get
    End Property

    Public Function ShowErrMsg(ByVal ex As Exception, ByVal strMsg As String, ByVal strTitle As String) As DialogResult
        '-------------------------------------------------------------------------------
        '機能: エラーメッセージを表示する
        '引数:   IN ex         :例外オブジェクト
        '       IN strMsg     :任意メッセージ
        '       IN strTitle   :メッセージタイトル
        '
        '戻値: 結果
        '-------------------------------------------------------------------------------
        Dim rc As DialogResult

        ' The exception text follows the caller's message, in brackets on a new line.
        rc = MessageBox.Show(strMsg & vbCrLf & "[" & ex.Message & "]", strTitle, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Return rc
    End Function

    Public Sub SetRegionToLabel(lbl As System.Windows.Forms.Label)
        '-----------------------------------------------------------------------------
        '機能:Labelの描画をカスタマイズ（角を丸くする）
        '引数:
        '   IN lbl : Label
        '戻値:なし
        '-----------------------------------------------------------------------------
        Dim fig As New System.Drawing.Drawing2D.GraphicsPath
        Dim reg As System.Drawing.Region
        fig.StartFigure()

        ' Four 10x10 arcs, clockwise from the top-left, give corners of radius 5; GraphicsPath
        ' joins consecutive arcs with straight edges, and CloseFigure adds the last edge.
        fig.AddArc(New System.Drawing.Rectangle(0, 0, 10, 10), 180, 90)
        fig.AddArc(New System.Drawing.Rectangle(lbl.Width - 10, 0, 10, 10), -90, 90)
        ' Height - 5 - 5 puts the bottom arcs' boxes flush with the bottom edge, as Width - 10
        ' does for the right side.
        fig.AddArc(New System.Drawing.Rectangle(lbl.Width - 10, lbl.Height - 5 - 5, 10, 10), 0, 90)
        fig.AddArc(New System.Drawing.Rectangle(0, lbl.Height - 5 - 5, 10, 10), 90, 90)
        fig.CloseFigure()
        reg = New Region(fig)
        ' The label gets a clone so the local Region can be disposed; the shape uses the current
        ' size, so a resized label needs this called again.
        lbl.Region = reg.Clone()
        reg.Dispose()
    End Sub

    Public Function ValEx(ByVal Value As String) As Double
        '-----------------------------------------------------------------------------
        '機能：文字列を数値化する（ERRは0を返す）
        '引数：Value as String で指定される文字列を格納した文字列型変数または、
        'Value は文字列に評価される数式を含む
        '戻値：Double
        '-----------------------------------------------------------------------------
        Dim ret As Double = 0

        Try
            ' Parses with the current culture; any exception, such as one from Nothing or
            ' non-numeric text, leaves the result at 0.
            ret = Double.Parse(Value)
        Catch ex As Exception

        End Try

        Return ret
    End Function

    ''' <summary>
    ''' Parses with the invariant culture and NumberStyles.Any, which allows signs, thousands
    ''' separators, a decimal point, an exponent, parentheses and the invariant currency sign, but
    ''' not a hexadecimal prefix; on failure TryParse sets ret to 0.
    ''' </summary>
    Public Function IsNumericEx(ByVal Value As String, ByRef ret As Double) As Boolean

        '-----------------------------------------------------------------------------
        '機能：NumberにValueが変換できるかのチェック
        'IsNumeric関数が 16進数、8進数を数値に変換できるため、検査に使えないと思う
        'IsNumberEx("0x08",dbl) True dbl に 8 が代入される
        'IsNumberEx("10.0",dbl) True dbl に 10.0 が代入される
        'IsNumberEx("¥1",dbl) False dbl には何も代入されない
        '引数：   Value as String
        '　ref  Number As Double 変換結果を格納する変数
        '戻値：Boolean
        '-----------------------------------------------------------------------------

        Return Double.TryParse(Value, NumberStyles.Any, NumberFormatInfo.InvariantInfo, ret)
    End Function

    Public Function IsDateEx(ByVal Value As String, ByRef ret As Date) As Boolean
        ' The invariant culture makes the result independent of the user's regional settings; on
        ' failure ret becomes Date.MinValue.
        Return Date.TryParse(Value, DateTimeFormatInfo.InvariantInfo, DateTimeStyles.None, ret)
    End Function

    Public Function WarekiFormat(ByVal tday As Date, ByVal FormatStr As String) As String
        '-----------------------------------------------------------------------------
        '機能：日付型データを任意の書式の和暦にして返す
        '引数：IN tday       :日付型データ
        '     IN FormatStr  :フォーマット設定文字列
        '戻値：String - 取得した和暦日付文字列
        '-----------------------------------------------------------------------------
        Dim rc As String

        Try
            ' A ja-JP culture whose calendar is JapaneseCalendar makes era specifiers such as g
            ' and yy give the era name and the year within the era.
            Dim t As New CultureInfo("ja-JP")
            t.DateTimeFormat.Calendar = New JapaneseCalendar
            rc = tday.ToString(FormatStr, t)
        Catch ex As Exception
            ' A bad format string, or a date outside the JapaneseCalendar range, lands here; the
            ' user sees both inputs and an empty string is returned.
            MsgBox(ex.Message & vbCrLf & _
                    "WarekiFormat:tday=" & CStr(tday) & vbCrLf & _
                    "FormatStr:" & FormatStr, MsgBoxStyle.Information, "和暦変換エラー")
            rc = ""
        End Try


        Return rc
    End Function

    Public Function FileCopy(ByVal strPathFrom As String, ByVal strPathTo As String) As Boolean
        '-----------------------------------------------------------------------------
        '機能：ファイルコピー
        '引数：   atrPathFrom - コピー元ファイルパス
        '          strPathTo - コピー先ファイルパス
        '戻値：True - 成功
        '-----------------------------------------------------------------------------
        Dim rc As New Boolean
        rc = False

        ' An empty file name makes IsFileExists test strPathFrom as a full path; each failed check
        ' below shows a message and exits with False.
        If Not IsFileExists(strPathFrom, "") Then
            MsgBox("コピー元ファイルが見つかりません" & vbCrLf & "FILE:" & strPathFrom)
            Exit Function
        End If

        ' File.Copy below is called without overwrite, so an existing target is refused here with
        ' a message rather than an exception.
        If IsFileExists(strPathTo, "") Then
            MsgBox("既にファイルが存在します" & vbCrLf & "FILE:" & strPathTo)
            Exit Function
        End If

        Try
            Dim strDir As New String("")
            strDir = Path.GetDirectoryName(strPathTo)
            ' IsFileFolder creates a missing folder because blnCreate defaults to True, so False
            ' means the folder could neither be found nor made, or the path is empty.
            If Not IsFileFolder(strDir) Then
                MsgBox("コピー先フォルダーが不正です" & vbCrLf & "DIR:" & strDir)
                Exit Function
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Try
            File.Copy(strPathFrom, strPathTo, False)
            ' True is set only after File.Copy returns, so every other path ends with False.
            rc = True
        Catch ex As Exception
            MsgBox("コピーに失敗しました")
        End Try

        Return rc
    End Function

    ''' <summary>
    ''' Returns False for an empty path or when the existence check throws; with blnCreate it
    ''' creates a missing folder, so True means the folder exists now.
    ''' </summary>
    Public Function IsFileFolder(ByVal strPath As String, Optional ByVal blnCreate As Boolean = True) As Boolean
        '-----------------------------------------------------------------------------
        '機能：フォルダーが存在するか検証する
        '引数：   strPath - フォルダーパス
        '        boolCreate - True:フォルダーが存在しない場合に作成する
        '戻値：True - 存在する
        '-----------------------------------------------------------------------------
        Dim rc As Boolean = False
        'デバッグモードに関係なく実行
        If strPath.Length <= 0 Then Exit Function

        Try
            rc = Directory.Exists(strPath)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Function
        End Try

        If rc = False AndAlso blnCreate = True Then
            Try
                Directory.CreateDirectory(strPath)
                ' Checking again after CreateDirectory reports the real outcome instead of
                ' assuming that creation worked.
                rc = Directory.Exists(strPath)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

        Return rc
    End Function

    Public Function IsFileExists(ByVal strPath As String, ByVal strFileNm As String) As Boolean
        '-----------------------------------------------------------------------------
        '機能：ファイルの存在を検証する
        '引数：   strPath - フォルダーパス
        '        ByVal strFileNm　ファイル名
        '戻値：True - 存在する
        '-----------------------------------------------------------------------------
        Dim strFilePath As New String("")
        Dim rc As Boolean = False

        ' Joins folder and name with exactly one backslash: "dir" or "dir\" plus "a.txt" both give
        ' "dir\a.txt". If either part is empty, the two are concatenated as they are, so a full
        ' path can be passed with an empty name.
        If strPath.Length > 0 AndAlso strFileNm.Length > 0 Then
            If Right(strPath, 1) = "\" Then
                strFilePath = (strPath & strFileNm)
            Else
                strFilePath = (strPath & "\" & strFileNm)
            End If
        Else
            strFilePath = strPath & strFileNm
        End If


        ' With both parts empty there is nothing to test, so the result stays False.
        If strFilePath.Length <= 0 Then Exit Function

        Try
            rc = File.Exists(strFilePath)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Return rc
    End Function

    ''' <summary>
    ''' Puts the stored connection string on the caller's connection and opens it; the caller owns
    ''' the connection and must close it. On failure the user sees a message and the result is
    ''' False.
    ''' </summary>
    Public Function Get_SqlConnecttion(ByVal cn As SqlClient.SqlConnection) As Boolean
        '-----------------------------------------------------------------------------
        '機能:DBへの接続を開始する
        '引数:   IN cn - コネクションハンドラ
        '戻値:True - 接続成功
        '-----------------------------------------------------------------------------
        Dim rc As Boolean = False
        Try
            cn.ConnectionString = m_Local.strConnectionString
            cn.Open()
            rc = True
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "DB接続エラー")
        End Try
        Return rc
    End Function

    Public Function LongToDate(ByVal FromDate As String) As String
        '-----------------------------------------------------------------------------
        '機能：数値（yyyyMMdd)を日付文字列(yyyy/MM/dd)へ変換する 
        '引数：   IN FromDate - 数値（yyyyMMdd)
        '戻値：日付文字列(yyyy/MM/dd)
        '-----------------------------------------------------------------------------
        Dim rc As String
        rc = ""
        ' Only the length is checked, not the digits, so "12345678" becomes "1234/56/78"; any
        ' other length gives an empty string.
        If FromDate.Length = 8 Then
            rc = FromDate.Substring(0, 4) & "/" & FromDate.Substring(4, 2) & "/" & FromDate.Substring(6, 2)
        End If
        Return rc
    End Function
    Public Function ExecQuery(ByVal strSQL As String) As Boolean
        '-----------------------------------------------------------------------------
        '機能:指定のsql文を実行する（Insert,Update,Delete) 結果をTrue,Falseで返す。
        '引数: IN strSQL - sql文
        '戻値: Boolean 結果（成否)
        '-----------------------------------------------------------------------------
        Dim strProvName As String = String.Empty
        Dim obj As DbConnection = Nothing
        Dim t As DbTransaction
        ' Appending "" turns Nothing into an empty string, so an unset connection string shows a
        ' message and returns False without touching the database.
        If m_Local.strConnectionString & "" = "" Then
            MsgBox("接続文字列が設定されていません")
            Exit Function
        End If
        ' The provider is chosen by a case-sensitive search for "OLEDB" in the connection string,
        ' with SqlClient otherwise; GetQueryDataSet uses the same rule.
        If m_Local.strConnectionString.IndexOf("OLEDB") < 0 Then
            strProvName = "System.Data.SqlClient"
        Else
            strProvName = "System.Data.OleDb"
        End If
        Dim factory As DbProviderFactory = DbProviderFactories.GetFactory(strProvName)
        obj = factory.CreateConnection
        Dim cmd As DbCommand = Nothing
        Try
            obj.ConnectionString = m_Local.strConnectionString
            obj.Open()
            '--------トランザクションの開始
            t = obj.BeginTransaction
            cmd = factory.CreateCommand
            cmd.Connection = obj
            'cmdのコマンド文字列としてsqlに設定されている文字列を渡す
            cmd.CommandText = strSQL
            cmd.Transaction = t
            ' The statement runs in its own transaction, which is committed only after
            ' ExecuteNonQuery succeeds; on an exception the Catch rolls it back and rethrows, so
            ' True means the change was committed.
            cmd.ExecuteNonQuery()
            cmd.Dispose()
            '--------コミットとオブジェクトの破棄
            t.Commit()
            t.Dispose()
            obj.Close()
            Return True
        Catch ex As Exception
            If Not IsNothing(t) Then t.Rollback()
            Throw (ex)
        Finally
            ' The Finally block disposes whatever was created, whether the commit path or the
            ' rollback path ran.
            If Not IsNothing(cmd) Then cmd.Dispose()
            If Not IsNothing(t) Then t.Dispose()
            If Not IsNothing(obj) Then obj.Dispose()
            t = Nothing
            obj = Nothing
        End Try
    End Function
    Public Function GetQueryDataSet(ByVal strSQL As String, Optional ByVal strTableName As String = "t_Tmp") As System.Data.DataSet
        '-----------------------------------------------------------------------------
        '機能:指定のsql文を実行し、その結果を返す。
        '引数:   IN strSQL - sql文
        '        strTableName - 作成するDatatable名
        '戻値: DataSet 取得データ
        '-----------------------------------------------------------------------------
        Dim obj As DbConnection
        Dim rc As DataSet = Nothing

        ' When no connection string is set, the user sees a message and the function returns
        ' Nothing.
        If m_Local.strConnectionString & "" = "" Then
            MsgBox("接続文字列が設定されていません")
            Exit Function
        End If

        Dim strProvName As String = String.Empty
        If m_Local.strConnectionString.IndexOf("OLEDB") < 0 Then
            strProvName = "System.Data.SqlClient"
        Else
            strProvName = "System.Data.OleDb"
        End If
        Dim factory As DbProviderFactory = DbProviderFactories.GetFactory(strProvName)

        obj = factory.CreateConnection
        rc = New DataSet
        Try
            obj.ConnectionString = m_Local.strConnectionString
            obj.Open()

            Dim da As DbDataAdapter = factory.CreateDataAdapter
            Dim cmd As DbCommand = factory.CreateCommand
            ' The DataSet is named after strTableName, and Fill puts the rows into a table of the
            ' same name, "t_Tmp" by default.
            Dim ds As DataSet = New DataSet(strTableName)
            cmd.Connection = obj
            'cmdのコマンド文字列としてsqlに設定されている文字列を渡す
            cmd.CommandText = strSQL
            da.SelectCommand = cmd
            da.Fill(ds, strTableName)
            rc = ds
            '開放処理
            da.Dispose() '開放
            ' DataSet.Dispose does not clear the tables, so rc still gives the caller the filled
            ' data.
            ds.Dispose() '開放追加

        Catch ex As Exception
            ' Errors propagate to the caller, while the Finally block still closes the connection.
            Throw (ex)
        Finally
            obj.Close()
        End Try
        Return rc
    End Function

    Public Function CheckStringRestricted(ByVal TargetStr As String) As Boolean
        '-----------------------------------------------------------------------------
        '機能:使用禁止文字のチェック
        '引数:   IN TargetStr - 検証対象文字列
        '戻値: TRUE  使用OK
        '      FALSE 使用禁止文字あり
        '-----------------------------------------------------------------------------
        TargetStr = StrConv(TargetStr, VbStrConv.Narrow)
        ' StrConv Narrow first turns full-width characters into half-width, so full-width forms of
        ' these five characters are rejected too; the first one found returns False.
        If InStr(TargetStr, """") > 0 Then Return False
        If InStr(TargetStr, ",") > 0 Then Return False
        If InStr(TargetStr, "'") > 0 Then Return False
        If InStr(TargetStr, ";") > 0 Then Return False
        If InStr(TargetStr, "=") > 0 Then Return False
        Return True

    End Function

    Public Function Get_年齢(ByVal dt生年月日 As Date, ByVal intMode As EN_年齢, ByVal ChkDate As Date) As String
        '-----------------------------------------------------------------------------
        '機能:年齢を取得する
        '引数:   IN dt生年月日 - 生年月日
        '      　IN intMode　- 取得する年齢の単位（EN_年齢)
        '      　IN ChkDate  - 計算基準日
        '戻値: 年齢
        '-----------------------------------------------------------------------------
        Dim intWork As Integer
        ' An intMode value outside the two enum members returns an empty string.
        Get_年齢 = String.Empty
        Select Case intMode
            Case EN_年齢.年齢_歳のみ
                'yyyyのみ
                intWork = DateDiff(DateInterval.Year, dt生年月日, ChkDate)
                ' DateDiff counts the year boundaries crossed, so one year is taken off while the
                ' birthday's MMdd has not yet been reached: birth 0520 with check 0519 ten years
                ' later gives 10, then 9.
                If CInt(ChkDate.ToString("MMdd")) < CInt(dt生年月日.ToString("MMdd")) Then intWork -= 1
                Get_年齢 = intWork.ToString
            Case EN_年齢.年齢_月のみ
                ' Months beyond whole years: the month difference Mod 12, minus one if the day of
                ' the month has not been reached, wrapped into 0 to 11. Born on the 20th and
                ' checked on the 10th of the same month ten years later gives 120 Mod 12 = 0, then
                ' -1, then 11.
                intWork = DateDiff(DateInterval.Month, dt生年月日, ChkDate) Mod 12
                If CInt(ChkDate.ToString("dd")) < CInt(dt生年月日.ToString("dd")) Then intWork -= 1
                If intWork < 0 Then intWork += 12
                Get_年齢 = intWork.ToString
        End Select
    End Function

    Public Function Calc_消費税(ByVal int計算日 As Integer, _
                           ByVal dbl金額 As Double, _
                           Optional ByVal int税込区分 As 税込区分 = cls_PelnotraCommonFunction.税込区分.内消費税, _
                           Optional ByVal int端数処理 As 端数処理 = cls_PelnotraCommonFunction.端数処理.切捨 _
                       ) As Integer
        '----------------------------------------------------------------------------------------------
        '機能：消費税計算（改定後対応）
        '引数：
        '       int計算日       IN  計算日付
        '       dbl金額         IN  計算元金額
        '       int税込区分     IN  消費税計算区分（外消費税、内消費税:標準)
        '       int端数処理     IN  消費税端数処理区分（切捨て:標準) ※四捨五入の場合パラメータを付加すること
        '戻値：int
        '----------------------------------------------------------------------------------------------

        '変数定義
        Dim return_value As Integer
        Dim dbl消費税 As Double
        Dim dbl消費税率 As Double

        '税率取得()
        dbl消費税率 = Get_税率(int計算日)

        ' A zero amount skips both formulas, and a 税込区分 value outside the two cases also leaves
        ' the tax at 0.
        If dbl金額 <> 0 Then
            '消費税区分
            Select Case int税込区分
                Case cls_PelnotraCommonFunction.税込区分.外消費税
                    ' Tax added on top: 1000 at rate 0.1 gives 100.
                    dbl消費税 = dbl金額 * dbl消費税率
                Case cls_PelnotraCommonFunction.税込区分.内消費税
                    ' Tax contained in an inclusive amount: 1100 at rate 0.1 gives 1100 * 0.1 /
                    ' 1.1 = 100; 1000 gives 90.909..., which the default 切捨 turns into 90.
                    dbl消費税 = dbl金額 * dbl消費税率 / (1 + dbl消費税率)
            End Select
        Else
            dbl消費税 = 0
        End If

        '端数処理
        dbl消費税 = Calc_端数処理(dbl消費税, int端数処理)

        ' The value is already whole after rounding, so CInt only changes its type; it throws
        ' OverflowException outside the Integer range.
        return_value = CInt(dbl消費税)

        '戻り値
        Return return_value
    End Function

    Public Function Calc_端数処理(ByVal dbl数値 As Double, _
                         ByVal int端数処理 As 端数処理) As Double
        '----------------------------------------------------------------------------------------------
        '機能：端数処理
        '引数：
        '       dbl数値         IN ：
        '       int端数処理     IN ：
        '戻値：
        '----------------------------------------------------------------------------------------------

        '変数定義
        Dim return_value As Double

        ' Negative values mirror positive ones around zero, so 2.5 rounds to 3 and -2.5 rounds to
        ' -3.
        If dbl数値 >= 0 Then
            Select Case int端数処理
                Case cls_PelnotraCommonFunction.端数処理.切捨
                    ' Fix drops the fraction toward zero: 10.8 gives 10.
                    return_value = Fix(dbl数値)
                Case cls_PelnotraCommonFunction.端数処理.切上
                    ' Any fraction rounds up: 10.2 becomes 11.
                    return_value = Math.Ceiling(dbl数値)
                Case Else
                    ' Adding 0.5 and then truncating rounds half up: 2.5 gives 3, and 2.4 gives 2.
                    return_value = Fix(dbl数値 + 0.5)
            End Select

        Else
            Select Case int端数処理
                Case cls_PelnotraCommonFunction.端数処理.切捨
                    ' Fix moves toward zero here as well: -2.7 gives -2.
                    return_value = Fix(dbl数値)
                Case cls_PelnotraCommonFunction.端数処理.切上
                    ' Floor moves away from zero for negative values, matching Ceiling on the
                    ' positive side: -2.2 gives -3.
                    return_value = Math.Floor(dbl数値)
                Case Else
                    ' -2.5 becomes -3.0 and stays -3, while -2.4 becomes -2.9 and truncates to -2.
                    return_value = Fix(dbl数値 - 0.5)
            End Select
        End If

        '戻り値
        Return return_value
    End Function

    ''' <summary>
    ''' Always queries through SqlClient, whatever provider rule ExecQuery would apply; an empty
    ''' connection string shows a message and returns 0.
    ''' </summary>
    Private Function Get_税率(ByVal lng計算日 As Long) As Double
        '----------------------------------------------------------------------------------------------
        '機能：税率取得
        '引数：   lng計算日  税率
        '戻値：
        '----------------------------------------------------------------------------------------------
        Dim sRtrn_消費税率 As Double

        Dim sSQL As String = ""

        If m_Local.strConnectionString.Trim = "" Then
            MsgBox("DBへの接続文字列エラーです", MsgBoxStyle.Critical, "Class_ICF:Get_税率()")
            Exit Function
        End If
        'SQL(文字列)設定
        sSQL = sSQL & " SELECT TOP 1 税No1"
        sSQL = sSQL & " FROM "
        sSQL = sSQL & " M_90_消費税"
        sSQL = sSQL & " WHERE"
        sSQL = sSQL & " 消費税改定日<=@計算日"
        ' TOP 1 with 消費税改定日 in descending order picks the latest revision on or before the given
        ' day, so a new row affects only days from its revision date on.
        sSQL = sSQL & " ORDER BY 消費税改定日 DESC"

        'SqlClientオブジェクト生成
        Dim cn As New SqlConnection(m_Local.strConnectionString)
        Dim sqlcmd As New SqlCommand(sSQL, cn)
        ' The day is sent as a parameter rather than pasted into the SQL text.
        sqlcmd.Parameters.AddWithValue("@計算日", lng計算日)

        '開放
        cn.Open()

        'SQL実行
        Dim DataReader As SqlDataReader = sqlcmd.ExecuteReader()

        '検索
        If DataReader.Read Then
            ' 税No1 holds a percentage, so 10 becomes 0.1.
            sRtrn_消費税率 = DataReader("税No1") / 100
        Else
            'エラー処理
            MsgBox("税率が見つかりません[計算日=" & lng計算日, MsgBoxStyle.Information, "エラー")
            ' When no revision exists on or before the day, the rate is 0, and Calc_消費税 then
            ' returns 0 tax.
            sRtrn_消費税率 = 0
        End If

        '開放
        DataReader.Close()
        sqlcmd.Dispose()
        cn.Close()
        cn.Dispose()

        '戻り値
        Return sRtrn_消費税率
    End Function

    ''' <summary>
    ''' Returns defaultvalue only for DBNull; any other value goes through CStr.
    ''' </summary>
    Friend Function ConvertDBNull(ByVal target As Object, _
                                  Optional ByVal defaultvalue As String = "") As String
        If (IsDBNull(target) = True) Then
            Return defaultvalue
        End If
        Return CStr(target)
    End Function

    ''' <summary>
    ''' Works like ConvertDBNull but checks for Nothing instead of DBNull.
    ''' </summary>
    Friend Function ConvertNothing(ByVal target As Object, _
                                   Optional ByVal defaultvalue As String = "") As String
        If (target Is Nothing) Then
            Return defaultvalue
        End If
        Return CStr(target)
    End Function

    Friend Function ConvertLongDate(ByVal target As Long) As Date
        Dim wk_dat As String = ""
        Dim return_dat As New Date

        ' Pads the number's digits with zeros to 8 characters, keeps the first 8 and inserts
        ' slashes, so 123456 becomes "12345600" and then "1234/56/00".
        wk_dat = (ConvertDBNull(target) & "00000000").Substring(0, 8)
        wk_dat = wk_dat.Substring(0, 4) & "/" & wk_dat.Substring(4, 2) & "/" & wk_dat.Substring(6, 2)
        ' TryParse uses the current culture; text that is not a valid date leaves the default Date
        ' value as the result.
        Date.TryParse(wk_dat, return_dat)

        Return return_dat
    End Function

    Friend Function ConvertZero2Null(ByVal value As String) As Object
        Dim wkval As Double
        Dim return_value As Object = Nothing

        '数値変換
        If Double.TryParse(value, wkval) Then
            If wkval = 0 Then
                return_value = Nothing
            Else
                return_value = wkval
            End If
        End If

        Return return_value
    End Function

    ''' <summary>
    ''' Every item must be a ListItem, or DirectCast throws InvalidCastException. Returns the index
    ''' of the first item whose Value equals value, or -1 when value is not an integer or no item
    ''' matches.
    ''' </summary>
    Friend Function SelectComboItem(ByVal cbotarget As ComboBox, _
                                    ByVal value As String) As Integer
        Dim i As Integer
        Dim return_value As Integer = -1
        Dim i_value As Integer

        '選択するコンボ項目検索
        If Integer.TryParse(value, i_value) Then
            For i = 0 To cbotarget.Items.Count - 1
                With DirectCast(cbotarget.Items(i), cls_PelnotraCommonFunction.ListItem)
                    If .Value = i_value Then
                        return_value = i
                        Exit For
                    End If
                End With
            Next
        End If

        Return return_value
    End Function

    Public Sub KillProcess(ByVal processname As String)
        Dim p As Process = New Process()
        Dim ps As Process()

        'プロセス一覧を取得
        ps = Process.GetProcessesByName(processname.ToString)
        ' Each process with the given name, passed without the .exe extension, is looked up again
        ' by its Id and killed; exceptions are not caught here.
        For Each p In ps
            '指定されたIDのプロセスを取得する
            p = Process.GetProcessById(p.Id)
            'プロセスを終了させる
            p.Kill()
        Next p

    End Sub

    ''' <summary>
    ''' Returns the trimmed text between the first SearchWords_From at or after FromIdx and the next
    ''' SearchWords_To after it, and puts that end position in ToIdx. Body "A:xyz;B" with From "A:",
    ''' To ";" and FromIdx 0 gives "xyz" and ToIdx 5.
    ''' </summary>
    Public Function SelectStringData(ByVal strBody As String, _
                                               ByVal SearchWords_From As String, _
                                               ByVal SearchWords_To As String, _
                                               ByVal FromIdx As Integer, _
                                               ByRef ToIdx As Integer) As String
        Dim intFrom As Integer
        Dim intTo As Integer
        Dim SelectedData As String = ""

        Try
            ' A negative start, a missing start word or a missing end word returns an empty string
            ' and leaves ToIdx unchanged.
            If FromIdx < 0 Then Return SelectedData

            intFrom = strBody.IndexOf(SearchWords_From, FromIdx)
            If intFrom > -1 Then
                ' An empty SearchWords_To makes the slice run to the end of the body.
                If SearchWords_To.Length > 0 And strBody.Trim.Length >= intFrom + 1 Then
                    intTo = strBody.IndexOf(SearchWords_To, intFrom + 1)
                Else
                    intTo = strBody.Length
                End If
                If intTo > -1 Then
                    ' ToIdx is updated as soon as an end is found, even when the text in between
                    ' turns out to be empty.
                    ToIdx = intTo
                    ' Text is taken only when something lies between the end of the start word and
                    ' the end position.
                    If intFrom + SearchWords_From.Length >= 0 And _
                        intTo - intFrom - SearchWords_From.Length > 0 And _
                        strBody.Length >= intFrom + SearchWords_From.Length + (intTo - intFrom - SearchWords_From.Length) Then
                        SelectedData = strBody.Substring(intFrom + SearchWords_From.Length, intTo - intFrom - SearchWords_From.Length).Trim
                        If SelectedData.Length = 0 Then SelectedData = ""
                    End If
                End If
            End If

        Catch ex As Exception
            ' Errors are shown with the search words, the positions and the stack trace, and an
            ' empty string is then returned.
            Call MessageBox.Show("メール解析中にエラーが発生しました。検索ワード先頭：" & SearchWords_From & vbCrLf & _
                                       "検索ワード終端：" & SearchWords_To & vbCrLf & _
                                       "検索：" & FromIdx & "," & ToIdx & "," & intFrom & "," & intTo & vbCrLf & _
                                       "エラーソース：" & ex.Source & vbCrLf & vbCrLf & _
                                       "エラーメッセージ：" & ex.Message & vbCrLf & vbCrLf & _
                                       "トレース：" & ex.StackTrace, _
                                       "エラー発生：SelectStringData", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

        Return SelectedData
    End Function

    Public Function CountChar(ByVal s As String, ByVal c As Char) As Integer
        ' Counts c by the length lost when every occurrence is removed: "a,b,c" with ',' gives 5 -
        ' 3 = 2.
        Return s.Length - s.Replace(c.ToString(), "").Length
    End Function

End Class
