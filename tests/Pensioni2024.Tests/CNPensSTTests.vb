Imports Xunit
Imports CNPensST

''' <summary>
''' L7: the salary tables read through ClsLegge_Importi, on a Ds_Stipendi with a few rows for
''' level 70 (job 8).
''' </summary>
Public Class CNPensSTTests

    ''' <summary>
    ''' Builds minimal tables. Job 8 maps to level 70, which has salaries from 1990, 2001 and 2008.
    ''' There is one contingenza row and one vacation increase from 2004 to 2006.
    ''' </summary>
    Private Shared Function Importi() As ClsLegge_Importi
        Dim Legge As New ClsLegge_Importi
        Dim Ds As DataSet = Legge.Ds_Stipendi

        Dim Mansioni As DataTable = Ds.Tables.Add("TabMansione")
        Mansioni.Columns.Add("CodiceMansione", GetType(Short))
        Mansioni.Columns.Add("LivelloStipendio", GetType(Integer))
        ' The primary key makes each job code unique in TabMansione.
        Mansioni.PrimaryKey = {Mansioni.Columns("CodiceMansione")}
        Mansioni.Rows.Add(8S, 70)

        Dim Stipendi As DataTable = Ds.Tables.Add("Stipendi")
        Stipendi.Columns.Add("DataInizio", GetType(Date))
        Stipendi.Columns.Add("Anno", GetType(Integer))
        Stipendi.Columns.Add("Livello", GetType(Integer))
        Stipendi.Columns.Add("Importo", GetType(Decimal))
        Stipendi.Rows.Add(New Date(1990, 1, 1), 0, 70, 1000D)
        Stipendi.Rows.Add(New Date(2001, 1, 1), 0, 70, 1500D)
        ' This level 40 row shares the 2001 date. The 2005 lookup must return 1500, not 900, so
        ' rows of other levels are ignored.
        Stipendi.Rows.Add(New Date(2001, 1, 1), 0, 40, 900D)
        Stipendi.Rows.Add(New Date(2008, 1, 1), 0, 70, 1700D)

        Dim Contingenza As DataTable = Ds.Tables.Add("Contingenza")
        Contingenza.Columns.Add("DataInizio", GetType(Date))
        Contingenza.Columns.Add("Anno", GetType(Integer))
        Contingenza.Columns.Add("Livello", GetType(Integer))
        Contingenza.Columns.Add("Importo", GetType(Decimal))
        Contingenza.Rows.Add(New Date(1990, 1, 1), 0, 70, 50D)

        Dim Aumenti As DataTable = Ds.Tables.Add("VacaAumenti")
        Aumenti.Columns.Add("DataInizio", GetType(Date))
        Aumenti.Columns.Add("DataFine", GetType(Date))
        Aumenti.Columns.Add("Anno", GetType(Integer))
        Aumenti.Columns.Add("Livello", GetType(Integer))
        Aumenti.Columns.Add("Importo", GetType(Decimal))
        Aumenti.Columns.Add("TipoAumento", GetType(String))
        ' This increase of 10 a month covers 2005 but not 1/1/2006, its end date.
        Aumenti.Rows.Add(New Date(2004, 1, 1), New Date(2006, 1, 1), 0, 70, 10D, "Va")
        Return Legge
    End Function

    <Fact>
    Public Sub L7_Amounts_in_force_on_the_date()
        Dim Legge As ClsLegge_Importi = Importi()
        Assert.Equal(70, Legge.LivelloStipendio(8))
        ' The latest row on or before the date, at the job's level.
        Assert.Equal(1500D, Legge.ImpStipendi(0, 8, New Date(2005, 6, 1)))
        ' For 2010 the 2008 row beats the 1990 and 2001 rows.
        Assert.Equal(1700D, Legge.ImpStipendi(0, 8, New Date(2010, 6, 1)))
        ' Monthly allowances come back as yearly amounts.
        Assert.Equal(600D, Legge.ImpContingenza(8, New Date(2005, 6, 1)))
        ' Contingenza 50 a month gives 600. The increase of 10 a month gives 120, and its type
        ' "Va" comes back in Tipo as "Vacanza Contr.".
        Dim Tipo As String = ""
        Assert.Equal(120D, Legge.VacanzAumento(New Date(2005, 6, 1), 0, 8, Tipo))
        Assert.Equal("Vacanza Contr.", Tipo)
    End Sub

    <Fact>
    Public Sub L7_Nothing_found_gives_zero()
        Dim Legge As ClsLegge_Importi = Importi()
        ' Tipo starts non-empty, so the later check shows that a miss overwrites it.
        Dim Tipo As String = "x"
        ' The end date of an increase is excluded.
        Assert.Equal(0D, Legge.VacanzAumento(New Date(2006, 1, 1), 0, 8, Tipo))
        Assert.Equal("", Tipo)
        ' An unknown job code gives -1, not 0.
        Assert.Equal(-1, Legge.LivelloStipendio(99))
        ' A date before the earliest row (1990) finds no amount.
        Assert.Equal(0D, Legge.ImpStipendi(0, 8, New Date(1985, 1, 1)))
    End Sub

    <Fact>
    Public Sub L7_Negative_class_is_refused_with_a_message()
        Dim Legge As ClsLegge_Importi = Importi()
        ' A class of -1 gives 0 and leaves the error text in MessaggioErrore.
        Assert.Equal(0D, Legge.ImpStipendi(-1, 8, New Date(2005, 6, 1)))
        Assert.Equal("Errore nella ricerca degli stipendi", Legge.MessaggioErrore)
    End Sub

End Class
