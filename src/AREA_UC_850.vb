' Registers area 850's single qualification, 850RA168, by handing one list of
' code;number;title;decimal strings to Utils.CriaUCsSeNaoExiste. The call is reached through
' CriaAreaUC_850, which forwards versaoAtualizacao unchanged. No state is shared between calls,
' and every row pairs 25 with 2.25 and 50 with 4.5. The list mixes codes that other lists here
' also use with the consecutive run 04213 to 04235, which no other list repeats.
Imports InovarMais.Core

Public Class AREA_UC_850

    ''' <summary>
    ''' Calls only CriaAreaUC_850_850RA168, so it is equivalent to calling that method directly with
    ''' the same versaoAtualizacao.
    ''' </summary>
    Public Shared Sub CriaAreaUC_850(versaoAtualizacao As String)
        CriaAreaUC_850_850RA168(versaoAtualizacao)
    End Sub

    Public Shared Sub CriaAreaUC_850_850RA168(versaoAtualizacao As String)
        ' The 38 rows are 15 scattered codes from 00031 to 02603 followed by the 23 consecutive
        ' codes 04213 to 04235, in ascending order across that gap. They skip 00032, which the
        ' area 815 and 819 lists carry. For example, "04227;50;Utilizar sistemas de posicionamento
        ' global;4.5" gives 50 × 0.09 = 4.5. The area name "Proteção do Ambiente - Programas
        ' Transversais" and the qualification name are string literals, passed with their accents
        ' and slash exactly as typed.
        Utils.CriaUCsSeNaoExiste(New List(Of String) From {
            "00031;50;Criar e desenvolver ideias de negócio;4.5",
            "00033;50;Comunicar e interagir em contexto profissional;4.5",
            "00034;50;Colaborar e trabalhar em equipa;4.5",
            "00077;25;Aplicar storytelling na comunicação;2.25",
            "00273;25;Gerir o tempo e organizar o trabalho em contexto empresarial;2.25",
            "00379;50;Comunicar em Língua Gestual Portuguesa;4.5",
            "00439;25;Implementar práticas de gestão de projetos;2.25",
            "00577;25;Efetuar ações de controlo de agentes químicos e biológicos;2.25",
            "00578;50;Efetuar ações de controlo de agentes físicos;4.5",
            "00705;25;Desenvolver competências pessoais para a empregabilidade e empreendedorismo;2.25",
            "00770;25;Implementar práticas sustentáveis em atividades de turismo;2.25",
            "01550;50;Operar sistemas de informação geográfica;4.5",
            "01554;25;Monitorizar áreas protegidas;2.25",
            "02578;50;Implementar sistemas de gestão de resíduos sólidos;4.5",
            "02603;50;Implementar sistemas de monitorização dos impactos ambientais da atividade profissional;4.5",
            "04213;25;Planificar e gerir recursos faunísticos;2.25",
            "04214;25;Planificar e gerir recursos florísticos;2.25",
            "04215;50;Planificar e gerir recursos florestais;4.5",
            "04216;25;Conceber projetos de intervenção sobre o território;2.25",
            "04217;25;Planear atividades de educação ambiental;2.25",
            "04218;25;Monitorizar a qualidade da água no âmbito da gestão ambiental;2.25",
            "04219;50;Implementar e acompanhar estratégias de conservação da natureza no âmbito da gestão ambiental;4.5",
            "04220;50;Implementar e acompanhar ações de ordenamento do território no âmbito da gestão ambiental;4.5",
            "04221;50;Implementar sistemas de gestão ambiental e sustentabilidade;4.5",
            "04222;25;Realizar ações de ecologia geral no âmbito da gestão ambiental;2.25",
            "04223;50;Realizar ações de prevenção, gestão e controlo da poluição atmosférica e sonora;4.5",
            "04224;50;Realizar ações de prevenção, gestão e controlo da contaminação dos solos e da qualidade da água;4.5",
            "04225;50;Efetuar diagnósticos e propostas de otimização energética no âmbito da gestão ambiental;4.5",
            "04226;25;Implementar os requisitos legais da legislação ambiental;2.25",
            "04227;50;Utilizar sistemas de posicionamento global;4.5",
            "04228;50;Realizar ações de ecologia aquática no âmbito da gestão ambiental;4.5",
            "04229;25;Implementar as normas de segurança e saúde no trabalho no setor da gestão ambiental;2.25",
            "04230;50;Interagir em inglês no setor da gestão ambiental;4.5",
            "04231;25;Atuar em situações de emergência no setor da gestão ambiental;2.25",
            "04232;25;Prestar informação sobre o setor da gestão ambiental;2.25",
            "04233;50;Promover práticas de agricultura sustentável no âmbito da gestão ambiental;4.5",
            "04234;50;Promover práticas industriais sustentáveis no âmbito da gestão ambiental;4.5",
            "04235;50;Adotar práticas de gestão da qualidade no setor da gestão ambiental;4.5"
        }, versaoAtualizacao, "850", "850RA168", "Proteção do Ambiente - Programas Transversais", "Técnico/a de Gestão Ambiental")
    End Sub
End Class
