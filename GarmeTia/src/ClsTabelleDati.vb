''' <summary>
''' Builds in-memory DataTables of bracket data keyed by start date. These are tax-rate bands with
''' their accrued tax, and three deduction tables whose rows carry an income range, an amount and a
''' minimum. The constructor defines every column first and then fills each table from parallel
''' literal arrays, so the content is fixed once the object exists. Each band table comes with a
''' one-column table of its distinct start dates, and the band rows repeat one of those dates in
''' DataInizio, so a date from the list selects the bands that share it. The deduction band tables
''' also carry a DataFine closing each period.
''' </summary>
Public Class ClsTabelleDati

    ''' <summary>
    ''' Rate bands, one row per income band, grouped by DataInizio; ImpostaMassima holds the tax
    ''' already due on all lower bands with the same date.
    ''' </summary>
    Public TabAliquoteIrpef As New DataTable("TabAliquoteIrpef")
    ''' <summary>
    ''' Distinct start dates of the rate-band sets, one row per date, in the ascending order they
    ''' are loaded.
    ''' </summary>
    Public TabDateIrpef As New DataTable("TabDateIrpef")

    'Variabili dell'oggetto che non sono implementate mediante le Property
    Friend TabDateDetrazioniLavoroPensionato As New DataTable
    ''' <summary>
    ''' Distinct start dates of the employee deduction bands; each deduction band table below is
    ''' matched by DataInizio with the date table of the same kind.
    ''' </summary>
    Friend TabDateDetrazioniLavoroDipendente As New DataTable
    ''' <summary>
    ''' Pensioner deduction bands: each row is an income range from ImportoIniziale to
    ''' ImportoFinale, valid from DataInizio to DataFine, with its amount and DetrazioneMinima.
    ''' </summary>
    Friend TabDetrazioniLavoroPensionato As New DataTable
    Friend TabDetrazioniLavoroDipendente As New DataTable

    ''' <summary>
    ''' Distinct start dates of the spouse deduction bands held in TabDetrazioniConiuge.
    ''' </summary>
    Friend TabDateDetrazioniConiuge As New DataTable
    Friend TabDetrazioniConiuge As New DataTable

    'riempimento della tabella

    Public Sub New()

        ' CreaTabella must run before any loader, because the loaders write cells by column name
        ' and the indexer throws for a column that does not exist yet.
        CreaTabella()
        CaricaDatiTabellaIrpef()

        ' Each deduction loader writes only its own pair of tables, so their order among
        ' themselves does not matter.
        CaricaDetrazioniPensionato()
        CaricaDetrazioniDipendente()
        CaricaDetrazioniConiuge()

    End Sub

    ''' <summary>
    ''' Defines the schema only; every table stays empty until the loaders run. Columns are typed,
    ''' so values assigned later are converted to these types or rejected.
    ''' </summary>
    Private Sub CreaTabella()

        ' The date tables carry only DataInizio; the band tables repeat that column so each band
        ' can be matched to one date.
        TabDateIrpef.Columns.Add("DataInizio", Type.GetType("System.DateTime"))


        With TabAliquoteIrpef

            .Columns.Add("DataInizio", Type.GetType("System.DateTime"))
            .Columns.Add("ImportoIniziale", Type.GetType("System.Decimal"))
            .Columns.Add("ImportoFinale", Type.GetType("System.Decimal"))
            .Columns.Add("Percentuale", Type.GetType("System.Single"))
            .Columns.Add("ImpostaMassima", Type.GetType("System.Decimal"))

        End With


        TabDateDetrazioniLavoroDipendente.Columns.Add("DataInizio", Type.GetType("System.DateTime"))
        With TabDetrazioniLavoroDipendente

            .Columns.Add("DataInizio", Type.GetType("System.DateTime"))
            .Columns.Add("DataFine", Type.GetType("System.DateTime"))
            .Columns.Add("ImportoIniziale", Type.GetType("System.Decimal"))
            .Columns.Add("ImportoFinale", Type.GetType("System.Decimal"))
            .Columns.Add("ImportoDetrazione", Type.GetType("System.Decimal"))
            .Columns.Add("DetrazioneMinima", Type.GetType("System.Decimal"))

        End With

        TabDateDetrazioniLavoroPensionato.Columns.Add("DataInizio", Type.GetType("System.DateTime"))
        With TabDetrazioniLavoroPensionato
            .Columns.Add("DataInizio", Type.GetType("System.DateTime"))
            .Columns.Add("DataFine", Type.GetType("System.DateTime"))
            .Columns.Add("ImportoIniziale", Type.GetType("System.Decimal"))
            .Columns.Add("ImportoFinale", Type.GetType("System.Decimal"))
            .Columns.Add("ImportoDetrazione", Type.GetType("System.Decimal"))
            .Columns.Add("DetrazioneMinima", Type.GetType("System.Decimal"))
        End With

        TabDateDetrazioniConiuge.Columns.Add("DataInizio", Type.GetType("System.DateTime"))
        With TabDetrazioniConiuge

            .Columns.Add("DataInizio", Type.GetType("System.DateTime"))
            .Columns.Add("DataFine", Type.GetType("System.DateTime"))
            .Columns.Add("ImportoIniziale", Type.GetType("System.Decimal"))
            .Columns.Add("ImportoFinale", Type.GetType("System.Decimal"))
            .Columns.Add("ImportoDetrazione", Type.GetType("System.Decimal"))
            .Columns.Add("DetrazioneMinima", Type.GetType("System.Decimal"))

        End With

    End Sub

    Private Sub CaricaDatiTabellaIrpef()

        ' One entry per rate-band set, matching the distinct values of ArDateTassePercentuali in
        ' the same order.
        Dim ArDateIrpef() As Date = { _
        #1/1/1994#, _
        #4/1/1996#, _
        #1/1/1997#, _
        #1/1/1998#, _
        #1/1/2000#, _
        #1/1/2001#, _
        #1/1/2002#, _
        #1/1/2003#, _
        #1/1/2005#, _
        #1/1/2007#, _
        #1/1/2022#, _
        #1/1/2024# _
        }

        'data di inizio validitá di ciascuna riga della tabella delle percentuali
        Dim ArDateTassePercentuali() As Date = { _
        ArDateIrpef(0), ArDateIrpef(0), ArDateIrpef(0), ArDateIrpef(0), ArDateIrpef(0), ArDateIrpef(0), _
        #4/1/1996#, #4/1/1996#, #4/1/1996#, #4/1/1996#, #4/1/1996#, #4/1/1996#, _
        #1/1/1997#, #1/1/1997#, #1/1/1997#, #1/1/1997#, #1/1/1997#, #1/1/1997#, _
        #1/1/1998#, #1/1/1998#, #1/1/1998#, #1/1/1998#, #1/1/1998#, _
        #1/1/2000#, #1/1/2000#, #1/1/2000#, #1/1/2000#, #1/1/2000#, _
        #1/1/2001#, #1/1/2001#, #1/1/2001#, #1/1/2001#, #1/1/2001#, _
        #1/1/2002#, #1/1/2002#, #1/1/2002#, #1/1/2002#, #1/1/2002#, _
        #1/1/2003#, #1/1/2003#, #1/1/2003#, #1/1/2003#, #1/1/2003#, _
        #1/1/2005#, #1/1/2005#, #1/1/2005#, #1/1/2005#, _
        #1/1/2007#, #1/1/2007#, #1/1/2007#, #1/1/2007#, #1/1/2007#, _
        #1/1/2022#, #1/1/2022#, #1/1/2022#, #1/1/2022#, _
        #1/1/2024#, #1/1/2024#, #1/1/2024# _
        }

        'limite massimo e minimo di reddito per determinare la percentuale di imposta
        Dim ArImportoIniziale() As Decimal = { _
        0, 7200001, 14400001, 30000001, 60000001, 150000001, _
        0, 7200001, 14400001, 30000001, 60000001, 150000001, _
        0, 7200001, 14400001, 30000001, 60000001, 150000001, _
        0, 15000001, 30000001, 60000001, 135000001, _
        0, 20000001, 30000001, 60000001, 135000001, _
        0, 20000001, 30000001, 60000001, 135000001, _
        0, 10329.151D, 15493.701D, 30987.421D, 69721.691D, _
        0, 15000.01D, 29000.01D, 32600.01D, 70000.01D, _
        0, 26000.01D, 33500.01D, 100000.01D, _
        0, 15000.01D, 28000.01D, 55000.01D, 75000.01D, _
        0, 15000.01D, 28000.01D, 50000.01D, _
        0, 28000.01D, 50000 _
        }

        ' Upper bound of each band, index-aligned with ArImportoIniziale; every set ends with
        ' 1000000000 as the ceiling of its top band.
        Dim ArImportoFinale() As Decimal = { _
        7200000, 14400000, 30000000, 60000000, 150000000, 1000000000, _
        7200001, 14400001, 30000001, 60000001, 150000001, 1000000000, _
        7200001, 14400001, 30000001, 60000001, 150000001, 1000000000, _
        15000001, 30000001, 60000001, 135000001, 1000000000, _
        20000001, 30000001, 60000001, 135000001, 1000000000, _
        20000001, 30000001, 60000001, 135000001, 1000000000, _
        10329.15D, 15493.7D, 30987.42D, 69721.69D, 1000000000, _
        15000, 29000, 32600, 70000, 1000000000, _
        26000, 33500, 100000, 1000000000, _
        15000, 28000, 55000, 75000, 1000000000, _
        15000, 28000, 50000, 1000000000, _
        28000, 50000, 1000000000 _
        }

        'percentuale di imposta da applicare a seconda del reddito.
        Dim ArPercentuale() As String = { _
        10, 22, 27, 34, 41, 46, _
        10, 22, 27, 34, 41, 46, _
        10, 22, 27, 34, 41, 46, _
        18.5, 26.5, 33.5, 39.5, 45.5, _
        18.5, 25.5, 33.5, 39.5, 45.5, _
        18, 24, 32, 39, 45, _
        18, 24, 32, 39, 45, _
        23, 29, 31, 39, 45, _
        23, 33, 39, 43, _
        23, 27, 38, 41, 43, _
        23, 25, 35, 43, _
        23, 35, 43 _
        }

        ' Tax already accrued at the start of each band: the lower bands taxed at their rates and
        ' summed. For the 2024 set, 28000 at 23% gives 6440, and 6440 plus 22000 at 35% gives
        ' 14140; for 1994, 7200000 at 10% gives 720000. Every set starts at 0.
        Dim ArImpostaMassima() As String = { _
        0, 720000, 2304000, 6516000, 16716000, 53616000, _
        0, 720000, 2304000, 6516000, 16716000, 53616000, _
        0, 720000, 2304000, 6516000, 16716000, 53616000, _
        0, 2775000, 6750000, 16800000, 46425000, _
        0, 3700000, 6250000, 16300000, 45925000, _
        0, 3600000, 6000000, 15600000, 44850000, _
        0, 1859, 3099, 8057, 23163, _
        0, 3450, 7510, 8626, 23212, _
        0, 5980, 8455, 34390, _
        0, 3450, 6960, 17220, 25420, _
        0, 3450, 6700, 14400, _
        0, 6440, 14140.0 _
        }

        'inserimento delle date di inizio
        For Each Data As Date In ArDateIrpef

            ' One row per entry of ArDateIrpef, so TabDateIrpef gets 12 rows.
            Dim Riga As DataRow = TabDateIrpef.NewRow
            Riga("DataInizio") = Data
            TabDateIrpef.Rows.Add(Riga)

        Next

        ' The 59 entries of ArImportoIniziale set the loop length, so the other four arrays must
        ' be index-aligned with it or the read throws IndexOutOfRangeException.
        For i As Integer = 0 To Linq.Enumerable.Count(ArImportoIniziale) - 1

            Dim Riga As DataRow = TabAliquoteIrpef.NewRow
            Riga("DataInizio") = ArDateTassePercentuali(i)
            Riga("ImportoIniziale") = ArImportoIniziale(i)
            Riga("ImportoFinale") = ArImportoFinale(i)
            Riga("Percentuale") = ArPercentuale(i)
            Riga("ImpostaMassima") = ArImpostaMassima(i)
            TabAliquoteIrpef.Rows.Add(Riga)

        Next

    End Sub

    ''' <summary>
    ''' Same pattern as the rate loader: three validity periods are expanded into per-band start and
    ''' end dates, then one row is added per band.
    ''' </summary>
    Private Sub CaricaDetrazioniPensionato()

        Dim ArDateInizio() As Date = { _
            #1/1/2007#, _
            #1/1/2010#, _
            #1/1/2022# _
            }

        ' Each period ends the day before the next begins; the last end, in year 3000, leaves the
        ' newest period open.
        Dim ArDateFine() As Date = { _
        #12/31/2009#, _
        #12/31/2021#, _
        #1/1/3000# _
        }
        ' Repeats each period's dates once per band: 2 bands for the first period, 4 for the
        ' second and 5 for the third, 11 in all, matching the amount arrays.
        Dim ArDataInizio() As Date = { _
        ArDateInizio(0), ArDateInizio(0), _
        ArDateInizio(1), ArDateInizio(1), ArDateInizio(1), ArDateInizio(1), _
        ArDateInizio(2), ArDateInizio(2), ArDateInizio(2), ArDateInizio(2), ArDateInizio(2) _
        }
        Dim ArDataFine() As Date = { _
        ArDateFine(0), ArDateFine(0), _
        ArDateFine(1), ArDateFine(1), ArDateFine(1), ArDateFine(1), _
        ArDateFine(2), ArDateFine(2), ArDateFine(2), ArDateFine(2), ArDateFine(2) _
        }
        Dim ImportoIniziale() As Decimal = _
{0, 7500, 0, 7500, 15000, 55000, 0, 3100, 8500, 28000, 50000}
        Dim ImportoFinale() As Decimal = _
        {7500, 55000, 7500, 15000, 55000, 1000000, 3100, 8500, 28000, 50000, 1000000}
        Dim Dettrazione() As Decimal = _
        {1725, 1725, 9, 470, 1255, 0, 0, 1955, 1255, 700, 0}
        Dim DetrazioneMinima() As Decimal = _
        {0, 0, 1725, 1255, 0, 0, 713, 713, 700, 0, 0}

        ' One date row per period, three in all.
        For Each Data As Date In ArDateInizio

            Dim Riga As DataRow = TabDateDetrazioniLavoroPensionato.NewRow
            Riga("DataInizio") = Data
            TabDateDetrazioniLavoroPensionato.Rows.Add(Riga)

        Next

        ' The count of ImportoIniziale drives the loop, so all five other per-band arrays need 11
        ' entries in the same order.
        For i As Integer = 0 To Linq.Enumerable.Count(ImportoIniziale) - 1

            Dim Riga As DataRow = TabDetrazioniLavoroPensionato.NewRow
            Riga("DataInizio") = ArDataInizio(i)
            Riga("DataFine") = ArDataFine(i)

            Riga("ImportoIniziale") = ImportoIniziale(i)
            Riga("ImportoFinale") = ImportoFinale(i)
            Riga("ImportoDetrazione") = Dettrazione(i)
            Riga("DetrazioneMinima") = DetrazioneMinima(i)

            TabDetrazioniLavoroPensionato.Rows.Add(Riga)


        Next
    End Sub

    ''' <summary>
    ''' Two periods split at the start of 2022, expanded below into 5 and 4 bands.
    ''' </summary>
    Private Sub CaricaDetrazioniDipendente()

        Dim ArDateInizio() As Date = { _
            #1/1/2007#, _
            #1/1/2022# _
            }

        ' The second period ends in year 3000, so it stays open.
        Dim ArDateFine() As Date = { _
        #12/31/2021#, _
        #1/1/3000# _
        }

        Dim ArDataInizio() As Date = { _
        ArDateInizio(0), ArDateInizio(0), ArDateInizio(0), ArDateInizio(0), ArDateInizio(0), _
        ArDateInizio(1), ArDateInizio(1), ArDateInizio(1), ArDateInizio(1) _
        }
        Dim ArDataFine() As Date = { _
        ArDateFine(0), ArDateFine(0), ArDateFine(0), ArDateFine(0), ArDateFine(0), _
        ArDateFine(1), ArDateFine(1), ArDateFine(1), ArDateFine(1) _
        }

        ' Within each period the bands chain: each ImportoFinale equals the next ImportoIniziale,
        ' e.g. 3000 ends the first band and starts the second.
        Dim ImportoIniziale() As Decimal = _
{0, 3000, 8000, 15000, 55000, 0, 15000, 28000, 50000}
        Dim ImportoFinale() As Decimal = _
        {3000, 8000, 15000, 55000, 10000000, 15000, 28000, 50000, 10000000}
        Dim Dettrazione() As Decimal = _
        {0, 1840, 1338, 1338, 0, 1880, 1190, 1910, 0}
        ' One entry per band of ImportoIniziale.
        Dim DetrazioneMinima() As Decimal = _
            {690, 690, 0, 0, 0, 0, 1910, 0, 0}


        ' Two date rows, one per period.
        For Each Data As Date In ArDateInizio

            Dim Riga As DataRow = TabDateDetrazioniLavoroDipendente.NewRow
            Riga("DataInizio") = Data
            TabDateDetrazioniLavoroDipendente.Rows.Add(Riga)

        Next

        ' Nine rows, taken from the count of ImportoIniziale, which every other per-band array
        ' must match index for index.
        For i As Integer = 0 To Linq.Enumerable.Count(ImportoIniziale) - 1

            Dim Riga As DataRow = TabDetrazioniLavoroDipendente.NewRow
            Riga("DataInizio") = ArDataInizio(i)
            Riga("DataFine") = ArDataFine(i)

            Riga("ImportoIniziale") = ImportoIniziale(i)
            Riga("ImportoFinale") = ImportoFinale(i)
            Riga("ImportoDetrazione") = Dettrazione(i)
            Riga("DetrazioneMinima") = DetrazioneMinima(i)

            TabDetrazioniLavoroDipendente.Rows.Add(Riga)


        Next

    End Sub

    ''' <summary>
    ''' Two periods: one ending 31/12/2006 and one starting 1/1/2007 that runs to year 3000, with 4
    ''' and 10 bands.
    ''' </summary>
    Private Sub CaricaDetrazioniConiuge()

        Dim ArDateInizio() As Date = { _
            #1/1/2004#, _
            #1/1/2007# _
            }

        Dim ArDateFine() As Date = { _
        #12/31/2006#, _
        #12/31/3000# _
        }

        ' Repeats each period's dates once per band, 14 entries, aligned with the amount arrays
        ' below.
        Dim ArDataInizio() As Date = { _
        ArDateInizio(0), ArDateInizio(0), ArDateInizio(0), ArDateInizio(0), _
        ArDateInizio(1), ArDateInizio(1), ArDateInizio(1), ArDateInizio(1), ArDateInizio(1), _
        ArDateInizio(1), ArDateInizio(1), ArDateInizio(1), ArDateInizio(1), ArDateInizio(1) _
        }
        Dim ArDataFine() As Date = { _
        ArDateFine(0), ArDateFine(0), ArDateFine(0), ArDateFine(0), _
        ArDateFine(1), ArDateFine(1), ArDateFine(1), ArDateFine(1), ArDateFine(1), _
        ArDateFine(1), ArDateFine(1), ArDateFine(1), ArDateFine(1), ArDateFine(1) _
        }

        ' Unlike the other deduction tables, these bands do not share bounds: each one starts just
        ' above the previous ImportoFinale, e.g. 15000 then 15001 in the second period, and
        ' 15493.71 then 15493.72 in the first.
        Dim ImportoIniziale() As Decimal = _
    {0, 15493.72D, 30987.42D, 51645.7D, 0, 15001, 29001, 29201, 34701, 35001, 35101, 35201, 40001, 80001}

        Dim ImportoFinale() As Decimal = {15493.71D, 30987.41D, _
        51645.69D, 10000000, 15000, 29000, 29200, 34700, 35000, 35100, 35200, 40000, 80000, 100000000}

        ' One entry per band of ImportoIniziale.
        Dim Dettrazione() As Decimal = _
         {546.18D, 496.6D, 459.42D, 422.23D, 110, 0, 0, 0, 0, 0, 0, 0, 690, 0}

        Dim DetrazioneMinima() As Decimal = _
                    {0, 0, 0, 0, 800, 690, 700, 710, 720, 710, 700, 690, -1, 0}

        ' Two date rows, one per period.
        For Each Data As Date In ArDateInizio

            Dim Riga As DataRow = TabDateDetrazioniConiuge.NewRow
            Riga("DataInizio") = Data
            TabDateDetrazioniConiuge.Rows.Add(Riga)

        Next

        ' Fourteen rows, taken from the count of ImportoIniziale; the other per-band arrays must
        ' line up with it by index.
        For i As Integer = 0 To Linq.Enumerable.Count(ImportoIniziale) - 1

            Dim Riga As DataRow = TabDetrazioniConiuge.NewRow
            Riga("DataInizio") = ArDataInizio(i)
            Riga("DataFine") = ArDataFine(i)

            Riga("ImportoIniziale") = ImportoIniziale(i)
            Riga("ImportoFinale") = ImportoFinale(i)
            Riga("ImportoDetrazione") = Dettrazione(i)
            Riga("DetrazioneMinima") = DetrazioneMinima(i)

            TabDetrazioniConiuge.Rows.Add(Riga)


        Next

    End Sub

End Class
