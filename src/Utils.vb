' Shared helpers that read and write courses (C_Curso) and their catalogue units
' (C_Cursos_UFCD_Profissional) in the local database through the SQL and BdItem helpers. Unit data
' arrives as semicolon-separated lines: unit code, hours, unit name and credit points.
' AtualizaOuCriaUCs indexes the stored units, batches name updates for changed units and their
' C_ModuloCurricular rows, and sends the rest to CriaUCsSeNaoExiste. That method drops codes
' already stored and passes the survivors to CriaUCs, which inserts them all in one command. The
' methods share no state, and the unit queries are scoped by area code plus referential code, most
' also by UC = 1.
Imports System.Text
Imports System.Data.SqlClient
Imports InovarMais.Core
Imports InovarMais.Core.[Shared]
Public Class Utils

    ''' <summary>
    ''' Returns True when at least one course matches all five values at once. GROUP BY PK_Curso
    ''' only collapses repeated keys, and the caller only sees whether any row came back.
    ''' </summary>
    Public Shared Function CheckCursoExiste(ByVal NomeCurso As String, ByVal AnoInicial As Integer, ByVal Duracao As Integer, ByVal IDSistemaEnsino As Integer, IDNivelEnsino As Integer) As Boolean
        Dim textoSql As String = ""
        textoSql = "SELECT PK_Curso "
        textoSql &= "FROM C_Curso "
        textoSql &= "WHERE (Nome = @NomeCurso) AND (AnoInicial = @AnoInicial) AND (Duracao = @Duracao) AND (FK_SistemaEnsino = @IDSistemaEnsino) AND (FK_NivelEnsino = @IDNivelEnsino) "
        textoSql &= "GROUP BY PK_Curso"
        Dim DT As DataTable = SQL.Q(BdItem.Local, textoSql, SQL.Parameter(Of String)("NomeCurso", NomeCurso), SQL.Parameter(Of Integer)("AnoInicial", AnoInicial),
                                        SQL.Parameter(Of Integer)("Duracao", Duracao), SQL.Parameter(Of Integer)("IDSistemaEnsino", IDSistemaEnsino),
                                        SQL.Parameter(Of Integer)("IDNivelEnsino", IDNivelEnsino))
        If (DT.Rows.Count <> 0) Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Integer overload: stamps the area, reference code and internal code onto one course and sets
    ''' CursoOficial to 1. It leaves CursoComUC unchanged.
    ''' </summary>
    Public Shared Sub UpdateCodigoAreaFormacaoCurso(ByVal FkCurso As Integer, ByVal AreaFormacaoUFCD As Integer, ByVal CodigoReferenciaUFCD As Integer, ByVal CodigoInternoNovoCurso As Integer)
        Dim textoSql As String = "UPDATE C_Curso SET AreaFormacaoUFCD = @AreaFormacaoUFCD, CodigoReferenciaUFCD = @CodigoReferenciaUFCD, CursoOficial = 1, CodigoInternoCurso = @CodigoInternoNovoCurso WHERE (PK_Curso = @FkCurso)"
        SQL.X(BdItem.Local, textoSql, SQL.Parameter(Of Integer)("AreaFormacaoUFCD", AreaFormacaoUFCD), SQL.Parameter(Of Integer)("CodigoReferenciaUFCD", CodigoReferenciaUFCD), SQL.Parameter(Of Integer)("CodigoInternoNovoCurso", CodigoInternoNovoCurso), SQL.Parameter(Of Integer)("FkCurso", FkCurso))
    End Sub

    ''' <summary>
    ''' String overload of the method above, which also writes CursoComUC as 1 or 0 from the
    ''' boolean.
    ''' </summary>
    Public Shared Sub UpdateCodigoAreaFormacaoCurso(ByVal idCurso As Integer, ByVal areaFormacaoUFCD As Integer, ByVal codigoReferenciaUFCD As String, ByVal codigoInternoNovoCurso As Integer, ByVal cursoDoTipoUC As Boolean)
        Dim textoSql As String = "UPDATE C_Curso SET AreaFormacaoUFCD = @areaFormacaoUFCD, CodigoReferenciaUFCD = @codigoReferenciaUFCD, CursoOficial = 1, CodigoInternoCurso = @codigoInternoNovoCurso, CursoComUC = @cursoDoTipoUC WHERE (PK_Curso = @idCurso)"
        SQL.X(BdItem.Local, textoSql, SQL.Parameter(Of Integer)("areaFormacaoUFCD", areaFormacaoUFCD), SQL.Parameter(Of String)("codigoReferenciaUFCD", codigoReferenciaUFCD),
              SQL.Parameter(Of Integer)("codigoInternoNovoCurso", codigoInternoNovoCurso), SQL.Parameter(Of Integer)("cursoDoTipoUC", If(cursoDoTipoUC, 1, 0)), SQL.Parameter(Of Integer)("idCurso", idCurso))
    End Sub

    ''' <summary>
    ''' Loads the script named by Ficheiro from embedded resources and runs it with no parameters.
    ''' </summary>
    Public Shared Sub CreateAreaUFCD(ByVal Ficheiro As String, ByVal VersaoAtualizacao As String)
        Dim textoSql As String
        textoSql = EmbeddedResourceLoader.LoadEmbeddedText(Ficheiro)
        Dim newSql As String
        ' Plain text substitution: every occurrence of the word VersaoAtualizacao anywhere in the
        ' script becomes the given value, which then runs as part of the SQL text.
        newSql = textoSql.Replace("VersaoAtualizacao", VersaoAtualizacao)
        SQL.X(BdItem.Local, newSql, SQL.EmptyParam)
    End Sub

    ''' <summary>
    ''' Builds one batch of INSERT statements, one per well-formed line. It does not check for
    ''' existing rows, so callers that need that go through CriaUCsSeNaoExiste.
    ''' </summary>
    Public Shared Sub CriaUCs(ByVal listaUCs As List(Of String), ByVal logVersao As String, ByVal codigoArea As String, ByVal codigoReferencial As String, ByVal nomeArea As String, ByVal nomeCurso As String)
        ' A null or empty list returns before any database call.
        If listaUCs Is Nothing OrElse listaUCs.Count = 0 Then Return

        Dim textoSql As New StringBuilder()
        Dim parameters As New List(Of SqlParameter)()

        ' Parâmetros base partilhados por todos os INSERTs
        parameters.Add(SQL.Parameter(Of String)("codigoReferencia", codigoReferencial))
        ' These shared parameters are added once and referenced by every INSERT in the batch, so
        ' the per-line names below must not reuse them.
        parameters.Add(SQL.Parameter(Of String)("codigoAreaParam", codigoArea))
        parameters.Add(SQL.Parameter(Of String)("area", nomeArea))
        parameters.Add(SQL.Parameter(Of String)("referencial", nomeCurso))
        parameters.Add(SQL.Parameter(Of String)("logVersao", logVersao))

        ' Um INSERT por UC, todos enviados num único comando
        For i = 0 To listaUCs.Count - 1
            Dim linha As String = listaUCs(i)
            Dim valores() As String = Split(linha, ";")
            If valores.Length < 4 Then Continue For

            ' Level, component and sigla are fixed literals, and UC is always 1, so every row
            ' inserted here is a UC row.
            textoSql.AppendLine("INSERT INTO [dbo].[C_Cursos_UFCD_Profissional] (CodigoUFCD, UFCD, CargaHorariaUnidade, CodigoReferencia, CodigoArea, Area, Referencial, NivelQNQ, NivelQEQ, Componente, Sigla, CreatedOn, CreatedBy, ModifiedOn, ModifiedBy, UC, PontosDeCredito) " &
                           String.Format("VALUES (@c{0}, @u{1}, @ch{2}, @codigoReferencia, @codigoAreaParam, @area, @referencial, 'Nível 4', 'Nivel 4', 'Tecnológica', '', GETDATE(), @logVersao, GETDATE(), @logVersao, 1, @pc{3})", i, i, i, i))

            ' Field order matters: field 0 is the code, field 1 the hours (@ch), field 2 the unit
            ' name (@u, stored in UFCD) and field 3 the credit points.
            parameters.Add(SQL.Parameter(Of String)($"c{i}", valores(0).Trim()))
            parameters.Add(SQL.Parameter(Of String)($"ch{i}", valores(1).Trim()))
            parameters.Add(SQL.Parameter(Of String)($"u{i}", valores(2).Trim()))
            parameters.Add(SQL.Parameter(Of String)($"pc{i}", valores(3).Trim()))
        Next

        ' The whole batch and its parameter list go to the database in a single call.
        SQL.X(BdItem.Local, textoSql.ToString(), 6000, parameters)
    End Sub

    ''' <summary>
    ''' Filters listaUCs down to codes not yet stored as UC rows for this area and referential, then
    ''' hands the rest to CriaUCs.
    ''' </summary>
    Public Shared Sub CriaUCsSeNaoExiste(ByVal listaUCs As List(Of String), ByVal logVersao As String, ByVal codigoArea As String, ByVal codigoReferencial As String, ByVal nomeArea As String, ByVal nomeCurso As String)
        If listaUCs Is Nothing OrElse listaUCs.Count = 0 Then Return

        ' The set trims codes and ignores case, so an incoming "ab1" counts as already present
        ' when "AB1 " is stored.
        Dim codigosExistentes As HashSet(Of String) = ObterCodigosUCExistentes(codigoArea, codigoReferencial)

        Dim listaFiltrada As New List(Of String)()
        For Each linha As String In listaUCs
            Dim valores() As String = Split(linha, ";")
            ' Lines with fewer than four fields can still pass this filter, but CriaUCs drops them
            ' later.
            If valores.Length = 0 Then Continue For

            Dim codigoUFCD As String = valores(0).Trim()

            ' A blank code is never inserted.
            If codigoUFCD = "" Then Continue For

            ' Each accepted code joins the set, so a code repeated within listaUCs reaches
            ' CriaUCs only once.
            If codigosExistentes.Add(codigoUFCD) Then
                listaFiltrada.Add(linha)
            End If
        Next

        CriaUCs(listaFiltrada, logVersao, codigoArea, codigoReferencial, nomeArea, nomeCurso)
    End Sub

    ''' <summary>
    ''' Cria, actualiza e/ou ignora UCs consoante o seu estado no catálogo.
    ''' Para cada UC em listaUCs, consulta as UCs existentes indexadas por CodigoUFCD:
    '''   - UC existe e nome (UFCD) já está correcto → ignorar
    '''   - UC existe e nome foi alterado pelo catálogo → emitir UPDATE
    '''   - UC não existe → enfileirar para INSERT
    ''' </summary>
    ''' <remarks>
    ''' Também actualiza o registo correspondente em C_ModuloCurricular.
    ''' </remarks>
    Public Shared Sub AtualizaOuCriaUCs(ByVal listaUCs As List(Of String), ByVal logVersao As String, ByVal codigoArea As String, ByVal codigoReferencial As String, ByVal nomeArea As String, ByVal nomeCurso As String)
        If listaUCs Is Nothing OrElse listaUCs.Count = 0 Then Return

        ' Keys are trimmed and compared without regard to case. Values carry the row key and the
        ' stored name.
        Dim indiceExistente As Dictionary(Of String, UCCatalogoExistente) = ObterUCsExistentesComDescricao(codigoArea, codigoReferencial)

        Dim listaIgnorar As New List(Of String)()
        Dim sqlUpdateUCs As New StringBuilder()
        Dim sqlUpdateModuloCurricular As New StringBuilder()
        ' Two separate parameter lists are needed because the two update batches run as separate
        ' commands, and both reuse the names @d0, @d1 and so on.
        Dim parametrosUpdateUCs As New List(Of SqlParameter)()
        Dim parametrosUpdateModuloCurricular As New List(Of SqlParameter)()
        parametrosUpdateUCs.Add(SQL.Parameter(Of String)("codigoReferencia", codigoReferencial))
        parametrosUpdateUCs.Add(SQL.Parameter(Of String)("codigoAreaParam", codigoArea))
        parametrosUpdateUCs.Add(SQL.Parameter(Of String)("logVersao", logVersao))
        parametrosUpdateModuloCurricular.Add(SQL.Parameter(Of String)("logVersao", logVersao))

        ' Advances only when an update is emitted, so update parameter names stay dense: the first
        ' changed unit gets @d0 and @c0 whatever its position in listaUCs.
        Dim contadorUpdateUC As Integer = 0

        For Each linha As String In listaUCs
            Dim valores() As String = Split(linha, ";")
            ' Lines with fewer than three fields are neither updated nor inserted.
            If valores.Length < 3 Then Continue For

            Dim codigoUFCD As String = valores(0).Trim()
            Dim nomeNoCatalogo As String = valores(2).Trim()

            If codigoUFCD = "" Then Continue For

            Dim existente As UCCatalogoExistente = Nothing
            If indiceExistente.TryGetValue(codigoUFCD, existente) Then
                ' The stored name is trimmed before an ordinal, case-sensitive comparison. Stored
                ' "Redes " against incoming "Redes" causes no update, but "redes" against "Redes"
                ' does.
                If Not String.Equals(existente.Descricao.Trim(), nomeNoCatalogo, StringComparison.Ordinal) Then
                    sqlUpdateUCs.AppendLine($"UPDATE [dbo].[C_Cursos_UFCD_Profissional] SET UFCD = @d{contadorUpdateUC}, ModifiedOn = GETDATE(), ModifiedBy = @logVersao " &
                                            $"WHERE CodigoArea = @codigoAreaParam AND CodigoReferencia = @codigoReferencia AND CodigoUFCD = @c{contadorUpdateUC}")
                    parametrosUpdateUCs.Add(SQL.Parameter(Of String)($"d{contadorUpdateUC}", nomeNoCatalogo))
                    parametrosUpdateUCs.Add(SQL.Parameter(Of String)($"c{contadorUpdateUC}", codigoUFCD))

                    sqlUpdateModuloCurricular.AppendLine($"UPDATE [dbo].[C_ModuloCurricular] SET Designacao = @d{contadorUpdateUC}, ModifiedOn = GETDATE(), ModifiedBy = @logVersao " &
                                                         $"WHERE CodigoInterno = @ci{contadorUpdateUC} AND Designacao <> @d{contadorUpdateUC}")
                    parametrosUpdateModuloCurricular.Add(SQL.Parameter(Of String)($"d{contadorUpdateUC}", nomeNoCatalogo))
                    ' The module row is matched by the negated catalogue key. A unit with Pk 120
                    ' updates the C_ModuloCurricular row whose CodigoInterno is -120.
                    parametrosUpdateModuloCurricular.Add(SQL.Parameter(Of Integer)($"ci{contadorUpdateUC}", -existente.Pk))
                    contadorUpdateUC += 1
                End If
            Else
                ' Codes not found in the index are collected here and go on to the insert path
                ' below.
                listaIgnorar.Add(linha)
            End If
        Next

        ' Unit names are updated first, then module designations, and inserts run last. Each batch
        ' runs only if it gathered at least one statement.
        If sqlUpdateUCs.Length > 0 Then
            SQL.X(BdItem.Local, sqlUpdateUCs.ToString(), 6000, parametrosUpdateUCs)
        End If

        If sqlUpdateModuloCurricular.Length > 0 Then
            SQL.X(BdItem.Local, sqlUpdateModuloCurricular.ToString(), 6000, parametrosUpdateModuloCurricular)
        End If

        ' CriaUCsSeNaoExiste queries the stored codes again, so a code inserted elsewhere in the
        ' meantime is not inserted twice.
        CriaUCsSeNaoExiste(listaIgnorar, logVersao, codigoArea, codigoReferencial, nomeArea, nomeCurso)
    End Sub

    ''' <summary>
    ''' Verifica se já foi efectivamente criado um curso com UCs para o par Area/Referencial:
    ''' um curso oficial (CursoComUC = 1, CodigoInternoCurso > 0) para o qual também exista
    ''' a cópia correspondente (CodigoInternoCurso = -CodigoInternoCurso do oficial).
    ''' </summary>
    Public Shared Function ExisteCursoUCEfetivamenteCriado(ByVal codigoArea As String, ByVal codigoReferencial As String) As Boolean
        ' A row comes back only when the official course has a positive code and some course row
        ' holds the negative of that code. For example, official code 57 needs a row with -57.
        Dim textoSql As String = "SELECT oficial.CodigoInternoCurso FROM C_Curso AS oficial 
                WHERE oficial.AreaFormacaoUFCD = @codigoArea AND oficial.CodigoReferenciaUFCD = @codigoReferencial 
                  AND oficial.CursoComUC = 1 AND oficial.CodigoInternoCurso > 0 
                  AND EXISTS (SELECT 1 FROM C_Curso AS copia WHERE copia.CodigoInternoCurso = -oficial.CodigoInternoCurso) 
                GROUP BY oficial.CodigoInternoCurso"
        Dim DT As DataTable = SQL.Q(BdItem.Local, textoSql, SQL.Parameter(Of String)("codigoArea", codigoArea), SQL.Parameter(Of String)("codigoReferencial", codigoReferencial))
        Return DT.Rows.Count <> 0
    End Function

    ''' <summary>
    ''' Counts only UC rows for the pair. Returns 0 when the query yields no row and otherwise
    ''' converts column N.
    ''' </summary>
    Public Shared Function ContarUCs(ByVal codigoArea As String, ByVal codigoReferencial As String) As Integer
        Dim textoSql As String = "SELECT COUNT(*) AS N FROM C_Cursos_UFCD_Profissional 
                WHERE (CodigoArea = @codigoArea) AND (CodigoReferencia = @codigoReferencial) AND (UC = 1)"
        Dim DT As DataTable = SQL.Q(BdItem.Local, textoSql, SQL.Parameter(Of String)("codigoArea", codigoArea), SQL.Parameter(Of String)("codigoReferencial", codigoReferencial))
        If (DT.Rows.Count = 0) Then
            Return 0
        End If
        Return CInt(DT.Rows(0)("N"))
    End Function

    ''' <summary>
    ''' Returns the trimmed codes of stored UC rows for the pair, in a case-insensitive set that
    ''' CriaUCsSeNaoExiste extends as it filters.
    ''' </summary>
    Public Shared Function ObterCodigosUCExistentes(ByVal codigoArea As String, ByVal codigoReferencial As String) As HashSet(Of String)
        Dim textoSql As String = "SELECT CodigoUFCD FROM C_Cursos_UFCD_Profissional 
                WHERE (CodigoArea = @codigoArea) AND (CodigoReferencia = @codigoReferencial) AND (UC = 1)"
        Dim DT As DataTable = SQL.Q(BdItem.Local, textoSql, SQL.Parameter(Of String)("codigoArea", codigoArea), SQL.Parameter(Of String)("codigoReferencial", codigoReferencial))

        Dim codigos As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
        For Each Linha As DataRow In DT.Rows
            codigos.Add(Linha("CodigoUFCD").ToString().Trim())
        Next
        Return codigos
    End Function

    ''' <summary>
    ''' Builds the code-to-unit index used by AtualizaOuCriaUCs. If two rows share a trimmed code
    ''' regardless of case, the later row read overwrites the earlier one.
    ''' </summary>
    Public Shared Function ObterUCsExistentesComDescricao(ByVal codigoArea As String, ByVal codigoReferencial As String) As Dictionary(Of String, UCCatalogoExistente)
        Dim textoSql As String = "SELECT PK_Curso_UFCD_Profissional, CodigoUFCD, UFCD FROM C_Cursos_UFCD_Profissional
                WHERE (CodigoArea = @codigoArea) AND (CodigoReferencia = @codigoReferencial) AND (UC = 1)"
        Dim DT As DataTable = SQL.Q(BdItem.Local, textoSql, SQL.Parameter(Of String)("codigoArea", codigoArea), SQL.Parameter(Of String)("codigoReferencial", codigoReferencial))

        Dim indiceUCsExistentes As New Dictionary(Of String, UCCatalogoExistente)(StringComparer.OrdinalIgnoreCase)
        For Each Linha As DataRow In DT.Rows
            indiceUCsExistentes(Linha("CodigoUFCD").ToString().Trim()) = New UCCatalogoExistente() With {
                    .Pk = CInt(Linha("PK_Curso_UFCD_Profissional")),
                    .Descricao = Linha("UFCD").ToString()
                }
        Next
        Return indiceUCsExistentes
    End Function

    ''' <summary>
    ''' Checks one code within the pair, counting only UC rows.
    ''' </summary>
    Public Shared Function ExisteUC(ByVal codigoArea As String, ByVal codigoReferencial As String, ByVal codigoUFCD As String) As Boolean
        Dim textoSql As String = "SELECT PK_Curso_UFCD_Profissional FROM C_Cursos_UFCD_Profissional 
                WHERE (CodigoArea = @codigoArea) AND (CodigoReferencia = @codigoReferencial) AND (CodigoUFCD = @codigoUFCD) AND (UC = 1)
                GROUP BY PK_Curso_UFCD_Profissional"
        Dim DT As DataTable = SQL.Q(BdItem.Local, textoSql, SQL.Parameter(Of String)("codigoArea", codigoArea), SQL.Parameter(Of String)("codigoReferencial", codigoReferencial), SQL.Parameter(Of String)("codigoUFCD", codigoUFCD))
        If (DT.Rows.Count <> 0) Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Unlike the other unit queries, this one has no UC = 1 filter, so any catalogue row for the
    ''' pair, UC or not, makes it return True.
    ''' </summary>
    Public Shared Function VerificaExisteCursoUFCDProfissional(ByVal codigoArea As String, ByVal codigoReferencial As String) As Boolean
        Dim textoSql As String = "SELECT PK_Curso_UFCD_Profissional FROM C_Cursos_UFCD_Profissional WHERE (CodigoArea = @codigoArea) AND (CodigoReferencia = @codigoReferencial) GROUP BY PK_Curso_UFCD_Profissional"
        Dim DT As DataTable = SQL.Q(BdItem.Local, textoSql, SQL.Parameter(Of String)("codigoArea", codigoArea), SQL.Parameter(Of String)("codigoReferencial", codigoReferencial))
        If (DT.Rows.Count <> 0) Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Single-line overload with a different parameter order. The string must follow the
    ''' code;hours;name;points format.
    ''' </summary>
    Public Shared Sub CriaUCs(ByVal codigoArea As String, ByVal codigoReferencial As String, ByVal nomeArea As String, ByVal nomeCurso As String, ByVal codUCDesignacaoPontosCredito As String, ByVal logVersao As String)
        ' Nothing is inserted when any row already exists for the pair, even if it is not the same
        ' code.
        If VerificaExisteCursoUFCDProfissional(codigoArea, codigoReferencial) Then Return

        CriaUCs(New List(Of String)({codUCDesignacaoPontosCredito}), logVersao, codigoArea, codigoReferencial, nomeArea, nomeCurso)
    End Sub

    ''' <summary>
    ''' One stored catalogue unit. Pk is the catalogue row key, whose negation identifies the
    ''' matching C_ModuloCurricular row, and Descricao is the stored unit name.
    ''' </summary>
    Public Structure UCCatalogoExistente

        Public Pk As Integer
        Public Descricao As String

    End Structure
End Class
