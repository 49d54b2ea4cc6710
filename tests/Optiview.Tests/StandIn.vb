Imports System.Configuration
Imports System.Data.SqlClient
Imports System.Diagnostics

''' <summary>
''' Starts the SQL Server stand-in (stubs/SqlServer) on a free local port with a new database made
''' from the program's schema, and points the program's connection setting at it.
''' </summary>
Public NotInheritable Class StandIn
    Implements IDisposable

    Private ReadOnly Server As Process
    Public ReadOnly Property ConnectionString As String

    Public Shared ReadOnly Property Root As String
        Get
            Dim dir As String = AppDomain.CurrentDomain.BaseDirectory
            While Not File.Exists(Path.Combine(dir, "Optiview.slnx"))
                dir = Path.GetDirectoryName(dir.TrimEnd(Path.DirectorySeparatorChar))
            End While
            Return dir
        End Get
    End Property

    ''' <summary>
    ''' A fresh database; the SQL files given (test data beside this class) are run into it.
    ''' </summary>
    Public Sub New(ParamArray dataFiles As String())
        Dim db As String = Path.Combine(Path.GetTempPath(), "brirobex-" & Guid.NewGuid().ToString("N") & ".db")
        Dim start As New ProcessStartInfo("dotnet")
        start.Arguments = String.Format("""{0}"" --port 0 --db ""{1}"" --schema ""{2}""",
                                        Path.Combine(Root, "stubs", "SqlServer", "bin", "Debug", "net10.0", "SqlServer.dll"),
                                        db, Path.Combine(Root, "003_Optiview", "src", "Brirobex.sql"))
        start.UseShellExecute = False
        start.RedirectStandardOutput = True
        Server = Process.Start(start)
        Dim port As String = Server.StandardOutput.ReadLine().Replace("listening on port ", "")
        ConnectionString = "Data Source=127.0.0.1," & port & ";Initial Catalog=Brirobex;User Id=sa;Password=Brirobex"
        Settings()("BrirobexConnectionString") = ConnectionString
        For Each dataFile In dataFiles
            Execute(File.ReadAllText(Path.Combine(Root, "tests", "Optiview.Tests", dataFile)))
        Next
    End Sub

    ''' <summary>
    ''' The program's own settings (Optiview's My.Settings).
    ''' </summary>
    Public Shared Function Settings() As ApplicationSettingsBase
        Dim type As Type = GetType(Optiview.fmOptiview).Assembly.GetType("Optiview.My.MySettings")
        Return CType(type.GetProperty("Default").GetValue(Nothing), ApplicationSettingsBase)
    End Function

    Public Function Execute(sql As String) As Integer
        Using cn As New SqlConnection(ConnectionString), cmd As New SqlCommand(sql, cn)
            cn.Open()
            Return cmd.ExecuteNonQuery()
        End Using
    End Function

    Public Function Scalar(sql As String) As Object
        Using cn As New SqlConnection(ConnectionString), cmd As New SqlCommand(sql, cn)
            cn.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        SqlConnection.ClearAllPools()
        Server.Kill()
        Server.WaitForExit()
    End Sub

End Class
