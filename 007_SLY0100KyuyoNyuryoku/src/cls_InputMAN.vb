' Reads values from GrapeCity input controls, giving a zero result when no item or date is
' selected.
Imports GrapeCity.Win.Input.Interop

Public Class cls_InputMAN

    Public Function ComboGetvalue(ByVal obj As ClassicComboBox) As Integer
        'フィールドの値を取得
        If CObj(obj.SelectedItem) Is Nothing Then Return 0
        Return CInt(CType(obj.SelectedItem, ClassicListItemBase).Value)
    End Function

    Public Function DateGetvalue(ByVal obj As GrapeCity.Win.Input.Interop.Date, ByVal strFormat As String) As String

        If CObj(obj.Value) Is Nothing Then
            ' With no date, returns one '0' per character of the format, so "yyyyMMdd" gives
            ' "00000000".
            Return New String("0"c, strFormat.Length)
        End If
        Return obj.Value.ToString(strFormat)
    End Function

End Class
