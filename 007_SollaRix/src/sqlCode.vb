''' <summary>
''' Holds SQL text as public module-level strings, all filled once by the module constructor before
''' any member is first used. Two of the queries end in an open "column =" comparison, so the caller
''' must append a key value before executing them. The table-creation script defines the
''' billing-status table that the per-prescription query reads back.
''' </summary>
Module sqlCode
    ''' <summary>
    ''' Each string is empty until the constructor below has run, and the constructor only assigns
    ''' text; nothing here opens a connection or executes anything.
    ''' </summary>
    Public sqlCommand As String, aDataSQL As String, CreateTable_P1 As String, sqlSelectKasse As String

    Sub New()
        ' Selects treatment rows that are released (freigegeben = 1) and not yet billed
        ' (abgerechnet = 0). The inner join on Patient = Satz_Nr drops treatments with no matching
        ' patient. The left join on Eigentuemer = lfdnr keeps rows without a matching user and
        ' returns Nothing for that Vorname. Status and Bemerkung are qualified with the table
        ' name, and the result holds two columns named Vorname, one from Patienten and one from
        ' Benutzer.
        sqlCommand = <sql>
                                   SELECT  [IDX]
                                  ,[Patient]
                                  ,[Arzt]
                                  ,[Rezept_Datum]
                                  ,[Rezept_Link]
                                  ,[Soziale_Einrichtung]
                                  ,[Arztbericht]
                                  ,[Arztbericht_Link]
                                  ,[Indikationsschluessel]
                                  ,[ICD]
                                  ,[Diagnose]
                                  ,[Anzahl]
                                  ,[Hausbesuch]
                                  ,[Entfernung]
                                  ,[Erstverordnung]
                                  ,[Befund]
                                  ,[Behandl_1_Schl]
                                  ,[Behandl_2_Schl]
                                  ,[Hausbesuch_Schl]
                                  ,[freigegeben]
                                  ,[abgerechnet]
                                  ,[selbstzahler]
                                  ,[auserhalbRegelfall]
                                  ,[Behandlungsbegin]
                                  ,[Gruppentherapie]
                                  ,[Unfall]
                                  ,[BVG]
                                  ,[HMVTyp]
                                  ,[Eigentuemer]
                                  ,[Zuzahlungsbefreit]
                                  ,[ALGE].[dbo].[Behandlungen_ERGO_64].[Status]
                                  ,[ALGE].[dbo].[Behandlungen_ERGO_64].[Bemerkung]
                                  ,[IKUnfallverstraeger]
                                  ,[Unfalltag]
	                               -- aus Patienten
                                  ,                              [ALGE].[dbo].[Patienten].Nachname
                                  ,                              [ALGE].[dbo].[Patienten].Vorname
                                  ,                              [ALGE].[dbo].[Patienten].Therapeut
	                              -- aus Benutzer
	                             ,[ALGE].[dbo].[Benutzer].Vorname
                              FROM [ALGE].[dbo].[Behandlungen_ERGO_64]
                              INNER JOIN [ALGE].[dbo].[Patienten] ON [ALGE].[dbo].[Behandlungen_ERGO_64].Patient = [ALGE].[dbo].[Patienten].Satz_Nr 
                              LEFT JOIN [ALGE].[dbo].[Benutzer] ON [ALGE].[dbo].[Behandlungen_ERGO_64].Eigentuemer = [ALGE].[dbo].[Benutzer].lfdnr 
                              WHERE freigegeben = 1 and [abgerechnet] = 0
                               </sql>.Value


        ' Ends with "Verordnung_IDX = ", so the caller appends a prescription IDX, for example 42,
        ' giving "... where Verordnung_IDX = 42". Without it, the statement is incomplete SQL.
        aDataSQL = <sql>
                                    SELECT  [IDX]
                                  ,[Verordnung_IDX]
                                  ,[Fertig_Behandelt]
                                  ,[Versendet]
                                  ,[Abrechng_Jahr]
                                  ,[Abrechng_Monat]
                                  ,[Ruecklaufer]
                                  ,[Rueck_Jahr]
                                  ,[Rueck_Monat]
                                  ,[Erneut_Versendet]
                                  ,[Erneut_Versendet_Jahr]
                                  ,[Erneut_Versendet_Monat]
                                  ,[Ausbezahlt]
                                  ,[Kommentar]
                              FROM [ALGE].[dbo].[P1_CYVABEX_Abrechnung] where Verordnung_IDX = 
                                </sql>.Value

        ' Creates the table that aDataSQL reads. IDX is an identity starting at 1 and stepping by
        ' 1, so inserts must not supply it. The month columns are nvarchar(50) text, which matches
        ' names like those from getMonth(Integer), while the year columns are int. The table name
        ' uses only [dbo] without ALGE, so it is created in the connection's current database. The
        ' other queries name ALGE explicitly.
        CreateTable_P1 = <sql>

                                     
                                        /****** Object:  Table [dbo].[P1_CYVABEX_Abrechnung]    Script Date: 08.01.2019 08:59:15 ******/
                                        SET ANSI_NULLS ON
                                        
                                        SET QUOTED_IDENTIFIER ON
                                       
                                        CREATE TABLE [dbo].[P1_CYVABEX_Abrechnung](
	                                        [IDX] [bigint] IDENTITY(1,1) NOT NULL,
	                                        [Verordnung_IDX] [bigint] NOT NULL,
	                                        [Fertig_Behandelt] [int] NULL,
	                                        [Versendet] [int] NULL,
	                                        [Abrechng_Jahr] [int] NULL,
	                                        [Abrechng_Monat] [nvarchar](50) NULL,
	                                        [Ruecklaufer] [int] NULL,
	                                        [Rueck_Jahr] [int] NULL,
	                                        [Rueck_Monat] [nvarchar](50) NULL,
	                                        [Erneut_Versendet] [int] NULL,
	                                        [Erneut_Versendet_Jahr] [int] NULL,
	                                        [Erneut_Versendet_Monat] [nvarchar](50) NULL,
	                                        [Ausbezahlt] [nvarchar](50) NULL,
	                                        [Kommentar] [nvarchar](max) NULL,
                                         CONSTRAINT [PK_P1_CYVABEX_Abrechnung] PRIMARY KEY CLUSTERED 
                                        (
	                                        [IDX] ASC
                                        )WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]
                                        ) ON [PRIMARY] TEXTIMAGE_ON [PRIMARY]

                                       
                                   </sql>.Value


        ' Returns a patient's Kasse number and Kassenname once the caller appends a Satz_Nr. A
        ' patient whose Kasse has no matching Kassennr in Krankenkassen yields no row because of
        ' the inner join.
        sqlSelectKasse = <sql>
                                SELECT  [Kasse],[ALGE].[dbo].[Krankenkassen].Kassenname 
                                  FROM [ALGE].[dbo].[Patienten]
                                  INNER JOIN [ALGE].[dbo].[Krankenkassen] ON [ALGE].[dbo].[Krankenkassen].Kassennr = [ALGE].[dbo].[Patienten].Kasse
                                  Where Satz_Nr = 
                                   </sql>.Value
    End Sub

End Module
