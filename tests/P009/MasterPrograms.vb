''' <summary>
''' What the 009/010 tests share: the program's connection setting "Salary" pointed at the test database (the programs
''' read it from their .config as they start), and answering the message boxes a job shows (Yes / OK) while it runs.
''' </summary>
Public Module MasterPrograms

    ''' <summary>Sets connectionStrings "Salary" of this process to the given string (one process-wide setting, so the
    ''' classes that use it run one after another in the collection "MasterPrograms").</summary>
    Public Sub Set_接続設定(ByVal strConnectionString As String)
        Dim col As Configuration.ConnectionStringSettingsCollection = Configuration.ConfigurationManager.ConnectionStrings
        For Each strField As String In {"_bReadOnly", "readOnly"}
            Dim fi As Reflection.FieldInfo = GetType(Configuration.ConfigurationElement).GetField(strField, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            If fi IsNot Nothing Then fi.SetValue(col, False)
        Next
        col.Remove("Salary")
        col.Add(New Configuration.ConnectionStringSettings("Salary", strConnectionString, "System.Data.SqlClient"))
    End Sub

    ''' <summary>Runs the action; every message box it opens is answered with Yes or OK. Returns the boxes' texts.</summary>
    Public Function Answer_Msg(ByVal act As Action) As List(Of String)
        Dim lst As New List(Of String)
        Dim tmr As New Timer With {.Interval = 200}
        AddHandler tmr.Tick, Sub()
                                 For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                     If f.GetType().Name.Contains("MessageBox") Then
                                         Dim fi As Reflection.FieldInfo = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                                         lst.Add(If(fi IsNot Nothing, CStr(fi.GetValue(f)), "") & " " & f.Text)
                                         Dim btn As Button = f.Controls.OfType(Of Button).FirstOrDefault(Function(b) b.DialogResult = DialogResult.Yes OrElse b.DialogResult = DialogResult.OK)
                                         If btn IsNot Nothing Then btn.PerformClick() Else f.Close()
                                     End If
                                 Next
                             End Sub
        tmr.Start()
        Try
            act()
        Finally
            tmr.Stop()
            tmr.Dispose()
        End Try
        Return lst
    End Function
End Module
