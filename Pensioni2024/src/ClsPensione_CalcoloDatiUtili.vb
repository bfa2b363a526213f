' Computes the service-time summary of a pension case and stores it as one row of the
' DatiUtiliPensione table. Setters write dates and per-row years, months and days into the shared
' table object C_TabellaDatiUtili and then call Ricalcola_InDatiUtili. That method deletes the old
' "CL" rows, checks the personal data, recalculates the table, runs CalcolaPercentualiPensione,
' adds the part-time years and writes the new row through AggiornaRigaDatiUtiliPensione.
' MesiUtiliPensione2019 is the common helper: it adds the table's totals from row 10 onward to a
' 360-day span counted from the figurative start date, optionally deducts part-time days, and
' rounds the result. The percentages derived from those spans land in fields such as Fine92Perc,
' which the row writer copies.
Imports Pensioni_2024.VbClassiPensione

Imports CNPensST
Imports GarmeTia


''' <summary>
''' Keeps no arithmetic of its own for service rows: every count is read from or written to
''' C_TabellaDatiUtili, so the table must be recalculated before any of the read-only properties
''' below are meaningful.
''' </summary>
Public Class ClsPensione_CalcoloDatiUtili
    Inherits ClsValori_DatiUtili

    ''' <summary>
    ''' Set in the constructor to CAV_TabellaDatiUtili; all per-row years, months, days, totals and
    ''' the calculation type are read through this object.
    ''' </summary>
    Friend C_TabellaDatiUtili As CslTabellaDatiUtiliPensione
    ''' <summary>
    ''' Holds the row most recently added by AggiornaRigaDatiUtiliPensione; each call replaces it
    ''' with a fresh row.
    ''' </summary>
    Dim RigaDatiUtiliPensione As DataRow
    Friend CalcoloEffettuato As Boolean = False
    ''' <summary>
    ''' Filled only by MesiUtiliPensione2019 when it rejects its dates, prefixed with _DatoErrore.
    ''' </summary>
    Friend DatoErrore As String = ""
    Private _DatoErrore As String = "Dati Utili Pensione: "

    Private GiorniFigurativiPrima77 As Integer = 30
    Private GiorniFigurativiPrima86 As Integer = 9
    Private _DataInizioruolo As Date
    ''' <summary>
    ''' Backs DataFineRuolo; if it is still at DataErrata when a recalculation starts,
    ''' Ricalcola_InDatiUtili fills it from the cessation date.
    ''' </summary>
    Private _DataCorrente As Date
    ''' <summary>
    ''' Starts True, so part-time deduction is requested by default in most period counts of
    ''' CalcolaPercentualiPensione.
    ''' </summary>
    Private _CKPartTime As Boolean = True
    Private _CKOrfanodiGuerra As Boolean
    Private _TipoServizi As String

    Private _Spiega As String = ""
    ''' <summary>
    ''' These three receive the years, months and days up to 31/12/2011 from
    ''' CalcolaPercentualiPensione.
    ''' </summary>
    Private _PensioneAnniFine2011 As Integer = 0
    Private _PensioneMesiFine2011 As Integer = 0
    Private _PensioneGiorniFine2011 As Integer = 0

    Private _PensioneGiorniPreruolo As Integer = 0
    ''' <summary>
    ''' Start date of every period count; copied from the table in CalcolaPercentualiPensione, which
    ''' stops if it is still DataErrata.
    ''' </summary>
    Private _DataFigurativaInizioPreruolo As Date = DataErrata
    Private _GiorniTotFigurativi_Preruolo As Integer = 0

    Friend CodiceDipende As String
    Friend CodiceTipoDato As String = "CL"
    Friend DataPensione As Date = DataErrata
    Friend DataPensione_FineAnno As Date = DataErrata

    ''' <summary>
    ''' Upper bound for Fine2011Perc and DataPensionePerc. With its initial 0 any positive
    ''' percentage would be cut to 0, so it has to be set before a recalculation.
    ''' </summary>
    Friend PercentualeMassimaRetributivo As Single = 0

    Public Sub New()
        ' Binds this instance to the table object used by every property and calculation below.
        C_TabellaDatiUtili = CAV_TabellaDatiUtili
    End Sub

    ''' <summary>
    ''' The setter always stores the date in both this class and the table, then recalculates
    ''' everything.
    ''' </summary>
    Public Property DataInizioruolo(Optional CkRicalcola As Boolean = True) As Date
        Get
            Return _DataInizioruolo
        End Get
        Set(value As Date)
            _DataInizioruolo = value
            C_TabellaDatiUtili.DataInizioRuolo = value
            Ricalcola_InDatiUtili()
        End Set
    End Property

    ''' <summary>
    ''' The end date is kept in _DataCorrente and passed to the table as the role's end before the
    ''' full recalculation.
    ''' </summary>
    Public Property DataFineRuolo(Optional CkRicalcola As Boolean = True) As Date
        Get
            Return _DataCorrente
        End Get
        Set(value As Date)
            _DataCorrente = value
            C_TabellaDatiUtili.DataTermineRuolo() = value
            Ricalcola_InDatiUtili()
        End Set
    End Property

    ''' <summary>
    ''' Passing CkRicalcola = False lets a caller load several rows and trigger one recalculation at
    ''' the end; the flag is forwarded to the table as well.
    ''' </summary>
    Friend Property Anni(Indice As Integer, Optional CkRicalcola As Boolean = True) As Integer
        Get
            Return C_TabellaDatiUtili.Anni(indice:=Indice)
        End Get
        Set(value As Integer)
            C_TabellaDatiUtili.Anni(Indice, CkRicalcola) = value
            If CkRicalcola Then Ricalcola_InDatiUtili()
        End Set
    End Property
    Friend Property Mesi(Indice As Integer, Optional CkRicalcola As Boolean = True) As Integer
        Get
            Return C_TabellaDatiUtili.Mesi(indice:=Indice)
        End Get
        Set(value As Integer)
            C_TabellaDatiUtili.Mesi(Indice, CkRicalcola) = value
            If CkRicalcola Then Ricalcola_InDatiUtili()
        End Set
    End Property
    Friend Property Giorni(Indice As Integer, Optional CkRicalcola As Boolean = True) As Integer
        Get
            Return C_TabellaDatiUtili.Giorni(indice:=Indice)
        End Get
        Set(value As Integer)
            C_TabellaDatiUtili.Giorni(Indice, CkRicalcola) = value
            If CkRicalcola Then Ricalcola_InDatiUtili()
        End Set
    End Property
    ''' <summary>
    ''' Same pattern as Anni: the table stores the flag, and a recalculation follows only when
    ''' CkRicalcola is True.
    ''' </summary>
    Friend Property ValidoPensione(Indice As Integer, Optional CkRicalcola As Boolean = True) As Integer
        Get
            Return C_TabellaDatiUtili.ValidoPensione(Indice)
        End Get
        Set(value As Integer)
            C_TabellaDatiUtili.ValidoPensione(Indice, CkRicalcola) = value
            If CkRicalcola Then Ricalcola_InDatiUtili()
        End Set
    End Property
    ''' <summary>
    ''' The getter forwards CkRicalcola to the table, while the setter calls the table without it
    ''' and recalculates only when the flag is True.
    ''' </summary>
    Friend Property ValidoBuonuscita(Indice As Integer, Optional CkRicalcola As Boolean = True) As Integer
        Get
            Return C_TabellaDatiUtili.ValidoBuonuscita(Indice, CkRicalcola)
        End Get
        Set(value As Integer)
            C_TabellaDatiUtili.ValidoBuonuscita(Indice) = value
            If CkRicalcola Then Ricalcola_InDatiUtili()
        End Set
    End Property
    ''' <summary>
    ''' Changing the part-time flag changes which period counts deduct part-time days, hence the
    ''' recalculation.
    ''' </summary>
    Friend Property CKPartTime(Optional CkRicalcola As Boolean = True) As Boolean
        Get
            Return _CKPartTime
        End Get
        Set(value As Boolean)
            _CKPartTime = value
            If CkRicalcola Then Ricalcola_InDatiUtili()
        End Set
    End Property
    Friend Property CKOrfanodiGuerra(Optional CkRicalcola As Boolean = True) As Boolean
        Get
            Return _CKOrfanodiGuerra
        End Get
        Set(value As Boolean)
            _CKOrfanodiGuerra = value
            If CkRicalcola Then Ricalcola_InDatiUtili()
        End Set
    End Property
    ''' <summary>
    ''' The table keeps one value per index, but the getter returns the last value set for any
    ''' index; no recalculation follows a change.
    ''' </summary>
    Friend Property TipoServizi(Indice As Integer, Optional CkRicalcola As Boolean = True) As String
        Get
            Return _TipoServizi
        End Get
        Set(value As String)
            _TipoServizi = value
            C_TabellaDatiUtili.TipoServizi(Indice) = value
        End Set
    End Property

    ''' <summary>
    ''' Row 1 of the table is the one reported as the role service in the summary row; these three
    ''' return its years, months and days.
    ''' </summary>
    Public ReadOnly Property AnniRuoloPensione() As Integer
        Get
            Return C_TabellaDatiUtili.Anni(1)
        End Get
    End Property
    Public ReadOnly Property MesiRuoloPensione() As Integer
        Get
            Return C_TabellaDatiUtili.Mesi(1)
        End Get
    End Property
    Public ReadOnly Property GiorniRuoloPensione() As Integer
        Get
            Return C_TabellaDatiUtili.Giorni(1)
        End Get
    End Property

    Friend ReadOnly Property AnniPensione_DataPensione As Integer
        Get
            Return C_TabellaDatiUtili.AnniPensione_DataPensione
        End Get
    End Property
    Friend ReadOnly Property MesiPensione_Datapensione As Integer
        Get
            Return C_TabellaDatiUtili.MesiPensione_DataPensione
        End Get
    End Property
    Friend ReadOnly Property GiorniPensione_DataPensione As Integer
        Get
            Return C_TabellaDatiUtili.GiorniPensione_DataPensione
        End Get
    End Property


    ''' <summary>
    ''' The "ConCumulo" totals are separate table results, written to their own columns next to the
    ''' plain totals.
    ''' </summary>
    Friend ReadOnly Property AnniPensioneConCumulo_Datapensione As Integer
        Get
            Return C_TabellaDatiUtili.AnniPensioneConCumulo_DataPensione
        End Get
    End Property
    Friend ReadOnly Property MesiPensioneConCumulo_Datapensione As Integer
        Get
            Return C_TabellaDatiUtili.MesiPensioneConCumulo_DataPensione
        End Get
    End Property
    Friend ReadOnly Property GiorniPensioneConCumulo_DataPensione As Integer
        Get
            Return C_TabellaDatiUtili.GiorniPensioneConCumulo_DataPensione
        End Get
    End Property


    Friend ReadOnly Property PensioneAnniFineAnno As Integer
        Get
            Return C_TabellaDatiUtili.AnniPensione_FineAnnoPensione
        End Get
    End Property
    Friend ReadOnly Property PensioneMesiFineAnno As Integer
        Get
            Return C_TabellaDatiUtili.MesiPensione_FineAnnoPensione
        End Get
    End Property

    Friend ReadOnly Property AnniTotaliBuonuscita As Integer
        Get
            Return C_TabellaDatiUtili.AnniBuonuscita
        End Get
    End Property
    Friend ReadOnly Property MesiTotaliBuonuscita As Integer
        Get
            Return C_TabellaDatiUtili.MesiBuonuscita
        End Get
    End Property
    Friend ReadOnly Property GiorniTotaliBuonuscita As Integer
        Get
            Return C_TabellaDatiUtili.GiorniBuonuscita
        End Get
    End Property
    ''' <summary>
    ''' Rounds the severance service to whole years: more than 14 days count as one more month, and
    ''' then more than 6 months count as one more year. Example: 5 years 6 months 20 days gives 7
    ''' months and so 6 years, while 5 years 6 months 10 days stays 5.
    ''' </summary>
    Friend ReadOnly Property AnniUtiliBuonuscita As Integer
        Get
            Dim GiorniBuon As Integer
            Dim MesiBuon As Integer
            Dim AnniBuon As Integer

            GiorniBuon = C_TabellaDatiUtili.GiorniBuonuscita
            MesiBuon = C_TabellaDatiUtili.MesiBuonuscita
            AnniBuon = C_TabellaDatiUtili.AnniBuonuscita

            If GiorniBuon > 14 Then
                MesiBuon = MesiBuon + 1
                ' Folding into years happens only above 12; exactly 12 months stays as 12 and then
                ' adds one year through the check below.
                If MesiBuon > 12 Then
                    AnniBuon = AnniBuon + MesiBuon \ 12
                    MesiBuon = MesiBuon Mod 12
                End If
            End If

            If MesiBuon > 6 Then
                AnniBuon = AnniBuon + 1
            End If
            Return AnniBuon
        End Get
    End Property

    ''' <summary>
    ''' Example: 10 years 5 months up to the end of 1995 give 125 months.
    ''' </summary>
    Friend ReadOnly Property MesiTotFine95 As Integer
        Get
            Return Fine95Anni * 12 + Fine95Mesi
        End Get
    End Property
    ''' <summary>
    ''' Rows 10 to 13 hold the days counted separately from rows 2 to 9; MesiUtiliPensione2019 adds
    ''' rows from 10 onward up to an end-dependent index.
    ''' </summary>
    Friend ReadOnly Property GiorniTotFigurativi As Integer
        Get
            Return C_TabellaDatiUtili.GiorniTotaliPensione(Indice:=10) +
                    C_TabellaDatiUtili.GiorniTotaliPensione(Indice:=11) + C_TabellaDatiUtili.GiorniTotaliPensione(Indice:=12) + C_TabellaDatiUtili.GiorniTotaliPensione(Indice:=13)
        End Get
    End Property
    Friend ReadOnly Property CodiceTipoCalcoloPensione() As String
        Get
            Return C_TabellaDatiUtili.CodiceTipoCalcoloPensione
        End Get
    End Property

    Friend ReadOnly Property Mesida92() As Integer
        Get
            Return C_TabellaDatiUtili.MesiDa92
        End Get
    End Property

    Friend ReadOnly Property DataFigurativaInizioPreruolo() As Date
        Get
            Return _DataFigurativaInizioPreruolo
        End Get
    End Property
    ''' <summary>
    ''' Full recalculation. Old "CL" rows are removed before any check, so a failed check leaves no
    ''' summary row. Then come the input checks, the table recalculation, the percentages, the
    ''' part-time years and the new row.
    ''' </summary>
    Friend Function Ricalcola_InDatiUtili() As Boolean
        Try
            ' Calculated values are reset before the old row is removed, so a run that stops at a
            ' check below leaves them zeroed.
            AzzeraValoriCalcolati()
            Dim DatiUtiliPens() As DataRow
            ' Only rows with CodiceTipodato "CL" are marked deleted; other rows of the table stay.
            DatiUtiliPens = DsCalcoli.DatiUtiliPensione.Select("CodiceTipodato= 'CL'")
            For Each dr As DataRow In DatiUtiliPens
                dr.Delete()
            Next
        Catch ex As Exception
            MostraErrore(ex, "Ricalcola Datiutili - Rimuove Riga", "")
            Return False
        End Try

        ' Each failed check shows a message and returns False with the old row already gone and no
        ' new row written.
        If DatiAnagrafe.DataNascita <= DateSerial(1930, 1, 1) Then
            MsgBar("La data di nascita sembra errata -PAN", 0)
            Return False
        End If
        ' The birth date must fall before the cessation date, which also feeds the age and period
        ' counts.
        If DatiAnagrafe.DataNascita >= DatiAnagrafe.DataCessazioneLavoro Then
            MsgBar("La data di nascita non può essere successiva alla data di calcolo -PAN", 0)
            Return False
        End If
        If UCase(DatiAnagrafe.Sesso) <> "M" And UCase(DatiAnagrafe.Sesso) <> "F" Then
            MsgBar("Non è stato specificato il sesso -PAN", 0)
            Return False
        End If
        ' The table of early-pension requirements must hold at least one row before any
        ' calculation.
        If DsArchivi.Tables("RequisitiPensioneAnticipata").Rows.Count < 1 Then
            MsgBar("Manca archivio date pensione anticipata - PAN", 0)
            Return False
        End If

        ' The role start must be set through DataInizioruolo; it drives the figurative start date
        ' and the months up to the role start.
        If _DataInizioruolo <= DataErrata Then
            MsgBar("Manca la data di inizio Servizio - PAN", 0)
            Return False
        End If
        If _DataCorrente <= DataErrata Then
            ' With no explicit end date, the cessation date from the personal data is used and
            ' kept for later runs.
            _DataCorrente = DatiAnagrafe.DataCessazioneLavoro
            If _DataCorrente <= DataErrata Then
                MsgBar("Manca la data di pensione - PAN", 0)
                Return False
            End If
        End If

        Try
            ' The table works out its totals and figurative start date first; if it reports no
            ' result, nothing further is computed.
            C_TabellaDatiUtili.Ricalcola()
            If C_TabellaDatiUtili.CalcoloEffettuato = False Then
                Return False
            End If
            ' Needs the table's figurative start date and totals from the recalculation just done.
            CalcolaPercentualiPensione()
            ' Again, now that InizioRuoloMesi is known: the contributory start of a "C" career is
            ' taken back from the entry date by those months.
            C_TabellaDatiUtili.TrovaTipoCalcoloPensione()
        Catch ex As Exception
            MostraErrore(ex, "Crea Riga DatiUtili", "")
            Return False
        End Try
        Try
            Dim AnniPT As Integer = 0, MesiPT As Integer = 0
            ' PartTimeAnni and PartTimeMesi change only when CalcolaMesiPartTime returns True;
            ' otherwise the zeroed values stay.
            If CalcolaMesiPartTime(DatiAnagrafe.DataCessazioneLavoro, AnniPT, MesiPT) Then
                PartTimeAnni = AnniPT
                PartTimeMesi = MesiPT
            End If
            ' The row is written once the part-time years and months of this run are known.
            AggiornaRigaDatiUtiliPensione()
        Catch ex As Exception
            MostraErrore(ex, "Crea Riga DatiUtili", "")
            Return False
        End Try


        ' True means the old row was removed and a new one written.
        Return True
    End Function

    ''' <summary>
    ''' Sums the years, months and days of rows 2 to 9 whose ValidoPensione is -1, folds days into
    ''' 30-day months and months into 12-month years, then walks back from the role start to find
    ''' the date the pre-role service would have begun. Example: 1 year 14 months 40 days become 1
    ''' year 15 months 10 days, then 2 years 3 months 10 days.
    ''' </summary>
    Private Sub TrovaDatiFigurativi()
        Dim Mesi_Preruolo As Integer = 0
        Dim Anni_Preruolo As Integer = 0
        Dim Giorni_Preruolo As Integer = 0

        For IndiceServizi As Integer = 2 To 9
            If C_TabellaDatiUtili.ValidoPensione(IndiceServizi) = -1 Then
                Anni_Preruolo += C_TabellaDatiUtili.Anni(IndiceServizi)
                Mesi_Preruolo += C_TabellaDatiUtili.Mesi(IndiceServizi)
                Giorni_Preruolo += C_TabellaDatiUtili.Giorni(IndiceServizi)
            End If
            ' This sum takes every row from 2 to 9, whatever its ValidoPensione flag, and adds to
            ' the field without resetting it first.
            _GiorniTotFigurativi_Preruolo += C_TabellaDatiUtili.GiorniTotaliPensione(IndiceServizi)
        Next

        Mesi_Preruolo += Giorni_Preruolo \ 30
        Giorni_Preruolo = Giorni_Preruolo Mod 30

        Anni_Preruolo += Mesi_Preruolo \ 12
        Mesi_Preruolo = Mesi_Preruolo Mod 12

        Dim DataFigurativa As Date = DataErrata
        TrovaDataFigurativa(DataFigurativa, _DataInizioruolo, Anni_Preruolo, Mesi_Preruolo, Giorni_Preruolo)

        ' A result before 1950 is taken as bad input: a warning is shown and the date is pinned to
        ' 1/1/1950.
        If DataFigurativa <= #1/1/1950# Then
            MsgBox("Attenzione i dati inseriti sembrano errati -  Calcolo probabilemente errato")
            _DataFigurativaInizioPreruolo = #1/1/1950#
        Else
            _DataFigurativaInizioPreruolo = DataFigurativa
        End If

    End Sub
    ''' <summary>
    ''' Searches day by day for the date whose CalcDiffDate distance to the role start matches the
    ''' given years, months and days. Stops on an exact match, or when the 360-day distance differs
    ''' from the target by no more than the current month's gap from 30 days.
    ''' </summary>
    Private Sub TrovaDataFigurativa(ByRef Data_Figurativa As Date, Data_InizioRuolo As Date, _AP As Integer, _MP As Integer, _GP As Integer)
        Dim Anni_Preruolo As Integer = 0
        Dim Mesi_Preruolo As Integer = 0
        Dim Giorni_Preruolo As Integer = 0
        ' Only the 360-day target below takes part in the search.
        Dim Giorni_PreruoloIniz As Integer = _AP * 365 + _MP * 30 + _GP + _AP \ 4
        Dim Giorni_PreruoloIniz360 As Integer = _AP * 360 + _MP * 30 + _GP

        Dim NewAnno As Integer = Data_InizioRuolo.Year
        Dim NewMese As Integer = Data_InizioRuolo.Month

        ' Example: a role start of 15/03/2000 with 1 year 2 months starts the search at 01/03/2000
        ' minus 1 year and 3 months, that is 01/12/1998; the extra month puts the first guess
        ' before the target.
        Dim Data_Att As Date = DateSerial(NewAnno, NewMese, 1)
        Data_Att = Data_Att.AddYears(-_AP)
        Data_Att = Data_Att.AddMonths(-(_MP + 1))
        Dim DiffData360 As Integer
        Dim Indice As Integer = 0
        Do
            Dim GiorniMese As Integer
            Dim GiorniScartoMese As Integer
            Dim Data_Fine As Date = DateSerial(Data_Att.Year, Data_Att.Month + 1, 1)
            Data_Fine = Data_Fine.AddDays(-1)
            GiorniMese = Data_Fine.Day
            ' 31-day months give -1, 30-day months 0 and a 28-day February 2; with Math.Abs the
            ' tolerance is 1, 0 or 2 days.
            GiorniScartoMese = 30 - GiorniMese
            Call CalcDiffDate(Data_Att, Data_InizioRuolo, Anni_Preruolo, Mesi_Preruolo, Giorni_Preruolo, False)

            DiffData360 = Anni_Preruolo * 360 + Mesi_Preruolo * 30 + Giorni_Preruolo
            Dim DiffGiorni360 As Integer = Giorni_PreruoloIniz360 - DiffData360

            ' An exact match of years, months and days wins even when the 360-day check would also
            ' accept the date.
            If Anni_Preruolo = _AP And Mesi_Preruolo = _MP And Giorni_Preruolo = _GP Then
                Data_Figurativa = Data_Att
                Exit Do
            End If

            If Math.Abs(DiffGiorni360) <= Math.Abs(GiorniScartoMese) Then
                Data_Figurativa = Data_Att
                Exit Do
            Else
                ' A positive gap means the span is still too short, so the candidate moves one day
                ' earlier; a negative gap moves it one day later.
                If DiffGiorni360 > 0 Then
                    Data_Att = Data_Att.AddDays(-1)
                Else
                    If DiffGiorni360 < 0 Then
                        Data_Att = Data_Att.AddDays(+1)
                    End If
                End If
            End If
            Indice = Indice + 1
            ' After 301 candidates the sub returns without assigning Data_Figurativa, so the
            ' caller keeps the value it passed in.
            If Indice > 300 Then Exit Sub
        Loop
    End Sub

    ''' <summary>
    ''' Appends one new row and fills it from the personal data, the table totals and the
    ''' percentages of the current run; errors are reported and give False.
    ''' </summary>
    Friend Function AggiornaRigaDatiUtiliPensione() As Boolean
        Try
            Dim _Tipo As String = "C0"

            ' A table with no columns is bound to DsCalcoli.DatiUtiliPensione and emptied, which
            ' removes every row there, not only the "CL" ones.
            If TabellaDatiUtili.Columns.Count = 0 Then
                TabellaDatiUtili = DsCalcoli.DatiUtiliPensione
                TabellaDatiUtili.Clear()
            End If

            ' Rows.Add with no values creates a row with default column values and adds it; each
            ' field below then overwrites one column.
            RigaDatiUtiliPensione = TabellaDatiUtili.Rows.Add()
            RigaDatiUtiliPensione("DataPensioneVecchiaia") = DatiAnagrafe.DataPensioneVecchiaia
            RigaDatiUtiliPensione("DataPensioneAnticipata") = DataPensioneAnticipata
            RigaDatiUtiliPensione("DataPensioneQuota100") = DataPensioneQuota100
            RigaDatiUtiliPensione("DataPensioneQuota102") = DataPensioneQuota102
            RigaDatiUtiliPensione("DataPensioneAnticipata_Fornero") = DataPensioneAnticipata_Fornero

            RigaDatiUtiliPensione("DataPensione") = DatiAnagrafe.DataPensione
            RigaDatiUtiliPensione("TipoPensione") = DatiAnagrafe.NomeTipoPensione
            ' Later in this method the same column is written with CodiceTipoCalcoloPensione, and
            ' that is the value the row keeps.
            RigaDatiUtiliPensione("TipoCalcoloPensione") = DatiAnagrafe.NomeTipoCalcoloPensione
            RigaDatiUtiliPensione("EtaAnniFineAnnoPensione") = DatiAnagrafe.EtaAnnifineAnnoPensione
            RigaDatiUtiliPensione("EtaMesiFineAnnoPensione") = DatiAnagrafe.EtaMesifineAnnoPensione
            RigaDatiUtiliPensione("EtaAnniDataPensione") = DatiAnagrafe.EtaAnniDataPensione
            RigaDatiUtiliPensione("EtaMesiDataPensione") = DatiAnagrafe.EtaMesiDataPensione

            RigaDatiUtiliPensione("CKOrfanodiGuerra") = DatiAnagrafe.OrfanoGuerra
            RigaDatiUtiliPensione("MesiConvenzionaliBuon") = DatiAnagrafe.MesiConvenzionaliBuon

            RigaDatiUtiliPensione("AnniRuoloPensione") = C_TabellaDatiUtili.Anni(1)
            RigaDatiUtiliPensione("MesiRuoloPensione") = C_TabellaDatiUtili.Mesi(1)
            RigaDatiUtiliPensione("GiorniRuoloPensione") = C_TabellaDatiUtili.Giorni(1)

            ' These come from the table's totals at the pension date, not from the row 1 values
            ' just above.
            RigaDatiUtiliPensione("AnniTotaliPensione") = AnniPensione_DataPensione
            RigaDatiUtiliPensione("MesiTotaliPensione") = MesiPensione_DataPensione
            RigaDatiUtiliPensione("GiorniTotaliPensione") = GiorniPensione_DataPensione

            ' Row 14 of the table is reported as totalisation service.
            RigaDatiUtiliPensione("AnniTotalizzazione") = C_TabellaDatiUtili.Anni(14)
            RigaDatiUtiliPensione("MesiTotalizzazione") = C_TabellaDatiUtili.Mesi(14)
            RigaDatiUtiliPensione("GiorniTotalizzazione") = C_TabellaDatiUtili.Giorni(14)

            RigaDatiUtiliPensione("AnniTotaliPensioneConCumulo") = AnniPensioneConCumulo_DataPensione
            RigaDatiUtiliPensione("MesiTotaliPensioneConCumulo") = MesiPensioneConCumulo_DataPensione
            RigaDatiUtiliPensione("GiorniTotaliPensioneConCumulo") = GiorniPensioneConCumulo_DataPensione

            RigaDatiUtiliPensione("PensioneAnniFineAnno") = PensioneAnniFineAnno
            RigaDatiUtiliPensione("PensioneMesiFineAnno") = PensioneMesiFineAnno

            RigaDatiUtiliPensione("PartTimeCK") = DatiAnagrafe.CkPartTimeP
            ' Set by Ricalcola_InDatiUtili just before this call, so the row shows the part-time
            ' years of the same run.
            RigaDatiUtiliPensione("PartTimeAnni") = PartTimeAnni
            RigaDatiUtiliPensione("PartTimeMesi") = PartTimeMesi

            ' Each cut-off block copies the years, months and percentage that
            ' CalcolaPercentualiPensione worked out for that date.
            RigaDatiUtiliPensione("Fine92Anni") = Fine92Anni
            RigaDatiUtiliPensione("Fine92Mesi") = Fine92Mesi
            RigaDatiUtiliPensione("Fine92Perc") = Fine92Perc

            RigaDatiUtiliPensione("Fine95Anni") = Fine95Anni
            RigaDatiUtiliPensione("Fine95Mesi") = Fine95Mesi
            RigaDatiUtiliPensione("Fine95Perc") = Fine95Perc

            RigaDatiUtiliPensione("Fine97Anni") = Fine97Anni
            RigaDatiUtiliPensione("Fine97mesi") = Fine97Mesi
            RigaDatiUtiliPensione("Fine97Perc") = Fine97Perc

            RigaDatiUtiliPensione("Fine2011Anni") = Fine2011Anni
            RigaDatiUtiliPensione("Fine2011Mesi") = Fine2011Mesi
            RigaDatiUtiliPensione("Fine2011Perc") = Fine2011Perc

            RigaDatiUtiliPensione("DataPensioneAnni") = DataPensioneAnni
            RigaDatiUtiliPensione("DataPensioneMesi") = DataPensioneMesi
            RigaDatiUtiliPensione("DataPensionePerc") = DataPensionePerc

            RigaDatiUtiliPensione("PercentualeContributivo") = PercentualeContributivo

            RigaDatiUtiliPensione("TipoCalcoloPensione") = CodiceTipoCalcoloPensione
            ' The rounded severance years are computed here from the table's current totals.
            RigaDatiUtiliPensione("AnniUtiliBuonuscita") = AnniUtiliBuonuscita
            RigaDatiUtiliPensione("AnniTotaliBuonuscita") = AnniTotaliBuonuscita
            RigaDatiUtiliPensione("MesiTotaliBuonuscita") = MesiTotaliBuonuscita
            RigaDatiUtiliPensione("GiorniTotaliBuonuscita") = GiorniTotaliBuonuscita

            RigaDatiUtiliPensione("CodiceDipende") = DatiAnagrafe.CodiceDipende
            ' Spiega is written to the row as found; nothing in this class assigns it.
            RigaDatiUtiliPensione("Spiega") = Spiega

        Catch ex As Exception
            MostraErrore(ex, "Aggiorna riga Dati utili" & ex.StackTrace, "")
            Return False
        End Try
        Return True
    End Function
    ''' <summary>
    ''' Counts rounded service from the figurative start date to several cut-offs (1992, 1994, 1995,
    ''' 1997, 2011, the role start, the cessation date), turns each into a percentage with the 1994
    ''' count as base, caps two of them, then sets the contributory percentage from the rounded age
    ''' at the pension date.
    ''' </summary>
    Public Sub CalcolaPercentualiPensione()
        Dim Anni As Integer
        Dim Mesi As Integer
        Dim Giorni As Integer
        Dim AnniEffettivi As Integer
        Dim MesiEffettivi As Integer
        Dim PartTimeAnniDedotti As Integer
        Dim PartTimeMesiDedotti As Integer
        Dim PartTimeGiorniDedotti As Integer

        Dim AnniImmEco As Integer
        Dim MesiImmEco As Integer
        Dim GiorniImmEco As Integer

        Try
            Anni = 0
            Mesi = 0
            Giorni = 0
            AnniEffettivi = 0
            MesiEffettivi = 0
            PartTimeAnniDedotti = 0
            PartTimeMesiDedotti = 0
            PartTimeGiorniDedotti = 0
            Dim DataInimmessoEconomico As Date = DatiAnagrafe.DataImmissioneEconomica
            ' Errors before this point have no effect on the fields; a DataErrata start stops here
            ' with no percentage changed.
            _DataFigurativaInizioPreruolo = C_TabellaDatiUtili.DataFigurativaInizioPreruolo
            If _DataFigurativaInizioPreruolo = DataErrata Then
                MsgBar("Data Figurativa errata, calcolo percentuali non effettuato", 0)
                Exit Sub
            End If
            ' The 1995 count deducts no part-time days, and a negative total is clamped to 0
            ' before use.
            Call MesiUtiliPensione2019(Datainizio:=_DataFigurativaInizioPreruolo, DataFine:=#12/31/1995#, GiorniUtili:=PartTimeGiorniDedotti, MesiUtili:=PartTimeMesiDedotti,
                                       AnniUtili:=PartTimeAnniDedotti, MesiArrot:=Fine95Mesi, AnniArrot:=Fine95Anni, FlagTipoCalcolo:=0, FlagPartTime:=False)

            Dim Fine95MesiTot As Integer = Fine95Anni * 12 + Fine95Mesi
            If Fine95MesiTot < 0 Then
                Fine95MesiTot = 0
            End If
            ' The end-1994 month count is the first argument of every
            ' CalcolaPercentualeRetributivo call below.
            Call MesiUtiliPensione2019(Datainizio:=_DataFigurativaInizioPreruolo, DataFine:=DateSerial(1994, 12, 31), GiorniUtili:=PartTimeGiorniDedotti, MesiUtili:=PartTimeMesiDedotti,
                                       AnniUtili:=PartTimeAnniDedotti, MesiArrot:=Fine94Mesi, AnniArrot:=Fine94Anni, FlagTipoCalcolo:=0, FlagPartTime:=_CKPartTime)
            Dim Fine94MesiTot As Integer = Fine94Anni * 12 + Fine94Mesi

            ' The months and years up to the role start are kept in InizioRuoloMesi and
            ' InizioRuoloAnni for the table's second calculation-type check. Giorni, Mesi and Anni
            ' are only scratch outputs, overwritten by each call.
            Call MesiUtiliPensione2019(Datainizio:=_DataFigurativaInizioPreruolo, DataFine:=DataInizioruolo, GiorniUtili:=Giorni, MesiUtili:=Mesi,
                                       AnniUtili:=Anni, MesiArrot:=InizioRuoloMesi, AnniArrot:=InizioRuoloAnni, FlagTipoCalcolo:=0, FlagPartTime:=_CKPartTime)

            Call MesiUtiliPensione2019(Datainizio:=_DataFigurativaInizioPreruolo, DataFine:=DateSerial(1992, 12, 31), GiorniUtili:=Giorni, MesiUtili:=Mesi,
                                       AnniUtili:=Anni, MesiArrot:=Fine92Mesi, AnniArrot:=Fine92Anni, FlagTipoCalcolo:=0, FlagPartTime:=_CKPartTime)
            Dim Fine92MesiTot As Integer = Fine92Anni * 12 + Fine92Mesi

            Call MesiUtiliPensione2019(Datainizio:=_DataFigurativaInizioPreruolo, DataFine:=DateSerial(1997, 12, 31), GiorniUtili:=Giorni, MesiUtili:=Mesi,
                                           AnniUtili:=Anni, MesiArrot:=Fine97Mesi, AnniArrot:=Fine97Anni, FlagTipoCalcolo:=0, FlagPartTime:=_CKPartTime)
            Dim Fine97MesiTot As Integer = Fine97Anni * 12 + Fine97Mesi

            ' Unlike the other calls, the raw 2011 years, months and days are kept in class
            ' fields.
            Call MesiUtiliPensione2019(_DataFigurativaInizioPreruolo, DateSerial(2011, 12, 31), _PensioneGiorniFine2011, _PensioneMesiFine2011,
                                        _PensioneAnniFine2011, Fine2011Mesi, Fine2011Anni, 0, _CKPartTime)
            Dim Fine2011MesiTot As Integer = Fine2011Anni * 12 + Fine2011Mesi
            If Fine2011MesiTot < 0 Then
                Fine2011MesiTot = 0
            End If
            ' Literal zeros passed to ByRef parameters are copied into temporaries, so only the
            ' rounded years and months of this call are kept.
            Call MesiUtiliPensione2019(Datainizio:=_DataFigurativaInizioPreruolo, DataFine:=DatiAnagrafe.DataCessazioneLavoro, GiorniUtili:=0, MesiUtili:=0,
                      AnniUtili:=0, MesiArrot:=DataPensioneMesi, AnniArrot:=DataPensioneAnni, FlagTipoCalcolo:=0, FlagPartTime:=_CKPartTime)
            Dim DataPensioneMesiTot As Integer = DataPensioneAnni * 12 + DataPensioneMesi

            ' The cessation values repeat the pension-date values, since both count up to the
            ' cessation date.
            DataCessazioneAnni = DataPensioneAnni
            DataCessazioneMesi = DataPensioneMesi

            ' The same 1994 base is paired with each cut-off count to fill one percentage field
            ' per call.
            CalcolaPercentualeRetributivo(Fine94MesiTot, Fine92MesiTot, Fine92Perc)
            CalcolaPercentualeRetributivo(Fine94MesiTot, Fine95MesiTot, Fine95Perc)
            CalcolaPercentualeRetributivo(Fine94MesiTot, Fine97MesiTot, Fine97Perc)
            CalcolaPercentualeRetributivo(Fine94MesiTot, Fine2011MesiTot, Fine2011Perc)
            ' Only the 2011 and pension-date percentages are capped; the 1992, 1995 and 1997 ones
            ' are not.
            If Fine2011Perc > PercentualeMassimaRetributivo Then
                Fine2011Perc = PercentualeMassimaRetributivo
            End If
            CalcolaPercentualeRetributivo(Fine94MesiTot, DataPensioneMesiTot, DataPensionePerc)
            If DataPensionePerc > PercentualeMassimaRetributivo Then
                DataPensionePerc = PercentualeMassimaRetributivo
            End If
            DataCessazionePerc = DataPensionePerc

            Dim DPensione = DatiAnagrafe.DataPensione
            Dim AP As Integer = DatiAnagrafe.EtaAnniDataPensione
            Dim MP As Integer = DatiAnagrafe.EtaMesiDataPensione
            Dim GP As Integer = DatiAnagrafe.EtaGiorniDataPensione
            ' Age rounding: more than 14 days count as a month. Example: 66 years 10 months 20
            ' days becomes 66 years 11 months; a result of exactly 12 months is left as is.
            If GP > 14 Then
                MP = MP + 1
                If MP > 12 Then
                    AP = AP + 1
                    MP = MP - 12
                End If
            End If
            ' Days are passed as 0 because the rounding above has already folded them into the
            ' months.
            PercentualeContributivo = ImpPercentualeContributivo(DPensione, AP, MP, 0)
        Catch ex As Exception
            MostraErrore(ex, "Calcola Percentuali Pensione", "")
        End Try
    End Sub
    ''' <summary>
    ''' Returns the service counted from Datainizio to DataFine both raw (GiorniUtili, MesiUtili,
    ''' AnniUtili) and rounded after part-time deduction (MesiArrot, AnniArrot). Every ByRef output
    ''' is zeroed first, so a rejected call leaves zeros, and the result is True only when the count
    ''' ran to the end.
    ''' </summary>
    Private Function MesiUtiliPensione2019(Datainizio As Date, DataFine As Date, ByRef GiorniUtili As Integer,
                                           ByRef MesiUtili As Integer, ByRef AnniUtili As Integer, ByRef MesiArrot As Integer, ByRef AnniArrot As Integer,
                                         ByRef FlagTipoCalcolo As Integer, FlagPartTime As Boolean) As Boolean
        GiorniUtili = 0
        MesiUtili = 0
        AnniUtili = 0
        MesiArrot = 0
        AnniArrot = 0

        Dim GiorniFig10 As Integer = C_TabellaDatiUtili.GiorniTotaliPensione(Indice:=10)
        Dim GiorniFig11 As Integer = C_TabellaDatiUtili.GiorniTotaliPensione(Indice:=11)
        Dim GiorniFig12 As Integer = C_TabellaDatiUtili.GiorniTotaliPensione(Indice:=12)
        Dim GiorniFig13 As Integer = C_TabellaDatiUtili.GiorniTotaliPensione(Indice:=13)
        Dim GiorniTot14 As Integer = C_TabellaDatiUtili.GiorniTotaliPensione(Indice:=14)

        Try
            ' Either date still at DataErrata rejects the call with a message in DatoErrore.
            If Datainizio = DataErrata Or DataFine = DataErrata Then
                DatoErrore = _DatoErrore & "Le date sembrano errate"
                Return False
            End If
            Dim DataInizioPeriodo As Date = Datainizio
            Dim DataCessazioneRuolo As Date = DatiAnagrafe.DataCessazioneLavoro

            ' A start on or before 1/1/1950 is rejected, matching the floor used when the
            ' figurative date is built.
            If Datainizio <= DateSerial(1950, 1, 1) Then
                DatoErrore = _DatoErrore & "La data di immissione sembra errata"
                Return False
            End If

            ' The end may be at most 31 December of the cessation year; later cut-offs are
            ' rejected.
            If DataFine > DateSerial(DataCessazioneRuolo.Year, 12, 31) Then
                DatoErrore = _DatoErrore & "La data di fine periodo è successiva alla cessazione dal servizio"
                Return False
            End If

            Dim GiorniTotaliCons As Integer = 0

            Dim IndiceFinale As Integer = 0
            ' TrovaIndiceFinale sets the last table row to include for this end date; the rows
            ' from 10 up to it are summed, and an index below 10 adds nothing.
            TrovaIndiceFinale(IndiceFinale, DataFine)

            For ci As Integer = 10 To IndiceFinale
                GiorniTotaliCons = GiorniTotaliCons + C_TabellaDatiUtili.GiorniTotaliPensione(ci)
            Next

            Dim AnniPeriodo As Integer = 0
            Dim MesiPeriodo As Integer = 0
            Dim GiorniPeriodo As Integer = 0

            ' An end on or before the start contributes no span, only the table totals.
            If DataFine > Datainizio Then
                CalcDiffDate(Datainizio, DataFine, AnniPeriodo, MesiPeriodo, GiorniPeriodo, True)
            End If

            ' The span is turned into 360-day days. Example: 2 years 3 months 10 days give 720 +
            ' 90 + 10 = 820 days added to the table totals.
            GiorniTotaliCons = GiorniTotaliCons + (AnniPeriodo * 360 + MesiPeriodo * 30 + GiorniPeriodo)
            DividiGiorni(GiorniTotaliCons, AnniUtili, MesiUtili, GiorniUtili, 0)

            Dim MesiTotPT As Integer = 0
            Dim AnniPT As Integer = 0
            Dim GiorniPartTimeDaDedurre As Integer = 0
            ' Part-time days are deducted only when the flag is set, FlagTipoCalcolo is below 1
            ' and the calculation type is "R". Example: 1 year 4 months of part time give 16
            ' months and so 480 days.
            If FlagPartTime And FlagTipoCalcolo < 1 And CodiceTipoCalcoloPensione = "R" Then
                CalcolaMesiPartTime(DataFine, AnniPT, MesiTotPT)
                GiorniPartTimeDaDedurre = (MesiTotPT + (AnniPT * 12)) * 30
            End If

            Dim GiorniTotaliArrot As Integer = GiorniTotaliCons - GiorniPartTimeDaDedurre

            Dim GiorniArrot As Integer = 0
            DividiGiorni(GiorniTotaliArrot, AnniArrot, MesiArrot, GiorniArrot, 0)

            ' Only ends before 31/12/2011 round more than 15 leftover days up to a whole month;
            ' later ends drop the days.
            If DataFine < #12/31/2011# And GiorniArrot > 15 Then
                MesiArrot += 1
            End If

            ' Months are folded into years. Example: 2 years 13 months become 3 years 1 month.
            AnniArrot = AnniArrot + MesiArrot \ 12
            MesiArrot = MesiArrot Mod 12

            ' A deduction larger than the counted service would give negative values, which are
            ' clamped to 0.
            If AnniArrot < 0 Then AnniArrot = 0
            If MesiArrot < 0 Then MesiArrot = 0
        Catch ex As Exception
            MostraErrore(ex, "Calcola mesi utili Pensione", "")
            Return False
        End Try

        Return True
    End Function


End Class
