''' <summary>
''' Drives the menu as a user would: the connection setting the menu reads, the modal forms it opens (each step runs
''' on the form when it appears, from a timer that keeps ticking inside ShowDialog), and message boxes (closed, their
''' captions kept).
''' </summary>
Friend Class MenuDriver
    Implements IDisposable

    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly m_Steps As New Queue(Of KeyValuePair(Of Type, Action(Of Form)))
    Private ReadOnly m_Timer As New Timer With {.Interval = 200}

    Public Sub New(ByVal strConnectionString As String)
        ' The menu reads ConnectionStrings("Salary") of the running process (here the test runner's).
        Dim col As Configuration.ConnectionStringSettingsCollection = Configuration.ConfigurationManager.ConnectionStrings
        GetType(Configuration.ConfigurationElementCollection).GetField("bReadOnly", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)?.SetValue(col, False)
        col.Remove("Salary")
        col.Add(New Configuration.ConnectionStringSettings("Salary", strConnectionString))
        AddHandler m_Timer.Tick, AddressOf Tick
        m_Timer.Start()
    End Sub

    ''' <summary>Runs the action on the next form of type T that opens.</summary>
    Public Sub OnForm(Of T As Form)(ByVal action As Action(Of T))
        m_Steps.Enqueue(New KeyValuePair(Of Type, Action(Of Form))(GetType(T), Sub(f) action(DirectCast(f, T))))
    End Sub

    Private Sub Tick(sender As Object, e As EventArgs)
        ' Only the form opened last (the modal one a user would see) is acted on.
        Dim f As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(x) x.Visible)
        If f Is Nothing Then Return
        If f.GetType().Name = "MessageBoxForm" Then
            Messages.Add(f.Text)
            f.Controls.OfType(Of Button)().First().PerformClick()
        ElseIf m_Steps.Count > 0 AndAlso f.GetType() Is m_Steps.Peek().Key Then
            ' Run after this tick returns: the timer does not tick again while its handler runs, and the step may
            ' open a message box that the next ticks close.
            f.BeginInvoke(m_Steps.Dequeue().Value, f)
        End If
    End Sub

    ''' <summary>Opens the menu, types the year/month/employee given as a user would, picks 賞与 when asked and clicks the button at once.</summary>
    Public Sub Click(ByVal btn As Func(Of SLY1000_MENU.frmSLY0000_MENU, Button), Optional ByVal int年 As Integer = 0, Optional ByVal int月 As Integer = 0, Optional ByVal int社員No As Integer = 0, Optional ByVal bln賞与 As Boolean = False)
        Using menu As New SLY1000_MENU.frmSLY0000_MENU
            menu.Show()
            If int年 > 0 Then menu.num_年.Text = int年.ToString
            If int月 > 0 Then menu.num_月.Text = int月.ToString
            If int社員No > 0 Then menu.num_社員No.Text = int社員No.ToString
            menu.opt_賞与.Checked = bln賞与
            btn(menu).PerformClick()
            menu.Close()
        End Using
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        m_Timer.Dispose()
    End Sub
End Class
