' Builds a short pay-period label for the wage ledger report by reading the company's salary
' master row for a given year and month and formatting its aggregation start and end dates as
' "M/d-M/d".
#Region "Imports"
Imports System.Drawing.Printing
Imports GrapeCity.ActiveReports.Aggregates
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Viewer
#End Region

Partial Public Class rptSLY0550_賃金台帳印刷
    Inherits GrapeCity.ActiveReports.SectionReport

#Region "データ構造"

    Public Enum EN_給与種別
        en給与 = 0                  '給与
        en賞与 = 1                  '賞与
    End Enum

    Private Structure STRUCT_LOCAL
        Dim strConnectionString As String               'コネクション文字列
        Dim int会社CD As Integer                        '会社CD
        Dim int印刷年 As Integer
        Dim int社員No As Integer                        '社員NO
        Dim ds As DataSet                               'カスタム帳票用のDCA
        Dim bln給与課税FLG() As Boolean                 '給与課税ありか？
        Dim bln賞与課税FLG() As Boolean                 '賞与課税ありか？
        Dim strFONT名 As String                         'フォント名
        Dim intFONTSIZE As Integer                      'フォントサイズ
    End Structure

#End Region

#Region "メソッド"
    Private Function Get_期間(ByVal int給与年 As Integer, ByVal int給与月 As Integer) As String
        ' The result stays empty when no row matches or when either stored date fails validation.
        Get_期間 = ""
        Dim strSelect As String = "SELECT * FROM M_05_給与 "
        strSelect += " WHERE "
        ' The company code comes from m_Local, so it must be set before this is called.
        strSelect += " 会社CD=" & Me.m_Local.int会社CD
        strSelect += " AND 給与年=" & int給与年
        strSelect += " AND 給与月=" & int給与月
        Dim ds As DataSet = m_clsICF.GetQueryDataSet(strSelect, "t_Tmp")
        ' If several rows match, only the first one is used.
        If ds.Tables(0).Rows.Count > 0 Then
            Dim dr As DataRow = ds.Tables(0).Rows(0)
            ' The "0000/00/00" mask expects an eight-digit yyyymmdd number and inserts slashes, so
            ' IsDate can validate each value before CDate converts it.
            If IsDate(Format(dr.Item("給与集計期間開始"), "0000/00/00")) AndAlso IsDate(Format(dr.Item("給与集計期間終了"), "0000/00/00")) Then
                Get_期間 = CDate(Format(dr.Item("給与集計期間開始"), "0000/00/00")).ToString("M/d") & "-" & CDate(Format(dr.Item("給与集計期間終了"), "0000/00/00")).ToString("M/d")
            End If
        End If
        ds.Dispose()
        ds = Nothing
    End Function

#End Region

End Class
