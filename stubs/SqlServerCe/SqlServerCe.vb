' Stand-in for System.Data.SqlServerCe (SQL Server Compact, a Windows-only engine): only the members
' the data layer calls, handing the work on to SQLite through System.Data.SQLite. It opens the file
' that Data Source names and translates what SQLite lacks of the SQL CE dialect the DAL sends.
Imports System.Data.SQLite
Imports System.IO
Imports System.Text.RegularExpressions

Namespace System.Data.SqlServerCe

    Public Class SqlCeConnection
        Implements IDisposable

        Friend Inner As SQLiteConnection
        Public Property ConnectionString As String

        Public Sub New()
        End Sub

        Public Sub New(connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public ReadOnly Property State As ConnectionState
            Get
                If Inner Is Nothing Then Return ConnectionState.Closed
                Return Inner.State
            End Get
        End Property

        ''' <summary>The file that Data Source names, with |DataDirectory| and backslashes resolved.</summary>
        Public Shared Function ArquivoDoBanco(connectionString As String) As String
            Dim fonte As String = Regex.Match(connectionString, "Data Source\s*=\s*([^;]+)", RegexOptions.IgnoreCase).Groups(1).Value.Trim()
            Dim pasta As String = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
            If String.IsNullOrEmpty(pasta) Then pasta = AppDomain.CurrentDomain.BaseDirectory
            fonte = fonte.Replace("|DataDirectory|", pasta.TrimEnd("\"c, "/"c) & "\")
            Return fonte.Replace("\"c, Path.DirectorySeparatorChar)
        End Function

        Public Sub Open()
            Dim arquivo As String = ArquivoDoBanco(ConnectionString)
            ' SQL CE refuses a missing file instead of creating an empty database.
            If Not File.Exists(arquivo) Then
                Throw New Exception("The database file cannot be found. Check the path to the database. [ Data Source = " & arquivo & " ]")
            End If
            If Inner Is Nothing Then Inner = New SQLiteConnection("Data Source=" & arquivo & ";Version=3;")
            Inner.Open()
        End Sub

        Public Sub Close()
            If Inner IsNot Nothing Then Inner.Close()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Close()
        End Sub

        Public Function BeginTransaction() As SqlCeTransaction
            Return New SqlCeTransaction(Inner.BeginTransaction())
        End Function
    End Class

    Public Class SqlCeTransaction
        Friend Inner As SQLiteTransaction

        Friend Sub New(inner As SQLiteTransaction)
            Me.Inner = inner
        End Sub

        Public Sub Commit()
            Inner.Commit()
        End Sub

        Public Sub Rollback()
            Inner.Rollback()
        End Sub
    End Class

    Public Class SqlCeCommand

        Public Property Connection As SqlCeConnection
        Public Property CommandText As String
        Public Property CommandType As CommandType = CommandType.Text
        Public Property Transaction As SqlCeTransaction
        Public ReadOnly Property Parameters As New SqlCeParameterCollection

        ''' <summary>The SQL CE text in SQLite's dialect: @@IDENTITY and the 'yyyy/M/d' date literals.</summary>
        Public Shared Function Traduz(sql As String) As String
            sql = Regex.Replace(sql, "@@IDENTITY", "last_insert_rowid()", RegexOptions.IgnoreCase)
            Return Regex.Replace(sql, "'(\d{4})/(\d{1,2})/(\d{1,2})'",
                                 Function(m) "'" & New Date(CInt(m.Groups(1).Value), CInt(m.Groups(2).Value), CInt(m.Groups(3).Value)).ToString("yyyy-MM-dd HH:mm:ss", Globalization.CultureInfo.InvariantCulture) & "'")
        End Function

        Friend Function Sqlite() As SQLiteCommand
            Dim cmd As SQLiteCommand = Connection.Inner.CreateCommand()
            cmd.CommandText = Traduz(CommandText)
            If Transaction IsNot Nothing Then cmd.Transaction = Transaction.Inner
            For Each par As KeyValuePair(Of String, Object) In Parameters
                cmd.Parameters.AddWithValue(par.Key, If(par.Value, DBNull.Value))
            Next
            Return cmd
        End Function

        Public Function ExecuteNonQuery() As Integer
            Using cmd As SQLiteCommand = Sqlite()
                Return cmd.ExecuteNonQuery()
            End Using
        End Function

        Public Function ExecuteScalar() As Object
            Using cmd As SQLiteCommand = Sqlite()
                Return cmd.ExecuteScalar()
            End Using
        End Function

        Public Function ExecuteReader() As SqlCeDataReader
            Return New SqlCeDataReader(Sqlite().ExecuteReader())
        End Function
    End Class

    Public Class SqlCeParameterCollection
        Inherits List(Of KeyValuePair(Of String, Object))

        Public Sub AddWithValue(nome As String, valor As Object)
            Add(New KeyValuePair(Of String, Object)(nome, valor))
        End Sub
    End Class

    Public Class SqlCeDataReader

        Private ReadOnly _inner As SQLiteDataReader

        Friend Sub New(inner As SQLiteDataReader)
            _inner = inner
        End Sub

        Public Function Read() As Boolean
            Return _inner.Read()
        End Function

        Default Public ReadOnly Property Item(name As String) As Object
            Get
                Return _inner(name)
            End Get
        End Property

        Public Sub Close()
            _inner.Close()
        End Sub
    End Class

    Public Class SqlCeDataAdapter
        Implements IDisposable

        Public Property SelectCommand As SqlCeCommand

        Public Sub New()
        End Sub

        Public Sub New(selectCommand As SqlCeCommand)
            Me.SelectCommand = selectCommand
        End Sub

        Public Function Fill(tabela As DataTable) As Integer
            Using dta As New SQLiteDataAdapter(SelectCommand.Sqlite())
                Return dta.Fill(tabela)
            End Using
        End Function

        Public Function Fill(dados As DataSet) As Integer
            Using dta As New SQLiteDataAdapter(SelectCommand.Sqlite())
                Return dta.Fill(dados)
            End Using
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

End Namespace
