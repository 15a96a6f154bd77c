''' <summary>
''' Passes a fixed list of unit rows for area "544" and qualification "544RA203" to
''' Utils.CriaUCsSeNaoExiste, along with the caller's version string. The area sub calls the single
''' qualification sub, which holds all the data and makes the one call; the class keeps no state.
''' </summary>
Public Class AREA_UC_544
    ''' <summary>
    ''' Does nothing but forward versaoAtualizacao to the one qualification sub below.
    ''' </summary>
    Public Shared Sub CriaAreaUC_544(ByVal versaoAtualizacao As String)

        ' The only qualification call for this area, so area 544 handles just 544RA203.
        CriaAreaUC_544_544RA203(versaoAtualizacao)


    End Sub

    ''' <summary>
    ''' Self-contained: it can be called without the area sub, since it needs only the version
    ''' string.
    ''' </summary>
    Public Shared Sub CriaAreaUC_544_544RA203(ByVal versaoAtualizacao As String)

        ' Codes ascend from 00031 to 05199, and in every row the last field is the second times
        ' 0.09. Codes 00031 to 00034 repeat entries from 541 word for word.
        Utils.CriaUCsSeNaoExiste(New List(Of String) From {
            "00031;50;Criar e desenvolver ideias de negócio;4.5",
            "00032;50;Elaborar o plano de negócios;4.5",
            "00033;50;Comunicar e interagir em contexto profissional;4.5",
            "00034;50;Colaborar e trabalhar em equipa;4.5",
            "00077;25;Aplicar storytelling na comunicação;2.25",
            "00248;25;Utilizar ferramentas da inteligência artificial na organização;2.25",
            "00460;25;Aplicar princípios de gestão e sustentabilidade ambiental na indústria;2.25",
            "01875;25;Implementar as normas de segurança e saúde no trabalho no setor dos recursos minerais;2.25",
            "01882;25;Atuar em situações de emergência na indústria dos recursos minerais;2.25",
            "01899;25;Adaptar o método de trabalho ao Building Information Modelling (BIM);2.25",
            "01900;50;Interagir em inglês na indústria dos recursos minerais e construção;4.5",
            "01901;50;Interagir em língua estrangeira na indústria dos recursos minerais e construção;4.5",
            "01902;50;Operar máquinas e equipamentos de extração de recursos minerais;4.5",
            "01903;50;Operar máquinas industriais pesadas nos recursos minerais;4.5",
            "01904;50;Operar máquinas e equipamentos de armazenagem e transporte dos recursos minerais;4.5",
            "01905;50;Operar máquinas de transformação e processamento dos recursos minerais;4.5",
            "05186;25;Adaptar o método de trabalho à geologia dos recursos minerais;2.25",
            "05187;25;Controlar o processo produtivo dos recursos minerais;2.25",
            "05188;25;Efetuar a venda e assistência pós-venda de recursos minerais;2.25",
            "05189;25;Adotar certificações da qualidade, produto e processo dos recursos minerais;2.25",
            "05190;50;Adotar normas ambientais de sustentabilidade, economia circular e descarbonização nos recursos minerais;4.5",
            "05191;50;Executar operações em mina;4.5",
            "05192;50;Executar operações em pedreira;4.5",
            "05193;50;Manusear explosivos na extração dos recursos minerais;4.5",
            "05194;50;Transportar e armazenar explosivos para a extração dos recursos minerais;4.5",
            "05195;50;Executar a manutenção de máquinas e equipamentos dos recursos minerais;4.5",
            "05196;50;Executar operações de transformação de rocha;4.5",
            "05197;50;Executar operações de processamento de minérios;4.5",
            "05198;50;Executar a programação de máquinas dos recursos minerais;4.5",
            "05199;50;Executar desenhos técnicos dos recursos minerais;4.5"
        }, versaoAtualizacao, "544", "544RA203", "Indústrias Extrativas", "Técnico/a de Recursos Minerais")


    End Sub
End Class
