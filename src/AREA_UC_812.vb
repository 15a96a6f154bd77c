''' <summary>
''' Sends two fixed lists of semicolon-delimited entries to Utils.CriaUCsSeNaoExiste under area code
''' "812": one for reference code "812RA145" and one for "812RA177". Both use the area name "Turismo
''' e Lazer", and each has its own qualification title. CriaAreaUC_812 calls the two builders in
''' that order with one shared versaoAtualizacao value, and the builders keep no shared state. The
''' entries use the same four-field layout as area 811. Several codes, such as 00031, 00038 and
''' 00379, appear here with the same text as in the 811 lists.
''' </summary>
Public Class AREA_UC_812

    ''' <summary>
    ''' Entry point for the area: one call covers both reference codes. Each builder remains public
    ''' and can also be called alone.
    ''' </summary>
    Public Shared Sub CriaAreaUC_812(versaoAtualizacao As String)
        CriaAreaUC_812_812RA145(versaoAtualizacao)
        CriaAreaUC_812_812RA177(versaoAtualizacao)
    End Sub

    ''' <summary>
    ''' Builds the "812RA145" list. Each line holds the code, a whole number of 50 or 25, the
    ''' description and a decimal of 4.5 or 2.25. The decimal is always the whole number times 0.09,
    ''' for example 25 × 0.09 = 2.25. The codes run in ascending order from the 000xx entries
    ''' through 00379, 00433 and 00593, then the block 03611–03633.
    ''' </summary>
    Public Shared Sub CriaAreaUC_812_812RA145(versaoAtualizacao As String)
        Dim listaUCs As List(Of String)
        ' Codes 00044 and 00071 have similar descriptions, one in English and one in a foreign
        ' language, but they are distinct codes and both are kept. Removing one does not affect
        ' the other entry.
        listaUCs = New List(Of String) From {
        "00031;50;Criar e desenvolver ideias de negócio;4.5",
        "00032;50;Elaborar o plano de negócios;4.5",
        "00033;50;Comunicar e interagir em contexto profissional;4.5",
        "00034;50;Colaborar e trabalhar em equipa;4.5",
        "00038;25;Prestar informação sobre o setor do turismo;2.25",
        "00044;50;Interagir em inglês no serviço de informação turística;4.5",
        "00055;25;Atuar em situações de segurança de pessoas e bens em hotelaria e restauração;2.25",
        "00056;25;Implementar os requisitos do turismo acessível e inclusivo;2.25",
        "00062;25;Prestar assistência a clientes em campo de golfe;2.25",
        "00063;25;Prestar informação sobre o turismo de saúde e bem-estar;2.25",
        "00071;50;Interagir em língua estrangeira no serviço de informação turística;4.5",
        "00379;50;Comunicar em Língua Gestual Portuguesa;4.5",
        "00433;25;Gerir e tratar reclamações;2.25",
        "00593;25;Implementar as regras de cortesia, etiqueta e protocolo no atendimento ao cliente;2.25",
        "03611;25;Analisar a oferta e a procura do mercado turístico;2.25",
        "03612;50;Criar programas turísticos para diferentes tipos de cliente;4.5",
        "03613;25;Criar itinerários turísticos;2.25",
        "03614;50;Organizar e comercializar viagens;4.5",
        "03615;50;Aplicar as tecnologias digitais na promoção, comercialização e criação de experiências turísticas diferenciadas;4.5",
        "03616;25;Adotar as normas reguladoras da atividade turística;2.25",
        "03617;50;Adotar práticas de gestão de qualidade nos serviços turísticos;4.5",
        "03618;25;Efetuar a prospeção, análise e acompanhamento turístico;2.25",
        "03619;50;Executar o serviço de acolhimento em empreendimentos turísticos;4.5",
        "03620;50;Executar o serviço de atendimento e informação em empresas turísticas;4.5",
        "03621;50;Executar o serviço de receção em alojamentos turísticos;4.5",
        "03622;50;Implementar estratégias de marketing turístico;4.5",
        "03623;50;Promover o território como destino turístico;4.5",
        "03624;25;Implementar ações de comunicação organizacional;2.25",
        "03625;25;Promover e divulgar serviços e produtos turísticos em canais digitais;2.25",
        "03626;25;Promover serviços e produtos turísticos;2.25",
        "03627;25;Implementar estratégias de comunicação e relações públicas no turismo;2.25",
        "03628;50;Negociar e vender produtos e serviços turísticos;4.5",
        "03629;25;Implementar as normas de segurança e saúde no trabalho no setor do turismo;2.25",
        "03630;25;Atuar em situações de emergência no turismo;2.25",
        "03631;50;Criar e operacionalizar atividades de animação turística;4.5",
        "03632;25;Produzir um evento turístico;2.25",
        "03633;25;Implementar as regras do protocolo oficial português;2.25"
        }
        ' The area code "812" repeats the first three characters of the reference code, as with
        ' "811" in the other area. The area name passed here differs from the one used there.
        Utils.CriaUCsSeNaoExiste(listaUCs, versaoAtualizacao, "812", "812RA145", "Turismo e Lazer",
                                 "Técnico/a de Turismo")
    End Sub

    ''' <summary>
    ''' Builds the "812RA177" list in the same format. It shares 03615 and 03628 with 812RA145, with
    ''' identical text, and adds the contiguous block 04467–04482. The codes remain in ascending
    ''' order with no duplicates.
    ''' </summary>
    Public Shared Sub CriaAreaUC_812_812RA177(versaoAtualizacao As String)
        Dim listaUCs As List(Of String)
        ' The entry for 00375 is built by joining strings with ChrW(&HA0). This inserts the
        ' non-breaking space U+00A0 between "cliente" and "no", so the description differs
        ' character for character from the same words joined by an ordinary space. An edit must
        ' keep that character to produce the same string. Its text is close to that of 00593 in
        ' 812RA145, but the two are separate codes.
        listaUCs = New List(Of String) From {
        "00031;50;Criar e desenvolver ideias de negócio;4.5",
        "00032;50;Elaborar o plano de negócios;4.5",
        "00033;50;Comunicar e interagir em contexto profissional;4.5",
        "00034;50;Colaborar e trabalhar em equipa;4.5",
        "00035;25;Desenvolver competências pessoais e criativas;2.25",
        "00038;25;Prestar informação sobre o setor do turismo;2.25",
        "00056;25;Implementar os requisitos do turismo acessível e inclusivo;2.25",
        "00066;25;Aplicar a expressividade corporal em contexto profissional;2.25",
        "00067;25;Aplicar a escrita criativa em contexto profissional;2.25",
        "00068;25;Aplicar a expressão dramática em contexto profissional;2.25",
        "00077;25;Aplicar storytelling na comunicação;2.25",
        "00083;25;Avaliar informação climatológica, meteorológica e atmosférica em programas de turismo de natureza e aventura;2.25",
        "00092;50;Interagir em inglês em programas de animação turística;4.5",
        "00093;50;Interagir em língua estrangeira em programas de animação turística;4.5",
        "00375;25;Implementar as regras de cortesia, etiqueta e protocolo no atendimento ao cliente" & ChrW(&HA0) & "no turismo;2.25",
        "00378;50;Criar atividades e programas de animação turística;4.5",
        "00379;50;Comunicar em Língua Gestual Portuguesa;4.5",
        "00774;25;Organizar e gerir a informação sobre o turismo como atividade económica;2.25",
        "00898;50;Prestar informação e divulgar o património cultural;4.5",
        "00901;50;Adotar práticas de gestão da qualidade nos serviços turísticos;4.5",
        "03615;50;Aplicar as tecnologias digitais na promoção, comercialização e criação de experiências turísticas diferenciadas;4.5",
        "03628;50;Negociar e vender produtos e serviços turísticos;4.5",
        "04467;50;Adotar as normas reguladoras das atividades e dos programas de animação turística;4.5",
        "04468;25;Implementar os requisitos de atuação profissional no contexto de animação turística;2.25",
        "04469;50;Prestar informação sobre Portugal e as suas regiões como destino turístico;4.5",
        "04470;25;Planear e organizar programas de animação turística;2.25",
        "04471;50;Organizar e dinamizar grupos em programas de animação turística;4.5",
        "04472;50;Prestar informação e divulgar a paisagem e os valores naturais;4.5",
        "04473;25;Utilizar as técnicas de orientação e navegação no terreno em programas de animação turística;2.25",
        "04474;50;Organizar, acompanhar e avaliar atividades de animação turística cultural;4.5",
        "04475;50;Organizar, acompanhar e avaliar atividades de animação turística de descoberta do património etnográfico;4.5",
        "04476;50;Organizar, acompanhar e avaliar caminhadas turísticas e outras atividades pedestres;4.5",
        "04477;50;Organizar, acompanhar e avaliar passeios turísticos e outras atividades em bicicleta;4.5",
        "04478;25;Promover e divulgar programas de animação turística;2.25",
        "04479;25;Realizar as reservas de programas de animação turística;2.25",
        "04480;25;Atender o cliente e prestar informação sobre programas de animação turística;2.25",
        "04481;25;Prestar o serviço de acompanhamento e de assistência ao cliente;2.25",
        "04482;25;Atuar em situações de emergência em programas de animação turística;2.25"
        }
        ' Same area code and area name as the 812RA145 call. Only the list, the reference code and
        ' the qualification title change.
        Utils.CriaUCsSeNaoExiste(listaUCs, versaoAtualizacao, "812", "812RA177", "Turismo e Lazer",
                                 "Técnico/a de Animação Turística")
    End Sub

End Class
