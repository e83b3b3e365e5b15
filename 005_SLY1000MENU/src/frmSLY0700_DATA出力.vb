' Exports one year's year-end adjustment data as a Shift-JIS CSV, one comma-joined line per
' employee row returned by GetSQL. The caller sets the connection string, company code and
' adjustment year through the write-only properties before the form loads. Load hands the
' connection to m_clsICF, fills the employee and department pickers, and captions the year button.
' The output button runs Check_Input and then OUT_CSV, which fills a string array indexed by
' EN_COL for each row. It gets help from Get_控除配偶者の有無, Set_扶養家族 and Chk_禁則文字, then writes the
' joined array to the file.
Option Explicit On
Imports SLY1000_MENU.SLY1000_Base
Imports System.IO

Public Class frmSLY0700_DATA出力

    ''' ------------------------------------------------------------
    ''' <summary>
    '''     計算書CSV出力                                          </summary>
    ''' <remarks></remarks>
    ''' <histiry>
    '''     2006.03.16  Created </histiry>
    ''' ------------------------------------------------------------

#Region "portion"
    ''' <summary>
    ''' Appended to the form caption in Init_Form after a " - " separator.
    ''' </summary>
    Private Const CN_APPNAME As String = "給与君"
    ''' <summary>
    ''' Each member is a zero-based index into OUT_CSV's col array, so member order is the CSV
    ''' column order. To add a column, append a member, give it the next number, and move eMAX2021
    ''' to it; OUT_CSV sizes the array from that bound.
    ''' </summary>
    Private Enum EN_COL       '配列の列位置
        e法定資料の種類 = 0                                       ' 給与所得の源泉徴収票
        e整理番号１ = 1
        e本支店等区分番号 = 2
        e提出義務者の住所又は所在地 = 3
        e提出義務者の氏名又は名称 = 4
        e提出義務者の電話番号 = 5
        e整理番号２ = 6
        e提出者の住所又は所在地 = 7
        e提出者の氏名又は名称 = 8
        e訂正表示 = 9
        e年分 = 10
        e支払を受ける者_住所又は居所 = 11
        e支払を受ける者_国外住所表示 = 12
        e支払を受ける者_氏名 = 13
        e支払を受ける者_役職名 = 14
        e種別 = 15
        e支払金額 = 16
        e未払金額 = 17
        e給与所得控除後の給与等の金額 = 18
        e所得控除の額の合計額 = 19
        e源泉徴収税額 = 20
        e未徴収税額 = 21
        e控除対象配偶者の有無 = 22
        e老人控除対象配偶者 = 23
        e配偶者控除の額 = 24
        e控除対象扶養親族の数_特定_主 = 25
        e控除対象扶養親族の数_特定_従 = 26
        e控除対象扶養親族の数_老人_主 = 27
        e控除対象扶養親族の数_老人_左の内訳 = 28
        e控除対象扶養親族の数_老人_従 = 29
        e控除対象扶養親族の数_その他_主 = 30
        e控除対象扶養親族の数_その他_従 = 31
        e障害者の数_特別障害者 = 32
        e障害者の数_左の内訳 = 33
        e障害者の数_その他 = 34
        e社会保険料等の金額 = 35
        e左の内訳 = 36
        e生命保険料の控除額 = 37
        e地震保険料の控除額 = 38
        e住宅借入金等特別控除等の額 = 39
        e旧個人年金保険料の金額 = 40
        e配偶者の合計所得 = 41
        e旧長期損害保険料の金額 = 42
        e受給者の生年月日_元号 = 43                                               ' TEXT006"▼"の値
        e受給者の生年月日_年 = 44
        e受給者の生年月日_月 = 45
        e受給者の生年月日_日 = 46
        e夫あり = 47
        e未成年者 = 48
        e乙欄適用 = 49
        e本人が_特別障害者 = 50
        e本人が_その他の障害者 = 51
        e老年者 = 52
        e寡婦 = 53
        e寡夫 = 54
        e勤労学生 = 55
        e死亡退職 = 56
        e災害者 = 57
        e外国人 = 58
        e中途就退職_中途就職退職の区分 = 59
        e中途就退職_年 = 60
        e中途就退職_月 = 61
        e中途就退職_日 = 62
        e他の支払者_住所又は所在地 = 63
        e他の支払者_国外住所表示 = 64
        e他の支払者_氏名又は名称 = 65
        e他の支払者_給与等の金額 = 66
        e他の支払者_徴収した金額 = 67
        e他の支払者_控除した社会保険料の金額 = 68
        e災害者に係る徴収猶予税額 = 69
        e他の支払者のもとを退職した年月日_年 = 70
        e他の支払者のもとを退職した年月日_月 = 71
        e他の支払者のもとを退職した年月日_日 = 72
        e住宅借入金等特別控除等適用家屋居住年月日１回目_年 = 73
        e住宅借入金等特別控除等適用家屋居住年月日１回目_月 = 74
        e住宅借入金等特別控除等適用家屋居住年月日１回目_日 = 75
        e住宅借入金等特別控除適用数 = 76
        e住宅借入金等特別控除可能額 = 77
        e住宅借入金等特別控除区分1回目 = 78
        e住宅借入金等の額1回目 = 79
        e住宅借入金等特別控除等適用家屋居住年月日2回目_年 = 80
        e住宅借入金等特別控除等適用家屋居住年月日2回目_月 = 81
        e住宅借入金等特別控除等適用家屋居住年月日2回目_日 = 82
        e住宅借入金等特別控除区分2回目 = 83
        e住宅借入金等の額2回目 = 84
        e摘要 = 85
        e新生命保険料の金額 = 86
        e旧生命保険料の金額 = 87
        e介護医療保険料の金額 = 88
        e新個人年金保険料の金額 = 89
        e16歳未満扶養親族の数 = 90
        e国民年金保険料等の金額 = 91
        e非居住者である親族の数 = 92
        e提出義務者の個人番号又は法人番号 = 93
        e支払を受ける者の個人番号 = 94
        e源泉特別控除対象配偶者_フリガナ = 95
        e源泉特別控除対象配偶者_氏名 = 96
        e源泉特別控除対象配偶者_区分 = 97
        e源泉特別控除対象配偶者_個人番号 = 98
        e控除対象扶養親族１_フリガナ = 99
        e控除対象扶養親族１_氏名 = 100
        e控除対象扶養親族１_区分 = 101
        e控除対象扶養親族１_個人番号 = 102
        e控除対象扶養親族２_フリガナ = 103
        e控除対象扶養親族２_氏名 = 104
        e控除対象扶養親族２_区分 = 105
        e控除対象扶養親族２_個人番号 = 106
        e控除対象扶養親族３_フリガナ = 107
        e控除対象扶養親族３_氏名 = 108
        e控除対象扶養親族３_区分 = 109
        e控除対象扶養親族３_個人番号 = 110
        e控除対象扶養親族４_フリガナ = 111
        e控除対象扶養親族４_氏名 = 112
        e控除対象扶養親族４_区分 = 113
        e控除対象扶養親族４_個人番号 = 114
        e16歳未満の扶養親族１_フリガナ = 115
        e16歳未満の扶養親族１_氏名 = 116
        e16歳未満の扶養親族１_区分 = 117
        e16歳未満の扶養親族２_フリガナ = 118
        e16歳未満の扶養親族２_氏名 = 119
        e16歳未満の扶養親族２_区分 = 120
        e16歳未満の扶養親族３_フリガナ = 121
        e16歳未満の扶養親族３_氏名 = 122
        e16歳未満の扶養親族３_区分 = 123
        e16歳未満の扶養親族４_フリガナ = 124
        e16歳未満の扶養親族４_氏名 = 125
        e16歳未満の扶養親族４_区分 = 126
        e備考 = 127
        e基礎控除の額 = 128
        e所得金額調整控除額 = 129
        eひとり親 = 130

        ''' <summary>
        ''' The two layouts differ only in how many trailing columns they carry. eMAX2020 is 127, so
        ''' Dim col(127) holds 128 fields ending at 備考. eMAX2021 is 130, so it holds 131 fields and
        ''' adds 基礎控除の額, 所得金額調整控除額 and ひとり親.
        ''' </summary>
        eMAX2020 = e備考      '最終列位置
        eMAX2021 = eひとり親      '最終列位置


    End Enum

    ''' <summary>
    ''' The numbers are compared with the integer in 配偶者控除区分CD or 配偶者区分. Some names share a value:
    ''' 配偶者特別控除38 equals 配偶者特別控除 (3), 配偶者特別控除85 equals 同一生計配偶者_障害者_一般 (4), and 配偶者特別控除85_老人 equals
    ''' 同一生計配偶者_障害者_老人 (5). A Case written with either name therefore matches both.
    ''' </summary>
    Private Enum EN_配偶者区分
        e無し = 0
        e配偶者控除_一般 = 1
        e配偶者控除_老人 = 2
        e配偶者特別控除 = 3
        e同一生計配偶者_障害者_一般 = 4
        e同一生計配偶者_障害者_老人 = 5
        e配偶者特別控除38 = 3
        e配偶者特別控除85 = 4
        e配偶者特別控除85_老人 = 5
        e1000万超 = 10
        e1000万超_障害者 = 11
        e900万超 = 20
    End Enum

    ''' <summary>
    ''' Holds the values the caller passes in. The connection string and company code feed every
    ''' query and record read. int調整年度 picks the D_11_年末調整 year, the reference dates for ages, and
    ''' the era text on the year button.
    ''' </summary>
    Private Structure STRUCT_LOCAL
        Public int会社CD As Integer
        Public strConnectionString As String
        Public blnChangeFlg As Boolean
        Public blnDataLoad As Boolean          'データ読込済
        Public intMode As Integer                          '処理モード(追加、更新)
        Public int調整年度 As Integer
    End Structure

#End Region

#Region "宣言"
    Private m_Local As STRUCT_LOCAL             'フォームローカル変数
    ''' <summary>
    ''' Shared helper for queries, era formatting, age calculation and folder checks, used by every
    ''' method below. It receives its connection string in frm_Load, so no query may run before
    ''' Load.
    ''' </summary>
    Private m_clsICF As New cls_PelnotraCommonFunction
    ''' <summary>
    ''' Set to True by 入力欄_Changed whenever an input changes.
    ''' </summary>
    Private m_blnChangeFlg As Boolean
#End Region


