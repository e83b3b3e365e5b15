''' <summary>
''' The InputMan rule the pay-date picker and the shared cls_InputMAN rest on: an empty date box has no Value, so
''' DateGetvalue gives as many zeros as the format has characters (the 0 that the pay dates are stored as), and a
''' date assigned the way frmSLY0101_給与種別選択 assigns it ("0000/00/00" text of the stored number) reads back
''' in the format asked for.
''' </summary>
Public Class InputManRulesTests

    <Xunit.Fact>
    Public Sub DateGetvalue_EmptyBoxGivesZeros_FilledBoxGivesTheDate()
        Using frm As New SLY1000_MENU.frmSLY0101_給与種別選択
            Dim dte As GrapeCity.Win.Input.Interop.Date = CType(frm.Grp_給与.Controls("dte_支払日1"), GrapeCity.Win.Input.Interop.Date)
            Dim clsIM As New SLY1000_MENU.cls_InputMAN

            dte.Value = Nothing
            Xunit.Assert.Equal("00000000", clsIM.DateGetvalue(dte, "yyyyMMdd"))

            dte.Value = Format(20241215, "0000/00/00")
            Xunit.Assert.Equal("20241215", clsIM.DateGetvalue(dte, "yyyyMMdd"))
        End Using
    End Sub
End Class
