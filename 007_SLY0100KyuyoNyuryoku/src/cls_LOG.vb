''' <summary>
''' Records errors and settings in two places: LogWrite inserts one row per call into the D_99_LOG
''' table, using the connection string and company code set through the write-only properties.
''' LogFileWrite, the two LogFileRead overloads and Write_Err read and write INI-style files through
''' the Windows profile API. Every file operation builds its path from m_Local.strPath, which the
''' constructor fills from m_clsICF.AppPath and FilePath can replace. The database and file methods
''' catch exceptions and show the message in a message box instead of rethrowing, so callers never
''' see a failure.
''' </summary>
Public Class cls_Log
    ''' <summary>
    ''' Shared by every method: the connection string and company code for LogWrite, and the folder
    ''' for the file methods.
    ''' </summary>
    Private m_Local As STRUCT_LOCAL            '自クラス内のメンバー変数群

    ''' <summary>
    ''' LogWrite writes the member's integer value into ログ区分, so LOG_TYPE_ERROR is stored as 0.
    ''' </summary>
    Public Enum LOGKBN
        LOG_TYPE_ERROR = 0
    End Enum

    ''' <summary>
    ''' Supplies the default folder in New and the folder check in LogFileWrite.
    ''' </summary>
    Private m_clsICF As New cls_PelnotraCommonFunction

#Region "INI,IO操作用API"
    '=========================================================================
    '   ＩＮＩファイル操作用ＡＰＩ宣言
    '=========================================================================
    Declare Function WritePrivateProfileString Lib "KERNEL32.DLL" Alias _
        "WritePrivateProfileString" (ByVal lpAppName As String, ByVal lpKeyName As String,
        ByVal lpString As String, ByVal lpFileName As String) As Integer

    ''' <summary>
    ''' Auto lets the runtime pick the character set; the StringBuilder is the buffer the API fills
    ''' with the value it reads.
    ''' </summary>
    Declare Auto Function GetPrivateProfileString Lib "KERNEL32.DLL" Alias _
        "GetPrivateProfileString" (ByVal lpAppName As String, ByVal lpKeyName As String, ByVal lpDefault As String,
        ByVal lpReturnedString As System.Text.StringBuilder, ByVal nSize As Integer, ByVal lpFileName As String) As Integer

    ''' <summary>
    ''' Returns nDefault when the key is absent, so the caller's default passes straight through.
    ''' </summary>
    Declare Auto Function GetPrivateProfileInt Lib "KERNEL32.DLL" Alias _
        "GetPrivateProfileInt" (ByVal lpAppName As String, ByVal lpKeyName As String, ByVal nDefault As Integer,
        ByVal lpFileName As String) As Integer

