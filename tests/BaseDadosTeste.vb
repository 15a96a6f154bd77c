Imports InovarMais.Core
Imports InovarMais.Core.[Shared]

' The stand-in's database setting is shared, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test starts on a new database file with Schema.sql applied.
''' </summary>
Public MustInherit Class BaseDadosTeste
    Implements IDisposable

    Protected Sub New()
        SQL.FicheiroBaseDados = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".db")
        SQL.X(BdItem.Local, EmbeddedResourceLoader.LoadEmbeddedText("Schema.sql"), SQL.EmptyParam)
    End Sub

    Protected Shared Function Linhas(ByVal textoSql As String, ByVal ParamArray parametros As Data.SqlClient.SqlParameter()) As DataRowCollection
        Return SQL.Q(BdItem.Local, textoSql, parametros).Rows
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        File.Delete(SQL.FicheiroBaseDados)
    End Sub

End Class
