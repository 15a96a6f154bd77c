Imports InovarMais.Core.Model
Imports UpdatesProfissional.Utils

''' <summary>
''' Registers the units of the single qualification in area 346, filed under the area name
''' "Secretariado e Trabalho Administrativo".
''' </summary>
Public Class AREA_UC_346
    ''' <summary>
    ''' Area 346 has a single qualification, so the entry point only forwards the version string to
    ''' it. It keeps the same shape as the area 342 and 345 entry points, where each qualification
    ''' gets one call.
    ''' </summary>
    Public Shared Sub CriaAreaUC_346(ByVal versaoAtualizacao As String)

        ' This is the only call in this area. The whole area's units are built and passed within
        ' this one method.
        CriaAreaUC_346_346RA153(versaoAtualizacao)
    End Sub

    ''' <summary>
    ''' Qualification 346RA153, whose 43 entries are kept in ascending code order.
    ''' </summary>
    Public Shared Sub CriaAreaUC_346_346RA153(ByVal versaoAtualizacao As String)
        ' Builds the 43-entry list for 346RA153. It has 24 units of 50 h and 19 of 25 h, which
        ' gives 1200 + 475 = 1675 h. The credits are 108 + 42.75 = 150.75, which equals 1675 ×
        ' 0.09. A change to any hours value needs the credits recomputed with the same 0.09
        ' factor.
        Dim designacao As String = ""

        ' Besides 02403 and 02781, this list shares 02415 and the 00295 to 00647 services-sector
        ' units with area 345, and 00035 and 00077 with area 342, all with identical fields. Units
        ' 00067, 00294, 00434 and 03633 appear only here among these areas.
        designacao = "Técnico/a de Secretariado Executivo"
        ' Uses the same "code;hours;title;credits" format, with credits = hours × 0.09 (25 h gives
        ' 2.25). Units 02403 and 02781 come from the area 345 lists and must keep the same fields
        ' there and here. This qualification's own units run from 03920 to 03940 without gaps.
        Dim listaUCs = New List(Of String) From {"00032;50;Elaborar o plano de negócios;4.5",
        "00033;50;Comunicar e interagir em contexto profissional;4.5",
        "00034;50;Colaborar e trabalhar em equipa;4.5",
        "00035;25;Desenvolver competências pessoais e criativas;2.25",
        "00067;25;Aplicar a escrita criativa em contexto profissional;2.25",
        "00077;25;Aplicar storytelling na comunicação;2.25",
        "00273;25;Gerir o tempo e organizar o trabalho em contexto empresarial;2.25",
        "00294;50;Utilizar aplicações digitais de produtividade, colaboração e comunicação;4.5",
        "00295;50;Interagir em inglês no setor dos serviços às empresas;4.5",
        "00297;50;Implementar a política de comunicação institucional;4.5",
        "00311;50;Adotar práticas de gestão da qualidade no setor dos serviços às empresas;4.5",
        "00313;25;Implementar as normas de segurança e saúde no trabalho no setor dos serviços às empresas;2.25",
        "00317;25;Aplicar metodologias de avaliação e controlo de riscos associados ao teletrabalho;2.25",
        "00320;25;Gerir reclamações e conflitos com clientes e fornecedores;2.25",
        "00322;50;Interagir em língua estrangeira no setor dos serviços às empresas;4.5",
        "00434;25;Implementar medidas de segurança e proteção de dados em ambientes digitais;2.25",
        "00647;25;Implementar o regime de proteção de dados pessoais (RGPD);2.25",
        "01998;25;Gerir o atendimento ao público nos serviços de gestão e administração;2.25",
        "02403;50;Preparar a receção, acolhimento e integração de novos trabalhadores;4.5",
        "02415;50;Executar atividades de governança corporativa;4.5",
        "02781;50;Efetuar o controlo de gestão;4.5",
        "03633;25;Implementar as regras do protocolo oficial português;2.25",
        "03920;50;Aplicar as técnicas de apoio à gestão organizacional;4.5",
        "03921;50;Implementar as práticas de apoio à decisão;4.5",
        "03922;50;Executar as tarefas de gestão da agenda da direção;4.5",
        "03923;25;Assessorar reuniões e sessões de trabalho da direção;2.25",
        "03924;50;Organizar e gerir a documentação de apoio à direção;4.5",
        "03925;25;Organizar as deslocações internas e externas;2.25",
        "03926;50;Planear e organizar atividades e eventos;4.5",
        "03927;25;Comunicar e interagir por escrito e oralmente no secretariado executivo;2.25",
        "03928;50;Acolher e atender interlocutores internos e externos;4.5",
        "03929;25;Prestar informação sobre o setor dos serviços às empresas;2.25",
        "03930;25;Implementar as regras de cortesia e etiqueta no atendimento empresarial;2.25",
        "03931;50;Gerir os serviços de apoio à direção;4.5",
        "03932;50;Elaborar documentação administrativa;4.5",
        "03933;25;Gerir documentação e correspondência;2.25",
        "03934;50;Gerir a informação em plataformas de contratação pública;4.5",
        "03935;50;Criar apresentações e operar bases de dados de apoio à direção;4.5",
        "03936;25;Aplicar a legislação laboral no exercício das funções de assessoria executiva;2.25",
        "03937;25;Analisar riscos e ameaças em ambientes digitais;2.25",
        "03938;50;Aplicar métodos e técnicas de digitação;4.5",
        "03939;50;Desenvolver competências digitais e de literacia mediática;4.5",
        "03940;50;Aplicar estratégias de venda, negociação e comercialização;4.5"}
        ' The qualification code 346RA153 begins with the area code "346" that is passed beside
        ' it.
        Utils.CriaUCsSeNaoExiste(listaUCs, versaoAtualizacao, "346", "346RA153", "Secretariado e Trabalho Administrativo", designacao)
    End Sub

End Class
