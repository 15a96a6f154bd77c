''' <summary>
''' Builds the UC entry list for the single referential 543RA087 of area 543 and passes it, with the
''' version string and the area and qualification names, to Utils.CriaUCsSeNaoExiste. CriaAreaUC_543
''' is the entry point and only forwards versaoAtualizacao to the one builder.
''' </summary>
Public Class AREA_UC_543
    Public Shared Sub CriaAreaUC_543(versaoAtualizacao As String)
        CriaAreaUC_543_543RA087(versaoAtualizacao)
    End Sub
    ''' <summary>
    ''' Creates a fresh list on each call and fills it in source order, with blank lines separating
    ''' the code ranges.
    ''' </summary>
    Public Shared Sub CriaAreaUC_543_543RA087(versaoAtualizacao As String)
        Dim vUCs As New List(Of String)

        ' Each entry has the form code;hours;description;value. Here 50 hours goes with 4.5 and 25
        ' hours with 2.25.
        vUCs.Add("00252;50;Executar desenhos técnicos de mobiliário e construções em madeira;4.5")

        ' This group holds five codes in the 01248–01267 range, and they are not consecutive.
        vUCs.Add("01248;25;Preparar e organizar madeiras e derivados;2.25")
        vUCs.Add("01258;25;Calcular o custo de produção;2.25")
        vUCs.Add("01261;25;Implementar as normas de segurança e saúde no trabalho no setor das madeiras e do mobiliário;2.25")
        vUCs.Add("01266;25;Implementar a manutenção preventiva de máquinas e mecanismos;2.25")
        vUCs.Add("01267;50;Programar e operar manualmente os centros de trabalho CNC para mobiliário e carpintaria;4.5")

        ' This group runs from 02084 to 02134 and holds 26 entries.
        vUCs.Add("02084;25;Aplicar ferragens em estruturas de madeira e em mobiliário;2.25")
        vUCs.Add("02109;50;Executar planteados de mobiliário e carpintaria;4.5")
        vUCs.Add("02110;25;Efetuar medições, marcações e traçagens;2.25")
        vUCs.Add("02111;50;Executar samblagens em madeira;4.5")
        vUCs.Add("02112;50;Operar ferramentas manuais e máquinas portáteis;4.5")
        vUCs.Add("02113;50;Operar máquinas de serrar, aparelhar e furar;4.5")
        vUCs.Add("02114;50;Operar máquinas de moldar e fresar;4.5")
        vUCs.Add("02115;25;Operar máquinas de tornear;2.25")
        vUCs.Add("02116;50;Executar componentes e estruturas em madeira;4.5")
        vUCs.Add("02117;50;Executar e aplicar folheados de madeira;4.5")
        vUCs.Add("02118;25;Operar máquinas de calibrar e orlar;2.25")
        vUCs.Add("02119;50;Executar portas e janelas;4.5")
        vUCs.Add("02121;50;Montar e assentar estruturas de carpintaria;4.5")
        vUCs.Add("02122;50;Executar pisos e tetos em madeira e derivados;4.5")
        vUCs.Add("02123;50;Executar modelos de mobiliário;4.5")
        vUCs.Add("02124;25;Preparar produtos de acabamento;2.25")
        vUCs.Add("02125;25;Montar e reparar mobiliário;2.25")
        vUCs.Add("02126;25;Executar componentes em derivados de madeira;2.25")
        vUCs.Add("02127;50;Tratar e armazenar madeiras;4.5")
        vUCs.Add("02128;25;Aplicar lambrins em madeira;2.25")
        vUCs.Add("02129;50;Aplicar pavimentos em madeira e derivados;4.5")
        vUCs.Add("02130;25;Operar equipamentos de pintura e secagem;2.25")
        vUCs.Add("02131;25;Conduzir e manobrar equipamentos de movimentação de cargas;2.25")
        vUCs.Add("02132;25;Executar escadas em madeira;2.25")
        vUCs.Add("02133;25;Restaurar e repintar superfícies de madeira;2.25")
        vUCs.Add("02134;25;Executar coberturas em madeira;2.25")

        ' The list is complete before this single call: 1 + 5 + 26 = 32 entries. The area code
        ' "543" is the prefix of "543RA087", and the area name is kept as one string containing
        ' parentheses and commas.
        Utils.CriaUCsSeNaoExiste(vUCs, versaoAtualizacao, "543", "543RA087", "Materiais (Indústrias da Madeira, Cortiça, Papel, Plástico, Vidro e Outros)", "Técnico/a de Marcenaria e Carpintaria")
    End Sub
End Class
