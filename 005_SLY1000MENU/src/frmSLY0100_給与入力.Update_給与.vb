' Saves one employee's payroll entry from this form into the database. Update_給与 rewrites the pay
' row in D_10_給与, Insert_控除 adds the matching deduction row to D_10_給与_控除, and IsData_控除 reports
' whether that deduction row already exists. All three find the row by the same key: company code
' from m_Local, a year-month number built from the pay year and zero-padded month, the pay type,
' and the employee number in txt_社員番号. SQL text is built from control values and run through
' m_clsICF. Failures in the two write methods are logged through m_clsLog and returned as False
' rather than thrown.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Export.Pdf
Imports GrapeCity.ActiveReports.Document

Imports System.Data.SqlClient

Partial Public Class frmSLY0100_給与入力
    Inherits System.Windows.Forms.Form

    '---<変数を構造体で定義>---------------------------------------------
    Private m_Local As STRUCT_LOCAL '左記構造体の変数を定義


    ''' <summary>
    ''' Update_給与 joins the hour values from these three controls with minute text to form combined
    ''' time figures.
    ''' </summary>
    Friend WithEvents txt_休日出勤時 As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents txt_時間外時 As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents num_遅早時 As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents 氏名 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Insert_控除 writes this value to the 定額減税控除 column.
    ''' </summary>
    Friend WithEvents txt_所得税減税額 As GrapeCity.Win.Input.Interop.Number
    ''' <summary>
    ''' Insert_控除 writes this value to the 定額減税残額 column.
    ''' </summary>
    Friend WithEvents txt_定額減税残額 As GrapeCity.Win.Input.Interop.Number
    ''' <summary>
    ''' Insert_控除 writes this value to the 子供支援金 column.
    ''' </summary>
    Friend WithEvents txt_控除21 As GrapeCity.Win.Input.Interop.Number

#Region " 基本処理 "

    ''' <summary>
    ''' Overwrites the pay, attendance and total columns of the row matched by the key. It returns
    ''' True once the statement runs without an exception.
    ''' </summary>
    Private Function Update_給与() As Boolean
        ' int_Section records the stage reached: 1 while building the SQL, 2 while executing, 3
        ' when done. It is appended to the method name in the error log, so a logged
        ' "Update_給与(2)" means the statement itself failed.
        Dim int_Section As Integer = 1
        Update_給与 = False

        Dim str_SQL As String = " UPDATE D_10_給与 SET "
        str_SQL += " 部署CD=" & Val(lbl_所属.Tag) & ","
        str_SQL += " 氏名='" + lbl_氏名.Text.Replace("'", "''") + "',"
        ' Val(x & "") turns an empty or Nothing control value into 0 instead of failing, so blank
        ' fields are stored as 0.
        str_SQL += " 出勤日数=" & Val(txt_出勤.Value & "") & ","
        str_SQL += " 休出日数=" & Val(txt_休出.Value & "") & ", "
        str_SQL += " 特休日数=" & Val(txt_特休.Value & "") & ", "
        str_SQL += " 有休日数=" & Val(txt_有休.Value & "") & ", "
        str_SQL += " 欠勤日数=" & Val(txt_欠勤.Value & "") & ", "
        str_SQL += " 有休残日数=" & Val(txt_有休残.Value & "") & ","
        ' Hours and minutes are joined as text before Val, giving one number. If the minute text
        ' comes back as "05" with 8 hours, the stored value is 805. A blank hour field leaves just
        ' the minutes.
        str_SQL += " 出勤時間=" & Val(num_出勤時.Value & m_clsINP.DateGetvalue(dte_出勤分, "mm") & "") & ","
        str_SQL += " 遅早時間=" & Val(num_遅早時.Value & m_clsINP.DateGetvalue(dte_遅早分, "mm") & "") & ", "
        str_SQL += " 時間外時間=" & Val(txt_時間外時.Value & m_clsINP.DateGetvalue(dte_時間外分, "mm") & "") & ", "
        str_SQL += " 休日出勤時間=" & Val(txt_休日出勤時.Value & m_clsINP.DateGetvalue(dte_休日出勤分, "mm") & "") & ", "
        str_SQL += " 深夜出勤時間=" & Val(txt_深夜出勤時.Value & m_clsINP.DateGetvalue(dte_深夜出勤分, "mm") & "") & ", "
        str_SQL += " 基本給=" & Val(txt_支給1.Value & "") & ","
        str_SQL += " 支給2=" & Val(txt_支給2.Value & "") & ","
        str_SQL += " 支給3=" & Val(txt_支給3.Value & "") & ","
        str_SQL += " 支給4=" & Val(txt_支給4.Value & "") & ","
        str_SQL += " 支給5=" & Val(txt_支給5.Value & "") & ","
        str_SQL += " 支給6=" & Val(txt_支給6.Value & "") & ","
        str_SQL += " 支給7=" & Val(txt_支給7.Value & "") & ","
        str_SQL += " 支給8=" & Val(txt_支給8.Value & "") & ","
        str_SQL += " 支給9=" & Val(txt_支給9.Value & "") & ","
        str_SQL += " 支給10=" & Val(txt_支給10.Value & "") & ","
        str_SQL += " 支給11=" & Val(txt_支給11.Value & "") & ","
        str_SQL += " 支給12=" & Val(txt_支給12.Value & "") & ","
        str_SQL += " 支給13=" & Val(txt_支給13.Value & "") & ","
        str_SQL += " 支給14=" & Val(txt_支給14.Value & "") & ","
        str_SQL += " 支給15=" & Val(txt_支給15.Value & "") & ","
        str_SQL += " 支給16=" & Val(txt_支給16.Value & "") & ","
        str_SQL += " 支給17=" & Val(txt_支給17.Value & "") & ","
        str_SQL += " 支給18=" & Val(txt_支給18.Value & "") & ","
        str_SQL += " 支給19=" & Val(txt_支給19.Value & "") & ","
        str_SQL += " 支給20=" & Val(txt_支給20.Value & "") & ","
        ' The totals are stored as shown on the form; they are not recomputed here from the 支給
        ' fields.
        str_SQL += " 総支給金額=" & Val(txt_合計1.Value & "") & ","
        str_SQL += " 控除合計額=" & Val(txt_合計2.Value & "") & ", "
        str_SQL += " 差引支給額=" & Val(txt_合計3.Value & "") & ", "
        str_SQL += " 銀行1振込額=" & Val(txt_合計4.Value & "") & ", "
        str_SQL += " 銀行2振込額=" & Val(txt_合計5.Value & "") & ", "
        str_SQL += " 現金支給額=" & Val(txt_合計6.Value & "") & ", "
        str_SQL += " 翌月繰越額=" & Val(txt_合計7.Value & "") & ", "
        str_SQL += " 前月繰越額=" & Val(txt_合計8.Value & "") & ", "

        ' Resetting the flag to 0 means that saving over a row marked as deleted makes it active
        ' again.
        str_SQL += " 削除済FLG=0,"

        ' Date and time are written as unquoted digit strings in yyyyMMdd and HHmmss form, so
        ' these columns must accept numbers.
        str_SQL += " 更新日=" + Now.ToString("yyyyMMdd") + ", "
        str_SQL += " 更新時間=" + Now.ToString("HHmmss")
        str_SQL += " WHERE 会社CD=" & m_Local.int会社CD
        ' The month is padded to two digits and appended to the four-digit year, so month 3
        ' becomes "03" and the key is a YYYYMM number.
        str_SQL += " AND 年月=" & m_Local.int給与年 & Format(m_Local.int給与月, "00")
        str_SQL += " AND 種別=" + CStr(m_Local.int給与種別)
        ' The employee number is inserted unquoted, so the field must hold a numeric value.
        str_SQL &= " AND 社員No=" & txt_社員番号.Value
        str_SQL += ";"

        int_Section = 2
        Try
            m_clsICF.ExecQuery(str_SQL)

            Update_給与 = True
            int_Section = 3
        Catch oExcept As Exception
            ' The failing SQL text is logged with the message. The exception is not rethrown, so
            ' callers only see False.
            m_clsLog.Write_Err(oExcept.Message, str_SQL, My.Application.Info.AssemblyName, "Update_給与(" & int_Section & ")", True)
        Finally
        End Try

    End Function

    ''' <summary>
    ''' Returns True when at least one deduction row exists for the same key Update_給与 uses. A query
    ''' error is not caught here and passes to the caller.
    ''' </summary>
    Private Function IsData_控除() As Boolean
        IsData_控除 = False

        Dim str_SQL As String = " SELECT 社員No FROM D_10_給与_控除 WHERE "
        '   会社CD 
        str_SQL += "     会社CD=" & m_Local.int会社CD
        '   年月＆種別
        str_SQL += " AND 年月=" & m_Local.int給与年 & Format(m_Local.int給与月, "00")
        str_SQL += " AND 種別=" + CStr(m_Local.int給与種別)
        '   識別CD 
        str_SQL &= " AND 社員No=" & txt_社員番号.Value

        Dim ds As DataSet = m_clsICF.GetQueryDataSet(str_SQL, "t_Tmp")
        If ds.Tables(0).Rows.Count > 0 Then
            IsData_控除 = True
        End If
        ds.Dispose()
        ds = Nothing
    End Function

    ''' <summary>
    ''' Adds a new deduction row without checking for an existing one; IsData_控除 is how a caller can
    ''' tell whether the row is already present.
    ''' </summary>
    Private Function Insert_控除() As Boolean
        Insert_控除 = False

        Dim lng_年末還付額 As Long = 0
        Dim lng_年末徴収額 As Long = 0

        ' Year-end refund and collection amounts count only when their boxes are visible. Hidden
        ' boxes store 0, whatever they hold.
        If txt_年末調整還付金.Visible Then
            lng_年末還付額 = txt_年末調整還付金.Value
        End If
        If txt_年末調整徴収金.Visible Then
            lng_年末徴収額 = txt_年末調整徴収金.Value
        End If

        Dim str_SQL As String = " INSERT INTO D_10_給与_控除 ("
        str_SQL += " 会社CD ,年月,種別,社員No,"
        ' The column order must match the VALUES order below. txt_控除1 through txt_控除8 fill 健康保険
        ' through 住民税, txt_控除9 to 20 fill 控除9 to 控除20, and txt_控除21 fills 子供支援金.
        str_SQL += " 健康保険,介護保険料,厚生年金,雇用保険料,社会保険合計,課税対象額,所得税,住民税,控除9,控除10,"
        str_SQL += " 控除11,控除12,控除13,控除14,控除15,控除16,控除17,控除18,控除19,控除20,"
        str_SQL += " 子供支援金,"
        str_SQL += " 扶養人数,年末調整還付金,年末調整徴収金,"
        str_SQL += " 定額減税控除,定額減税残額,"
        str_SQL += " 削除済FLG,"
        str_SQL += " 登録日 , 更新日 , 更新時間)"
        str_SQL += " VALUES("
        str_SQL &= m_Local.int会社CD & "," & m_Local.int給与年 & Format(m_Local.int給与月, "00") & "," & CStr(m_Local.int給与種別) & "," & txt_社員番号.Value & ","
        str_SQL &= Val(txt_控除1.Value & "") & "," & Val(txt_控除2.Value & "") & "," & Val(txt_控除3.Value & "") & "," & Val(txt_控除4.Value & "") & "," & Val(txt_控除5.Value & "") & ","
        str_SQL &= Val(txt_控除6.Value & "") & "," & Val(txt_控除7.Value & "") & "," & Val(txt_控除8.Value & "") & "," & Val(txt_控除9.Value & "") & "," & Val(txt_控除10.Value & "") & ","
        str_SQL &= Val(txt_控除11.Value & "") & "," & Val(txt_控除12.Value & "") & "," & Val(txt_控除13.Value & "") & "," & Val(txt_控除14.Value & "") & "," & Val(txt_控除15.Value & "") & ","
        str_SQL &= Val(txt_控除16.Value & "") & "," & Val(txt_控除17.Value & "") & "," & Val(txt_控除18.Value & "") & "," & Val(txt_控除19.Value & "") & "," & Val(txt_控除20.Value & "") & ","
        '2015/05/07 子供支援金追加
        str_SQL &= Val(txt_控除21.Value & "") & ","
        ' The dependant count comes from m_Local rather than from a control on this form.
        str_SQL += m_Local.int扶養人数 & "," & vbCrLf
        str_SQL += lng_年末還付額 & "," & lng_年末徴収額 & ","
        str_SQL &= Val(txt_所得税減税額.Value & "") & ","
        str_SQL &= Val(txt_定額減税残額.Value & "") & ","
        str_SQL += "0,"
        ' A new row gets the same day in both 登録日 and 更新日.
        str_SQL += Now.ToString("yyyyMMdd") + "," + Now.ToString("yyyyMMdd") + "," + Now.ToString("HHmmss")
        str_SQL += " );"

        Try
            m_clsICF.ExecQuery(str_SQL)

            Insert_控除 = True
        Catch oExcept As Exception
            ' As in Update_給与, the error is logged with the SQL and False is returned.
            m_clsLog.Write_Err(oExcept.Message, str_SQL, My.Application.Info.AssemblyName, "Insert_給与", True)
        Finally
        End Try
    End Function


#End Region '            --- 基本処理 ---


End Class