#End Region

    ''' <summary>
    ''' Only stored here; LogWrite opens a new connection from it on each call, so it must be set
    ''' first.
    ''' </summary>
    Public WriteOnly Property ConectionString() As String
        Set(ByVal Value As String)
            m_Local.strConnectionString = Value
        End Set
    End Property

    ''' <summary>
    ''' Concatenated into the INSERT as a bare number, so a value that was never set is logged as 0.
    ''' </summary>
    Public WriteOnly Property 会社CD() As Integer
        Set(ByVal Value As Integer)
            m_Local.int会社CD = Value
        End Set
    End Property

    ''' <summary>
    ''' Builds one INSERT, opens its own connection, runs the statement and always releases the
    ''' command and connection.
    ''' </summary>
    Public Sub LogWrite(ByVal ModuleName As String, ByVal logtype As LOGKBN, ByVal 内容 As String)

        'データベース書き込み処理
        Dim strSQL As String = ""
        Dim cmdContact_INS As SqlClient.SqlCommand
        Dim cnContact As SqlClient.SqlConnection

        strSQL = ""
        strSQL = strSQL & "  INSERT INTO D_99_LOG ("
        strSQL = strSQL & "  会社CD,"
        strSQL = strSQL & "  発生日,"
        strSQL = strSQL & "  発生時間,"
        strSQL = strSQL & "  Module名,"
        strSQL = strSQL & "  Email,"
        strSQL = strSQL & "  ログ区分,"
        strSQL = strSQL & "  内容,"
        strSQL = strSQL & "  送信完了日付,"
        strSQL = strSQL & "  送信完了時間,"
        strSQL = strSQL & "  削除済FLG,"
        strSQL = strSQL & "  登録日,"
        strSQL = strSQL & "  更新日,"
        strSQL = strSQL & "  更新時間"
        strSQL = strSQL & "  ) VALUES ("
        ' Company code, dates and times go into the SQL as unquoted numeric literals; at 09:05:07
        ' the time text 090507 reaches the server as the number 90507.
        strSQL = strSQL & m_Local.int会社CD & ","
        strSQL = strSQL & Now.ToString("yyyyMMdd") & ","
        strSQL = strSQL & Now.ToString("HHmmss") & ","
        strSQL = strSQL & "@ModuleName,"
        strSQL = strSQL & "'support@vendor.example', "
        ' Concatenating the enum yields its integer value.
        strSQL = strSQL & logtype & ","
        strSQL = strSQL & "@Contents,"
        ' Send-completion date, send-completion time and deleted flag all start at 0 for a new
        ' row.
        strSQL = strSQL & " 0,"
        strSQL = strSQL & " 0,"
        strSQL = strSQL & " 0,"
        ' Registration date and update date both receive today's date.
        strSQL = strSQL & Now.ToString("yyyyMMdd") & ","
        strSQL = strSQL & Now.ToString("yyyyMMdd") & ","
        strSQL = strSQL & Now.ToString("HHmmss")
        strSQL = strSQL & ") "

        'データ基本をオープンする
        cnContact = New SqlClient.SqlConnection(m_Local.strConnectionString)
        'SQL文をセットする
        cmdContact_INS = New SqlClient.SqlCommand(strSQL, cnContact)
        ' A Nothing module name is sent as an empty string, so the parameter always carries a
        ' value.
        cmdContact_INS.Parameters.AddWithValue("@ModuleName", If(ModuleName, ""))
        ' Single quotes in the text are stored as "!"; 内容 must not be Nothing, because Replace
        ' runs here, before the Try.
        cmdContact_INS.Parameters.AddWithValue("@Contents", 内容.Replace("'", "!"))

        Try
            'データベースをオープン
            cnContact.Open()
            'SQL実行
            cmdContact_INS.ExecuteNonQuery()
        Catch ex As Exception
            ' On failure no row is written and only the message box reports it.
            MsgBox(ex.Message)
        Finally
            'データベースをクローズ
            cmdContact_INS.Dispose()
            ' Runs whether or not the insert succeeded, so the connection is closed even after an
            ' error.
            cnContact.Close()
            cnContact.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Writes the value only when m_clsICF.IsFileFolder accepts the folder; the API's return value
    ''' is not checked.
    ''' </summary>
    Public Sub LogFileWrite(ByVal strAppName As String, ByVal strKeyName As String, ByVal strData As String, ByVal strFileName As String)

        Try
            If m_clsICF.IsFileFolder(m_Local.strPath, True) = True Then
                ' strFileName is joined to the folder with a backslash, so it should be a bare
                ' file name.
                WritePrivateProfileString(strAppName, strKeyName, strData, m_Local.strPath & "\" & strFileName)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Returns strDefault when the key is missing and an empty string if an exception occurs.
    ''' </summary>
    Public Function LogFileRead(ByVal strAppName As String, ByVal strKeyName As String, ByVal strDefault As String, ByVal strFileName As String) As String

        Dim ret As String = ""

        Try
            ' The capacity of 256 is passed as the buffer size, so longer values come back
            ' truncated.
            Dim strTempBuffer As New System.Text.StringBuilder(256)
            GetPrivateProfileString(strAppName, strKeyName, strDefault, strTempBuffer, strTempBuffer.Capacity, m_Local.strPath & "\" & strFileName)
            ret = strTempBuffer.ToString
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Return ret

    End Function

    ''' <summary>
    ''' Chosen when the default is passed as an Integer; returns 0 if an exception occurs.
    ''' </summary>
    Public Function LogFileRead(ByVal strAppName As String, ByVal strKeyName As String, ByVal strDefault As Integer, ByVal strFileName As String) As Integer

        Dim ret As Integer = 0

        Try
            ret = GetPrivateProfileInt(strAppName, strKeyName, strDefault, m_Local.strPath & "\" & strFileName)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Return ret

    End Function

    Public Sub New()
        m_Local.strPath = m_clsICF.AppPath
    End Sub

    Public Property FilePath() As String

        Get
            Return m_Local.strPath
        End Get

        Set(ByVal value As String)
            m_Local.strPath = value
        End Set

    End Property

    ''' <summary>
    ''' エラーの保存
    ''' </summary>
    ''' <param name="strErrMsg">エラー</param>
    ''' <param name="strSQL">実行したSQL</param>
    ''' <param name="strAppName">書き込むセクション</param>
    ''' <param name="strkey">書きこむキー値</param>
    public Sub Write_Err(ByVal strErrMsg As String, ByVal strSQL As String, ByVal strAppName As String, ByVal strkey As String, optional ByVal blnMsg表示 As Boolean = true)
        ' The file name is the prefix plus a timestamp down to milliseconds, in the pattern
        ' "yyyyMMdd HHmmss fff", plus ".err".
        Dim strPrefix As String = "エラー"
        Dim strFilename As string
        Dim strValue As string

        strFileName = strPrefix & Now.ToString("yyyyMMdd HHmmss fff") & ".err"
        Select strErrMsg
            ' Only an error message exactly equal to "UPDATE" switches the prefix to 保存処理_.
            case "UPDATE"
                strFilename = "保存処理_" & Now.ToString("yyyyMMdd HHmmss fff") & ".err"
            Case Else
        End Select
        ' The text holds three blocks (location, error, SQL), each followed by a blank line.
        strValue = "プログラム：" & strAppName & "内" & strkey & "にてエラーが発生しました" & vbCrLf & vbCrLf
        strValue = strValue & "発生したエラー：" & vbCrLf & strErrMsg & vbCrLf & vbCrLf
        strValue = strValue & "実行したSQL命令：" & vbCrLf & strSQL & vbCrLf & vbCrLf
        ' Written under section strAppName with an empty key; because the name changes every
        ' millisecond, calls normally create separate files.
        LogFileWrite(strAppName, "", strValue, strFilename)
        If blnMsg表示 = True Then
            MsgBox("エラーが発生しました。エラーの情報を保存しました。" & vbCrLf & strErrMsg, MsgBoxStyle.Information, "確認")
        End If


    End Sub

#Region "内部構造体"
    ''' <summary>
    ''' strConnectionString has no As clause, so it is an Object that holds the string.
    ''' </summary>
    Private Structure STRUCT_LOCAL
        '内部変数定義
        Dim int基本開始時間 As Integer          '基本開始時間
        Dim int基本終了時間 As Integer          '基本終了時間
        Dim int目標金額 As Integer              '目標金額
        Dim strConnectionString                 '接続文字列
        Public int会社CD As Integer
        Public strPath As String
    End Structure                               '内部構造体の定義(LOCAL)
#End Region

End Class
