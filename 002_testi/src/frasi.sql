-- The word database of testi (frasi.mdb), as a SQLite script. The OleDb stand-in loads it when a
-- connection to frasi.mdb opens. sinonimi, contrari, verbi and acrostici point to the word in
-- PAROLE through ID; sino and contra are words that are themselves in PAROLE.
-- coniu: 1, 2, 3 = first, second, third conjugation, 4 = irregular; ausili: 1 = avere, 2 = essere.

CREATE TABLE PAROLE (ID INT PRIMARY KEY, PAROLA TEXT COLLATE NOCASE, NL SMALLINT, GRA TEXT,
  SIGNI TEXT, ESE TEXT, RETE TEXT);
CREATE TABLE sinonimi (idsin INT PRIMARY KEY, sino TEXT COLLATE NOCASE, ID INT);
CREATE TABLE contrari (idcon INT PRIMARY KEY, contra TEXT COLLATE NOCASE, ID INT);
CREATE TABLE verbi (idve INT PRIMARY KEY, id INT, ipres TEXT, iimp TEXT, ipasr TEXT, ifut TEXT,
  cpres TEXT, cimp TEXT, copres TEXT, partic TEXT, coniu SMALLINT, ausili SMALLINT);
CREATE TABLE espressioni (id INT PRIMARY KEY, espressione TEXT, ambito TEXT);
CREATE TABLE protagonisti (id INT PRIMARY KEY, protago TEXT);
CREATE TABLE acrostici (idacro INT PRIMARY KEY, acro TEXT, ID INT, parola TEXT COLLATE NOCASE);

