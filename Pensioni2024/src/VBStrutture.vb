Imports System.Data.OleDb

Module VBStrutture


    ' Dichiarazione strutture comuni

    Friend DatiRegistrazione As TipoDatiRegistrazione           ' dati per inizializzazione applicazione
    Friend DatiInserimento As TipoDatiInserimento               ' dati per l'inserimento e le visualizzazioni

    ' Strutture comuni
    Friend Structure TipoDatiInserimento
        Dim DataRiferimento As Date ' Data cui fare riferimento per i calcoli in corso
        Dim MesiTot As Integer
        Dim AnniTot As Integer
        Dim MesiGiur As Integer
        Dim AnniGiur As Integer
        Dim MesiEcon As Integer
        Dim AnniEcon As Integer

        ''' <summary>
        ''' For example, 2 years and 3 months give 2 * 360 + 3 * 30 = 810 days.
        ''' </summary>
        Friend Function GiorniTotGiuridici() As Integer
            Return ((MesiGiur * 30) + (AnniGiur * 360))
        End Function

        Friend Function GiorniTotEconomici() As Integer
            Return ((MesiEcon * 30) + (AnniEcon * 360))
        End Function

        ''' <summary>
        ''' The legal and economic days are added together, so a period recorded in both is counted
        ''' twice.
        ''' </summary>
        Friend Function GiorniTotali() As Integer
            Return (GiorniTotEconomici() + GiorniTotGiuridici())
        End Function

    End Structure

    ''' <summary>
    ''' Service period in years, months and days, which counts for pension, for severance, or for
    ''' both.
    ''' </summary>
    Friend Structure TipoTabellaDatiPensione   ' Per Il Sinpa e Facolt 2003

        Dim TipoServizi As String
        Dim Anni As Integer
        Dim Mesi As Integer
        Dim Giorni As Integer

        Dim ValidoPensione As Boolean
        Dim ValidoBuonuscita As Boolean

        Friend Function GiorniTotaliPensione() As Integer
            ' Returns 0 when the period does not count. Days are not normalised, so 1 year, 2
            ' months and 45 days give 360 + 60 + 45 = 465.
            If ValidoPensione Then Return (Anni * 360) + (Mesi * 30) + Giorni Else Return 0
        End Function
        Friend Function GiorniTotaliBuonuscita() As Integer
            If ValidoBuonuscita Then Return (Anni * 360) + (Mesi * 30) + Giorni Else Return 0
        End Function

    End Structure

    ''' <summary>
    ''' Month totals at fixed reference points. The Anni and Mesi functions split a total with 12
    ''' months per year.
    ''' </summary>
    Friend Structure TipoMesiValidiPensione

        Dim Mesida92 As Integer             ' utile per inizio retributivo fisso e rata 1996
        Dim MesiTotFine92 As Integer
        Dim MesiTotFine95 As Integer
        Dim MesiTotFine94 As Integer
        Dim MesiTotFine97 As Integer
        Dim MesiTotFine2011 As Integer
        Dim MesiTotDataPens As Integer
        Dim MesiTotDataCessazione As Integer
        Dim MesiTotFineAnnoPens As Integer
        Dim MesiTotInizioRuolo As Integer
        Dim MesiTotalizzazione As Integer

        Friend Function AnniFine92() As Integer
            ' For example, 137 months give 137 \ 12 = 11 years and 137 Mod 12 = 5 months. A
            ' negative total gives a negative pair, so -5 months gives 0 years and -5 months.
            Return (MesiTotFine92 \ 12)
        End Function

        Friend Function MesiFine92() As Integer
            Return (MesiTotFine92 Mod 12)
        End Function

        Friend Function AnniFine95() As Integer
            Return (MesiTotFine95 \ 12)
        End Function

        Friend Function MesiFine95() As Integer
            Return (MesiTotFine95 Mod 12)
        End Function

        Friend Function AnniFine94() As Integer
            Return (MesiTotFine94 \ 12)
        End Function

        Friend Function MesiFine94() As Integer
            Return (MesiTotFine94 Mod 12)
        End Function

        Friend Function AnniFine97() As Integer
            Return (MesiTotFine97 \ 12)
        End Function

        Friend Function MesiFine97() As Integer
            Return (MesiTotFine97 Mod 12)
        End Function

        Friend Function AnniFine2011() As Integer
            Return (MesiTotFine2011 \ 12)
        End Function

        Friend Function MesiFine2011() As Integer
            Return (MesiTotFine2011 Mod 12)
        End Function

        Friend Function AnniDataCessazione() As Integer
            Return (MesiTotDataCessazione \ 12)
        End Function

        Friend Function MesiDataCessazione() As Integer
            Return (MesiTotDataCessazione Mod 12)
        End Function

        Friend Function AnniDataPens() As Integer
            Return (MesiTotDataPens \ 12)
        End Function

        Friend Function MesiDataPens() As Integer
            Return (MesiTotDataPens Mod 12)
        End Function

        Friend Function AnniFineAnnoPens() As Integer
            Return (MesiTotFineAnnoPens \ 12)
        End Function

        Friend Function MesiFineAnnoPens() As Integer
            Return (MesiTotFineAnnoPens Mod 12)
        End Function

        Friend Function AnniInizioRuolo() As Integer
            Return (MesiTotInizioRuolo \ 12)
        End Function

        Friend Function MesiInizioRuolo() As Integer
            Return (MesiTotInizioRuolo Mod 12)
        End Function

    End Structure

    ' Strutture programma calcolo eldaza
    Friend Structure EldazaTipoDatiCalcolati

        ''' <summary>
        ''' Unassigned dates hold Date.MinValue, so an unset date has to be told apart from a real
        ''' one before it is used in calculations.
        ''' </summary>
        Dim DataPensione As Date

        Dim DataCessazione As Date

        Dim ClasseOggi As Integer

        Dim AnniDiRuolo As Integer
        Dim AnniBuonuscita As Integer

        Dim MesidiRuolo As Integer
        ''' <summary>Anni di pensione percepiti nell'anno di cessazione</summary>
        Dim AnniPensioneFineAnno As Integer
        ''' <summary>Mesi di pensione percepiti nell'anno di cessazione</summary>
        Dim MesiPensioneFineAnno As Integer

        Dim AnniPensioneCessazione As Integer   ' anni di pensione alla data del tfr
        Dim MesiPensioneCessazione As Integer   ' mesi di pensione alla data del tfr

        Dim AnniPensione92 As Integer
        Dim MesiPensione92 As Integer
        Dim Mesida92 As Integer
        Dim MesiUtiliRateo96 As Integer

        Dim AnniPensione95 As Integer
        Dim MesiPensione95 As Integer

        Dim AnniPensione94 As Integer
        Dim MesiPensione94 As Integer

        '(1)               NI:    data cessazione < 1.1.96
        '                           calcolo secondo tab A (Vecchio Sistema) 
        'N.I.                       Viene utilizzato CalcAnzFinoA (Vecchio Sistema) 

        '(2)               CONT:  data cessazione = o > di 1.1.96
        '                           calcolo secondo tab B (Sistema Contributivo) 

        '(3)               RET:   (Sistema Retributivo) 

        Dim TipoPensione As String


        Dim TipoCalcoloPensione As String

        Dim DataContributivo As Date        ' Data di inizio contributivo per i lavoratori ante 96 che hanno maturato l'impegno contributivo prima del 2012 ma vogliono              
        ' andare in pensione prima del 2012

        ' Serve per il calcolo del contributo per il riscatto del preruolo  
        Dim MesiPreruolo As Integer             ' Anni e mesi di preruolo settenni

        Dim AnniPartTime As Integer
        Dim MesiPartTime As Integer

        Dim DataInizioTFR As Date             ' Data derivata per i vari cc (1/9, buonuscite ecc...)            

        ' Serve per il calcolo dell'età
        Dim EtaAnnifineAnno As Integer
        Dim EtaMesifineAnno As Integer
        Dim EtaAnniPensione As Integer
    End Structure


    Friend Structure EldazaTipoMontantePensione
        ''' <summary>
        ''' Byte allows 0 to 255, and assigning a larger index throws an overflow.
        ''' </summary>
        Dim Indice As Byte

        Dim Anno As Integer

        Dim MontanteAnniPrecedenti As Decimal

        ''' <summary>
        ''' In VB, arithmetic mixing Decimal with Single yields Single. Convert PIL and the rate
        ''' explicitly to keep Decimal precision in the amounts.
        ''' </summary>
        Dim PIL As Single

        Dim MontanteContRivalutato As Decimal

        Dim ImpRetrAnnoCorrente As Decimal

        Dim AliquotaContributiva As Single

        Dim MontanteContrAnnoCorrente As Decimal

        Dim MontanteCompRivalutato As Decimal

        Dim Varia1 As Long
    End Structure

    Friend Structure TipoDatiRegistrazione
        Dim Data As Date                ' data ultima di registrazione letta
        Dim Programma As String         ' nome programma registrato
        Dim Versione As String          ' versione programma
        Dim Utente As String            ' utente
        Dim Chiaveregistrazione As String  'punto numero 2
        Dim CodiceProtezione As String   ' SERIALE
        Dim Localita As String
        Dim Societa As String             ' codice ufficio registrato
        Dim SiglaProvincia As String    ' sigla provincia
        Dim NomeProvincia As String     ' nome della provincia

    End Structure


    ' tabelle dati indicizzazione e scaglioni stipendio
    Friend Structure TipoImportiPensione
        Dim Anno As Integer                         'vc
        Dim StipendioAnno As Decimal                'v.c.
        Dim PuntoPerAnni As Single
        Dim IndiceIstatIniziale As Single
        Dim IndiceIstatAnno As Single
        Dim StipendioRivalutato As Decimal
        Dim NumeroMesi As Byte                      ' 1 - 12
        Dim StipendioTecnico As Decimal             ' solo base , quindi senza aggiunta indennit.
        Dim StipendioTeorico As Decimal             ' base + vagg, quindi con aggiunta indennit

        Dim Varia1 As Long
    End Structure

    Friend Structure TipoMontantePensioneFigurativo   ' per sinp e figurativo 2003
        ''' <summary>
        ''' Byte allows 0 to 255, and assigning a larger index throws an overflow.
        ''' </summary>
        Dim Indice As Byte

        Dim Anno As Integer

        Dim MontanteAnniPrecedenti As Decimal

        ''' <summary>
        ''' In VB, arithmetic mixing Decimal with Single yields Single. Convert explicitly to keep
        ''' Decimal precision in the amounts.
        ''' </summary>
        Dim PIL As Single

        Dim MontanteContRivalutato As Decimal

        Dim ImpRetrAnnoCorrente As Decimal
        ''' <summary>Serve per il calcolo del minimale sul retributivo per l'Inps</summary>
        Dim NumeroGiorni As Integer
        Dim AliquotaContributiva As Single

        Dim MontanteContrAnnoCorrente As Decimal

        Dim MontanteCompRivalutato As Decimal

        Dim MontanteComplessivo As Decimal

        Dim Varia1 As Long
    End Structure

    Friend Structure TipoProPro
        Dim Dimostrativo As Boolean
        Dim ChiaveProtezione As String
        Dim ChiaveHD As String
        Dim ChiaveWHD As String
        Dim PP As String
        Dim Utente As String
        Dim Codice As String
        Dim NomeProgramma As String
        Dim SezioneProgramma As String
        Dim Versione As String
        Dim Registrazione As Boolean
        Dim DataInizio As Date
        Dim DiSeriale As Long
        ''' <summary>
        ''' Day counts are kept as strings and have to be parsed before any comparison or
        ''' arithmetic.
        ''' </summary>
        Dim GiorniTotali As String
        Dim GiorniUtilizzo As String
        Dim DataUltima As Date
        Dim DataScadenza As Date
        Dim Localita As String
        Dim Varia As String
        Dim RegDataIn As String
        Dim RegNomeProg As String
        Dim RegSEriale As String
        Dim RegNonServe As String
        Dim RegSezioneApp As String
        Dim RegVersioneProg As String
        Dim Comando As String
        Dim Informa As String
    End Structure

    ' Stato del calcolo in corso (Cls_TFS_TFR imposta "TFS_TFR")
    Friend Structure TipoDbCalcoliBody
        Dim FlagCalcolo As String
    End Structure
    Friend DbCalcoliBody As TipoDbCalcoliBody


End Module
