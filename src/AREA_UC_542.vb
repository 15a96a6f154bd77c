''' <summary>
''' Registers two lists of UC entries for area 542, one per referential code, by building each list
''' in memory and passing it to Utils.CriaUCsSeNaoExiste. CriaAreaUC_542 is the entry point: it runs
''' the 542RA134 list first, then the 542RA156 list, and hands each the same versaoAtualizacao
''' unchanged. The two builders share no state. Each creates its own list, fills it in source order
''' and makes one call at the end. The codes 00031, 00032 and 00034 appear in both lists, and each
''' has the same hours, name and final value in both.
''' </summary>
Public Class AREA_UC_542
    ''' <summary>
    ''' Calls the two builders one after the other, so the 542RA134 list reaches Utils before the
    ''' 542RA156 list. A new referential for this area would need its own builder and a call added
    ''' here.
    ''' </summary>
    Public Shared Sub CriaAreaUC_542(versaoAtualizacao As String)
        CriaAreaUC_542_542RA134(versaoAtualizacao)
        CriaAreaUC_542_542RA156(versaoAtualizacao)
    End Sub

    ''' <summary>
    ''' Builds the list for referential 542RA134, whose qualification name is "Técnico/a de Design
    ''' de Moda", and passes it on in a single call.
    ''' </summary>
    Public Shared Sub CriaAreaUC_542_542RA134(versaoAtualizacao As String)
        ' A new list is created on every call, so running this method twice builds the same 43
        ' entries again rather than adding to an earlier list.
        Dim vUCs As New List(Of String)
        ' Each entry packs four fields separated by semicolons: a code padded with zeros to five
        ' digits, a whole number, a description, and a decimal with a period as separator. The
        ' decimal is 0.09 of the second field in every entry here. For example, 50 gives 4.5 and
        ' 25 gives 2.25. The description must not contain a semicolon, or it would split into
        ' extra fields.
        vUCs.Add("00031;50;Criar e desenvolver ideias de negócio;4.5")
        vUCs.Add("00032;50;Elaborar o plano de negócios;4.5")
        vUCs.Add("00033;50;Comunicar e interagir em contexto profissional;4.5")
        vUCs.Add("00034;50;Colaborar e trabalhar em equipa;4.5")
        vUCs.Add("00035;25;Desenvolver competências pessoais e criativas;2.25")
        vUCs.Add("00813;50;Adotar práticas de gestão da qualidade nos setores da moda;4.5")
        vUCs.Add("00930;50;Interagir em inglês no setor da moda;4.5")
        'Tronco Específico Referencial 
        vUCs.Add("03261;25;Desenhar objetos à vista;2.25")
        vUCs.Add("03262;25;Criar composições plásticas e cromáticas;2.25")
        vUCs.Add("03263;50;Integrar referências histórico-culturais em produtos de moda;4.5")
        vUCs.Add("03264;25;Acompanhar tendências de moda;2.25")
        vUCs.Add("03265;50;Criar projeto de moda para marca;4.5")
        vUCs.Add("03266;50;Ilustrar croquis de moda;4.5")
        vUCs.Add("03267;25;Conceber fichas e desenhos técnicos de produtos de moda;2.25")
        vUCs.Add("03268;50;Executar moldes base de corpo;4.5")
        vUCs.Add("03269;50;Participar na implementação de coleção de moda;4.5")
        vUCs.Add("03270;50;Criar imagens digitais de produtos de moda;4.5")
        vUCs.Add("03271;25;Transformar moldes base em moldes de peças de vestuário, calçado e acessórios de moda;2.25")
        vUCs.Add("03272;50;Utilizar as tecnologias da confeção;4.5")
        vUCs.Add("03273;50;Confecionar produtos de moda;4.5")
        vUCs.Add("03274;50;Projetar proposta de coleção sazonal;4.5")
        vUCs.Add("03275;50;Realizar modelação digital;4.5")
        vUCs.Add("03276;50;Criar projeto de design de moda;4.5")
        vUCs.Add("03277;25;Adotar princípios de design circular;2.25")
        vUCs.Add("03278;50;Executar protótipos de projeto criativo de design de moda;4.5")
        vUCs.Add("03279;25;Elaborar dossiê de propriedades e comportamento dos materiais têxteis;2.25")
        vUCs.Add("03280;25;Elaborar dossiê de propriedades e comportamento dos materiais não têxteis;2.25")
        vUCs.Add("03281;25;Pesquisar, relacionar e integrar elementos dos séculos XX e XXI nos produtos de moda;2.25")
        vUCs.Add("03282;25;Desenvolver projeto de malhas;2.25")
        vUCs.Add("03283;25;Criar design de superfície têxtil;2.25")
        vUCs.Add("03284;50;Desenvolver projeto de modelação 3D;4.5")
        vUCs.Add("03285;25;Elaborar coleção de calçado;2.25")
        vUCs.Add("03286;50;Executar protótipos de calçado;4.5")
        vUCs.Add("03287;25;Elaborar coleção de acessórios de moda;2.25")
        vUCs.Add("03288;50;Executar protótipos de acessórios de moda;4.5")
        vUCs.Add("03289;25;Elaborar coleção infantil;2.25")
        vUCs.Add("03290;50;Executar protótipos de coleção infantil;4.5")
        vUCs.Add("03291;25;Elaborar coleção de vestuário de trabalho;2.25")
        vUCs.Add("03292;50;Executar protótipos de vestuário de trabalho;4.5")
        vUCs.Add("03293;50;Confecionar peças de projeto comercial de moda;4.5")
        vUCs.Add("03294;25;Participar na apresentação de coleção em evento de moda;2.25")
        vUCs.Add("03295;25;Implementar as normas de segurança e saúde no trabalho em moda;2.25")
        vUCs.Add("03296;25;Atuar em situações de emergência no setor da moda;2.25")

        ' This call comes after every Add, so the whole list reaches Utils at once: 7 general
        ' entries plus 36 specific ones, 43 in all. The arguments are the version, the area code,
        ' the referential code, the area name and the qualification name. The area code "542" is
        ' the prefix of "542RA134".
        Utils.CriaUCsSeNaoExiste(vUCs, versaoAtualizacao, "542", "542RA134", "Indústrias do Têxtil, Vestuário, Calçado e Couro", "Técnico/a de Design de Moda")
    End Sub

    ''' <summary>
    ''' Builds the list for referential 542RA156, whose qualification name is "Modista de Atelier",
    ''' and uses the same entry format and final call as the 542RA134 builder.
    ''' </summary>
    Public Shared Sub CriaAreaUC_542_542RA156(versaoAtualizacao As String)
        Dim vUCs As New List(Of String)
        ' These first entries repeat 00031 and 00032 word for word from the 542RA134 list, and
        ' 00034 follows below. Entry 00033 is not in this list. Changing the name or hours of a
        ' shared code in only one list would leave the two lists out of step.
        vUCs.Add("00031;50;Criar e desenvolver ideias de negócio;4.5")
        vUCs.Add("00032;50;Elaborar o plano de negócios;4.5")
        vUCs.Add("00034;50;Colaborar e trabalhar em equipa;4.5")
        ' This is the first general entry here with 25 hours, and its last field is 2.25.
        vUCs.Add("00661;25;Coordenar equipas de trabalho;2.25")
        vUCs.Add("00716;50;Analisar materiais têxteis para o desenvolvimento de produtos de vestuário;4.5")
        vUCs.Add("00751;25;Implementar as normas de segurança e saúde no trabalho no setor do têxtil e do vestuário;2.25")
        vUCs.Add("00752;50;Interagir em inglês no setor do têxtil e do vestuário;4.5")
        vUCs.Add("00936;50;Pesquisar e analisar tendências de moda;4.5")
        vUCs.Add("01241;50;Adotar práticas de gestão da qualidade no setor do têxtil e do vestuário;4.5")
        vUCs.Add("01429;25;Produzir e organizar informação técnica do produto moda;2.25")
        'Tronco Específico Referencial 
        vUCs.Add("03952;25;Planear e organizar o trabalho no atelier;2.25")
        vUCs.Add("03953;25;Analisar o croqui técnico de peças de vestuário;2.25")
        vUCs.Add("03954;25;Regular as máquinas de costura;2.25")
        vUCs.Add("03955;50;Executar as operações de confeção de pormenores de vestuário;4.5")
        vUCs.Add("03956;50;Executar as técnicas de draping;4.5")
        vUCs.Add("03957;25;Realizar a modelação de saias;2.25")
        vUCs.Add("03958;50;Cortar e confecionar saias;4.5")
        vUCs.Add("03959;25;Realizar a modelação de blusas e camisas;2.25")
        vUCs.Add("03960;50;Cortar e confecionar blusas e camisas;4.5")
        vUCs.Add("03961;50;Realizar a modelação de vestidos;4.5")
        vUCs.Add("03962;50;Cortar e confecionar vestidos;4.5")
        vUCs.Add("03963;25;Realizar a modelação de calças;2.25")
        vUCs.Add("03964;50;Cortar e confecionar calças;4.5")
        vUCs.Add("03965;50;Realizar a modelação de casacos;4.5")
        vUCs.Add("03966;50;Cortar e realizar a termocolagem de casacos;4.5")
        vUCs.Add("03967;50;Confecionar casacos;4.5")
        vUCs.Add("03968;50;Aferir a vestibilidade das peças de vestuário;4.5")
        vUCs.Add("03969;50;Realizar os acabamentos manuais;4.5")
        vUCs.Add("03970;50;Realizar a modelação de sobretudos;4.5")
        vUCs.Add("03971;50;Cortar e realizar a termocolagem de sobretudos;4.5")
        vUCs.Add("03972;50;Confecionar sobretudos;4.5")
        vUCs.Add("03973;50;Realizar a modelação de golas;4.5")
        vUCs.Add("03974;50;Cortar e confecionar golas;4.5")
        vUCs.Add("03975;50;Realizar a modelação de mangas;4.5")
        vUCs.Add("03976;50;Cortar e confecionar as mangas;4.5")
        vUCs.Add("03977;50;Realizar a modelação de vestidos de cerimónia;4.5")
        vUCs.Add("03978;50;Cortar e realizar a termocolagem de vestidos de cerimónia;4.5")
        vUCs.Add("03979;50;Confecionar vestidos de cerimónia;4.5")
        vUCs.Add("03980;50;Realizar a modelação de corpetes;4.5")
        vUCs.Add("03981;50;Cortar e realizar a termocolagem de corpetes;4.5")
        vUCs.Add("03982;50;Confecionar corpetes;4.5")
        vUCs.Add("03983;50;Realizar a modelação de peças de vestuário em malha;4.5")
        vUCs.Add("03984;50;Cortar peças de vestuário em malha;4.5")
        vUCs.Add("03985;50;Confecionar peças de vestuário em malha;4.5")
        vUCs.Add("03986;25;Realizar a modelação de peças de vestuário em tecidos delicados;2.25")
        vUCs.Add("03987;25;Cortar peças de vestuário em tecidos delicados;2.25")
        vUCs.Add("03988;25;Confecionar peças de vestuário em tecidos delicados;2.25")
        vUCs.Add("03989;25;Realizar a modelação de peças de vestuário em tecidos de xadrez e padrões;2.25")
        vUCs.Add("03990;50;Cortar peças de vestuário em tecidos de xadrez e padrões;4.5")
        vUCs.Add("03991;50;Confecionar peças de vestuário em tecidos de xadrez e padrões;4.5")
        vUCs.Add("03992;50;Conceber e realizar a experimentação de volumes;4.5")
        vUCs.Add("03993;25;Cortar manualmente e realizar termocolagem;2.25")
        vUCs.Add("03994;50;Realizar a modelação de vestidos de noiva;4.5")
        vUCs.Add("03995;50;Cortar e realizar a termocolagem de vestidos de noiva;4.5")
        vUCs.Add("03996;50;Realizar a modelação e confeção de complementos de vestidos de noiva;4.5")
        vUCs.Add("03997;50;Confecionar vestidos de noiva;4.5")
        vUCs.Add("03998;50;Realizar a gradação de peças de vestuário;4.5")
        vUCs.Add("03999;25;Controlar a qualidade das peças de vestuário;2.25")

        ' The list passed here holds 10 general entries and 48 specific ones, 58 in all. The area
        ' name is the same string as in the 542RA134 call, so both referentials are filed under
        ' one area name.
        Utils.CriaUCsSeNaoExiste(vUCs, versaoAtualizacao, "542", "542RA156", "Indústrias do Têxtil, Vestuário, Calçado e Couro", "Modista de Atelier")
    End Sub

End Class
