''' <summary>
''' The menu's first start on a database without tables: frmSLY0007_DB確認's choice builds the database from
''' bin/Salary.sql behind frmStartUP and greets with frmSC_COPY9003_ようこそ, or ends the menu.
''' </summary>
<Xunit.Collection("Menu")>
Public Class MenuFirstStartTests
    Implements Xunit.IClassFixture(Of SalaryDb)

    Private ReadOnly m_Db As SalaryDb

    Public Sub New(ByVal db As SalaryDb)
        m_Db = db
        ' An empty database: the fixture built the schema, so drop every table of it again.
        Dim strDDL As String = IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Salary.sql"))
        For Each m As Text.RegularExpressions.Match In Text.RegularExpressions.Regex.Matches(strDDL, "CREATE TABLE (\S+)")
            db.Execute("DROP TABLE IF EXISTS " & m.Groups(1).Value)
        Next
    End Sub

    <Xunit.Fact>
    Public Sub NewDatabase_BuildsTheSchemaAndReachesTheMenu()
        Dim blnWelcome As Boolean = False
        Using drv As New MenuDriver(m_Db.ConnectionString)
            drv.OnForm(Of SLY1000_MENU.frmSLY0007_DB確認)(Sub(f)
                                                        f.rdo_選択1.Checked = True
                                                        f.OK_Button.PerformClick()
                                                    End Sub)
            drv.OnForm(Of SLY1000_MENU.frmSC_COPY9003_ようこそ)(Sub(f)
                                                            blnWelcome = True
                                                            f.btn_閉じる.PerformClick()
                                                        End Sub)
            Using menu As New SLY1000_MENU.frmSLY0000_MENU
                menu.Show()
                Xunit.Assert.True(menu.Visible)
                menu.Close()
            End Using
        End Using

        Xunit.Assert.True(blnWelcome)
        Dim cls As New SLY1000_MENU.cls_PelnotraCommonFunction
        cls.ConectionString = m_Db.ConnectionString
        Xunit.Assert.Equal(0, cls.GetQueryDataSet("SELECT 会社CD FROM M_01_会社").Tables(0).Rows.Count)
    End Sub

    <Xunit.Fact>
    Public Sub Quit_EndsTheMenuWithoutBuilding()
        Using drv As New MenuDriver(m_Db.ConnectionString)
            drv.OnForm(Of SLY1000_MENU.frmSLY0007_DB確認)(Sub(f)
                                                        f.rdo_選択3.Checked = True
                                                        f.OK_Button.PerformClick()
                                                    End Sub)
            Dim menu As New SLY1000_MENU.frmSLY0000_MENU
            menu.Show()
            Xunit.Assert.True(menu.IsDisposed)
        End Using

        Dim cls As New SLY1000_MENU.cls_PelnotraCommonFunction
        cls.ConectionString = m_Db.ConnectionString
        Xunit.Assert.ThrowsAny(Of Exception)(Function() cls.GetQueryDataSet("SELECT 会社CD FROM M_01_会社"))
    End Sub
End Class
