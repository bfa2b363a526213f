''' <summary>
''' When the form loads, it binds five grids to tables or views of shared datasets held by
''' VbAvvioPensione, so each grid shows salary, career and pension figures.
''' </summary>
Public Class FrmVaria
    Private Sub FrmVaria_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            GrdDatiStipendi.DataSource = VbAvvioPensione.DsCalcoli.StipendiMensiliTFR
            GrdDatiCalcolati.DataSource = VbAvvioPensione.DsCarriera.Tables("CarrieraRuolo").DefaultView
            GrdDatiUtiliPensione.DataSource = VbAvvioPensione.DsCalcoli.Tables("DatiUtiliPensione").DefaultView
            GrdDatitUtiliPensione.DataSource = VbAvvioPensione.DsArcPensDip.DatiPeriodiPensione.DefaultView
            GrdDiversi.DataSource = VbAvvioPensione.DsCalcoli.StipendioMese

        Catch ex As Exception
            ' If a named table is missing, Tables(...) returns Nothing and .DefaultView throws;
            ' the error is shown and any grids bound before it keep their data.
            VBGenerali.MostraErrore(ex, "", "")
        End Try
    End Sub
End Class
