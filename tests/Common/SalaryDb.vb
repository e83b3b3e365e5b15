''' <summary>
''' Test fixture (xunit IClassFixture / shared instance): starts the SQL Server stand-in (bin/SqlServerStandIn.exe)
''' under mono on a free loopback port with a fresh data file, builds the schema from db/Salary.sql and gives the
''' connection string. Dispose stops the stand-in and removes the data file.
''' </summary>
Public Class SalaryDb
    Implements IDisposable

    Private ReadOnly m_Process As Process
    Private ReadOnly m_Folder As String

    Public ReadOnly Property ConnectionString As String
    Public ReadOnly Property Port As Integer

    Public Sub New()
        Dim strBin As String = AppDomain.CurrentDomain.BaseDirectory
        Dim strRoot As String = IO.Path.GetFullPath(IO.Path.Combine(strBin, ".."))
        m_Folder = IO.Path.Combine(IO.Path.GetTempPath(), "salarydb_" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(m_Folder)
        ' The code writes its logs and settings under %SystemDrive%\pellalin\給与\; point it at a writable folder.
        If String.IsNullOrEmpty(Environment.GetEnvironmentVariable("SystemDrive")) Then
            Environment.SetEnvironmentVariable("SystemDrive", m_Folder)
        End If

        Dim psi As New ProcessStartInfo("mono", """" & IO.Path.Combine(strBin, "SqlServerStandIn.exe") & """ 0 """ & IO.Path.Combine(m_Folder, "Salary.sqlite") & """ stdin")
        psi.UseShellExecute = False
        psi.RedirectStandardOutput = True
        ' the stand-in stops when this pipe closes, so a test run that ends abruptly leaves no server behind
        psi.RedirectStandardInput = True
        m_Process = Process.Start(psi)
        Dim strLine As String = m_Process.StandardOutput.ReadLine()
        If strLine Is Nothing OrElse Not strLine.StartsWith("listening on 127.0.0.1:") Then
            Throw New InvalidOperationException("SqlServerStandIn did not start: " & strLine)
        End If
        Port = CInt(strLine.Split(" "c)(2).Split(":"c)(1))
        ConnectionString = "Data Source=127.0.0.1," & Port & ";Initial Catalog=Salary;User ID=sa;Password=salary"
        Execute(IO.File.ReadAllText(IO.Path.Combine(strRoot, "db", "Salary.sql")))
    End Sub

    ''' <summary>Runs a batch on the stand-in (schema, rows typed in for a test).</summary>
    Public Sub Execute(ByVal strSQL As String)
        Using cn As New SqlClient.SqlConnection(ConnectionString)
            cn.Open()
            Using cmd As New SqlClient.SqlCommand(strSQL, cn)
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        SqlClient.SqlConnection.ClearAllPools()
        Try
            If Not m_Process.HasExited Then m_Process.Kill()
            m_Process.WaitForExit(5000)
        Catch ex As InvalidOperationException
        End Try
        Try
            IO.Directory.Delete(m_Folder, True)
        Catch ex As IO.IOException
        End Try
    End Sub
End Class
