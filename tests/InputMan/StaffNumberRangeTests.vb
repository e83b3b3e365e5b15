''' <summary>
''' The number-box range rule the staff master's load rests on: a value outside MinValue..MaxValue is refused, so
''' Set_従業員 widens the range of txt_社員番号 before it assigns a number that does not fit (here a negative one,
''' whose MinValue it lowers), and the employee loads with a warning instead of "社員Noが不正です".
''' </summary>
<Xunit.Collection("MasterPrograms")>
Public Class StaffNumberRangeTests
    Implements Xunit.IClassFixture(Of SalaryDb)

    Private ReadOnly m_Db As SalaryDb

    Public Sub New(ByVal db As SalaryDb)
        m_Db = db
        Set_接続設定(db.ConnectionString)
    End Sub

    <Xunit.Fact>
    Public Sub NegativeStaffNumberLoadsAfterMinValueIsWidened()
        m_Db.Execute("INSERT INTO M_09_社員 (会社CD,社員No,氏名,削除済FLG) VALUES (0,-12,'負番号',0)")
        Dim frm As New SLY9100_StaffMaster.frmSLY9100_従業員入力
        frm.Show()
        Dim row As DataGridViewRow = frm.dgv_従業員.Rows.Cast(Of DataGridViewRow).First(Function(r) CInt(r.Cells(0).Value) = -12)
        Dim msgs As List(Of String) = Answer_Msg(Sub() GetType(DataGridView).GetMethod("OnCellClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(frm.dgv_従業員, {New DataGridViewCellEventArgs(1, row.Index)}))

        Xunit.Assert.Contains(msgs, Function(s) s.Contains("マイナス値"))
        Xunit.Assert.DoesNotContain(msgs, Function(s) s.Contains("社員Noが不正です"))
        Xunit.Assert.Equal(-12D, frm.txt_社員番号.Value)
        Xunit.Assert.Equal("負番号", frm.txt_氏名.Text)
        frm.Close()
    End Sub
End Class
