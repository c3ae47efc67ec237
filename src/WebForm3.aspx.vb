''' <summary>
''' Fills a table of team profiles and picks one of its rows from the e request value. Page_Load
''' first turns e into a row number in equipa, then rebuilds CV from constant text, so both are set
''' once Load has run and neither step depends on the other. Each filled row keeps a display name in
''' column 1, a role in column 2 and an HTML fragment in column 3, and row 0 and column 0 are never
''' set. Both fields are public, and nothing in this class writes them to the response.
''' </summary>
Public Class WebForm3
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Team number read from e. Text that is not a whole number and values outside 1 to 20 are
    ''' replaced by 1, so only numbers with no filled row reach the page as empty columns.
    ''' </summary>
    Public equipa As Integer
    ''' <summary>
    ''' With upper bounds of 20 and 3 and no As clause, this is a 21 by 4 array of Object, indexed
    ''' from 0. Only rows 1 to 5 and 11 to 14 are filled below, and the rest stay Nothing in every
    ''' column, so e=7 keeps equipa at 7 and points at three empty cells. UBound(CV) reads only the
    ''' first bound, so changing 20 here also changes which values of e are kept.
    ''' </summary>
    Public CV(20, 3)

    ''' <summary>
    ''' Runs on every request. ASP.NET builds a new page instance per request, so CV starts empty
    ''' each time and the &amp;= chains below build each text once instead of growing on every
    ''' visit. All nine profiles are filled whatever equipa holds.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Request searches the query string, form, cookies and server variables, so a form field
        ' or cookie named e can also set the team. TryParse leaves 0 for a missing value and for
        ' text that is not a whole number, including an empty string or one too large for an
        ' Integer.
        Integer.TryParse(Request("e"), equipa)
        ' A missing e, e=0 and any number outside the rows of CV all open the first profile.
        If equipa < 1 Or equipa > UBound(CV) Then
            ' Worked cases: e=3 stays 3. e=0 and e=-2 fail the lower test and e=21 fails
            ' UBound(CV)=20, so all three become 1. e=15 passes both tests, but row 15 holds
            ' nothing. Row 0 exists in the array, but the lower test keeps it out.
            equipa = 1
        End If

        'cv 1
        CV(1, 1) = "Rui Tavares Lopes"
        ' Roles are stored with their square brackets as part of the value, in this and every
        ' later row.
        CV(1, 2) = "[Co-organizer]"
        ' Column 3 is set with = here and grown with &= in each following statement, so this
        ' assignment has to stay first for the row. The span it opens is closed only by the
        ' </span> at the end of the Interests text, so every append for this row sits inside it.
        ' The doubled quotes yield plain quotes in class="texto_e_en", and the <br/> tags are
        ' stored as markup.
        CV(1, 3) = "<br/><span class=""texto_e_en"">Personal Information<br/>Born in Porto, Portugal in 1971, works in Design area and entertainment since 1989.<br/>Married and two kids."

        ' Personal Information and Employment are plain-text headings, while every later heading
        ' in this row is wrapped in strong tags.
        CV(1, 3) &= "<br/><br/>Employment<br/><br/>"
        ' Each heading and its first paragraph are joined by + in one statement. With two String
        ' operands, + concatenates like &, and the trailing space and underscore continue the
        ' statement onto the next line.
        CV(1, 3) &= "<strong>Since 2012 Associate of Reutilizar.org</strong><br/>" + _
                    "Reutilizar.org is an organization that promotes scholar books reutilization in Portugal, already with 135 ""banks"" from north to south.<br/><br/>"
        CV(1, 3) &= "<strong>Since 2010 Founder of Move On Entertainment</strong><br/>" + _
                    "Move On Entertainment is a Spin-Off company from Portoeventos, a ten year entertainment Portuguese company, " + _
                    "a production and conception references in show business and events. Corporate and Special Events are now the core-business of this new company, " + _
                    "with the same production professionalism and the same Full Service profile.<br/>"
        CV(1, 3) &= "Since 1999, the first year of  Portoeventos, the Portuguese market has experienced several changes, with a grown above 400%, " + _
                    "the company regroup is the key to a faster and objective answer to our clients and public.<br/>"
        ' A paragraph that closes a section ends with <br/><br/>, leaving an empty line before the
        ' next heading, while lines inside a section end with a single <br/>.
        CV(1, 3) &= "The future mission is to awake emotions, so that each event can leave a positive and unique impression.<br/><br/>"
        CV(1, 3) &= "<strong>Since 1999 to 2010 Founder of Portoeventos</strong><br/>" + _
                    "Portoeventos is a major production and prestigious national event company.<br/>"
        CV(1, 3) &= "While full-service company, the growth of Portoeventos was also made of the growth of other companies and government institutions and non-governmental reference " + _
                    "in our country (Fnac Portugal, Unicer, Center Beer, Amnesty International, Sandeman, among others) and opportunity to develop, from scratch, promotion and placement.<br/>"
        CV(1, 3) &= "The production for almost 10 years, the most emblematic Portuguese event - Vilar de Mouros Festival - brought a deep knowledge of all stages of this process: " + _
                    "the hiring of international and national artists, managing large teams working and integration of all services . Also brought a long and stable relationship with sponsors, " + _
                    "based on a correct implementation of brands in the events and the ability to meet its goals.<br/>"
        ' One long list is split into several literals joined by + and continued with _. Dropping
        ' either marker between two pieces stops the statement from compiling.
        CV(1, 3) &= "Portoeventos has been diversifying its activities, reaching full production of a more than one hundred shows such as: " + _
                    "Iggy & The Stooges; Tricky; Gotan Project; Arcade Fire; Nick Cave; Pixes; Queens Of The Stone Age; Foo Fighters; Joss Stone; Joe Cocker; Robert Plant; Mercury Rev; Joaquín Cortés; " + _
                    "Festival Paredes de Coura; De Phazz; Arnaldo Antunes; Tindersticks; Alains Morissett; Sonic Youth; Skunk Anansie; Iron Maiden; Neil Young & The Crazy Horse; Beck; Ben Harper; " + _
                    "Megadeth; Rammstein; Lam; Manu Chao; UB40; Bush; The Wailers; Public Enemy; Peter Gabriel; Chemical Brothers; Ice-T; The Cure; Bob Dylan; Macy Gray; Peter Murphy; " + _
                    "Blues Explosion; Faithless; Festival Carviçais; Elvis Costello; Múm; Davd Byrne; James; Riders On The Storm; The Prodigy; The Sisters Of Mercy; Patti Smith; " + _
                    "Emir Kusturica & The No Smoking Orchestra; James Blunt; The Waterboys; Inaugural ceremony of FNAC stores in Sta Catarina/ Porto; FNAC Coimbra; FNAC Gaia; and many others.<br/><br/>"
        CV(1, 3) &= "<strong>Since 1991 Founder of NRTDESIGN</strong><br/>" + _
                    "NRTDESIGN emerged in 1991 with a clear intention to occupy an important place in the market Desgin and Communications, Advertising and Marketing, by then separated.<br/>"
        CV(1, 3) &= "With nearly 20 years on the market, NRTDESIGN is already a multi disciplinary company dedicated to achieving customer goals without regard to means.<br/>"
        CV(1, 3) &= "Our vision is wide and global, new technologies have revolutionized the way we see the world, the digital era is implemented in all obejcts and services we use every day, " + _
                    "we must be more aware, but we have less time to look and see what is really around us.<br/>"
        CV(1, 3) &= "With aid of controlled stimuli and little tricks, we make the message more clear and more quickly assimilated.<br/>"
        CV(1, 3) &= "NRTDESIGN is a full-service agency, concept, planning, production and analysis of the work. At all stages of this process warrant a follow-up to ensure the quality of the final result.<br/><br/>"
        CV(1, 3) &= "<strong>Education and Qualifications</strong><br/>" + _
                    "Main degree in Communication Design in ESAD and Advanced Graduation in Event Production in Universidade Católica do Porto<br/><br/>"
        CV(1, 3) &= "<strong>Entertainment(Area)</strong><br/>" + _
                    "Event Production Coordinator in Music Festivals, Marketing Director, Structures Layout Coordinator<br/>"
        ' Year ranges are plain text, listed newest first by hand, and nothing parses or sorts
        ' them.
        CV(1, 3) &= "2007 - 2010 Production Coordinator and Marketing Director of Marés Vivas Festival<br/>"
        CV(1, 3) &= "2005 - 2006 Production Coordinator and Marketing Director of Vilar de Mouros Festival<br/>"
        CV(1, 3) &= "1999 - 2004 Production coordinator of Vilar de Mouros Festival<br/>"
        CV(1, 3) &= "2000 - 2004 Production Coordinator and Marketing Director of Carviçais Festival<br/><br/>"
        ' Inside a VB string only the double quote needs doubling, so the & here is a literal
        ' character, not the concatenation operator.
        CV(1, 3) &= "<strong>Marketing & Design Area</strong><br/>" + _
                   "Creative Designer since 1989<br/>"
        CV(1, 3) &= "Brand Activation<br/>"
        CV(1, 3) &= "Corporate Image<br/>"
        CV(1, 3) &= "Consulting<br/><br/>"
        CV(1, 3) &= "<strong>Skills</strong><br/>" + _
                    "Event Management, Marketing, Design and Advertising Consultant<br/><br/>"
        CV(1, 3) &= "<strong>Languages</strong><br/>" + _
                    "Fluent in English, French, Spanish and Portuguese, a little bit of Italian<br/><br/>"
        ' The second literal ends with </span>, closing the span opened when column 3 was first
        ' set. New text for this row must be appended before this statement, or it lands outside
        ' the span.
        CV(1, 3) &= "<strong>Interests and Hobbies</strong><br/>" + _
                    "Music, movies and live gigs. Family is the first priority, and like to help friends. Sun, good weather and skiing.</span>"

        'cv 2
        CV(2, 1) = "INÊS CORREIA BRANCO"
        ' From row 2 on, names are stored in capitals, and each row follows the same name, role
        ' and HTML text layout as row 1.
        CV(2, 2) = "[Co-organizer / Design]"
        ' Rows 2 and 3 put the Portuguese paragraphs first with no span around them. Only the
        ' English version appended later carries the texto_e_en class, unlike row 1, where the
        ' whole text does.
        CV(2, 3) = "<br/>" + _
                "Nasceu a 1 de janeiro de 1970, no Porto. É licenciada em Estudos de Design, na vertente de Comunicação Visual, " + _
                "pela ESAD – Escola Superior de Artes de Design, em Synono (1994).<br/>"
        CV(2, 3) &= "Iniciou a sua atividade profissional em 1994, na empresa Silveira Design Lda., facto relevante para o " + _
                "desenvolvimento e aquisição de conhecimentos na área do design gráfico. Empresária, desde 2007, desempenha funções " + _
                "de diretora criativa na VKBDESIGN®.<br/>"
        CV(2, 3) &= "Defende e persevera os seus objetivos, com o desígnio de superar os desafios a que se propõe. É determinada, rege-se " + _
                "pela disciplina, atitude e move-se pela sua criatividade.<br/>"
        CV(2, 3) &= "Casada, mãe de dois filhos rapazes que considera serem a sua vitamina e alento de vida. A família é um pilar " + _
                "fundamental e o seu porto de abrigo. Adora o sol, sorrisos e a boa disposição de quem a rodeia. Não sabe, mas gosta muito de dançar.<br/>"
        CV(2, 3) &= "Nos últimos anos, tem-se dedicado a algumas ações de voluntariado.<br/>"
        CV(2, 3) &= "Fascina-se e acredita nos bons exemplos da sociedade, considerando-os premissas onde nos devemos inspirar e criar analogias.<br/><br/>"
        ' Opens the span for the English version. It stays open until the </span> at the end of
        ' this row's last append, so English lines added later belong in between.
        CV(2, 3) &= "<span class=""texto_e_en"">She was born in 1st January, 1970, in Porto. Graduated in Communication, in ESAD – Escola Superior de Arte e Design, " + _
                "in Synono (1994).<br/>"
        CV(2, 3) &= "She began her professional career in 1994 at the company Silveira Design Ltd, a relevant fact to the development of the knowledge acquired in graphic design. " + _
                "Entrepreneur, since 2007, she performs functions of creative director at VKBDESIGN®.<br/>"
        CV(2, 3) &= "She stands up for her goals with the objective to overcome the challenges that she sets for herself. Determined, she is moved by the discipline, attitude and her personal creativity.<br/>"
        CV(2, 3) &= "Married, mother of two young boys, she considers them her vitamin and source of life. She loves the sun, smiling and enjoys the company of people with good humor. " + _
                "She doesn’t know yet, but she actually enjoys dancing.<br/>"
        CV(2, 3) &= "In the last few years, she has also committed to perform volunteering work.<br/>"
        ' Closes the English span for row 2 and ends the row's text.
        CV(2, 3) &= "She believes in the good examples of our society, considering them assumptions that should inspire us to create analogies.</span>"

        'cv 3
        CV(3, 1) = "TERESA FONTES"
        CV(3, 2) = "[Co-organizer]"
        ' Same layout as row 2: Portuguese paragraphs first, then an English version wrapped in a
        ' texto_e_en span.
        CV(3, 3) = "<br/>" + _
                    "Da geração de 69, licenciou-se em Engenharia Química na FEUP, mas da engenharia o que permanece é o " + _
                    "raciocínio matemático e o gosto pelo desafio.<br/>"
        CV(3, 3) &= "A carreira foi construída nas áreas da Qualidade e Ambiente, tendo constituído a sua própria empresa em 2006, onde acumula " + _
                    "as funções de Direcção da Siqas, Lda. com as de consultora e auditora.<br/>"
        CV(3, 3) &= "A sua aposta actual é fomentar práticas direccionadas à sustentabilidade, sobretudo porque acredita que esse pode ser o seu contributo " + _
                    "para um mundo melhor.<br/>"
        CV(3, 3) &= "Faz voluntariado na sua área de actividade porque é onde acha que pode ser mais útil.<br/>"
        CV(3, 3) &= "É noctívaga e adora um bom convívio com amigos. A natureza e, em particular, o mar ajudam a equilibrar a ansiedade natural.<br/>"
        CV(3, 3) &= "Sonhadora e persistente, acredita nas pessoas e considera novos projectos e trabalho em equipa uma vitamina.<br/><br/>"
        ' Opens the English span for row 3, which the </span> on its last append closes.
        CV(3, 3) &= "<span class=""texto_e_en"">Straight from the 60’s generation, graduated in Chemical Engineering at FEUP " + _
                    "(Oporto University), even though from engineering what she remembers the most is mathematical thought and the will to new challenges.<br/>"
        CV(3, 3) &= "Her career was built upon Quality and Environmental areas. In 2006 she established her own company, Siqas, Lda., where she performs the function " + _
                    "of manager and also technical functions as consultant and auditor.<br/>"
        CV(3, 3) &= "She believes that sustainable practices are the future and to teach and incentivate them is her contribution to a better world.<br/>"
        CV(3, 3) &= "She is a volunteer in her area of work, helping some social organizations in implementing quality procedures.<br/>"
        CV(3, 3) &= "She likes the night and a good reunion with friends. Nature, specially, the sea, helps her balance her natural anxiety.<br/>"
        ' Last append for row 3, closing its span.
        CV(3, 3) &= "Dreamer and persistent, she believes in people and considers new projects and team work as a vitamin.</span>"


        'cv 4
        CV(4, 1) = "MARTA QUEIRÓS"
        CV(4, 2) = "[Hospitality]"
        ' Row 4 is one continued statement with no span and no break tags after the leading <br/>.
        CV(4, 3) = "<br/>" + "Licenciada e mestre em Química pela FCUP, iniciou a actividade profissional no ensino, mas foi a actividade industrial o grande desafio dos último anos." + _
                   " Desde 2000 exerce funções nas áreas da Qualidade, Ambiente e Higiene e Segurança no Trabalho e em 2011 o grande desafio de ser empresária, apostando " + _
                   "na parceria com outras empresas. Acredita que a solidariedade, a amizade e a partilha podem melhorar a sociedade em que vivemos, que já está a mudar…"

        'cv 5
        CV(5, 1) = "NUNO PACHECO"
        CV(5, 2) = "[Social Networking]"
        ' Rows 5 and 11 to 14 hold Portuguese text only, with no span. Rows 6 to 10 are never
        ' assigned, so any e from 6 to 10 selects a row that is Nothing in all three columns.
        CV(5, 3) = "<br/>" + _
                    "Nasceu a 11 de Dezembro de 1974, em Lisboa. É licenciado em Comunicação Social pela Escola Superior de Jornalismo do Porto.<br/><br/>"
        CV(5, 3) &= "Trabalha desde 1998 na Câmara Municipal de Synono, onde actualmente gere as presenças na web social da autarquia.<br/><br/>"
        ' Doubled quotes put literal quotation marks around the quoted phrase in the stored text.
        CV(5, 3) &= "É um ""early adopter"" das tecnologias sociais, com predominância em áreas de E-Government e Engagement.<br/><br/>"
        CV(5, 3) &= "Estudioso de toda a dinâmica de comunicação, conhecimento e cidadania, desenvolveu diversos meios de participação cívica nas redes sociais, " + _
                    "aumentando a colaboração entre cidadãos e o governo local.<br/><br/>"
        ' The row's last append has no trailing break tag, like the ends of rows 4 and 11 to 14.
        CV(5, 3) &= "Adora a família, sorrir, o sol, o mar, a praia e todos aqueles que considera amigos!"


        'cv 11
        CV(11, 1) = "JORGE ANTUNES LEAL"
        ' Row numbers jump from 5 to 11. Only the row index ties a profile to its e value, so e=11
        ' selects this row, and reordering these blocks in the source changes nothing.
        CV(11, 2) = "[Promotion / Design]"
        CV(11, 3) = "<br/>" + _
                    "Nasceu a 22 de maio de 1971, no Porto. É licenciada em Estudos de Design, na vertente de Comunicação Visual, " + _
                    "pela ESAD – Escola Superior de Artes de Design, em Synono (1995).<br/><br/>"
        CV(11, 3) &= "Em 1995 vai viver para Lisboa e inicia a sua atividade profissional na DCE, Design, Comunicação & Expressão.<br/><br/>"
        CV(11, 3) &= "De 1996 a 2003 muda-se para a agência de publicidade Tux&Gill ocupa o posto de designer e posteriormente de " + _
                    "responsável pelo departamento de arte.<br/><br/>"
        CV(11, 3) &= "2003 a 2005 ocupa o cargo de supervisor criativo na FCB, Foote, Cone & Belding, actualmente Draft FCB.<br/><br/>"
        CV(11, 3) &= "Passados 10 anos volta ao Porto para fundar a CW Design e Publicidade.<br/><br/>"
        CV(11, 3) &= "Casado, pai de um filho."

        'cv 12
        CV(12, 1) = "SOFIA REIS"
        CV(12, 2) = "[Front of House]"
        CV(12, 3) = "<br/>" + _
                    "Nasceu a 21 de Maio de 1978, em Lisboa. É licenciada em Relações Internacionais Culturais e Políticas pela Universidade do Minho (2001).<br/><br/>"
        CV(12, 3) &= "Rende-se ao  Norte e inicia a sua actividade profissional no Departamento da Gestão de Eventos da Associação Industrial do Minho em 2000 até 2005.<br/><br/>"
        CV(12, 3) &= "Em 2005 chega ao Porto para a abertura da Casa da Música onde é Produtora.<br/><br/>"
        ' The literal ends with three quotes: a doubled pair for the closing quotation mark in the
        ' text, then the one that ends the string.
        CV(12, 3) &= "Adora a família, música, teatro e toda a dinâmica ""por detrás do palco!"""

        'cv 13
        CV(13, 1) = "TIAGO MOURA"
        CV(13, 2) = "[Budget]"
        ' Row 13 is one assignment of four continued literals, with no break tags after the
        ' leading <br/>.
        CV(13, 3) = "<br/>" + _
                    "Nasceu no Porto, em 4 de Fevereiro de 1972. É arquitecto, licenciado e mestrado pela FAUP, onde se encontra neste momento a " + _
                    "fazer o doutoramento. Apesar de firmemente comprometido com a sua área profissional, é um entusiasta da multidisciplinaridade, gostando de aprender " + _
                    "com todas as pessoas com quem se vai cruzando. Para além da arquitectura os seus interesses têm-se estendido pelo design, pelas artes visuais, pela " + _
                    "história, pela ciência e pela música. Considera ser a curiosidade uma das suas principais características."

        'cv 14
        CV(14, 1) = "BRUNO ALVES COSTA"
        CV(14, 2) = "[Website / Informática]"
        ' Row 14 is built in a single assignment of literals joined by + rather than with &=
        ' appends, so more text goes into this expression before its final literal. Line breaks
        ' come only from the <br/> tags inside the pieces.
        CV(14, 3) = "<br/>" + _
                    "Nascido no Porto em Setembro de 1974, estudou Engenharia Civil mas foi na área das TI que sempre desenvolveu a sua carreira profissional.<br/>" + _
                    "É casado e pai de quatro filhos (dois rapazes e duas meninas) que são a sua razão de viver.<br/>" + _
                    "Adora ser desafiado e encontrar soluções simples para o que parece impossível.<br/>" + _
                    "É um apaixonado pelo mar onde busca força e serenidade para enfrentar o dia a dia.<br/>" + _
                    "Há 20 anos a trabalhar nas TI, teve durante 11 anos uma empresa de desenvolvimento de software e multimédia onde levou a cabo projectos para as mais diversas áreas" + _
                    " de mercado.<br/>" + _
                    "Neste momento prossegue a sua carreira nas TI como consultor independente desenvolvendo projectos à medida das necessidades dos seus clientes."
    End Sub

End Class
