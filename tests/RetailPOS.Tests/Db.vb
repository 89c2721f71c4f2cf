Imports System.Data.SqlClient
Imports System.IO

' Starts the SQL Server stand-in in-process on a free port with a fresh database, and points the program at it.
Public Module Db
    ''' <summary>
    ''' Only one server is held; each Fresh call replaces it.
    ''' </summary>
    Private Server As TdsServer

    Public Sub Fresh()
        If Server IsNot Nothing Then Server.Stop()
        ' A new GUID in the file name gives every call its own database file.
        Dim file As String = Path.Combine(Path.GetTempPath(), "retailpos-test-" & Guid.NewGuid().ToString("N") & ".db")
        ' Port 0 lets the server take a free port, which is read back through Server.Port. The
        ' schema script is taken from beside the test binaries.
        Server = New TdsServer(0, file, Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "RetailPOS_DB.sql"))
        Server.Start()
        Dim c As String = "Data Source=127.0.0.1," & Server.Port & ";Initial Catalog=RetailPOS_DB;User ID=sa;Password=test"
        ' Both the program's connection string field and its setting are pointed at the new
        ' server, so code reading either one reaches it.
        RetailPOS.ConnectionString.cs = c
        RetailPOS.My.MySettings.Default("RetailPOSConnectionString") = c
    End Sub

    ' Runs a statement with its values as @p0, @p1, … and returns the rows it changed.
    Public Function Exec(ByVal sql As String, ParamArray values As Object()) As Integer
        Using c As SqlCommand = Command(sql, values)
            Return c.ExecuteNonQuery()
        End Using
    End Function

    Public Function Scalar(ByVal sql As String, ParamArray values As Object()) As Object
        Using c As SqlCommand = Command(sql, values)
            Return c.ExecuteScalar()
        End Using
    End Function

    Public Function Table(ByVal sql As String, ParamArray values As Object()) As DataTable
        Using c As SqlCommand = Command(sql, values)
            Dim t As New DataTable
            ' Load reads every row before the Using block disposes the command and its connection.
            t.Load(c.ExecuteReader())
            Return t
        End Using
    End Function

    Private Function Command(ByVal sql As String, values As Object()) As SqlCommand
        Dim conn As New SqlConnection(RetailPOS.ConnectionString.cs)
        conn.Open()
        Dim c As New SqlCommand(sql, conn)
        For i As Integer = 0 To values.Length - 1
            ' Nothing values are sent as DBNull.Value, so SQL NULL can be inserted.
            c.Parameters.AddWithValue("@p" & i, If(values(i), DBNull.Value))
        Next
        ' Disposing the command disposes its connection too, so callers need only a Using block on
        ' the command.
        AddHandler c.Disposed, Sub() conn.Dispose()
        Return c
    End Function
End Module
