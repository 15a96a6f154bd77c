''' <summary>
''' Registers one fixed set of unit entries for area code "524" and qualification code "524RA001" by
''' passing them, with the caller's update version, to Utils.CriaUCsSeNaoExiste. Control runs from
''' the public area sub into a single per-qualification sub, which builds the list and makes the one
''' call. The class holds no fields, so nothing is shared between calls and the two subs can be
''' called in any order.
''' </summary>
Public Class AREA_UC_524
    ''' <summary>
    ''' Entry point for area 524: it does no work of its own and passes versaoAtualizacao through
    ''' unchanged.
    ''' </summary>
    Public Shared Sub CriaAreaUC_524(ByVal versaoAtualizacao As String)

        ' This is the only qualification registered for the area; a further qualification would
        ' need its own sub and a matching call added here.
        CriaAreaUC_524_524RA001(versaoAtualizacao)


    End Sub

    ''' <summary>
    ''' Also callable directly. The list is rebuilt on every call, so running it again hands the
    ''' same data to Utils once more.
    ''' </summary>
    Public Shared Sub CriaAreaUC_524_524RA001(ByVal versaoAtualizacao As String)

        ' Each string holds four semicolon-separated fields: a five-digit zero-padded code, a
        ' whole number, a title and a decimal with a dot. In every row here the decimal is the
        ' whole number times 0.09 (25 gives 2.25, 50 gives 4.5), and new rows should keep that
        ' pairing. Codes run 00001 to 00037 in ascending order. Codes 00030 to 00035 appear with
        ' identical text in the 541 list.
        Utils.CriaUCsSeNaoExiste(New List(Of String) From {
            "00001;25;Realizar operações de limpeza, higienização e desinfeção de instalações e equipamentos laboratoriais;2.25",
            "00002;50;Adotar práticas de gestão da qualidade em contexto laboratorial;4.5",
            "00003;25;Implementar normas de segurança e saúde no trabalho em contexto laboratorial;2.25",
            "00004;25;Gerir a informação documental do processo produtivo;2.25",
            "00005;25;Aplicar ferramentas da qualidade no processo produtivo ou produto;2.25",
            "00006;50;Monitorizar e realizar operações com sistemas mecânicos, elétricos e eletrónicos;4.5",
            "00007;50;Monitorizar e realizar operações de manutenção de equipamentos mecânicos simples;4.5",
            "00008;50;Operar com equipamentos e instalações de diferentes tipos de águas e vapor;4.5",
            "00009;50;Realizar operações de transporte de material sólido e líquido;4.5",
            "00010;50;Realizar operações com ar e outros gases;4.5",
            "00011;50;Organizar as atividades e aplicar as boas práticas de fabrico;4.5",
            "00012;25;Operar equipamentos e manipular reagentes em laboratório;2.25",
            "00013;25;Prevenir riscos ocupacionais na indústria biotecnológica;2.25",
            "00014;50;Controlar aspetos ambientais em bioindústrias;4.5",
            "00015;25;Executar procedimentos laboratoriais em microbiologia;2.25",
            "00016;25;Realizar a cultura de microrganismos para produção biotecnológica;2.25",
            "00017;50;Proceder à cultura de células animais e células vegetais;4.5",
            "00018;25;Realizar ensaios enzimáticos;2.25",
            "00019;25;Produzir formas farmacêuticas sólidas;2.25",
            "00020;25;Produzir formas farmacêuticas líquidas, semi-sólidas e outras;2.25",
            "00021;50;Implementar processos biotecnológicos;4.5",
            "00022;50;Operar tecnologias químicas e bioquímicas;4.5",
            "00023;50;Operar biorreatores para uma aplicação específica;4.5",
            "00024;50;Produzir diferentes metabolitos por processos biotecnológicos;4.5",
            "00025;50;Realizar procedimentos de extração e quantificação de macromoléculas;4.5",
            "00026;50;Realizar operações de separação e purificação de produtos biotecnológicos farmacêuticos;4.5",
            "00027;50;Aplicar técnicas de transformação genética a organismos procariontes e eucariontes para produção biotecnológica;4.5",
            "00028;50;Realizar operações de enchimento, acondicionamento e embalagem de produtos farmacêuticos e biológicos;4.5",
            "00029;25;Aplicar sistemas de controlo de qualidade no fabrico e acondicionamento de produtos biotecnológicos;2.25",
            "00030;50;Participar em auditorias a sistemas de gestão;4.5",
            "00031;50;Criar e desenvolver ideias de negócio;4.5",
            "00032;50;Elaborar o plano de negócios;4.5",
            "00033;50;Comunicar e interagir em contexto profissional;4.5",
            "00034;50;Colaborar e trabalhar em equipa;4.5",
            "00035;25;Desenvolver competências pessoais e criativas;2.25",
            "00036;50;Interagir em Inglês no fabrico de produtos biotecnológicos;4.5",
            "00037;50;Interagir em língua estrangeira no fabrico de produtos biotecnológico;4.5"
        }, versaoAtualizacao, "524", "524RA001", "Tecnologia dos Processos Químicos", "Técnico/a de Fabrico de Produtos Biotecnológicos")


    End Sub
End Class
