' Expands an employee's pay records, where each source row holds the amounts in force from a given
' year and month, into one row per month and then into yearly totals. Source rows come from
' TabCompensiMensiliTotali, filtered by CodiceDipendeEmol. AggiornaTabelle runs three steps in
' order, each only if the one before returned True: collect the distinct years, spread the amounts
' month by month up to the month after DataCessazioneLavoro, then sum each collected year. The
' results live in DataTables that the constructor builds, and DvEmolumentiMensili shows the
' monthly table filtered by AnnoFiltro. CodiceDipendeEmol, DataCessazioneLavoro and the source
' table must be set before AggiornaTabelle is called.
Imports CNPensST.DBPensioni_2024

Public Class ClsEmolumenti

    ''' <summary>
    ''' Sentinel date of 1 January 1900, used as the starting value for range dates.
    ''' </summary>
    Friend DataErrata As Date = DateSerial(1900, 1, 1)
    ''' <summary>
    ''' Text form of DataErrata, formatted with the current culture's short date pattern when the
    ''' instance is created.
    ''' </summary>
    Friend DataErrata_S As String = DataErrata.ToShortDateString()
    ''' <summary>
    ''' Set only when the monthly expansion finds no source rows for the employee, and read through
    ''' DatoErrore.
    ''' </summary>
    Private _DatoErrore As String = ""
    Friend Messaggio As String = ""

    ''' <summary>
    ''' This is the upper bound of the expansion: the last source row is spread up to and including
    ''' this date's month. If it is left at the default Date, that last row yields no months.
    ''' </summary>
    Friend DataCessazioneLavoro As Date 'impostata dal metodo sul carico dei dati del dipendente

    ''' <summary>
    ''' Must contain the columns CodiceLavoratore, Anno, numeroMese, stipendio, IIS,
    ''' AltriCompensi01, AltriCompensi02 and CompensiAccessori. The initializer gives an empty table
    ''' without any of them.
    ''' </summary>
    Friend TabCompensiMensiliTotali As New DataTable  'Tabella dei compensi mensili Totali Dati dal server salvati nell'Xml della pensione
    ''' <summary>
    ''' Holds one row per distinct year found in the source rows. Anno is its primary key, and that
    ''' key is what removes duplicate years.
    ''' </summary>
    Friend TabAnniConEmolumentiForniti As New DataTable
    ''' <summary>
    ''' Holds one row per year listed in TabAnniConEmolumentiForniti, with the monthly amounts
    ''' summed, month 13 included.
    ''' </summary>
    Friend TabEmolumentiSommaAnno As New DataTable
    ''' <summary>
    ''' Once the expansion runs, this has up to thirteen rows per year (months 1 to 12 plus month
    ''' 13). Like the two tables above, the instance created here is replaced in the constructor.
    ''' </summary>
    Friend TabEmolumentiMensili As New DataTable
    ''' <summary>
    ''' Bound to TabEmolumentiMensili only after the constructor has built that table, because
    ''' binding earlier would point at the discarded initial instance.
    ''' </summary>
    Friend DvEmolumentiMensili As New DataView
    ''' <summary>
    ''' Starts as NESSUNO, which matches no employee until it is set. An empty string makes every
    ''' update step return False.
    ''' </summary>
    Friend CodiceDipendeEmol As String = "NESSUNO"
    ''' <summary>
    ''' Backing field for AnnoFiltro; 0 means no year filter.
    ''' </summary>
    Dim _AnnoFiltro As Integer = 0

    Friend Property AnnoFiltro() As Integer
        Get
            Return _AnnoFiltro
        End Get
        Set(ByVal value As Integer)
            _AnnoFiltro = value
            ' For 2005 the filter text is "Anno =2005".
            Dim StFiltro As String = "Anno =" & _AnnoFiltro
            ' The filter is cleared first, so a value of 1900 or below shows all rows instead of
            ' keeping the previous year's filter.
            DvEmolumentiMensili.RowFilter = Nothing
            If _AnnoFiltro > 1900 Then DvEmolumentiMensili.RowFilter = StFiltro
        End Set
    End Property

    Friend ReadOnly Property DatoErrore() As String
        Get
            ' A fixed prefix is added to the stored message, so the prefix is returned even when
            ' no error text was ever set.
            Return "Altro Settore: " & _DatoErrore
        End Get
    End Property

    Public Sub New()
        'costruttore
        Try
            ' The three builders assign new DataTable objects to the fields, so the DataView must
            ' be bound after them.
            CreaTabellaEmolumentiMensili()
            CreaTabellaEmolumentiSommaAnno()
            CreaTabellaAnniConEmolumentiForniti()
            DvEmolumentiMensili.Table = TabEmolumentiMensili
        Catch ex As Exception
            ' Each builder catches its own exceptions, so this handler mainly covers the DataView
            ' binding.
            VBGenerali.MostraErrore(ex, "Apre Classe ClsAltraAmministrazione", "New")
        End Try
    End Sub

    Friend Sub AggiornaTabelle()
        ' The years step returns True even when no source row matches. In that case the monthly
        ' step stops with its own message, and the yearly table is not recalculated and keeps
        ' whatever it held before.
        If AggiornaTabAnniConEmolumentiForniti() Then
            'Aggiorna Tabella mensile ed elabora
            If AggiornaTabellaEmolumentiMensili() Then
                'Ora ricalcola i totali per anno
                AggiornaEmolumentiSommaAnno()
            End If
        End If
    End Sub

    Friend Function AggiornaTabAnniConEmolumentiForniti() As Boolean
        ' The table is cleared before the empty-code check, so an empty code leaves the years
        ' table empty and returns False.
        TabAnniConEmolumentiForniti.Rows.Clear()
        Try
            If CodiceDipendeEmol = "" Then Return False
            'Codifica Filtro
            Dim StFiltro As String = "CodiceLavoratore = '" & CodiceDipendeEmol & "'"
            'Estrai Anni e carica tabella Anni
            For Each Riga As DataRow In TabCompensiMensiliTotali.Select(StFiltro)
                ' Each source row is added separately. A second row for a year already present
                ' raises ConstraintException on the Anno key and is skipped, so rows for 2000/1
                ' and 2000/7 leave a single 2000 entry. Any other per-row error is ignored too.
                Try
                    Dim Rg As DataRow = TabAnniConEmolumentiForniti.NewRow
                    Rg("CodiceDipende") = Riga("CodiceLavoratore")
                    Rg("Anno") = Riga("Anno")
                    TabAnniConEmolumentiForniti.Rows.Add(Rg)
                Catch Exc As ConstraintException
                Catch ex As Exception

                End Try
            Next
        Catch ex As Exception
            ' Only failures outside the per-row handler, such as an invalid filter expression,
            ' reach here; they make AggiornaTabelle stop.
            VBGenerali.MostraErrore(ex, "Aggiorna Anni con Emolumenti", "AggiornaTabAnniConEmolumentiForniti")
            Return False
        End Try
        Return True

    End Function
    Private Function AggiornaTabellaEmolumentiMensili() As Boolean
        ' Rebuilt from scratch on every call, so no rows from an earlier employee or an earlier
        ' run survive.
        TabEmolumentiMensili.Rows.Clear()
        If CodiceDipendeEmol = "" Then Return False

        ' A fresh view over the source table, so the filter and sort set here do not affect other
        ' views of it.
        Dim CompensiMensiliTotali As New DataView(TabCompensiMensiliTotali)

        'codifica filtro
        CompensiMensiliTotali.RowFilter = "CodiceLavoratore = '" & CodiceDipendeEmol & "'"
        ' Sorting by year and then month makes each row's successor the end of its validity range,
        ' and the expansion depends on this order.
        CompensiMensiliTotali.Sort = "Anno ASC, NumeroMese ASC"
        ' With no rows there is nothing to spread. The message is kept for DatoErrore, and the
        ' monthly table stays empty.
        If CompensiMensiliTotali.Count = 0 Then
            _DatoErrore = "Stipendi Mensili da emolumenti non Fatto per mancanza dati tabella importi"
            Return False
        End If

        Dim fatt As Integer = 1
        Dim DataIniziale As Date = DataErrata
        Dim DataFinale As Date = DataErrata
        ' The month after cessation (meseB is month + 1) closes the last range. DateSerial turns
        ' month 13 into January of the next year, so a cessation in December 2005 ends the range
        ' at 1 January 2006.
        Dim AnnoDataFinale As Integer = DataCessazioneLavoro.Year
        Dim MeseDataFinale As Integer = DataCessazioneLavoro.Month
        Dim Iterazione As Integer = 0

        ' The first range starts at the first source row's month. Each later range starts where
        ' the previous one ended.
        Dim AnnoA As Integer = CompensiMensiliTotali(Iterazione)("Anno")
        Dim MeseA As Integer = CompensiMensiliTotali(Iterazione)("numeroMese")
        Dim DataIniziaRiferimento As Date = DateSerial(AnnoA, MeseA, 1)

        ' Each pass handles one source row and copies its amounts into every month from
        ' DataIniziaRiferimento up to, but not including, DataFinale. For example, rows 2000/1 and
        ' 2000/7 with cessation in March 2001 give January to June 2000 from the first row. The
        ' second row gives July to December 2000, month 13 of 2000, and January to March 2001.
        While Iterazione < CompensiMensiliTotali.Count

            Dim AnnoB As Integer = AnnoDataFinale
            Dim meseB As Integer = MeseDataFinale + 1

            ' Only the last row falls back to the cessation bound; every other row ends where the
            ' next sorted row begins.
            If Iterazione < CompensiMensiliTotali.Count - 1 Then
                AnnoB = CompensiMensiliTotali(Iterazione + 1)("Anno")
                meseB = CompensiMensiliTotali(Iterazione + 1)("numeroMese")
            End If

            ' A source month of 13 also rolls over in DateSerial, so such a range ends on 1
            ' January of the following year.
            DataFinale = DateSerial(AnnoB, meseB, 1)
            Dim RigaAnnoRiferimento = CompensiMensiliTotali(Iterazione)

            ' The amounts are reset for each source row, and DBNull fields count as zero.
            Dim IMPStipendio As Decimal = 0
            Dim ImpIIS As Decimal = 0
            Dim ImpAltriCompensi01 As Decimal = 0
            Dim ImpAltriCompensi02 As Decimal = 0
            Dim ImpCompensiAccessori As Decimal = 0

            If Not IsDBNull(RigaAnnoRiferimento("stipendio")) Then IMPStipendio = IMPStipendio + RigaAnnoRiferimento("stipendio")
            If Not IsDBNull(RigaAnnoRiferimento("IIS")) Then ImpIIS = ImpIIS + RigaAnnoRiferimento("IIS")
            If Not IsDBNull(RigaAnnoRiferimento("AltriCompensi01")) Then ImpAltriCompensi01 = ImpAltriCompensi01 + RigaAnnoRiferimento("AltriCompensi01")
            If Not IsDBNull(RigaAnnoRiferimento("AltriCompensi02")) Then ImpAltriCompensi02 = RigaAnnoRiferimento("AltriCompensi02") ' non si somma altrimenti raddoppia anno per anno
            If Not IsDBNull(RigaAnnoRiferimento("CompensiAccessori")) Then ImpCompensiAccessori = RigaAnnoRiferimento("CompensiAccessori") ' non si somma altrimenti raddoppia anno per anno


            Dim fattore As Single = 1 / fatt
            ' Mese and Anno track the month number written to the row separately from
            ' DataScorrimento, because month 13 has no calendar date of its own.
            Dim DataScorrimento As Date = DataIniziaRiferimento
            Dim Mese As Integer = DataScorrimento.Month
            Dim Anno As Integer = DataScorrimento.Year
            If DataScorrimento < #12/31/2001# Then fatt = 1936
            ' The range end is exclusive: a row is written only while the current month's first
            ' day is before DataFinale. A range ending on 1 December therefore stops after
            ' November, with no month 12 or 13.
            While DataScorrimento < DataFinale
                Try
                    Dim Rg As DataRow = TabEmolumentiMensili.NewRow()
                    With Rg
                        .Item("CodiceDipende") = CodiceDipendeEmol
                        .Item("Anno") = Anno
                        .Item("NumeroMese") = Mese
                        ' Each amount is converted to Single and multiplied by what Flag_Euro
                        ' returns for the current date. Month 13 uses the December date, because
                        ' DataScorrimento is not advanced for it.
                        .Item("Impstipendio") = CSng(IMPStipendio) * Flag_Euro(DataScorrimento, "L", True)
                        .Item("ImpIIS") = CSng(ImpIIS) * Flag_Euro(DataScorrimento, "L", True)
                        .Item("ImpAltriCompensi01") = CSng(ImpAltriCompensi01) * Flag_Euro(DataScorrimento, "L", True)
                        .Item("ImpAltriCompensi02") = CSng(ImpAltriCompensi02) * Flag_Euro(DataScorrimento, "L", True)
                        .Item("ImpCompensiAccessori") = CSng(ImpCompensiAccessori) * Flag_Euro(DataScorrimento, "L", True)
                    End With
                    TabEmolumentiMensili.Rows.Add(Rg)
                    ' Months 1 to 11 advance the calendar by one month. After month 12 is written,
                    ' Mese becomes 13 while DataScorrimento stays on 1 December, so a second
                    ' December-dated row numbered 13 is written. Only after that does the date
                    ' move to January, and Mese restarts at 1.
                    If Mese < 12 Then
                        DataScorrimento = DataScorrimento.AddMonths(1)
                        Mese = DataScorrimento.Month
                        Anno = DataScorrimento.Year
                    Else
                        'dove proprio esiste MESE 13
                        If Mese = 12 Then
                            Mese = Mese + 1
                        Else
                            If Mese >= 13 Then
                                'Anno successivo
                                DataScorrimento = DataScorrimento.AddMonths(1)
                                Mese = DataScorrimento.Month
                                Anno = DataScorrimento.Year
                            End If
                        End If

                    End If

                Catch ex As Exception
                    VBGenerali.MostraErrore(ex, "", "")
                End Try
            End While
            ' The next source row starts exactly where this one stopped, so consecutive ranges
            ' neither overlap nor leave gaps.
            DataIniziaRiferimento = DataFinale
            Iterazione = Iterazione + 1  'ancora cerca se riga precedente
        End While


        ' Returns True even when individual months failed inside the per-month handler.
        Return True


    End Function
    Private Function AggiornaEmolumentiSommaAnno() As Boolean

        ' Cleared first, so an empty years table leaves the totals empty.
        TabEmolumentiSommaAnno.Rows.Clear()
        If CodiceDipendeEmol = "" Then Return False

        ' Totals are made only for years in TabAnniConEmolumentiForniti, that is, years that have
        ' a source row. Years filled only by spreading an earlier row get no total row: source
        ' rows 2000/1 and 2003/1 produce monthly rows for 2000 to 2003, but totals only for 2000
        ' and 2003.
        For Each rgAnno As DataRow In TabAnniConEmolumentiForniti.Rows
            ' query_per_tipo_e_anno
            Try
                Dim mio_anno As Integer = rgAnno("Anno")
                Dim Filtro_Anno As String = "anno = " & mio_anno & ""
                Dim Filtro As String = "Codicelavoratore = '" & CodiceDipendeEmol & "' and anno = " & mio_anno & ""
                Dim SommaImpStipendio As Decimal = 0
                Dim SommaImpIIS As Decimal = 0
                Dim SommaImpAltriCompensi01 As Decimal = 0
                Dim SommaImpAltriCompensi02 As Decimal = 0
                Dim SommaCompensiAccessori As Decimal = 0

                ' Compute returns DBNull when no monthly row has that year, hence the checks. The
                ' sums run over the whole monthly table, which after the expansion holds only the
                ' current employee, and they include the month-13 row. A constant stipendio of
                ' 1000 with a Flag_Euro factor of 1 sums to 13000 for a full year.
                If Not IsDBNull(TabEmolumentiMensili.Compute("Sum(ImpStipendio)", Filtro_Anno)) Then SommaImpStipendio = TabEmolumentiMensili.Compute("Sum(impStipendio)", Filtro_Anno)
                If Not IsDBNull(TabEmolumentiMensili.Compute("Sum(ImpIIS)", Filtro_Anno)) Then SommaImpIIS = TabEmolumentiMensili.Compute("Sum(ImpIIS)", Filtro_Anno)
                If Not IsDBNull(TabEmolumentiMensili.Compute("Sum(ImpAltriCompensi01)", Filtro_Anno)) Then SommaImpAltriCompensi01 = TabEmolumentiMensili.Compute("Sum(ImpAltriCompensi01)", Filtro_Anno)
                If Not IsDBNull(TabEmolumentiMensili.Compute("Sum(ImpAltriCompensi02)", Filtro_Anno)) Then SommaImpAltriCompensi02 = TabEmolumentiMensili.Compute("Sum(ImpAltriCompensi02)", Filtro_Anno)
                If Not IsDBNull(TabEmolumentiMensili.Compute("Sum(ImpCompensiAccessori)", Filtro_Anno)) Then SommaCompensiAccessori = TabEmolumentiMensili.Compute("Sum(ImpCompensiAccessori)", Filtro_Anno)

                Dim Rg As DataRow = TabEmolumentiSommaAnno.NewRow()
                With Rg
                    .Item("CodiceDipende") = CodiceDipendeEmol
                    .Item("Anno") = mio_anno
                    .Item("IMPStipendio") = SommaImpStipendio
                    .Item("IMPIIS") = SommaImpIIS
                    ' AltriCompensi02 is folded into AltriCompensi01 here, while the yearly
                    ' ImpAltriCompensi02 column stays at its default of 0, so ImpTotaleStipendio
                    ' counts that amount once.
                    .Item("ImpAltriCompensi01") = SommaImpAltriCompensi01 + SommaImpAltriCompensi02
                    .Item("ImpCompensiAccessori") = SommaCompensiAccessori
                End With
                TabEmolumentiSommaAnno.Rows.Add(Rg)
            Catch ex As Exception
                ' Errors are reported per year, and the loop continues with the next year.
                VBGenerali.MostraErrore(ex, ex.StackTrace, "AggiornaEmolumentiPerAnno")
            End Try
        Next
        Return True
    End Function
    Private Sub CreaTabellaEmolumentiSommaAnno()

        'ImpStipendioBase = impSTipendio senza adeguamento
        'ImpStipendio = straordinario preeccedente la normale valutazione per alzo zero o maturazione classe o scatti e più;
        'Non ci sono valute in Emolumenti
        TabEmolumentiSommaAnno = New DataTable("TabEmolumentiPerAnno")
        Try
            With TabEmolumentiSommaAnno

                Dim Col As New DataColumn("CodiceDipende")
                Col.DataType = System.Type.GetType("System.String")
                .Columns.Add(Col)

                Col = New DataColumn("Anno")
                Col.DataType = System.Type.GetType("System.Int16")
                ' The unique Anno column enforces one total row per year.
                Col.Unique = True
                .Columns.Add(Col)

                ' CodiceValuta is not filled by this class and stays DBNull.
                Col = New DataColumn("CodiceValuta")
                Col.DataType = System.Type.GetType("System.Int16")
                .Columns.Add(Col)

                Col = New DataColumn("ImpStipendio")
                Col.DataType = System.Type.GetType("System.Decimal")
                ' A default of 0 keeps unassigned amounts numeric, so the ImpTotaleStipendio
                ' expression does not meet DBNull from them.
                Col.DefaultValue = 0
                .Columns.Add(Col)

                Col = New DataColumn("ImpIIS")
                Col.DataType = System.Type.GetType("System.Decimal")
                Col.DefaultValue = 0
                .Columns.Add(Col)

                Col = New DataColumn("ImpAltriCompensi01")
                Col.DataType = System.Type.GetType("System.Decimal")
                Col.DefaultValue = 0
                .Columns.Add(Col)

                Col = New DataColumn("ImpAltriCompensi02")
                Col.DataType = System.Type.GetType("System.Decimal")
                Col.DefaultValue = 0
                .Columns.Add(Col)

                Col = New DataColumn("ImpCompensiAccessori")
                Col.DataType = System.Type.GetType("System.Decimal")
                Col.DefaultValue = 0
                .Columns.Add(Col)
                'Totale
                Col = New DataColumn("ImpTotaleStipendio")
                Col.DataType = System.Type.GetType("System.Decimal")
                ' The DataTable computes this column from the five amount columns when it is read,
                ' and it cannot be assigned.
                Col.Expression = " ImpStipendio + ImpIIS + ImpAltriCompensi01 + ImpAltriCompensi02 + ImpCompensiAccessori "
                .Columns.Add(Col)

                ' ImpMassimoPensionabile and DataImmissioneEconomica are not written by this class
                ' and have no default value.
                Col = New DataColumn("ImpMassimoPensionabile")
                Col.DataType = System.Type.GetType("System.Decimal")

                .Columns.Add(Col)

                Col = New DataColumn("DataImmissioneEconomica")
                Col.DataType = System.Type.GetType("System.DateTime")
                .Columns.Add(Col)

            End With
        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "Crea tabella Emolumenti Per anno" & ex.StackTrace, "")
        End Try
    End Sub
    Private Sub CreaTabellaEmolumentiMensili()

        'ImpStipendioBase = impSTipendio senza adeguamento
        'ImpStipendio = straordinario preeccedente la normale valutazione per alzo zero o maturazione classe o scatti e più;
        'Non ci sono valute in Emolumenti
        TabEmolumentiMensili = New DataTable("TabEmolumentiMensili")
        Try
            With TabEmolumentiMensili

                Dim Col As New DataColumn("CodiceDipende")
                Col.DataType = System.Type.GetType("System.String")
                .Columns.Add(Col)

                Col = New DataColumn("Anno")
                ' There is no key or unique constraint here, because each year has up to thirteen
                ' rows.
                Col.DataType = System.Type.GetType("System.Int16")
                .Columns.Add(Col)

                Col = New DataColumn("NumeroMese")
                Col.DataType = System.Type.GetType("System.Int16")
                .Columns.Add(Col)

                Col = New DataColumn("CodiceValuta")
                Col.DataType = System.Type.GetType("System.Int16")
                .Columns.Add(Col)

                Col = New DataColumn("ImpStipendio")
                Col.DataType = System.Type.GetType("System.Decimal")
                Col.DefaultValue = 0
                .Columns.Add(Col)

                Col = New DataColumn("ImpIIS")
                Col.DataType = System.Type.GetType("System.Decimal")
                Col.DefaultValue = 0
                .Columns.Add(Col)

                Col = New DataColumn("ImpAltriCompensi01")
                Col.DataType = System.Type.GetType("System.Decimal")
                Col.DefaultValue = 0
                .Columns.Add(Col)

                Col = New DataColumn("ImpAltriCompensi02")
                Col.DataType = System.Type.GetType("System.Decimal")
                Col.DefaultValue = 0
                .Columns.Add(Col)

                ' The UnaTantum columns are not filled by the expansion and are left out of
                ' ImpTotaleStipendio, so they add nothing to either total.
                Col = New DataColumn("ImpAltriCompensiUnaTantum")
                Col.DataType = System.Type.GetType("System.Decimal")
                Col.DefaultValue = 0
                .Columns.Add(Col)

                Col = New DataColumn("ImpCompensiAccessori")
                Col.DataType = System.Type.GetType("System.Decimal")
                Col.DefaultValue = 0
                .Columns.Add(Col)

                Col = New DataColumn("ImpCompensiAccessoriUnaTantum")
                Col.DataType = System.Type.GetType("System.Decimal")
                Col.DefaultValue = 0
                .Columns.Add(Col)
                'Totale
                Col = New DataColumn("ImpTotaleStipendio")
                Col.DataType = System.Type.GetType("System.Decimal")
                ' Uses the same expression as the yearly table, evaluated for each month.
                Col.Expression = " ImpStipendio + ImpIIS + ImpAltriCompensi01 + ImpAltriCompensi02 + ImpCompensiAccessori "
                .Columns.Add(Col)

                Col = New DataColumn("ImpMassimoPensionabile")
                Col.DataType = System.Type.GetType("System.Decimal")
                .Columns.Add(Col)

            End With
        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "Crea tabella Emolumenti Mensili", "")

        End Try
    End Sub
    Private Sub CreaTabellaAnniConEmolumentiForniti()
        'ImpStipendioBase = impSTipendio senza adeguamento
        'ImpStipendio = straordinario preeccedente la normale valutazione per alzo zero o maturazione classe o scatti e più;
        'Non ci sono valute in Emolumenti
        TabAnniConEmolumentiForniti = New DataTable("TabAnniConEmolumentiForniti")
        Try
            With TabAnniConEmolumentiForniti

                Dim Col As New DataColumn("CodiceDipende")
                Col.DataType = System.Type.GetType("System.String")
                .Columns.Add(Col)

                Col = New DataColumn("Anno")
                Col.DataType = System.Type.GetType("System.Int16")
                Col.Unique = True
                .Columns.Add(Col)
                ' Making Anno the primary key causes Rows.Add to throw ConstraintException on a
                ' repeated year. AggiornaTabAnniConEmolumentiForniti relies on this to keep each
                ' year only once.
                Dim ChiavePrimaria(0) As DataColumn
                ChiavePrimaria(0) = .Columns("Anno")
                .PrimaryKey = ChiavePrimaria
            End With
        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "Crea tabella Anni Emolumenti" & ex.StackTrace, "")
        End Try
    End Sub
    ''' <summary>
    ''' Builds a different monthly layout (StipendioBase, stipendio, Contingenza, Aggiuntivi)
    ''' directly in VbAvvioPensione.DsCalcoli.ImportiStipendiMensili from DsArcPensDip. It then
    ''' extends the last amounts month by month up to DatiAnagrafe.DataPensione. Rows are added
    ''' without clearing that table first.
    ''' </summary>
    Private Function BakCalcolaStipendiMensiliDaEmolumenti() As Boolean
        ' Any runtime error jumps to the Errore label at the end, which resumes at the statement
        ' after the failing one.
        On Error GoTo Errore

        Dim Fattore As Single

        Dim CompensiMensiliTotali As New DataView(VbAvvioPensione.DsArcPensDip.Tables("CompensiMensiliTotali"))
        Dim DatiMesi As New DataView(VbAvvioPensione.DsArcPensDip.Tables("DatiMesi"))
        'codifica filtro
        CompensiMensiliTotali.RowFilter = "Codicelavoratore like '" & VbAvvioPensione.CodiceDipende & "'"
        CompensiMensiliTotali.Sort = "Codicelavoratore, Anno, numeroMese ASC"
        If CompensiMensiliTotali.Count = 0 Then
            ' This local Messaggio hides the class field of the same name, so the field is not
            ' updated; the text goes to MsgBar instead.
            Dim Messaggio As String = "Stipendi Mensili da emolumenti non Fatto per mancanza dati tabella importi"
            Call MsgBar(Messaggio, 0)
            Return False
        End If

        Dim Numero As Integer = 0
        ' DataFine, the first day of the last source row's month, is where the main loop stops.
        ' Later months are written by the extension phase further down.
        Dim AnnoFine As Integer = CompensiMensiliTotali(CompensiMensiliTotali.Count - 1).Item("Anno")
        Dim MeseFine As Integer
        MeseFine = CompensiMensiliTotali(CompensiMensiliTotali.Count - 1).Item("numeroMese")

        Dim DataFine As Date = DateSerial(AnnoFine, MeseFine, 1)

        Dim MeseIniziale As Integer = CompensiMensiliTotali(Numero)("numeroMese")
        Dim AnnoIniziale As Integer = CompensiMensiliTotali(Numero)("Anno")
        ' The first range is anchored at January, whatever month the first row has.
        Dim DataIniziale As Date = DateSerial(AnnoIniziale, 1, 1)

        Dim DataIniziaRiferimento As Date = DataIniziale

        Do

            Dim DataFinale As Date = DataIniziale
            Dim DataFinaleAnno As Date = DataIniziale
            Dim Fatt As Integer = 1

            ' For the first row, the range runs from January to the second row's month, both taken
            ' in the second row's year. The written Anno still comes from AnnoIniziale, which
            ' starts as the first row's year.
            If Numero = 0 Then
                'Caso Particolare prima Riga Data iniziale03/01/1959 al lotto del 1959

                MeseIniziale = 1
                Dim MeseFinale As Integer = CompensiMensiliTotali(Numero + 1).Item("numeroMese")
                Dim AnnoFinale As Integer = CompensiMensiliTotali(Numero + 1).Item("Anno")
                DataIniziale = DateSerial(AnnoFinale, MeseIniziale, 1)
                DataFinale = DateSerial(AnnoFinale, MeseFinale, 1)
            Else
                If Numero < CompensiMensiliTotali.Count - 1 Then
                    Dim MeseFinale As Integer = CompensiMensiliTotali(Numero + 1).Item("numeroMese")
                    Dim AnnoFinale As Integer = CompensiMensiliTotali(Numero + 1).Item("Anno")
                    DataIniziale = DateSerial(AnnoFinale, MeseFinale, 1)
                    DataFinale = DateSerial(AnnoFinale, MeseFinale, 1)
                Else
                    DataFinale = DataFine
                End If
            End If
            Do
                Dim ImpStipendio As Decimal = 0
                Dim imcontingeza As Decimal = 0
                Dim Impaggiuntivi As Decimal = 0
                ' Fatt is reset to 1 for each source row. Once a month before 31/12/2001 is met,
                ' it stays 1936 for the rest of that row's months, and the amounts are multiplied
                ' by 1/Fatt.
                If DataFinaleAnno < #12/31/2001# Then Fatt = 1936
                Dim md As DataRow
                md = VbAvvioPensione.DsCalcoli.ImportiStipendiMensili.NewRow
                Dim rit As DataRowView = CompensiMensiliTotali(Numero)

                md("CodiceDipende") = VbAvvioPensione.CodiceDipende
                md("Anno") = AnnoIniziale
                md("Mese") = MeseIniziale
                Fattore = (1 / Fatt)
                ' stipendio and both AltriCompensi are added into one amount, which is written to
                ' both StipendioBase and stipendio. IIS goes to Contingenza.
                If Not IsDBNull(rit.Item("stipendio")) Then ImpStipendio = ImpStipendio + rit.Item("stipendio")
                If Not IsDBNull(rit.Item("AltriCompensi01")) Then ImpStipendio = ImpStipendio + rit.Item("AltriCompensi01")
                If Not IsDBNull(rit.Item("AltriCompensi02")) Then ImpStipendio = ImpStipendio + rit.Item("AltriCompensi02")
                If Not IsDBNull(rit.Item("IIS")) Then imcontingeza = imcontingeza + rit.Item("IIS")
                md.Item("stipendioBase") = (ImpStipendio) * Fattore
                md.Item("stipendio") = (ImpStipendio) * Fattore
                md.Item("Contingenza") = (imcontingeza) * Fattore
                If Not IsDBNull(rit.Item("CompensiAccessori")) Then Impaggiuntivi = Impaggiuntivi + rit.Item("CompensiAccessori")

                ' When MeseIniziale is 13, DataFinaleAnno holds 1 December of that year. So the
                ' month-13 row of 1996 gets 0 Aggiuntivi, while the month-13 row of 1995 keeps the
                ' amount.
                If MeseIniziale = 13 And DataFinaleAnno > #12/31/1995# Then
                    md.Item("Aggiuntivi") = 0
                Else
                    md.Item("Aggiuntivi") = (Impaggiuntivi) * Fattore
                End If

                VbAvvioPensione.DsCalcoli.ImportiStipendiMensili.Rows.Add(md)  ' riga
                ' Month numbers run from 1 to 13 in each year. Month 13 keeps the December date,
                ' and the step after 13 wraps to January of the next year.
                MeseIniziale = MeseIniziale + 1
                If MeseIniziale = 13 Then
                    DataFinaleAnno = DateSerial(AnnoIniziale, 12, 1)
                Else
                    If MeseIniziale > 13 Then
                        MeseIniziale = 1
                        AnnoIniziale = AnnoIniziale + 1
                        DataFinaleAnno = DateSerial(AnnoIniziale, MeseIniziale, 1)
                    Else
                        DataFinaleAnno = DateSerial(AnnoIniziale, MeseIniziale, 1)
                    End If
                End If
            Loop While DataFinaleAnno < DataFinale

            ' The next row's range starts at this range's end, and reaching the last row's date
            ' ends the main loop.
            DataIniziale = DataFinale
            If DataIniziale >= DataFine Then Exit Do
            Numero = Numero + 1
        Loop While (Numero < CompensiMensiliTotali.Count)

        ' No extension is needed when the main loop already reached the pension date.
        If DataIniziale >= VbAvvioPensione.DatiAnagrafe.DataPensione Then Return True
        ' The extension repeats the last source row's amounts unchanged (Fattore 1), starting the
        ' month after that row.
        Dim RigaMese As DataRowView = CompensiMensiliTotali(CompensiMensiliTotali.Count - 1)

        MeseIniziale = MeseFine + 1
        AnnoIniziale = AnnoFine
        Dim ImpStipendioDopoCessazione As Decimal = 0
        Dim imcontingezaDopoCessazione As Decimal = 0
        Dim ImpaggiunDopCessazione As Decimal = 0
        If Not IsDBNull(RigaMese.Item("stipendio")) Then ImpStipendioDopoCessazione = ImpStipendioDopoCessazione + RigaMese.Item("stipendio")
        If Not IsDBNull(RigaMese.Item("AltriCompensi01")) Then ImpStipendioDopoCessazione = ImpStipendioDopoCessazione + RigaMese.Item("AltriCompensi01")
        If Not IsDBNull(RigaMese.Item("AltriCompensi02")) Then ImpStipendioDopoCessazione = ImpStipendioDopoCessazione + RigaMese.Item("AltriCompensi02")
        If Not IsDBNull(RigaMese.Item("IIS")) Then imcontingezaDopoCessazione = imcontingezaDopoCessazione + RigaMese.Item("IIS")
        If Not IsDBNull(RigaMese.Item("CompensiAccessori")) Then ImpaggiunDopCessazione = ImpaggiunDopCessazione + RigaMese.Item("CompensiAccessori")

        Do

            Dim md As DataRow = VbAvvioPensione.DsCalcoli.ImportiStipendiMensili.NewRow
            md("CodiceDipende") = VbAvvioPensione.CodiceDipende
            md("Anno") = AnnoIniziale
            md("Mese") = MeseIniziale

            Fattore = 1
            md("StipendioBase") = (ImpStipendioDopoCessazione) * Fattore
            md("stipendio") = (ImpStipendioDopoCessazione) * Fattore
            md("Contingenza") = (imcontingezaDopoCessazione) * Fattore

            ' In the extension, month 13 always gets zero Aggiuntivi, with no year check.
            If MeseIniziale = 13 Then
                md("Aggiuntivi") = 0
            Else
                md("Aggiuntivi") = (ImpaggiunDopCessazione) * Fattore
            End If
            VbAvvioPensione.DsCalcoli.ImportiStipendiMensili.Rows.Add(md)

            ' Rows are written while the next month's first day is on or before DataPensione, so
            ' the month containing that date is included. For 15 May 2010, the last row written is
            ' May 2010.
            MeseIniziale = MeseIniziale + 1
            If MeseIniziale = 13 Then
                DataIniziale = DateSerial(AnnoIniziale, 12, 1)
            Else
                If MeseIniziale > 13 Then
                    MeseIniziale = 1
                    AnnoIniziale = AnnoIniziale + 1
                    DataIniziale = DateSerial(AnnoIniziale, MeseIniziale, 1)
                Else
                    DataIniziale = DateSerial(AnnoIniziale, MeseIniziale, 1)
                End If
            End If

        Loop While DataIniziale <= VbAvvioPensione.DatiAnagrafe.DataPensione

        Return True

Errore:
        ' Error number 1 resumes silently. Every other error is shown through ShowError and then
        ' also resumes at the next statement.
        Select Case Err.Number
            Case 1
                Resume Next
            Case Else
        End Select
        Call ShowError()
        Resume Next


    End Function

End Class
