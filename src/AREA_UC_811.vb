''' <summary>
''' Sends two fixed lists of semicolon-delimited entries to Utils.CriaUCsSeNaoExiste under area code
''' "811": one for reference code "811RA002" and one for "811RA144", each with the area name and its
''' own qualification title. CriaAreaUC_811 is the entry point and runs the two builders one after
''' the other, giving both the same versaoAtualizacao string. Each builder creates and owns its own
''' list and shares no state with the other. The strings are not split or checked here; Utils
''' receives them whole. A code and its text can appear in both lists, because each reference code
''' gets a complete list of its own.
''' </summary>
Public Class AREA_UC_811

    ''' <summary>
    ''' Entry point for the whole area: one call covers both reference codes. The two builders are
    ''' also public, so either one can be run alone with a chosen version string.
    ''' </summary>
    Public Shared Sub CriaAreaUC_811(versaoAtualizacao As String)
        CriaAreaUC_811_811RA002(versaoAtualizacao)
        ' Runs after the 811RA002 builder with the same version string. No value passes from the
        ' first call to the second, so the two calls stay independent apart from their order.
        CriaAreaUC_811_811RA144(versaoAtualizacao)
    End Sub

    ''' <summary>
    ''' Builds the list for reference code "811RA002". Each string has four fields separated by
    ''' semicolons: a five-digit code kept as text with its leading zeros, a whole number, the
    ''' description, and a decimal number written with a period. In every entry the fourth field is
    ''' the second times 0.09, so 50 goes with 4.5 and 25 goes with 2.25. Neither number is computed
    ''' from the other here, so a new line has to carry both.
    ''' </summary>
    Public Shared Sub CriaAreaUC_811_811RA002(versaoAtualizacao As String)
        Dim listaUCs As List(Of String)
        ' The entries are in ascending code order and no code appears twice. A description must
        ' not contain a semicolon, because that would give the line a fifth field.
        listaUCs = New List(Of String) From {
        "00031;50;Criar e desenvolver ideias de negócio;4.5",
        "00032;50;Elaborar o plano de negócios;4.5",
        "00033;50;Comunicar e interagir em contexto profissional;4.5",
        "00034;50;Colaborar e trabalhar em equipa;4.5",
        "00038;25;Prestar informação sobre o setor do turismo;2.25",
        "00039;25;Implementar as normas de segurança e saúde no trabalho em hotelaria e restauração;2.25",
        "00040;50;Atender o cliente no serviço de receção hoteleira;4.5",
        "00041;50;Efetuar e gerir reservas da unidade hoteleira;4.5",
        "00042;50;Planear e executar a limpeza e arrumação da área de clientes da unidade hoteleira;4.5",
        "00043;50;Planear e executar a limpeza e arrumação das áreas públicas e internas da unidade hoteleira;4.5",
        "00044;50;Interagir em inglês no serviço de informação turística;4.5",
        "00045;50;Efetuar o check-in e o check-out em hotelaria;4.5",
        "00046;25;Prestar assistência a clientes com necessidades especiais no serviço de andares;2.25",
        "00047;25;Gerir reclamações dos clientes em hotelaria e restauração;2.25",
        "00048;50;Informar e apoiar o cliente na realização de atividades turísticas;4.5",
        "00049;50;Organizar e executar o serviço de lavandaria e rouparia da unidade hoteleira;4.5",
        "00050;50;Interagir em inglês no serviço de alojamento hoteleiro;4.5",
        "00051;50;Executar os procedimentos administrativos e de night auditor;4.5",
        "00052;50;Gerir stocks nos serviços de andares e de lavandaria;4.5",
        "00053;50;Promover e vender produtos e serviços da unidade hoteleira;4.5",
        "00054;25;Atuar em situações de emergência em hotelaria e restauração;2.25",
        "00055;25;Atuar em situações de segurança de pessoas e bens em hotelaria e restauração;2.25",
        "00056;25;Implementar os requisitos do turismo acessível e inclusivo;2.25",
        "00057;25;Coordenar equipas em hotelaria e restauração;2.25",
        "00058;25;Preparar e servir pequenos-almoços;2.25",
        "00059;50;Adotar práticas de gestão da qualidade em hotelaria;4.5",
        "00060;25;Prestar informação sobre a atividade turística de golfe;2.25",
        "00061;25;Gerir sistemas de reservas em campos de golfe;2.25",
        "00062;25;Prestar assistência a clientes em campo de golfe;2.25",
        "00063;25;Prestar informação sobre o turismo de saúde e bem-estar;2.25",
        "00064;25;Gerir o agendamento de tratamentos em SPA e centros de estética e bem-estar;2.25",
        "00065;25;Prestar assistência a clientes em SPA e centros de estética e bem-estar;2.25",
        "00066;25;Aplicar a expressividade corporal em contexto profissional;2.25",
        "00067;25;Aplicar a escrita criativa em contexto profissional;2.25",
        "00068;25;Aplicar a expressão dramática em contexto profissional;2.25",
        "00069;25;Implementar as normas do setor da hotelaria e restauração;2.25",
        "00070;50;Interagir em língua estrangeira no serviço de alojamento hoteleiro;4.5",
        "00071;50;Interagir em língua estrangeira no serviço de informação turística;4.5",
        "00072;50;Gerir o tarifário da unidade hoteleira;4.5",
        "00073;50;Efetuar o serviço de lavandaria e rouparia;4.5",
        "00074;50;Gerir e organizar os serviços de andares e lavandaria;4.5",
        "00075;50;Coordenar o serviço de andares;4.5",
        "00076;50;Coordenar o serviço de lavandaria e rouparia;4.5"
        }
        ' Passes the list, the version string, the area code, the reference code, the area name
        ' and the qualification title, in that order. The area code "811" repeats the first three
        ' characters of "811RA002", and the same pattern holds for every call in this area.
        Utils.CriaUCsSeNaoExiste(listaUCs, versaoAtualizacao, "811", "811RA002", "Hotelaria e Restauração",
                                 "Técnico/a de Alojamento Hoteleiro")
    End Sub

    ''' <summary>
    ''' Builds the "811RA144" list in the same four-field format and with the same 50-to-4.5 and
    ''' 25-to-2.25 pairing. It reuses several codes from the 811RA002 list, such as 00031, 00032 and
    ''' 00034, with identical text. Code 00033 is in 811RA002 but not here, so the two lists overlap
    ''' only in part.
    ''' </summary>
    Public Shared Sub CriaAreaUC_811_811RA144(versaoAtualizacao As String)
        Dim listaUCs As List(Of String)
        ' The codes jump from 00077 to 00379, then to 00595 and 00596, 01999, the block
        ' 02001–02005 and the block 03576–03610. The list stays in ascending order across those
        ' gaps, and each code occurs only once.
        listaUCs = New List(Of String) From {
        "00031;50;Criar e desenvolver ideias de negócio;4.5",
        "00032;50;Elaborar o plano de negócios;4.5",
        "00034;50;Colaborar e trabalhar em equipa;4.5",
        "00035;25;Desenvolver competências pessoais e criativas;2.25",
        "00038;25;Prestar informação sobre o setor do turismo;2.25",
        "00039;25;Implementar as normas de segurança e saúde no trabalho em hotelaria e restauração;2.25",
        "00054;25;Atuar em situações de emergência em hotelaria e restauração;2.25",
        "00055;25;Atuar em situações de segurança de pessoas e bens em hotelaria e restauração;2.25",
        "00056;25;Implementar os requisitos do turismo acessível e inclusivo;2.25",
        "00058;25;Preparar e servir pequenos-almoços;2.25",
        "00066;25;Aplicar a expressividade corporal em contexto profissional;2.25",
        "00067;25;Aplicar a escrita criativa em contexto profissional;2.25",
        "00068;25;Aplicar a expressão dramática em contexto profissional;2.25",
        "00069;25;Implementar as normas do setor da hotelaria e restauração;2.25",
        "00077;25;Aplicar storytelling na comunicação;2.25",
        "00379;50;Comunicar em Língua Gestual Portuguesa;4.5",
        "00595;25;Aconselhar vinhos e orientar o cliente na escolha;2.25",
        "00596;25;Implementar os princípios de nutrição e dietética;2.25",
        "01999;25;Preparar e executar confeções de cozinha;2.25",
        "02001;25;Executar Mixologia no serviço de bar;2.25",
        "02002;50;Preparar e confecionar acepipes, sopas, entradas, ovos e massas;4.5",
        "02003;50;Preparar e confecionar peixes, mariscos e os seus acompanhamentos ou guarnições;4.5",
        "02004;50;Preparar e confecionar carnes, aves, caça e os seus acompanhamentos ou guarnições;4.5",
        "02005;50;Preparar e confecionar massas base, recheios, cremes e molhos de pastelaria;4.5",
        "03576;25;Planear e organizar a produção de cozinha;2.25",
        "03577;25;Preparar e confecionar molhos e fundos de cozinha;2.25",
        "03578;50;Interagir em inglês no serviço de cozinha e de restaurante/bar;4.5",
        "03579;25;Gerir aprovisionamentos e controlar custos;2.25",
        "03580;50;Atender o cliente e gerir reclamações na restauração;4.5",
        "03581;25;Planear e executar o serviço casual de restaurante/bar;2.25",
        "03582;50;Planear e executar o serviço de bebidas simples;4.5",
        "03583;50;Interagir em língua estrangeira no serviço de cozinha e de restaurante/bar;4.5",
        "03584;25;Implementar regras de higiene e segurança alimentar em hotelaria e restauração;2.25",
        "03585;25;Conservar matérias-primas alimentares;2.25",
        "03586;50;Preparar e confecionar iguarias da cozinha e doçaria tradicional portuguesa;4.5",
        "03587;25;Preparar e confecionar pastelaria de sobremesa;2.25",
        "03588;50;Preparar e confecionar iguarias da gastronomia do Mundo;4.5",
        "03589;25;Implementar novas tendências na cozinha;2.25",
        "03590;25;Confecionar produtos sustentáveis;2.25",
        "03591;50;Planear e executar serviços especiais de cozinha;4.5",
        "03592;25;Planear e confecionar pastelaria internacional;2.25",
        "03593;25;Planear e confecionar massas básicas de panificação;2.25",
        "03594;25;Planear e confecionar Cake Design;2.25",
        "03595;25;Planear e confecionar cozinha alternativa;2.25",
        "03596;25;Planear e confecionar cozinha criativa;2.25",
        "03597;25;Planear e confecionar massas especiais de panificação;2.25",
        "03598;25;Planear e elaborar cartas e menus na restauração;2.25",
        "03599;50;Planear e executar o serviço clássico de restaurante/bar;4.5",
        "03600;50;Planear e executar o serviço de vinhos;4.5",
        "03601;50;Planear e executar o serviço de bebidas compostas;4.5",
        "03602;50;Preparar e executar arte cisória;4.5",
        "03603;50;Preparar e executar confeções de sala à vista do cliente;4.5",
        "03604;50;Preparar e organizar serviços especiais;4.5",
        "03605;25;Executar técnicas de flair no serviço de bar;2.25",
        "03606;25;Executar técnicas de barista;2.25",
        "03607;25;Executar corte e serviço de presunto, enchidos e queijos;2.25",
        "03608;25;Preparar e servir bebidas de cafetaria;2.25",
        "03609;25;Executar o serviço à carta;2.25",
        "03610;25;Preparar e servir refeições ligeiras;2.25"
        }
        ' Same call shape, area code and area name as the 811RA002 call. Only the list, the
        ' reference code and the qualification title differ between the two calls.
        Utils.CriaUCsSeNaoExiste(listaUCs, versaoAtualizacao, "811", "811RA144", "Hotelaria e Restauração",
                                 "Técnico/a de Cozinha e Restauração")
    End Sub
End Class
