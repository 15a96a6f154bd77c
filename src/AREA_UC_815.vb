' Registers the catalogue rows for area 815 by handing three fixed lists of semicolon-delimited
' strings to Utils.CriaUCsSeNaoExiste, one call per qualification code (815RA147, 815RA148,
' 815RA149). CriaAreaUC_815 is the single entry point: it runs the three per-qualification methods
' in sequence and threads the caller's versaoAtualizacao through unchanged, and no state is kept
' between calls. Each string carries four fields: a five-digit code, a whole number that is 25 or
' 50, a title, and a decimal that is 2.25 or 4.5. Many codes recur across the lists with identical
' fields, so an edit to one row usually has to be mirrored in the others.
Imports InovarMais.Core

''' <summary>
''' Holds only Shared methods and no fields, so it is used through the class name and carries
''' nothing from one call to the next.
''' </summary>
Public Class AREA_UC_815

    ''' <summary>
    ''' Runs the three qualification methods in a fixed order, 815RA147 then 815RA148 then 815RA149,
    ''' and each one receives the same versaoAtualizacao string. Nothing is caught here, so an
    ''' exception from an earlier call leaves the later lists unprocessed.
    ''' </summary>
    Public Shared Sub CriaAreaUC_815(versaoAtualizacao As String)
        CriaAreaUC_815_815RA147(versaoAtualizacao)
        CriaAreaUC_815_815RA148(versaoAtualizacao)
        ' A further qualification for area 815 needs its own CriaAreaUC_815_ method and a call
        ' added in this body; a method that is not called here runs only when a caller names it
        ' directly.
        CriaAreaUC_815_815RA149(versaoAtualizacao)
    End Sub

    ''' <summary>
    ''' Passes the 47 rows for qualification 815RA147, labelled "Cuidados de Beleza" and
    ''' "Cabeleireiro/a", to Utils.CriaUCsSeNaoExiste. The rows run in ascending code order from
    ''' 00031 to 03697. The last four arguments are the area code, the qualification code, the area
    ''' name and the qualification name, in that order, and the qualification code starts with the
    ''' area code as in the other methods of this file.
    ''' </summary>
    Public Shared Sub CriaAreaUC_815_815RA147(versaoAtualizacao As String)
        ' Every row keeps the shape code;number;title;decimal, and in every row the decimal is the
        ' number times 0.09. For example, "00534;50;Proceder a trabalhos técnicos de corte;4.5"
        ' gives 50 × 0.09 = 4.5, and a 25 row gives 25 × 0.09 = 2.25. Titles contain commas but no
        ' semicolons, which keeps each row at exactly four semicolon-separated fields; a semicolon
        ' typed into a title would make five.
        Utils.CriaUCsSeNaoExiste(New List(Of String) From {
            "00031;50;Criar e desenvolver ideias de negócio;4.5",
            "00032;50;Elaborar o plano de negócios;4.5",
            "00033;50;Comunicar e interagir em contexto profissional;4.5",
            "00034;50;Colaborar e trabalhar em equipa;4.5",
            "00411;25;Receber e atender clientes nos serviços pessoais;2.25",
            "00419;25;Implementar as normas de segurança e saúde no trabalho nos serviços pessoais;2.25",
            "00420;25;Implementar procedimentos de higienização e desinfeção de espaços, equipamentos e utensílios nos serviços pessoais;2.25",
            "00421;25;Atuar em situações de emergência nos serviços pessoais;2.25",
            "00425;50;Utilizar as tecnologias de comunicação e informação nos serviços pessoais;4.5",
            "00426;50;Aplicar estratégias de venda, promoção e fidelização de clientes;4.5",
            "00433;25;Gerir e tratar reclamações;2.25",
            "00434;25;Implementar medidas de segurança e proteção de dados em ambientes digitais;2.25",
            "00531;25;Prestar informação sobre serviços e produtos de cabeleireiro;2.25",
            "00534;50;Proceder a trabalhos técnicos de corte;4.5",
            "00535;25;Efetuar o diagnóstico capilar;2.25",
            "00541;50;Interagir em inglês no serviço de cabeleireiro;4.5",
            "00543;25;Preparar o processo de coloração ou descoloração;2.25",
            "00544;50;Executar trabalhos técnicos de coloração;4.5",
            "00545;25;Executar trabalhos técnicos de madeixas e nuances;2.25",
            "00546;25;Executar tratamentos de botox capilar;2.25",
            "00547;25;Executar técnicas de alisamento com escova progressiva;2.25",
            "00548;25;Executar penteados de noiva;2.25",
            "00549;25;Executar penteados de festa;2.25",
            "00550;25;Executar cortes tribais;2.25",
            "00551;25;Executar o tratamento e corte de barbas e bigodes;2.25",
            "00552;25;Executar barbas e bigodes artísticos;2.25",
            "00553;50;Interagir em língua estrangeira no serviço de cabeleireiro;4.5",
            "03678;25;Utilizar cosméticos capilares;2.25",
            "03679;25;Executar a lavagem do cabelo;2.25",
            "03680;25;Executar massagem capilar e tratamentos capilares;2.25",
            "03681;25;Utilizar técnicas básicas de expressão gráfica e visagismo;2.25",
            "03682;50;Executar a secagem do cabelo;4.5",
            "03683;50;Executar trabalhos técnicos de ondulação não permanente;4.5",
            "03684;50;Executar trabalhos técnicos de ondulação permanente;4.5",
            "03685;25;Executar trabalhos técnicos de alisamento e desfrisagem;2.25",
            "03686;50;Executar trabalhos técnicos de descoloração;4.5",
            "03687;25;Executar corte em cabelo feminino;2.25",
            "03688;25;Executar corte em cabelo masculino;2.25",
            "03689;25;Executar corte em cabelo infantil;2.25",
            "03690;50;Executar penteados em cabelo feminino;4.5",
            "03691;25;Executar penteados em cabelo masculino;2.25",
            "03692;25;Aplicar e efetuar a manutenção de perucas e postiços;2.25",
            "03693;25;Aplicar e efetuar a manutenção de extensões de cabelo;2.25",
            "03694;25;Atuar em situação de segurança de pessoas e bens na atividade de cabeleireiro;2.25",
            "03695;25;Executar tranças no cabelo;2.25",
            "03696;25;Executar penteados em cabelo afro;2.25",
            "03697;25;Organizar e gerir a carteira de clientes;2.25"
        }, versaoAtualizacao, "815", "815RA147", "Cuidados de Beleza", "Cabeleireiro/a")
    End Sub

    ''' <summary>
    ''' Handles qualification 815RA148 ("Esteticista") with 43 rows in ascending code order. It
    ''' keeps the four opening rows and 00411, 00426 and 00434 from 815RA147, and the other 36 rows
    ''' are the consecutive codes 03698 to 03733. That run supplies the safety-and-health and
    ''' hygiene rows 03698 and 03699, where 815RA147 lists 00419 and 00420 instead.
    ''' </summary>
    Public Shared Sub CriaAreaUC_815_815RA148(versaoAtualizacao As String)
        ' The rows shared with 815RA149 (03700, 03709 to 03712, 03715, 03716, 03723, 03728, 03730,
        ' 03732 and 03733) carry identical text there. Changing a title or number here without
        ' changing it in 815RA149 would send two different versions of one code to
        ' Utils.CriaUCsSeNaoExiste.
        Utils.CriaUCsSeNaoExiste(New List(Of String) From {
            "00031;50;Criar e desenvolver ideias de negócio;4.5",
            "00032;50;Elaborar o plano de negócios;4.5",
            "00033;50;Comunicar e interagir em contexto profissional;4.5",
            "00034;50;Colaborar e trabalhar em equipa;4.5",
            "00411;25;Receber e atender clientes nos serviços pessoais;2.25",
            "00426;50;Aplicar estratégias de venda, promoção e fidelização de clientes;4.5",
            "00434;25;Implementar medidas de segurança e proteção de dados em ambientes digitais;2.25",
            "03698;25;Implementar normas de segurança e saúde no trabalho no serviço de estética e bem-estar;2.25",
            "03699;25;Implementar procedimentos de higienização e desinfeção de espaços, equipamentos e utensílios;2.25",
            "03700;50;Efetuar o diagnóstico da pele, unhas e pelos no serviço de estética e bem-estar;4.5",
            "03701;50;Organizar cosméticos de estética e bem-estar;4.5",
            "03702;25;Executar cuidados de embelezamento nas mãos;2.25",
            "03703;25;Executar cuidados de embelezamento nos pés;2.25",
            "03704;50;Selecionar e operar eletrologias no serviço de estética e bem-estar;4.5",
            "03705;50;Executar a epilação;4.5",
            "03706;50;Realizar epilação de longa duração;4.5",
            "03707;25;Executar descoloração de pelos, coloração de sobrancelhas e pestanas e lifting de pestanas;2.25",
            "03708;25;Executar a extensão de pestanas;2.25",
            "03709;50;Executar massagem clássica corporal;4.5",
            "03710;25;Executar massagem anticelulítica, tonificante e redutora;2.25",
            "03711;50;Executar massagem de drenagem linfática manual;4.5",
            "03712;25;Realizar técnicas de drenagem mecânica no serviço de estética e bem-estar;2.25",
            "03713;50;Realizar tratamentos de estética corporal;4.5",
            "03714;25;Utilizar eletrologias nos tratamentos de estética corporal;2.25",
            "03715;25;Aplicar princípios fundamentais de nutrição e dietética no serviço de estética e bem-estar;2.25",
            "03716;50;Executar massagem facial;4.5",
            "03717;50;Realizar tratamentos de estética facial;4.5",
            "03718;25;Utilizar eletrologias nos tratamentos de estética facial;2.25",
            "03719;50;Executar maquilhagem;4.5",
            "03720;25;Realizar tratamentos de estética e bem-estar ao público masculino;2.25",
            "03721;50;Interagir em inglês no serviço de estética e bem-estar;4.5",
            "03722;25;Atuar em situações de emergência no serviço de estética e bem-estar;2.25",
            "03723;25;Prestar informação sobre o serviço de estética e bem-estar;2.25",
            "03724;25;Efetuar o design de sobrancelhas;2.25",
            "03725;50;Executar embelezamento de unhas com verniz de gel, gel e acrílico;4.5",
            "03726;25;Executar técnicas de decoração das unhas;2.25",
            "03727;50;Executar procedimentos de bronzeamento artificial;4.5",
            "03728;25;Aplicar os princípios fundamentais de sofrologia no serviço de estética e bem-estar;2.25",
            "03729;25;Implementar técnicas de aprovisionamento de stocks e inventário;2.25",
            "03730;25;Atuar em situações de segurança de pessoas e bens no serviço de estética e bem-estar;2.25",
            "03731;50;Utilizar as tecnologias de comunicação e informação no serviço de estética e bem-estar;4.5",
            "03732;50;Interagir em língua estrangeira no serviço de estética e bem-estar;4.5",
            "03733;50;Adotar práticas de gestão da qualidade no serviço de estética e bem-estar;4.5"
        }, versaoAtualizacao, "815", "815RA148", "Cuidados de Beleza", "Esteticista")
    End Sub

    ''' <summary>
    ''' Handles qualification 815RA149 ("Técnico/a de Massagem de Estética e Bem-Estar") with 45
    ''' rows in ascending code order. It takes the personal-services rows 00411 to 00434 of 815RA147
    ''' except 00433, and twelve of the 037xx rows of 815RA148. It then adds 00842, 03522 and 03532,
    ''' and ends with the 19 consecutive codes 03864 to 03882.
    ''' </summary>
    Public Shared Sub CriaAreaUC_815_815RA149(versaoAtualizacao As String)
        ' The trailing four arguments repeat area code "815" and area name "Cuidados de Beleza"
        ' exactly as the other two methods do, so a change to the area code or name has to be made
        ' in all three calls. Rows 00842 here and 03701 in 815RA148 have similar titles but
        ' separate codes, and both are kept.
        Utils.CriaUCsSeNaoExiste(New List(Of String) From {
            "00031;50;Criar e desenvolver ideias de negócio;4.5",
            "00032;50;Elaborar o plano de negócios;4.5",
            "00033;50;Comunicar e interagir em contexto profissional;4.5",
            "00034;50;Colaborar e trabalhar em equipa;4.5",
            "00411;25;Receber e atender clientes nos serviços pessoais;2.25",
            "00419;25;Implementar as normas de segurança e saúde no trabalho nos serviços pessoais;2.25",
            "00420;25;Implementar procedimentos de higienização e desinfeção de espaços, equipamentos e utensílios nos serviços pessoais;2.25",
            "00421;25;Atuar em situações de emergência nos serviços pessoais;2.25",
            "00425;50;Utilizar as tecnologias de comunicação e informação nos serviços pessoais;4.5",
            "00426;50;Aplicar estratégias de venda, promoção e fidelização de clientes;4.5",
            "00434;25;Implementar medidas de segurança e proteção de dados em ambientes digitais;2.25",
            "00842;50;Organizar os cosméticos no serviço de estética e bem-estar;4.5",
            "03522;50;Executar tratamentos de talassoterapia;4.5",
            "03532;25;Executar massagem geotermal;2.25",
            "03700;50;Efetuar o diagnóstico da pele, unhas e pelos no serviço de estética e bem-estar;4.5",
            "03709;50;Executar massagem clássica corporal;4.5",
            "03710;25;Executar massagem anticelulítica, tonificante e redutora;2.25",
            "03711;50;Executar massagem de drenagem linfática manual;4.5",
            "03712;25;Realizar técnicas de drenagem mecânica no serviço de estética e bem-estar;2.25",
            "03715;25;Aplicar princípios fundamentais de nutrição e dietética no serviço de estética e bem-estar;2.25",
            "03716;50;Executar massagem facial;4.5",
            "03723;25;Prestar informação sobre o serviço de estética e bem-estar;2.25",
            "03728;25;Aplicar os princípios fundamentais de sofrologia no serviço de estética e bem-estar;2.25",
            "03730;25;Atuar em situações de segurança de pessoas e bens no serviço de estética e bem-estar;2.25",
            "03732;50;Interagir em língua estrangeira no serviço de estética e bem-estar;4.5",
            "03733;50;Adotar práticas de gestão da qualidade no serviço de estética e bem-estar;4.5",
            "03864;25;Utilizar eletrologias complementares da massagem de estética e bem-estar;2.25",
            "03865;25;Executar tratamentos de crioterapia e termoterapia;2.25",
            "03866;25;Executar tratamentos com argila, algas e lamas;2.25",
            "03867;25;Executar limpeza, esfoliação e hidratação facial;2.25",
            "03868;25;Executar a higienização e a manutenção de equipamentos de hidrobalneoterapia;2.25",
            "03869;50;Executar tratamentos de hidrobalneoterapia com águas não termais;4.5",
            "03870;25;Criar e planear rituais de SPA com recurso à aromoterapia e à fitoterapia;2.25",
            "03871;25;Executar terapias holísticas complementares da massagem;2.25",
            "03872;50;Executar massagem Shiatsu;4.5",
            "03873;50;Executar massagem de Reflexologia;4.5",
            "03874;50;Executar massagem Ayurvédica;4.5",
            "03875;25;Executar massagem Lomi Lomi;2.25",
            "03876;25;Executar tratamentos de estética e bem-estar a público diferenciado;2.25",
            "03877;25;Executar massagem Californiana;2.25",
            "03878;50;Executar massagem Tailandesa;4.5",
            "03879;25;Executar massagem Indiana à cabeça;2.25",
            "03880;50;Executar massagem Tui Na;4.5",
            "03881;25;Executar massagem na cadeira;2.25",
            "03882;25;Executar técnicas de Yoga;2.25"
        }, versaoAtualizacao, "815", "815RA149", "Cuidados de Beleza", "Técnico/a de Massagem de Estética e Bem-Estar")
    End Sub
End Class
