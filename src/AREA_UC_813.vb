''' <summary>
''' Registers the training units of the single course in area 813. Unlike areas 811 and 812, the
''' list comes from a separate public function. Other code can therefore read it without calling
''' Utils.CriaUCsSeNaoExiste.
''' </summary>
Public Class AREA_UC_813

    ''' <summary>
    ''' Entry point for area 813. Its only step is the 813RA146 course, and the version string is
    ''' passed to it unchanged.
    ''' </summary>
    Public Shared Sub CriaAreaUC_813(versaoAtualizacao As String)
        ' The entry point adds no checks or defaults of its own. Whatever versaoAtualizacao holds,
        ' including Nothing or an empty string, reaches Utils.CriaUCsSeNaoExiste exactly as given,
        ' and that helper alone decides what happens with it. Each call goes through
        ' CriaAreaUC_813_813RA146, which builds a fresh list every time. Running this entry point
        ' twice therefore hands the helper two separate lists with the same contents. If area 813
        ' gets more courses, each one needs its own call added here.
        CriaAreaUC_813_813RA146(versaoAtualizacao)
    End Sub

    ''' <summary>
    ''' Builds the list through ListaUCs_813_813RA146 and passes it straight to the helper with area
    ''' "813" and course "813RA146". The course code starts with the area code, as in the other
    ''' areas.
    ''' </summary>
    Public Shared Sub CriaAreaUC_813_813RA146(versaoAtualizacao As String)
        ' Visual Basic evaluates these arguments left to right, so ListaUCs_813_813RA146 runs
        ' before the helper is entered. The helper receives its own newly built list, so anything
        ' it does to that list does not affect other callers. The literals "813" and "813RA146"
        ' must stay consistent with each other, because the course code begins with the area code.
        ' "Desporto" and "Técnico/a de Desporto" are fixed strings passed as the last two
        ' arguments. How the helper splits each semicolon-separated entry into its four fields is
        ' decided inside Utils.CriaUCsSeNaoExiste, not here.
        Utils.CriaUCsSeNaoExiste(ListaUCs_813_813RA146(), versaoAtualizacao, "813", "813RA146", "Desporto",
                                 "Técnico/a de Desporto")
    End Sub

    ''' <summary>
    ''' Returns a new list on every call. A caller that adds, removes or reorders entries therefore
    ''' changes only its own copy, never the list that a later call or the creation step receives.
    ''' </summary>
    Public Shared Function ListaUCs_813_813RA146() As List(Of String)
        ' Each entry has four semicolon-separated fields: unit code, hours, title, credits.
        ' Credits are hours × 0.09, so the 50-hour units carry 4.5 and the 25-hour units carry
        ' 2.25. Codes run in ascending order from 00471 to 05633, and none appears twice. None of
        ' these codes occurs in the area 811 or 812 lists.
        Return New List(Of String) From {
        "00471;25;Gerir e liderar equipas;2.25",
        "02026;25;Atuar em situações de emergência no treino desportivo;2.25",
        "03634;25;Enquadrar a pedagogia e a didática no treino desportivo;2.25",
        "03635;25;Analisar os processos fisiológicos de esforço nas atividades físicas e desportivas;2.25",
        "03636;50;Desenhar e executar programas e projetos de desporto;4.5",
        "03637;25;Aplicar princípios pedagógico-didáticos nas atividades físicas e desportivas;2.25",
        "03638;25;Avaliar os processos mentais e comportamento dos praticantes no treino desportivo;2.25",
        "03639;50;Implementar os princípios de alimentação saudável e de prevenção do doping no desporto;4.5",
        "03640;25;Atuar com ética e deontologia profissional no desporto;2.25",
        "03641;50;Aplicar métodos de treino desportivo;4.5",
        "03642;25;Aplicar técnicas de modalidades de judo e de luta olímpica;2.25",
        "03643;50;Aplicar técnicas de modalidades de raquetes indoor;4.5",
        "03644;25;Aplicar técnicas de modalidades de remo;2.25",
        "03645;25;Aplicar técnicas da modalidade de orientação;2.25",
        "03646;25;Aplicar técnicas de escalada e manobra de cordas;2.25",
        "03647;25;Criar hipotestes à adaptação ao meio aquático;2.25",
        "03648;25;Aplicar técnicas gerais de ginástica;2.25",
        "03649;25;Aplicar técnicas de modalidades de atletismo;2.25",
        "03650;50;Aplicar técnicas de modalidades de raquetes outdoor;4.5",
        "03651;25;Aplicar técnicas da modalidade de rugby;2.25",
        "03652;25;Aplicar técnicas da modalidade de andebol;2.25",
        "03653;25;Aplicar técnicas da modalidade de basquetebol;2.25",
        "03654;25;Aplicar técnicas da modalidade de voleibol;2.25",
        "03655;25;Aplicar técnicas de modalidades de futebol e de futsal;2.25",
        "03656;25;Aplicar técnicas de modalidades de hóquei em campo e de patins;2.25",
        "03657;25;Aplicar técnicas de modalidades tradicionais;2.25",
        "03658;50;Aplicar técnicas de atividades de body & mind;4.5",
        "03659;50;Adaptar a atividade física a praticantes com necessidades diferenciadas;4.5",
        "03660;50;Aplicar técnicas de modalidades de treino de cardiofitness e de musculação;4.5",
        "03661;25;Planear aulas de ginástica localizada;2.25",
        "03662;25;Aplicar técnicas de ginástica localizada;2.25",
        "03663;25;Planear aulas de ginástica aeróbica e de step;2.25",
        "03664;25;Aplicar técnicas de ginástica aeróbica;2.25",
        "03665;25;Aplicar técnicas de step;2.25",
        "03666;25;Aplicar as normas e regulamentos do jogo de andebol;2.25",
        "03667;25;Planear os exercícios e os jogos pré-desportivos de andebol;2.25",
        "03668;25;Aplicar metodologias pedagógicas na preparação e no jogo de andebol;2.25",
        "03669;25;Analisar as componentes do jogo de andebol e ajustar estratégias em campo;2.25",
        "03670;25;Aplicar as técnicas específicas de treino de andebol;2.25",
        "03671;25;Planear e organizar o andebol adaptado e de praia;2.25",
        "03672;25;Aplicar as metodologias pedagógicas na monitorização do jogo de basquetebol;2.25",
        "03673;25;Aplicar as técnicas específicas de treino de minibasquete;2.25",
        "03674;25;Aplicar técnicas  individuais de basquetebol;2.25",
        "03675;25;Aplicar táticas individuais de basquetebol;2.25",
        "03676;25;Aplicar tática coletiva de basquetebol;2.25",
        "03677;25;Planear os exercícios e o treino para os jogos de basquetebol;2.25",
        "04165;50;Prevenir e intervir em situações de conflito;4.5",
        "05576;25;Avaliar a aptidão física no futebol;2.25",
        "05577;25;Avaliar as capacidades motoras no futebol;2.25",
        "05578;25;Aplicar metodologias pedagógicas na monitorização do jogo de futebol;2.25",
        "05579;25;Aplicar as técnicas e táticas de futebol;2.25",
        "05580;25;Aplicar conceitos básicos de psicologia no futebol;2.25",
        "05581;25;Aplicar as leis de jogo e a organização do futebol;2.25",
        "05582;25;Aplicar os regulamentos do jogo de hóquei em patins;2.25",
        "05583;25;Aplicar as técnicas e táticas de hóquei em patins;2.25",
        "05584;25;Aplicar metodologias pedagógicas na monitorização do jogo de hóquei em patins;2.25",
        "05585;25;Aplicar as táticas de grupo e treino de guarda-redes no hóquei em patins;2.25",
        "05586;25;Organizar treinos de tática coletiva na modalidade de hóquei em patins;2.25",
        "05587;25;Aplicar as técnicas do rugby em pé e no chão;2.25",
        "05588;25;Aplicar as técnicas de formação ordenada e alinhamento no rugby;2.25",
        "05589;25;Aplicar as táticas ofensiva e defensiva no rugby;2.25",
        "05590;25;Treinar situações de jogo após penalidades e pontapés de saída no rugby;2.25",
        "05591;25;Organizar treinos técnicos, táticos e físicos de rugby;2.25",
        "05592;25;Aplicar os regulamentos e as regras de arbitragem no voleibol;2.25",
        "05593;25;Aplicar as técnicas individuais de voleibol;2.25",
        "05594;25;Aplicar as táticas coletivas de voleibol;2.25",
        "05595;25;Aplicar metodologias pedagógicas na monitorização da prática de voleibol;2.25",
        "05596;25;Aplicar os parâmetros do treino de voleibol;2.25",
        "05597;25;Aplicar métodos estatísticos no desenvolvimento do plano de jogo de voleibol;2.25",
        "05599;25;Planear e organizar o treino de atletismo;2.25",
        "05600;25;Definir os parâmetros de condição física nos escalões de formação da modalidade de atletismo;2.25",
        "05601;25;Aplicar os meios e métodos para o desenvolvimento da corrida de velocidade e estafetas nos escalões jovens no atletismo;2.25",
        "05602;25;Aplicar os meios e métodos para o desenvolvimento da marcha atlética e corridas de barreiras no atletismo;2.25",
        "05603;25;Aplicar os meios e métodos para o desenvolvimento de salto em comprimento e em altura no atletismo;2.25",
        "05604;25;Aplicar os meios e métodos para o desenvolvimento de lançamento do dardo e em lançamentos com rotação no atletismo;2.25",
        "05605;25;Aplicar as técnicas de natação de crol e costas;2.25",
        "05606;25;Aplicar as técnicas de natação de bruços e mariposa;2.25",
        "05607;25;Aplicar as técnicas de natação artística;2.25",
        "05608;25;Aplicar as técnicas individuais e de grupo no jogo de polo aquático;2.25",
        "05609;25;Aplicar as técnicas de saltos para a água;2.25",
        "05610;25;Aplicar as técnicas de salvamento aquático nas disciplinas de natação;2.25",
        "05611;25;Aplicar os regulamentos do jogo de ténis;2.25",
        "05612;25;Aplicar as técnicas de ténis;2.25",
        "05613;25;Aplicar os princípios biomecânicos na concretização e aperfeiçoamento dos gestos técnicos no ténis;2.25",
        "05614;25;Avaliar as implicações do esforço físico no planeamento do treino de ténis;2.25",
        "05615;25;Aplicar os princípios táticos do ténis;2.25",
        "05616;25;Aplicar os vários modelos de treino e de competição do jogo de ténis;2.25",
        "05617;25;Avaliar a execução técnica dos padrões motores gímnicos na ginástica;2.25",
        "05618;25;Planear e organizar o treino de ginástica;2.25",
        "05619;25;Aplicar metodologias pedagógicas na monitorização da ginástica acrobática;2.25",
        "05620;25;Aplicar metodologias pedagógicas na monitorização da ginástica de trampolins;2.25",
        "05621;25;Aplicar técnicas de composição coreográfica na ginástica;2.25",
        "05622;25;Aplicar metodologias pedagógicas na monitorização da ginástica artística;2.25",
        "05623;25;Planear e organizar o treino de disciplinas de deslize;2.25",
        "05624;25;Aplicar as técnicas da canoagem;2.25",
        "05625;25;Aplicar as técnicas de relaxamento e bem-estar no desporto;2.25",
        "05626;25;Avaliar os contextos de prática desportiva de BTT;2.25",
        "05627;25;Avaliar os contextos de prática desportiva de pedestrianismo;2.25",
        "05628;25;Aplicar as técnicas de golfe;2.25",
        "05629;25;Aplicar as técnicas de padel;2.25",
        "05630;25;Aplicar as técnicas de badminton;2.25",
        "05631;25;Aplicar as técnicas de ténis de mesa;2.25",
        "05633;25;Aplicar metodologias pedagógicas na monitorização da prática de rugby;2.25"
        }
    End Function

End Class
