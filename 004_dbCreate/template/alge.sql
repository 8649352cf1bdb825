-- Minezo main database (ALGE). dbCreate replaces the three marker lines and writes createalge.sql beside this file.
USE [master]
GO
###NAME###
 ON PRIMARY
###ERGODB###
 LOG ON
###ERGOLOG###
GO
USE [ALGE]
GO
CREATE TABLE [dbo].[Aerzteverzeichnis] (
 [Anrede] nvarchar(30), [Titel] nvarchar(30), [Nachname] nvarchar(50), [Vorname] nvarchar(50), [IKArzt] nvarchar(9),
 [Strasse] nvarchar(50), [PLZ] nvarchar(5), [Ort] nvarchar(50), [Telefon] nvarchar(50), [Fax] nvarchar(50), [Fachrichtung] nvarchar(50),
 [satzzaehler] int IDENTITY(1,1) NOT NULL PRIMARY KEY, [BetrNr] nvarchar(9), [Zahnartzt] bit, [Land] nvarchar(5), [Geschlecht] nvarchar(10),
 [Anrede_Brief] nvarchar(50), [Geburtsdatum] datetime, [Telefon_gesch] nvarchar(50), [Telefon_priv] nvarchar(50), [Mobil_gesch] nvarchar(50),
 [Mobil_priv] nvarchar(50), [Fax_gesch] nvarchar(50), [Fax_priv] nvarchar(50), [Email_gesch] nvarchar(100), [Email_priv] nvarchar(100),
 [Web] nvarchar(100), [Bemerkung] nvarchar(500))
GO
CREATE TABLE [dbo].[Begleitschein] (
 [IDX] int IDENTITY(1,1) NOT NULL PRIMARY KEY, [IK_Kasse] nvarchar(9), [Name_Kasse] nvarchar(100), [Name_LE] nvarchar(100), [Vorname_LE] nvarchar(100),
 [PLZ_LE] nvarchar(5), [Ort_LE] nvarchar(50), [Strasse_LE] nvarchar(100), [IK_LE] nvarchar(9), [Rechnungsnummer] nvarchar(50), [Rechnungsdatum] datetime,
 [Anzahl_Anlagen] nvarchar(10), [Erzeugt] bit, [Anrede_Adresse] nvarchar(50), [Name_Adresse] nvarchar(100), [Name2_Adresse] nvarchar(100),
 [Strasse_Adresse] nvarchar(100), [PLZ_Adresse] nvarchar(5), [Ort_Adresse] nvarchar(50), [PLZ_Postfach] nvarchar(5), [Nummer_Postfach] nvarchar(20),
 [DTAFile] nvarchar(255), [DTAPath] nvarchar(255))
GO
CREATE TABLE [dbo].[Behandlungen_ERGO_64] (
 [IDX] int IDENTITY(1,1) NOT NULL PRIMARY KEY, [Patient] int, [Arzt] int, [Rezept_Datum] datetime, [Rezept_Link] nvarchar(255),
 [Soziale_Einrichtung] bit, [Arztbericht] bit, [Arztbericht_Link] nvarchar(255), [Indikationsschluessel] nvarchar(10), [ICD] nvarchar(50),
 [Diagnose] nvarchar(500), [Anzahl] int, [Hausbesuch] bit, [Entfernung] int, [Erstverordnung] nvarchar(20), [Befund] nvarchar(max),
 [Behandl_1_Schl] nvarchar(5), [Behandl_2_Schl] nvarchar(5), [Hausbesuch_Schl] nvarchar(5), [freigegeben] bit, [abgerechnet] bit,
 [selbstzahler] bit, [auserhalbRegelfall] bit, [Behandlungsbegin] datetime, [Gruppentherapie] bit, [Unfall] bit, [BVG] bit, [HMVTyp] int,
 [Eigentuemer] int, [Zuzahlungsbefreit] bit, [Status] nchar(4) DEFAULT '0000', [Bemerkung] nvarchar(max), [IKUnfallverstraeger] nvarchar(9),
 [Unfalltag] datetime)
