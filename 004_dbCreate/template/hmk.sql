-- Minezo remedy catalogue database (hmk): Heilmittelkatalog groups of the ergotherapy prescription (Muster 18),
-- the remedies they name, and a few ICD-10-GM codes. Run it with sqlcmd -i hmk.sql; hmkConnectionString names it.
USE [master]
GO
CREATE DATABASE [hmk]
GO
USE [hmk]
GO
CREATE TABLE [dbo].[hmk] (
 [IDX] int IDENTITY(1,1) NOT NULL PRIMARY KEY, [kategorie] int, [kapitel] tinyint, [kapiteltext] nvarchar(200), [gruppe] nvarchar(200),
 [gruppe_text] nvarchar(200), [gruppe_erlauterung] nvarchar(200), [leitsymptomatik] int, [leitsymptomatik_text] nvarchar(200),
 [h_vorrangig_1] nvarchar(200), [h_vorrangig_2] nvarchar(200), [h_vorrangig_3] nvarchar(200), [h_optional] nvarchar(200), [h_ergaenzend] nvarchar(200),
 [E_max] int, [F_max] int, [G_max] int, [freq_min] int, [freq_max] int)
GO
CREATE TABLE [dbo].[Heilmittel] ([IDX] int IDENTITY(1,1) NOT NULL PRIMARY KEY, [bemerkung] nvarchar(200), [heilmittel] nvarchar(50), [heilmittel_text] nvarchar(255))
GO
CREATE TABLE [dbo].[ICD10N] (
 [Param1] int, [Param2] nvarchar(5), [Param3] nvarchar(5), [Param4_Kapitel] int, [Param5_Gruppe] nvarchar(10), [Param6] nvarchar(10),
 [Param7] nvarchar(10), [Param8] nvarchar(10), [Param9_Titel] nvarchar(200), [Param10_Text] nvarchar(200), [Param11_Text] nvarchar(200),
 [Param12_Text] nvarchar(200), [Param13] nvarchar(10), [Param14] nvarchar(10), [Param15] nvarchar(10), [Param16] nvarchar(10), [Param17] nvarchar(10),
 [Param18] nvarchar(10), [Param19] nvarchar(10), [Param20] nvarchar(10), [Param21] nvarchar(10), [Param22] nvarchar(10), [Param23] nvarchar(10),
 [Param24] nvarchar(10), [Param25] nvarchar(10), [Param26] nvarchar(10), [Param27] nvarchar(10), [Param28] nvarchar(10), [Param29] nvarchar(10),
 [Param30] nvarchar(10), [IDX] int IDENTITY(1,1) NOT NULL PRIMARY KEY)
GO
INSERT INTO [dbo].[Heilmittel] ([bemerkung], [heilmittel], [heilmittel_text]) VALUES ('', 'Motorisch-funktionelle Behandlung', 'Behandlung krankheitsbedingter Störungen der motorischen Funktionen')
INSERT INTO [dbo].[Heilmittel] ([bemerkung], [heilmittel], [heilmittel_text]) VALUES ('', 'Sensomotorisch-perzeptive Behandlung', 'Behandlung krankheitsbedingter Störungen der sensomotorischen und perzeptiven Funktionen')
INSERT INTO [dbo].[Heilmittel] ([bemerkung], [heilmittel], [heilmittel_text]) VALUES ('', 'Hirnleistungstraining', 'Hirnleistungstraining / neuropsychologisch orientierte Behandlung')
INSERT INTO [dbo].[Heilmittel] ([bemerkung], [heilmittel], [heilmittel_text]) VALUES ('', 'Psychisch-funktionelle Behandlung', 'Behandlung krankheitsbedingter Störungen der psychosozialen und sozioemotionalen Funktionen')
INSERT INTO [dbo].[Heilmittel] ([bemerkung], [heilmittel], [heilmittel_text]) VALUES ('ergänzend', 'Thermische Anwendungen', 'Wärme- oder Kältetherapie')
INSERT INTO [dbo].[hmk] ([kategorie], [kapitel], [kapiteltext], [gruppe], [gruppe_text], [gruppe_erlauterung], [leitsymptomatik], [leitsymptomatik_text],
 [h_vorrangig_1], [h_vorrangig_2], [h_vorrangig_3], [h_optional], [h_ergaenzend], [E_max], [F_max], [G_max], [freq_min], [freq_max])
 VALUES (18, 1, 'Erkrankungen der Stütz- und Bewegungsorgane', 'SB1', 'Erkrankungen der Wirbelsäule, Gelenke und Extremitäten mit motorisch-funktionellen Schädigungen',
 'z.B. nach Frakturen, Operationen, Amputationen, bei rheumatischen Erkrankungen', 1, 'Schädigung der Bewegungsfunktionen',
 'Motorisch-funktionelle Behandlung', '', '', '', 'Thermische Anwendungen', 10, 10, 30, 1, 3)
INSERT INTO [dbo].[hmk] ([kategorie], [kapitel], [kapiteltext], [gruppe], [gruppe_text], [gruppe_erlauterung], [leitsymptomatik], [leitsymptomatik_text],
 [h_vorrangig_1], [h_vorrangig_2], [h_vorrangig_3], [h_optional], [h_ergaenzend], [E_max], [F_max], [G_max], [freq_min], [freq_max])
 VALUES (18, 2, 'Erkrankungen des Nervensystems', 'EN1', 'ZNS-Erkrankungen (Gehirn) / Entwicklungsstörungen',
 'z.B. Schlaganfall, Schädel-Hirn-Trauma, Morbus Parkinson, Multiple Sklerose, infantile Zerebralparese', 1,
 'Schädigung der motorischen, sensorischen, sensomotorischen und/oder neuropsychologischen Funktionen',
 'Motorisch-funktionelle Behandlung', 'Sensomotorisch-perzeptive Behandlung', 'Hirnleistungstraining', 'Psychisch-funktionelle Behandlung', 'Thermische Anwendungen', 10, 10, 40, 1, 3)
