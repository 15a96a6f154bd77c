''' <summary>
''' Hands the unit list for area "622", qualification "622RA167", named "Técnico/a de Jardinagem e
''' Espaços Verdes", to Utils.CriaUCsSeNaoExiste together with the received version string. The
''' public area sub only calls the per-qualification sub, and that sub builds the list and makes the
''' one call. The class has no fields, so repeated or reordered calls share nothing.
''' </summary>
Public Class AREA_UC_622
    ''' <summary>
    ''' Area entry point. It forwards versaoAtualizacao unchanged and adds no checks of its own.
    ''' </summary>
    Public Shared Sub CriaAreaUC_622(ByVal versaoAtualizacao As String)

        ' A single qualification is registered for area 622; adding another means writing a
        ' sibling sub and calling it here.
        CriaAreaUC_622_622RA167(versaoAtualizacao)


    End Sub

    ''' <summary>
    ''' The list literal is created afresh on each call and passed straight on, so this sub owns no
    ''' data after it returns.
    ''' </summary>
    Public Shared Sub CriaAreaUC_622_622RA167(ByVal versaoAtualizacao As String)

        ' Rows follow the code;number;title;decimal pattern, with the decimal equal to the number
        ' times 0.09 in every row (50 becomes 4.5, 25 becomes 2.25). Codes are ascending: 00031,
        ' 00032 and 00034 (00033 is not included, unlike 541 and 544), then 01562, 03467, the run
        ' 03475 to 03482, and the run 04182 to 04212. The three low codes carry the same titles as
        ' in the other areas' lists, so a change to one of them should be made in every list that
        ' contains it.
        Utils.CriaUCsSeNaoExiste(New List(Of String) From {
            "00031;50;Criar e desenvolver ideias de negócio;4.5",
            "00032;50;Elaborar o plano de negócios;4.5",
            "00034;50;Colaborar e trabalhar em equipa;4.5",
            "01562;50;Implementar processos e métodos de proteção fitossanitária das culturas;4.5",
            "03467;50;Conduzir e operar o trator em segurança (COTS);4.5",
            "03475;25;Executar operações de manutenção da motosserra e equipamentos de trabalho;2.25",
            "03476;50;Operar a motosserra em segurança;4.5",
            "03477;25;Executar o abate de árvores em situação difícil;2.25",
            "03478;25;Executar operações de manutenção da motorroçadora;2.25",
            "03479;50;Operar a motorroçadora em segurança;4.5",
            "03480;50;Executar operações de manutenção de equipamentos motomanuais florestais;4.5",
            "03481;50;Operar equipamentos motomanuais florestais em segurança;4.5",
            "03482;50;Executar o desmanche de árvores com motosserra;4.5",
            "04182;50;Colaborar na gestão operacional da empresa de jardins;4.5",
            "04183;50;Conceber e implementar projetos de instalação de jardins e espaços verdes;4.5",
            "04184;50;Planear e efetuar a limpeza das instalações e equipamentos de jardinagem;4.5",
            "04185;50;Operar máquinas e equipamentos de jardinagem e agrícolas;4.5",
            "04186;50;Monitorizar e executar operações de manutenção de máquinas e equipamentos de jardinagem;4.5",
            "04187;50;Preparar o terreno para a instalação de espécies vegetais em jardins e espaços verdes;4.5",
            "04188;50;Implementar e monitorizar a instalação de espécies vegetais em jardins e espaços verdes;4.5",
            "04189;50;Implementar e monitorizar a instalação de espécies ornamentais;4.5",
            "04190;50;Planear e implementar sistemas de rega e de drenagem;4.5",
            "04191;50;Planear e executar as operações de fertilização e nutrição vegetal;4.5",
            "04192;50;Instalar e manter relvados;4.5",
            "04193;50;Implementar um viveiro e realizar a propagação de plantas;4.5",
            "04194;50;Monitorizar e executar as operações de manutenção de jardins e espaços verdes;4.5",
            "04195;50;Realizar a condução e a poda de plantas em jardins e espaços verdes;4.5",
            "04196;50;Implementar o plano de gestão de pragas;4.5",
            "04197;50;Executar pequenas construções em jardins e espaços verdes;4.5",
            "04198;25;Implementar as normas de segurança e saúde no trabalho em jardinagem;2.25",
            "04199;50;Implementar medidas de gestão da flora arbustiva e herbácea;4.5",
            "04200;25;Efetuar o planeamento de arborização;2.25",
            "04201;25;Inventariar o arvoredo urbano;2.25",
            "04202;25;Monitorizar o crescimento e desenvolvimento das árvores em ambiente urbano;2.25",
            "04203;50;Implementar medidas de conservação património paisagístico e de gestão de espécies invasoras em jardins e espaços verdes urbanos;4.5",
            "04204;50;Administrar produtos biocidas e utilizar outros dispositivos no controlo de pragas;4.5",
            "04205;50;Colaborar na gestão de equipas e implementar medidas da qualidade e de valorização comercial no plano de controlo de pragas;4.5",
            "04206;50;Implementar métodos e técnicas específicas de gestão de pragas;4.5",
            "04207;25;Distribuir e comercializar produtos fitofarmacêuticos;2.25",
            "04208;25;Aplicar produtos fitofarmacêuticos;2.25",
            "04209;25;Efetuar a venda responsável de produtos fitofarmacêuticos;2.25",
            "04210;25;Aplicar produtos fitofarmacêuticos com equipamentos de pulverização manual;2.25",
            "04211;25;Atuar em situações de emergência nas atividades de jardinagem;2.25",
            "04212;50;Interagir em inglês no setor da jardinagem;4.5"
        }, versaoAtualizacao, "622", "622RA167", " Floricultura e Jardinagem", "Técnico/a de Jardinagem e Espaços Verdes")


    End Sub
End Class