GO
CREATE TABLE [dbo].[Benutzer] (
 [lfdnr] smallint IDENTITY(1,1) NOT NULL PRIMARY KEY, [BerTyp] nvarchar(20), [BerName1] nvarchar(100), [BerName2] nvarchar(100), [BerIK] nvarchar(9),
 [Vorname] nvarchar(25), [Geboren] datetime, [Strasse] nvarchar(30), [PLZ] nvarchar(5), [Ort] nvarchar(30), [Telefon] nvarchar(45),
 [Schluessel] nvarchar(2), [Bemerkung] nvarchar(30), [Passwort] nvarchar(20), [Anzeige] smallint, [Berechtigungen] nvarchar(30),
 [Zusatzoption] smallint NOT NULL, [BenStatus] smallint, [Aktiv] datetime, [Pause] bit, [Firmenname1] nvarchar(30), [Firmenname2] nvarchar(30),
 [skonto] nvarchar(30), [Befreiung] nvarchar(1), [Servicedate] nvarchar(6), [PwdMd5] nvarchar(32), [Tagesupdate] bit, [UpdateUhrzeit] int,
 [Kalenderfarbe] nvarchar(50), [Firmenname3] nvarchar(30))
GO
CREATE TABLE [dbo].[Chat] ([IDX] int IDENTITY(1,1) NOT NULL PRIMARY KEY, [Absender] int, [Message] nvarchar(max), [AbsenderName] nvarchar(50))
GO
CREATE TABLE [dbo].[Datenannahmestellen] (
 [lfdnr] int IDENTITY(1,1) NOT NULL PRIMARY KEY, [Anrede] nvarchar(50), [Name_1] nvarchar(100), [Name_2] nvarchar(100), [Name_3] nvarchar(100),
 [IKDatenstelle] nvarchar(9), [PLZ_Postfach] nvarchar(5), [Postfachnr] nvarchar(20), [Strasse] nvarchar(100), [PLZ_Ort] nvarchar(5),
 [Ort] nvarchar(50), [Telefon] nvarchar(50), [Fax] nvarchar(50), [Institutionsart] nvarchar(50), [Email] nvarchar(100), [Ansprechpartner] nvarchar(100))
GO
CREATE TABLE [dbo].[Datenaustausch] ([Absender] nvarchar(9), [Empfaenger] nvarchar(9), [Datenaustauschreferenz] int)
GO
CREATE TABLE [dbo].[DB_Version] ([DB_Version] nvarchar(10), [DB_Buildscript] nvarchar(255), [BLOBPath] nvarchar(255))
GO
CREATE TABLE [dbo].[Druckerparameter] (
 [listenname] nvarchar(20), [gridoben] smallint, [anfgoben] smallint, [horzlg] smallint, [randlks] smallint,
 [linpos_0] smallint, [linpos_1] smallint, [linpos_2] smallint, [linpos_3] smallint, [linpos_4] smallint, [linpos_5] smallint, [linpos_6] smallint,
 [linpos_7] smallint, [linpos_8] smallint, [linpos_9] smallint, [linpos_10] smallint, [linpos_11] smallint, [linpos_12] smallint, [randtab] smallint,
 [tabpos_1] smallint, [tabpos_2] smallint, [tabpos_3] smallint, [tabpos_4] smallint, [tabpos_5] smallint, [tabpos_6] smallint, [tabpos_7] smallint,
 [tabpos_8] smallint, [tabpos_9] smallint, [tabpos_10] smallint, [tabpos_11] smallint, [tabpos_12] smallint, [tabpos_13] smallint, [tabpos_14] smallint,
 [tabpos_15] smallint, [tabpos_16] smallint, [tabpos_17] smallint, [tabpos_18] smallint, [tabpos_19] smallint, [horzlg_1] smallint, [Papierformat] nvarchar(50))
GO
CREATE TABLE [dbo].[DTAFile] ([Verordnung] nvarchar(20), [PathFile] nvarchar(255), [RechngsNr] nvarchar(20))
GO
CREATE TABLE [dbo].[EDV_User] (
 [IKUser] nvarchar(9), [EmailAbsender] nvarchar(50), [SMTPServer] nvarchar(50), [ESMTP] bit NOT NULL, [KontoName] nvarchar(50), [Password] nvarchar(20),
 [Anzeige] bit NOT NULL, [ListIndex] smallint, [ListAuswahl] smallint, [SignatureAlgorithm] nvarchar(255), [Ablauf] datetime, [Port] smallint, [TLS] smallint)
