Imports InovarMais.Core.Model
Imports UpdatesProfissional.Utils

''' <summary>
''' Registers the units of the two qualifications in area 342, both filed under the area name
''' "Marketing e Publicidade".
''' </summary>
Public Class AREA_UC_342
    ''' <summary>
    ''' Both qualifications receive the same update version string, unchanged.
    ''' </summary>
    Public Shared Sub CriaAreaUC_342(ByVal versaoAtualizacao As String)

        ' CriaAreaUC_342 forwards its version string to 342RA111 first and then to 342RA172.
        ' Twelve units appear in both lists with identical code, hours, title and credits: 00031
        ' to 00035, 00077, 00279, 00290, 00291, 00293, 01635 and 02765. Because those entries
        ' match, swapping the two calls does not change the text of any shared entry.
        CriaAreaUC_342_342RA111(versaoAtualizacao)
        ' 342RA172 runs second and works from its own list, so nothing carries over from the first
        ' call except the version string. If a shared entry is edited in one list, the same edit
        ' is needed in the other to keep their fields identical.
        CriaAreaUC_342_342RA172(versaoAtualizacao)

    End Sub

    ''' <summary>
    ''' Builds the 33-entry list for 342RA111 and hands it on in one call. The list has 21 units of
    ''' 50 h and 12 of 25 h, which gives 1050 + 300 = 1350 h. The credits are 21 × 4.5 + 12 × 2.25 =
    ''' 94.5 + 27 = 121.5, which equals 1350 × 0.09. A changed hours figure needs a matching credits
    ''' figure so that this relation still holds.
    ''' </summary>
    Public Shared Sub CriaAreaUC_342_342RA111(ByVal versaoAtualizacao As String)
        ' designacao gets its title on the next statement, before the list is built, so only that
        ' title string reaches the registration call.
        Dim designacao As String = ""

        ' The title is passed unchanged as the last argument of CriaUCsSeNaoExiste. 342RA172 sets
        ' its own title in a local variable of the same name, so editing this text affects
        ' 342RA111 only. The arguments follow the same order in every call of these areas: list,
        ' version, area code, qualification code, area name, designation.
        designacao = "Técnico/a de Comunicação, Marketing, Relações-Públicas e Publicidade"
        ' Uses the same "code;hours;title;credits" format as area 341, with credits = hours × 0.09
        ' (50 h gives 4.5, 25 h gives 2.25). Units 00031 to 00035, 00077 and 02724 also appear in
        ' the area 341 lists. A unit keeps one code and the same fields across areas.
        Dim listaUCs = New List(Of String) From {"00031;50;Criar e desenvolver ideias de negócio;4.5",
        "00032;50;Elaborar o plano de negócios;4.5",
        "00033;50;Comunicar e interagir em contexto profissional;4.5",
        "00034;50;Colaborar e trabalhar em equipa;4.5",
        "00035;25;Desenvolver competências pessoais e criativas;2.25",
        "00077;25;Aplicar storytelling na comunicação;2.25",
        "00274;25;Prestar informação sobre o marketing e publicidade;2.25",
        "00275;50;Planear e realizar estudos de mercado;4.5",
        "00277;50;Conceber e implementar a estratégia de marketing digital;4.5",
        "00279;25;Gerir os canais de comunicação digital;2.25",
        "00283;50;Definir e implementar estratégias de marketing automation;4.5",
        "00285;25;Implementar processos de comunicação criativos;2.25",
        "00286;50;Conceber e produzir suportes gráficos de comunicação digital;4.5",
        "00287;50;Conceber e produzir suportes audiovisuais e multimédia de comunicação;4.5",
        "00290;50;Implementar processos de CRM analytics;4.5",
        "00291;25;Aplicar técnicas de neuromarketing;2.25",
        "00293;50;Adotar práticas de gestão da qualidade em marketing e publicidade;4.5",
        "01165;50;Gerir processos de sales automation;4.5",
        "01616;50;Interagir em inglês em marketing e publicidade;4.5",
        "01635;50;Interagir em língua estrangeira em marketing e publicidade;4.5",
        "02683;25;Implementar estratégias de fidelização de clientes;2.25",
        "02724;50;Conceber e implementar o plano de marketing;4.5",
        "02725;50;Controlar os resultados do plano de marketing;4.5",
        "02732;50;Conceber e aplicar elementos de identidade visual e de marca;4.5",
        "02757;25;Adotar práticas de sustentabilidade em marketing e publicidade;2.25",
        "02758;50;Conceber os planos de comunicação interna e externa da empresa;4.5",
        "02759;50;Conceber e produzir suportes gráficos de comunicação física;4.5",
        "02760;25;Gerir plataformas de CRM;2.25",
        "02761;25;Planear e realizar eventos corporativos;2.25",
        "02762;50;Conceber, implementar e avaliar ações de relações públicas;4.5",
        "02763;50;Criar, implementar e avaliar campanhas publicitárias;4.5",
        "02764;25;Elaborar e orçamentar o plano de meios;2.25",
        "02765;25;Implementar as normas de segurança e saúde no trabalho em marketing e publicidade;2.25"}
        ' The qualification code 342RA111 begins with the area code "342" that is passed beside
        ' it.
        Utils.CriaUCsSeNaoExiste(listaUCs, versaoAtualizacao, "342", "342RA111", "Marketing e Publicidade", designacao)
    End Sub


    ''' <summary>
    ''' Qualification 342RA172. With 48 entries, it has the longest list in this area.
    ''' </summary>
    Public Shared Sub CriaAreaUC_342_342RA172(ByVal versaoAtualizacao As String)
        ' Builds the 48-entry list for 342RA172. It has 15 units of 50 h and 33 of 25 h, which
        ' gives 750 + 825 = 1575 h. The credits are 67.5 + 74.25 = 141.75, which equals 1575 ×
        ' 0.09. Code 01637 does not occur, so the 0163x run holds seven codes rather than eight.
        Dim designacao As String = ""

        ' Its English-language unit is 04390, with its own code and title, while 342RA111 uses
        ' 01616 for that subject. The foreign-language unit 01635 is the same entry in both lists.
        ' The area name "Marketing e Publicidade" is repeated as a separate literal in each call.
        designacao = "Técnico/a de Organização de Eventos"
        ' Takes 02700 from the commerce area, and 00293 and 02765 from 342RA111, with identical
        ' fields. Its own units run from 01636 to 01643 and from 04388 to 04415.
        Dim listaUCs = New List(Of String) From {"00031;50;Criar e desenvolver ideias de negócio;4.5",
        "00032;50;Elaborar o plano de negócios;4.5",
        "00033;50;Comunicar e interagir em contexto profissional;4.5",
        "00034;50;Colaborar e trabalhar em equipa;4.5",
        "00035;25;Desenvolver competências pessoais e criativas;2.25",
        "00077;25;Aplicar storytelling na comunicação;2.25",
        "00279;25;Gerir os canais de comunicação digital;2.25",
        "00290;50;Implementar processos de CRM analytics;4.5",
        "00291;25;Aplicar técnicas de neuromarketing;2.25",
        "00293;50;Adotar práticas de gestão da qualidade em marketing e publicidade;4.5",
        "01635;50;Interagir em língua estrangeira em marketing e publicidade;4.5",
        "01636;50;Elaborar peças gráficas para eventos;4.5",
        "01638;25;Elaborar projetos de eventos turísticos;2.25",
        "01639;25;Elaborar projetos de ações de ativação de marca;2.25",
        "01640;25;Elaborar projetos de eventos de team building;2.25",
        "01641;25;Elaborar projetos de eventos internacionais;2.25",
        "01642;50;Elaborar projetos de eventos religiosos;4.5",
        "01643;25;Adotar práticas de sustentabilidade em eventos;2.25",
        "02700;25;Aplicar as normas de higiene e segurança alimentar;2.25",
        "02765;25;Implementar as normas de segurança e saúde no trabalho em marketing e publicidade;2.25",
        "04388;25;Prestar informação em contexto de eventos;2.25",
        "04389;25;Analisar o mercado e principais tendências em eventos;2.25",
        "04390;50;Interagir em inglês na área do marketing e publicidade;4.5",
        "04391;25;Analisar o impacto dos eventos na economia;2.25",
        "04392;25;Gerir espaços para eventos;2.25",
        "04393;25;Interagir e controlar público em contexto de eventos;2.25",
        "04394;25;Planificar e estruturar um projeto de evento;2.25",
        "04395;25;Implementar as normas locais e legislação em eventos;2.25",
        "04396;25;Gerir fornecedores em eventos;2.25",
        "04397;25;Controlar processos logísticos associados à produção de eventos;2.25",
        "04398;25;Executar processos de contratação de recursos para eventos;2.25",
        "04399;50;Planear e projetar configurações de som e projeção para diferentes espaços e formatos de evento;4.5",
        "04400;50;Planear e implementar configurações de iluminação e efeitos especiais para diferentes espaços e formatos de evento;4.5",
        "04401;25;Monitorizar plataformas de gestão de eventos online;2.25",
        "04402;25;Gerir recursos financeiros em eventos;2.25",
        "04403;25;Organizar e controlar planos de catering e animação em eventos;2.25",
        "04404;25;Comunicar e interagir com órgãos de comunicação social;2.25",
        "04405;50;Planificar cenários físicos ou virtuais para eventos;4.5",
        "04406;25;Monitorizar planos de observação do comportamento do consumidor nos eventos;2.25",
        "04407;25;Criar um conceito de evento;2.25",
        "04408;25;Implementar e monitorizar metodologia de projeto em eventos;2.25",
        "04409;25;Adotar práticas de tendências em contexto de eventos;2.25",
        "04410;25;Produzir e monitorizar estratégias de marketing para eventos;2.25",
        "04411;25;Gerir e monitorizar patrocínios;2.25",
        "04412;25;Produzir planos de protocolo;2.25",
        "04413;25;Elaborar propostas comerciais para eventos;2.25",
        "04414;50;Apoiar na gestão de eventos em situação de crise;4.5",
        "04415;50;Produzir conteúdos vídeo;4.5"}
        ' Entries stay in ascending code order with no repeats. A new unit goes in the position
        ' given by its code.
        Utils.CriaUCsSeNaoExiste(listaUCs, versaoAtualizacao, "342", "342RA172", "Marketing e Publicidade", designacao)
    End Sub
End Class
