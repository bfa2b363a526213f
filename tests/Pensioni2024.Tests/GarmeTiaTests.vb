Imports Xunit
Imports GarmeTia

''' <summary>
''' The tax library as the program calls it (L1-L6 of the jobs). Expected figures are worked out
''' by hand from the built-in tables and the rows each test gives.
''' </summary>
Public Class GarmeTiaTests

    ''' <summary>
    ''' The family-deduction tables ClsCalcolo_Tasse reads from Ds_Irpef: one child row and one
    ''' other-dependant row in force from 2007.
    ''' </summary>
    Private Shared Function DsIrpefFamiliari() As DataSet
        Dim Ds As New DataSet
        Dim Figli As DataTable = Ds.Tables.Add("DetrazioniFigli")
        Figli.Columns.Add("DataInizio", GetType(Date))
        Figli.Columns.Add("ImportoIniziale", GetType(Decimal))
        Figli.Columns.Add("ImportoFinale", GetType(Decimal))
        Figli.Columns.Add("DetrazioneFiglio", GetType(Decimal))
        Figli.Rows.Add(New Date(2007, 1, 1), 0D, 95000D, 800D)
        Ds.Tables.Add("DateDetrazioniFigli").Columns.Add("DataInizio", GetType(Date))
        Ds.Tables("DateDetrazioniFigli").Rows.Add(New Date(2007, 1, 1))
        Dim Altri As DataTable = Ds.Tables.Add("DetrazioniAltriFam")
        Altri.Columns.Add("DataInizio", GetType(Date))
        Altri.Columns.Add("ImportoIniziale", GetType(Decimal))
        Altri.Columns.Add("ImportoFinale", GetType(Decimal))
        Altri.Columns.Add("DetrazioneAltri", GetType(Decimal))
        Altri.Rows.Add(New Date(2007, 1, 1), 0D, 80000D, 750D)
        Ds.Tables.Add("DateDetrazioniAltriFam").Columns.Add("DataInizio", GetType(Date))
        Ds.Tables("DateDetrazioniAltriFam").Rows.Add(New Date(2007, 1, 1))
        Return Ds
    End Function

    <Fact>
    Public Sub L1_Ricalcola_employee_with_spouse_children_and_dependant()
        Dim Tasse As New ClsCalcolo_Tasse
        Tasse.Ds_Irpef = DsIrpefFamiliari()
        Tasse.DataCalcolo(True) = New Date(2024, 3, 1)
        Tasse.ImponibileLordo(True) = 30000D
        Tasse.DatoConiuge = 0
        Tasse.NumeroFigliMin3 = 1
        Tasse.NumeroFigliMag3 = 1
        Tasse.NumeroAltriFam = 1
        Tasse.CodiceTipoLavoro(True) = "LavDip"

        Assert.True(Tasse.Ricalcola())

        ' 2024: 6440 on the first 28000, then 35% on 1999.99.
        Assert.Equal(7140D, Math.Round(Tasse.ImpIrpefLordo, 2))
        ' 1910 * 20000 / 22000 + 65 (up to 35000).
        Assert.Equal(1801.36D, Math.Round(Tasse.DetLavDip_Pens, 2))
        ' Spouse band 29201-34700 from 2007: the flat 710.
        Assert.Equal(710D, Tasse.DetMoglie)
        ' Two children: 800 each, scaled by (95000 + 15000 - 30000) / (95000 + 15000).
        Assert.Equal(1163.64D, Math.Round(Tasse.DetFigli, 2))
        Assert.Equal(750D, Tasse.FamilyDeduction)
        Assert.Equal(750D, Tasse.DetFam)
        ' 7140 - (710 + 1163.64 + 750 + 1801.36)
        Assert.Equal(2715D, Math.Round(Tasse.ImpIrpefNetto, 2))
        Assert.Equal(35.0F, Tasse.PercMax)
        ' Spouse band 40001-80000: 690 * (80000 - 60000) / 40000; none above 80000.
        Tasse.ImponibileLordo(True) = 60000D
        Tasse.Ricalcola()
        Assert.Equal(345D, Tasse.DetMoglie)
        Tasse.ImponibileLordo(True) = 90000D
        Tasse.Ricalcola()
        Assert.Equal(0D, Tasse.DetMoglie)
        ' 2005: no work deduction; the family area comes from NoTaxFamiglia, the table the loaders
        ' fill: (78000 - 30000 + 12450) / 78000 = 0.775 of 3200 + 2900 + 3450 + 2900.
        Dim NoTax As DataTable = Tasse.Ds_Irpef.Tables.Add("NoTaxFamiglia")
        For Each Colonna As String In {"BaseCalcoloDeduzione", "DeduzioneConiuge", "DeduzionePerFiglio", "DeduzioneFiglioMenoTreAnni", "DeduzioneAltriFamiliari"}
            NoTax.Columns.Add(Colonna, GetType(Decimal))
        Next
        NoTax.Columns.Add("DataInizio", GetType(Date))
        NoTax.Rows.Add(78000D, 3200D, 2900D, 3450D, 2900D, New Date(2005, 1, 1))
        Tasse.DataCalcolo(True) = New Date(2005, 6, 1)
        Tasse.ImponibileLordo(True) = 30000D
        Assert.Equal(0D, Tasse.DetrazioniLavDip_Pens())
        Assert.Equal(9648.75D, Math.Round(Tasse.ImportoNoFamiliArea, 2))
        ' 2015, employee band 15000-55000: 1338 * 25000 / 40000, a year as from 2022.
        Tasse.DataCalcolo(True) = New Date(2015, 6, 1)
        Assert.Equal(836.25D, Math.Round(Tasse.DetrazioniLavDip_Pens(), 2))
    End Sub

    <Fact>
    Public Sub L1_Ricalcola_pensioner_alone()
        Dim Tasse As New ClsCalcolo_Tasse
        Tasse.Ds_Irpef = DsIrpefFamiliari()
        Tasse.DataCalcolo(True) = New Date(2024, 3, 1)
        Tasse.ImponibileLordo(True) = 20000D
        Tasse.DatoConiuge = 1
        Tasse.CodiceTipoLavoro(True) = "Pens"

        Tasse.Ricalcola()

        Assert.Equal(4600D, Math.Round(Tasse.ImpIrpefLordo, 2))
        ' 700 + 1255 * 8000 / 19500
        Assert.Equal(1214.87D, Math.Round(Tasse.DetLavDip_Pens, 2))
        Assert.Equal(0D, Tasse.DetMoglie)
        Assert.Equal(0D, Tasse.DetFigli)
        Assert.Equal(0D, Tasse.FamilyDeduction)
        Assert.Equal(3385.13D, Math.Round(Tasse.ImpIrpefNetto, 2))
        ' Under 8500 the yearly floor of 713 comes off the yearly tax: 1840 - 713.
        Tasse.ImponibileLordo(True) = 8000D
        Tasse.Ricalcola()
        Assert.Equal(1127D, Math.Round(Tasse.ImpIrpefNetto, 2))
        ' 2015, band 15000-55000: 1255 * 20000 / 40000, down to 0 at 55000.
        Tasse.DataCalcolo(True) = New Date(2015, 6, 1)
        Tasse.ImponibileLordo(True) = 35000D
        Assert.Equal(627.5D, Tasse.DetrazioniLavDip_Pens())
    End Sub

    <Fact>
    Public Sub L1_Net_tax_never_goes_below_zero()
        Dim Tasse As New ClsCalcolo_Tasse
        Tasse.Ds_Irpef = DsIrpefFamiliari()
        Tasse.DataCalcolo(True) = New Date(2024, 3, 1)
        Tasse.ImponibileLordo(True) = 10000D
        Tasse.DatoConiuge = 1
        Tasse.NumeroAltriFam = 4
        Tasse.CodiceTipoLavoro(True) = "LavDip"

        Tasse.Ricalcola()

        ' 2300 of gross tax against 3000 for the four dependants alone.
        Assert.Equal(2300D, Math.Round(Tasse.ImpIrpefLordo, 2))
        Assert.Equal(0D, Tasse.ImpIrpefNetto)
    End Sub

    <Fact>
    Public Sub L2_Calcola_severance_tax_at_the_average_rate()
        Dim Tfs As New ClsTasseBuonuscita
        Tfs.DataCalcolo = New Date(2024, 6, 1)
        Tfs.ImportoRiferimento = 30000D
        Tfs.ImportoBuonuscita = 60000D
        Tfs.DebitoOpera = 1000D
        Tfs.ImponibileIrpefBuonuscita = 50000D

        Assert.True(CBool(Tfs.Calcola()))

        ' 7140 / 30000 = 23.80% applied to the taxable 50000.
        Assert.Equal(23.8F, Tfs.PercMed, 3)
        Assert.Equal(11900D, Math.Round(Tfs.ImportoIrpefTFS, 2))
        Assert.Equal(47100D, Tfs.ImportoTFSNetto)
    End Sub

    <Fact>
    Public Sub L2_Calcola_fails_without_a_reference_amount()
        Dim Tfs As New ClsTasseBuonuscita
        Tfs.DataCalcolo = New Date(2024, 6, 1)
        Tfs.ImportoRiferimento = 0D
        Tfs.ImportoBuonuscita = 60000D
        Tfs.ImponibileIrpefBuonuscita = 50000D

        Assert.False(CBool(Tfs.Calcola()))
    End Sub

    <Fact>
    Public Sub L3_Importo_Irpef_by_bracket_and_date()
        Dim Irpef As New ClsIrpef
        ' 2022: 3450 + 4999.99 * 25%.
        Assert.Equal(4700D, Math.Round(Irpef.Importo_Irpef(New Date(2022, 3, 1), 20000D), 2))
        Assert.Equal(25.0F, Irpef.PercMax)
        ' 2022 third bracket: 6700 + 11999.99 * 35%.
        Assert.Equal(10900D, Math.Round(Irpef.Importo_Irpef(New Date(2022, 3, 1), 40000D), 2))
        ' 2024 top bracket: 6440 + 22000 * 35% = 14140 at 50000, then 43%.
        Assert.Equal(18440D, Math.Round(Irpef.Importo_Irpef(New Date(2024, 3, 1), 60000D), 2))
        Assert.Equal(43.0F, Irpef.PercMax)
        ' 2000: 3700000 + 25.5% up to 30000000 is the 6250000 the next bracket starts from.
        Assert.Equal(6250000D, Math.Round(Irpef.Importo_Irpef(New Date(2000, 6, 1), 30000000D)))
        Assert.Equal(6250000D, Math.Round(New ClsCalcolo_Tasse().CalcoloIrpef(30000000D, 0, New Date(2000, 6, 1))))
        ' 1995: the 27% bracket starts at 14400000, where 720000 + 22% gives the 2304000 it starts from.
        Assert.Equal(3816000D, Math.Round(Irpef.Importo_Irpef(New Date(1995, 6, 1), 20000000D)))
        Assert.Equal(3816000D, Math.Round(New ClsCalcolo_Tasse().CalcoloIrpef(20000000D, 0, New Date(1995, 6, 1))))
    End Sub

    <Fact>
    Public Sub L3_Importo_Irpef_refuses_a_non_positive_amount()
        Dim Irpef As New ClsIrpef
        Assert.Equal(-1D, Irpef.Importo_Irpef(New Date(2022, 3, 1), -5D))
        Assert.Equal(-1.0F, Irpef.PercMax)
    End Sub

    <Fact>
    Public Sub L4_DetrazioniLavDip_Pens_for_pensioner_and_employee()
        Dim Detrazioni As New ClsDetrazioniLavPens
        ' 2022 pensioner band 8500-28000: 700 + 1255 * 0.5 a year, as FrmIrpef shows it.
        Assert.Equal(1327.5D, Detrazioni.DetrazioniLavDip_Pens(New Date(2022, 6, 1), 18250D, "Pens", ""))
        ' From 2024, employee 15000-28000: 1910 + 1190 * 8000 / 13000 a year.
        Assert.Equal(2642.31D, Math.Round(Detrazioni.DetrazioniLavDip_Pens(New Date(2024, 3, 1), 20000D, "LavDip", ""), 2))
        ' Pensioner under 8500, a year as in the other bands: 1955 * 3500 / 8500.
        Assert.Equal(805D, Detrazioni.DetrazioniLavDip_Pens(New Date(2024, 3, 1), 5000D, "Pens", ""))
        ' Employee bands from the table, each with its own minimum: 2022 at 20000, 1910 + 1190 *
        ' 8000 / 13000 a year; above 55000 in 2015 nothing.
        Assert.Equal(2642.31D, Math.Round(Detrazioni.DetrazioniLavDip_Pens(New Date(2022, 6, 1), 20000D, "LavDip", ""), 2))
        Assert.Equal(0D, Detrazioni.DetrazioniLavDip_Pens(New Date(2015, 6, 1), 60000D, "LavDip", ""))
        ' Pensioner bands that fall to 0 at their end: 700 * 10000 / 22000 in 2022, 1255 * 20000 /
        ' 40000 in 2015.
        Assert.Equal(318.18D, Math.Round(Detrazioni.DetrazioniLavDip_Pens(New Date(2022, 6, 1), 40000D, "Pens", ""), 2))
        Assert.Equal(627.5D, Detrazioni.DetrazioniLavDip_Pens(New Date(2015, 6, 1), 35000D, "Pens", ""))
    End Sub

    <Fact>
    Public Sub L4_Unknown_work_type_gives_the_error_value()
        Dim Detrazioni As New ClsDetrazioniLavPens
        Assert.Equal(-1D, Detrazioni.DetrazioniLavDip_Pens(New Date(2015, 6, 1), 20000D, "Altro", ""))
    End Sub

    ''' <summary>
    ''' L5: in every euro period of the built-in table, each bracket's ImpostaMassima is the tax
    ''' accrued on the brackets below it.
    ''' </summary>
    <Fact>
    Public Sub L5_Built_in_brackets_accrue_the_tax_of_the_lower_ones()
        Dim Tabelle As New ClsTabelleDati
        Assert.Equal(12, Tabelle.TabDateIrpef.Rows.Count)
        For Each Data As DataRow In Tabelle.TabDateIrpef.Select("DataInizio >= #1/1/2002#")
            Dim Fasce() As DataRow = Tabelle.TabAliquoteIrpef.Select("DataInizio = #" & CDate(Data("DataInizio")).ToString("MM/dd/yyyy") & "#")
            Assert.Equal(0D, CDec(Fasce(0)("ImpostaMassima")))
            For I As Integer = 1 To Fasce.Length - 1
                Dim Attesa As Decimal = CDec(Fasce(I - 1)("ImpostaMassima")) +
                    (CDec(Fasce(I)("ImportoIniziale")) - CDec(Fasce(I - 1)("ImportoIniziale"))) * CDec(Fasce(I - 1)("Percentuale")) / 100
                Assert.InRange(CDec(Fasce(I)("ImpostaMassima")), Attesa - 1.5D, Attesa + 1.5D)
            Next
        Next
    End Sub

    <Fact>
    Public Sub L6_Calcolo_reductions_on_salary_and_allowance()
        Dim Riduzione As New ClsRiduzione
        Riduzione.PercentDiStipendio = 80
        Riduzione.PercentSuStipendio = 8.75F
        Riduzione.PercentDiContingenza = 100
        Riduzione.PercentSuContingenza = 2

        Riduzione.Calcolo(2000D, 500D, 2000D, 500D, 300D)

        Assert.Equal(140D, Riduzione.RiduzioneStipendio)
        Assert.Equal(10D, Riduzione.RiduzioneContingenza)
        Assert.Equal(150D, Riduzione.TotaleRiduz)
        Assert.Equal(150D, Riduzione.TotaleRiduz13)
        ' The additions are computed but stay out of the total.
        Assert.Equal(21D, Riduzione.RiduzioneAggiunte)
    End Sub

    <Fact>
    Public Sub L6_CalcolaRiduzioni_by_date_and_job()
        Dim Riduzione As New ClsRiduzione
        Riduzione.PercentDiStipendio = 100
        Riduzione.PercentSuStipendio = 1

        Riduzione.CalcolaRiduzioni(1000D, 0D, New Date(1997, 6, 1), 1)
        Assert.Equal(10D, Riduzione.RiduzEnam)
        Assert.Equal(10D, Riduzione.RiduzINPDAP)
        ' The credit fund skips 1997.
        Assert.Equal(0D, Riduzione.RiduzFondoCredito)

        Riduzione.CalcolaRiduzioni(1000D, 0D, New Date(1998, 6, 1), 8)
        Assert.Equal(0D, Riduzione.RiduzEnam)
        Assert.Equal(10D, Riduzione.RiduzFondoCredito)
    End Sub

End Class