GO
CREATE TABLE [dbo].[Formulare] ([IDX] int IDENTITY(1,1) NOT NULL PRIMARY KEY, [Path] nvarchar(255), [Name] nvarchar(100), [UseFor] nvarchar(100))
GO
CREATE TABLE [dbo].[Genehmigung] (
 [IDX] int IDENTITY(1,1) NOT NULL PRIMARY KEY, [VerordngIDX] int, [GenKennzeichen] int, [GenDatum] datetime, [GenSchreibenFilePath] nvarchar(255),
 [GenSendeberichtFilePath] nvarchar(255), [Reserve1] nvarchar(255), [Reserve2] nvarchar(255))
GO
CREATE TABLE [dbo].[Heilmittel] (
 [IDX] int IDENTITY(1,1) NOT NULL PRIMARY KEY, [Behandlung_IDX] int, [Anzahl] int, [Leistung] nvarchar(5), [Beschreibung] nvarchar(150),
 [EPreis] float, [GPreis] float, [Zuzahlg] float, [HMType] int)
GO
CREATE TABLE [dbo].[KasseOffenePosten] (
 [IDX] int IDENTITY(1,1) NOT NULL PRIMARY KEY, [IDX_User] int, [IDX_Empfaenger_Patient] int, [IDX_Empfaenger_Kostentraeger] int,
 [IDX_Rechnungsnummer] int, [Bezeichnung] nvarchar(255), [Betrag] money, [Gegeben] money, [Erloeskonto] nvarchar(20), [Zahlungsdatum] datetime,
 [Buchen_Auf] nvarchar(50), [IDX_Verordnung] int)
GO
CREATE TABLE [dbo].[Krankenkassen] (
 [Anrede] nvarchar(50), [Kurzbez] nvarchar(50) DEFAULT (NEWID()), [Kassennr] nvarchar(9), [Kassenname] nvarchar(100), [Zuhd] nvarchar(50),
 [Pfplz] nvarchar(5), [Pfnr] nvarchar(20), [Strasse] nvarchar(100), [Plz] nvarchar(5), [Ort] nvarchar(50), [Telefon] nvarchar(50), [Fax] nvarchar(50),
 [Saetze] int, [Formular] nvarchar(50), [Textbaustein] nvarchar(50), [SelbstSatz] real, [Datenstelle] int, [SelbstSatz_2] real, [gueltig_ab] int,
 [IKKostentr] nvarchar(9), [Tarifbereich] nvarchar(2), [Sondertarif] nvarchar(3), [AbrgCode] nvarchar(2), [BerOpt] int, [Papierstelle] int)
GO
CREATE TABLE [dbo].[LogFile] ([Datum] datetime, [LogText] nvarchar(500), [Client] nvarchar(50))
GO
CREATE TABLE [dbo].[Nutzdaten] (
 [EDIFACT_Kennung] nvarchar(20), [EDIFACT_Version] nvarchar(20), [Abrechnungsart] nvarchar(20), [Abrg_Kennzeichen] nvarchar(20),
 [Leistungserbringer] nvarchar(20), [Abrechner] nvarchar(20), [Versnr_SLGA] nvarchar(20), [Versnr_SLLA] nvarchar(20), [Segm_0054] nvarchar(20),
 [Verarbschluessel] nvarchar(20), [Organisation] nvarchar(20), [Testindikator] nvarchar(20), [Abrechnungsmonat] nvarchar(20))
