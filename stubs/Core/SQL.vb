' Stand-in for the host program's Core data layer and its SQL Server database. The T-SQL text of
' each call runs on a SQLite file through Microsoft.Data.Sqlite.
Imports System.Data.SqlClient
Imports Microsoft.Data.Sqlite
Imports Microsoft.SqlServer.TransactSql.ScriptDom

Namespace [Shared]

    ''' <summary>
    ''' Runs queries (Q) and commands (X) on the one database, whichever BdItem is named. Three T-SQL
    ''' habits get help here: the default schema dbo is the file attached under that name, GETDATE()
    ''' is a function of the connection, and a batch is split into its statements by the T-SQL parser.
    ''' </summary>
    Public Class SQL

        ''' <summary>
        ''' Path of the SQLite file that holds the database.
        ''' </summary>
        Public Shared Property FicheiroBaseDados As String = "UpdatesProfissional.db"

        Public Shared ReadOnly EmptyParam As SqlParameter() = {}

        ''' <summary>
        ''' The name is given without '@'.
        ''' </summary>
        Public Shared Function Parameter(Of T)(ByVal nome As String, ByVal valor As T) As SqlParameter
            Return New SqlParameter With {.ParameterName = "@" & nome, .Value = valor}
        End Function

        Public Shared Function Q(ByVal bd As BdItem, ByVal textoSql As String, ByVal ParamArray parametros As SqlParameter()) As DataTable
            Using ligacao As SqliteConnection = AbreLigacao(), comando As SqliteCommand = CriaComando(ligacao, parametros)
                comando.CommandText = textoSql
                Dim DT As New DataTable()
                Using leitor As SqliteDataReader = comando.ExecuteReader()
                    DT.Load(leitor)
                End Using
                Return DT
            End Using
        End Function

        Public Shared Sub X(ByVal bd As BdItem, ByVal textoSql As String, ByVal ParamArray parametros As SqlParameter())
            X(bd, textoSql, 30, parametros.ToList())
        End Sub

        ''' <summary>
        ''' Runs the statements of the batch in order. A batch that does not parse runs nothing and
        ''' throws; a batch with no statement runs nothing.
        ''' </summary>
        Public Shared Sub X(ByVal bd As BdItem, ByVal textoSql As String, ByVal timeoutSegundos As Integer, ByVal parametros As List(Of SqlParameter))
            Dim erros As IList(Of ParseError) = Nothing
            Dim script As TSqlScript = CType(New TSql160Parser(True).Parse(New StringReader(textoSql), erros), TSqlScript)
            If erros.Count > 0 Then
                Throw New ArgumentException($"T-SQL inválido na linha {erros(0).Line}: {erros(0).Message}")
            End If

            Using ligacao As SqliteConnection = AbreLigacao(), comando As SqliteCommand = CriaComando(ligacao, parametros)
                comando.CommandTimeout = timeoutSegundos
                For Each lote As TSqlBatch In script.Batches
                    For Each instrucao As TSqlStatement In lote.Statements
                        comando.CommandText = textoSql.Substring(instrucao.StartOffset, instrucao.FragmentLength)
                        comando.ExecuteNonQuery()
                    Next
                Next
            End Using
        End Sub

        Private Shared Function AbreLigacao() As SqliteConnection
            Dim ligacao As New SqliteConnection("Data Source=:memory:;Pooling=False")
            ligacao.Open()
            ligacao.CreateFunction("GETDATE", Function() DateTime.Now)
            Using anexa As SqliteCommand = ligacao.CreateCommand()
                anexa.CommandText = "ATTACH DATABASE @ficheiro AS dbo"
                anexa.Parameters.AddWithValue("@ficheiro", FicheiroBaseDados)
                anexa.ExecuteNonQuery()
            End Using
            Return ligacao
        End Function

        Private Shared Function CriaComando(ByVal ligacao As SqliteConnection, ByVal parametros As IEnumerable(Of SqlParameter)) As SqliteCommand
            Dim comando As SqliteCommand = ligacao.CreateCommand()
            For Each parametro As SqlParameter In parametros
                comando.Parameters.AddWithValue(parametro.ParameterName, parametro.Value)
            Next
            Return comando
        End Function

    End Class

End Namespace
