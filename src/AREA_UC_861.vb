' Registers the two qualifications of area 861 by passing a list of code;number;title;decimal
' strings for each to Utils.CriaUCsSeNaoExiste. CriaAreaUC_861 calls CriaAreaUC_861_861RA169 first
' and CriaAreaUC_861_861RA102 second, which is not the numeric order of the qualification codes,
' and forwards versaoAtualizacao unchanged to both. Ten codes in the 025xx range appear in both
' lists with identical fields, so the second call passes rows that the first call has already
' passed. As in the other areas, each decimal equals the number times 0.09.
Imports InovarMais.Core

Public Class AREA_UC_861

    ''' <summary>
    ''' The calls are sequential and nothing is caught, so an exception raised while the 861RA169
    ''' list is handled stops CriaAreaUC_861_861RA102 from running. Swapping the two lines changes
    ''' which qualification's rows, including the ten shared ones, are passed first.
    ''' </summary>
    Public Shared Sub CriaAreaUC_861(versaoAtualizacao As String)
        CriaAreaUC_861_861RA169(versaoAtualizacao)
        CriaAreaUC_861_861RA102(versaoAtualizacao)
    End Sub

    ''' <summary>
    ''' Handles "Técnico/a de Proteção Civil" with 33 rows in ascending code order: 00033, 01608,
    ''' the ten codes shared with 861RA102, 03114, and the 20 consecutive codes 04236 to 04255.
    ''' </summary>
    Public Shared Sub CriaAreaUC_861_861RA169(versaoAtualizacao As String)
        ' The 50 rows, such as "04238;50;Colaborar na análise e avaliação de riscos;4.5", give 50
        ' × 0.09 = 4.5, and the 25 rows give 2.25. Codes 03114 and 04255 are separate rows with
        ' similar titles about spreadsheets, and both go in the list.
        Utils.CriaUCsSeNaoExiste(New List(Of String) From {
            "00033;50;Comunicar e interagir em contexto profissional;4.5",
            "01608;50;Desenvolver uma base de dados relacional;4.5",
            "02542;25;Controlar os fenómenos da combustão, propagação e extinção;2.25",
            "02555;50;Escorar partes de edifícios com sistemas em madeira;4.5",
            "02558;25;Inspecionar sistemas e equipamentos de proteção contra incêndio;2.25",
            "02566;25;Deslocar-se em espaços rurais com recurso a cartografia;2.25",
            "02567;25;Atender e relacionar-se com o público;2.25",
            "02568;25;Aplicar os primeiros socorros psicológicos a vítimas;2.25",
            "02571;25;Conduzir veículos de forma defensiva;2.25",
            "02572;25;Conduzir veículos em marcha de urgência;2.25",
            "02574;25;Aplicar os primeiros socorros a vítimas;2.25",
            "02575;25;Conduzir veículos ligeiros fora de estrada;2.25",
            "03114;25;Organizar informação e tratar dados com folhas de calculo;2.25",
            "04236;50;Atuar de acordo com os diplomas legais e regulamentares e a organização institucional;4.5",
            "04237;25;Atuar de acordo com as normas de segurança e saúde na atividade de Proteção Civil;2.25",
            "04238;50;Colaborar na análise e avaliação de riscos;4.5",
            "04239;50;Atuar conforme os procedimentos administrativos em vigor;4.5",
            "04240;50;Participar na elaboração dos planos de emergência de proteção civil;4.5",
            "04241;50;Manter atualizados os registos dos meios e recursos mobilizáveis para as operações de proteção civil;4.5",
            "04242;50;Utilizar ferramentas de apoio à decisão;4.5",
            "04243;50;Manter atualizada a informação sobre acidentes e incidentes verificados no território;4.5",
            "04244;50;Colaborar no planeamento e execução do apoio logístico às operações de proteção civil;4.5",
            "04245;25;Participar na elaboração dos planos de coordenação de proteção civil;2.25",
            "04246;25;Explorar as diferentes redes rádio aplicáveis;2.25",
            "04247;25;Colaborar no levantamento das necessidades de equipamentos de telecomunicações e outros recursos tecnológicos;2.25",
            "04248;25;Contribuir para a operacionalização e acionamento de sistemas de alerta e aviso;2.25",
            "04249;50;Preparar e executar exercícios e simulacros de proteção civil;4.5",
            "04250;50;Acionar e gerir zonas de concentração e apoio à população;4.5",
            "04251;50;Articular instrumentos de gestão territorial com medidas de prevenção e redução de risco;4.5",
            "04252;25;Colaborar na segurança contra incêndio em edifícios;2.25",
            "04253;25;Realizar ações de sensibilização, formação e informação pública;2.25",
            "04254;25;Participar na implementação dos programas específicos na área da proteção civil;2.25",
            "04255;25;Gerir informação e tratar dados utilizando folhas de cálculo;2.25"
        }, versaoAtualizacao, "861", "861RA169", "Proteção de Pessoas e Bens", "Técnico/a de Proteção Civil")
    End Sub

    ''' <summary>
    ''' Handles "Bombeiro/a" with 39 rows that are exactly the consecutive codes 02539 to 02577 with
    ''' none skipped, so the ten rows shared with 861RA169 sit inside this run.
    ''' </summary>
    Public Shared Sub CriaAreaUC_861_861RA102(versaoAtualizacao As String)
        ' Shared rows such as "02542;25;Controlar os fenómenos da combustão, propagação e
        ' extinção;2.25" must keep the same number, title and decimal as in 861RA169 for the two
        ' lists to stay consistent. Both calls also pass the same area code "861" and area name
        ' "Proteção de Pessoas e Bens".
        Utils.CriaUCsSeNaoExiste(New List(Of String) From {
            "02539;25;Atuar de acordo com a cultura, os regulamentos e a organização institucional;2.25",
            "02540;25;Atuar com recurso a tecnologias de base para o desempenho da atividade de bombeiro;2.25",
            "02541;25;Implementar as normas de segurança e saúde na atividade de bombeiro;2.25",
            "02542;25;Controlar os fenómenos da combustão, propagação e extinção;2.25",
            "02543;50;Analisar a disposição construtiva de edifícios e redes técnicas associadas;4.5",
            "02544;50;Manobrar bombas e linhas de mangueira;4.5",
            "02545;50;Manobrar escadas para acesso alternativo;4.5",
            "02546;50;Extinguir incêndios em edifícios e estruturas similares;4.5",
            "02547;50;Ventilar espaços confinados e edifícios;4.5",
            "02548;50;Localizar, proteger e evacuar vítimas;4.5",
            "02549;25;Sobreviver quando encurralado;2.25",
            "02550;50;Extinguir incêndios em espaços rurais e na interface urbano-rural;4.5",
            "02551;25;Abordar e reanimar vítimas de doença súbita;2.25",
            "02552;25;Abordar vítimas de emergência médica e de trauma em ambiente pré-hospitalar;2.25",
            "02553;25;Salvar vítimas em ambiente rodoviário;2.25",
            "02554;25;Desencarcerar vítimas em ambiente rodoviário;2.25",
            "02555;50;Escorar partes de edifícios com sistemas em madeira;4.5",
            "02556;50;Salvar vítimas com recurso a técnicas de grande ângulo;4.5",
            "02557;25;Controlar derrames de matérias perigosas com equipamentos elementares;2.25",
            "02558;25;Inspecionar sistemas e equipamentos de proteção contra incêndio;2.25",
            "02559;25;Integrar formaturas e participar em cerimónias;2.25",
            "02560;50;Desenvolver a condição física geral;4.5",
            "02561;50;Efetuar trabalhos de prevenção em espaços rurais;4.5",
            "02562;50;Executar técnicas de fogo controlado;4.5",
            "02563;25;Extinguir incêndios em meios de transporte e locais de risco agravado;2.25",
            "02564;25;Intervir em operações de proteção civil;2.25",
            "02565;25;Verificar os aspetos organizativos e jurídicos da carreira de bombeiro;2.25",
            "02566;25;Deslocar-se em espaços rurais com recurso a cartografia;2.25",
            "02567;25;Atender e relacionar-se com o público;2.25",
            "02568;25;Aplicar os primeiros socorros psicológicos a vítimas;2.25",
            "02569;25;Operar equipamentos em centrais de telecomunicações;2.25",
            "02570;50;Conduzir embarcações de socorro;4.5",
            "02571;25;Conduzir veículos de forma defensiva;2.25",
            "02572;25;Conduzir veículos em marcha de urgência;2.25",
            "02573;50;Conduzir veículos pesados fora de estrada;4.5",
            "02574;25;Aplicar os primeiros socorros a vítimas;2.25",
            "02575;25;Conduzir veículos ligeiros fora de estrada;2.25",
            "02576;50;Desenvolver o sistema neuromuscular;4.5",
            "02577;50;Desenvolver amplitude articular;4.5"
        }, versaoAtualizacao, "861", "861RA102", "Proteção de Pessoas e Bens", "Bombeiro/a")
    End Sub
End Class
