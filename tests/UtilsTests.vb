Imports InovarMais.Core
Imports InovarMais.Core.[Shared]

''' <summary>
''' Each test starts on an empty C_Curso and C_Cursos_UFCD_Profissional from BaseDadosTeste.
''' </summary>
Public Class UtilsTests
    Inherits BaseDadosTeste

    ''' <summary>
    ''' Fixes year 2026, duration 3, the two foreign keys 4 and 5, and area 225 / 225RA217. It
    ''' returns the highest PK_Curso, which is the inserted row only while keys grow with each
    ''' insert.
    ''' </summary>
    Private Shared Function CriaCurso(ByVal nome As String, ByVal codigoInternoCurso As Integer, ByVal cursoComUC As Integer) As Integer
        SQL.X(BdItem.Local, "INSERT INTO [dbo].[C_Curso] (Nome, AnoInicial, Duracao, FK_SistemaEnsino, FK_NivelEnsino, AreaFormacaoUFCD, CodigoReferenciaUFCD, CodigoInternoCurso, CursoComUC) VALUES (@nome, 2026, 3, 4, 5, 225, '225RA217', @codigoInterno, @cursoComUC)",
              SQL.Parameter(Of String)("nome", nome), SQL.Parameter(Of Integer)("codigoInterno", codigoInternoCurso), SQL.Parameter(Of Integer)("cursoComUC", cursoComUC))
        Return CInt(Linhas("SELECT MAX(PK_Curso) AS PK FROM C_Curso")(0)("PK"))
    End Function

    ''' <summary>
    ''' Indexing row 0 throws when the key matches no course.
    ''' </summary>
    Private Shared Function Curso(ByVal pk As Integer) As DataRow
        Return Linhas("SELECT * FROM C_Curso WHERE PK_Curso = @pk", SQL.Parameter(Of Integer)("pk", pk))(0)
    End Function

    ''' <summary>
    ''' The codes are sorted so that the asserts can compare whole arrays in order.
    ''' </summary>
    Private Shared Function Codigos(ByVal codigoReferencia As String) As String()
        Return Linhas("SELECT CodigoUFCD FROM C_Cursos_UFCD_Profissional WHERE CodigoReferencia = @ref ORDER BY CodigoUFCD", SQL.Parameter(Of String)("ref", codigoReferencia)).
            Cast(Of DataRow)().Select(Function(linha) CStr(linha("CodigoUFCD"))).ToArray()
    End Function

    <Fact>
    Public Sub CheckCursoExisteExigeOsCincoValores()
        CriaCurso("Curso A", 0, 0)

        Assert.True(Utils.CheckCursoExiste("Curso A", 2026, 3, 4, 5))
        ' Only FK_NivelEnsino changes, from 5 to 6, and the match already fails.
        Assert.False(Utils.CheckCursoExiste("Curso A", 2026, 3, 4, 6))
    End Sub

    <Fact>
    Public Sub UpdateCodigoAreaFormacaoCursoMarcaOCursoComoOficial()
        Dim primeiro As Integer = CriaCurso("Curso A", 0, 0)
        Dim segundo As Integer = CriaCurso("Curso B", 0, 0)

        ' In this overload the reference is an integer, and it is read back as the text "380372".
        ' The call also sets CursoOficial to 1.
        Utils.UpdateCodigoAreaFormacaoCurso(primeiro, 380, 380372, 12)
        Dim curso1 As DataRow = Curso(primeiro)
        Assert.Equal(380, CInt(curso1("AreaFormacaoUFCD")))
        Assert.Equal("380372", CStr(curso1("CodigoReferenciaUFCD")))
        Assert.Equal(12, CInt(curso1("CodigoInternoCurso")))
        Assert.Equal(1, CInt(curso1("CursoOficial")))

        ' The Boolean argument is written to CursoComUC: True gives 1 and, below, False gives 0.
        Utils.UpdateCodigoAreaFormacaoCurso(segundo, 861, "861RA102", 13, True)
        Assert.Equal(1, CInt(Curso(segundo)("CursoComUC")))
        Assert.Equal("861RA102", CStr(Curso(segundo)("CodigoReferenciaUFCD")))
        Utils.UpdateCodigoAreaFormacaoCurso(segundo, 861, "861RA102", 13, False)
        Assert.Equal(0, CInt(Curso(segundo)("CursoComUC")))

        ' Key 999 matches no course, so neither overload changes a row. The counts of 1 below show
        ' that the first two courses kept their values.
        Utils.UpdateCodigoAreaFormacaoCurso(999, 1, 1, 1)
        Utils.UpdateCodigoAreaFormacaoCurso(999, 1, "1", 1, True)
        Assert.Equal(1, Linhas("SELECT * FROM C_Curso WHERE CursoOficial = 1 AND AreaFormacaoUFCD = 380 AND CodigoInternoCurso = 12").Count)
        Assert.Equal(1, Linhas("SELECT * FROM C_Curso WHERE CursoOficial = 1 AND AreaFormacaoUFCD = 861 AND CodigoInternoCurso = 13 AND CursoComUC = 0").Count)
    End Sub

    <Fact>
    Public Sub CriaUCsSaltaLinhasComMenosDeQuatroCampos()
        ' "00002;25;Sem créditos" has only three ';' fields and is skipped, while both four-field
        ' lines are stored.
        Utils.CriaUCs(New List(Of String) From {"00001;25;Primeira;2.25", "00002;25;Sem créditos", "00003;50;Terceira;4.5"}, "v1", "999", "999RA001", "Área", "Curso")
        ' A two-field line and an empty line are skipped too, and an empty list adds nothing.
        Utils.CriaUCs(New List(Of String) From {"00004;25", ""}, "v1", "999", "999RA001", "Área", "Curso")
        Utils.CriaUCs(New List(Of String)(), "v1", "999", "999RA001", "Área", "Curso")

        Assert.Equal({"00001", "00003"}, Codigos("999RA001"))
    End Sub

    <Fact>
    Public Sub CriaUCsDeUmaLinhaSoGuardaEnquantoOParNaoTemLinhas()
        Utils.CriaUCs("999", "999RA001", "Área", "Curso", "00001;25;Primeira;2.25", "v1")
        ' The second call stores nothing because 999RA001 already has a unit from the first call.
        Utils.CriaUCs("999", "999RA001", "Área", "Curso", "00002;25;Segunda;2.25", "v1")

        Assert.Equal({"00001"}, Codigos("999RA001"))
    End Sub

    <Fact>
    Public Sub CriaUCsSeNaoExisteNaoRepeteCodigosGuardados()
        ' The stored code has surrounding spaces and lowercase letters. Even so, "AB1" below
        ' counts as already saved, and only 00002 is added.
        SQL.X(BdItem.Local, "INSERT INTO [dbo].[C_Cursos_UFCD_Profissional] (CodigoUFCD, CodigoReferencia, CodigoArea, UC) VALUES (' ab1 ', '999RA001', '999', 1)", SQL.EmptyParam)

        Utils.CriaUCsSeNaoExiste(New List(Of String) From {"AB1;25;Repetida;2.25", "00002;25;Nova;2.25"}, "v1", "999", "999RA001", "Área", "Curso")

        Assert.Equal({" ab1 ", "00002"}, Codigos("999RA001"))
    End Sub

    <Fact>
    Public Sub AtualizaOuCriaUCsRenomeiaEAcrescenta()
        Utils.CriaUCs(New List(Of String) From {"00001;25;Nome antigo;2.25", "00002;25;Sem mudança;2.25"}, "v1", "999", "999RA001", "Área", "Curso")
        Dim pk As Integer = CInt(Linhas("SELECT PK_Curso_UFCD_Profissional FROM C_Cursos_UFCD_Profissional WHERE CodigoUFCD = '00001'")(0)(0))
        ' The module is linked to unit 00001 through CodigoInterno = -pk. The rename below reaches
        ' it through that value.
        SQL.X(BdItem.Local, "INSERT INTO [dbo].[C_ModuloCurricular] (CodigoInterno, Designacao) VALUES (@ci, 'Nome antigo')", SQL.Parameter(Of Integer)("ci", -pk))

        Utils.AtualizaOuCriaUCs(New List(Of String) From {"00001;25;Nome novo;2.25", "00002;25;Sem mudança;2.25", "00003;50;Terceira;4.5"}, "v2", "999", "999RA001", "Área", "Curso")

        Dim unidades = Linhas("SELECT CodigoUFCD, UFCD, ModifiedBy FROM C_Cursos_UFCD_Profissional ORDER BY CodigoUFCD").Cast(Of DataRow)().Select(Function(linha) $"{linha(0)}|{linha(1)}|{linha(2)}")
        ' Only the renamed unit and the new one carry v2. The unchanged 00002 keeps ModifiedBy v1.
        Assert.Equal({"00001|Nome novo|v2", "00002|Sem mudança|v1", "00003|Terceira|v2"}, unidades)
        Dim modulo As DataRow = Linhas("SELECT Designacao, ModifiedBy FROM C_ModuloCurricular")(0)
        Assert.Equal("Nome novo", CStr(modulo("Designacao")))
        Assert.Equal("v2", CStr(modulo("ModifiedBy")))
    End Sub

    <Fact>
    Public Sub ExisteCursoUCEfetivamenteCriadoExigeOficialECopia()
        CriaCurso("Oficial", 7, 1)
        ' A course with CodigoInternoCurso 7 and CursoComUC 1 is not enough on its own.
        Assert.False(Utils.ExisteCursoUCEfetivamenteCriado("225", "225RA217"))

        CriaCurso("Cópia", -7, 0)
        ' Adding the copy with CodigoInternoCurso -7 makes the check pass.
        Assert.True(Utils.ExisteCursoUCEfetivamenteCriado("225", "225RA217"))
    End Sub

    <Fact>
    Public Sub ConsultasVeemSoUnidadesComUC()
        Utils.CreateAreaUFCD("AREA_UFCD_380.sql", "v1")
        AREA_UFCD_380_V2.CriaAreaUFCD_380_V2("", "v1")

        Assert.True(Utils.VerificaExisteCursoUFCDProfissional("380", "380372"))
        ' The course exists after V2, but its rows do not count as units. Count, code list,
        ' description map and ExisteUC all see none of them.
        Assert.Equal(0, Utils.ContarUCs("380", "380372"))
        Assert.Empty(Utils.ObterCodigosUCExistentes("380", "380372"))
        Assert.Empty(Utils.ObterUCsExistentesComDescricao("380", "380372"))
        Assert.False(Utils.ExisteUC("380", "380372", "0637"))

        Utils.CriaUCs(New List(Of String) From {"99999;25;Unidade;2.25"}, "v1", "380", "380372", "Direito", "Curso")

        ' The unit stored through CriaUCs is the one that all four queries now see.
        Assert.Equal(1, Utils.ContarUCs("380", "380372"))
        Assert.Equal({"99999"}, Utils.ObterCodigosUCExistentes("380", "380372"))
        Assert.Equal("Unidade", Utils.ObterUCsExistentesComDescricao("380", "380372")("99999").Descricao)
        Assert.True(Utils.ExisteUC("380", "380372", "99999"))
        Assert.False(Utils.VerificaExisteCursoUFCDProfissional("380", "000000"))
    End Sub

End Class