#Region "初期処理"
    ''' ------------------------------------------------------------
    ''' <summary>
    '''     フォームを初期化する                                   </summary>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    '''     2006.03.20  Created  </history>
    ''' ------------------------------------------------------------
    Private Sub Init_Form()
        ' Runs from frm_Load after m_clsICF already has its connection string, because the queries
        ' below go straight to the database.
        m_clsICF.SetRegionToLabel(Me.lbl_Message)
        Me.lbl_Message.Text = ""
        Me.Text &= " - " & CN_APPNAME

        Dim strSQL As String = String.Empty
        Dim dsTmp As DataSet
        Dim dsTmp2 As DataSet

        strSQL = ""
        ' Deleted or invalid employees are left out. The list is ordered by 社員No, and that value
        ' becomes each combo's SelectedValue, which GetSQL uses for its BETWEEN range.
        strSQL &= " Select 社員No,氏名 FROM M_09_社員 WHERE "
        strSQL &= " 削除済FLG=0 And 有効FLG=0 ORDER BY 社員No"
        dsTmp = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")
        Me.cmb_開始従業員.DataSource = dsTmp.Tables(0)
        Me.cmb_開始従業員.DisplayMember = "氏名"
        Me.cmb_開始従業員.ValueMember = "社員No"
        ' The same SQL is run a second time so each combo gets its own DataTable. Two combos bound
        ' to one table under the same BindingContext would share a current position, so picking a
        ' start employee would also move the end employee.
        dsTmp2 = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")
        Me.cmb_終了従業員.DataSource = dsTmp2.Tables(0)
        Me.cmb_終了従業員.DisplayMember = "氏名"
        Me.cmb_終了従業員.ValueMember = "社員No"

        strSQL = ""
        ' Loads the department list for the department filter. When the list is empty the
        ' department option is disabled, but the empty table is still bound to the combo.
        strSQL &= " Select ITEMCD,名称 FROM M_02_ITEM WHERE "
        strSQL &= " ITEM区分='SLY_BUSYO'" & vbCrLf
        strSQL &= " AND 見出区分=0" & vbCrLf
        strSQL &= " AND 削除済FLG=0 AND 有効FLG=0 " & vbCrLf
        strSQL &= " ORDER BY ITEMCD"
        Dim dsTmp1 As DataSet = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")
        If dsTmp1.Tables(0).Rows.Count = 0 Then
            Me.opt_対象03.Enabled = False
        End If
        Me.cmb_部署.DataSource = dsTmp1.Tables(0)
        Me.cmb_部署.DisplayMember = "名称"
        Me.cmb_部署.ValueMember = "ITEMCD"

        ' Default output folder. The folder button can replace it, and Check_Input confirms it
        ' exists before export.
        Me.lbl_出力フォルダ.Text = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)

    End Sub

    ''' ------------------------------------------------------------
    ''' <summary>
    '''     フォームが閉じられる前に発生するイベント               </summary>
    ''' <remarks>
    ''' </remarks>
    ''' <histiry>
    '''     2005.10.01  Created </histiry>
    ''' ------------------------------------------------------------
    Private Sub frm_Disposed(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Disposed
        ' Drops the helper reference when the form is disposed.
        m_clsICF = Nothing
    End Sub


#End Region

#Region "キー制御"
    ''' ------------------------------------------------------------
    ''' <summary>
    '''     キーイベントを発生する                                 </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>
    ''' </remarks>
    ''' <histiry>
    '''     2005.10.01  Created </histiry>
    ''' ----------------------------------
    Private Sub frm_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown

        ' A form's KeyDown sees keys pressed inside child controls only when KeyPreview is on.
        ' Enter, F8 and F12 are the keys handled here.
        Select Case e.KeyCode
                '//************************************************************
                '// <summary>
                '//     Enterキー
                '// </summary>
                '//************************************************************
            Case Keys.Enter
                ' Shift+Enter walks the tab order backward and plain Enter walks it forward.
                ' Nested containers are included, and the walk wraps from the last control to the
                ' first.
                Dim blnForward As Boolean = e.Modifiers <> Keys.Shift
                Dim blnNested As Boolean = True
                Dim blnWrap As Boolean = True
                Me.SelectNextControl(Me.ActiveControl, blnForward, blnNested, blnWrap, True)
                ' Marks the key handled so the Enter does not also reach the focused control.
                e.Handled = True

                '//************************************************************
                '// <summary>
                '//     F8キー
                '// </summary>
                '//************************************************************
            Case Keys.F8
                ' F8 goes through btn_Click exactly as a mouse click on the output button would,
                ' so the input check still runs first.
                Me.btn_出力.PerformClick()

                '//************************************************************
                '// <summary>
                '//     F12キー
                '// </summary>
                '//************************************************************
            Case Keys.F12
                Me.btn_閉じる.PerformClick()

        End Select
    End Sub


#End Region

#Region "フォームイベント"

    ''' ------------------------------------------------------------
    ''' <summary>
    '''     フォームをロードする                                   </summary>
    ''' <remarks>
    ''' </remarks>
    ''' <histiry>
    '''     2006.03.20  Created  </histiry>
    ''' ------------------------------------------------------------
    Private Sub frm_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Requires ConectionString to have been set before Show. The helper gets it here, and
        ' Init_Form queries the database right away.
        Dim strSQL As String

        m_Local.blnDataLoad = False

        '共通クラス(DB)初期処理
        With m_clsICF
            .ConectionString() = m_Local.strConnectionString
        End With

        Call Init_Form()

        ' Builds January 1 of the adjustment year, e.g. 2021 gives "2021/1/1". WarekiFormat then
        ' turns it into the era-and-year caption with pattern gggyy年.
        strSQL = m_Local.int調整年度 & "/1/1"
        btn_年末調整年.Text = m_clsICF.WarekiFormat(CDate(strSQL), "gggyy年")

    End Sub

#End Region

#Region "フォーカス制御"

    ''' ------------------------------------------------------------
    ''' <summary>
    '''     テキストボックス入力制御                             </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>
    '''      標準色の設定
    '''      数値項目の右寄せ，文字項目の左寄せ
    ''' </remarks>
    ''' <histiry>
    '''     2005.10.19  Created </histiry>
    ''' ------------------------------------------------------------
    Private Sub 入力欄_Leave(ByVal sender As Object, ByVal e As EventArgs)

        Dim dblTmp As Double = 0

        ' Index -1 matches none of the cases in Show_FocusMessage, so leaving a field clears the
        ' message label.
        Show_FocusMessage(-1)       '初期表示
        If m_blnChangeFlg = True Then
        End If

    End Sub

    Private Sub 入力欄_Enter(ByVal sender As Object, ByVal e As EventArgs)
        Dim index As Integer = -1
        Dim Name As Object = sender.name

        ' Passes -1 as well, so entering a field also leaves the label empty.
        Show_FocusMessage(index)       'データ更新
    End Sub

    ''' ------------------------------------------------------------
    ''' <summary>
    '''     ファンクションキーに説明を表示する                     </summary>
    ''' <param name="ctrlIdx"></param>
    ''' <remarks>
    ''' </remarks>
    ''' <histiry>
    '''     2005.12.05  Created </histiry>
    ''' ------------------------------------------------------------
    Private Sub Show_FocusMessage(ByVal ctrlIdx As Integer)
        ' Maps indices 0 to 8 to prompt texts. Any other index, including -1, writes an empty
        ' string to the label.
        Dim Message As String = ""
        Select Case ctrlIdx
            Case 0
                Message = "開始　見積Noを入力してください"
            Case 1
                Message = "終了　見積Noを入力してください"
            Case 2
                Message = "開始　得意先CDを入力してください"
            Case 3
                Message = "終了　得意先CDを入力してください"
            Case 4
                Message = "開始　見積日付を入力してください"
            Case 5
                Message = "終了　見積日付を入力してください"
            Case 6
                Message = "開始　担当者CDを入力してください"
            Case 7
                Message = "終了　担当者CDを入力してください"
            Case 8
                Message = "印刷順序を選択してください"
        End Select

        Me.lbl_Message.Text = Message
    End Sub

    Private Sub 入力欄_Changed(ByVal sender As Object, ByVal e As EventArgs)

        ' Records that some input changed.
        m_blnChangeFlg = True

    End Sub
#End Region

