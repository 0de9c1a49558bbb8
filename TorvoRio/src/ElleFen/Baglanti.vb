' Shared Firebird data-access state and helpers that run SQL text. SqlCon and SqlCon5 both open
' with SelectionLoader.userDataToken, and MasterCon opens a MASTER.FDB file in the application
' folder. Each helper closes its connection if needed, opens it, builds a fresh command and
' adapter, fills a DataSet and closes the connection in Finally, so connections stay closed
' between calls. Every call overwrites the module-level command and adapter fields, so they
' reflect only the latest query.
Imports FirebirdSql.Data.FirebirdClient
Imports TorvoRio

Namespace ElleFen
Module Baglanti

    Public SeciliSatir As DataRow
    Public fbt As FbTransaction
    Private clsTbl As New Class1
    Private strVt As String = ""
    Public SqlCon As New FbConnection(SelectionLoader.userDataToken)
    Public SqlCmd As New FbCommand
    Public SqlAdp As New FbDataAdapter
    Public SqlDst As New DataSet
    ''' <summary>
    ''' A second connection set on the same data source; none of the helpers here use it.
    ''' </summary>
    Public SqlCon5 As New FbConnection(SelectionLoader.userDataToken)
    Public SqlCmd5 As New FbCommand
    Public SqlAdp5 As New FbDataAdapter
    Public SqlDst5 As New DataSet
    Public MasterCon As New FbConnection("User=SYSDBA;Password=DB_PASSWORD;Database=" & Application.StartupPath & "\MASTER.FDB;ServerType=1")
    Public MasterCmd As New FbCommand
    Public MasterAdp As New FbDataAdapter
    Public MasterDst As New DataSet

    ''' <summary>
    ''' Results land in MasterDst, which is replaced on each call. A failure propagates after
    ''' MasterCon is closed.
    ''' </summary>
    Public Sub MasterSorgu(ByRef sorgu As String)
        If MasterCon.State = ConnectionState.Open Then MasterCon.Close()
        ' Open sits outside the Try, so a failure to open propagates without reaching the Finally.
        MasterCon.Open()
        Try
            MasterCmd = New FbCommand(sorgu, MasterCon)
            MasterDst = New DataSet
            MasterAdp = New FbDataAdapter(MasterCmd)
            MasterAdp.Fill(MasterDst)
        Finally
            MasterCon.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Any result set is discarded. A command exception is shown in a message when MsgAc is
    ''' True and passed to the caller otherwise, and SqlCon is closed on every path.
    ''' </summary>
    Friend Sub SorguCalistir(ByVal sorgu As String, Optional ByVal MsgAc As Boolean = False)
        If SqlCon.State <> ConnectionState.Closed Then SqlCon.Close()
        SqlCon.Open()
        Try
            SqlCmd = New FbCommand(sorgu, SqlCon)
            Dim ds As New DataSet
            SqlAdp = New FbDataAdapter(SqlCmd)
            SqlAdp.Fill(ds)
            SqlCon.Close()
        Catch ex As Exception
            Dim msg As Exception = ex
            If MsgAc Then MsgBox(msg.Message, vbCritical, "UYARI") Else Throw
        Finally
            SqlCon.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Returns a DataSet with one table per result set, or Nothing when the command fails, so
    ''' callers must test for Nothing. A failure in Open is outside the Try and propagates instead.
    ''' </summary>
    Friend Function SorguDataSet(ByVal sorgu As String) As DataSet
        If SqlCon.State <> ConnectionState.Closed Then SqlCon.Close()
        SqlCon.Open()
        Try
            SqlCmd = New FbCommand(sorgu, SqlCon)
            Dim ds As New DataSet
            SqlAdp = New FbDataAdapter(SqlCmd)
            SqlAdp.Fill(ds)
            SqlCon.Close()
            Return ds
        Catch ex As Exception
            Dim msg As Exception = ex
            Return Nothing
        Finally
            SqlCon.Close()
        End Try
    End Function

    Public Sub DegiskenTanimla()
        Dim durum1, durum2, durum3 As Boolean
    End Sub

End Module
End Namespace
