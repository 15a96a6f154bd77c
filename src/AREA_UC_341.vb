' Registers the unit lists of four qualifications under area code "341", area name "Comércio". The
' entry sub runs four per-qualification subs in turn. Each sub pairs a designation text with a
' hard-coded list of semicolon-delimited unit strings and passes both, with the caller's version
' string, to Utils.CriaUCsSeNaoExiste. The subs share no state: each builds its own local list and
' makes one call, so any of them can also be called alone. Only the reference code, designation
' and list differ between the four calls.
Imports InovarMais.Core.Model
Imports UpdatesProfissional.Utils
''' <summary>
''' Holds only Shared members, so callers use the class name and never need an instance.
''' </summary>
Public Class AREA_UC_341
    ''' <summary>
    ''' Entry point for the whole area: forwards the same version string unchanged to each
    ''' per-qualification sub, in reference order 341RA107 to 341RA110, so every list is submitted
    ''' under one version.
    ''' </summary>
    Public Shared Sub CriaAreaUC_341(ByVal versaoAtualizacao As String)
        ' Each call below is independent; removing one skips only that qualification's list, and
        ' adding a new qualification means adding its sub and a matching call here.
        CriaAreaUC_341_341RA107(versaoAtualizacao)
        CriaAreaUC_341_341RA108(versaoAtualizacao)
        CriaAreaUC_341_341RA109(versaoAtualizacao)
        CriaAreaUC_341_341RA110(versaoAtualizacao)
    End Sub

    ''' <summary>
    ''' Builds the list for reference 341RA107 and submits it with its designation in a single Utils
    ''' call.
    ''' </summary>
    Public Shared Sub CriaAreaUC_341_341RA107(ByVal versaoAtualizacao As String)
        Dim designacao As String = ""
        designacao = "Técnico/a de Comércio"

        ' Each entry has exactly four fields split by semicolons: a five-digit code, a number, the
        ' unit description, and a decimal. In every entry in this file the fourth field equals the
        ' second times 0.09, e.g. 50 × 0.09 = 4.5 and 25 × 0.09 = 2.25, so the two must change
        ' together. Descriptions contain commas but no semicolons; a semicolon inside one would
        ' produce a fifth field. The decimal uses a period, not a comma. This list holds 35
        ' entries in ascending code order.
        Dim listaUCs = New List(Of String) From {"00031;50;Criar e desenvolver ideias de negócio;4.5",
        "00032;50;Elaborar o plano de negócios;4.5",
        "00033;50;Comunicar e interagir em contexto profissional;4.5",
        "00034;50;Colaborar e trabalhar em equipa;4.5",
        "00035;25;Desenvolver competências pessoais e criativas;2.25",
        "00077;25;Aplicar storytelling na comunicação;2.25",
        "00279;25;Gerir os canais de comunicação digital;2.25",
        "00290;50;Implementar processos de CRM analytics;4.5",
        "00791;25;Adotar práticas de sustentabilidade no setor do comércio e serviços;2.25",
        "00793;25;Aplicar técnicas do neuromarketing;2.25",
        "00795;25;Implementar as normas de segurança e saúde no trabalho no setor do comércio e serviços;2.25",
        "01154;50;Interagir em inglês no setor do comércio e serviços;4.5",
        "01155;25;Prestar informação sobre o setor do comércio e serviços;2.25",
        "01168;50;Adotar práticas de gestão da qualidade no setor do comércio e serviços;4.5",
        "02622;50;Efetuar o atendimento ao cliente;4.5",
        "02681;25;Processar a venda através de meios interativos e/ou digitais;2.25",
        "02682;25;Efetuar o serviço pós-venda e tratar as reclamações;2.25",
        "02683;25;Implementar estratégias de fidelização de clientes;2.25",
        "02684;25;Monitorizar a satisfação dos clientes;2.25",
        "02685;50;Gerir informação sobre os clientes e fornecedores;4.5",
        "02686;50;Implementar estratégias de marketing;4.5",
        "02687;50;Efetuar a exposição e reposição de produtos no ponto de venda;4.5",
        "02688;50;Organizar e dinamizar o espaço de venda;4.5",
        "02689;50;Implementar estratégias de publicidade e promoção;4.5",
        "02690;25;Argumentar na compra a fornecedores;2.25",
        "02691;50;Gerir a cadeia de abastecimento;4.5",
        "02692;50;Controlar os stocks em loja e armazém;4.5",
        "02693;25;Preparar e organizar a documentação comercial;2.25",
        "02694;25;Realizar mapas previsionais de vendas e de custos;2.25",
        "02695;50;Analisar os principais mapas financeiros da empresa;4.5",
        "02696;50;Interagir em língua estrangeira no setor do comércio e serviços;4.5",
        "02697;50;Organizar e participar em feiras e eventos;4.5",
        "02698;50;Gerir a loja e-commerce;4.5",
        "02699;25;Conceber e elaborar montras no espaço comercial físico;2.25",
        "02700;25;Aplicar as normas de higiene e segurança alimentar;2.25"}
        ' "341" and "Comércio" are the same literals in all four subs; only the reference code and
        ' designation change, so the reference passed here must match the sub it sits in.
        Utils.CriaUCsSeNaoExiste(listaUCs, versaoAtualizacao, "341", "341RA107", "Comércio", designacao)

    End Sub
    ''' <summary>
    ''' Same pattern as the 341RA107 sub, for reference 341RA108 with its own designation and list.
    ''' </summary>
    Public Shared Sub CriaAreaUC_341_341RA108(ByVal versaoAtualizacao As String)
        Dim designacao As String = ""

        designacao = "Técnico/a de Logística"

        ' 31 entries, again ascending by code with the same four-field layout. Codes 00031, 00033,
        ' 00034 and 01155 also appear in each of the other three lists with identical fields, so
        ' an edit to one of those shared entries should be repeated in every list that holds it.
        ' Code 00032 is the only one of the opening five that this list leaves out.
        Dim listaUCs = New List(Of String) From {"00031;50;Criar e desenvolver ideias de negócio;4.5",
        "00033;50;Comunicar e interagir em contexto profissional;4.5",
        "00034;50;Colaborar e trabalhar em equipa;4.5",
        "01155;25;Prestar informação sobre o setor do comércio e serviços;2.25",
        "01803;50;Planear a receção e a alocação das mercadorias em armazém;4.5",
        "01806;25;Implementar procedimentos administrativos de receção de mercadorias;2.25",
        "01810;50;Implementar estratégias de gestão de stocks na logística;4.5",
        "01818;50;Articular as estratégias de marketing com os processos logísticos;4.5",
        "02701;50;Utilizar sistemas de gestão de stocks;4.5",
        "02702;50;Executar o processo de armazenagem da mercadoria em armazém;4.5",
        "02703;25;Operar máquinas e equipamentos de armazém;2.25",
        "02704;25;Movimentar e operar empilhadores;2.25",
        "02705;50;Preparar encomendas;4.5",
        "02706;50;Proceder à expedição de mercadorias;4.5",
        "02707;25;Realizar a arrumação, proteção e acondicionamento da carga no transporte;2.25",
        "02708;25;Executar o fecho administrativo das mercadorias expedidas;2.25",
        "02709;25;Monitorizar o stock em armazém;2.25",
        "02710;50;Monitorizar indicadores de operações logísticas;4.5",
        "02711;50;Implementar a política de serviço ao cliente;4.5",
        "02712;25;Implementar as normas de segurança e saúde no trabalho na logística;2.25",
        "02713;50;Implementar medidas de prevenção de quebras nas operações logísticas;4.5",
        "02714;50;Planear rotas de transporte de mercadorias;4.5",
        "02715;50;Selecionar transportes para as operações logísticas;4.5",
        "02716;25;Adotar práticas de sustentabilidade na logística;2.25",
        "02717;50;Interagir em inglês em contexto logístico;4.5",
        "02718;50;Interagir em língua estrangeira na logística;4.5",
        "02719;25;Atuar em situações de segurança de pessoas e bens em logística;2.25",
        "02720;50;Avaliar a qualidade na logística;4.5",
        "02721;25;Utilizar tecnologias de informação na logística;2.25",
        "02722;50;Implementar estratégias de logística verde e inversa;4.5",
        "02723;50;Adotar práticas de gestão da qualidade em logística;4.5"}
        ' Submits the 341RA108 list; the area arguments match the other subs and only the
        ' reference and designation differ.
        Utils.CriaUCsSeNaoExiste(listaUCs, versaoAtualizacao, "341", "341RA108", "Comércio", designacao)
    End Sub
    ''' <summary>
    ''' Same pattern again, for reference 341RA109.
    ''' </summary>
    Public Shared Sub CriaAreaUC_341_341RA109(ByVal versaoAtualizacao As String)
        Dim designacao As String = ""

        designacao = "Técnico/a de Vendas e Marketing"
        ' 34 entries in ascending code order. Several codes here also occur in the 341RA107 list,
        ' for instance 00279, 00290, 01154, 02683, 02689 and 02696, each with the same description
        ' and numbers there. Code 00291 here and code 00793 in the 341RA107 list are separate
        ' codes with near-identical wording, so they are distinct entries and not one shared unit.
        Dim listaUCs = New List(Of String) From {"00031;50;Criar e desenvolver ideias de negócio;4.5",
        "00032;50;Elaborar o plano de negócios;4.5",
        "00033;50;Comunicar e interagir em contexto profissional;4.5",
        "00034;50;Colaborar e trabalhar em equipa;4.5",
        "00077;25;Aplicar storytelling na comunicação;2.25",
        "00275;50;Planear e realizar estudos de mercado;4.5",
        "00277;50;Conceber e implementar a estratégia de marketing digital;4.5",
        "00279;25;Gerir os canais de comunicação digital;2.25",
        "00283;50;Definir e implementar estratégias de marketing automation;4.5",
        "00290;50;Implementar processos de CRM analytics;4.5",
        "00291;25;Aplicar técnicas de neuromarketing;2.25",
        "00790;25;Aplicar a inteligência emocional no processo de venda;2.25",
        "00791;25;Adotar práticas de sustentabilidade no setor do comércio e serviços;2.25",
        "00795;25;Implementar as normas de segurança e saúde no trabalho no setor do comércio e serviços;2.25",
        "00871;50;Gerir a carteira de clientes;4.5",
        "01154;50;Interagir em inglês no setor do comércio e serviços;4.5",
        "01155;25;Prestar informação sobre o setor do comércio e serviços;2.25",
        "01159;25;Realizar prospeção comercial e planear a venda através de meios físicos e digitais;2.25",
        "01160;25;Gerir reclamações e litígios em vendas;2.25",
        "01164;50;Coordenar a atividade das equipas de vendas;4.5",
        "01165;50;Gerir processos de sales automation;4.5",
        "01167;25;Implementar a estratégia de vendas e marketing em feiras e eventos;2.25",
        "01168;50;Adotar práticas de gestão da qualidade no setor do comércio e serviços;4.5",
        "02683;25;Implementar estratégias de fidelização de clientes;2.25",
        "02689;50;Implementar estratégias de publicidade e promoção;4.5",
        "02696;50;Interagir em língua estrangeira no setor do comércio e serviços;4.5",
        "02724;50;Conceber e implementar o plano de marketing;4.5",
        "02725;50;Controlar os resultados do plano de marketing;4.5",
        "02726;50;Conceber e implementar o plano de vendas;4.5",
        "02727;25;Controlar os resultados do plano de vendas;2.25",
        "02728;50;Negociar e vender o produto e/ou serviço em ambientes de business to business e/ou business to consumer;4.5",
        "02729;25;Realizar o processo administrativo da venda;2.25",
        "02730;25;Realizar as operações do serviço pós-venda;2.25",
        "02731;50;Realizar o aprovisionamento e controlo de stocks;4.5"}
        ' Submits the 341RA109 list under its own reference code and designation.
        Utils.CriaUCsSeNaoExiste(listaUCs, versaoAtualizacao, "341", "341RA109", "Comércio", designacao)
    End Sub


    ''' <summary>
    ''' Same pattern again, for reference 341RA110; it is the last sub the entry point calls.
    ''' </summary>
    Public Shared Sub CriaAreaUC_341_341RA110(ByVal versaoAtualizacao As String)
        Dim designacao As String = ""

        designacao = "Técnico/a de Visual Merchandising"
        ' 36 entries, the longest list in the file, in ascending code order. The opening run 00031
        ' to 00035 and 00077 matches the first six entries of the 341RA107 list exactly, and
        ' 00791, 00795, 01155 and 01168 also match that list. Codes 02732 to 02756 are contiguous
        ' and appear only here. Every entry still keeps the 50 with 4.5 and 25 with 2.25 pairing.
        Dim listaUCs = New List(Of String) From {"00031;50;Criar e desenvolver ideias de negócio;4.5",
        "00032;50;Elaborar o plano de negócios;4.5",
        "00033;50;Comunicar e interagir em contexto profissional;4.5",
        "00034;50;Colaborar e trabalhar em equipa;4.5",
        "00035;25;Desenvolver competências pessoais e criativas;2.25",
        "00077;25;Aplicar storytelling na comunicação;2.25",
        "00791;25;Adotar práticas de sustentabilidade no setor do comércio e serviços;2.25",
        "00795;25;Implementar as normas de segurança e saúde no trabalho no setor do comércio e serviços;2.25",
        "01155;25;Prestar informação sobre o setor do comércio e serviços;2.25",
        "01168;50;Adotar práticas de gestão da qualidade no setor do comércio e serviços;4.5",
        "01877;50;Aplicar princípios de desenho técnico;4.5",
        "02732;50;Conceber e aplicar elementos de identidade visual e de marca;4.5",
        "02733;50;Conceber elementos decorativos de suporte à exposição de produtos ou serviços;4.5",
        "02734;50;Expor produtos no espaço comercial;4.5",
        "02735;25;Analisar o mercado e as principais tendências de visual merchandising;2.25",
        "02736;50;Elaborar imagens estáticas para comunicação digital;4.5",
        "02737;50;Elaborar peças de comunicação gráfica para produção;4.5",
        "02738;50;Efetuar adereços com recurso a papel, cartão, tecido ou fibra têxtil;4.5",
        "02739;50;Efetuar adereços com recurso a madeira, aglomerado de madeira, plástico e metal;4.5",
        "02740;50;Projetar espaços de intervenção e áreas de exposição de produto;4.5",
        "02741;25;Instalar e operar sistemas de iluminação em espaços comerciais;2.25",
        "02742;25;Elaborar orçamentos de materiais e serviços;2.25",
        "02743;25;Aplicar técnicas de merchandising;2.25",
        "02744;50;Implementar planos de visual merchandising;4.5",
        "02745;25;Conceber produtos audiovisuais para comunicação de marca;2.25",
        "02746;50;Construir maquetes digitais em desenho 3D;4.5",
        "02747;50;Interagir em inglês na atividade do visual merchandiser;4.5",
        "02748;50;Interagir em língua estrangeira na atividade do visual merchandiser;4.5",
        "02749;50;Elaborar desenhos plásticos e conceptuais aplicados ao visual merchandising;4.5",
        "02750;50;Criar e gerir suportes expositivos com recurso a meios audiovisuais;4.5",
        "02751;50;Executar fotografias e produzir vídeos promocionais;4.5",
        "02752;50;Conceber e executar projetos de cenografia e de composição visual;4.5",
        "02753;25;Implementar plano de visual merchandising para loja histórica;2.25",
        "02754;25;Implementar plano de visual merchandising para pop-up store;2.25",
        "02755;25;Implementar plano de visual merchandising para gamas premium;2.25",
        "02756;50;Expor produtos no espaço comercial com recurso a realidade virtual e a realidade aumentada;4.5"}
        ' Final call of the sequence; the list built above is passed unchanged with reference
        ' 341RA110.
        Utils.CriaUCsSeNaoExiste(listaUCs, versaoAtualizacao, "341", "341RA110", "Comércio", designacao)
    End Sub
End Class