GO
CREATE TABLE [dbo].[Patienten] (
 [Satz_Nr] int IDENTITY(1,1) NOT NULL PRIMARY KEY, [Anrede] nvarchar(15), [Nachname] nvarchar(50), [Vorname] nvarchar(50), [geboren] datetime,
 [Strasse] nvarchar(50), [PLZ] nvarchar(5), [Ort] nvarchar(50), [Telefon] nvarchar(20), [Handy] nvarchar(20), [Status] nvarchar(4), [Frei] bit,
 [Kasse] nvarchar(9), [Bemerkung] nvarchar(200), [Mitgliedsnr] nvarchar(12), [Therapeut] smallint, [Rg_Empf] bit, [Anrede_2] nvarchar(15),
 [Nachname_2] nvarchar(50), [Vorname_2] nvarchar(50), [Strasse_2] nvarchar(50), [PLZ_2] nvarchar(5), [Ort_2] nvarchar(50), [Angehoer] nvarchar(20),
 [Ost_West] nvarchar(2), [IKKostentr] nvarchar(9), [befreit_ab] datetime, [befreit_lfd] datetime, [Indikation] nvarchar(12), [DiagSchl] nvarchar(12),
 [Geschlecht] nvarchar(1), [Anschreiben] nvarchar(100), [Anschreiben_2] nvarchar(100), [Telefon_2] nvarchar(20), [Handy_2] nvarchar(20),
 [EMail] nvarchar(100), [EMail_2] nvarchar(100), [Privatpatient] bit, [Reminder] int)
GO
CREATE TABLE [dbo].[PKartei] (
 [IDX] int IDENTITY(1,1) NOT NULL PRIMARY KEY, [IDX_Patient] int, [Datum] datetime, [Inhalt] nvarchar(max), [Planung] nvarchar(max), [HDZ] nvarchar(10),
 [Reserve_1] nvarchar(255), [Reserve_2] nvarchar(255), [Reserve_3] nvarchar(255), [Reserve_5] int, [Reserve_6] int)
GO
CREATE TABLE [dbo].[PrivRechng] (
 [IDX] int IDENTITY(1,1) NOT NULL PRIMARY KEY, [Rechng_Nr] int, [Rezept_Nr] int, [Rechng_Datum] datetime, [Anrede] nvarchar(15), [Name] nvarchar(50),
 [Vorname] nvarchar(50), [Strasse] nvarchar(50), [PLZ] nvarchar(5), [Ort] nvarchar(50), [Erzeugt] bit, [Gedruckt] bit, [Bezahlt] bit)
GO
CREATE TABLE [dbo].[PrivRechngLeistung] (
 [IDX] int IDENTITY(1,1) NOT NULL PRIMARY KEY, [Rechng_Nr] int, [Anzahl] int, [Leistung] nvarchar(5), [Beschreibung] nvarchar(150), [EPreis] money, [GPreis] money)
GO
CREATE TABLE [dbo].[Programme] ([IDX] int IDENTITY(1,1) NOT NULL PRIMARY KEY, [Name] nvarchar(50), [Pfad] nvarchar(255))
GO
CREATE TABLE [dbo].[Property] ([IDX] int IDENTITY(1,1) NOT NULL PRIMARY KEY, [IDX_Formulare] int, [Name] nvarchar(100), [LinkTo] nvarchar(255))
GO
CREATE TABLE [dbo].[Rechnung] (
 [IDX] int IDENTITY(1,1) NOT NULL PRIMARY KEY, [Nummer] bigint, [Eigner] int, [Typ] nvarchar(50), [Brutto] money, [Netto] money,
 [FilePath] nvarchar(255), [Verordng_IDX] int)
GO
CREATE TABLE [dbo].[Resource] (
 [IDX] int IDENTITY(1,1) NOT NULL PRIMARY KEY, [ResourceNr] int, [RaumNr] int, [Standort] int, [Beschreibung] nvarchar(100), [Reserve1] int, [Reserve2] nvarchar(100))
GO
CREATE TABLE [dbo].[smtpProfile] (
 [IDX] int IDENTITY(1,1) NOT NULL PRIMARY KEY, [User_IDX] int, [UserName] nvarchar(100), [Passwort] nvarchar(100), [Host] nvarchar(100), [Port] int,
 [Absender] nvarchar(100))
GO
CREATE TABLE [dbo].[Standorte] ([IDX] int IDENTITY(1,1) NOT NULL PRIMARY KEY, [Beschreibung] nvarchar(100))
GO
CREATE TABLE [dbo].[Startparameter] ([IDX] int NOT NULL PRIMARY KEY, [Parameter_Name] nvarchar(50), [Parameter_Value] nvarchar(50), [Parameter_Type] nvarchar(20))
GO
CREATE TABLE [dbo].[Termin] (
 [IDX] int IDENTITY(1,1) NOT NULL PRIMARY KEY, [Therapeut] int, [Datum] datetime, [Uhrzeit] datetime, [Behandlung_IDX] int, [Behandlung_2] bit,
 [Bemerkung] nvarchar(255), [Zugeordnet] bit, [Patient] int, [Subject] nvarchar(255), [Text] nvarchar(max), [Kategorie] int, [Standort] int,
 [Resource] int, [HMVTyp] int, [reminder] datetime, [alarm] datetime, [faktor] float DEFAULT 1)
