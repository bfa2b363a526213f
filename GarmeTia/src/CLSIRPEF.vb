''' <summary>
''' Computes a progressive income tax from built-in bracket tables chosen by date, along with the
''' marginal and average rates for an amount. The constructor creates two DataTables and fills them.
''' One holds the start date of each table. The other holds bracket rows with a start date, lower
''' and upper bound, rate and the tax already due at the lower bound. Both public functions find the
''' latest start date not after the calculation date, then the highest bracket whose lower bound the
''' amount reaches, and add the rate applied to the excess over that bound to the accumulated tax.
''' </summary>
Public Class ClsIrpef
    ''' <summary>
    ''' Sentinel returned, and copied into PercMax and ImpIrpef, when Importo_Irpef rejects its
    ''' input.
    ''' </summary>
    Friend ValoreErrato As Integer = -1
    ''' <summary>
    ''' Set by either calculation when the chosen bracket does not contain the amount; nothing in
    ''' this class clears it, so it can still hold text from an earlier call.
    ''' </summary>
    Friend MessaggioErrore As String
    Friend PercMax As Single = -1
    ''' <summary>
    ''' Reset to -1 at the start of each Importo_Irpef call; no method here stores the computed tax
    ''' in it.
    ''' </summary>
    Friend ImpIrpef As Decimal = -1
    Private TabPercIrpef As New DataTable("TabPercIrpef")
    ''' <summary>
    ''' One row per start date, in ascending order; it decides which group of TabPercIrpef rows
    ''' applies.
    ''' </summary>
    Private TabDateIrpef As New DataTable("TabDateIrpef")

    Sub New()
        Call CreaTabella()
        Call CaricaDatiTabellaIrpef()
    End Sub

    ''' <summary>
    ''' Returns the tax and sets PercMax to the bracket rate. With a 2024 date and 30000, the
    ''' bracket is 28000.01 to 50000 at 35% with 6440 accumulated, so the result is 6440 + 1999.99 ×
    ''' 35 / 100, about 7140.
    ''' </summary>
    Public Function Importo_Irpef(ByVal _DataCalcolo As Date, ByVal _ImponibileLordo As Decimal) As Decimal

        Dim Imponibile As Decimal           ' imponibile annuo lordo 
        Dim ImponibileStringa As String
        Dim Operazione As String
        Dim Giorno As Integer


        Dim Riga As DataRow() ' restituisce la tabella delle aliquote
        Dim ParteEsente1 As Decimal
        Dim ParteEsente2 As Decimal
        Dim ImpostaMassima As Decimal


        ' Sentinels are written first so that a rejected call leaves no value from a previous one.
        PercMax = ValoreErrato
        ImpIrpef = ValoreErrato

        Imponibile = _ImponibileLordo
        If _ImponibileLordo <= 0 Or _DataCalcolo.Year < 1980 Then
            PercMax = -1
            Return ValoreErrato
        End If

        If TabDateIrpef.Rows.Count = 0 Then
            Return 0
        End If

        ImponibileStringa = Imponibile.ToString
        ' DataTable filter expressions read a period as the decimal separator, while
        ' Decimal.ToString follows the current culture and may write a comma.
        ImponibileStringa = Replace(ImponibileStringa, ",", ".")
        Giorno = _DataCalcolo.Day
        ' Filter expressions read #-delimited dates in month/day/year order, hence the invariant
        ' format.
        Operazione = "DataInizio <= #" & _DataCalcolo.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"
        ' prendo le tabelle corrette rispetto alla data di calcolo
        Dim DataTrovata As DataRow() 'determina la data per selezionare la tabella con
        DataTrovata = TabDateIrpef.Select(Operazione)
        ' Select with no sort returns rows in insertion order, which is ascending here, so Last is
        ' the latest start date on or before the calculation date; a date before the first start
        ' date leaves the array empty and Last throws.
        Dim DataInizioTrovata As DateTime = DataTrovata.Last.Item("DataInizio")

        Operazione = "datainizio = #" & DataInizioTrovata.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#" _
                        & " and ImportoIniziale <= " & ImponibileStringa & ""
        ' Rows of a group were inserted by ascending lower bound, so Last is the highest bracket
        ' the amount reaches; in 2024 the top row starts at exactly 50000, so 50000 selects it and
        ' yields 14140 + 0.
        Riga = TabPercIrpef.Select(Operazione)

        ParteEsente1 = Riga.Last.Item("ImportoFinale")
        ParteEsente2 = Riga.Last.Item("importoiniziale")
        PercMax = Riga.Last.Item("Percentuale")
        ImpostaMassima = Riga.Last.Item("ImpostaMassima")
        ' Only records the message; the value is still returned.
        If ParteEsente2 > Imponibile Or ParteEsente1 < Imponibile Then
            MessaggioErrore = "Calcolo Irpef:  Errore nel calcolo dell'Irpef "
        End If
        ' The arithmetic runs in Single and is converted to Decimal on return, so the result has
        ' Single precision.
        Return (Convert.ToSingle(ImpostaMassima) + Convert.ToSingle(Imponibile - ParteEsente2) * PercMax / 100)

    End Function


    ''' <summary>
    ''' Returns the marginal rate of the amount's bracket and writes the average rate to PercMed,
    ''' using the same lookup as Importo_Irpef but with no input guard. For 30000 on a 2024 date it
    ''' returns 35 and sets PercMed to 7139.9965 × 100 / 30000, about 23.80.
    ''' </summary>
    Public Function PercMaxsuIrpef(ByVal Importo As Decimal, ByVal DataCalcolo As Date, ByRef PercMed As Single) As Single

        Dim ImponibileStringa As String
        Dim Operazione As String
        Dim Giorno As Integer


        Dim Riga As DataRow() ' restituisce la tabella delle aliquote
        Dim ParteEsente1 As Decimal
        Dim ParteEsente2 As Decimal
        Dim PercMassima As Single
        Dim ImpostaMassima As Decimal
        Dim DifferenzaSuStip As Decimal
        Dim ImportoIrpef As Decimal


        If TabDateIrpef.Rows.Count = 0 Then
            Return 0
        End If

        ImponibileStringa = Importo.ToString
        ImponibileStringa = Replace(ImponibileStringa, ",", ".")
        Giorno = DataCalcolo.Day
        Operazione = "DataInizio <= #" & DataCalcolo.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"
        ' prendo le tabelle corrette rispetto alla data di calcolo
        Dim DataTrovata As DataRow() 'determina la data per selezionare la tabella con
        DataTrovata = TabDateIrpef.Select(Operazione)
        Dim DataInizioTrovata As DateTime = DataTrovata.Last.Item("DataInizio")

        Operazione = "datainizio = #" & DataInizioTrovata.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#" _
                        & " and ImportoIniziale <= " & ImponibileStringa & ""
        Riga = TabPercIrpef.Select(Operazione)

        ParteEsente1 = Riga.Last.Item("ImportoFinale")
        ParteEsente2 = Riga.Last.Item("importoiniziale")
        PercMassima = Riga.Last.Item("Percentuale")
        ImpostaMassima = Riga.Last.Item("ImpostaMassima")


        ' Unlike Importo_Irpef, an amount outside the chosen bracket returns 0 and leaves PercMed
        ' unchanged.
        If ParteEsente2 > Importo Or ParteEsente1 < Importo Then
            MessaggioErrore = "Percentuale Max su Irpef - Errore nel calcolo "
            Return 0
        End If
        DifferenzaSuStip = Importo - ParteEsente2
        ' Decimal times Single is evaluated in Single; CDec converts it back before the
        ' accumulated tax is added.
        ImportoIrpef = CDec(DifferenzaSuStip * PercMassima / 100) + ImpostaMassima
        ' An amount of 0 selects the first bracket and reaches the else branch instead of dividing
        ' by zero.
        If Importo > 0 Then
            PercMed = ImportoIrpef * 100 / Importo
        Else
            PercMed = 0
        End If

        Return PercMassima

    End Function

    Private Sub CreaTabella()
        TabDateIrpef.Columns.Add("DataInizio", Type.GetType("System.DateTime"))
        With TabPercIrpef
            .Columns.Add("DataInizio", Type.GetType("System.DateTime"))
            .Columns.Add("ImportoIniziale", Type.GetType("System.Decimal"))
            .Columns.Add("ImportoFinale", Type.GetType("System.Decimal"))
            .Columns.Add("Percentuale", Type.GetType("System.Single"))
            .Columns.Add("ImpostaMassima", Type.GetType("System.Decimal"))
        End With
    End Sub


    ''' <summary>
    ''' Loads twelve start dates and 59 bracket rows from parallel arrays, which must stay aligned
    ''' by index and keep ascending lower bounds within each group.
    ''' </summary>
    Private Sub CaricaDatiTabellaIrpef()

        Dim ArrDate() As DateTime = { _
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
                #1/1/2024#}

        Dim DataInizio() As DateTime = { _
                        ArrDate(0), ArrDate(0), ArrDate(0), ArrDate(0), ArrDate(0), ArrDate(0), ArrDate(1), ArrDate(1), ArrDate(1), ArrDate(1), _
                        ArrDate(1), ArrDate(1), ArrDate(2), ArrDate(2), ArrDate(2), ArrDate(2), ArrDate(2), ArrDate(2), ArrDate(3), ArrDate(3), _
                        ArrDate(3), ArrDate(3), ArrDate(3), ArrDate(4), ArrDate(4), ArrDate(4), ArrDate(4), ArrDate(4), ArrDate(5), ArrDate(5), _
                        ArrDate(5), ArrDate(5), ArrDate(5), ArrDate(6), ArrDate(6), ArrDate(6), ArrDate(6), ArrDate(6), ArrDate(7), ArrDate(7), _
                        ArrDate(7), ArrDate(7), ArrDate(7), ArrDate(8), ArrDate(8), ArrDate(8), ArrDate(8), ArrDate(9), ArrDate(9), ArrDate(9), _
                        ArrDate(9), ArrDate(9), ArrDate(10), ArrDate(10), ArrDate(10), ArrDate(10), ArrDate(11), ArrDate(11), ArrDate(11)}

        ' Grouped by the dates repeated in DataInizio: six rows for each of the first three dates,
        ' five for each of the next five, then four, five, four and three.
        Dim ImportoIniziale() As Decimal = { _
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
                        0, 28000.01D, 50000}

        Dim ImportoFinale() As Decimal = { _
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
                        28000, 50000, 1000000000}

        ' Declared as String, so each literal becomes text here and is converted again when stored
        ' in the Single column.
        Dim Percentuale() As String = { _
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
            23, 35, 43}
        ' The tax due at each row's lower bound builds on the brackets below it: in the 2024
        ' group, 28000 × 23% = 6440 and 6440 + 22000 × 35% = 14140.
        Dim ImpostaMassima() As String = { _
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
            0, 6440, 14140.0}

        ' Dates are added in array order, which the Last lookup on TabDateIrpef relies on.
        For Each Datainizup In ArrDate
            Dim NEwRigaDATE As DataRow = TabDateIrpef.NewRow
            NEwRigaDATE.Item("DataInizio") = Datainizup
            TabDateIrpef.Rows.Add(NEwRigaDATE)
        Next

        For NumRow As Integer = 0 To ImportoIniziale.Count - 1
            Dim NuovaRiga As DataRow = TabPercIrpef.NewRow
            NuovaRiga.Item("DataInizio") = DataInizio(NumRow)
            NuovaRiga.Item("ImportoIniziale") = ImportoIniziale(NumRow)
            NuovaRiga.Item("ImportoFinale") = ImportoFinale(NumRow)
            NuovaRiga.Item("Percentuale") = Percentuale(NumRow)
            NuovaRiga.Item("ImpostaMassima") = ImpostaMassima(NumRow)
            TabPercIrpef.Rows.Add(NuovaRiga)
        Next
    End Sub

End Class
