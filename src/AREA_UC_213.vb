''' <summary>
''' Holds the unit catalogue for area 213, "Audiovisuais e Produção dos Media", with one method per
''' qualification and one entry method that runs them all. Every list carries the full row for each
''' shared unit it uses, not just a reference to another list. So any single qualification method
''' can run alone, before or after the others.
''' </summary>
Public Class AREA_UC_213

    ''' <summary>
    ''' Runs the seven qualification lists of area 213, each passing the same update version. Many
    ''' unit codes appear in more than one list; 00031, for example, is in six of the seven. Units
    ''' are created only when missing, so only one row for a shared code becomes the stored unit.
    ''' Keep every row for a shared code identical in code, hours, title and credits across all
    ''' lists. That way the calling order here does not decide what is stored.
    ''' </summary>
    Public Shared Sub CriaAreaUC_213(versaoAtualizacao As String)
        ' The first call in the sequence, for 213RA088. For any code not already stored, its rows
        ' are the first candidates to be created. Besides the shared 0003x units and 00077, this
        ' list overlaps with later lists on several codes: 00067, 02136 and 02137 also appear in
        ' 213RA091, 02160 in 213RA091 and 213RA173, 02161 in 213RA089, and 02164 in 213RA171. For
        ' example, 02140 is created here with 25 hours and 2.25 credits. Its later rows in
        ' 213RA089, 213RA091, 213RA104 and 213RA171 then match a unit that already exists, so they
        ' only hold if they stay identical.
        CriaAreaUC_213_213RA088(versaoAtualizacao)
        ' 213RA089 is the first list in this sequence to carry 00499 and 00504. 213RA104 and
        ' 213RA171 repeat both of them, and 213RA173 repeats 00499. Several of its own codes
        ' return later: 02179, 02181 and 02199 in 213RA090; 02199, 02208 and 02210 in 213RA104;
        ' 02208 and 02210 in 213RA171; and 02209 in all three. Each of those copies uses the same
        ' hours and credits as here (02208 and 02209 at 50 hours and 4.5 credits). Editing any one
        ' of them therefore means editing every copy. Its 02140 and 02161 rows repeat rows already
        ' given by 213RA088.
        CriaAreaUC_213_213RA089(versaoAtualizacao)
        ' 213RA090 shares only 02179, 02181, 02199 and 02209 with earlier lists, beyond the common
        ' 00031–00035 and 00077, and it leaves out 00067. It is the first list to carry 02233,
        ' 02236, 02242, 02246, 02248 and 02249, which 213RA104 repeats. Three of them, 02233,
        ' 02246 and 02248, also reappear in 213RA171 at 25 hours and 2.25 credits. Moving this
        ' call after 213RA104 would change which list first supplies those rows, but it would not
        ' change the stored result while the copies match.
        CriaAreaUC_213_213RA090(versaoAtualizacao)
        ' 213RA091 repeats 00067, 02136, 02137, 02140 and 02160 from 213RA088, which is called
        ' earlier. It is the first list to carry 02258, 02276, 02284, 02285 and 02286, which
        ' 213RA104 uses again. It is also the first to carry 02288, which 213RA173 uses again. The
        ' rest of its block, 02259–02299 apart from those codes, appears in no other list of this
        ' area. Those rows can change here alone without breaking the rule that shared copies stay
        ' identical.
        CriaAreaUC_213_213RA091(versaoAtualizacao)
        ' 213RA104 is the first list to carry 00245, 00623, 00664 and the 02629–02655 block.
        ' 213RA171 repeats 00245 and most of 02630–02655, but not 02629, 02632–02636, 02646 or
        ' 02650. Its remaining shared rows, such as 02140, 02199, 02208–02210, 02233–02249 and
        ' 02258–02286, repeat codes introduced by the earlier calls. At this point a large part of
        ' 213RA171's list already exists.
        CriaAreaUC_213_213RA104(versaoAtualizacao)
        ' 213RA173 shares only the common 00031, 00032, 00034, 00035 and 00077, plus 00499, 02160
        ' and 02288 from earlier lists. Its own codes, 00379, 01607, 02608–02627 and 04416–04440,
        ' appear in no other list here. In particular, none of them overlaps 213RA171's
        ' 02630–02655 or 04370–04387. So running 213RA171 after this call instead of before it
        ' leaves the same codes first introduced by each list.
        CriaAreaUC_213_213RA173(versaoAtualizacao)
        ' 213RA171 runs after 213RA173, out of numeric order. Create-if-missing only works if
        ' shared rows are identical, and as long as they are, this order does not change what is
        ' stored.
        CriaAreaUC_213_213RA171(versaoAtualizacao)
    End Sub

    ''' <summary>
    ''' Unit list for qualification 213RA088, "Técnico/a de Animação 2D e 3D". Its codes 02136–02176
    ''' are mostly its own, but 02140, 02160, 02161 and 02164 are also used by other qualifications
    ''' in this area.
    ''' </summary>
    Public Shared Sub CriaAreaUC_213_213RA088(versaoAtualizacao As String)

        ' Each row holds four semicolon-separated fields in this order: unit code, hours, title,
        ' credits. Credits are always hours × 0.09 in this file, so 50 hours gives 4.5 and 25
        ' hours gives 2.25. A new row should keep that ratio and use '.' as the decimal mark, like
        ' its neighbours. Titles here never contain ';', which keeps every row at exactly four
        ' fields.
        Utils.CriaUCsSeNaoExiste(New List(Of String) From {
"00031;50;Criar e desenvolver ideias de negócio;4.5",
"00032;50;Elaborar o plano de negócios;4.5",
"00033;50;Comunicar e interagir em contexto profissional;4.5",
"00034;50;Colaborar e trabalhar em equipa;4.5",
"00035;25;Desenvolver competências pessoais e criativas;2.25",
"00067;25;Aplicar a escrita criativa em contexto profissional;2.25",
"00077;25;Aplicar storytelling na comunicação;2.25",
"02136;25;Elaborar desenhos de desenvolvimento da expressividade plástica;2.25",
"02137;25;Elaborar desenhos de observação da forma e do espaço;2.25",
"02138;50;Produzir projeto de animação tradicional;4.5",
"02139;25;Desenhar e editar gráficos vetoriais em animação 2D e 3D;2.25",
"02140;25;Editar imagens bitmap;2.25",
"02141;50;Editar sequências de áudio e vídeo;4.5",
"02142;50;Captar imagens e iluminar projetos de animação;4.5",
"02143;25;Captar e gravar voz em estúdio para projetos de dobragem;2.25",
"02144;50;Escrever guião e elaborar storyboard para projetos de animação;4.5",
"02145;25;Elaborar dossiês de produção para projetos de animação;2.25",
"02146;25;Criar personagens 2D;2.25",
"02147;25;Conceber personagens e cenários para animação tradicional;2.25",
"02148;25;Realizar enquadramentos e composição de planos para câmara;2.25",
"02149;50;Animar elementos digitais 2D;4.5",
"02150;25;Texturizar modelos 3D e pintar cenários 2D;2.25",
"02151;25;Realizar compositing em animações 2D;2.25",
"02152;50;Realizar modelação de objetos 3D;4.5",
"02153;50;Iluminar e texturizar produtos 3D;4.5",
"02154;50;Criar rigs para personagens 3D;4.5",
"02155;50;Criar os níveis, ambientes e cenários de um jogo eletrónico;4.5",
"02156;50;Realizar filme de animação tradicional;4.5",
"02157;25;Criar e modelar personagens 3D;2.25",
"02158;25;Implementar efeitos visuais em projetos de animação 2D e 3D;2.25",
"02159;25;Implementar efeitos visuais a motion graphics;2.25",
"02160;25;Realizar projetos de imagem com recursos de inteligência artificial (IA) e de novas tecnologias;2.25",
"02161;50;Executar a sonoplastia de projetos audiovisuais;4.5",
"02162;50;Realizar filmes de animação 2D e 3D;4.5",
"02163;50;Criar cenários virtuais para produtos audiovisuais;4.5",
"02164;25;Configurar sensores;2.25",
"02165;25;Representar graficamente ideias e expressões;2.25",
"02166;25;Desenhar ilustrações;2.25",
"02167;25;Escrever guião para curta-metragem de animação;2.25",
"02168;25;Ilustrar elementos para animação digital;2.25",
"02169;25;Implementar as normas de segurança e saúde no trabalho no setor de animação 2D e 3D;2.25",
"02170;25;Prestar informação sobre o setor de animação 2D e 3D;2.25",
"02171;50;Interagir em inglês no setor de animação 2D e 3D;4.5",
"02172;50;Produzir um filme de animação em stop motion;4.5",
"02173;50;Criar cenários e adereços para filme de animação em stop motion;4.5",
"02174;25;Iluminar filme de animação em stop motion;2.25",
"02175;50;Construir personagem para filme de animação em stop motion;4.5",
"02176;25;Realizar compositing em animações 3D;2.25"
        }, versaoAtualizacao, "213", "213RA088", "Audiovisuais e Produção dos Media", "Técnico/a de Animação 2D e 3D")
    End Sub

    ''' <summary>
    ''' Unit list for qualification 213RA089, "Técnico/a de Audiovisuais".
    ''' </summary>
    Public Shared Sub CriaAreaUC_213_213RA089(versaoAtualizacao As String)

        ' The last five arguments are the update version, the area code, the qualification code,
        ' the area name and the qualification name. The qualification code starts with the area
        ' code, "213", and the area name is the same in every call in this class.
        Utils.CriaUCsSeNaoExiste(New List(Of String) From {
"00031;50;Criar e desenvolver ideias de negócio;4.5",
"00032;50;Elaborar o plano de negócios;4.5",
"00033;50;Comunicar e interagir em contexto profissional;4.5",
"00034;50;Colaborar e trabalhar em equipa;4.5",
"00035;25;Desenvolver competências pessoais e criativas;2.25",
"00077;25;Aplicar storytelling na comunicação;2.25",
"00499;25;Implementar as normas legais a obras digitais;2.25",
"00504;25;Produzir imagens bitmap para suportes digitais;2.25",
"02140;25;Editar imagens bitmap;2.25",
"02161;50;Executar a sonoplastia de projetos audiovisuais;4.5",
"02177;50;Analisar a história do cinema e televisão;4.5",
"02178;25;Produzir guiões televisivos;2.25",
"02179;50;Conceber narrativas audiovisuais;4.5",
"02180;50;Captar imagens em estúdio e em reportagem;4.5",
"02181;25;Executar fotografia digital em ambientes exteriores e interiores;2.25",
"02182;50;Captar áudio;4.5",
"02183;25;Sonorizar e misturar som em software digital;2.25",
"02184;50;Editar e exportar conteúdos audiovisuais;4.5",
"02185;50;Editar conteúdos vídeo para televisão e cinema;4.5",
"02186;50;Ensaiar captação de imagem em câmara de vídeo;4.5",
"02187;50;Produzir e gravar projetos em estúdio e/ou palco;4.5",
"02188;25;Criar grafismos de pós-produção em conteúdos audiovisuais;2.25",
"02189;50;Produzir videoclipe;4.5",
"02190;50;Produzir curta-metragem;4.5",
"02191;50;Produzir programa de televisão de estúdio em direto;4.5",
"02192;50;Produzir documentário;4.5",
"02193;50;Produzir reportagem;4.5",
"02194;50;Elaborar um guião para projeto cinematográfico;4.5",
"02195;25;Desenhar esquema de iluminação para estúdio e exteriores;2.25",
"02196;25;Montar iluminação em projeto audiovisual;2.25",
"02197;25;Elaborar orçamentos de projeto audiovisual para televisão e cinema;2.25",
"02198;25;Planear a apresentação promocional de um projeto audiovisual;2.25",
"02199;25;Elaborar storyboard;2.25",
"02200;50;Executar procedimentos de fotografia em laboratório;4.5",
"02201;50;Instalar equipamentos áudio em espaço acústico interior e exterior;4.5",
"02202;50;Pós-produzir áudio para imagem;4.5",
"02203;50;Sonorizar conteúdos multimédia para videojogos;4.5",
"02204;50;Planear e produzir um projeto com multicâmara;4.5",
"02205;50;Acompanhar um projeto cinematográfico;4.5",
"02206;50;Ligar um sistema via MIDI;4.5",
"02207;25;Organizar e catalogar conteúdos audiovisuais;2.25",
"02208;50;Editar imagens vetoriais;4.5",
"02209;50;Editar e animar em 3D;4.5",
"02210;25;Criar e desenvolver conteúdos, animações e aplicações multimédia para dispositivos móveis;2.25",
"02211;25;Prestar informações sobre o setor dos audiovisuais;2.25",
"02212;25;Implementar as normas de segurança e saúde no trabalho no setor dos audiovisuais;2.25",
"02213;50;Interagir em inglês no setor dos audiovisuais;4.5"
        }, versaoAtualizacao, "213", "213RA089", "Audiovisuais e Produção dos Media", "Técnico/a de Audiovisuais")
    End Sub

    ''' <summary>
    ''' Unit list for qualification 213RA090, "Técnico/a de Desenho Digital 3D".
    ''' </summary>
    Public Shared Sub CriaAreaUC_213_213RA090(versaoAtualizacao As String)

        ' This list reuses 02179, 02181 and 02199 from the 213RA089 list and 02209 from the same
        ' list. Those rows must stay identical to their copies there.
        Utils.CriaUCsSeNaoExiste(New List(Of String) From {
"00031;50;Criar e desenvolver ideias de negócio;4.5",
"00032;50;Elaborar o plano de negócios;4.5",
"00033;50;Comunicar e interagir em contexto profissional;4.5",
"00034;50;Colaborar e trabalhar em equipa;4.5",
"00035;25;Desenvolver competências pessoais e criativas;2.25",
"00077;25;Aplicar storytelling na comunicação;2.25",
"02179;50;Conceber narrativas audiovisuais;4.5",
"02181;25;Executar fotografia digital em ambientes exteriores e interiores;2.25",
"02199;25;Elaborar storyboard;2.25",
"02209;50;Editar e animar em 3D;4.5",
"02214;25;Conceber desenho de produto;2.25",
"02215;25;Implementar as normas de ergonomia e antropometria;2.25",
"02216;25;Elaborar desenhos de representação do real;2.25",
"02217;50;Desenhar pormenores de elementos construtivos em projetos;4.5",
"02218;50;Executar o programa preliminar e estudo prévio do projeto de arquitetura;4.5",
"02219;25;Desenhar o projeto base de arquitetura;2.25",
"02220;25;Conceber um projeto de execução em arquitetura;2.25",
"02221;25;Representar espaços arquitetónicos com objetos e figuras humanas;2.25",
"02222;25;Produzir a linguagem gráfica do projeto de arquitetura;2.25",
"02223;25;Produzir desenho topográfico de planeamento urbano;2.25",
"02224;25;Construir cenários virtuais em projetos 2D e3D;2.25",
"02225;50;Executar desenhos 2D em modelos 3D;4.5",
"02226;25;Criar ambientes tridimensionais interativos para jogos;2.25",
"02227;25;Realizar animações em 3D;2.25",
"02228;25;Imprimir desenhos bidimensionais e objetos tridimensionais;2.25",
"02229;25;Criar desenhos em software CAD;2.25",
"02230;25;Representar graficamente o seccionamento em objetos;2.25",
"02231;25;Pós-produzir e apresentar produtos visuais;2.25",
"02232;25;Criar iluminação e texturização em modelos 3D;2.25",
"02233;25;Produzir vídeos;2.25",
"02234;25;Produzir conteúdos para jogos;2.25",
"02235;25;Produzir dossiers de apresentação de projeto arquitetónico;2.25",
"02236;25;Captar e tratar imagens digitais;2.25",
"02237;25;Elaborar desenho de síntese;2.25",
"02238;25;Executar técnicas complexas de desenho expressivo;2.25",
"02239;25;Executar maquetes de edifícios, terrenos com relevo e objetos;2.25",
"02240;25;Gerir um projeto de desenho digital 3D;2.25",
"02241;25;Executar modelação orgânica;2.25",
"02242;25;Executar e publicar animações para diferentes médias e suportes;2.25",
"02243;25;Planear e imprimir projetos 3D;2.25",
"02244;50;Executar e interpretar desenhos para um projeto de construção civil;4.5",
"02245;25;Executar modelação paramétrica;2.25",
"02246;25;Prototipar sistemas interativos;2.25",
"02247;25;Criar matte  painting;2.25",
"02248;25;Conceber imagens para diferentes tipos de suportes e/ou aplicações;2.25",
"02249;50;Conceber e executar layouts para aplicações multimédia interativas;4.5",
"02250;25;Adotar a legislação e promover a eficiência energética;2.25",
"02251;50;Medir e orçamentar um projeto;4.5",
"02252;25;Interpretar e desenhar esquemas técnicos de edifício;2.25",
"02253;25;Implementar composição gráfica em comunicação publicitária;2.25",
"02254;25;Produzir animação digital;2.25",
"02255;25;Prestar informações sobre o setor do desenho  digital 3D;2.25",
"02256;50;Interagir em inglês no setor do Desenho Digital 3D;4.5",
"02257;25;Implementar as normas de segurança e saúde no trabalho no setor do desenho digital 3D;2.25"
        }, versaoAtualizacao, "213", "213RA090", "Audiovisuais e Produção dos Media", "Técnico/a de Desenho Digital 3D")
    End Sub

    ''' <summary>
    ''' Unit list for qualification 213RA091, "Técnico/a de Design de Comunicação Gráfica".
    ''' </summary>
    Public Shared Sub CriaAreaUC_213_213RA091(versaoAtualizacao As String)

        ' The title "Desenhar ilustrações" appears here under 02263 and under 02166 in the
        ' 213RA088 list. Titles are therefore not unique in this file, and rows must be told apart
        ' by code.
        Utils.CriaUCsSeNaoExiste(New List(Of String) From {
"00031;50;Criar e desenvolver ideias de negócio;4.5",
"00032;50;Elaborar o plano de negócios;4.5",
"00033;50;Comunicar e interagir em contexto profissional;4.5",
"00034;50;Colaborar e trabalhar em equipa;4.5",
"00035;25;Desenvolver competências pessoais e criativas;2.25",
"00067;25;Aplicar a escrita criativa em contexto profissional;2.25",
"00077;25;Aplicar storytelling na comunicação;2.25",
"02136;25;Elaborar desenhos de desenvolvimento da expressividade plástica;2.25",
"02137;25;Elaborar desenhos de observação da forma e do espaço;2.25",
"02140;25;Editar imagens bitmap;2.25",
"02160;25;Realizar projetos de imagem com recursos de inteligência artificial (IA) e de novas tecnologias;2.25",
"02258;25;Implementar os princípios do design de comunicação;2.25",
"02259;25;Implementar cor em projetos de design de comunicação;2.25",
"02260;25;Implementar princípios de composição tipográfica em projetos de design de comunicação;2.25",
"02261;25;Criar esboços para projetos de design de comunicação;2.25",
"02262;25;Desenhar e editar gráficos vetoriais;2.25",
"02263;25;Desenhar ilustrações;2.25",
"02264;25;Criar ilustrações em projetos de design de comunicação;2.25",
"02265;25;Criar infografias;2.25",
"02266;25;Criar imagens em projetos de design de comunicação;2.25",
"02267;25;Criar cartazes;2.25",
"02268;25;Editar layout de páginas para publicações digitais e desktop;2.25",
"02269;25;Criar uma família tipográfica;2.25",
"02270;25;Controlar processos de impressão e acabamentos;2.25",
"02271;25;Planear e executar os processos de arte-final e preflight;2.25",
"02272;25;Paginar publicações;2.25",
"02273;25;Criar projetos de design editorial para publicações;2.25",
"02274;50;Criar projetos de identidade visual;4.5",
"02275;25;Criar projetos de branding;2.25",
"02276;25;Criar projetos gráficos de comunicação e publicidade;2.25",
"02277;25;Criar gráficos 3D;2.25",
"02278;25;Conceber projetos gráficos para embalagens;2.25",
"02279;25;Realizar motion graphics de logotipos;2.25",
"02280;25;Criar estratégias de marketing e comunicação para uma marca;2.25",
"02281;25;Realizar motion graphics para projetos gráficos;2.25",
"02282;25;Criar campanhas de comunicação publicitária;2.25",
"02283;25;Conceber campanhas de comunicação para redes sociais;2.25",
"02284;25;Conceber projetos em wireframe para produtos digitais;2.25",
"02285;25;Conceber o design para páginas web;2.25",
"02286;25;Conceber o design de interface para dispositivos móveis;2.25",
"02287;25;Elaborar o brandbook de projetos de design de comunicação;2.25",
"02288;25;Executar operações de edição eletrónica e trabalho em rede;2.25",
"02289;25;Implementar as normas de segurança e saúde no trabalho em design de comunicação;2.25",
"02290;25;Elaborar desenhos bidimensionais;2.25",
"02291;25;Conceber projetos gráficos de imagens vetoriais;2.25",
"02292;25;Conceber projetos gráficos de imagens bitmap;2.25",
"02293;25;Criar projetos de tipografia experimental;2.25",
"02294;25;Criar projetos de design editorial interativo;2.25",
"02295;25;Criar embalagens;2.25",
"02296;25;Conceber portfólios fotográficos para projetos de comunicação gráfica;2.25",
"02297;25;Executar a produção gráfica da obra impressa;2.25",
"02298;50;Interagir em inglês na área do design de comunicação;4.5",
"02299;25;Prestar informação sobre o setor de design de comunicação;2.25"
        }, versaoAtualizacao, "213", "213RA091", "Audiovisuais e Produção dos Media", "Técnico/a de Design de Comunicação Gráfica")
    End Sub

    ''' <summary>
    ''' Unit list for qualification 213RA104, "Técnico/a de Multimédia".
    ''' </summary>
    Public Shared Sub CriaAreaUC_213_213RA104(versaoAtualizacao As String)

        ' This list shares many 0263x–0265x units with the 213RA171 list. A change to any of those
        ' rows has to be made in both lists.
        Utils.CriaUCsSeNaoExiste(New List(Of String) From {
"00031;50;Criar e desenvolver ideias de negócio;4.5",
"00032;50;Elaborar o plano de negócios;4.5",
"00033;50;Comunicar e interagir em contexto profissional;4.5",
"00034;50;Colaborar e trabalhar em equipa;4.5",
"00035;25;Desenvolver competências pessoais e criativas;2.25",
"00077;25;Aplicar storytelling na comunicação;2.25",
"00245;25;Desenvolver algoritmos;2.25",
"00499;25;Implementar as normas legais a obras digitais;2.25",
"00504;25;Produzir imagens bitmap para suportes digitais;2.25",
"00623;25;Programar com sistemas de Inteligência Artificial;2.25",
"00664;25;Criar bases de dados NoSQL;2.25",
"02140;25;Editar imagens bitmap;2.25",
"02199;25;Elaborar storyboard;2.25",
"02208;50;Editar imagens vetoriais;4.5",
"02209;50;Editar e animar em 3D;4.5",
"02210;25;Criar e desenvolver conteúdos, animações e aplicações multimédia para dispositivos móveis;2.25",
"02233;25;Produzir vídeos;2.25",
"02236;25;Captar e tratar imagens digitais;2.25",
"02242;25;Executar e publicar animações para diferentes médias e suportes;2.25",
"02246;25;Prototipar sistemas interativos;2.25",
"02248;25;Conceber imagens para diferentes tipos de suportes e/ou aplicações;2.25",
"02249;50;Conceber e executar layouts para aplicações multimédia interativas;4.5",
"02258;25;Implementar os princípios do design de comunicação;2.25",
"02276;25;Criar projetos gráficos de comunicação e publicidade;2.25",
"02284;25;Conceber projetos em wireframe para produtos digitais;2.25",
"02285;25;Conceber o design para páginas web;2.25",
"02286;25;Conceber o design de interface para dispositivos móveis;2.25",
"02629;50;Instalar e configurar sistemas operativos para ambientes em rede;4.5",
"02630;25;Captar e editar som;2.25",
"02631;50;Conceber animações 2D;4.5",
"02632;25;Criar um guião audiovisual;2.25",
"02633;50;Editar vídeo;4.5",
"02634;25;Criar páginas para a web em hipertexto;2.25",
"02635;50;Criar um website com recurso a um sistema de gestão de conteúdos;4.5",
"02636;25;Implementar princípios de acessibilidade e inclusão na arquitetura multimédia;2.25",
"02637;25;Criar e programar jogos simples;2.25",
"02638;25;Produzir conteúdos de realidade aumentada;2.25",
"02639;50;Criar narrativas transmedia de design imersivo e realidade virtual;4.5",
"02640;25;Gerir um projeto multimédia;2.25",
"02641;50;Implementar um projeto multimédia;4.5",
"02642;50;Conceber plano de comunicação;4.5",
"02643;50;Conceber um guião multimédia;4.5",
"02644;25;Realizar vídeos;2.25",
"02645;25;Realizar pós-produção de som;2.25",
"02646;25;Desenvolver aplicações móveis (no-code);2.25",
"02647;25;Configurar e programar microcontroladores;2.25",
"02648;50;Desenvolver animações 3D complexas;4.5",
"02649;25;Publicar um website na internet;2.25",
"02650;25;Construir interfaces e animações interativas;2.25",
"02651;25;Construir estilos em CSS (Cascadin Style Sheets);2.25",
"02652;25;Publicitar nas redes sociais;2.25",
"02653;25;Prestar informação sobre o setor de multimédia;2.25",
"02654;25;Implementar as normas de segurança e saúde no trabalho no setor da multimédia;2.25",
"02655;50;Interagir em inglês no setor da multimédia;4.5"
        }, versaoAtualizacao, "213", "213RA104", "Audiovisuais e Produção dos Media", "Técnico/a de Multimédia")
    End Sub

    ''' <summary>
    ''' Unit list for qualification 213RA173, "Técnico/a de Fotografia".
    ''' </summary>
    Public Shared Sub CriaAreaUC_213_213RA173(versaoAtualizacao As String)

        ' This list includes 00034 and 00035 but leaves out 00033, which most other lists in this
        ' area include.
        Utils.CriaUCsSeNaoExiste(New List(Of String) From {
"00031;50;Criar e desenvolver ideias de negócio;4.5",
"00032;50;Elaborar o plano de negócios;4.5",
"00034;50;Colaborar e trabalhar em equipa;4.5",
"00035;25;Desenvolver competências pessoais e criativas;2.25",
"00077;25;Aplicar storytelling na comunicação;2.25",
"00379;50;Comunicar em Língua Gestual Portuguesa;4.5",
"00499;25;Implementar as normas legais a obras digitais;2.25",
"01607;25;Gerir a carreira artística;2.25",
"02160;25;Realizar projetos de imagem com recursos de inteligência artificial (IA) e de novas tecnologias;2.25",
"02288;25;Executar operações de edição eletrónica e trabalho em rede;2.25",
"02608;25;Analisar processos e linguagens fotográficas;2.25",
"02609;25;Implementar as normas de segurança e saúde no trabalho no setor da fotografia;2.25",
"02610;25;Operar câmaras fotográficas;2.25",
"02611;25;Parametrizar a câmara fotográfica;2.25",
"02612;25;Executar fotografia como veículo de comunicação visual;2.25",
"02616;25;Efetuar edição fotográfica;2.25",
"02621;25;Prestar informação sobre o setor de fotografia;2.25",
"02623;25;Promover a obra fotográfica;2.25",
"02625;25;Criar conteúdos fotográficos e videográficos para redes sociais;2.25",
"02626;50;Executar revelação e impressão a preto e branco em laboratório analógico;4.5",
"02627;25;Aplicar técnicas alternativas de revelação e impressão em laboratório fotográfico;2.25",
"04416;25;Compor os elementos da imagem fotográfica;2.25",
"04417;25;Criar narrativas visuais a partir de imagens fotográficas;2.25",
"04418;50;Executar fotografia de retrato em estúdio;4.5",
"04419;50;Executar fotografia comercial;4.5",
"04420;50;Executar fotografia publicitária e institucional;4.5",
"04421;25;Executar fotografia de exterior;2.25",
"04422;25;Executar fotografia de arquitetura;2.25",
"04423;50;Executar fotografia de moda;4.5",
"04424;25;Executar fotografia de espetáculo;2.25",
"04425;25;Executar fotografia jornalística;2.25",
"04426;50;Executar reportagens fotográficas de fundo;4.5",
"04427;25;Executar peças videográficas;2.25",
"04428;50;Estabelecer workflow na pós-produção fotográfica;4.5",
"04429;25;Realizar projetos artísticos na sua relação com a fotografia;2.25",
"04430;50;Realizar um projeto fotográfico de autor;4.5",
"04431;25;Elaborar um fotolivro;2.25",
"04432;25;Analisar a dimensão sociológica da comunicação e mass media;2.25",
"04433;25;Avaliar linguagens fotográficas presentes nos media;2.25",
"04434;25;Executar fotografia aérea;2.25",
"04435;25;Executar fotografia de corpo;2.25",
"04436;25;Executar fotografia de cena;2.25",
"04437;25;Fotografar eventos desportivos;2.25",
"04438;25;Executar tarefas de direção de fotografia em projetos fílmicos;2.25",
"04439;50;Criar um projeto contemplando diversas linguagens artísticas;4.5",
"04440;50;Interagir em inglês na área da fotografia;4.5"
        }, versaoAtualizacao, "213", "213RA173", "Audiovisuais e Produção dos Media", "Técnico/a de Fotografia")
    End Sub

    ''' <summary>
    ''' Unit list for qualification 213RA171, "Técnico/a de Produção de Conteúdos Interativos".
    ''' </summary>
    Public Shared Sub CriaAreaUC_213_213RA171(versaoAtualizacao As String)

        ' This list leaves out 00031, 00032 and 00035, which most other lists in this area
        ' include. Qualification 213RA171 gets only the units listed here.
        Utils.CriaUCsSeNaoExiste(New List(Of String) From {
"00033;50;Comunicar e interagir em contexto profissional;4.5",
"00034;50;Colaborar e trabalhar em equipa;4.5",
"00077;25;Aplicar storytelling na comunicação;2.25",
"00245;25;Desenvolver algoritmos;2.25",
"00499;25;Implementar as normas legais a obras digitais;2.25",
"00504;25;Produzir imagens bitmap para suportes digitais;2.25",
"00602;25;Modelar bases de dados relacionais;2.25",
"02140;25;Editar imagens bitmap;2.25",
"02164;25;Configurar sensores;2.25",
"02208;50;Editar imagens vetoriais;4.5",
"02209;50;Editar e animar em 3D;4.5",
"02210;25;Criar e desenvolver conteúdos, animações e aplicações multimédia para dispositivos móveis;2.25",
"02233;25;Produzir vídeos;2.25",
"02246;25;Prototipar sistemas interativos;2.25",
"02248;25;Conceber imagens para diferentes tipos de suportes e/ou aplicações;2.25",
"02630;25;Captar e editar som;2.25",
"02631;50;Conceber animações 2D;4.5",
"02637;25;Criar e programar jogos simples;2.25",
"02638;25;Produzir conteúdos de realidade aumentada;2.25",
"02639;50;Criar narrativas transmedia de design imersivo e realidade virtual;4.5",
"02640;25;Gerir um projeto multimédia;2.25",
"02641;50;Implementar um projeto multimédia;4.5",
"02642;50;Conceber plano de comunicação;4.5",
"02643;50;Conceber um guião multimédia;4.5",
"02644;25;Realizar vídeos;2.25",
"02645;25;Realizar pós-produção de som;2.25",
"02647;25;Configurar e programar microcontroladores;2.25",
"02648;50;Desenvolver animações 3D complexas;4.5",
"02649;25;Publicar um website na internet;2.25",
"02651;25;Construir estilos em CSS (Cascadin Style Sheets);2.25",
"02652;25;Publicitar nas redes sociais;2.25",
"02653;25;Prestar informação sobre o setor de multimédia;2.25",
"02654;25;Implementar as normas de segurança e saúde no trabalho no setor da multimédia;2.25",
"02655;50;Interagir em inglês no setor da multimédia;4.5",
"04370;25;Produzir conteúdos animados e interativos com NoCode;2.25",
"04371;25;Desenvolver código genérico para conteúdos digitais;2.25",
"04372;25;Programar com código generativo;2.25",
"04373;50;Produzir instalações interativas com microcontroladores e sensores;4.5",
"04374;50;Conceber e produzir um produto vídeo;4.5",
"04375;25;Criar e texturizar objetos 3D;2.25",
"04376;50;Conceber o protótipo e o design de interfaces interativas;4.5",
"04377;25;Implementar interfaces interativas;2.25",
"04378;25;Criar aplicações interativas com recurso a inteligência artificial (IA);2.25",
"04379;25;Produzir guiões para jogos e conteúdos digitais;2.25",
"04380;50;Conceber o design e desenvolver jogos interativos;4.5",
"04381;25;Criar e testar aplicações móveis;2.25",
"04382;25;Implementar ferramentas analíticas em marketing digital;2.25",
"04383;25;Desenvolver aplicações para redes sociais;2.25",
"04384;50;Criar e desenvolver aplicações web e APIs;4.5",
"04385;25;Criar e personalizar páginas dinâmicas com scripting;2.25",
"04386;25;Planear e implementar testes de usabilidade;2.25",
"04387;25;Planear um projeto de comunicação visual;2.25"
        }, versaoAtualizacao, "213", "213RA171", "Audiovisuais e Produção dos Media", "Técnico/a de Produção de Conteúdos Interativos")
    End Sub

End Class
