' Computes income tax (Irpef) and the amounts that lower it: work or pension deductions, spouse,
' child and other-relative deductions, a regional tax and payroll reductions. Rates and bands come
' from the tables in Ds_Irpef and from Tab… tables such as TabAliquoteIrpef and
' TabDetrazioniConiuge. A caller first sets DatoConiuge, the child and relative counts,
' CodiceTipoLavoro, DataCalcolo and ImponibileLordo. It then calls Ricalcola, which resets the
' outputs, fills ImpIrpefLordo and DetLavDip_Pens, adds family deductions for dates after 2006,
' and leaves the net tax in ImpIrpefNetto. The calculation date picks both the table rows, through
' the latest DataInizio not after it, and the formula branch: before 2004, 2004-2006, 2007-2021 or
' from 2022.
Imports GarmeTia.VbFunzioni_Tasse

Public Class ClsCalcolo_Tasse
    Inherits ClsTabelleDati
    Public RegApplicazione As String = "Classi_Tasse"
    ''' <summary>
    ''' Holds the text of the last failed lookup. It is handed to Importo_Irpef and to
    ''' C_DetrazioniLavPens, and several methods here write it. Ricalcola does not clear it, so a
    ''' message can remain from an earlier call.
    ''' </summary>
    Public MessaggioErrore As String = ""
    ''' <summary>
    ''' Nothing gives the default Date, Date.MinValue. _DataCalcolo takes this value because fields
    ''' initialize in declaration order.
    ''' </summary>
    Public DataErrata As Date = Nothing
    ''' <summary>
    ''' Sentinel -1. Output fields start at it and Ricalcola resets them to it, so an amount that
    ''' was never produced reads -1. ImportoDetrazioniLavDip_da_2007 also returns it for an unknown
    ''' work code or when no band matches.
    ''' </summary>
    Public ValoreErrato As Integer = -1

    Private _StringaConIrpef As String = ""

    Public Cn_ArcIrpef As New OleDb.OleDbConnection
    ''' <summary>
    ''' Lookup methods select from named tables in this DataSet, such as DateIrpef, AliquoteIrpef,
    ''' DetrazioniFigli and IrpefRegione. Those tables must be filled before any calculation runs.
    ''' </summary>
    Public Ds_Irpef As New DataSet

    Private C_Irpef As New ClsIrpef()
    Private C_DetrazioniLavPens As New ClsDetrazioniLavPens
    Private C_Regionale As New ClsTassaRegione()

    Private _DatoErrore As String = "Calcolo_Irpef"
    Friend Messaggio As String = ""
    Public CalcoloEffettuato As Boolean = False
    Private _Spiega As String = ""
    ''' <summary>
    ''' Starts at Date.MinValue, since DataErrata is already set when this initializer runs.
    ''' </summary>
    Private _DataCalcolo As Date = DataErrata
    Private _ImponibileLordo As Decimal
    Private _CodiceMansione As Integer
    Private _CodiceTipoLavoro As String = ""
    Public PercMax As Single = ValoreErrato
    Public ImpIrpefLordo As Decimal = ValoreErrato
    Public ImpIrpefNetto As Decimal = ValoreErrato
    Public ImpIrpefTredicesima As Decimal = ValoreErrato
    Public DetLavDip_Pens As Decimal = ValoreErrato


    Public ImportoNoTaxArea As Decimal = ValoreErrato
    Public ImportoNoFamiliArea As Decimal = ValoreErrato

    ''' <summary>
    ''' Ricalcola zeroes the deduction outputs before each run. It then sums DetMoglie, DetFigli,
    ''' FamilyDeduction and WorkDeduction; DetFam only mirrors FamilyDeduction.
    ''' </summary>
    Public DetMoglie As Decimal
    Public DetFigli As Decimal
    Public DetFam As Decimal
    Public FamilyDeduction As Decimal
    Public WorkDeduction As Decimal
    ''' <summary>
    ''' Spouse code read by the family methods: 0 gives the spouse deduction and 1 gives none. With
    ''' 2 and at least one child, the spouse-rule amount goes to the first child.
    ''' </summary>
    Public DatoConiuge As Integer = 0
    Public NumeroFigliMag3 As Integer = 0
    Public NumeroFigliMin3 As Integer = 0
    Public NumeroAltriFam As Integer = 0

    ''' <summary>
    ''' The setters of these three properties only store the value and start no calculation, so
    ''' callers must run Ricalcola after changing an input.
    ''' </summary>
    Public Property CodiceTipoLavoro(Optional ByVal EffettuaRicalcolo As Boolean = True) As String
        Get
            Return _CodiceTipoLavoro
        End Get
        Set(ByVal value As String)
            _CodiceTipoLavoro = value
        End Set
    End Property
    Public Property DataCalcolo(Optional ByVal EffettuaRicalcolo As Boolean = True) As Date
        Get
            Return _DataCalcolo
        End Get
        Set(ByVal value As Date)
            _DataCalcolo = value
        End Set
    End Property
    Public Property ImponibileLordo(Optional ByVal EffettuaRicalcolo As Boolean = True) As Decimal
        Get
            Return _ImponibileLordo
        End Get
        Set(ByVal value As Decimal)
            _ImponibileLordo = value
        End Set
    End Property

    ''' <summary>
    ''' Wraps the module function Importo_Irpef with TabDateIrpef and TabAliquoteIrpef. _PercMax,
    ''' MessaggioErrore and ValoreErrato are passed straight through.
    ''' </summary>
    Public Function CalcoloIrpef(_Importo As Decimal, ByRef _PercMax As Single, _DataIrpef As Date) As Decimal

        Return Importo_Irpef(_DataIrpef, _Importo, TabDateIrpef, _
                      TabAliquoteIrpef, _PercMax, MessaggioErrore, ValoreErrato)

    End Function


    ''' <summary>
    ''' Produces ImpIrpefNetto from the fields set by the caller. It takes the gross tax, the work
    ''' deduction and, after 2006, the family deductions, then subtracts their sum.
    ''' </summary>
    Public Function Ricalcola() As Boolean


        ' Resetting first means that a step which throws leaves its output at -1 or 0, not at the
        ' value from the previous run.
        ImpIrpefNetto = ValoreErrato
        ImpIrpefLordo = ValoreErrato
        DetLavDip_Pens = ValoreErrato
        DetMoglie = 0
        DetFigli = 0
        DetFam = 0
        FamilyDeduction = 0
        WorkDeduction = 0

        C_Irpef.Importo_Irpef(DataCalcolo, _ImponibileLordo)
        C_DetrazioniLavPens.DetrazioniLavDip_Pens(DataCalcolo, _ImponibileLordo, CodiceTipoLavoro, _
            MessaggioErrore)

        Try

            ' One Try covers both calls, so an exception in the tax lookup also skips the work
            ' deduction. The exception goes to MostraErrore_Tasse and the method carries on.
            ImpIrpefLordo = Importo_Irpef(DataCalcolo, _ImponibileLordo, TabDateIrpef, _
                    TabAliquoteIrpef, PercMax, MessaggioErrore, ValoreErrato)
            DetLavDip_Pens = DetrazioniLavDip_Pens()
        Catch ex As Exception

            MostraErrore_Tasse(ex, "Ricalcola", "Calcolo Tasse")

        End Try

        Try
            Dim Totale_Det As Decimal
            ' Only dates after 2006 add family deductions here. For 2004-2006 the case is empty,
            ' and earlier dates match no case, so DetMoglie, DetFigli and FamilyDeduction stay 0.
            Select Case DataCalcolo

                Case DateSerial(2004, 1, 1) To DateSerial(2006, 12, 31)


                Case Is > DateSerial(2006, 12, 31)

                    ImpDetrazioniFamiliariDopo2007()



            End Select

            ' Example: ImpIrpefLordo 5000, with DetMoglie 500, DetFigli 800, FamilyDeduction 0 and
            ' WorkDeduction 1500, gives Totale_Det 2800 and a net of 2200. Deductions above the
            ' gross tax give a net of 0, not a negative amount.
            WorkDeduction = DetLavDip_Pens
            Totale_Det = DetMoglie + DetFigli + FamilyDeduction + WorkDeduction
            If Totale_Det < 0 Then
                Totale_Det = 0
            End If
            ImpIrpefNetto = ImpIrpefLordo - Totale_Det
            If ImpIrpefNetto < 0 Then ImpIrpefNetto = 0
        Catch ex As Exception

            MostraErrore_Tasse(ex, "Ricalcola", "Calcolo Tasse")
        End Try

        ' Every path that reaches this line returns True; exceptions caught above are handed to
        ' MostraErrore_Tasse.
        Return True

    End Function
    ''' <summary>
    ''' Chooses the work or pension deduction by calculation date, returning it through the function
    ''' name. Cases are tried in order. A date with a time of day after midnight on 31 Dec 2003 but
    ''' before 1 Jan 2004 fits no range and gets 0 from Case Else.
    ''' </summary>
    Public Function DetrazioniLavDip_Pens() As Decimal


        Select Case _DataCalcolo
            Case Is <= DateSerial(2003, 12, 31)
                DetrazioniLavDip_Pens = ImportoDetrazioniLavDip_prima_2007()
            Case DateSerial(2004, 1, 1) To DateSerial(2006, 12, 31)
                ' For 2004-2006 the work deduction itself is 0. The no-tax-area and no-family-area
                ' amounts are stored in their own fields instead, using 365 days and income type
                ' 1, and Ricalcola does not subtract them.
                ImportoNoTaxArea = CalcoloNoTaxArea(_ImponibileLordo, DataCalcolo, 365, 1)
                ImportoNoFamiliArea = CalcoloNoFamiliArea(_ImponibileLordo, 0, DataCalcolo, 365, 1)
                DetrazioniLavDip_Pens = 0
            ' 31 Dec 2006 is already taken by the case above, so this range applies from 1 Jan
            ' 2007.
            Case DateSerial(2006, 12, 31) To DateSerial(2021, 12, 31)
                DetrazioniLavDip_Pens = ImportoDetrazioniLavDip_da_2007()
            Case Is > DateSerial(2021, 12, 31)
                DetrazioniLavDip_Pens = ImportoDetrazioniLavDip_da_2022()
            Case Else
                DetrazioniLavDip_Pens = 0
        End Select

    End Function
    ''' <summary>
    ''' Monthly work deduction for dates up to 2003, taken from the DetrazioniLav band that contains
    ''' the income.
    ''' </summary>
    Private Function ImportoDetrazioniLavDip_prima_2007() As Decimal

        Dim Reddito As Decimal = ImponibileLordo

        Dim Imponibile As Decimal
        Dim ColSel() As DataRow
        Dim Stringa As String
        Dim NumGiorni As Integer
        Dim Data As String


        ' If either date table is empty, the method returns 0 without reading DetrazioniLav.
        If Ds_Irpef.Tables("DaDateDetrazioniLav").Rows.Count = 0 Or _
             Ds_Irpef.Tables("DateDetrazioniMoglie").Rows.Count = 0 Then


            Return 0

        End If

        NumGiorni = DataCalcolo.Day
        Data = DataCalcolo.ToString("M/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture)

        ' A band matches when ImportoIniziale <= income < ImportoFinale and it starts on or before
        ' the date. The date is written in the M/dd/yyyy form that DataTable filter literals read,
        ' and Str writes the income with a '.' decimal point.
        Stringa = "Datainizio <= " & "#" & Data & "#" & " and  " & _
                  "ImportoFinale " & "> " & Str(Reddito) & " and  " & _
                  "ImportoIniziale " & "<= " & Str(Reddito)

        ColSel = Ds_Irpef.Tables("DetrazioniLav").Select(Stringa)

        If ColSel.Length > 0 Then
            ' Dividing by 12 gives a monthly figure; for example, a yearly 1200 gives 100. When
            ' several bands match, the last row returned is used.
            Imponibile = ColSel.Last.Item("importodetrazione") / 12
        Else
            Imponibile = 0

        End If

        Return Imponibile

    End Function

    ''' <summary>
    ''' Yearly deduction for 2007-2021, interpolated inside the income band of the pension or
    ''' employee table.
    ''' </summary>
    Private Function ImportoDetrazioniLavDip_da_2007() As Decimal

        Dim TabDetrazioniLav As New DataTable
        Dim TabDateInizio As New DataTable
        Dim Data As Date

        Dim ColDateDetrazioni() As DataRow
        Dim ColSel() As DataRow
        Dim ImportoRitornato, DetrazioneMinima, InitialeFinale As Decimal
        Dim Stringa As String
        Dim Manca As Single
        Dim InitialeIniziale As Decimal
        Dim Ord As String


        ' Only the codes "Pens" and "LavDip" pick a table pair; any other code returns -1.
        If _CodiceTipoLavoro = "Pens" Then
            TabDateInizio = TabDateDetrazioniLavoroPensionato
            TabDetrazioniLav = TabDetrazioniLavoroPensionato
        ElseIf _CodiceTipoLavoro = "LavDip" Then
            TabDateInizio = TabDateDetrazioniLavoroDipendente
            TabDetrazioniLav = TabDetrazioniLavoroDipendente

        Else
            Return ValoreErrato

        End If

        ' Sorted newest first, so item 0 is the latest start date not after DataCalcolo. If no
        ' start date qualifies, indexing item 0 throws IndexOutOfRangeException, which reaches the
        ' Try in Ricalcola.
        ColDateDetrazioni = TabDateInizio.Select("DataInizio <= " & "#" & DataCalcolo.ToString("M/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#", _
                                                               "DataInizio DESC")

        Data = CDate(ColDateDetrazioni(0).Item("DataInizio"))


        Ord = "DataInizio ASC"
        ' The income bounds are quoted in this filter, so the DataTable converts the text to the
        ' column type when it compares. The band is half-open: ImportoIniziale <= income <
        ' ImportoFinale.
        Stringa = "Datainizio <= " & "#" & DataCalcolo.ToString("M/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#" & " and  " & _
                  "ImportoFinale " & "> '" & ImponibileLordo & "' and  " & _
                  "ImportoIniziale " & "<= '" & ImponibileLordo & "'"


        ' Ascending order with Last picks the matching band that has the latest DataInizio.
        ColSel = TabDetrazioniLav.Select(Stringa, Ord)

        If ColSel.Length > 0 Then
            ImportoRitornato = ColSel.Last.Item("importodetrazione")
            DetrazioneMinima = ColSel.Last.Item("DetrazioneMinima")
            InitialeFinale = ColSel.Last.Item("ImportoFinale")
            InitialeIniziale = ColSel.Last.Item("importoiniziale")
            ' Linear interpolation inside the income band: Manca is the share of the band still
            ' above the income. For a band of 8000-15000 and an income of 10000, Manca = 5000/7000
            ' ≈ 0.714. With DetrazioneMinima 1000 and ImportoDetrazione 700, the yearly amount is
            ' 1000 + 500 = 1500, as the other periods and the callers take it. A band whose
            ' ImportoIniziale equals its ImportoFinale throws DivideByZeroException.
            Manca = CSng((InitialeFinale - ImponibileLordo) / (InitialeFinale - InitialeIniziale))
            Return CSng(DetrazioneMinima + (CSng(ImportoRitornato) * Manca))

        Else
            ' No band contains the income: the method returns the -1 sentinel.
            Return ValoreErrato

        End If

    End Function

    ''' <summary>
    ''' Fixed yearly formulas for dates from 2022, chosen by work code and income. Unlike the
    ''' pre-2004 lookup, these amounts are not divided by 12.
    ''' </summary>
    Private Function ImportoDetrazioniLavDip_da_2022() As Decimal
        If _CodiceTipoLavoro = "Pens" Then
            Select Case ImponibileLordo
                ' Cases are tried in order, so a boundary income falls in the lower range. 8500
                ' gives 0 from this formula and therefore the 713 floor, and 28000 gives 700 + 50
                ' = 750 from the next case. A negative income matches no case, so the function
                ' ends with its default 0.
                Case 0 To 8500
                    ' Example: an income of 4250 gives 1955 × 4250 / 8500 = 977.5 a year. Below 713
                    ' the 713 floor is used.
                    Dim ImportoBC As Decimal = CDec(1955 * (8500 - ImponibileLordo()) / 8500)
                    If ImportoBC < 713 Then
                        Return 713
                    Else
                        Return ImportoBC
                    End If
                ' Example: 18250 gives 700 + 1255 × 9750 / 19500 = 1327.5. At 26000 the amount is
                ' 828.72, plus 50 = 878.72.
                Case 8500 To 28000
                    'Prevedo anche l'agevolazione

                    Dim ImpPens As Decimal = CDec(700 + (1255 * (28000 - ImponibileLordo()) / 19500))
                    ' Within this case the 29000 limit is never reached, so the +50 applies from
                    ' 25000 to 28000.
                    If ImponibileLordo >= 25000 AndAlso ImponibileLordo <= 29000 Then
                        ImpPens += 50

                    End If
                    Return ImpPens
                ' Example: 39000 gives 700 × 11000 / 22000 = 350. At 28500 the amount is 684.09,
                ' and the +50 for 29000 or less makes it 734.09.
                Case 28000 To 50000
                    'Prevedo anche l'agevolazione
                    Dim ImpPens As Decimal = CDec(700 * (50000 - ImponibileLordo()) / 22000)
                    If ImponibileLordo <= 29000 Then
                        ImpPens += 50
                    End If
                    Return ImpPens
                Case Is > 50000
                    Return 0
            End Select
        ElseIf _CodiceTipoLavoro = "LavDip" Then
            ' Same boundary rule as for pensions: 15000 gives the 690 floor, and 28000 gives 1910
            ' + 65 = 1975, which matches the 28000-50000 formula just above 28000.
            Select Case ImponibileLordo
                Case 0 To 15000
                    ' Example: 7500 gives 1880 × 7500 / 15000 = 940 a year. Below 690 the 690 floor
                    ' is used.
                    Dim ImportoBC As Decimal = CDec(1880 * (15000 - ImponibileLordo()) / 15000)
                    If ImportoBC < 690 Then
                        Return 690
                    Else
                        Return ImportoBC
                    End If
                ' Example: 21500 gives 1910 + 1190 × 6500 / 13000 = 2505. At 26000 the amount is
                ' 2093.08, plus 65 = 2158.08.
                Case 15000 To 28000
                    'Prevedo anche l'agevolazione

                    Dim ImpPens As Decimal = CDec(1910 + (1190 * (28000 - ImponibileLordo()) / 13000))
                    If ImponibileLordo >= 25000 AndAlso ImponibileLordo <= 28000 Then
                        ImpPens += 65
                    End If
                    Return ImpPens
                Case 28000 To 50000
                    'Prevedo anche l'agevolazione
                    Dim ImpPens As Decimal = CDec(1910 * (50000 - ImponibileLordo()) / 22000)
                    If ImponibileLordo <= 35000 Then
                        ImpPens += 65
                    End If
                    Return ImpPens
                Case Is > 50000
                    Return 0
            End Select
        Else
            ' Unknown work codes give 0 here, not the -1 that ImportoDetrazioniLavDip_da_2007
            ' returns.
            Return 0
        End If

    End Function

    ''' <summary>
    ''' Fills DetMoglie, DetFigli, FamilyDeduction and DetFam for dates after 2006 from the spouse
    ''' code, the child and relative counts, and the band tables. It adds to DetFigli, so it relies
    ''' on Ricalcola having zeroed that field.
    ''' </summary>
    Private Sub ImpDetrazioniFamiliariDopo2007()

        Dim IntColSel, IntDataSel, CountDetrazioni As Integer
        Dim ColSel() As DataRow
        Dim DetFigliBase, DetMinimaFigli, DetrazioneAltri As Single
        Dim Data As Date
        Dim Reddito As Decimal = ImponibileLordo

        Dim Stringa, Ord As String
        Dim NumGiorni, IntAltriFam As Integer
        Dim ImpFigliTotali As Decimal

        ImpFigliTotali = 0
        Data = DataCalcolo
        IntColSel = DatoConiuge
        ' Children under and over three are counted together here. The child deduction below does
        ' not tell them apart.
        IntDataSel = NumeroFigliMag3 + NumeroFigliMin3
        IntAltriFam = NumeroAltriFam

        Dim DatoNoTaxArea As Integer

        Dim dtDetrFigli As DataView = New DataView(Ds_Irpef.Tables("DetrazioniFigli"))
        Dim dtDateDetrFigli As DataView = New DataView(Ds_Irpef.Tables("DateDetrazioniFigli"))
        ' Only the row count of DateDetrazioniFigli is used, as a gate: with no date rows no child
        ' deduction is computed.
        DatoNoTaxArea = dtDateDetrFigli.Count

        Dim dtDetrAltri As DataView = New DataView(Ds_Irpef.Tables("DetrazioniAltriFam"))
        Dim dtDateDetrAltri As DataView = New DataView(Ds_Irpef.Tables("DateDetrazioniAltriFam"))

        CountDetrazioni = dtDateDetrAltri.Count


        NumGiorni = DataCalcolo.Day
        Data = DataCalcolo
        ' The same date and half-open income-band filter serves both the DetrazioniFigli and
        ' DetrazioniAltriFam lookups, so both tables need Datainizio, ImportoFinale and
        ' ImportoIniziale columns.
        Stringa = "Datainizio <= " & "#" & DataCalcolo.ToString("M/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#" & " and  " & _
                  "ImportoFinale " & "> " & Str(ImponibileLordo) & " and  " & _
                  "ImportoIniziale " & "<= " & Str(ImponibileLordo)
        Ord = "DataInizio ASC"

        ' With code 2, the first child takes the spouse-rule amount into DetFigli and leaves the
        ' count of children. With code 2 and no children, nothing is set.
        If IntColSel = 0 Then
            DetMoglie = ImpDetrazioniConiuge(DataCalcolo, ImponibileLordo)
        ElseIf IntColSel = 1 Then
            DetMoglie = 0
        ElseIf IntColSel = 2 And IntDataSel > 0 Then
            DetFigli = ImpDetrazioniConiuge(DataCalcolo, ImponibileLordo)
            IntDataSel = IntDataSel - 1
            If IntDataSel < 0 Then IntDataSel = 0
        End If

        If DatoNoTaxArea > 0 And IntDataSel > 0 Then

            ColSel = Ds_Irpef.Tables("DetrazioniFigli").Select(Stringa, Ord)

            If ColSel.Length > 0 Then

                DetFigliBase = ColSel.Last.Item("detrazionefiglio")
                ImpFigliTotali = ColSel.Last.Item("ImportoFinale")
                DetMinimaFigli = ColSel.Last.Item("importoiniziale")

                Dim Perc As Single = 1
                ' With more than one child, the band end grows by 15000 for each extra child, and
                ' the share of it above the income scales the deduction. Example: ImportoFinale
                ' 95000, 3 children and income 50000 give (125000 − 50000) / 125000 = 0.6. A base
                ' of 950 then adds 3 × 950 × 0.6 = 1710. A single child keeps Perc 1.
                If IntDataSel > 1 Then
                    'Caso di + di un figlio
                    Perc = CSng((ImpFigliTotali + (15000 * (IntDataSel - 1)) - _
                        ImponibileLordo) / _
                         (ImpFigliTotali + (15000 * (IntDataSel - 1))))
                    If Perc > 1 Then
                        Perc = 1
                    ElseIf Perc < 0 Then
                        Perc = 0
                    End If

                End If
                ' Adds to any spouse-rule amount already placed in DetFigli for the first child.
                DetFigli += IntDataSel * (DetFigliBase * Perc)
            End If

        End If

        If CountDetrazioni > 0 Then

            ColSel = Ds_Irpef.Tables("DetrazioniAltriFam").Select(Stringa, Ord)

            If ColSel.Length > 0 Then
                DetrazioneAltri = ColSel.Last.Item("detrazionealtri")

                ' Each other relative gets the same band amount. For example, 2 relatives at 750
                ' give 1500, which is stored in both FamilyDeduction and DetFam.
                FamilyDeduction = IntAltriFam * DetrazioneAltri
                DetFam = FamilyDeduction

            End If

        End If
        dtDetrFigli.Dispose()
        dtDateDetrFigli.Dispose()
        dtDetrAltri.Dispose()

    End Sub

    ''' <summary>
    ''' Spouse deduction for the band containing _Imponibile. The date in the filter is read from
    ''' the _DataCalcolo field.
    ''' </summary>
    Public Function ImpDetrazioniConiuge(ByVal DataCalcolo As Date, _
                                     ByVal _Imponibile As Decimal) As Decimal

        Dim Det_Coniuge As Decimal
        Dim Condizione As String

        Condizione = "Datainizio <= " & "#" & _DataCalcolo.ToString("M/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#" & " and  " & _
                   "ImportoFinale " & "> " & Str(_Imponibile) & " and  " & _
                   "ImportoIniziale " & "<= " & Str(_Imponibile)


        Dim Ord As String = "DataInizio ASC"
        Dim ColSel_Coniuge() As DataRow = TabDetrazioniConiuge.Select(Condizione, Ord)

        If ColSel_Coniuge.Length > 0 Then
            Dim DetrazioneMinima, InitialeFinale, InitialeIniziale As Decimal


            DetrazioneMinima = ColSel_Coniuge.Last.Item("DetrazioneMinima")
            InitialeFinale = ColSel_Coniuge.Last.Item("ImportoFinale")
            InitialeIniziale = ColSel_Coniuge.Last.Item("importoiniziale")
            Det_Coniuge = ColSel_Coniuge.Last.Item("ImportoDetrazione")

            ' With a zero ImportoDetrazione, the band's fixed DetrazioneMinima is returned, or 0
            ' when that is also zero.
            If Det_Coniuge = 0 And DetrazioneMinima = 0 Then
                Return 0

            ElseIf Det_Coniuge = 0 Then
                Return DetrazioneMinima

            ElseIf DetrazioneMinima < 0 Then
                ' A negative DetrazioneMinima marks the band where ImportoDetrazione is scaled by
                ' the distance to the band end over the band's width (40001-80000: 690 at 40001, 0
                ' at 80000); bands start one above the previous end, hence the + 1.
                Return Det_Coniuge * (InitialeFinale - _Imponibile) / (InitialeFinale - InitialeIniziale + 1)

            Else
                ' Reduces the minimum in proportion to income over the band end. Example:
                ' DetrazioneMinima 800, ImportoDetrazione 110, ImportoFinale 15000 and income 7500
                ' give 800 − 110 × 0.5 = 745.
                Return DetrazioneMinima - (Det_Coniuge * (_Imponibile / InitialeFinale))

            End If

        Else
            ' No band contains the income: no spouse deduction.
            Return 0

        End If


    End Function


    ''' <summary>
    ''' Regional tax for one region code, taken from the IrpefRegione bracket the income has reached
    ''' under the latest table date for that region.
    ''' </summary>
    Public Function CalcoloIrpefRegionale(ByVal CodiceRegione As String, _
                                          ByVal ImportoCorrente As Decimal, _
                                          ByVal DataCalcolo As Date) As Decimal

        Dim Stringa As String
        Dim ImportoFinale, ImportoIniziale, ImpostaMassima As Decimal
        Dim Controllo As Decimal
        Dim Data As Date
        Dim ColSel() As DataRow
        Dim Percentuale As Single
        Dim NumGiorni As Integer
        Dim Imponibile As String

        Controllo = ImportoCorrente

        ' Income of zero or less, or a date before 2008, gives 0 before any table is read.
        If ImportoCorrente <= 0 Or Controllo <= 0 Or DataCalcolo < DateSerial(2008, 1, 1) Then
            'Dec.Leg. precedente al 2008 Importo non significativo

            Return 0
        End If

        If CodiceRegione = "" Then

            Return 0

        ElseIf Ds_Irpef.Tables("DateIrpefRegione").Rows.Count = 0 Then

            Return 0

        End If


        ' The decimal comma is replaced by a point so the number reads correctly inside the filter
        ' expression whatever the current culture.
        Imponibile = ImportoCorrente.ToString()
        Imponibile = Replace(Imponibile, ",", ".")

        NumGiorni = DataCalcolo.Day

        ' Single quotes in the region code are doubled so the code stays one string literal in the
        ' filter.
        Stringa = "DataInizio <= " & "#" & DataCalcolo.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & _
        "# And CodiceRegione Like '" & Replace(CodiceRegione, "'", "''") & "'"

        ' Takes the final row Select returns as the applicable table date. If the region has no
        ' date on or before DataCalcolo, Last throws InvalidOperationException.
        Data = CDate(Ds_Irpef.Tables("DateIrpefRegione").Select(Stringa).Last.Item("DataInizio"))


        Stringa = "datainizio = " & "#" & Data.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#" & _
            " and ImportoIniziale <= " & Imponibile & " And CodiceRegione Like '" & _
            Replace(CodiceRegione, "'", "''") & "'"

        ' Every bracket of that date starting at or below the income qualifies, and the last row
        ' returned is used as the bracket.
        ColSel = Ds_Irpef.Tables("IrpefRegione").Select(Stringa)

        ImportoFinale = ColSel.Last.Item("ImportoFinale")
        ImportoIniziale = ColSel.Last.Item("importoiniziale")
        Percentuale = ColSel.Last.Item("Percentuale")
        ImpostaMassima = ColSel.Last.Item("ImpostaMassima")

        ' A bracket that does not contain the income only sets MessaggioErrore; the tax is still
        ' computed from it.
        If ColSel.Length > 1 And _
            (ImportoIniziale > ImportoCorrente Or ImportoFinale < ImportoCorrente) Then

            MessaggioErrore = "Irpef Regionale: Errore nel calcolo dell'Irpef "

        End If

        ' An ImpostaMassima of 0 marks a flat rate on the whole income. Example: 20000 at 1.23%
        ' gives 246.
        If ImpostaMassima = 0 Then

            Return CSng(ImportoCorrente * Percentuale / 100)

        End If

        ' Otherwise the tax is the bracket's accumulated tax plus the rate on the part above its
        ' start. Example: start 15000, ImpostaMassima 180 and 1.5% on 20000 give 180 + 75 = 255.
        Return ImpostaMassima + ((ImportoCorrente - ImportoIniziale) * Percentuale / 100)


    End Function


    ''' <summary>
    ''' Builds one ClsRiduzione for each reduction row valid on DataCalcolo and adds them to Riduz.
    ''' Each reduction's totals are accumulated into the ByRef sums. Riduz must be an existing
    ''' Collection.
    ''' </summary>
    Public Function CalcoloRiduzioni(ByVal Stipendio As Decimal, _
                                     ByVal Contingenza As Decimal, _
                                     ByVal RetribuzProfessionale As Decimal, _
                                     ByVal Aggiunte As Decimal, _
                                     ByVal Mansione As Integer, _
                                     ByVal DataCalcolo As Date, _
                                     ByRef Riduz As Collection, _
                                     ByRef TotaleRid As Decimal, _
                                     ByRef TotaleRitAggiunte As Decimal, _
                                     ByRef TotaleRid13 As Decimal) As Boolean

        Dim MeseCalcolo As Integer = DataCalcolo.Month
        Dim GiornoCalcolo As Integer = DataCalcolo.Day

        Dim Mens As Decimal = Stipendio
        Dim Cont As Decimal = Contingenza
        Dim DataApp As Date
        Dim Condizione As String

        Dim Rit_aggiunte As Boolean = False


        ' Only TotaleRid13 is zeroed. TotaleRid and TotaleRitAggiunte are added to whatever the
        ' caller passes in, so the caller must start them at 0.
        TotaleRid13 = 0

        ' With no date rows the method returns False, leaving Riduz and the sums unchanged apart
        ' from TotaleRid13.
        If Ds_Irpef.Tables("DateRiduzioni").Rows.Count = 0 Then
            Return False
        End If

        ' Only job codes 4, 5 and 10 receive the ENA reduction.
        Select Case Mansione
            Case 4, 5, 10
                Rit_aggiunte = True
        End Select

        Condizione = "datainizio <= " & "#" & DataCalcolo.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"

        ' Latest reduction start date not after DataCalcolo. All QRiduzioni rows with exactly that
        ' DataInizio are then processed.
        DataApp = CDate(Ds_Irpef.Tables("DateRiduzioni").Select(Condizione).Last.Item("DataInizio"))
        Condizione = "DataInizio = " & "#" & DataApp.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"

        For Each R As DataRow In Ds_Irpef.Tables("QRiduzioni").Select(Condizione)
            Dim RE As New ClsRiduzione
            Dim BaseStipendio, BaseAggiunte As Decimal

            RE.CodiceRiduzione = CStr(R.Item("CodiceRiduzione"))
            RE.NomeRiduzione = CStr(R.Item("NomeRiduzione"))
            ' TipoRiduzione is filled from the same CodiceRiduzione column, so the type cases
            ' below match on the reduction code.
            RE.TipoRiduzione = CStr(R.Item("CodiceRiduzione"))
            RE.PercentDiStipendio = CSng(R.Item("percstipendio"))
            RE.PercentSuStipendio = CSng(R.Item("percsustipendio"))
            RE.PercentDiContingenza = CSng(R.Item("perccontingenza"))
            RE.PercentSuContingenza = CSng(R.Item("percsucontingenza"))

            ' OPR is the only type that keeps Aggiunte apart from the salary base. Every other
            ' type applies to salary plus RetribuzProfessionale plus Aggiunte, with no separate
            ' additions base.
            Select Case RE.TipoRiduzione
                Case "TES", "INP"
                    BaseStipendio = Stipendio + RetribuzProfessionale + Aggiunte
                    BaseAggiunte = 0
                Case "OPR"
                    BaseStipendio = Stipendio
                    BaseAggiunte = Aggiunte

                Case "FCR"
                    BaseStipendio = Stipendio + RetribuzProfessionale + Aggiunte
                    BaseAggiunte = 0

                Case "GES", "ASS"
                    BaseStipendio = Stipendio + RetribuzProfessionale + Aggiunte
                    BaseAggiunte = 0

                ' For job codes other than 4, 5 and 10, ENA rows are skipped entirely: not
                ' calculated, added or totalled.
                Case "ENA"
                    If Rit_aggiunte = False Then
                        Continue For
                    Else
                        BaseStipendio = Stipendio + RetribuzProfessionale + Aggiunte
                        BaseAggiunte = 0
                    End If
                Case Else
                    BaseStipendio = Stipendio + RetribuzProfessionale + Aggiunte
                    BaseAggiunte = 0

            End Select

            ' The totals read from RE after Calcolo are added to the running sums.
            RE.Calcolo(BaseStipendio, Contingenza, Mens, Cont, BaseAggiunte)
            TotaleRid = TotaleRid + RE.TotaleRiduz
            TotaleRid13 = TotaleRid13 + RE.TotaleRiduz13
            TotaleRitAggiunte = TotaleRitAggiunte + RE.RiduzioneAggiunte


            Riduz.Add(RE)

            If RE.TipoRiduzione = "ENA" And (Mansione <> 4 And Mansione <> 5 And Mansione <> 10) Then
                Continue For
            ElseIf (RE.PercentDiStipendio * RE.PercentSuStipendio) = 0 And (RE.PercentDiContingenza * RE.PercentSuContingenza) = 0 Then
                Dim Posita As Integer = Riduz.Count
                Riduz.Remove(Posita)

                TotaleRid = TotaleRid - RE.TotaleRiduz
                TotaleRid13 = TotaleRid13 - RE.TotaleRiduz13
                TotaleRitAggiunte = TotaleRitAggiunte - RE.RiduzioneAggiunte

            End If

        Next

        Ds_Irpef.Dispose()


        Return True


    End Function

    ''' <summary>
    ''' Returns the marginal rate of the AliquoteIrpef bracket containing Importo. PercMed receives
    ''' the average rate over the whole amount.
    ''' </summary>
    Public Function PercMaxsuIrpef(ByVal Importo As Decimal, _
                                   ByVal DataCalcolo As Date, _
                                   ByRef PercMed As Single) As Single

        Dim Imponibile As String
        Dim Stringa As String
        Dim Data As Date
        Dim ImportoFinale As Decimal
        Dim ImportoIniziale As Decimal
        Dim Percentuale As Single
        Dim ImpostaMax As Decimal
        Dim ImpostaSenzaEcc As Decimal
        Dim ImportoCorrente As Decimal

        If Ds_Irpef.Tables("DateIrpef").Rows.Count = 0 Then
            Return 0
        End If

        ' A point is forced as the decimal separator for the filter expression, as in
        ' CalcoloIrpefRegionale.
        Imponibile = Importo.ToString()
        Imponibile = Replace(Imponibile, ",", ".")

        Dim NumGiorni As Integer = DataCalcolo.Day

        Stringa = "DataInizio <= " & "#" & DataCalcolo.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"

        ' Latest table date not after DataCalcolo. With no such date, Last throws
        ' InvalidOperationException.
        Data = CDate(Ds_Irpef.Tables("DateIrpef").Select(Stringa).Last.Item("DataInizio"))

        Stringa = "datainizio = " & "#" & Data.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#" & _
            " and ImportoIniziale <= " & Imponibile

        Dim ColSel As DataRow() = Ds_Irpef.Tables("AliquoteIrpef").Select(Stringa)

        ' The last returned bracket starting at or below Importo is taken as the one that applies.
        ImportoFinale = ColSel.Last.Item("ImportoFinale")
        ImportoIniziale = ColSel.Last.Item("importoiniziale")
        Percentuale = ColSel.Last.Item("Percentuale")
        ImpostaMax = ColSel.Last.Item("ImpostaMassima")

        ' An amount outside the chosen bracket gives 0 and sets MessaggioErrore, leaving PercMed
        ' unchanged.
        If ImportoIniziale > Importo Or ImportoFinale < Importo Then
            'Proprio non va
            MessaggioErrore = "Percentuale Max su Irpef - Errore nel calcolo "

            Return 0

        End If

        ' Example: bracket start 15000, ImpostaMassima 3450, rate 27 and Importo 20000 give 1350 +
        ' 3450 = 4800. PercMed is then 24 and the method returns 27.
        ImportoCorrente = Importo - ImportoIniziale
        ImpostaSenzaEcc = CSng((ImportoCorrente * Percentuale) / 100)
        ImportoCorrente = ImpostaSenzaEcc + ImpostaMax
        If Importo > 0 Then
            PercMed = CSng((ImportoCorrente * 100) / Importo)
        Else
            PercMed = 0

        End If

        Return Percentuale

    End Function

    ''' <summary>
    ''' Family no-tax-area deduction, used for 1 Jan 2005 to 1 Jan 2007. The family total is scaled
    ''' by how far income plus deductible charges sit below the base amount.
    ''' </summary>
    Public Function CalcoloNoFamiliArea(ByVal ImponibileLordo As Decimal, _
                             ByVal OneriDeducibili As Decimal, _
                          ByVal DataCalcolo As Date, _
                          ByVal Giorni As Integer, _
                          ByVal TipoReddito As Integer, _
                          Optional ByVal Stato As Integer = 0) As Decimal

        ' Outside this date window the result is 0 and no table is read.
        If DataCalcolo < DateSerial(2005, 1, 1) Or DataCalcolo > DateSerial(2007, 1, 1) Then
            Return 0
        End If

        If DataCalcolo > DateSerial(2007, 1, 1) Then

            Return 0

        End If

        Dim PercentuazioneImp As Single
        Dim ImportoCorrenteDet, ImportoAltraDet, DetNotaxArea As Decimal
        Dim NumeroF3, NumeroF4, NumeroGenerico, TotaleAltroGenerico As Integer
        Dim TotaleImpF3, TotaleImpF4 As Decimal


        If Giorni <= 0 Or Giorni > 365 Then
            Giorni = 365

        End If


        If Ds_Irpef.Tables("NoTaxFamiglia").Rows.Count = 0 Then
            Return 0

        End If

        ' Every NoTaxFamiglia row starting on or before the date qualifies, and the last one
        ' returned supplies all the amounts.
        Dim Condizione As String = "DataInizio <= " & "#" & DataCalcolo.ToString("M/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"


        Dim ColSel() As DataRow = Ds_Irpef.Tables("NoTaxFamiglia").Select(Condizione)
        Dim Test As Integer

        If ColSel.Length = 0 Then
            MessaggioErrore = "ERRORE: Non trovato data in NO tax Family"
            Return 0
        End If

        NumeroF3 = NumeroFigliMin3
        NumeroF4 = NumeroFigliMag3
        NumeroGenerico = NumeroF3 + NumeroF4
        TotaleAltroGenerico = NumeroAltriFam

        Test = DatoConiuge
        ImportoCorrenteDet = ColSel.Last.Item("BaseCalcoloDeduzione")


        ' Code 0 adds DeduzioneConiuge. Code 2 with children puts that same amount into
        ' DetNotaxArea.
        If Test = 0 Then
            ImportoAltraDet = ColSel.Last.Item("DeduzioneConiuge")
        ElseIf Test = 1 Then
            ImportoAltraDet = 0
            If DataCalcolo > DateSerial(2002, 1, 1) Then
                NumeroGenerico = NumeroGenerico / 2
            End If

        ElseIf Test = 2 Then
            ImportoAltraDet = 0
            If NumeroGenerico > 0 Then
                DetNotaxArea = ColSel.Last.Item("DeduzioneConiuge")
                NumeroGenerico = NumeroGenerico - 1
                If NumeroGenerico < 0 Then
                    NumeroGenerico = 0
                End If

            End If
        End If

        ' Per-child amounts are applied to every child counted in NumeroFigliMag3 and
        ' NumeroFigliMin3, including one that took the spouse amount under code 2.
        DetNotaxArea += (NumeroF4 * ColSel.Last.Item("Deduzioneperfiglio"))
        DetNotaxArea += (NumeroF3 * ColSel.Last.Item("Deduzionefigliomenotreanni"))
        TotaleImpF3 = ColSel.Last.Item("Deduzionealtrifamiliari") * TotaleAltroGenerico
        TotaleImpF4 = ImportoAltraDet + DetNotaxArea + TotaleImpF3


        ' Example: base 78000, no charges, income 40000 and family total 10000 give (78000 − 40000
        ' + 10000) / 78000 ≈ 0.6154, kept as 0.615, so the result is 6150.
        PercentuazioneImp = ((ImportoCorrenteDet + OneriDeducibili - ImponibileLordo) + TotaleImpF4) / ImportoCorrenteDet

        If PercentuazioneImp < 0 Then
            PercentuazioneImp = 0
        ElseIf PercentuazioneImp > 1 Then
            PercentuazioneImp = 1
        Else
            ' The \ operator first converts the Single to an integer with rounding, so the share
            ' keeps three decimals. 615.38 becomes 615 and then 0.615.
            PercentuazioneImp *= 1000
            PercentuazioneImp = CInt(PercentuazioneImp \ 1) / 1000

        End If


        Return CSng(PercentuazioneImp * TotaleImpF4)

    End Function

    ''' <summary>
    ''' No-tax-area deduction for 1 Jan 2003 to 1 Jan 2007: a linear share of 7000 for income type
    ''' 1, or 7500 otherwise, that falls to 0 as income nears 33000 or 33500.
    ''' </summary>
    Public Function CalcoloNoTaxArea(ByVal ImponibileLordo As Decimal, _
                          ByVal DataCalcolo As Date, _
                          ByVal Giorni As Integer, _
                          ByVal TipoReddito As Integer, _
                          Optional ByVal Stato As Integer = 0) As Decimal
        'Non grestito Stato

        If DataCalcolo < DateSerial(2003, 1, 1) Or DataCalcolo > DateSerial(2007, 1, 1) Then
            Return 0
        End If

        If DataCalcolo > DateSerial(2007, 1, 1) Then

            Return 0

        End If

        If Giorni <= 0 Or Giorni > 365 Then
            Giorni = 365

        End If

        Dim Percentuazione As Single
        ' Example: an income of 20000 and type 1 give 13000 / 26000 = 0.5, so 3500. Any other type
        ' gives 13500 / 26000 ≈ 0.519, so 3892.5.
        If TipoReddito = 1 Then
            Percentuazione = CSng((33000 - ImponibileLordo) / 26000)

        Else
            Percentuazione = CSng((33500 - ImponibileLordo) / 26000)

        End If
        If Percentuazione < 0 Then
            Percentuazione = 0
        ElseIf Percentuazione > 1 Then
            Percentuazione = 1
        Else
            ' As in CalcoloNoFamiliArea, the share is kept to three decimals through rounding in
            ' the \ conversion.
            Percentuazione *= 1000

            Percentuazione = CInt(Percentuazione \ 1) / 1000
        End If

        If TipoReddito = 1 Then
            Return Percentuazione * 7000

        Else
            Return Percentuazione * 7500

        End If


    End Function
    ''' <summary>
    ''' Child deduction from a base per child plus 100 for each child under three and 200 per child
    ''' when there are more than three. The total is scaled by where ImpCor lies between ImpMin and
    ''' ImpMax.
    ''' </summary>
    Public Function ImpDetrazioniFigli(ByVal _DataCorrente As Date, _
                                        ByRef _NumFigliMag3 As Integer, _
                                        ByRef _NumFigliMin3 As Integer, _
                                        ByRef _DetFigli As Decimal, _
                                         ByVal DetMin As Decimal, _
                                         ByVal ImpMax As Decimal, _
                                         ByVal ImpMin As Decimal, _
                                         ByVal ImpCor As Decimal) As Decimal

        Dim App As Single
        Dim AppIntero As Integer
        Dim IntPerFigliExtra As Integer
        Dim Riduzione As Single
        Dim TotFigli As Integer

        TotFigli = _NumFigliMag3 + _NumFigliMin3
        ' With more than three children the 200 applies to the whole count, not only to the
        ' children above three.
        If TotFigli > 3 Then
            IntPerFigliExtra = TotFigli
        Else
            IntPerFigliExtra = 0
        End If

        AppIntero = _DetFigli + (100 * _NumFigliMin3) + (200 * IntPerFigliExtra)
        ' Equal ImpMax and ImpMin make this a Decimal division by zero, which throws. A ratio
        ' above 1 is not capped; only a negative ratio is raised to 0.
        Riduzione = CSng((ImpMax - ImpCor) / (ImpMax - ImpMin))

        If Riduzione < 0 Then
            Riduzione = 0
        End If

        App = CSng(AppIntero * Riduzione)

        ' Example: 2 children, one under three, a base of 800, ImpMax 95000, ImpMin 0 and ImpCor
        ' 47500 give 900 × 0.5 = 450 each, so 900.
        Return TotFigli * App

    End Function
    ''' <summary>
    ''' Fills WorkDeduction, DetMoglie, DetFigli and FamilyDeduction as monthly amounts for dates
    ''' before 2007. Returns False as soon as any required date table is empty; its parameters are
    ''' not read.
    ''' </summary>
    Private Function ImpDetrazioni_Prima2007(ByVal _DetMoglie As Single, _
                                             ByVal _DetFigli As Single, _
                                             ByVal _DetFam As Single, _
                                             ByVal _DetLav As Single) As Boolean

        Dim _NumFigliMag3 As Integer


        Dim IntColSel As Integer
        Dim ColSel() As DataRow
        Dim Data As Date
        Dim Reddito As Decimal = ImponibileLordo

        Dim Stringa As String
        Dim NumGiorni As Integer

        IntColSel = DatoConiuge

        If Ds_Irpef.Tables("DaDateDetrazioniLav").Rows.Count = 0 Or _
             Ds_Irpef.Tables("DateDetrazioniMoglie").Rows.Count = 0 Then


            Return False

        End If

        If Ds_Irpef.Tables("DateDetrazioniFigli").Rows.Count = 0 Then

            Return False

        End If

        If Ds_Irpef.Tables("DateDetrazioniAltriFam").Rows.Count = 0 Then

            Return False

        End If


        NumGiorni = DataCalcolo.Day
        Data = DataCalcolo
        ' Uses the same half-open band filter as the other lookups. Each Select below uses Last,
        ' which throws InvalidOperationException when nothing matches.
        Stringa = "Datainizio <= " & "#" & DataCalcolo.ToString("M/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#" & " and  " & _
                  "ImportoFinale " & "> " & Str(Reddito) & " and  " & _
                  "ImportoIniziale " & "<= " & Str(Reddito)

        ColSel = Ds_Irpef.Tables("DetrazioniLav").Select(Stringa)

        WorkDeduction = ColSel.Last.Item("importodetrazione") / 12

        Dim ColSelMoglie() As DataRow

        Dim DetrazioneBase As Decimal

        'DetrazioniMoglie

        ColSelMoglie = Ds_Irpef.Tables("DetrazioniMoglie").Select(Stringa)

        DetrazioneBase = ColSelMoglie.Last.Item("detrazionemoglie")
        Dim DetrazioneFiglioBase As Decimal = ColSelMoglie.Last.Item("detrazionefiglio")
        Dim NumeroAltri As Decimal

        ' Other-relative amounts are computed only when DetrazioniAltriFamSet has rows.
        If Ds_Irpef.Tables("DetrazioniAltriFamSet").Rows.Count > 0 Then
            Dim DetrazioneAltri As Single = Ds_Irpef.Tables("DetrazioniAltriFam").Select(Stringa).Last.Item("importodetrazione") / 12
            NumeroAltri = NumeroAltriFam
            FamilyDeduction = CDec(NumeroAltri * DetrazioneAltri / 12)

        End If


        _NumFigliMag3 = NumeroFigliMag3
        ' The spouse code changes the count of older children used at the end. Code 1 after 2002
        ' halves the count, and code 2 gives the first child the spouse amount.
        If IntColSel = 0 Then
            DetMoglie = DetrazioneBase / 12
        ElseIf IntColSel = 1 Then
            DetMoglie = 0
            If DataCalcolo > DateSerial(2002, 1, 1) Then
                ' Integer assignment rounds half to even, so 3 children become 2, 5 become 2 and 1
                ' becomes 0.
                _NumFigliMag3 = _NumFigliMag3 / 2
            End If
        ElseIf IntColSel = 2 Then
            DetMoglie = 0
            If _NumFigliMag3 > 0 Then
                DetFigli = DetrazioneBase / 12
                If DataCalcolo < DateSerial(2002, 1, 1) Then
                    ' Before 2002, code 2 counts the remaining children twice; for example, 3
                    ' children become (3 − 1) × 2 = 4.
                    _NumFigliMag3 = (_NumFigliMag3 - 1) * 2
                Else
                    _NumFigliMag3 = _NumFigliMag3 - 1

                End If

            End If
        End If

        ' Only NumeroFigliMag3 enters this sum, each child at a twelfth of the yearly base.
        DetFigli += (_NumFigliMag3 * DetrazioneFiglioBase) / 12


        Return True

    End Function

    ''' <summary>
    ''' Computes the same post-2006 spouse, child and relative deductions as
    ''' ImpDetrazioniFamiliariDopo2007. It writes them to the ByRef arguments instead of the fields
    ''' and uses ImportoCor as the income.
    ''' </summary>
    Private Function ImpDetrazioniDopo2007(ByVal DataCalcolo As Date, _
                                           ByVal ImportoCor As Long, _
                                           ByRef DetMoglie As Single, _
                                           ByRef DetFigli As Single, _
                                           ByRef DetFam As Single, _
                                           ByRef DetLav As Single, _
                                            Optional ByRef TipoLavoro As String = "") As Boolean

        Dim Imp As Decimal = ImportoCor
        Dim ImpFigliTotali As Decimal

        'Valido dal 2007.
        Dim IntColSel As Integer = DatoConiuge
        Dim IntDataSel As Integer = NumeroFigliMag3 + NumeroFigliMin3
        Dim IntAltriFam As Integer = NumeroAltriFam

        Dim dtDetrFigli As DataView = New DataView(Ds_Irpef.Tables("DetrazioniFigli"))
        Dim dtDateDetrFigli As DataView = New DataView(Ds_Irpef.Tables("DateDetrazioniFigli"))
        Dim DatoNoTaxArea As Integer = dtDateDetrFigli.Count

        Dim dtDetrAltri As DataView = New DataView(Ds_Irpef.Tables("DetrazioniAltriFam"))
        Dim dtDateDetrAltri As DataView = New DataView(Ds_Irpef.Tables("DateDetrazioniAltriFam"))

        Dim CountDetrazioni As Integer = dtDateDetrAltri.Count

        Dim ColSelFigliDet() As DataRow
        Dim ColSelAltroDet() As DataRow
        Dim Stringa As String
        Dim Ord As String
        Dim DetrazioneFiglioBase As Single
        Dim DetrazioneAltroBase As Single

        ' The date in this filter comes from the _DataCalcolo field, and Imp supplies both income
        ' bounds.
        Stringa = "Datainizio <= " & "#" & _DataCalcolo.ToString("M/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#" & " and  " & _
                  "ImportoFinale " & "> " & Imp & " and  " & _
                  "ImportoIniziale " & "<= " & Imp
        Ord = "DataInizio ASC"

        ' Same spouse codes as elsewhere: the spouse-rule amount goes to DetMoglie for code 0, or
        ' to DetFigli for code 2 with children, which removes one child from the count.
        If IntColSel = 0 Then
            DetMoglie = Me.ImpDetrazioniConiuge(_DataCalcolo, ImportoCor)
        ElseIf IntColSel = 1 Then
            DetMoglie = 0
        ElseIf IntColSel = 2 And IntDataSel > 0 Then
            DetFigli = Me.ImpDetrazioniConiuge(_DataCalcolo, ImportoCor)
            IntDataSel = IntDataSel - 1
            If IntDataSel < 0 Then IntDataSel = 0
        End If

        If DatoNoTaxArea > 0 And IntDataSel > 0 Then

            ColSelFigliDet = Ds_Irpef.Tables("DetrazioniFigli").Select(Stringa, Ord)

            If ColSelFigliDet.Length > 0 Then

                DetrazioneFiglioBase = ColSelFigliDet.Last.Item("detrazionefiglio")
                ImpFigliTotali = ColSelFigliDet.Last.Item("ImportoFinale")
                Dim DetifMinima As Decimal = ColSelFigliDet.Last.Item("importoiniziale")

                Dim Perc As Single = 1
                ' Same widening band as in ImpDetrazioniFamiliariDopo2007: 15000 is added to the
                ' band end for each child beyond the first, and the share is clamped to between 0
                ' and 1.
                If IntDataSel > 1 Then
                    'Caso di + di un figlio
                    Perc = CSng((ImpFigliTotali + (15000 * (IntDataSel - 1)) - _
                        ImportoCor) / _
                         (ImpFigliTotali + (15000 * (IntDataSel - 1))))
                    If Perc > 1 Then
                        Perc = 1
                    ElseIf Perc < 0 Then
                        Perc = 0
                    End If

                End If
                ' Adds to the spouse-rule amount that code 2 may already have placed in DetFigli.
                DetFigli += IntDataSel * DetrazioneFiglioBase * Perc
            End If

        End If

        If CountDetrazioni > 0 Then

            ColSelAltroDet = Ds_Irpef.Tables("DetrazioniAltriFam").Select(Stringa, Ord)

            If ColSelAltroDet.Length > 0 Then
                DetrazioneAltroBase = ColSelAltroDet.Last.Item("detrazionealtri")

                ' Relatives are counted at the band's detrazionealtri amount each, and DetFam is
                ' replaced, not added to.
                DetFam = IntAltriFam * DetrazioneAltroBase

            End If

        End If
        dtDetrAltri.Dispose()
        dtDetrAltri.Dispose()
        dtDateDetrAltri.Dispose()
        dtDetrFigli.Dispose()
        dtDateDetrFigli.Dispose()
        dtDetrAltri.Dispose()
        dtDateDetrAltri.Dispose()

        ' Returns True on every path that reaches this line; a lookup with no match simply leaves
        ' that ByRef argument as it was.
        Return True

    End Function


End Class
