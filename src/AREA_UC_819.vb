' Registers the single qualification of area 819, 819RA150, by passing one fixed list of
' code;number;title;decimal strings to Utils.CriaUCsSeNaoExiste. The call goes through the entry
' method CriaAreaUC_819, which forwards versaoAtualizacao unchanged. The class keeps no state, and
' its rows follow the same shape and the same rule as the other area classes: each decimal is the
' number times 0.09.
Imports InovarMais.Core

Public Class AREA_UC_819

    ''' <summary>
    ''' Only one qualification is called here, so running this entry method makes the same single
    ''' call to Utils.CriaUCsSeNaoExiste as running CriaAreaUC_819_819RA150 directly. More
    ''' qualifications for area 819 would go in as further calls in this body.
    ''' </summary>
    Public Shared Sub CriaAreaUC_819(versaoAtualizacao As String)
        CriaAreaUC_819_819RA150(versaoAtualizacao)
    End Sub

    Public Shared Sub CriaAreaUC_819_819RA150(versaoAtualizacao As String)
        ' The 32 rows open with the shared codes 00031 and 00032 and then run through the 30
        ' consecutive codes 03734 to 03763. Unlike the area 815 lists, there is no 00033 or 00034
        ' row. The list is in ascending code order, so a new row with a higher code belongs after
        ' 03763.
        Utils.CriaUCsSeNaoExiste(New List(Of String) From {
            "00031;50;Criar e desenvolver ideias de negócio;4.5",
            "00032;50;Elaborar o plano de negócios;4.5",
            "03734;50;Classificar as espécies de animais de companhia;4.5",
            "03735;25;Prestar informação sobre o serviço de cuidado de animais de companhia;2.25",
            "03736;25;Implementar as normas de segurança e saúde no trabalho no serviço de cuidado de animais de companhia;2.25",
            "03737;50;Planear e organizar serviços de cuidado de animais de companhia;4.5",
            "03738;50;Promover atividades de exercício, animação e lazer do animal de companhia;4.5",
            "03739;50;Alimentar o animal de companhia;4.5",
            "03740;50;Prestar cuidados de higiene ao animal de companhia;4.5",
            "03741;25;Prestar cuidados da pele/pelo ao animal de companhia;2.25",
            "03742;50;Prestar cuidados de higiene, de manutenção e conservação do alojamento do animal de companhia;4.5",
            "03743;50;Vigiar o estado de saúde do animal de companhia;4.5",
            "03744;50;Monitorizar o comportamento do animal de companhia em contexto social;4.5",
            "03745;50;Comunicar e interagir no serviço de cuidado de animais de companhia;4.5",
            "03746;25;Registar dados do serviço de cuidado de animais de companhia;2.25",
            "03747;25;Participar situações de abandono, negligência e maus-tratos contra animais;2.25",
            "03748;25;Atuar em situações de segurança de pessoas e bens no serviço de cuidado de animais de companhia;2.25",
            "03749;50;Promover e vender produtos e serviços de cuidado de animais de companhia;4.5",
            "03750;50;Adotar práticas de gestão da qualidade no serviço de cuidado de animais de companhia;4.5",
            "03751;25;Classificar raças caninas;2.25",
            "03752;25;Prestar informação sobre a atividade de Cinotecnia;2.25",
            "03753;50;Implementar sessões de treino de obediência em cães;4.5",
            "03754;50;Implementar sessões de treino de socialização em cães;4.5",
            "03755;25;Implementar sessões de treino de condicionamento comportamental em cães;2.25",
            "03756;25;Registar dados da atividade cinotécnica;2.25",
            "03757;25;Organizar a utilização de produtos e equipamentos em Cinotecnia;2.25",
            "03758;25;Atuar em situações de emergência na atividade de Cinotecnia;2.25",
            "03759;25;Atuar em situações de emergência no serviço de cuidado de animais de companhia;2.25",
            "03760;50;Prestar cuidados de higiene e estética canina e felina;4.5",
            "03761;50;Gerir unidades hoteleiras para animais de companhia;4.5",
            "03762;50;Acolher e receber animais em centros de abrigo;4.5",
            "03763;50;Interagir em inglês no serviço de cuidado de animais de companhia;4.5"
        }, versaoAtualizacao, "819", "819RA150", "Serviços Pessoais - Programas não classificados noutra área", "Técnico/a Cuidador/a de Animais de Companhia")
    End Sub
End Class