GO
CREATE TABLE [dbo].[Textbausteine] ([IDX] int IDENTITY(1,1) NOT NULL PRIMARY KEY, [Kategorie] int, [Text] nvarchar(max))
GO
CREATE TABLE [dbo].[Textbausteine_Kategorie] ([IDX] int IDENTITY(1,1) NOT NULL PRIMARY KEY, [Kategorie] nvarchar(100))
GO
CREATE TABLE [dbo].[textbst] ([IDX] int IDENTITY(1,1) NOT NULL PRIMARY KEY, [kategorie] int, [text] nvarchar(max), [reserve] nvarchar(255))
GO
CREATE TABLE [dbo].[Verguetungssaetze_berechnungsoption] ([ID] int NOT NULL PRIMARY KEY, [berechnung] nvarchar(50))
GO
CREATE TABLE [dbo].[Verguetungssaetze_Fuer] ([Idx] int NOT NULL PRIMARY KEY, [Txt] nvarchar(50), [Eig_Anteil] bit, [Gueltig_Ab] datetime, [Gueltib_Bis] datetime)
GO
CREATE TABLE [dbo].[Verguetungssaetze_Kategorie] ([ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY, [Kategorie] nvarchar(50))
GO
CREATE TABLE [dbo].[Verguetungssaetze_Neu] (
 [Position] nvarchar(5) NOT NULL PRIMARY KEY, [Leistung] nvarchar(150), [Selbstbeteiligung] nvarchar(1), [AOK] real, [VDAK] real, [Sonstige] real,
 [Sonstige_1] real, [Sonstige_2] real, [Sonstige_3] real, [Privat_1] real, [Privat_2] real, [AOK_Alt] real, [VDAK_Alt] real, [Sonstige_Alt] real,
 [Sonstige_Alt_1] real, [Sonstige_Alt_2] real, [Sonstige_Alt_3] real, [Privat_1_Alt] real, [Privat_2_Alt] real, [Kategorie] smallint,
 [Dauer] smallint, [Wertstellung] smallint, [Zuordnung_HMK] smallint)
GO
CREATE TABLE [dbo].[VStatus] ([Status] int NOT NULL PRIMARY KEY, [StatusText] nvarchar(max))
GO
CREATE TABLE [dbo].[VFrei] ([Frei] bit NOT NULL PRIMARY KEY, [FreiText] nvarchar(max))
GO
CREATE TABLE [dbo].[VRechtskreis] ([rechtskreis] int NOT NULL PRIMARY KEY, [rechtskreisText] nvarchar(max))
GO
CREATE TABLE [dbo].[VBenTyp] ([BenTyp] nvarchar(20) NOT NULL PRIMARY KEY)
GO
CREATE TABLE [dbo].[VLEGruppe] ([Code] smallint NOT NULL PRIMARY KEY, [Beschreibung] nvarchar(100))
GO
CREATE TABLE [dbo].[VTarifbereich] ([Code] nvarchar(2) NOT NULL PRIMARY KEY, [Tarifbereich] nvarchar(50))
GO
CREATE TABLE [dbo].[vComboAnzeige] ([IDX] smallint NOT NULL PRIMARY KEY, [TXT] nvarchar(10))
GO
CREATE TABLE [dbo].[VFaktor] ([Bezeichnung] nvarchar(50) NOT NULL PRIMARY KEY, [Faktor] float)
GO
INSERT INTO [dbo].[DB_Version] ([DB_Version], [DB_Buildscript], [BLOBPath]) VALUES ('6.2', 'alge.sql', 'BLOB')
INSERT INTO [dbo].[Startparameter] ([IDX], [Parameter_Name], [Parameter_Value], [Parameter_Type]) VALUES (1, 'File_ID', '0', 'Integer')
INSERT INTO [dbo].[Startparameter] ([IDX], [Parameter_Name], [Parameter_Value], [Parameter_Type]) VALUES (2, 'Beleg_ID', '0', 'Integer')
INSERT INTO [dbo].[Startparameter] ([IDX], [Parameter_Name], [Parameter_Value], [Parameter_Type]) VALUES (3, 'PrivRechnungNummer', '1', 'Integer')
INSERT INTO [dbo].[Startparameter] ([IDX], [Parameter_Name], [Parameter_Value], [Parameter_Type]) VALUES (4, 'sicherungOk', 'False', 'Boolean')
INSERT INTO [dbo].[Startparameter] ([IDX], [Parameter_Name], [Parameter_Value], [Parameter_Type]) VALUES (5, 'Kvartal', '', 'String')
INSERT INTO [dbo].[Benutzer] ([BerTyp], [BerName1], [Vorname], [Anzeige], [Berechtigungen], [Zusatzoption], [BenStatus], [Pause], [PwdMd5], [Tagesupdate], [Kalenderfarbe])
 VALUES ('Praxisinhaber', 'Administrator', 'Admin', 1, '11111111', 25, 0, 0, 'FCF996EDB9B9D0E74E1DDAE7879FB6AC', 0, 'Automatisch')
INSERT INTO [dbo].[Verguetungssaetze_Fuer] ([Idx], [Txt], [Eig_Anteil]) VALUES (1, 'AOK', 1)
INSERT INTO [dbo].[Verguetungssaetze_Fuer] ([Idx], [Txt], [Eig_Anteil]) VALUES (2, 'Ersatzkassen (vdek)', 1)
INSERT INTO [dbo].[Verguetungssaetze_Fuer] ([Idx], [Txt], [Eig_Anteil]) VALUES (3, 'Sonstige Kassen', 1)
INSERT INTO [dbo].[Verguetungssaetze_Fuer] ([Idx], [Txt], [Eig_Anteil]) VALUES (4, 'Sonstige 1', 1)
INSERT INTO [dbo].[Verguetungssaetze_Fuer] ([Idx], [Txt], [Eig_Anteil]) VALUES (5, 'Sonstige 2', 1)
INSERT INTO [dbo].[Verguetungssaetze_Fuer] ([Idx], [Txt], [Eig_Anteil]) VALUES (6, 'Sonstige 3', 1)
INSERT INTO [dbo].[Verguetungssaetze_Fuer] ([Idx], [Txt], [Eig_Anteil]) VALUES (7, 'Privat 1', 0)
INSERT INTO [dbo].[Verguetungssaetze_Fuer] ([Idx], [Txt], [Eig_Anteil]) VALUES (8, 'Privat 2', 0)
INSERT INTO [dbo].[Textbausteine_Kategorie] ([Kategorie]) VALUES ('Diagnose')
INSERT INTO [dbo].[Textbausteine_Kategorie] ([Kategorie]) VALUES ('Befund')
INSERT INTO [dbo].[Verguetungssaetze_berechnungsoption] ([ID], [berechnung]) VALUES (0, 'Behandlungstage')
INSERT INTO [dbo].[Verguetungssaetze_berechnungsoption] ([ID], [berechnung]) VALUES (1, 'erster Behandlungstag')
INSERT INTO [dbo].[Verguetungssaetze_berechnungsoption] ([ID], [berechnung]) VALUES (2, 'Rezeptdatum')
INSERT INTO [dbo].[VStatus] ([Status], [StatusText]) VALUES (1, 'Mitglied')
INSERT INTO [dbo].[VStatus] ([Status], [StatusText]) VALUES (3, 'Familienversicherter')
INSERT INTO [dbo].[VStatus] ([Status], [StatusText]) VALUES (5, 'Rentner')
INSERT INTO [dbo].[VFrei] ([Frei], [FreiText]) VALUES (0, 'zuzahlungspflichtig')
INSERT INTO [dbo].[VFrei] ([Frei], [FreiText]) VALUES (1, 'zuzahlungsbefreit')
INSERT INTO [dbo].[VRechtskreis] ([rechtskreis], [rechtskreisText]) VALUES (1, 'West')
INSERT INTO [dbo].[VRechtskreis] ([rechtskreis], [rechtskreisText]) VALUES (9, 'Ost')
INSERT INTO [dbo].[VBenTyp] ([BenTyp]) VALUES ('Praxisinhaber')
INSERT INTO [dbo].[VBenTyp] ([BenTyp]) VALUES ('Therapeut')
INSERT INTO [dbo].[VBenTyp] ([BenTyp]) VALUES ('Verwaltung')
INSERT INTO [dbo].[VLEGruppe] ([Code], [Beschreibung]) VALUES (21, 'Masseur / Medizinischer Bademeister')
INSERT INTO [dbo].[VLEGruppe] ([Code], [Beschreibung]) VALUES (22, 'Krankengymnast / Physiotherapeut')
INSERT INTO [dbo].[VLEGruppe] ([Code], [Beschreibung]) VALUES (23, 'Logopäde / Sprachtherapeut')
INSERT INTO [dbo].[VLEGruppe] ([Code], [Beschreibung]) VALUES (25, 'Ergotherapeut')
INSERT INTO [dbo].[VLEGruppe] ([Code], [Beschreibung]) VALUES (26, 'Podologe')
INSERT INTO [dbo].[VTarifbereich] ([Code], [Tarifbereich]) VALUES ('00', 'Bundeseinheitlicher Tarif')
INSERT INTO [dbo].[VTarifbereich] ([Code], [Tarifbereich]) VALUES ('01', 'Baden-Württemberg')
INSERT INTO [dbo].[VTarifbereich] ([Code], [Tarifbereich]) VALUES ('02', 'Bayern')
INSERT INTO [dbo].[VTarifbereich] ([Code], [Tarifbereich]) VALUES ('03', 'Berlin Ost')
INSERT INTO [dbo].[VTarifbereich] ([Code], [Tarifbereich]) VALUES ('04', 'Bremen')
INSERT INTO [dbo].[VTarifbereich] ([Code], [Tarifbereich]) VALUES ('05', 'Hamburg')
INSERT INTO [dbo].[VTarifbereich] ([Code], [Tarifbereich]) VALUES ('06', 'Hessen')
INSERT INTO [dbo].[VTarifbereich] ([Code], [Tarifbereich]) VALUES ('07', 'Niedersachsen')
INSERT INTO [dbo].[VTarifbereich] ([Code], [Tarifbereich]) VALUES ('08', 'Nordrhein-Westfalen')
INSERT INTO [dbo].[VTarifbereich] ([Code], [Tarifbereich]) VALUES ('09', 'Rheinland-Pfalz')
INSERT INTO [dbo].[VTarifbereich] ([Code], [Tarifbereich]) VALUES ('10', 'Saarland')
INSERT INTO [dbo].[VTarifbereich] ([Code], [Tarifbereich]) VALUES ('11', 'Schleswig-Holstein')
INSERT INTO [dbo].[VTarifbereich] ([Code], [Tarifbereich]) VALUES ('12', 'Brandenburg')
INSERT INTO [dbo].[VTarifbereich] ([Code], [Tarifbereich]) VALUES ('13', 'Sachsen')
INSERT INTO [dbo].[VTarifbereich] ([Code], [Tarifbereich]) VALUES ('14', 'Sachsen-Anhalt')
INSERT INTO [dbo].[VTarifbereich] ([Code], [Tarifbereich]) VALUES ('15', 'Mecklenburg-Vorpommern')
INSERT INTO [dbo].[VTarifbereich] ([Code], [Tarifbereich]) VALUES ('16', 'Thüringen')
INSERT INTO [dbo].[VTarifbereich] ([Code], [Tarifbereich]) VALUES ('17', 'Berlin West')
INSERT INTO [dbo].[vComboAnzeige] ([IDX], [TXT]) VALUES (0, 'Nein')
INSERT INTO [dbo].[vComboAnzeige] ([IDX], [TXT]) VALUES (1, 'Ja')
INSERT INTO [dbo].[VFaktor] ([Bezeichnung], [Faktor]) VALUES ('Einzelbehandlung', 1.0)
INSERT INTO [dbo].[VFaktor] ([Bezeichnung], [Faktor]) VALUES ('Doppelbehandlung', 2.0)
INSERT INTO [dbo].[VFaktor] ([Bezeichnung], [Faktor]) VALUES ('halbe Behandlung', 0.5)
GO
