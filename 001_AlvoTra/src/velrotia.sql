-- velrotia.sql: schema and seed data of velrotia.mdb (SQLite), run as: sqlite3 velrotia.mdb < velrotia.sql
PRAGMA foreign_keys=OFF;
BEGIN TRANSACTION;
CREATE TABLE Istituto (ID INTEGER PRIMARY KEY AUTOINCREMENT, TipologiaIstituto TEXT, NomeIstituto TEXT, CodiceIstituto TEXT, Indirizzo TEXT, Comune TEXT, Provincia TEXT, CAP TEXT, Telefono TEXT, Fax TEXT, "e-mail" TEXT);
CREATE TABLE Scuole (ID INTEGER PRIMARY KEY AUTOINCREMENT, LivelloScolastico TEXT, NomeScuole TEXT, Indirizzo TEXT, Comune TEXT, Provincia TEXT, CAP TEXT, Telefono TEXT, Fax TEXT, "e-mail" TEXT);
CREATE TABLE Referenti (ID INTEGER PRIMARY KEY AUTOINCREMENT, Nome TEXT, "e-mail" TEXT);
CREATE TABLE Destinatari (ID INTEGER PRIMARY KEY AUTOINCREMENT, CodiceScuola INT, CodiceStrumento TEXT, Strumento TEXT, Destinatari INT, Compilati INT, NonCompletati INT);
CREATE TABLE CompilazioniGenerale (ID INTEGER PRIMARY KEY AUTOINCREMENT, CodiceScuola INT, CodiceStrumento TEXT, Data DATETIME);
CREATE TABLE CompilazioniDati (ID INTEGER PRIMARY KEY AUTOINCREMENT, IDGenerale INT, CodiceScuola INT, CodiceStrumento TEXT, NumProgItem SMALLINT, OrdineSubitem SMALLINT, Punteggio SMALLINT);
CREATE TABLE DatiElaborati (ID INTEGER PRIMARY KEY AUTOINCREMENT, CodiceScuola INT, CodiceStrumento TEXT, NumProgItem SMALLINT, OrdineSubitem SMALLINT, Ambito TEXT, Criterio TEXT, FattoreQualita SMALLINT, Indicatore SMALLINT, PunteggioMassimo SMALLINT, PunteggioRaggiunto SMALLINT, NumeroRisposte SMALLINT, NumeroRisposteVuote SMALLINT, MediaRisposte DOUBLE);
CREATE TABLE Strumenti (Id INTEGER PRIMARY KEY AUTOINCREMENT, CodiceStrumento TEXT, Strumento TEXT, NomeDocumento TEXT);
CREATE TABLE ElencoCompletoItem (ID INTEGER PRIMARY KEY AUTOINCREMENT, NumProg SMALLINT, Ambito TEXT, Criterio TEXT, IndicatoreQualitaID INT, FattoreQualita SMALLINT, Indicatore SMALLINT, VariabileOperativa TEXT, Strumento TEXT, OrdineSubitem SMALLINT, PunteggioDomanda SMALLINT, PunteggioMassimo SMALLINT, IDRisposte INT);
CREATE TABLE Risposte (ID INTEGER PRIMARY KEY AUTOINCREMENT, Valore1 SMALLINT, Risposta1 TEXT, Valore2 SMALLINT, Risposta2 TEXT, Valore3 SMALLINT, Risposta3 TEXT, Valore4 SMALLINT, Risposta4 TEXT);
CREATE TABLE Ambiti (ID INTEGER PRIMARY KEY AUTOINCREMENT, Sigla TEXT, Ambito TEXT, Descrizione TEXT);
CREATE TABLE Criteri (ID INTEGER PRIMARY KEY AUTOINCREMENT, Sigla TEXT, Criterio TEXT);
CREATE TABLE FattoriQualita (ID INTEGER PRIMARY KEY AUTOINCREMENT, FattoreQualita TEXT);
CREATE TABLE IndicatoriQualita (ID INTEGER PRIMARY KEY AUTOINCREMENT, NumIndicatore SMALLINT, IndicatoreQualita TEXT, NumFattoreQualita INT);
CREATE TABLE TipologiaIstituto (ID INTEGER PRIMARY KEY AUTOINCREMENT, TipologiaIstituto TEXT);
CREATE TABLE TipologiaScuola (ID INTEGER PRIMARY KEY AUTOINCREMENT, LivelloScolastico TEXT);
CREATE TABLE Province (Provincia TEXT, Sigla TEXT NOT NULL UNIQUE);
CREATE TABLE Comuni (Comune TEXT, Provincia TEXT, CAP TEXT, CodiceComune TEXT NOT NULL UNIQUE);
INSERT INTO Istituto (ID,TipologiaIstituto,NomeIstituto,CodiceIstituto,Indirizzo,Comune,Provincia,CAP,Telefono,Fax,"e-mail") VALUES
(1,'','','','','','','','','','');
INSERT INTO Strumenti (Id,CodiceStrumento,Strumento,NomeDocumento) VALUES
(1,'AD','Analisi Documentale','AD'),
(2,'IDS','Intervista Dirigente Scolastico','IDS'),
(3,'IFS','Intervista Funzione Strumentale','IFS'),
(4,'IDSGA','Intervista DSGA','IDSGA'),
(5,'QPSegr','Questionario Personale Segreteria','QPSegr'),
(6,'FgS','Focus group Studenti','FgS'),
(7,'FgD','Focus group Docenti','FgD'),
(8,'QAPC1','Questionario Alunni Primo Ciclo','QAPC1'),
(9,'QAPC2','Questionario Alunni Primo Ciclo','QAPC2'),
(10,'TAPC','Griglia Valutazione Testo alunni primo ciclo','TAPC'),
(11,'ISDis','Intervista Studenti con Disabilità','ISDis'),
(12,'QGDis','Questionario Genitori Alunni con Disabilità','QGDis'),
(13,'QG','Questionario Genitori','QG'),
(14,'QAE','Questionario Assistenti-Educatori','QAE'),
(15,'QCS','Questionario Collaboratori Scolastici','QCS'),
(16,'QDC','Questionario Docenti Curricolari','QDC'),
(17,'QDSost','Questionario Docenti Sostegno','QDSost');
INSERT INTO ElencoCompletoItem (NumProg,Ambito,Criterio,IndicatoreQualitaID,FattoreQualita,Indicatore,VariabileOperativa,Strumento,OrdineSubitem,PunteggioDomanda,PunteggioMassimo,IDRisposte) VALUES
(1,'D','ef',1,1,1,'Domanda 1 dello strumento AD','AD',NULL,4,4,1),
(2,'O','ez',11,10,1,'Domanda 2 dello strumento AD','AD',NULL,3,3,2),
(3,'C','rl',20,18,1,'Domanda 3, parte 1, dello strumento AD','AD',1,2,2,3),
(3,'D','ez',3,2,1,'Domanda 3, parte 2, dello strumento AD','AD',2,4,4,1),
(4,'O','rl',13,11,1,'Domanda 1 dello strumento IDS','IDS',NULL,4,4,1),
(5,'C','ef',22,19,1,'Domanda 2 dello strumento IDS','IDS',NULL,3,3,2),
(6,'D','rl',4,3,1,'Domanda 3 dello strumento IDS','IDS',NULL,2,2,3),
(7,'O','ef',14,12,1,'Domanda 1 dello strumento IFS','IFS',NULL,4,4,1),
(8,'C','ez',23,20,1,'Domanda 2 dello strumento IFS','IFS',NULL,3,3,2),
(9,'D','eq',5,4,1,'Domanda 3 dello strumento IFS','IFS',NULL,2,2,3),
(10,'O','fz',15,13,1,'Domanda 1 dello strumento IDSGA','IDSGA',NULL,4,4,1),
(11,'C','sg',24,21,1,'Domanda 2 dello strumento IDSGA','IDSGA',NULL,3,3,2),
(12,'D','fz',6,5,1,'Domanda 3 dello strumento IDSGA','IDSGA',NULL,2,2,3),
(13,'D','ef',7,6,1,'Domanda 1 dello strumento QPSegr','QPSegr',NULL,4,4,1),
(14,'O','ez',16,14,1,'Domanda 2 dello strumento QPSegr','QPSegr',NULL,3,3,2),
(15,'C','rl',25,22,1,'Domanda 3 dello strumento QPSegr','QPSegr',NULL,2,2,3),
(16,'D','eq',8,7,1,'Domanda 1 dello strumento QAPC1','QAPC1',NULL,4,4,1),
(17,'O','fz',17,15,1,'Domanda 2 dello strumento QAPC1','QAPC1',NULL,3,3,2),
(18,'C','sg',26,23,1,'Domanda 3 dello strumento QAPC1','QAPC1',NULL,2,2,3),
(19,'D','ez',9,8,1,'Domanda 1 dello strumento QAPC2','QAPC2',NULL,4,4,1),
(20,'O','sg',18,16,1,'Domanda 2 dello strumento QAPC2','QAPC2',NULL,3,3,2),
(21,'C','eq',27,24,1,'Domanda 3 dello strumento QAPC2','QAPC2',NULL,2,2,3),
(22,'D','sg',10,9,1,'Domanda 1 dello strumento ISDis','ISDis',NULL,4,4,1),
(23,'O','eq',19,17,1,'Domanda 2 dello strumento ISDis','ISDis',NULL,4,4,6),
(24,'C','fz',21,18,2,'Domanda 3 dello strumento ISDis','ISDis',NULL,4,4,1),
(25,'D','ef',2,1,2,'Domanda 1 dello strumento QGDis','QGDis',NULL,4,4,1),
(26,'O','ez',12,10,2,'Domanda 2 dello strumento QGDis','QGDis',NULL,4,4,6),
(27,'C','rl',22,19,1,'Domanda 3 dello strumento QGDis','QGDis',NULL,4,4,1),
(28,'D','fz',3,2,1,'Domanda 1 dello strumento QG','QG',NULL,4,4,1),
(29,'O','rl',13,11,1,'Domanda 2 dello strumento QG','QG',NULL,4,4,6),
(30,'C','ef',23,20,1,'Domanda 3 dello strumento QG','QG',NULL,4,4,1),
(31,'D','ez',4,3,1,'Domanda 1 dello strumento QAE','QAE',NULL,4,4,1),
(32,'O','sg',14,12,1,'Domanda 2 dello strumento QAE','QAE',NULL,3,3,2),
(33,'C','eq',24,21,1,'Domanda 3 dello strumento QAE','QAE',NULL,2,2,3),
(34,'D','rl',5,4,1,'Domanda 1 dello strumento QCS','QCS',NULL,4,4,1),
(35,'O','ef',15,13,1,'Domanda 2 dello strumento QCS','QCS',NULL,4,4,6),
(36,'C','ez',25,22,1,'Domanda 3 dello strumento QCS','QCS',NULL,4,4,1),
(37,'D','eq',6,5,1,'Domanda 1 dello strumento QDC','QDC',NULL,4,4,1),
(38,'O','fz',16,14,1,'Domanda 2 dello strumento QDC','QDC',NULL,4,4,6),
(39,'C','sg',26,23,1,'Domanda 3 dello strumento QDC','QDC',NULL,4,4,1),
(40,'D','fz',7,6,1,'Domanda 1 dello strumento QDSost','QDSost',NULL,4,4,1),
(41,'O','rl',17,15,1,'Domanda 2 dello strumento QDSost','QDSost',NULL,4,4,6),
(42,'C','ef',27,24,1,'Domanda 3 dello strumento QDSost','QDSost',NULL,4,4,1),
(50,'D','sg',8,7,1,'Domanda 1 dello strumento FgD','FgD',NULL,6,6,4),
(51,'O','eq',18,16,1,'Domanda 2 dello strumento FgD','FgD',NULL,6,6,4),
(52,'C','fz',20,18,1,'Domanda 3 dello strumento FgD','FgD',NULL,6,6,4),
(53,'D','ef',9,8,1,'Domanda 4 dello strumento FgD','FgD',NULL,6,6,4),
(54,'O','ez',19,17,1,'Domanda 5 dello strumento FgD','FgD',NULL,6,6,4),
(55,'C','rl',22,19,1,'Domanda 6 dello strumento FgD','FgD',NULL,6,6,4),
(60,'D','rl',10,9,1,'Domanda 1 dello strumento FgS','FgS',NULL,6,6,4),
(61,'O','ef',11,10,1,'Domanda 2 dello strumento FgS','FgS',NULL,6,6,4),
(62,'C','ez',23,20,1,'Domanda 3 dello strumento FgS','FgS',NULL,6,6,4),
(63,'D','eq',1,1,1,'Domanda 4 dello strumento FgS','FgS',NULL,6,6,4),
(64,'O','fz',13,11,1,'Domanda 5 dello strumento FgS','FgS',NULL,6,6,4),
(65,'C','sg',24,21,1,'Domanda 6 dello strumento FgS','FgS',NULL,6,6,4),
(399,'D','ez',3,2,1,'Domanda 1 dello strumento TAPC','TAPC',NULL,9,9,5),
(400,'O','sg',14,12,1,'Domanda 2 dello strumento TAPC','TAPC',NULL,9,9,5);
INSERT INTO Risposte (ID,Valore1,Risposta1,Valore2,Risposta2,Valore3,Risposta3,Valore4,Risposta4) VALUES
(1,1,'Mai',2,'Raramente',3,'Spesso',4,'Sempre'),
(2,1,'Per niente',2,'In parte',3,'Del tutto',NULL,NULL),
(3,1,'No',2,'Sì',NULL,NULL,NULL,NULL),
(4,NULL,'elenco6',NULL,NULL,NULL,NULL,NULL,NULL),
(5,NULL,'elenco9',NULL,NULL,NULL,NULL,NULL,NULL),
(6,1,'Per nulla',2,'Poco',3,'Abbastanza',4,'Molto');
INSERT INTO Ambiti (ID,Sigla,Ambito,Descrizione) VALUES
(1,'D','Ambito didattico-educativo','Descrizione dell''ambito didattico-educativo'),
(2,'O','Ambito organizzativo','Descrizione dell''ambito organizzativo'),
(3,'C','Ambito culturale-professionale','Descrizione dell''ambito culturale-professionale');
INSERT INTO Criteri (ID,Sigla,Criterio) VALUES
(1,'ef','Efficacia'),
(2,'eq','Equità'),
(3,'ez','Efficienza'),
(4,'fz','Funzionalità'),
(5,'rl','Rilevanza'),
(6,'sg','Significatività');
INSERT INTO FattoriQualita (ID,FattoreQualita) VALUES
(1,'Fattore di qualità 1 (ambito didattico-educativo)'),
(2,'Fattore di qualità 2 (ambito didattico-educativo)'),
(3,'Fattore di qualità 3 (ambito didattico-educativo)'),
(4,'Fattore di qualità 4 (ambito didattico-educativo)'),
(5,'Fattore di qualità 5 (ambito didattico-educativo)'),
(6,'Fattore di qualità 6 (ambito didattico-educativo)'),
(7,'Fattore di qualità 7 (ambito didattico-educativo)'),
(8,'Fattore di qualità 8 (ambito didattico-educativo)'),
(9,'Fattore di qualità 9 (ambito didattico-educativo)'),
(10,'Fattore di qualità 10 (ambito organizzativo)'),
(11,'Fattore di qualità 11 (ambito organizzativo)'),
(12,'Fattore di qualità 12 (ambito organizzativo)'),
(13,'Fattore di qualità 13 (ambito organizzativo)'),
(14,'Fattore di qualità 14 (ambito organizzativo)'),
(15,'Fattore di qualità 15 (ambito organizzativo)'),
(16,'Fattore di qualità 16 (ambito organizzativo)'),
(17,'Fattore di qualità 17 (ambito organizzativo)'),
(18,'Fattore di qualità 18 (ambito culturale-professionale)'),
(19,'Fattore di qualità 19 (ambito culturale-professionale)'),
(20,'Fattore di qualità 20 (ambito culturale-professionale)'),
(21,'Fattore di qualità 21 (ambito culturale-professionale)'),
(22,'Fattore di qualità 22 (ambito culturale-professionale)'),
(23,'Fattore di qualità 23 (ambito culturale-professionale)'),
(24,'Fattore di qualità 24 (ambito culturale-professionale)');
INSERT INTO IndicatoriQualita (ID,NumIndicatore,IndicatoreQualita,NumFattoreQualita) VALUES
(1,1,'Indicatore 1.1 del fattore di qualità 1',1),
(2,2,'Indicatore 1.2 del fattore di qualità 1',1),
(3,1,'Indicatore 2.1 del fattore di qualità 2',2),
(4,1,'Indicatore 3.1 del fattore di qualità 3',3),
(5,1,'Indicatore 4.1 del fattore di qualità 4',4),
(6,1,'Indicatore 5.1 del fattore di qualità 5',5),
(7,1,'Indicatore 6.1 del fattore di qualità 6',6),
(8,1,'Indicatore 7.1 del fattore di qualità 7',7),
(9,1,'Indicatore 8.1 del fattore di qualità 8',8),
(10,1,'Indicatore 9.1 del fattore di qualità 9',9),
(11,1,'Indicatore 10.1 del fattore di qualità 10',10),
(12,2,'Indicatore 10.2 del fattore di qualità 10',10),
(13,1,'Indicatore 11.1 del fattore di qualità 11',11),
(14,1,'Indicatore 12.1 del fattore di qualità 12',12),
(15,1,'Indicatore 13.1 del fattore di qualità 13',13),
(16,1,'Indicatore 14.1 del fattore di qualità 14',14),
(17,1,'Indicatore 15.1 del fattore di qualità 15',15),
(18,1,'Indicatore 16.1 del fattore di qualità 16',16),
(19,1,'Indicatore 17.1 del fattore di qualità 17',17),
(20,1,'Indicatore 18.1 del fattore di qualità 18',18),
(21,2,'Indicatore 18.2 del fattore di qualità 18',18),
(22,1,'Indicatore 19.1 del fattore di qualità 19',19),
(23,1,'Indicatore 20.1 del fattore di qualità 20',20),
(24,1,'Indicatore 21.1 del fattore di qualità 21',21),
(25,1,'Indicatore 22.1 del fattore di qualità 22',22),
(26,1,'Indicatore 23.1 del fattore di qualità 23',23),
(27,1,'Indicatore 24.1 del fattore di qualità 24',24);
INSERT INTO TipologiaIstituto (ID,TipologiaIstituto) VALUES
(1,'Istituto Comprensivo'),
(2,'Circolo Didattico'),
(3,'Istituto di Istruzione Superiore');
INSERT INTO TipologiaScuola (ID,LivelloScolastico) VALUES
(1,'Scuola Infanzia'),
(2,'Scuola Primaria'),
(3,'Scuola Secondaria di I^ grado'),
(4,'Scuola Secondaria di II^ grado');
INSERT INTO Province (Provincia,Sigla) VALUES
('Milano','MI'),
('Roma','RM'),
('Torino','TO');
INSERT INTO Comuni (Comune,Provincia,CAP,CodiceComune) VALUES
('Milano','MI','20100','F205'),
('Rho','MI','20017','H264'),
('Roma','RM','00100','H501'),
('Fiumicino','RM','00054','M297'),
('Tivoli','RM','00019','L182'),
('Torino','TO','10100','L219'),
('Ivrea','TO','10015','E379');
COMMIT;
