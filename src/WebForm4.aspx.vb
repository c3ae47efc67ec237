''' <summary>
''' Code-behind for the speaker page. Page_Load reads which speaker was asked for into orador and
''' fills the CV table with every speaker's entry. It writes nothing to the response itself.
''' </summary>
Public Class WebForm4
    Inherits System.Web.UI.Page
    ''' <summary>
    ''' Speaker number taken from the request, or 1 when none is given. Numbers outside 1 to 30,
    ''' the rows of CV, and text that is not a whole number also become 1.
    ''' </summary>
    Public orador As Integer
    ''' <summary>
    ''' VB array bounds are inclusive, so this is 31 rows by 5 columns, with indices 0–30 and 0–4.
    ''' The row is the speaker number. Column 1 is the display name, 2 the biography, 3 the photo
    ''' credit and 4 the video embed. Row 0 and column 0 are never assigned here. Any cell not
    ''' assigned below stays Nothing: rows 2, 5 and 25–30, and column 3 of every row except 7.
    ''' Elements are Object, so appending to them with &amp; yields strings.
    ''' </summary>
    Public CV(30, 4) As Object
    ''' <summary>
    ''' A new page instance is created for every request, so fields start empty each time. The whole
    ''' table is therefore rebuilt on every load, postbacks included, rather than kept from one
    ''' request to the next.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Request(key) looks in the query string, then form fields, cookies and server variables.
        ' It returns Nothing when "o" is absent from all of them. TryParse turns "7" into 7 and
        ' leaves 0 for Nothing and for text that is not a whole number, such as "3.5" or "abc".
        Integer.TryParse(Request("o"), orador)
        ' This check covers a missing parameter, an explicit o=0 and numbers with no row in CV,
        ' and it is what makes speaker 1 the default.
        If orador < 1 Or orador > UBound(CV) Then
            ' Both comparisons are plain integer tests, so Or evaluating both sides costs nothing.
            ' UBound(CV) with no dimension argument returns the first bound, 30. Some traces: o=31
            ' fails 31 > 30 and becomes 1, and o=-4 fails -4 < 1 and becomes 1. o=99999999999 does
            ' not fit in an Integer, so TryParse leaves 0 and this line turns it into 1. o=24
            ' passes and stays 24. Only the bounds are tested, not whether a row was filled, so
            ' o=27 keeps 27 even though every cell in row 27 is Nothing. The check reads only CV's
            ' size, not its contents, so it can safely run before the table is filled below.
            orador = 1
        End If


        ' Names may carry markup, as here with the role label in a span. Doubled quotes inside a
        ' literal yield one quote character. Columns 1, 2 and 4 hold HTML rather than plain text,
        ' so encoding them on output would show the tags as text.
        CV(1, 1) = "Álvaro Costa <span class=""funcao_e"">[Host]</span>"
        ' Every biography starts with <br/> so it begins on a new line below whatever precedes it.
        ' Each is built in pieces appended in order, and the append order is the paragraph order.
        CV(1, 2) = "<br/>ÁLVARO COSTA é uma das principais figuras da cultura pop em Portugal, onde agora reside depois de alguns anos de reportagem internacional em Londres e Los Angeles. Possui uma vasta experiência em rádio e produção de TV, e áreas tão diversas como DJ’ing, gestão de festivais culturais ou eventos desportivos.<br/>"
        ' Each append reads the cell's current value and stores a new, longer string back, so it
        ' relies on the plain assignment above having run first. If that assignment were removed,
        ' & would treat the Nothing cell as empty text and the biography would begin here instead.
        ' The web addresses in this piece are bare text, and HTML does not turn bare text into a
        ' link, so neither address is clickable as written.
        CV(1, 2) = CV(1, 2) & "Tem também um blog (www.viarapida.blogspot.com) e mais recentemente um canal web (http://alvarocosta.tv) dividido por vários dos seus interesses pessoais como a música, artes, pop cultura, cinema, literatura e desporto.<br/>"
        ' This closing piece has no trailing <br/>, unlike the two before it. The biography
        ' therefore ends on its last sentence, and any break after it has to come from whatever
        ' outputs the cell.
        CV(1, 2) = CV(1, 2) & "É adepto convicto do FC Porto."
        ' The src has no scheme, so the browser loads the player over the same scheme as the page,
        ' http or https. All video entries share this 420×315 iframe; only the video id differs.
        CV(1, 4) = "<iframe width=""420"" height=""315"" src=""//www.youtube.com/embed/gYGqgznHNAo?rel=0"" frameborder=""0"" allowfullscreen></iframe>"

        ' No row 2 is filled, so speaker 2 gets Nothing in every column.
        CV(3, 1) = "Carlos Sá"
        ' Each row's first piece is a plain assignment and only the later pieces append. A fresh
        ' page starts every cell as Nothing, so the order inside a row is what matters, not the
        ' order of rows.
        CV(3, 2) = "<br/>CARLOS SÁ, natural de Barcelos, dedicou-se cedo ao atletismo. Com 12 anos a sua paixão era o desporto, embora os estudos e o trabalho também lhe merecessem atenção. Terminada a ligação ao desporto, dedicou-se ao trabalho, engordou e há 12 anos pesava quase 100 quilos e fumava dois maços de cigarros.<br/>"
        ' The first piece ends with <br/> and so does this one, so row 3 shows three lines: the
        ' first paragraph, this one, and the closing sentence appended next.
        CV(3, 2) = CV(3, 2) & "Hoje é o nome maior do ultra running em Portugal marcando presença nas provas internacionais de maior prestigio, das quais venceu recentemente a Ultramaratona da Badwater.<br/>"
        ' ChrW(160) is U+00A0, a no-break space. Unlike an ordinary space, HTML does not collapse
        ' or trim it.
        CV(3, 2) = CV(3, 2) & "Para o Carlos, não há força maior que a força de vontade." & ChrW(160)
        ' Column 4 is set by one plain assignment in each row, so a row holds exactly one embed. A
        ' second video would need a longer string here or another column, and another column would
        ' mean raising CV's second bound above 4.
        CV(3, 4) = "<iframe width=""420"" height=""315"" src=""//www.youtube.com/embed/fli3Czwj-DY?rel=0"" frameborder=""0"" allowfullscreen></iframe>"

        ' Row 1 wraps a role label in a span, but this and all later names are bare text. Bare
        ' text is still valid HTML, so column 1 can be output the same way for every row.
        CV(4, 1) = "Catarina Machado"
        ' This first piece ends with two <br/> tags, which leaves an empty line before the next
        ' paragraph, while a single <br/> only starts a new line. Rows 4 and 15 are the only rows
        ' that use the doubled break.
        CV(4, 2) = "<br/>CATARINA MACHADO nasceu em 1975 no Porto. Licenciada em Arquitetura pela Universidade Lusíada do Porto (1993-98), tem uma pós-graduação em Arte Contemporânea pela Universidade Católica do Porto (2006-07); e os cursos de Linguagens da Arte Contemporânea (2005-07) e de Filosofia e Arte (2007-08) orientado por Maria de Fátima Lambert e Paulo Reis, no Instituto Cultural D. António Ferreira Gomes. Participou no ciclo de Estudos Contemporâneos - Novos Artistas, orientado por Miguel von Hafe Pérez, e Temas de História de Arte do Século XX, orientado por Delfim Sardo, ambos na Fundação de Serralves; no workshop de resina e fibra de vidro no atelier João Pedro Rodrigues, Porto; e no workshop de serigrafia, Boatirar, CCB, Porto (2008). Dá aulas de pintura no atelier livre do S.B.N. desde 2005 e é responsável pela programação artística da Marcolino Art Gallery no Porto, Portugal.<br/><br/>"
        CV(4, 2) = CV(4, 2) & "A partir de 1995, Catarina Machado participou em vários concursos e bienais de Artes Plásticas. A par das exposições individuais, que faz desde 1996, já participou em mais de 160 exposições colectivas.<br/>"
        CV(4, 2) = CV(4, 2) & "Em 1999 foi convidada a juntar-se ao grupo de jovens artistas emergentes da Por Amor à Arte Galeria, assumindo em 2003 e 2004 a coordenação de exposições de jovens artistas naquele espaço. As suas obras estão representada em várias Feiras Internacionais de Arte Contemporânea: New Art Barcelona’99, IV Foro Atlântico Pontevedra’99, Trânsito Toledo 2000, Art al Hotel Valência 2000, MIART Milão 2000 e 2001, stand Galeria Por Amor à Arte (Porto); Viena Aushotel Áustria 2001 e ARCO’02 Madrid, stand Galeria Carmen de La Calle (Jerez de la Frontera - Madrid); PORTOARTE 2003, (stand Cooperativa Árvore); ARTE LISBOA 2005, 2006 e 2007 e ART COLOGNE’06, Alemanha, stand Galeria Sala Maior (Porto); ARTE LISBOA 2008, 2009 e 2010 stand Galeria Alvarez (Porto).<br/>"
        ' The straight apostrophe in this literal is ordinary text, because it starts a VB comment
        ' only outside a string. The doubled quotes around the documentary title become single
        ' quote marks, and the | between them is plain text as well. This piece also ends with a
        ' doubled break.
        CV(4, 2) = CV(4, 2) & "No âmbito do Fantasporto'11 – cinema e artes plásticas - foi realizado e apresentado no Rivoli um documentário sobre o seu percurso artístico intitulado ""Backside Painting | Catarina Machado"", com realização de Raquel Vidal.<br/><br/>"
        CV(4, 2) = CV(4, 2) & "A sua linguagem artística remete-nos para a ideia das linhas geradas pela ondulação rítmica do mar, através da criação de ambientes cromáticos dissonantes como as linhas efémeras desenhadas pelas manobras de uma prancha de surf, efectuadas pelo surfista quando desliza nas paredes de água formadas pelas ondas do mar.<br/>"
        ' This is the last of row 4's six pieces. Unlike the closing pieces of rows 1 and 3, it
        ' still ends with <br/>, so row 4's biography finishes with a line break.
        CV(4, 2) = CV(4, 2) & "As elipses são uma constante no seu trabalho desde o ano 2000. O mar a sua maior fonte de inspiração.<br/>"
        CV(4, 4) = "<iframe width=""420"" height=""315"" src=""//www.youtube.com/embed/BaFdGtfzR0E?rel=0"" frameborder=""0"" allowfullscreen></iframe>"

        ' Row 5 is skipped in the same way as row 2.
        CV(6, 1) = "Filipe Pinto"
        ' The doubled quotes around the tour name become literal quote characters in the HTML. A
        ' single quote character there would end the VB string early and the line would not
        ' compile.
        CV(6, 2) = "<br/>FILIPE PINTO, natural do Porto, demonstrou sempre um enorme gosto pela música e pela natureza. A aproximação ao meio ambiente e as ligações que enraizou com a música incutiram-lhe um espírito livre e de meditação que contribuíram para o interesse na escrita. Vencedor da edição de 2009 do concurso Ídolos, o cantor integrou o projecto ""Idolomania - Digressão 2010"" que se estreou ao vivo no Campo Pequeno, em Lisboa. Simultaneamente, Filipe Pinto concluiu a licenciatura em Engenharia Florestal.<br/>"
        ' Here ChrW(160) sits between two sentences inside one piece rather than at the end of a
        ' biography. The two sentences therefore stay in one paragraph, joined by a no-break space
        ' instead of split by <br/>. The piece has no trailing break, so row 6 renders as two
        ' paragraphs.
        CV(6, 2) = CV(6, 2) & "Em Setembro de 2010, mudou-se para Londres onde iniciou o curso de voz, piano e guitarra na London Music School, terminando em Março de 2011." & ChrW(160) & "No regresso a Portugal, empenhou-se na pré-produção e produção do seu primeiro disco de originais, ""Cerne"", editado em Setembro de 2012 e apresentado ao vivo no Teatro Tivoli BBVA. Paralelamente ao trabalho musical, Filipe Pinto criou, nesse mesmo ano, a empresa Raízes do Som onde desenvolve projectos ligados à música e ao ambiente bem como actividades lúdicas e recreativas na área do ambiente e actividade física. Daqui nasceu o projecto ""O planeta limpo com Filipe Pinto"". Uma parceria com a empresa Betweien (educação para o empreendedorismo) que visa estabelecer a ligação entre as crianças e o meio ambiente. Através de um livro, um jogo digital e um CD com nove temas originais de Filipe Pinto, são expostos quatro temas nos quais estão associados os conteúdos e as referências à água, aos solos, à floresta e à reciclagem. Nesta viagem por estes quatro mundos, Filipe Pinto é o músico e a personagem que encontra novos amigos e promove a sensibilidade e a educação ambiental."
        ' Each row repeats the full iframe markup instead of building it from a shared value.
        ' Changing the player's size or attributes means editing column 4 in every row alike.
        CV(6, 4) = "<iframe width=""420"" height=""315"" src=""//www.youtube.com/embed/8THJ-5siNg8?rel=0"" frameborder=""0"" allowfullscreen></iframe>"

        ' With the credit assigned just below, row 7 is the only row in which all four columns
        ' from 1 to 4 hold a value.
        CV(7, 1) = "Henrique Silva"
        CV(7, 2) = "<br/>HENRIQUE SILVA, artista plástico, foi director das oficinas da cooperativa Árvore e da Bienal de Cerveira durante cerca de 20 anos, e ainda director do Curso Superior de Artes Plásticas e Multimédia da Escola Superior Gallaecia."
        CV(7, 2) = CV(7, 2) & "Bolseiro da Fundação Gulbenkian em Paris, de 1961 a 1963, Henrique Silva licenciou-se em Artes Plásticas para o Ensino pela Universitée de Paris VIII, em 1977. Actualmente , o artista plástico está a fazer uma tese sobre Artes digitais - A intemporalidade da obra de Arte, na Universidade Aberta."
        ' Column 3 is set only here. Every other row's credit is Nothing, so anything reading that
        ' column must allow for it.
        CV(7, 3) = "Créditos fotográficos fotografia:  ©Paulo Soares"
        CV(7, 4) = "<iframe width=""420"" height=""315"" src=""//www.youtube.com/embed/9kCnzwnASDw?rel=0"" frameborder=""0"" allowfullscreen></iframe>"

        CV(8, 1) = "João Maciel"
        ' After the leading <br/>, none of row 8's three pieces contains a break, so they render
        ' as one paragraph. The text is joined exactly as written, because & inserts nothing
        ' between its operands.
        CV(8, 2) = "<br/>Com 12 anos de experiência em energia, João Maciel tem vivido, desde 2008, a sua maior aventura profissional - o projeto windfloat, que consiste na criação de uma tecnologia flutuante para aproveitamento eolico no mar, em profundidades acima de 40 metros."
        ' The space at the end of this literal is the only thing that separates its last sentence
        ' from the first word of the next piece.
        CV(8, 2) = CV(8, 2) & "Licenciou-se em Engenharia Electrotécnica pelo Instituto Superior Técnico, tem certificado em Gestão de Projetos e um MBA pela Universidade Católica Portuguesa e pela Universidade Nova de Lisboa. Actualmente é diretor de Desenvolvimento Tecnológico da EDP Inovação, do Projeto WindFloat e Administrador da WindPlus (joint venture internacional liderada pela EDP na área de tecnologia eólica offshore). "
        CV(8, 2) = CV(8, 2) & "Com 12 anos de experiência profissional no sector energético, em particular em energias renováveis, eficiência energética e redes inteligentes, vem partilhar o seu conhecimento."
        CV(8, 4) = "<iframe width=""420"" height=""315"" src=""//www.youtube.com/embed/-4gTTQGFx7A?rel=0"" frameborder=""0"" allowfullscreen></iframe>"

        CV(9, 1) = "João Paulo Cunha"
        ' Row 9 puts its paragraph breaks inside one literal instead of appending pieces, and its
        ' two internal <br/> tags give three paragraphs. The number of assignments in a row
        ' therefore says nothing about how many paragraphs it shows. The registered mark is a
        ' literal character and needs no escaping in a VB string.
        CV(9, 2) = "<br/>JOÃO PAULO CUNHA é investigador e docente universitário na área da engenharia biomédica há mais de 20 anos, tendo dedicado especial atenção à neuro-engenharia e à telemedicina baseada em sistemas vestíveis.<br/>Em 2007 co-fundou a start-up Biodevices SA que licenciou resultados do seu laboratório de I&D e desenvolveu o VitalJacket®, uma t-shirt ""inteligente"" que monitoriza de forma contínua durante semanas alguns parâmetros do corpo humano e que é hoje um produto médico certificado em diversos países da Europa, América e Médio Oriente. João Paulo Cunha tem ainda defendido (e desenvolvido) a utilização alargada deste tipo de tecnologias móveis e vestíveis em grupos profissionais como os bombeiros e outros profissionais de primeira resposta e mesmo pelo cidadão comum (não só os doentes) por forma a uma melhor gestão da sua saúde e bem estar.<br/>A sua actividade desenvolve-se entre Portugal, Alemanha e os EUA."
        CV(9, 4) = "<iframe width=""420"" height=""315"" src=""//www.youtube.com/embed/Iz9gJkRrPT0?rel=0"" frameborder=""0"" allowfullscreen></iframe>"

        CV(10, 1) = "Joel Cleto"
        CV(10, 2) = "<br/>JOEL CLETO, arqueólogo, historiador e divulgador da história e do património. Nasceu no Porto em 1965 e licenciou-se em História (1987). Fez um mestrado em Arqueologia (1994) pela Faculdade de Letras da Universidade do Porto, tornando-se formador de Professores nas áreas de Arqueologia e História, acreditado pela Universidade do Minho (1997).<br/>"
        CV(10, 2) = CV(10, 2) & "Autor de vários livros e de dezenas de ensaios e estudos de investigação, editados em publicações da especialidade, Joel Cleto tem-se preocupado igualmente com a divulgação junto do grande público das temáticas relacionadas com a História e o Património, através de conferências, cursos, publicação de artigos na imprensa e através de programas televisivos. Assegura semanalmente, desde 2006, programas na estação de televisão ""Porto Canal"" dedicados à História e ao Património, considerado um dos três melhores programas de entretenimento/culturais de televisão em 2012, pela Sociedade Portuguesa de Autores.<br/>"
        CV(10, 2) = CV(10, 2) & "Arqueólogo na Câmara Municipal de Synono, já foi Chefe da Divisão da Cultura e Museus (2003-2009) e está ligado, entre outros, à criação do Arquivo Histórico Municipal (1989), ao Gabinete Municipal de Arqueologia e História (1994), e à Rede de Museus de Synono.<br/>"
        ' The two spaces after the full stop collapse to one when the HTML is rendered. This
        ' differs from the no-break space that rows 3 and 6 add with ChrW(160), which is kept.
        CV(10, 2) = CV(10, 2) & "Dirigiu diversas intervenções arqueológicas no concelho de Synono, mas também em monumentos megalíticos dos concelhos de Baião e do Marco de Canaveses, e no Centro Histórico do Porto.  Desempenhou funções directivas em instituições científicas, entre as quais o Grupo de Estudos Arqueológicos do Porto, o Campo Arqueológico da Serra da Aboboreira, e na Associação Profissional de Arqueólogos."
        CV(10, 4) = "<iframe width=""420"" height=""315"" src=""//www.youtube.com/embed/EI0xuEtRdJk?rel=0"" frameborder=""0"" allowfullscreen></iframe>"

        ' Column 1 is free text, so a single word works the same as a full name; nothing here
        ' splits, checks or sorts it.
        CV(11, 1) = "Kika"
        ' The typographic apostrophes here are ordinary characters inside a string. Only the
        ' straight double quote needs doubling, as around the album and song titles. Four internal
        ' breaks make this one literal render as five paragraphs.
        CV(11, 2) = "<br/>KIKA nasceu no Porto e desde os três anos que estuda no CLIP (Colégio Luso Internacional do Porto). Com quatro anos, começou a aprender piano e, mais recentemente, interessou-se por guitarra e bateria. Na banda da escola foi a vocalista principal, assim como no grupo da escola de música ""Jahas"", como tal desde os 12 anos que Kika participa em concertos.<br/>Em 2012, e encorajada pelos seus professores, Kika gravou 11 músicas para o seu álbum de estreia que contou com produção do norte-americano RedOne.<br/>""Alive"" foi editado pela Universal, em Março de 2013, e o sucesso foi imediato.<br/>O single de apresentação, ""Guess It’s Alright"", esteve durante muitos meses em primeiro lugar nos tops da Rádio Comercial.<br/>A ""future star"", como definiu RedOne, foi entretanto convidada pelo francês John Mamann para o dueto em ""Love Life"", e por Pedro Cazanova para ""Love Will Take Us Higher"". A voz e talento de Kika podem ainda ouvir-se nos anúncios da TMN, na versão dos Jackson 5 ""I Want You Back"", e da EDP, no original de RedOne, ""Can’t Feel Love""."
        CV(11, 4) = "<iframe width=""420"" height=""315"" src=""//www.youtube.com/embed/zgVm8ldZfkw?rel=0"" frameborder=""0"" allowfullscreen></iframe>"

        CV(12, 1) = "Maria Teresa Dinis"
        ' Row 12 fills column 2 in one statement with no break after the leading <br/>, so its
        ' whole biography renders as a single paragraph.
        CV(12, 2) = "<br/>MARIA TERESA DINIS é professora catedrática aposentada da Universidade do Algarve. Coordenadora do Grupo de Investigação em Aquacultura (Aquagroup) do Centro de Ciências do Mar (CCMar) coordena e participa em inúmeros projectos nacionais e internacionais na área da piscicultura marinha, efectuando estudos pioneiros na área das novas espécies para a aquacultura mediterrânica. Tem igualmente dado o seu contributo em grupos de trabalho envolvidos na definição de uma estratégia para o desenvolvimento da Aquacultura em Portugal, e coordenado equipas envolvidas na avaliação dos Planos Operacionais na área das Pescas."
        CV(12, 4) = "<iframe width=""420"" height=""315"" src=""//www.youtube.com/embed/Mj_pj55jtUc?rel=0"" frameborder=""0"" allowfullscreen></iframe>"

        CV(13, 1) = "Miguel Ferreira"
        ' This piece ends with <br/>, so the second piece starts on its own line and row 13 shows
        ' two paragraphs.
        CV(13, 2) = "<br/>MIGUEL VASCONCELOS FERREIRA licenciado em Engenharia Mecânica pela FEUP e fez uma MBA Executivo pela Porto Business School. Trabalha em energia eólica desde 1992, particularmente na área da avaliação do potencial eólico<br/>"
        CV(13, 2) = CV(13, 2) & "Fundador e administrador da MEGAJOULE desde 2004, é ainda membro da Plataforma Tecnológica Europeia de Energia Eólica e da Comissão de Programação das conferências anuais da Associação Europeia de Energia Eólica."
        CV(13, 4) = "<iframe width=""420"" height=""315"" src=""//www.youtube.com/embed/tbEDiTQV8-g?rel=0"" frameborder=""0"" allowfullscreen></iframe>"

        CV(14, 1) = "Miguel Lacerda"
        ' Like row 12, row 14 holds its whole biography in one assignment with no internal break,
        ' so it renders as one paragraph however long it is.
        CV(14, 2) = "<br/>MIGUEL LACERDA iniciou a sua carreira profissional no Aquário Vasco da Gama. Fundador do Museu do Mar de Cascais e do Museu da Baleia da Madeira, colaborou com inúmeras instituições científicas em expedições e estudos da fauna marinha. Velejador oceânico, um dos primeiros profissionais em Portugal, é ainda mergulhador e tornou-se no primeiro português a submergir na Antártida. Com cinco livros editados, todos relacionados com o mar, Miguell Lacerda recebeu em 2009 a medalha de mérito da defesa da natureza e do meio ambiente, e foi homenageado em 2013 no dia mundial dos Oceanos pelo Município de Cascais. O sentido de partilha, solidariedade e voluntariado fizeram-no criar o projecto ""Dive for all"" que promoveu a experiência de mergulho inclusivo na Marina de Cascais e que Miguel Lacerda vai partilhar no TEDxSynono."
        CV(14, 4) = "<iframe width=""420"" height=""315"" src=""//www.youtube.com/embed/_r3wh8RY89U?rel=0"" frameborder=""0"" allowfullscreen></iframe>"

        CV(15, 1) = "Miguel Pavão"
        ' Row 15 separates its three paragraphs with doubled <br/> tags, the same spacing as row
        ' 4. Its closing piece ends with no break at all.
        CV(15, 2) = "<br/>MIGUEL PAVÃO, natural do Porto, fez uma viagem de voluntariado com 23 anos que lhe mudou a percepção do que é ser médico dentista e lhe fez perceber o papel que a Saúde Oral pode ter no Mundo. Um ano depois fundou a Organização Não Governamental  Mundo a Sorrir, que tem como missão fazer da Saúde Oral um direito Universal.<br/><br/>"
        CV(15, 2) = CV(15, 2) & "Desde aí, e ao longo destes oito anos, o compromisso com a causa humanitária e social manteve-se como um princípio. Médico dentista no Porto, Miguel Pavão fez um mestrado na UIC (Universidade Internacional Catalunha) e é aluno de doutoramento na Universidade Complutense de Madrid. Voluntário da Mundo a Sorrir, que dirige e coordena, contribuiu para que ajuda chegue a Cabo-Verde, Guiné Bissau, São Tomé e Príncipe, mas também Portugal. São muitos os projectos que fazem com que a Mundo a Sorrir conte com a colaboração de cerca de 600 voluntários tendo, desde o seu aparecimento, desenvolvido já mais de 19 projectos, 834 acções de sensibilização, 31 556 rastreios e 7 035 consultas que ajudaram 51 228 pessoas.<br/><br/>"
        CV(15, 2) = CV(15, 2) & "Em 2009 foi seleccionado em 650 candidatos de todo o mundo como fellow da IYF (International Youth Foundation) sendo o único Português com esse reconhecimento. Em 2012 foi eleito pela Revista Visão ""Herói do Ano"". É ainda membro da Rede Eslider Portugal e membro da think tank PCS- Plataforma de Crescimento Sustentável."
        CV(15, 4) = "<iframe width=""420"" height=""315"" src=""//www.youtube.com/embed/rFEMUD-vGJY?rel=0"" frameborder=""0"" allowfullscreen></iframe>"

        CV(16, 1) = "Pedro Pires"
        ' Row 16 is built from five pieces. The first four each end with <br/> and the fifth does
        ' not, so the biography shows five paragraphs with no break after the last.
        CV(16, 2) = "<br/>PEDRO PIRES iniciou o percurso profissional em 1996 ao integrar o Departamento de Estratégia da Nova Publicidade/Novo Design. Dois anos depois assumiu a Coordenação Estratégica da Design Force, empresa do Grupo Novo Design, para a criação da marca ONI e para o seu lançamento. Em 2000, Pedro Pires foi convidado para Director Associado do Grupo Novo Design/Brandia, tendo assumindo, ainda nesse ano, a Direcção Criativa do Projecto The Basement para a criação e lançamento da marca YORN.<br/>"
        CV(16, 2) = CV(16, 2) & "Em 2003, como Director Criativo Associado, assume a gestão criativa de grandes clientes como a Vodafone, Yorn, Sumol, Sata, Delta, Galp e RTP, entre outros. Em 2006, Pedro Pires criou a Adore Advertising, onde assumiu a estratégia para a criação do Grupo Ativism.<br/>"
        CV(16, 2) = CV(16, 2) & "Responsável pela restruturação da marca EDP, em 2006, assim como pela criação da marca EDP 5D; foi ainda autor do trabalho criativo realizado para Auchan, Coca-Cola, Nobre, Vila de Sagres, Ministério da Economia, Solinca, Turismo Portugal e Tap Victoria.<br/>"
        CV(16, 2) = CV(16, 2) & "Membro da equipa IVITY desde Janeiro de 2008, como Director Criativo e de Planeamento Estratégico, tem a seu cargo projectos de grande complexidade técnica de onde se destacam a Sonae, a Coca-Cola, o Grupo Caixa Seguros, a Delta, Prio e EDP.<br/>"
        CV(16, 2) = CV(16, 2) & "Multipremiado, Pedro Pires é o presidente do Clube Criativos de Portugal e colunista da revista Marketeer desde 2009."
        CV(16, 4) = "<iframe width=""420"" height=""315"" src=""//www.youtube.com/embed/YlM6CQ8RsPY?rel=0"" frameborder=""0"" allowfullscreen></iframe>"

        CV(17, 1) = "Tito de Morais"
        ' Row 17 follows row 16's pattern: every piece but the last ends in a single <br/>, so its
        ' four pieces give four paragraphs.
        CV(17, 2) = "<br/>TITO DE MORAIS fundou o Projecto MiudosSegurosNa.Net, uma iniciativa familiar que, desde 2003, ajuda famílias, escolas e comunidades a promover a utilização ética, responsável e segura das tecnologias de informação e comunicação por crianças, jovens e adultos.<br/>"
        CV(17, 2) = CV(17, 2) & "Autor de centenas artigos sobre o tema, participa em acções de sensibilização e dá formação sobre este tema. É também membro do Conselho Consultivo da equipa Portuguesa do projecto EU Kids Online, uma iniciativa financiada pela Comissão Europeia e representou o Projecto MiudosSegurosNa.Net como Parceiro no Centro de Segurança Familiar da Google. Foi ainda avaliador externo do projecto ""Cyber Training? Taking Action Against Cyberbullying"", financiado pela Comissão Europeia que produziu um manual para formadores no domínio do cyberbullying.<br/>"
        CV(17, 2) = CV(17, 2) & "Com 18 anos de experiência profissional no uso da Internet, desenvolve a sua actividade profissional como consultor.<br/>"
        CV(17, 2) = CV(17, 2) & "Natural de Boston (EUA), passou a sua infância em Bagdad (Iraque) e Maputo (Moçambique), vivendo actualmente no Porto (Portugal)."
        CV(17, 4) = "<iframe width=""420"" height=""315"" src=""//www.youtube.com/embed/0M8ydm_Savk?rel=0"" frameborder=""0"" allowfullscreen></iframe>"

        ' Rows need not be single people; groups use the same four columns.
        CV(18, 1) = "We Dance"
        ' The doubled quotes mark a quotation inside the biography. In the resulting HTML they are
        ' quote characters in element text, not attribute delimiters, so they need no further
        ' escaping there.
        CV(18, 2) = "<br/>WE DANCE é um projecto já com cinco anos de existência que tem crescido de uma forma sustentada, contando actualmente com cerca de 300 crianças e jovens. Tendo como principal objectivo o desenvolvimento da auto-estima e espírito de grupo nas crianças, este projecto é liderado pela ex-ginasta de competição com formação em Educação de Infância, Raquel Prazeres, de 27 anos.<br/>Cientes de que ""se o futuro são as crianças, então é com elas que temos de avançar, aproveitando as suas capacidades"", no We Dance os grupos de crianças e jovens desenvolvem, individual e colectivamente, as suas competências físicas, a sua personalidade e interacção social."
        CV(18, 4) = "<iframe width=""420"" height=""315"" src=""//www.youtube.com/embed/ApbSjTg2P9s?rel=0"" frameborder=""0"" allowfullscreen></iframe>"

        CV(19, 1) = "Srosh Ensemble"
        ' The table has no column for group members, so row 19's performers and their roles are
        ' written into the biography text in column 2.
        CV(19, 2) = "<br/>SROSH ENSEMBLE é um colectivo de músicos que se dedica à criação de novos instrumentos e esculturas sonoras. No TEDx Synono, a música será executada a partir das instruções gráficas geradas em tempo real pelo ""do desenho e do som"", software de geração de partituras em tempo real desenvolvido por Filipe Lopes. A instrumentação consiste numa antítese tecnológica - os laptops acústicos, instrumentos rudimentares construídos a partir de objectos com características sonoras peculiares - e o Rhythmicator, um gerador de ritmos estocásticos desenvolvido por George Sioros.<br/>Em palco vão estar George Sioros, como orador; Filipe Lopes, geração de partituras em tempo real e laptop acústico; Gustavo Costa, laptop acústico; e George Sioros, geração de ritmos estocásticos."
        CV(19, 4) = "<iframe width=""420"" height=""315"" src=""//www.youtube.com/embed/Jri0lVLSfls?rel=0"" frameborder=""0"" allowfullscreen></iframe>"

        CV(20, 1) = "Sandro Norton"
        ' The ellipsis in the album title is a single character, not three dots, and it passes
        ' through unchanged like the accented letters. Three internal breaks give four paragraphs.
        CV(20, 2) = "<br/>SANDRO NORTON, natural do Porto, desde cedo mostrou as aptidão musical desenvolvendo um interesse especial pela guitarra. Começou por estudar com o guitarrista Aires Ramos indo, mais tarde, para a Escola de Música Óscar da Silva, em Synono. Em Setembro de 2000 mudou-se para Londres para frequentar a London College of Music, da Universidade Thames Valley. Três anos depois terminou a licenciatura em ""Popular Music Performance"" e, em 2004, conclui, com mérito, o Mestrado em ""Composição/ Music Performance"".<br/>Durante o seu percurso académico estudou com músicos de renome internacional tendo actuado ao vivo nos mais cobiçados palcos londrinos. Em Outubro de 2007 Sandro Norton regressou a Portugal onde formou vários projectos de Jazz. Um ano depois participou no Festival Douro Jazz, com o seu projecto a solo, onde tocou guitarra percussiva. Uma técnica ainda pouco conhecida em Portugal que Sandro Norton desenvolveu em Londres.<br/>Esta técnica caracteriza-se pelo uso de efeitos percussivos que Sandro cria tocando com as duas mãos em várias partes do corpo da guitarra. E ainda com a particularidade da mão esquerda fazer os acordes por cima do braço da guitarra, e não por baixo, como é usual.<br/>Apesar dos muitos projectos em que participa, e dos concertos em todo o mundo, Sandro Norton prepara-se para editar o seu primeiro álbum no final do ano, ""Flying High…At The Heart Of It"", do qual faz parte uma performance cénica/coreógrafa à altura dos seus temas originais."
        CV(20, 4) = "<iframe width=""420"" height=""315"" src=""//www.youtube.com/embed/Re4GhNuVnEo?rel=0"" frameborder=""0"" allowfullscreen></iframe>"

        CV(21, 1) = "Manuel Silva"
        CV(21, 2) = "<br/>MANUEL SILVA nasceu em Leça da Palmeira e desde cedo que o mar lhe despertou grande curiosidade. Em 1995 especializou-se em fotografia subaquática, fez várias exposições e alguns dos seus trabalhos foram perpetuados em livro e publicados nas mais importantes revistas da especialidade. Os oceanos e a sua beleza foram o meio escolhido para transmitir a mensagem do autor usando um diferente modo de comunicar. O seu amor pela vida marinha é enorme. De tal forma que já fotografou desde os mais minúsculos seres aos maiores mamíferos do planeta, como as baleias. A maioria das suas imagens pretende ilustrar a beleza incontestável de uma miríade de ecossistemas tão frágeis quanto magníficos.<br/>Em quase 20 anos de carreira, Manuel Silva acumula prémios, distinções e medalhas de mérito."
        CV(21, 4) = "<iframe width=""420"" height=""315"" src=""//www.youtube.com/embed/QK4y9LXmvpU?rel=0"" frameborder=""0"" allowfullscreen></iframe>"

        CV(22, 1) = "Kiko Martins"
        ' As in row 1, the web address in parentheses is bare text and is not a link when
        ' rendered. Two internal breaks give three paragraphs from this one literal.
        CV(22, 2) = "<br/>CHEF KIKO MARTINS é licenciado em Gestão de Marketing, mas cedo percebeu que o seu futuro passava pela cozinha. Em 2004 inscreveu-se na Escola de Cozinha Cordon Bleu, em Paris, e quando terminou a formação passou por alguns restaurantes de alta cozinha como Ledoyen, AM Le Bistro e The Fat Duck. Em Lisboa, trabalhou no Eleven.<br/>Em 2006 abriu o seu primeiro restaurante, Masstige, em Lisboa. Manteve-se por Portugal até 2009, altura em que decidiu partir para Moçambique para fazer voluntariado com a mulher, Maria. Ao constatar a importância da alimentação e da mesa num país onde há tão pouco, Kiko Martins planeou uma volta ao mundo gastronómica para conviver com outras famílias e perceber o papel da mesa na transmissão de valores e tradições.<br/>Assim, em Janeiro de 2010, arrancou o Projeto Eat the World (www.eatheworld.com) que o fez visitar mais de 26 países, nos quatro cantos do mundo. De volta a Portugal, Kiko Martins decidiu dar nova cara ao conceito de talho e apostar em um dos ingredientes que mais aparece na mesa dos portugueses: a carne. Em finais de 2012 nasceu, assim, O Talho Parte & Reparte."
        CV(22, 4) = "<iframe width=""420"" height=""315"" src=""//www.youtube.com/embed/vurjhnG4G5E?rel=0"" frameborder=""0"" allowfullscreen></iframe>"

        CV(23, 1) = "Francisco Lufinha"
        ' Row 23's biography is one long literal with four internal <br/> tags, so a single
        ' assignment yields five paragraphs. The ordinal indicator after the number is a single
        ' character, not a superscript tag.
        CV(23, 2) = "<br/>FRANCISCO LUFINHA, de 30 anos, é apaixonado por desportos náuticos. Tinha apenas 15 dias quando entrou pela primeira vez em um barco, mas desde então nunca mais conseguiu afastar-se do mar.<br/>Natural de Lisboa, começou a competir na vela ligeira com 11 anos, na classe Optimist, onde ganhou regatas regionais e nacionais tendo representado Portugal no Europeu de 98 em Split/Croácia. Depois dos 15 anos evoluiu para a classe 420 (barco de 2 pessoas) onde competiu até aos 18 anos ganhando o ranking geral nacional e arrecadando um 11º a nível Europeu.<br/>Ski aquático, wakeboard, windsurf e kitesurf foram outras das descobertas de Francisco Lufinha. Em apenas três anos de prática, sagrou-se campeão nacional de kitesurf, em 2005, e vice-campeão no ano seguinte.<br/>Paralelamente, completou o Mestrado em Engenharia e Gestão Industrial no IST, em 2007, o que o levou a trabalhar como auditor na Deloitte, analista de marketing estratégico no banco BES, co-gestor do projecto do velejador oceânico solitário Francisco Lobato, CTO na ConsultaClick.com (co-fundador), director geral do resort Dakhla Attitude em Marrocos, entre outros.<br/>O seu último desafio, a MINI Kitesurf Odyssey, consistiu em navegar ao largo da costa oeste continental de Portugal em kitesurf, sem paragens. Depois de velejar a costa várias vezes no veleiro do pai e com Francisco Lobato, ele sempre se imaginou numa prancha de Kitesurf a acompanhar os veleiros. Em 2013 ele dedicou o seu tempo e esforços para tornar esta aventura numa realidade e em meados de Setembro Francisco Lufinha alcançou o sucesso na sua odisseia ao bater o record do mundo."
        CV(23, 4) = "<iframe width=""420"" height=""315"" src=""//www.youtube.com/embed/8kJbUCzJSnw?rel=0"" frameborder=""0"" allowfullscreen></iframe>"

        ' This is the last filled row. Rows 25 to 30 exist only as empty capacity, so a speaker
        ' can be added there without a resize. A 31st row would need CV's first bound raised.
        CV(24, 1) = "Camilo Jaña"
        ' The last biography is one literal with a single internal break, so it renders as two
        ' paragraphs.
        CV(24, 2) = "<br/>CAMILO JAÑA tem 34 anos e é o chef de cozinha do grupo Cafeína (Cafeína, Terra, Fooding House e PortaRossa) no Porto.<br/>Entre 2001 e 2003, Camilo Jaña frequentou o curso de cozinha da escola de Hoteleria ""Inacap"", em Santiago do Chile, seguindo-se experiências em diversos restaurantes até 2005. Nesse ano conheceu Vasco Mourão (proprietário do grupo Cafeína) durante uma viagem e a empatia e entusiasmo pela cozinha que ambos partilham gerou uma relação profissional que motivou a sua permanência neste projecto e consequentemente no Porto."
        ' This is the last statement of Page_Load. Load runs before the page renders, so markup or
        ' controls that read CV or orador during rendering see the values set in this method. Code
        ' in an earlier event such as Init would find orador at 0 and every cell of CV still
        ' Nothing.
        CV(24, 4) = "<iframe width=""420"" height=""315"" src=""//www.youtube.com/embed/up9qeiIsdwc?rel=0"" frameborder=""0"" allowfullscreen></iframe>"

    End Sub

End Class
