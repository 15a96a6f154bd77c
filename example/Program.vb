Imports InovarMais.Core
Imports InovarMais.Core.[Shared]
Imports UpdatesProfissional

''' <summary>
''' Does the host program's part: brings the database file given as the first argument up to date
''' with the update version given as the second, then prints the rows per area code.
''' </summary>
Module Program

    ''' <summary>
    ''' The version in args(1) is read before the path in args(0). With fewer than two arguments
    ''' this throws IndexOutOfRangeException before any database work starts.
    ''' </summary>
    Sub Main(ByVal args As String())
        Dim versaoAtualizacao As String = args(1)
        ' Each SQL connection attaches FicheiroBaseDados as dbo when it opens, so this must be set
        ' before the first SQL call below.
        SQL.FicheiroBaseDados = args(0)
        ' A missing file gets the schema and the base area 380. An existing file skips both, so it
        ' must already hold the tables.
        If Not File.Exists(args(0)) Then
            ' The call that attaches the file creates it empty, so Schema.sql runs on a blank
            ' database.
            SQL.X(BdItem.Local, EmbeddedResourceLoader.LoadEmbeddedText("Schema.sql"), SQL.EmptyParam)
            Utils.CreateAreaUFCD("AREA_UFCD_380.sql", versaoAtualizacao)
        End If

        ' Every area call gets the same version text. In AreasTests, calling area 225 again with a
        ' later version adds no rows.
        AREA_UC_213.CriaAreaUC_213(versaoAtualizacao)
        AREA_UC_225.CriaAreaUC_225(versaoAtualizacao)
        AREA_UC_341.CriaAreaUC_341(versaoAtualizacao)
        AREA_UC_342.CriaAreaUC_342(versaoAtualizacao)
        AREA_UC_345.CriaAreaUC_345(versaoAtualizacao)
        AREA_UC_346.CriaAreaUC_346(versaoAtualizacao)
        AREA_UC_481.CriaAreaUC_481(versaoAtualizacao)
        AREA_UC_521.CriaAreaUC_521(versaoAtualizacao)
        AREA_UC_522.CriaAreaUC_522(versaoAtualizacao)
        AREA_UC_523.CriaAreaUC_523(versaoAtualizacao)
        AREA_UC_524.CriaAreaUC_524(versaoAtualizacao)
        AREA_UC_525.CriaAreaUC_525(versaoAtualizacao)
        AREA_UC_541.CriaAreaUC_541(versaoAtualizacao)
        AREA_UC_542.CriaAreaUC_542(versaoAtualizacao)
        AREA_UC_543.CriaAreaUC_543(versaoAtualizacao)
        AREA_UC_544.CriaAreaUC_544(versaoAtualizacao)
        AREA_UC_582.CriaAreaUC_582(versaoAtualizacao)
        AREA_UC_621.CriaAreaUC_621(versaoAtualizacao)
        AREA_UC_622.CriaAreaUC_622(versaoAtualizacao)
        AREA_UC_811.CriaAreaUC_811(versaoAtualizacao)
        AREA_UC_812.CriaAreaUC_812(versaoAtualizacao)
        AREA_UC_813.CriaAreaUC_813(versaoAtualizacao)
        AREA_UC_815.CriaAreaUC_815(versaoAtualizacao)
        AREA_UC_819.CriaAreaUC_819(versaoAtualizacao)
        AREA_UC_850.CriaAreaUC_850(versaoAtualizacao)
        AREA_UC_861.CriaAreaUC_861(versaoAtualizacao)
        ' This runs after area 380 exists, because AreasTests shows this call adds nothing when
        ' the area 380 row is missing.
        AREA_UFCD_380_V2.CriaAreaUFCD_380_V2("", versaoAtualizacao)

        ' Prints one "code: count" line per area, sorted by CodigoArea.
        For Each linha As DataRow In SQL.Q(BdItem.Local, "SELECT CodigoArea, COUNT(*) AS N FROM C_Cursos_UFCD_Profissional GROUP BY CodigoArea ORDER BY CodigoArea").Rows
            Console.WriteLine($"{linha("CodigoArea")}: {linha("N")}")
        Next
    End Sub

End Module