INSERT INTO [dbo].[hmk] ([kategorie], [kapitel], [kapiteltext], [gruppe], [gruppe_text], [gruppe_erlauterung], [leitsymptomatik], [leitsymptomatik_text],
 [h_vorrangig_1], [h_vorrangig_2], [h_vorrangig_3], [h_optional], [h_ergaenzend], [E_max], [F_max], [G_max], [freq_min], [freq_max])
 VALUES (18, 2, 'Erkrankungen des Nervensystems', 'EN2', 'ZNS-Erkrankungen (Rückenmark) / Neuromuskuläre Erkrankungen',
 'z.B. Querschnittlähmung, Amyotrophe Lateralsklerose, Poliomyelitis', 1, 'Schädigung der motorischen und sensomotorischen Funktionen',
 'Motorisch-funktionelle Behandlung', 'Sensomotorisch-perzeptive Behandlung', '', '', 'Thermische Anwendungen', 10, 10, 40, 1, 3)
INSERT INTO [dbo].[hmk] ([kategorie], [kapitel], [kapiteltext], [gruppe], [gruppe_text], [gruppe_erlauterung], [leitsymptomatik], [leitsymptomatik_text],
 [h_vorrangig_1], [h_vorrangig_2], [h_vorrangig_3], [h_optional], [h_ergaenzend], [E_max], [F_max], [G_max], [freq_min], [freq_max])
 VALUES (18, 2, 'Erkrankungen des Nervensystems', 'EN3', 'Periphere Nervenläsionen / Muskelerkrankungen',
 'z.B. Plexusläsion, Polyneuropathie, Muskeldystrophie', 1, 'Schädigung der motorischen und sensorischen Funktionen',
 'Motorisch-funktionelle Behandlung', 'Sensomotorisch-perzeptive Behandlung', '', '', 'Thermische Anwendungen', 10, 10, 40, 1, 3)
INSERT INTO [dbo].[hmk] ([kategorie], [kapitel], [kapiteltext], [gruppe], [gruppe_text], [gruppe_erlauterung], [leitsymptomatik], [leitsymptomatik_text],
 [h_vorrangig_1], [h_vorrangig_2], [h_vorrangig_3], [h_optional], [h_ergaenzend], [E_max], [F_max], [G_max], [freq_min], [freq_max])
 VALUES (18, 3, 'Psychische Störungen', 'PS4', 'Dementielle Syndrome', 'z.B. Alzheimer-Demenz, vaskuläre Demenz', 1,
 'Schädigung der kognitiven Funktionen und der Orientierung', 'Hirnleistungstraining', 'Psychisch-funktionelle Behandlung', '', '', '', 10, 10, 40, 1, 3)
INSERT INTO [dbo].[ICD10N] ([Param1], [Param2], [Param3], [Param4_Kapitel], [Param5_Gruppe], [Param6], [Param7], [Param8], [Param9_Titel], [Param10_Text], [Param11_Text])
 VALUES (4, 'T', 'X', 5, 'F00', 'F01.9', 'F01.9', 'F019', 'Vaskuläre Demenz, nicht näher bezeichnet', 'Vaskuläre Demenz', 'Vaskuläre Demenz, nicht näher bezeichnet')
INSERT INTO [dbo].[ICD10N] ([Param1], [Param2], [Param3], [Param4_Kapitel], [Param5_Gruppe], [Param6], [Param7], [Param8], [Param9_Titel], [Param10_Text], [Param11_Text])
 VALUES (4, 'T', 'X', 6, 'G35', 'G35.0', 'G35.0', 'G350', 'Erstmanifestation einer multiplen Sklerose', 'Multiple Sklerose [Encephalomyelitis disseminata]', 'Erstmanifestation einer multiplen Sklerose')
INSERT INTO [dbo].[ICD10N] ([Param1], [Param2], [Param3], [Param4_Kapitel], [Param5_Gruppe], [Param6], [Param7], [Param8], [Param9_Titel], [Param10_Text], [Param11_Text])
 VALUES (4, 'T', 'X', 6, 'G80', 'G81.9', 'G81.9', 'G819', 'Hemiparese und Hemiplegie, nicht näher bezeichnet', 'Hemiparese und Hemiplegie', 'Hemiparese und Hemiplegie, nicht näher bezeichnet')
INSERT INTO [dbo].[ICD10N] ([Param1], [Param2], [Param3], [Param4_Kapitel], [Param5_Gruppe], [Param6], [Param7], [Param8], [Param9_Titel], [Param10_Text], [Param11_Text])
 VALUES (4, 'T', 'X', 9, 'I60', 'I63.9', 'I63.9', 'I639', 'Hirninfarkt, nicht näher bezeichnet', 'Hirninfarkt', 'Hirninfarkt, nicht näher bezeichnet')
INSERT INTO [dbo].[ICD10N] ([Param1], [Param2], [Param3], [Param4_Kapitel], [Param5_Gruppe], [Param6], [Param7], [Param8], [Param9_Titel], [Param10_Text], [Param11_Text])
 VALUES (4, 'T', 'X', 13, 'M15', 'M17.1', 'M17.1', 'M171', 'Sonstige primäre Gonarthrose', 'Gonarthrose [Arthrose des Kniegelenkes]', 'Sonstige primäre Gonarthrose')
GO
