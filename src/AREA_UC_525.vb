''' <summary>
''' Supplies the 34 units of area 525, Construção e Reparação de Veículos a Motor, to
''' Utils.CriaUCsSeNaoExiste in one call, using the same pattern as the area 522 lists. The entry
''' point forwards versaoAtualizacao to a single per-qualification method, which builds a string
''' list literal. It then passes that list with the area code, reference, area name and
''' qualification name.
''' </summary>
Public Class AREA_UC_525

    ''' <summary>
    ''' Area 525 has one qualification here, so the entry point makes a single call. Another
    ''' qualification would need its own method and a call added here.
    ''' </summary>
    Public Shared Sub CriaAreaUC_525(versaoAtualizacao As String)
        CriaAreaUC_525_525RA130(versaoAtualizacao)
    End Sub

    ''' <summary>
    ''' Reference 525RA130 is Técnico/a de Mecatrónica Automóvel. Its entries use the same
    ''' four-field layout as the area 522 lists, pairing 50 with 4.5 and 25 with 2.25.
    ''' </summary>
    Public Shared Sub CriaAreaUC_525_525RA130(versaoAtualizacao As String)
        ' Codes 00032, 00033 and 00034 also appear in the area 522 lists with identical text. No
        ' other code here appears in area 522. The 34 entries are in ascending code order, and the
        ' run 03162 to 03182 has no gaps.
        Utils.CriaUCsSeNaoExiste(New List(Of String) From {
                                 "00032;50;Elaborar o plano de negócios;4.5",
                                 "00033;50;Comunicar e interagir em contexto profissional;4.5",
                                 "00034;50;Colaborar e trabalhar em equipa;4.5",
                                 "00035;25;Desenvolver competências pessoais e criativas;2.25",
                                 "00231;50;Reparar motores térmicos;4.5",
                                 "00232;25;Reparar sistemas de injeção a diesel;2.25",
                                 "00233;25;Reparar sistemas de travagem automóvel;2.25",
                                 "00234;25;Reparar sistemas de carga e arranque;2.25",
                                 "00235;25;Reparar sistemas de antipoluição e sobrealimentação;2.25",
                                 "02006;50;Reparar sistemas elétricos e eletrónicos do automóvel;4.5",
                                 "02421;50;Efetuar desenho técnico de peças;4.5",
                                 "02428;25;Executar circuitos simples de eletrónica;2.25",
                                 "02441;50;Diagnosticar e reparar sistemas de climatização;4.5",
                                 "03162;25;Prestar informação sobre o automóvel;2.25",
                                 "03163;50;Planear a manutenção programada em automóveis ligeiros;4.5",
                                 "03164;50;Interagir em inglês em reparação e manutenção automóvel;4.5",
                                 "03165;50;Localizar falhas e substituir componentes em sistemas elétricos e eletrónicos do automóvel;4.5",
                                 "03166;25;Reparar sistema de ignição e injeção eletrónica de motores a gasolina;2.25",
                                 "03167;25;Reparar sistemas de direção e suspensão automóvel;2.25",
                                 "03168;50;Reparar sistema de transmissão manual;4.5",
                                 "03169;50;Reparar sistemas de transmissão automática;4.5",
                                 "03170;25;Reparar sistema de segurança ativa e passiva;2.25",
                                 "03171;25;Reparar sistemas de iluminação e aviso;2.25",
                                 "03172;25;Consertar rodas e alinhar direção;2.25",
                                 "03173;25;Reparar sistemas de conforto e segurança;2.25",
                                 "03174;25;Reparar sistemas de informação e comunicação;2.25",
                                 "03175;25;Localizar falhas e substituir componentes em sistemas multiplexados;2.25",
                                 "03176;50;Diagnosticar e reparar veículos híbridos e elétricos;4.5",
                                 "03177;25;Aplicar procedimentos de segurança na intervenção em veículos a Gás Petróleo Liquefeito, Gás Natural e Hidrogénio;2.25",
                                 "03178;25;Realizar a limpeza e manutenção de instalações, equipamentos e ferramentas;2.25",
                                 "03179;25;Implementar as normas de segurança e saúde no trabalho em contexto oficinal;2.25",
                                 "03180;50;Organizar e orçamentar intervenções oficinais;4.5",
                                 "03181;25;Selecionar materiais ferrosos e não ferrosos e tratamentos;2.25",
                                 "03182;50;Adotar práticas de gestão da qualidade em reparação e manutenção automóvel;4.5"
                                 }, versaoAtualizacao, "525", "525RA130", "Construção e Reparação de Veículos a Motor", "Técnico/a de Mecatrónica Automóvel")
    End Sub

End Class
