Imports InovarMais.Core
Imports InovarMais.Core.[Shared]

''' <summary>
''' BaseDadosTeste gives each test a new file with only the schema, so every count here starts from
''' zero rows.
''' </summary>
Public Class AreasTests
    Inherits BaseDadosTeste

    <Fact>
    Public Sub Area225GuardaAsOnzeUnidadesUmaSoVez()
        AREA_UC_225.CriaAreaUC_225("v1")
        ' Area 225 is loaded twice with different versions. The asserts below prove the second
        ' call neither duplicates rows nor rewrites CreatedBy.
        AREA_UC_225.CriaAreaUC_225("v2")

        Dim unidades As DataRowCollection = Linhas("SELECT * FROM C_Cursos_UFCD_Profissional WHERE CodigoArea = '225' AND CodigoReferencia = '225RA217' ORDER BY CodigoUFCD")
        Assert.Equal(11, unidades.Count)
        ' Index 2 is the third unit in CodigoUFCD order.
        Dim unidade As DataRow = unidades(2)
        Assert.Equal("00639", CStr(unidade("CodigoUFCD")))
        Assert.Equal("Orçamentar intervenções técnicas", CStr(unidade("UFCD")))
        Assert.Equal(25, CInt(unidade("CargaHorariaUnidade")))
        Assert.Equal(2.25, CDbl(unidade("PontosDeCredito")))
        Assert.All(unidades.Cast(Of DataRow)(), Sub(linha) Assert.Equal("v1", CStr(linha("CreatedBy"))))
        ' Every unit of 225RA217 is stored with UC = 1.
        Assert.All(unidades.Cast(Of DataRow)(), Sub(linha) Assert.Equal(1, CInt(linha("UC"))))
    End Sub

    <Fact>
    Public Sub CodigoDeDuasQualificacoesFicaUmaVezPorQualificacao()
        ' UFCD 02542 belongs to two qualifications, so it must appear once under each reference.
        AREA_UC_861.CriaAreaUC_861("v1")

        Dim referencias = Linhas("SELECT CodigoReferencia FROM C_Cursos_UFCD_Profissional WHERE CodigoArea = '861' AND CodigoUFCD = '02542' ORDER BY CodigoReferencia").Cast(Of DataRow)().Select(Function(linha) CStr(linha("CodigoReferencia")))
        Assert.Equal({"861RA102", "861RA169"}, referencias)
    End Sub

    <Fact>
    Public Sub ListaDa813EUmaListaNovaEmCadaChamada()
        Dim primeira As List(Of String) = AREA_UC_813.ListaUCs_813_813RA146()
        ' Clearing the first list must not shrink the second one, which still has 103 entries.
        primeira.Clear()

        Assert.Equal(103, AREA_UC_813.ListaUCs_813_813RA146().Count)
    End Sub

    <Fact>
    Public Sub Area380V2SemLinhaDaArea380NaoAcrescentaNada()
        ' On a schema-only database, with no area 380 row, the V2 call inserts nothing at all.
        AREA_UFCD_380_V2.CriaAreaUFCD_380_V2("", "v1")

        Assert.Equal(0, Linhas("SELECT * FROM C_Cursos_UFCD_Profissional").Count)
    End Sub

    <Fact>
    Public Sub Area380V2AcrescentaOCurso380372UmaSoVez()
        Utils.CreateAreaUFCD("AREA_UFCD_380.sql", "v1")
        ' Single() checks that CreateAreaUFCD leaves exactly one row, stamped v1 in both version
        ' columns.
        Dim base As DataRow = Linhas("SELECT * FROM C_Cursos_UFCD_Profissional").Cast(Of DataRow)().Single()
        Assert.Equal("380", CStr(base("CodigoArea")))
        Assert.Equal("v1", CStr(base("CreatedBy")))
        Assert.Equal("v1", CStr(base("ModifiedBy")))

        AREA_UFCD_380_V2.CriaAreaUFCD_380_V2("", "v2")
        ' The v3 call must change nothing. MIN and MAX both equal to v2 mean that all 55 rows,
        ' 1825 hours in total, come from the v2 call alone.
        AREA_UFCD_380_V2.CriaAreaUFCD_380_V2("", "v3")

        Dim curso As DataRow = Linhas("SELECT COUNT(*) AS N, SUM(CargaHorariaUnidade) AS Horas, MIN(CreatedBy) AS Menor, MAX(ModifiedBy) AS Maior FROM C_Cursos_UFCD_Profissional WHERE CodigoArea = '380' AND CodigoReferencia = '380372'")(0)
        Assert.Equal(55, CInt(curso("N")))
        Assert.Equal(1825, CInt(curso("Horas")))
        Assert.Equal("v2", CStr(curso("Menor")))
        Assert.Equal("v2", CStr(curso("Maior")))
    End Sub

    <Fact>
    Public Sub Area380V2GuardaVersaoNothingComoTextoVazio()
        Utils.CreateAreaUFCD("AREA_UFCD_380.sql", "v1")

        ' A Nothing version is stored as an empty string. Single() checks that one
        ' created/modified pair covers all of course 380372.
        AREA_UFCD_380_V2.CriaAreaUFCD_380_V2("", Nothing)

        Dim versoes = Linhas("SELECT DISTINCT CreatedBy, ModifiedBy FROM C_Cursos_UFCD_Profissional WHERE CodigoReferencia = '380372'")
        Assert.Equal("", CStr(versoes.Cast(Of DataRow)().Single()("CreatedBy")))
        Assert.Equal("", CStr(versoes(0)("ModifiedBy")))
    End Sub

End Class
