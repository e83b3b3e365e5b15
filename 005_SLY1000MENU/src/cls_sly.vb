Imports System.Text
Imports System.Security.Cryptography

''' <summary>
''' SLY独自のFUNCを追加
''' </summary>
''' <remarks></remarks>
Public Class cls_SLY

    Public Enum EN_LICENCE_STS
        e未設定 = 0
        eライセンス無し = 1
        eライセンス有 = 2
    End Enum
    Public Enum EN_性別
        e男性 = 1
        e女性 = 2
    End Enum

    Public Enum EN_定額減税区分CD
        e未設定 = 0
        e定額減税開始 = 1
        e定額減税解除 = 2
    End Enum

    ''' <summary>
    ''' Evaluated once per type from the SystemDrive environment variable, e.g. "C:" followed by the
    ''' fixed folder path.
    ''' </summary>
    Private Shared ReadOnly CN_印刷設定_PATH As String = Environ("SystemDrive") & "\pellalin\給与\"
    Public Const CN_ITEM区分_部署 = "SLY_BUSYO"
    Public Const CN_ITEM区分_給与支給区分 = "SLY_K_SIKYU"
    Public Const CN_ITEM区分_給与控除区分 = "SLY_K_KOUJYO"
    Public Const CN_ITEM区分_賞与支給区分 = "SLY_S_SIKYU"
    Public Const CN_ITEM区分_賞与控除区分 = "SLY_S_KOUJYO"
    Public Const CN_SYSTEM_INI_FILE = "環境設定.ini"
    Public Const CN_LICENSE_FILE = "data.dat"
    Public Const CN_ITEM区分_給与支給課税区分 = "SLY_K_TAXFLG_SIKYU"
    Public Const CN_ITEM区分_賞与支給課税区分 = "SLY_S_TAXFLG_SIKYU"
    Public Const CN_ITEM_PASS = "SLY_ITEM_PASS"

#Region "源泉所得税徴収簿"
    Public Enum EN_源泉所得税_区分CD
        e甲欄 = 1
        e乙欄 = 2
        e計算しない = 3
    End Enum
    Public Enum EN_配偶者区分CD
        eいない = 0
        e一般控除対象 = 1
        e老人控除対象 = 2
        e控除対象外 = 3
    End Enum
    Public Enum EN_配偶者障害区分CD
        e該当しない = 0
        e一般 = 1
        e特別 = 2
        e同居特別 = 3
    End Enum
    Public Enum EN_同居FLGCD
        e同居しない = 0
        e同居する = 1
        e同居_老親等 = 2
        e同居_老親以外 = 3
    End Enum
    Public Enum EN_扶養区分
        e配偶者 = 0
    End Enum
