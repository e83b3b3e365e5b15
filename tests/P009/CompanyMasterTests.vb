''' <summary>
''' 009 SLY9000_CompanyMaster: the company typed into frmSLY9000_会社情報入力 and saved is what the form shows when it
''' opens again, and what the other parts read through cls_SLY会社.
''' </summary>
<Xunit.Collection("MasterPrograms")>
Public Class CompanyMasterTests
    Implements Xunit.IClassFixture(Of SalaryDb)

    Private ReadOnly m_Db As SalaryDb

    ''' <summary>
    ''' xUnit runs this before each fact, pointing the forms' "Salary" connection at the fixture's
    ''' database. This process-wide setting is shared with the other classes in the MasterPrograms
    ''' collection.
    ''' </summary>
    Public Sub New(ByVal db As SalaryDb)
        m_Db = db
        Set_接続設定(db.ConnectionString)
    End Sub

    <Xunit.Fact>
    Public Sub CompanySavedReadsBackOnReopening()
        ' Employee 5 must exist so that cmb_支払者 can select it by value. After reopening, the combo
        ' shows that employee's name.
        m_Db.Execute("INSERT INTO M_09_社員 (会社CD,社員No,氏名,削除済FLG) VALUES (0,5,'山田太郎',0)")

        Dim frm As New SLY9000_CompanyMaster.frmSLY9000_会社情報入力
        frm.Show()
        frm.txt_会社名.Text = "株式会社テスト"
        frm.txt_会社名カナ.Text = "カブシキガイシャテスト"
        frm.txt_住所カナ.Text = "トウキョウト"
        frm.txt_連絡者名.Text = "鈴木一郎"
        frm.txt_代表者名.Text = "山田太郎"
        frm.txt_郵便番号.Value = "1000001"
        frm.txt_住所.Text = "東京都千代田区1-1"
        frm.txt_TEL.Text = "03-1234-5678"
        frm.opt_支払者_個人.Checked = True
        frm.cmb_支払者.SelectedValue = 5
        frm.cmb_保険料徴収方法.SelectedIndex = 1
        ' Combo indexes are stored as codes equal to index plus one, as the reads below show. 締日
        ' index 30 becomes "31", 支払日 24 becomes "25", 支払月 1 becomes "2", 年末調整 0 becomes "1" and
        ' 労働保険 1 becomes "2".
        frm.cmb_締日.SelectedIndex = 30
        frm.cmb_支払日.SelectedIndex = 24
        frm.cmb_支払月.SelectedIndex = 1
        frm.cmb_年末調整.SelectedIndex = 0
        frm.cmb_労働保険.SelectedIndex = 1
        ' The save runs inside Answer_Msg, so its notice is answered and its text kept for the
        ' check below.
        Dim msgs As List(Of String) = Answer_Msg(Sub() frm.btn_登録.PerformClick())
        frm.Close()

        Xunit.Assert.Contains(msgs, Function(s) s.Contains("登録しました"))
        Dim frm2 As New SLY9000_CompanyMaster.frmSLY9000_会社情報入力
        frm2.Show()
        Xunit.Assert.Equal("株式会社テスト", frm2.txt_会社名.Text)
        Xunit.Assert.Equal("東京都千代田区1-1", frm2.txt_住所.Text)
        Xunit.Assert.Equal("カブシキガイシャテスト", frm2.txt_会社名カナ.Text)
        Xunit.Assert.Equal("トウキョウト", frm2.txt_住所カナ.Text)
        Xunit.Assert.Equal("鈴木一郎", frm2.txt_連絡者名.Text)
        Xunit.Assert.True(frm2.opt_支払者_個人.Checked)
        Xunit.Assert.Equal("山田太郎", frm2.cmb_支払者.Text)
        Xunit.Assert.Equal("月末締", frm2.cmb_締日.Text)
        Xunit.Assert.Equal("翌月", frm2.cmb_支払月.Text)
        frm2.Close()

        ' cls_SLY会社 reads company 0 with its own ConnectionString, apart from the form. This
        ' checks what was stored, not what a form shows.
        Dim cls会社 As New SLY1000_MENU.cls_SLY会社
        cls会社.ConnectionString = m_Db.ConnectionString
        ' Read(0) must return True, meaning company 0's row was found, before its values are
        ' compared.
        Xunit.Assert.True(cls会社.Read(0))
        Xunit.Assert.Equal(SLY1000_MENU.cls_SLY会社.EN_保険料徴収方法.e当月徴収, cls会社.保険料徴収方法)
        Xunit.Assert.Equal(SLY1000_MENU.cls_SLY会社.EN_支払者区分CD.e個人, cls会社.支払者区分CD)
        Xunit.Assert.Equal(5, cls会社.支払者社員CD)
        Xunit.Assert.Equal("31", cls会社.Value("給与締日CD"))
        Xunit.Assert.Equal("25", cls会社.Value("給与支払日CD"))
        Xunit.Assert.Equal("2", cls会社.Value("給与支払月CD"))
        Xunit.Assert.Equal("1", cls会社.Value("年末調整方法CD"))
        Xunit.Assert.Equal("2", cls会社.Value("労働保険適用事業所CD"))
    End Sub
End Class
