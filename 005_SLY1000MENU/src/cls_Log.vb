''/***************************************************************************/
''/*                       ログクラス                                      　*/
''/***************************************************************************/
Public Class cls_Log
    ''' <summary>
    ''' Declared without Auto, so WritePrivateProfileString binds to the ANSI entry point, while the
    ''' two readers below use Auto and so take the platform's default character set.
    ''' </summary>
    Public Declare Function WritePrivateProfileString Lib "KERNEL32.DLL" Alias "WritePrivateProfileString" (ByVal lpAppName As String, ByVal lpKeyName As String, ByVal lpString As String, ByVal lpFileName As String) As Integer
    Public Declare Auto Function GetPrivateProfileString Lib "KERNEL32.DLL" Alias "GetPrivateProfileString" (ByVal lpAppName As String, ByVal lpKeyName As String, ByVal lpDefault As String, ByVal lpReturnedString As System.Text.StringBuilder, ByVal nSize As Integer, ByVal lpFileName As String) As Integer
    Public Declare Auto Function GetPrivateProfileInt Lib "KERNEL32.DLL" Alias "GetPrivateProfileInt" (ByVal lpAppName As String, ByVal lpKeyName As String, ByVal nDefault As Integer, ByVal lpFileName As String) As Integer
    ''クラスのみで使えるローカル変数''
    Private Structure STRUCT_LOCAL
        ''基本開始時間を設定''
        Dim int基本開始時間 As Integer
        ''基本終了時間を設定''
        Dim int基本終了時間 As Integer
        ''目標金額を設定''
        Dim int目標金額 As Integer
        Dim strConnectionString
        ''会社CD''
        Dim int会社CD As Integer
        Dim intLogin者No As Integer
        Dim strPath As String
    End Structure
    ''' <summary>
    ''' Per-instance state: the company code and login number here form part of the database log
    ''' key, and strPath is the folder for the INI-style log files.
    ''' </summary>
    Private m_Local As STRUCT_LOCAL
    ''' <summary>
    ''' Every database and file helper call in this class goes through this instance, so
    ''' ConnectionString must be set before LogWrite runs.
    ''' </summary>
    Private m_clsICF As New cls_PelnotraCommonFunction
    ''-----------------------------------------------------------------------''
    ' プロパティ - ConnectionString
    '　機能：ConnectionStringプロパティの処理を行います
    ' 戻値：なし
    '   引数 ByVal Value ：DBへの接続文字列が入ります
    '   備考：
    '成功時：なし
    '失敗時：--
    ''-----------------------------------------------------------------------''
    Public WriteOnly Property ConnectionString() As String
        Set(ByVal Value As String)
            m_Local.strConnectionString = Value
            ''icfクラスのプロパティへセット''
            m_clsICF.ConectionString = Value
        End Set
    End Property
    ''-----------------------------------------------------------------------''
    ' プロパティ - 会社CD
    '　機能：会社CDをセットします
    ' 戻値：なし
    '   引数 ByVal Value ：会社CDを設定します
    '   備考：
    '成功時：なし
    '失敗時：--
    ''-----------------------------------------------------------------------''
    Public WriteOnly Property 会社CD() As Integer
        Set(ByVal Value As Integer)
            m_Local.int会社CD = Value
        End Set
    End Property
    Public Enum LOGKBN
        LOG_TYPE_ERROR = 0
    End Enum
    ''-----------------------------------------------------------------------''
    ' プロパティ - FilePath
    '　機能：LOGファイルPATHをセット
    ' 戻値：なし
    '   引数 
    '   備考：
    '成功時：なし
    '失敗時：--
    ''-----------------------------------------------------------------------''
    Public Property FilePath() As String
        Get
            ' Starts as the application path assigned in New; LogFileWrite, both LogFileRead
            ' overloads and Write_Err combine it with a file name as path & "\" & name.
            Return m_Local.strPath
        End Get
        Set(ByVal Value As String)
            m_Local.strPath = Value
        End Set
    End Property
    ''' <summary>
    ''' The number of each member is what LogWrite stores in the 処理ID column, so existing numbers
    ''' have to stay fixed once rows have been written with them.
    ''' </summary>
    Public Enum EN_処理ID
        eログイン = 1
        e期限2ヶ月前 = 2
        eSave_XmlFile = 3
        eWEB参照 = 4
        eシリアル解除 = 9
        eログインPW照会 = 10
        eMYNUMBERログインPW照会 = 11
        eM91更新 = 91
        eREGKey無し = 92
        '給与
        e給与賞与_支払日選択 = 101
        '@基本情報'
        ''会社処理''
        e会社登録_INSERT = 110
        e会社登録_UPDATE = 111
        '@年末調整
        e年末調整合計一覧_DETAIL = 200
        eUP_保険率 = 201
        ''作業管理''
        e作業管理 = 202
        e税率削除 = 203
        eSave_都道府県別保険料 = 204
    End Enum
    ''-----------------------------------------------------------------------''
    ' プロセージャー名 - LogWrite
    '　機能：LOGデータに書き込みを行います
    ' 戻値：なし
    '   引数：なし
    '   備考：
    '成功時：なし
    '失敗時：--
    ''-----------------------------------------------------------------------''
    Public Sub LogWrite(ByVal int社員No As Integer, _
                        ByVal str氏名 As String, _
                        ByVal int処理ID As EN_処理ID, _
                        ByVal strMdlName As String, _
                        ByVal strSQLName As String, _
                        ByVal str作業内容 As String)
        Dim strSQL As String = ""
        Dim ds As DataSet
        Dim int登録日 As Integer
        Dim int登録時間 As Integer
        ' Database logging happens only when Is_S99 finds its enabling row; otherwise the method
        ' returns at once, skipping the two-second pause at the end. Because this call sits
        ' outside the Try, a query failure inside Is_S99 reaches the caller.
        If Is_S99() = False Then Exit Sub
        ' Lets pending UI messages run before the database work starts.
        Application.DoEvents()
        ' The formatted text converts implicitly to Integer, giving an eight-digit year-month-day
        ' number.
        int登録日 = Now.ToString("yyyyMMdd")
        ' The time keeps milliseconds as HHmmssfff; leading zeros vanish in the conversion, so
        ' 09:05:03.007 becomes 90503007, and the largest value, 235959999, still fits in Integer.
        int登録時間 = Now.ToString("HHmmssfff")
        '*存在確認'
        strSQL = "SELECT 処理ID FROM S_99_LOG "
        strSQL = strSQL & " WHERE"
        strSQL = strSQL & " 会社CD=" & m_Local.int会社CD
        strSQL = strSQL & " And LOG登録日=" & int登録日
        strSQL = strSQL & " And LOG登録時間=" & int登録時間
        strSQL = strSQL & " And LOG登録者ID=" & m_Local.intLogin者No
        Try
            ds = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")
            If ds.Tables(0).Rows.Count > 0 Then
                strSQL = "UPDATE S_99_LOG SET "
                strSQL = strSQL & " 処理ID=" & int処理ID & ","
                strSQL = strSQL & "社員No=" & int社員No & ","
                ' Text columns escape a single quote by doubling it, but 作業情報 replaces it with a
                ' full-width quote, so the stored text differs from the input there.
                strSQL = strSQL & "氏名='" & Replace(str氏名, "'", "''") & "',"
                strSQL = strSQL & "MdlName='" & Replace(strMdlName, "'", "''") & "',"
                strSQL = strSQL & "SQLName='" & Replace(strSQLName, "'", "''") & "',"
                strSQL = strSQL & "作業情報='" & str作業内容.Replace("'", "’") & "'"
                strSQL = strSQL & " WHERE"
                strSQL = strSQL & " 会社CD=" & m_Local.int会社CD
                strSQL = strSQL & " And LOG登録日=" & int登録日
                strSQL = strSQL & " And LOG登録時間=" & int登録時間
                strSQL = strSQL & " And LOG登録者ID=" & m_Local.intLogin者No
                ' Failures of the UPDATE or INSERT are swallowed here, and a failure of the
                ' existence query is swallowed by the outer Try, so the caller never learns
                ' whether the row was written.
                Try
                    m_clsICF.ExecQuery(strSQL)
                Catch ex As Exception
                End Try
            Else
                strSQL = " INSERT INTO S_99_LOG ("
                strSQL = strSQL & "  会社CD,"
                strSQL = strSQL & "  LOG登録日,"
                strSQL = strSQL & "  LOG登録時間,"
                strSQL = strSQL & "  LOG登録者ID,"
                strSQL = strSQL & "  処理ID,"
                strSQL = strSQL & "  社員No,"
                strSQL = strSQL & "  氏名,"
                strSQL = strSQL & "  MdlName,"
                strSQL = strSQL & "  SQLName,"
                strSQL = strSQL & "  作業情報"
                strSQL = strSQL & "  ) VALUES ("
                strSQL = strSQL & m_Local.int会社CD & ","
                strSQL = strSQL & int登録日 & ","
                strSQL = strSQL & int登録時間 & ","
                strSQL = strSQL & m_Local.intLogin者No & ","
                strSQL = strSQL & int処理ID & ","
                strSQL = strSQL & int社員No & ","
                strSQL = strSQL & "'" & Replace(str氏名, "'", "''") & "',"
                strSQL = strSQL & "'" & Replace(strMdlName, "'", "''") & "',"
                strSQL = strSQL & "'" & Replace(strSQLName, "'", "''") & "',"
                strSQL = strSQL & "'" & str作業内容.Replace("'", "’") & "'"
                strSQL = strSQL & ") "
                Try
                    m_clsICF.ExecQuery(strSQL)
                Catch ex As Exception
                End Try
            End If
        Catch ex As Exception
        End Try
        ' Every call that passes the Is_S99 check blocks the calling thread for two seconds, which
        ' also keeps successive calls from that thread from sharing a time key.
        Threading.Thread.Sleep(2000)
        Application.DoEvents()
    End Sub
    ''' <summary>
    ''' Returns True when S_03_作業管理 has at least one row with 作業区分 43; that row acts as the switch
    ''' that turns on database logging in LogWrite.
    ''' </summary>
    Private Function Is_S99() As Boolean
        Dim blnRet As Boolean = False
        Dim ds As DataSet
        Dim strSQL As String
        strSQL = "SELECT 作業区分 FROM S_03_作業管理 "
        strSQL = strSQL & " WHERE "
        strSQL = strSQL & " 作業区分=43"
        strSQL = strSQL & " "
        ds = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")
        If ds.Tables(0).Rows.Count > 0 Then
            blnRet = True
        End If
        ds.Dispose()
        ds = Nothing
        Return blnRet
    End Function
    ''-----------------------------------------------------------------------''
    ' プロセージャー名 - LogFileWrite
    '　機能：LOGファイルに書き込みを行います
    ' 戻値：なし
    '   引数：なし
    '   備考：
    '成功時：なし
    '失敗時：--
    ''-----------------------------------------------------------------------''
    Public Sub LogFileWrite(ByVal strAppName As String, ByVal strKeyName As String, ByVal strData As String, ByVal strFileName As String)
        Dim ret As Integer
        Try
            ' Writes only when IsFileFolder accepts the FilePath folder; otherwise nothing is
            ' written and no message appears. The API's return value is kept in ret but never
            ' checked.
            If m_clsICF.IsFileFolder(m_Local.strPath, True) Then
                ret = WritePrivateProfileString(strAppName, strKeyName, strData, m_Local.strPath & "\" & strFileName)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''-----------------------------------------------------------------------''
    ' プロセージャー名 - LogFileRead
    '　機能：LOGファイルから読み込みを行います
    ' 戻値：なし
    '   引数：なし
    '   備考：
    '成功時：なし
    '失敗時：--
    ''-----------------------------------------------------------------------''
    Public Function LogFileRead(ByVal strAppName As String, ByVal strKeyName As String, ByVal strDefault As String, ByVal strFileName As String) As String
        LogFileRead = ""
        Try
            ' The 256-character buffer caps the value, so the API truncates anything longer; when
            ' the key or file is missing, the result is strDefault.
            Dim strData As New System.Text.StringBuilder(256)
            Dim ret As Integer
            ret = GetPrivateProfileString(strAppName, strKeyName, strDefault, strData, strData.Capacity, m_Local.strPath & "\" & strFileName)
            LogFileRead = strData.ToString()
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Function
        End Try
    End Function
    ''' <summary>
    ''' Integer overload: GetPrivateProfileInt returns strDefault when the key is absent; if an
    ''' exception occurs, a message box is shown and the result stays 0.
    ''' </summary>
    Public Function LogFileRead(ByVal strAppName As String, ByVal strKeyName As String, ByVal strDefault As Integer, ByVal strFileName As String) As Integer
        LogFileRead = 0
        Try
            Dim ret As Integer
            ret = GetPrivateProfileInt(strAppName, strKeyName, strDefault, m_Local.strPath & "\" & strFileName)
            LogFileRead = ret
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Function
        End Try
    End Function
    Sub New()
        ' The log folder defaults to the application path and can be changed later through
        ' FilePath.
        m_Local.strPath = m_clsICF.AppPath
    End Sub
    Public Sub Write_Err(ByVal strErrMsg As String, ByVal strSQL As String, ByVal strAppName As String, ByVal strkey As String, Optional ByVal blnMsg表示 As Boolean = True)
        ' Each call creates a new file whose name carries the time down to the millisecond; when
        ' strErrMsg is exactly "UPDATE", the prefix becomes 保存処理_ instead.
        Dim strLogFile As String = "エラー" & Now.ToString("yyyyMMdd HHmmss fff") & ".err"
        Dim strLogMsg As String
        Select Case strErrMsg
            Case "UPDATE"
                strLogFile = "保存処理_" & Now.ToString("yyyyMMdd HHmmss fff") & ".err"
            Case Else
        End Select
        ' The text gives the program and location, the error and the executed SQL, separated by
        ' blank lines, and is written as the value of an empty key in the section named
        ' strAppName.
        strLogMsg = "プログラム：" & strAppName & "内" & strkey & "にてエラーが発生しました" & vbNewLine & vbNewLine
        strLogMsg = strLogMsg & "発生したエラー：" & vbNewLine & strErrMsg & vbNewLine & vbNewLine
        strLogMsg = strLogMsg & "実行したSQL命令：" & vbNewLine & strSQL & vbNewLine & vbNewLine
        LogFileWrite(strAppName, "", strLogMsg, strLogFile)
        ' blnMsg表示 defaults to True; pass False to record the error without showing a dialog.
        If blnMsg表示 Then
            MsgBox("エラーが発生しました。エラーの情報を保存しました。" & vbNewLine & strErrMsg, vbInformation, "確認")
        End If
    End Sub
End Class
