-- Schema and sample words of the dictionary file SQDIICT.sqadb (SQLite, read through stubs/OleDb.vb).
-- The word and meaning columns hold DataCon.EncryptString of the Original columns. Setup starts
-- empty; DataCon.CheckSetupTable seeds it.
CREATE TABLE EnglishToUrdu(ID INTEGER PRIMARY KEY, EnglishWord TEXT, EnglishType TEXT, UrduMeaning TEXT, OriginalEW TEXT, OriginalUM TEXT);
CREATE TABLE UrduToEnglish(ID INTEGER PRIMARY KEY, UrduWord TEXT, UrduType TEXT, EnglishMeaning TEXT, OriginalUW TEXT, OriginalEM TEXT);
CREATE TABLE Setup(ID INTEGER PRIMARY KEY, EnglishFontName TEXT, EnglishFontSize INTEGER, UrduFontName TEXT, UrduFontSize INTEGER, NoOfWords INTEGER, SortedResult BOOLEAN, SearchMode TEXT, SearchInterval TEXT);
INSERT INTO EnglishToUrdu VALUES(1,'↑♂♠','Noun','╠┬▐','cat','بلی');
INSERT INTO EnglishToUrdu VALUES(2,'↑♂♠↑∟','Verb','∞╘╗╩╜','catch','پکڑنا');
INSERT INTO EnglishToUrdu VALUES(3,'↑♂♠♠☻◘','Noun','╢╣▐╬▐','cattle','مویشی');
INSERT INTO EnglishToUrdu VALUES(4,'►◙↓♦','Verb','╒┬╜╬ ╘╙╩╜','find','تلاش کرنا');
INSERT INTO EnglishToUrdu VALUES(5,'►◙↓♦','Noun','ß╙▐╜░╒','find','دریافت');
INSERT INTO EnglishToUrdu VALUES(6,'◄••○','Noun','╘╒╜╠','book','کتاب');
INSERT INTO EnglishToUrdu VALUES(7,'♫♂♠◘§','Noun','∞╜╩▐','water','پانی');
INSERT INTO EnglishToUrdu VALUES(8,'◄♂♠','Noun','▌╢╧╜ß╗','bat','چمگادڑ');
INSERT INTO UrduToEnglish VALUES(1,'╒┬╜╬','اسم','▼◘♂§↑∟','تلاش','search');
INSERT INTO UrduToEnglish VALUES(2,'╘╒╜╠','اسم','◄••○','کتاب','book');
INSERT INTO UrduToEnglish VALUES(3,'╘╒╠','اسم','◄••○▼','کتب','books');
INSERT INTO UrduToEnglish VALUES(4,'∞╜╩▐','اسم','♫♂♠◘§','پانی','water');
INSERT INTO UrduToEnglish VALUES(5,'╠┬▐','اسم','↑♂♠','بلی','cat');
INSERT INTO UrduToEnglish VALUES(6,'╠┬▐','اسم','○◙♠♠◘↓','بلی','kitten');
