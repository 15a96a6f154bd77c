''' <summary>
''' Builds the UC entry list for the single referential 582RA164 of area 582 and passes it, with the
''' version string and the area and qualification names, to Utils.CriaUCsSeNaoExiste. CriaAreaUC_582
''' is the entry point and only forwards versaoAtualizacao to that one builder.
''' </summary>
Public Class AREA_UC_582
    Public Shared Sub CriaAreaUC_582(versaoAtualizacao As String)
        CriaAreaUC_582_582RA164(versaoAtualizacao)
    End Sub

    ''' <summary>
    ''' A new list is filled in source order on each call, and nothing is kept between calls.
    ''' </summary>
    Public Shared Sub CriaAreaUC_582_582RA164(versaoAtualizacao As String)
        Dim vUCs As New List(Of String)

        ' These four general entries include 00033, whose text, hours and final value match the
        ' entry of the same code in the 542RA134 list.
        vUCs.Add("00033;50;Comunicar e interagir em contexto profissional;4.5")
        vUCs.Add("00341;50;Interagir em inglês no setor da construção civil;4.5")
        vUCs.Add("00350;50;Desenhar em sistema CAD;4.5")
        vUCs.Add("00357;25;Implementar as normas de segurança e saúde no trabalho na Construção;2.25")

        ' Codes from here run without gaps from 04121 to 04151, which makes 31 entries. As
        ' elsewhere, 50 hours goes with 4.5 and 25 hours with 2.25.
        vUCs.Add("04121;25;Executar desenhos técnicos normalizados;2.25")
        vUCs.Add("04122;50;Aplicar materiais e técnicas de construção de arquitetura;4.5")
        vUCs.Add("04123;25;Aplicar materiais e técnicas de construção de estruturas;2.25")
        vUCs.Add("04124;25;Aplicar materiais e técnicas de construção de instalações especiais;2.25")
        vUCs.Add("04125;50;Executar desenhos do projeto de arquitetura;4.5")
        vUCs.Add("04126;25;Executar o levantamento de edificações;2.25")
        vUCs.Add("04127;25;Executar e implementar desenho topográfico;2.25")
        vUCs.Add("04128;50;Executar modelos digitais de arquitetura;4.5")
        vUCs.Add("04129;50;Executar a parametrização de modelos digitais de arquitetura;4.5")
        vUCs.Add("04130;25;Executar pormenorização de modelos digitais;2.25")
        vUCs.Add("04131;25;Executar desenhos do projeto de fundações e estruturas;2.25")
        vUCs.Add("04132;50;Executar fundações e estruturas em modelos digitais;4.5")
        vUCs.Add("04133;25;Executar desenhos de infraestruturas urbanísticas;2.25")
        vUCs.Add("04134;50;Executar desenhos de instalações especiais;4.5")
        vUCs.Add("04135;50;Executar instalações especiais em modelos digitais;4.5")
        vUCs.Add("04136;25;Verificar incompatibilidades e conflitos do projeto no modelo digital;2.25")
        vUCs.Add("04137;50;Executar desenhos de conjunto do projeto de arquitetura;4.5")
        vUCs.Add("04138;50;Criar Imagens 3D e conteúdos multimédia;4.5")
        vUCs.Add("04139;50;Trabalhar em plataforma colaborativa;4.5")
        vUCs.Add("04140;25;Executar desenhos de implantação de obra e fundações;2.25")
        vUCs.Add("04141;50;Organizar a informação de medições, orçamentos e planeamento do projeto em ambiente colaborativo;4.5")
        vUCs.Add("04142;25;Executar desenhos de preparação e apoio à gestão de obra;2.25")
        vUCs.Add("04143;25;Preparar a instrução de processos para pedido de licenciamento;2.25")
        vUCs.Add("04144;25;Desenhar instalações especiais de AVAC;2.25")
        vUCs.Add("04145;25;Modelar elementos de instalações especiais de AVAC;2.25")
        vUCs.Add("04146;50;Desenhar especialidades em infraestruturas urbanísticas;4.5")
        vUCs.Add("04147;50;Modelar e parametrizar famílias;4.5")
        vUCs.Add("04148;25;Executar projeto de alterações em modelos digitais;2.25")
        vUCs.Add("04149;25;Implementar os princípios de organização no trabalho colaborativo;2.25")
        vUCs.Add("04150;50;Executar desenhos de pormenor do projeto de arquitetura;4.5")
        vUCs.Add("04151;25;Executar modelação de terreno para implantação;2.25")

        ' The complete list, 4 general entries plus 31 specific ones (35 in all), goes to Utils in
        ' one call. The area code "582" is the prefix of "582RA164", and the qualification name is
        ' the last argument.
        Utils.CriaUCsSeNaoExiste(vUCs, versaoAtualizacao, "582", "582RA164", "Construção Civil e Engenharia Civil", "Técnico/a de Projeto e Modelação Digital da Construção Civil")
    End Sub

End Class
