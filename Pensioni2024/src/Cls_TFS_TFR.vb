' Computes TFS (buonuscita) and TFR amounts for the current pension case from the shared datasets
' under VbAvvioPensione. CalcolaTFS or CalcolaTFS_Riepilogo fill private fields that
' AggiornaTabellaTFS and AggiornaTabellaTFS_TFR copy into a TFS row. CalcolaIlTFR builds monthly
' and yearly TFR rows, and AggiornaTabellaTFR writes their totals. CalcoloIrpefTFRBuonuscita then
' adds tax and net figures to the first TFS and TFR report rows, and AggiornaTabellaTFRTFS merges
' those rows into one summary row. VbAvvioPensione.FlagCalcolaBuonuscita links the steps: 0 after
' a reset, 2 after a TFS run, and 1 when only TFR applies or a later step has run.
Imports CNPensST

Public Class Cls_TFS_TFR
    ''' <summary>
    ''' This instance's own date object. AggiornaTabellaTFS and AggiornaTabellaTFR take the dates
    ''' they store from it, while the calculations read the one on VbAvvioPensione.DatiAnagrafe, so
    ''' both must hold the same dates.
    ''' </summary>
    Friend Dim C_DateTFS_TFR As New ClsDateTFS_TFR


    ''' <summary>
    ''' Used only by CalcolaTFS_TFR, which hands the work to these two objects instead of to the
    ''' methods of this class.
    ''' </summary>
    Private C_TFS As New ClsTFS
    Private C_TFR As New ClsTFR


    Friend TabellaStipendi As New DataTable
    Private _DatoErrore As String = "TFS_TFR"
    Friend Messaggio As String = ""
    ''' <summary>
    ''' Sentinel for a missing date. CalcolaTFS_TFR, CalcolaIlTFR and AggiornaTabellaTFRTFS compare
    ''' against it, and several date fields below start from it.
    ''' </summary>
    Friend DataErrata As Date = #1/01/1900#
    Friend CodiceDipende As String = "Nessuno"
    Friend TipoRuolo As String = "Docente a tempo indeterminato"


    Friend CalcoloTFS_TFREffettuato As Boolean = False
    Friend FlagUsaEmolumenti As Boolean = False
    Private FlagInquadramenti As Integer = 0
    Private Anni As Integer
    Private Mesi As Integer
    Private Giorni As Integer


    Private _CKRuolo As Boolean = False
    Private _DataCessazioneLavoro As Date = DataErrata
    Private _DataImmissioneInruoloGiuridica As Date = DataErrata
    Private _DataInizioTFR_Fornita As Date = DataErrata
    Private _DataInizioTFR_Calcolata As Date = DataErrata
    Private _DataCalcoloTFR_TFR As Date = DataErrata
    Private _TipoCalcoloTFS_TFR As String = "AUT"
    ''' <summary>
    ''' Set from DataCalcoloTFS at the start of each TFS run; its year and month pick the salary
    ''' rows the buonuscita is based on.
    ''' </summary>
    Private DataTFS As Date = DataErrata


    ' Proprieta calcolo buonuscita
    Private AnniBuonuscita As Integer
    Private AnniPreruoloRiscattati As Integer
    Private AnniRuolo As Integer
    Private MesiConvenzionali As Integer
    ''' <summary>
    ''' Filled by CalcolaTFS or CalcolaTFS_Riepilogo and read back by the table-writing methods. A
    ''' run that returns early leaves the previous run's values in place.
    ''' </summary>
    Private ImpBuonuscitaAnniRuolo As Decimal
    Private ImpStipendioBase As Decimal
    Private ImpStipendioUtile As Decimal
    Private ImpStipendioRiferimento As Decimal
    Private ImpIISBuonuscita As Decimal
    Private ImpIISNettoBuonuscita As Decimal
    Private ImpBuonuscitaLorda As Decimal
    Private ImpTotaleLordo As Decimal
    Private ImpTotaleNettoPerBuonuscita As Decimal
    Private ImpMesiConvenzionali As Decimal
    Private ImpPerEsenzione As Decimal
    Private ImpEsente As Decimal
    Private ImpPerRiduzione As Decimal
    Private ImpRiduzione As Decimal
    Private ImpTotaleRiduzione As Decimal
    Private ImpStipRifermento As Decimal
    Private ImponibileIrpef As Decimal
    Private PercIrpefBuon As Single
    Private ImpIpefBuon As Decimal
    Private ImpNettoBuon As Decimal
    Private ImpTotaleBuon As Decimal


    ' Proprieta calcolo TFR
    Private ImpTFSLordo_2011
    Private ImpQuotaAnnoTotale As Decimal
    Private ImpQuotaInteresseTotale As Decimal
    Private ImpTFRLordo As Decimal
    Private PercSuQuotaAnno As Single
    Private ImpTFRNetto As Decimal
    Private ImpTotaleNetto_TFR_TFS As Decimal
    ''' <summary>
    ''' Read only by CalcolaTFS_TFR. Values other than AUT, TFS and TFR match no case there, so
    ''' nothing is computed and the function still returns True.
    ''' </summary>
    Friend TipoCalcoloTFS_TFR As String = "AUT"    ' Tipo calcolo TFS_TFR
    ''' <summary>
    ''' New Date is the earliest Date value, so when this is never set an AUT run treats it as
    ''' before 2001 and calculates the TFS.
    ''' </summary>
    Friend DataImmissioneGiuridica As Date = New Date

    ''' <summary>
    ''' Chooses the scheme from this instance's TipoCalcoloTFS_TFR and DataImmissioneGiuridica, not
    ''' from the DatiAnagrafe values the other methods use. The results of the helper objects'
    ''' calculations are not checked, so True only means a calculation was started.
    ''' </summary>
    Friend Function CalcolaTFS_TFR() As Boolean

        If Not VbAvvioPensione.DsCalcoli.DatiCalcolati.Rows.Count > 0 Then
            Dim Messaggio As String = "Nessuna carriera. Impossibile calcolare la buonuscita"
            VBGenerali.MsgBar(Messaggio, 0)
            Return False
        End If
        If Not VbAvvioPensione.DsCalcoli.Date_Calcolate.Rows.Count > 0 Then
            Dim Messaggio As String = "Nessuna Data TFR/TFR calcolata. Impossibile calcolare la buonuscita"
            VBGenerali.MsgBar(Messaggio, 0)
            Return False
        End If
        ' AUT picks the scheme from the role date: from 1 January 2001 it runs only the TFR and
        ' sets the flag to 1, earlier dates run only the TFS. TFS and TFR run their own
        ' calculation, and TFR returns False only when its start date is missing.
        Select Case TipoCalcoloTFS_TFR
            Case "AUT"
                If DataImmissioneGiuridica >= DateSerial(2001, 1, 1) Then
                    Dim Messaggio As String = "La data di immissione in ruolo è successiva al 2000, calcolo solo TFR"
                    VBGenerali.MsgBar(Messaggio, 0)
                    C_TFR.CalcolaIlTFR()
                    VbAvvioPensione.FlagCalcolaBuonuscita = 1
                    Return True
                Else
                    Dim Messaggio As String = "La data di immissione in ruolo è precedente al 2000, calcolo solo TFS"
                    VBGenerali.MsgBar(Messaggio, 0)
                    C_TFS.CalcolaTFS()
                End If
            Case "TFS"
                Dim Messaggio As String = "Calcola solo TFS - TFR non calcolato"
                VBGenerali.MsgBar(Messaggio, 0)
                C_TFS.CalcolaTFS()
            Case "TFR"
                If VbAvvioPensione.DatiAnagrafe.C_DateTFS_TFR.DataInizioTFR = DataErrata Then
                    Dim Messaggio As String = "Manca la data di inizio calcolo TFR"
                    VBGenerali.MsgBar(Messaggio, 0)
                    Return False
                End If
                C_TFR.CalcolaIlTFR()

        End Select
        Return True
    End Function
    ''' <summary>
    ''' Variant of CalcolaTFS that takes the salary from DsRiepilogoStipendi, annualises the full
    ''' monthly Totale and Contingenza, and does not clear the report tables. On success it fills
    ''' the same private fields and sets FlagCalcolaBuonuscita to 2.
    ''' </summary>
    Friend Function CalcolaTFS_Riepilogo() As Boolean
        Dim ImpDetrazioni As Decimal
        ' On error the function returns False.
        On Error GoTo Errore_
        ' Questa funzione Effetua il calcolo della Buonuscita e se possibile del TFR
        ' ************************************************
        DbCalcoliBody.FlagCalcolo = "TFS_TFR"
        Dim TipoCalcolo As String = VbAvvioPensione.DatiAnagrafe.C_DateTFS_TFR.CodiceTipoCalcoloTFS_TFR

        ' Reset first, so every early return leaves 0, which AggiornaTabellaTFS reads as no
        ' buonuscita calculated.
        VbAvvioPensione.FlagCalcolaBuonuscita = 0

        ' Controlli Preliminari
        ' ************************

        If VbAvvioPensione.DsCalcoli.DatiCalcolati.Rows.Count = 0 Then
            Dim Messaggio As String = "Nessuna carriera. Impossibile calcolare la buonuscita"
            VBGenerali.MsgBar(Messaggio, 0)
            Return False
        End If
        If VbAvvioPensione.DsCalcoli.Date_Calcolate.Rows.Count = 0 Then
            Dim Messaggio As String = "Nessuna Data TFR/TFR calcolata. Impossibile calcolare la buonuscita"
            VBGenerali.MsgBar(Messaggio, 0)
            Return False
        End If
        ' Only AUT can skip the TFS here. With TFS or TFR as the code, the buonuscita is computed
        ' whatever the role date.
        If TipoCalcolo = "AUT" And VbAvvioPensione.DatiAnagrafe.DataImmissioneGiuridica >= DateSerial(2001, 1, 1) Then
            Dim Messaggio As String = "La data di immissione in ruolo è successiva al 2000, calcolo solo TFR"
            VBGenerali.MsgBar(Messaggio, 0)
            VbAvvioPensione.FlagCalcolaBuonuscita = 1
            Return True
        End If

        DataTFS = VbAvvioPensione.DatiAnagrafe.C_DateTFS_TFR.DataCalcoloTFS
        ' Rows(0) raises when the table is empty, and the On Error handler turns that into a False
        ' return.
        Dim RDaticalcolati As DataRow = VbAvvioPensione.DsCalcoli.DatiCalcolati.Rows(0)
        Dim RDatiCarriera As DataRow = VbAvvioPensione.DsCarriera.DatiCarriera.Rows(0)

        _DataCalcoloTFR_TFR = VbAvvioPensione.DatiAnagrafe.DataCessazioneLavoro

        ' ATTENZIONE
        ' Si usano questi dati in quanto gia calcolati da CalcoloGenerale
        ' ***************************************

        Dim Anni As Integer = VbAvvioPensione.DsCalcoli.DatiCalcolati.Rows(0).Item("AnnidiBuonuscita")
        If Anni < 1 Then Return False
        Dim ImpNettoTotalePensione As Decimal = 0
        Dim Datafinerapporto As Date = DataErrata

        If IsDate(VbAvvioPensione.DatiAnagrafe.DataImmissioneGiuridica) Then
            Datafinerapporto = VbAvvioPensione.DatiAnagrafe.DataImmissioneGiuridica
        Else
            Datafinerapporto = VbAvvioPensione.DsCalcoli.DatiCalcolati.Rows(0).Item("Datacorrente")
        End If

        ' DataTable filters need date literals between # signs in month/day/year order, so the
        ' invariant culture keeps the filter valid under any regional settings. The literal has no
        ' time part.
        Dim RiferimentoDataTFS As String = "DataCorrente = #" & DataTFS.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"
        Dim RDRiepilogoImpStipendi As DataRow() = VbAvvioPensione.DsRiepilogoStipendi.RiepilogoImportiStipendi.Select(RiferimentoDataTFS)
        Dim RiferimentoImportiMensili As String = "Anno = " & DataTFS.Year & " and mese =" & DataTFS.Month & ""
        Dim RDTotaliStipendio() As DataRow = VbAvvioPensione.DsRiepilogoStipendi.ImportiStipendiMensili.Select(RiferimentoImportiMensili)

        ' This returns False when the monthly selection is empty.
        If RDTotaliStipendio.Length = 0 Then Return False

        Dim RDRDatiCalcoli As DataRow = RDTotaliStipendio(0)

        ' Estrae gli elementi che costituiscono lo stipendio (Base e Iis)

        ' *****************************************''

        Dim StipendioBase As Decimal = RDRDatiCalcoli.Item("Totale") * 12
        ' Both monthly amounts are multiplied by 12 to get yearly figures, e.g. Totale 2000 and
        ' Contingenza 500 give 24000 and 6000.
        Dim StipendioIIS As Decimal = (RDRDatiCalcoli.Item("Contingenza") * 12)

        ' Strictly after the cut-off the IIS joins the base and is zeroed, so it loses its
        ' separate 0.6 factor below: 24000 and 6000 become 30000 and 0.
        If DataTFS > DateSerial(2003, 7, 1) Then
            StipendioBase = StipendioBase + StipendioIIS
            StipendioIIS = 0
        End If

        Dim ImpStipendioUtile As Decimal = StipendioBase
        AnniBuonuscita = Anni
        Dim MesiPreruoloUsati As Integer
        MesiPreruoloUsati = VbCarriera.MesiPreruoloBuon()

        ' The Integer assignment rounds months/12 to even, while AnniPreruoloRiscattati uses
        ' integer division. With Anni 30 and 18 preruolo months, 28.5 becomes 28 and the preruolo
        ' years are 1, so the two parts need not add up to Anni.
        AnniRuolo = Anni - (MesiPreruoloUsati / 12)
        ' Worked figures: base 24000 and IIS 6000 give (19200 + 2880) × 13 / 12 = 23920, and with
        ' Anni 30 TotaleLordo is 23920 × 30 / 12 = 59800.
        Dim ImpStipendioUtileConIIS As Decimal = ((StipendioBase * 0.8) + (StipendioIIS * 0.6 * 0.8)) * 13 / 12
        Dim TotaleLordo As Decimal = (ImpStipendioUtileConIIS * CDec(Anni)) / 12
        ' Same sum limited to the role years, so the preruolo share is the difference from
        ' TotaleLordo.
        Dim TotaleLordoRuolo As Decimal = (ImpStipendioUtileConIIS * CDec(AnniRuolo)) / 12
        AnniPreruoloRiscattati = MesiPreruoloUsati \ 12
        ImpStipendioBase = StipendioBase
        ' Me. is needed because the local ImpStipendioUtile declared above hides the field. The
        ' field gets the 13/12 figure, not the plain base.
        Me.ImpStipendioUtile = ImpStipendioUtileConIIS
        ImpBuonuscitaAnniRuolo = TotaleLordoRuolo
        ImpIISBuonuscita = StipendioIIS
        ImpIISNettoBuonuscita = StipendioIIS * 0.6 * 0.8 * 13 / 12
        ImpNettoTotalePensione = TotaleLordo - ImpDetrazioni
        ImpBuonuscitaLorda = ImpNettoTotalePensione
        ImpTotaleLordo = ImpStipendioUtileConIIS
        ImpTotaleNettoPerBuonuscita = ImpStipendioUtileConIIS

        ImpBuonuscitaLorda = ImpNettoTotalePensione
        VbAvvioPensione.FlagCalcolaBuonuscita = 2

        Return True

' Any runtime error jumps here. The text built below is not displayed, so the caller learns of the
' error only through the False result.
Errore_:
        Select Case Err.Number
        End Select
        Dim Errore As String = "Errore # " & Str(Err.Number) & " generato da " & Err.Source & Chr(13) & Err.Description
        Return False
    End Function
    ''' <summary>
    ''' Computes the buonuscita from the DsCalcoli salary tables. Unlike CalcolaTFS_Riepilogo, it
    ''' first clears the TFS and TFS_TFR report tables and subtracts the contingency from the
    ''' monthly Totale. For dates up to 1995 it takes Totale from the summary row. Results go to the
    ''' private fields, and FlagCalcolaBuonuscita becomes 2.
    ''' </summary>
    Friend Function CalcolaTFS() As Boolean
        Dim ImpDetrazioni As Decimal
        On Error GoTo Errore_
        ' Questa funzione Effetua il calcolo della Buonuscita e se possibile del TFR
        ' ************************************************
        DbCalcoliBody.FlagCalcolo = "TFS_TFR"
        Dim TipoCalcolo As String = VbAvvioPensione.DatiAnagrafe.C_DateTFS_TFR.CodiceTipoCalcoloTFS_TFR
        ' *************************
        ' Cancella tabelle report
        ' *************************

        VbAvvioPensione.DsResoconti.TFS.Clear()
        ' Clearing comes before the checks, so a refused or failed run leaves both report tables
        ' empty and AggiornaTabellaTFRTFS then finds no TFS row.
        VbAvvioPensione.DsResoconti.TFS_TFR.Clear()
        VbAvvioPensione.FlagCalcolaBuonuscita = 0

        ' Controlli Preliminari
        ' ************************

        If VbAvvioPensione.DsCalcoli.DatiCalcolati.Rows.Count = 0 Then
            Dim Messaggio As String = "Nessuna carriera. Impossibile calcolare la buonuscita"
            VBGenerali.MsgBar(Messaggio, 0)
            Return False
        End If
        If VbAvvioPensione.DsCalcoli.Date_Calcolate.Rows.Count = 0 Then
            Dim Messaggio As String = "Nessuna Data TFR/TFR calcolata. Impossibile calcolare la buonuscita"
            VBGenerali.MsgBar(Messaggio, 0)
            Return False
        End If
        If TipoCalcolo = "AUT" And VbAvvioPensione.DatiAnagrafe.DataImmissioneGiuridica >= DateSerial(2001, 1, 1) Then
            Dim Messaggio As String = "La data di immissione in ruolo è successiva al 2000, calcolo solo TFR"
            VBGenerali.MsgBar(Messaggio, 0)
            VbAvvioPensione.FlagCalcolaBuonuscita = 1
            Return True
        End If

        DataTFS = VbAvvioPensione.DatiAnagrafe.C_DateTFS_TFR.DataCalcoloTFS
        Dim RDaticalcolati As DataRow = VbAvvioPensione.DsCalcoli.DatiCalcolati.Rows(0)
        Dim RDatiCarriera As DataRow = VbAvvioPensione.DsCarriera.DatiCarriera.Rows(0)

        _DataCalcoloTFR_TFR = VbAvvioPensione.DatiAnagrafe.DataCessazioneLavoro

        ' ATTENZIONE
        ' Si usano questi dati in quanto gia calcolati da CalcoloGenerale
        ' ***************************************

        Dim Anni As Integer = VbAvvioPensione.DsCalcoli.DatiCalcolati.Rows(0).Item("AnnidiBuonuscita")
        If Anni < 1 Then Return False
        Dim ImpNettoTotalePensione As Decimal = 0
        Dim Datafinerapporto As Date = DataErrata

        If IsDate(VbAvvioPensione.DatiAnagrafe.DataImmissioneGiuridica) Then
            Datafinerapporto = VbAvvioPensione.DatiAnagrafe.DataImmissioneGiuridica
        Else
            Datafinerapporto = VbAvvioPensione.DsCalcoli.DatiCalcolati.Rows(0).Item("Datacorrente")
        End If
        Dim RiferimentoDataTFS As String = "DataCorrente = #" & DataTFS.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"
        Dim RDRiepilogoImpStipendi As DataRow() = VbAvvioPensione.DsCalcoli.RiepilogoImportiStipendi.Select(RiferimentoDataTFS)
        Dim RiferimentoImportiMensili As String = "Anno = " & DataTFS.Year & " and mese =" & DataTFS.Month & ""
        Dim RDTotaliStipendio() As DataRow = VbAvvioPensione.DsCalcoli.ImportiStipendiMensili.Select(RiferimentoImportiMensili)

        ' The monthly row is always needed. The summary row is needed only for dates up to the end
        ' of 1995, the only case that reads it.
        If RDTotaliStipendio.Length = 0 Or (RDRiepilogoImpStipendi.Length = 0 And DataTFS <= #12/31/1995#) Then Return False

        Dim RDRDatiCalcoli As DataRow = RDTotaliStipendio(0)

        ' Estrae gli elementi che costituiscono lo stipendio (Base e Iis)

        ' *****************************************''

        Dim StipendioIIS As Decimal = 0
        ' The IIS exists only before the cut-off; from that day on it is 0 and the base keeps the
        ' whole Totale.
        If DataTFS < DateSerial(2003, 7, 1) Then StipendioIIS = RDRDatiCalcoli.Item("Contingenza") * 12
        Dim StipendioBase As Decimal = 0
        If DataTFS > #12/31/1995# Then
            ' StipendioIIS / 12 gives back the monthly contingency, so with Totale 2000 and
            ' Contingenza 500 the base is 1500, or 2000 after the cut-off.
            StipendioBase = RDRDatiCalcoli.Item("Totale") - StipendioIIS / 12
        Else
            ' Here Totale comes from the summary row dated exactly DataTFS, while the contingency
            ' still comes from the monthly row.
            StipendioBase = RDRiepilogoImpStipendi(0).Item("Totale") - StipendioIIS / 12
        End If
        ' Holds the monthly base times 12. A base of 1500 gives 18000, which with IIS 6000 gives
        ' (14400 + 2880) × 13 / 12 = 18720 below.
        Dim StipendioMensileBase As Decimal = StipendioBase * 12
        AnniBuonuscita = Anni
        Dim MesiPreruoloUsati As Integer
        MesiPreruoloUsati = VbCarriera.MesiPreruoloBuon()

        AnniRuolo = Anni - (MesiPreruoloUsati / 12)
        Dim ImpStipendioUtileConIIS As Decimal = ((StipendioMensileBase * 0.8) + (StipendioIIS * 0.6 * 0.8)) * 13 / 12
        Dim TotaleLordo As Decimal = (ImpStipendioUtileConIIS * CDec(Anni)) / 12
        Dim TotaleLordoRuolo As Decimal = (ImpStipendioUtileConIIS * CDec(AnniRuolo)) / 12
        AnniPreruoloRiscattati = MesiPreruoloUsati \ 12
        ImpStipendioBase = StipendioMensileBase
        ImpStipendioUtile = ImpStipendioUtileConIIS
        ImpBuonuscitaAnniRuolo = TotaleLordoRuolo
        ImpIISBuonuscita = StipendioIIS
        ImpIISNettoBuonuscita = StipendioIIS * 0.6 * 0.8 * 13 / 12
        ImpNettoTotalePensione = TotaleLordo - ImpDetrazioni
        ImpBuonuscitaLorda = ImpNettoTotalePensione
        ImpTotaleLordo = ImpStipendioUtileConIIS
        ImpTotaleNettoPerBuonuscita = ImpStipendioUtileConIIS

        ImpBuonuscitaLorda = ImpNettoTotalePensione
        VbAvvioPensione.FlagCalcolaBuonuscita = 2

        Return True

Errore_:
        Select Case Err.Number
        End Select
        Dim Errore As String = "Errore # " & Str(Err.Number) & " generato da " & Err.Source & Chr(13) & Err.Description
        Return False
    End Function
    ''' <summary>
    ''' Rebuilds the TFR from DatiAnagrafe's start and end dates. It writes one StipendiMensiliTFR
    ''' row per monthly salary, then one CalcoloTFR row per calendar year holding the year's quota
    ''' plus interest on the running total, and finally puts the totals in the private fields.
    ''' AggiornaTabellaTFR writes the report row from those totals.
    ''' </summary>
    Friend Function CalcolaIlTFR() As Boolean
        ' ***************************
        ' Routine eseguita se TFR
        ' ***************************

        VbAvvioPensione.DsCalcoli.StipendiMensiliTFR.Clear()
        VbAvvioPensione.DsResoconti.CalcoloTFR.Clear()
        VbAvvioPensione.DsResoconti.TFR.Clear()
        Dim TipoCalcolo As String = VbAvvioPensione.DatiAnagrafe.C_DateTFS_TFR.CodiceTipoCalcoloTFS_TFR

        If TipoCalcolo = "TFS" Then
            Dim Messaggio As String = "Calcola solo TFS - TFR non calcolato"
            VBGenerali.MsgBar(Messaggio, 0)
            Return False
        End If
        ' Mirror of the TFS methods: in AUT mode a role date before 2001 means only the TFS
        ' applies.
        If TipoCalcolo = "AUT" And VbAvvioPensione.DatiAnagrafe.DataImmissioneGiuridica < DateSerial(2001, 1, 1) Then
            Dim Messaggio As String = "La data di immissione in ruolo è precedente al 2000, calcolo solo TFS"
            VBGenerali.MsgBar(Messaggio, 0)
            Return False
        End If
        ' A missing start date is reported as an error only in TFR mode; in AUT mode it falls
        ' through to the check below.
        If TipoCalcolo = "TFR" And VbAvvioPensione.DatiAnagrafe.C_DateTFS_TFR.DataInizioTFR = DataErrata Then

            Dim Messaggio As String = "Manca la data di inizio calcolo TFR"
            VBGenerali.MsgBar(Messaggio, 0)
            Return False
        End If

        Dim CodiceDipende As String = VbAvvioPensione.DatiAnagrafe.CodiceDipende
        Dim DtInizioTf As Date = VbAvvioPensione.DatiAnagrafe.C_DateTFS_TFR.DataInizioTFR
        Dim DataTfr As Date = VbAvvioPensione.DatiAnagrafe.C_DateTFS_TFR.DataCalcoloTFR
        Dim DataImmissioneRuolo As Date = VbAvvioPensione.DatiAnagrafe.DataImmissioneGiuridica


        ' Returns True with the tables left empty when either date is the DataErrata sentinel, so
        ' True does not prove a TFR was computed.
        If DtInizioTf = DataErrata Or DataTfr = DataErrata Then Return True
        If VbAvvioPensione.DsRiepilogoStipendi.ImportiStipendiMensili.Rows.Count = 0 Then

            Dim Messaggio As String = "ERRORE:  mancano stipendi mensili calcolo TFR non effettuato"
            VBGenerali.MsgBar(Messaggio, 0)
            Return False
        End If

        ' The start must come before the end date, must not come before the role date and must not
        ' be before 1970.
        If DtInizioTf.CompareTo(DataTfr) >= 0 Then
            Dim Messaggio As String = "ERRORE:  Date errate, calcolo TFR non effettuato"
            VBGenerali.MsgBar(Messaggio, 0)
            Return False
        End If
        If DtInizioTf.CompareTo(DataImmissioneRuolo) < 0 Then
            Dim Messaggio As String = "ERRORE:  Date errate, calcolo TFR non effettuato"
            VBGenerali.MsgBar(Messaggio, 0)
            Return False
        End If
        If DtInizioTf.Year < 1970 Then
            Dim Messaggio As String = "ERRORE:  Date inizo calcolo:" & DtInizioTf.Year.ToString & "  sembra errata, TFR non effettuato"
            VBGenerali.MsgBar(Messaggio, 0)
            Return False
        End If

        ' Ricava La % rispetto alla sola contingenza
        ' Non mette un massimale, scegli U/M 
        Dim MaxUM As Integer = 100

        ' 26/02/2018
        ' Tolte impostazioni su richiesta
        ' Forzo 100 su tutto
        ' Effettua ogni volta il ricalcolo quanto viene attivata da classe pensione
        AliquotaStipendioTFR = 100
        ' With both rates at 100, the factor rate × 7.41 / 10000 reduces to 7.41 / 100 of the
        ' amount.
        AliquotaIISTFR = 100
        ' ******************
        For Each R As DataRow In VbAvvioPensione.DsRiepilogoStipendi.ImportiStipendiMensili.Rows
            Dim Totale As Decimal = R.Item("Totale")
            Dim Contingenza As Decimal = R.Item("Contingenza")
            Dim CompensoAggiuntivo As Decimal = R.Item("CompensoAggiuntivo")
            Dim TotaleBase As Decimal = Totale + CompensoAggiuntivo
            ' Worked month: Totale 2000, CompensoAggiuntivo 100 and Contingenza 500 give
            ' TotaleBase 2100 and TotaleComplessivo 2600. TFRBase is 155.61 + 37.05 = 192.66, the
            ' rivalsa on 2600 is 13, and TfrNetto is 179.66.
            Dim TotaleComplessivo As Decimal = Totale + CompensoAggiuntivo + Contingenza
            ' Attenzione,arrotondare come da cedolino
            Dim TfrBaseStipendio As Decimal = TotaleBase * AliquotaStipendioTFR * 7.41 / 10000
            Dim TfrBaseIIS As Decimal = Contingenza * AliquotaIISTFR * 7.41 / 10000
            Dim TFRBase As Decimal = TfrBaseStipendio + TfrBaseIIS
            Dim TfrBase412 As Decimal = TfrBaseStipendio + +TfrBaseIIS
            ' Always 0, so StipendioApplicato equals TotaleComplessivo and the rivalsa is charged
            ' on the whole amount, contingency included.
            Dim ContigeDetratta As Decimal = 0
            Dim StipendioApplicato As Decimal = TotaleComplessivo - ContigeDetratta
            Dim Rivalsa As Decimal = StipendioApplicato * 0.5 / 100
            Dim TfrNetto As Decimal = TFRBase - Rivalsa
            Dim R1 As DataRow = VbAvvioPensione.DsCalcoli.StipendiMensiliTFR.NewRow

            R1.Item("Anno") = R.Item("Anno")
            R1.Item("Mese") = R.Item("Mese")
            R1.Item("Stipendio") = TotaleBase
            R1.Item("Contingenza") = Contingenza
            R1.Item("Totale") = TotaleComplessivo
            R1.Item("ContingeDetratta") = ContigeDetratta
            R1.Item("StipendioNetto") = StipendioApplicato
            R1.Item("TfrBase") = TFRBase
            R1.Item("AliquotaIIS") = AliquotaIISTFR
            R1.Item("AliquotaStipendio") = AliquotaStipendioTFR
            R1.Item("Rivalsa") = Rivalsa
            R1.Item("TfrNetto") = TfrNetto
            VbAvvioPensione.DsCalcoli.StipendiMensiliTFR.Rows.Add(R1)
        Next

        ' Calcola La rivalutazione
        ' *************************************

        Dim BuonuscitaLorda As Decimal = 0

        Try
            ' Any failure, such as an empty TFS report table or a DBNull value, is swallowed and
            ' leaves BuonuscitaLorda at 0.
            BuonuscitaLorda = VbAvvioPensione.DsResoconti.TFS.Rows(0).Item("BuonuscitaLorda")
        Catch ex As Exception

        End Try
        ' si prevedeva di calcolare il tfs in lordo ora si calcola ilTFR in base a quanto indicato nella maschera

        Dim TipoCalcoloTFR As String = VbAvvioPensione.DatiAnagrafe.C_DateTFS_TFR.TipoCalcoloTFR
        Dim ImportoTFSPare_2011 As Decimal = 0

        ' 0 starts the TFR from zero and 1 seeds it with the TFS gross read above; any other value
        ' also leaves 0. The seed is non-zero only if the TFS report row exists before this run.
        If TipoCalcoloTFR = 0 Then
            ImportoTFSPare_2011 = 0
        ElseIf TipoCalcoloTFR = 1 Then
            ImportoTFSPare_2011 = BuonuscitaLorda

        End If

        Dim TfrPrecedente As Decimal = ImportoTFSPare_2011
        ' One row per calendar year. A start in month 9 of year Y and an end in month 3 of Y+2
        ' give the filters mese >= 9, the whole year, and Mese <= 3. The day of the month affects
        ' only the dates passed to TassoInteresse.
        For Anni As Integer = DtInizioTf.Year To DataTfr.Year
            Dim DataInizio As Date = DateSerial(Anni, 1, 1)
            Dim DataFine As Date = DateSerial(Anni, 12, 31)
            Dim WstrFiltro As String = "Anno = " & Anni & ""
            If Anni = DtInizioTf.Year Then
                DataInizio = DtInizioTf
                WstrFiltro = "Anno = " & Anni & " and mese >= " & DataInizio.Month & ""
                If Anni = DataTfr.Year Then
                    DataFine = DataTfr
                    WstrFiltro = WstrFiltro & "  and Mese <= " & DataFine.Month & ""
                End If
            ElseIf Anni = DataTfr.Year Then
                DataFine = DataTfr
                WstrFiltro = "Anno = " & Anni & "  and Mese <= " & DataFine.Month & ""
            ElseIf Anni > DataTfr.Year Then
                Exit For
            End If

            Dim Tasso As Single = VBLeggeArchivi.TassoInteresse(DataInizio, DataFine)
            ' Compute returns DBNull when no row matches, and DBNull cannot convert to Decimal, so
            ' a year without monthly salaries raises an exception here.
            Dim CompensiAnno As Decimal = VbAvvioPensione.DsCalcoli.StipendiMensiliTFR.Compute("Sum(StipendioNetto)", WstrFiltro)
            Dim QuotaAnno As Decimal = VbAvvioPensione.DsCalcoli.StipendiMensiliTFR.Compute("Sum(TFRNetto)", WstrFiltro)
            Dim ImpInteresse As Decimal = TfrPrecedente * Tasso / 100
            ' Example: a running total of 1000 at 2.5% gives interest 25. With QuotaAnno 2000 the
            ' year ends at 3025, which becomes TfrPrecedente for the next year.
            Dim TFRDaLiquidare As Decimal = QuotaAnno + ImpInteresse + TfrPrecedente
            Dim TfrBase As Decimal = TfrPrecedente * Tasso / 100
            Dim DRnew As DataRow = VbAvvioPensione.DsResoconti.CalcoloTFR.NewRow

            DRnew.Item("CodiceDipende") = CodiceDipende
            DRnew.Item("Anno") = Anni
            DRnew.Item("CompensiAnno") = CompensiAnno
            DRnew.Item("TfrPrecedente") = TfrPrecedente
            DRnew.Item("Tasso") = Tasso
            DRnew.Item("Interesse") = TfrBase
            DRnew.Item("QuotaAnno") = QuotaAnno
            DRnew.Item("TFRAnno") = ImpInteresse + QuotaAnno
            DRnew.Item("TfrSomma") = TFRDaLiquidare
            VbAvvioPensione.DsResoconti.CalcoloTFR.Rows.Add(DRnew)
            TfrPrecedente = TFRDaLiquidare

        Next


        ' Because the start precedes the end, a normal exit from the loop has added at least one
        ' row. The gross is quotas plus interest and leaves out the TFS seed: in the example above
        ' it is 2025 while TfrSomma is 3025.
        ImpQuotaAnnoTotale = VbAvvioPensione.DsResoconti.CalcoloTFR.Compute("Sum(QuotaAnno)", "")
        ImpQuotaInteresseTotale = VbAvvioPensione.DsResoconti.CalcoloTFR.Compute("Sum(Interesse)", "")
        ImpTFRLordo = ImpQuotaAnnoTotale + ImpQuotaInteresseTotale


        Return True
    End Function
    ''' <summary>
    ''' Writes one row into the given table from the private fields of this instance's last TFS run.
    ''' It needs FlagCalcolaBuonuscita at 2, as left by CalcolaTFS or CalcolaTFS_Riepilogo. A caught
    ''' exception is only shown, and the result is still True.
    ''' </summary>
    Friend Function AggiornaTabellaTFS(ByRef TabellaDatiTFS As DataTable) As Boolean
        Try

            ' With flag 0 or 1 a message is shown and nothing is
            ' written. Setting 1 after writing means a second call adds no further row until a new
            ' TFS run sets 2.
            If VbAvvioPensione.FlagCalcolaBuonuscita = 0 Then
                Dim Messaggio As String = "La buonuscita non è stata calcolata, calcolo solo TFR"
                VBGenerali.MsgBar(Messaggio, 0)
                Return True
            ElseIf VbAvvioPensione.FlagCalcolaBuonuscita = 1 Then
                Dim Messaggio As String = "La buonuscita non è stata calcolata, calcolo solo TFR"
                VBGenerali.MsgBar(Messaggio, 0)
                Return True
            End If

            Dim R As DataRow = TabellaDatiTFS.NewRow
            R.Item("CodiceDipende") = VbAvvioPensione.DatiAnagrafe.CodiceDipende
            With R
                .Item("DataTFS") = C_DateTFS_TFR.DataCalcoloTFS
                .Item("AnniTFS") = AnniBuonuscita
                .Item("AnniRuolo") = AnniRuolo
                .Item("AnniPreruoloRiscattati") = AnniPreruoloRiscattati
                .Item("Stipendiobase") = ImpStipendioBase
                .Item("StipendioUtile") = ImpStipendioUtile
                .Item("BuonuscitaAnniRuolo") = ImpBuonuscitaAnniRuolo
                .Item("IISBuonuscita") = ImpIISBuonuscita
                .Item("IISNettoBuonuscita") = ImpIISNettoBuonuscita
                .Item("totalelordo") = ImpTotaleLordo
                .Item("TotaleNettoPerBuonuscita") = ImpTotaleNettoPerBuonuscita
                .Item("BuonuscitaLorda") = ImpBuonuscitaLorda
            End With

            VbAvvioPensione.FlagCalcolaBuonuscita = 1
            TabellaDatiTFS.Rows.Add(R)


        Catch ex As Exception

            VBGenerali.MostraErrore(ex, "Aggiorna tabella TFS", "")

        End Try
        Return True
    End Function
    ''' <summary>
    ''' Writes the last CalcolaIlTFR totals into the given table. It skips this when the role date
    ''' (time dropped by DateValue) is before the last day of 2000 and FlagTipoCalcoloTFR is 0; a
    ''' role date on that last day still gets a row. Errors are shown and return False.
    ''' </summary>
    Friend Function AggiornaTabellaTFR(ByRef TabellaDatiTFR As DataTable) As Boolean
        Try

            If DateValue(VbAvvioPensione.DatiAnagrafe.DataImmissioneGiuridica) < #12/31/2000# And VbAvvioPensione.FlagTipoCalcoloTFR = 0 Then
                Dim Messaggio As String = "La data di immissione in ruolo è precedente il 2000, calcolo solo TFS"
                VBGenerali.MsgBar(Messaggio, 0)
                Return True
            End If
            Dim R As DataRow = TabellaDatiTFR.NewRow
            R.Item("CodiceDipende") = VbAvvioPensione.DatiAnagrafe.CodiceDipende
            With R
                .Item("DataTFR") = C_DateTFS_TFR.DataCalcoloTFR
                ' AnniBuonuscita is set only by the TFS methods, so without a TFS run in this
                ' instance the years are 0.
                .Item("AnniTFR") = AnniBuonuscita
                .Item("QuotaInteresseTotale") = ImpQuotaInteresseTotale
                .Item("QuotaAnnoTotale") = ImpQuotaAnnoTotale
                .Item("ImportoTfrLordo") = ImpTFRLordo
            End With
            ' After this, a call to AggiornaTabellaTFS shows its message and writes nothing, so
            ' the TFS row has to be written first.
            VbAvvioPensione.FlagCalcolaBuonuscita = 1
            TabellaDatiTFR.Rows.Add(R)
            Return True
        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "Aggiorna Tabella TFR", "")
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Builds the summary row from the first TFS and TFR report rows, using the nets
    ''' CalcoloIrpefTFRBuonuscita writes, so that method must run first. The row comes from the
    ''' parameter's table but is added to DsResoconti.TFS_TFR, and a DataRow can only join the table
    ''' that created it, so the argument must be that table.
    ''' </summary>
    Friend Sub AggiornaTabellaTFRTFS(ByRef TabellaDatiTFRTFS As DataTable)


        VbAvvioPensione.DsResoconti.TFS_TFR.Clear()
        If VbAvvioPensione.DsResoconti.TFS.Rows.Count = 0 And VbAvvioPensione.DsResoconti.TFR.Rows.Count = 0 Then Exit Sub

        Dim R As DataRow = TabellaDatiTFRTFS.NewRow

        R.Item("codiceDipende") = VbAvvioPensione.DatiAnagrafe.CodiceDipende
        If VbAvvioPensione.DsResoconti.TFS.Rows.Count > 0 And VbAvvioPensione.DsResoconti.TFR.Rows.Count = 0 Then
            ' Only a real date is copied. When only the TFS exists, its date still goes into the
            ' C_DataTFR column.
            If VbAvvioPensione.DsResoconti.TFS.Rows(0).Item("DataTFS") > DataErrata Then R.Item("C_DataTFR") = VbAvvioPensione.DsResoconti.TFS.Rows(0).Item("DataTFS")
            R.Item("AnniTFS_TFR") = VbAvvioPensione.DsResoconti.TFS.Rows(0).Item("AnniTFS")
            R.Item("C_ImportoTFsNetto") = VbAvvioPensione.DsResoconti.TFS.Rows(0).Item("ImportoNettoBuon")
            R.Item("ImportoTotaleTFS_TFR_Netto") = VbAvvioPensione.DsResoconti.TFS.Rows(0).Item("ImportoNettoBuon")

        ElseIf VbAvvioPensione.DsResoconti.TFS.Rows.Count = 0 And VbAvvioPensione.DsResoconti.TFR.Rows.Count > 0 Then
            If VbAvvioPensione.DsResoconti.TFR.Rows(0).Item("DataTFR") > DataErrata Then R.Item("C_DataTFR") = VbAvvioPensione.DsResoconti.TFR.Rows(0).Item("DataTFR")
            R.Item("AnniTFS_TFR") = VbAvvioPensione.DsResoconti.TFR.Rows(0).Item("AnniTFR")
            R.Item("C_ImportoTFrNetto") = VbAvvioPensione.DsResoconti.TFR.Rows(0).Item("ImportoTotaleNetto")
            R.Item("ImportoTotaleTFS_TFR_Netto") = VbAvvioPensione.DsResoconti.TFR.Rows(0).Item("ImportoTotaleNetto")

        ElseIf VbAvvioPensione.DsResoconti.TFS.Rows.Count > 0 And VbAvvioPensione.DsResoconti.TFR.Rows.Count > 0 Then
            ' With both rows present the total adds the two nets, e.g. 40000 of TFS and 15000 of
            ' TFR give 55000. The years column is left unset in this case.
            If VbAvvioPensione.DsResoconti.TFR.Rows(0).Item("DataTFR") > DataErrata Then R.Item("C_DataTFR") = VbAvvioPensione.DsResoconti.TFR.Rows(0).Item("DataTFR")
            R.Item("C_ImportoTFRNetto") = VbAvvioPensione.DsResoconti.TFR.Rows(0).Item("ImportoTotaleNetto")
            R.Item("ImportoTotaleTFS_TFR_Netto") = VbAvvioPensione.DsResoconti.TFS.Rows(0).Item("ImportoNettoBuon") + VbAvvioPensione.DsResoconti.TFR.Rows(0).Item("ImportoTotaleNetto")

        End If

        VbAvvioPensione.DsResoconti.TFS_TFR.Rows.Add(R)

    End Sub
    ''' <summary>
    ''' Computes taxes and net amounts in place on the first TFS and TFR report rows. The reference
    ''' date is the DataCorrente of the career row with motivation 127, or 27 when there is none. It
    ''' returns False when neither row exists, when the TFS years are not positive, or when Calcola
    ''' fails.
    ''' </summary>
    Friend Function CalcoloIrpefTFRBuonuscita() As Boolean


        ' *******************************************
        ' CALCOLO IRPEF E VOCI RELATIVE TFR E BUONUSCITA
        ' *******************************************

        ' Calcola L'irpef sulla Buonuscita ( la quotafissa non viene inclusa)
        ' debito opera viene aggiunto al netto bonuscita a titolo eventuale
        ' piccola differenza da recuperare al rv
        ' *******************************
        Dim DebitoOpera As Decimal = 0
        ' ************************
        ' Recupera data decorrenza
        ' ************************

        ' **************************
        ' Determina ultimo reddito da lavoro
        ' **************************

        Dim Rcalcolo As DataRow = VbAvvioPensione.DsCalcoli.DatiCalcolati.Rows(0)
        Dim WFiltro As String = "CODICEMotivazione = 127"
        ' DefaultView.Find searches the sort key, so the sort must be set first, and it stays on
        ' the shared DefaultView afterwards. Find returns -1 when no row has that value.
        VbAvvioPensione.DsCarriera.DatiCarriera.DefaultView.Sort = "CODICEMotivazione"
        Dim WRiga As Integer = VbAvvioPensione.DsCarriera.DatiCarriera.DefaultView.Find("127")

        If WRiga < 0 Then
            WRiga = VbAvvioPensione.DsCarriera.DatiCarriera.DefaultView.Find("27")
            If WRiga < 0 Then Return False
        End If

        Dim WTasseBuonuscita As New GarmeTia.ClsTasseBuonuscita
        Dim DecorrenzaQuotaFissa As Date = VbAvvioPensione.DsCarriera.DatiCarriera.DefaultView.Item(WRiga).Item("DataCorrente")

        Dim DataCessLavoro As Date = VbAvvioPensione.DatiAnagrafe.DataCessazioneLavoro

        Dim ImponibileBuonuscita As Decimal
        Dim ImponibileRiduzione As Decimal
        Dim ImpRiduzione As Decimal
        Dim ImpTFSNetto As Decimal
        Dim ImpTotaleNettoTFR_TFS As Decimal
        Dim ImpQuotaAnno As Decimal
        Dim ImpQuotainteresse As Decimal
        Dim ImpTFRFncBase As Decimal
        Dim ImpTotaleNetto As Decimal


        If VbAvvioPensione.DsResoconti.TFS.Rows.Count > 0 Then
            Dim RDCalcoloTFS As DataRow = VbAvvioPensione.DsResoconti.TFS.Rows(0)
            If Not IsDBNull(RDCalcoloTFS.Item("BuonuscitaLorda")) Then
                Dim AnniTfs As Integer
                Dim NMensilita As Integer
                ' AnniTfs holds months and NMensilita years: 30 years give 360 and 30.
                AnniTfs = RDCalcoloTFS.Item("AnniTFS") * 12
                NMensilita = RDCalcoloTFS.Item("AnniTFS")

                ' Stops here before any value is written to the TFS row.
                If AnniTfs < 1 Then Return False
                Dim mesiConvenzionali As Integer
                mesiConvenzionali = VbAvvioPensione.DatiAnagrafe.MesiConvenzionaliBuon

                RDCalcoloTFS.Item("MesiConvenzionali") = mesiConvenzionali
                ' Estrae mesi riscattati
                ' *************************************
                Dim MesiPreruoloUsati As Integer
                MesiPreruoloUsati = VbCarriera.MesiPreruoloBuon()

                ' Ricava esenzione 1/3
                ' ************************
                Dim AnniEsenti As Integer = AnniTfs - MesiPreruoloUsati
                ' Riduzione 35%
                Dim AnniRiduzione As Integer = AnniTfs - MesiPreruoloUsati
                Dim ImpBuonuscitaLorda As Decimal = RDCalcoloTFS.Item("BuonuscitaLorda")
                ' Converte Buonuscita in euro
                If ImpBuonuscitaLorda > 1000000 Then
                    VBGenerali.CambiaLireEuro(ImpBuonuscitaLorda, DecorrenzaQuotaFissa)
                End If
                Dim DataCessazione As Date = DataCessLavoro
                Dim ImpRidottoEsente412 As Decimal = (ImpBuonuscitaLorda / AnniTfs) * AnniRiduzione
                ' The two shares are equal. A gross of 59800 over 360 months is 166.11 a month, ×
                ' 336 = 55813.33, and the reduction below is 55813.33 × 26.04 / 100 = 14533.79.
                Dim ImpRidottoEsente412_1_3 As Decimal = (ImpBuonuscitaLorda / AnniTfs) * AnniEsenti

                RDCalcoloTFS.Item("ImportoPerRiduzione") = ImpRidottoEsente412
                RDCalcoloTFS.Item("ImportoPerEsenzione") = ImpRidottoEsente412_1_3

                ImpRiduzione = (ImpRidottoEsente412 - DebitoOpera) * 26.04 / 100
                RDCalcoloTFS.Item("importoriduzione") = ImpRiduzione


                ' ***********************
                ' Ricava esente 2/3
                ' ***********************

                ' 26.04 come da c.f. dm 14/07/98 e 2,4% circ 33/e
                ' espresso annualmente passa a 309.87
                ' *********************************

                Dim EsenteMM As Decimal
                If DecorrenzaQuotaFissa > DateSerial(1998, 1, 1) Then
                    ' For a whole number of years both branches count the same months. With 30
                    ' years and no convenzionali months, the first gives 309.874... × 360 / 12 =
                    ' 9296.22 before CambiaLireEuro.
                    EsenteMM = (309.87413945369188 * ((NMensilita * 12) - mesiConvenzionali)) / 12
                Else
                    EsenteMM = (258.2284495447432 * (AnniTfs - mesiConvenzionali)) / 12
                End If
                VBGenerali.CambiaLireEuro(EsenteMM, DecorrenzaQuotaFissa)
                Dim StipendioRiferimento As Decimal
                Dim ImpobileIrpefBase As Decimal = (ImpBuonuscitaLorda - ImpRiduzione - DebitoOpera)

                ' With the figures above: (59800 - 14533.79) × 12 / 30 = 18106.48.
                StipendioRiferimento = ImpobileIrpefBase * 12 / NMensilita

                RDCalcoloTFS.Item("StipendioRiferimento") = StipendioRiferimento
                ' Continuing the example: 59800 - 9296.22 - 14533.79 = 35969.99.
                Dim ImponibileIrpefBuonuscita As Decimal = ImpBuonuscitaLorda - EsenteMM - ImpRiduzione - DebitoOpera


                WTasseBuonuscita.DataCalcolo = DecorrenzaQuotaFissa
                WTasseBuonuscita.ImportoRiferimento = StipendioRiferimento
                WTasseBuonuscita.ImportoBuonuscita = ImpBuonuscitaLorda
                WTasseBuonuscita.DebitoOpera = DebitoOpera
                WTasseBuonuscita.ImponibileIrpefBuonuscita = ImponibileIrpefBuonuscita

                ' The inputs are set before Calcola. If it fails, the function returns False with
                ' MesiConvenzionali and the reduction columns already written to the TFS row and
                ' the TFR row left untouched.
                If WTasseBuonuscita.Calcola = False Then Return False
                Dim ImpIrpefBuon As Decimal = WTasseBuonuscita.ImportoIrpefTFS
                Dim PercIrpefBuon As Single = WTasseBuonuscita.PercMax
                Dim PercIIrpefBuon As Single = WTasseBuonuscita.PercMed
                ImpTFSNetto = WTasseBuonuscita.ImportoTFSNetto
                ImpTotaleNettoTFR_TFS = ImpTFSNetto

                RDCalcoloTFS.Item("Importoesente") = Math.Round(EsenteMM, 2)
                RDCalcoloTFS.Item("ImponibileIrpef") = ImponibileIrpefBuonuscita
                RDCalcoloTFS.Item("PERCirpefbuon") = PercIIrpefBuon
                RDCalcoloTFS.Item("ImportoIrpefBuon") = ImpIrpefBuon

                RDCalcoloTFS.Item("ImportoEsente") = Math.Round(EsenteMM, 2)
                RDCalcoloTFS.Item("Importoriduzione") = ImpRiduzione
                RDCalcoloTFS.Item("ImportoNettoBuon") = ImpTFSNetto
                RDCalcoloTFS.Item("ImportoTotaleNetto_TFR_TFS") = ImpTFSNetto
            End If


        End If

        If VbAvvioPensione.DsResoconti.TFR.Rows.Count > 0 Then
            Dim RDCalcoloTFR As DataRow = VbAvvioPensione.DsResoconti.TFR.Rows(0)

            ' Only a positive annual quota total is processed; otherwise the TFR row keeps its
            ' earlier values.
            If Not IsDBNull(RDCalcoloTFR.Item("QuotaAnnoTotale")) And RDCalcoloTFR.Item("QuotaAnnoTotale") > 0 Then


                ' Seleziona Totale TFR
                ' **************************

                ImpQuotaAnno = RDCalcoloTFR.Item("QuotaAnnoTotale")
                ImpQuotainteresse = RDCalcoloTFR.Item("QuotaInteresseTotale")

                Dim Irpef As Decimal
                Dim PercMax As Decimal
                Dim PercMed As Decimal
                Dim ImportoTFRLordo As Decimal


                ' This 11% of the interest goes to the IrpefSuQuotaInteresse column: interest 500
                ' gives 55.
                ImpTFRFncBase = (ImpQuotainteresse * 11) / 100

                Dim QuotaaccToRec As Decimal = (ImpQuotaAnno) * 29 / 100


                ImportoTFRLordo = ImpQuotaAnno

                PercMax = 0
                ' PercMax is reset before the call, and the rate used below is the value it holds
                ' afterwards. The returned Irpef is only clamped at zero.
                Irpef = WTasseBuonuscita.CalcolaPerMaxSuIrpef(ImportoTFRLordo, DecorrenzaQuotaFissa, PercMax)
                ' PercMed is an amount: a quota of 20000 at a PercMax of 23 gives 4600.
                PercMed = (ImpQuotaAnno * PercMax) / 100
                If Irpef < 0 Then Irpef = 0

                ' Example: 20000 + 500 - 4600 - 55 = 15845, written to both net columns below.
                ImpTFRNetto = (ImpQuotaAnno + ImpQuotainteresse) - PercMed - ImpTFRFncBase
                RDCalcoloTFR.Item("PercSuQuotaAnno") = Format(PercMax)
                RDCalcoloTFR.Item("IrpefSuQuotaAnno") = PercMed
                RDCalcoloTFR.Item("IrpefSuQuotaInteresse") = ImpTFRFncBase
                RDCalcoloTFR.Item("ImportoTFRNetto") = ImpTFRNetto
                RDCalcoloTFR.Item("ImportoTotaleNetto") = ImpTFRNetto

            End If
        End If

        ' Imposta il flag
        ' *******************
        VbAvvioPensione.FlagCalcolaBuonuscita = 1
        ' Reaching here leaves FlagCalcolaBuonuscita at 1 even when neither report row existed, so
        ' a later AggiornaTabellaTFS writes nothing.
        Return True
    End Function
    ''' <summary>
    ''' Adds a row to DsResoconti.TFS and fills the table's first row from the last TFS run's
    ''' fields. The first row is the new one only when the table was empty; otherwise the existing
    ''' first row is overwritten and the added row stays blank. With no declared type, it returns
    ''' Object.
    ''' </summary>
    Friend Function AggiornaTabellaTFS_TFR()
        On Error GoTo Errore_


        Dim R As DataRow = VbAvvioPensione.DsResoconti.TFS.NewRow

        VbAvvioPensione.DsResoconti.TFS.Rows.Add(R)
        With VbAvvioPensione.DsResoconti.TFS.Rows(0)
            .Item("CodiceDipende") = VbAvvioPensione.DatiAnagrafe.CodiceDipende
            .Item("DataPensione") = VbAvvioPensione.DatiAnagrafe.DataPensione
            .Item("AnniRuolo") = AnniRuolo
            .Item("AnniPreruoloRiscattati") = AnniPreruoloRiscattati
            .Item("Stipendiobase") = ImpStipendioBase
            .Item("StipendioUtile") = ImpStipendioUtile
            .Item("BuonuscitaAnniRuolo") = ImpBuonuscitaAnniRuolo
            .Item("IISBuonuscita") = ImpIISBuonuscita
            .Item("IISNettoBuonuscita") = ImpIISNettoBuonuscita
            .Item("BuonuscitaLorda") = ImpBuonuscitaLorda
            .Item("totalelordo") = ImpTotaleLordo
            .Item("TotaleNettoPerBuonuscita") = ImpTotaleNettoPerBuonuscita
        End With
        Return True
' ShowError reports the error, then Resume Next continues with the statement after the failing
' one. The remaining fields are still written, and the function can still return True.
Errore_:
        VBGenerali.ShowError()
        Resume Next
        Select Case Err.Number

        End Select
        VBGenerali.ShowError()
        Dim Errore As String = "Errore # " & Str(Err.Number) & " generato da " & Err.Source & Chr(13) & Err.Description
        Resume Next
    End Function


    Const DataInizioTFR_Legge As Date = #1/1/2001#                 ' Questo valore non deve essere mai modificato

End Class
