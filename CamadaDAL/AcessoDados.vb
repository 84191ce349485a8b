' Wraps a SQL Server Compact connection so callers can run SQL text as non-queries,
' identity-returning inserts, readers, single rows, existence checks or DataSets. The constructor
' calls Connect to build the shared connection from the configured connection string, and each
' Execute method reopens it through Connect when it is closed. BeginTransaction stores a
' transaction in trans and sets isTran; while isTran is set, each command is attached to trans and
' the connection stays open until CommitTransaction or RollBackTransaction closes it. Outside a
' transaction, ExecuteQuery, ExecuteAndGetID and getDataset close the connection afterwards, while
' the reader, row and existence methods leave it open.
Imports System.Data.SqlClient
Imports System.Configuration
Imports System.Data.SqlServerCe

Public Class AcessoDados

    'Variável de conexão
    Private conn As SqlCeConnection
    'Variável de comando
    Private cmd As SqlCeCommand

    'Variável de Transação
    Private isTran As Boolean
    ''' <summary>
    ''' Only meaningful while isTran is True; commit and rollback reset both together.
    ''' </summary>
    Private trans As SqlCeTransaction
    '/Transações


    Private connStr As String

    ''' <summary>
    ''' Returns the connection string registered under the given name, or under ConexaoSQLServer
    ''' when the name is null or empty.
    ''' </summary>
    Shared Function GetConnectionString(strConnection As String) As String

        Dim strCadeia As New String("")

        ' Opens and disposes a connection to jalrerex.sdf in the application's data directory
        ' first, so a file that cannot be opened raises an exception before any configuration
        ' lookup.
        Dim conn As New SqlServerCe.SqlCeConnection()
        conn.ConnectionString = "Data Source=|DataDirectory|\jalrerex.sdf"
        conn.Open()
        conn.Dispose()

        If Not String.IsNullOrEmpty(strConnection) Then
            ' A name absent from the configuration makes the indexer return Nothing, so reading
            ' ConnectionString throws; the message is shown and the initial empty string is
            ' returned.
            Try
                strCadeia = System.Configuration.ConfigurationManager.ConnectionStrings(strConnection).ConnectionString
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Else
            ' The default lookup has no Try, so a missing ConexaoSQLServer entry throws to the
            ' caller.
            strCadeia = System.Configuration.ConfigurationManager.ConnectionStrings("ConexaoSQLServer").ConnectionString
        End If
        Return strCadeia
    End Function

    ''' <summary>
    ''' Builds conn only on first use and returns True only when it creates it; it returns False
    ''' when the string is empty, and also when conn already existed, since nothing is assigned on
    ''' that path.
    ''' </summary>
    Private Function Connect() As Boolean
        If conn Is Nothing Then
            Dim cnn As String = GetConnectionString("ConexaoSQLServer")
            If cnn <> String.Empty Then
                Connect = True
                conn = New SqlCeConnection(cnn)
            Else : Return False
            End If
        End If
        If conn.State = ConnectionState.Closed Then
            ' An open failure is shown in a message box rather than thrown, so the caller's
            ' command then runs against a closed connection.
            Try
                conn.Open()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Function

    ''' <summary>
    ''' Repeated calls while a transaction is active do nothing, so nested begin calls share one
    ''' transaction; the connection opened here stays open until commit or rollback.
    ''' </summary>
    Public Sub BeginTransaction()

        If isTran Then Exit Sub
        If conn.State = ConnectionState.Closed Then conn.Open()
        trans = conn.BeginTransaction
        isTran = True

    End Sub

    Public Sub CommitTransaction()

        If Not isTran Then Exit Sub
        ' Closing after commit returns the object to the non-transactional mode in which each call
        ' opens and closes its own connection.
        trans.Commit()
        conn.Close()
        trans = Nothing
        isTran = False

    End Sub

    Public Sub RollBackTransaction()

        If Not isTran Then Exit Sub

        trans.Rollback()
        conn.Close()
        trans = Nothing
        isTran = False

    End Sub

    ''' <summary>
    ''' Needed after ExecuteAndGetReader and the row methods, which leave the connection open
    ''' outside a transaction.
    ''' </summary>
    Public Overloads Sub CloseConn()
        If Not conn Is Nothing Then
            If Not conn.State = ConnectionState.Closed Then
                conn.Close()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns True only when at least one row was affected; for example an UPDATE whose WHERE
    ''' matches nothing returns False, not an error.
    ''' </summary>
    Public Function ExecuteQuery(ByVal strCmdTxt As String) As Boolean

        If conn.State = ConnectionState.Closed Then Connect()
        cmd = New SqlCeCommand
        cmd.Connection = conn
        cmd.CommandText = strCmdTxt
        cmd.CommandType = CommandType.Text

        Dim n As Integer
        If Not isTran Then
            n = cmd.ExecuteNonQuery()
            conn.Close()

        Else
            cmd.Transaction = trans
            n = cmd.ExecuteNonQuery()
        End If

        If n > 0 Then
            Return True
        Else
            Return False
        End If

    End Function

    Public Function ExecuteAndGetID(ByVal strCmdTxt As String, Optional ByVal blnNonID As Boolean = False) As String

        Dim strRetorno As String
        If conn.State = ConnectionState.Closed Then Connect()
        cmd = New SqlCeCommand
        cmd.Connection = conn
        cmd.CommandText = strCmdTxt
        cmd.CommandType = CommandType.Text

        Dim n As Integer
        If Not isTran Then
            n = cmd.ExecuteNonQuery()
        Else
            cmd.Transaction = trans
            n = cmd.ExecuteNonQuery()
        End If
        strCmdTxt = " SELECT @@IDENTITY AS TEMPNAME "

        cmd.CommandText = strCmdTxt
        cmd.CommandType = CommandType.Text
        If Not isTran Then
            strRetorno = cmd.ExecuteScalar()
            conn.Close()

        Else
            cmd.Transaction = trans
            strRetorno = cmd.ExecuteScalar
        End If

        Return strRetorno

    End Function

    ''' <summary>
    ''' The reader needs the open connection, so it is not closed here; the caller reads it and then
    ''' closes it or calls CloseConn.
    ''' </summary>
    Public Function ExecuteAndGetReader(ByVal strCmdTxt As String) As SqlCeDataReader

        If conn.State = ConnectionState.Closed Then Connect()
        cmd = New SqlCeCommand
        cmd.Connection = conn
        cmd.CommandText = strCmdTxt
        cmd.CommandType = CommandType.Text

        If Not isTran Then
            Return cmd.ExecuteReader
        Else
            cmd.Transaction = trans
            Return cmd.ExecuteReader
        End If

    End Function

    ''' <summary>
    ''' Returns the first row of the result; an empty result throws because Rows(0) does not exist.
    ''' The connection is left open.
    ''' </summary>
    Public Function ExecuteAndGetRow(ByVal strCmdTxt As String) As DataRow

        If conn.State = ConnectionState.Closed Then Connect()
        cmd = New SqlCeCommand
        cmd.Connection = conn
        cmd.CommandText = strCmdTxt
        cmd.CommandType = CommandType.Text

        Dim dta As SqlCeDataAdapter
        Dim dtb As New DataTable
        If Not isTran Then
            dta = New SqlCeDataAdapter(cmd)
        Else
            cmd.Transaction = trans
            dta = New SqlCeDataAdapter(cmd)

        End If
        dta.Fill(dtb)
        dta.Dispose()
        Return dtb.Rows(0)

    End Function

    ''' <summary>
    ''' Same as ExecuteAndGetRow except that an empty result returns Nothing instead of throwing, so
    ''' callers must test for Nothing.
    ''' </summary>
    Public Function ExecuteAndGetRowUsuario(ByVal strCmdTxt As String) As DataRow

        If conn.State = ConnectionState.Closed Then Connect()
        cmd = New SqlCeCommand
        cmd.Connection = conn
        cmd.CommandText = strCmdTxt
        cmd.CommandType = CommandType.Text

        Dim dta As SqlCeDataAdapter
        Dim dtb As New DataTable
        If Not isTran Then
            dta = New SqlCeDataAdapter(cmd)
        Else
            cmd.Transaction = trans
            dta = New SqlCeDataAdapter(cmd)

        End If
        dta.Fill(dtb)
        dta.Dispose()
        If dtb.Rows.Count > 0 Then
            Return dtb.Rows(0)
        End If

    End Function

    ''' <summary>
    ''' True when the query returns at least one row; the rows themselves are discarded.
    ''' </summary>
    Public Function VerificaExiste(ByVal strCmdTxt As String) As Boolean

        If conn.State = ConnectionState.Closed Then Connect()
        cmd = New SqlCeCommand
        cmd.Connection = conn
        cmd.CommandText = strCmdTxt
        cmd.CommandType = CommandType.Text

        Dim dta As SqlCeDataAdapter
        Dim dtb As New DataTable
        If Not isTran Then
            dta = New SqlCeDataAdapter(cmd)
        Else
            cmd.Transaction = trans
            dta = New SqlCeDataAdapter(cmd)

        End If
        dta.Fill(dtb)
        dta.Dispose()

        If dtb.Rows.Count > 0 Then
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' Fills a DataSet with one table per result set; outside a transaction the connection is
    ''' closed afterwards.
    ''' </summary>
    Public Function getDataset(ByVal strCmdTxt As String) As DataSet

        Dim dta As New SqlCeDataAdapter()
        Dim dtb As New DataSet()
        If conn.State = ConnectionState.Closed Then Connect()

        cmd = New SqlCeCommand
        cmd.Connection = conn
        cmd.CommandText = strCmdTxt
        cmd.CommandType = CommandType.Text
        If isTran Then
            cmd.Transaction = trans
        End If

        dta.SelectCommand = cmd
        dta.Fill(dtb)

        If Not isTran Then conn.Close()
        Return dtb

    End Function

    ''' <summary>
    ''' Prepares and opens the connection so later calls find conn already set.
    ''' </summary>
    Public Sub New()
        If Not Connect() Then
            Exit Sub
        End If
    End Sub

End Class
