Imports InovarMais.Core.Model
Imports UpdatesProfissional.Utils
''' <summary>
''' Registers the units of two qualifications in area 345, both filed under the area name "Gestão e
''' Administração".
''' </summary>
Public Class AREA_UC_345
    ''' <summary>
    ''' Entry point for area 345. It takes one version string and passes it unchanged to both
    ''' qualification methods. Each method builds its own local list and designation and shares no
    ''' variables with the other, so either one can be edited or called on its own.
    ''' </summary>
    Public Shared Sub CriaAreaUC_345(ByVal versaoAtualizacao As String)
        ' The calls are not in code order: 345RA113 runs before 345RA096. Both receive the same
        ' update version.
        CriaAreaUC_345_345RA113(versaoAtualizacao)
        ' 345RA096 runs second. It holds 35 entries, 17 of them shared with 345RA113. Its
        ' additions are 00035, 00273, 00379 and 00661, plus the 02399 to 02414 run apart from
        ' 02400 and 02404, which both lists already hold.
        CriaAreaUC_345_345RA096(versaoAtualizacao)
    End Sub

    ''' <summary>
    ''' Builds the 32-entry list for 345RA113. It has 18 units of 50 h and 14 of 25 h, which gives
    ''' 900 + 350 = 1250 h. The credits are 81 + 31.5 = 112.5, which equals 1250 × 0.09.
    ''' </summary>
    Public Shared Sub CriaAreaUC_345_345RA113(ByVal versaoAtualizacao As String)
        ' Assigned its title before the list is built, so only that title reaches the call.
        Dim designacao As String = ""

        ' The title is specific to 345RA113. The area name "Gestão e Administração" is written as
        ' the same literal in both calls of this area, so a change to the area name needs changing
        ' in both places. Units 00298, 00301, 01171, 01731 and the 02766 to 02785 group appear
        ' only in this list among areas 342, 345 and 346.
        designacao = "Técnico/a de Gestão e Administração"
        ' Uses the same four-field format, with credits = hours × 0.09, e.g. 50 h gives 4.5. Unit
        ' 00030 opens this list and appears in no other list of these areas.
        Dim listaUCs = New List(Of String) From {"00030;50;Participar em auditorias a sistemas de gestão;4.5",
        "00032;50;Elaborar o plano de negócios;4.5",
        "00033;50;Comunicar e interagir em contexto profissional;4.5",
        "00034;50;Colaborar e trabalhar em equipa;4.5",
        "00295;50;Interagir em inglês no setor dos serviços às empresas;4.5",
        "00297;50;Implementar a política de comunicação institucional;4.5",
        "00298;50;Executar operações financeiras;4.5",
        "00301;50;Executar lançamentos contabilísticos;4.5",
        "00311;50;Adotar práticas de gestão da qualidade no setor dos serviços às empresas;4.5",
        "00313;25;Implementar as normas de segurança e saúde no trabalho no setor dos serviços às empresas;2.25",
        "00317;25;Aplicar metodologias de avaliação e controlo de riscos associados ao teletrabalho;2.25",
        "00320;25;Gerir reclamações e conflitos com clientes e fornecedores;2.25",
        "00322;50;Interagir em língua estrangeira no setor dos serviços às empresas;4.5",
        "00647;25;Implementar o regime de proteção de dados pessoais (RGPD);2.25",
        "00705;25;Desenvolver competências pessoais para a empregabilidade e empreendedorismo;2.25",
        "01171;25;Implementar a legislação laboral;2.25",
        "01731;50;Implementar os procedimentos da cadeia de abastecimento;4.5",
        "01998;25;Gerir o atendimento ao público nos serviços de gestão e administração;2.25",
        "02400;25;Adotar práticas de gestão de igualdade salarial entre homens e mulheres;2.25",
        "02404;50;Gerir os processos administrativos da função pessoal;4.5",
        "02415;50;Executar atividades de governança corporativa;4.5",
        "02416;50;Aplicar sistemas de gestão da sustentabilidade organizacional;4.5",
        "02766;25;Aplicar os princípios dos impostos;2.25",
        "02771;50;Executar operações comerciais;4.5",
        "02775;25;Produzir documentos em folha de cálculo;2.25",
        "02778;25;Preparar a execução de serviços e operações bancárias;2.25",
        "02780;25;Gerir a aquisição de equipamentos e serviços;2.25",
        "02781;50;Efetuar o controlo de gestão;4.5",
        "02782;25;Gerir o arquivo organizacional;2.25",
        "02783;50;Planear e gerir projetos no contexto da gestão e administração;4.5",
        "02784;50;Apoiar a implementação de práticas de gestão técnica de pessoal;4.5",
        "02785;25;Executar atividades de marketing;2.25"}
        ' Units 00032 to 00034, 00295, 00297, 00311 to 00322, 00647, 00705, 01998, 02400, 02404,
        ' 02415 and 02416 are shared with 345RA096 under identical fields. A change to one copy
        ' needs the same change in the other.
        Utils.CriaUCsSeNaoExiste(listaUCs, versaoAtualizacao, "345", "345RA113", "Gestão e Administração", designacao)

    End Sub

    ''' <summary>
    ''' Builds the 35-entry list for 345RA096. It has 22 units of 50 h and 13 of 25 h, which gives
    ''' 1100 + 325 = 1425 h. The credits are 99 + 29.25 = 128.25, which equals 1425 × 0.09. Units
    ''' 00035 and 00273 match, field for field, the entries with those codes in the area 342 and 346
    ''' lists.
    ''' </summary>
    Public Shared Sub CriaAreaUC_345_345RA096(ByVal versaoAtualizacao As String)
        ' Set to this qualification's title before use, so only that title is passed.
        Dim designacao As String = ""

        ' Among these areas, units 00379 and 00661 appear only in this list. Entry 02403 also
        ' appears, with identical fields, in the area 346 list, so an edit to it needs the same
        ' change there.
        designacao = "Técnico/a de Gestão de Pessoas"
        ' The people-management units run from 02399 to 02414 without gaps. The list also includes
        ' 02415 and 02416, which are shared with 345RA113.
        Dim listaUCs = New List(Of String) From {"00032;50;Elaborar o plano de negócios;4.5",
        "00033;50;Comunicar e interagir em contexto profissional;4.5",
        "00034;50;Colaborar e trabalhar em equipa;4.5",
        "00035;25;Desenvolver competências pessoais e criativas;2.25",
        "00273;25;Gerir o tempo e organizar o trabalho em contexto empresarial;2.25",
        "00295;50;Interagir em inglês no setor dos serviços às empresas;4.5",
        "00297;50;Implementar a política de comunicação institucional;4.5",
        "00311;50;Adotar práticas de gestão da qualidade no setor dos serviços às empresas;4.5",
        "00313;25;Implementar as normas de segurança e saúde no trabalho no setor dos serviços às empresas;2.25",
        "00317;25;Aplicar metodologias de avaliação e controlo de riscos associados ao teletrabalho;2.25",
        "00320;25;Gerir reclamações e conflitos com clientes e fornecedores;2.25",
        "00322;50;Interagir em língua estrangeira no setor dos serviços às empresas;4.5",
        "00379;50;Comunicar em Língua Gestual Portuguesa;4.5",
        "00647;25;Implementar o regime de proteção de dados pessoais (RGPD);2.25",
        "00661;25;Coordenar equipas de trabalho;2.25",
        "00705;25;Desenvolver competências pessoais para a empregabilidade e empreendedorismo;2.25",
        "01998;25;Gerir o atendimento ao público nos serviços de gestão e administração;2.25",
        "02399;50;Implementar as normas legais do trabalho;4.5",
        "02400;25;Adotar práticas de gestão de igualdade salarial entre homens e mulheres;2.25",
        "02401;50;Operacionalizar as etapas da definição de perfis de função e de competências;4.5",
        "02402;50;Operacionalizar o processo de recrutamento e de seleção do pessoal;4.5",
        "02403;50;Preparar a receção, acolhimento e integração de novos trabalhadores;4.5",
        "02404;50;Gerir os processos administrativos da função pessoal;4.5",
        "02405;50;Monitorizar o processo de avaliação de desempenho do pessoal;4.5",
        "02406;50;Planear e gerir a formação profissional;4.5",
        "02407;50;Executar o processamento dos vencimentos;4.5",
        "02408;50;Planear e gerir a cessação do trabalho na organização;4.5",
        "02409;50;Gerir a base de dados de recursos humanos;4.5",
        "02410;25;Executar obrigações declarativas do sistema social;2.25",
        "02411;50;Participar em auditorias de gestão de pessoas;4.5",
        "02412;50;Aplicar técnicas de negociação no âmbito das relações laborais;4.5",
        "02413;25;Promover a responsabilidade ética e social nos serviços às empresas;2.25",
        "02414;25;Executar operações e obrigações de gestão de pessoal – relatório único;2.25",
        "02415;50;Executar atividades de governança corporativa;4.5",
        "02416;50;Aplicar sistemas de gestão da sustentabilidade organizacional;4.5"}
        ' The qualification code keeps the area prefix "345". Keep it matching the area code
        ' passed before it.
        Utils.CriaUCsSeNaoExiste(listaUCs, versaoAtualizacao, "345", "345RA096", "Gestão e Administração", designacao)
    End Sub

End Class
