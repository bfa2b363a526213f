' Holds the data classes for pay amounts: a progress-bar helper, a holder for entered
' year/month/day counts, a loader of monthly pay items for a role and date, and a model of an
' executive's monthly pay built on a small in-memory salary table. For executives, setting
' AnnoCorrente or MeseCorrente picks the currency format and looks up that month's base salary and
' contingency amount. The caller then sets the other pay items through the indexed properties and
' calls Ricalcola to build the totals. ClsImportiEmolumenti takes its role from DatiAnagrafe and
' fills its fields from the Imp lookup functions using DataCorrente.
Imports System.Math
Module VbClassi
    ''' <summary>
    ''' Only makes ProgressCalcola on MdiFrmBase visible; it never hides the bar or sets its value.
    ''' </summary>
    Class ClsBarraStato
        Sub SettaBarra()
            MdiFrmBase.ProgressCalcola.Visible = True

        End Sub
    End Class
    ''' <summary>
    ''' Plain holder of a reference date and two year/month/day triples, the Giuridici and the
    ''' Economici set, each starting at 0.
    ''' </summary>
    Friend Class ClsDatiInserimento
        Property DataRiferimento As DateTime
        Property MesiGiuridici As Integer = 0
        Property AnniGiuridici As Integer = 0
        Property GiorniGiuridici As Integer = 0
        Property MesiEconomici As Integer = 0
        Property AnniEconomici As Integer = 0
        Property GiorniEconomici As Integer = 0
    End Class

    Friend Class ClsImportiEmolumenti
        Dim Datoerrato As Integer = -2000
        Friend Property DataCorrente As DateTime
        Friend Property Mansione As Integer

        Friend Stipendio As Decimal = 0
        Friend ElementoPerequativo As Decimal = 0
        Friend Vacanza As Decimal = 0
        Friend Aumento As Decimal = 0
        Friend Contingenza As Decimal = 0
        Friend Funzione As Decimal = 0
        Friend CompensoAggiuntivo As Decimal = 0
        Friend AumentoFunzione As Decimal = 0
        Friend AumentoStipendio As Decimal = 0
        Friend Fisso As Decimal = 0
        Friend AdPersonam As Decimal = 0
        ''' <summary>
        ''' Every field is zeroed first, so the ones no lookup assigns below (ElementoPerequativo,
        ''' Vacanza, Aumento, CompensoAggiuntivo) stay 0, and nothing from an earlier call survives.
        ''' </summary>
        Friend Sub TrovaImporti()
            Stipendio = 0
            ElementoPerequativo = 0
            Vacanza = 0
            Aumento = 0
            Contingenza = 0
            Funzione = 0
            CompensoAggiuntivo = 0
            AumentoFunzione = 0
            AumentoStipendio = 0
            Fisso = 0
            AdPersonam = 0

            Dim IntMansSel As Integer

            ' The role index comes from DatiAnagrafe.CodiceMansione, not from the Mansione property.
            IntMansSel = DatiAnagrafe.CodiceMansione(True)
            ' The lookups read the _DataCorrente backing field, so DataCorrente must be set before
            ' this method is called.
            Stipendio = ImpStipendi(0, IntMansSel, _DataCorrente)
            AumentoStipendio = ImpAumentiStip(_DataCorrente, IntMansSel, 0, 1)

            Contingenza = ImpContingenza(IntMansSel, _DataCorrente, 0)

            Funzione = ImpFunzione(0, IntMansSel, _DataCorrente)
            AumentoFunzione = ImpAumentiFunz(_DataCorrente, IntMansSel, 0)

            Fisso = ImportiFissi(IntMansSel, _DataCorrente)

            AdPersonam = ImpAdPersona(_DataCorrente, 0)

            Exit Sub

        End Sub
    End Class

    ''' <summary>
    ''' Models one executive's monthly pay: year and month drive the table lookups, the other items
    ''' are set by the caller, and Ricalcola turns them all into totals.
    ''' </summary>
    Friend Class ClsStipendiDirigenti

        Dim Datoerrato As Integer = -2000
        Dim _MeseCorrente As Integer = 0
        Dim _AnnoCorrente As Integer = 1900

        ''' <summary>
        ''' Each setter runs a full lookup, so setting year and month one after the other runs two;
        ''' the first runs with the other value still old, and with the defaults (month 0, year
        ''' 1900) that lookup fails its range checks and posts a message.
        ''' </summary>
        Friend Property MeseCorrente As Integer
            Get
                Return _MeseCorrente
            End Get
            Set(value As Integer)
                _MeseCorrente = value
                AggiornaFormatoValuta()
                TrovaImporti()
            End Set
        End Property
        Friend Property AnnoCorrente As Integer
            Get
                Return _AnnoCorrente
            End Get
            Set(value As Integer)
                _AnnoCorrente = value
                AggiornaFormatoValuta()
                TrovaImporti()
            End Set
        End Property
        ''' <summary>
        ''' Neither property is read by this class's lookups, which build their date only from year
        ''' and month.
        ''' </summary>
        Friend Property DataCorrente As DateTime
        Friend Property Mansione As Integer


        ''' <summary>
        ''' Input items of the pay; reached through the indexed properties below or, for base and
        ''' contingency, filled by TrovaImporti.
        ''' </summary>
        Private _StipendioBase As Decimal = 0
        Private _Contingenza As Decimal = 0
        Private _Vacanza As Decimal = 0
        Private _RetribuzionePosizione_Fissa As Decimal = 0
        Private _RetribuzionePosizione_Variabile As Decimal = 0
        Private _RetribuzioneRisultato As Decimal = 0
        Private _AdPersonam As Decimal = 0
        Private _AltreVoci_Stipendio As Decimal = 0
        Private _CompensiAccessori As Decimal = 0
        Private _CompensiAccessori_Altri As Decimal = 0
        Private _IndennitaReggenza As Decimal = 0

        ''' <summary>
        ''' Results of Ricalcola; they keep their old values until it is called again, even after an
        ''' input changes.
        ''' </summary>
        Friend StipendioTotale As Decimal = 0
        Friend AltriCompensiTotale As Decimal = 0
        Friend Totale_CompensiAccessori As Decimal = 0
        Friend TotaleComplessivo As Decimal = 0
        Friend Somma_Base_Contingenza As Decimal = 0

        ''' <summary>
        ''' Start as euro with two decimals; AggiornaFormatoValuta switches them when year or month
        ''' is set.
        ''' </summary>
        Friend FormatoDecimale As String = "N2"
        Friend CodiceValuta As String = "Eu"
        Friend TipoValuta As String = "Euro"

        ''' <summary>
        ''' Each item property takes an optional flag: with True the setter runs Ricalcola right
        ''' away, with the default False it only stores the value, so several items can be set and
        ''' totalled once.
        ''' </summary>
        Friend Property StipendioBase(Optional EffettuaRicalcolo As Boolean = False) As Decimal
            Get
                Return _StipendioBase
            End Get
            Set(value As Decimal)
                _StipendioBase = value
                If EffettuaRicalcolo Then Ricalcola()
            End Set
        End Property

        Friend Property Contingenza(Optional EffettuaRicalcolo As Boolean = False) As Decimal
            Get
                Return _Contingenza
            End Get
            Set(value As Decimal)
                _Contingenza = value
                If EffettuaRicalcolo Then Ricalcola()
            End Set
        End Property

        Friend Property Vacanza(Optional EffettuaRicalcolo As Boolean = False) As Decimal
            Get
                Return _Vacanza
            End Get
            Set(value As Decimal)
                _Vacanza = value
                If EffettuaRicalcolo Then Ricalcola()
            End Set
        End Property

        Friend Property RetribuzionePosizione_Fissa(Optional EffettuaRicalcolo As Boolean = False) As Decimal
            Get
                Return _RetribuzionePosizione_Fissa
            End Get
            Set(value As Decimal)
                _RetribuzionePosizione_Fissa = value
                If EffettuaRicalcolo Then Ricalcola()
            End Set
        End Property

        Friend Property RetribuzionePosizione_Variabile(Optional EffettuaRicalcolo As Boolean = False) As Decimal
            Get
                Return _RetribuzionePosizione_Variabile
            End Get
            Set(value As Decimal)
                _RetribuzionePosizione_Variabile = value
                If EffettuaRicalcolo Then Ricalcola()
            End Set
        End Property

        Friend Property RetribuzioneRisultato(Optional EffettuaRicalcolo As Boolean = False) As Decimal
            Get
                Return _RetribuzioneRisultato
            End Get
            Set(value As Decimal)
                _RetribuzioneRisultato = value
                If EffettuaRicalcolo Then Ricalcola()
            End Set
        End Property

        Friend Property AdPersonam(Optional EffettuaRicalcolo As Boolean = False) As Decimal
            Get
                Return _AdPersonam
            End Get
            Set(value As Decimal)
                _AdPersonam = value
                If EffettuaRicalcolo Then Ricalcola()
            End Set
        End Property

        Friend Property AltreVoci_Stipendio(Optional EffettuaRicalcolo As Boolean = False) As Decimal
            Get
                Return _AltreVoci_Stipendio
            End Get
            Set(value As Decimal)
                _AltreVoci_Stipendio = value
                If EffettuaRicalcolo Then Ricalcola()
            End Set
        End Property

        Friend Property CompensiAccessori(Optional EffettuaRicalcolo As Boolean = False) As Decimal
            Get
                Return _CompensiAccessori
            End Get
            Set(value As Decimal)
                _CompensiAccessori = value
                If EffettuaRicalcolo Then Ricalcola()
            End Set
        End Property

        Friend Property IndennitaReggenza(Optional EffettuaRicalcolo As Boolean = False) As Decimal
            Get
                Return _IndennitaReggenza
            End Get
            Set(value As Decimal)
                _IndennitaReggenza = value
                If EffettuaRicalcolo Then Ricalcola()
            End Set
        End Property


        Friend Property CompensiAccessori_Altri(Optional EffettuaRicalcolo As Boolean = False) As Decimal
            Get
                Return _CompensiAccessori_Altri
            End Get
            Set(value As Decimal)
                _CompensiAccessori_Altri = value
                If EffettuaRicalcolo Then Ricalcola()
            End Set
        End Property


        Friend TabStipendiTabellari As DataTable
        ''' <summary>
        ''' CreaTabella must run before CaricaDatiTabella, since new rows are built from the columns
        ''' it defines.
        ''' </summary>
        Public Sub New()
            CreaTabella()
            CaricaDatiTabella()
        End Sub
        ''' <summary>
        ''' Totals are rebuilt from zero each time, so repeated calls give the same result; for
        ''' example, base 1446.04 with contingency 558.77 and every other item 0 gives
        ''' Somma_Base_Contingenza and TotaleComplessivo both 2004.81.
        ''' </summary>
        Friend Sub Ricalcola()
            StipendioTotale = 0
            AltriCompensiTotale = 0
            TotaleComplessivo = 0
            Totale_CompensiAccessori = 0
            Somma_Base_Contingenza = 0

            StipendioTotale = _StipendioBase + _Vacanza

            ' Contingenza() goes through the property getter with its default flag, which returns
            ' _Contingenza.
            Somma_Base_Contingenza = StipendioTotale + Contingenza()

            Totale_CompensiAccessori = _CompensiAccessori + _CompensiAccessori_Altri + _IndennitaReggenza

            AltriCompensiTotale = _RetribuzionePosizione_Fissa + _RetribuzionePosizione_Variabile + _RetribuzioneRisultato + _AdPersonam + _AltreVoci_Stipendio

            TotaleComplessivo = Somma_Base_Contingenza + AltriCompensiTotale + Totale_CompensiAccessori


        End Sub

        ''' <summary>
        ''' Years after 2001 use euro with two decimals; 2001 and earlier use lire with no decimals,
        ''' so 2002 gives "N2" and 2001 gives "N0".
        ''' </summary>
        Private Sub AggiornaFormatoValuta()
            Try
                If _AnnoCorrente > 2001 Then

                    CodiceValuta = "Eu"
                    FormatoDecimale = "N2"
                    TipoValuta = "Euro"
                Else
                    CodiceValuta = "Li"
                    FormatoDecimale = "N0"
                    TipoValuta = "Lire"
                End If

            Catch ex As Exception
                MostraErrore(ex, "Validazione", "GrdCompensiMensili_CellValidated")
            End Try
        End Sub

        ''' <summary>
        ''' Clears only the results and the format strings; the input items stay set, and the format
        ''' strings stay empty until year or month is set again.
        ''' </summary>
        Friend Sub AzzeraImportiCalcolati()

            StipendioTotale = 0
            AltriCompensiTotale = 0
            TotaleComplessivo = 0
            Totale_CompensiAccessori = 0
            Somma_Base_Contingenza = 0

            FormatoDecimale = ""
            CodiceValuta = ""
            TipoValuta = ""
        End Sub

        ''' <summary>
        ''' Two arrays paired by index: each date is the start from which the amount at the same
        ''' position applies.
        ''' </summary>
        Private Sub CaricaDatiTabella()

            Dim Date_StipendiTabellari() As DateTime =
            {#1/1/2001#,
             #2/1/2002#,
             #1/1/2003#,
             #1/1/2004#,
             #1/1/2005#,
             #4/1/2006#,
             #7/1/2006#,
             #1/1/2007#,
             #4/1/2008#,
             #7/1/2008#,
             #1/1/2009#,
             #1/1/2016#,
             #1/1/2017#,
             #1/1/2018#}

            Dim Imp_StipendiTabellari() As Decimal =
            {1446.04D,
             2866.92D,
             2945.92D,
             3005.92D,
             3086.92D,
             3102.67D,
             3113.56D,
             3228.31D,
             3244.05D,
             3254.55D,
             3331.61D,
             3347.61D,
             3380.11D,
             3456.61D}

            Try
                ' The loop bound comes from the date array, so the amount array must have at least
                ' as many entries; an out-of-range index is caught below and keeps the rows
                ' already added.
                Dim Ind As Integer = Date_StipendiTabellari.Count - 1

                For I As Integer = 0 To Ind

                    Dim NewRow As DataRow = TabStipendiTabellari.NewRow()
                    With NewRow
                        .Item("DataInizio") = Date_StipendiTabellari(I)
                        ' Every row is stored with code "EU", whatever its start date.
                        .Item("CodiceValuta") = "EU"
                        .Item("ImpStipendio") = Imp_StipendiTabellari(I)

                    End With
                    TabStipendiTabellari.Rows.Add(NewRow)

                Next
            Catch ex As Exception
                MostraErrore(ex, "Carica Dati in tabella stipendi dirigenti", "")
            End Try


        End Sub

        ''' <summary>
        ''' Builds an empty three-column table (start date, currency code, amount); ImpStipendio
        ''' defaults to 0 when a row leaves it unset.
        ''' </summary>
        Private Sub CreaTabella()
            TabStipendiTabellari = New DataTable
            Try

                With TabStipendiTabellari
                    Dim Temp As DataColumn
                    Temp = New DataColumn("DataInizio")
                    Temp.DataType = System.Type.GetType("System.DateTime")
                    .Columns.Add(Temp)

                    Temp = New DataColumn("CodiceValuta")
                    Temp.DataType = System.Type.GetType("System.String")
                    .Columns.Add(Temp)

                    Temp = New DataColumn("ImpStipendio")
                    Temp.DataType = System.Type.GetType("System.Decimal")
                    Temp.DefaultValue = 0
                    .Columns.Add(Temp)

                End With
            Catch ex As Exception
                MostraErrore(ex, "Crea tabella Emolumenti Mensili", "")
            End Try

        End Sub

        ''' <summary>
        ''' Refreshes only base and contingency; the totals stay stale until Ricalcola is called.
        ''' </summary>
        Friend Sub TrovaImporti()
            _StipendioBase = ImpStip_Dir()
            _Contingenza = ImpIIS_Dir()


        End Sub
        ''' <summary>
        ''' Returns the amount of the latest table row starting on or before the first day of the
        ''' current month, or 0 when none applies or the inputs are out of range.
        ''' </summary>
        Private Function ImpStip_Dir() As Decimal

            On Error GoTo L0
            ImpStip_Dir = 0

            Dim DataWork As DateTime
            ' DateSerial runs before the range checks and rolls an out-of-range month into a
            ' nearby year, so month 0 of 2005 becomes 1 December 2004; the checks below still
            ' reject it.
            DataWork = DateSerial(_AnnoCorrente, _MeseCorrente, 1)

            Dim StrFiltro As String
            Dim StrSort As String
            Dim DettDir1() As Data.DataRow


            ' Only years 1990 to 2100 and months 1 to 12 are accepted; anything else posts a
            ' status message and returns 0.
            If (_AnnoCorrente < 1990) Or (_AnnoCorrente > 2100) Then
                MsgBar("Errore nella ricerca degli stipendi", CShort(0))
                Return 0
            End If

            If (_MeseCorrente <= 0) Or (_MeseCorrente > 12) Then
                MsgBar("Errore nella ricerca degli stipendi", CShort(0))
                Return 0
            End If

            ' DataTable filter expressions read #...# dates in month/day/year order, so the date
            ' is formatted with the invariant culture whatever the user's locale.
            StrFiltro = "datainizio <=#" & DataWork.ToString("M/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"
            StrSort = "DataInizio ASC"

            DettDir1 = TabStipendiTabellari.Select(StrFiltro, StrSort)

            ' The rows are sorted by ascending start date, so the last one is the closest start
            ' not after the month: March 2006 matches rows up to 1/1/2005 and returns 3086.92,
            ' while any month before 2001 matches none and returns 0.
            If DettDir1.Length > 0 Then
                'Seleziona l'ultima data minore uguale alla Data Iniziale
                ImpStip_Dir = CDec(DettDir1.Last.Item("ImpStipendio"))
                Exit Function

            End If
            Return 0

L0:
            ShowError()
            Resume Next
        End Function
        ''' <summary>
        ''' Gives a fixed contingency amount for months in one date range and 0 outside it; no table
        ''' is used.
        ''' </summary>
        Private Function ImpIIS_Dir() As Decimal
            Dim ImpIIS As Decimal

            Dim DataWork As DateTime
            DataWork = DateSerial(_AnnoCorrente, _MeseCorrente, 1)
            Select Case DataWork
                ' The range is inclusive and DataWork is always day 1, so November 1991 through
                ' December 2001 give 558.77 and January 2002 gives 0.
                Case #11/1/1991# To #12/31/2001#
                    ImpIIS = 558.77D
                Case Else
                    ImpIIS = 0
            End Select

            Return ImpIIS
        End Function
    End Class
    ''' <summary>
    ''' Only carries a key string, a version string, a program name typed as Object and an expiry
    ''' date; it has no methods.
    ''' </summary>
    Friend Class ClsDatiProtezione
        Friend ChiaVePersonalizzazione As String = "<CHIAVE_PERSONALIZZAZIONE>"
        Friend VessioneProgramma As String = ""
        Friend NomeProgramma As Object

        Friend DataSCadenza As DateTime


    End Class

End Module
