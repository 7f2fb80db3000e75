-- Schema of the program's database; a new, empty database file gets it at its first connection.
CREATE TABLE [tabHra] ([ID] INTEGER PRIMARY KEY, [Soutěž] VARCHAR(20), [Zobrazit] BOOLEAN, [Poznámka] TEXT);
CREATE TABLE [tabHraStát] ([ID] INTEGER PRIMARY KEY, [ID hra] INTEGER, [Stát] VARCHAR(20), [Zobrazit] BOOLEAN, [Poznámka] TEXT);
CREATE TABLE [tabHraStátLiga] ([ID] INTEGER PRIMARY KEY, [ID stát] INTEGER, [Liga] VARCHAR(30), [Zobrazit] BOOLEAN, [Poznámka] TEXT);
CREATE TABLE [tabSazkovaKancelar] ([ID] INTEGER PRIMARY KEY, [Sázková kancelář] VARCHAR(20), [www] VARCHAR(50), [Zobrazit] BOOLEAN, [Poznámka] TEXT);
CREATE TABLE [tabSazkovaKancelarSberna] ([ID] INTEGER PRIMARY KEY, [ID Sazkové kanceláře] INTEGER, [Sběrna] VARCHAR(20), [Zobrazit] BOOLEAN, [Poznámka] TEXT);
CREATE TABLE [tabSerie] ([ID] INTEGER PRIMARY KEY, [Série] VARCHAR(20), [Zobrazit] BOOLEAN, [Poznámka] TEXT);
CREATE TABLE [tabTiket] ([ID] INTEGER PRIMARY KEY, [Datum] DATETIME, [Popis] VARCHAR(20), [Celkový kurz] DOUBLE, [Vklad] DOUBLE, [Zisk] DOUBLE, [Možná výhra] DOUBLE, [Dohráno] BOOLEAN, [MP] BOOLEAN, [Série] VARCHAR(20), [Sázková kancelář] VARCHAR(20), [Sběrna] VARCHAR(20), [Typ sázky] VARCHAR(20), [Sortace] BOOLEAN, [Poznámka] TEXT);
CREATE TABLE [tabTiketZaznam] ([ID] INTEGER PRIMARY KEY, [ID tiketu] INTEGER, [Datum] DATETIME, [Domácí] VARCHAR(30), [Hosté] VARCHAR(30), [Skóre] VARCHAR(10), [Tip] VARCHAR(15), [Kurz] DOUBLE, [Hra] VARCHAR(20), [Země] VARCHAR(20), [Liga] VARCHAR(30), [Kolo] SMALLINT, [Výhra] BOOLEAN, [Prohra] BOOLEAN, [Poznámka] TEXT);
CREATE TABLE [tabTip] ([ID] INTEGER PRIMARY KEY, [Tip] VARCHAR(20), [Zobrazit] BOOLEAN, [Poznámka] TEXT);
CREATE TABLE [tabTypSazky] ([ID] INTEGER PRIMARY KEY, [Typ sázky] VARCHAR(20), [Zobrazit] BOOLEAN, [Poznámka] TEXT);
-- The bet types have no editor in the program.
INSERT INTO [tabTypSazky] ([Typ sázky], [Zobrazit]) VALUES ('AKO', 1);
INSERT INTO [tabTypSazky] ([Typ sázky], [Zobrazit]) VALUES ('SOLO', 1);