#End Region

    Private Structure STRUCT_LOCAL
        Dim int会社CD As Integer
        Dim strConnectionString As String
    End Structure
    Private m_Local As STRUCT_LOCAL
    Private m_clsICF As New cls_PelnotraCommonFunction


    Public Sub New()
    End Sub
    ''' <summary>
    ''' 接続文字列
    ''' </summary>
    ''' <value>DBへの接続文字列が入ります</value>
    ''' <remarks></remarks>
    Public WriteOnly Property ConectionString() As String
        Set(ByVal Value As String)
            m_Local.strConnectionString = Value
            ''icfクラスのプロパティへセット''
            m_clsICF.ConectionString = Value
        End Set
    End Property

    ''' <summary>
    ''' 会社CD
    ''' </summary>
    ''' <value>会社CDを受け取り、変数にセットします</value>
    ''' <remarks></remarks>
    Public WriteOnly Property 会社CD() As Integer
        Set(ByVal Value As Integer)
            m_Local.int会社CD = Value
        End Set
    End Property
    ''' <summary>
    ''' Encrypts or decrypts strData with a password equal to the decimal text of int日付; blnEnc
    ''' chooses the direction.
    ''' </summary>
    Public Function Move_String(ByVal strData As String, ByVal int日付 As Integer, ByVal blnEnc As Boolean) As String
        Dim strRet As String = ""
        Dim strStr As String = ""
        Dim intNo As Integer = 0

        ' Empty data or a zero number returns an empty string without touching the cipher.
        If strData.Length = 0 Then Return strRet
        If int日付 = 0 Then Return strRet

        strStr = int日付
        ' Sums the digits: 1203 gives 1+2+0+3 = 6. The sum only decides whether the cipher runs;
        ' the password passed on is still the text "1203".
        For i As Integer = 0 To strStr.Length - 1
            intNo += Val(strStr.Substring(i, 1))
        Next
        If intNo > 0 Then
            If blnEnc Then
                strRet = EncryptString(strData, strStr)
            Else
                strRet = DecryptString(strData, strStr)
            End If
        End If
        Return strRet
    End Function

    ''' <summary>
    ''' Derives the key and IV from the password, encrypts the UTF-8 bytes with the RijndaelManaged
    ''' defaults (256-bit key, 128-bit block, CBC, PKCS7 padding) and returns Base64. The same
    ''' password and text always give the same output.
    ''' </summary>
    Public Shared Function EncryptString( _
    ByVal sourceString As String, _
    ByVal password As String) As String

        Dim rijndael As New _
            System.Security.Cryptography.RijndaelManaged()

        Dim key As Byte(), iv As Byte()

        GenerateKeyFromPassword( _
            password, rijndael.KeySize, key, rijndael.BlockSize, iv)
        rijndael.Key = key
        rijndael.IV = iv

        '文字列をバイト型配列に変換する
        Dim strBytes As Byte() = System.Text.Encoding.UTF8.GetBytes(sourceString)

        '対称暗号化オブジェクトの作成
        Dim encryptor As System.Security.Cryptography.ICryptoTransform = _
            rijndael.CreateEncryptor()
        'バイト型配列を暗号化する
        Dim encBytes As Byte() = _
            encryptor.TransformFinalBlock(strBytes, 0, strBytes.Length)
        'リソースを解放する
        encryptor.Dispose()

        'Base64で文字列に変換して結果を返す
        Return System.Convert.ToBase64String(encBytes)
    End Function

    ''' <summary>
    ''' Reverses EncryptString and succeeds only with the same password; bad Base64 or a wrong
    ''' password raises an exception that is not caught here.
    ''' </summary>
    Public Shared Function DecryptString( _
    ByVal sourceString As String, _
    ByVal password As String) As String

        Dim rijndael As New _
            System.Security.Cryptography.RijndaelManaged()

        'パスワードから共有キーと初期化ベクタを作成
        Dim key As Byte(), iv As Byte()

        GenerateKeyFromPassword( _
            password, rijndael.KeySize, key, rijndael.BlockSize, iv)
        rijndael.Key = key
        rijndael.IV = iv

        '文字列をバイト型配列に戻す
        Dim strBytes As Byte() = System.Convert.FromBase64String(sourceString)

        '対称暗号化オブジェクトの作成
        Dim decryptor As System.Security.Cryptography.ICryptoTransform = _
            rijndael.CreateDecryptor()
        'バイト型配列を復号化する
        Dim decBytes As Byte() = _
            decryptor.TransformFinalBlock(strBytes, 0, strBytes.Length)
        'リソースを解放する
        decryptor.Dispose()

        Return System.Text.Encoding.UTF8.GetString(decBytes)
    End Function

    ''' <summary>
    ''' Runs PBKDF2 with a fixed salt and 1000 iterations, so one password always yields the same
    ''' key and IV, which lets DecryptString rebuild them.
    ''' </summary>
    Private Shared Sub GenerateKeyFromPassword( _
        ByVal password As String, ByVal keySize As Integer, _
        ByRef key As Byte(), ByVal blockSize As Integer, ByRef iv As Byte())

        'パスワードから共有キーと初期化ベクタを作成する
        'saltを決める
        Dim salt As Byte() = System.Text.Encoding.UTF8.GetBytes("saltは必ず8バイト以上")
        'Rfc2898DeriveBytesオブジェクトを作成する
        Dim deriveBytes As _
            New System.Security.Cryptography.Rfc2898DeriveBytes(password, salt)
        '反復処理回数を指定する
        deriveBytes.IterationCount = 1000
        '共有キーと初期化ベクタを生成する
        'byte型配列に変換され、鍵の長さはバイト単位で指定される
        key = deriveBytes.GetBytes(keySize \ 8)
        ' The IV is read from the derived stream after the key. Swapping these two calls, or
        ' changing the salt, the iteration count or the sizes, would make earlier ciphertext
        ' undecryptable. Rfc2898DeriveBytes throws if the salt is shorter than 8 bytes.
        iv = deriveBytes.GetBytes(blockSize \ 8)
    End Sub


    ''' <summary>
    ''' Stores the given text in 文字情報10 of the 作業ID 62 row of S_03_作業管理. Declared without a return
    ''' type, it returns the Boolean as Object: True when ExecQuery completes, False after a message
    ''' box on failure.
    ''' </summary>
    Public Function Save_MNPW(ByVal strPW As String)
        Dim blnRet As Boolean = False
        Dim strSQL As String

        strSQL = "UPDATE S_03_作業管理 SET " & vbNewLine
        strSQL = strSQL & " 文字情報10='" & Replace(strPW, "'", "''") & "'" & vbNewLine
        strSQL = strSQL & " WHERE" & vbNewLine
        strSQL = strSQL & " 作業ID=62" & vbNewLine
        strSQL = strSQL & " " & vbNewLine
        Try
            m_clsICF.ExecQuery(strSQL)
            blnRet = True
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation, "確認")
        End Try
        Return blnRet
    End Function
    ''' <summary>
    ''' Only e同居する is refined, by the person's age on int計算日; every other flag is returned
    ''' unchanged.
    ''' </summary>
    Public Function Get_同居FLG(ByVal int同居FLG As EN_同居FLGCD, ByVal int生年月日 As Integer, ByVal int計算日 As Integer) As EN_同居FLGCD
        Dim int年齢 As String
        If int同居FLG = EN_同居FLGCD.e同居する Then
            int年齢 = 0
            ' The age stays 0 when the birth date is 0 or does not convert to a date, so such
            ' cases end up as e同居_老親以外.
            If int生年月日 <> 0 AndAlso IsDate(m_clsICF.ConvertLongDate(int生年月日)) Then int年齢 = m_clsICF.Get_年齢(m_clsICF.ConvertLongDate(int生年月日), cls_PelnotraCommonFunction.EN_年齢.年齢_歳のみ, m_clsICF.ConvertLongDate(int計算日))
            ' The age is held as text and converted with Val; 70 or more gives e同居_老親等, so 70 maps
            ' to 老親等 and 69 to 老親以外.
            If Val(int年齢) >= 70 Then
                int同居FLG = EN_同居FLGCD.e同居_老親等
            Else
                int同居FLG = EN_同居FLGCD.e同居_老親以外
            End If
        End If
        Return int同居FLG
    End Function
End Class