INSERT INTO PAROLE VALUES
(1, 'ABACO', 5, 'NOME', 'Telaio con file di palline per imparare a contare.', 'Il maestro porta in classe un abaco colorato.', 'scuola'),
(2, 'ACQUA', 5, 'NOME', 'Liquido trasparente e senza sapore che serve alla vita.', 'Dopo la corsa ho bevuto un bicchiere d''acqua fresca.', 'natura'),
(3, 'ALBERO', 6, 'NOME', 'Pianta alta con tronco di legno, rami e foglie.', 'Sotto il vecchio albero del parco facciamo merenda.', 'natura'),
(4, 'ALLEGRO', 7, 'AGGETTIVO', 'Pieno di gioia e di buon umore.', 'Il nonno fischietta un motivetto allegro.', 'sentimenti'),
(5, 'ALTO', 4, 'AGGETTIVO', 'Che si alza molto da terra.', 'Il campanile del paese è molto alto.', 'misure'),
(6, 'AMARE', 5, 'VERBO', 'Voler bene a qualcuno con tutto il cuore.', 'Le mamme amano i loro bambini.', 'sentimenti'),
(7, 'AMICO', 5, 'NOME', 'Persona a cui si vuole bene e di cui ci si fida.', 'Il mio amico Luca mi presta sempre i suoi colori.', 'persone'),
(8, 'ARRIVARE', 8, 'VERBO', 'Giungere nel luogo verso cui si andava.', 'Il treno arriva in stazione alle otto.', 'movimento'),
(9, 'BASSO', 5, 'AGGETTIVO', 'Che si alza poco da terra.', 'Il muretto del giardino è basso.', 'misure'),
(10, 'BELLO', 5, 'AGGETTIVO', 'Che piace a vederlo o a sentirlo.', 'Oggi è proprio una bella giornata di sole.', 'qualità'),
(11, 'BENE', 4, 'AVVERBIO', 'In modo giusto, come si deve.', 'Hai fatto bene i compiti di matematica.', 'modo'),
(12, 'BRUTTO', 6, 'AGGETTIVO', 'Che non piace a vederlo.', 'Questa notte ho fatto un brutto sogno.', 'qualità'),
(13, 'CALDO', 5, 'AGGETTIVO', 'Che ha una temperatura alta.', 'La zuppa è ancora troppo calda.', 'tempo'),
(14, 'CANE', 4, 'NOME', 'Animale domestico che abbaia, amico dell''uomo.', 'Il cane scodinzola quando torno a casa.', 'animali'),
(15, 'CASA', 4, 'NOME', 'Edificio in cui si abita.', 'La nostra casa ha un piccolo giardino.', 'luoghi'),
(16, 'CITTÀ', 5, 'NOME', 'Grande centro abitato con molte strade e case.', 'La città di notte è piena di luci.', 'luoghi'),
(17, 'COMPAGNO', 8, 'NOME', 'Chi sta o lavora insieme a un altro.', 'Il mio compagno di banco si chiama Marco.', 'persone'),
(18, 'CONTENTO', 8, 'AGGETTIVO', 'Che prova soddisfazione e piacere.', 'Sono contento perché domani andiamo al mare.', 'sentimenti'),
(19, 'CORRERE', 7, 'VERBO', 'Andare a piedi molto in fretta.', 'I bambini corrono nel cortile della scuola.', 'movimento'),
(20, 'DIMORA', 6, 'NOME', 'Luogo in cui si vive.', 'Il castello era la dimora del re.', 'luoghi'),
(21, 'DOLCE', 5, 'AGGETTIVO', 'Che ha il sapore dello zucchero o del miele.', 'La torta della nonna è dolce e morbida.', 'sapori'),
(22, 'DORMIRE', 7, 'VERBO', 'Riposare con gli occhi chiusi.', 'Il gatto dorme tutto il giorno sul divano.', 'azioni'),
(23, 'ERBA', 4, 'NOME', 'Pianta bassa e verde che copre i prati.', 'Le mucche mangiano l''erba del prato.', 'natura'),
(24, 'ESSERE', 6, 'VERBO', 'Esistere, trovarsi in un luogo o in uno stato.', 'Io sono nato in una piccola città di mare.', 'azioni'),
(25, 'FELICE', 6, 'AGGETTIVO', 'Che è pieno di gioia.', 'Il bambino è felice del suo regalo.', 'sentimenti'),
(26, 'FREDDO', 6, 'AGGETTIVO', 'Che ha una temperatura bassa.', 'D''inverno il vento del nord è freddo.', 'tempo'),
(27, 'GATTO', 5, 'NOME', 'Piccolo animale domestico che miagola e fa le fusa.', 'Il gatto insegue un gomitolo di lana.', 'animali'),
(28, 'GIORNO', 6, 'NOME', 'Tempo in cui c''è la luce del sole.', 'Il giorno di Natale tutta la famiglia è riunita.', 'tempo'),
(29, 'GRANDE', 6, 'AGGETTIVO', 'Che supera la misura comune.', 'Nel bosco c''è una grande quercia.', 'misure'),
(30, 'ISOLA', 5, 'NOME', 'Terra circondata dall''acqua da ogni parte.', 'I pirati hanno nascosto il tesoro su un''isola.', 'luoghi'),
(31, 'LENTO', 5, 'AGGETTIVO', 'Che si muove con poca velocità.', 'La lumaca è un animale lento.', 'movimento'),
(32, 'LUNA', 4, 'NOME', 'Corpo celeste che gira intorno alla Terra.', 'Stanotte la luna è piena e rotonda.', 'cielo'),
(33, 'MAI', 3, 'AVVERBIO', 'In nessun momento.', 'Non ho mai visto la neve in estate.', 'tempo'),
(34, 'MALE', 4, 'AVVERBIO', 'In modo sbagliato o non buono.', 'Per il gran caldo ho dormito male.', 'modo'),
(35, 'MARE', 4, 'NOME', 'Grande distesa di acqua salata.', 'D''estate andiamo al mare a fare il bagno.', 'luoghi'),
(36, 'NEMICO', 6, 'NOME', 'Chi vuole il male di un altro.', 'Il cavaliere sconfisse il suo nemico.', 'persone'),
(37, 'NOTTE', 5, 'NOME', 'Tempo in cui è buio, fra la sera e il mattino.', 'Di notte si vedono le stelle.', 'tempo'),
(38, 'ODIARE', 6, 'VERBO', 'Provare un forte sentimento contrario all''amore.', 'Nella favola la strega odia la principessa.', 'sentimenti'),
(39, 'OGGI', 4, 'AVVERBIO', 'Nel giorno in cui siamo.', 'Oggi a scuola c''è la festa degli alberi.', 'tempo'),
(40, 'PALLOTTOLIERE', 13, 'NOME', 'Abaco con palline colorate per imparare a contare.', 'Con il pallottoliere la somma è più facile.', 'scuola'),
(41, 'PARTIRE', 7, 'VERBO', 'Mettersi in viaggio, andare via da un luogo.', 'Domani partiamo per la montagna.', 'movimento'),
(42, 'PIANGERE', 8, 'VERBO', 'Versare lacrime per il dolore o la tristezza.', 'Il bambino piange perché ha perso il pallone.', 'sentimenti'),
(43, 'PICCOLO', 7, 'AGGETTIVO', 'Che è sotto la misura comune.', 'Il topolino vive in una piccola tana.', 'misure'),
(44, 'PRESTO', 6, 'AVVERBIO', 'Fra poco tempo, di buon''ora.', 'La mattina mi alzo presto per andare a scuola.', 'tempo'),
(45, 'RAPIDO', 6, 'AGGETTIVO', 'Che si muove con grande velocità.', 'Il fiume scorre rapido fra le rocce.', 'movimento'),
(46, 'RIDERE', 6, 'VERBO', 'Mostrare allegria con la voce e il viso.', 'Le barzellette del papà ci fanno ridere.', 'sentimenti'),
(47, 'SEMPRE', 6, 'AVVERBIO', 'In ogni tempo, ogni volta.', 'La nonna mi racconta sempre una storia.', 'tempo'),
(48, 'SOLE', 4, 'NOME', 'Stella che dà luce e calore alla Terra.', 'Il sole tramonta dietro le colline.', 'cielo'),
(49, 'TARDI', 5, 'AVVERBIO', 'Dopo il tempo giusto o solito.', 'Ieri sera sono andato a letto tardi.', 'tempo'),
(50, 'TRISTE', 6, 'AGGETTIVO', 'Che prova dolore o malinconia.', 'Il pagliaccio aveva un''aria triste.', 'sentimenti'),
(51, 'UCCELLO', 7, 'NOME', 'Animale con piume, ali e becco.', 'Un uccello ha fatto il nido sul balcone.', 'animali'),
(52, 'VELOCE', 6, 'AGGETTIVO', 'Che va a grande velocità.', 'Il ghepardo è l''animale più veloce.', 'movimento'),
(53, 'ZAINO', 5, 'NOME', 'Sacca che si porta sulle spalle.', 'Nello zaino ho messo libri e quaderni.', 'scuola');