#Region "コントロールイベント"

    ''' ------------------------------------------------------------
    ''' <summary>
    '''     Buttonクリック処理                                     </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    '''     2006.03.20  Created </history>
    ''' ------------------------------------------------------------
    Private Sub btn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_フォルダ設定.Click,
                                                                                btn_出力.Click,
                                                                                 btn_閉じる2.Click,
                                                                                 btn_閉じる.Click
        ' Dispatches by comparing the sender's Name with each button's Name. The late-bound
        ' sender.name access needs Option Strict Off.
        Dim ctrlName As Object = sender.name
        Dim strRet As String
        If ctrlName = Me.btn_フォルダ設定.Name Then                        ' フォルダ設定ボタン
            ' Get_Path seeds the dialog with the current label text and returns SelectedPath
            ' whatever the dialog result. Cancelling therefore leaves the folder as it was.
            strRet = Get_Path()
            Me.lbl_出力フォルダ.Text = strRet

        ElseIf ctrlName = Me.btn_出力.Name Then                           ' 出力ボタン
            If Check_Input() = False Then Exit Sub
            ' Chooses the layout from today's system date, not from 調整年度. The yyyyMMdd string is
            ' converted to a number for the comparison. Running on 20201231 picks eMAX2020 (128
            ' fields); running on 20210101 or later picks eMAX2021 (131 fields).
            If Now.ToString("yyyyMMdd") >= 20210101 Then
                ' OUT_CSV returns True only after every row is written. Its early exits and its
                ' error path leave the result Nothing or False, and both skip the completion
                ' message.
                If OUT_CSV(EN_COL.eMAX2021) Then
                    MsgBox("出力を完了しました", MsgBoxStyle.Information, "出力完了")
                End If
            Else
                If OUT_CSV(EN_COL.eMAX2020) Then
                    MsgBox("出力を完了しました", MsgBoxStyle.Information, "出力完了")
                End If
            End If


        ElseIf ctrlName = Me.btn_閉じる.Name Then                         ' 閉じるボタン
            ' Both close buttons simply close the form; F12 reaches this branch through btn_閉じる.
            Me.Close()

        ElseIf ctrlName = Me.btn_閉じる2.Name Then                         ' 閉じるボタン
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' Opens a folder picker rooted at My Computer and returns the chosen path as a string.
    ''' </summary>
    Private Function Get_Path() As String
        Dim strRet As String = ""
        Dim objDlg As FolderBrowserDialog
        Dim strUserPath As String
        Dim dlgResult As DialogResult

        objDlg = New FolderBrowserDialog

        objDlg.Description = "バックアップをするフォルダを指定してください"
        objDlg.RootFolder = Environment.SpecialFolder.MyComputer
        ' Starts the dialog at the folder currently shown, so a cancelled dialog returns that same
        ' path.
        objDlg.SelectedPath = lbl_出力フォルダ.Text

        dlgResult = objDlg.ShowDialog
        If dlgResult = Windows.Forms.DialogResult.OK Then
        End If

        strUserPath = objDlg.SelectedPath

        strRet = strUserPath

        ' Releases the dialog once SelectedPath has been copied out.
        objDlg.Dispose()

        Return strRet
    End Function

    'CSVデータ出力
    Private Function OUT_CSV(ByVal intMAX As Integer)

        ' Writes the CSV for the selected employees. For each query row it clears the col array
        ' and sets every column from the employee row, company data and dependent rows, then
        ' writes the joined line. It returns True when the loop ends, Nothing on the early exits
        ' (folder check or no data), and False after an exception.
        Dim blnRtn As Boolean = False
        Dim writCSV As StreamWriter = Nothing
        ' Dim col(intMAX) gives intMAX + 1 elements, which is how eMAX2020 and eMAX2021 decide the
        ' number of fields.
        Dim col(intMAX) As String
        Dim strTmp As String = String.Empty

        Dim strPath As String = Me.lbl_出力フォルダ.Text
        ' Guarantees a separator so the file name can be appended directly, e.g. "C:\Out" becomes
        ' "C:\Out\".
        If Strings.Right(strPath, 1) <> "\" Then strPath &= "\"

        ' Fixed file name. Each run replaces any existing file of that name in the chosen folder.
        Dim strFileName As String = "375dat01.csv"

        ' The company record is read once before the loop. Its address, name, TEL, payer category,
        ' corporate number and payer employee code are reused for every employee line.
        Dim uCl As New cls_SLY会社
        Dim dsRow As DataRow

        With uCl
            .ConnectionString = m_Local.strConnectionString
            .会社CD = m_Local.int会社CD
            .Read(0)
        End With

        ' Any exception ends the export, closes the file, shows the error message and returns
        ' False.
        Try

            ' Rechecks the folder with the helper; a False result ends the export before any file
            ' is opened.
            If m_clsICF.IsFileFolder(strPath, True) = False Then Exit Function

            '**************************************************************************
            '*  データ抽出
            '**************************************************************************
            Dim strSQL As String = GetSQL()
            Dim dsDATA As DataSet = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")
            ' With no matching rows, no file is created or overwritten.
            If dsDATA.Tables(0).Rows.Count = 0 Then
                MsgBox("出力するデータがありません", MsgBoxStyle.Information, "確認")
                Exit Function
            End If


            ' Opened with append False and Shift-JIS encoding. Any full-width text produced by
            ' Chk_禁則文字 is written in that encoding.
            writCSV = New StreamWriter(strPath & strFileName, False, System.Text.Encoding.GetEncoding("shift_jis"))

            '集計
            For Each dsRow In dsDATA.Tables(0).Rows

                Dim intIdx As Integer

                '配列初期化
                For intIdx = 0 To col.Length - 1
                    col(intIdx) = ""
                Next

                ' Fixed values written for every line. The submitter's address, name and telephone
                ' come from the company record and are cleaned by Chk_禁則文字.
                col(EN_COL.e法定資料の種類) = "375"                                                                ' 法定資料区分
                col(EN_COL.e整理番号１) = ""                                                               ' 整理番号１
                col(EN_COL.e本支店等区分番号) = ""                                                               ' 本支店等区分番号
                col(EN_COL.e提出義務者の住所又は所在地) = Chk_禁則文字(uCl.住所)                                ' 住所又は所在地
                col(EN_COL.e提出義務者の氏名又は名称) = Chk_禁則文字(uCl.会社名)                         ' 氏名又は名称
                col(EN_COL.e提出義務者の電話番号) = Chk_禁則文字(uCl.TEL)                                           ' 電話番号
                col(EN_COL.e整理番号２) = ""                                                        ' 整理番号２
                col(EN_COL.e提出者の住所又は所在地) = ""                             ' 住所又は所在地
                col(EN_COL.e提出者の氏名又は名称) = ""                         ' 氏名又は名称
                col(EN_COL.e訂正表示) = "0"                      '0=Reg

                ' December 1 of the adjustment year, e.g. 2021 gives 2021/12/1. It supplies the
                ' two-digit era year for 年分 and is the reference date for the minor check further
                ' down.
                Dim dte年調年 As Date = CDate(m_Local.int調整年度 & "/12/1")
                col(EN_COL.e年分) = m_clsICF.WarekiFormat(dte年調年, "yy")      ' 年分

                col(EN_COL.e支払を受ける者_住所又は居所) = Chk_禁則文字(dsRow("住所").ToString)                                                               ' 住所又は居所
                col(EN_COL.e支払を受ける者_国外住所表示) = "0"                                                               ' 国外住所表示
                col(EN_COL.e支払を受ける者_氏名) = Chk_禁則文字(dsRow("氏名").ToString)                                                               ' 氏名
                col(EN_COL.e支払を受ける者_役職名) = Chk_禁則文字(dsRow("役職").ToString)                                                               ' 役職名
                col(EN_COL.e種別) = "給与・賞与"                                                               ' 種別
                ' Same rule for every amount in this method: a value of 0, whether missing, empty
                ' or not numeric to Val, becomes an empty field rather than "0". Nonzero values
                ' are stored from Val's Double, so they carry no thousands separators.
                If Val(dsRow("小計金額").ToString) = 0 Then
                    col(EN_COL.e支払金額) = ""
                Else
                    col(EN_COL.e支払金額) = Val(dsRow("小計金額").ToString) ' 支払金額
                End If

                col(EN_COL.e未払金額) = "" ' 未払い

                If Val(dsRow("給与所得控除後の金額調整控除後").ToString) = 0 Then
                    col(EN_COL.e給与所得控除後の給与等の金額) = "" ' 給与所得控除後の給与等の金額
                Else
                    col(EN_COL.e給与所得控除後の給与等の金額) = Val(dsRow("給与所得控除後の金額調整控除後").ToString) ' 給与所得控除後の給与等の金額
                End If

                If Val(dsRow("所得控除額の合計").ToString) = 0 Then
                    col(EN_COL.e所得控除の額の合計額) = "" ' 所得控除の額の合計額
                Else
                    col(EN_COL.e所得控除の額の合計額) = Val(dsRow("所得控除額の合計").ToString)
                End If
                If Val(dsRow("年調年税額").ToString) = 0 Then
                    col(EN_COL.e源泉徴収税額) = "" ' 源泉徴収税額
                Else
                    col(EN_COL.e源泉徴収税額) = Val(dsRow("年調年税額").ToString)
                End If

                col(EN_COL.e未徴収税額) = ""                                                                    ' 未徴収税額

                Dim int控除対象配偶者の有無 As Integer = 0                                                     ' 老人以外
                Dim int老人控除対象配偶者 As Integer = 0

                ' 配偶者の有無
                '0:源泉控除対象配偶者がない場合
                '1:1以外の控除対象配偶者がある場合
                '2:同一生計の配偶者がいる場合
                '3:源泉控除対象配偶者がある場合、かつ、
                '1以外の控除対象配偶者がいる場合
                '4:源泉控除対象配偶者がある場合、
                'かつ、対象同一生計配偶者がいる場合                
                Get_控除配偶者の有無(dsRow, int控除対象配偶者の有無, int老人控除対象配偶者)

                col(EN_COL.e控除対象配偶者の有無) = "" & int控除対象配偶者の有無      ' 控除対象配偶者の有無
                col(EN_COL.e老人控除対象配偶者) = "" & int老人控除対象配偶者      ' 老人控除対象配偶者

                ' The spouse deduction amount column is taken from the 配偶者特別控除 column of the
                ' year-end row.
                If Val(dsRow("配偶者特別控除").ToString) = 0 Then
                    col(EN_COL.e配偶者控除の額) = "" ' 配偶者控除の額
                Else
                    col(EN_COL.e配偶者控除の額) = Val(dsRow("配偶者特別控除").ToString) ' 配偶者控除の額
                End If

                Dim bln中途退職 As Boolean = False                                                      ' 中途退職
                If Val(dsRow("中途退職FLG").ToString) = 1 Then
                    bln中途退職 = True
                Else
                    bln中途退職 = False
                End If
                ' bln中途退職 ends up True when 年末調整有無FLG is 0. Both the spouse logic in the dependent
                ' loop below and Set_扶養家族 use it to decide whether to trust the stored spouse code
                ' or to work the category out from income amounts.
                If Val(dsRow("年末調整有無FLG").ToString) = 0 Then                              ' 年末調整なし
                    bln中途退職 = True
                Else
                    bln中途退職 = False
                End If

                Dim str備考 As String = ""
                ' Per-employee counters filled from the dependent rows and written to the count
                ' columns after the loop.
                Dim int特別障碍者数 As Integer = 0
                Dim int特別障碍者_同居 As Integer = 0
                Dim int一般障碍者数 As Integer = 0
                Dim int特定扶養数 As Integer = 0
                Dim int老人扶養数 As Integer = 0
                Dim int老人扶養_同居 As Integer = 0
                Dim int一般扶養数 As Integer = 0
                Dim int年少 As Integer = 0                                                   '16歳未満
                Dim enHaigusha区分 As EN_配偶者区分 = EN_配偶者区分.e無し           '配偶者区分
                Dim dbl所得 As Double = 0

                'まず扶養情報を集計する
                Dim dsFuyou As DataSet
                Dim dsFrow As DataRow
                ' Reads every dependent of the current employee, ordered by 扶養区分 so the spouse row
                ' (0) comes first. The employee number is passed through CLng so only a numeric
                ' value reaches the SQL text.
                strSQL = "SELECT * FROM M_10_扶養 WHERE 会社CD=" & m_Local.int会社CD
                strSQL &= " AND 社員No=" & CLng(dsRow("社員No").ToString)
                strSQL &= " ORDER BY 扶養区分"
                dsFuyou = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")
                If dsFuyou.Tables(0).Rows.Count > 0 Then
                    For Each dsFrow In dsFuyou.Tables(0).Rows

                        '扶養に記入してある場合
                        If dsFrow("氏名").ToString.Length > 0 Then

                            Dim Age As Integer = 0

                            ' Age is taken at December 31 of the adjustment year. When the birth
                            ' date is 0 or not a valid date, Age stays 0, and such a non-spouse
                            ' dependent is counted as under 16.
                            If Val(dsFrow("生年月日").ToString) <> 0 Then
                                If IsDate(m_clsICF.ConvertLongDate(Val(dsFrow("生年月日").ToString))) = True Then
                                    Age = CInt(m_clsICF.ValEx(m_clsICF.Get_年齢(m_clsICF.ConvertLongDate(Val(dsFrow("生年月日").ToString)), cls_PelnotraCommonFunction.EN_年齢.年齢_歳のみ, m_clsICF.ConvertLongDate(m_Local.int調整年度 & "1231"))))
                                End If
                            End If

                            '障害者区分から
                            Select Case dsFrow("障害者区分").ToString
                                Case 1
                                    int一般障碍者数 += 1
                                Case 2
                                    int特別障碍者数 += 1
                                    If Val(dsFrow("同居FLG").ToString) = 1 Then
                                        int特別障碍者_同居 += 1
                                    End If
                            End Select

                            Select Case Val(dsFrow("扶養区分").ToString)
                                Case 0
                                    ' The employee's own income after the employment income
                                    ' deduction, used in the 9,000,000 test for employees without
                                    ' year-end adjustment.
                                    Dim lng本人所得 As Long = Val(dsRow("給与所得控除後の金額").ToString & "")
                                    ' The spouse's income is kept in dbl所得 and later written as
                                    ' 配偶者の合計所得. With several spouse rows, the last one read wins.
                                    dbl所得 = Val(dsFrow("所得金額").ToString)

                                    If bln中途退職 = False Then                                               ' 年末調整あり
                                        enHaigusha区分 = CInt(Val(dsRow("配偶者控除区分CD").ToString & ""))
                                    Else
                                        '中途退職者は配偶者控除区分によらず金額から判定する
                                        If lng本人所得 > 9000000 Then '900万円を超える
                                            enHaigusha区分 = EN_配偶者区分.e900万超
                                        ElseIf dbl所得 <= 850000 AndAlso Age >= 70 Then  '70歳以上配偶者
                                            enHaigusha区分 = EN_配偶者区分.e同一生計配偶者_障害者_老人
                                        ElseIf dbl所得 <= 850000 AndAlso Age < 70 Then  '70歳未満配偶者
                                            enHaigusha区分 = EN_配偶者区分.e同一生計配偶者_障害者_一般
                                        End If
                                    End If

                                Case Else
                                    ' Cases are tested in order. Ages 0 to 15 count as 年少, 19 to
                                    ' 22 as 特定, 70 or more as 老人 (with a cohabiting sub-count),
                                    ' and every other age, e.g. 17 or 40, as 一般.
                                    Select Case True
                                        Case Age >= 0 AndAlso Age <= 15
                                            int年少 += 1
                                        Case Age >= 19 AndAlso Age <= 22
                                            int特定扶養数 += 1
                                        Case Age >= 70
                                            int老人扶養数 += 1
                                            If Val(dsFrow("同居FLG").ToString) = 1 Then
                                                int老人扶養_同居 += 1
                                            Else
                                            End If
                                        Case Else
                                            int一般扶養数 += 1
                                    End Select
                            End Select

                        End If

                    Next
                End If

                dsDATA.Dispose()
                If str備考.Length > 0 Then str備考 &= "" & vbCrLf

                '９００万円未満であれば非該当なし


                If Val(dsRow("基礎控除額").ToString & "") <= 4800000 Then
                    '記入なし
                End If

                ' Counts are written even when zero. The 従 columns stay empty.
                col(EN_COL.e控除対象扶養親族の数_特定_主) = int特定扶養数
                col(EN_COL.e控除対象扶養親族の数_特定_従) = ""
                col(EN_COL.e控除対象扶養親族の数_老人_主) = int老人扶養数
                col(EN_COL.e控除対象扶養親族の数_老人_左の内訳) = int老人扶養_同居
                col(EN_COL.e控除対象扶養親族の数_老人_従) = ""
                col(EN_COL.e控除対象扶養親族の数_その他_主) = int一般扶養数
                col(EN_COL.e控除対象扶養親族の数_その他_従) = ""
                col(EN_COL.e障害者の数_特別障害者) = int特別障碍者数
                col(EN_COL.e障害者の数_左の内訳) = int特別障碍者_同居
                col(EN_COL.e障害者の数_その他) = int一般障碍者数

                ' 社会保険料等金額 is computed in GetSQL as payroll social insurance plus declared social
                ' insurance plus the small-enterprise mutual aid premium.
                If Val(dsRow("社会保険料等金額").ToString) = 0 Then
                    col(EN_COL.e社会保険料等の金額) = "" ' 社会保険料等の金額
                Else
                    col(EN_COL.e社会保険料等の金額) = Val(dsRow("社会保険料等金額").ToString) ' 社会保険料等の金額
                End If

                col(EN_COL.e左の内訳) = "" ' 左の内訳

                If Val(dsRow("生命保険料控除").ToString) = 0 Then
                    col(EN_COL.e生命保険料の控除額) = "" ' 生命保険料の控除額
                Else
                    col(EN_COL.e生命保険料の控除額) = Val(dsRow("生命保険料控除").ToString) ' 生命保険料の控除額
                End If

                If Val(dsRow("地震保険料控除").ToString) = 0 Then
                    col(EN_COL.e地震保険料の控除額) = "" ' 地震保険料の控除額
                Else
                    col(EN_COL.e地震保険料の控除額) = Val(dsRow("地震保険料控除").ToString) ' 地震保険料の控除額
                End If
                Dim dbl年末調整額 As Double = Val(dsRow("年末調整額").ToString)
                Dim dbl住宅控除 As Double = Val(dsRow("住宅控除").ToString)
                ' The housing loan credit is split only when 住宅控除 is positive. If the adjustment
                ' amount is smaller than the credit, the amount used is 年末調整額 and the full credit
                ' goes to 控除可能額. Example: 120,000 and 200,000 write 120000 and 200000. Otherwise
                ' only the credit itself is written, and 控除可能額 stays empty.
                If dbl住宅控除 > 0 Then
                    If dbl年末調整額 < dbl住宅控除 Then
                        col(EN_COL.e住宅借入金等特別控除等の額) = dbl年末調整額
                        col(EN_COL.e住宅借入金等特別控除可能額) = dbl住宅控除
                    Else
                        col(EN_COL.e住宅借入金等特別控除等の額) = dbl住宅控除
                    End If
                End If

                ' 年金保険料2 feeds the old-style pension column; 年金保険料 feeds the new-style column
                ' further down.
                If Val(dsRow("年金保険料2").ToString) = 0 Then
                    col(EN_COL.e旧個人年金保険料の金額) = "" ' 旧個人年金保険料の金額
                Else
                    col(EN_COL.e旧個人年金保険料の金額) = Val(dsRow("年金保険料2").ToString) ' 旧個人年金保険料の金額
                End If

                ' dbl所得 is 0 when the employee has no named spouse row, so the field is left
                ' empty.
                If dbl所得 = 0 Then
                    col(EN_COL.e配偶者の合計所得) = "" ' 配偶者の合計所得
                Else
                    col(EN_COL.e配偶者の合計所得) = dbl所得 ' 配偶者の合計所得
                End If

                If Val(dsRow("旧長期損害保険料").ToString) = 0 Then
                    col(EN_COL.e旧長期損害保険料の金額) = "" ' 旧長期損害保険料の金額
                Else
                    col(EN_COL.e旧長期損害保険料の金額) = Val(dsRow("旧長期損害保険料").ToString) ' 旧長期損害保険料の金額
                End If


                ' Birth dates are stored as yyyymmdd numbers. Format with "0000/00/00" inserts the
                ' slashes, e.g. 19850412 becomes "1985/04/12". A 0 or impossible value fails
                ' IsDate, which leaves all four birth fields and 未成年者 empty.
                If IsDate(Format(Val(dsRow("生年月日").ToString), "0000/00/00")) = True Then
                    Dim Date1 As Date = CDate(Format(Val(dsRow("生年月日").ToString), "0000/00/00"))
                    Dim strGengou As String = m_clsICF.WarekiFormat(Date1, "ggg")
                    ' Maps the era name returned by WarekiFormat to the code written to the file:
                    ' 昭和 1, 大正 2, 明治 3, 平成 4. Any other era name gives 9.
                    Select Case strGengou
                        Case "平成"
                            col(EN_COL.e受給者の生年月日_元号) = 4 ' TEXT006"▼"の値

                        Case "昭和"
                            col(EN_COL.e受給者の生年月日_元号) = 1 ' TEXT006"▼"の値

                        Case "大正"
                            col(EN_COL.e受給者の生年月日_元号) = 2 ' TEXT006"▼"の値

                        Case "明治"
                            col(EN_COL.e受給者の生年月日_元号) = 3 ' TEXT006"▼"の値

                        Case Else
                            col(EN_COL.e受給者の生年月日_元号) = 9 ' TEXT006"▼"の値

                    End Select
                    col(EN_COL.e受給者の生年月日_年) = m_clsICF.WarekiFormat(Date1, "yy") ' TEXT007の値

                    col(EN_COL.e受給者の生年月日_月) = Format(Date1.Month, "00") ' TEXT009の値

                    col(EN_COL.e受給者の生年月日_日) = Format(Date1.Day, "00") ' TEXT011の値
                    ' Age is measured at December 1 of the adjustment year; under 20 writes "1".
                    If m_clsICF.Get_年齢(Date1, cls_PelnotraCommonFunction.EN_年齢.年齢_歳のみ, dte年調年) < 20 Then
                        col(EN_COL.e未成年者) = "1"                               ' 未成年者
                    Else
                        col(EN_COL.e未成年者) = "0"                               ' 未成年者
                    End If

                End If

                col(EN_COL.e夫あり) = "" ' 夫あり

                ' GetSQL returns '*' or an empty string for these flag columns, so any non-empty
                ' value becomes "1" and an empty one "0".
                If dsRow("乙欄").ToString.Length = 0 Then
                    col(EN_COL.e乙欄適用) = "0"                               ' 乙欄適用
                Else
                    col(EN_COL.e乙欄適用) = "1"                               ' 乙欄適用
                End If

                If dsRow("障害者特別").ToString.Length = 0 Then
                    col(EN_COL.e本人が_特別障害者) = "0"                               ' 本人が_特別障害者
                Else
                    col(EN_COL.e本人が_特別障害者) = "1"                               ' 本人が_特別障害者
                End If

                If dsRow("障害者一般").ToString.Length = 0 Then
                    col(EN_COL.e本人が_その他の障害者) = "0"                               ' 本人が_その他の障害者
                Else
                    col(EN_COL.e本人が_その他の障害者) = "1"                               ' 本人が_その他の障害者
                End If

                col(EN_COL.e老年者) = "" ' 老年者
                If dsRow("寡婦").ToString.Length = 0 Then
                    col(EN_COL.e寡婦) = "0"                               ' 寡婦
                Else
                    col(EN_COL.e寡婦) = "1"                               ' 寡婦
                End If

                col(EN_COL.e寡夫) = "" '寡夫

                ' ひとり親 exists only in the 131-field layout. In the 128-field layout col.Length is
                ' 128, not above 130, so the index is never touched and no out-of-range error
                ' occurs.
                If col.Length > EN_COL.eひとり親 Then
                    If dsRow("ひとり親").ToString.Length = 0 Then
                        col(EN_COL.eひとり親) = "0"                               ' ひとり親
                    Else
                        col(EN_COL.eひとり親) = "1"                               ' ひとり親
                    End If
                End If

                If dsRow("勤労学生").ToString.Length = 0 Then
                    col(EN_COL.e勤労学生) = "0"                               ' 勤労学生
                Else
                    col(EN_COL.e勤労学生) = "1"                               ' 勤労学生
                End If

                ' Fixed flags. The mid-year join/leave fields default to "0" and empty, and the
                ' two date checks below may replace them.
                col(EN_COL.e死亡退職) = "0"
                col(EN_COL.e災害者) = "0"
                col(EN_COL.e外国人) = "0"
                col(EN_COL.e中途就退職_中途就職退職の区分) = "0"
                col(EN_COL.e中途就退職_年) = ""
                col(EN_COL.e中途就退職_月) = ""
                col(EN_COL.e中途就退職_日) = ""
                col(EN_COL.e中途就退職_中途就職退職の区分) = "0"

                '前職
                If IsDate(Format(Val(dsRow("入社日付").ToString), "0000/00/00")) = True Then
                    Dim Date1 As Date = CDate(Format(Val(dsRow("入社日付").ToString), "0000/00/00"))

                    'Fix5263
                    If Date1.Year = m_Local.int調整年度 Then
                        col(EN_COL.e中途就退職_中途就職退職の区分) = "1"
                        col(EN_COL.e中途就退職_年) = m_clsICF.WarekiFormat(Date1, "yy")
                        col(EN_COL.e中途就退職_月) = Format(Date1.Month, "00")
                        col(EN_COL.e中途就退職_日) = Format(Date1.Day, "00")
                    End If
                End If

                ' Any valid 退職日付 sets "2" and its date, overwriting a join set just above.
                ' Example: joined 2021/4/1 and left 2021/10/31 gives 2 with the October date. This
                ' check does not compare the year with 調整年度.
                If IsDate(Format(Val(dsRow("退職日付").ToString), "0000/00/00")) = True Then
                    Dim Date1 As Date = CDate(Format(Val(dsRow("退職日付").ToString), "0000/00/00"))
                    col(EN_COL.e中途就退職_中途就職退職の区分) = "2"
                    col(EN_COL.e中途就退職_年) = m_clsICF.WarekiFormat(Date1, "yy")
                    col(EN_COL.e中途就退職_月) = Format(Date1.Month, "00")
                    col(EN_COL.e中途就退職_日) = Format(Date1.Day, "00")
                End If


                ' Previous-payer columns are filled only when 前職情報CD is 1. Unlike the other
                ' amounts, these are written even when they are 0.
                If Val(dsRow("前職情報CD").ToString) = 1 Then
                    col(EN_COL.e他の支払者_住所又は所在地) = Chk_禁則文字(dsRow("前職会社所在地").ToString)
                    col(EN_COL.e他の支払者_国外住所表示) = "0"
                    col(EN_COL.e他の支払者_氏名又は名称) = Chk_禁則文字(dsRow("前職会社名").ToString)
                    col(EN_COL.e他の支払者_給与等の金額) = Val(dsRow("前職受給額").ToString)
                    col(EN_COL.e他の支払者_徴収した金額) = Val(dsRow("前職所得額").ToString)
                    col(EN_COL.e他の支払者_控除した社会保険料の金額) = Val(dsRow("前職社会保険控除").ToString)
                    col(EN_COL.e災害者に係る徴収猶予税額) = ""
                    ' The previous payer's leaving date is split with WarekiFormat into era year,
                    ' month and day. An invalid date leaves the three fields empty.
                    If IsDate(Format(Val(dsRow("前職退職年月日").ToString), "0000/00/00")) = True Then
                        Dim Date1 As Object = CDate(Format(Val(dsRow("前職退職年月日").ToString), "0000/00/00"))
                        col(EN_COL.e他の支払者のもとを退職した年月日_年) = m_clsICF.WarekiFormat(CDate(Date1), "yy")
                        col(EN_COL.e他の支払者のもとを退職した年月日_月) = m_clsICF.WarekiFormat(CDate(Date1), "MM")
                        col(EN_COL.e他の支払者のもとを退職した年月日_日) = m_clsICF.WarekiFormat(CDate(Date1), "dd")
                    End If
                End If

                ' First housing-loan move-in date, split the same way; an invalid date leaves the
                ' fields empty.
                If IsDate(Format(Val(dsRow("居住開始年月日").ToString), "0000/00/00")) = True Then
                    Dim Date1 As Object = CDate(Format(Val(dsRow("居住開始年月日").ToString), "0000/00/00"))
                    col(EN_COL.e住宅借入金等特別控除等適用家屋居住年月日１回目_年) = m_clsICF.WarekiFormat(CDate(Date1), "yy")   ' TEXT055の値
                    col(EN_COL.e住宅借入金等特別控除等適用家屋居住年月日１回目_月) = m_clsICF.WarekiFormat(CDate(Date1), "MM")   ' TEXT057の値
                    col(EN_COL.e住宅借入金等特別控除等適用家屋居住年月日１回目_日) = m_clsICF.WarekiFormat(CDate(Date1), "dd")   ' TEXT125の値
                End If

                col(EN_COL.e住宅借入金等特別控除適用数) = dsRow("住宅借入_特別控除適用数").ToString         '住宅の数

                ' Converts the stored category text to its two-digit code. Text matching none of
                ' the cases leaves the field empty.
                Select Case dsRow("住宅借入_特別控除区分1").ToString
                    Case "住"

                        col(EN_COL.e住宅借入金等特別控除区分1回目) = "01"
                    Case "認"
                        col(EN_COL.e住宅借入金等特別控除区分1回目) = "02"
                    Case "増"
                        col(EN_COL.e住宅借入金等特別控除区分1回目) = "03"
                    Case "震"
                        col(EN_COL.e住宅借入金等特別控除区分1回目) = "04"
                    Case "（特）"
                        col(EN_COL.e住宅借入金等特別控除区分1回目) = "11"
                    Case "増（特）"
                        col(EN_COL.e住宅借入金等特別控除区分1回目) = "13"
                End Select

                If Val(dsRow("住宅借入_年末残高1").ToString) = 0 Then
                    col(EN_COL.e住宅借入金等の額1回目) = ""     '1回目
                Else
                    col(EN_COL.e住宅借入金等の額1回目) = Val(dsRow("住宅借入_年末残高1").ToString)     '1回目
                End If

                ' Second move-in date and category, handled exactly like the first.
                If IsDate(Format(Val(dsRow("居住開始年月日2").ToString), "0000/00/00")) = True Then
                    Dim Date1 As Object = CDate(Format(Val(dsRow("居住開始年月日2").ToString), "0000/00/00"))
                    col(EN_COL.e住宅借入金等特別控除等適用家屋居住年月日2回目_年) = m_clsICF.WarekiFormat(CDate(Date1), "yy")
                    col(EN_COL.e住宅借入金等特別控除等適用家屋居住年月日2回目_月) = m_clsICF.WarekiFormat(CDate(Date1), "MM")
                    col(EN_COL.e住宅借入金等特別控除等適用家屋居住年月日2回目_日) = m_clsICF.WarekiFormat(CDate(Date1), "dd")
                End If

                Select Case dsRow("住宅借入_特別控除区分2").ToString
                    Case "住"

                        col(EN_COL.e住宅借入金等特別控除区分2回目) = "01"
                    Case "認"
                        col(EN_COL.e住宅借入金等特別控除区分2回目) = "02"
                    Case "増"
                        col(EN_COL.e住宅借入金等特別控除区分2回目) = "03"
                    Case "震"
                        col(EN_COL.e住宅借入金等特別控除区分2回目) = "04"
                    Case "（特）"
                        col(EN_COL.e住宅借入金等特別控除区分2回目) = "11"
                    Case "増（特）"
                        col(EN_COL.e住宅借入金等特別控除区分2回目) = "13"
                End Select

                If Val(dsRow("住宅借入_年末残高2").ToString) = 0 Then
                    col(EN_COL.e住宅借入金等の額2回目) = ""     '2回目
                Else
                    col(EN_COL.e住宅借入金等の額2回目) = Val(dsRow("住宅借入_年末残高2").ToString)     '2回目
                End If

                ' str備考 is still empty at this point. Set_扶養家族 later reads this 摘要 value back as
                ' its starting text and replaces it.
                col(EN_COL.e摘要) = Chk_禁則文字(str備考)

                ' New-style life insurance comes from 生命保険料 and old-style from 生命保険料2.
                If Val(dsRow("生命保険料").ToString) = 0 Then
                    col(EN_COL.e新生命保険料の金額) = ""
                Else
                    col(EN_COL.e新生命保険料の金額) = Val(dsRow("生命保険料").ToString)
                End If

                If Val(dsRow("生命保険料2").ToString) = 0 Then
                    col(EN_COL.e旧生命保険料の金額) = ""
                Else
                    col(EN_COL.e旧生命保険料の金額) = Val(dsRow("生命保険料2").ToString)
                End If

                If Val(dsRow("介護医療保険料").ToString) = 0 Then
                    col(EN_COL.e介護医療保険料の金額) = ""
                Else
                    col(EN_COL.e介護医療保険料の金額) = Val(dsRow("介護医療保険料").ToString)
                End If

                If Val(dsRow("年金保険料").ToString) = 0 Then
                    col(EN_COL.e新個人年金保険料の金額) = ""
                Else
                    col(EN_COL.e新個人年金保険料の金額) = Val(dsRow("年金保険料").ToString)
                End If

                ' The under-16 count from the dependent loop, left empty when zero.
                If int年少 = 0 Then
                    col(EN_COL.e16歳未満扶養親族の数) = "" ' 16歳未満扶養親族の数
                Else
                    col(EN_COL.e16歳未満扶養親族の数) = int年少 ' 16歳未満扶養親族の数
                End If

                If Val(dsRow("国民年金料").ToString) = 0 Then
                    col(EN_COL.e国民年金保険料等の金額) = ""
                Else
                    col(EN_COL.e国民年金保険料等の金額) = Val(dsRow("国民年金料").ToString)
                End If

                col(EN_COL.e非居住者である親族の数) = ""

                ' A corporate payer uses the company's 法人番号. PadLeft adds spaces to reach 13
                ' characters and Replace turns every space into 0, e.g. a 12-digit value becomes
                ' "0" followed by the 12 digits. Any space inside the value also becomes 0.
                If uCl.支払者区分CD = cls_SLY会社.EN_支払者区分CD.e法人 Then
                    Dim strTmpMN As String = uCl.法人番号

                    'Fix5263
                    '********************************
                    If strTmpMN.Length < 13 Then '左に0を埋める
                        strTmpMN = strTmpMN.PadLeft(13)

                    End If
                    strTmpMN = strTmpMN.Replace(" ", "0")
                    '********************************

                    col(EN_COL.e提出義務者の個人番号又は法人番号) = strTmpMN          '法人番号
                ElseIf uCl.支払者社員CD > 0 Then   '支払者代表社員指定あり
                    Dim uRd As New cls_従業員
                    Dim strTmpMN As String

                    With uRd
                        .ConnectionString = m_Local.strConnectionString
                        .会社CD = m_Local.int会社CD

                        .社員番号 = uCl.支払者社員CD
                        If .Read(uCl.支払者社員CD) = True Then
                            strTmpMN = .MN

                            'Fix5263
                            '********************************
                            If strTmpMN.Length < 13 Then '左に0を埋める
                                strTmpMN = strTmpMN.PadLeft(13)

                            End If
                            strTmpMN = strTmpMN.Replace(" ", "0")
                            '********************************
                            col(EN_COL.e提出義務者の個人番号又は法人番号) = strTmpMN          '個人番号
                        End If
                    End With

                End If

                ' Reads the current employee to get MN for the recipient number. A non-empty value
                ' shorter than 12 is zero-padded to 12, e.g. 11 digits gain one leading 0. An
                ' empty value stays empty, and a failed read leaves the field empty.
                Dim uRd1 As New cls_従業員
                Dim strTmpMN1 As String

                With uRd1
                    .ConnectionString = m_Local.strConnectionString
                    .会社CD = m_Local.int会社CD

                    .社員番号 = dsRow("社員No").ToString
                    If .Read(dsRow("社員No").ToString) = True Then
                        strTmpMN1 = .MN
                        If strTmpMN1.Length > 0 Then
                            If strTmpMN1.Length < 12 Then '左に0を埋める
                                strTmpMN1 = strTmpMN1.PadLeft(12)
                            End If
                        End If
                        strTmpMN1 = strTmpMN1.Replace(" ", "0")
                        col(EN_COL.e支払を受ける者の個人番号) = strTmpMN1          '個人番号
                    End If
                End With

                ' Must run after 摘要 and 配偶者の合計所得 are set, because Set_扶養家族 reads both from col. It
                ' fills the spouse and named dependent columns and rewrites 摘要 and 備考.
                Set_扶養家族(CInt(dsRow("社員No").ToString), col, bln中途退職, dsRow)

                ' Fields can be joined with a bare comma because every text field went through
                ' Chk_禁則文字, which turns commas into 、, and numeric fields carry no separators.
                strTmp = Join(col, ",")       '連結
                writCSV.WriteLine(strTmp)

            Next

            writCSV.Close()
            writCSV.Dispose()
            writCSV = Nothing

            dsDATA.Dispose()
            dsDATA = Nothing

            ' Reached only after every row has been written and the file closed.
            blnRtn = True
        Catch ex As Exception
            ' Any failure while querying, reading or writing closes the file if it is open and
            ' shows the exception message.
            If writCSV IsNot Nothing Then writCSV.Close()
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "エラー")
            blnRtn = False
        End Try

        Return blnRtn
    End Function

    ''' <summary>
    ''' Fills the spouse block and up to four named dependents in each of two groups, aged 16 and
    ''' over and under 16, from the employee's named M_10_扶養 rows. Overflow names go into 摘要, and
    ''' overflow numbers into 備考. The result columns are written straight into col; the Boolean
    ''' return value is never set.
    ''' </summary>
    Private Function Set_扶養家族(ByVal int社員No As Integer, ByRef col() As String, ByVal bln中途退職 As Boolean, ByVal dsRow本人 As DataRow) As Boolean
        ' Slot counters run from 1 to 4. A fifth or later dependent in either group falls to Case
        ' Else and goes to the overflow text instead.
        Dim intカウント_一般 As Integer = 1
        Dim intカウント_特定 As Integer = 1
        ' Starts from the 摘要 value OUT_CSV wrote, so notes added here are appended to it.
        Dim strHikazei As String = col(EN_COL.e摘要)

        ' One overflow counter is shared by both age groups, so overflow entries are numbered (1),
        ' (2) and so on in reading order across both groups.
        Dim a6歳未満の個数 As Integer = 0
        Dim strXXX As String = ""
        Dim strOther As String = ""
        Dim strSQL As String
        strSQL = "SELECT * FROM M_10_扶養 "            '今回は全部
        strSQL &= " WHERE "
        strSQL &= " 会社CD=" & m_Local.int会社CD
        strSQL &= " AND 社員No=" & int社員No
        ' Unlike the loop in OUT_CSV, empty names are filtered in the SQL, so every row here is a
        ' named dependent.
        strSQL &= " AND 氏名<>''"
        strSQL &= " ORDER BY 扶養区分;"
        Dim dsFuyou As DataSet
        dsFuyou = m_clsICF.GetQueryDataSet(strSQL, "t_Tmp")

        For Each dsRow As DataRow In dsFuyou.Tables(0).Rows
            Select Case dsRow("扶養区分")
                Case 0
                    Dim lng所得 As Long = Val(dsRow本人("給与所得控除後の金額").ToString & "")
                    Dim int配偶者特別控除 As Integer = Val(dsRow本人("配偶者特別控除").ToString & "")

                    ' Reads back the spouse income OUT_CSV wrote; an empty field gives 0.
                    Dim int配偶者の合計所得 As Integer = Val(col(EN_COL.e配偶者の合計所得) & "")

                    If bln中途退職 = False Then          '年末調整あり

                        Dim enHaigusha As EN_配偶者区分 = EN_配偶者区分.e無し
                        ' With year-end adjustment, the stored category alone decides whether the
                        ' spouse gets the named spouse block, a 摘要 note, or nothing.
                        enHaigusha = CInt(Val(dsRow本人("配偶者控除区分CD").ToString & ""))
                        '扶養控除等の額
                        Select Case enHaigusha
                            ' Categories 1, 2 and 3 fill the spouse block. 区分 is "00" when 同居FLG
                            ' is 1 and "01" otherwise, and the number is the Move_String result
                            ' zero-padded to 13 like the payer number.
                            Case EN_配偶者区分.e配偶者控除_老人,
                                 EN_配偶者区分.e配偶者控除_一般,
                                 EN_配偶者区分.e配偶者特別控除

                                'Fix3798 カナ氏名、氏名、同居フラグは１つしかないため
                                col(EN_COL.e源泉特別控除対象配偶者_フリガナ) = Chk_禁則文字(dsRow("カナ氏名").ToString)
                                col(EN_COL.e源泉特別控除対象配偶者_氏名) = Chk_禁則文字(dsRow("氏名").ToString)
                                If dsRow("同居FLG") = 1 Then
                                    col(EN_COL.e源泉特別控除対象配偶者_区分) = "00"   ' 00:同居　01:その他
                                Else
                                    col(EN_COL.e源泉特別控除対象配偶者_区分) = "01"   ' 00:同居　01:その他
                                End If
                                Dim clsse As New cls_SLY
                                Dim s注記 As String = clsse.Move_String(dsRow("STAFF_CMNT").ToString, CInt(dsRow("登録日")), False)
                                If s注記.Length < 13 Then '左に0を埋める
                                    s注記 = s注記.PadLeft(13)
                                End If
                                '********************************
                                s注記 = s注記.Replace(" ", "0")

                                col(EN_COL.e源泉特別控除対象配偶者_個人番号) = s注記
                                clsse = Nothing


                            ' Categories 4 and 5 fill the same block in the same way.
                            Case EN_配偶者区分.e同一生計配偶者_障害者_一般,
                                 EN_配偶者区分.e同一生計配偶者_障害者_老人

                                col(EN_COL.e源泉特別控除対象配偶者_フリガナ) = Chk_禁則文字(dsRow("カナ氏名").ToString)
                                col(EN_COL.e源泉特別控除対象配偶者_氏名) = Chk_禁則文字(dsRow("氏名").ToString)
                                If dsRow("同居FLG") = 1 Then
                                    col(EN_COL.e源泉特別控除対象配偶者_区分) = "00"   ' 00:同居　01:その他
                                Else
                                    col(EN_COL.e源泉特別控除対象配偶者_区分) = "01"   ' 00:同居　01:その他
                                End If
                                Dim clsse As New cls_SLY
                                Dim s注記 As String = clsse.Move_String(dsRow("STAFF_CMNT").ToString, CInt(dsRow("登録日")), False)

                                'Fix5263
                                '********************************
                                If s注記.Length < 13 Then '左に0を埋める
                                    s注記 = s注記.PadLeft(13)
                                End If
                                '********************************
                                s注記 = s注記.Replace(" ", "0")

                                col(EN_COL.e源泉特別控除対象配偶者_個人番号) = s注記
                                clsse = Nothing

                            ' Category 11 adds only a "(同配)" note to 摘要, and only when the spouse
                            ' income is at most 380,000. Categories 10 and 20 match no case and
                            ' add nothing.
                            Case EN_配偶者区分.e1000万超_障害者
                                If int配偶者の合計所得 <= 38 * 10000 Then
                                    strHikazei &= dsRow("氏名").ToString & "(同配)" & Space(1)
                                End If

                            ' No category, but a positive spouse deduction amount, also adds the
                            ' "(同配)" note.
                            Case EN_配偶者区分.e無し
                                If int配偶者特別控除 > 0 Then
                                    strHikazei &= dsRow("氏名").ToString & "(同配)" & Space(1)
                                End If


                        End Select        'enHaigusha
                    Else    '中途退職者
                        ' Without year-end adjustment, own income above 9,000,000 adds nothing.
                        ' Otherwise a spouse income of at most 850,000 fills the spouse block.
                        If lng所得 > 9000000 Then '900万円を超える

                        Else
                            If int配偶者の合計所得 <= 85 * 10000 Then
                                col(EN_COL.e源泉特別控除対象配偶者_フリガナ) = Chk_禁則文字(dsRow("カナ氏名").ToString)
                                col(EN_COL.e源泉特別控除対象配偶者_氏名) = Chk_禁則文字(dsRow("氏名").ToString)
                                If dsRow("同居FLG") = 1 Then
                                    col(EN_COL.e源泉特別控除対象配偶者_区分) = "00"   ' 00:同居　01:その他
                                Else
                                    col(EN_COL.e源泉特別控除対象配偶者_区分) = "01"   ' 00:同居　01:その他
                                End If
                                Dim clsse As New cls_SLY
                                Dim s注記 As String = clsse.Move_String(dsRow("STAFF_CMNT").ToString, CInt(dsRow("登録日")), False)
                                If s注記.Length < 13 Then '左に0を埋める
                                    s注記 = s注記.PadLeft(13)
                                End If
                                '********************************
                                s注記 = s注記.Replace(" ", "0")

                                col(EN_COL.e源泉特別控除対象配偶者_個人番号) = s注記
                                clsse = Nothing
                            End If
                        End If
                    End If

                Case Else
                    ' Age is taken at January 1 after the adjustment year. For year 2021 the
                    ' reference is 2022/1/1, so a child still 15 on that date goes to the under-16
                    ' slots. Dependents with no birth date skip this branch and are treated as 16
                    ' or over.
                    If dsRow("生年月日") > 0 Then
                        Dim Age As Integer = 0
                        Dim Date1 As Date = CDate(m_Local.int調整年度 + 1 & "/1/1")
                        Age = m_clsICF.Get_年齢(CDate(Format(dsRow("生年月日"), "0000/00/00")), cls_PelnotraCommonFunction.EN_年齢.年齢_歳のみ, Date1)

                        If Age < 16 Then

                            ' Under-16 slots hold kana, name and cohabitation code but no number.
                            ' From the fifth on, "(n)name(年少)" is appended to 摘要.
                            Select Case intカウント_一般
                                Case 1
                                    col(EN_COL.e16歳未満の扶養親族１_フリガナ) = Chk_禁則文字(dsRow("カナ氏名").ToString)
                                    col(EN_COL.e16歳未満の扶養親族１_氏名) = Chk_禁則文字(dsRow("氏名").ToString)
                                    If dsRow("同居FLG") = 1 Then
                                        col(EN_COL.e16歳未満の扶養親族１_区分) = "00"   ' 00:同居　01:その他
                                    Else
                                        col(EN_COL.e16歳未満の扶養親族１_区分) = "01"   ' 00:同居　01:その他
                                    End If
                                    intカウント_一般 += 1
                                Case 2
                                    col(EN_COL.e16歳未満の扶養親族２_フリガナ) = Chk_禁則文字(dsRow("カナ氏名").ToString)
                                    col(EN_COL.e16歳未満の扶養親族２_氏名) = Chk_禁則文字(dsRow("氏名").ToString)
                                    If dsRow("同居FLG") = 1 Then
                                        col(EN_COL.e16歳未満の扶養親族２_区分) = "00"   ' 00:同居　01:その他
                                    Else
                                        col(EN_COL.e16歳未満の扶養親族２_区分) = "01"   ' 00:同居　01:その他
                                    End If
                                    intカウント_一般 += 1
                                Case 3
                                    col(EN_COL.e16歳未満の扶養親族３_フリガナ) = Chk_禁則文字(dsRow("カナ氏名").ToString)
                                    col(EN_COL.e16歳未満の扶養親族３_氏名) = Chk_禁則文字(dsRow("氏名").ToString)
                                    If dsRow("同居FLG") = 1 Then
                                        col(EN_COL.e16歳未満の扶養親族３_区分) = "00"   ' 00:同居　01:その他
                                    Else
                                        col(EN_COL.e16歳未満の扶養親族３_区分) = "01"   ' 00:同居　01:その他
                                    End If
                                    intカウント_一般 += 1
                                Case 4
                                    col(EN_COL.e16歳未満の扶養親族４_フリガナ) = Chk_禁則文字(dsRow("カナ氏名").ToString)
                                    col(EN_COL.e16歳未満の扶養親族４_氏名) = Chk_禁則文字(dsRow("氏名").ToString)
                                    If dsRow("同居FLG") = 1 Then
                                        col(EN_COL.e16歳未満の扶養親族４_区分) = "00"   ' 00:同居　01:その他
                                    Else
                                        col(EN_COL.e16歳未満の扶養親族４_区分) = "01"   ' 00:同居　01:その他
                                    End If
                                    intカウント_一般 += 1
                                Case Else
                                    a6歳未満の個数 += 1

                                    strHikazei &= "(" & a6歳未満の個数 & ")" & dsRow("氏名").ToString & "(年少)" & Space(1)
                            End Select
                        Else    '16歳以上の場合

                            ' Slots for dependents aged 16 or over also carry the Move_String
                            ' result, padded to 13 with zeros, as the individual number.
                            Select Case intカウント_特定
                                Case 1
                                    col(EN_COL.e控除対象扶養親族１_フリガナ) = Chk_禁則文字(dsRow("カナ氏名").ToString)
                                    col(EN_COL.e控除対象扶養親族１_氏名) = Chk_禁則文字(dsRow("氏名").ToString)
                                    If dsRow("同居FLG") = 1 Then
                                        col(EN_COL.e控除対象扶養親族１_区分) = "00"   ' 00:同居　01:その他
                                    Else
                                        col(EN_COL.e控除対象扶養親族１_区分) = "01"   ' 00:同居　01:その他
                                    End If
                                    Dim clsse As New cls_SLY
                                    Dim s注記 As String = clsse.Move_String(dsRow("STAFF_CMNT").ToString, CInt(dsRow("登録日")), False)
                                    If s注記.Length < 13 Then '左に0を埋める
                                        s注記 = s注記.PadLeft(13)
                                    End If
                                    '********************************
                                    s注記 = s注記.Replace(" ", "0")

                                    col(EN_COL.e控除対象扶養親族１_個人番号) = s注記
                                    clsse = Nothing
                                    intカウント_特定 += 1
                                Case 2
                                    col(EN_COL.e控除対象扶養親族２_フリガナ) = Chk_禁則文字(dsRow("カナ氏名").ToString)
                                    col(EN_COL.e控除対象扶養親族２_氏名) = Chk_禁則文字(dsRow("氏名").ToString)
                                    If dsRow("同居FLG") = 1 Then
                                        col(EN_COL.e控除対象扶養親族２_区分) = "00"   ' 00:同居　01:その他
                                    Else
                                        col(EN_COL.e控除対象扶養親族２_区分) = "01"   ' 00:同居　01:その他
                                    End If
                                    Dim clsse As New cls_SLY
                                    Dim s注記 As String = clsse.Move_String(dsRow("STAFF_CMNT").ToString, CInt(dsRow("登録日")), False)
                                    If s注記.Length < 13 Then '左に0を埋める
                                        s注記 = s注記.PadLeft(13)
                                    End If
                                    '********************************
                                    s注記 = s注記.Replace(" ", "0")

                                    col(EN_COL.e控除対象扶養親族２_個人番号) = s注記
                                    clsse = Nothing
                                    intカウント_特定 += 1
                                Case 3
                                    col(EN_COL.e控除対象扶養親族３_フリガナ) = Chk_禁則文字(dsRow("カナ氏名").ToString)
                                    col(EN_COL.e控除対象扶養親族３_氏名) = Chk_禁則文字(dsRow("氏名").ToString)
                                    If dsRow("同居FLG") = 1 Then
                                        col(EN_COL.e控除対象扶養親族３_区分) = "00"   ' 00:同居　01:その他
                                    Else
                                        col(EN_COL.e控除対象扶養親族３_区分) = "01"   ' 00:同居　01:その他
                                    End If
                                    Dim clsse As New cls_SLY
                                    Dim s注記 As String = clsse.Move_String(dsRow("STAFF_CMNT").ToString, CInt(dsRow("登録日")), False)
                                    If s注記.Length < 13 Then '左に0を埋める
                                        s注記 = s注記.PadLeft(13)
                                    End If
                                    '********************************
                                    s注記 = s注記.Replace(" ", "0")

                                    col(EN_COL.e控除対象扶養親族３_個人番号) = s注記
                                    clsse = Nothing
                                    intカウント_特定 += 1
                                Case 4
                                    col(EN_COL.e控除対象扶養親族４_フリガナ) = Chk_禁則文字(dsRow("カナ氏名").ToString)
                                    col(EN_COL.e控除対象扶養親族４_氏名) = Chk_禁則文字(dsRow("氏名").ToString)
                                    If dsRow("同居FLG") = 1 Then
                                        col(EN_COL.e控除対象扶養親族４_区分) = "00"   ' 00:同居　01:その他
                                    Else
                                        col(EN_COL.e控除対象扶養親族４_区分) = "01"   ' 00:同居　01:その他
                                    End If
                                    Dim clsse As New cls_SLY
                                    Dim s注記 As String = clsse.Move_String(dsRow("STAFF_CMNT").ToString, CInt(dsRow("登録日")), False)
                                    If s注記.Length < 13 Then '左に0を埋める
                                        s注記 = s注記.PadLeft(13)
                                    End If
                                    '********************************
                                    s注記 = s注記.Replace(" ", "0")

                                    col(EN_COL.e控除対象扶養親族４_個人番号) = s注記
                                    clsse = Nothing
                                    intカウント_特定 += 1
                                ' From the fifth dependent aged 16 or over, the name goes to 摘要
                                ' only when 同居FLG is not 0. The padded number is always appended
                                ' to strXXX under the same "(n)" label, and strXXX ends up in 備考.
                                Case Else
                                    a6歳未満の個数 += 1

                                    If dsRow("同居FLG") = 0 Then
                                    Else
                                        strHikazei &= "(" & a6歳未満の個数 & ")" & dsRow("氏名").ToString & Space(1)
                                    End If
                                    Dim clsse As New cls_SLY
                                    Dim s注記 As String = clsse.Move_String(dsRow("STAFF_CMNT").ToString, CInt(dsRow("登録日")), False)

                                    'Fix5263
                                    '********************************
                                    If s注記.Length < 13 Then '左に0を埋める
                                        s注記 = s注記.PadLeft(13)
                                    End If
                                    '********************************
                                    s注記 = s注記.Replace(" ", "0")

                                    strXXX &= "(" & a6歳未満の個数 & ")" & Space(1) & s注記 & Space(1)

                            End Select

                        End If
                    Else


                        ' Dependents without a birth date fill the same four slots aged 16 or over
                        ' and share their counter.
                        Select Case intカウント_特定
                            Case 1
                                col(EN_COL.e控除対象扶養親族１_フリガナ) = Chk_禁則文字(dsRow("カナ氏名").ToString)
                                col(EN_COL.e控除対象扶養親族１_氏名) = Chk_禁則文字(dsRow("氏名").ToString)
                                If dsRow("同居FLG") = 1 Then
                                    col(EN_COL.e控除対象扶養親族１_区分) = "00"   ' 00:同居　01:その他
                                Else
                                    col(EN_COL.e控除対象扶養親族１_区分) = "01"   ' 00:同居　01:その他
                                End If
                                Dim clsse As New cls_SLY
                                Dim s注記 As String = clsse.Move_String(dsRow("STAFF_CMNT").ToString, CInt(dsRow("登録日")), False)
                                If s注記.Length < 13 Then '左に0を埋める
                                    s注記 = s注記.PadLeft(13)
                                End If
                                '********************************
                                s注記 = s注記.Replace(" ", "0")

                                col(EN_COL.e控除対象扶養親族１_個人番号) = s注記
                                clsse = Nothing
                                intカウント_特定 += 1
                            Case 2
                                col(EN_COL.e控除対象扶養親族２_フリガナ) = Chk_禁則文字(dsRow("カナ氏名").ToString)
                                col(EN_COL.e控除対象扶養親族２_氏名) = Chk_禁則文字(dsRow("氏名").ToString)
                                If dsRow("同居FLG") = 1 Then
                                    col(EN_COL.e控除対象扶養親族２_区分) = "00"   ' 00:同居　01:その他
                                Else
                                    col(EN_COL.e控除対象扶養親族２_区分) = "01"   ' 00:同居　01:その他
                                End If
                                Dim clsse As New cls_SLY
                                Dim s注記 As String = clsse.Move_String(dsRow("STAFF_CMNT").ToString, CInt(dsRow("登録日")), False)
                                If s注記.Length < 13 Then '左に0を埋める
                                    s注記 = s注記.PadLeft(13)
                                End If
                                '********************************
                                s注記 = s注記.Replace(" ", "0")

                                col(EN_COL.e控除対象扶養親族２_個人番号) = s注記
                                clsse = Nothing
                                intカウント_特定 += 1
                            Case 3
                                col(EN_COL.e控除対象扶養親族３_フリガナ) = Chk_禁則文字(dsRow("カナ氏名").ToString)
                                col(EN_COL.e控除対象扶養親族３_氏名) = Chk_禁則文字(dsRow("氏名").ToString)
                                If dsRow("同居FLG") = 1 Then
                                    col(EN_COL.e控除対象扶養親族３_区分) = "00"   ' 00:同居　01:その他
                                Else
                                    col(EN_COL.e控除対象扶養親族３_区分) = "01"   ' 00:同居　01:その他
                                End If
                                Dim clsse As New cls_SLY
                                Dim s注記 As String = clsse.Move_String(dsRow("STAFF_CMNT").ToString, CInt(dsRow("登録日")), False)
                                If s注記.Length < 13 Then '左に0を埋める
                                    s注記 = s注記.PadLeft(13)
                                End If
                                '********************************
                                s注記 = s注記.Replace(" ", "0")

                                col(EN_COL.e控除対象扶養親族３_個人番号) = s注記
                                clsse = Nothing
                                intカウント_特定 += 1
                            Case 4
                                col(EN_COL.e控除対象扶養親族４_フリガナ) = Chk_禁則文字(dsRow("カナ氏名").ToString)
                                col(EN_COL.e控除対象扶養親族４_氏名) = Chk_禁則文字(dsRow("氏名").ToString)
                                If dsRow("同居FLG") = 1 Then
                                    col(EN_COL.e控除対象扶養親族４_区分) = "00"   ' 00:同居　01:その他
                                Else
                                    col(EN_COL.e控除対象扶養親族４_区分) = "01"   ' 00:同居　01:その他
                                End If
                                Dim clsse As New cls_SLY
                                Dim s注記 As String = clsse.Move_String(dsRow("STAFF_CMNT").ToString, CInt(dsRow("登録日")), False)
                                If s注記.Length < 13 Then '左に0を埋める
                                    s注記 = s注記.PadLeft(13)
                                End If
                                '********************************
                                s注記 = s注記.Replace(" ", "0")

                                col(EN_COL.e控除対象扶養親族４_個人番号) = s注記
                                clsse = Nothing
                                intカウント_特定 += 1
                            Case Else
                                a6歳未満の個数 += 1

                                If dsRow("同居FLG") = 0 Then
                                Else
                                    strHikazei &= "(" & a6歳未満の個数 & ")" & dsRow("氏名").ToString & Space(1)
                                End If
                                Dim clsse As New cls_SLY
                                Dim s注記 As String = clsse.Move_String(dsRow("STAFF_CMNT").ToString, CInt(dsRow("登録日")), False)
                                If s注記.Length < 13 Then '左に0を埋める
                                    s注記 = s注記.PadLeft(13)
                                End If
                                '********************************
                                s注記 = s注記.Replace(" ", "0")

                                strXXX &= "(" & a6歳未満の個数 & ")" & Space(1) & s注記 & Space(1)

                        End Select
                    End If

            End Select
        Next

        ' Adds a final space to a non-empty note. Chk_禁則文字 then makes the half-width spaces
        ' full-width along with the rest of the text.
        If strHikazei.Length > 0 Then strHikazei &= Space(1)
        col(EN_COL.e摘要) = Chk_禁則文字(strHikazei)
        ' 備考 is index 127, present in both layouts, so this write is valid whichever size col has.
        col(EN_COL.e備考) = Chk_禁則文字(strXXX)
    End Function


    ''' <summary>
    ''' Turns the stored spouse category into the 有無 and 老人 codes. Codes 1 and 4 give 1/0, codes 2
    ''' and 5 give 1/1, and codes 0, 3, 10, 11 and 20 give 2/0. A code with no case, e.g. 6, leaves
    ''' the caller's 0/0 untouched.
    ''' </summary>
    Private Sub Get_控除配偶者の有無(ByVal dsrow As DataRow,
                                      ByRef int控除対象配偶者の有無 As Integer,
                                      ByRef int老人控除対象配偶者 As Integer)
        Dim enHaigusha As EN_配偶者区分 = EN_配偶者区分.e無し

        enHaigusha = CInt(Val(dsrow("配偶者控除区分CD").ToString))

        'Fix5263
        Select Case enHaigusha
            Case EN_配偶者区分.e無し
                int控除対象配偶者の有無 = 2
                int老人控除対象配偶者 = 0      ' I001

            Case EN_配偶者区分.e配偶者控除_一般,
                 EN_配偶者区分.e同一生計配偶者_障害者_一般
                int控除対象配偶者の有無 = 1    ' N001
                int老人控除対象配偶者 = 0      ' I001

            Case EN_配偶者区分.e配偶者控除_老人,
                 EN_配偶者区分.e同一生計配偶者_障害者_老人
                int控除対象配偶者の有無 = 1    ' N001
                int老人控除対象配偶者 = 1      ' I001

            Case EN_配偶者区分.e配偶者特別控除
                int控除対象配偶者の有無 = 2    ' N001
                int老人控除対象配偶者 = 0      ' I001

            Case EN_配偶者区分.e1000万超
                int控除対象配偶者の有無 = 2    ' N001
                int老人控除対象配偶者 = 0      ' I001

            Case EN_配偶者区分.e1000万超_障害者
                int控除対象配偶者の有無 = 2    ' N001
                int老人控除対象配偶者 = 0      ' I001


            Case EN_配偶者区分.e900万超
                int控除対象配偶者の有無 = 2    ' N001
                int老人控除対象配偶者 = 0      ' I001

        End Select

        ' When 源泉所得税CD is 2 (the same test GetSQL uses for 乙欄), 有無 1 becomes 3 and 2 becomes 4.
        ' Example: code 2 gives 有無 3 with 老人 1.
        If Val(dsrow("源泉所得税CD").ToString) = 2 Then
            Select Case int控除対象配偶者の有無
                Case 1
                    int控除対象配偶者の有無 = 3
                Case 2
                    int控除対象配偶者の有無 = 4
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Prepares free text for a CSV field and returns a new string.
    ''' </summary>
    Private Function Chk_禁則文字(ByVal str文字列 As String) As String

        Dim strTmp As String = str文字列

        strTmp = strTmp.Replace(vbCrLf, "")
        strTmp = strTmp.Replace(vbCr, "")
        strTmp = strTmp.Replace(vbLf, "")
        ' Commas become 、 so text cannot split a CSV field. CR/LF, CR and LF are removed so a
        ' record stays on one line.
        strTmp = strTmp.Replace(",", "、")
        ' Converts half-width characters to full-width. Digits, spaces and hyphens in addresses,
        ' names and telephone numbers are written full-width too, which is also why the 、
        ' replacement survives.
        strTmp = Microsoft.VisualBasic.StrConv(strTmp, VbStrConv.Wide)

        Return strTmp
    End Function

    '********************************************************************************
    'SQL返す
    '********************************************************************************
    Private Function GetSQL() As String
        ' Builds one row per non-deleted year-end record of the company and year, ordered by
        ' employee number. The LEFT JOIN keeps a year-end row even without a matching employee;
        ' its employee columns then read as empty strings through ToString.
        Dim strSQL As String = String.Empty

        strSQL &= " SELECT "
        strSQL &= " M_09_社員.カナ氏名,"
        strSQL &= " M_09_社員.郵便番号,"
        strSQL &= " M_09_社員.住所1 + M_09_社員.住所2 AS 住所,"
        strSQL &= " M_09_社員.生年月日,"
        strSQL &= " M_09_社員.入社日付,"
        strSQL &= " M_09_社員.退職日付,"
        strSQL &= " M_09_社員.役職,"
        strSQL &= " M_09_社員.源泉所得税CD,"
        strSQL &= " M_09_社員.配偶者区分CD,M_09_社員.年末調整有無FLG,M_09_社員.源泉所得税CD,"

        strSQL &= " D_11_年末調整.* ,"
        ' Derived columns: the pension total, the previous payer's pay less social insurance, and
        ' the social insurance sum that OUT_CSV writes.
        strSQL &= " (D_11_年末調整.年金保険料 + D_11_年末調整.年金保険料2) AS 年金保険料合計, "
        strSQL &= " D_11_年末調整.前職受給額 - D_11_年末調整.前職社会保険控除 AS 前職差引支給額"
        strSQL &= ",D_11_年末調整.社会保険料給与分 + D_11_年末調整.社会保険料申告分 + D_11_年末調整.小規模企業共済等掛金控除 AS 社会保険料等金額 "
        ' Each flag column is '*' when its condition holds and an empty string otherwise. OUT_CSV
        ' only tests for a non-empty value. The IIF function in the SQL text has to be supported
        ' by the database engine behind GetQueryDataSet.
        strSQL &= ",IIF(M_09_社員.源泉所得税CD = 2,'*','') AS 乙欄"
        ' 寡婦等CD 1 to 3 mark 寡婦 and 4 marks ひとり親, so a single record can set at most one of the
        ' two.
        strSQL &= ",IIF(D_11_年末調整.寡婦等CD=1 Or D_11_年末調整.寡婦等CD=2 Or D_11_年末調整.寡婦等CD=3,'*','') AS 寡婦"
        strSQL &= ",IIF(D_11_年末調整.寡婦等CD=4,'*','') AS ひとり親"

        strSQL &= ",IIF(D_11_年末調整.障害者CD = 1,'*','') AS 障害者一般" & vbCrLf
        strSQL &= ",IIF(D_11_年末調整.障害者CD = 2,'*','') AS 障害者特別" & vbCrLf
        strSQL &= ",IIF(D_11_年末調整.勤労学生CD = 1,'*','') AS 勤労学生" & vbCrLf

        strSQL &= " FROM D_11_年末調整 " & vbCrLf
        strSQL &= " LEFT JOIN M_09_社員 ON (D_11_年末調整.会社CD=M_09_社員.会社CD AND D_11_年末調整.社員No=M_09_社員.社員No)" & vbCrLf
        strSQL &= " WHERE " & vbCrLf
        ' vbCr and vbCrLf only serve as whitespace between the SQL clauses.
        strSQL &= "     D_11_年末調整.会社CD=" & m_Local.int会社CD & vbCr & "  AND D_11_年末調整.削除済FLG=0" & vbCr
        strSQL &= " AND D_11_年末調整.年=" & m_Local.int調整年度 & vbCr

        ' Option 02 limits output to the inclusive employee-number range between the two combos; a
        ' start above the end returns no rows, and the user sees the no-data message. Option 03
        ' limits output to the chosen department. Any other option exports every employee.
        If Me.opt_対象02.Checked = True Then
            strSQL &= " AND D_11_年末調整.社員No BETWEEN " & CLng(Me.cmb_開始従業員.SelectedValue) & " AND " & CLng(Me.cmb_終了従業員.SelectedValue) & vbCr
        ElseIf Me.opt_対象03.Checked = True Then
            strSQL &= " AND M_09_社員.部署CD=" & CLng(Me.cmb_部署.SelectedValue) & vbCrLf
        End If
        strSQL &= " ORDER BY D_11_年末調整.社員No"

        Return strSQL
    End Function
    '********************************************************************************
    '入力項目チェック
    '********************************************************************************
    Private Function Check_Input() As Boolean

        Dim max As Integer = 999999

        ' An empty label or a folder the helper rejects both stop the export before OUT_CSV runs.
        If Me.lbl_出力フォルダ.Text = "" Then
            MsgBox("フォルダを指定してください", MsgBoxStyle.Information, "確認してください")
            Return False
        End If

        If m_clsICF.IsFileFolder(Me.lbl_出力フォルダ.Text, False) = False Then
            MsgBox("フォルダを指定してください", MsgBoxStyle.Information, "確認してください")
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Lets the user pick another adjustment year. Only a confirmed choice changes 調整年度 and the
    ''' caption; the next export uses the new year.
    ''' </summary>
    Private Sub btn_年末調整年_Click(sender As Object, e As EventArgs) Handles btn_年末調整年.Click
        Dim dlg As New Dlg_SelectBox
        With dlg
            .ConnectionString = m_Local.strConnectionString
            .検索TYPE = Dlg_SelectBox.en選択TYPE.年末調整年
            .ShowDialog()
            If .確定 = True Then
                m_Local.int調整年度 = .選択CD

                Dim strDate As String = m_Local.int調整年度 & "/1/1"
                btn_年末調整年.Text = m_clsICF.WarekiFormat(CDate(strDate), "gggyy年")
            End If
        End With
    End Sub


    ''' <summary>
    ''' InitializeComponent has to run before any control on the form is used.
    ''' </summary>
    Public Sub New()
        ' プロジェクト デザイナでの作業用にこの呼び出しが必要です。
        InitializeComponent()

    End Sub

    '2010追加　2010/11/30
    Public WriteOnly Property ConectionString As String
        Set(ByVal value As String)
            ' Must be set before the form loads, because frm_Load copies it into the helper and
            ' runs the first queries.
            m_Local.strConnectionString = value
        End Set
    End Property

    Public WriteOnly Property 会社CD As Integer
        Set(ByVal value As Integer)
            ' Company code used in every query and record read; also needed before Load.
            m_Local.int会社CD = value
        End Set
    End Property

    Public WriteOnly Property 調整年度 As Integer
        Set(ByVal value As Integer)
            ' The year used by GetSQL and for age and era dates. If it is not set before Load,
            ' CDate in frm_Load receives a year of 0.
            m_Local.int調整年度 = value
        End Set
    End Property

#End Region

End Class
