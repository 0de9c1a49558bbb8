Imports FirebirdSql.Data.FirebirdClient
Imports System.Linq

''' <summary>
''' The test database that .ci/run makes from TorvoRio/src/Database/TorvoRio.sql on the local
''' Firebird server. TORVORIO_TEST_DB names its file (default /tmp/torvorio_test.fdb); the SYSDBA
''' password comes from ISC_PASSWORD or the server's own password file.
''' </summary>
Public Module TestDatabase

    Public ReadOnly Property ConnectionString As String
        Get
            Dim b As New FbConnectionStringBuilder With {
                .DataSource = "localhost",
                .Database = If(Environment.GetEnvironmentVariable("TORVORIO_TEST_DB"), "/tmp/torvorio_test.fdb"),
                .UserID = "SYSDBA",
                .Password = Password(),
                .Charset = "UTF8",
                .Pooling = False}
            Return b.ToString()
        End Get
    End Property

    Private Function Password() As String
        Dim p As String = Environment.GetEnvironmentVariable("ISC_PASSWORD")
        If Not String.IsNullOrEmpty(p) Then Return p
        For Each line As String In IO.File.ReadAllLines("/etc/firebird/3.0/SYSDBA.password")
            If line.StartsWith("ISC_PASSWORD=") Then Return line.Substring(13).Trim(""""c)
        Next
        Return ""
    End Function

    ''' <summary>Runs one statement against the test database (for a test's own setup and checks).</summary>
    Public Function Query(ByVal sql As String, ParamArray values() As Object) As DataTable
        Using con As New FbConnection(ConnectionString), cmd As New FbCommand(sql, con)
            For i As Integer = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            con.Open()
            Dim t As New DataTable
            Using r = cmd.ExecuteReader()
                t.Load(r)
            End Using
            Return t
        End Using
    End Function

    ''' <summary>A key that no earlier run has written: the prefix and eight random letters and digits.</summary>
    Public Function NewKey(ByVal prefix As String) As String
        Return prefix & Guid.NewGuid().ToString("N").Substring(0, 8).ToUpper()
    End Function

    ''' <summary>An id that no earlier run has written.</summary>
    Public Function NewId() As Integer
        Return 1000000 + (Guid.NewGuid().GetHashCode() And &H3FFFFFFF) Mod 900000000
    End Function

    ''' <summary>The values of one column of a result's first table, as text.</summary>
    Public Function ColumnValues(ByVal result As DataSet, ByVal column As String) As String()
        Return result.Tables(0).Rows.Cast(Of DataRow)().Select(Function(r) CStr(r(column))).ToArray()
    End Function

    ''' <summary>
    ''' Points the program's own connections at the test database, as SelectionLoader.connection_new
    ''' does for the company's database file, in a session that has handed out no operation number yet.
    ''' </summary>
    Public Sub UseTestDatabase()
        Dim cs As String = ConnectionString
        ElleFen.SelectionLoader.nextİd = ""
        ElleFen.SelectionLoader.userDataToken = cs
        ElleFen.Baglanti.SqlCon.ConnectionString = cs
        ElleFen.Baglanti.SqlCon5.ConnectionString = cs
        ElleFen.SelectionLoader.doi.SQL_CONNECTX.ConnectionString = cs
        ElleFen.SelectionLoader.dok.SQL_CONNECTX.ConnectionString = cs
        ElleFen.SelectionLoader.doj.SQL_CONNECTX.ConnectionString = cs
        ElleFen.SelectionLoader.dol.SQL_CONNECTX.ConnectionString = cs
        ElleFen.SelectionLoader.dom.SQL_CONNECTX.ConnectionString = cs
        ElleFen.SelectionLoader.don.SQL_CONNECTX.ConnectionString = cs
        ElleFen.SelectionLoader.doo.SQL_CONNECTX.ConnectionString = cs
        ElleFen.SelectionLoader.dop.SQL_CONNECTX.ConnectionString = cs
    End Sub

End Module
