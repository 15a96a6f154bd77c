''' <summary>
''' Builds fixed lists of units for area code 522, Eletricidade e Energia, and hands each list to
''' Utils.CriaUCsSeNaoExiste together with the version string and the labels that identify one
''' qualification. CriaAreaUC_522 is the entry point: it calls the four per-qualification methods,
''' and each of them builds one List(Of String) literal and makes a single helper call. The class
''' has no fields, so each call works only with local data, and versaoAtualizacao passes through
''' unchanged to every helper call. Each entry is a semicolon-delimited text record, and several
''' unit codes appear in more than one list with the same text.
''' </summary>
Public Class AREA_UC_522

    ''' <summary>
    ''' Runs the four qualification builders one after another with the same versaoAtualizacao. None
    ''' of them reads anything another produces here, so each one can also be called on its own.
    ''' Nothing here catches exceptions, so if the helper fails inside one call, the calls after it
    ''' do not run. A new qualification under area 522 needs its own method and a call added to this
    ''' sequence, with the same version string passed through.
    ''' </summary>
    Public Shared Sub CriaAreaUC_522(versaoAtualizacao As String)
        ' Reference 522RA190 has 58 entries. Its list is the only one in this class that holds
        ' 00030 and the 04795 to 04818 run.
        CriaAreaUC_522_522RA190(versaoAtualizacao)
        ' Reference 522RA125 has 38 entries, the shortest list in this class.
        CriaAreaUC_522_522RA125(versaoAtualizacao)
        ' Reference 522RA126 has 44 entries, including the thermal-systems run 03101 to 03113.
        CriaAreaUC_522_522RA126(versaoAtualizacao)
        ' Reference 522RA182 has 66 entries, the longest list in either class.
        CriaAreaUC_522_522RA182(versaoAtualizacao)
    End Sub

    ''' <summary>
    ''' Passes the 58 units of reference 522RA190, named Técnico/a de Redes Elétricas. The list
    ''' literal is rebuilt on every call and exists only in this source, so changing the data means
    ''' editing the strings below.
    ''' </summary>
    Public Shared Sub CriaAreaUC_522_522RA190(versaoAtualizacao As String)
        ' Each entry has four semicolon-separated fields: a five-digit code kept as text so its
        ' leading zeros survive, a whole number that is either 50 or 25, the unit's description,
        ' and a decimal written with a dot. In every entry in both classes, the fourth field is
        ' the second multiplied by 0.09: 50 × 0.09 = 4.5 and 25 × 0.09 = 2.25. A new entry matches
        ' the rest only if it keeps that pairing. Descriptions contain commas but never
        ' semicolons, so each record keeps exactly four fields. The trailing arguments are, in
        ' order, the area code, this reference, the area name and the qualification name.
        Utils.CriaUCsSeNaoExiste(New List(Of String) From {
                                 "00030;50;Participar em auditorias a sistemas de gestão;4.5",
                                 "00031;50;Criar e desenvolver ideias de negócio;4.5",
                                 "00032;50;Elaborar o plano de negócios;4.5",
                                 "00033;50;Comunicar e interagir em contexto profissional;4.5",
                                 "00034;50;Colaborar e trabalhar em equipa;4.5",
                                 "00371;25;Atender e assistir o cliente e gerir reclamações;2.25",
                                 "00493;25;Executar trabalhos em altura em estruturas e plataformas;2.25",
                                 "00676;25;Implementar as normas de segurança e saúde no trabalho no setor da eletricidade e eletrónica;2.25",
                                 "00705;25;Desenvolver competências pessoais para a empregabilidade e empreendedorismo;2.25",
                                 "01789;50;Implementar a instalação e manutenção de sistemas de produção descentralizada de energias renováveis;4.5",
                                 "01792;50;Efetuar a manutenção preventiva de instalações de utilização MT e BT;4.5",
                                 "01793;25;Elaborar documentação relativa a ligações à rede de distribuição em BT e MT;2.25",
                                 "01794;50;Implementar projetos de infraestruturas de carregamento inteligente com operação autónoma;4.5",
                                 "01795;25;Verificar a qualidade da energia elétrica e implementar soluções perante perturbações na rede;2.25",
                                 "01799;25;Instalar sistema fotovoltaico para autoconsumo;2.25",
                                 "01801;50;Projetar soluções de armazenamento de energia;4.5",
                                 "01988;25;Analisar o funcionamento de circuitos elétricos e eletrónicos;2.25",
                                 "01992;25;Implementar circuitos com componentes eletrónicos passivos;2.25",
                                 "01993;50;Executar análise de circuitos RLC;4.5",
                                 "02074;25;Executar técnicas de primeiros socorros em acidentes elétricos;2.25",
                                 "03077;25;Executar desenho técnico de esquemas elétricos;2.25",
                                 "03089;50;Instalar sistemas solares fotovoltaicos;4.5",
                                 "03090;25;Efetuar a manutenção e reparação de sistemas fotovoltaicos;2.25",
                                 "03100;50;Adotar práticas de gestão da qualidade no setor da energia;4.5",
                                 "03895;25;Aplicar transformadores;2.25",
                                 "04680;25;Implementar normas, regulamentos e ensaios em ITED;2.25",
                                 "04681;25;Efetuar uma instalação em fibra ótica numa ITED;2.25",
                                 "04682;50;Efetuar uma ITED;4.5",
                                 "04683;25;Implementar normas, regulamentos e ensaios em ITUR;2.25",
                                 "04684;25;Efetuar uma ITUR;2.25",
                                 "04685;50;Elaborar o projeto técnico de uma ITED;4.5",
                                 "04795;25;Prestar esclarecimentos sobre as características de instalações de produção, transporte, distribuição e armazenamento de energia elétrica;2.25",
                                 "04796;25;Conceber circuitos de proteção;2.25",
                                 "04797;50;Executar e manter sistemas de proteção de redes elétricas;4.5",
                                 "04798;50;Montar sistemas de potência, comando e sinalização;4.5",
                                 "04799;25;Conceber instalação elétrica residencial;2.25",
                                 "04800;50;Executar redes aéreas de distribuição BT e IP;4.5",
                                 "04801;50;Executar redes subterrâneas de distribuição BT;4.5",
                                 "04802;50;Executar a instalação de redes aéreas AT e MT;4.5",
                                 "04803;50;Executar a instalação de redes subterrâneas AT e MT;4.5",
                                 "04804;25;Executar manobras com transformadores e geradores;2.25",
                                 "04805;50;Montar postos de transformação e seccionamento de energia elétrica;4.5",
                                 "04806;25;Executar ligações e modificações na rede de distribuição;2.25",
                                 "04807;25;Efetuar manobras e consignações;2.25",
                                 "04808;25;Efetuar a gestão de ativos de redes de BT e de IP;2.25",
                                 "04809;25;Efetuar a gestão de ativos de postos de transformação e seccionamento;2.25",
                                 "04810;25;Efetuar a gestão de ativos de redes de AT e de MT;2.25",
                                 "04811;25;Executar a montagem e manutenção de equipamentos de contagem BTN, BTE e MT;2.25",
                                 "04812;50;Executar trabalhos em tensão;4.5",
                                 "04813;25;Prestar esclarecimentos sobre as características de subestações de energia elétrica;2.25",
                                 "04814;50;Montar subestações de energia elétrica;4.5",
                                 "04815;25;Efetuar a gestão de ativos de subestações;2.25",
                                 "04816;25;Instalar infraestruturas de carregamento;2.25",
                                 "04817;25;Efetuar a manutenção de postos de carregamento;2.25",
                                 "04818;25;Prevenir e combater incêndios;2.25",
                                 "05448;50;Executar operações de acesso e intervenção em redes e infraestruturas da rede móvel;4.5",
                                 "05449;25;Executar operações de acesso, posicionamento e resgate por cordas em infraestruturas de telecomunicações;2.25",
                                 "05450;25;Prestar informação sobre o setor energético;2.25"
                                 }, versaoAtualizacao, "522", "522RA190", "Eletricidade e Energia", "Técnico/a de Redes Elétricas")
    End Sub

    ''' <summary>
    ''' Passes the 38 units of reference 522RA125, Técnico/a de Sistemas Eólicos e Fotovoltaicos. Of
    ''' the four lists in this class, it is the only one with no ITED or ITUR units (04680 to 04685)
    ''' and no 05448 to 05450 entries.
    ''' </summary>
    Public Shared Sub CriaAreaUC_522_522RA125(versaoAtualizacao As String)
        ' Codes 00031, 00033, 00034, 00493, 03077 and 03100 appear with the same text in all four
        ' lists of this class. Each list holds its own copy, so a wording change to one of these
        ' codes has to be repeated in every list to stay consistent. The run 03075 to 03100 has no
        ' gaps and makes up 26 of the 38 entries. The area code and area name match the other
        ' three calls, and only the reference and qualification name differ.
        Utils.CriaUCsSeNaoExiste(New List(Of String) From {
                                 "00031;50;Criar e desenvolver ideias de negócio;4.5",
                                 "00032;50;Elaborar o plano de negócios;4.5",
                                 "00033;50;Comunicar e interagir em contexto profissional;4.5",
                                 "00034;50;Colaborar e trabalhar em equipa;4.5",
                                 "00491;25;Implementar as normas de segurança e saúde no trabalho em instalações de energia;2.25",
                                 "00493;25;Executar trabalhos em altura em estruturas e plataformas;2.25",
                                 "00649;50;Executar instalações elétricas industriais;4.5",
                                 "00668;50;Executar a instalação de motores elétricos;4.5",
                                 "01172;50;Executar desenho técnico em CAD;4.5",
                                 "01415;25;Propor materiais e tratamentos;2.25",
                                 "01778;50;Interagir em inglês no setor energético;4.5",
                                 "01994;50;Instalar e programar automatismos e autómatos;4.5",
                                 "03075;25;Prestar informação ao cliente para uma utilização eficiente de sistemas eólicos e fotovoltaicos;2.25",
                                 "03076;50;Preparar e orçamentar a execução de uma instalação energética;4.5",
                                 "03077;25;Executar desenho técnico de esquemas elétricos;2.25",
                                 "03078;25;Executar desenho técnico simples de construção civil;2.25",
                                 "03079;25;Efetuar medições e controlo metrológico;2.25",
                                 "03080;25;Executar operações de serralharia de bancada elementares;2.25",
                                 "03081;50;Executar operações de maquinação no fabrico de peças;4.5",
                                 "03082;25;Executar operações de ligação de peças;2.25",
                                 "03083;50;Executar soldadura a arco elétrico;4.5",
                                 "03084;50;Efetuar  a manutenção de órgãos de máquinas e mecanismos;4.5",
                                 "03085;25;Manobrar meios de elevação e transporte de grande porte;2.25",
                                 "03086;50;Dimensionar componentes de circuitos elétricos;4.5",
                                 "03087;50;Executar a montagem, reparação e ligação de quadro elétrico à rede;4.5",
                                 "03088;50;Instalar sistemas de conversão de corrente elétrica;4.5",
                                 "03089;50;Instalar sistemas solares fotovoltaicos;4.5",
                                 "03090;25;Efetuar a manutenção e reparação de sistemas fotovoltaicos;2.25",
                                 "03091;50;Instalar sistemas eólicos onshore;4.5",
                                 "03092;50;Instalar sistemas eólicos offshore;4.5",
                                 "03093;50;Efetuar  a manutenção e reparação de sistemas eólicos;4.5",
                                 "03094;25;Atuar em situações de segurança de pessoas e bens no setor da energia;2.25",
                                 "03095;50;Dimensionar sistemas fotovoltaicos;4.5",
                                 "03096;50;Dimensionar sistemas eólicos para autoconsumo;4.5",
                                 "03097;25;Executar trabalhos verticais em cordas;2.25",
                                 "03098;50;Executar instalações elétricas residenciais;4.5",
                                 "03099;25;Instalar sistemas de domótica;2.25",
                                 "03100;50;Adotar práticas de gestão da qualidade no setor da energia;4.5"
                                 }, versaoAtualizacao, "522", "522RA125", "Eletricidade e Energia", "Técnico/a de Sistemas Eólicos e Fotovoltaicos")
    End Sub

    ''' <summary>
    ''' Passes the 44 units of reference 522RA126, Técnico/a de Sistemas Térmicos de Energias
    ''' Renováveis. It is the only list in this class without 00032. Its codes 03101 to 03113 appear
    ''' in no other list in either class.
    ''' </summary>
    Public Shared Sub CriaAreaUC_522_522RA126(versaoAtualizacao As String)
        ' Codes 04680 to 04685 and 05448 to 05450 repeat here with the same text as in 522RA190
        ' and 522RA182. Codes 00491, 01172, 01415, 03076, 03079 to 03083, 03086, 03087 and 03097
        ' to 03099 are shared with 522RA125, again with identical text. Removing one of these
        ' codes here leaves it in place in the other lists. Codes stay in ascending order, from
        ' 00031 to 05450.
        Utils.CriaUCsSeNaoExiste(New List(Of String) From {
                                 "00031;50;Criar e desenvolver ideias de negócio;4.5",
                                 "00033;50;Comunicar e interagir em contexto profissional;4.5",
                                 "00034;50;Colaborar e trabalhar em equipa;4.5",
                                 "00491;25;Implementar as normas de segurança e saúde no trabalho em instalações de energia;2.25",
                                 "00493;25;Executar trabalhos em altura em estruturas e plataformas;2.25",
                                 "00668;50;Executar a instalação de motores elétricos;4.5",
                                 "01172;50;Executar desenho técnico em CAD;4.5",
                                 "01415;25;Propor materiais e tratamentos;2.25",
                                 "01799;25;Instalar sistema fotovoltaico para autoconsumo;2.25",
                                 "03076;50;Preparar e orçamentar a execução de uma instalação energética;4.5",
                                 "03077;25;Executar desenho técnico de esquemas elétricos;2.25",
                                 "03079;25;Efetuar medições e controlo metrológico;2.25",
                                 "03080;25;Executar operações de serralharia de bancada elementares;2.25",
                                 "03081;50;Executar operações de maquinação no fabrico de peças;4.5",
                                 "03082;25;Executar operações de ligação de peças;2.25",
                                 "03083;50;Executar soldadura a arco elétrico;4.5",
                                 "03086;50;Dimensionar componentes de circuitos elétricos;4.5",
                                 "03087;50;Executar a montagem, reparação e ligação de quadro elétrico à rede;4.5",
                                 "03097;25;Executar trabalhos verticais em cordas;2.25",
                                 "03098;50;Executar instalações elétricas residenciais;4.5",
                                 "03099;25;Instalar sistemas de domótica;2.25",
                                 "03100;50;Adotar práticas de gestão da qualidade no setor da energia;4.5",
                                 "03101;25;Prestar informação para uma aquisição e utilização mais eficiente de sistema térmico;2.25",
                                 "03102;50;Configurar uma instalação de energia térmica;4.5",
                                 "03103;50;Executar a montagem e manutenção de circuitos hidráulicos e pneumáticos;4.5",
                                 "03104;50;Instalar sistemas solares térmicos em termossifão;4.5",
                                 "03105;50;Instalar sistemas solares térmicos de circulação forçada;4.5",
                                 "03106;50;Instalar caldeira com recuperador de calor em sistemas solares térmicos;4.5",
                                 "03107;50;Instalar bomba de calor aerotérmica;4.5",
                                 "03108;50;Efetuar a manutenção e reparação de sistemas térmicos;4.5",
                                 "03109;50;Dimensionar sistemas solares térmicos híbridos;4.5",
                                 "03110;25;Instalar caldeira a biocombustível;2.25",
                                 "03111;50;Configurar um sistema geotérmico de baixa entalpia;4.5",
                                 "03112;50;Instalar um sistema geotérmico de baixa entalpia;4.5",
                                 "03113;25;Instalar superfícies radiantes em sistemas de climatização;2.25",
                                 "04680;25;Implementar normas, regulamentos e ensaios em ITED;2.25",
                                 "04681;25;Efetuar uma instalação em fibra ótica numa ITED;2.25",
                                 "04682;50;Efetuar uma ITED;4.5",
                                 "04683;25;Implementar normas, regulamentos e ensaios em ITUR;2.25",
                                 "04684;25;Efetuar uma ITUR;2.25",
                                 "04685;50;Elaborar o projeto técnico de uma ITED;4.5",
                                 "05448;50;Executar operações de acesso e intervenção em redes e infraestruturas da rede móvel;4.5",
                                 "05449;25;Executar operações de acesso, posicionamento e resgate por cordas em infraestruturas de telecomunicações;2.25",
                                 "05450;25;Prestar informação sobre o setor energético;2.25"
                                 }, versaoAtualizacao, "522", "522RA126", "Eletricidade e Energia", "Técnico/a de Sistemas Térmicos de Energias Renováveis")
    End Sub

    ''' <summary>
    ''' Passes the 66 units of reference 522RA182, Técnico/a de Instalações Elétricas. Codes 03901
    ''' to 03918 and 04672 to 04679 appear only in this list. It also shares 01792, 01793, 01795,
    ''' 01801, 01988, 01992, 01993 and 03895 with 522RA190.
    ''' </summary>
    Public Shared Sub CriaAreaUC_522_522RA182(versaoAtualizacao As String)
        ' All 66 entries keep the same four-field layout and the same pairing of second and fourth
        ' fields. For example, 00669 carries 50 and 4.5, and 00665 carries 25 and 2.25. Entries
        ' run in ascending code order, so a new code inserted in sequence is easy to check against
        ' its neighbours for duplicates. The last argument is the only place in the shown code
        ' where this qualification's name appears.
        Utils.CriaUCsSeNaoExiste(New List(Of String) From {
                                 "00031;50;Criar e desenvolver ideias de negócio;4.5",
                                 "00032;50;Elaborar o plano de negócios;4.5",
                                 "00033;50;Comunicar e interagir em contexto profissional;4.5",
                                 "00034;50;Colaborar e trabalhar em equipa;4.5",
                                 "00245;25;Desenvolver algoritmos;2.25",
                                 "00493;25;Executar trabalhos em altura em estruturas e plataformas;2.25",
                                 "00606;50;Desenvolver programas em linguagem estruturada;4.5",
                                 "00660;50;Gerir a manutenção de equipamentos e sistemas;4.5",
                                 "00665;25;Efetuar a calibração de equipamentos;2.25",
                                 "00666;25;Orçamentar a execução de projetos e empreitadas;2.25",
                                 "00668;50;Executar a instalação de motores elétricos;4.5",
                                 "00669;50;Conceber programas em linguagem C/C++;4.5",
                                 "00670;50;Efetuar a programação de microcontroladores;4.5",
                                 "00673;50;Projetar e montar sistemas mecatrónicos;4.5",
                                 "00676;25;Implementar as normas de segurança e saúde no trabalho no setor da eletricidade e eletrónica;2.25",
                                 "01187;50;Programar manipuladores industriais robóticos;4.5",
                                 "01403;50;Gerir projetos;4.5",
                                 "01778;50;Interagir em inglês no setor energético;4.5",
                                 "01781;25;Dimensionar condutores, proteções e circuitos de instalações de energia elétrica;2.25",
                                 "01782;25;Executar circuitos de terra e de proteção contra descargas atmosféricas;2.25",
                                 "01783;50;Instalar e interligar redes de comunicação industriais;4.5",
                                 "01784;50;Instalar componentes de sistemas de gestão técnica;4.5",
                                 "01788;25;Instalar equipamentos de contagem inteligente e interligar redes de energia;2.25",
                                 "01792;50;Efetuar a manutenção preventiva de instalações de utilização MT e BT;4.5",
                                 "01793;25;Elaborar documentação relativa a ligações à rede de distribuição em BT e MT;2.25",
                                 "01795;25;Verificar a qualidade da energia elétrica e implementar soluções perante perturbações na rede;2.25",
                                 "01798;25;Dimensionar sistemas de produção de energia eólica para autoconsumo;2.25",
                                 "01799;25;Instalar sistema fotovoltaico para autoconsumo;2.25",
                                 "01800;50;Executar a montagem de sistemas básicos de AVAC;4.5",
                                 "01801;50;Projetar soluções de armazenamento de energia;4.5",
                                 "01988;25;Analisar o funcionamento de circuitos elétricos e eletrónicos;2.25",
                                 "01992;25;Implementar circuitos com componentes eletrónicos passivos;2.25",
                                 "01993;50;Executar análise de circuitos RLC;4.5",
                                 "01994;50;Instalar e programar automatismos e autómatos;4.5",
                                 "01995;25;Implementar circuitos com semicondutores;2.25",
                                 "01997;50;Efetuar soldadura simples em eletrónica;4.5",
                                 "02845;25;Implementar circuitos amplificadores com transístores;2.25",
                                 "03077;25;Executar desenho técnico de esquemas elétricos;2.25",
                                 "03088;50;Instalar sistemas de conversão de corrente elétrica;4.5",
                                 "03099;25;Instalar sistemas de domótica;2.25",
                                 "03100;50;Adotar práticas de gestão da qualidade no setor da energia;4.5",
                                 "03116;25;Executar desenho esquemático e simulação de circuitos elétricos e eletrónicos;2.25",
                                 "03895;25;Aplicar transformadores;2.25",
                                 "03901;25;Medir sinais de comunicações;2.25",
                                 "03902;50;Implementar a qualidade de serviço na rede;4.5",
                                 "03903;50;Instalar uma rede de transmissão de sinais;4.5",
                                 "03904;50;Instalar infraestruturas de rede móvel;4.5",
                                 "03905;50;Implementar práticas de segurança em intervenções em redes de telecomunicações;4.5",
                                 "03918;25;Implementar circuitos de eletrónica de potência;2.25",
                                 "04672;25;Executar projetos e instalações de iluminação;2.25",
                                 "04673;50;Executar projetos e instalações elétricas residenciais;4.5",
                                 "04674;25;Executar instalações coletivas e de sinalização e emergência;2.25",
                                 "04675;50;Executar projetos e instalações elétricas industriais;4.5",
                                 "04676;25;Instalar infraestruturas de carregamento de VE;2.25",
                                 "04677;25;Propor sistemas de ventilação, aquecimento e refrigeração;2.25",
                                 "04678;25;Prestar esclarecimentos sobre as características de instalações de produção, transporte, distribuição e armazenamento de energia elétrica;2.25",
                                 "04679;50;Efetuar a manutenção preventiva e o diagnóstico de postos de transformação de energia elétrica;4.5",
                                 "04680;25;Implementar normas, regulamentos e ensaios em ITED;2.25",
                                 "04681;25;Efetuar uma instalação em fibra ótica numa ITED;2.25",
                                 "04682;50;Efetuar uma ITED;4.5",
                                 "04683;25;Implementar normas, regulamentos e ensaios em ITUR;2.25",
                                 "04684;25;Efetuar uma ITUR;2.25",
                                 "04685;50;Elaborar o projeto técnico de uma ITED;4.5",
                                 "05448;50;Executar operações de acesso e intervenção em redes e infraestruturas da rede móvel;4.5",
                                 "05449;25;Executar operações de acesso, posicionamento e resgate por cordas em infraestruturas de telecomunicações;2.25",
                                 "05450;25;Prestar informação sobre o setor energético;2.25"
                                 }, versaoAtualizacao, "522", "522RA182", "Eletricidade e Energia", "Técnico/a de Instalações Elétricas")
    End Sub

End Class
