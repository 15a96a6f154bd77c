''' <summary>
''' Registers the unit catalogues of area 481 (Ciências Informáticas) for three qualifications by
''' handing fixed text lists to Utils.CriaUCsSeNaoExiste. CriaAreaUC_481 is the entry point and
''' calls the three per-qualification subs in a fixed order: 481RA117, then 481RA116, then 481RA118;
''' each sub can also be called on its own. Every sub builds a list of semicolon-separated entries
''' and passes it along with versaoAtualizacao, the area code "481", the area name, and its own
''' qualification code and name. The class keeps no state, and all data lives in the string
''' literals, so changing a catalogue means editing its list.
''' </summary>
Public Class AREA_UC_481
    ''' <summary>
    ''' Passes versaoAtualizacao unchanged to each qualification sub, so all three lists go to the
    ''' helper with the same value. Several codes, such as 00033, 00034, 01989 and 02817, appear in
    ''' all three lists. One run therefore hands each of them to the helper three times, once under
    ''' each qualification code, and the call order RA117, RA116, RA118 decides which qualification
    ''' passes them first.
    ''' </summary>
    Public Shared Sub CriaAreaUC_481(versaoAtualizacao As String)
        '481 Ciências Informáticas
        '481RA117 Técnico de Informática de Gestão
        CriaAreaUC_481_481RA117(versaoAtualizacao)
        '481RA116 Técnico de Desenvolvimento de Software
        CriaAreaUC_481_481RA116(versaoAtualizacao)
        '481RA118 Técnico de Sistemas de Computação e Redes
        CriaAreaUC_481_481RA118(versaoAtualizacao)
    End Sub
    ''' <summary>
    ''' Each entry holds four fields separated by ';': a five-digit code kept as text with its
    ''' leading zeros, an integer that is 25 or 50 in every entry here, a description, and a decimal
    ''' written with a period. The fourth field is the second times 0.09 in every row (50 gives 4.5,
    ''' 25 gives 2.25), so changing one without the other breaks that pattern. The 42 entries are in
    ''' ascending code order with no repeats. A description may contain commas but not ';', or the
    ''' entry would split into more than four fields.
    ''' </summary>
    Public Shared Sub CriaAreaUC_481_481RA117(versaoAtualizacao As String)
        '481RA117 Técnico de Informática de Gestão
        Utils.CriaUCsSeNaoExiste(New List(Of String) From {
            "00031;50;Criar e desenvolver ideias de negócio;4.5",
            "00033;50;Comunicar e interagir em contexto profissional;4.5",
            "00034;50;Colaborar e trabalhar em equipa;4.5",
            "00241;50;Configurar protocolos e serviços de rede;4.5",
            "00245;25;Desenvolver algoritmos;2.25",
            "00294;50;Utilizar aplicações digitais de produtividade, colaboração e comunicação;4.5",
            "00599;50;Interagir em inglês nas atividades do setor da informática;4.5",
            "00600;25;Analisar as funções e estrutura da organização;2.25",
            "00602;25;Modelar bases de dados relacionais;2.25",
            "00606;50;Desenvolver programas em linguagem estruturada;4.5",
            "00608;50;Desenvolver programas em linguagem orientada a objetos;4.5",
            "00613;25;Gerir políticas de segurança em sistemas informáticos;2.25",
            "00616;25;Implementar as normas de segurança e saúde no trabalho no setor de Informática;2.25",
            "00617;25;Utilizar serviços Git e GitHub;2.25",
            "00623;25;Programar com sistemas de Inteligência Artificial;2.25",
            "00625;50;Instalar e configurar um sistema de gestão de conteúdos com base de dados;4.5",
            "00627;25;Instalar e configurar servidores Web;2.25",
            "00640;25;Prestar assistência técnica;2.25",
            "00664;25;Criar bases de dados NoSQL;2.25",
            "00882;25;Efetuar a gestão comercial e de aprovisionamento;2.25",
            "00883;25;Implementar o código de contas e normas contabilísticas;2.25",
            "00887;25;Gerir sistemas informáticos de gestão;2.25",
            "00889;25;Analisar dados com Sistemas de Business Intelligence;2.25",
            "00892;50;Organizar informação e tratar dados de apoio à gestão;4.5",
            "01989;50;Montar, instalar e manter equipamentos informáticos;4.5",
            "01990;25;Instalar, configurar e atualizar software complementar aos sistemas operativos;2.25",
            "02140;25;Editar imagens bitmap;2.25",
            "02817;25;Instalar e interligar redes;2.25",
            "02823;25;Produzir relatórios e documentos técnicos;2.25",
            "02827;25;Captar e editar vídeo;2.25",
            "02829;50;Instalar, configurar e parametrizar sistemas operativos;4.5",
            "02830;50;Desenvolver uma base de dados com linguagem SQL;4.5",
            "02831;50;Desenvolver uma interface para a base de dados com uma linguagem de programação;4.5",
            "02833;50;Conceber aplicações para a web na vertente frontend;4.5",
            "02834;50;Desenvolver programação para a web;4.5",
            "02836;25;Programar parâmetros de segurança no desenvolvimento de software;2.25",
            "03811;25;Instalar e operar aplicações de gestão comercial e de aprovisionamento;2.25",
            "03812;25;Instalar e operar aplicações de gestão contabilística e financeira;2.25",
            "03813;25;Instalar e operar aplicações de gestão de recursos humanos;2.25",
            "03814;50;Desenvolver projeto de software;4.5",
            "03815;25;Conceber e desenvolver aplicações móveis (no-code);2.25",
            "03816;50;Implementar e gerir a segurança da informação;4.5"
        },
        versaoAtualizacao, "481", "481RA117", "Ciências Informáticas", "Técnico/a de Informática de Gestão")

    End Sub

    ''' <summary>
    ''' Uses the same four-field format as the 481RA117 list, with 41 entries in ascending code
    ''' order and no repeats. It keeps the shared communication, teamwork, networking and database
    ''' units. It adds language- and platform-specific programming units (Python, Java, C#, C/C++,
    ''' COBOL, React, HTML5, low code, videojogos) and leaves out the management and accounting
    ''' units such as 00882 and 00883. The qualification name passed is "Técnico/a de
    ''' Desenvolvimento de Software", which is worded differently from the comment inside the sub;
    ''' the passed string is what reaches the helper.
    ''' </summary>
    Public Shared Sub CriaAreaUC_481_481RA116(versaoAtualizacao As String)
        '481RA116 Técnico de Desenvolvimento de Software
        Utils.CriaUCsSeNaoExiste(New List(Of String) From {
       "00033;50;Comunicar e interagir em contexto profissional;4.5",
       "00034;50;Colaborar e trabalhar em equipa;4.5",
       "00241;50;Configurar protocolos e serviços de rede;4.5",
       "00245;25;Desenvolver algoritmos;2.25",
       "00599;50;Interagir em inglês nas atividades do setor da informática;4.5",
       "00602;25;Modelar bases de dados relacionais;2.25",
       "00606;50;Desenvolver programas em linguagem estruturada;4.5",
       "00607;50;Desenvolver programas complexos em linguagem de programação estruturada;4.5",
       "00608;50;Desenvolver programas em linguagem orientada a objetos;4.5",
       "00613;25;Gerir políticas de segurança em sistemas informáticos;2.25",
       "00616;25;Implementar as normas de segurança e saúde no trabalho no setor de Informática;2.25",
       "00617;25;Utilizar serviços Git e GitHub;2.25",
       "00618;50;Criar aplicações em linguagem de programação Python;4.5",
       "00619;50;Desenvolver aplicações em linguagem JAVA;4.5",
       "00620;50;Desenvolver aplicações em C#;4.5",
       "00621;25;Criar aplicações em React;2.25",
       "00622;25;Criar aplicações em HTML5;2.25",
       "00623;25;Programar com sistemas de Inteligência Artificial;2.25",
       "00627;25;Instalar e configurar servidores Web;2.25",
       "00643;25;Programar com sistemas baseados na Internet das Coisas (IoT);2.25",
       "00664;25;Criar bases de dados NoSQL;2.25",
       "00669;50;Conceber programas em linguagem C/C++;4.5",
       "01989;50;Montar, instalar e manter equipamentos informáticos;4.5",
       "01990;25;Instalar, configurar e atualizar software complementar aos sistemas operativos;2.25",
       "02140;25;Editar imagens bitmap;2.25",
       "02817;25;Instalar e interligar redes;2.25",
       "02823;25;Produzir relatórios e documentos técnicos;2.25",
       "02829;50;Instalar, configurar e parametrizar sistemas operativos;4.5",
       "02830;50;Desenvolver uma base de dados com linguagem SQL;4.5",
       "02831;50;Desenvolver uma interface para a base de dados com uma linguagem de programação;4.5",
       "02832;50;Planear, instalar e configurar um sistema de gestão de conteúdos;4.5",
       "02833;50;Conceber aplicações para a web na vertente frontend;4.5",
       "02834;50;Desenvolver programação para a web;4.5",
       "02835;50;Desenvolver aplicações para dispositivos móveis;4.5",
       "02836;25;Programar parâmetros de segurança no desenvolvimento de software;2.25",
       "02837;50;Desenvolver projetos de programação;4.5",
       "02838;25;Desenvolver aplicações com plataformas low code;2.25",
       "02839;50;Conceber programas complexos em linguagem C/C++;4.5",
       "02840;25;Criar aplicações em COBOL;2.25",
       "02841;50;Programar videojogos;4.5",
       "02842;25;Programar artefactos tangíveis;2.25"
   },
       versaoAtualizacao, "481", "481RA116", "Ciências Informáticas", "Técnico/a de Desenvolvimento de Software")

    End Sub
    ''' <summary>
    ''' Uses the same format again, with 35 entries in ascending code order, each pairing 25 with
    ''' 2.25 or 50 with 4.5. Besides the units shared with the other two lists, this one carries the
    ''' electronics and hardware units (circuits, semiconductors, microcontrollers, printed circuit
    ''' boards, fibre and wireless topology) and separate server and client operating-system units.
    ''' Only this list holds 02646, whose description is close to 03815 in the 481RA117 list but
    ''' under a different code, so the two are passed as distinct entries.
    ''' </summary>
    Public Shared Sub CriaAreaUC_481_481RA118(versaoAtualizacao As String)
        '481RA118 Técnico de Sistemas de Computação e Redes
        Utils.CriaUCsSeNaoExiste(New List(Of String) From {
            "00033;50;Comunicar e interagir em contexto profissional;4.5",
            "00034;50;Colaborar e trabalhar em equipa;4.5",
            "00241;50;Configurar protocolos e serviços de rede;4.5",
            "00244;50;Desenvolver projeto de sistemas computacionais e redes;4.5",
            "00294;50;Utilizar aplicações digitais de produtividade, colaboração e comunicação;4.5",
            "00599;50;Interagir em inglês nas atividades do setor da informática;4.5",
            "00616;25;Implementar as normas de segurança e saúde no trabalho no setor de Informática;2.25",
            "00626;25;Instalar e configurar Sistema Operativo Open Source;2.25",
            "00627;25;Instalar e configurar servidores Web;2.25",
            "00629;50;Instalar e parametrizar sistemas operativos plataforma proprietária;4.5",
            "00630;25;Executar a manutenção preventiva e corretiva do equipamento informático;2.25",
            "00633;50;Instalar e parametrizar sistemas operativos de servidor (plataforma proprietária);4.5",
            "00634;25;Instalar, configurar e manter sistema operativo de cliente;2.25",
            "00639;25;Orçamentar intervenções técnicas;2.25",
            "00643;25;Programar com sistemas baseados na Internet das Coisas (IoT);2.25",
            "00651;50;Criar e simular circuitos lógicos;4.5",
            "00653;25;Desenhar e produzir placas de circuitos impressos;2.25",
            "00664;25;Criar bases de dados NoSQL;2.25",
            "00670;50;Efetuar a programação de microcontroladores;4.5",
            "01988;25;Analisar o funcionamento de circuitos elétricos e eletrónicos;2.25",
            "01989;50;Montar, instalar e manter equipamentos informáticos;4.5",
            "01990;25;Instalar, configurar e atualizar software complementar aos sistemas operativos;2.25",
            "01992;25;Implementar circuitos com componentes eletrónicos passivos;2.25",
            "01993;50;Executar análise de circuitos RLC;4.5",
            "01995;25;Implementar circuitos com semicondutores;2.25",
            "01996;25;Implementar circuitos com amplificadores operacionais;2.25",
            "02646;25;Desenvolver aplicações móveis (no-code);2.25",
            "02816;50;Simular a instalação e configuração de redes;4.5",
            "02817;25;Instalar e interligar redes;2.25",
            "02823;25;Produzir relatórios e documentos técnicos;2.25",
            "02832;50;Planear, instalar e configurar um sistema de gestão de conteúdos;4.5",
            "02842;25;Programar artefactos tangíveis;2.25",
            "02843;25;Configurar topologia de fibra ótica e rede sem fios;2.25",
            "02844;50;Gerir e manter as redes;4.5",
            "02845;25;Implementar circuitos amplificadores com transístores;2.25"
        },
            versaoAtualizacao, "481", "481RA118", "Ciências Informáticas", "Técnico/a de Sistemas de Computação e Redes")

    End Sub

End Class
