Imports System.Data.SQLite
Imports System.IO

Module VerificarBanco
    <STAThread>
    Sub Main()
        Dim dbPath As String = My.Settings.caminhoBanco

        Console.WriteLine("=== VERIFICACAO DO BANCO SQLite ===")
        Console.WriteLine("Caminho: " & dbPath)
        Console.WriteLine()

        ' Without this check, opening the connection would silently create an empty database file
        ' at the configured path, because System.Data.SQLite creates missing files by default;
        ' instead the program reports the error, waits for Enter, and exits.
        If Not File.Exists(dbPath) Then
            Console.ForegroundColor = ConsoleColor.Red
            Console.WriteLine("ERRO: Banco nao encontrado!")
            Console.ResetColor()
            Console.ReadLine()
            Return
        End If

        Try
            Dim connString As String = "Data Source=" & dbPath & ";Version=3;"

            Using conn As New SQLiteConnection(connString)
                conn.Open()
                Console.ForegroundColor = ConsoleColor.Green
                Console.WriteLine("Conexao estabelecida!")
                Console.ResetColor()
                Console.WriteLine()

                ' A single command object is reused for every query below, so its text is
                ' overwritten and its parameters are cleared before each use.
                Dim cmd As SQLiteCommand = conn.CreateCommand()

                ' Listar tabelas
                cmd.CommandText = "SELECT name FROM sqlite_master WHERE type='table' ORDER BY name"
                Console.WriteLine("=== TABELAS ENCONTRADAS ===")

                Dim reader As SQLiteDataReader = cmd.ExecuteReader()
                Dim count As Integer = 0

                While reader.Read()
                    Dim tableName As String = reader("name").ToString()
                    Console.WriteLine("  - " & tableName)
                    count += 1
                End While

                ' The reader is closed here because the same command runs the compatibility
                ' queries that follow.
                reader.Close()

                If count = 0 Then
                    Console.ForegroundColor = ConsoleColor.Yellow
                    Console.WriteLine("  (Nenhuma tabela encontrada)")
                    Console.ResetColor()
                End If

                Console.WriteLine()
                Console.WriteLine("Total: " & count & " tabela(s)")
                Console.WriteLine()

                ' Verificar compatibilidade
                Dim expectedTables() As String = {"usuario", "ensaio", "ensaio_amostra", "ensaio_resultado", "configuracao"}

                Console.WriteLine("=== VERIFICACAO DE COMPATIBILIDADE ===")

                ' Each expected name is looked up with a bound parameter, and ExecuteScalar
                ' returns Nothing when no row matches, which marks the table as missing.
                For Each tableName As String In expectedTables
                    cmd.Parameters.Clear()
                    cmd.CommandText = "SELECT name FROM sqlite_master WHERE type='table' AND name=@name"
                    cmd.Parameters.AddWithValue("@name", tableName)
                    Dim exists As Object = cmd.ExecuteScalar()

                    If exists IsNot Nothing Then
                        Console.ForegroundColor = ConsoleColor.Green
                        Console.Write("OK ")
                        Console.ResetColor()
                        Console.Write("Tabela '" & tableName & "' encontrada")

                        ' Contar registros
                        cmd.Parameters.Clear()
                        ' A table name cannot be passed as a parameter, so it is wrapped in double
                        ' quotes with any embedded quote doubled; for example, a"b becomes "a""b".
                        cmd.CommandText = "SELECT COUNT(*) FROM """ & tableName.Replace("""", """""") & """"
                        ' SQLite returns COUNT(*) as a 64-bit value, so Convert.ToInt32 narrows it
                        ' to an Integer and would throw above Int32.MaxValue.
                        Dim count2 As Integer = Convert.ToInt32(cmd.ExecuteScalar())
                        Console.WriteLine(" (" & count2 & " registros)")
                    Else
                        Console.ForegroundColor = ConsoleColor.Red
                        Console.WriteLine("FALTA Tabela '" & tableName & "' nao encontrada!")
                        Console.ResetColor()
                    End If
                Next

                conn.Close()
            End Using

        Catch ex As Exception
            ' Any failure in opening or querying is reported by its message only, and execution
            ' then falls through to the closing pause.
            Console.ForegroundColor = ConsoleColor.Red
            Console.WriteLine("ERRO: " & ex.Message)
            Console.ResetColor()
        End Try

        Console.WriteLine()
        ' The program waits for Enter so the console window stays open to show the results.
        Console.WriteLine("Pressione Enter para sair...")
        Console.ReadLine()
    End Sub
End Module
