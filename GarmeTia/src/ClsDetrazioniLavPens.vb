' Computes the yearly work-income deduction for employees ("LavDip") and pensioners ("Pens") from
' a taxable income and a calculation date. The constructor creates four DataTables and fills them
' with income bands per validity period. DetrazioniLavDip_Pens then picks a method by date: a band
' lookup in those tables up to 2023, the formula method from 2024, a no-tax-area calculation for
' 2004–2006, or a monthly lookup for earlier dates. Failures come back as ValoreErrato (-1), and
' the 2004–2006 branch leaves its result in the ImportoNoTaxArea field instead of returning it.
Imports System.Data
Imports System.Globalization

Public Class ClsDetrazioniLavPens

    ''' <summary>
    ''' Sentinel (-1) returned on error. Field initializers run in declaration order, so this is set
    ''' before the Decimal fields below copy it.
    ''' </summary>
    Friend ValoreErrato As Integer = -1
    Friend MessaggioErrore As Decimal

    Friend EmployeeDeduction As Decimal = ValoreErrato  ''''' Detrazione calcolata del lavoratore dipendente
    Friend DetLavPens As Decimal = ValoreErrato '''''Detrazione calcolata del pensionato o assimilato a PENSIONE

    Public TabDateDetrazioniLav As New DataTable("TabDateDetrazioniLav")
    Public TabDetrazioniLav As New DataTable("TabDetrazioniLav")

    Public TabDateDetrazioniPens As New DataTable("TabDateDetrazioniPens")
    Public TabDetrazioniPens As New DataTable("TabDetrazioniPens")

    Public DetLavDip_Pens As Decimal = ValoreErrato
    ''' <summary>
    ''' Written by DetrazioniLavDip_Pens only for dates in 2004–2006, while that call returns 0.
    ''' Otherwise it keeps its last value, starting at -1.
    ''' </summary>
    Public ImportoNoTaxArea As Decimal = ValoreErrato
    Public ImportoNoFamiliArea As Decimal = ValoreErrato
    ''' <summary>
    ''' CreaTabella must run first, because both loaders write rows by column name into the tables
    ''' it defines.
    ''' </summary>
    Sub New()
        CreaTabella()
        CaricaDetrazioniPensionato()
        CaricaDetrazioniDipendente()
    End Sub
    ''' <summary>
    ''' Select Case takes the first matching Case. So 31/12/2006 falls in the 2004–2006 branch and
    ''' 31/12/2021 in the 2007–2021 branch, even though the next ranges also name those days. A date
    ''' with a time of day on 31/12/2023 compares greater than midnight and reaches the 2024
    ''' formulas.
    ''' </summary>
    Public Function DetrazioniLavDip_Pens(ByVal _DataCalcolo As Date, ByVal _Imponibile As Decimal, ByVal _CodiceTipoLavoro As String, ByVal _MessaggioErrore As String) As Decimal
        Try

            Dim ImportoDetrazione As Decimal

            Select Case _DataCalcolo
                Case Is <= DateSerial(2003, 12, 31)
                    ImportoDetrazione = Me.ImportoDetrazioniLavDip_prima_2007(_DataCalcolo, _Imponibile, _MessaggioErrore)
                Case DateSerial(2004, 1, 1) To DateSerial(2006, 12, 31)
                    ' The no-tax-area amount goes to the field, and the deduction for these years
                    ' is 0. For example, income 20000 stores 3500.
                    ImportoNoTaxArea = Me.CalcoloNoTaxArea(_Imponibile, _DataCalcolo, 365, 1, 0)
                    ImportoDetrazione = 0
                Case DateSerial(2006, 12, 31) To DateSerial(2021, 12, 31)
                    ImportoDetrazione = ImportoDetrazioniLavDip_da_2007(_DataCalcolo, _Imponibile, _CodiceTipoLavoro, _MessaggioErrore)
                ' 2022 and 2023 still use the band tables, whose 2022 period reproduces the same
                ' band shapes as the formulas.
                Case DateSerial(2021, 12, 31) To DateSerial(2023, 12, 31)
                    ImportoDetrazione = ImportoDetrazioniLavDip_da_2007(_DataCalcolo, _Imponibile, _CodiceTipoLavoro, _MessaggioErrore)
                Case Is > DateSerial(2023, 12, 31)
                    ImportoDetrazione = ImportoDetrazioniLavDip_da_2024(_DataCalcolo, _Imponibile, _CodiceTipoLavoro, _MessaggioErrore)
            End Select
            Return ImportoDetrazione
        Catch ex As Exception
            MostraErrore_Tasse(ex, "Calcolo_Tasse DLL", "DetrazioniLavDip_Pens")
            Return ValoreErrato
        End Try

    End Function
    ''' <summary>
    ''' Looks up the employee band containing the income and returns its deduction divided by 12, a
    ''' monthly figure, unlike the yearly amounts of the other paths.
    ''' </summary>
    Private Function ImportoDetrazioniLavDip_prima_2007(ByVal _DataCalcolo As Date, ByVal _Imponibile As Decimal, ByVal _MessaggioErrore As String) As Decimal

        Dim ImportoLordo As Decimal

        ImportoLordo = _Imponibile
        If TabDateDetrazioniLav.Rows.Count = 0 Then
            Return 0
        End If

        ' DataTable expressions read #...# dates in the invariant month/day/year form and numbers
        ' with a dot. Hence the InvariantCulture formatting. The band is half-open:
        ' ImportoIniziale <= income < ImportoFinale.
        Dim Sel As String = "Datainizio <= #" & _DataCalcolo.ToString("M/dd/yyyy", CultureInfo.InvariantCulture) & "# and  ImportoFinale > " & ImportoLordo.ToString(CultureInfo.InvariantCulture) & " and  ImportoIniziale <= " & ImportoLordo.ToString(CultureInfo.InvariantCulture) & ""
        Dim R() As DataRow

        R = TabDetrazioniLav.Select(Sel)

        If R.Length > 0 Then
            ' Last() takes the final matching row in table order. With no match the result is 0,
            ' not -1.
            Return CDec(R.Last()("importodetrazione") / 12)
        Else
            Return 0
        End If

    End Function
    ''' <summary>
    ''' Band lookup for 2007–2023. The result is DetrazioneMinima plus ImportoDetrazione scaled
    ''' linearly from full at the band start to zero at its end.
    ''' </summary>
    Private Function ImportoDetrazioniLavDip_da_2007(ByVal _DataCalcolo As Date, ByVal _Imponibile As Decimal, ByVal _CodiceTipoLavoro As String, ByVal _MessaggioErrore As String) As Decimal

        Dim ImportoLordo As Decimal
        Dim DataPeriodoCalcolo As Date
        Dim Sel As String
        Dim ElencoDateTemp = New DataTable
        Dim TabellaDetrazioni = New DataTable

        ' Any code other than exactly "Pens" or "LavDip" returns -1.
        If _CodiceTipoLavoro = "Pens" Then
            ElencoDateTemp = TabDateDetrazioniPens
            TabellaDetrazioni = TabDetrazioniPens
        ElseIf _CodiceTipoLavoro = "LavDip" Then
            ElencoDateTemp = TabDateDetrazioniLav
            TabellaDetrazioni = TabDetrazioniLav
        Else
            Return ValoreErrato
        End If

        ImportoLordo = _Imponibile

        ' Latest period start on or before the date. If none exists, (0) throws and the caller's
        ' Catch returns -1.
        DataPeriodoCalcolo = ElencoDateTemp.Select("DataInizio <= #" & _DataCalcolo.ToString("M/dd/yyyy", CultureInfo.InvariantCulture) & "#", "DataInizio DESC")(0)("DataInizio")

        ' Only DataInizio is filtered, so the income's band from every earlier period matches too.
        ' The ascending sort puts the most recent period's row last.
        Sel = "Datainizio <= #" & _DataCalcolo.ToString("M/dd/yyyy", CultureInfo.InvariantCulture) & _
        "# and  ImportoFinale > '" & ImportoLordo & _
        "' and  ImportoIniziale <= '" & ImportoLordo & "'"

        Dim Ordinamento As String = "DataInizio ASC"
        Dim R() As DataRow

        R = TabellaDetrazioni.Select(Sel, Ordinamento)

        ' No band contains the income, for example a negative income, or one at or above the top
        ' bound (1000000 for pensioners, 10000000 for employees).
        If R.Length <= 0 Then
            Return ValoreErrato
        End If
        ' Employee in 2022 with income 20000: rows from 2007 [15000,55000) and 2022 [15000,28000)
        ' match, and Last() gives the 2022 row. Coeff = 8000/13000 ≈ 0.615, so 1910 + 1190*0.615 ≈
        ' 2642.3.
        Dim ImportoDetrazioneRiga As Decimal = R.Last()("importodetrazione")
        Dim ImportoAiutoRiga As Decimal = R.Last()("DetrazioneMinima")
        Dim ImportoFinale As Decimal = R.Last()("ImportoFinale")
        Dim ImportoIniziale As Decimal = R.Last()("importoiniziale")
        ' Coeff is 1 at the band start and 0 at its end. For a pensioner in 2022 at 18250, Coeff =
        ' (28000-18250)/19500 = 0.5, so 700 + 1255*0.5 = 1327.5 a year.
        Dim Coeff As Single = (ImportoFinale - _Imponibile) / (ImportoFinale - ImportoIniziale)

        ' Annual table amounts give a yearly deduction, as from 2024 and as FrmIrpef shows it.
        Return (ImportoAiutoRiga + ImportoDetrazioneRiga * Coeff)

    End Function
    ''' <summary>
    ''' Formula form of the 2022 rules, with fixed amounts and bonuses added near band edges. An
    ''' income below 0 matches no Case and returns the Decimal default 0.
    ''' </summary>
    Private Function ImportoDetrazioniLavDip_da_2022(ByVal _DataCalcolo As Date, ByVal _Imponibile As Decimal, ByVal _CodiceTipoLavoro As String, ByVal _MessaggioErrore As String) As Decimal

        If _CodiceTipoLavoro = "Pens" Then

            Select Case _Imponibile
                Case 0 To 8500
                    ' For example, income 4250 gives 1955*4250/8500 = 977.5 a year.
                    Dim _DetrazPensDa12000 As Decimal = 1955 * (8500 - _Imponibile) / 8500
                    ' Floor: income 6000 gives 1955*2500/8500 = 575, so 713 is returned.
                    If _DetrazPensDa12000 < 713 Then
                        Return 713
                    Else
                        Return _DetrazPensDa12000
                    End If

                Case 8500 To 28000
                    Dim DetrazioneCalcolata As Decimal = 700 + (1255 * (28000 - _Imponibile) / 19500)

                    ' Income 26000 gives 700 + 1255*2000/19500 ≈ 828.72, plus 50 = 878.72.
                    If _Imponibile >= 25001 Then
                        DetrazioneCalcolata = DetrazioneCalcolata + 50
                    End If
                    Return DetrazioneCalcolata

                Case 28000 To 50000
                    ' Income 28000 matched the previous Case already. Income 39000 gives
                    ' 700*11000/22000 = 350, with no bonus.
                    Dim DetrazioneCalcolata As Decimal = 700 * (50000 - _Imponibile) / 22000
                    If _Imponibile <= 35000 Then
                        DetrazioneCalcolata = DetrazioneCalcolata + 50
                    End If
                    Return DetrazioneCalcolata

                Case Is > 50000
                    Return 0

            End Select

        ElseIf _CodiceTipoLavoro = "LavDip" Then
            Select Case _Imponibile
                Case 0 To 15000
                    ' Income 6000 gives 1880*9000/15000 = 1128. Below 690 the floor applies
                    ' instead.
                    Dim _DetrazPensDa12000 As Decimal = 1880 * (15000 - _Imponibile) / 15000
                    If _DetrazPensDa12000 < 690 Then
                        Return 690
                    Else
                        Return _DetrazPensDa12000
                    End If

                Case 15000 To 28000
                    ' Income 20000 gives 1910 + 1190*8000/13000 ≈ 2642.3, matching the table path.
                    ' From 25000 upward, 65 is added.
                    Dim DetrazioneCalcolata As Decimal = 1910 + (1190 * (28000 - _Imponibile) / 13000)

                    If _Imponibile >= 25000 Then
                        DetrazioneCalcolata = DetrazioneCalcolata + 65
                    End If
                    Return DetrazioneCalcolata

                Case 28000 To 50000
                    ' Income 30000 gives 1910*20000/22000 ≈ 1736.4, plus 65 = 1801.4.
                    Dim DetrazioneCalcolata As Decimal = 1910 * (50000 - _Imponibile) / 22000
                    If _Imponibile <= 35000 Then
                        DetrazioneCalcolata = DetrazioneCalcolata + 65
                    End If
                    Return DetrazioneCalcolata

                Case Is > 50000
                    Return 0

            End Select
        Else
            ' Unknown codes return 0 here, while the table path returns -1.
            Return 0

        End If

    End Function
    ''' <summary>
    ''' Used for dates after 2023. It differs from the 2022 formulas in two places: the employee top
    ''' coefficient is 1955 instead of 1880, and the pensioner bonus in the 28000–50000 band stops
    ''' at 29000 instead of 35000.
    ''' </summary>
    Private Function ImportoDetrazioniLavDip_da_2024(ByVal _DataCalcolo As Date, ByVal _Imponibile As Decimal, ByVal _CodiceTipoLavoro As String, ByVal _MessaggioErrore As String) As Decimal

        If _CodiceTipoLavoro = "Pens" Then

            Select Case _Imponibile
                Case 0 To 8500
                    Dim _DetrazPensDa12000 As Decimal = 1955 * (8500 - _Imponibile) / 8500
                    If _DetrazPensDa12000 < 713 Then
                        Return 713
                    Else
                        Return _DetrazPensDa12000
                    End If

                Case 8500 To 28000
                    Dim DetrazioneCalcolata As Decimal = 700 + (1255 * (28000 - _Imponibile) / 19500)

                    If _Imponibile >= 25001 Then
                        DetrazioneCalcolata = DetrazioneCalcolata + 50
                    End If
                    Return DetrazioneCalcolata

                Case 28000 To 50000
                    Dim DetrazioneCalcolata As Decimal = 700 * (50000 - _Imponibile) / 22000
                    ' Income 29000 gives 700*21000/22000 ≈ 668.2, plus 50 = 718.2. Income 30000
                    ' gets no bonus.
                    If _Imponibile <= 29000 Then
                        DetrazioneCalcolata = DetrazioneCalcolata + 50
                    End If
                    Return DetrazioneCalcolata

                Case Is > 50000
                    Return 0

            End Select

        ElseIf _CodiceTipoLavoro = "LavDip" Then
            Select Case _Imponibile
                Case 0 To 15000
                    ' Income 12000 gives 1955*3000/15000 = 391, so the 690 floor is returned.
                    Dim _DetrazPensDa12000 As Decimal = 1955 * (15000 - _Imponibile) / 15000

                    If _DetrazPensDa12000 < 690 Then
                        Return 690
                    Else
                        Return _DetrazPensDa12000
                    End If

                Case 15000 To 28000
                    Dim DetrazioneCalcolata As Decimal = 1910 + (1190 * (28000 - _Imponibile) / 13000)

                    If _Imponibile >= 25000 Then
                        DetrazioneCalcolata = DetrazioneCalcolata + 65
                    End If
                    Return DetrazioneCalcolata

                Case 28000 To 50000
                    Dim DetrazioneCalcolata As Decimal = 1910 * (50000 - _Imponibile) / 22000
                    If _Imponibile <= 35000 Then
                        DetrazioneCalcolata = DetrazioneCalcolata + 65
                    End If
                    Return DetrazioneCalcolata

                Case Is > 50000
                    Return 0

            End Select
        Else
            Return 0

        End If

    End Function

    ''' <summary>
    ''' Returns a reduction that falls linearly with income, for dates from 2003 to 1/1/2007.
    ''' TipoReddito 1 uses base 33000 and a 7000 maximum; any other value uses 33500 and 7500. Both
    ''' divide by 26000.
    ''' </summary>
    Public Function CalcoloNoTaxArea(ByVal ImponibileLordo As Decimal, ByVal DataCalcolo As Date, ByVal Giorni As Integer, ByVal TipoReddito As Integer, Optional ByVal Stato As Integer = 0) As Decimal

        ' SCADUTO PER LEGGE FINANZIARIA 2004
        ' tipoReddito = 1 dipendente/pensionato 
        ' tipoReddito = 2 prestazione occasionale
        ' tipoReddito = 3 contratti d'appalto
        Dim Taxarea As Single
        ' Outside the window the result is 0 whatever the income.
        If DataCalcolo < DateSerial(2003, 1, 1) Or DataCalcolo > DateSerial(2007, 1, 1) Then
            Return 0
        ElseIf DataCalcolo > DateSerial(2007, 1, 1) Then
            Return 0
        End If

        If Giorni <= 0 Or Giorni > 365 Then
            Giorni = 365
        End If
        If TipoReddito = 1 Then
            ' Income 15000: (33000-15000)/26000 ≈ 0.6923.
            Taxarea = (23000 + 10000 - ImponibileLordo) / (26000)
        Else
            Taxarea = (23500 + 10000 - ImponibileLordo) / (26000)
        End If

        If Taxarea < 0 Then
            Taxarea = 0
        ElseIf Taxarea > 1 Then
            Taxarea = 1
        Else
            ' Kept to three decimals: 692.3 becomes 692, then 0.692, so about 4844 is returned for
            ' TipoReddito 1. Values clamped to 0 or 1 skip this step.
            Taxarea = Taxarea * 1000
            Taxarea = CInt(Taxarea \ 1) / 1000
        End If
        If TipoReddito = 1 Then
            Return Taxarea * 7000
        Else
            Return Taxarea * 7500
        End If

    End Function
    ''' <summary>
    ''' Defines the schema shared by both loaders and all Select filters. Lookups such as
    ''' "importodetrazione" or "Datainizio" still resolve, because DataTable column-name lookup
    ''' falls back to a case-insensitive match.
    ''' </summary>
    Private Sub CreaTabella()
        With TabDateDetrazioniLav
            .Columns.Add("DataInizio", System.Type.GetType("System.DateTime"))
        End With
        With TabDetrazioniLav
            .Columns.Add("DataInizio", System.Type.GetType("System.DateTime"))
            .Columns.Add("DataFine", System.Type.GetType("System.DateTime"))
            .Columns.Add("ImportoIniziale", System.Type.GetType("System.Decimal"))
            .Columns.Add("ImportoFinale", System.Type.GetType("System.Decimal"))
            .Columns.Add("ImportoDetrazione", System.Type.GetType("System.Decimal"))
            .Columns.Add("DetrazioneMinima", System.Type.GetType("System.Decimal"))
        End With

        With TabDateDetrazioniPens
            .Columns.Add("DataInizio", System.Type.GetType("System.DateTime"))
        End With
        With TabDetrazioniPens
            .Columns.Add("DataInizio", System.Type.GetType("System.DateTime"))
            .Columns.Add("DataFine", System.Type.GetType("System.DateTime"))
            .Columns.Add("ImportoIniziale", System.Type.GetType("System.Decimal"))
            .Columns.Add("ImportoFinale", System.Type.GetType("System.Decimal"))
            .Columns.Add("ImportoDetrazione", System.Type.GetType("System.Decimal"))
            .Columns.Add("DetrazioneMinima", System.Type.GetType("System.Decimal"))
        End With

    End Sub
    Private Sub CaricaDetrazioniPensionato()

        ' Three validity periods. Each row of the band table carries one of these start dates, and
        ' that start date is what the lookup filters on.
        Dim DataInizio As Date() = {#1/1/2007#,
                                    #1/1/2010#,
                                    #1/1/2022#}
        Dim DataFine As Date() = {#12/31/2009#,
                                  #12/31/2021#,
                                  #1/1/3000#}

        Dim DataInizioRiga As Date() = {DataInizio(0), DataInizio(0), DataInizio(1), DataInizio(1), DataInizio(1), DataInizio(1), DataInizio(2), DataInizio(2), DataInizio(2), DataInizio(2), DataInizio(2)}
        ' The six arrays are read at the same index, and the loop bound comes from
        ' Importoiniziale, so all must keep eleven entries in period order.
        Dim DataFineRiga As Date() = {DataFine(0), DataFine(0), DataFine(1), DataFine(1), DataFine(1), DataFine(1), DataFine(2), DataFine(2), DataFine(2), DataFine(2), DataFine(2)}

        Dim Importoiniziale As Decimal() = {0, 7500, 0, 7500, 15000, 55000, 0, 3100, 8500, 28000, 50000}
        Dim ImportoFinale As Decimal() = {7500, 55000, 7500, 15000, 55000, 1000000, 3100, 8500, 28000, 50000, 1000000}

        ' A row's value is DetrazioneMinima + ImportoDetrazione*(ImportoFinale -
        ' income)/(ImportoFinale - ImportoIniziale). For example, 2010 band [7500,15000) at income
        ' 11250 gives 1255 + 470*0.5 = 1490.
        Dim Detrazioni As Decimal() = {1725, 1725, 0, 470, 1255, 0, 0, 1955, 1255, 700, 0}
        'Detrazione minima
        Dim DetrazioneMinima As Decimal() = {0, 0, 1725, 1255, 0, 0, 713, 713, 700, 0, 0}

        Dim DataInizioPeriodo As Date
        For Each DataInizioPeriodo In DataInizio
            ' One row per period start, used by the 2007 lookup to find the latest period on or
            ' before the date.
            Dim Riga As DataRow = TabDateDetrazioniPens.NewRow
            Riga("DataInizio") = DataInizioPeriodo
            TabDateDetrazioniPens.Rows.Add(Riga)

        Next
        '
        ' Carica tabella detrazione pensionato

        For Indice As Integer = 0 To Importoiniziale.Count - 1

            ' Rows are added in array order. Within one period the bands must not overlap, or
            ' Last() could pick either.
            Dim Riga As DataRow = TabDetrazioniPens.NewRow

            Riga("DataInizio") = DataInizioRiga(Indice)
            Riga("DataFine") = DataFineRiga(Indice)
            Riga("ImportoIniziale") = Importoiniziale(Indice)
            Riga("ImportoFinale") = ImportoFinale(Indice)
            Riga("ImportoDetrazione") = Detrazioni(Indice)
            Riga("DetrazioneMinima") = DetrazioneMinima(Indice)
            TabDetrazioniPens.Rows.Add(Riga)
        Next
    End Sub
    Private Sub CaricaDetrazioniDipendente()

        ' Two employee periods: 2007–2021 with five bands, and from 2022 with four.
        Dim DataInizio As Date() = {#1/1/2007#,
                                    #1/1/2022#}
        Dim DataFine As Date() = {#12/31/2021#,
                                  #1/1/3000#}

        Dim DataInizioRiga As Date() = {DataInizio(0), DataInizio(0), DataInizio(0), DataInizio(0), DataInizio(0), DataInizio(1), DataInizio(1), DataInizio(1), DataInizio(1)}
        Dim DataFineRiga As Date() = {DataFine(0), DataFine(0), DataFine(0), DataFine(0), DataFine(0), DataFine(1), DataFine(1), DataFine(1), DataFine(1)}

        ' Bands are half-open and contiguous within a period, so each income from 0 up to the top
        ' bound matches exactly one row per period.
        Dim Importoiniziale As Decimal() = {0, 3000, 8000, 15000, 55000, 0, 15000, 28000, 50000}
        Dim ImportoFinale As Decimal() = {3000, 8000, 15000, 55000, 10000000, 15000, 28000, 50000, 10000000}

        Dim Detrazioni As Decimal() = {0, 1840, 1338, 1338, 0, 1880, 1190, 1910, 0}
        ' A band with ImportoDetrazione 0 and a minimum yields a flat amount: 690 for incomes
        ' below 8000 in the 2007 period.
        Dim DetrazioneMinima As Decimal() = {690, 690, 0, 0, 0, 0, 1910, 0, 0}

        Dim DataInizioPeriodo As Date
        For Each DataInizioPeriodo In DataInizio
            Dim Riga As DataRow = TabDateDetrazioniLav.NewRow
            Riga("DataInizio") = DataInizioPeriodo
            TabDateDetrazioniLav.Rows.Add(Riga)

        Next
        '
        ' Carica tabella detrazione Lavoro dipendente

        For Indice As Integer = 0 To Importoiniziale.Count - 1

            ' Same row layout and ordering rule as the pensioner table.
            Dim Riga As DataRow = TabDetrazioniLav.NewRow

            Riga("DataInizio") = DataInizioRiga(Indice)
            Riga("DataFine") = DataFineRiga(Indice)
            Riga("ImportoIniziale") = Importoiniziale(Indice)
            Riga("ImportoFinale") = ImportoFinale(Indice)
            Riga("ImportoDetrazione") = Detrazioni(Indice)
            Riga("DetrazioneMinima") = DetrazioneMinima(Indice)
            TabDetrazioniLav.Rows.Add(Riga)
        Next
    End Sub
End Class
