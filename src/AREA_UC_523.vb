''' <summary>
''' Registers the two courses of area 523. The class has no fields and only static calls, so the two
''' course methods can also be run on their own with the same update version.
''' </summary>
Public Class AREA_UC_523

    ''' <summary>
    ''' Runs both area 523 course lists with the same update version. 523RA128 and 523RA129 share
    ''' most of their units with identical fields, among them 00033, 00034, 00245, 00623, 00628 to
    ''' 00654, 01988 to 02845, 03116 to 03119 and the 04680 and 05448 blocks. Swapping the two calls
    ''' still passes the same data for each shared code. A new course method for this area must be
    ''' added here as well, or this entry never runs it.
    ''' </summary>
    Public Shared Sub CriaAreaUC_523(versaoAtualizacao As String)
        ' Runs 523RA128 first, passing versaoAtualizacao through unchanged. Nothing here catches
        ' exceptions, so if this call throws, 523RA129 never runs. Its list alone carries 00243,
        ' 00668, 00671 to 00673, 00677, 01184, 03815 and 03816, together with the 03883 to 03887
        ' and 03889 to 03895 runs. Both calls pass the same area code "523" and area name, and
        ' differ only in course code, course title and list contents. Neither call returns a
        ' value, so this method cannot tell whether any unit was actually added.
        CriaAreaUC_523_523RA128(versaoAtualizacao)
        ' Reached only when the first call returned normally. The call is a separate statement
        ' with its own list literal, so it can also be invoked alone with the same version string.
        ' Besides the 03899 to 03919 run, its list holds 00634, 00666 and 03120, which the
        ' 523RA128 list lacks. Its course title ends in "Comunicações" where the first ends in
        ' "Automação", while the area name passed stays "Eletrónica e Automação" in both. Both
        ' lists pass identical fields for every unit code they share.
        CriaAreaUC_523_523RA129(versaoAtualizacao)
    End Sub

    ''' <summary>
    ''' Course 523RA128. Units 03883 to 03887 and 03889 to 03895 belong to this list and not to
    ''' 523RA129. 00668, 00669, 00670, 00673, 00676, 01187 and the 04680 and 05448 blocks are also
    ''' in area 522 lists with the same fields, so edits there must stay in step.
    ''' </summary>
    Public Shared Sub CriaAreaUC_523_523RA128(versaoAtualizacao As String)
        ' Entries keep the form code;hours;title;credits in ascending code order, with each code
        ' once. No title contains a semicolon. Credits are hours times 0.09: 50 hours gives 4.5
        ' and 25 gives 2.25. The area name "Eletrónica e Automação" must be spelled the same in
        ' both calls of this class.
        Utils.CriaUCsSeNaoExiste(New List(Of String) From {
                                 "00033;50;Comunicar e interagir em contexto profissional;4.5",
                                 "00034;50;Colaborar e trabalhar em equipa;4.5",
                                 "00243;50;Gerir redes de computadores para conectividade e segurança;4.5",
                                 "00245;25;Desenvolver algoritmos;2.25",
                                 "00623;25;Programar com sistemas de Inteligência Artificial;2.25",
                                 "00628;50;Montar e configurar equipamentos informáticos de diversas arquiteturas;4.5",
                                 "00630;25;Executar a manutenção preventiva e corretiva do equipamento informático;2.25",
                                 "00639;25;Orçamentar intervenções técnicas;2.25",
                                 "00640;25;Prestar assistência técnica;2.25",
                                 "00648;50;Desenvolver e executar projetos de eletrónica;4.5",
                                 "00650;50;Projetar e implementar a instalação de autómatos programáveis;4.5",
                                 "00651;50;Criar e simular circuitos lógicos;4.5",
                                 "00652;50;Otimizar e implementar circuitos lógicos;4.5",
                                 "00653;25;Desenhar e produzir placas de circuitos impressos;2.25",
                                 "00654;50;Reparar placas de circuito impresso;4.5",
                                 "00663;50;Desenvolver aplicações de software para a produtividade;4.5",
                                 "00668;50;Executar a instalação de motores elétricos;4.5",
                                 "00669;50;Conceber programas em linguagem C/C++;4.5",
                                 "00670;50;Efetuar a programação de microcontroladores;4.5",
                                 "00671;50;Desenvolver e executar sistemas baseados em microcontrolador;4.5",
                                 "00672;50;Projetar e implementar arquiteturas de computadores para sistemas integrados;4.5",
                                 "00673;50;Projetar e montar sistemas mecatrónicos;4.5",
                                 "00676;25;Implementar as normas de segurança e saúde no trabalho no setor da eletricidade e eletrónica;2.25",
                                 "00677;50;Implementar sistemas de segurança em sistemas de controlo e automação;4.5",
                                 "01184;25;Selecionar e planear a instalação de dispositivos de instrumentação e de controlo de processos;2.25",
                                 "01187;50;Programar manipuladores industriais robóticos;4.5",
                                 "01988;25;Analisar o funcionamento de circuitos elétricos e eletrónicos;2.25",
                                 "01990;25;Instalar, configurar e atualizar software complementar aos sistemas operativos;2.25",
                                 "01992;25;Implementar circuitos com componentes eletrónicos passivos;2.25",
                                 "01993;50;Executar análise de circuitos RLC;4.5",
                                 "01995;25;Implementar circuitos com semicondutores;2.25",
                                 "01996;25;Implementar circuitos com amplificadores operacionais;2.25",
                                 "01997;50;Efetuar soldadura simples em eletrónica;4.5",
                                 "02629;50;Instalar e configurar sistemas operativos para ambientes em rede;4.5",
                                 "02845;25;Implementar circuitos amplificadores com transístores;2.25",
                                 "03116;25;Executar desenho esquemático e simulação de circuitos elétricos e eletrónicos;2.25",
                                 "03117;50;Instalar e configurar equipamentos de redes de comunicações;4.5",
                                 "03118;25;Instalar cablagem de suporte a infraestrutura de redes de comunicações;2.25",
                                 "03119;50;Executar instalações elétricas simples;4.5",
                                 "03815;25;Conceber e desenvolver aplicações móveis (no-code);2.25",
                                 "03816;50;Implementar e gerir a segurança da informação;4.5",
                                 "03883;25;Implementar circuitos conversores e inversores;2.25",
                                 "03884;25;Implementar circuitos de controlo de motores elétricos;2.25",
                                 "03885;25;Desenvolver sistemas de automação integrados com IoT;2.25",
                                 "03886;50;Interagir em inglês na área da eletrónica;4.5",
                                 "03887;50;Desenvolver e implementar sistemas de instrumentação para projetos de eletrónica e automação;4.5",
                                 "03888;25;Implementar e calibrar sensores e transdutores;2.25",
                                 "03889;50;Configurar e implementar sistemas de aquisição de dados;4.5",
                                 "03890;25;Implementar técnicas de processamento de sinais;2.25",
                                 "03891;50;Desenvolver e implementar interfaces de instrumentação virtual;4.5",
                                 "03892;50;Aplicar técnicas avançadas de sensoriamento;4.5",
                                 "03893;50;Aplicar instrumentação robótica;4.5",
                                 "03894;50;Selecionar e planear a instalação de componentes hidráulicos e pneumáticos;4.5",
                                 "03895;25;Aplicar transformadores;2.25",
                                 "03896;25;Implementar circuitos osciladores;2.25",
                                 "03897;25;Implementar sistemas informáticos na cloud;2.25",
                                 "03898;50;Instalar e reparar fontes de alimentação;4.5",
                                 "04680;25;Implementar normas, regulamentos e ensaios em ITED;2.25",
                                 "04681;25;Efetuar uma instalação em fibra ótica numa ITED;2.25",
                                 "04682;50;Efetuar uma ITED;4.5",
                                 "04683;25;Implementar normas, regulamentos e ensaios em ITUR;2.25",
                                 "04684;25;Efetuar uma ITUR;2.25",
                                 "04685;50;Elaborar o projeto técnico de uma ITED;4.5",
                                 "05448;50;Executar operações de acesso e intervenção em redes e infraestruturas da rede móvel;4.5",
                                 "05449;25;Executar operações de acesso, posicionamento e resgate por cordas em infraestruturas de telecomunicações;2.25",
                                 "05450;25;Prestar informação sobre o setor energético;2.25"
                                 }, versaoAtualizacao, "523", "523RA128", "Eletrónica e Automação", "Técnico/a de Eletrónica e Automação")
    End Sub

    ''' <summary>
    ''' Course 523RA129. Units 03899 to 03919, apart from 03901 to 03905 and 03918, which 522RA182
    ''' also carries, appear only in this list. 03120 and 00634 are also found in no other list
    ''' shown. The remaining units match 523RA128 or the area 522 lists field for field.
    ''' </summary>
    Public Shared Sub CriaAreaUC_523_523RA129(versaoAtualizacao As String)
        ' Same entry form, ascending code order and 0.09 credit ratio as the other lists, so each
        ' 50-hour unit gives 4.5 credits and each 25-hour unit gives 2.25. The course code
        ' "523RA129" starts with the area code "523" passed before it.
        Utils.CriaUCsSeNaoExiste(New List(Of String) From {
                                 "00033;50;Comunicar e interagir em contexto profissional;4.5",
                                 "00034;50;Colaborar e trabalhar em equipa;4.5",
                                 "00245;25;Desenvolver algoritmos;2.25",
                                 "00623;25;Programar com sistemas de Inteligência Artificial;2.25",
                                 "00628;50;Montar e configurar equipamentos informáticos de diversas arquiteturas;4.5",
                                 "00630;25;Executar a manutenção preventiva e corretiva do equipamento informático;2.25",
                                 "00634;25;Instalar, configurar e manter sistema operativo de cliente;2.25",
                                 "00639;25;Orçamentar intervenções técnicas;2.25",
                                 "00640;25;Prestar assistência técnica;2.25",
                                 "00648;50;Desenvolver e executar projetos de eletrónica;4.5",
                                 "00650;50;Projetar e implementar a instalação de autómatos programáveis;4.5",
                                 "00651;50;Criar e simular circuitos lógicos;4.5",
                                 "00652;50;Otimizar e implementar circuitos lógicos;4.5",
                                 "00653;25;Desenhar e produzir placas de circuitos impressos;2.25",
                                 "00654;50;Reparar placas de circuito impresso;4.5",
                                 "00663;50;Desenvolver aplicações de software para a produtividade;4.5",
                                 "00666;25;Orçamentar a execução de projetos e empreitadas;2.25",
                                 "00669;50;Conceber programas em linguagem C/C++;4.5",
                                 "00670;50;Efetuar a programação de microcontroladores;4.5",
                                 "00676;25;Implementar as normas de segurança e saúde no trabalho no setor da eletricidade e eletrónica;2.25",
                                 "01187;50;Programar manipuladores industriais robóticos;4.5",
                                 "01988;25;Analisar o funcionamento de circuitos elétricos e eletrónicos;2.25",
                                 "01990;25;Instalar, configurar e atualizar software complementar aos sistemas operativos;2.25",
                                 "01992;25;Implementar circuitos com componentes eletrónicos passivos;2.25",
                                 "01993;50;Executar análise de circuitos RLC;4.5",
                                 "01995;25;Implementar circuitos com semicondutores;2.25",
                                 "01996;25;Implementar circuitos com amplificadores operacionais;2.25",
                                 "01997;50;Efetuar soldadura simples em eletrónica;4.5",
                                 "02629;50;Instalar e configurar sistemas operativos para ambientes em rede;4.5",
                                 "02845;25;Implementar circuitos amplificadores com transístores;2.25",
                                 "03116;25;Executar desenho esquemático e simulação de circuitos elétricos e eletrónicos;2.25",
                                 "03117;50;Instalar e configurar equipamentos de redes de comunicações;4.5",
                                 "03118;25;Instalar cablagem de suporte a infraestrutura de redes de comunicações;2.25",
                                 "03119;50;Executar instalações elétricas simples;4.5",
                                 "03120;50;Executar a montagem de quadros elétricos simples;4.5",
                                 "03888;25;Implementar e calibrar sensores e transdutores;2.25",
                                 "03896;25;Implementar circuitos osciladores;2.25",
                                 "03897;25;Implementar sistemas informáticos na cloud;2.25",
                                 "03898;50;Instalar e reparar fontes de alimentação;4.5",
                                 "03899;50;Interagir em inglês na área da eletrónica e comunicações;4.5",
                                 "03900;25;Agir de acordo com a ética e deontologia profissionais na área de informática e eletrónica;2.25",
                                 "03901;25;Medir sinais de comunicações;2.25",
                                 "03902;50;Implementar a qualidade de serviço na rede;4.5",
                                 "03903;50;Instalar uma rede de transmissão de sinais;4.5",
                                 "03904;50;Instalar infraestruturas de rede móvel;4.5",
                                 "03905;50;Implementar práticas de segurança em intervenções em redes de telecomunicações;4.5",
                                 "03906;50;Reparar amplificadores de áudio;4.5",
                                 "03907;50;Implementar sistemas de modulação analógica e digital;4.5",
                                 "03908;25;Instalar sistemas de receção de rádio e TV;2.25",
                                 "03909;25;Instalar sistemas de comunicação satélite;2.25",
                                 "03910;50;Instalar e reparar equipamentos de rádio;4.5",
                                 "03911;50;Efetuar a reparação de televisores e ecrãs;4.5",
                                 "03912;50;Implementar práticas de segurança em eletrónica médica;4.5",
                                 "03913;50;Operar e monitorizar equipamentos médicos e terapêuticos;4.5",
                                 "03914;25;Utilizar sistemas de modulação e sinalização em eletrónica médica;2.25",
                                 "03915;50;Instalar e configurar circuitos optoeletrónicos;4.5",
                                 "03916;25;Ensaiar e reparar aparelhos de ultrassons;2.25",
                                 "03917;25;Ensaiar e reparar aparelhos de Raio-X e Laser;2.25",
                                 "03918;25;Implementar circuitos de eletrónica de potência;2.25",
                                 "03919;50;Implementar circuitos com memórias;4.5",
                                 "04680;25;Implementar normas, regulamentos e ensaios em ITED;2.25",
                                 "04681;25;Efetuar uma instalação em fibra ótica numa ITED;2.25",
                                 "04682;50;Efetuar uma ITED;4.5",
                                 "04683;25;Implementar normas, regulamentos e ensaios em ITUR;2.25",
                                 "04684;25;Efetuar uma ITUR;2.25",
                                 "04685;50;Elaborar o projeto técnico de uma ITED;4.5",
                                 "05448;50;Executar operações de acesso e intervenção em redes e infraestruturas da rede móvel;4.5",
                                 "05449;25;Executar operações de acesso, posicionamento e resgate por cordas em infraestruturas de telecomunicações;2.25",
                                 "05450;25;Prestar informação sobre o setor energético;2.25"
                                 }, versaoAtualizacao, "523", "523RA129", "Eletrónica e Automação", "Técnico/a de Eletrónica e Comunicações")
    End Sub

End Class
