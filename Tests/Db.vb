Imports System.IO

''' <summary>
''' A fresh database for a test: starts the SQL Server stand-in (stubs/SqlServer) on a free loopback
''' port with a new database file made from the program's schema script, and points the program's
''' connections at it as the start does.
''' </summary>
Public Module Db
    Private Server As Process
    Public ReadOnly Root As String = Path.GetFullPath(Path.Combine(GetType(Db).Assembly.Location, "..", "..", "..", ".."))

    Public Sub Fresh()
        [Stop]()
        Dim Listener As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        Listener.Start()
        Dim Port As Integer = CType(Listener.LocalEndpoint, Net.IPEndPoint).Port
        Listener.Stop()
        Dim File As String = Path.Combine(Path.GetTempPath(), "ZenraTiaDrugs-" & Guid.NewGuid().ToString("N") & ".db")
        Dim Info As New ProcessStartInfo("dotnet", String.Join(" ", {Path.Combine(Root, "stubs/SqlServer/bin/Debug/SqlServer.dll"), File,
            Path.Combine(Root, "002_ZenraTiaDrugs/src/Database/Schema.sql"), "127.0.0.1", Port.ToString()}.Select(Function(a) """" & a & """"))) With
            {.UseShellExecute = False, .RedirectStandardOutput = True}
        Server = Process.Start(Info)
        Do
            Dim Line As String = Server.StandardOutput.ReadLine()
            If Line Is Nothing Then Throw New Exception("SQL Server stand-in did not start")
            If Line.StartsWith("listening") Then Exit Do
        Loop
        Dim Cs As String = "Data Source=127.0.0.1," & Port & ";Initial Catalog=Dandanpezeshki;User ID=sa;Password=sa"
        ZenraTiaDrugs.AnbarGlobalConnection.con.Close()
        ZenraTiaDrugs.AnbarGlobalConnection.con.ConnectionString = Cs
        ZenraTiaDrugs.My.MySettings.Default("DandanpezeshkiConnectionString") = Cs
        ZenraTiaDrugs.My.MySettings.Default.ActiveUserID = 1
        ZenraTiaDrugs.My.MySettings.Default.DateNow = "1403/01/15"
    End Sub

    Public Sub [Stop]()
        ZenraTiaDrugs.AnbarGlobalConnection.con.Close()
        SqlClient.SqlConnection.ClearAllPools()
        If Server IsNot Nothing AndAlso Not Server.HasExited Then Server.Kill()
        Server = Nothing
    End Sub

    ''' <summary>Runs SQL on the test database (set-up and checks).</summary>
    Public Function Sql(ByVal Text As String) As DataTable
        Dim Dt As New DataTable
        Using Da As New SqlClient.SqlDataAdapter(Text, ZenraTiaDrugs.My.MySettings.Default.DandanpezeshkiConnectionString)
            Da.Fill(Dt)
        End Using
        Return Dt
    End Function
End Module

''' <summary>Stops the stand-in after the last test.</summary>
<SetUpFixture>
Public Class DbShutdown
    <OneTimeTearDown>
    Public Sub Done()
        Db.Stop()
    End Sub
End Class
