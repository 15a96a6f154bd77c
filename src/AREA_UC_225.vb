''' <summary>
''' Passes eleven fixed semicolon-delimited records for area "225" and code "225RA217", with two
''' descriptive labels and the caller's version string, to Utils.CriaUCsSeNaoExiste through a single
''' worker call.
''' </summary>
Public Class AREA_UC_225

    ''' <summary>
    ''' The version string is forwarded unchanged to the one worker this entry point calls.
    ''' </summary>
    Public Shared Sub CriaAreaUC_225(versaoAtualizacao As String)
        CriaAreaUC_225_225RA217(versaoAtualizacao)
    End Sub

    Shared Sub CriaAreaUC_225_225RA217(versaoAtualizacao As String)
        ' Each entry has four semicolon-separated fields: a five-digit code, a whole number, a
        ' title and a decimal. In every entry the decimal is the second field times 0.09, so 50
        ' gives 4.5 and 25 gives 2.25. Titles contain commas but no semicolons.
        Utils.CriaUCsSeNaoExiste(New List(Of String) From {
                                 "00031;50;Criar e desenvolver ideias de negócio;4.5",
                                 "00034;50;Colaborar e trabalhar em equipa;4.5",
                                 "00639;25;Orçamentar intervenções técnicas;2.25",
                                 "00761;25;Promover e divulgar as diferentes tipologias de património;2.25",
                                 "01671;50;Interagir em inglês no setor da conservação e restauro;4.5",
                                 "01675;25;Diagnosticar o estado de conservação da obra de arte;2.25",
                                 "01678;50;Elaborar proposta de conservação e restauro;4.5",
                                 "01679;50;Executar técnicas de desenho técnico;4.5",
                                 "01687;25;Executar técnicas de registo fotográfico de obras de arte;2.25",
                                 "01688;25;Implementar as normas de segurança e saúde no trabalho no setor da conservação e restauro;2.25",
                                 "01692;25;Manusear, acondicionar e transportar peças restauradas;2.25"
                                 },
                                 versaoAtualizacao,
                                 "225",
                                 "225RA217",
                                 "História e Arqueologia",
                                 "Técnico/a de Conservação e Restauro do Património Cultural Móvel e Integrado")

    End Sub
End Class
