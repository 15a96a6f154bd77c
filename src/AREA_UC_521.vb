Imports MilaLia.Core

''' <summary>
''' Registers the training competence units of education area 521, Metalurgia e Metalomecânica, with
''' one method per qualification. Everything is Shared and the class holds no state, so each method
''' can be called on its own. All unit data in this class lives in the string literals below.
''' </summary>
Public Class AREA_UC_521

    ''' <summary>
    ''' Runs every qualification of area 521 for one update version, which is passed unchanged to
    ''' each call. There is no Try block here, so an exception from one call ends this sub, and the
    ''' qualifications listed after it are not processed in that run. No call takes a result from
    ''' another, so a qualification can be added or dropped by editing one line. A new method that
    ''' is not called here never runs from this entry point.
    ''' </summary>
    Public Shared Sub CriaAreaUC_521(versaoAtualizacao As String)
        ' The calls are not in code order. Nothing in this sub depends on the order, except which
        ' calls still run if an earlier one throws.
        CriaAreaUC_521_521RA175(versaoAtualizacao)
        ' Registers 521RA120. Its 33 records are 00033, 00034, 02848, 02855 and every code from
        ' 02877 to 02905 with no gap. Five of them are 25-hour units, so the list adds up to 5 ×
        ' 25 + 28 × 50 = 1525 hours and 5 × 2.25 + 28 × 4.5 = 137.25 credits. That matches 1525 ×
        ' 0.09, so the per-record credit rule holds for the list as a whole.
        CriaAreaUC_521_521RA120(versaoAtualizacao)
        ' Registers 521RA121, which has 35 records. Six of them are 25-hour units (02848, 02855,
        ' 02886, 02900, 02911, 02915), giving 6 × 25 + 29 × 50 = 1600 hours and 13.5 + 130.5 = 144
        ' credits, which equals 1600 × 0.09.
        CriaAreaUC_521_521RA121(versaoAtualizacao)
        ' Registers 521RA122. Its 48 records make it the longest list apart from 521RA124, and 33
        ' of them are 25-hour units. That gives 33 × 25 + 15 × 50 = 1575 hours and 74.25 + 67.5 =
        ' 141.75 credits, which is 1575 × 0.09.
        CriaAreaUC_521_521RA122(versaoAtualizacao)
        ' Registers 521RA174, which has 32 records, 14 of them of 25 hours. It adds up to 14 × 25
        ' + 18 × 50 = 1250 hours and 31.5 + 81 = 112.5 credits. It is also the only list here
        ' whose elements are not all single string literals, because one title is built by
        ' concatenation.
        CriaAreaUC_521_521RA174(versaoAtualizacao)
        ' Registers 521RA123: 33 records, 11 of them of 25 hours, for 1375 hours and 123.75
        ' credits. Those totals are the same as for 521RA175, although the two lists share only
        ' 02848, 02878 and 02906.
        CriaAreaUC_521_521RA123(versaoAtualizacao)
        ' Registers 521RA181. Its list holds the same 33 strings as the one passed for 521RA123
        ' two lines up. Only the qualification code and title that follow the list differ, so both
        ' calls hand over identical unit data.
        CriaAreaUC_521_521RA181(versaoAtualizacao)
        ' Registers 521RA124, the last and largest list, with 98 records. Since no call above is
        ' guarded, this one is skipped whenever any of the seven earlier calls throws.
        CriaAreaUC_521_521RA124(versaoAtualizacao)
    End Sub

    ''' <summary>
    ''' Técnico/a de Planeamento Industrial, 521RA175. Units such as 00034, 02848, 02878, 02906 and
    ''' 02937 also appear in other lists in this class, each time with the same hours, title and
    ''' credits. If you edit a shared unit, change it in every list that carries that code, or the
    ''' lists will disagree about the same unit.
    ''' </summary>
    Public Shared Sub CriaAreaUC_521_521RA175(versaoAtualizacao As String)
        ' Each record is "code;hours;title;credits", and every record in this class has exactly
        ' four fields, so a title containing a semicolon would change the field count. The code is
        ' a five-digit string that keeps its leading zeros, so "02848" and "2848" are different
        ' strings. Only 25 and 50 hours occur. Credits use a decimal point and are always 0.09 per
        ' hour: 50 × 0.09 = 4.5 and 25 × 0.09 = 2.25.
        Utils.CriaUCsSeNaoExiste(New List(Of String) From {
            "00030;50;Participar em auditorias a sistemas de gestão;4.5",
            "00031;50;Criar e desenvolver ideias de negócio;4.5",
            "00032;50;Elaborar o plano de negócios;4.5",
            "00034;50;Colaborar e trabalhar em equipa;4.5",
            "01171;25;Implementar a legislação laboral;2.25",
            "01401;50;Gerir processos de fabrico de construções metálicas;4.5",
            "01402;50;Gerir processos de fabrico por arranque de apara;4.5",
            "01407;50;Gerir custos e orçamentos;4.5",
            "01416;50;Adotar práticas de gestão da qualidade na indústria;4.5",
            "02848;25;Efetuar a medição e verificação de peças e componentes mecânicos;2.25",
            "02878;50;Efetuar a modelação 3D de peças e conjuntos simples em ferramentas de CAD;4.5",
            "02906;50;Efetuar desenhos de peças e de componentes mecânicos;4.5",
            "02937;50;Efetuar operações de planeamento de manutenção industrial;4.5",
            "04024;25;Implementar as normas de segurança e saúde no trabalho e ambientais em contexto industrial;2.25",
            "04234;50;Promover práticas industriais sustentáveis no âmbito da gestão ambiental;4.5",
            "04452;25;Selecionar as matérias-primas para os processos de fabrico;2.25",
            "04453;50;Planear e monitorizar os trabalhos de soldadura e corte;4.5",
            "04454;50;Planear e monitorizar os trabalhos por conformação plástica;4.5",
            "04455;25;Planear e monitorizar o processo de maquinação em equipamentos CNC;2.25",
            "04456;50;Implementar metodologias de gestão de aprovisionamento e de logística industrial;4.5",
            "04457;50;Implementar metodologias de organização e de preparação do trabalho;4.5",
            "04458;50;Planear e monitorizar a integração de sistemas pneumáticos e hidráulicos;4.5",
            "04459;50;Implementar metodologias de gestão de materiais;4.5",
            "04460;50;Planear a produção;4.5",
            "04461;50;Efetuar o controlo da produção;4.5",
            "04462;50;Utilizar folhas de cálculo no planeamento industrial;4.5",
            "04463;50;Planear e monitorizar trabalhos em fabrico aditivo;4.5",
            "04464;50;Programar aplicações informáticas de apoio ao planeamento industrial;4.5",
            "04465;50;Elaborar um projeto de planeamento e controlo da produção;4.5",
            "04466;50;Implementar processos de gestão da manutenção de equipamentos industriais;4.5"
        }, versaoAtualizacao, "521", "521RA175", "Metalurgia e Metalomecânica", "Técnico/a de Planeamento Industrial")
    End Sub

    ''' <summary>
    ''' Técnico/a de Desenho e Projeto de Moldes, 521RA120. Entries are in ascending code order, as
    ''' in every list in this class. Titles are not unique across codes: 02877 here has the same
    ''' title as 02906 in other lists. A unit is therefore told apart by its code, not by its title.
    ''' </summary>
    Public Shared Sub CriaAreaUC_521_521RA120(versaoAtualizacao As String)
        ' Some titles contain characters outside ASCII, such as accented letters and the en dash
        ' in 02902. The file must keep an encoding that preserves them, or the registered titles
        ' change along with it.
        Utils.CriaUCsSeNaoExiste(New List(Of String) From {
            "00033;50;Comunicar e interagir em contexto profissional;4.5",
            "00034;50;Colaborar e trabalhar em equipa;4.5",
            "02848;25;Efetuar a medição e verificação de peças e componentes mecânicos;2.25",
            "02855;25;Implementar as normas de segurança e saúde no trabalho em contexto metalúrgico e metalomecânico;2.25",
            "02877;50;Efetuar desenhos de peças e de componentes mecânicos;4.5",
            "02878;50;Efetuar a modelação 3D de peças e conjuntos simples em ferramentas de CAD;4.5",
            "02879;50;Efetuar desenhos de fabrico de peças e conjuntos mecânicos por processos de arranque de apara;4.5",
            "02880;50;Efetuar o estudo da constituição de um molde de injeção;4.5",
            "02881;50;Efetuar desenhos de fabrico para processos de retificação, texturização e outros acabamentos de superfícies;4.5",
            "02882;50;Conceber elementos moldantes;4.5",
            "02883;50;Efetuar a modelação 3D de componentes a produzir por maquinação assistida por computador;4.5",
            "02884;50;Efetuar desenho de fabrico;4.5",
            "02885;50;Projetar moldes com materiais não poliméricos, multimatérias e especiais;4.5",
            "02886;25;Aplicar materiais e tratamentos a componentes em projeto mecânico;2.25",
            "02887;50;Aplicar o toleranciamento geral, individual e qualidades de fabrico;4.5",
            "02888;50;Estabelecer tratamentos e estados de acabamento de superfície em desenho técnico;4.5",
            "02889;50;Orçamentar a produção de componentes e equipamentos industriais;4.5",
            "02890;50;Efetuar estudos reológicos com recurso a análise por elementos finitos;4.5",
            "02891;50;Executar o projeto e a representação de sistemas pneumáticos e hidráulicos;4.5",
            "02892;50;Efetuar desenhos esquemáticos de eletricidade;4.5",
            "02893;50;Aplicar o design industrial no estudo de produtos;4.5",
            "02894;50;Efetuar a validação do projeto de um molde de injeção;4.5",
            "02895;50;Efetuar o desenvolvimento e a otimização do design para fabrico aditivo;4.5",
            "02896;50;Desenvolver projetos mecânicos integrados e sustentáveis;4.5",
            "02897;50;Efetuar estudos de análise estrutural por elementos finitos;4.5",
            "02898;50;Efetuar a modelação 3D de construções metálicas;4.5",
            "02899;25;Efetuar desenhos de fabrico de construções soldadas;2.25",
            "02900;25;Efetuar desenho de fabrico de chapa quinada e caldeiraria;2.25",
            "02901;50;Produzir peças por processo aditivo de extrusão de polímeros;4.5",
            "02902;50;Produzir peças por processo aditivo de fusão de pó metálico a laser–feixe de laser;4.5",
            "02903;50;Produzir peças por processo aditivo de sinterização seletiva a laser;4.5",
            "02904;50;Produzir peças por processo aditivo de estereolitografia;4.5",
            "02905;50;Efetuar a modelação de peças com recurso a engenharia inversa;4.5"
        }, versaoAtualizacao, "521", "521RA120", "Metalurgia e Metalomecânica", "Técnico/a de Desenho e Projeto de Moldes")
    End Sub

    ''' <summary>
    ''' Técnico/a de Desenho e Projeto/Design Industrial, 521RA121. Most of its units from 02878 to
    ''' 02904 carry the same data as in 521RA120, so an edit to one of those records belongs in both
    ''' lists. This list uses 02906 for the parts-and-components drawing unit, where 521RA120 uses
    ''' 02877.
    ''' </summary>
    Public Shared Sub CriaAreaUC_521_521RA121(versaoAtualizacao As String)
        ' The five arguments after the list are the version, the area code "521", the
        ' qualification code, the area name and the qualification title. Across the eight methods
        ' only the third and fifth change, and every qualification code starts with "521". Some
        ' titles here are close to titles in 521RA120 but are different text. 02907 reads "desenho
        ' de fabrico" where 02879 reads "desenhos de fabrico". 02916 spells "Efectuar" where 02895
        ' has "Efetuar". 02917 lacks the "a" before "modelação" that 02905 has. Matching these
        ' units by title would not pair them, and only the codes tell them apart.
        Utils.CriaUCsSeNaoExiste(New List(Of String) From {
            "00033;50;Comunicar e interagir em contexto profissional;4.5",
            "00034;50;Colaborar e trabalhar em equipa;4.5",
            "02848;25;Efetuar a medição e verificação de peças e componentes mecânicos;2.25",
            "02855;25;Implementar as normas de segurança e saúde no trabalho em contexto metalúrgico e metalomecânico;2.25",
            "02878;50;Efetuar a modelação 3D de peças e conjuntos simples em ferramentas de CAD;4.5",
            "02881;50;Efetuar desenhos de fabrico para processos de retificação, texturização e outros acabamentos de superfícies;4.5",
            "02883;50;Efetuar a modelação 3D de componentes a produzir por maquinação assistida por computador;4.5",
            "02886;25;Aplicar materiais e tratamentos a componentes em projeto mecânico;2.25",
            "02887;50;Aplicar o toleranciamento geral, individual e qualidades de fabrico;4.5",
            "02888;50;Estabelecer tratamentos e estados de acabamento de superfície em desenho técnico;4.5",
            "02889;50;Orçamentar a produção de componentes e equipamentos industriais;4.5",
            "02890;50;Efetuar estudos reológicos com recurso a análise por elementos finitos;4.5",
            "02891;50;Executar o projeto e a representação de sistemas pneumáticos e hidráulicos;4.5",
            "02892;50;Efetuar desenhos esquemáticos de eletricidade;4.5",
            "02893;50;Aplicar o design industrial no estudo de produtos;4.5",
            "02896;50;Desenvolver projetos mecânicos integrados e sustentáveis;4.5",
            "02897;50;Efetuar estudos de análise estrutural por elementos finitos;4.5",
            "02898;50;Efetuar a modelação 3D de construções metálicas;4.5",
            "02900;25;Efetuar desenho de fabrico de chapa quinada e caldeiraria;2.25",
            "02901;50;Produzir peças por processo aditivo de extrusão de polímeros;4.5",
            "02902;50;Produzir peças por processo aditivo de fusão de pó metálico a laser–feixe de laser;4.5",
            "02903;50;Produzir peças por processo aditivo de sinterização seletiva a laser;4.5",
            "02904;50;Produzir peças por processo aditivo de estereolitografia;4.5",
            "02906;50;Efetuar desenhos de peças e de componentes mecânicos;4.5",
            "02907;50;Efetuar desenho de fabrico de peças e conjuntos mecânicos por processos de arranque de apara;4.5",
            "02908;50;Efetuar desenho de fabrico de peças e conjuntos mecânicos por processos de conformação plástica;4.5",
            "02909;50;Efetuar desenho de fabrico de peças e conjuntos mecânicos por processos de corte 2D;4.5",
            "02910;50;Efetuar a modelação 3D de equipamentos industriais em ferramentas de CAD;4.5",
            "02911;25;Efetuar desenho de fabrico para maquinação por CNC;2.25",
            "02912;50;Efetuar desenho de fabrico de sistemas de transmissão de movimento;4.5",
            "02913;50;Efetuar o dimensionamento de elementos de máquinas e de estruturas;4.5",
            "02914;50;Executar o projeto de ferramentas progressivas;4.5",
            "02915;25;Desenvolver algoritmos e rotinas de otimização para desenho automático;2.25",
            "02916;50;Efectuar o desenvolvimento e a otimização do design para fabrico aditivo;4.5",
            "02917;50;Efetuar modelação de peças com recurso a engenharia inversa;4.5"
        }, versaoAtualizacao, "521", "521RA121", "Metalurgia e Metalomecânica", "Técnico/a de Desenho e Projeto/Design Industrial")
    End Sub

    ''' <summary>
    ''' Técnico/a de Manutenção Industrial/Mecatrónica, 521RA122. Like 521RA120, it uses 02877 for
    ''' the parts-and-components drawing unit, and it shares 02937 with 521RA175. Its electrical,
    ''' automation and maintenance units (02918 to 02955) appear in no other list in this class.
    ''' </summary>
    Public Shared Sub CriaAreaUC_521_521RA122(versaoAtualizacao As String)
        ' 02919 also appears in 521RA174 and 521RA124, and 02920 appears in 521RA123 and 521RA181.
        ' Each time the hours, title and credits are the same, so an edit to either record belongs
        ' in those lists as well. Among the mechanical and electrical units, 02849, 02862, 02864
        ' and 02867 occur only in this list. 00033 is shared with 521RA120 and 521RA121.
        Utils.CriaUCsSeNaoExiste(New List(Of String) From {
            "00033;50;Comunicar e interagir em contexto profissional;4.5",
            "00034;50;Colaborar e trabalhar em equipa;4.5",
            "02848;25;Efetuar a medição e verificação de peças e componentes mecânicos;2.25",
            "02849;25;Executar operações de serralharia de bancada;2.25",
            "02855;25;Implementar as normas de segurança e saúde no trabalho em contexto metalúrgico e metalomecânico;2.25",
            "02862;50;Efetuar a montagem e ensaio de circuitos eletromecânicos;4.5",
            "02864;25;Aplicar procedimentos de segurança em instalações elétricas e eletrónicas;2.25",
            "02867;50;Executar operações de manutenção em equipamentos mecânicos;4.5",
            "02877;50;Efetuar desenhos de peças e de componentes mecânicos;4.5",
            "02878;50;Efetuar a modelação 3D de peças e conjuntos simples em ferramentas de CAD;4.5",
            "02918;25;Efetuar desenho de conjuntos mecânicos simples em CAD;2.25",
            "02919;50;Efetuar peças mecânicas simples em fresadora e torno convencional;4.5",
            "02920;25;Produzir peças mecânicas simples com tecnologia de fabrico aditivo;2.25",
            "02921;50;Efetuar a construção de estruturas metálicas;4.5",
            "02922;25;Efetuar o dimensionamento de elementos e órgãos de máquinas simples;2.25",
            "02923;25;Efetuar a montagem e ensaio de conjuntos mecânicos simples;2.25",
            "02924;50;Efetuar a montagem e ensaio de circuitos simples de corrente contínua;4.5",
            "02925;50;Efetuar a montagem e ensaio de circuitos de corrente alternada monofásicos e trifásicos;4.5",
            "02926;25;Efetuar a montagem e ensaio de circuitos de eletrónica analógica simples;2.25",
            "02927;25;Efetuar a montagem e ensaio de circuitos de eletrónica digital;2.25",
            "02928;25;Executar desenho técnico de esquemas eletromecânicos;2.25",
            "02929;50;Efetuar a montagem e ensaio de circuitos pneumáticos;4.5",
            "02930;25;Efetuar a montagem e ensaio de circuitos óleo-hidráulicos;2.25",
            "02931;25;Efetuar a montagem e ensaio de circuitos eletropneumáticos e eletro-hidráulicos;2.25",
            "02932;50;Efetuar a montagem e ensaio de instalações elétricas de edificações;4.5",
            "02933;25;Executar e instalar quadros elétricos de distribuição de energia;2.25",
            "02934;50;Efetuar a instalação e o ensaio de máquinas elétricas rotativas;4.5",
            "02935;25;Efetuar a instalação e o ensaio de transformadores e fontes de alimentação;2.25",
            "02936;25;Instalar dispositivos de comando e proteção elétrica;2.25",
            "02937;50;Efetuar operações de planeamento de manutenção industrial;4.5",
            "02938;25;Efetuar a verificação e o teste de máquinas e equipamentos industriais;2.25",
            "02939;25;Efetuar a instalação e o teste de dispositivos de instrumentação;2.25",
            "02940;50;Executar a instalação e programação de automatismos com autómatos programáveis;4.5",
            "02941;25;Implementar dispositivos de interface de homem-máquina;2.25",
            "02942;25;Efetuar a instalação e o ensaio de variadores eletrónicos de velocidade;2.25",
            "02943;25;Efetuar a verificação e teste de instalações elétricas;2.25",
            "02944;25;Efetuar a instalação e o ensaio de manipuladores robóticos;2.25",
            "02945;25;Efetuar a instalação de quadros elétricos de máquinas e equipamentos industriais;2.25",
            "02946;25;Executar operações de manutenção em máquinas de controlo numérico;2.25",
            "02947;25;Aplicar materiais em contextos de manutenção industrial;2.25",
            "02948;25;Efetuar o diagnóstico e reparação de avarias em equipamentos industriais;2.25",
            "02949;25;Efetuar a montagem e ensaio de instalações elétricas industriais;2.25",
            "02950;25;Executar desenho técnico de esquemas eletropneumáticos e eletro-hidráulicos;2.25",
            "02951;25;Executar operações de manutenção em máquinas elétricas rotativas;2.25",
            "02952;25;Efetuar a instalação e ensaio de servomecanismos;2.25",
            "02953;25;Realizar a programação e a configuração de sistemas de automação industrial;2.25",
            "02954;25;Aplicar práticas de sustentabilidade na manutenção industrial;2.25",
            "02955;25;Efetuar a montagem e ensaio de circuitos de eletrónica de potência;2.25"
        }, versaoAtualizacao, "521", "521RA122", "Metalurgia e Metalomecânica", "Técnico/a de Manutenção Industrial/Mecatrónica")
    End Sub

    ''' <summary>
    ''' Técnico/a de Fabrico de Componentes de Construção Metálica, 521RA174. Its welding and
    ''' drawing units (02986, 03005, 03009, 03010, 03014, 03026, 03030, 03034, 03053) also appear in
    ''' 521RA124 with the same data, so edits to them belong in both lists.
    ''' </summary>
    Public Shared Sub CriaAreaUC_521_521RA174(versaoAtualizacao As String)
        ' The title of 04447 is the only one built with "& ChrW(&HA0)". U+00A0 is a non-breaking
        ' space, so that title differs from one typed with an ordinary space between "em" and
        ' "estruturas". The concatenation of constants still yields a single String element in the
        ' list.
        Utils.CriaUCsSeNaoExiste(New List(Of String) From {
            "01415;25;Propor materiais e tratamentos;2.25",
            "02848;25;Efetuar a medição e verificação de peças e componentes mecânicos;2.25",
            "02855;25;Implementar as normas de segurança e saúde no trabalho em contexto metalúrgico e metalomecânico;2.25",
            "02878;50;Efetuar a modelação 3D de peças e conjuntos simples em ferramentas de CAD;4.5",
            "02898;50;Efetuar a modelação 3D de construções metálicas;4.5",
            "02906;50;Efetuar desenhos de peças e de componentes mecânicos;4.5",
            "02919;50;Efetuar peças mecânicas simples em fresadora e torno convencional;4.5",
            "02970;25;Executar operações de serralharia mecânica;2.25",
            "02986;25;Efetuar desenho de construções soldadas;2.25",
            "03005;25;Elaborar programas de fabrico em equipamentos CNC;2.25",
            "03009;25;Executar desenho de construções metálicas (isometrias);2.25",
            "03010;50;Montar e executar soldadura SER em aço inoxidável - ângulo em chapa nas posições PA e PB;4.5",
            "03014;25;Montar e executar soldadura MAG/FF em aço inoxidável - ângulo em chapa nas posições PG;2.25",
            "03026;50;Montar e executar soldadura TIG em aço inoxidável – ângulo em chapa nas posições PA, PB e PC;4.5",
            "03030;25;Montar e executar soldadura MIG-Al – ângulo em chapa nas posições PA, PB e PG;2.25",
            "03034;50;Montar e executar soldadura TIG-Al – ângulo em chapa nas posições PA, PB, PC e PF;4.5",
            "03053;50;Montar e executar soldadura Oxigás - topo a topo em chapa nas posições PA, PF, PC e PE;4.5",
            "03085;25;Manobrar meios de elevação e transporte de grande porte;2.25",
            "04033;50;Montar e executar soldadura MAG/FF - ângulo em chapa nas posições PA, PB, PF e PG em aços temperados e revenidos;4.5",
            "04090;50;Montar e executar soldadura SER - ângulo em chapa nas posições PA, PB e PF;4.5",
            "04097;50;Montar e executar soldadura TIG - ângulo em chapa nas posições PA, PB, PC e PF;4.5",
            "04441;50;Organizar o trabalho em construção de estruturas metálicas;4.5",
            "04442;25;Efetuar a traçagem para o fabrico de peças;2.25",
            "04443;50;Efetuar a preparação e a montagem de componentes para soldadura;4.5",
            "04444;50;Executar componentes para geradores de vapor para recuperação de calor;4.5",
            "04445;50;Efetuar trabalhos de quinagem de chapas;4.5",
            "04446;25;Adotar práticas de controlo da qualidade;2.25",
            "04447;50;Executar e monitorizar operações de reparação em" & ChrW(&HA0) & "estruturas metálicas;4.5",
            "04448;50;Efetuar ensaios não destrutivos em peças de construção soldada;4.5",
            "04449;50;Executar operações de manutenção em equipamentos e ferramentas;4.5",
            "04450;25;Organizar e monitorizar a desmontagem e a montagem dos equipamentos;2.25",
            "04451;25;Orçamentar o fabrico de componentes em construção metálica;2.25"
        }, versaoAtualizacao, "521", "521RA174", "Metalurgia e Metalomecânica", "Técnico/a de Fabrico de Componentes de Construção Metálica")
    End Sub

    ''' <summary>
    ''' Técnico/a de Programação e Maquinação CNC, 521RA123. In 02964, "2½" is the single character
    ''' U+00BD. Typing it as "2 1/2" would produce a different title.
    ''' </summary>
    Public Shared Sub CriaAreaUC_521_521RA123(versaoAtualizacao As String)
        ' Several codes here appear in other lists with the same data. 02884 is also in 521RA120,
        ' 02920 in 521RA122, and 02970 in 521RA174 and 521RA124. 01527 occurs only here and in
        ' 521RA181, which repeats this whole list. The titles of 02974 and 02975 spell
        ' "electroerosão" with a c, and they are stored exactly as typed. Any comparison by title
        ' text must therefore use that spelling, not one adjusted to match the "Efetuar" form used
        ' in other titles.
        Utils.CriaUCsSeNaoExiste(New List(Of String) From {
            "01527;25;Efetuar o controlo de peças em máquinas de medição por coordenadas CMM;2.25",
            "02848;25;Efetuar a medição e verificação de peças e componentes mecânicos;2.25",
            "02855;25;Implementar as normas de segurança e saúde no trabalho em contexto metalúrgico e metalomecânico;2.25",
            "02878;50;Efetuar a modelação 3D de peças e conjuntos simples em ferramentas de CAD;4.5",
            "02884;50;Efetuar desenho de fabrico;4.5",
            "02906;50;Efetuar desenhos de peças e de componentes mecânicos;4.5",
            "02920;25;Produzir peças mecânicas simples com tecnologia de fabrico aditivo;2.25",
            "02956;50;Organizar o trabalho para o processo de maquinação em equipamentos CNC;4.5",
            "02957;50;Aplicar a tecnologia do corte na maquinação de peças em fresadoras CNC;4.5",
            "02958;25;Aplicar a tecnologia do corte na maquinação de peças em tornos CNC;2.25",
            "02959;50;Implementar sistemas de fixação e aperto na maquinação;4.5",
            "02960;50;Elaborar programas de fabrico em fresadoras CNC;4.5",
            "02961;25;Elaborar programas de fabrico em tornos CNC;2.25",
            "02962;25;Orçamentar custos de fabrico de peças em equipamentos CNC;2.25",
            "02963;50;Estabelecer estratégias de maquinação a 2D em sistemas CAM para fresadoras CNC;4.5",
            "02964;50;Estabelecer estratégias de maquinação a 2½ e 3D em sistemas CAM para fresadoras CNC;4.5",
            "02965;50;Organizar e executar as atividades de setup em fresadoras CNC;4.5",
            "02966;25;Organizar e executar as atividades de setup em tornos CNC;2.25",
            "02967;50;Gerir e executar a manutenção de máquinas-ferramentas CNC;4.5",
            "02968;50;Executar e monitorizar o processo de maquinação em fresadoras CNC;4.5",
            "02969;50;Executar e monitorizar o processo de maquinação em tornos CNC;4.5",
            "02970;25;Executar operações de serralharia mecânica;2.25",
            "02971;50;Desenvolver técnicas para a otimização do processo de maquinação em equipamentos CNC;4.5",
            "02972;50;Executar maquinação de peças em fresadoras convencionais;4.5",
            "02973;50;Executar maquinação de peças em tornos mecânicos;4.5",
            "02974;25;Programar e operar máquinas de electroerosão CNC por penetração;2.25",
            "02975;50;Programar e operar máquinas de electroerosão CNC por fio;4.5",
            "02976;50;Estabelecer estratégias de maquinação em sistemas CAM para fresadoras CNC multi-eixos;4.5",
            "02977;50;Executar e monitorizar o processo de maquinação em fresadoras CNC multi-eixos;4.5",
            "02978;25;Estabelecer estratégias de maquinação em sistemas CAM para torno CNC;2.25",
            "02979;50;Retificar superfícies de componentes mecânicos;4.5",
            "02980;50;Produzir componentes pelo processo de fundição;4.5",
            "02981;50;Aplicar a robotização na alimentação de máquinas ferramenta CNC;4.5"
        }, versaoAtualizacao, "521", "521RA123", "Metalurgia e Metalomecânica", "Técnico/a de Programação e Maquinação CNC")
    End Sub

    ''' <summary>
    ''' Técnico/a de Produção Aeronáutica - Montagem de Estruturas, 521RA181. Like every
    ''' qualification method in this class, it is Shared, takes only the version string and returns
    ''' nothing. It can therefore run on its own as well as from CriaAreaUC_521.
    ''' </summary>
    Public Shared Sub CriaAreaUC_521_521RA181(versaoAtualizacao As String)
        ' These 33 records match those of 521RA123 character for character, including the U+00BD
        ' in 02964 and the spelling of 02974 and 02975. If a change to one list is meant to hold
        ' for both, it has to be repeated in the other. The two calls then differ only in the
        ' qualification code and title passed after the list.
        Utils.CriaUCsSeNaoExiste(New List(Of String) From {
            "01527;25;Efetuar o controlo de peças em máquinas de medição por coordenadas CMM;2.25",
            "02848;25;Efetuar a medição e verificação de peças e componentes mecânicos;2.25",
            "02855;25;Implementar as normas de segurança e saúde no trabalho em contexto metalúrgico e metalomecânico;2.25",
            "02878;50;Efetuar a modelação 3D de peças e conjuntos simples em ferramentas de CAD;4.5",
            "02884;50;Efetuar desenho de fabrico;4.5",
            "02906;50;Efetuar desenhos de peças e de componentes mecânicos;4.5",
            "02920;25;Produzir peças mecânicas simples com tecnologia de fabrico aditivo;2.25",
            "02956;50;Organizar o trabalho para o processo de maquinação em equipamentos CNC;4.5",
            "02957;50;Aplicar a tecnologia do corte na maquinação de peças em fresadoras CNC;4.5",
            "02958;25;Aplicar a tecnologia do corte na maquinação de peças em tornos CNC;2.25",
            "02959;50;Implementar sistemas de fixação e aperto na maquinação;4.5",
            "02960;50;Elaborar programas de fabrico em fresadoras CNC;4.5",
            "02961;25;Elaborar programas de fabrico em tornos CNC;2.25",
            "02962;25;Orçamentar custos de fabrico de peças em equipamentos CNC;2.25",
            "02963;50;Estabelecer estratégias de maquinação a 2D em sistemas CAM para fresadoras CNC;4.5",
            "02964;50;Estabelecer estratégias de maquinação a 2½ e 3D em sistemas CAM para fresadoras CNC;4.5",
            "02965;50;Organizar e executar as atividades de setup em fresadoras CNC;4.5",
            "02966;25;Organizar e executar as atividades de setup em tornos CNC;2.25",
            "02967;50;Gerir e executar a manutenção de máquinas-ferramentas CNC;4.5",
            "02968;50;Executar e monitorizar o processo de maquinação em fresadoras CNC;4.5",
            "02969;50;Executar e monitorizar o processo de maquinação em tornos CNC;4.5",
            "02970;25;Executar operações de serralharia mecânica;2.25",
            "02971;50;Desenvolver técnicas para a otimização do processo de maquinação em equipamentos CNC;4.5",
            "02972;50;Executar maquinação de peças em fresadoras convencionais;4.5",
            "02973;50;Executar maquinação de peças em tornos mecânicos;4.5",
            "02974;25;Programar e operar máquinas de electroerosão CNC por penetração;2.25",
            "02975;50;Programar e operar máquinas de electroerosão CNC por fio;4.5",
            "02976;50;Estabelecer estratégias de maquinação em sistemas CAM para fresadoras CNC multi-eixos;4.5",
            "02977;50;Executar e monitorizar o processo de maquinação em fresadoras CNC multi-eixos;4.5",
            "02978;25;Estabelecer estratégias de maquinação em sistemas CAM para torno CNC;2.25",
            "02979;50;Retificar superfícies de componentes mecânicos;4.5",
            "02980;50;Produzir componentes pelo processo de fundição;4.5",
            "02981;50;Aplicar a robotização na alimentação de máquinas ferramenta CNC;4.5"
        }, versaoAtualizacao, "521", "521RA181", "Metalurgia e Metalomecânica", "Técnico/a de Produção Aeronáutica - Montagem de Estruturas")
    End Sub

    ''' <summary>
    ''' Técnico/a de Soldadura, 521RA124. Several titles quote 'T' with single quotes. Inside a
    ''' double-quoted VB literal, an apostrophe does not start a comment, so those records stay
    ''' whole. Position codes such as PA, PF and H-L045 are plain text within the title and carry no
    ''' separate field.
    ''' </summary>
    Public Shared Sub CriaAreaUC_521_521RA124(versaoAtualizacao As String)
        ' Of the 98 records, 02855, 02878, 02906, 02919 and 02970 also appear in other
        ' qualifications, and the rest run without a gap from 02982 to 03074. The titles use both
        ' a hyphen-minus and an en dash before the joint description, and 03024 has an en dash
        ' with no space before it. 03047, 03048 and 03051 write "TIG-AI" and "MIG-AI" with a
        ' capital I, where other titles have "Al" with a lowercase l. These are different
        ' characters, so a lookup by title text finds only the exact form stored here.
        Utils.CriaUCsSeNaoExiste(New List(Of String) From {
            "02855;25;Implementar as normas de segurança e saúde no trabalho em contexto metalúrgico e metalomecânico;2.25",
            "02878;50;Efetuar a modelação 3D de peças e conjuntos simples em ferramentas de CAD;4.5",
            "02906;50;Efetuar desenhos de peças e de componentes mecânicos;4.5",
            "02919;50;Efetuar peças mecânicas simples em fresadora e torno convencional;4.5",
            "02970;25;Executar operações de serralharia mecânica;2.25",
            "02982;50;Efetuar diagramas isométricos e planificações para fabrico e instalação de tubagens industriais;4.5",
            "02983;25;Monitorizar a soldadura em metais;2.25",
            "02984;50;Coordenar soldadura em metais;4.5",
            "02985;50;Monitorizar e efetuar soldadura em produção;4.5",
            "02986;25;Efetuar desenho de construções soldadas;2.25",
            "02987;25;Montar e executar soldadura SER em aço carbono - ângulo em chapa nas posições PA e PB;2.25",
            "02988;50;Montar e executar soldadura SER em aço carbono - junta de ângulo em chapa, nas posições PF e PG;4.5",
            "02989;25;Montar e executar soldadura SER em aço carbono – ângulo em chapa na posição PD e ângulo em chapa/tubo nas posições PB e PD;2.25",
            "02990;50;Montar e executar soldadura SER em aço carbono – ângulo em chapa/tubo na posição PH;4.5",
            "02991;25;Montar e executar soldadura MAG/FF em aço carbono - ângulo em chapa nas posições PA e PB;2.25",
            "02992;25;Montar e executar soldadura MAG/FF em aço carbono - ângulo em chapa na posição PG;2.25",
            "02993;50;Montar e executar soldadura MAG/FF em aço carbono - ângulo em chapa nas posições PF e PD;4.5",
            "02994;50;Montar e executar soldadura MAG/FF em aço carbono - ângulo em chapa/tubo nas posições PB e PH;4.5",
            "02995;50;Montar e executar soldadura MAG/FF em aço carbono - ângulo em chapa/tubo na posição PD;4.5",
            "02996;50;Montar e executar soldadura MAG/FF em aço carbono - topo a topo em chapa nas posições PA e PG;4.5",
            "02997;25;Montar e executar soldadura MAG/FF em aço carbono - topo a topo em chapa na posição PF;2.25",
            "02998;25;Montar e executar soldadura MAG/FF em aço carbono - topo a topo em chapa na posição PE;2.25",
            "02999;25;Montar e executar soldadura MAG/FF em aço carbono - topo a topo em chapa na posição PC;2.25",
            "03000;25;Montar e executar soldadura MAG/FF em aço carbono – ângulo em chapa em T com penetração total nas posições PB, PF e PD;2.25",
            "03001;25;Montar e executar soldadura MAG/FF em aço carbono - topo a topo de tubagem por um só lado na posição PA;2.25",
            "03002;50;Montar e executar soldadura SER – topo a topo em chapa nas posições PA e PF;4.5",
            "03003;50;Montar e executar soldadura MAG/FF em aço inoxidável - ângulo em chapa nas posições PA e PB;4.5",
            "03004;50;Montar e executar soldadura MAG/FF em aço inoxidável - ângulo em chapa nas posições PF e PD;4.5",
            "03005;25;Elaborar programas de fabrico em equipamentos CNC;2.25",
            "03006;25;Controlar a soldabilidade do aço inox e alumínio;2.25",
            "03007;25;Controlar a soldabilidade de ligas de cobre e ligas de níquel;2.25",
            "03008;25;Controlar a soldabilidade de aços com Cr-Mo e aços com níquel;2.25",
            "03009;25;Executar desenho de construções metálicas (isometrias);2.25",
            "03010;50;Montar e executar soldadura SER em aço inoxidável - ângulo em chapa nas posições PA e PB;4.5",
            "03011;50;Montar e executar soldadura SER em aço inoxidável - ângulo em chapa nas posições PF e PG;4.5",
            "03012;50;Montar e executar soldadura SER em aço inoxidável - ângulo em chapa na posição PD e ângulo em chapa/tubo nas posições PB e PD;4.5",
            "03013;50;Montar e executar soldadura SER em aço inoxidável - ângulo em chapa na posição PD e ângulo em chapa/tubo na posição PH;4.5",
            "03014;25;Montar e executar soldadura MAG/FF em aço inoxidável - ângulo em chapa nas posições PG;2.25",
            "03015;50;Montar e executar soldadura MAG/FF em aço inoxidável - ângulo em chapa/tubo nas posições PB e PH;4.5",
            "03016;50;Montar e executar soldadura MAG/FF em aço inoxidável - ângulo em chapa/tubo na posição PD;4.5",
            "03017;50;Montar e executar soldadura MAG/FF em aço Inoxidável - topo a topo em chapa nas posições PA e PG;4.5",
            "03018;25;Montar e executar soldadura MAG/FF em aço inoxidável - topo a topo em chapa na posição PF;2.25",
            "03019;50;Montar e executar soldadura MAG/FF em aço inoxidável - topo a topo em chapa nas posições PE;4.5",
            "03020;25;Montar e executar soldadura MAG/FF em aço inoxidável - topo a topo em chapa na posição PC;2.25",
            "03021;25;Montar e executar soldadura MAG/FF em aço inoxidável - topo a topo de tubagem por um só lado na posição PA;2.25",
            "03022;50;Montar e executar soldadura MAG/FF em aço inoxidável - topo a topo de tubagem por um só lado nas posições PC e PH;4.5",
            "03023;50;Montar e executar soldadura MAG/FF em aço inoxidável - topo a topo de tubagem por um só lado na posição H-L045;4.5",
            "03024;25;Montar e executar soldadura TIG em aço carbono– ângulo em chapa nas posições PA, PB e PC;2.25",
            "03025;50;Montar e executar soldadura TIG em aço carbono – ângulo em chapa nas posições PD e PF;4.5",
            "03026;50;Montar e executar soldadura TIG em aço inoxidável – ângulo em chapa nas posições PA, PB e PC;4.5",
            "03027;50;Montar e executar soldadura TIG em aço inoxidável – ângulo em chapa nas posições PD e PF;4.5",
            "03028;50;Montar e executar soldadura TIG em aço inoxidável –ângulo em chapa/tubo nas posições PB e PD;4.5",
            "03029;25;Montar e executar soldadura TIG em aço inoxidável – ângulo em chapa/tubo na posição PH;2.25",
            "03030;25;Montar e executar soldadura MIG-Al – ângulo em chapa nas posições PA, PB e PG;2.25",
            "03031;50;Montar e executar soldadura MIG-Al – ângulo em chapa nas posições PG, PB e PF;4.5",
            "03032;25;Montar e executar soldadura MIG-Al – ângulo em chapa na posição PD e ângulo chapa/tubo na posição PB;2.25",
            "03033;50;Montar e executar soldadura MIG-Al – ângulo em chapa/tubo nas posições PH e PD;4.5",
            "03034;50;Montar e executar soldadura TIG-Al – ângulo em chapa nas posições PA, PB, PC e PF;4.5",
            "03035;50;Montar e executar soldadura TIG-Al – ângulo em chapa posição PD e chapa/tubo nas posições PD, PB e PH;4.5",
            "03036;25;Montar e executar soldadura SER - ângulo em chapa nas posições PB e PG em aços Inoxidáveis austeníticos;2.25",
            "03037;25;Montar e executar soldadura SER - ângulo em chapa na posição PF e topo a topo em chapa na posição PA;2.25",
            "03038;50;Montar e executar soldadura MAG/FF em aço carbono - topo a topo de tubagem por um só lado na posição H-L045;4.5",
            "03039;25;Montar e executar soldadura SER – ângulo em 'T' em chapa na posição PF e topo a topo na posição PE;2.25",
            "03040;50;Montar e executar soldadura SER – ângulo em 'T' na posição PB e topo a topo na posição PC;4.5",
            "03041;25;Montar e executar soldadura MAG/FF - topo a topo em chapa nas posições PA e PG;2.25",
            "03042;50;Montar e executar soldadura MAG/FF - topo a topo em chapa nas posições PA, PG e PF;4.5",
            "03043;25;Montar e executar soldadura MAG/FF - topo a topo em chapa nas posições PE e PC;2.25",
            "03044;50;Montar e executar soldadura MAG/FF – ângulo em 'T' em chapa nas posições PB, PD e PF;4.5",
            "03045;50;Montar e executar soldadura TIG - topo a topo em chapa nas posições PA e PF;4.5",
            "03046;50;Montar e executar soldadura TIG - topo a topo em chapa nas posições PC e PE;4.5",
            "03047;50;Montar e executar soldadura TIG-AI – topo a topo em chapa nas posições PA, PC e PF;4.5",
            "03048;50;Montar e executar soldadura TIG-AI – topo a topo em chapa nas posições PA, PC, PE e PF;4.5",
            "03049;25;Montar e executar soldadura TIG em aço carbono – chapa/tubo nas posições PB e PD;2.25",
            "03050;25;Montar e executar soldadura TIG em aço carbono – chapa/tubo na posição PH;2.25",
            "03051;50;Montar e executar soldadura MIG-AI – topo a topo em chapa nas posições PA e PF;4.5",
            "03052;50;Montar e executar soldadura MIG-Al – topo a topo em chapa nas posições PE e PC e de ângulo em 'T' nas posições PB, PD e PF;4.5",
            "03053;50;Montar e executar soldadura Oxigás - topo a topo em chapa nas posições PA, PF, PC e PE;4.5",
            "03054;50;Montar e executar soldadura Oxigás - topo a topo em chapa nas posições PA, PF e PC;4.5",
            "03055;25;Montar e executar soldadura SER - topo a topo de tubagem de um só lado nas posições PA e PC;2.25",
            "03056;50;Montar e executar soldadura SER - topo a topo de tubagem de um só lado nas posições PC e PH;4.5",
            "03057;25;Montar e executar soldadura SER – ângulo em tubo/chapa por um só lado na posição PH;2.25",
            "03058;50;Montar e executar soldadura SER - topo a topo de tubagem de um só lado na posição H-L045;4.5",
            "03059;25;Montar e executar soldadura MAG/FF - topo a topo de tubagem por um só lado na posição PA;2.25",
            "03060;50;Montar e executar soldadura MAG/FF - topo a topo de tubagem por um só lado nas posições PH e PC;4.5",
            "03061;50;Montar e executar soldadura MAG/FF - topo a topo de tubagem por um só lado na posição H-L045 com picagem;4.5",
            "03062;50;Montar e executar soldadura TIG - topo a topo de tubagem de um só lado nas posições PA, PC, PH e H-L045;4.5",
            "03063;50;Montar e executar soldadura TIG - topo a topo de tubagem de um só lado nas posições PA, PC, PH e H-L045 com picagem;4.5",
            "03064;50;Montar e executar soldadura TIG-Al – topo a topo de tubagem de um só lado nas posições PA, PC, PH e H-L045;4.5",
            "03065;50;Montar e executar soldadura TIG-Al – topo a topo de tubagem de um só lado nas posições PH, PC e H-L045;4.5",
            "03066;50;Montar e executar soldadura Oxigás - topo a topo de tubagem de um só lado nas posições PH, PC e H-L045 com e sem picagem;4.5",
            "03067;50;Montar e executar soldadura SER – topo a topo em chapa nas posições PA e PF em aço temperado e revenido;4.5",
            "03068;50;Montar e executar soldadura SER – topo a topo em chapa nas posições PA e PF em aços inoxidáveis ferriticos e martensiticos;4.5",
            "03069;50;Montar e executar soldadura SER - topo a topo de tubagem de um só lado na posição H-L045 em aços com Cr-Mo;4.5",
            "03070;50;Montar e executar soldadura TIG – topo a topo em chapa nas posições PA e PF em aço temperado e revenido;4.5",
            "03071;50;Montar e executar soldadura TIG – topo a topo de tubagem de um só lado nas posições PA, PC, PH e H-L045 em aço com Cr-Mo;4.5",
            "03072;50;Montar e executar soldadura TIG – topo a topo em chapa nas posições PA e PF em aço inoxidável ferrítico e martensítico;4.5",
            "03073;50;Montar e executar soldadura TIG - topo a topo de tubagem de um só lado nas posições PA, PC, PH e H-L045 em aço carbono;4.5",
            "03074;50;Montar e executar soldadura TIG - topo a topo de tubagem de um só lado nas posições PA, PC, PH e H-L045 em aço Inoxidável;4.5"
        }, versaoAtualizacao, "521", "521RA124", "Metalurgia e Metalomecânica", "Técnico/a de Soldadura")
    End Sub
End Class