INSERT INTO sinonimi VALUES
(1, 'PALLOTTOLIERE', 1), (2, 'FELICE', 4), (3, 'CONTENTO', 4), (4, 'AMICO', 17), (5, 'FELICE', 18),
(6, 'ALLEGRO', 18), (7, 'CASA', 20), (8, 'ALLEGRO', 25), (9, 'CONTENTO', 25), (10, 'ABACO', 40),
(11, 'VELOCE', 45), (12, 'RAPIDO', 52), (13, 'DIMORA', 15), (14, 'COMPAGNO', 7);

INSERT INTO contrari VALUES
(1, 'TRISTE', 4), (2, 'BASSO', 5), (3, 'ODIARE', 6), (4, 'NEMICO', 7), (5, 'PARTIRE', 8),
(6, 'ALTO', 9), (7, 'BRUTTO', 10), (8, 'MALE', 11), (9, 'BELLO', 12), (10, 'FREDDO', 13),
(11, 'TRISTE', 18), (12, 'TRISTE', 25), (13, 'CALDO', 26), (14, 'NOTTE', 28), (15, 'PICCOLO', 29),
(16, 'VELOCE', 31), (17, 'RAPIDO', 31), (18, 'SEMPRE', 33), (19, 'BENE', 34), (20, 'AMICO', 36),
(21, 'GIORNO', 37), (22, 'AMARE', 38), (23, 'ARRIVARE', 41), (24, 'RIDERE', 42), (25, 'GRANDE', 43),
(26, 'TARDI', 44), (27, 'LENTO', 45), (28, 'PIANGERE', 46), (29, 'MAI', 47), (30, 'PRESTO', 49),
(31, 'FELICE', 50), (32, 'ALLEGRO', 50), (33, 'CONTENTO', 50), (34, 'LENTO', 52);

INSERT INTO verbi VALUES
(1, 6, 'amo', 'amavo', 'amai', 'amerò', 'ami', 'amassi', 'amerei', 'amato', 1, 1),
(2, 8, 'arrivo', 'arrivavo', 'arrivai', 'arriverò', 'arrivi', 'arrivassi', 'arriverei', 'arrivato', 1, 2),
(3, 19, 'corro', 'correvo', 'corsi', 'correrò', 'corra', 'corressi', 'correrei', 'corso', 2, 1),
(4, 22, 'dormo', 'dormivo', 'dormii', 'dormirò', 'dorma', 'dormissi', 'dormirei', 'dormito', 3, 1),
(5, 24, 'sono', 'ero', 'fui', 'sarò', 'sia', 'fossi', 'sarei', 'stato', 4, 2),
(6, 38, 'odio', 'odiavo', 'odiai', 'odierò', 'odi', 'odiassi', 'odierei', 'odiato', 1, 1),
(7, 41, 'parto', 'partivo', 'partii', 'partirò', 'parta', 'partissi', 'partirei', 'partito', 3, 2),
(8, 42, 'piango', 'piangevo', 'piansi', 'piangerò', 'pianga', 'piangessi', 'piangerei', 'pianto', 2, 1),
(9, 46, 'rido', 'ridevo', 'risi', 'riderò', 'rida', 'ridessi', 'riderei', 'riso', 2, 1);

INSERT INTO espressioni VALUES
(1, 'All''improvviso si spense la luce e tutto divenne buio.', 'mistero'),
(2, 'Proprio in quel momento qualcuno bussò alla porta.', 'sorpresa'),
(3, 'Dal cielo cominciò a cadere una neve leggera.', 'tempo'),
(4, 'Una voce misteriosa chiamò dal fondo del bosco.', 'mistero'),
(5, 'Il cane abbaiò tre volte e corse via.', 'animali'),
(6, 'Nessuno si accorse che la finestra era rimasta aperta.', 'sorpresa');

INSERT INTO protagonisti VALUES
(1, 'il cavaliere Orlando'), (2, 'la principessa Aurora'), (3, 'la strega Morgana'),
(4, 'il gatto Birillo'), (5, 'il mago Merlino');

INSERT INTO acrostici VALUES
(1, 'Calda, Accogliente, Sicura, Amata', 15, 'CASA'),
(2, 'Luminosa, Unica, Notturna, Argentea', 32, 'LUNA'),
(3, 'Mosso, Azzurro, Ribelle, Eterno', 35, 'MARE'),
(4, 'Splendente, Orgoglioso, Luminoso, Estivo', 48, 'SOLE');
