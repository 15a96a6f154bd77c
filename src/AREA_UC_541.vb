''' <summary>
''' Supplies the unit list for area "541", qualification "541RA132", named "Indústrias Alimentares",
''' to Utils.CriaUCsSeNaoExiste together with the update version it receives. The public area sub
''' only forwards the version to the per-qualification sub, which builds the whole list inline and
''' makes a single call with it. No state is kept in the class, so each call is independent. Several
''' codes in this list also appear in the lists for areas 524, 544 and 622, always with the same
''' wording.
''' </summary>
Public Class AREA_UC_541
    ''' <summary>
    ''' Area-level entry. It simply delegates, so whatever the caller passes as versaoAtualizacao
    ''' reaches Utils untouched.
    ''' </summary>
    Public Shared Sub CriaAreaUC_541(ByVal versaoAtualizacao As String)

        ' Area 541 currently maps to one qualification, 541RA132. Its code starts with the area
        ' code, as in the other area classes.
        CriaAreaUC_541_541RA132(versaoAtualizacao)


    End Sub

    ''' <summary>
    ''' Builds and submits the full list in one call. Nothing is filtered here, so every row below
    ''' is passed as written.
    ''' </summary>
    Public Shared Sub CriaAreaUC_541_541RA132(ByVal versaoAtualizacao As String)

        ' Rows use the same code;number;title;decimal layout, and the decimal is always the number
        ' times 0.09 (25 gives 2.25, 50 gives 4.5). Codes are in ascending order but are not
        ' contiguous: 00030 to 00035, then 00397, 00398, 00405, 00914, 00915 and 01424, then the
        ' unbroken run 03213 to 03260. The six shared codes at the top match the 524 list word for
        ' word, and 00031 to 00034 also match 544. How a code that is already present is treated
        ' depends on Utils. Editing a shared title in only one list would leave the lists
        ' disagreeing on that code.
        Utils.CriaUCsSeNaoExiste(New List(Of String) From {
            "00030;50;Participar em auditorias a sistemas de gestão;4.5",
            "00031;50;Criar e desenvolver ideias de negócio;4.5",
            "00032;50;Elaborar o plano de negócios;4.5",
            "00033;50;Comunicar e interagir em contexto profissional;4.5",
            "00034;50;Colaborar e trabalhar em equipa;4.5",
            "00035;25;Desenvolver competências pessoais e criativas;2.25",
            "00397;50;Implementar o sistema de gestão de segurança alimentar;4.5",
            "00398;25;Gerir a mudança nas equipas de trabalho;2.25",
            "00405;50;Implementar o sistema de gestão ambiental na indústria alimentar;4.5",
            "00914;25;Implementar as normas de higiene e segurança alimentar;2.25",
            "00915;50;Implementar o sistema de segurança e saúde no trabalho na indústria alimentar;4.5",
            "01424;50;Coordenar e motivar equipas de trabalho;4.5",
            "03213;25;Desenvolver produtos alimentares;2.25",
            "03214;25;Supervisionar e monitorizar a receção das matérias-primas;2.25",
            "03215;25;Supervisionar e executar o processamento e transformação de produtos cárneos e seus derivados;2.25",
            "03216;25;Supervisionar e executar o processamento e transformação de pescado;2.25",
            "03217;25;Supervisionar e executar o processamento de produtos hortofrutícolas e seus derivados;2.25",
            "03218;25;Supervisionar e executar o processamento de azeite e óleos vegetais;2.25",
            "03219;25;Supervisionar e executar o processamento de produtos lácteos;2.25",
            "03220;50;Supervisionar e executar o processamento de produtos padaria e pastelaria;4.5",
            "03221;50;Supervisionar e executar o fabrico de produtos pré-cozinhados;4.5",
            "03222;25;Supervisionar e executar o fabrico de bebidas alcoólicas;2.25",
            "03223;25;Supervisionar e executar o fabrico de bebidas não alcoólicas;2.25",
            "03224;25;Monitorizar e controlar o processo de conservação dos produtos alimentares;2.25",
            "03225;25;Supervisionar e monitorizar as operações de embalagem e rotulagem dos produtos alimentares;2.25",
            "03226;25;Supervisionar e monitorizar a armazenagem de produtos alimentares;2.25",
            "03227;25;Implementar estratégias de marketing e comercialização nas indústrias alimentares;2.25",
            "03228;25;Supervisionar e executar a distribuição dos produtos alimentares;2.25",
            "03229;50;Controlar a qualidade dos produtos alimentares;4.5",
            "03230;50;Acompanhar as análises laboratoriais dos produtos alimentares;4.5",
            "03231;50;Planear e controlar o processo de produção;4.5",
            "03232;50;Adotar práticas de gestão da qualidade na indústria alimentar e de bebidas;4.5",
            "03233;50;Implementar ferramentas de gestão da qualidade;4.5",
            "03234;25;Implementar e monitorizar do plano de análise de riscos e controlo dos pontos críticos;2.25",
            "03235;25;Operar e gerir equipamentos através de interfaces digitais;2.25",
            "03236;25;Implementar os procedimentos de segurança alimentar na manipulação de produtos cárneos;2.25",
            "03237;50;Supervisionar e executar o processo de desmancha, desossa, separação e corte da carcaça de bovino;4.5",
            "03238;50;Supervisionar e executar o processo de desmancha, desossa, separação e corte da carcaça de suíno;4.5",
            "03239;25;Supervisionar e executar o processo de desmancha, desossa, preparação e corte da carcaça de ovino, caprino e coelho;2.25",
            "03240;25;Supervisionar e executar o processo de desossa, preparação e corte das peças de aves;2.25",
            "03241;50;Supervisionar e executar o processo de preparação de transformados de carne;4.5",
            "03242;50;Supervisionar e monitorizar a conservação e acondicionamento de produtos cárneos e seus derivados;4.5",
            "03243;25;Controlar a qualidade da carne e dos produtos derivados da carne;2.25",
            "03244;25;Supervisionar e monitorizar as operações de embalamento, rotulagem e rastreabilidade dos produtos cárneos;2.25",
            "03245;25;Implementar os procedimentos de segurança alimentar na manipulação de pescado;2.25",
            "03246;25;Supervisionar e executar a preparação e o processamento de pescado fresco a bordo;2.25",
            "03247;25;Supervisionar e executar a preparação de congelados de pescado;2.25",
            "03248;25;Supervisionar e executar a preparação de pescado fumado;2.25",
            "03249;25;Supervisionar e executar a preparação de pescado seco e salgado;2.25",
            "03250;25;Supervisionar e executar a preparação de conservas de pescado;2.25",
            "03251;50;Supervisionar e monitorizar a conservação e acondicionamento do pescado;4.5",
            "03252;25;Controlar a qualidade do pescado;2.25",
            "03253;25;Supervisionar e monitorizar as operações de embalamento, rotulagem e rastreabilidade do pescado;2.25",
            "03254;25;Supervisionar e monitorizar a preparação de produtos hortofrutícolas para embalamento;2.25",
            "03255;25;Supervisionar e executar a preparação de congelados de produtos hortofrutícolas;2.25",
            "03256;25;Supervisionar e executar a preparação de conservas de produtos hortofrutícolas;2.25",
            "03257;25;Supervisionar e executar a preparação de sumos de frutos e de produtos hortícolas;2.25",
            "03258;25;Supervisionar e executar a preparação de polpas, molhos e massas de produtos hortofrutícolas;2.25",
            "03259;25;Supervisionar e executar a preparação de doces, compotas, geleias, marmelada e frutos cristalizados;2.25",
            "03260;50;Interagir em língua estrangeira no contexto da indústria alimentar;4.5"
        }, versaoAtualizacao, "541", "541RA132", "Indústrias Alimentares", "Técnico/a de Indústrias Alimentares")


    End Sub
End Class
